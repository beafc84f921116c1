''' <summary>Clientes, clientes de agrupaciones, contactos, datos FTFE y CNAE, desde sus menús.</summary>
<TestFixture>
Public Class ClientesTests
    Inherits PruebaPrograma

    <Test>
    Public Sub NuevoClienteSeGuardaConEmpresaTiposCnaeConvenioIbanYLogo()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuClientes")
        Dim ficha As Form = NuevoCliente(lista, "B12345674")
        ' Contestar presses the CNAE button and answers the dialog that opens with OK, after the
        ' callback has picked the row whose Codigo is 8559.
        Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(ficha, "uxbtnAsignarCnae"), Sub(d) Ayuda.Elegir(d, "Codigo", "8559"))
        Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(ficha, "uxbtnAsignarConvenio"), Sub(d) Ayuda.Elegir(d, "Codigo", "99000"))
        ' Each pair is a control name and the text to type, filling the four bank-account parts
        ' that the IBAN button then reads.
        For Each par As String() In {({"uxtxtCCCEntidad", "2100"}), ({"uxtxtCCCOficina", "0418"}), ({"uxtxtCCCDC", "45"}), ({"uxtxtCCCCuenta", "0200051332"})}
            Ayuda.Buscar(ficha, par(0)).Text = par(1)
        Next
        ' The parts concatenate to 2100 0418 45 0200051332, which appear as the last twenty
        ' characters of the IBAN that is checked after saving.
        Ayuda.Pulsar(ficha, "uxbtnGenerarIban")
        ' Sin elegirlo, no hay consultor de comisión.
        Assert.That(Ayuda.Buscar(ficha, "uxcmbConsultorComision").Text, [Is].Empty.Or.EqualTo("(Sin asignar)"))
        ' An 8×8 JPEG is written into the server folder so the file picker has a real image to
        ' load as the logo.
        Dim logo As String = Path.Combine(Entorno.CarpetaServidor, "logo.jpg")
        Using imagen As New Bitmap(8, 8)
            imagen.Save(logo, Imaging.ImageFormat.Jpeg)
        End Using
        ' The logos tab is selected before its search button is pressed, as a user would have to
        ' do.
        CType(Ayuda.Buscar(ficha, "uxTabControlClientes"), TabControl).SelectedTab = CType(Ayuda.Buscar(ficha, "uxTabPageLogos"), TabPage)
        ' EligeArchivo(logo) supplies the dialog answer that picks the generated file.
        Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(ficha, "uxbtnBuscarLogo"), Ayuda.EligeArchivo(logo))
        Ayuda.Guardar(ficha)

        Dim cliente As DataRow = Ayuda.Consulta("up_fe_Clientes_Select", "@CIF", "B12345674").Rows(0)
        ' The CNAE and agreement picked by code are expected to be stored as id 1 each.
        Assert.That(cliente("IdCnae"), [Is].EqualTo(1))
        Assert.That(cliente("IdConvenio"), [Is].EqualTo(1))
        ' No commission consultant was chosen, so the column must be DBNull and not zero.
        Assert.That(cliente("IdConsultorComision"), [Is].EqualTo(DBNull.Value))
        ' Dashes and spaces are stripped first, so the check passes whatever grouping the form
        ' uses to store the IBAN.
        Assert.That(CStr(cliente("Iban")).Replace("-", "").Replace(" ", ""), [Is].EqualTo("ES9121000418450200051332"))
        Assert.That(CType(cliente("Logo"), Byte()), [Is].Not.Empty)
        ' The client's company record in the shared companies table carries the same document
        ' number as the client.
        Assert.That(Ayuda.Consulta("up_fx_Empresas_Select", "@IdEmpresa", cliente("IdEmpresa")).Rows(0)("NumDocumento"), [Is].EqualTo("B12345674"))
        ' NuevoCliente assigns exactly one type, so the link table must hold exactly one row for
        ' this client.
        Assert.That(Ayuda.Consulta("up_fe_Clientes_TiposClientes_Select", "@IdCliente", cliente("IdCliente")).Rows, Has.Count.EqualTo(1))
        Dim grid As DataGridView = CType(Ayuda.Miembro(lista, "GridPrincipal"), DataGridView)
        ' The new CIF must appear in the client list grid without reopening it.
        Assert.That(grid.Rows.Cast(Of DataGridViewRow)().Any(Function(f) CStr(f.Cells("uxColumnCIF").Value) = "B12345674"))
        ' Abiertos de nuevo, el cliente nuevo y el de la semilla muestran su CNAE, su convenio y su delegación.
        For Each cif As String In {"B12345674", "B11111119"}
            ' The list is positioned on each CIF before pressing Modify, so the form opens that
            ' client.
            Ayuda.Seleccionar(lista, "CIF", cif)
            ficha = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
            ' The six fields are read in order and compared as one array; the CIF is passed as the
            ' failure message so a failure names the client.
            Assert.That({"uxtxtAñoCnae", "uxtxtCodCnae", "uxtxtNombreCnae", "uxtxtCodConvenio", "uxtxtNombreConvenio", "uxtxtDelegacion"}.Select(Function(c) Ayuda.Buscar(ficha, c).Text), [Is].EqualTo({"2009", "8559", "Otra educación", "99000", "Convenio general", "Madrid"}), cif)
            ficha.Close()
        Next
    End Sub

    <Test>
    Public Sub ClienteNuevoSeEligeEnElContactoYEsPropietarioDeContactos()
        ' The new client's display name is "Cliente B23456783" because NuevoCliente builds the
        ' business name from the document.
        Ayuda.Guardar(NuevoCliente(Ayuda.AbrirMenu("uxMenuClientes"), "B23456783"))
        Dim cliente As DataRow = Ayuda.Consulta("up_fe_Clientes_Select", "@CIF", "B23456783").Rows(0)
        Dim contacto As Form = Ayuda.Pulsar(Ayuda.AbrirPorNombre("ContactosForm"), "uxToolStripButtonNuevo")
        ' The client is picked in the finder by its IdCliente read from the database, not by
        ' typing its name.
        Ayuda.ElegirEnBuscador(contacto, "uxfndClientes", "IdCliente", cliente("IdCliente"))
        Assert.That(CType(Ayuda.Buscar(contacto, "uxfndClientes"), LabelBuscar).TextoTextBox, [Is].EqualTo("Cliente B23456783"))
        Dim ficha As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuContactos"), "uxToolStripButtonNuevo")
        ' The owner combo is found through the form's private myControles dictionary by its field
        ' name IdPropietario; Single fails if zero or more than one control matches.
        Dim propietario As ComboBox = CType(CType(Ayuda.Miembro(ficha, "myControles"), Dictionary(Of General.CampoFicha, LabelBase)).Values.Single(Function(c) c.NombreCampo = "IdPropietario"), LabelCombo).ComboBox
        ' GetItemText is used so the check compares what the combo displays, whatever type the
        ' items are bound to.
        Assert.That(propietario.Items.Cast(Of Object)().Select(Function(i) propietario.GetItemText(i)), Has.Member("Cliente B23456783"))
    End Sub

    <Test>
    Public Sub ClientesConCifYConNieSeGuardanYSeAdhierenConRepresentanteNie()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuClientes")
        Ayuda.Guardar(NuevoCliente(lista, "B08123457"))
        ' The second client is saved with document type 12 in place of the default 10.
        Ayuda.Guardar(NuevoCliente(lista, "X1234567L", 12))
        Assert.That(Ayuda.Consulta("up_fe_Clientes_Select", "@CIF", "B08123457").Rows, Has.Count.EqualTo(1))
        Assert.That(Ayuda.Consulta("up_fe_Clientes_Select", "@CIF", "X1234567L").Rows, Has.Count.EqualTo(1))
        ' En la adhesión, el CIF del cliente de la semilla y el NIE del representante.
        Dim adhesion As Form = NuevaAdhesion(Ayuda.AbrirMenu("uxMenuClientesAgrupaciones"))
        ' These two lines override the representative's document type and number that
        ' NuevaAdhesion had already set.
        CType(Ayuda.Buscar(adhesion, "uxcmbTipoDocumentoRep"), ComboBox).SelectedValue = 12
        Ayuda.Buscar(adhesion, "uxtxtNumDocumentoRep").Text = "X1234567L"
        Ayuda.Guardar(adhesion)
        ' The adhesion for company id 2 must store the representative document typed last.
        Assert.That(Ayuda.Consulta("up_fe_EmpresasConvenio_Select", "@IdEmpresa", 2).Rows(0)("NumDocumentoRepresentante"), [Is].EqualTo("X1234567L"))
    End Sub

    <Test>
    Public Sub ClienteConDocumentoRepetidoSeRechaza()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuClientes")
        Ayuda.Guardar(NuevoCliente(lista, "B76543214"))
        Dim segunda As Form = NuevoCliente(lista, "B76543214")
        Ayuda.Guardar(segunda)
        Dim errores As ErrorProvider = CType(Ayuda.Miembro(segunda, "uxErrorProvider"), ErrorProvider)
        ' The duplicate error is attached to the client combo, not to the document text box that
        ' holds the repeated value.
        Assert.That(errores.GetError(Ayuda.Buscar(segunda, "uxcmbCliente")), Does.Contain("ya existe"))
        ' Only the first client was saved, so the failed second save added no row.
        Assert.That(Ayuda.Consulta("up_fe_Clientes_Select", "@CIF", "B76543214").Rows, Has.Count.EqualTo(1))
    End Sub

    <Test>
    Public Sub ClienteModificadoMuestraYGuardaSuProvinciaYLaDelegacionDeSuConsultor()
        ' Un consultor de otra delegación.
        Datos.Execute("up_fe_Delegaciones_Insert", "@Nombre", "Barcelona Norte", "@Activo", 1)
        ' The consultant is linked to the new delegation by looking up that delegation's id by
        ' name.
        Datos.Execute("up_fe_Consultores_Insert", "@Nombre", "Consultora Barcelona", "@Activo", 1, "@IdDelegacion", Ayuda.Consulta("up_fe_Delegaciones_Select", "@Nombre", "Barcelona Norte").Rows(0)("IdDelegacion"))
        Dim idConsultor As Object = Ayuda.Consulta("up_fe_Consultores_Select", "@Nombre", "Consultora Barcelona").Rows(0)("IdConsultor")
        ' El cliente nuevo y el de la semilla, que ya tiene su tipo de cliente y guarda una delegación.
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuClientes")
        Ayuda.Guardar(NuevoCliente(lista, "B23456783"))
        For Each cif As String In {"B23456783", "B11111119"}
            Ayuda.Seleccionar(lista, "CIF", cif)
            Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
            ' Province 28 is expected for both clients: the new one got it from NuevoCliente, and
            ' the seed client must already hold the same value.
            Assert.That(CType(Ayuda.Buscar(ficha, "uxcmbProvincia"), ComboBox).SelectedValue, [Is].EqualTo(28))
            Ayuda.Buscar(ficha, "uxtxtTelefono").Text = "910000009"
            ' Selecting a consultant must immediately update the delegation text box to that
            ' consultant's delegation.
            CType(Ayuda.Buscar(ficha, "uxcmbConsultor"), ComboBox).SelectedValue = idConsultor
            Assert.That(Ayuda.Buscar(ficha, "uxtxtDelegacion").Text, [Is].EqualTo("Barcelona Norte"), cif)
            CType(Ayuda.Buscar(ficha, "uxcmbConsultorComision"), ComboBox).SelectedValue = 1
            Ayuda.Guardar(ficha)
            Dim cliente As DataRow = Ayuda.Consulta("up_fe_Clientes_Select", "@CIF", cif).Rows(0)
            ' Phone, province and commission consultant are compared as one array in that order.
            Assert.That({cliente("Telefono"), cliente("IdProvincia"), cliente("IdConsultorComision")}, [Is].EqualTo({"910000009", 28, 1}), cif)
            ' Abierto de nuevo muestra la delegación de su consultor.
            Ayuda.Seleccionar(lista, "CIF", cif)
            ficha = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
            Assert.That(Ayuda.Buscar(ficha, "uxtxtDelegacion").Text, [Is].EqualTo("Barcelona Norte"), cif)
            ficha.Close()
        Next
        ' El cliente de la semilla vuelve a su consultor, que usan las demás pruebas.
        Datos.Execute("up_fe_Clientes_Update", "@IdCliente", 1, "@IdConsultorFormacionEmpresarial", 1)
    End Sub

    <Test>
    Public Sub ClienteSeAdhiereAAgrupacionConSusDatosCnaeYConvenio()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuClientesAgrupaciones")
        Dim ficha As Form = NuevaAdhesion(lista)
        ' The business name comes from the seed client looked up when the document field lost
        ' focus in NuevaAdhesion.
        Assert.That(Ayuda.Buscar(ficha, "uxtxtRazonSocial").Text, [Is].EqualTo("Empresa Agrupable S.A."))
        ' El cliente escrito trae también el CNAE, el convenio y la delegación que guarda.
        Assert.That({"uxtxtCodCnae", "uxtxtNombreCnae", "uxtxtCodConvenio", "uxtxtNombreConvenio", "uxtxtDelegacion"}.Select(Function(c) Ayuda.Buscar(ficha, c).Text), [Is].EqualTo({"8559", "Otra educación", "99000", "Convenio general", "Madrid"}))
        Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(ficha, "uxbtnAsignarCnae"), Sub(d) Ayuda.Elegir(d, "Codigo", "8559"))
        Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(ficha, "uxbtnAsignarConvenio"), Sub(d) Ayuda.Elegir(d, "Codigo", "99000"))
        ' The two codes are concatenated and compared as one string: "8559" followed by "99000"
        ' gives "855999000", so re-picking leaves both codes unchanged.
        Assert.That(Ayuda.Buscar(ficha, "uxtxtCodCnae").Text & Ayuda.Buscar(ficha, "uxtxtCodConvenio").Text, [Is].EqualTo("855999000"))
        Ayuda.Guardar(ficha)
        ' The new adhesion is found by company id 2.
        Dim adhesion As DataRow = Ayuda.Consulta("up_fe_EmpresasConvenio_Select", "@IdEmpresa", 2).Rows(0)
        Assert.That(adhesion("IdConvenioAgrupacion"), [Is].EqualTo(1))
        Assert.That(adhesion("IdCnae"), [Is].EqualTo(1))
        ' The adhesion stores the CIF typed in NuevaAdhesion.
        Assert.That(adhesion("NumDocumento"), [Is].EqualTo("A28000008"))
        ' Al abrirla de nuevo, ella y la de la semilla muestran el código y el nombre de su convenio y de su CNAE,
        ' y la delegación y el consultor de su cliente.
        For Each id As Object In {adhesion("IdEmpresaConvenio"), 1}
            ' AbrirEnFila opens the list positioned on the adhesion with that id before pressing
            ' Modify; id 1 is the seed adhesion.
            ficha = Ayuda.Pulsar(Ayuda.AbrirEnFila("uxMenuClientesAgrupaciones", "IdEmpresaConvenio", id), "uxToolStripButtonModificar")
            Assert.That({"uxtxtCodConvenio", "uxtxtNombreConvenio", "uxtxtCodCnae", "uxtxtNombreCnae", "uxtxtDelegacion", "uxtxtConsultor"}.Select(Function(c) Ayuda.Buscar(ficha, c).Text), [Is].EqualTo({"99000", "Convenio general", "8559", "Otra educación", "Madrid", "Consultor de ejemplo"}), id.ToString())
            ficha.Close()
        Next
    End Sub

    <Test>
    Public Sub EmpresaYaAdheridaALaAgrupacionSeRechaza()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuClientesAgrupaciones")
        Ayuda.Guardar(NuevaAdhesion(lista))
        Dim segunda As Form = NuevaAdhesion(lista)
        Ayuda.Guardar(segunda)
        Dim errores As ErrorProvider = CType(Ayuda.Miembro(segunda, "uxErrorProvider"), ErrorProvider)
        ' The rejection is reported on the document field with the "ya está en la agrupación"
        ' message, and company 2 still has a single adhesion.
        Assert.That(errores.GetError(Ayuda.Buscar(segunda, "uxtxtNumDocumento")), Does.Contain("ya está en la agrupación"))
        Assert.That(Ayuda.Consulta("up_fe_EmpresasConvenio_Select", "@IdEmpresa", 2).Rows, Has.Count.EqualTo(1))
    End Sub

    <Test>
    Public Sub DatosFTFEAbreLaWebDeEmpresas()
        Dim web As Form = Ayuda.AbrirMenu("uxMenuDatosFTFE")
        Assert.That(web, [Is].InstanceOf(Of ClientesDatosFTFEWebForm))
        ' The web form must open as an MDI child of the application's main window.
        Assert.That(web.MdiParent, [Is].SameAs(Entorno.Principal))
    End Sub

    <Test>
    Public Sub CnaeNuevoConSuAñoYSuGrupoSeOfreceEnElBuscador()
        ' Each NuevaFicha call takes alternating column names and values; here that is two pairs,
        ' year 2025 with its description.
        NuevaFicha("uxMenuCnaeAños", "AñoCnae", "2025", "Descripcion", "CNAE 2025")
        NuevaFicha("uxMenuCnaeGrupos", "Codigo", "Q", "Nombre", "Actividades sanitarias")
        ' The group's id is read back by its code Q so the CNAE can reference it.
        Dim idGrupo As Object = Ayuda.Consulta("up_fx_CnaesGrupos_Select", "@Codigo", "Q").Rows(0)("IdCnaeGrupo")
        ' The CNAE passes four pairs, linking year 2025 and the group id just read.
        Dim lista As Form = NuevaFicha("uxMenuCnae", "Codigo", "8610", "Nombre", "Actividades hospitalarias", "AñoCnae", 2025, "IdCnaeGrupo", idGrupo)
        Dim cnae As DataRow = Ayuda.Consulta("up_fx_Cnaes_Select", "@Codigo", "8610").Rows(0)
        Assert.That(cnae("AñoCnae"), [Is].EqualTo(2025))
        ' NombreCnaeGrupo returned by the select shows the CNAE resolves to the new group's name.
        Assert.That(cnae("NombreCnaeGrupo"), [Is].EqualTo("Actividades sanitarias"))
        ' Busca returns the list's grid, which must then contain the new code 8610.
        Dim rejilla As DataGridView = Ayuda.Busca(lista)
        Assert.That(rejilla.Rows.Cast(Of DataGridViewRow)().Select(Function(f) f.Cells("uxColumnCodigo").Value), Has.Member("8610"))
    End Sub

    ''' <summary>
    ''' Abre la lista de un menú de mantenimiento, crea un registro con los campos de la ficha dados
    ''' (nombre de columna y valor, alternos) y devuelve la lista.
    ''' </summary>
    Private Shared Function NuevaFicha(menu As String, ParamArray camposValores As Object()) As Form
        Dim lista As Form = Ayuda.AbrirMenu(menu)
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        ' The alternating name/value array is handed unchanged to RellenaFicha to fill the form
        ' fields.
        Ayuda.RellenaFicha(ficha, camposValores)
        Ayuda.Guardar(ficha)
        ' A form that is either disposed or hidden counts as saved; one still visible means
        ' validation kept it open.
        Assert.That(ficha.IsDisposed OrElse Not ficha.Visible, "La ficha no se guardó.")
        Return lista
    End Function

    ''' <summary>
    ''' Abre una adhesión nueva desde la lista y escribe el CIF del cliente de la semilla
    ''' A28000008, que trae sus datos al dejar el campo; añade la agrupación y el representante.
    ''' </summary>
    Private Shared Function NuevaAdhesion(lista As Form) As Form
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of ClientesAgrupacionModiForm))
        ' Document type 10 is the same value NuevoCliente uses by default for a CIF.
        CType(Ayuda.Buscar(ficha, "uxcmbTipoDocumento"), ComboBox).SelectedValue = 10
        Dim documento As Control = Ayuda.Buscar(ficha, "uxtxtNumDocumento")
        documento.Text = "A28000008"
        ' Setting Text in code does not move focus, so OnLostFocus is invoked directly to trigger
        ' the lookup that fills the client's data.
        Ayuda.Llamar(documento, "OnLostFocus", EventArgs.Empty)
        CType(Ayuda.Buscar(ficha, "uxcmbAgrupacion"), ComboBox).SelectedValue = 1
        Ayuda.Buscar(ficha, "uxtxtNuss").Text = "281234567890"
        For Each combo As String In {"uxcmbRlt", "uxcmbPyme", "uxcmbNuevaCreacion"}
            ' The first entry is chosen in each of the three required combos.
            CType(Ayuda.Buscar(ficha, combo), ComboBox).SelectedIndex = 0
        Next
        ' The representative defaults to type 9 with document 00000000T; one test overwrites both.
        CType(Ayuda.Buscar(ficha, "uxcmbTipoDocumentoRep"), ComboBox).SelectedValue = 9
        Ayuda.Buscar(ficha, "uxtxtNumDocumentoRep").Text = "00000000T"
        Ayuda.Buscar(ficha, "uxtxtNombreRepresentante").Text = "Pablo"
        Ayuda.Buscar(ficha, "uxtxtApellido1Representante").Text = "Gil"
        Return ficha
    End Function

    ''' <summary>Abre la ficha de un cliente nuevo desde la lista y la rellena con un tipo de cliente (documento CIF si no se da otro tipo).</summary>
    Private Shared Function NuevoCliente(lista As Form, documento As String, Optional tipoDocumento As Integer = 10) As Form
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of ClientesModiForm))
        ' The document type is set before the number, as a user would pick it first.
        CType(Ayuda.Buscar(ficha, "uxcmbTipoDocumento"), ComboBox).SelectedValue = tipoDocumento
        Ayuda.Buscar(ficha, "uxtxtNumDocumento").Text = documento
        Ayuda.Buscar(ficha, "uxtxtRazonSocial").Text = "Cliente " & documento
        Ayuda.Buscar(ficha, "uxtxtPoblacion").Text = "Madrid"
        Ayuda.Buscar(ficha, "uxtxtCP").Text = "28001"
        CType(Ayuda.Buscar(ficha, "uxcmbProvincia"), ComboBox).SelectedValue = 28
        CType(Ayuda.Buscar(ficha, "uxcmbConsultor"), ComboBox).SelectedValue = 1
        Dim tipos As PanelAsignacion = CType(Ayuda.Buscar(ficha, "uxpnlTiposClientes"), PanelAsignacion)
        ' The first available client type is selected and Asignar moves it to the assigned side;
        ' this needs at least one available type.
        tipos.GridDisponibles.Rows(0).Selected = True
        tipos.Asignar()
        Return ficha
    End Function

End Class
