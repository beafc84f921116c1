''' <summary>
''' Alumnos de cursos (lista), ficha 360° del alumno, matrícula en la plataforma,
''' contraseña de la plataforma y baja del alumno, desde Acciones formativas > Cursos > Alumnos de cursos.
''' </summary>
<TestFixture>
Public Class AlumnosCursosTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' Returns the enrolment's current database row. Indexing Rows(0) throws if the id does not
    ''' exist.
    ''' </summary>
    Private Function Matricula(idCursoAlumno As Integer) As DataRow
        Return Ayuda.Consulta("up_fe_CursosAlumnos_Select", "@IdCursoAlumno", idCursoAlumno).Rows(0)
    End Function

    <Test>
    Public Sub ListaFiltraPorCodigoDeCurso()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuAlumnosCursos")
        Dim filtro As Object = Ayuda.Miembro(lista, "uxFiltroCursos")
        CType(Ayuda.Miembro(filtro, "CheckBoxCodigoCurso"), CheckBox).Checked = True
        ' Course code "002" matches enrolments 2 and 3; EquivalentTo ignores their order in the
        ' grid.
        CType(Ayuda.Miembro(filtro, "TextBoxCodigoCurso"), TextBox).Text = "002"
        Dim grid As DataGridView = Ayuda.Busca(lista)
        Assert.That(grid.Rows.Cast(Of DataGridViewRow)().Select(Function(f) CInt(f.Cells("uxColumnIdCursoAlumno").Value)), [Is].EquivalentTo({2, 3}))
        ' Con el código completo y el tipo de producto de su curso.
        Assert.That(grid.Rows.Cast(Of DataGridViewRow)().Select(Function(f) f.Cells("uxColumnCodigoCompleto").Value & "/" & f.Cells("uxColumnTipoProducto").Value), [Is].All.EqualTo("002/Formación a medida"))
        ' The code filter is turned off before the year is set, so only the year 2026 applies and
        ' only enrolment 1 remains.
        CType(Ayuda.Miembro(filtro, "CheckBoxCodigoCurso"), CheckBox).Checked = False
        CType(Ayuda.Miembro(filtro, "CheckBoxAño"), CheckBox).Checked = True
        CType(Ayuda.Miembro(filtro, "TextBoxAño"), TextBox).Text = "2026"
        ' Ayuda.Busca is run again after the filter change, and its grid replaces the previous
        ' reference.
        grid = Ayuda.Busca(lista)
        Assert.That(grid.Rows.Cast(Of DataGridViewRow)().Select(Function(f) CInt(f.Cells("uxColumnIdCursoAlumno").Value)), [Is].EquivalentTo({1}))
    End Sub

    <Test>
    Public Sub FichaDelAlumnoReuneSusDatosYCursos()
        Dim lista As Form = Ayuda.AbrirEnFila("uxMenuAlumnosCursos", "IdCursoAlumno", 1)
        Ayuda.Pulsar(lista, "uxToolStripButtonDatosAlumnos")
        Dim ficha As Form = Application.OpenForms.OfType(Of CompartidoFormacionEmpresarial.DatosAlumnosModiForm)().Single()
        Assert.That(CType(Ayuda.Buscar(ficha, "uxtxtDNI"), Control).Text, [Is].EqualTo("00000000T"))
        Dim cursos As DataGridView = CType(Ayuda.Buscar(ficha, "uxgrdCursosFEMP"), DataGridView)
        ' The row is found through its bound DataRowView rather than a visible cell. Single fails
        ' unless enrolment 1 appears exactly once.
        Dim curso As DataGridViewRow = cursos.Rows.Cast(Of DataGridViewRow)().Single(Function(f) CInt(CType(f.DataBoundItem, DataRowView)("IdCursoAlumno")) = 1)
        Assert.That({curso.Cells("ucColumnCodigoAccionFEMP").Value, curso.Cells("uxColumnCodigoCursoFEMP").Value}, [Is].EqualTo({"A001", "001"}))
        ' The documentation tab must host an embedded CursosAlumnosDocentesForm.
        Assert.That(Ayuda.Buscar(ficha, "uxTabPageDocumentacionCurso").Controls.OfType(Of CursosAlumnosDocentesForm)(), [Is].Not.Empty)
        ' El botón de llamada nueva no queda bajo otro control de su pestaña.
        Dim anadir As Control = Ayuda.Buscar(ficha, "uxbtnAñadir")
        ' Only visible siblings in the same parent are tested against the button's bounds. Their
        ' names are listed so that a failure shows which control overlaps it.
        Assert.That(anadir.Parent.Controls.Cast(Of Control)().Where(Function(c) c IsNot anadir AndAlso c.Visible AndAlso c.Bounds.IntersectsWith(anadir.Bounds)).Select(Function(c) c.Name), [Is].Empty)
    End Sub

    <Test>
    Public Sub MatriculaYDesmatriculaEnLaPlataforma()
        Dim lista As Form = Ayuda.AbrirEnFila("uxMenuAlumnosCursos", "IdCursoAlumno", 1)
        ' The list that comes back holds the message texts in the order they were shown, and the
        ' assertions compare it in that order.
        Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(lista, "uxToolStripButtonMatricularAlumno"))
        Assert.That(mensajes, [Is].EqualTo({"Se han matriculado 1 alumnos en la plataforma."}))
        Assert.That(Matricula(1)("MatriculadoPlataforma"), [Is].EqualTo(1))
        Assert.That(Ayuda.Consulta("up_fe_Alumnos_Select", "@IdAlumno", 1).Rows(0)("IdPlataformaAlumno"), [Is].Not.EqualTo(DBNull.Value))
        ' Unenrolment raises no dialog that needs an answer, and it resets the flag to 0.
        Ayuda.Pulsar(lista, "uxToolStripButtonDesmatricularAlumno")
        Assert.That(Matricula(1)("MatriculadoPlataforma"), [Is].EqualTo(0))
    End Sub

    ''' <summary>Con una contraseña de plataforma errónea en los datos de acceso la plataforma rechaza la sesión.</summary>
    <Test>
    Public Sub PlataformaRechazaElAccesoConContrasenaErronea()
        Dim lista As Form = Ayuda.AbrirEnFila("uxMenuAlumnosCursos", "IdCursoAlumno", 2)
        ' The flag is captured before the password is broken, so the test can show that a failed
        ' login leaves it unchanged.
        Dim antes As Object = Matricula(2)("MatriculadoPlataforma")
        ' The platform password is broken in the access-data row with id 1. The Finally block puts
        ' back "plataforma" so later tests can still log in to the platform.
        Datos.Execute("UP_WebPCS_DatosAccesoPlataforma_Update", "@IdDatosAccesoPlataforma", 1, "@PasswordPlataforma", "errónea")
        Try
            Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(lista, "uxToolStripButtonMatricularAlumno"))
            ' The failed validation is reported first, then a count of 0.
            Assert.That(mensajes, [Is].EqualTo({"No se ha validado el acceso a la plataforma. El nombre de usuario o la contraseña son incorrectos.",
                                               "Se han matriculado 0 alumnos en la plataforma."}))
            Assert.That(Matricula(2)("MatriculadoPlataforma"), [Is].EqualTo(antes))
        Finally
            Datos.Execute("UP_WebPCS_DatosAccesoPlataforma_Update", "@IdDatosAccesoPlataforma", 1, "@PasswordPlataforma", "plataforma")
        End Try
    End Sub

    <Test>
    Public Sub ContrasenaDePlataformaSeCambiaSiCoincide()
        Dim lista As Form = Ayuda.AbrirEnFila("uxMenuAlumnosCursos", "IdCursoAlumno", 1)
        ' The student is enrolled first so that a platform user exists before the password change.
        Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(lista, "uxToolStripButtonMatricularAlumno"))
        ControlUX.SeleccionaRegistro(Ayuda.Busca(lista), "uxColumnIdCursoAlumno", 1)
        ' The second delegate drives the dialog. A mismatched confirmation produces the first
        ' message, and matching text on the second attempt saves.
        Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(lista, "uxToolStripButtonCambiarContrasenaAlumno"),
            Sub(dialogo)
                CType(Ayuda.Buscar(dialogo, "uxtxtContrasena"), Control).Text = "nueva2026"
                CType(Ayuda.Buscar(dialogo, "uxtxtConfirmarContrasena"), Control).Text = "otra2026"
                Ayuda.Pulsar(CType(dialogo, Form), "uxbtnGuardar")
                CType(Ayuda.Buscar(dialogo, "uxtxtConfirmarContrasena"), Control).Text = "nueva2026"
                Ayuda.Pulsar(CType(dialogo, Form), "uxbtnGuardar")
            End Sub)
        Assert.That(mensajes, [Is].EqualTo({"La contraseña debe coincidir en los dos sitios", "Se ha modificado la contraseña."}))
        ' The accepted password must be stored as ClaveWeb.
        Assert.That(Ayuda.Consulta("up_fx_Alumnos_Select", "@IdAlumno", 1).Rows(0)("ClaveWeb"), [Is].EqualTo("nueva2026"))
        ' The platform is queried directly with its own cookie container, so the check does not
        ' rely on the program's session; the test expects -1 for the new credentials.
        Dim plataforma As New RecursosFE.PlataformaSelf.SelfUsersMgmt With {.CookieContainer = New Net.CookieContainer()}
        Assert.That(plataforma.SOAPValidateUser("ana.garcia", "nueva2026"), [Is].EqualTo(-1))
    End Sub

    <Test>
    Public Sub BajaDesmatriculaAntesYAvisa()
        Dim lista As Form = Ayuda.AbrirEnFila("uxMenuAlumnosCursos", "IdCursoAlumno", 3)
        ' Enrolment 3 is enrolled first so the withdrawal must also unenrol it.
        Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(lista, "uxToolStripButtonMatricularAlumno"))
        Assert.That(Matricula(3)("MatriculadoPlataforma"), [Is].EqualTo(1))
        ' Yes answers the confirmation question; both messages must appear in that order.
        Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(lista, "uxToolStripButtonBajaAlumnoSinMatricular"))
        Assert.That(mensajes, [Is].EqualTo({"Se va a desmatricular al alumno, ¿desea continuar?", "Se ha dado de baja al alumno."}))
        Assert.That(Matricula(3)("Baja"), [Is].EqualTo(1))
        Assert.That(Matricula(3)("MatriculadoPlataforma"), [Is].EqualTo(0))
        Dim grid As DataGridView = CType(Ayuda.Miembro(lista, "uxgrd"), DataGridView)
        ' The grid's current bound row must show Baja set as well, not only the database.
        Assert.That(CType(grid.CurrentRow.DataBoundItem, DataRowView)("Baja"), [Is].EqualTo(1))
    End Sub

End Class
