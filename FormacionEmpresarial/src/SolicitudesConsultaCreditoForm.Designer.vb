<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SolicitudesConsultaCreditoForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda20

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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SolicitudesConsultaCreditoForm))
        Me.uxToolStripContainer = New System.Windows.Forms.ToolStripContainer
        Me.uxStatusStrip = New System.Windows.Forms.StatusStrip
        Me.uxToolStripStatusLabelFiltro = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxToolStripStatusLabelRegistros = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar
        Me.uxgrd = New System.Windows.Forms.DataGridView
        Me.uxColumnIdSolicitudConsultaCredito = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnNumeroDocumentoCliente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnRazonSocialCliente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnNombreConsultor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaSolicitud = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaEnvioConsulta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxgbxFiltros = New System.Windows.Forms.GroupBox
        Me.uxfltConsultaEnviada = New Recursos.FiltroCombo
        Me.uxfltConsultor = New Recursos.FiltroCombo
        Me.uxchkConsultorActivo = New System.Windows.Forms.CheckBox
        Me.uxfltCliente = New Recursos.FiltroBuscar
        Me.uxfltFechaSolicitud = New Recursos.FiltroDateDesdeHasta
        Me.uxbtnBuscar = New System.Windows.Forms.Button
        Me.uxToolStripGeneral = New System.Windows.Forms.ToolStrip
        Me.uxToolStripButtonNuevo = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonVer = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonModificar = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonEliminar = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.uxToolStripButtonSalir = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripDatos = New System.Windows.Forms.ToolStrip
        Me.uxToolStripButtonFiltrar = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonBuscar = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripContainer.BottomToolStripPanel.SuspendLayout()
        Me.uxToolStripContainer.ContentPanel.SuspendLayout()
        Me.uxToolStripContainer.TopToolStripPanel.SuspendLayout()
        Me.uxToolStripContainer.SuspendLayout()
        Me.uxStatusStrip.SuspendLayout()
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbxFiltros.SuspendLayout()
        Me.uxToolStripGeneral.SuspendLayout()
        Me.uxToolStripDatos.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxToolStripContainer
        '
        '
        'uxToolStripContainer.BottomToolStripPanel
        '
        Me.uxToolStripContainer.BottomToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uxToolStripContainer.BottomToolStripPanel.Controls.Add(Me.uxStatusStrip)
        Me.uxToolStripContainer.BottomToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'uxToolStripContainer.ContentPanel
        '
        Me.uxToolStripContainer.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.uxToolStripContainer.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxgrd)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxgbxFiltros)
        Me.uxToolStripContainer.ContentPanel.Size = New System.Drawing.Size(1016, 683)
        Me.uxToolStripContainer.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'uxToolStripContainer.LeftToolStripPanel
        '
        Me.uxToolStripContainer.LeftToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uxToolStripContainer.LeftToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripContainer.LeftToolStripPanelVisible = False
        Me.uxToolStripContainer.Location = New System.Drawing.Point(0, 0)
        Me.uxToolStripContainer.Name = "uxToolStripContainer"
        '
        'uxToolStripContainer.RightToolStripPanel
        '
        Me.uxToolStripContainer.RightToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uxToolStripContainer.RightToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripContainer.RightToolStripPanelVisible = False
        Me.uxToolStripContainer.Size = New System.Drawing.Size(1016, 734)
        Me.uxToolStripContainer.TabIndex = 0
        Me.uxToolStripContainer.Text = "ToolStripContainer1"
        '
        'uxToolStripContainer.TopToolStripPanel
        '
        Me.uxToolStripContainer.TopToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uxToolStripContainer.TopToolStripPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripGeneral)
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripDatos)
        Me.uxToolStripContainer.TopToolStripPanel.MaximumSize = New System.Drawing.Size(0, 55)
        Me.uxToolStripContainer.TopToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'uxStatusStrip
        '
        Me.uxStatusStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.uxStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripStatusLabelFiltro, Me.uxToolStripStatusLabelRegistros, Me.uxToolStripProgressBar})
        Me.uxStatusStrip.Location = New System.Drawing.Point(0, 0)
        Me.uxStatusStrip.Name = "uxStatusStrip"
        Me.uxStatusStrip.ShowItemToolTips = True
        Me.uxStatusStrip.Size = New System.Drawing.Size(1016, 24)
        Me.uxStatusStrip.TabIndex = 0
        '
        'uxToolStripStatusLabelFiltro
        '
        Me.uxToolStripStatusLabelFiltro.AutoToolTip = True
        Me.uxToolStripStatusLabelFiltro.BackColor = System.Drawing.SystemColors.Control
        Me.uxToolStripStatusLabelFiltro.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.uxToolStripStatusLabelFiltro.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedOuter
        Me.uxToolStripStatusLabelFiltro.Name = "uxToolStripStatusLabelFiltro"
        Me.uxToolStripStatusLabelFiltro.Size = New System.Drawing.Size(719, 19)
        Me.uxToolStripStatusLabelFiltro.Spring = True
        Me.uxToolStripStatusLabelFiltro.Text = "Sin filtro"
        Me.uxToolStripStatusLabelFiltro.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'uxToolStripStatusLabelRegistros
        '
        Me.uxToolStripStatusLabelRegistros.AutoSize = False
        Me.uxToolStripStatusLabelRegistros.BackColor = System.Drawing.SystemColors.Control
        Me.uxToolStripStatusLabelRegistros.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.uxToolStripStatusLabelRegistros.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedOuter
        Me.uxToolStripStatusLabelRegistros.Name = "uxToolStripStatusLabelRegistros"
        Me.uxToolStripStatusLabelRegistros.Size = New System.Drawing.Size(180, 19)
        Me.uxToolStripStatusLabelRegistros.Text = "Mostrando 0 registro(s)"
        Me.uxToolStripStatusLabelRegistros.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'uxToolStripProgressBar
        '
        Me.uxToolStripProgressBar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.uxToolStripProgressBar.AutoSize = False
        Me.uxToolStripProgressBar.Name = "uxToolStripProgressBar"
        Me.uxToolStripProgressBar.Size = New System.Drawing.Size(100, 18)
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
        Me.uxgrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdSolicitudConsultaCredito, Me.uxColumnNumeroDocumentoCliente, Me.uxColumnRazonSocialCliente, Me.uxColumnNombreConsultor, Me.uxColumnFechaSolicitud, Me.uxColumnFechaEnvioConsulta})
        Me.uxgrd.ContextMenuStrip = Me.uxMenuGrid
        Me.uxgrd.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrd.Location = New System.Drawing.Point(3, 148)
        Me.uxgrd.Name = "uxgrd"
        Me.uxgrd.ReadOnly = True
        Me.uxgrd.Size = New System.Drawing.Size(1006, 528)
        Me.uxgrd.TabIndex = 1
        '
        'uxColumnIdSolicitudConsultaCredito
        '
        Me.uxColumnIdSolicitudConsultaCredito.DataPropertyName = "IdSolicitudConsultaCredito"
        Me.uxColumnIdSolicitudConsultaCredito.HeaderText = "IdSolicitudConsultaCredito"
        Me.uxColumnIdSolicitudConsultaCredito.Name = "uxColumnIdSolicitudConsultaCredito"
        Me.uxColumnIdSolicitudConsultaCredito.ReadOnly = True
        Me.uxColumnIdSolicitudConsultaCredito.Visible = False
        '
        'uxColumnNumeroDocumentoCliente
        '
        Me.uxColumnNumeroDocumentoCliente.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnNumeroDocumentoCliente.DataPropertyName = "NumeroDocumentoCliente"
        Me.uxColumnNumeroDocumentoCliente.HeaderText = "Nº documento"
        Me.uxColumnNumeroDocumentoCliente.Name = "uxColumnNumeroDocumentoCliente"
        Me.uxColumnNumeroDocumentoCliente.ReadOnly = True
        Me.uxColumnNumeroDocumentoCliente.Width = 120
        '
        'uxColumnRazonSocialCliente
        '
        Me.uxColumnRazonSocialCliente.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnRazonSocialCliente.DataPropertyName = "RazonSocialCliente"
        Me.uxColumnRazonSocialCliente.HeaderText = "Razón social"
        Me.uxColumnRazonSocialCliente.Name = "uxColumnRazonSocialCliente"
        Me.uxColumnRazonSocialCliente.ReadOnly = True
        Me.uxColumnRazonSocialCliente.Width = 330
        '
        'uxColumnNombreConsultor
        '
        Me.uxColumnNombreConsultor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnNombreConsultor.DataPropertyName = "NombreConsultor"
        Me.uxColumnNombreConsultor.HeaderText = "Consultor"
        Me.uxColumnNombreConsultor.Name = "uxColumnNombreConsultor"
        Me.uxColumnNombreConsultor.ReadOnly = True
        Me.uxColumnNombreConsultor.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.uxColumnNombreConsultor.Width = 270
        '
        'uxColumnFechaSolicitud
        '
        Me.uxColumnFechaSolicitud.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFechaSolicitud.DataPropertyName = "FechaSolicitud"
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.uxColumnFechaSolicitud.DefaultCellStyle = DataGridViewCellStyle3
        Me.uxColumnFechaSolicitud.HeaderText = "F. solicitud"
        Me.uxColumnFechaSolicitud.Name = "uxColumnFechaSolicitud"
        Me.uxColumnFechaSolicitud.ReadOnly = True
        Me.uxColumnFechaSolicitud.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'uxColumnFechaEnvioConsulta
        '
        Me.uxColumnFechaEnvioConsulta.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFechaEnvioConsulta.DataPropertyName = "FechaEnvioConsulta"
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.uxColumnFechaEnvioConsulta.DefaultCellStyle = DataGridViewCellStyle4
        Me.uxColumnFechaEnvioConsulta.HeaderText = "F. envío consulta"
        Me.uxColumnFechaEnvioConsulta.Name = "uxColumnFechaEnvioConsulta"
        Me.uxColumnFechaEnvioConsulta.ReadOnly = True
        Me.uxColumnFechaEnvioConsulta.Width = 120
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.Grid = Me.uxgrd
        Me.uxMenuGrid.IntegrarMenuAcciones = True
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(198, 286)
        '
        'uxgbxFiltros
        '
        Me.uxgbxFiltros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxFiltros.BackColor = System.Drawing.SystemColors.Control
        Me.uxgbxFiltros.Controls.Add(Me.uxfltConsultaEnviada)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltConsultor)
        Me.uxgbxFiltros.Controls.Add(Me.uxchkConsultorActivo)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltCliente)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltFechaSolicitud)
        Me.uxgbxFiltros.Controls.Add(Me.uxbtnBuscar)
        Me.uxgbxFiltros.Location = New System.Drawing.Point(3, 3)
        Me.uxgbxFiltros.Name = "uxgbxFiltros"
        Me.uxgbxFiltros.Size = New System.Drawing.Size(1006, 139)
        Me.uxgbxFiltros.TabIndex = 0
        Me.uxgbxFiltros.TabStop = False
        '
        'uxfltConsultaEnviada
        '
        Me.uxfltConsultaEnviada.BackColor = System.Drawing.Color.Transparent
        Me.uxfltConsultaEnviada.CargarConSiNo = True
        '
        'uxfltConsultaEnviada.CheckBox
        '
        Me.uxfltConsultaEnviada.CheckBox.AutoSize = True
        Me.uxfltConsultaEnviada.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltConsultaEnviada.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltConsultaEnviada.CheckBox.Name = "uxchkFiltro"
        Me.uxfltConsultaEnviada.CheckBox.Size = New System.Drawing.Size(109, 17)
        Me.uxfltConsultaEnviada.CheckBox.TabIndex = 0
        Me.uxfltConsultaEnviada.CheckBox.Text = "Consulta enviada"
        Me.uxfltConsultaEnviada.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltConsultaEnviada.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltConsultaEnviada.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltConsultaEnviada.Estilo = Recursos.FiltroBase.EstiloControl.ConCheckBox
        Me.uxfltConsultaEnviada.Location = New System.Drawing.Point(8, 105)
        Me.uxfltConsultaEnviada.MargenPanelControles = 0
        Me.uxfltConsultaEnviada.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltConsultaEnviada.MiembroMostrar = Nothing
        Me.uxfltConsultaEnviada.MiembroValor = Nothing
        Me.uxfltConsultaEnviada.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltConsultaEnviada.Name = "uxfltConsultaEnviada"
        Me.uxfltConsultaEnviada.NombreParametro = "@ConsultaEnviada"
        Me.uxfltConsultaEnviada.ProcSelect = Nothing
        Me.uxfltConsultaEnviada.Size = New System.Drawing.Size(209, 24)
        Me.uxfltConsultaEnviada.TabIndex = 36
        Me.uxfltConsultaEnviada.UsarComboEscribe = True
        '
        'uxfltConsultor
        '
        Me.uxfltConsultor.AutoCargarDatos = True
        Me.uxfltConsultor.BackColor = System.Drawing.Color.Transparent
        '
        'uxfltConsultor.CheckBox
        '
        Me.uxfltConsultor.CheckBox.AutoSize = True
        Me.uxfltConsultor.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltConsultor.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltConsultor.CheckBox.Name = "uxchkFiltro"
        Me.uxfltConsultor.CheckBox.Size = New System.Drawing.Size(72, 17)
        Me.uxfltConsultor.CheckBox.TabIndex = 0
        Me.uxfltConsultor.CheckBox.Text = "Consultor"
        Me.uxfltConsultor.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltConsultor.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltConsultor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltConsultor.Estilo = Recursos.FiltroBase.EstiloControl.ConCheckBox
        Me.uxfltConsultor.GenerarParametros = False
        Me.uxfltConsultor.Location = New System.Drawing.Point(8, 47)
        Me.uxfltConsultor.MargenPanelControles = 0
        Me.uxfltConsultor.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltConsultor.MiembroMostrar = "Nombre"
        Me.uxfltConsultor.MiembroValor = "IdConsultor"
        Me.uxfltConsultor.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltConsultor.Name = "uxfltConsultor"
        Me.uxfltConsultor.NombreParametro = "@IdConsultor"
        Me.uxfltConsultor.ProcSelect = "up_fe_Consultores_Select"
        Me.uxfltConsultor.Size = New System.Drawing.Size(414, 24)
        Me.uxfltConsultor.TabIndex = 34
        Me.uxfltConsultor.UsarComboEscribe = True
        '
        'uxchkConsultorActivo
        '
        Me.uxchkConsultorActivo.AutoSize = True
        Me.uxchkConsultorActivo.Checked = True
        Me.uxchkConsultorActivo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.uxchkConsultorActivo.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxchkConsultorActivo.Location = New System.Drawing.Point(425, 51)
        Me.uxchkConsultorActivo.Name = "uxchkConsultorActivo"
        Me.uxchkConsultorActivo.Size = New System.Drawing.Size(51, 15)
        Me.uxchkConsultorActivo.TabIndex = 35
        Me.uxchkConsultorActivo.Text = "Activo"
        Me.uxchkConsultorActivo.UseVisualStyleBackColor = True
        Me.uxchkConsultorActivo.Visible = False
        '
        'uxfltCliente
        '
        Me.uxfltCliente.AutoCargarDatos = True
        Me.uxfltCliente.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCliente.Buscador = True
        Me.uxfltCliente.CargadoDatos = Recursos.FiltroBuscar.TipoCargadoDatos.Diferido
        Me.uxfltCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        '
        'uxfltCliente.CheckBox
        '
        Me.uxfltCliente.CheckBox.AutoSize = True
        Me.uxfltCliente.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCliente.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltCliente.CheckBox.Name = "uxchkFiltro"
        Me.uxfltCliente.CheckBox.Size = New System.Drawing.Size(59, 17)
        Me.uxfltCliente.CheckBox.TabIndex = 0
        Me.uxfltCliente.CheckBox.Text = "Cliente"
        Me.uxfltCliente.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltCliente.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxfltCliente.ControlEnlazado = Nothing
        Me.uxfltCliente.DataTable = Nothing
        Me.uxfltCliente.Estilo = Recursos.FiltroBase.EstiloControl.ConCheckBox
        Me.uxfltCliente.Location = New System.Drawing.Point(8, 17)
        Me.uxfltCliente.MargenPanelControles = 0
        Me.uxfltCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltCliente.MiembroMostrar = "NombreComercial"
        Me.uxfltCliente.MiembroValor = "IdCliente"
        Me.uxfltCliente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltCliente.Name = "uxfltCliente"
        Me.uxfltCliente.NombreParametro = "@IdCliente"
        Me.uxfltCliente.NombreParametroFiltrado = "@NombreComercial"
        Me.uxfltCliente.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@ClienteFormacionEmpresarial", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "1"))
        Me.uxfltCliente.ProcSelect = "up_fe_Clientes_Select"
        Me.uxfltCliente.Size = New System.Drawing.Size(414, 24)
        Me.uxfltCliente.TabIndex = 33
        Me.uxfltCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltCliente.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxfltFechaSolicitud
        '
        Me.uxfltFechaSolicitud.BackColor = System.Drawing.Color.Transparent
        '
        'uxfltFechaSolicitud.CheckBox
        '
        Me.uxfltFechaSolicitud.CheckBox.AutoSize = True
        Me.uxfltFechaSolicitud.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaSolicitud.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltFechaSolicitud.CheckBox.Name = "uxchkFiltro"
        Me.uxfltFechaSolicitud.CheckBox.Size = New System.Drawing.Size(92, 17)
        Me.uxfltFechaSolicitud.CheckBox.TabIndex = 0
        Me.uxfltFechaSolicitud.CheckBox.Text = "F. solicitud de"
        Me.uxfltFechaSolicitud.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltFechaSolicitud.ColorFocoDesde = System.Drawing.Color.LightCyan
        Me.uxfltFechaSolicitud.ColorFocoHasta = System.Drawing.Color.LightCyan
        Me.uxfltFechaSolicitud.DiaInicialDesde = Recursos.DateTimePickerI.TipoDiaInicial.DiaActual
        Me.uxfltFechaSolicitud.DiaInicialHasta = Recursos.DateTimePickerI.TipoDiaInicial.DiaActual
        Me.uxfltFechaSolicitud.Estilo = Recursos.FiltroBase.EstiloControl.ConCheckBox
        Me.uxfltFechaSolicitud.FormatDesde = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaSolicitud.FormatHasta = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaSolicitud.Location = New System.Drawing.Point(8, 77)
        Me.uxfltFechaSolicitud.MargenPanelControles = 0
        Me.uxfltFechaSolicitud.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltFechaSolicitud.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltFechaSolicitud.Name = "uxfltFechaSolicitud"
        Me.uxfltFechaSolicitud.NombreParametroDesde = "@FechaSolicitudDesde"
        Me.uxfltFechaSolicitud.NombreParametroHasta = "@FechaSolicitudHasta"
        Me.uxfltFechaSolicitud.ShowCheckBoxDesde = False
        Me.uxfltFechaSolicitud.ShowCheckBoxHasta = False
        Me.uxfltFechaSolicitud.Size = New System.Drawing.Size(317, 24)
        Me.uxfltFechaSolicitud.TabIndex = 1
        '
        'uxbtnBuscar
        '
        Me.uxbtnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscar.Location = New System.Drawing.Point(939, 78)
        Me.uxbtnBuscar.Name = "uxbtnBuscar"
        Me.uxbtnBuscar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uxbtnBuscar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscar.TabIndex = 3
        Me.uxbtnBuscar.Tag = "Buscar"
        Me.uxbtnBuscar.Text = "Buscar"
        Me.uxbtnBuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.uxbtnBuscar.UseVisualStyleBackColor = True
        '
        'uxToolStripGeneral
        '
        Me.uxToolStripGeneral.BackgroundImage = CType(resources.GetObject("uxToolStripGeneral.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripGeneral.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripGeneral.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripGeneral.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripGeneral.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonNuevo, Me.uxToolStripButtonVer, Me.uxToolStripButtonModificar, Me.uxToolStripButtonEliminar, Me.uxToolStripSeparator, Me.uxToolStripButtonSalir})
        Me.uxToolStripGeneral.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.uxToolStripGeneral.Location = New System.Drawing.Point(3, 0)
        Me.uxToolStripGeneral.Name = "uxToolStripGeneral"
        Me.uxToolStripGeneral.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripGeneral.Size = New System.Drawing.Size(128, 27)
        Me.uxToolStripGeneral.TabIndex = 0
        Me.uxToolStripGeneral.Text = "General"
        '
        'uxToolStripButtonNuevo
        '
        Me.uxToolStripButtonNuevo.AutoSize = False
        Me.uxToolStripButtonNuevo.AutoToolTip = False
        Me.uxToolStripButtonNuevo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonNuevo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonNuevo.Name = "uxToolStripButtonNuevo"
        Me.uxToolStripButtonNuevo.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonNuevo.Text = "Nuevo16"
        Me.uxToolStripButtonNuevo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonNuevo.ToolTipText = "Nuevo"
        '
        'uxToolStripButtonVer
        '
        Me.uxToolStripButtonVer.AutoSize = False
        Me.uxToolStripButtonVer.AutoToolTip = False
        Me.uxToolStripButtonVer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVer.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.uxToolStripButtonVer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonVer.Name = "uxToolStripButtonVer"
        Me.uxToolStripButtonVer.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonVer.Text = "Ver16"
        Me.uxToolStripButtonVer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonVer.ToolTipText = "Ver"
        '
        'uxToolStripButtonModificar
        '
        Me.uxToolStripButtonModificar.AutoSize = False
        Me.uxToolStripButtonModificar.AutoToolTip = False
        Me.uxToolStripButtonModificar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonModificar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonModificar.Name = "uxToolStripButtonModificar"
        Me.uxToolStripButtonModificar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonModificar.Text = "Modificar16"
        Me.uxToolStripButtonModificar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonModificar.ToolTipText = "Modificar"
        '
        'uxToolStripButtonEliminar
        '
        Me.uxToolStripButtonEliminar.AutoSize = False
        Me.uxToolStripButtonEliminar.AutoToolTip = False
        Me.uxToolStripButtonEliminar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonEliminar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonEliminar.Name = "uxToolStripButtonEliminar"
        Me.uxToolStripButtonEliminar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonEliminar.Text = "CheckNo16"
        Me.uxToolStripButtonEliminar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonEliminar.ToolTipText = "Eliminar"
        '
        'uxToolStripSeparator
        '
        Me.uxToolStripSeparator.AutoSize = False
        Me.uxToolStripSeparator.Name = "uxToolStripSeparator"
        Me.uxToolStripSeparator.Size = New System.Drawing.Size(6, 24)
        '
        'uxToolStripButtonSalir
        '
        Me.uxToolStripButtonSalir.AutoSize = False
        Me.uxToolStripButtonSalir.AutoToolTip = False
        Me.uxToolStripButtonSalir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonSalir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonSalir.Name = "uxToolStripButtonSalir"
        Me.uxToolStripButtonSalir.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonSalir.Text = "Salir16"
        Me.uxToolStripButtonSalir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonSalir.ToolTipText = "Salir"
        '
        'uxToolStripDatos
        '
        Me.uxToolStripDatos.BackgroundImage = CType(resources.GetObject("uxToolStripDatos.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripDatos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripDatos.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripDatos.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripDatos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonFiltrar, Me.uxToolStripButtonBuscar})
        Me.uxToolStripDatos.Location = New System.Drawing.Point(131, 0)
        Me.uxToolStripDatos.Name = "uxToolStripDatos"
        Me.uxToolStripDatos.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripDatos.Size = New System.Drawing.Size(51, 27)
        Me.uxToolStripDatos.TabIndex = 1
        Me.uxToolStripDatos.Text = "Datos"
        '
        'uxToolStripButtonFiltrar
        '
        Me.uxToolStripButtonFiltrar.AutoSize = False
        Me.uxToolStripButtonFiltrar.AutoToolTip = False
        Me.uxToolStripButtonFiltrar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonFiltrar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonFiltrar.Name = "uxToolStripButtonFiltrar"
        Me.uxToolStripButtonFiltrar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonFiltrar.Text = "CheckSi16"
        Me.uxToolStripButtonFiltrar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonFiltrar.ToolTipText = "Mostrar/Ocultar Filtros"
        '
        'uxToolStripButtonBuscar
        '
        Me.uxToolStripButtonBuscar.AutoSize = False
        Me.uxToolStripButtonBuscar.AutoToolTip = False
        Me.uxToolStripButtonBuscar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonBuscar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonBuscar.Name = "uxToolStripButtonBuscar"
        Me.uxToolStripButtonBuscar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonBuscar.Text = "Buscar16"
        Me.uxToolStripButtonBuscar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonBuscar.ToolTipText = "Buscar"
        '
        'SolicitudesConsultaCreditoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonBuscar = Me.uxbtnBuscar
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxToolStripContainer)
        Me.DarFormatoAlGrid = False
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridPrincipal = Me.uxgrd
        Me.GroupBoxFiltros = Me.uxgbxFiltros
        Me.InformacionArchivos.IdTipoPropietario = 6
        Me.InformacionArchivos.ModuloArchivosActivo = True
        Me.InformacionArchivos.NombreMostrarModuloArchivos = Nothing
        Me.InformacionArchivos.NombreValorModuloArchivos = Nothing
        Me.InformacionAvisos.CampoCadenaParaAñadirATitulo = Nothing
        Me.InformacionAvisos.CampoEmail = Nothing
        Me.InformacionAvisos.CampoSms = Nothing
        Me.InformacionAvisos.NombreOrigenEnvio = Nothing
        Me.InformacionCriterios.CadenaValoresFiltro = Nothing
        Me.InformacionCriterios.CampoID = Nothing
        Me.InformacionInformes.CampoEmail = Nothing
        Me.InformacionInformes.CampoIdentificador = Nothing
        Me.InformacionInformes.FiltroComboSociedad = Nothing
        Me.InformacionPunteos.CadenaValoresFiltro = Nothing
        Me.InformacionPunteos.CampoID = Nothing
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(480, 320)
        Me.Name = "SolicitudesConsultaCreditoForm"
        Me.NombreId = "@IdSolicitudConsultaCredito"
        Me.NombreIdRegistro = "IdSolicitudConsultaCredito"
        Me.NombreMostrarModoSeleccion = "RazonSocialCliente"
        Me.NombreValorModoSeleccion = "IdSolicitudConsultaCredito"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_SolicitudesConsultaCredito_Select"
        Me.ProcUpdate = "up_fe_SolicitudesConsultaCredito_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "MonedasPequeñas16"
        Me.Text = "Solicitudes de consulta de crédito"
        Me.ToolStripContainer = Me.uxToolStripContainer
        Me.ToolStripProgressBar = Me.uxToolStripProgressBar
        Me.ToolStripStatusLabelFiltro = Me.uxToolStripStatusLabelFiltro
        Me.ToolStripStatusLabelRegistros = Me.uxToolStripStatusLabelRegistros
        Me.uxToolStripContainer.BottomToolStripPanel.ResumeLayout(False)
        Me.uxToolStripContainer.BottomToolStripPanel.PerformLayout()
        Me.uxToolStripContainer.ContentPanel.ResumeLayout(False)
        Me.uxToolStripContainer.TopToolStripPanel.ResumeLayout(False)
        Me.uxToolStripContainer.TopToolStripPanel.PerformLayout()
        Me.uxToolStripContainer.ResumeLayout(False)
        Me.uxToolStripContainer.PerformLayout()
        Me.uxStatusStrip.ResumeLayout(False)
        Me.uxStatusStrip.PerformLayout()
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbxFiltros.ResumeLayout(False)
        Me.uxgbxFiltros.PerformLayout()
        Me.uxToolStripGeneral.ResumeLayout(False)
        Me.uxToolStripGeneral.PerformLayout()
        Me.uxToolStripDatos.ResumeLayout(False)
        Me.uxToolStripDatos.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxStatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents uxToolStripStatusLabelFiltro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxToolStripStatusLabelRegistros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxToolStripProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents uxfltFechaSolicitud As Recursos.FiltroDateDesdeHasta
    Friend WithEvents uxgbxFiltros As System.Windows.Forms.GroupBox
    Friend WithEvents uxToolStripGeneral As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripButtonNuevo As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonModificar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents uxToolStripButtonSalir As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripDatos As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripButtonFiltrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonBuscar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonVer As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxbtnBuscar As System.Windows.Forms.Button
    Friend WithEvents uxToolStripContainer As System.Windows.Forms.ToolStripContainer
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxgrd As System.Windows.Forms.DataGridView
    Friend WithEvents uxfltCliente As Recursos.FiltroBuscar
    Friend WithEvents uxfltConsultor As Recursos.FiltroCombo
    Friend WithEvents uxchkConsultorActivo As System.Windows.Forms.CheckBox
    Friend WithEvents uxfltConsultaEnviada As Recursos.FiltroCombo
    Friend WithEvents uxColumnIdSolicitudConsultaCredito As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumeroDocumentoCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnRazonSocialCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreConsultor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaSolicitud As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaEnvioConsulta As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
