''' <summary>Inspecciones de cursos, desde la lista de cursos.</summary>
<TestFixture>
Public Class InspeccionesCursosTests
    Inherits PruebaPrograma

    <Test>
    Public Sub InspeccionSeGuardaConCursoYEstado()
        ' Opens the inspections list from the courses menu. The type check comes first because the
        ' rest of the test reads members of that form by name.
        Dim inspecciones As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuCursos"), "uxToolStripButtonCursosInspecciones")
        Assert.That(inspecciones, [Is].InstanceOf(Of CursosInspeccionesForm))
        Ayuda.Busca(inspecciones)
        Dim ficha As Form = Ayuda.Pulsar(inspecciones, "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of CursosInspeccionesModiForm))
        ' Sin curso ni estado no se guarda.
        Ayuda.Guardar(ficha)
        ' With neither a course nor a status chosen, the save must store nothing, so the
        ' unfiltered select still returns no rows.
        Assert.That(Ayuda.Consulta("up_fe_CursosInspecciones_Select").Rows, Has.Count.EqualTo(0))
        Dim curso As LabelBuscar = CType(Ayuda.Buscar(ficha, "uxfndCurso"), LabelBuscar)
        ' Pressing the finder's searcher opens the course list. The callback picks course 1 in it
        ' and confirms the choice, and the OK answer closes it, which leaves 1 as the finder's
        ' value.
        Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Llamar(Ayuda.Miembro(curso, "oBuscador"), "Pulsa"),
                        Sub(lista)
                            ControlUX.SeleccionaRegistro(Ayuda.Busca(lista), "uxColumnIdCurso", 1)
                            Ayuda.Llamar(lista, "SeleccionarRegistro")
                        End Sub)
        Assert.That(curso.Valor, [Is].EqualTo(1))
        ' Index 0 takes whichever status comes first. The test later checks only that some status
        ' id was stored, not which one.
        CType(Ayuda.Buscar(ficha, "uxcmbTipoEstado"), LabelCombo).ComboBox.SelectedIndex = 0
        CType(Ayuda.Buscar(ficha, "uxtxtObservaciones"), Control).Text = "Inspección de prueba"
        Ayuda.Guardar(ficha)
        Dim guardadas As DataTable = Ayuda.Consulta("up_fe_CursosInspecciones_Select", "@IdCurso", 1)
        Assert.That(guardadas.Rows, Has.Count.EqualTo(1))
        Assert.That(guardadas.Rows(0)("Observaciones"), [Is].EqualTo("Inspección de prueba"))
        Assert.That(guardadas.Rows(0)("IdTipoEstado"), [Is].Not.EqualTo(DBNull.Value))
        ' Waits for the list to reload, so the new inspection counts as its only row.
        Ayuda.Espera(inspecciones)
        Assert.That(CType(Ayuda.Miembro(inspecciones, "GridPrincipal"), DataGridView).Rows, Has.Count.EqualTo(1))
    End Sub

End Class
