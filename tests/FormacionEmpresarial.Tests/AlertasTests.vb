''' <summary>Alertas, desde su menú.</summary>
<TestFixture>
Public Class AlertasTests
    Inherits PruebaPrograma

    <Test>
    Public Sub AlertaResueltaGuardaMedioPersonalYEstado()
        Dim lista As Form = Ayuda.AbrirEnFila("uxMenuAlertas", "IdAlerta", 1)
        ' Expects the Nuevo item to belong to no tool strip in this list, so alerts cannot be
        ' created from the general alerts menu.
        Assert.That(CType(Ayuda.Elemento(lista, "uxToolStripButtonNuevo"), ToolStripItem).Owner, [Is].Null)
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
        Assert.That(ficha, [Is].InstanceOf(Of AlertasModiForm))
        ' Only Resuelta is changed. The assertion below expects the save to fill in the state
        ' Solucionada, the phone-call medium, the current user and a resolution date.
        CType(Ayuda.Buscar(ficha, "uxchkResuelta"), CheckBox).Checked = True
        Ayuda.Guardar(ficha)
        Dim alerta As DataRow = Ayuda.Consulta("up_fe_Alertas_Select", "@IdAlerta", 1).Rows(0)
        ' The arrays are compared element by element in order. The boxed values must match in type
        ' as well, so the enum is converted with CInt.
        Assert.That({alerta("ResueltaTexto"), alerta("IdTipoEstado"), alerta("TipoMedio"), alerta("IdPersonal"), alerta("IdCurso")},
                    [Is].EqualTo({"Sí", CInt(RecursosFE.ComunFE.Datos.EstadoAlerta.Solucionada), "Llamada telefónica", Declaraciones.GLOBAL_IdUsuario, 1}))
        Assert.That(alerta("FechaResolucion"), [Is].Not.EqualTo(DBNull.Value))
    End Sub

    ''' <summary>
    ''' Una alerta nueva queda ligada al curso, alumno o docente cuyas alertas se abrieron y se ve en su lista con
    ''' el identificador de su curso y a qué está ligada.
    ''' </summary>
    <TestCase("uxMenuCursos", "IdCurso", 1, RecursosFE.ComunFE.Datos.TiposRelacion.cursos, "001", "Curso")>
    <TestCase("uxMenuAlumnosCursos", "IdCursoAlumno", 2, RecursosFE.ComunFE.Datos.TiposRelacion.AlumnoPlataforma, "002", "Alumno")>
    <TestCase("uxMenuDocentesCursos", "IdCursoDocente", 1, RecursosFE.ComunFE.Datos.TiposRelacion.Docentes_cursos, "001", "Docente")>
    Public Sub AlertaNuevaQuedaLigadaASuLista(menu As String, columna As String, id As Integer, relacion As RecursosFE.ComunFE.Datos.TiposRelacion, curso As String, ligadoA As String)
        ' The alerts list is opened from the selected row of another list, so the new alert takes
        ' its link from that context and not from any field on the form.
        Dim lista As Form = Ayuda.Pulsar(Ayuda.AbrirEnFila(menu, columna, id), "uxToolStripButtonVerAlertas")
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        ' SelectedIndex 0 takes the first alert type and needs the combo to have at least one
        ' item.
        CType(Ayuda.Buscar(ficha, "uxcmbTipoAlerta"), LabelCombo).ComboBox.SelectedIndex = 0
        CType(Ayuda.Buscar(ficha, "uxtxtDescripcion"), LabelText).Valor = "Alerta de " & columna
        Ayuda.Guardar(ficha)
        ' The description contains the column name so that each test case finds its own alert;
        ' Single fails if the description appears zero times or more than once.
        Dim alerta As DataRow = Ayuda.Consulta("up_fe_Alertas_Select", "@" & columna, id).Rows.Cast(Of DataRow)().Single(Function(f) f("Descripcion").Equals("Alerta de " & columna))
        Assert.That({alerta("IdTipoRelacion"), alerta(columna)}, [Is].EqualTo({CInt(relacion), id}))
        ' The grid is read only after Ayuda.Espera, so the assertion sees the list after the save.
        Ayuda.Espera(lista)
        Dim fila As DataGridViewRow = CType(Ayuda.Miembro(lista, "GridPrincipal"), DataGridView).Rows.Cast(Of DataGridViewRow)().Single(Function(f) f.Cells("ucColumnDescripcion").Value.Equals("Alerta de " & columna))
        ' For example, the IdCursoAlumno 2 case expects course identifier "002" and "Alumno" in
        ' the linked-to column.
        Assert.That({fila.Cells("uxColumnIdentificadorCurso").Value, fila.Cells("uxColumnTipoLigadoA").Value}, [Is].EqualTo({curso, ligadoA}))
    End Sub

    ''' <summary>«Datos alumnos» en una alerta guardada de una matrícula abre la ficha de su alumno.</summary>
    <Test>
    Public Sub DatosAlumnosDeUnaAlertaAbreLaFichaDeSuAlumno()
        Dim lista As Form = Ayuda.Pulsar(Ayuda.AbrirEnFila("uxMenuAlumnosCursos", "IdCursoAlumno", 2), "uxToolStripButtonVerAlertas")
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        CType(Ayuda.Buscar(ficha, "uxcmbTipoAlerta"), LabelCombo).ComboBox.SelectedIndex = 0
        CType(Ayuda.Buscar(ficha, "uxtxtDescripcion"), LabelText).Valor = "Alumno sin acceso"
        Ayuda.Guardar(ficha)
        ' The saved alert is selected by its description so that Modificar opens that alert and
        ' not a new one.
        Ayuda.Seleccionar(lista, "Descripcion", "Alumno sin acceso")
        ficha = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
        Ayuda.Pulsar(ficha, "uxbtnDatosAlumnos")
        ' Single requires exactly one student form to be open after the button is pressed.
        Dim datos As Form = Application.OpenForms.OfType(Of CompartidoFormacionEmpresarial.DatosAlumnosModiForm)().Single()
        Dim alumno As DataRow = Ayuda.Consulta("up_fe_Alumnos_Select", "@IdAlumno", 1).Rows(0)
        ' Enrolment 2 belongs to student 1, so the form must get student id 1, enrolment 2 and
        ' that student's platform id.
        Assert.That({Ayuda.Miembro(datos, "Id"), Ayuda.Miembro(datos, "IdCursoAlumno"), Ayuda.Miembro(datos, "IdAlumnoPlataforma")}, [Is].EqualTo({1, 2, alumno("IdAlumnoPlataforma")}))
        Assert.That(Ayuda.Buscar(datos, "uxtxtDNI").Text, [Is].EqualTo("00000000T"))
    End Sub

End Class
