<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IncidenciasForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IncidenciasForm))
        Me.uxToolStripContainer = New System.Windows.Forms.ToolStripContainer
        Me.uxStatusStrip = New System.Windows.Forms.StatusStrip
        Me.uxToolStripStatusLabelFiltro = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxToolStripStatusLabelRegistros = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar
        Me.uxgrd = New System.Windows.Forms.DataGridView
        Me.uxColumnIdIncidencia = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnNumero = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTipo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFecha = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaCorreccion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCodigoAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCodigoCurso = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaInicio = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaFin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnObservaciones = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxgbxFiltros = New System.Windows.Forms.GroupBox
        Me.uxfltCorregida = New Recursos.FiltroCombo
        Me.uxfltTipo = New Recursos.FiltroCombo
        Me.uxfltFechaCorreccion = New Recursos.FiltroDateDesdeHasta
        Me.uxfltNumero = New Recursos.FiltroNumeric
        Me.uxfltFecha = New Recursos.FiltroDateDesdeHasta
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
        Me.uxfltCodigoAccionFormativa = New Recursos.FiltroText
        Me.uxfltCodigoCurso = New Recursos.FiltroText
        Me.uxfltFechaInicio = New Recursos.FiltroDateDesdeHasta
        Me.uxfltFechaFin = New Recursos.FiltroDateDesdeHasta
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
        Me.uxToolStripContainer.ContentPanel.Size = New System.Drawing.Size(1016, 685)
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
        Me.uxStatusStrip.Size = New System.Drawing.Size(1016, 22)
        Me.uxStatusStrip.TabIndex = 0
        '
        'uxToolStripStatusLabelFiltro
        '
        Me.uxToolStripStatusLabelFiltro.AutoToolTip = True
        Me.uxToolStripStatusLabelFiltro.BackColor = System.Drawing.SystemColors.Control
        Me.uxToolStripStatusLabelFiltro.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.uxToolStripStatusLabelFiltro.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedOuter
        Me.uxToolStripStatusLabelFiltro.Name = "uxToolStripStatusLabelFiltro"
        Me.uxToolStripStatusLabelFiltro.Size = New System.Drawing.Size(719, 17)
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
        Me.uxToolStripStatusLabelRegistros.Size = New System.Drawing.Size(180, 17)
        Me.uxToolStripStatusLabelRegistros.Text = "Mostrando 0 registro(s)"
        Me.uxToolStripStatusLabelRegistros.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'uxToolStripProgressBar
        '
        Me.uxToolStripProgressBar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.uxToolStripProgressBar.AutoSize = False
        Me.uxToolStripProgressBar.Name = "uxToolStripProgressBar"
        Me.uxToolStripProgressBar.Size = New System.Drawing.Size(100, 16)
        '
        'uxgrd
        '
        Me.uxgrd.AllowUserToAddRows = False
        Me.uxgrd.AllowUserToDeleteRows = False
        Me.uxgrd.AllowUserToResizeRows = False
        Me.uxgrd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxgrd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxgrd.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdIncidencia, Me.uxColumnNumero, Me.uxColumnTipo, Me.uxColumnFecha, Me.uxColumnFechaCorreccion, Me.uxColumnCodigoAccionFormativa, Me.uxColumnCodigoCurso, Me.uxColumnFechaInicio, Me.uxColumnFechaFin, Me.uxColumnObservaciones})
        Me.uxgrd.ContextMenuStrip = Me.uxMenuGrid
        Me.uxgrd.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrd.Location = New System.Drawing.Point(3, 128)
        Me.uxgrd.Name = "uxgrd"
        Me.uxgrd.ReadOnly = True
        Me.uxgrd.Size = New System.Drawing.Size(1006, 552)
        Me.uxgrd.TabIndex = 1
        '
        'uxColumnIdIncidencia
        '
        Me.uxColumnIdIncidencia.DataPropertyName = "IdIncidencia"
        Me.uxColumnIdIncidencia.HeaderText = "IdIncidencia"
        Me.uxColumnIdIncidencia.Name = "uxColumnIdIncidencia"
        Me.uxColumnIdIncidencia.ReadOnly = True
        Me.uxColumnIdIncidencia.Visible = False
        '
        'uxColumnNumero
        '
        Me.uxColumnNumero.DataPropertyName = "Numero"
        Me.uxColumnNumero.HeaderText = "Número"
        Me.uxColumnNumero.Name = "uxColumnNumero"
        Me.uxColumnNumero.ReadOnly = True
        '
        'uxColumnTipo
        '
        Me.uxColumnTipo.DataPropertyName = "Tipo"
        Me.uxColumnTipo.HeaderText = "Tipo"
        Me.uxColumnTipo.Name = "uxColumnTipo"
        Me.uxColumnTipo.ReadOnly = True
        '
        'uxColumnFecha
        '
        Me.uxColumnFecha.DataPropertyName = "Fecha"
        Me.uxColumnFecha.HeaderText = "Fecha"
        Me.uxColumnFecha.Name = "uxColumnFecha"
        Me.uxColumnFecha.ReadOnly = True
        '
        'uxColumnFechaCorreccion
        '
        Me.uxColumnFechaCorreccion.DataPropertyName = "FechaCorreccion"
        Me.uxColumnFechaCorreccion.HeaderText = "F. corrección"
        Me.uxColumnFechaCorreccion.Name = "uxColumnFechaCorreccion"
        Me.uxColumnFechaCorreccion.ReadOnly = True
        '
        'uxColumnCodigoAccionFormativa
        '
        Me.uxColumnCodigoAccionFormativa.DataPropertyName = "CodigoAccionFormativa"
        Me.uxColumnCodigoAccionFormativa.HeaderText = "C. acción"
        Me.uxColumnCodigoAccionFormativa.Name = "uxColumnCodigoAccionFormativa"
        Me.uxColumnCodigoAccionFormativa.ReadOnly = True
        '
        'uxColumnCodigoCurso
        '
        Me.uxColumnCodigoCurso.DataPropertyName = "CodigoCurso"
        Me.uxColumnCodigoCurso.HeaderText = "C. curso"
        Me.uxColumnCodigoCurso.Name = "uxColumnCodigoCurso"
        Me.uxColumnCodigoCurso.ReadOnly = True
        '
        'uxColumnFechaInicio
        '
        Me.uxColumnFechaInicio.DataPropertyName = "FechaInicio"
        Me.uxColumnFechaInicio.HeaderText = "F. inicio"
        Me.uxColumnFechaInicio.Name = "uxColumnFechaInicio"
        Me.uxColumnFechaInicio.ReadOnly = True
        '
        'uxColumnFechaFin
        '
        Me.uxColumnFechaFin.DataPropertyName = "FechaFin"
        Me.uxColumnFechaFin.HeaderText = "F. fin"
        Me.uxColumnFechaFin.Name = "uxColumnFechaFin"
        Me.uxColumnFechaFin.ReadOnly = True
        '
        'uxColumnObservaciones
        '
        Me.uxColumnObservaciones.DataPropertyName = "Observaciones"
        Me.uxColumnObservaciones.HeaderText = "Observaciones"
        Me.uxColumnObservaciones.Name = "uxColumnObservaciones"
        Me.uxColumnObservaciones.ReadOnly = True
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.Grid = Me.uxgrd
        Me.uxMenuGrid.IntegrarMenuAcciones = True
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(199, 264)
        '
        'uxgbxFiltros
        '
        Me.uxgbxFiltros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxFiltros.BackColor = System.Drawing.SystemColors.Control
        Me.uxgbxFiltros.Controls.Add(Me.uxfltFechaFin)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltFechaInicio)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltCodigoCurso)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltCodigoAccionFormativa)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltCorregida)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltTipo)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltFechaCorreccion)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltNumero)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltFecha)
        Me.uxgbxFiltros.Controls.Add(Me.uxbtnBuscar)
        Me.uxgbxFiltros.Location = New System.Drawing.Point(3, 3)
        Me.uxgbxFiltros.Name = "uxgbxFiltros"
        Me.uxgbxFiltros.Size = New System.Drawing.Size(1006, 119)
        Me.uxgbxFiltros.TabIndex = 0
        Me.uxgbxFiltros.TabStop = False
        '
        'uxfltCorregida
        '
        Me.uxfltCorregida.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCorregida.CargarConSiNo = True
        Me.uxfltCorregida.CheckBox.AutoSize = True
        Me.uxfltCorregida.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCorregida.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltCorregida.CheckBox.Name = "uxchkFiltro"
        Me.uxfltCorregida.CheckBox.Size = New System.Drawing.Size(73, 17)
        Me.uxfltCorregida.CheckBox.TabIndex = 0
        Me.uxfltCorregida.CheckBox.Text = "Corregida"
        Me.uxfltCorregida.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltCorregida.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltCorregida.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltCorregida.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltCorregida.Location = New System.Drawing.Point(278, 65)
        Me.uxfltCorregida.MargenPanelControles = -10
        Me.uxfltCorregida.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltCorregida.MiembroMostrar = Nothing
        Me.uxfltCorregida.MiembroValor = Nothing
        Me.uxfltCorregida.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltCorregida.Name = "uxfltCorregida"
        Me.uxfltCorregida.NombreParametro = "@Corregida"
        Me.uxfltCorregida.ProcSelect = Nothing
        Me.uxfltCorregida.Size = New System.Drawing.Size(145, 24)
        Me.uxfltCorregida.TabIndex = 4
        '
        'uxfltTipo
        '
        Me.uxfltTipo.AutoCargarDatos = True
        Me.uxfltTipo.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipo.CheckBox.AutoSize = True
        Me.uxfltTipo.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipo.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltTipo.CheckBox.Name = "uxchkFiltro"
        Me.uxfltTipo.CheckBox.Size = New System.Drawing.Size(46, 17)
        Me.uxfltTipo.CheckBox.TabIndex = 0
        Me.uxfltTipo.CheckBox.Text = "Tipo"
        Me.uxfltTipo.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltTipo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltTipo.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltTipo.Location = New System.Drawing.Point(7, 41)
        Me.uxfltTipo.MargenPanelControles = -40
        Me.uxfltTipo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltTipo.MiembroMostrar = "Nombre"
        Me.uxfltTipo.MiembroValor = "IdTipo"
        Me.uxfltTipo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltTipo.Name = "uxfltTipo"
        Me.uxfltTipo.NombreParametro = "@IdTipo"
        Me.uxfltTipo.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "63"))
        Me.uxfltTipo.ProcSelect = "up_fe_Tipos_Select"
        Me.uxfltTipo.Size = New System.Drawing.Size(250, 24)
        Me.uxfltTipo.TabIndex = 1
        '
        'uxfltFechaCorreccion
        '
        Me.uxfltFechaCorreccion.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaCorreccion.CheckBox.AutoSize = True
        Me.uxfltFechaCorreccion.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaCorreccion.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltFechaCorreccion.CheckBox.Name = "uxchkFiltro"
        Me.uxfltFechaCorreccion.CheckBox.Size = New System.Drawing.Size(103, 17)
        Me.uxfltFechaCorreccion.CheckBox.TabIndex = 0
        Me.uxfltFechaCorreccion.CheckBox.Text = "F. corrección de"
        Me.uxfltFechaCorreccion.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltFechaCorreccion.ColorFocoDesde = System.Drawing.Color.LightCyan
        Me.uxfltFechaCorreccion.ColorFocoHasta = System.Drawing.Color.LightCyan
        Me.uxfltFechaCorreccion.DiaInicialDesde = Recursos.DateTimePickerI.TipoDiaInicial.MesActual
        Me.uxfltFechaCorreccion.DiaInicialHasta = Recursos.DateTimePickerI.TipoDiaInicial.MesActual
        Me.uxfltFechaCorreccion.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltFechaCorreccion.FormatDesde = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaCorreccion.FormatHasta = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaCorreccion.Location = New System.Drawing.Point(278, 41)
        Me.uxfltFechaCorreccion.MargenPanelControles = -10
        Me.uxfltFechaCorreccion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltFechaCorreccion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltFechaCorreccion.Name = "uxfltFechaCorreccion"
        Me.uxfltFechaCorreccion.NombreParametroDesde = "@FechaCorreccionDesde"
        Me.uxfltFechaCorreccion.NombreParametroHasta = "@FechaCorreccionHasta"
        Me.uxfltFechaCorreccion.Size = New System.Drawing.Size(308, 24)
        Me.uxfltFechaCorreccion.TabIndex = 3
        '
        'uxfltNumero
        '
        Me.uxfltNumero.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNumero.CheckBox.AutoSize = True
        Me.uxfltNumero.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNumero.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltNumero.CheckBox.Name = "uxchkFiltro"
        Me.uxfltNumero.CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.uxfltNumero.CheckBox.TabIndex = 0
        Me.uxfltNumero.CheckBox.Text = "Número"
        Me.uxfltNumero.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltNumero.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltNumero.DecimalPlaces = 0
        Me.uxfltNumero.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltNumero.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxfltNumero.Location = New System.Drawing.Point(7, 17)
        Me.uxfltNumero.MargenPanelControles = -40
        Me.uxfltNumero.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltNumero.Maximum = New Decimal(New Integer() {1874919423, 2328306, 0, 0})
        Me.uxfltNumero.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxfltNumero.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltNumero.Name = "uxfltNumero"
        Me.uxfltNumero.NombreParametro = "@Numero"
        Me.uxfltNumero.Size = New System.Drawing.Size(169, 24)
        Me.uxfltNumero.TabIndex = 0
        Me.uxfltNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxfltNumero.ThousandsSeparator = False
        Me.uxfltNumero.TipoComparacion = CType(1, Recursos.Comun.ControlUX.CadenaArgs)
        Me.uxfltNumero.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxfltFecha
        '
        Me.uxfltFecha.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFecha.CheckBox.AutoSize = True
        Me.uxfltFecha.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFecha.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltFecha.CheckBox.Name = "uxchkFiltro"
        Me.uxfltFecha.CheckBox.Size = New System.Drawing.Size(72, 17)
        Me.uxfltFecha.CheckBox.TabIndex = 0
        Me.uxfltFecha.CheckBox.Text = "F. alta de"
        Me.uxfltFecha.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltFecha.ColorFocoDesde = System.Drawing.Color.LightCyan
        Me.uxfltFecha.ColorFocoHasta = System.Drawing.Color.LightCyan
        Me.uxfltFecha.DiaInicialDesde = Recursos.DateTimePickerI.TipoDiaInicial.MesActual
        Me.uxfltFecha.DiaInicialHasta = Recursos.DateTimePickerI.TipoDiaInicial.MesActual
        Me.uxfltFecha.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltFecha.FormatDesde = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFecha.FormatHasta = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFecha.Location = New System.Drawing.Point(278, 17)
        Me.uxfltFecha.MargenPanelControles = -10
        Me.uxfltFecha.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltFecha.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltFecha.Name = "uxfltFecha"
        Me.uxfltFecha.NombreParametroDesde = "@FechaDesde"
        Me.uxfltFecha.NombreParametroHasta = "@FechaHasta"
        Me.uxfltFecha.Size = New System.Drawing.Size(308, 24)
        Me.uxfltFecha.TabIndex = 2
        '
        'uxbtnBuscar
        '
        Me.uxbtnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscar.Location = New System.Drawing.Point(940, 58)
        Me.uxbtnBuscar.Name = "uxbtnBuscar"
        Me.uxbtnBuscar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uxbtnBuscar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscar.TabIndex = 9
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
        'uxfltCodigoAccionFormativa
        '
        Me.uxfltCodigoAccionFormativa.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCodigoAccionFormativa.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltCodigoAccionFormativa.CheckBox.AutoSize = True
        Me.uxfltCodigoAccionFormativa.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCodigoAccionFormativa.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltCodigoAccionFormativa.CheckBox.Name = "uxchkFiltro"
        Me.uxfltCodigoAccionFormativa.CheckBox.Size = New System.Drawing.Size(70, 17)
        Me.uxfltCodigoAccionFormativa.CheckBox.TabIndex = 0
        Me.uxfltCodigoAccionFormativa.CheckBox.Text = "C. acción"
        Me.uxfltCodigoAccionFormativa.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltCodigoAccionFormativa.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltCodigoAccionFormativa.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltCodigoAccionFormativa.Location = New System.Drawing.Point(609, 17)
        Me.uxfltCodigoAccionFormativa.MargenPanelControles = -40
        Me.uxfltCodigoAccionFormativa.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltCodigoAccionFormativa.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltCodigoAccionFormativa.Name = "uxfltCodigoAccionFormativa"
        Me.uxfltCodigoAccionFormativa.NombreParametro = "@CodigoAccionFormativa"
        Me.uxfltCodigoAccionFormativa.Size = New System.Drawing.Size(141, 24)
        Me.uxfltCodigoAccionFormativa.TabIndex = 5
        Me.uxfltCodigoAccionFormativa.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltCodigoAccionFormativa.TipoComparacion = CType(1, Recursos.Comun.ControlUX.CadenaArgs)
        Me.uxfltCodigoAccionFormativa.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Ninguno
        '
        'uxfltCodigoCurso
        '
        Me.uxfltCodigoCurso.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCodigoCurso.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltCodigoCurso.CheckBox.AutoSize = True
        Me.uxfltCodigoCurso.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCodigoCurso.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltCodigoCurso.CheckBox.Name = "uxchkFiltro"
        Me.uxfltCodigoCurso.CheckBox.Size = New System.Drawing.Size(66, 17)
        Me.uxfltCodigoCurso.CheckBox.TabIndex = 0
        Me.uxfltCodigoCurso.CheckBox.Text = "C. curso"
        Me.uxfltCodigoCurso.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltCodigoCurso.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltCodigoCurso.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltCodigoCurso.Location = New System.Drawing.Point(609, 41)
        Me.uxfltCodigoCurso.MargenPanelControles = -40
        Me.uxfltCodigoCurso.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltCodigoCurso.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltCodigoCurso.Name = "uxfltCodigoCurso"
        Me.uxfltCodigoCurso.NombreParametro = "@CodigoCurso"
        Me.uxfltCodigoCurso.Size = New System.Drawing.Size(141, 24)
        Me.uxfltCodigoCurso.TabIndex = 6
        Me.uxfltCodigoCurso.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltCodigoCurso.TipoComparacion = CType(1, Recursos.Comun.ControlUX.CadenaArgs)
        Me.uxfltCodigoCurso.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Ninguno
        '
        'uxfltFechaInicio
        '
        Me.uxfltFechaInicio.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaInicio.CheckBox.AutoSize = True
        Me.uxfltFechaInicio.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaInicio.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltFechaInicio.CheckBox.Name = "uxchkFiltro"
        Me.uxfltFechaInicio.CheckBox.Size = New System.Drawing.Size(62, 17)
        Me.uxfltFechaInicio.CheckBox.TabIndex = 0
        Me.uxfltFechaInicio.CheckBox.Text = "F. inicio"
        Me.uxfltFechaInicio.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltFechaInicio.ColorFocoDesde = System.Drawing.Color.LightCyan
        Me.uxfltFechaInicio.ColorFocoHasta = System.Drawing.Color.LightCyan
        Me.uxfltFechaInicio.DiaInicialDesde = Recursos.DateTimePickerI.TipoDiaInicial.MesActual
        Me.uxfltFechaInicio.DiaInicialHasta = Recursos.DateTimePickerI.TipoDiaInicial.MesActual
        Me.uxfltFechaInicio.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltFechaInicio.FormatDesde = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaInicio.FormatHasta = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaInicio.Location = New System.Drawing.Point(609, 65)
        Me.uxfltFechaInicio.MargenPanelControles = -40
        Me.uxfltFechaInicio.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltFechaInicio.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltFechaInicio.Name = "uxfltFechaInicio"
        Me.uxfltFechaInicio.NombreParametroDesde = "@FechaInicioDesde"
        Me.uxfltFechaInicio.NombreParametroHasta = "@FechaInicioHasta"
        Me.uxfltFechaInicio.Size = New System.Drawing.Size(278, 24)
        Me.uxfltFechaInicio.TabIndex = 7
        '
        'uxfltFechaFin
        '
        Me.uxfltFechaFin.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaFin.CheckBox.AutoSize = True
        Me.uxfltFechaFin.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaFin.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltFechaFin.CheckBox.Name = "uxchkFiltro"
        Me.uxfltFechaFin.CheckBox.Size = New System.Drawing.Size(51, 17)
        Me.uxfltFechaFin.CheckBox.TabIndex = 0
        Me.uxfltFechaFin.CheckBox.Text = "F. fin"
        Me.uxfltFechaFin.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltFechaFin.ColorFocoDesde = System.Drawing.Color.LightCyan
        Me.uxfltFechaFin.ColorFocoHasta = System.Drawing.Color.LightCyan
        Me.uxfltFechaFin.DiaInicialDesde = Recursos.DateTimePickerI.TipoDiaInicial.MesActual
        Me.uxfltFechaFin.DiaInicialHasta = Recursos.DateTimePickerI.TipoDiaInicial.MesActual
        Me.uxfltFechaFin.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltFechaFin.FormatDesde = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaFin.FormatHasta = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaFin.Location = New System.Drawing.Point(609, 89)
        Me.uxfltFechaFin.MargenPanelControles = -40
        Me.uxfltFechaFin.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltFechaFin.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltFechaFin.Name = "uxfltFechaFin"
        Me.uxfltFechaFin.NombreParametroDesde = "@FechaFinDesde"
        Me.uxfltFechaFin.NombreParametroHasta = "@FechaFinHasta"
        Me.uxfltFechaFin.Size = New System.Drawing.Size(278, 24)
        Me.uxfltFechaFin.TabIndex = 8
        '
        'IncidenciasForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonBuscar = Me.uxbtnBuscar
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxToolStripContainer)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridPrincipal = Me.uxgrd
        Me.GroupBoxFiltros = Me.uxgbxFiltros
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(480, 320)
        Me.Name = "IncidenciasForm"
        Me.NombreId = "@IdIncidencia"
        Me.NombreIdRegistro = "IdIncidencia"
        Me.ProcDelete = "up_fe_Incidencias_Delete"
        Me.ProcInsert = "up_fe_Incidencias_Insert"
        Me.ProcSelect = "up_fe_Incidencias_Select"
        Me.ProcUpdate = "up_fe_Incidencias_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "AtencionVerde16"
        Me.Text = "Incidencias"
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
    Friend WithEvents uxfltFecha As Recursos.FiltroDateDesdeHasta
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
    Friend WithEvents uxfltNumero As Recursos.FiltroNumeric
    Friend WithEvents uxfltFechaCorreccion As Recursos.FiltroDateDesdeHasta
    Friend WithEvents uxfltTipo As Recursos.FiltroCombo
    Friend WithEvents uxfltCorregida As Recursos.FiltroCombo
    Friend WithEvents uxColumnIdIncidencia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumero As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaCorreccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoAccionFormativa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoCurso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaInicio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaFin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnObservaciones As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltFechaFin As Recursos.FiltroDateDesdeHasta
    Friend WithEvents uxfltFechaInicio As Recursos.FiltroDateDesdeHasta
    Friend WithEvents uxfltCodigoCurso As Recursos.FiltroText
    Friend WithEvents uxfltCodigoAccionFormativa As Recursos.FiltroText
End Class
