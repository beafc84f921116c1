<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AccionesFormativasForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda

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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AccionesFormativasForm))
        Me.uxToolStripContainer = New System.Windows.Forms.ToolStripContainer()
        Me.uxStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.uxToolStripStatusLabelFiltro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.uxToolStripStatusLabelRegistros = New System.Windows.Forms.ToolStripStatusLabel()
        Me.uxToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.uxgrd = New System.Windows.Forms.DataGridView()
        Me.uxColumnIdAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdTipoAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDenominacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdModalidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnModalidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdNivel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNivel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnHorasPresenciales = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnHorasDistancia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnHorasTeleformacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnHorasTotales = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdTipoEstado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEstado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdEntidadImpartidora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnRazonSocial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreContenidoElearning = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnProveedorContenidoElearning = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCosteContenidoElearning = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnLatam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreArchivoFichaAccionWeb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFichaPackProOkEnFtp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxGroupBoxFiltros = New System.Windows.Forms.GroupBox()
        Me.uxfltCatalogoPackPro = New Recursos.FiltroCombo()
        Me.uxfltLatam = New Recursos.FiltroCombo()
        Me.uxfltParaRedAgencias = New Recursos.FiltroCombo()
        Me.uxfltDenominacion = New Recursos.FiltroText()
        Me.uxfltNivel = New Recursos.FiltroCombo()
        Me.uxfltCodigo = New Recursos.FiltroText()
        Me.uxcmbEntidadImpartidora = New System.Windows.Forms.ComboBox()
        Me.uxchkEntidadImpartidora = New System.Windows.Forms.CheckBox()
        Me.uxcmbModalidad = New System.Windows.Forms.ComboBox()
        Me.uxchkModalidad = New System.Windows.Forms.CheckBox()
        Me.uxcmbEstado = New System.Windows.Forms.ComboBox()
        Me.uxchkEstado = New System.Windows.Forms.CheckBox()
        Me.uxcmbTipoAccionFormativa = New System.Windows.Forms.ComboBox()
        Me.uxchkTipoAccionFormativa = New System.Windows.Forms.CheckBox()
        Me.uxbtnBuscar = New System.Windows.Forms.Button()
        Me.uxToolStripGeneral = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripButtonNuevo = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonVer = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonModificar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonEliminar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.uxToolStripButtonSalir = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripDatos = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripButtonFiltrar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonBuscar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripOtros = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripDuplicar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripDocumentosEstandar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripDocumentacionEstandar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonModificarAccionCerrada = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonCatalogo = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonDescargarFicha = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonComprobarEstadoFichasFtp = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripAsignar = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripButtonAsignar = New System.Windows.Forms.ToolStripButton()
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxToolStripPlataformasInstancias = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripContainer.BottomToolStripPanel.SuspendLayout()
        Me.uxToolStripContainer.ContentPanel.SuspendLayout()
        Me.uxToolStripContainer.TopToolStripPanel.SuspendLayout()
        Me.uxToolStripContainer.SuspendLayout()
        Me.uxStatusStrip.SuspendLayout()
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxGroupBoxFiltros.SuspendLayout()
        Me.uxToolStripGeneral.SuspendLayout()
        Me.uxToolStripDatos.SuspendLayout()
        Me.uxToolStripOtros.SuspendLayout()
        Me.uxToolStripAsignar.SuspendLayout()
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
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxGroupBoxFiltros)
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
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripOtros)
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripAsignar)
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
        Me.uxgrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdAccionFormativa, Me.uxColumnIdTipoAccionFormativa, Me.uxColumnTipoAccionFormativa, Me.uxColumnCodigo, Me.uxColumnDenominacion, Me.uxColumnIdModalidad, Me.uxColumnModalidad, Me.uxColumnIdNivel, Me.uxColumnNivel, Me.uxColumnHorasPresenciales, Me.uxColumnHorasDistancia, Me.uxColumnHorasTeleformacion, Me.uxColumnHorasTotales, Me.uxColumnIdTipoEstado, Me.uxColumnEstado, Me.uxColumnIdEntidadImpartidora, Me.uxColumnRazonSocial, Me.uxColumnNombreContenidoElearning, Me.uxColumnProveedorContenidoElearning, Me.uxColumnCosteContenidoElearning, Me.uxColumnLatam, Me.uxColumnNombreArchivoFichaAccionWeb, Me.uxColumnFichaPackProOkEnFtp})
        Me.uxgrd.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrd.Location = New System.Drawing.Point(3, 132)
        Me.uxgrd.Name = "uxgrd"
        Me.uxgrd.ReadOnly = True
        Me.uxgrd.Size = New System.Drawing.Size(1006, 546)
        Me.uxgrd.TabIndex = 1
        '
        'uxColumnIdAccionFormativa
        '
        Me.uxColumnIdAccionFormativa.DataPropertyName = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativa.HeaderText = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativa.Name = "uxColumnIdAccionFormativa"
        Me.uxColumnIdAccionFormativa.ReadOnly = True
        Me.uxColumnIdAccionFormativa.Visible = False
        '
        'uxColumnIdTipoAccionFormativa
        '
        Me.uxColumnIdTipoAccionFormativa.DataPropertyName = "IdTipoAccionFormativa"
        Me.uxColumnIdTipoAccionFormativa.HeaderText = "IdTipoAccionFormativa"
        Me.uxColumnIdTipoAccionFormativa.Name = "uxColumnIdTipoAccionFormativa"
        Me.uxColumnIdTipoAccionFormativa.ReadOnly = True
        Me.uxColumnIdTipoAccionFormativa.Visible = False
        '
        'uxColumnTipoAccionFormativa
        '
        Me.uxColumnTipoAccionFormativa.DataPropertyName = "TipoAccionFormativa"
        Me.uxColumnTipoAccionFormativa.HeaderText = "Tipo acción formativa"
        Me.uxColumnTipoAccionFormativa.Name = "uxColumnTipoAccionFormativa"
        Me.uxColumnTipoAccionFormativa.ReadOnly = True
        '
        'uxColumnCodigo
        '
        Me.uxColumnCodigo.DataPropertyName = "Codigo"
        Me.uxColumnCodigo.HeaderText = "Cód. acción"
        Me.uxColumnCodigo.Name = "uxColumnCodigo"
        Me.uxColumnCodigo.ReadOnly = True
        '
        'uxColumnDenominacion
        '
        Me.uxColumnDenominacion.DataPropertyName = "Denominacion"
        Me.uxColumnDenominacion.HeaderText = "Denominación"
        Me.uxColumnDenominacion.Name = "uxColumnDenominacion"
        Me.uxColumnDenominacion.ReadOnly = True
        '
        'uxColumnIdModalidad
        '
        Me.uxColumnIdModalidad.DataPropertyName = "IdModalidad"
        Me.uxColumnIdModalidad.HeaderText = "IdModalidad"
        Me.uxColumnIdModalidad.Name = "uxColumnIdModalidad"
        Me.uxColumnIdModalidad.ReadOnly = True
        Me.uxColumnIdModalidad.Visible = False
        '
        'uxColumnModalidad
        '
        Me.uxColumnModalidad.DataPropertyName = "Modalidad"
        Me.uxColumnModalidad.HeaderText = "Modalidad"
        Me.uxColumnModalidad.Name = "uxColumnModalidad"
        Me.uxColumnModalidad.ReadOnly = True
        '
        'uxColumnIdNivel
        '
        Me.uxColumnIdNivel.DataPropertyName = "IdNivel"
        Me.uxColumnIdNivel.HeaderText = "IdNivel"
        Me.uxColumnIdNivel.Name = "uxColumnIdNivel"
        Me.uxColumnIdNivel.ReadOnly = True
        Me.uxColumnIdNivel.Visible = False
        '
        'uxColumnNivel
        '
        Me.uxColumnNivel.DataPropertyName = "Nivel"
        Me.uxColumnNivel.HeaderText = "Nivel"
        Me.uxColumnNivel.Name = "uxColumnNivel"
        Me.uxColumnNivel.ReadOnly = True
        '
        'uxColumnHorasPresenciales
        '
        Me.uxColumnHorasPresenciales.DataPropertyName = "HorasPresenciales"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.uxColumnHorasPresenciales.DefaultCellStyle = DataGridViewCellStyle1
        Me.uxColumnHorasPresenciales.HeaderText = "Horas pres."
        Me.uxColumnHorasPresenciales.Name = "uxColumnHorasPresenciales"
        Me.uxColumnHorasPresenciales.ReadOnly = True
        '
        'uxColumnHorasDistancia
        '
        Me.uxColumnHorasDistancia.DataPropertyName = "HorasDistancia"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.uxColumnHorasDistancia.DefaultCellStyle = DataGridViewCellStyle2
        Me.uxColumnHorasDistancia.HeaderText = "Horas dist."
        Me.uxColumnHorasDistancia.Name = "uxColumnHorasDistancia"
        Me.uxColumnHorasDistancia.ReadOnly = True
        '
        'uxColumnHorasTeleformacion
        '
        Me.uxColumnHorasTeleformacion.DataPropertyName = "HorasTeleformacion"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.uxColumnHorasTeleformacion.DefaultCellStyle = DataGridViewCellStyle3
        Me.uxColumnHorasTeleformacion.HeaderText = "Horas tel."
        Me.uxColumnHorasTeleformacion.Name = "uxColumnHorasTeleformacion"
        Me.uxColumnHorasTeleformacion.ReadOnly = True
        '
        'uxColumnHorasTotales
        '
        Me.uxColumnHorasTotales.DataPropertyName = "HorasTotales"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.uxColumnHorasTotales.DefaultCellStyle = DataGridViewCellStyle4
        Me.uxColumnHorasTotales.HeaderText = "Horas totales"
        Me.uxColumnHorasTotales.Name = "uxColumnHorasTotales"
        Me.uxColumnHorasTotales.ReadOnly = True
        '
        'uxColumnIdTipoEstado
        '
        Me.uxColumnIdTipoEstado.DataPropertyName = "IdTipoEstado"
        Me.uxColumnIdTipoEstado.HeaderText = "IdTipoEstado"
        Me.uxColumnIdTipoEstado.Name = "uxColumnIdTipoEstado"
        Me.uxColumnIdTipoEstado.ReadOnly = True
        Me.uxColumnIdTipoEstado.Visible = False
        '
        'uxColumnEstado
        '
        Me.uxColumnEstado.DataPropertyName = "Estado"
        Me.uxColumnEstado.HeaderText = "Estado"
        Me.uxColumnEstado.Name = "uxColumnEstado"
        Me.uxColumnEstado.ReadOnly = True
        '
        'uxColumnIdEntidadImpartidora
        '
        Me.uxColumnIdEntidadImpartidora.DataPropertyName = "IdEntidadImpartidora"
        Me.uxColumnIdEntidadImpartidora.HeaderText = "IdEntidadImpartidora"
        Me.uxColumnIdEntidadImpartidora.Name = "uxColumnIdEntidadImpartidora"
        Me.uxColumnIdEntidadImpartidora.ReadOnly = True
        Me.uxColumnIdEntidadImpartidora.Visible = False
        '
        'uxColumnRazonSocial
        '
        Me.uxColumnRazonSocial.DataPropertyName = "RazonSocial"
        Me.uxColumnRazonSocial.HeaderText = "Entidad impartidora"
        Me.uxColumnRazonSocial.Name = "uxColumnRazonSocial"
        Me.uxColumnRazonSocial.ReadOnly = True
        Me.uxColumnRazonSocial.Visible = False
        '
        'uxColumnNombreContenidoElearning
        '
        Me.uxColumnNombreContenidoElearning.DataPropertyName = "ContenidosElearning"
        Me.uxColumnNombreContenidoElearning.HeaderText = "Nombre contenido"
        Me.uxColumnNombreContenidoElearning.Name = "uxColumnNombreContenidoElearning"
        Me.uxColumnNombreContenidoElearning.ReadOnly = True
        '
        'uxColumnProveedorContenidoElearning
        '
        Me.uxColumnProveedorContenidoElearning.DataPropertyName = "ContenidosElearningProveedores"
        Me.uxColumnProveedorContenidoElearning.HeaderText = "Proveedor contenido"
        Me.uxColumnProveedorContenidoElearning.Name = "uxColumnProveedorContenidoElearning"
        Me.uxColumnProveedorContenidoElearning.ReadOnly = True
        '
        'uxColumnCosteContenidoElearning
        '
        Me.uxColumnCosteContenidoElearning.DataPropertyName = "ContenidosElearningCoste"
        Me.uxColumnCosteContenidoElearning.HeaderText = "Coste contenido €"
        Me.uxColumnCosteContenidoElearning.Name = "uxColumnCosteContenidoElearning"
        Me.uxColumnCosteContenidoElearning.ReadOnly = True
        '
        'uxColumnLatam
        '
        Me.uxColumnLatam.DataPropertyName = "LatamTexto"
        Me.uxColumnLatam.HeaderText = "LATAM"
        Me.uxColumnLatam.Name = "uxColumnLatam"
        Me.uxColumnLatam.ReadOnly = True
        '
        'uxColumnNombreArchivoFichaAccionWeb
        '
        Me.uxColumnNombreArchivoFichaAccionWeb.DataPropertyName = "NombreArchivoFichaAccionWeb"
        Me.uxColumnNombreArchivoFichaAccionWeb.HeaderText = "NombreArchivoFichaAccionWeb"
        Me.uxColumnNombreArchivoFichaAccionWeb.Name = "uxColumnNombreArchivoFichaAccionWeb"
        Me.uxColumnNombreArchivoFichaAccionWeb.ReadOnly = True
        Me.uxColumnNombreArchivoFichaAccionWeb.Visible = False
        '
        'uxColumnFichaPackProOkEnFtp
        '
        Me.uxColumnFichaPackProOkEnFtp.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFichaPackProOkEnFtp.DataPropertyName = "FichaPackProOkEnFtp"
        Me.uxColumnFichaPackProOkEnFtp.HeaderText = "Ficha (Pack Pro) OK en FTP"
        Me.uxColumnFichaPackProOkEnFtp.Name = "uxColumnFichaPackProOkEnFtp"
        Me.uxColumnFichaPackProOkEnFtp.ReadOnly = True
        Me.uxColumnFichaPackProOkEnFtp.Visible = False
        '
        'uxGroupBoxFiltros
        '
        Me.uxGroupBoxFiltros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxGroupBoxFiltros.BackColor = System.Drawing.SystemColors.Control
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltCatalogoPackPro)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltLatam)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltParaRedAgencias)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltDenominacion)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltNivel)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltCodigo)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxcmbEntidadImpartidora)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxchkEntidadImpartidora)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxcmbModalidad)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxchkModalidad)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxcmbEstado)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxchkEstado)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxcmbTipoAccionFormativa)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxchkTipoAccionFormativa)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxbtnBuscar)
        Me.uxGroupBoxFiltros.Location = New System.Drawing.Point(3, 3)
        Me.uxGroupBoxFiltros.Name = "uxGroupBoxFiltros"
        Me.uxGroupBoxFiltros.Size = New System.Drawing.Size(1006, 123)
        Me.uxGroupBoxFiltros.TabIndex = 0
        Me.uxGroupBoxFiltros.TabStop = False
        '
        'uxfltCatalogoPackPro
        '
        Me.uxfltCatalogoPackPro.AnadirElementoSinAsignar = True
        Me.uxfltCatalogoPackPro.AutoCargarDatos = True
        Me.uxfltCatalogoPackPro.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.uxfltCatalogoPackPro.CheckBox.AutoSize = True
        Me.uxfltCatalogoPackPro.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCatalogoPackPro.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltCatalogoPackPro.CheckBox.Name = "uxchkFiltro"
        Me.uxfltCatalogoPackPro.CheckBox.Size = New System.Drawing.Size(69, 17)
        Me.uxfltCatalogoPackPro.CheckBox.TabIndex = 0
        Me.uxfltCatalogoPackPro.CheckBox.Text = "Catálogo"
        Me.uxfltCatalogoPackPro.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltCatalogoPackPro.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltCatalogoPackPro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltCatalogoPackPro.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltCatalogoPackPro.Location = New System.Drawing.Point(448, 90)
        Me.uxfltCatalogoPackPro.MargenPanelControles = 15
        Me.uxfltCatalogoPackPro.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltCatalogoPackPro.MiembroMostrar = "Nombre"
        Me.uxfltCatalogoPackPro.MiembroValor = "IdCatalogo"
        Me.uxfltCatalogoPackPro.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltCatalogoPackPro.Name = "uxfltCatalogoPackPro"
        Me.uxfltCatalogoPackPro.NombreParametro = "@IdCatalogo"
        Me.uxfltCatalogoPackPro.ProcSelect = "up_fe_Catalogos_Select"
        Me.uxfltCatalogoPackPro.SeleccionarSiempre = True
        Me.uxfltCatalogoPackPro.Size = New System.Drawing.Size(452, 24)
        Me.uxfltCatalogoPackPro.TabIndex = 14
        Me.uxfltCatalogoPackPro.UsarComboEscribe = True
        '
        'uxfltLatam
        '
        Me.uxfltLatam.BackColor = System.Drawing.Color.Transparent
        Me.uxfltLatam.CargarConSiNo = True
        '
        '
        '
        Me.uxfltLatam.CheckBox.AutoSize = True
        Me.uxfltLatam.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltLatam.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltLatam.CheckBox.Name = "uxchkFiltro"
        Me.uxfltLatam.CheckBox.Size = New System.Drawing.Size(59, 17)
        Me.uxfltLatam.CheckBox.TabIndex = 0
        Me.uxfltLatam.CheckBox.Text = "LATAM"
        Me.uxfltLatam.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltLatam.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltLatam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltLatam.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltLatam.Location = New System.Drawing.Point(755, 66)
        Me.uxfltLatam.MargenPanelControles = -20
        Me.uxfltLatam.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltLatam.MiembroMostrar = Nothing
        Me.uxfltLatam.MiembroValor = Nothing
        Me.uxfltLatam.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltLatam.Name = "uxfltLatam"
        Me.uxfltLatam.NombreParametro = "@Latam"
        Me.uxfltLatam.ProcSelect = Nothing
        Me.uxfltLatam.Size = New System.Drawing.Size(145, 24)
        Me.uxfltLatam.TabIndex = 13
        '
        'uxfltParaRedAgencias
        '
        Me.uxfltParaRedAgencias.BackColor = System.Drawing.Color.Transparent
        Me.uxfltParaRedAgencias.CargarConSiNo = True
        '
        '
        '
        Me.uxfltParaRedAgencias.CheckBox.AutoSize = True
        Me.uxfltParaRedAgencias.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltParaRedAgencias.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltParaRedAgencias.CheckBox.Name = "uxchkFiltro"
        Me.uxfltParaRedAgencias.CheckBox.Size = New System.Drawing.Size(67, 17)
        Me.uxfltParaRedAgencias.CheckBox.TabIndex = 0
        Me.uxfltParaRedAgencias.CheckBox.Text = "Pack Pro"
        Me.uxfltParaRedAgencias.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltParaRedAgencias.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltParaRedAgencias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltParaRedAgencias.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltParaRedAgencias.Location = New System.Drawing.Point(448, 66)
        Me.uxfltParaRedAgencias.MargenPanelControles = 15
        Me.uxfltParaRedAgencias.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltParaRedAgencias.MiembroMostrar = Nothing
        Me.uxfltParaRedAgencias.MiembroValor = Nothing
        Me.uxfltParaRedAgencias.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltParaRedAgencias.Name = "uxfltParaRedAgencias"
        Me.uxfltParaRedAgencias.NombreParametro = "@PublicarWeb"
        Me.uxfltParaRedAgencias.ProcSelect = Nothing
        Me.uxfltParaRedAgencias.Size = New System.Drawing.Size(172, 24)
        Me.uxfltParaRedAgencias.TabIndex = 11
        '
        'uxfltDenominacion
        '
        Me.uxfltDenominacion.BackColor = System.Drawing.Color.Transparent
        Me.uxfltDenominacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        '
        '
        '
        Me.uxfltDenominacion.CheckBox.AutoSize = True
        Me.uxfltDenominacion.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltDenominacion.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltDenominacion.CheckBox.Name = "uxchkFiltro"
        Me.uxfltDenominacion.CheckBox.Size = New System.Drawing.Size(92, 17)
        Me.uxfltDenominacion.CheckBox.TabIndex = 0
        Me.uxfltDenominacion.CheckBox.Text = "Denominación"
        Me.uxfltDenominacion.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltDenominacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltDenominacion.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltDenominacion.Location = New System.Drawing.Point(6, 66)
        Me.uxfltDenominacion.MargenPanelControles = 38
        Me.uxfltDenominacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltDenominacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltDenominacion.Name = "uxfltDenominacion"
        Me.uxfltDenominacion.NombreParametro = "@Denominacion"
        Me.uxfltDenominacion.Size = New System.Drawing.Size(418, 24)
        Me.uxfltDenominacion.TabIndex = 5
        Me.uxfltDenominacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltDenominacion.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Contiene
        Me.uxfltDenominacion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxfltNivel
        '
        Me.uxfltNivel.AutoCargarDatos = True
        Me.uxfltNivel.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.uxfltNivel.CheckBox.AutoSize = True
        Me.uxfltNivel.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNivel.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltNivel.CheckBox.Name = "uxchkFiltro"
        Me.uxfltNivel.CheckBox.Size = New System.Drawing.Size(49, 17)
        Me.uxfltNivel.CheckBox.TabIndex = 0
        Me.uxfltNivel.CheckBox.Text = "Nivel"
        Me.uxfltNivel.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltNivel.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltNivel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltNivel.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltNivel.Location = New System.Drawing.Point(448, 44)
        Me.uxfltNivel.MargenPanelControles = 15
        Me.uxfltNivel.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltNivel.MiembroMostrar = "Nombre"
        Me.uxfltNivel.MiembroValor = "IdTipo"
        Me.uxfltNivel.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltNivel.Name = "uxfltNivel"
        Me.uxfltNivel.NombreParametro = "@IdTipoNivel"
        Me.uxfltNivel.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoDefinicion", System.Data.DataRowVersion.Current, "3"))
        Me.uxfltNivel.ProcSelect = "up_fe_Tipos_Select"
        Me.uxfltNivel.SeleccionarSiempre = True
        Me.uxfltNivel.Size = New System.Drawing.Size(452, 24)
        Me.uxfltNivel.TabIndex = 8
        Me.uxfltNivel.UsarComboEscribe = True
        '
        'uxfltCodigo
        '
        Me.uxfltCodigo.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCodigo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        '
        '
        '
        Me.uxfltCodigo.CheckBox.AutoSize = True
        Me.uxfltCodigo.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCodigo.CheckBox.Checked = True
        Me.uxfltCodigo.CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.uxfltCodigo.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltCodigo.CheckBox.Name = "uxchkFiltro"
        Me.uxfltCodigo.CheckBox.Size = New System.Drawing.Size(59, 17)
        Me.uxfltCodigo.CheckBox.TabIndex = 0
        Me.uxfltCodigo.CheckBox.Text = "Código"
        Me.uxfltCodigo.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltCodigo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltCodigo.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltCodigo.Location = New System.Drawing.Point(296, 15)
        Me.uxfltCodigo.MargenPanelControles = -55
        Me.uxfltCodigo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltCodigo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltCodigo.Name = "uxfltCodigo"
        Me.uxfltCodigo.NombreParametro = "@Codigo"
        Me.uxfltCodigo.Size = New System.Drawing.Size(128, 24)
        Me.uxfltCodigo.TabIndex = 2
        Me.uxfltCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltCodigo.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Contiene
        Me.uxfltCodigo.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxcmbEntidadImpartidora
        '
        Me.uxcmbEntidadImpartidora.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.uxcmbEntidadImpartidora.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.uxcmbEntidadImpartidora.FormattingEnabled = True
        Me.uxcmbEntidadImpartidora.Location = New System.Drawing.Point(132, 91)
        Me.uxcmbEntidadImpartidora.Name = "uxcmbEntidadImpartidora"
        Me.uxcmbEntidadImpartidora.Size = New System.Drawing.Size(292, 21)
        Me.uxcmbEntidadImpartidora.TabIndex = 10
        Me.uxcmbEntidadImpartidora.Visible = False
        '
        'uxchkEntidadImpartidora
        '
        Me.uxchkEntidadImpartidora.AutoSize = True
        Me.uxchkEntidadImpartidora.Location = New System.Drawing.Point(7, 93)
        Me.uxchkEntidadImpartidora.Name = "uxchkEntidadImpartidora"
        Me.uxchkEntidadImpartidora.Size = New System.Drawing.Size(119, 17)
        Me.uxchkEntidadImpartidora.TabIndex = 9
        Me.uxchkEntidadImpartidora.Text = "Entidad impartidora"
        Me.uxchkEntidadImpartidora.UseVisualStyleBackColor = True
        '
        'uxcmbModalidad
        '
        Me.uxcmbModalidad.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.uxcmbModalidad.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.uxcmbModalidad.FormattingEnabled = True
        Me.uxcmbModalidad.Location = New System.Drawing.Point(573, 20)
        Me.uxcmbModalidad.Name = "uxcmbModalidad"
        Me.uxcmbModalidad.Size = New System.Drawing.Size(327, 21)
        Me.uxcmbModalidad.TabIndex = 7
        Me.uxcmbModalidad.Visible = False
        '
        'uxchkModalidad
        '
        Me.uxchkModalidad.AutoSize = True
        Me.uxchkModalidad.Location = New System.Drawing.Point(448, 22)
        Me.uxchkModalidad.Name = "uxchkModalidad"
        Me.uxchkModalidad.Size = New System.Drawing.Size(74, 17)
        Me.uxchkModalidad.TabIndex = 6
        Me.uxchkModalidad.Text = "Modalidad"
        Me.uxchkModalidad.UseVisualStyleBackColor = True
        '
        'uxcmbEstado
        '
        Me.uxcmbEstado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.uxcmbEstado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.uxcmbEstado.FormattingEnabled = True
        Me.uxcmbEstado.Location = New System.Drawing.Point(155, 42)
        Me.uxcmbEstado.Name = "uxcmbEstado"
        Me.uxcmbEstado.Size = New System.Drawing.Size(269, 21)
        Me.uxcmbEstado.TabIndex = 4
        Me.uxcmbEstado.Visible = False
        '
        'uxchkEstado
        '
        Me.uxchkEstado.AutoSize = True
        Me.uxchkEstado.Location = New System.Drawing.Point(6, 44)
        Me.uxchkEstado.Name = "uxchkEstado"
        Me.uxchkEstado.Size = New System.Drawing.Size(59, 17)
        Me.uxchkEstado.TabIndex = 3
        Me.uxchkEstado.Text = "Estado"
        Me.uxchkEstado.UseVisualStyleBackColor = True
        '
        'uxcmbTipoAccionFormativa
        '
        Me.uxcmbTipoAccionFormativa.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.uxcmbTipoAccionFormativa.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.uxcmbTipoAccionFormativa.FormattingEnabled = True
        Me.uxcmbTipoAccionFormativa.Location = New System.Drawing.Point(156, 18)
        Me.uxcmbTipoAccionFormativa.Name = "uxcmbTipoAccionFormativa"
        Me.uxcmbTipoAccionFormativa.Size = New System.Drawing.Size(138, 21)
        Me.uxcmbTipoAccionFormativa.TabIndex = 1
        Me.uxcmbTipoAccionFormativa.Visible = False
        '
        'uxchkTipoAccionFormativa
        '
        Me.uxchkTipoAccionFormativa.AutoSize = True
        Me.uxchkTipoAccionFormativa.Location = New System.Drawing.Point(7, 20)
        Me.uxchkTipoAccionFormativa.Name = "uxchkTipoAccionFormativa"
        Me.uxchkTipoAccionFormativa.Size = New System.Drawing.Size(143, 17)
        Me.uxchkTipoAccionFormativa.TabIndex = 0
        Me.uxchkTipoAccionFormativa.Text = "Tipo de acción formativa"
        Me.uxchkTipoAccionFormativa.UseVisualStyleBackColor = True
        '
        'uxbtnBuscar
        '
        Me.uxbtnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscar.Location = New System.Drawing.Point(939, 62)
        Me.uxbtnBuscar.Name = "uxbtnBuscar"
        Me.uxbtnBuscar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uxbtnBuscar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscar.TabIndex = 12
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
        'uxToolStripOtros
        '
        Me.uxToolStripOtros.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripOtros.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripOtros.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripDuplicar, Me.uxToolStripDocumentosEstandar, Me.uxToolStripDocumentacionEstandar, Me.uxToolStripButtonModificarAccionCerrada, Me.uxToolStripButtonCatalogo, Me.uxToolStripButtonDescargarFicha, Me.uxToolStripButtonComprobarEstadoFichasFtp, Me.uxToolStripPlataformasInstancias})
        Me.uxToolStripOtros.Location = New System.Drawing.Point(199, 0)
        Me.uxToolStripOtros.Name = "uxToolStripOtros"
        Me.uxToolStripOtros.Size = New System.Drawing.Size(188, 27)
        Me.uxToolStripOtros.TabIndex = 2
        Me.uxToolStripOtros.Text = "Otros"
        '
        'uxToolStripDuplicar
        '
        Me.uxToolStripDuplicar.AutoSize = False
        Me.uxToolStripDuplicar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripDuplicar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripDuplicar.Name = "uxToolStripDuplicar"
        Me.uxToolStripDuplicar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripDuplicar.Tag = ""
        Me.uxToolStripDuplicar.Text = "GuardarComo16"
        Me.uxToolStripDuplicar.ToolTipText = "Duplicar registro"
        '
        'uxToolStripDocumentosEstandar
        '
        Me.uxToolStripDocumentosEstandar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripDocumentosEstandar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripDocumentosEstandar.Name = "uxToolStripDocumentosEstandar"
        Me.uxToolStripDocumentosEstandar.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripDocumentosEstandar.Text = "Hoja16"
        Me.uxToolStripDocumentosEstandar.ToolTipText = "Documentos estándar al crear acción formativa"
        '
        'uxToolStripDocumentacionEstandar
        '
        Me.uxToolStripDocumentacionEstandar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripDocumentacionEstandar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripDocumentacionEstandar.Name = "uxToolStripDocumentacionEstandar"
        Me.uxToolStripDocumentacionEstandar.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripDocumentacionEstandar.Text = "Hoja16"
        Me.uxToolStripDocumentacionEstandar.ToolTipText = "Documentación estándar al crear acción formativa"
        '
        'uxToolStripButtonModificarAccionCerrada
        '
        Me.uxToolStripButtonModificarAccionCerrada.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonModificarAccionCerrada.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonModificarAccionCerrada.Name = "uxToolStripButtonModificarAccionCerrada"
        Me.uxToolStripButtonModificarAccionCerrada.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonModificarAccionCerrada.Tag = ""
        Me.uxToolStripButtonModificarAccionCerrada.Text = "Modificar16"
        Me.uxToolStripButtonModificarAccionCerrada.ToolTipText = "Modificar acción cerrada"
        '
        'uxToolStripButtonCatalogo
        '
        Me.uxToolStripButtonCatalogo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonCatalogo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonCatalogo.Name = "uxToolStripButtonCatalogo"
        Me.uxToolStripButtonCatalogo.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonCatalogo.Tag = ""
        Me.uxToolStripButtonCatalogo.Text = "Convocatoria16"
        Me.uxToolStripButtonCatalogo.ToolTipText = "Crear catálogo Pack Pro"
        '
        'uxToolStripButtonDescargarFicha
        '
        Me.uxToolStripButtonDescargarFicha.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonDescargarFicha.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonDescargarFicha.Name = "uxToolStripButtonDescargarFicha"
        Me.uxToolStripButtonDescargarFicha.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonDescargarFicha.Text = "Descarga16"
        Me.uxToolStripButtonDescargarFicha.ToolTipText = "Descargar ficha"
        '
        'uxToolStripButtonComprobarEstadoFichasFtp
        '
        Me.uxToolStripButtonComprobarEstadoFichasFtp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonComprobarEstadoFichasFtp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonComprobarEstadoFichasFtp.Name = "uxToolStripButtonComprobarEstadoFichasFtp"
        Me.uxToolStripButtonComprobarEstadoFichasFtp.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonComprobarEstadoFichasFtp.Text = "Albaran16"
        Me.uxToolStripButtonComprobarEstadoFichasFtp.ToolTipText = "Comprobar el estado de las fichas (Pack Pro) en el FTP"
        '
        'uxToolStripAsignar
        '
        Me.uxToolStripAsignar.BackgroundImage = CType(resources.GetObject("uxToolStripAsignar.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripAsignar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripAsignar.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripAsignar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripAsignar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonAsignar})
        Me.uxToolStripAsignar.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.uxToolStripAsignar.Location = New System.Drawing.Point(351, 0)
        Me.uxToolStripAsignar.Name = "uxToolStripAsignar"
        Me.uxToolStripAsignar.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripAsignar.Size = New System.Drawing.Size(27, 27)
        Me.uxToolStripAsignar.TabIndex = 3
        Me.uxToolStripAsignar.Text = "Asignar"
        Me.uxToolStripAsignar.Visible = False
        '
        'uxToolStripButtonAsignar
        '
        Me.uxToolStripButtonAsignar.AutoSize = False
        Me.uxToolStripButtonAsignar.AutoToolTip = False
        Me.uxToolStripButtonAsignar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonAsignar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonAsignar.Name = "uxToolStripButtonAsignar"
        Me.uxToolStripButtonAsignar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonAsignar.Text = "Anadir16"
        Me.uxToolStripButtonAsignar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonAsignar.ToolTipText = "Asignar"
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.DataTableTodo = Nothing
        Me.uxMenuGrid.Grid = Me.uxgrd
        Me.uxMenuGrid.IntegrarMenuAcciones = True
        Me.uxMenuGrid.ModificandoDataSource = False
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
        '
        'uxToolStripPlataformasInstancias
        '
        Me.uxToolStripPlataformasInstancias.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripPlataformasInstancias.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripPlataformasInstancias.Name = "uxToolStripPlataformasInstancias"
        Me.uxToolStripPlataformasInstancias.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripPlataformasInstancias.Text = "Libros16"
        Me.uxToolStripPlataformasInstancias.ToolTipText = "Instancias de plataforma e-Learning"
        '
        'AccionesFormativasForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxToolStripContainer)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridModoSeleccion = Me.uxgrd
        Me.GroupBoxFiltros = Me.uxGroupBoxFiltros
        Me.InformacionNotificaciones.CampoDescripcionRegistro = Nothing
        Me.InformacionNotificaciones.CampoIdIdentidad = Nothing
        Me.InformacionNotificaciones.CampoIdRegistro = Nothing
        Me.InformacionNotificaciones.CampoIdSociedad = Nothing
        Me.InformacionObservaciones.IconosLLamativos = False
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(480, 320)
        Me.Name = "AccionesFormativasForm"
        Me.NombreId = "@IdAccionFormativa"
        Me.NombreIdRegistro = "IdAccionFormativa"
        Me.NombreMostrarModoSeleccion = "Denominacion"
        Me.NombreValorModoSeleccion = "IdAccionFormativa"
        Me.ProcDelete = "up_fe_AccionesFormativas_Delete"
        Me.ProcInsert = "up_fe_AccionesFormativas_Insert"
        Me.ProcSelect = "up_fe_AccionesFormativas_Select"
        Me.ProcUpdate = "up_fe_AccionesFormativas_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Proyecto16"
        Me.Text = "Acciones formativas"
        Me.ToolStripContainer = Me.uxToolStripContainer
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
        Me.uxGroupBoxFiltros.ResumeLayout(False)
        Me.uxGroupBoxFiltros.PerformLayout()
        Me.uxToolStripGeneral.ResumeLayout(False)
        Me.uxToolStripGeneral.PerformLayout()
        Me.uxToolStripDatos.ResumeLayout(False)
        Me.uxToolStripDatos.PerformLayout()
        Me.uxToolStripOtros.ResumeLayout(False)
        Me.uxToolStripOtros.PerformLayout()
        Me.uxToolStripAsignar.ResumeLayout(False)
        Me.uxToolStripAsignar.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxToolStripContainer As System.Windows.Forms.ToolStripContainer
    Friend WithEvents uxStatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents uxToolStripStatusLabelFiltro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxToolStripStatusLabelRegistros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxToolStripProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents uxGroupBoxFiltros As System.Windows.Forms.GroupBox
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
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxcmbEntidadImpartidora As System.Windows.Forms.ComboBox
    Friend WithEvents uxchkEntidadImpartidora As System.Windows.Forms.CheckBox
    Friend WithEvents uxcmbModalidad As System.Windows.Forms.ComboBox
    Friend WithEvents uxchkModalidad As System.Windows.Forms.CheckBox
    Friend WithEvents uxcmbEstado As System.Windows.Forms.ComboBox
    Friend WithEvents uxchkEstado As System.Windows.Forms.CheckBox
    Friend WithEvents uxgrd As System.Windows.Forms.DataGridView
    Friend WithEvents uxToolStripOtros As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripDuplicar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripAsignar As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripButtonAsignar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripDocumentacionEstandar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripDocumentosEstandar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxfltCodigo As Recursos.FiltroText
    Friend WithEvents uxcmbTipoAccionFormativa As System.Windows.Forms.ComboBox
    Friend WithEvents uxchkTipoAccionFormativa As System.Windows.Forms.CheckBox
    Friend WithEvents uxfltNivel As Recursos.FiltroCombo
    Friend WithEvents uxToolStripButtonModificarAccionCerrada As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxfltDenominacion As Recursos.FiltroText
    Friend WithEvents uxfltParaRedAgencias As Recursos.FiltroCombo
    Friend WithEvents uxfltLatam As Recursos.FiltroCombo
    Friend WithEvents uxfltCatalogoPackPro As Recursos.FiltroCombo
    Friend WithEvents uxToolStripButtonCatalogo As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonDescargarFicha As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxColumnIdAccionFormativa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdTipoAccionFormativa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoAccionFormativa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDenominacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdModalidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnModalidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdNivel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNivel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHorasPresenciales As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHorasDistancia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHorasTeleformacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHorasTotales As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdTipoEstado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEstado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdEntidadImpartidora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnRazonSocial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreContenidoElearning As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnProveedorContenidoElearning As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCosteContenidoElearning As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnLatam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreArchivoFichaAccionWeb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFichaPackProOkEnFtp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxToolStripButtonComprobarEstadoFichasFtp As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripPlataformasInstancias As System.Windows.Forms.ToolStripButton
End Class
