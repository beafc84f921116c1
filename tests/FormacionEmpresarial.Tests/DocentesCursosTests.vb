''' <summary>Lista de docentes de cursos y sus botones.</summary>
<TestFixture>
Public Class DocentesCursosTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' SetUp opens a new list for each test, positioned on IdCursoDocente 1.
    ''' </summary>
    Private myLista As Form

    <SetUp>
    Public Sub AbreLista()
        ' AbrirEnFila opens the menu and selects the row with IdCursoDocente 1, which every test
        ' below uses.
        myLista = Ayuda.AbrirEnFila("uxMenuDocentesCursos", "IdCursoDocente", 1)
    End Sub

    <Test>
    Public Sub ElFiltroDeContratoLaboralMuestraElDeTipoLaboralYFiltra()
        Dim contrato As FiltroCombo = CType(Ayuda.Buscar(myLista, "uxfltTipoContrato"), FiltroCombo)
        ' The value is set first, and ticking the filter then applies it.
        contrato.Valor = 62
        contrato.Checked = True
        ' Choosing contract type 62 shows the uxfltTipoLaboral filter.
        Assert.That(Ayuda.Buscar(myLista, "uxfltTipoLaboral").Visible, [Is].True)
        Dim filas As DataGridViewRowCollection = Ayuda.Busca(myLista).Rows
        ' Only one docente has this contract type.
        Assert.That(filas, Has.Count.EqualTo(1))
        Dim docente As DataRowView = CType(filas(0).DataBoundItem, DataRowView)
        ' This checks the columns the list joins in from the docente, the course and the contract.
        Assert.That({docente("NombreCompletoDocente"), docente("DocumentoDocente"), docente("Ano"), docente("CodigoCurso"), docente("Denominacion"), docente("TipoContrato")},
                    [Is].EqualTo({"Luis Martín Sanz", "11111111H", 2026, "001", "Prevención de riesgos laborales", "Laboral"}))
        ' With the filter still ticked, the value 340 leaves the search with no rows.
        contrato.Valor = 340
        Assert.That(Ayuda.Busca(myLista).Rows, Has.Count.EqualTo(0))
    End Sub

    <Test>
    Public Sub IncidenciaDelDocenteSeGuardaYLoResaltaEnLaLista()
        ' The incidents list opens from the docente list for the selected row.
        Dim incidencias As Form = Ayuda.Pulsar(myLista, "uxToolStripButtonVerIncidencias")
        Dim ficha As Form = Ayuda.Pulsar(incidencias, "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of IncidenciasModiForm))
        CType(Ayuda.Buscar(ficha, "uxtxtObservaciones"), LabelText).Valor = "Falta al aula"
        Ayuda.Guardar(ficha)
        ' The incident is stored for IdCursoDocente 1 under the Docentes_cursos relation type.
        Assert.That(Ayuda.Consulta("up_fe_Incidencias_Select", "@IdCursoDocente", 1, "@IdTipoRelacion", RecursosFE.ComunFE.Datos.TiposRelacion.Docentes_cursos).Rows, Has.Count.EqualTo(1))
        ' After a new search, the docente's row is marked with LightCoral in the incidents column.
        Assert.That(Ayuda.Busca(myLista).Rows(0).Cells("uxColumnConIncidencias").Style.BackColor, [Is].EqualTo(Color.LightCoral))
    End Sub

    <Test>
    Public Sub AltaEnLaPlataformaDaDeAltaAlDocenteComoTutor()
        ' The confirmation message gives the number of docentes sent to the platform.
        Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(myLista, "uxToolStripButtonAltaDocentePlataforma"))
        Assert.That(mensajes, [Is].EqualTo({"Se han dado de alta 1 docentes en la plataforma."}))
        Dim plataforma As New DataSet()
        ' The platform service's data is read from DatosServicios.xml in the test directory.
        plataforma.ReadXml(Path.Combine(TestContext.CurrentContext.TestDirectory, "DatosServicios.xml"))
        Dim usuario As DataRow = plataforma.Tables("Usuario").Select("Login = 'luis.martin'").Single()
        ' The docente's platform user must be linked exactly once to campus course 1101.
        Assert.That(plataforma.Tables("Docente").Select("UserId = '" & CStr(usuario("UserId")) & "' AND CourseId = '1101'"), Has.Length.EqualTo(1))
        ' The enrolment row records the registration with AltaPlataforma set to 1.
        Assert.That(Ayuda.Consulta("up_fe_CursosDocentes_Select", "@IdCursoDocente", 1).Rows(0)("AltaPlataforma"), [Is].EqualTo(1))
        ' The list row shows the new platform state.
        Assert.That(Ayuda.Busca(myLista).Rows(0).Cells("uxColumnTipoEstadoPlataforma").Value, [Is].EqualTo("Dado de alta"))
    End Sub

    <Test>
    Public Sub DatosDeAsesoriaYCosteDocenteSeGuardan()
        Dim fecha As New Date(2026, 2, 3)
        ' Contestar passes the dialog to the second lambda, which sets the date and presses the
        ' dialog's Guardar. Yes answers the question shown during the click.
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(myLista, "uxToolStripButtonDatosAsesoria"),
                        Sub(dialogo)
                            CType(Ayuda.Buscar(dialogo, "uxpckFechaEnviadoContrato"), LabelDate).Valor = fecha
                            Ayuda.Pulsar(dialogo, "uxbtnGuardar")
                        End Sub)
        ' The cost dialog is handled the same way.
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(myLista, "uxToolStripButtonCosteDocente"),
                        Sub(dialogo)
                            CType(Ayuda.Buscar(dialogo, "uxlblCosteDocente"), LabelNumeric).Valor = 750.5D
                            Ayuda.Pulsar(dialogo, "uxbtnGuardar")
                        End Sub)
        Dim registro As DataRow = Ayuda.Consulta("up_fe_CursosDocentes_Select", "@IdCursoDocente", 1).Rows(0)
        Assert.That(registro("FechaEnviadoContrato"), [Is].EqualTo(fecha))
        ' The decimal cost is kept exactly, with its fraction.
        Assert.That(registro("CosteDocente"), [Is].EqualTo(750.5D))
    End Sub

End Class
