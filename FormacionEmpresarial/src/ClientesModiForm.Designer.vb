<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientesModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ParametroGuardar1 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar2 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim ToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim ToolTipRow3 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim ToolTipRow4 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxbtnGenerarCuentaBancaria = New System.Windows.Forms.Button()
        Me.uxbtnGenerarIban = New System.Windows.Forms.Button()
        Me.uxGroupBox = New System.Windows.Forms.GroupBox()
        Me.uxcmbCliente = New Recursos.LabelCombo()
        Me.uxPanelIban = New Recursos.PanelIban()
        Me.uxtxtAñoCnae = New System.Windows.Forms.TextBox()
        Me.uxbtnAsignarSector = New System.Windows.Forms.Button()
        Me.uxtxtNombreSector = New System.Windows.Forms.TextBox()
        Me.uxtxtCodigoSector = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.uxtxtCCCCuenta = New Recursos.TextBoxI()
        Me.uxtxtCCCDC = New Recursos.TextBoxI()
        Me.uxtxtCCCOficina = New Recursos.TextBoxI()
        Me.uxtxtCCCEntidad = New Recursos.TextBoxI()
        Me.uxtxtConsultorExterno = New System.Windows.Forms.TextBox()
        Me.uxlblConsultorExterno = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.uxlblConsultorComision = New System.Windows.Forms.Label()
        Me.uxcmbConsultorComision = New System.Windows.Forms.ComboBox()
        Me.uxtxtObservaciones = New Recursos.LabelText()
        Me.uxtxtCodConvenio = New System.Windows.Forms.TextBox()
        Me.uxbtnAsignarConvenio = New System.Windows.Forms.Button()
        Me.uxtxtNombreConvenio = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.uxbtnAsignarCnae = New System.Windows.Forms.Button()
        Me.uxlblDelegacion = New System.Windows.Forms.Label()
        Me.uxtxtDelegacion = New System.Windows.Forms.TextBox()
        Me.uxlblConsultor = New System.Windows.Forms.Label()
        Me.uxcmbConsultor = New System.Windows.Forms.ComboBox()
        Me.uxtxtNombreCnae = New System.Windows.Forms.TextBox()
        Me.uxtxtCodCnae = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.uxtxtPersonaContacto = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.uxtxtEmail = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.uxtxtFax = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.uxtxtTelefono = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.uxcmbProvincia = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.uxtxtPoblacion = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.uxtxtCP = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.uxtxtDireccion = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.uxtxtNumDocumento = New System.Windows.Forms.TextBox()
        Me.uxlblAutor = New System.Windows.Forms.Label()
        Me.uxlblNombre = New System.Windows.Forms.Label()
        Me.uxcmbTipoDocumento = New System.Windows.Forms.ComboBox()
        Me.uxtxtRazonSocial = New System.Windows.Forms.TextBox()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxPictureBoxLogo = New System.Windows.Forms.PictureBox()
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.uxgrd = New System.Windows.Forms.DataGridView()
        Me.uxColumnIdEmpresaConvenio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoConvenioAgrupacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreConvenioAgrupacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNumOrden = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEstadoFTFE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxErrorProviderSugerencias = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxTabControlClientes = New System.Windows.Forms.TabControl()
        Me.uxTabPageGeneral = New System.Windows.Forms.TabPage()
        Me.uxTabPageTipos = New System.Windows.Forms.TabPage()
        Me.uxpnlTiposClientes = New Recursos.PanelAsignacion()
        Me.uxColumnAsIdClienteTipoCliente = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnAsIdTipoCliente = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnAsTipoCliente = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnDsIdTipoCliente = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnDsTipoCliente = New System.Windows.Forms.DataGridViewColumn()
        Me.uxTabPageLogos = New System.Windows.Forms.TabPage()
        Me.uxGroupBoxLogos = New System.Windows.Forms.GroupBox()
        Me.uxbtnQuitarLogo = New System.Windows.Forms.Button()
        Me.uxbtnBuscarLogo = New System.Windows.Forms.Button()
        Me.uxlblLogo = New System.Windows.Forms.Label()
        Me.uxGroupBox.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxPictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxErrorProviderSugerencias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxTabControlClientes.SuspendLayout()
        Me.uxTabPageGeneral.SuspendLayout()
        Me.uxTabPageTipos.SuspendLayout()
        Me.uxTabPageLogos.SuspendLayout()
        Me.uxGroupBoxLogos.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(656, 622)
        Me.uxbtnGuardar.Name = "uxbtnGuardar"
        Me.uxbtnGuardar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnGuardar.TabIndex = 1
        Me.uxbtnGuardar.Tag = "Guardar"
        Me.uxbtnGuardar.Text = "Guardar"
        Me.uxbtnGuardar.UseVisualStyleBackColor = True
        '
        'uxbtnSalir
        '
        Me.uxbtnSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxbtnSalir.Location = New System.Drawing.Point(722, 622)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxbtnGenerarCuentaBancaria
        '
        Me.uxbtnGenerarCuentaBancaria.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGenerarCuentaBancaria.DialogResult = System.Windows.Forms.DialogResult.None
        Me.uxbtnGenerarCuentaBancaria.Location = New System.Drawing.Point(527, 234)
        Me.uxbtnGenerarCuentaBancaria.Name = "uxbtnGenerarCuentaBancaria"
        Me.uxbtnGenerarCuentaBancaria.Size = New System.Drawing.Size(22, 22)
        Me.uxbtnGenerarCuentaBancaria.TabIndex = 35
        Me.uxbtnGenerarCuentaBancaria.Tag = "Abajo16"
        Me.uxbtnGenerarCuentaBancaria.UseVisualStyleBackColor = True
        '
        'uxbtnGenerarIban
        '
        Me.uxbtnGenerarIban.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGenerarIban.DialogResult = System.Windows.Forms.DialogResult.None
        Me.uxbtnGenerarIban.Location = New System.Drawing.Point(527, 259)
        Me.uxbtnGenerarIban.Name = "uxbtnGenerarIban"
        Me.uxbtnGenerarIban.Size = New System.Drawing.Size(22, 22)
        Me.uxbtnGenerarIban.TabIndex = 41
        Me.uxbtnGenerarIban.Tag = "Arriba16"
        Me.uxbtnGenerarIban.UseVisualStyleBackColor = True
        '
        'uxGroupBox
        '
        Me.uxGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxGroupBox.Controls.Add(Me.uxcmbCliente)
        Me.uxGroupBox.Controls.Add(Me.uxbtnGenerarCuentaBancaria)
        Me.uxGroupBox.Controls.Add(Me.uxbtnGenerarIban)
        Me.uxGroupBox.Controls.Add(Me.uxPanelIban)
        Me.uxGroupBox.Controls.Add(Me.uxtxtAñoCnae)
        Me.uxGroupBox.Controls.Add(Me.uxbtnAsignarSector)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNombreSector)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCodigoSector)
        Me.uxGroupBox.Controls.Add(Me.Label2)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCCCCuenta)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCCCDC)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCCCOficina)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCCCEntidad)
        Me.uxGroupBox.Controls.Add(Me.uxtxtConsultorExterno)
        Me.uxGroupBox.Controls.Add(Me.uxlblConsultorExterno)
        Me.uxGroupBox.Controls.Add(Me.Label4)
        Me.uxGroupBox.Controls.Add(Me.uxlblConsultorComision)
        Me.uxGroupBox.Controls.Add(Me.uxcmbConsultorComision)
        Me.uxGroupBox.Controls.Add(Me.uxtxtObservaciones)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCodConvenio)
        Me.uxGroupBox.Controls.Add(Me.uxbtnAsignarConvenio)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNombreConvenio)
        Me.uxGroupBox.Controls.Add(Me.Label22)
        Me.uxGroupBox.Controls.Add(Me.uxbtnAsignarCnae)
        Me.uxGroupBox.Controls.Add(Me.uxlblDelegacion)
        Me.uxGroupBox.Controls.Add(Me.uxtxtDelegacion)
        Me.uxGroupBox.Controls.Add(Me.uxlblConsultor)
        Me.uxGroupBox.Controls.Add(Me.uxcmbConsultor)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNombreCnae)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCodCnae)
        Me.uxGroupBox.Controls.Add(Me.Label12)
        Me.uxGroupBox.Controls.Add(Me.Label11)
        Me.uxGroupBox.Controls.Add(Me.uxtxtPersonaContacto)
        Me.uxGroupBox.Controls.Add(Me.Label10)
        Me.uxGroupBox.Controls.Add(Me.uxtxtEmail)
        Me.uxGroupBox.Controls.Add(Me.Label9)
        Me.uxGroupBox.Controls.Add(Me.uxtxtFax)
        Me.uxGroupBox.Controls.Add(Me.Label8)
        Me.uxGroupBox.Controls.Add(Me.uxtxtTelefono)
        Me.uxGroupBox.Controls.Add(Me.Label7)
        Me.uxGroupBox.Controls.Add(Me.uxcmbProvincia)
        Me.uxGroupBox.Controls.Add(Me.Label6)
        Me.uxGroupBox.Controls.Add(Me.uxtxtPoblacion)
        Me.uxGroupBox.Controls.Add(Me.Label5)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCP)
        Me.uxGroupBox.Controls.Add(Me.Label3)
        Me.uxGroupBox.Controls.Add(Me.uxtxtDireccion)
        Me.uxGroupBox.Controls.Add(Me.Label1)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNumDocumento)
        Me.uxGroupBox.Controls.Add(Me.uxlblAutor)
        Me.uxGroupBox.Controls.Add(Me.uxlblNombre)
        Me.uxGroupBox.Controls.Add(Me.uxcmbTipoDocumento)
        Me.uxGroupBox.Controls.Add(Me.uxtxtRazonSocial)
        Me.uxGroupBox.Location = New System.Drawing.Point(4, 5)
        Me.uxGroupBox.Name = "uxGroupBox"
        Me.uxGroupBox.Size = New System.Drawing.Size(766, 434)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Datos del cliente"
        '
        'uxcmbCliente
        '
        Me.uxcmbCliente.AnadirElementoSinAsignar = True
        Me.uxcmbCliente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbCliente.AutoCubrir = False
        Me.uxcmbCliente.AutoGuardar = False
        Me.uxcmbCliente.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbCliente.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbCliente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbCliente.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxcmbCliente.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxcmbCliente.FormularioLink = Nothing
        Me.uxcmbCliente.Label.AutoSize = True
        Me.uxcmbCliente.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbCliente.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbCliente.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbCliente.Label.Name = "uxlblEtiqueta"
        Me.uxcmbCliente.Label.Size = New System.Drawing.Size(40, 13)
        Me.uxcmbCliente.Label.TabIndex = 0
        Me.uxcmbCliente.Label.Text = "Cliente"
        Me.uxcmbCliente.Location = New System.Drawing.Point(420, 12)
        Me.uxcmbCliente.MargenPanelControles = -60
        Me.uxcmbCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbCliente.MiembroMostrar = "NombreLargo"
        Me.uxcmbCliente.MiembroValor = "IdCliente"
        Me.uxcmbCliente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbCliente.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.TextoExacto
        Me.uxcmbCliente.Name = "uxcmbCliente"
        Me.uxcmbCliente.NombreCampo = "IdCliente"
        Me.uxcmbCliente.NombreParametro = "@IdCliente"
        Me.uxcmbCliente.ProcSelect = "up_fe_Clientes_Select"
        Me.uxcmbCliente.Size = New System.Drawing.Size(328, 24)
        Me.uxcmbCliente.TabIndex = 51
        Me.uxcmbCliente.UsarComboEscribe = True
        '
        'uxPanelIban
        '
        Me.uxPanelIban.BackColor = System.Drawing.Color.Transparent
        Me.uxPanelIban.Location = New System.Drawing.Point(10, 234)
        Me.uxPanelIban.Name = "uxPanelIban"
        Me.uxPanelIban.Size = New System.Drawing.Size(514, 22)
        Me.uxPanelIban.TabIndex = 34
        Me.uxPanelIban.Valor = ""
        '
        'uxtxtAñoCnae
        '
        Me.uxtxtAñoCnae.Enabled = False
        Me.uxtxtAñoCnae.Location = New System.Drawing.Point(88, 183)
        Me.uxtxtAñoCnae.Name = "uxtxtAñoCnae"
        Me.uxtxtAñoCnae.Size = New System.Drawing.Size(60, 21)
        Me.uxtxtAñoCnae.TabIndex = 48
        '
        'uxbtnAsignarSector
        '
        Me.uxbtnAsignarSector.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnAsignarSector.Location = New System.Drawing.Point(716, 209)
        Me.uxbtnAsignarSector.Name = "uxbtnAsignarSector"
        Me.uxbtnAsignarSector.Size = New System.Drawing.Size(32, 22)
        Me.uxbtnAsignarSector.TabIndex = 33
        Me.uxbtnAsignarSector.Tag = "BuscarImagen16"
        Me.uxbtnAsignarSector.UseVisualStyleBackColor = True
        '
        'uxtxtNombreSector
        '
        Me.uxtxtNombreSector.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtNombreSector.Enabled = False
        Me.uxtxtNombreSector.Location = New System.Drawing.Point(176, 209)
        Me.uxtxtNombreSector.Name = "uxtxtNombreSector"
        Me.uxtxtNombreSector.Size = New System.Drawing.Size(537, 21)
        Me.uxtxtNombreSector.TabIndex = 32
        '
        'uxtxtCodigoSector
        '
        Me.uxtxtCodigoSector.Enabled = False
        Me.uxtxtCodigoSector.Location = New System.Drawing.Point(88, 209)
        Me.uxtxtCodigoSector.Name = "uxtxtCodigoSector"
        Me.uxtxtCodigoSector.Size = New System.Drawing.Size(82, 21)
        Me.uxtxtCodigoSector.TabIndex = 31
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 213)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Sector"
        '
        'uxtxtCCCCuenta
        '
        Me.uxtxtCCCCuenta.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCCCCuenta.Location = New System.Drawing.Point(361, 260)
        Me.uxtxtCCCCuenta.MaxLength = 10
        Me.uxtxtCCCCuenta.Name = "uxtxtCCCCuenta"
        Me.uxtxtCCCCuenta.Size = New System.Drawing.Size(163, 21)
        Me.uxtxtCCCCuenta.TabIndex = 40
        Me.uxtxtCCCCuenta.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Numero
        '
        'uxtxtCCCDC
        '
        Me.uxtxtCCCDC.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCCCDC.Location = New System.Drawing.Point(294, 260)
        Me.uxtxtCCCDC.MaxLength = 2
        Me.uxtxtCCCDC.Name = "uxtxtCCCDC"
        Me.uxtxtCCCDC.Size = New System.Drawing.Size(39, 21)
        Me.uxtxtCCCDC.TabIndex = 39
        Me.uxtxtCCCDC.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Numero
        '
        'uxtxtCCCOficina
        '
        Me.uxtxtCCCOficina.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCCCOficina.Location = New System.Drawing.Point(190, 260)
        Me.uxtxtCCCOficina.MaxLength = 4
        Me.uxtxtCCCOficina.Name = "uxtxtCCCOficina"
        Me.uxtxtCCCOficina.Size = New System.Drawing.Size(77, 21)
        Me.uxtxtCCCOficina.TabIndex = 38
        Me.uxtxtCCCOficina.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Numero
        '
        'uxtxtCCCEntidad
        '
        Me.uxtxtCCCEntidad.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCCCEntidad.Location = New System.Drawing.Point(88, 260)
        Me.uxtxtCCCEntidad.MaxLength = 4
        Me.uxtxtCCCEntidad.Name = "uxtxtCCCEntidad"
        Me.uxtxtCCCEntidad.Size = New System.Drawing.Size(77, 21)
        Me.uxtxtCCCEntidad.TabIndex = 37
        Me.uxtxtCCCEntidad.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Numero
        '
        'uxtxtConsultorExterno
        '
        Me.uxtxtConsultorExterno.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtConsultorExterno.Location = New System.Drawing.Point(542, 285)
        Me.uxtxtConsultorExterno.Name = "uxtxtConsultorExterno"
        Me.uxtxtConsultorExterno.Size = New System.Drawing.Size(206, 21)
        Me.uxtxtConsultorExterno.TabIndex = 45
        '
        'uxlblConsultorExterno
        '
        Me.uxlblConsultorExterno.AutoSize = True
        Me.uxlblConsultorExterno.Location = New System.Drawing.Point(446, 288)
        Me.uxlblConsultorExterno.Name = "uxlblConsultorExterno"
        Me.uxlblConsultorExterno.Size = New System.Drawing.Size(93, 13)
        Me.uxlblConsultorExterno.TabIndex = 44
        Me.uxlblConsultorExterno.Text = "Consultor agencia"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 264)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "C.C.C."
        '
        'uxlblConsultorComision
        '
        Me.uxlblConsultorComision.AutoSize = True
        Me.uxlblConsultorComision.Location = New System.Drawing.Point(7, 338)
        Me.uxlblConsultorComision.Name = "uxlblConsultorComision"
        Me.uxlblConsultorComision.Size = New System.Drawing.Size(78, 13)
        Me.uxlblConsultorComision.TabIndex = 48
        Me.uxlblConsultorComision.Text = "Cons. comisión"
        '
        'uxcmbConsultorComision
        '
        Me.uxcmbConsultorComision.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbConsultorComision.FormattingEnabled = True
        Me.uxcmbConsultorComision.Location = New System.Drawing.Point(88, 335)
        Me.uxcmbConsultorComision.Name = "uxcmbConsultorComision"
        Me.uxcmbConsultorComision.Size = New System.Drawing.Size(660, 21)
        Me.uxcmbConsultorComision.TabIndex = 49
        '
        'uxtxtObservaciones
        '
        Me.uxtxtObservaciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtObservaciones.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtObservaciones.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtObservaciones.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtObservaciones.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtObservaciones.Formato = Nothing
        Me.uxtxtObservaciones.Label.AutoSize = True
        Me.uxtxtObservaciones.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtObservaciones.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtObservaciones.Label.Name = "uxlblEtiqueta"
        Me.uxtxtObservaciones.Label.Size = New System.Drawing.Size(78, 13)
        Me.uxtxtObservaciones.Label.TabIndex = 0
        Me.uxtxtObservaciones.Label.Text = "Observaciones"
        Me.uxtxtObservaciones.Location = New System.Drawing.Point(6, 359)
        Me.uxtxtObservaciones.MargenPanelControles = -29
        Me.uxtxtObservaciones.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtObservaciones.MaxLength = 999999999
        Me.uxtxtObservaciones.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtObservaciones.Multiline = True
        Me.uxtxtObservaciones.Name = "uxtxtObservaciones"
        Me.uxtxtObservaciones.NombreCampo = "Observaciones"
        Me.uxtxtObservaciones.NombreParametro = "@Observaciones"
        Me.uxtxtObservaciones.Size = New System.Drawing.Size(742, 71)
        Me.uxtxtObservaciones.TabIndex = 50
        Me.uxtxtObservaciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtObservaciones.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cadena
        '
        'uxtxtCodConvenio
        '
        Me.uxtxtCodConvenio.Enabled = False
        Me.uxtxtCodConvenio.Location = New System.Drawing.Point(88, 159)
        Me.uxtxtCodConvenio.Name = "uxtxtCodConvenio"
        Me.uxtxtCodConvenio.Size = New System.Drawing.Size(82, 21)
        Me.uxtxtCodConvenio.TabIndex = 23
        '
        'uxbtnAsignarConvenio
        '
        Me.uxbtnAsignarConvenio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnAsignarConvenio.Location = New System.Drawing.Point(716, 158)
        Me.uxbtnAsignarConvenio.Name = "uxbtnAsignarConvenio"
        Me.uxbtnAsignarConvenio.Size = New System.Drawing.Size(32, 22)
        Me.uxbtnAsignarConvenio.TabIndex = 25
        Me.uxbtnAsignarConvenio.Tag = "BuscarImagen16"
        Me.uxbtnAsignarConvenio.UseVisualStyleBackColor = True
        '
        'uxtxtNombreConvenio
        '
        Me.uxtxtNombreConvenio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtNombreConvenio.Enabled = False
        Me.uxtxtNombreConvenio.Location = New System.Drawing.Point(176, 159)
        Me.uxtxtNombreConvenio.Name = "uxtxtNombreConvenio"
        Me.uxtxtNombreConvenio.Size = New System.Drawing.Size(537, 21)
        Me.uxtxtNombreConvenio.TabIndex = 24
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(7, 163)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(52, 13)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "Convenio"
        '
        'uxbtnAsignarCnae
        '
        Me.uxbtnAsignarCnae.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnAsignarCnae.Location = New System.Drawing.Point(716, 183)
        Me.uxbtnAsignarCnae.Name = "uxbtnAsignarCnae"
        Me.uxbtnAsignarCnae.Size = New System.Drawing.Size(32, 22)
        Me.uxbtnAsignarCnae.TabIndex = 29
        Me.uxbtnAsignarCnae.Tag = "BuscarImagen16"
        Me.uxbtnAsignarCnae.UseVisualStyleBackColor = True
        '
        'uxlblDelegacion
        '
        Me.uxlblDelegacion.AutoSize = True
        Me.uxlblDelegacion.Location = New System.Drawing.Point(7, 313)
        Me.uxlblDelegacion.Name = "uxlblDelegacion"
        Me.uxlblDelegacion.Size = New System.Drawing.Size(59, 13)
        Me.uxlblDelegacion.TabIndex = 46
        Me.uxlblDelegacion.Text = "Delegación"
        '
        'uxtxtDelegacion
        '
        Me.uxtxtDelegacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtDelegacion.Enabled = False
        Me.uxtxtDelegacion.Location = New System.Drawing.Point(88, 310)
        Me.uxtxtDelegacion.Name = "uxtxtDelegacion"
        Me.uxtxtDelegacion.Size = New System.Drawing.Size(660, 21)
        Me.uxtxtDelegacion.TabIndex = 47
        '
        'uxlblConsultor
        '
        Me.uxlblConsultor.AutoSize = True
        Me.uxlblConsultor.Location = New System.Drawing.Point(7, 288)
        Me.uxlblConsultor.Name = "uxlblConsultor"
        Me.uxlblConsultor.Size = New System.Drawing.Size(53, 13)
        Me.uxlblConsultor.TabIndex = 42
        Me.uxlblConsultor.Text = "Consultor"
        '
        'uxcmbConsultor
        '
        Me.uxcmbConsultor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbConsultor.FormattingEnabled = True
        Me.uxcmbConsultor.Location = New System.Drawing.Point(88, 285)
        Me.uxcmbConsultor.Name = "uxcmbConsultor"
        Me.uxcmbConsultor.Size = New System.Drawing.Size(340, 21)
        Me.uxcmbConsultor.TabIndex = 43
        '
        'uxtxtNombreCnae
        '
        Me.uxtxtNombreCnae.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtNombreCnae.Enabled = False
        Me.uxtxtNombreCnae.Location = New System.Drawing.Point(223, 183)
        Me.uxtxtNombreCnae.Name = "uxtxtNombreCnae"
        Me.uxtxtNombreCnae.Size = New System.Drawing.Size(490, 21)
        Me.uxtxtNombreCnae.TabIndex = 28
        '
        'uxtxtCodCnae
        '
        Me.uxtxtCodCnae.Enabled = False
        Me.uxtxtCodCnae.Location = New System.Drawing.Point(152, 183)
        Me.uxtxtCodCnae.Name = "uxtxtCodCnae"
        Me.uxtxtCodCnae.Size = New System.Drawing.Size(67, 21)
        Me.uxtxtCodCnae.TabIndex = 27
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 187)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 13)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "C.N.A.E."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 139)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Pers. contacto"
        '
        'uxtxtPersonaContacto
        '
        Me.uxtxtPersonaContacto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtPersonaContacto.Location = New System.Drawing.Point(88, 135)
        Me.uxtxtPersonaContacto.Name = "uxtxtPersonaContacto"
        Me.uxtxtPersonaContacto.Size = New System.Drawing.Size(660, 21)
        Me.uxtxtPersonaContacto.TabIndex = 21
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(532, 115)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Email"
        '
        'uxtxtEmail
        '
        Me.uxtxtEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtEmail.Location = New System.Drawing.Point(568, 111)
        Me.uxtxtEmail.Name = "uxtxtEmail"
        Me.uxtxtEmail.Size = New System.Drawing.Size(180, 21)
        Me.uxtxtEmail.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(296, 115)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Fax"
        '
        'uxtxtFax
        '
        Me.uxtxtFax.Location = New System.Drawing.Point(330, 111)
        Me.uxtxtFax.Name = "uxtxtFax"
        Me.uxtxtFax.Size = New System.Drawing.Size(188, 21)
        Me.uxtxtFax.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 115)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Teléfono"
        '
        'uxtxtTelefono
        '
        Me.uxtxtTelefono.Location = New System.Drawing.Point(88, 111)
        Me.uxtxtTelefono.Name = "uxtxtTelefono"
        Me.uxtxtTelefono.Size = New System.Drawing.Size(188, 21)
        Me.uxtxtTelefono.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(437, 91)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Provincia"
        '
        'uxcmbProvincia
        '
        Me.uxcmbProvincia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbProvincia.FormattingEnabled = True
        Me.uxcmbProvincia.Location = New System.Drawing.Point(496, 87)
        Me.uxcmbProvincia.Name = "uxcmbProvincia"
        Me.uxcmbProvincia.Size = New System.Drawing.Size(252, 21)
        Me.uxcmbProvincia.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(187, 91)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Población"
        '
        'uxtxtPoblacion
        '
        Me.uxtxtPoblacion.Location = New System.Drawing.Point(247, 87)
        Me.uxtxtPoblacion.Name = "uxtxtPoblacion"
        Me.uxtxtPoblacion.Size = New System.Drawing.Size(176, 21)
        Me.uxtxtPoblacion.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "C.P."
        '
        'uxtxtCP
        '
        Me.uxtxtCP.Location = New System.Drawing.Point(88, 87)
        Me.uxtxtCP.Name = "uxtxtCP"
        Me.uxtxtCP.Size = New System.Drawing.Size(85, 21)
        Me.uxtxtCP.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Dirección"
        '
        'uxtxtDireccion
        '
        Me.uxtxtDireccion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtDireccion.Location = New System.Drawing.Point(88, 63)
        Me.uxtxtDireccion.Name = "uxtxtDireccion"
        Me.uxtxtDireccion.Size = New System.Drawing.Size(660, 21)
        Me.uxtxtDireccion.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(210, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Nº documento"
        '
        'uxtxtNumDocumento
        '
        Me.uxtxtNumDocumento.Location = New System.Drawing.Point(288, 15)
        Me.uxtxtNumDocumento.Name = "uxtxtNumDocumento"
        Me.uxtxtNumDocumento.Size = New System.Drawing.Size(122, 21)
        Me.uxtxtNumDocumento.TabIndex = 3
        '
        'uxlblAutor
        '
        Me.uxlblAutor.AutoSize = True
        Me.uxlblAutor.Location = New System.Drawing.Point(7, 19)
        Me.uxlblAutor.Name = "uxlblAutor"
        Me.uxlblAutor.Size = New System.Drawing.Size(51, 13)
        Me.uxlblAutor.TabIndex = 0
        Me.uxlblAutor.Text = "Tipo doc."
        '
        'uxlblNombre
        '
        Me.uxlblNombre.AutoSize = True
        Me.uxlblNombre.Location = New System.Drawing.Point(7, 43)
        Me.uxlblNombre.Name = "uxlblNombre"
        Me.uxlblNombre.Size = New System.Drawing.Size(66, 13)
        Me.uxlblNombre.TabIndex = 4
        Me.uxlblNombre.Text = "Razón social"
        '
        'uxcmbTipoDocumento
        '
        Me.uxcmbTipoDocumento.FormattingEnabled = True
        Me.uxcmbTipoDocumento.Location = New System.Drawing.Point(88, 15)
        Me.uxcmbTipoDocumento.Name = "uxcmbTipoDocumento"
        Me.uxcmbTipoDocumento.Size = New System.Drawing.Size(115, 21)
        Me.uxcmbTipoDocumento.TabIndex = 1
        '
        'uxtxtRazonSocial
        '
        Me.uxtxtRazonSocial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtRazonSocial.Location = New System.Drawing.Point(88, 39)
        Me.uxtxtRazonSocial.Name = "uxtxtRazonSocial"
        Me.uxtxtRazonSocial.Size = New System.Drawing.Size(660, 21)
        Me.uxtxtRazonSocial.TabIndex = 5
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        '
        'uxPictureBoxLogo
        '
        Me.uxPictureBoxLogo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxPictureBoxLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxErrorProvider.SetIconAlignment(Me.uxPictureBoxLogo, System.Windows.Forms.ErrorIconAlignment.BottomRight)
        Me.uxErrorProvider.SetIconPadding(Me.uxPictureBoxLogo, 2)
        Me.uxPictureBoxLogo.Location = New System.Drawing.Point(10, 45)
        Me.uxPictureBoxLogo.Name = "uxPictureBoxLogo"
        Me.uxPictureBoxLogo.Size = New System.Drawing.Size(738, 455)
        Me.uxPictureBoxLogo.TabIndex = 55
        Me.uxPictureBoxLogo.TabStop = False
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.Grid = Nothing
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(186, 208)
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.uxgrd)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 440)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(766, 146)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Agrupaciones a las que pertenece"
        '
        'uxgrd
        '
        Me.uxgrd.AllowUserToAddRows = False
        Me.uxgrd.AllowUserToDeleteRows = False
        Me.uxgrd.AllowUserToResizeRows = False
        Me.uxgrd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxgrd.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdEmpresaConvenio, Me.uxColumnCodigoConvenioAgrupacion, Me.uxColumnNombreConvenioAgrupacion, Me.uxColumnNumOrden, Me.uxColumnEstadoFTFE})
        Me.uxgrd.ContextMenuStrip = Me.uxMenuGrid
        Me.uxgrd.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrd.Location = New System.Drawing.Point(12, 17)
        Me.uxgrd.Name = "uxgrd"
        Me.uxgrd.ReadOnly = True
        Me.uxgrd.Size = New System.Drawing.Size(742, 120)
        Me.uxgrd.TabIndex = 0
        '
        'uxColumnIdEmpresaConvenio
        '
        Me.uxColumnIdEmpresaConvenio.DataPropertyName = "IdEmpresaConvenio"
        Me.uxColumnIdEmpresaConvenio.HeaderText = "IdEmpresaConvenio"
        Me.uxColumnIdEmpresaConvenio.Name = "uxColumnIdEmpresaConvenio"
        Me.uxColumnIdEmpresaConvenio.ReadOnly = True
        Me.uxColumnIdEmpresaConvenio.Visible = False
        '
        'uxColumnCodigoConvenioAgrupacion
        '
        Me.uxColumnCodigoConvenioAgrupacion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnCodigoConvenioAgrupacion.DataPropertyName = "CodigoConvenioAgrupacion"
        Me.uxColumnCodigoConvenioAgrupacion.FillWeight = 50.0!
        Me.uxColumnCodigoConvenioAgrupacion.HeaderText = "Código"
        Me.uxColumnCodigoConvenioAgrupacion.MinimumWidth = 80
        Me.uxColumnCodigoConvenioAgrupacion.Name = "uxColumnCodigoConvenioAgrupacion"
        Me.uxColumnCodigoConvenioAgrupacion.ReadOnly = True
        '
        'uxColumnNombreConvenioAgrupacion
        '
        Me.uxColumnNombreConvenioAgrupacion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.uxColumnNombreConvenioAgrupacion.DataPropertyName = "NombreConvenioAgrupacion"
        Me.uxColumnNombreConvenioAgrupacion.FillWeight = 50.0!
        Me.uxColumnNombreConvenioAgrupacion.HeaderText = "Agrupación"
        Me.uxColumnNombreConvenioAgrupacion.MinimumWidth = 200
        Me.uxColumnNombreConvenioAgrupacion.Name = "uxColumnNombreConvenioAgrupacion"
        Me.uxColumnNombreConvenioAgrupacion.ReadOnly = True
        Me.uxColumnNombreConvenioAgrupacion.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'uxColumnNumOrden
        '
        Me.uxColumnNumOrden.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnNumOrden.DataPropertyName = "NumOrden"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.uxColumnNumOrden.DefaultCellStyle = DataGridViewCellStyle1
        Me.uxColumnNumOrden.FillWeight = 70.0!
        Me.uxColumnNumOrden.HeaderText = "Nº orden"
        Me.uxColumnNumOrden.MinimumWidth = 50
        Me.uxColumnNumOrden.Name = "uxColumnNumOrden"
        Me.uxColumnNumOrden.ReadOnly = True
        Me.uxColumnNumOrden.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'uxColumnEstadoFTFE
        '
        Me.uxColumnEstadoFTFE.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnEstadoFTFE.DataPropertyName = "EstadoFTFE"
        Me.uxColumnEstadoFTFE.HeaderText = "Estado FTFE"
        Me.uxColumnEstadoFTFE.MinimumWidth = 70
        Me.uxColumnEstadoFTFE.Name = "uxColumnEstadoFTFE"
        Me.uxColumnEstadoFTFE.ReadOnly = True
        '
        'uxErrorProviderSugerencias
        '
        Me.uxErrorProviderSugerencias.BlinkRate = 200
        Me.uxErrorProviderSugerencias.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.uxErrorProviderSugerencias.ContainerControl = Me
        '
        'uxTabControlClientes
        '
        Me.uxTabControlClientes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxTabControlClientes.Controls.Add(Me.uxTabPageGeneral)
        Me.uxTabControlClientes.Controls.Add(Me.uxTabPageTipos)
        Me.uxTabControlClientes.Controls.Add(Me.uxTabPageLogos)
        Me.uxTabControlClientes.Location = New System.Drawing.Point(6, 3)
        Me.uxTabControlClientes.Name = "uxTabControlClientes"
        Me.uxTabControlClientes.SelectedIndex = 0
        Me.uxTabControlClientes.Size = New System.Drawing.Size(783, 617)
        Me.uxTabControlClientes.TabIndex = 0
        '
        'uxTabPageGeneral
        '
        Me.uxTabPageGeneral.Controls.Add(Me.GroupBox1)
        Me.uxTabPageGeneral.Controls.Add(Me.uxGroupBox)
        Me.uxTabPageGeneral.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageGeneral.Name = "uxTabPageGeneral"
        Me.uxTabPageGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageGeneral.Size = New System.Drawing.Size(775, 591)
        Me.uxTabPageGeneral.TabIndex = 0
        Me.uxTabPageGeneral.Text = "General"
        Me.uxTabPageGeneral.UseVisualStyleBackColor = True
        '
        'uxTabPageTipos
        '
        Me.uxTabPageTipos.Controls.Add(Me.uxpnlTiposClientes)
        Me.uxTabPageTipos.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageTipos.Name = "uxTabPageTipos"
        Me.uxTabPageTipos.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageTipos.Size = New System.Drawing.Size(775, 591)
        Me.uxTabPageTipos.TabIndex = 1
        Me.uxTabPageTipos.Text = "Tipos de cliente"
        Me.uxTabPageTipos.UseVisualStyleBackColor = True
        '
        'uxpnlTiposClientes
        '
        Me.uxpnlTiposClientes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlTiposClientes.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlTiposClientes.Button = Nothing
        Me.uxpnlTiposClientes.CampoIdAsignados = "IdClienteTipoCliente"
        Me.uxpnlTiposClientes.CargarDatosAlIniciarAsignados = True
        Me.uxpnlTiposClientes.CargarDatosAlIniciarDisponibles = True
        Me.uxpnlTiposClientes.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlTiposClientes.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlTiposClientes.ColumnaIntegridadReferencial = Nothing
        Me.uxpnlTiposClientes.ColumnasGridAsignados.Add(Me.uxColumnAsIdClienteTipoCliente)
        Me.uxpnlTiposClientes.ColumnasGridAsignados.Add(Me.uxColumnAsIdTipoCliente)
        Me.uxpnlTiposClientes.ColumnasGridAsignados.Add(Me.uxColumnAsTipoCliente)
        Me.uxpnlTiposClientes.ColumnasGridDisponibles.Add(Me.uxColumnDsIdTipoCliente)
        Me.uxpnlTiposClientes.ColumnasGridDisponibles.Add(Me.uxColumnDsTipoCliente)
        Me.uxpnlTiposClientes.Cursor = System.Windows.Forms.Cursors.Default
        Me.uxpnlTiposClientes.DataTableAsignados = Nothing
        Me.uxpnlTiposClientes.DataTableDisponibles = Nothing
        Me.uxpnlTiposClientes.GridAsignadosAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlTiposClientes.GridAsignadosColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlTiposClientes.GridAsignadosMinimunWidth = 0
        Me.uxpnlTiposClientes.GridDisponiblesAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlTiposClientes.GridDisponiblesColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlTiposClientes.GridDisponiblesMinimunWidth = 0
        Me.uxpnlTiposClientes.Location = New System.Drawing.Point(3, 3)
        Me.uxpnlTiposClientes.MinimumSize = New System.Drawing.Size(246, 290)
        Me.uxpnlTiposClientes.Name = "uxpnlTiposClientes"
        Me.uxpnlTiposClientes.ParametroIdAsignados = "@IdClienteTipoCliente"
        ParametroGuardar1.NombreColumna = "IdCliente"
        ParametroGuardar1.NombreParametro = "@IdCliente"
        ParametroGuardar1.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar1.ValorPorDefecto = Nothing
        ParametroGuardar2.NombreColumna = "IdTipoCliente"
        ParametroGuardar2.NombreParametro = "@IdTipoCliente"
        ParametroGuardar2.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar2.ValorPorDefecto = Nothing
        Me.uxpnlTiposClientes.ParametrosGuardar.Add(ParametroGuardar1)
        Me.uxpnlTiposClientes.ParametrosGuardar.Add(ParametroGuardar2)
        Me.uxpnlTiposClientes.ProcDeleteAsignados = "up_fe_Clientes_TiposClientes_Delete"
        Me.uxpnlTiposClientes.ProcInsertAsignados = "up_fe_Clientes_TiposClientes_Insert"
        Me.uxpnlTiposClientes.ProcSelectAsignados = "up_fe_Clientes_TiposClientes_Select"
        Me.uxpnlTiposClientes.ProcSelectDisponibles = "up_fe_Clientes_TiposClientes_Select_Disponibles"
        Me.uxpnlTiposClientes.Size = New System.Drawing.Size(745, 582)
        Me.uxpnlTiposClientes.TabIndex = 0
        '
        'uxColumnAsIdClienteTipoCliente
        '
        Me.uxColumnAsIdClienteTipoCliente.DataPropertyName = "IdClienteTipoCliente"
        Me.uxColumnAsIdClienteTipoCliente.HeaderText = "IdClienteTipoCliente"
        Me.uxColumnAsIdClienteTipoCliente.Name = "uxColumnAsIdClienteTipoCliente"
        Me.uxColumnAsIdClienteTipoCliente.Visible = False
        '
        'uxColumnAsIdTipoCliente
        '
        Me.uxColumnAsIdTipoCliente.DataPropertyName = "IdTipoCliente"
        Me.uxColumnAsIdTipoCliente.HeaderText = "IdTipoCliente"
        Me.uxColumnAsIdTipoCliente.Name = "uxColumnAsIdTipoCliente"
        Me.uxColumnAsIdTipoCliente.Visible = False
        '
        'uxColumnAsTipoCliente
        '
        Me.uxColumnAsTipoCliente.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.uxColumnAsTipoCliente.DataPropertyName = "TipoCliente"
        Me.uxColumnAsTipoCliente.HeaderText = "Tipo de cliente"
        Me.uxColumnAsTipoCliente.Name = "uxColumnAsTipoCliente"
        '
        'uxColumnDsIdTipoCliente
        '
        Me.uxColumnDsIdTipoCliente.DataPropertyName = "IdTipoCliente"
        Me.uxColumnDsIdTipoCliente.HeaderText = "IdTipoCliente"
        Me.uxColumnDsIdTipoCliente.Name = "uxColumnDsIdTipoCliente"
        Me.uxColumnDsIdTipoCliente.Visible = False
        '
        'uxColumnDsTipoCliente
        '
        Me.uxColumnDsTipoCliente.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.uxColumnDsTipoCliente.DataPropertyName = "TipoCliente"
        Me.uxColumnDsTipoCliente.HeaderText = "Tipo de cliente"
        Me.uxColumnDsTipoCliente.Name = "uxColumnDsTipoCliente"
        '
        'uxTabPageLogos
        '
        Me.uxTabPageLogos.Controls.Add(Me.uxGroupBoxLogos)
        Me.uxTabPageLogos.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageLogos.Name = "uxTabPageLogos"
        Me.uxTabPageLogos.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageLogos.Size = New System.Drawing.Size(775, 591)
        Me.uxTabPageLogos.TabIndex = 2
        Me.uxTabPageLogos.Text = "Logos"
        Me.uxTabPageLogos.UseVisualStyleBackColor = True
        '
        'uxGroupBoxLogos
        '
        Me.uxGroupBoxLogos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxGroupBoxLogos.Controls.Add(Me.uxbtnQuitarLogo)
        Me.uxGroupBoxLogos.Controls.Add(Me.uxbtnBuscarLogo)
        Me.uxGroupBoxLogos.Controls.Add(Me.uxPictureBoxLogo)
        Me.uxGroupBoxLogos.Controls.Add(Me.uxlblLogo)
        Me.uxGroupBoxLogos.Location = New System.Drawing.Point(6, 6)
        Me.uxGroupBoxLogos.Name = "uxGroupBoxLogos"
        Me.uxGroupBoxLogos.Size = New System.Drawing.Size(763, 579)
        Me.uxGroupBoxLogos.TabIndex = 1
        Me.uxGroupBoxLogos.TabStop = False
        Me.uxGroupBoxLogos.Text = "Logos"
        '
        'uxbtnQuitarLogo
        '
        Me.uxbtnQuitarLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxbtnQuitarLogo.Location = New System.Drawing.Point(57, 513)
        Me.uxbtnQuitarLogo.Name = "uxbtnQuitarLogo"
        Me.uxbtnQuitarLogo.Size = New System.Drawing.Size(41, 41)
        Me.uxbtnQuitarLogo.TabIndex = 1
        Me.uxbtnQuitarLogo.Tag = "CheckNo"
        Me.uxbtnQuitarLogo.UseVisualStyleBackColor = True
        '
        'uxbtnBuscarLogo
        '
        Me.uxbtnBuscarLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarLogo.Location = New System.Drawing.Point(10, 513)
        Me.uxbtnBuscarLogo.Name = "uxbtnBuscarLogo"
        Me.uxbtnBuscarLogo.Size = New System.Drawing.Size(41, 41)
        Me.uxbtnBuscarLogo.TabIndex = 0
        Me.uxbtnBuscarLogo.Tag = "BuscarImagen"
        Me.uxbtnBuscarLogo.UseVisualStyleBackColor = True
        '
        'uxlblLogo
        '
        Me.uxlblLogo.AutoSize = True
        Me.uxlblLogo.Location = New System.Drawing.Point(10, 29)
        Me.uxlblLogo.Name = "uxlblLogo"
        Me.uxlblLogo.Size = New System.Drawing.Size(100, 13)
        Me.uxlblLogo.TabIndex = 0
        Me.uxlblLogo.Text = "Logo para el cliente"
        '
        'ClientesModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(792, 685)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxTabControlClientes)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(600, 650)
        Me.Name = "ClientesModiForm"
        Me.NombreId = "@IdCliente"
        Me.NombreIdRegistro = "IdCliente"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_Clientes_Select"
        Me.ProcUpdate = ""
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Empresa16"
        Me.Text = "Añadir / modificar clientes"
        ToolTipRow1.Control = Me.uxbtnGuardar
        ToolTipRow1.Texto = "Guarda los cambios realizados."
        ToolTipRow2.Control = Me.uxbtnSalir
        ToolTipRow2.Texto = "Cierra el formulario actual."
        ToolTipRow3.Control = Me.uxbtnGenerarCuentaBancaria
        ToolTipRow3.Texto = "Generar la cuenta bancaria a partir del IBAN introducido."
        ToolTipRow4.Control = Me.uxbtnGenerarIban
        ToolTipRow4.Texto = "Generar el IBAN a partir de la cuenta bancaria introducida."
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.ToolTipColeccion.Add(ToolTipRow2)
        Me.ToolTipColeccion.Add(ToolTipRow3)
        Me.ToolTipColeccion.Add(ToolTipRow4)
        Me.uxGroupBox.ResumeLayout(False)
        Me.uxGroupBox.PerformLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxPictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxErrorProviderSugerencias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxTabControlClientes.ResumeLayout(False)
        Me.uxTabPageGeneral.ResumeLayout(False)
        Me.uxTabPageTipos.ResumeLayout(False)
        Me.uxTabPageLogos.ResumeLayout(False)
        Me.uxGroupBoxLogos.ResumeLayout(False)
        Me.uxGroupBoxLogos.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents uxlblAutor As System.Windows.Forms.Label
    Friend WithEvents uxlblNombre As System.Windows.Forms.Label
    Friend WithEvents uxcmbTipoDocumento As System.Windows.Forms.ComboBox
    Friend WithEvents uxtxtRazonSocial As System.Windows.Forms.TextBox
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents uxtxtNumDocumento As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents uxtxtPoblacion As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents uxtxtCP As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents uxtxtDireccion As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents uxtxtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents uxtxtFax As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents uxtxtTelefono As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents uxcmbProvincia As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents uxtxtPersonaContacto As System.Windows.Forms.TextBox
    Friend WithEvents uxlblDelegacion As System.Windows.Forms.Label
    Friend WithEvents uxtxtDelegacion As System.Windows.Forms.TextBox
    Friend WithEvents uxlblConsultor As System.Windows.Forms.Label
    Friend WithEvents uxcmbConsultor As System.Windows.Forms.ComboBox
    Friend WithEvents uxtxtNombreCnae As System.Windows.Forms.TextBox
    Friend WithEvents uxtxtCodCnae As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents uxgrd As System.Windows.Forms.DataGridView
    Friend WithEvents uxbtnAsignarCnae As System.Windows.Forms.Button
    Friend WithEvents uxErrorProviderSugerencias As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxTabControlClientes As System.Windows.Forms.TabControl
    Friend WithEvents uxTabPageGeneral As System.Windows.Forms.TabPage
    Friend WithEvents uxTabPageTipos As System.Windows.Forms.TabPage
    Friend WithEvents uxpnlTiposClientes As Recursos.PanelAsignacion
    Friend WithEvents uxColumnAsIdTipoCliente As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnAsTipoCliente As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnAsIdClienteTipoCliente As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnDsTipoCliente As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnDsIdTipoCliente As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxtxtCodConvenio As System.Windows.Forms.TextBox
    Friend WithEvents uxbtnAsignarConvenio As System.Windows.Forms.Button
    Friend WithEvents uxtxtNombreConvenio As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents uxtxtObservaciones As Recursos.LabelText
    Friend WithEvents uxColumnIdEmpresaConvenio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoConvenioAgrupacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreConvenioAgrupacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumOrden As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEstadoFTFE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxlblConsultorComision As System.Windows.Forms.Label
    Friend WithEvents uxcmbConsultorComision As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents uxtxtCCCCuenta As Recursos.TextBoxI
    Friend WithEvents uxtxtCCCDC As Recursos.TextBoxI
    Friend WithEvents uxtxtCCCOficina As Recursos.TextBoxI
    Friend WithEvents uxtxtCCCEntidad As Recursos.TextBoxI
    Friend WithEvents uxtxtConsultorExterno As System.Windows.Forms.TextBox
    Friend WithEvents uxlblConsultorExterno As System.Windows.Forms.Label
    Friend WithEvents uxbtnAsignarSector As System.Windows.Forms.Button
    Friend WithEvents uxtxtNombreSector As System.Windows.Forms.TextBox
    Friend WithEvents uxtxtCodigoSector As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents uxTabPageLogos As System.Windows.Forms.TabPage
    Friend WithEvents uxGroupBoxLogos As System.Windows.Forms.GroupBox
    Friend WithEvents uxbtnQuitarLogo As System.Windows.Forms.Button
    Friend WithEvents uxbtnBuscarLogo As System.Windows.Forms.Button
    Friend WithEvents uxPictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents uxlblLogo As System.Windows.Forms.Label
    Friend WithEvents uxtxtAñoCnae As System.Windows.Forms.TextBox
    Friend WithEvents uxPanelIban As Recursos.PanelIban
    Friend WithEvents uxbtnGenerarCuentaBancaria As System.Windows.Forms.Button
    Friend WithEvents uxbtnGenerarIban As System.Windows.Forms.Button
    Friend WithEvents uxcmbCliente As Recursos.LabelCombo
End Class
