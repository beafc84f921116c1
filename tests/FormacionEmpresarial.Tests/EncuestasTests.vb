''' <summary>Trabajos 81–83: encuestas, su asignación en Sophia y las respuestas de los cursos, desde sus menús.</summary>
<TestFixture>
Public Class EncuestasTests
    Inherits PruebaPrograma

    <Test>
    Public Sub EncuestasSeFiltranEnLaPestanaDeFormacionEmpresarial()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuEncuestas")
        Dim pestanas As TabControl = CType(Ayuda.Buscar(lista, "uxTabFiltros"), TabControl)
        Assert.That(pestanas.TabPages.Cast(Of TabPage)().Select(Function(p) p.Name), Has.Member("uxTabPageSophia").And.No.Member("uxTabPageGesfemxa"))
        pestanas.SelectedTab = pestanas.TabPages("uxTabPageSophia")
        Dim accion As FiltroBuscar = CType(Ayuda.Buscar(lista, "uxfltAccionFormativaSophia"), FiltroBuscar)
        accion.Checked = True
        Ayuda.ElegirEnBuscador(lista, "uxfltAccionFormativaSophia", "IdAccionFormativa", 2)
        Assert.That(Ayuda.Busca(lista).Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView)("idencuesta")), [Is].EqualTo({2}))
        Assert.That(CStr(Ayuda.Miembro(lista, "ToolStripStatusLabelFiltro").Text), Does.Contain("Con acción formativa"))
        ' Con la agrupación, las asignadas a ella en Sophia.
        accion.Checked = False
        Dim agrupacion As FiltroList = CType(Ayuda.Buscar(lista, "uxfltAgrupacionSophia"), FiltroList)
        agrupacion.Checked = True
        agrupacion.ListBox.SetSelected(0, True)
        Dim asignadas As IEnumerable(Of Object) = Ayuda.Consulta("up_fe_EncuestasAgrupaciones_Select", "@IdAgrupacion", 1).Rows.Cast(Of DataRow)().Select(Function(f) f("IdEncuesta")).Distinct()
        Assert.That(Ayuda.Busca(lista).Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView)("idencuesta")), [Is].EquivalentTo(asignadas).And.Member(2))
    End Sub

    <Test>
    Public Sub AsignarEnSophiaEnlazaLaEncuestaConLaAccionYLaAgrupacion()
        Dim lista As Form = Ayuda.AbrirEnFila("uxMenuEncuestas", "idencuesta", 1)
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonAsignarEncuestasEnSophia")
        Dim agrupacion As LabelCombo = CType(Ayuda.Buscar(ficha, "uxcmbAgrupacion"), LabelCombo)
        Ayuda.Pulsar(ficha, "uxbtnGuardar")
        Assert.That(CType(Ayuda.Miembro(ficha, "uxErrorProvider"), ErrorProvider).GetError(agrupacion), [Is].Not.Empty)
        CType(Ayuda.Buscar(ficha, "uxcmbAccionFormativa"), LabelCombo).Valor = 1
        agrupacion.Valor = 1
        Ayuda.Pulsar(ficha, "uxbtnGuardar")
        Assert.That(Ayuda.Consulta("up_fe_EncuestasAcciones_Select", "@IdEncuesta", 1).Rows.Cast(Of DataRow)().Select(Function(f) f("IdAccion")), [Is].EqualTo({1}))
        Assert.That(Ayuda.Consulta("up_fe_EncuestasAgrupaciones_Select", "@IdEncuesta", 1).Rows.Cast(Of DataRow)().Select(Function(f) f("IdAgrupacion")), [Is].EqualTo({1}))
    End Sub

    <Test>
    Public Sub DetalleDeEncuestasDeCursosDaUnaFilaPorRespuestaFiltradaPorEncuesta()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuDetalleEncuestasCursos")
        ' Solo queda la pestaña Sophia, que se muestra con sus filtros.
        Dim pestanas As TabControl = CType(Ayuda.Buscar(lista, "uxTabControl"), TabControl)
        Assert.That(pestanas.TabPages.Cast(Of TabPage)().Select(Function(p) p.Name), [Is].EqualTo({"uxTabPageFormacionEmpresarial"}))
        Assert.That(pestanas.SelectedTab, [Is].SameAs(pestanas.TabPages(0)))
        Assert.That({pestanas.TabPages(0).Visible, Ayuda.Buscar(lista, "uxfltEncuestasFE").Visible, Ayuda.Buscar(lista, "uxFiltroCursosFE").Visible}, [Is].All.True)
        Dim encuestas As FiltroList = CType(Ayuda.Buscar(lista, "uxfltEncuestasFE"), FiltroList)
        encuestas.Checked = True
        encuestas.ListBox.SetSelected(encuestas.ListBox.Items.Cast(Of DataRowView)().ToList().FindIndex(Function(f) CInt(f("idencuesta")) = 1), True)
        Dim respuestas As DataGridViewRow() = Ayuda.Busca(lista).Rows.Cast(Of DataGridViewRow)().ToArray()
        Assert.That(respuestas.Select(Function(f) {f.Cells("uxColumnEncuesta").Value, f.Cells("uxColumnEncuestado").Value, f.Cells("uxColumnFechaRealizacion").Value}),
                    [Is].EqualTo({New Object() {"Encuesta de satisfacción", "Ana García López", New Date(2026, 1, 30)}}))
    End Sub

End Class
