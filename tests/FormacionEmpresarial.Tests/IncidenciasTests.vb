''' <summary>Incidencias, desde su menú y desde la lista de cursos.</summary>
<TestFixture>
Public Class IncidenciasTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' The incident is created from course 1's own incident list. That list must then show only
    ''' this incident, with course code 001.
    ''' </summary>
    <Test>
    Public Sub IncidenciaDelCursoSeListaYElCursoQuedaConIncidencias()
        Dim cursos As Form = Ayuda.AbrirCursos(1)
        Dim lista As Form = Ayuda.Pulsar(cursos, "uxToolStripButtonVerIncidencias")
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        CType(Ayuda.Buscar(ficha, "uxtxtObservaciones"), LabelText).Valor = "Aula sin proyector"
        Ayuda.Guardar(ficha)
        ' Waiting on the list lets its refreshed search finish before the grid is read.
        Ayuda.Espera(lista)
        ' Comparing the whole column with a one-item array proves that the list holds just this
        ' incident.
        Assert.That(CType(Ayuda.Miembro(lista, "GridPrincipal"), DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(f) f.Cells("uxColumnObservaciones").Value), [Is].EqualTo({"Aula sin proyector"}))
        Assert.That(CType(Ayuda.Miembro(lista, "GridPrincipal"), DataGridView).Rows(0).Cells("uxColumnCodigoCurso").Value, [Is].EqualTo("001"))
        ' La incidencia tiene su número y se puede corregir.
        Ayuda.Seleccionar(lista, "Observaciones", "Aula sin proyector")
        ficha = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
        ' The test only checks that the number is made of digits, so its exact value is not fixed.
        Assert.That(CType(Ayuda.Buscar(ficha, "uxtxtNumero"), LabelText).Valor, Does.Match("^[0-9]+$"))
        CType(Ayuda.Buscar(ficha, "uxtxtCorreccion"), LabelText).Valor = "Proyector nuevo"
        Ayuda.Guardar(ficha)
        ' Saving the modified incident must close and dispose the form.
        Assert.That(ficha.IsDisposed, [Is].True)
        ' The course list is searched again so the flag column reflects the new incident. Single
        ' fails if course 1 appears twice or not at all.
        Dim fila As DataGridViewRow = Ayuda.Busca(cursos).Rows.Cast(Of DataGridViewRow)().Single(Function(f) CInt(f.Cells("uxColumnIdCurso").Value) = 1)
        Assert.That(fila.Cells("uxColumnConIncidencias").Value, [Is].EqualTo("Sí"))
        ' Sin fecha de corrección puesta, la incidencia nueva no queda corregida.
        Assert.That(Ayuda.Consulta("up_fe_Incidencias_Select", "@IdCurso", 1).Rows(0)("FechaCorreccion"), [Is].EqualTo(DBNull.Value))
    End Sub

    ''' <summary>
    ''' La incidencia de una matrícula lleva los códigos y fechas de su curso, el filtro de código de curso la
    ''' encuentra y la matrícula queda con incidencias.
    ''' </summary>
    <Test>
    Public Sub IncidenciaDelAlumnoTomaSuCursoYLaMatriculaQuedaConIncidencias()
        ' The enrolment list opens with the row IdCursoAlumno 1 selected, so the new incident
        ' belongs to that enrolment.
        Dim matriculas As Form = Ayuda.AbrirEnFila("uxMenuAlumnosCursos", "IdCursoAlumno", 1)
        Dim lista As Form = Ayuda.Pulsar(matriculas, "uxToolStripButtonVerIncidencias")
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        CType(Ayuda.Buscar(ficha, "uxtxtObservaciones"), LabelText).Valor = "Sin manual del curso"
        Ayuda.Guardar(ficha)
        Ayuda.Espera(lista)
        Dim fila As DataGridViewRow = CType(Ayuda.Miembro(lista, "GridPrincipal"), DataGridView).Rows.Cast(Of DataGridViewRow)().Single(Function(f) f.Cells("uxColumnObservaciones").Value.Equals("Sin manual del curso"))
        ' These fields are not typed in. They come from the enrolment's course: action A001,
        ' course 001, running from 2026-01-12 to 2026-01-30.
        Assert.That({"uxColumnCodigoAccionFormativa", "uxColumnCodigoCurso", "uxColumnFechaInicio", "uxColumnFechaFin"}.Select(Function(c) fila.Cells(c).Value),
                    [Is].EqualTo({"A001", "001", New Date(2026, 1, 12), New Date(2026, 1, 30)}))
        Dim menu As Form = Ayuda.AbrirMenu("uxMenuIncidenciasAlumnosCursos")
        Dim codigo As FiltroText = CType(Ayuda.Buscar(menu, "uxfltCodigoCurso"), FiltroText)
        ' The filter is ticked before its value is set, so the search applies course code 001.
        codigo.Checked = True
        codigo.Valor = "001"
        Assert.That(Ayuda.Busca(menu).Rows.Cast(Of DataGridViewRow)().Select(Function(f) f.Cells("uxColumnObservaciones").Value), Has.Member("Sin manual del curso"))
        Dim matricula As DataGridViewRow = Ayuda.Busca(matriculas).Rows.Cast(Of DataGridViewRow)().Single(Function(f) CInt(f.Cells("uxColumnIdCursoAlumno").Value) = 1)
        Assert.That(matricula.Cells("uxColumnConIncidencias").Value, [Is].EqualTo("Sí"))
    End Sub

    ''' <summary>
    ''' In the menu's list the New button exists as a member but has no owner tool strip, so the
    ''' user has no button to press.
    ''' </summary>
    <Test>
    Public Sub DesdeElMenuNoSeCreanIncidencias()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuIncidenciasCursos")
        Assert.That(CType(Ayuda.Elemento(lista, "uxToolStripButtonNuevo"), ToolStripItem).Owner, [Is].Null)
    End Sub

End Class
