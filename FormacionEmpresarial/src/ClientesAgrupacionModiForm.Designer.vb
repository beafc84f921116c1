<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientesAgrupacionModiForm
    Inherits Recursos.Comun.ControlUX.IntecoFormModi

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim customtablerow1 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim customtablerow2 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClientesAgrupacionModiForm))
        Dim customtablerow3 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim customtablerow4 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim customtablerow5 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim customtablerow6 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim TooltipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim TooltipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxTabControl = New System.Windows.Forms.TabControl()
        Me.uxTabPageEmpresa = New System.Windows.Forms.TabPage()
        Me.uxGroupBox = New System.Windows.Forms.GroupBox()
        Me.uxchkDocumentoAdhesionOriginal = New System.Windows.Forms.CheckBox()
        Me.uxchkRLTFirmado = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.uxpckFechaBaja = New System.Windows.Forms.DateTimePicker()
        Me.uxtxtCodConvenio = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.uxtxtObservaciones = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.uxpckFechaAdhesion = New System.Windows.Forms.DateTimePicker()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.uxtxtNumTrabajadores = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.uxtxtPlantillaMedia = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.uxtxtNumCentros = New System.Windows.Forms.TextBox()
        Me.uxNumericUpDownAñoCreacion = New System.Windows.Forms.NumericUpDown()
        Me.uxlblComunicadoFTFEAño = New System.Windows.Forms.Label()
        Me.uxcmbNuevaCreacion = New Recursos.ComboBoxI()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.uxcmbPyme = New Recursos.ComboBoxI()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.uxbtnAsignarConvenio = New System.Windows.Forms.Button()
        Me.uxtxtNombreConvenio = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.uxbtnAsignarCnae = New System.Windows.Forms.Button()
        Me.uxtxtNombreCnae = New System.Windows.Forms.TextBox()
        Me.uxtxtCodCnae = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.uxcmbRlt = New Recursos.ComboBoxI()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.uxtxtNuss = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.uxtxtMovil = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.uxtxtEmail = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.uxtxtFax = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.uxtxtTelefono = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.uxcmbProvincia = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.uxtxtPoblacion = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.uxtxtCP = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.uxtxtDireccion = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.uxtxtRazonSocial = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.uxtxtNumDocumento = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.uxcmbTipoDocumento = New System.Windows.Forms.ComboBox()
        Me.uxlblFecha = New System.Windows.Forms.Label()
        Me.uxpckFechaCreacion = New System.Windows.Forms.DateTimePicker()
        Me.uxlblAutor = New System.Windows.Forms.Label()
        Me.uxcmbAgrupacion = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.uxtxtConsultor = New System.Windows.Forms.TextBox()
        Me.uxtxtDelegacion = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.uxtxtApellido2Representante = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.uxtxtApellido1Representante = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.uxtxtNombreRepresentante = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.uxtxtNumDocumentoRep = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.uxcmbTipoDocumentoRep = New System.Windows.Forms.ComboBox()
        Me.uxTabPageCredito = New System.Windows.Forms.TabPage()
        Me.uxTabPageCurso = New System.Windows.Forms.TabPage()
        Me.uxErrorProviderSugerencias = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxcmbRecibidoDNIRep = New Recursos.LabelCombo()
        Me.uxcmbRecibidoFichaFGC = New Recursos.LabelCombo()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxTabControl.SuspendLayout()
        Me.uxTabPageEmpresa.SuspendLayout()
        Me.uxGroupBox.SuspendLayout()
        CType(Me.uxNumericUpDownAñoCreacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.uxErrorProviderSugerencias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(878, 669)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(944, 669)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.Grid = Nothing
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(186, 208)
        '
        'uxTabControl
        '
        Me.uxTabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxTabControl.Controls.Add(Me.uxTabPageEmpresa)
        Me.uxTabControl.Controls.Add(Me.uxTabPageCredito)
        Me.uxTabControl.Controls.Add(Me.uxTabPageCurso)
        Me.uxTabControl.Location = New System.Drawing.Point(12, 12)
        Me.uxTabControl.Name = "uxTabControl"
        Me.uxTabControl.SelectedIndex = 0
        Me.uxTabControl.Size = New System.Drawing.Size(997, 651)
        Me.uxTabControl.TabIndex = 0
        '
        'uxTabPageEmpresa
        '
        Me.uxTabPageEmpresa.Controls.Add(Me.uxGroupBox)
        Me.uxTabPageEmpresa.Controls.Add(Me.GroupBox2)
        Me.uxTabPageEmpresa.Controls.Add(Me.GroupBox1)
        Me.uxTabPageEmpresa.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageEmpresa.Name = "uxTabPageEmpresa"
        Me.uxTabPageEmpresa.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageEmpresa.Size = New System.Drawing.Size(989, 625)
        Me.uxTabPageEmpresa.TabIndex = 0
        Me.uxTabPageEmpresa.Text = "Datos del cliente"
        Me.uxTabPageEmpresa.UseVisualStyleBackColor = True
        '
        'uxGroupBox
        '
        Me.uxGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxGroupBox.Controls.Add(Me.uxcmbRecibidoFichaFGC)
        Me.uxGroupBox.Controls.Add(Me.uxchkDocumentoAdhesionOriginal)
        Me.uxGroupBox.Controls.Add(Me.uxchkRLTFirmado)
        Me.uxGroupBox.Controls.Add(Me.Label18)
        Me.uxGroupBox.Controls.Add(Me.uxpckFechaBaja)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCodConvenio)
        Me.uxGroupBox.Controls.Add(Me.Label29)
        Me.uxGroupBox.Controls.Add(Me.uxtxtObservaciones)
        Me.uxGroupBox.Controls.Add(Me.Label28)
        Me.uxGroupBox.Controls.Add(Me.uxpckFechaAdhesion)
        Me.uxGroupBox.Controls.Add(Me.Label27)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNumTrabajadores)
        Me.uxGroupBox.Controls.Add(Me.Label26)
        Me.uxGroupBox.Controls.Add(Me.uxtxtPlantillaMedia)
        Me.uxGroupBox.Controls.Add(Me.Label25)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNumCentros)
        Me.uxGroupBox.Controls.Add(Me.uxNumericUpDownAñoCreacion)
        Me.uxGroupBox.Controls.Add(Me.uxlblComunicadoFTFEAño)
        Me.uxGroupBox.Controls.Add(Me.uxcmbNuevaCreacion)
        Me.uxGroupBox.Controls.Add(Me.Label24)
        Me.uxGroupBox.Controls.Add(Me.uxcmbPyme)
        Me.uxGroupBox.Controls.Add(Me.Label23)
        Me.uxGroupBox.Controls.Add(Me.uxbtnAsignarConvenio)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNombreConvenio)
        Me.uxGroupBox.Controls.Add(Me.Label22)
        Me.uxGroupBox.Controls.Add(Me.uxbtnAsignarCnae)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNombreCnae)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCodCnae)
        Me.uxGroupBox.Controls.Add(Me.Label21)
        Me.uxGroupBox.Controls.Add(Me.uxcmbRlt)
        Me.uxGroupBox.Controls.Add(Me.Label20)
        Me.uxGroupBox.Controls.Add(Me.Label19)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNuss)
        Me.uxGroupBox.Controls.Add(Me.Label17)
        Me.uxGroupBox.Controls.Add(Me.uxtxtMovil)
        Me.uxGroupBox.Controls.Add(Me.Label10)
        Me.uxGroupBox.Controls.Add(Me.uxtxtEmail)
        Me.uxGroupBox.Controls.Add(Me.Label9)
        Me.uxGroupBox.Controls.Add(Me.uxtxtFax)
        Me.uxGroupBox.Controls.Add(Me.Label11)
        Me.uxGroupBox.Controls.Add(Me.uxtxtTelefono)
        Me.uxGroupBox.Controls.Add(Me.Label12)
        Me.uxGroupBox.Controls.Add(Me.uxcmbProvincia)
        Me.uxGroupBox.Controls.Add(Me.Label13)
        Me.uxGroupBox.Controls.Add(Me.uxtxtPoblacion)
        Me.uxGroupBox.Controls.Add(Me.Label14)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCP)
        Me.uxGroupBox.Controls.Add(Me.Label15)
        Me.uxGroupBox.Controls.Add(Me.uxtxtDireccion)
        Me.uxGroupBox.Controls.Add(Me.Label16)
        Me.uxGroupBox.Controls.Add(Me.uxtxtRazonSocial)
        Me.uxGroupBox.Controls.Add(Me.Label7)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNumDocumento)
        Me.uxGroupBox.Controls.Add(Me.Label8)
        Me.uxGroupBox.Controls.Add(Me.uxcmbTipoDocumento)
        Me.uxGroupBox.Controls.Add(Me.uxlblFecha)
        Me.uxGroupBox.Controls.Add(Me.uxpckFechaCreacion)
        Me.uxGroupBox.Controls.Add(Me.uxlblAutor)
        Me.uxGroupBox.Controls.Add(Me.uxcmbAgrupacion)
        Me.uxGroupBox.Location = New System.Drawing.Point(4, 3)
        Me.uxGroupBox.Name = "uxGroupBox"
        Me.uxGroupBox.Size = New System.Drawing.Size(977, 432)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Datos del cliente"
        '
        'uxchkDocumentoAdhesionOriginal
        '
        Me.uxchkDocumentoAdhesionOriginal.AutoSize = True
        Me.uxchkDocumentoAdhesionOriginal.Location = New System.Drawing.Point(783, 321)
        Me.uxchkDocumentoAdhesionOriginal.Name = "uxchkDocumentoAdhesionOriginal"
        Me.uxchkDocumentoAdhesionOriginal.Size = New System.Drawing.Size(178, 17)
        Me.uxchkDocumentoAdhesionOriginal.TabIndex = 53
        Me.uxchkDocumentoAdhesionOriginal.Text = "Documento de adhesión original"
        Me.uxchkDocumentoAdhesionOriginal.UseVisualStyleBackColor = True
        '
        'uxchkRLTFirmado
        '
        Me.uxchkRLTFirmado.AutoSize = True
        Me.uxchkRLTFirmado.Location = New System.Drawing.Point(685, 320)
        Me.uxchkRLTFirmado.Name = "uxchkRLTFirmado"
        Me.uxchkRLTFirmado.Size = New System.Drawing.Size(83, 17)
        Me.uxchkRLTFirmado.TabIndex = 52
        Me.uxchkRLTFirmado.Text = "RLT firmado"
        Me.uxchkRLTFirmado.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(484, 321)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(75, 13)
        Me.Label18.TabIndex = 50
        Me.Label18.Text = "Fecha de baja"
        '
        'uxpckFechaBaja
        '
        Me.uxpckFechaBaja.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaBaja.Location = New System.Drawing.Point(559, 317)
        Me.uxpckFechaBaja.Name = "uxpckFechaBaja"
        Me.uxpckFechaBaja.ShowCheckBox = True
        Me.uxpckFechaBaja.ShowUpDown = True
        Me.uxpckFechaBaja.Size = New System.Drawing.Size(95, 21)
        Me.uxpckFechaBaja.TabIndex = 51
        Me.uxpckFechaBaja.Value = New Date(2007, 2, 7, 0, 0, 0, 0)
        '
        'uxtxtCodConvenio
        '
        Me.uxtxtCodConvenio.Enabled = False
        Me.uxtxtCodConvenio.Location = New System.Drawing.Point(109, 217)
        Me.uxtxtCodConvenio.Name = "uxtxtCodConvenio"
        Me.uxtxtCodConvenio.Size = New System.Drawing.Size(79, 21)
        Me.uxtxtCodConvenio.TabIndex = 29
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 353)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(78, 13)
        Me.Label29.TabIndex = 54
        Me.Label29.Text = "Observaciones"
        '
        'uxtxtObservaciones
        '
        Me.uxtxtObservaciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtObservaciones.Location = New System.Drawing.Point(109, 353)
        Me.uxtxtObservaciones.Multiline = True
        Me.uxtxtObservaciones.Name = "uxtxtObservaciones"
        Me.uxtxtObservaciones.Size = New System.Drawing.Size(849, 46)
        Me.uxtxtObservaciones.TabIndex = 55
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(728, 287)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(76, 13)
        Me.Label28.TabIndex = 44
        Me.Label28.Text = "Doc. Adhesión"
        '
        'uxpckFechaAdhesion
        '
        Me.uxpckFechaAdhesion.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaAdhesion.Location = New System.Drawing.Point(806, 283)
        Me.uxpckFechaAdhesion.Name = "uxpckFechaAdhesion"
        Me.uxpckFechaAdhesion.ShowCheckBox = True
        Me.uxpckFechaAdhesion.ShowUpDown = True
        Me.uxpckFechaAdhesion.Size = New System.Drawing.Size(99, 21)
        Me.uxpckFechaAdhesion.TabIndex = 45
        Me.uxpckFechaAdhesion.Value = New Date(2007, 2, 7, 0, 0, 0, 0)
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(199, 320)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(190, 13)
        Me.Label27.TabIndex = 48
        Me.Label27.Text = "Trabajadores inicialmente contratados"
        '
        'uxtxtNumTrabajadores
        '
        Me.uxtxtNumTrabajadores.Location = New System.Drawing.Point(391, 316)
        Me.uxtxtNumTrabajadores.Name = "uxtxtNumTrabajadores"
        Me.uxtxtNumTrabajadores.Size = New System.Drawing.Size(85, 21)
        Me.uxtxtNumTrabajadores.TabIndex = 49
        Me.uxtxtNumTrabajadores.Text = "0"
        Me.uxtxtNumTrabajadores.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(-4, 409)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(139, 13)
        Me.Label26.TabIndex = 52
        Me.Label26.Text = "Plantilla media año anterior "
        Me.Label26.Visible = False
        '
        'uxtxtPlantillaMedia
        '
        Me.uxtxtPlantillaMedia.Location = New System.Drawing.Point(135, 405)
        Me.uxtxtPlantillaMedia.Name = "uxtxtPlantillaMedia"
        Me.uxtxtPlantillaMedia.Size = New System.Drawing.Size(85, 21)
        Me.uxtxtPlantillaMedia.TabIndex = 53
        Me.uxtxtPlantillaMedia.Text = "0"
        Me.uxtxtPlantillaMedia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtPlantillaMedia.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 320)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(58, 13)
        Me.Label25.TabIndex = 46
        Me.Label25.Text = "Nº centros"
        '
        'uxtxtNumCentros
        '
        Me.uxtxtNumCentros.Location = New System.Drawing.Point(109, 316)
        Me.uxtxtNumCentros.Name = "uxtxtNumCentros"
        Me.uxtxtNumCentros.Size = New System.Drawing.Size(79, 21)
        Me.uxtxtNumCentros.TabIndex = 47
        Me.uxtxtNumCentros.Text = "0"
        Me.uxtxtNumCentros.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxNumericUpDownAñoCreacion
        '
        Me.uxNumericUpDownAñoCreacion.Location = New System.Drawing.Point(439, 283)
        Me.uxNumericUpDownAñoCreacion.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.uxNumericUpDownAñoCreacion.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.uxNumericUpDownAñoCreacion.Name = "uxNumericUpDownAñoCreacion"
        Me.uxNumericUpDownAñoCreacion.Size = New System.Drawing.Size(79, 21)
        Me.uxNumericUpDownAñoCreacion.TabIndex = 41
        Me.uxNumericUpDownAñoCreacion.Value = New Decimal(New Integer() {1900, 0, 0, 0})
        '
        'uxlblComunicadoFTFEAño
        '
        Me.uxlblComunicadoFTFEAño.AutoSize = True
        Me.uxlblComunicadoFTFEAño.Location = New System.Drawing.Point(355, 287)
        Me.uxlblComunicadoFTFEAño.Name = "uxlblComunicadoFTFEAño"
        Me.uxlblComunicadoFTFEAño.Size = New System.Drawing.Size(84, 13)
        Me.uxlblComunicadoFTFEAño.TabIndex = 40
        Me.uxlblComunicadoFTFEAño.Text = "Año de creación"
        '
        'uxcmbNuevaCreacion
        '
        Me.uxcmbNuevaCreacion.ColorFoco = System.Drawing.Color.LightCyan
        customtablerow1.Nombre = "No"
        customtablerow1.Valor = 0
        customtablerow2.Nombre = "Sí"
        customtablerow2.Valor = 1
        Me.uxcmbNuevaCreacion.CustomTable.Add(customtablerow1)
        Me.uxcmbNuevaCreacion.CustomTable.Add(customtablerow2)
        Me.uxcmbNuevaCreacion.DisplayMember = "Nombre"
        Me.uxcmbNuevaCreacion.FormattingEnabled = True
        Me.uxcmbNuevaCreacion.Location = New System.Drawing.Point(287, 283)
        Me.uxcmbNuevaCreacion.MiembroMostrar = Nothing
        Me.uxcmbNuevaCreacion.MiembroValor = Nothing
        Me.uxcmbNuevaCreacion.Name = "uxcmbNuevaCreacion"
        Me.uxcmbNuevaCreacion.ProcSelect = Nothing
        Me.uxcmbNuevaCreacion.Size = New System.Drawing.Size(63, 21)
        Me.uxcmbNuevaCreacion.TabIndex = 39
        Me.uxcmbNuevaCreacion.UsarComboEscribe = True
        Me.uxcmbNuevaCreacion.UsarCustomTable = True
        Me.uxcmbNuevaCreacion.ValueMember = "Valor"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(199, 287)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(81, 13)
        Me.Label24.TabIndex = 38
        Me.Label24.Text = "Nueva creación"
        '
        'uxcmbPyme
        '
        Me.uxcmbPyme.ColorFoco = System.Drawing.Color.LightCyan
        customtablerow3.Nombre = "Sí"
        customtablerow3.Valor = 1
        customtablerow4.Nombre = "No"
        customtablerow4.Valor = 0
        Me.uxcmbPyme.CustomTable.Add(customtablerow3)
        Me.uxcmbPyme.CustomTable.Add(customtablerow4)
        Me.uxcmbPyme.DisplayMember = "Nombre"
        Me.uxcmbPyme.FormattingEnabled = True
        Me.uxcmbPyme.Location = New System.Drawing.Point(109, 283)
        Me.uxcmbPyme.MiembroMostrar = Nothing
        Me.uxcmbPyme.MiembroValor = Nothing
        Me.uxcmbPyme.Name = "uxcmbPyme"
        Me.uxcmbPyme.ProcSelect = Nothing
        Me.uxcmbPyme.Size = New System.Drawing.Size(79, 21)
        Me.uxcmbPyme.TabIndex = 37
        Me.uxcmbPyme.UsarComboEscribe = True
        Me.uxcmbPyme.UsarCustomTable = True
        Me.uxcmbPyme.ValueMember = "Valor"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 287)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(33, 13)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "Pyme"
        '
        'uxbtnAsignarConvenio
        '
        Me.uxbtnAsignarConvenio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnAsignarConvenio.Location = New System.Drawing.Point(917, 212)
        Me.uxbtnAsignarConvenio.Name = "uxbtnAsignarConvenio"
        Me.uxbtnAsignarConvenio.Size = New System.Drawing.Size(40, 39)
        Me.uxbtnAsignarConvenio.TabIndex = 31
        Me.uxbtnAsignarConvenio.Tag = "BuscarImagen"
        Me.uxbtnAsignarConvenio.UseVisualStyleBackColor = True
        '
        'uxtxtNombreConvenio
        '
        Me.uxtxtNombreConvenio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtNombreConvenio.Enabled = False
        Me.uxtxtNombreConvenio.Location = New System.Drawing.Point(195, 217)
        Me.uxtxtNombreConvenio.Name = "uxtxtNombreConvenio"
        Me.uxtxtNombreConvenio.Size = New System.Drawing.Size(710, 21)
        Me.uxtxtNombreConvenio.TabIndex = 30
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 221)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(103, 13)
        Me.Label22.TabIndex = 28
        Me.Label22.Text = "Conv. de referencia"
        '
        'uxbtnAsignarCnae
        '
        Me.uxbtnAsignarCnae.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnAsignarCnae.Location = New System.Drawing.Point(917, 251)
        Me.uxbtnAsignarCnae.Name = "uxbtnAsignarCnae"
        Me.uxbtnAsignarCnae.Size = New System.Drawing.Size(40, 39)
        Me.uxbtnAsignarCnae.TabIndex = 35
        Me.uxbtnAsignarCnae.Tag = "BuscarImagen"
        Me.uxbtnAsignarCnae.UseVisualStyleBackColor = True
        '
        'uxtxtNombreCnae
        '
        Me.uxtxtNombreCnae.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtNombreCnae.Enabled = False
        Me.uxtxtNombreCnae.Location = New System.Drawing.Point(195, 250)
        Me.uxtxtNombreCnae.Name = "uxtxtNombreCnae"
        Me.uxtxtNombreCnae.Size = New System.Drawing.Size(710, 21)
        Me.uxtxtNombreCnae.TabIndex = 34
        '
        'uxtxtCodCnae
        '
        Me.uxtxtCodCnae.Enabled = False
        Me.uxtxtCodCnae.Location = New System.Drawing.Point(109, 250)
        Me.uxtxtCodCnae.Name = "uxtxtCodCnae"
        Me.uxtxtCodCnae.Size = New System.Drawing.Size(79, 21)
        Me.uxtxtCodCnae.TabIndex = 33
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 254)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(50, 13)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "C.N.A.E."
        '
        'uxcmbRlt
        '
        Me.uxcmbRlt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbRlt.ColorFoco = System.Drawing.Color.LightCyan
        customtablerow5.Nombre = "No"
        customtablerow5.Valor = 0
        customtablerow6.Nombre = "Sí"
        customtablerow6.Valor = 1
        Me.uxcmbRlt.CustomTable.Add(customtablerow5)
        Me.uxcmbRlt.CustomTable.Add(customtablerow6)
        Me.uxcmbRlt.DisplayMember = "Nombre"
        Me.uxcmbRlt.FormattingEnabled = True
        Me.uxcmbRlt.Location = New System.Drawing.Point(854, 184)
        Me.uxcmbRlt.MiembroMostrar = Nothing
        Me.uxcmbRlt.MiembroValor = Nothing
        Me.uxcmbRlt.Name = "uxcmbRlt"
        Me.uxcmbRlt.ProcSelect = Nothing
        Me.uxcmbRlt.Size = New System.Drawing.Size(104, 21)
        Me.uxcmbRlt.TabIndex = 27
        Me.uxcmbRlt.UsarComboEscribe = True
        Me.uxcmbRlt.UsarCustomTable = True
        Me.uxcmbRlt.ValueMember = "Valor"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(817, 188)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(25, 13)
        Me.Label20.TabIndex = 26
        Me.Label20.Text = "RLT"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(489, 188)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 13)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "NUSS"
        '
        'uxtxtNuss
        '
        Me.uxtxtNuss.Location = New System.Drawing.Point(528, 184)
        Me.uxtxtNuss.Name = "uxtxtNuss"
        Me.uxtxtNuss.Size = New System.Drawing.Size(260, 21)
        Me.uxtxtNuss.TabIndex = 25
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(703, 155)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(31, 13)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "Móvil"
        '
        'uxtxtMovil
        '
        Me.uxtxtMovil.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtMovil.Location = New System.Drawing.Point(741, 151)
        Me.uxtxtMovil.Name = "uxtxtMovil"
        Me.uxtxtMovil.Size = New System.Drawing.Size(217, 21)
        Me.uxtxtMovil.TabIndex = 21
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 188)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Email"
        '
        'uxtxtEmail
        '
        Me.uxtxtEmail.Location = New System.Drawing.Point(109, 184)
        Me.uxtxtEmail.Name = "uxtxtEmail"
        Me.uxtxtEmail.Size = New System.Drawing.Size(359, 21)
        Me.uxtxtEmail.TabIndex = 23
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(381, 156)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Fax"
        '
        'uxtxtFax
        '
        Me.uxtxtFax.Location = New System.Drawing.Point(408, 152)
        Me.uxtxtFax.Name = "uxtxtFax"
        Me.uxtxtFax.Size = New System.Drawing.Size(217, 21)
        Me.uxtxtFax.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 155)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 13)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Teléfono"
        '
        'uxtxtTelefono
        '
        Me.uxtxtTelefono.Location = New System.Drawing.Point(109, 151)
        Me.uxtxtTelefono.Name = "uxtxtTelefono"
        Me.uxtxtTelefono.Size = New System.Drawing.Size(211, 21)
        Me.uxtxtTelefono.TabIndex = 17
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(538, 122)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 13)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Provincia"
        '
        'uxcmbProvincia
        '
        Me.uxcmbProvincia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbProvincia.FormattingEnabled = True
        Me.uxcmbProvincia.Location = New System.Drawing.Point(596, 118)
        Me.uxcmbProvincia.Name = "uxcmbProvincia"
        Me.uxcmbProvincia.Size = New System.Drawing.Size(362, 21)
        Me.uxcmbProvincia.TabIndex = 15
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(210, 122)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Población"
        '
        'uxtxtPoblacion
        '
        Me.uxtxtPoblacion.Location = New System.Drawing.Point(270, 118)
        Me.uxtxtPoblacion.Name = "uxtxtPoblacion"
        Me.uxtxtPoblacion.Size = New System.Drawing.Size(245, 21)
        Me.uxtxtPoblacion.TabIndex = 13
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 122)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(28, 13)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "C.P."
        '
        'uxtxtCP
        '
        Me.uxtxtCP.Location = New System.Drawing.Point(109, 118)
        Me.uxtxtCP.Name = "uxtxtCP"
        Me.uxtxtCP.Size = New System.Drawing.Size(79, 21)
        Me.uxtxtCP.TabIndex = 11
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 89)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 13)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "Dirección"
        '
        'uxtxtDireccion
        '
        Me.uxtxtDireccion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtDireccion.Location = New System.Drawing.Point(109, 85)
        Me.uxtxtDireccion.Name = "uxtxtDireccion"
        Me.uxtxtDireccion.Size = New System.Drawing.Size(849, 21)
        Me.uxtxtDireccion.TabIndex = 9
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 13)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Razón Social"
        '
        'uxtxtRazonSocial
        '
        Me.uxtxtRazonSocial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtRazonSocial.Location = New System.Drawing.Point(109, 52)
        Me.uxtxtRazonSocial.Name = "uxtxtRazonSocial"
        Me.uxtxtRazonSocial.Size = New System.Drawing.Size(849, 21)
        Me.uxtxtRazonSocial.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(302, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Nº Documento"
        '
        'uxtxtNumDocumento
        '
        Me.uxtxtNumDocumento.Location = New System.Drawing.Point(380, 19)
        Me.uxtxtNumDocumento.Name = "uxtxtNumDocumento"
        Me.uxtxtNumDocumento.Size = New System.Drawing.Size(203, 21)
        Me.uxtxtNumDocumento.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Tipo Documento"
        '
        'uxcmbTipoDocumento
        '
        Me.uxcmbTipoDocumento.FormattingEnabled = True
        Me.uxcmbTipoDocumento.Location = New System.Drawing.Point(109, 19)
        Me.uxcmbTipoDocumento.Name = "uxcmbTipoDocumento"
        Me.uxcmbTipoDocumento.Size = New System.Drawing.Size(175, 21)
        Me.uxcmbTipoDocumento.TabIndex = 1
        '
        'uxlblFecha
        '
        Me.uxlblFecha.AutoSize = True
        Me.uxlblFecha.Location = New System.Drawing.Point(528, 287)
        Me.uxlblFecha.Name = "uxlblFecha"
        Me.uxlblFecha.Size = New System.Drawing.Size(94, 13)
        Me.uxlblFecha.TabIndex = 42
        Me.uxlblFecha.Text = "Fecha de creación"
        '
        'uxpckFechaCreacion
        '
        Me.uxpckFechaCreacion.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaCreacion.Location = New System.Drawing.Point(626, 283)
        Me.uxpckFechaCreacion.Name = "uxpckFechaCreacion"
        Me.uxpckFechaCreacion.ShowCheckBox = True
        Me.uxpckFechaCreacion.ShowUpDown = True
        Me.uxpckFechaCreacion.Size = New System.Drawing.Size(95, 21)
        Me.uxpckFechaCreacion.TabIndex = 43
        Me.uxpckFechaCreacion.Value = New Date(2007, 2, 7, 0, 0, 0, 0)
        '
        'uxlblAutor
        '
        Me.uxlblAutor.AutoSize = True
        Me.uxlblAutor.Location = New System.Drawing.Point(599, 23)
        Me.uxlblAutor.Name = "uxlblAutor"
        Me.uxlblAutor.Size = New System.Drawing.Size(61, 13)
        Me.uxlblAutor.TabIndex = 4
        Me.uxlblAutor.Text = "Agrupación"
        '
        'uxcmbAgrupacion
        '
        Me.uxcmbAgrupacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbAgrupacion.FormattingEnabled = True
        Me.uxcmbAgrupacion.Location = New System.Drawing.Point(666, 19)
        Me.uxcmbAgrupacion.Name = "uxcmbAgrupacion"
        Me.uxcmbAgrupacion.Size = New System.Drawing.Size(292, 21)
        Me.uxcmbAgrupacion.TabIndex = 5
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.uxtxtConsultor)
        Me.GroupBox2.Controls.Add(Me.uxtxtDelegacion)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 531)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(977, 85)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Otros datos"
        '
        'uxtxtConsultor
        '
        Me.uxtxtConsultor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtConsultor.Enabled = False
        Me.uxtxtConsultor.Location = New System.Drawing.Point(109, 52)
        Me.uxtxtConsultor.Name = "uxtxtConsultor"
        Me.uxtxtConsultor.Size = New System.Drawing.Size(849, 21)
        Me.uxtxtConsultor.TabIndex = 3
        '
        'uxtxtDelegacion
        '
        Me.uxtxtDelegacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtDelegacion.Enabled = False
        Me.uxtxtDelegacion.Location = New System.Drawing.Point(109, 21)
        Me.uxtxtDelegacion.Name = "uxtxtDelegacion"
        Me.uxtxtDelegacion.Size = New System.Drawing.Size(849, 21)
        Me.uxtxtDelegacion.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Consultor"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Delegación"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.uxcmbRecibidoDNIRep)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.uxtxtApellido2Representante)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.uxtxtApellido1Representante)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.uxtxtNombreRepresentante)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.uxtxtNumDocumentoRep)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.uxcmbTipoDocumentoRep)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 442)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(977, 82)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos del representante legal"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(627, 53)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(88, 13)
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "Segundo apellido"
        '
        'uxtxtApellido2Representante
        '
        Me.uxtxtApellido2Representante.Location = New System.Drawing.Point(748, 49)
        Me.uxtxtApellido2Representante.Name = "uxtxtApellido2Representante"
        Me.uxtxtApellido2Representante.Size = New System.Drawing.Size(210, 21)
        Me.uxtxtApellido2Representante.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(302, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Primer apellido"
        '
        'uxtxtApellido1Representante
        '
        Me.uxtxtApellido1Representante.Location = New System.Drawing.Point(380, 49)
        Me.uxtxtApellido1Representante.Name = "uxtxtApellido1Representante"
        Me.uxtxtApellido1Representante.Size = New System.Drawing.Size(228, 21)
        Me.uxtxtApellido1Representante.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Nombre"
        '
        'uxtxtNombreRepresentante
        '
        Me.uxtxtNombreRepresentante.Location = New System.Drawing.Point(109, 49)
        Me.uxtxtNombreRepresentante.Name = "uxtxtNombreRepresentante"
        Me.uxtxtNombreRepresentante.Size = New System.Drawing.Size(180, 21)
        Me.uxtxtNombreRepresentante.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(302, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Nº Documento"
        '
        'uxtxtNumDocumentoRep
        '
        Me.uxtxtNumDocumentoRep.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtNumDocumentoRep.Location = New System.Drawing.Point(380, 20)
        Me.uxtxtNumDocumentoRep.Name = "uxtxtNumDocumentoRep"
        Me.uxtxtNumDocumentoRep.Size = New System.Drawing.Size(228, 21)
        Me.uxtxtNumDocumentoRep.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Tipo Documento"
        '
        'uxcmbTipoDocumentoRep
        '
        Me.uxcmbTipoDocumentoRep.FormattingEnabled = True
        Me.uxcmbTipoDocumentoRep.Location = New System.Drawing.Point(109, 20)
        Me.uxcmbTipoDocumentoRep.Name = "uxcmbTipoDocumentoRep"
        Me.uxcmbTipoDocumentoRep.Size = New System.Drawing.Size(180, 21)
        Me.uxcmbTipoDocumentoRep.TabIndex = 1
        '
        'uxTabPageCredito
        '
        Me.uxTabPageCredito.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageCredito.Name = "uxTabPageCredito"
        Me.uxTabPageCredito.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageCredito.Size = New System.Drawing.Size(989, 625)
        Me.uxTabPageCredito.TabIndex = 1
        Me.uxTabPageCredito.Text = "Crédito"
        Me.uxTabPageCredito.UseVisualStyleBackColor = True
        '
        'uxTabPageCurso
        '
        Me.uxTabPageCurso.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageCurso.Name = "uxTabPageCurso"
        Me.uxTabPageCurso.Size = New System.Drawing.Size(989, 625)
        Me.uxTabPageCurso.TabIndex = 2
        Me.uxTabPageCurso.Text = "Cursos / cliente"
        Me.uxTabPageCurso.UseVisualStyleBackColor = True
        '
        'uxErrorProviderSugerencias
        '
        Me.uxErrorProviderSugerencias.BlinkRate = 200
        Me.uxErrorProviderSugerencias.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.uxErrorProviderSugerencias.ContainerControl = Me
        '
        'uxcmbRecibidoDNIRep
        '
        Me.uxcmbRecibidoDNIRep.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbRecibidoDNIRep.CargarConSiNo = True
        Me.uxcmbRecibidoDNIRep.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbRecibidoDNIRep.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbRecibidoDNIRep.Estilo = Recursos.LabelBase.EstiloControl.Vertical
        Me.uxcmbRecibidoDNIRep.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Superior
        Me.uxcmbRecibidoDNIRep.FormularioLink = Nothing
        Me.uxcmbRecibidoDNIRep.Label.AutoSize = True
        Me.uxcmbRecibidoDNIRep.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbRecibidoDNIRep.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbRecibidoDNIRep.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbRecibidoDNIRep.Label.Name = "uxlblEtiqueta"
        Me.uxcmbRecibidoDNIRep.Label.Size = New System.Drawing.Size(116, 13)
        Me.uxcmbRecibidoDNIRep.Label.TabIndex = 0
        Me.uxcmbRecibidoDNIRep.Label.Text = "Recibido DNI rep. legal"
        Me.uxcmbRecibidoDNIRep.Location = New System.Drawing.Point(627, 20)
        Me.uxcmbRecibidoDNIRep.MargenPanelControles = 10
        Me.uxcmbRecibidoDNIRep.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbRecibidoDNIRep.MiembroMostrar = Nothing
        Me.uxcmbRecibidoDNIRep.MiembroValor = Nothing
        Me.uxcmbRecibidoDNIRep.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbRecibidoDNIRep.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.SegunOrigen
        Me.uxcmbRecibidoDNIRep.Name = "uxcmbRecibidoDNIRep"
        Me.uxcmbRecibidoDNIRep.NombreCampo = Nothing
        Me.uxcmbRecibidoDNIRep.NombreParametro = Nothing
        Me.uxcmbRecibidoDNIRep.ProcSelect = Nothing
        Me.uxcmbRecibidoDNIRep.Size = New System.Drawing.Size(174, 24)
        Me.uxcmbRecibidoDNIRep.TabIndex = 10
        '
        'uxcmbRecibidoFichaFGC
        '
        Me.uxcmbRecibidoFichaFGC.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbRecibidoFichaFGC.CargarConSiNo = True
        Me.uxcmbRecibidoFichaFGC.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbRecibidoFichaFGC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbRecibidoFichaFGC.Estilo = Recursos.LabelBase.EstiloControl.Vertical
        Me.uxcmbRecibidoFichaFGC.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Superior
        Me.uxcmbRecibidoFichaFGC.FormularioLink = Nothing
        Me.uxcmbRecibidoFichaFGC.Label.AutoSize = True
        Me.uxcmbRecibidoFichaFGC.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbRecibidoFichaFGC.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbRecibidoFichaFGC.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbRecibidoFichaFGC.Label.Name = "uxlblEtiqueta"
        Me.uxcmbRecibidoFichaFGC.Label.Size = New System.Drawing.Size(96, 13)
        Me.uxcmbRecibidoFichaFGC.Label.TabIndex = 0
        Me.uxcmbRecibidoFichaFGC.Label.Text = "Recibido ficha FGC"
        Me.uxcmbRecibidoFichaFGC.Location = New System.Drawing.Point(7, 402)
        Me.uxcmbRecibidoFichaFGC.MargenPanelControles = -10
        Me.uxcmbRecibidoFichaFGC.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbRecibidoFichaFGC.MiembroMostrar = Nothing
        Me.uxcmbRecibidoFichaFGC.MiembroValor = Nothing
        Me.uxcmbRecibidoFichaFGC.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbRecibidoFichaFGC.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.SegunOrigen
        Me.uxcmbRecibidoFichaFGC.Name = "uxcmbRecibidoFichaFGC"
        Me.uxcmbRecibidoFichaFGC.NombreCampo = Nothing
        Me.uxcmbRecibidoFichaFGC.NombreParametro = Nothing
        Me.uxcmbRecibidoFichaFGC.ProcSelect = Nothing
        Me.uxcmbRecibidoFichaFGC.Size = New System.Drawing.Size(181, 24)
        Me.uxcmbRecibidoFichaFGC.TabIndex = 11
        '
        'ClientesAgrupacionModiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxTabControl)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "ClientesAgrupacionModiForm"
        Me.NombreId = "@IdEmpresaConvenio"
        Me.NombreIdRegistro = "IdEmpresaConvenio"
        Me.ProcDelete = ""
        Me.ProcInsert = "up_fe_EmpresasConvenio_Insert"
        Me.ProcSelect = "up_fe_EmpresasConvenio_Select"
        Me.ProcUpdate = "up_fe_EmpresasConvenio_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Grupos16"
        Me.Text = "Añadir / modificar clientes adheridos a las agrupaciones"
        TooltipRow1.Control = Me.uxbtnGuardar
        TooltipRow1.Texto = "Guarda los cambios realizados."
        TooltipRow2.Control = Me.uxbtnSalir
        TooltipRow2.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(TooltipRow1)
        Me.ToolTipColeccion.Add(TooltipRow2)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxTabControl.ResumeLayout(False)
        Me.uxTabPageEmpresa.ResumeLayout(False)
        Me.uxGroupBox.ResumeLayout(False)
        Me.uxGroupBox.PerformLayout()
        CType(Me.uxNumericUpDownAñoCreacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.uxErrorProviderSugerencias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxTabControl As System.Windows.Forms.TabControl
    Friend WithEvents uxTabPageEmpresa As System.Windows.Forms.TabPage
    Friend WithEvents uxGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents uxlblFecha As System.Windows.Forms.Label
    Friend WithEvents uxpckFechaCreacion As System.Windows.Forms.DateTimePicker
    Friend WithEvents uxlblAutor As System.Windows.Forms.Label
    Friend WithEvents uxcmbAgrupacion As System.Windows.Forms.ComboBox
    Friend WithEvents uxTabPageCredito As System.Windows.Forms.TabPage
    Friend WithEvents uxTabPageCurso As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents uxtxtNumDocumento As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents uxcmbTipoDocumento As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents uxtxtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents uxtxtFax As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents uxtxtTelefono As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents uxcmbProvincia As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents uxtxtPoblacion As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents uxtxtCP As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents uxtxtDireccion As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents uxtxtRazonSocial As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents uxtxtMovil As System.Windows.Forms.TextBox
    Friend WithEvents uxcmbRlt As Recursos.ComboBoxI
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents uxtxtNuss As System.Windows.Forms.TextBox
    Friend WithEvents uxbtnAsignarConvenio As System.Windows.Forms.Button
    Friend WithEvents uxtxtNombreConvenio As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents uxbtnAsignarCnae As System.Windows.Forms.Button
    Friend WithEvents uxtxtNombreCnae As System.Windows.Forms.TextBox
    Friend WithEvents uxtxtCodCnae As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents uxcmbNuevaCreacion As Recursos.ComboBoxI
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents uxcmbPyme As Recursos.ComboBoxI
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents uxtxtNumCentros As System.Windows.Forms.TextBox
    Friend WithEvents uxNumericUpDownAñoCreacion As System.Windows.Forms.NumericUpDown
    Friend WithEvents uxlblComunicadoFTFEAño As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents uxtxtNumTrabajadores As System.Windows.Forms.TextBox
    Friend WithEvents uxtxtPlantillaMedia As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents uxtxtObservaciones As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents uxpckFechaAdhesion As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents uxtxtApellido2Representante As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents uxtxtApellido1Representante As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents uxtxtNombreRepresentante As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents uxtxtNumDocumentoRep As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents uxcmbTipoDocumentoRep As System.Windows.Forms.ComboBox
    Friend WithEvents uxtxtCodConvenio As System.Windows.Forms.TextBox
    Friend WithEvents uxErrorProviderSugerencias As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxtxtConsultor As System.Windows.Forms.TextBox
    Friend WithEvents uxtxtDelegacion As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents uxpckFechaBaja As System.Windows.Forms.DateTimePicker
    Friend WithEvents uxchkDocumentoAdhesionOriginal As System.Windows.Forms.CheckBox
    Friend WithEvents uxchkRLTFirmado As System.Windows.Forms.CheckBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents uxcmbRecibidoDNIRep As Recursos.LabelCombo
    Friend WithEvents uxcmbRecibidoFichaFGC As Recursos.LabelCombo

End Class
