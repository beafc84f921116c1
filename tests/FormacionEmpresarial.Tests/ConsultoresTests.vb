''' <summary>Consultores, su catálogo y documentos de red de agencias y su árbol, desde su menú.</summary>
<TestFixture>
Public Class ConsultoresTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' The new consultant is built entirely through the forms: list, new button, fields, parent
    ''' finder, province panel and save. The result is then read back with stored procedures rather
    ''' than from the grid, so the checks show what reached the database.
    ''' </summary>
    <Test>
    Public Sub NuevoConsultorSeGuardaConPadreYProvincias()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuConsultores")
        Assert.That(lista, [Is].InstanceOf(Of ConsultoresForm))
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of ConsultoresModiForm))
        CType(Ayuda.Buscar(ficha, "uxtxtNombre"), LabelText).Valor = "Consultora nueva"
        CType(Ayuda.Buscar(ficha, "uxcmbDelegacion"), LabelCombo).Valor = 1
        ' The parent is picked by its name in the finder, and the later assertion expects
        ' IdConsultorPadre 1. The seed row with that name must therefore have id 1.
        Ayuda.ElegirEnBuscador(ficha, "uxfndConsultorPadre", "Nombre", "Consultor de ejemplo")
        Dim provincias As PanelAsignacion = CType(Ayuda.Buscar(ficha, "uxpnlProvincias"), PanelAsignacion)
        ' Selecting only the first available row before Asignar moves a single province across,
        ' which is why the assigned-provinces query must return exactly one row.
        provincias.GridDisponibles.Rows(0).Selected = True
        provincias.Asignar()
        Ayuda.Guardar(ficha)

        ' Taking Rows(0) of a lookup by name assumes the new name is unique in the data. A second
        ' consultant with that name could make the assertions read the wrong row.
        Dim consultor As DataRow = Ayuda.Consulta("up_fe_Consultores_Select", "@Nombre", "Consultora nueva").Rows(0)
        Assert.That(consultor("IdConsultorPadre"), [Is].EqualTo(1))
        Assert.That(consultor("IdDelegacion"), [Is].EqualTo(1))
        Assert.That(Ayuda.Consulta("up_fe_Consultores_Provincias_Select_Asignadas", "@IdConsultor", consultor("IdConsultor")).Rows, Has.Count.EqualTo(1))
    End Sub

    ''' <summary>
    ''' The seed consultant 1 is given, as its parent, a consultant that the tree test shows sitting
    ''' under it. Saving must refuse this cycle.
    ''' </summary>
    <Test>
    Public Sub ConsultorNoPuedeTenerDePadreAUnDescendiente()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuConsultores")
        Ayuda.Seleccionar(lista, "Nombre", "Consultor de ejemplo")
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
        Ayuda.ElegirEnBuscador(ficha, "uxfndConsultorPadre", "Nombre", "Consultor delegado")
        Ayuda.Guardar(ficha)
        ' The message is read from the form's private ErrorProvider, so the form must still be
        ' open after the failed save. The query below confirms that consultant 1 still has no
        ' parent (DBNull), meaning nothing was written.
        Dim errores As ErrorProvider = CType(Ayuda.Miembro(ficha, "uxErrorProvider"), ErrorProvider)
        Assert.That(errores.GetError(Ayuda.Buscar(ficha, "uxfndConsultorPadre")), Does.Contain("alguno de sus descendientes"))
        Assert.That(Ayuda.Consulta("up_fe_Consultores_Select", "@IdConsultor", 1).Rows(0)("IdConsultorPadre"), [Is].EqualTo(DBNull.Value))
    End Sub

    <Test>
    Public Sub DocumentoDeRedDeAgenciasSeAsignaALosConsultoresElegidos()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuConsultores")
        ' Both consultants are selected before opening the documents, so the file saved afterwards
        ' gets one owner per selected consultant.
        Ayuda.Seleccionar(lista, "Nombre", "Consultor de ejemplo", "Consultor delegado")
        Dim archivos As Form = Ayuda.Pulsar(lista, "uxToolStripButtonDocumentosCatalogoRedAgencias")
        Assert.That(archivos, [Is].InstanceOf(Of General.ArchivosForm))
        Dim ficha As Form = Ayuda.Pulsar(archivos, "uxToolStripButtonNuevo")
        ' A real file is written in the server folder so the form stores an existing path. Its
        ' file name is what the grid shows later in the Documento column.
        Dim documento As String = Path.Combine(Entorno.CarpetaServidor, "Tarifas red.txt")
        File.WriteAllText(documento, "Tarifas")
        CType(Ayuda.Miembro(ficha, "uxtxtRuta"), LabelText).Valor = documento
        CType(Ayuda.Miembro(ficha, "uxcmbTipo"), LabelCombo).Valor = 3
        Ayuda.Guardar(ficha)
        ' Una fila por consultor al que está asignado.
        Dim filas As List(Of DataRowView) = Ayuda.Busca(archivos).Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView)).ToList()
        ' The grid shows two rows with the same file name, one for each owner of the same file.
        Assert.That(filas.Select(Function(f) f("Documento")), [Is].EqualTo({"Tarifas red.txt", "Tarifas red.txt"}))
        ' The owners are read by the IdArchivo of the first grid row together with owner type 25.
        ' EquivalentTo ignores order, so ids 1 and 3 may come back in either order.
        Dim propietarios As DataTable = Ayuda.Consulta("up_ArchivosPropietarios_Select", "@IdArchivo", filas(0)("IdArchivo"), "@IdTipoPropietario", 25)
        Assert.That(propietarios.Rows.Cast(Of DataRow)().Select(Function(f) f("IdPropietario")), [Is].EquivalentTo({1, 3}))
    End Sub

    <Test>
    Public Sub ArbolMuestraLosConsultoresBajoSuPadre()
        Dim arbol As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuConsultores"), "uxToolStripButtonArbolConsultores")
        Assert.That(arbol, [Is].InstanceOf(Of General.ArbolConsultaForm))
        ' Single() requires exactly one TreeView directly in the form's Controls; a second or
        ' nested tree would make it throw.
        Dim nodos As TreeNodeCollection = CType(arbol.Controls.OfType(Of TreeView)().Single(), TreeView).Nodes
        ' The delegated consultant must be a child of the root node and must not also appear at
        ' the top level, so it is shown only under its parent.
        Dim raiz As TreeNode = nodos.Cast(Of TreeNode)().Single(Function(n) n.Text = "Consultor de ejemplo")
        Assert.That(raiz.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text), Has.Member("Consultor delegado"))
        Assert.That(nodos.Cast(Of TreeNode)().Select(Function(n) n.Text), Has.No.Member("Consultor delegado"))
    End Sub

    <Test>
    Public Sub ColaboradorNuevoTomaSusDatosYSuCatalogoYAvisa()
        ' Setting document type 10 and a number, then ticking the collaborator box, is enough for
        ' the name to be filled in before saving. The assertion on the name checks that fill-in.
        Dim ficha As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuConsultores"), "uxToolStripButtonNuevo")
        Dim documento As PanelDocumento = CType(Ayuda.Buscar(ficha, "uxpnlDocumentoIdentificacion"), PanelDocumento)
        documento.ComboBoxTipoDocumento.SelectedValue = 10
        documento.TextBoxDocumento.Text = "A28000008"
        CType(Ayuda.Buscar(ficha, "uxchkConsultorTipoColaborador"), CheckBox).Checked = True
        Assert.That(CType(Ayuda.Buscar(ficha, "uxtxtNombre"), LabelText).Valor, [Is].EqualTo("Empresa Agrupable S.A."))
        Ayuda.Guardar(ficha)

        ' Three queries keyed on the new consultant's id check the side effects of saving a
        ' collaborator: a link to record 2, one catalog row and one notice row for notice 92.
        Dim consultor As DataRow = Ayuda.Consulta("up_fe_Consultores_Select", "@DocumentoIdentificacion", "A28000008").Rows(0)
        Assert.That(consultor("IdClienteColaboradorTelrivel"), [Is].EqualTo(2))
        Assert.That(Ayuda.Consulta("up_fe_Catalogos_Consultores_Select", "@IdConsultor", consultor("IdConsultor")).Rows, Has.Count.EqualTo(1), "catálogo")
        Assert.That(Ayuda.Consulta("up_EnvioAvisoPorEvento_Select", "@IdAviso", 92, "@IdAuxiliar", consultor("IdConsultor")).Rows, Has.Count.EqualTo(1), "aviso")
    End Sub

    <Test>
    Public Sub CatalogoRedAgenciasGuardaLasAccionesAñadidas()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuConsultores")
        Ayuda.Seleccionar(lista, "Nombre", "Consultor de ejemplo")
        ' Contestar answers message boxes with Yes while the button runs and hands every other
        ' dialog to the lambda. The lambda tells the edit form apart from the picker that it
        ' opens.
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(lista, "uxToolStripButtonCatalogoRedAgencias"),
                        Sub(d)
                            If TypeOf d Is ConsultoresAccionesFormativasModiForm Then
                                Ayuda.Pulsar(d, "uxbtnAñadir")
                                Ayuda.Pulsar(d, "uxbtnGuardar")
                            Else
                                ' Action 1 is chosen in the picker, and it is the only action
                                ' expected to be stored afterwards.
                                Ayuda.Elegir(d, "IdAccionFormativa", 1)
                            End If
                        End Sub)
        ' EquivalentTo({1}) requires exactly one stored action for consultant 1, so a duplicate
        ' insert would fail the test.
        Dim acciones As DataTable = Ayuda.Consulta("up_fe_Consultores_AccionesFormativas_Select", "@IdConsultor", 1)
        Assert.That(acciones.Rows.Cast(Of DataRow)().Select(Function(f) f("IdAccionFormativa")), [Is].EquivalentTo({1}))
    End Sub

End Class
