''' <summary>Encuestas, su asignación en Sophia y las respuestas de los cursos, desde sus menús.</summary>
<TestFixture>
Public Class EncuestasTests
    Inherits PruebaPrograma

    <Test>
    Public Sub EncuestasSeFiltranEnLaPestanaDeFormacionEmpresarial()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuEncuestas")
        Dim pestanas As TabControl = CType(Ayuda.Buscar(lista, "uxTabFiltros"), TabControl)
        ' The filters include the uxTabPageSophia tab but not the uxTabPageGesfemxa tab.
        Assert.That(pestanas.TabPages.Cast(Of TabPage)().Select(Function(p) p.Name), Has.Member("uxTabPageSophia").And.No.Member("uxTabPageGesfemxa"))
        pestanas.SelectedTab = pestanas.TabPages("uxTabPageSophia")
        Dim accion As FiltroBuscar = CType(Ayuda.Buscar(lista, "uxfltAccionFormativaSophia"), FiltroBuscar)
        ' The filter is ticked before its value is chosen in the search dialog.
        accion.Checked = True
        Ayuda.ElegirEnBuscador(lista, "uxfltAccionFormativaSophia", "IdAccionFormativa", 2)
        ' Action 2 leaves only encuesta 2. The column is read as "idencuesta" in lower case.
        Assert.That(Ayuda.Busca(lista).Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView)("idencuesta")), [Is].EqualTo({2}))
        ' The status bar describes the active filter.
        Assert.That(CStr(Ayuda.Miembro(lista, "ToolStripStatusLabelFiltro").Text), Does.Contain("Con acción formativa"))
        ' Con la agrupación, las asignadas a ella en Sophia.
        accion.Checked = False
        Dim agrupacion As FiltroList = CType(Ayuda.Buscar(lista, "uxfltAgrupacionSophia"), FiltroList)
        agrupacion.Checked = True
        ' The first agrupación in the list is selected, and it is expected to be agrupación 1.
        agrupacion.ListBox.SetSelected(0, True)
        ' Distinct is needed because one encuesta can be linked to an agrupación more than once.
        Dim asignadas As IEnumerable(Of Object) = Ayuda.Consulta("up_fe_EncuestasAgrupaciones_Select", "@IdAgrupacion", 1).Rows.Cast(Of DataRow)().Select(Function(f) f("IdEncuesta")).Distinct()
        ' EquivalentTo ignores order. Member(2) makes sure the expected set is not simply empty.
        Assert.That(Ayuda.Busca(lista).Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView)("idencuesta")), [Is].EquivalentTo(asignadas).And.Member(2))
        agrupacion.Checked = False
        ' Con el consultor, la modalidad o el año, las asignadas a sus acciones formativas; y las de preguntas erróneas.
        Dim Encuestas = Function() Ayuda.Busca(lista).Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView)("idencuesta")).ToList()
        Dim consultor As FiltroBuscar = CType(Ayuda.Buscar(lista, "uxfltConsultorSophia"), FiltroBuscar)
        consultor.Checked = True
        ' Consultor 3 also leaves only encuesta 2.
        Ayuda.ElegirEnBuscador(lista, "uxfltConsultorSophia", "IdConsultor", 3)
        Assert.That(Encuestas(), [Is].EqualTo({2}))
        consultor.Checked = False
        Dim modalidad As FiltroList = CType(Ayuda.Buscar(lista, "uxfltModalidadSophia"), FiltroList)
        modalidad.Checked = True
        ' FindIndex finds the item by IdTipo instead of by its position. If it is missing, the
        ' index is -1 and SetSelected throws.
        modalidad.ListBox.SetSelected(modalidad.ListBox.Items.Cast(Of DataRowView)().ToList().FindIndex(Function(f) CInt(f("IdTipo")) = 11), True)
        Assert.That(Encuestas(), [Is].EqualTo({2}))
        modalidad.Checked = False
        Dim año As FiltroList = CType(Ayuda.Buscar(lista, "uxfltAñoSophia"), FiltroList)
        año.Checked = True
        año.ListBox.SetSelected(año.ListBox.Items.Cast(Of DataRowView)().ToList().FindIndex(Function(f) CInt(f("Año")) = 2025), True)
        ' The expected set is the encuestas linked to action 1, with duplicates removed.
        Dim deLaAccion As IEnumerable(Of Object) = Ayuda.Consulta("up_fe_EncuestasAcciones_Select", "@IdAccion", 1).Rows.Cast(Of DataRow)().Select(Function(f) f("IdEncuesta")).Distinct()
        ' Year 2025 gives action 1's encuestas and not encuesta 2.
        Assert.That(Encuestas(), [Is].EquivalentTo(deLaAccion).And.No.Member(2))
        año.Checked = False
        CType(Ayuda.Buscar(lista, "uxfltPreguntasErroneas"), CheckBox).Checked = True
        ' Only encuesta 2 has erroneous questions.
        Assert.That(Encuestas(), [Is].EqualTo({2}))
    End Sub

    <Test>
    Public Sub AsignarEnSophiaEnlazaLaEncuestaConLaAccionYLaAgrupacion()
        ' The list opens positioned on encuesta 1.
        Dim lista As Form = Ayuda.AbrirEnFila("uxMenuEncuestas", "idencuesta", 1)
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonAsignarEncuestasEnSophia")
        Dim agrupacion As LabelCombo = CType(Ayuda.Buscar(ficha, "uxcmbAgrupacion"), LabelCombo)
        ' Saving with no agrupación is rejected.
        Ayuda.Pulsar(ficha, "uxbtnGuardar")
        ' The rejection shows as an error on the agrupación combo.
        Assert.That(CType(Ayuda.Miembro(ficha, "uxErrorProvider"), ErrorProvider).GetError(agrupacion), [Is].Not.Empty)
        CType(Ayuda.Buscar(ficha, "uxcmbAccionFormativa"), LabelCombo).Valor = 1
        agrupacion.Valor = 1
        Ayuda.Pulsar(ficha, "uxbtnGuardar")
        ' After the second save, encuesta 1 is linked only to action 1.
        Assert.That(Ayuda.Consulta("up_fe_EncuestasAcciones_Select", "@IdEncuesta", 1).Rows.Cast(Of DataRow)().Select(Function(f) f("IdAccion")), [Is].EqualTo({1}))
        ' It is also linked only to agrupación 1.
        Assert.That(Ayuda.Consulta("up_fe_EncuestasAgrupaciones_Select", "@IdEncuesta", 1).Rows.Cast(Of DataRow)().Select(Function(f) f("IdAgrupacion")), [Is].EqualTo({1}))
    End Sub

    <Test>
    Public Sub DetalleDeEncuestasDeCursosDaUnaFilaPorRespuestaFiltradaPorEncuesta()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuDetalleEncuestasCursos")
        ' Solo queda la pestaña Sophia, que se muestra con sus filtros.
        Dim pestanas As TabControl = CType(Ayuda.Buscar(lista, "uxTabControl"), TabControl)
        ' A single tab remains.
        Assert.That(pestanas.TabPages.Cast(Of TabPage)().Select(Function(p) p.Name), [Is].EqualTo({"uxTabPageFormacionEmpresarial"}))
        ' That tab is the selected one.
        Assert.That(pestanas.SelectedTab, [Is].SameAs(pestanas.TabPages(0)))
        ' The tab and both of its filters are visible.
        Assert.That({pestanas.TabPages(0).Visible, Ayuda.Buscar(lista, "uxfltEncuestasFE").Visible, Ayuda.Buscar(lista, "uxFiltroCursosFE").Visible}, [Is].All.True)
        Dim encuestas As FiltroList = CType(Ayuda.Buscar(lista, "uxfltEncuestasFE"), FiltroList)
        encuestas.Checked = True
        ' The encuesta is found in the list by idencuesta, not by position.
        encuestas.ListBox.SetSelected(encuestas.ListBox.Items.Cast(Of DataRowView)().ToList().FindIndex(Function(f) CInt(f("idencuesta")) = 1), True)
        Dim respuestas As DataGridViewRow() = Ayuda.Busca(lista).Rows.Cast(Of DataGridViewRow)().ToArray()
        ' Encuesta 1 has a single answer, which gives one row with its title, person and date.
        Assert.That(respuestas.Select(Function(f) {f.Cells("uxColumnEncuesta").Value, f.Cells("uxColumnEncuestado").Value, f.Cells("uxColumnFechaRealizacion").Value}),
                    [Is].EqualTo({New Object() {"Encuesta de satisfacción", "Ana García López", New Date(2026, 1, 30)}}))
        ' La respuesta guarda solo su curso: lleva su año, denominación, horas y estado.
        Assert.That({"uxColumnAño", "uxColumnDenominacionAccion", "uxColumnHoras", "uxColumnEstadoCurso"}.Select(Function(c) Convert.ToString(respuestas(0).Cells(c).Value)), [Is].EqualTo({"2026", "Prevención de riesgos laborales", "20", "En preparación"}))
        ' Los filtros de los cursos de Formación Empresarial, con los datos del curso de cada respuesta.
        encuestas.Checked = False
        Dim cursos As RecursosFE.FiltroCursos = CType(Ayuda.Buscar(lista, "uxFiltroCursosFE"), RecursosFE.FiltroCursos)
        ' Code, year, bonificación and modality are all applied together.
        cursos.CheckBoxCodigoCurso.Checked = True
        cursos.TextBoxCodigoCurso.Text = "001"
        cursos.CheckBoxAño.Checked = True
        cursos.TextBoxAño.Text = "2026"
        cursos.CheckBoxBonificado.Checked = True
        cursos.ComboBoxBonificado.SelectedValue = 328
        cursos.CheckBoxModalidad.Checked = True
        ' Modality 8 is found by IdTipo.
        cursos.ListBoxModalidad.SetSelected(cursos.ListBoxModalidad.Items.Cast(Of DataRowView)().ToList().FindIndex(Function(f) CInt(f("IdTipo")) = 8), True)
        ' This helper reads the IdEncuestaCurso of each row shown.
        Dim Filtradas = Function() Ayuda.Busca(lista).Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView)("IdEncuestaCurso")).ToList()
        ' Both answers belong to the course that meets all four conditions.
        Assert.That(Filtradas(), [Is].EquivalentTo({1, 2}))
        ' Bonificación 61 matches neither answer.
        cursos.ComboBoxBonificado.SelectedValue = 61
        Assert.That(Filtradas(), [Is].Empty)
        ' The bonificación is put back, so the empty result below comes only from code "002".
        cursos.ComboBoxBonificado.SelectedValue = 328
        cursos.TextBoxCodigoCurso.Text = "002"
        Assert.That(Filtradas(), [Is].Empty)
    End Sub

End Class
