''' <summary>Horario presencial y horario a distancia de un curso, desde la lista de cursos.</summary>
<TestFixture>
Public Class HorariosCursosTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' Double-clicking cell (0,0) must put "A" in the first student's first cell. After saving,
    ''' course 1 has 15 days and exactly one row for enrolment 1 with Asistencia = 1.
    ''' </summary>
    <Test>
    Public Sub HorarioGuardaDiasYAsistencia()
        Dim cursos As Form = Ayuda.AbrirCursos(1)
        Dim horario As Form = Ayuda.Pulsar(cursos, "uxToolStripButtonHorario")
        Assert.That(horario, [Is].InstanceOf(Of CursosHorarioForm))
        Dim alumnos As DataGridView = CType(Ayuda.Buscar(horario, "uxgrdAlumnos"), DataGridView)
        Ayuda.Llamar(horario, "uxgrdAlumnos_CellDoubleClick", alumnos, New DataGridViewCellEventArgs(0, 0))
        Assert.That(alumnos.Rows(0).Cells(0).Value, [Is].EqualTo("A"))
        Ayuda.Guardar(horario)
        Dim dias As DataTable = Ayuda.Consulta("up_fe_CursosHorarios_Select", "@IdCurso", 1)
        Assert.That(dias.Rows, Has.Count.EqualTo(15))
        Dim asistencia As DataTable = Ayuda.Consulta("up_fe_CursosAlumnosHorarios_Select", "@IdCursoAlumno", 1, "@IdCurso", 1)
        Assert.That(asistencia.Select("Asistencia = 1"), Has.Length.EqualTo(1))
        ' The form is opened again from the course list, not reused, so the "A" it shows must have
        ' been read back from the saved data.
        horario = Ayuda.Pulsar(cursos, "uxToolStripButtonHorario")
        alumnos = CType(Ayuda.Buscar(horario, "uxgrdAlumnos"), DataGridView)
        Assert.That(alumnos.Rows(0).Cells(0).Value, [Is].EqualTo("A"))
    End Sub

    <Test>
    Public Sub HorarioDistanciaSeCopiaEntreAlumnosYSeGuarda()
        Dim horario As Form = Ayuda.Pulsar(Ayuda.AbrirCursos(2), "uxToolStripButtonHorarioDistancia")
        Assert.That(horario, [Is].InstanceOf(Of CursosHorarioDistanciaForm))
        ' Ana (matrícula 2) deja libre la mañana del primer día y su horario se copia a Pedro (matrícula 3).
        Dim grid As DataGridView = CType(Ayuda.Buscar(horario, "uxgrdHorario"), DataGridView)
        ' The row is found by enrolment 2 and IdFila 1, not by position, so the order of the grid
        ' rows does not matter.
        Dim fila As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().First(Function(f) CInt(f.Cells("IdCursoAlumno").Value) = 2 AndAlso CInt(f.Cells("IdFila").Value) = 1)
        Ayuda.Llamar(horario, "uxgrdHorario_CellDoubleClick", grid, New DataGridViewCellEventArgs(5, fila.Index))
        ' The double click and the current cell both point at column 5 of the same row before
        ' enrolment 3 is chosen as the copy target.
        grid.CurrentCell = fila.Cells(5)
        CType(Ayuda.Buscar(horario, "uxcmbCursosAlumnos"), LabelCombo).ComboBox.SelectedValue = 3
        ' The copy asks for confirmation. Yes lets it go ahead, and the save then stores 10 rows
        ' for course 2. Four of enrolment 3's rows have an active morning starting at 09:00, and
        ' the one dated 2025-11-03 has its morning off.
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(horario, "uxbtnCopiarHorario"))
        Ayuda.Guardar(horario)
        Dim guardado As DataTable = Ayuda.Consulta("up_fe_CursosAlumnosHorariosDistancia_Select", "@IdCurso", 2)
        Assert.That(guardado.Rows, Has.Count.EqualTo(10))
        Assert.That(guardado.Select("IdCursoAlumno = 3 AND ActivoMañana = 1 AND HoraInicioMañana = '09:00'"), Has.Length.EqualTo(4))
        Assert.That(guardado.Select("IdCursoAlumno = 3 AND ActivoMañana = 0 AND Dia = #2025-11-03#"), Has.Length.EqualTo(1))
    End Sub

    ''' <summary>
    ''' Course 1 is not a distance course, so the button only shows the warning. No form comes back,
    ''' and horario stays Nothing.
    ''' </summary>
    <Test>
    Public Sub HorarioDistanciaSoloParaCursosADistancia()
        Dim cursos As Form = Ayuda.AbrirCursos(1)
        Dim horario As Form = Nothing
        Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.OK, Sub() horario = Ayuda.Pulsar(cursos, "uxToolStripButtonHorarioDistancia"))
        Assert.That(mensajes, [Is].EqualTo({"Debe seleccionar un curso de modalidad a distancia o mixto con distancia."}))
        Assert.That(horario, [Is].Null)
    End Sub

End Class
