''' <summary>Docentes del curso asignados a los tipos de encuesta, desde la lista de cursos.</summary>
<TestFixture>
Public Class EncuestasDocentesCursoTests
    Inherits PruebaPrograma

    <Test>
    Public Sub DocenteSeAsignaUnaVezAlTipoDeEncuesta()
        ' The list opens from the course list positioned on course 1.
        Dim lista As Form = Ayuda.Pulsar(Ayuda.AbrirCursos(1), "uxToolStripButtonDocentesCursoTiposEncuestaAsociadoA")
        Assert.That(lista, [Is].InstanceOf(Of CursosDocentesTiposEncuestaAsociadoAForm))
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        Dim docente As LabelCombo = CType(Ayuda.Buscar(ficha, "uxcmbIdCursoDocente"), LabelCombo)
        ' The docente is chosen through the inner ComboBox by IdCursoDocente 1.
        docente.ComboBox.SelectedValue = 1
        CType(Ayuda.Buscar(ficha, "uxtxtApodo"), Control).Text = "Tutor"
        Ayuda.Guardar(ficha)
        ' Querying course 1 with tipo 15 must find exactly the one saved row, for docente 1.
        Dim asignados As DataTable = Ayuda.Consulta("up_fe_CursosDocentes_TiposEncuestaAsociadoA_Select", "@IdCurso", 1, "@IdTipoEncuestaAsociadoA", 15)
        Assert.That(asignados.Rows, Has.Count.EqualTo(1))
        Assert.That(asignados.Rows(0)("IdCursoDocente"), [Is].EqualTo(1))
        ' Espera lets the list reload before its grid is read.
        Ayuda.Espera(lista)
        Dim filas As DataGridViewRowCollection = CType(Ayuda.Miembro(lista, "GridPrincipal"), DataGridView).Rows
        Assert.That(filas, Has.Count.EqualTo(1))
        ' The Curso column shows the course code.
        Assert.That(filas(0).Cells("uxColumnCurso").Value, [Is].EqualTo("001"))
        ' Con Modificar la ficha enseña su docente y se guarda.
        Ayuda.Seleccionar(lista, "IdCursoDocente", 1)
        ficha = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
        ' The edit form loads the assigned docente back into its combo.
        Assert.That(CType(Ayuda.Buscar(ficha, "uxcmbIdCursoDocente"), LabelCombo).ComboBox.SelectedValue, [Is].EqualTo(1))
        CType(Ayuda.Buscar(ficha, "uxtxtApodo"), Control).Text = "Tutora"
        Ayuda.Guardar(ficha)
        ' The edited nickname replaces the old one on the same row.
        Assert.That(Ayuda.Consulta("up_fe_CursosDocentes_TiposEncuestaAsociadoA_Select", "@IdCurso", 1).Rows(0)("Apodo"), [Is].EqualTo("Tutora"))
        ' El docente ya asignado no se ofrece de nuevo y sin docente no se guarda.
        ficha = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        docente = CType(Ayuda.Buscar(ficha, "uxcmbIdCursoDocente"), LabelCombo)
        ' The combo is empty because the course's only docente is already assigned.
        Assert.That(docente.ComboBox.Items, [Is].Empty)
        ' Saving with no docente must store nothing, so the count stays at one.
        Ayuda.Guardar(ficha)
        Assert.That(Ayuda.Consulta("up_fe_CursosDocentes_TiposEncuestaAsociadoA_Select", "@IdCurso", 1).Rows, Has.Count.EqualTo(1))
    End Sub

End Class
