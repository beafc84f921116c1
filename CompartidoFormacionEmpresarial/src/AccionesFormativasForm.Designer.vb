<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AccionesFormativasForm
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AccionesFormativasForm))
        Me.uxToolStripContainer = New System.Windows.Forms.ToolStripContainer
        Me.uxStatusStrip = New System.Windows.Forms.StatusStrip
        Me.uxToolStripStatusLabelFiltro = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxToolStripStatusLabelRegistros = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar
        Me.uxgrd = New System.Windows.Forms.DataGridView
        Me.uxColumnIdAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdTipoAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTipoAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDenominacion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdModalidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnModalidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdNivel = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnNivel = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnHorasPresenciales = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnHorasDistancia = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnHorasTeleformacion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnHorasTotales = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdTipoEstado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnEstado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdEntidadImpartidora = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnEntidadImpartidora = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnContenidosElearning = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnContenidosElearningProveedores = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnContenidosElearningCoste = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnLatamTexto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnNombreArchivoFichaAccionWeb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxgbxFiltros = New System.Windows.Forms.GroupBox
        Me.uxfltCatalogoPackPro = New Recursos.FiltroCombo
        Me.uxfltLatam = New Recursos.FiltroCombo
        Me.uxfltParaRedAgencias = New Recursos.FiltroCombo
        Me.uxfltDenominacion = New Recursos.FiltroText
        Me.uxfltNivel = New Recursos.FiltroCombo
        Me.uxfltCodigo = New Recursos.FiltroText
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
        Me.uxfltTipoAccionFormativa = New Recursos.FiltroCombo
        Me.uxfltEstado = New Recursos.FiltroCombo
        Me.uxfltEntidadImpartidora = New Recursos.FiltroCombo
        Me.uxfltModalidad = New Recursos.FiltroCombo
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
        Me.uxToolStripContainer.LeftToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uxToolStripContainer.LeftToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripContainer.LeftToolStripPanelVisible = False
        Me.uxToolStripContainer.Location = New System.Drawing.Point(0, 0)
        Me.uxToolStripContainer.Name = "uxToolStripContainer"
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
        Me.uxgrd.Columns.AddRange(New Global.System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdAccionFormativa, Me.uxColumnIdTipoAccionFormativa, Me.uxColumnTipoAccionFormativa, Me.uxColumnCodigo, Me.uxColumnDenominacion, Me.uxColumnIdModalidad, Me.uxColumnModalidad, Me.uxColumnIdNivel, Me.uxColumnNivel, Me.uxColumnHorasPresenciales, Me.uxColumnHorasDistancia, Me.uxColumnHorasTeleformacion, Me.uxColumnHorasTotales, Me.uxColumnIdTipoEstado, Me.uxColumnEstado, Me.uxColumnIdEntidadImpartidora, Me.uxColumnEntidadImpartidora, Me.uxColumnContenidosElearning, Me.uxColumnContenidosElearningProveedores, Me.uxColumnContenidosElearningCoste, Me.uxColumnLatamTexto, Me.uxColumnNombreArchivoFichaAccionWeb})
        Me.uxgrd.ContextMenuStrip = Me.uxMenuGrid
        Me.uxgrd.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrd.Location = New System.Drawing.Point(3, 130)
        Me.uxgrd.Name = "uxgrd"
        Me.uxgrd.ReadOnly = True
        Me.uxgrd.RowHeadersWidth = 22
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
        Me.uxColumnTipoAccionFormativa.Visible = False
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.uxColumnHorasPresenciales.DefaultCellStyle = DataGridViewCellStyle2
        Me.uxColumnHorasPresenciales.HeaderText = "Horas pres."
        Me.uxColumnHorasPresenciales.Name = "uxColumnHorasPresenciales"
        Me.uxColumnHorasPresenciales.ReadOnly = True
        '
        'uxColumnHorasDistancia
        '
        Me.uxColumnHorasDistancia.DataPropertyName = "HorasDistancia"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.uxColumnHorasDistancia.DefaultCellStyle = DataGridViewCellStyle3
        Me.uxColumnHorasDistancia.HeaderText = "Horas dist."
        Me.uxColumnHorasDistancia.Name = "uxColumnHorasDistancia"
        Me.uxColumnHorasDistancia.ReadOnly = True
        '
        'uxColumnHorasTeleformacion
        '
        Me.uxColumnHorasTeleformacion.DataPropertyName = "HorasTeleformacion"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.uxColumnHorasTeleformacion.DefaultCellStyle = DataGridViewCellStyle4
        Me.uxColumnHorasTeleformacion.HeaderText = "Horas tel."
        Me.uxColumnHorasTeleformacion.Name = "uxColumnHorasTeleformacion"
        Me.uxColumnHorasTeleformacion.ReadOnly = True
        '
        'uxColumnHorasTotales
        '
        Me.uxColumnHorasTotales.DataPropertyName = "HorasTotales"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.uxColumnHorasTotales.DefaultCellStyle = DataGridViewCellStyle5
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
        'uxColumnEntidadImpartidora
        '
        Me.uxColumnEntidadImpartidora.DataPropertyName = "RazonSocial"
        Me.uxColumnEntidadImpartidora.HeaderText = "Entidad impartidora"
        Me.uxColumnEntidadImpartidora.Name = "uxColumnEntidadImpartidora"
        Me.uxColumnEntidadImpartidora.ReadOnly = True
        '
        'uxColumnContenidosElearning
        '
        Me.uxColumnContenidosElearning.DataPropertyName = "ContenidosElearning"
        Me.uxColumnContenidosElearning.HeaderText = "Nombre contenido"
        Me.uxColumnContenidosElearning.Name = "uxColumnContenidosElearning"
        Me.uxColumnContenidosElearning.ReadOnly = True
        '
        'uxColumnContenidosElearningProveedores
        '
        Me.uxColumnContenidosElearningProveedores.DataPropertyName = "ContenidosElearningProveedores"
        Me.uxColumnContenidosElearningProveedores.HeaderText = "Proveedor contenido"
        Me.uxColumnContenidosElearningProveedores.Name = "uxColumnContenidosElearningProveedores"
        Me.uxColumnContenidosElearningProveedores.ReadOnly = True
        '
        'uxColumnContenidosElearningCoste
        '
        Me.uxColumnContenidosElearningCoste.DataPropertyName = "ContenidosElearningCoste"
        Me.uxColumnContenidosElearningCoste.HeaderText = "Coste contenido €"
        Me.uxColumnContenidosElearningCoste.Name = "uxColumnContenidosElearningCoste"
        Me.uxColumnContenidosElearningCoste.ReadOnly = True
        '
        'uxColumnLatamTexto
        '
        Me.uxColumnLatamTexto.DataPropertyName = "LatamTexto"
        Me.uxColumnLatamTexto.HeaderText = "LATAM"
        Me.uxColumnLatamTexto.Name = "uxColumnLatamTexto"
        Me.uxColumnLatamTexto.ReadOnly = True
        '
        'uxColumnNombreArchivoFichaAccionWeb
        '
        Me.uxColumnNombreArchivoFichaAccionWeb.DataPropertyName = "NombreArchivoFichaAccionWeb"
        Me.uxColumnNombreArchivoFichaAccionWeb.HeaderText = "NombreArchivoFichaAccionWeb"
        Me.uxColumnNombreArchivoFichaAccionWeb.Name = "uxColumnNombreArchivoFichaAccionWeb"
        Me.uxColumnNombreArchivoFichaAccionWeb.ReadOnly = True
        Me.uxColumnNombreArchivoFichaAccionWeb.Visible = False
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.Grid = Me.uxgrd
        Me.uxMenuGrid.IntegrarMenuAcciones = True
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
        '
        'uxgbxFiltros
        '
        Me.uxgbxFiltros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxFiltros.BackColor = System.Drawing.SystemColors.Control
        Me.uxgbxFiltros.Controls.Add(Me.uxfltModalidad)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltEntidadImpartidora)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltEstado)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltTipoAccionFormativa)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltCatalogoPackPro)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltLatam)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltParaRedAgencias)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltDenominacion)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltNivel)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltCodigo)
        Me.uxgbxFiltros.Controls.Add(Me.uxbtnBuscar)
        Me.uxgbxFiltros.Location = New System.Drawing.Point(3, 3)
        Me.uxgbxFiltros.Name = "uxgbxFiltros"
        Me.uxgbxFiltros.Size = New System.Drawing.Size(1006, 121)
        Me.uxgbxFiltros.TabIndex = 0
        Me.uxgbxFiltros.TabStop = False
        '
        'uxfltCatalogoPackPro
        '
        Me.uxfltCatalogoPackPro.AnadirElementoSinAsignar = True
        Me.uxfltCatalogoPackPro.AutoCargarDatos = True
        Me.uxfltCatalogoPackPro.BackColor = System.Drawing.Color.Transparent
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
        Me.uxfltCatalogoPackPro.Estilo = Recursos.FiltroBase.EstiloControl.predeterminado
        Me.uxfltCatalogoPackPro.Location = New System.Drawing.Point(477, 87)
        Me.uxfltCatalogoPackPro.MargenPanelControles = -40
        Me.uxfltCatalogoPackPro.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltCatalogoPackPro.MiembroMostrar = "Nombre"
        Me.uxfltCatalogoPackPro.MiembroValor = "IdCatalogo"
        Me.uxfltCatalogoPackPro.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltCatalogoPackPro.Name = "uxfltCatalogoPackPro"
        Me.uxfltCatalogoPackPro.NombreParametro = "@IdCatalogo"
        Me.uxfltCatalogoPackPro.ProcSelect = "up_fe_Catalogos_Select"
        Me.uxfltCatalogoPackPro.SeleccionarSiempre = True
        Me.uxfltCatalogoPackPro.Size = New System.Drawing.Size(452, 24)
        Me.uxfltCatalogoPackPro.TabIndex = 19
        Me.uxfltCatalogoPackPro.UsarComboEscribe = True
        '
        'uxfltLatam
        '
        Me.uxfltLatam.BackColor = System.Drawing.Color.Transparent
        Me.uxfltLatam.CargarConSiNo = True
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
        Me.uxfltLatam.Estilo = Recursos.FiltroBase.EstiloControl.predeterminado
        Me.uxfltLatam.Location = New System.Drawing.Point(641, 65)
        Me.uxfltLatam.MargenPanelControles = -40
        Me.uxfltLatam.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltLatam.MiembroMostrar = Nothing
        Me.uxfltLatam.MiembroValor = Nothing
        Me.uxfltLatam.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltLatam.Name = "uxfltLatam"
        Me.uxfltLatam.NombreParametro = "@Latam"
        Me.uxfltLatam.ProcSelect = Nothing
        Me.uxfltLatam.Size = New System.Drawing.Size(136, 24)
        Me.uxfltLatam.TabIndex = 18
        '
        'uxfltParaRedAgencias
        '
        Me.uxfltParaRedAgencias.BackColor = System.Drawing.Color.Transparent
        Me.uxfltParaRedAgencias.CargarConSiNo = True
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
        Me.uxfltParaRedAgencias.Estilo = Recursos.FiltroBase.EstiloControl.predeterminado
        Me.uxfltParaRedAgencias.Location = New System.Drawing.Point(477, 64)
        Me.uxfltParaRedAgencias.MargenPanelControles = -40
        Me.uxfltParaRedAgencias.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltParaRedAgencias.MiembroMostrar = Nothing
        Me.uxfltParaRedAgencias.MiembroValor = Nothing
        Me.uxfltParaRedAgencias.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltParaRedAgencias.Name = "uxfltParaRedAgencias"
        Me.uxfltParaRedAgencias.NombreParametro = "@PublicarWeb"
        Me.uxfltParaRedAgencias.ProcSelect = Nothing
        Me.uxfltParaRedAgencias.Size = New System.Drawing.Size(138, 24)
        Me.uxfltParaRedAgencias.TabIndex = 17
        '
        'uxfltDenominacion
        '
        Me.uxfltDenominacion.BackColor = System.Drawing.Color.Transparent
        Me.uxfltDenominacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltDenominacion.CheckBox.AutoSize = True
        Me.uxfltDenominacion.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltDenominacion.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltDenominacion.CheckBox.Name = "uxchkFiltro"
        Me.uxfltDenominacion.CheckBox.Size = New System.Drawing.Size(92, 17)
        Me.uxfltDenominacion.CheckBox.TabIndex = 0
        Me.uxfltDenominacion.CheckBox.Text = "Denominación"
        Me.uxfltDenominacion.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltDenominacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltDenominacion.Estilo = Recursos.FiltroBase.EstiloControl.predeterminado
        Me.uxfltDenominacion.Location = New System.Drawing.Point(7, 64)
        Me.uxfltDenominacion.MargenPanelControles = 10
        Me.uxfltDenominacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltDenominacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltDenominacion.Name = "uxfltDenominacion"
        Me.uxfltDenominacion.NombreParametro = "@Denominacion"
        Me.uxfltDenominacion.Size = New System.Drawing.Size(454, 24)
        Me.uxfltDenominacion.TabIndex = 15
        Me.uxfltDenominacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltDenominacion.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Inicio
        Me.uxfltDenominacion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxfltNivel
        '
        Me.uxfltNivel.AutoCargarDatos = True
        Me.uxfltNivel.BackColor = System.Drawing.Color.Transparent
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
        Me.uxfltNivel.Estilo = Recursos.FiltroBase.EstiloControl.predeterminado
        Me.uxfltNivel.Location = New System.Drawing.Point(477, 41)
        Me.uxfltNivel.MargenPanelControles = -40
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
        Me.uxfltNivel.TabIndex = 16
        Me.uxfltNivel.UsarComboEscribe = True
        '
        'uxfltCodigo
        '
        Me.uxfltCodigo.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCodigo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltCodigo.CheckBox.AutoSize = True
        Me.uxfltCodigo.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCodigo.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltCodigo.CheckBox.Name = "uxchkFiltro"
        Me.uxfltCodigo.CheckBox.Size = New System.Drawing.Size(59, 17)
        Me.uxfltCodigo.CheckBox.TabIndex = 0
        Me.uxfltCodigo.CheckBox.Text = "Codigo"
        Me.uxfltCodigo.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltCodigo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltCodigo.Estilo = Recursos.FiltroBase.EstiloControl.predeterminado
        Me.uxfltCodigo.Location = New System.Drawing.Point(271, 17)
        Me.uxfltCodigo.MargenPanelControles = -40
        Me.uxfltCodigo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltCodigo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltCodigo.Name = "uxfltCodigo"
        Me.uxfltCodigo.NombreParametro = "@Codigo"
        Me.uxfltCodigo.Size = New System.Drawing.Size(190, 24)
        Me.uxfltCodigo.TabIndex = 0
        Me.uxfltCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltCodigo.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Inicio
        Me.uxfltCodigo.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxbtnBuscar
        '
        Me.uxbtnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscar.Location = New System.Drawing.Point(939, 60)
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
        'uxfltTipoAccionFormativa
        '
        Me.uxfltTipoAccionFormativa.AutoCargarDatos = True
        Me.uxfltTipoAccionFormativa.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoAccionFormativa.CheckBox.AutoSize = True
        Me.uxfltTipoAccionFormativa.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoAccionFormativa.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltTipoAccionFormativa.CheckBox.Name = "uxchkFiltro"
        Me.uxfltTipoAccionFormativa.CheckBox.Size = New System.Drawing.Size(143, 17)
        Me.uxfltTipoAccionFormativa.CheckBox.TabIndex = 0
        Me.uxfltTipoAccionFormativa.CheckBox.Text = "Tipo de acción formativa"
        Me.uxfltTipoAccionFormativa.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltTipoAccionFormativa.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltTipoAccionFormativa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltTipoAccionFormativa.Estilo = Recursos.FiltroBase.EstiloControl.predeterminado
        Me.uxfltTipoAccionFormativa.Location = New System.Drawing.Point(7, 17)
        Me.uxfltTipoAccionFormativa.MargenPanelControles = 30
        Me.uxfltTipoAccionFormativa.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltTipoAccionFormativa.MiembroMostrar = "Nombre"
        Me.uxfltTipoAccionFormativa.MiembroValor = "IdTipo"
        Me.uxfltTipoAccionFormativa.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltTipoAccionFormativa.Name = "uxfltTipoAccionFormativa"
        Me.uxfltTipoAccionFormativa.NombreParametro = "@IdTipoAccionFormativa"
        Me.uxfltTipoAccionFormativa.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("IdTipoDefinicion", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "1"))
        Me.uxfltTipoAccionFormativa.ProcSelect = "up_fe_Tipos_Select"
        Me.uxfltTipoAccionFormativa.SeleccionarSiempre = True
        Me.uxfltTipoAccionFormativa.Size = New System.Drawing.Size(250, 24)
        Me.uxfltTipoAccionFormativa.TabIndex = 20
        Me.uxfltTipoAccionFormativa.UsarComboEscribe = True
        '
        'uxfltEstado
        '
        Me.uxfltEstado.AutoCargarDatos = True
        Me.uxfltEstado.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEstado.CheckBox.AutoSize = True
        Me.uxfltEstado.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEstado.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltEstado.CheckBox.Name = "uxchkFiltro"
        Me.uxfltEstado.CheckBox.Size = New System.Drawing.Size(59, 17)
        Me.uxfltEstado.CheckBox.TabIndex = 0
        Me.uxfltEstado.CheckBox.Text = "Estado"
        Me.uxfltEstado.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltEstado.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltEstado.Estilo = Recursos.FiltroBase.EstiloControl.predeterminado
        Me.uxfltEstado.Location = New System.Drawing.Point(7, 41)
        Me.uxfltEstado.MargenPanelControles = 10
        Me.uxfltEstado.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltEstado.MiembroMostrar = "Nombre"
        Me.uxfltEstado.MiembroValor = "IdTipo"
        Me.uxfltEstado.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltEstado.Name = "uxfltEstado"
        Me.uxfltEstado.NombreParametro = "@IdTipoEstado"
        Me.uxfltEstado.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "2"))
        Me.uxfltEstado.ProcSelect = "up_fe_Tipos_Select"
        Me.uxfltEstado.SeleccionarSiempre = True
        Me.uxfltEstado.Size = New System.Drawing.Size(454, 24)
        Me.uxfltEstado.TabIndex = 21
        Me.uxfltEstado.UsarComboEscribe = True
        '
        'uxfltEntidadImpartidora
        '
        Me.uxfltEntidadImpartidora.AutoCargarDatos = True
        Me.uxfltEntidadImpartidora.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEntidadImpartidora.CheckBox.AutoSize = True
        Me.uxfltEntidadImpartidora.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEntidadImpartidora.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltEntidadImpartidora.CheckBox.Name = "uxchkFiltro"
        Me.uxfltEntidadImpartidora.CheckBox.Size = New System.Drawing.Size(119, 17)
        Me.uxfltEntidadImpartidora.CheckBox.TabIndex = 0
        Me.uxfltEntidadImpartidora.CheckBox.Text = "Entidad impartidora"
        Me.uxfltEntidadImpartidora.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltEntidadImpartidora.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltEntidadImpartidora.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltEntidadImpartidora.Estilo = Recursos.FiltroBase.EstiloControl.predeterminado
        Me.uxfltEntidadImpartidora.Location = New System.Drawing.Point(7, 87)
        Me.uxfltEntidadImpartidora.MargenPanelControles = 10
        Me.uxfltEntidadImpartidora.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltEntidadImpartidora.MiembroMostrar = "RazonSocial"
        Me.uxfltEntidadImpartidora.MiembroValor = "IdEntidadImpartidora"
        Me.uxfltEntidadImpartidora.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltEntidadImpartidora.Name = "uxfltEntidadImpartidora"
        Me.uxfltEntidadImpartidora.NombreParametro = "@IdEntidadImpartidora"
        Me.uxfltEntidadImpartidora.ProcSelect = "up_fe_EntidadesImpartidoras_Select"
        Me.uxfltEntidadImpartidora.SeleccionarSiempre = True
        Me.uxfltEntidadImpartidora.Size = New System.Drawing.Size(454, 24)
        Me.uxfltEntidadImpartidora.TabIndex = 22
        Me.uxfltEntidadImpartidora.UsarComboEscribe = True
        '
        'uxfltModalidad
        '
        Me.uxfltModalidad.AutoCargarDatos = True
        Me.uxfltModalidad.BackColor = System.Drawing.Color.Transparent
        Me.uxfltModalidad.CheckBox.AutoSize = True
        Me.uxfltModalidad.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltModalidad.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltModalidad.CheckBox.Name = "uxchkFiltro"
        Me.uxfltModalidad.CheckBox.Size = New System.Drawing.Size(74, 17)
        Me.uxfltModalidad.CheckBox.TabIndex = 0
        Me.uxfltModalidad.CheckBox.Text = "Modalidad"
        Me.uxfltModalidad.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltModalidad.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltModalidad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltModalidad.Estilo = Recursos.FiltroBase.EstiloControl.predeterminado
        Me.uxfltModalidad.Location = New System.Drawing.Point(477, 17)
        Me.uxfltModalidad.MargenPanelControles = -40
        Me.uxfltModalidad.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltModalidad.MiembroMostrar = "Nombre"
        Me.uxfltModalidad.MiembroValor = "IdTipo"
        Me.uxfltModalidad.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltModalidad.Name = "uxfltModalidad"
        Me.uxfltModalidad.NombreParametro = "@IdTipoModalidad"
        Me.uxfltModalidad.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "4"))
        Me.uxfltModalidad.ProcSelect = "up_fe_Tipos_Select"
        Me.uxfltModalidad.SeleccionarSiempre = True
        Me.uxfltModalidad.Size = New System.Drawing.Size(452, 24)
        Me.uxfltModalidad.TabIndex = 23
        Me.uxfltModalidad.UsarComboEscribe = True
        '
        'AccionesFormativasForm
        '
        Me.AbrirFormulariosModificacionConDobleClick = False
        Me.Alto = 300
        Me.Ancho = 300
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonBuscar = Me.uxbtnBuscar
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxToolStripContainer)
        Me.DoubleBuffered = True
        Me.EliminarRegistrosConTeclaDelete = False
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridModoSeleccion = Me.uxgrd
        Me.GridPrincipal = Me.uxgrd
        Me.GroupBoxFiltros = Me.uxgbxFiltros
        Me.InformacionNotificaciones.CampoDescripcionRegistro = Nothing
        Me.InformacionNotificaciones.CampoIdIdentidad = Nothing
        Me.InformacionNotificaciones.CampoIdRegistro = Nothing
        Me.InformacionNotificaciones.CampoIdSociedad = Nothing
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(480, 320)
        Me.Name = "AccionesFormativasForm"
        Me.NombreId = "@IdAccionFormativa"
        Me.NombreIdRegistro = "IdAccionFormativa"
        Me.NombreMostrarModoSeleccion = "Denominacion"
        Me.NombreValorModoSeleccion = "IdAccionFormativa"
        Me.Posicion = New System.Drawing.Point(15, 15)
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_AccionesFormativas_Select"
        Me.ProcUpdate = ""
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Proyecto16"
        Me.Text = "Acciones formativas"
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
    Friend WithEvents uxfltCodigo As Recursos.FiltroText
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
    Friend WithEvents uxColumnEntidadImpartidora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnContenidosElearning As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnContenidosElearningProveedores As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnContenidosElearningCoste As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnLatamTexto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreArchivoFichaAccionWeb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltCatalogoPackPro As Recursos.FiltroCombo
    Friend WithEvents uxfltLatam As Recursos.FiltroCombo
    Friend WithEvents uxfltParaRedAgencias As Recursos.FiltroCombo
    Friend WithEvents uxfltDenominacion As Recursos.FiltroText
    Friend WithEvents uxfltNivel As Recursos.FiltroCombo
    Friend WithEvents uxfltModalidad As Recursos.FiltroCombo
    Friend WithEvents uxfltEntidadImpartidora As Recursos.FiltroCombo
    Friend WithEvents uxfltEstado As Recursos.FiltroCombo
    Friend WithEvents uxfltTipoAccionFormativa As Recursos.FiltroCombo

End Class
