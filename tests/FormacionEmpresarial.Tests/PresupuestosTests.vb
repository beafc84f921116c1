''' <summary>Presupuestos y las acciones de su lista, desde su menú.</summary>
<TestFixture>
Public Class PresupuestosTests
    Inherits PruebaPrograma

    <Test>
    Public Sub PresupuestoAMedidaSeGuardaNumeradoConSusPartidas()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuPresupuestos")
        Assert.That(lista, [Is].InstanceOf(Of PresupuestosForm))
        ' Fills a new made-to-measure budget for client 1 with a single "Docencia" line of 1000
        ' that is not yet saved.
        Dim ficha As Form = NuevoPresupuesto(lista)
        ' Los campos estrechos con la etiqueta encima (Nº Alumnos…) ocupan todo su ancho bajo ella.
        For Each campo As String In {"uxnumNumeroAlumnos", "uxtxtHorasPresenciales", "uxcmbComunidad", "uxtxtCodigoGrupoCliente"}
            ' Each narrow field must stretch its inner controls panel, read by member name, to its
            ' own full width.
            Dim control As Control = Ayuda.Buscar(ficha, campo)
            Assert.That(CType(Ayuda.Miembro(control, "PanelControles"), Control).Width, [Is].EqualTo(control.Width), campo)
        Next
        ' Nº jornadas y Nº Alumnos tecleados se ven (el texto no queda bajo los botones) y se guardan.
        Dim jornadas As NumericUpDown = CType(Ayuda.Buscar(ficha, "uxnumNumeroJornadas"), NumericUpDown)
        ' Nº Alumnos is a labelled wrapper, so its inner NumericUpDown is looked up inside it. Nº
        ' jornadas is a bare NumericUpDown.
        Dim alumnos As NumericUpDown = CType(Ayuda.Buscar(Ayuda.Buscar(ficha, "uxnumNumeroAlumnos"), "uxnumValor"), NumericUpDown)
        For Each tecleado As KeyValuePair(Of NumericUpDown, String) In {New KeyValuePair(Of NumericUpDown, String)(jornadas, "3"), New KeyValuePair(Of NumericUpDown, String)(alumnos, "8")}
            ' Selecting the whole current text makes the typed digits replace it rather than be
            ' appended.
            tecleado.Key.Select(0, tecleado.Key.Text.Length)
            Ayuda.Teclea(tecleado.Key, tecleado.Value)
            ' Besides its text box, the NumericUpDown has one other child control. The text box
            ' must end at or before that child's left edge, so typed digits are not hidden.
            Dim texto As TextBox = tecleado.Key.Controls.OfType(Of TextBox)().Single()
            Assert.That(texto.Text, [Is].EqualTo(tecleado.Value))
            Assert.That(texto.Right, [Is].LessThanOrEqualTo(tecleado.Key.Controls.Cast(Of Control)().Single(Function(c) c IsNot texto).Left))
        Next
        CType(Ayuda.Buscar(ficha, "uxcmbTipoEnvioClaves"), LabelCombo).Valor = 1
        ' The number is read before saving because the saved row is looked up by it afterwards.
        Dim numero As String = Ayuda.Buscar(ficha, "uxtxtNumeroPresupuesto").Text
        Ayuda.Guardar(ficha)

        ' Rows(0) throws if no budget with that number was stored.
        Dim presupuesto As DataRow = Ayuda.Consulta("up_fe_Presupuestos_Select", "@Numero", numero).Rows(0)
        Assert.That(presupuesto("IdCliente"), [Is].EqualTo(1))
        Assert.That({presupuesto("NumeroJornadas"), presupuesto("NumeroAlumnos")}, [Is].EqualTo({3, 8}))
        Assert.That(presupuesto("IdTipoPresupuesto"), [Is].EqualTo(72))
        Dim partidas As DataTable = Ayuda.Consulta("up_fe_Presupuestos_Partidas_Select", "@IdPresupuesto", presupuesto("IdPresupuesto"))
        ' Each line becomes "Descripcion=Importe". The line added with price 1000 and quantity 1
        ' must give exactly "Docencia=1000".
        Assert.That(partidas.Rows.Cast(Of DataRow)().Select(Function(f) CStr(f("Descripcion")) & "=" & CDec(f("Importe"))), [Is].EquivalentTo({"Docencia=1000"}))

        ' La lista muestra sus tipos, estado y delegación, y su propuesta de Word lleva su importe y su fecha.
        Assert.That(Ayuda.Seleccionar(lista, "Numero", numero), [Is].EqualTo(1))
        ' Seleccionar matched one row, so the grid's current row is the budget just saved.
        Dim actual As DataGridViewRow = CType(Ayuda.Miembro(lista, "GridPrincipal"), DataGridView).CurrentRow
        Dim fila As DataRowView = CType(actual.DataBoundItem, DataRowView)
        Assert.That({fila("TipoPresupuesto"), fila("TipoProducto"), fila("TipoEstadoPresupuesto"), fila("Delegacion")}, [Is].EqualTo({"Acción a medida", "Formación a medida", "Pendiente", "Madrid"}))
        ' Y el tipo de documento de su cliente y el nombre de su envío de claves.
        Assert.That({actual.Cells("uxColumnTipoDocumentoIdentificacion").Value, actual.Cells("uxColumnEnvioClaves").Value}, [Is].EqualTo({"CIF", "Sí"}))
        ' Importe total: el precio final, las partidas con el margen por defecto (20 %).
        Assert.That(TextoExportado(lista), Does.Contain("Importe total" & vbTab & "1200,00 €").And.Contain("a " & Date.Today.ToString("d 'de' MMMM", New Globalization.CultureInfo("es-ES")) & "."))
    End Sub

    <Test>
    Public Sub PresupuestoAceptadoSoloSeModificaConSuBoton()
        ' Budget 2 is the accepted one in this data.
        Dim lista As Form = AbrirEnFila(2)
        ' The edit and delete buttons must each give the same refusal and open no form.
        For Each boton As String In {"uxToolStripButtonModificar", "uxToolStripButtonEliminar"}
            Dim abierta As Form = Nothing
            ' The lambda keeps what Pulsar returned, so the test can check that no form opened,
            ' while Contestar collects the messages shown and answers them with Yes.
            Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.Yes, Sub() abierta = Ayuda.Pulsar(lista, boton))
            Assert.That(mensajes, [Is].EqualTo({"No se puede modificar un presupuesto aceptado."}), boton)
            Assert.That(abierta, [Is].Null, boton)
        Next
        ' Budget 2 still exists, so the Yes answer did not delete it.
        Assert.That(Ayuda.Consulta("up_fe_Presupuestos_Select", "@IdPresupuesto", 2).Rows, Has.Count.EqualTo(1))
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonModificarPresupuestoAceptado")
        Assert.That(ficha, [Is].InstanceOf(Of PresupuestosModiForm))
        ' The dedicated button opens the edit form for the selected budget, id 2.
        Assert.That(CType(ficha, PresupuestosModiForm).Id, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub ConsultorDePresupuestoFacturadoNoSeCambia()
        ' Budget 2 is refused as already invoiced. For budget 1, the consultant form opens with
        ' its finder enabled.
        Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(AbrirEnFila(2), "uxToolStripButtonModificarConsultor"))
        Assert.That(mensajes, [Is].EqualTo({"El presupuesto ya ha sido facturado."}))
        Dim ficha As Form = Ayuda.Pulsar(AbrirEnFila(1), "uxToolStripButtonModificarConsultor")
        Assert.That(Ayuda.Buscar(ficha, "uxfndConsultor").Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub DuplicarAñadeLaCopiaALaLista()
        ' Un presupuesto borrado: su clave no se da a la copia, que no hereda sus partidas.
        Dim ficha As Form = NuevoPresupuesto(Ayuda.AbrirMenu("uxMenuPresupuestos"))
        ' A fresh budget is saved only to be deleted, so the copy made later must still get a
        ' higher id than this freed one.
        Ayuda.Guardar(ficha)
        Dim borrado As Integer = CType(ficha, PresupuestosModiForm).Id
        ' Yes confirms the deletion prompt.
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(AbrirEnFila(borrado), "uxToolStripButtonEliminar"))
        Assert.That(Ayuda.Consulta("up_fe_Presupuestos_Select", "@IdPresupuesto", borrado).Rows, [Is].Empty)
        Dim lista As Form = AbrirEnFila(3)
        Dim rejilla As DataGridView = CType(Ayuda.Miembro(lista, "GridPrincipal"), DataGridView)
        ' The count is taken before duplicating because the copy is expected as one extra row
        ' appended at the end.
        Dim antes As Integer = rejilla.Rows.Count
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(lista, "uxToolStripDuplicar"))
        Assert.That(rejilla.Rows.Count, [Is].EqualTo(antes + 1))
        Dim copia As DataRowView = CType(rejilla.Rows(rejilla.Rows.Count - 1).DataBoundItem, DataRowView)
        Assert.That(copia("IdPresupuesto"), [Is].GreaterThan(borrado))
        ' The copy keeps the internal code and client of budget 3, joined here with "/".
        Assert.That(copia("CodigoInterno") & "/" & copia("IdCliente"), [Is].EqualTo("E-003/1"))
        Assert.That(copia("Numero"), [Is].GreaterThan(3))
        Dim partidas As DataTable = Ayuda.Consulta("up_fe_Presupuestos_Partidas_Select", "@IdPresupuesto", copia("IdPresupuesto"))
        ' The copy carries budget 3's "Formación=1500" line and none of the deleted budget's
        ' lines.
        Assert.That(partidas.Rows.Cast(Of DataRow)().Select(Function(f) CStr(f("Descripcion")) & "=" & CDec(f("Importe"))), [Is].EquivalentTo({"Formación=1500"}))
        ' Guardada sin cambios, la copia conserva su partida y su total.
        Assert.That(Ayuda.Seleccionar(lista, "IdPresupuesto", copia("IdPresupuesto")), [Is].EqualTo(1))
        ' The copy is opened with the accepted-budget button and saved untouched. Its line and its
        ' total of 1500 must survive that round trip.
        Ayuda.Guardar(Ayuda.Pulsar(lista, "uxToolStripButtonModificarPresupuestoAceptado"))
        partidas = Ayuda.Consulta("up_fe_Presupuestos_Partidas_Select", "@IdPresupuesto", copia("IdPresupuesto"))
        Assert.That(partidas.Rows.Cast(Of DataRow)().Select(Function(f) CStr(f("Descripcion")) & "=" & CDec(f("Importe"))), [Is].EquivalentTo({"Formación=1500"}))
        Assert.That(Ayuda.Consulta("up_fe_Presupuestos_Select", "@IdPresupuesto", copia("IdPresupuesto")).Rows(0)("Total"), [Is].EqualTo(1500))
    End Sub

    <Test>
    Public Sub ExportarRellenaLaPropuestaDeWordConSusTablas()
        ' The form returned by the export has as its title the path of the generated file, which
        ' NPOI opens and reads.
        Dim ventana As Form = Ayuda.Pulsar(AbrirEnFila(1), "uxToolStripButtonExportarPresupuesto")
        Assert.That(ventana, [Is].Not.Null, "Word no mostró el documento.")
        Using archivo As Stream = File.OpenRead(ventana.Text)
            Dim documento As New NPOI.XWPF.UserModel.XWPFDocument(archivo)
            Dim texto As String = New NPOI.XWPF.Extractor.XWPFWordExtractor(documento).Text
            ' The client name and the hours must be filled in, and the text xEmpresax must not
            ' remain.
            Assert.That(texto, Does.Contain("Propuesta formativa para Cliente de Ejemplo S.L.").And.Contain("20 horas presenciales").And.Not.Contain("xEmpresax"))
            Assert.That(texto, Does.Contain("Importe total" & vbTab & "1500,00 €").And.Contain("En Madrid, a 5 de enero."))
            ' Tables are indexed from zero, so these are the document's second and third tables.
            Assert.That(documento.Tables(1).Text, Does.Contain("Conocer los riesgos del puesto de trabajo."))
            Assert.That(documento.Tables(2).Text, Does.Contain("Conceptos básicos de prevención."))
        End Using
    End Sub

    <Test>
    Public Sub CursoSeLigaAlPresupuestoAceptadoYSeDesliga()
        Dim lista As Form = AbrirEnFila(2)
        ' ElegirCurso handles the course list that opens, selecting course 1 and assigning it.
        ' Unlinking afterwards sets IdCurso back to DBNull.
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(lista, "uxToolStripLigarCurso"), AddressOf ElegirCurso)
        Assert.That(Ayuda.Consulta("up_fe_Presupuestos_Select", "@IdPresupuesto", 2).Rows(0)("IdCurso"), [Is].EqualTo(1))
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(lista, "uxToolStripDesligarCurso"))
        Assert.That(Ayuda.Consulta("up_fe_Presupuestos_Select", "@IdPresupuesto", 2).Rows(0)("IdCurso"), [Is].EqualTo(DBNull.Value))
    End Sub

    <Test>
    Public Sub NuevoCursoDesdeLigarACursoSeCargaEntero()
        Dim curso As CursosModiForm = Nothing
        ' Starts as True, so the final check fails unless the callback really read the tab pages
        ' of the course form.
        Dim inspecciones As Boolean = True
        Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(AbrirEnFila(2), "uxToolStripLigarCurso"),
            Sub(d)
                ' The callback sees each dialog that opens. On the course list it presses Nuevo.
                ' On the course form it records the tabs. Both are closed with Cancel, so nothing
                ' is linked.
                If TypeOf d Is CursosModiForm Then
                    curso = CType(d, CursosModiForm)
                    ' Al final de la carga, un curso nuevo pierde la pestaña de inspecciones.
                    inspecciones = CType(Ayuda.Buscar(d, "uxTab"), TabControl).TabPages.ContainsKey("uxTabPageInspecciones")
                    d.DialogResult = DialogResult.Cancel
                Else
                    Ayuda.Pulsar(d, "uxToolStripButtonNuevo")
                    d.DialogResult = DialogResult.Cancel
                End If
            End Sub)
        Assert.That(curso, [Is].Not.Null, "No se abrió la ficha del curso.")
        ' No message box may appear while the new course loads.
        Assert.That(mensajes, [Is].Empty)
        Assert.That(inspecciones, [Is].False)
    End Sub

    <Test>
    Public Sub CursoNoSeLigaADosPresupuestosDelMismoCliente()
        ' Budgets 1 and 3 share a client, and budget 1 already has course 1. Linking course 1 to
        ' budget 3 is therefore refused, and its IdCurso stays DBNull.
        Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(AbrirEnFila(3), "uxToolStripLigarCurso"), AddressOf ElegirCurso)
        Assert.That(mensajes, [Is].EqualTo({"No se puede ligar un curso a dos o más presupuestos del mismo cliente."}))
        Assert.That(Ayuda.Consulta("up_fe_Presupuestos_Select", "@IdPresupuesto", 3).Rows(0)("IdCurso"), [Is].EqualTo(DBNull.Value))
        ' Budget 1 is not accepted, so the button gives a single message asking for approved
        ' budgets.
        mensajes = Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(AbrirEnFila(1), "uxToolStripLigarCurso"))
        Assert.That(mensajes.Single(), Does.StartWith("Seleccione presupuestos aprobados"))
    End Sub

    <Test>
    Public Sub PropuestaNumeradaParaPresupuestosDeUnCliente()
        Dim lista As Form = AbrirEnFila(1, 3)
        ' Budgets 1 and 3 share a client, so one proposal is created for both, and the callback
        ' saves the proposal dialog.
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(lista, "uxToolStripCrearPropuesta"), Sub(d) Ayuda.Pulsar(d, "uxbtnGuardar"))
        ' Reads IdPropuesta for each budget. Both must hold the same non-null id.
        Dim propuestas As List(Of Object) = {1, 3}.Select(Function(id) Ayuda.Consulta("up_fe_Presupuestos_Select", "@IdPresupuesto", id).Rows(0)("IdPropuesta")).ToList()
        Assert.That(propuestas(0), [Is].Not.EqualTo(DBNull.Value).And.EqualTo(propuestas(1)))
        Assert.That(Ayuda.Consulta("up_fe_Propuestas_Select", "@IdPropuesta", propuestas(0)).Rows(0)("Numero"), [Is].GreaterThan(1))

        ' Deleting the proposal clears the link on the budgets and removes the proposal row
        ' itself.
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(lista, "uxToolStripEliminarPropuesta"))
        Assert.That(Ayuda.Consulta("up_fe_Presupuestos_Select", "@IdPresupuesto", 3).Rows(0)("IdPropuesta"), [Is].EqualTo(DBNull.Value))
        Assert.That(Ayuda.Consulta("up_fe_Propuestas_Select", "@IdPropuesta", propuestas(0)).Rows, [Is].Empty)

        ' Budgets 1 and 2 belong to different clients, so creating a proposal for them is refused.
        Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(AbrirEnFila(1, 2), "uxToolStripCrearPropuesta"))
        Assert.That(mensajes, [Is].EqualTo({"Seleccione presupuestos del mismo cliente."}))
    End Sub

    <Test>
    Public Sub SinPresupuestosElegidosLosBotonesDeCursoYPropuestaAvisan()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuPresupuestos")
        ' Id -1 matches no row, so the buttons below run with nothing selected.
        Ayuda.Seleccionar(lista, "IdPresupuesto", -1)
        Dim mensajes As New List(Of String)
        ' Messages are collected in button order. Only the create-proposal button mentions the
        ' same client.
        For Each boton As String In {"uxToolStripLigarCurso", "uxToolStripDesligarCurso", "uxToolStripCrearPropuesta", "uxToolStripLigarAPropuesta", "uxToolStripDesligarPropuesta", "uxToolStripEliminarPropuesta"}
            mensajes.AddRange(Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(lista, boton)))
        Next
        Assert.That(mensajes, [Is].EqualTo({"Seleccione uno o varios registros.", "Seleccione uno o varios registros.", "Seleccione uno o varios registros del mismo cliente.",
                                             "Seleccione uno o varios registros.", "Seleccione uno o varios registros.", "Seleccione uno o varios registros."}))
    End Sub

    <Test>
    Public Sub PropuestaSeLigaPorSuNumeroYFiltraLaLista()
        Dim lista As Form = AbrirEnFila(1)
        ' A proposal is created for budget 1 alone, and its number is read back to link budget 3
        ' by typing it.
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(lista, "uxToolStripCrearPropuesta"), Sub(d) Ayuda.Pulsar(d, "uxbtnGuardar"))
        Dim idPropuesta As Object = Ayuda.Consulta("up_fe_Presupuestos_Select", "@IdPresupuesto", 1).Rows(0)("IdPropuesta")
        Dim numero As String = CStr(Ayuda.Consulta("up_fe_Propuestas_Select", "@IdPropuesta", idPropuesta).Rows(0)("Numero"))
        Assert.That(Ayuda.Seleccionar(lista, "IdPresupuesto", 3), [Is].EqualTo(1))
        Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(lista, "uxToolStripLigarAPropuesta"),
                        Sub(d)
                            ' The link dialog has a single text box. It receives the number, and
                            ' the dialog's accept button is clicked.
                            d.Controls.OfType(Of TextBox)().Single().Text = numero
                            CType(d.AcceptButton, Button).PerformClick()
                        End Sub)
        Assert.That(Ayuda.Consulta("up_fe_Presupuestos_Select", "@IdPresupuesto", 3).Rows(0)("IdPropuesta"), [Is].EqualTo(idPropuesta))

        Dim filtro As FiltroText = CType(Ayuda.Buscar(lista, "uxfltNumeroPropuesta"), FiltroText)
        ' With the proposal-number filter checked, the list must show exactly budgets 1 and 3,
        ' both dated today.
        filtro.Checked = True
        filtro.Valor = numero
        Dim filas As IEnumerable(Of DataRowView) = Ayuda.Busca(lista).Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView))
        Assert.That(filas.Select(Function(f) f("IdPresupuesto")), [Is].EquivalentTo({1, 3}))
        Assert.That(filas.Select(Function(f) f("FechaPropuesta")), [Is].All.EqualTo(Date.Today))
    End Sub

    <Test>
    Public Sub BusquedaFiltraPorAñoCursoLigadoCodigosYFacturado()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuPresupuestos")
        ' The year filter is checked when the list opens. It is unchecked so each call to
        ' Filtradas tests a single filter.
        CType(Ayuda.Buscar(lista, "uxfltAño"), FiltroText).Checked = False
        ' Filas de la lista con solo ese filtro marcado, con ese valor.
        Dim Filtradas = Function(filtro As String, valor As Object) As List(Of DataGridViewRow)
                            Dim control As Object = Ayuda.Buscar(lista, filtro)
                            control.Checked = True
                            control.Valor = valor
                            Dim filas As List(Of DataGridViewRow) = Ayuda.Busca(lista).Rows.Cast(Of DataGridViewRow)().ToList()
                            control.Checked = False
                            Return filas
                        End Function
        Dim Id = Function(f As DataGridViewRow) CType(f.DataBoundItem, DataRowView)("IdPresupuesto")
        ' No budget is from 2025, while 1, 2 and 3 are all from 2026.
        Assert.That(Filtradas("uxfltAño", "2025"), [Is].Empty)
        Assert.That(Filtradas("uxfltAño", "2026").Select(Id), Has.Member(1).And.Member(2).And.Member(3))
        ' Value 1 keeps only rows showing "Sí". Budget 1 is among them, with action A001 and
        ' course 001.
        Dim ligados As List(Of DataGridViewRow) = Filtradas("uxfltLigadoCurso", 1)
        Assert.That(ligados.Select(Function(f) f.Cells("uxColumnLigadoCurso").Value), [Is].All.EqualTo("Sí"))
        Dim ligado As DataGridViewRow = ligados.Single(Function(f) Id(f) = 1)
        Assert.That({ligado.Cells("uxColumnCodigoAccionFormativa").Value, ligado.Cells("uxColumnCodigoCurso").Value}, [Is].EqualTo({"A001", "001"}))
        ' Value 0 gives the unlinked budgets, which include 3 but not 1.
        Assert.That(Filtradas("uxfltLigadoCurso", 0).Select(Id), Has.Member(3).And.No.Member(1))
        Assert.That(Filtradas("uxtxtCodigoAccion", "A001").Select(Id), Has.Member(1).And.Member(2).And.Member(3))
        ' Filtering by action code LA003 returns no budget.
        Assert.That(Filtradas("uxtxtCodigoAccion", "LA003"), [Is].Empty)
        Assert.That(Filtradas("uxfltCodigoCurso", "001").Select(Id), Has.Member(1).And.No.Member(3))
        ' Invoiced 1 leaves only budget 2, and invoiced 0 leaves 1 and 3.
        Assert.That(Filtradas("uxfltFacturado", 1).Select(Id), [Is].EqualTo({2}))
        Assert.That(Filtradas("uxfltFacturado", 0).Select(Id), Has.Member(1).And.Member(3).And.No.Member(2))
    End Sub

    <Test>
    Public Sub ClienteElegidoEnLaListaDelBuscadorFiltraLaBusqueda()
        ' Con varios clientes para lo tecleado, el elegido en la lista, con un clic o con las flechas e Intro, marca
        ' el filtro como cuando casa uno solo (con la casilla sin marcar al elegir) y la búsqueda deja sus presupuestos.
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuPresupuestos")
        CType(Ayuda.Buscar(lista, "uxfltAño"), FiltroText).Checked = False
        Dim cliente As FiltroBuscar = CType(Ayuda.Buscar(lista, "uxfltCliente"), FiltroBuscar)
        ' The finder's result list is reached through its searcher member, read by name.
        Dim resultados As ListBox = CType(Ayuda.Miembro(Ayuda.Miembro(cliente, "oBuscador"), "uxlstResultados"), ListBox)
        ' Filtrados types the text and presses Enter to search, then unchecks the filter. It picks
        ' the named client by click or by keys, after which the filter must show that name and be
        ' checked again.
        Dim Filtrados = Function(texto As String, nombre As String, conClic As Boolean) As IEnumerable(Of Object)
                            cliente.TextBox.Focus()
                            cliente.TextBox.SelectAll()
                            Ayuda.Teclea(cliente.TextBox, texto)
                            Ayuda.Llamar(cliente.TextBox, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                            cliente.Checked = False
                            Dim indice As Integer = resultados.FindStringExact(nombre)
                            ' At least two matches are required, so the choice has to go through
                            ' the list rather than a single automatic match.
                            Assert.That(resultados.Items.Count, [Is].GreaterThan(1))
                            If conClic Then
                                ' Clicks 5 pixels in, halfway down the target item. With 13-pixel
                                ' items and index 2, y = 13*2 + 13\2 = 26 + 6 = 32.
                                Ayuda.Pincha(resultados, New Point(5, resultados.ItemHeight * indice + resultados.ItemHeight \ 2))
                            Else
                                ' Cada tecla le llega a la lista como WM_KEYDOWN.
                                For Each tecla As Keys In Enumerable.Repeat(Keys.Down, indice - resultados.SelectedIndex).Concat({Keys.Enter})
                                    ' Down is sent once per step from the current selection to the
                                    ' target, then Enter. With selection 0 and target 2, that is
                                    ' Down, Down, Enter.
                                    Ayuda.Llamar(resultados, "WndProc", Message.Create(resultados.Handle, &H100, New IntPtr(tecla), IntPtr.Zero))
                                Next
                            End If
                            Assert.That({cliente.TextoTextBox, cliente.Checked}, [Is].EqualTo({nombre, True}))
                            Return Ayuda.Busca(lista).Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView)("IdPresupuesto"))
                        End Function
        ' "Empresa" matches several clients, and Empresa Agrupable leaves only budget 2. Choosing
        ' Cliente de Ejemplo after typing "e" leaves 1 and 3.
        Assert.That(Filtrados("Empresa", "Empresa Agrupable", False), [Is].EqualTo({2}))
        Assert.That(Filtrados("e", "Cliente de Ejemplo", True), [Is].EquivalentTo({1, 3}))
    End Sub

    <Test>
    Public Sub HistoricoMuestraLosCambiosDePresupuestosConCurso()
        Dim lista As Form = AbrirEnFila(1)
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
        CType(Ayuda.Miembro(ficha, "uxtxtObservaciones"), LabelText).Valor = "Cambio registrado"
        ' Only the remarks change, so the budget's lines, and its total of 1500, must be kept.
        Ayuda.Guardar(ficha)
        ' Sin tocar sus importes, el presupuesto de catálogo guarda el mismo total.
        Assert.That(Ayuda.Consulta("up_fe_Presupuestos_Select", "@IdPresupuesto", 1).Rows(0)("Total"), [Is].EqualTo(1500))
        Dim historico As Form = Ayuda.Pulsar(lista, "uxToolStripButtonHistoricos")
        Assert.That(historico, [Is].InstanceOf(Of General.HistoricosModificacionesForm))
        ' Each history row becomes "Campo=ValorNuevo", and the remarks change must be among them.
        Dim cambios As IEnumerable(Of String) = Ayuda.Busca(historico).Rows.Cast(Of DataGridViewRow)().Select(Function(f) Convert.ToString(f.Cells("uxColumnCampo").Value) & "=" & Convert.ToString(f.Cells("uxColumnValorNuevo").Value))
        Assert.That(cambios, Has.Member("Observaciones=Cambio registrado"))
    End Sub

    <Test>
    Public Sub BotonWebAbreLaVentanaDeLaWebDeEmpresas()
        Dim ficha As Form = Ayuda.Pulsar(AbrirEnFila(1), "uxToolStripButtonModificar")
        ' The web window opens as an MDI child of the main form.
        Dim web As Form = Ayuda.Pulsar(ficha, "uxbtnWeb")
        Assert.That(web, [Is].InstanceOf(Of ClientesDatosFTFEWebForm))
        Assert.That(web.MdiParent, [Is].SameAs(Entorno.Principal))
    End Sub

    <Test>
    Public Sub TipoYPartidaNuevosSeBuscanEnLasLineasDelPresupuesto()
        ' El tipo añadido en «Tipos de partidas» se ofrece en la partida y en la línea, que busca lo tecleado entre las partidas de su tipo.
        Dim tipo As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuTiposPartidas"), "uxToolStripButtonNuevo")
        Ayuda.Buscar(tipo, "uxTextBoxNombre").Text = "Material"
        ' Saving the new type asks for confirmation, which is answered Yes.
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(tipo, "uxButtonGuardar"))
        Dim ficha As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuPartidasPresupuestos"), "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of PartidasModiForm))
        ' Elige fails unless the type just added is offered in the item's combo.
        Elige(ficha, "uxcmbTipoPartidas", "Material")
        Ayuda.Buscar(ficha, "uxtxtDescripcion").Text = "Material de apoyo"
        Ayuda.Guardar(ficha)
        ' The saved item is read back for its id, used by the finder and in the checks below.
        Dim partida As DataRow = Ayuda.Consulta("up_fe_Partidas_Select", "@Descripcion", "Material de apoyo").Rows(0)

        Dim presupuesto As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuPresupuestos"), "uxToolStripButtonNuevo")
        CType(Ayuda.Buscar(presupuesto, "uxcmbTipoPresupuesto"), ComboBox).SelectedValue = 72
        CType(Ayuda.Buscar(presupuesto, "uxcmbTipo"), LabelCombo).Valor = 0
        ' Picks the new item by its id in the description finder.
        Ayuda.ElegirEnBuscador(presupuesto, "uxfndDescripcion", "IdPartida", partida("IdPartida"))
        Dim descripcion As LabelBuscar = CType(Ayuda.Buscar(presupuesto, "uxfndDescripcion"), LabelBuscar)
        Assert.That(descripcion.TextoTextBox, [Is].EqualTo("Material de apoyo"))
        ' Teclea picks the line type, types into the finder and presses Enter. It returns the
        ' descriptions in the finder's result table.
        Dim Teclea = Function(tipoPartida As String, texto As String)
                         Elige(presupuesto, "uxcmbTiposPartida", tipoPartida)
                         descripcion.TextoTextBox = texto
                         Ayuda.Llamar(Ayuda.Buscar(descripcion, "uxtxtBuscar"), "OnKeyDown", New KeyEventArgs(Keys.Enter))
                         Return descripcion.DataTable.Rows.Cast(Of DataRow)().Select(Function(f) f("Descripcion"))
                     End Function
        Assert.That(Teclea("Material", "apoyo"), [Is].EqualTo({"Material de apoyo"}))
        Assert.That(descripcion.Valor, [Is].EqualTo(partida("IdPartida")))
        ' "Excel" under Formación gives two items, in any order.
        Assert.That(Teclea("Formación", "Excel"), [Is].EquivalentTo({"Docencia Excel avanzado", "Tutorías Excel avanzado"}))
        ' La lista desplegada enseña las dos filas y un clic donde se ve la segunda la asigna.
        Dim lista As ListBox = CType(Ayuda.Miembro(Ayuda.Miembro(descripcion, "oBuscador"), "uxlstResultados"), ListBox)
        Dim fila As DataRowView = CType(lista.Items(1), DataRowView)
        ' The dropdown must lie inside its parent's client area and be tall enough to show both
        ' items.
        Assert.That(lista.Parent.ClientRectangle.Contains(lista.Bounds) AndAlso lista.ClientSize.Height >= 2 * lista.ItemHeight, "La lista no enseña las dos filas.")
        ' y = ItemHeight*3\2 falls in the middle of the second item. With 16-pixel items that is
        ' 24, inside the 16 to 31 band.
        Ayuda.Pincha(lista, New Point(5, lista.ItemHeight * 3 \ 2))
        Assert.That({descripcion.TextoTextBox, descripcion.Valor}, [Is].EqualTo({fila("Descripcion"), fila("IdPartida")}))
    End Sub

    <Test>
    Public Sub TarifaDeLaLineaDaSuCantidad()
        Dim ficha As Form = Ayuda.Pulsar(AbrirEnFila(3), "uxToolStripButtonModificarPresupuestoAceptado")
        Dim rejilla As DataGridView = CType(Ayuda.Buscar(ficha, "uxgrdPartida"), DataGridView)
        ' Raises a left click on column 1 of row 0, which loads that line into the edit fields.
        Ayuda.Llamar(rejilla, "OnCellMouseClick", New DataGridViewCellMouseEventArgs(1, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
        Dim cantidad As Control = Ayuda.Buscar(ficha, "uxtxtCantidad")
        Assert.That({Ayuda.Buscar(ficha, "uxcmbTiposPartida").Text, Ayuda.Buscar(ficha, "uxcmbTipoTarifa").Text, cantidad.Text}, [Is].EqualTo({"Formación", "Alumno", "10"}))
        ' Grupo: 1; jornada: Nº jornadas; horas: las horas totales; alumno: Nº Alumnos.
        CType(Ayuda.Buscar(ficha, "uxnumNumeroJornadas"), NumericUpDown).Value = 2
        Dim cantidades As New List(Of String)
        For Each tarifa As String In {"Grupo", "Jornada", "Horas", "Alumno"}
            Elige(ficha, "uxcmbTipoTarifa", tarifa)
            cantidades.Add(cantidad.Text)
        Next
        Assert.That(cantidades, [Is].EqualTo({"1", "2", "20", "10"}))
    End Sub

    <Test>
    Public Sub CosteMedioNuevoSeOfreceEnElPresupuesto()
        Dim ficha As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuCosteMedioHora"), "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of CosteMedioHorasModiForm))
        ' A new average hourly cost of 15.5 is saved, and a new budget must offer it.
        CType(Ayuda.Buscar(ficha, "uxnumCosteMedioHora"), LabelNumeric).Valor = 15.5D
        Ayuda.Guardar(ficha)
        Dim presupuesto As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuPresupuestos"), "uxToolStripButtonNuevo")
        Dim costes As ComboBox = CType(Ayuda.Buscar(presupuesto, "uxcmbCosteMedioHora"), LabelCombo).ComboBox
        ' Items are compared as decimals parsed from their displayed text, so formatting of the
        ' value does not matter.
        Assert.That(costes.Items.Cast(Of Object)().Select(Function(i) CDec(costes.GetItemText(i))), Has.Member(15.5D))
    End Sub

    <Test>
    Public Sub ListaSeDesplazaHastaSuUltimaColumna()
        ' La rejilla empieza con 13 columnas ocultas (los Id); la última visible es «Envío claves».
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuPresupuestos")
        ' Unchecking the year filter shows every budget, giving enough rows and columns to scroll.
        CType(Ayuda.Buscar(lista, "uxfltAño"), FiltroText).Checked = False
        Dim rejilla As DataGridView = Ayuda.Busca(lista)
        Dim primera As DataGridViewColumn = rejilla.Columns("uxColumnNumero")
        Dim ultima As DataGridViewColumn = rejilla.Columns("uxColumnEnvioClaves")
        ' The grid's horizontal scroll bar is its only HScrollBar child.
        Dim barra As HScrollBar = rejilla.Controls.OfType(Of HScrollBar)().Single()
        ' La columna se ve entera en la rejilla pintada, sin quedar bajo la barra vertical.
        Dim SeVe = Function(columna As DataGridViewColumn) As Boolean
                       rejilla.Refresh()
                       Dim ancho As Integer = rejilla.ClientSize.Width - rejilla.Controls.OfType(Of VScrollBar)().Where(Function(b) b.Visible).Sum(Function(b) b.Width)
                       Dim rectangulo As Rectangle = rejilla.GetColumnDisplayRectangle(columna.Index, False)
                       Return columna.Displayed AndAlso rectangulo.Width > 0 AndAlso rectangulo.Left >= rejilla.RowHeadersWidth AndAlso rectangulo.Right <= ancho
                   End Function
        ' At the start the bar is shown, the first column is visible and the last one is not;
        ' otherwise scrolling would prove nothing.
        Assert.That(barra.Visible AndAlso SeVe(primera) AndAlso Not SeVe(ultima), "La lista cabe sin desplazarse.")
        ' Clics en la barra, a la izquierda de su flecha derecha, hasta su final.
        For i As Integer = 1 To 10
            ' Clicks left of the right arrow, taking the bar's height as the arrow's width, so
            ' each click pages right. Ten clicks are expected to reach the end.
            Ayuda.Pincha(barra, New Point(barra.Width - barra.Height - 5, barra.Height \ 2))
        Next
        ' A scroll bar's highest reachable Value is Maximum - LargeChange + 1.
        Assert.That(barra.Value, [Is].EqualTo(barra.Maximum - barra.LargeChange + 1))
        Assert.That(SeVe(ultima), "La barra al final no enseña la última columna.")
        ' Fin lleva a la última columna e Inicio vuelve a la primera.
        For Each tecla As KeyValuePair(Of Keys, DataGridViewColumn) In New Dictionary(Of Keys, DataGridViewColumn) From {{Keys.End, ultima}, {Keys.Home, primera}}
            ' After End, the current cell must be in the last column and visible; after Home, in
            ' the first.
            Ayuda.Llamar(rejilla, "OnKeyDown", New KeyEventArgs(tecla.Key))
            Assert.That(rejilla.CurrentCell.OwningColumn, [Is].SameAs(tecla.Value), tecla.Key.ToString())
            Assert.That(SeVe(tecla.Value), tecla.Key.ToString())
        Next
    End Sub

    <Test>
    Public Sub FacturacionListaLoFacturado()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuFacturacion")
        Assert.That(lista, [Is].InstanceOf(Of FacturacionForm))
        Dim facturas As DataGridView = Ayuda.Busca(lista)
        ' Invoiced work for Empresa Agrupable S.A. must appear in the billing list.
        Assert.That(facturas.Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView)("RazonSocial")), Has.Member("Empresa Agrupable S.A."))
    End Sub

    ''' <summary>Elige en el desplegable de la ficha la opción de ese texto, que ha de estar.</summary>
    Private Shared Sub Elige(ficha As Form, nombre As String, texto As String)
        Dim combo As ComboBox = CType(Ayuda.Buscar(ficha, nombre), ComboBox)
        ' FindStringExact returns -1 when the text is missing, which clears the selection. The
        ' check then fails and names the combo.
        combo.SelectedIndex = combo.FindStringExact(texto)
        Assert.That(combo.Text, [Is].EqualTo(texto), nombre)
    End Sub

    ''' <summary>Exporta a Word el presupuesto actual de la lista y devuelve el texto del documento que muestra.</summary>
    Private Shared Function TextoExportado(lista As Form) As String
        ' The form the export returns has the generated file's path as its title.
        Dim ventana As Form = Ayuda.Pulsar(lista, "uxToolStripButtonExportarPresupuesto")
        Assert.That(ventana, [Is].Not.Null, "Word no mostró el documento.")
        Using archivo As Stream = File.OpenRead(ventana.Text)
            ' Reads the document's full text with NPOI, releasing the file when the Using block
            ' ends.
            Return New NPOI.XWPF.Extractor.XWPFWordExtractor(New NPOI.XWPF.UserModel.XWPFDocument(archivo)).Text
        End Using
    End Function

    ''' <summary>
    ''' Abre la lista de presupuestos de todos los años (al abrirse marca el año actual), busca y deja elegidos
    ''' esos presupuestos (el primero como fila actual); comprueba que están todos.
    ''' </summary>
    Private Shared Function AbrirEnFila(ParamArray ids As Object()) As Form
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuPresupuestos")
        ' The year filter is checked on opening. It is unchecked so budgets of any year can be
        ' found.
        CType(Ayuda.Buscar(lista, "uxfltAño"), FiltroText).Checked = False
        ' Seleccionar must find every id given, or the test stops here.
        Assert.That(Ayuda.Seleccionar(lista, "IdPresupuesto", ids), [Is].EqualTo(ids.Length), "No están los presupuestos")
        Return lista
    End Function

    ''' <summary>En la lista de cursos para el presupuesto, asigna el curso 1.</summary>
    Private Shared Sub ElegirCurso(cursos As Form)
        ' The course grid is read by its member name, and course 1 must be present before it is
        ' assigned.
        Dim rejilla As DataGridView = CType(Ayuda.Miembro(cursos, "uxgrd"), DataGridView)
        Assert.That(ControlUX.SeleccionaRegistro(rejilla, "uxColumnIdCurso", 1))
        Ayuda.Pulsar(cursos, "uxToolStripButtonAsignar")
    End Sub

    ''' <summary>Abre un presupuesto nuevo a medida, con cliente, consultor y acción de sus buscadores y una partida.</summary>
    Private Shared Function NuevoPresupuesto(lista As Form) As Form
        ' Only fills the form and adds the line. Callers save it when they need to.
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of PresupuestosModiForm))
        Ayuda.ElegirEnBuscador(ficha, "uxfndClientes", "IdCliente", 1)
        CType(Ayuda.Buscar(ficha, "uxcmbTipoPresupuesto"), ComboBox).SelectedValue = 72
        CType(Ayuda.Buscar(ficha, "uxcmbTipoProducto"), ComboBox).SelectedValue = 378
        CType(Ayuda.Buscar(ficha, "uxcmbDelegacion"), ComboBox).SelectedValue = 1
        Ayuda.ElegirEnBuscador(ficha, "uxfndConsultor", "IdConsultor", 1)
        Ayuda.ElegirEnBuscador(ficha, "uxfndAccionFormativa", "IdAccionFormativa", 1)
        CType(Ayuda.Buscar(ficha, "uxcmbComunidad"), LabelCombo).Valor = 13
        CType(Ayuda.Buscar(ficha, "uxcmbTipoEstadoPresupuesto"), ComboBox).SelectedValue = 365
        CType(Ayuda.Buscar(ficha, "uxcmbTipoFormaPago"), LabelCombo).Valor = 359
        ' The cost combo is set by its text, "13", rather than by id.
        CType(Ayuda.Buscar(ficha, "uxcmbCosteMedioHora"), LabelCombo).ComboBox.Text = "13"
        CType(Ayuda.Buscar(ficha, "uxcmbTipo"), LabelCombo).Valor = 0
        CType(Ayuda.Buscar(ficha, "uxcmbTiposPartida"), ComboBox).SelectedIndex = 0
        ' The description is typed directly, with no item picked, so the line carries "Docencia"
        ' as its text.
        CType(Ayuda.Buscar(ficha, "uxfndDescripcion"), LabelBuscar).TextoTextBox = "Docencia"
        CType(Ayuda.Buscar(ficha, "uxnumPrecio"), NumericUpDown).Value = 1000
        CType(Ayuda.Buscar(ficha, "uxcmbTipoTarifa"), ComboBox).SelectedIndex = 0
        Ayuda.Buscar(ficha, "uxtxtCantidad").Text = "1"
        ' Adds the line built from the fields above, with price 1000, the first rate and quantity
        ' 1, to the budget's lines.
        Ayuda.Pulsar(ficha, "uxbtnAñadir")
        Return ficha
    End Function

End Class
