<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AlumnosForm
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
        Me.components = New System.ComponentModel.Container()
        Dim CustomTableRow1 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim CustomTableRow2 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim CustomTableRow3 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim CustomTableRow4 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AlumnosForm))
        Me.uxToolStripContainer = New System.Windows.Forms.ToolStripContainer()
        Me.uxStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.uxToolStripStatusLabelFiltro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.uxToolStripStatusLabelRegistros = New System.Windows.Forms.ToolStripStatusLabel()
        Me.uxToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.uxgrd = New System.Windows.Forms.DataGridView()
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxgbxFiltros = New System.Windows.Forms.GroupBox()
        Me.uxtxtEmail = New Recursos.FiltroText()
        Me.uxfltProvincia = New Recursos.FiltroCombo()
        Me.uxfltFechaNacimiento = New Recursos.FiltroDateDesdeHasta()
        Me.uxfltDocumento = New Recursos.FiltroText()
        Me.uxfltTipoDocumento = New Recursos.FiltroCombo()
        Me.uxfltApellidos2 = New Recursos.FiltroText()
        Me.uxfltApellido1 = New Recursos.FiltroText()
        Me.uxfltNombre = New Recursos.FiltroText()
        Me.uxbtnBuscar = New System.Windows.Forms.Button()
        Me.uxToolStripDatos = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripButtonFiltrar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonBuscar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripGeneral = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripButtonNuevo = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonVer = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonModificar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonEliminar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.uxToolStripButtonSalir = New System.Windows.Forms.ToolStripButton()
        Me.uxColumnIdAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnApellidos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnApellidos2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoNif = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoDocumento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNif = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNuss = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaNac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnSexo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTelefono = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEmail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnBloqueado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEstaBloqueado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDireccion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNumeroCasa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPoblacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodProvincia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnProvincia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdVirtualiaAlu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnUsuarioWeb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxToolStripContainer.BottomToolStripPanel.SuspendLayout
        Me.uxToolStripContainer.ContentPanel.SuspendLayout
        Me.uxToolStripContainer.TopToolStripPanel.SuspendLayout
        Me.uxToolStripContainer.SuspendLayout
        Me.uxStatusStrip.SuspendLayout
        CType(Me.uxgrd,System.ComponentModel.ISupportInitialize).BeginInit
        Me.uxgbxFiltros.SuspendLayout
        Me.uxToolStripDatos.SuspendLayout
        Me.uxToolStripGeneral.SuspendLayout
        Me.SuspendLayout
        '
        'uxToolStripContainer
        '
        '
        'uxToolStripContainer.BottomToolStripPanel
        '
        Me.uxToolStripContainer.BottomToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146,Byte),Integer), CType(CType(173,Byte),Integer), CType(CType(216,Byte),Integer))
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
        Me.uxToolStripContainer.LeftToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146,Byte),Integer), CType(CType(173,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.uxToolStripContainer.LeftToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripContainer.LeftToolStripPanelVisible = false
        Me.uxToolStripContainer.Location = New System.Drawing.Point(0, 0)
        Me.uxToolStripContainer.Name = "uxToolStripContainer"
        '
        'uxToolStripContainer.RightToolStripPanel
        '
        Me.uxToolStripContainer.RightToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146,Byte),Integer), CType(CType(173,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.uxToolStripContainer.RightToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripContainer.RightToolStripPanelVisible = false
        Me.uxToolStripContainer.Size = New System.Drawing.Size(1016, 734)
        Me.uxToolStripContainer.TabIndex = 0
        Me.uxToolStripContainer.Text = "ToolStripContainer1"
        '
        'uxToolStripContainer.TopToolStripPanel
        '
        Me.uxToolStripContainer.TopToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146,Byte),Integer), CType(CType(173,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.uxToolStripContainer.TopToolStripPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripDatos)
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripGeneral)
        Me.uxToolStripContainer.TopToolStripPanel.MaximumSize = New System.Drawing.Size(0, 55)
        Me.uxToolStripContainer.TopToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'uxStatusStrip
        '
        Me.uxStatusStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.uxStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripStatusLabelFiltro, Me.uxToolStripStatusLabelRegistros, Me.uxToolStripProgressBar})
        Me.uxStatusStrip.Location = New System.Drawing.Point(0, 0)
        Me.uxStatusStrip.Name = "uxStatusStrip"
        Me.uxStatusStrip.ShowItemToolTips = true
        Me.uxStatusStrip.Size = New System.Drawing.Size(1016, 24)
        Me.uxStatusStrip.TabIndex = 0
        '
        'uxToolStripStatusLabelFiltro
        '
        Me.uxToolStripStatusLabelFiltro.AutoToolTip = true
        Me.uxToolStripStatusLabelFiltro.BackColor = System.Drawing.SystemColors.Control
        Me.uxToolStripStatusLabelFiltro.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.uxToolStripStatusLabelFiltro.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedOuter
        Me.uxToolStripStatusLabelFiltro.Name = "uxToolStripStatusLabelFiltro"
        Me.uxToolStripStatusLabelFiltro.Size = New System.Drawing.Size(719, 19)
        Me.uxToolStripStatusLabelFiltro.Spring = true
        Me.uxToolStripStatusLabelFiltro.Text = "Sin filtro"
        Me.uxToolStripStatusLabelFiltro.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'uxToolStripStatusLabelRegistros
        '
        Me.uxToolStripStatusLabelRegistros.AutoSize = false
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
        Me.uxToolStripProgressBar.AutoSize = false
        Me.uxToolStripProgressBar.Name = "uxToolStripProgressBar"
        Me.uxToolStripProgressBar.Size = New System.Drawing.Size(100, 18)
        '
        'uxgrd
        '
        Me.uxgrd.AllowUserToAddRows = false
        Me.uxgrd.AllowUserToDeleteRows = false
        Me.uxgrd.AllowUserToResizeRows = false
        Me.uxgrd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.uxgrd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxgrd.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(184,Byte),Integer))
        Me.uxgrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdAlumno, Me.uxColumnApellidos, Me.uxColumnApellidos2, Me.uxColumnNombre, Me.uxColumnTipoNif, Me.uxColumnTipoDocumento, Me.uxColumnNif, Me.uxColumnNuss, Me.uxColumnFechaNac, Me.uxColumnSexo, Me.uxColumnTelefono, Me.uxColumnEmail, Me.uxColumnBloqueado, Me.uxColumnEstaBloqueado, Me.uxColumnDireccion, Me.uxColumnNumeroCasa, Me.uxColumnCP, Me.uxColumnPoblacion, Me.uxColumnCodProvincia, Me.uxColumnProvincia, Me.uxColumnIdVirtualiaAlu, Me.uxColumnUsuarioWeb})
        Me.uxgrd.ContextMenuStrip = Me.uxMenuGrid
        Me.uxgrd.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrd.Location = New System.Drawing.Point(3, 148)
        Me.uxgrd.Name = "uxgrd"
        Me.uxgrd.ReadOnly = true
        Me.uxgrd.Size = New System.Drawing.Size(1006, 528)
        Me.uxgrd.TabIndex = 1
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = false
        Me.uxMenuGrid.DataTableTodo = Nothing
        Me.uxMenuGrid.Grid = Me.uxgrd
        Me.uxMenuGrid.IntegrarMenuAcciones = true
        Me.uxMenuGrid.ModificandoDataSource = false
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(186, 230)
        '
        'uxgbxFiltros
        '
        Me.uxgbxFiltros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.uxgbxFiltros.BackColor = System.Drawing.SystemColors.Control
        Me.uxgbxFiltros.Controls.Add(Me.uxtxtEmail)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltProvincia)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltFechaNacimiento)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltDocumento)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltTipoDocumento)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltApellidos2)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltApellido1)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltNombre)
        Me.uxgbxFiltros.Controls.Add(Me.uxbtnBuscar)
        Me.uxgbxFiltros.Location = New System.Drawing.Point(3, 3)
        Me.uxgbxFiltros.Name = "uxgbxFiltros"
        Me.uxgbxFiltros.Size = New System.Drawing.Size(1006, 139)
        Me.uxgbxFiltros.TabIndex = 0
        Me.uxgbxFiltros.TabStop = false
        '
        'uxtxtEmail
        '
        Me.uxtxtEmail.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEmail.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtEmail.CheckBox.AutoSize = true
        Me.uxtxtEmail.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEmail.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtEmail.CheckBox.Name = "uxchkFiltro"
        Me.uxtxtEmail.CheckBox.Size = New System.Drawing.Size(50, 17)
        Me.uxtxtEmail.CheckBox.TabIndex = 0
        Me.uxtxtEmail.CheckBox.Text = "Email"
        Me.uxtxtEmail.CheckBox.UseVisualStyleBackColor = false
        Me.uxtxtEmail.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtEmail.Estilo = Recursos.FiltroBase.EstiloControl.ConCheckBox
        Me.uxtxtEmail.Location = New System.Drawing.Point(603, 41)
        Me.uxtxtEmail.MargenPanelControles = -40
        Me.uxtxtEmail.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtEmail.MaxLength = 50
        Me.uxtxtEmail.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtEmail.Name = "uxtxtEmail"
        Me.uxtxtEmail.NombreParametro = "@Email"
        Me.uxtxtEmail.Size = New System.Drawing.Size(250, 24)
        Me.uxtxtEmail.TabIndex = 7
        Me.uxtxtEmail.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtEmail.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.ContieneTodoIgual
        Me.uxtxtEmail.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxfltProvincia
        '
        Me.uxfltProvincia.AutoCargarDatos = true
        Me.uxfltProvincia.BackColor = System.Drawing.Color.Transparent
        Me.uxfltProvincia.CheckBox.AutoSize = true
        Me.uxfltProvincia.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltProvincia.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltProvincia.CheckBox.Name = "uxchkFiltro"
        Me.uxfltProvincia.CheckBox.Size = New System.Drawing.Size(69, 17)
        Me.uxfltProvincia.CheckBox.TabIndex = 0
        Me.uxfltProvincia.CheckBox.Text = "Provincia"
        Me.uxfltProvincia.CheckBox.UseVisualStyleBackColor = false
        Me.uxfltProvincia.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltProvincia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltProvincia.Estilo = Recursos.FiltroBase.EstiloControl.ConCheckBox
        Me.uxfltProvincia.Location = New System.Drawing.Point(603, 17)
        Me.uxfltProvincia.MargenPanelControles = -40
        Me.uxfltProvincia.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltProvincia.MiembroMostrar = "NombrePro"
        Me.uxfltProvincia.MiembroValor = "IdProvincia"
        Me.uxfltProvincia.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltProvincia.Name = "uxfltProvincia"
        Me.uxfltProvincia.NombreParametro = "@IdProvincia"
        Me.uxfltProvincia.ProcSelect = "up_fx_Provincias_Select"
        Me.uxfltProvincia.SeleccionarSiempre = true
        Me.uxfltProvincia.Size = New System.Drawing.Size(250, 24)
        Me.uxfltProvincia.TabIndex = 6
        Me.uxfltProvincia.UsarComboEscribe = true
        '
        'uxfltFechaNacimiento
        '
        Me.uxfltFechaNacimiento.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaNacimiento.CheckBox.AutoSize = true
        Me.uxfltFechaNacimiento.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaNacimiento.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltFechaNacimiento.CheckBox.Name = "uxchkFiltro"
        Me.uxfltFechaNacimiento.CheckBox.Size = New System.Drawing.Size(90, 17)
        Me.uxfltFechaNacimiento.CheckBox.TabIndex = 0
        Me.uxfltFechaNacimiento.CheckBox.Text = "F. nacimiento"
        Me.uxfltFechaNacimiento.CheckBox.UseVisualStyleBackColor = false
        Me.uxfltFechaNacimiento.ColorFocoDesde = System.Drawing.Color.LightCyan
        Me.uxfltFechaNacimiento.ColorFocoHasta = System.Drawing.Color.LightCyan
        Me.uxfltFechaNacimiento.DiaInicialDesde = Recursos.DateTimePickerI.TipoDiaInicial.Ninguno
        Me.uxfltFechaNacimiento.DiaInicialHasta = Recursos.DateTimePickerI.TipoDiaInicial.Ninguno
        Me.uxfltFechaNacimiento.Estilo = Recursos.FiltroBase.EstiloControl.ConCheckBox
        Me.uxfltFechaNacimiento.FormatDesde = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaNacimiento.FormatHasta = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaNacimiento.Location = New System.Drawing.Point(260, 65)
        Me.uxfltFechaNacimiento.MargenPanelControles = -20
        Me.uxfltFechaNacimiento.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltFechaNacimiento.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltFechaNacimiento.Name = "uxfltFechaNacimiento"
        Me.uxfltFechaNacimiento.NombreParametroDesde = "@FechaNacimientoDesde"
        Me.uxfltFechaNacimiento.NombreParametroHasta = "@FechaNacimientoHasta"
        Me.uxfltFechaNacimiento.Size = New System.Drawing.Size(318, 24)
        Me.uxfltFechaNacimiento.TabIndex = 5
        '
        'uxfltDocumento
        '
        Me.uxfltDocumento.BackColor = System.Drawing.Color.Transparent
        Me.uxfltDocumento.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltDocumento.CheckBox.AutoSize = true
        Me.uxfltDocumento.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltDocumento.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltDocumento.CheckBox.Name = "uxchkFiltro"
        Me.uxfltDocumento.CheckBox.Size = New System.Drawing.Size(80, 17)
        Me.uxfltDocumento.CheckBox.TabIndex = 0
        Me.uxfltDocumento.CheckBox.Text = "Documento"
        Me.uxfltDocumento.CheckBox.UseVisualStyleBackColor = false
        Me.uxfltDocumento.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltDocumento.Estilo = Recursos.FiltroBase.EstiloControl.ConCheckBox
        Me.uxfltDocumento.Location = New System.Drawing.Point(260, 41)
        Me.uxfltDocumento.MargenPanelControles = -20
        Me.uxfltDocumento.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltDocumento.MaxLength = 11
        Me.uxfltDocumento.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltDocumento.Name = "uxfltDocumento"
        Me.uxfltDocumento.NombreParametro = "@Documento"
        Me.uxfltDocumento.Size = New System.Drawing.Size(301, 24)
        Me.uxfltDocumento.TabIndex = 4
        Me.uxfltDocumento.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltDocumento.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.ContieneTodoIgual
        Me.uxfltDocumento.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxfltTipoDocumento
        '
        Me.uxfltTipoDocumento.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoDocumento.CheckBox.AutoSize = true
        Me.uxfltTipoDocumento.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoDocumento.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltTipoDocumento.CheckBox.Name = "uxchkFiltro"
        Me.uxfltTipoDocumento.CheckBox.Size = New System.Drawing.Size(70, 17)
        Me.uxfltTipoDocumento.CheckBox.TabIndex = 0
        Me.uxfltTipoDocumento.CheckBox.Text = "Tipo doc."
        Me.uxfltTipoDocumento.CheckBox.UseVisualStyleBackColor = false
        Me.uxfltTipoDocumento.ColorFoco = System.Drawing.Color.LightCyan
        CustomTableRow1.Nombre = "N.I.F."
        CustomTableRow1.Valor = CType(0,Short)
        CustomTableRow2.Nombre = "Número pasaporte"
        CustomTableRow2.Valor = CType(1,Short)
        CustomTableRow3.Nombre = "Tarjeta de residencia"
        CustomTableRow3.Valor = CType(2,Short)
        CustomTableRow4.Nombre = "Otros"
        CustomTableRow4.Valor = CType(3,Short)
        Me.uxfltTipoDocumento.CustomTable.Add(CustomTableRow1)
        Me.uxfltTipoDocumento.CustomTable.Add(CustomTableRow2)
        Me.uxfltTipoDocumento.CustomTable.Add(CustomTableRow3)
        Me.uxfltTipoDocumento.CustomTable.Add(CustomTableRow4)
        Me.uxfltTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltTipoDocumento.Estilo = Recursos.FiltroBase.EstiloControl.ConCheckBox
        Me.uxfltTipoDocumento.Location = New System.Drawing.Point(260, 17)
        Me.uxfltTipoDocumento.MargenPanelControles = -20
        Me.uxfltTipoDocumento.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltTipoDocumento.MiembroMostrar = Nothing
        Me.uxfltTipoDocumento.MiembroValor = Nothing
        Me.uxfltTipoDocumento.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltTipoDocumento.Name = "uxfltTipoDocumento"
        Me.uxfltTipoDocumento.NombreParametro = "@IdTipoDocumento"
        Me.uxfltTipoDocumento.ProcSelect = Nothing
        Me.uxfltTipoDocumento.SeleccionarSiempre = true
        Me.uxfltTipoDocumento.Size = New System.Drawing.Size(301, 24)
        Me.uxfltTipoDocumento.TabIndex = 3
        Me.uxfltTipoDocumento.UsarComboEscribe = true
        Me.uxfltTipoDocumento.UsarCustomTable = true
        '
        'uxfltApellidos2
        '
        Me.uxfltApellidos2.BackColor = System.Drawing.Color.Transparent
        Me.uxfltApellidos2.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltApellidos2.CheckBox.AutoSize = true
        Me.uxfltApellidos2.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltApellidos2.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltApellidos2.CheckBox.Name = "uxchkFiltro"
        Me.uxfltApellidos2.CheckBox.Size = New System.Drawing.Size(76, 17)
        Me.uxfltApellidos2.CheckBox.TabIndex = 0
        Me.uxfltApellidos2.CheckBox.Text = "2º apellido"
        Me.uxfltApellidos2.CheckBox.UseVisualStyleBackColor = false
        Me.uxfltApellidos2.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltApellidos2.Estilo = Recursos.FiltroBase.EstiloControl.ConCheckBox
        Me.uxfltApellidos2.Location = New System.Drawing.Point(4, 65)
        Me.uxfltApellidos2.MargenPanelControles = -20
        Me.uxfltApellidos2.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltApellidos2.MaxLength = 50
        Me.uxfltApellidos2.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltApellidos2.Name = "uxfltApellidos2"
        Me.uxfltApellidos2.NombreParametro = "@SegundoApellido"
        Me.uxfltApellidos2.Size = New System.Drawing.Size(250, 24)
        Me.uxfltApellidos2.TabIndex = 2
        Me.uxfltApellidos2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltApellidos2.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.ContieneTodoIgual
        Me.uxfltApellidos2.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxfltApellido1
        '
        Me.uxfltApellido1.BackColor = System.Drawing.Color.Transparent
        Me.uxfltApellido1.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltApellido1.CheckBox.AutoSize = true
        Me.uxfltApellido1.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltApellido1.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltApellido1.CheckBox.Name = "uxchkFiltro"
        Me.uxfltApellido1.CheckBox.Size = New System.Drawing.Size(76, 17)
        Me.uxfltApellido1.CheckBox.TabIndex = 0
        Me.uxfltApellido1.CheckBox.Text = "1º apellido"
        Me.uxfltApellido1.CheckBox.UseVisualStyleBackColor = false
        Me.uxfltApellido1.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltApellido1.Estilo = Recursos.FiltroBase.EstiloControl.ConCheckBox
        Me.uxfltApellido1.Location = New System.Drawing.Point(4, 41)
        Me.uxfltApellido1.MargenPanelControles = -20
        Me.uxfltApellido1.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltApellido1.MaxLength = 50
        Me.uxfltApellido1.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltApellido1.Name = "uxfltApellido1"
        Me.uxfltApellido1.NombreParametro = "@PrimerApellido"
        Me.uxfltApellido1.Size = New System.Drawing.Size(250, 24)
        Me.uxfltApellido1.TabIndex = 1
        Me.uxfltApellido1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltApellido1.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.ContieneTodoIgual
        Me.uxfltApellido1.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxfltNombre
        '
        Me.uxfltNombre.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltNombre.CheckBox.AutoSize = true
        Me.uxfltNombre.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNombre.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltNombre.CheckBox.Name = "uxchkFiltro"
        Me.uxfltNombre.CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.uxfltNombre.CheckBox.TabIndex = 0
        Me.uxfltNombre.CheckBox.Text = "Nombre"
        Me.uxfltNombre.CheckBox.UseVisualStyleBackColor = false
        Me.uxfltNombre.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltNombre.Estilo = Recursos.FiltroBase.EstiloControl.ConCheckBox
        Me.uxfltNombre.Location = New System.Drawing.Point(4, 17)
        Me.uxfltNombre.MargenPanelControles = -20
        Me.uxfltNombre.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltNombre.MaxLength = 50
        Me.uxfltNombre.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltNombre.Name = "uxfltNombre"
        Me.uxfltNombre.NombreParametro = "@Nombre"
        Me.uxfltNombre.Size = New System.Drawing.Size(250, 24)
        Me.uxfltNombre.TabIndex = 0
        Me.uxfltNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltNombre.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.ContieneTodoIgual
        Me.uxfltNombre.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxbtnBuscar
        '
        Me.uxbtnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscar.Location = New System.Drawing.Point(939, 78)
        Me.uxbtnBuscar.Name = "uxbtnBuscar"
        Me.uxbtnBuscar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uxbtnBuscar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscar.TabIndex = 8
        Me.uxbtnBuscar.Tag = "Buscar"
        Me.uxbtnBuscar.Text = "Buscar"
        Me.uxbtnBuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.uxbtnBuscar.UseVisualStyleBackColor = true
        '
        'uxToolStripDatos
        '
        Me.uxToolStripDatos.BackgroundImage = CType(resources.GetObject("uxToolStripDatos.BackgroundImage"),System.Drawing.Image)
        Me.uxToolStripDatos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripDatos.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripDatos.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripDatos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonFiltrar, Me.uxToolStripButtonBuscar})
        Me.uxToolStripDatos.Location = New System.Drawing.Point(3, 0)
        Me.uxToolStripDatos.Name = "uxToolStripDatos"
        Me.uxToolStripDatos.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripDatos.Size = New System.Drawing.Size(51, 27)
        Me.uxToolStripDatos.TabIndex = 1
        Me.uxToolStripDatos.Text = "Datos"
        '
        'uxToolStripButtonFiltrar
        '
        Me.uxToolStripButtonFiltrar.AutoSize = false
        Me.uxToolStripButtonFiltrar.AutoToolTip = false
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
        Me.uxToolStripButtonBuscar.AutoSize = false
        Me.uxToolStripButtonBuscar.AutoToolTip = false
        Me.uxToolStripButtonBuscar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonBuscar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonBuscar.Name = "uxToolStripButtonBuscar"
        Me.uxToolStripButtonBuscar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonBuscar.Text = "Buscar16"
        Me.uxToolStripButtonBuscar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonBuscar.ToolTipText = "Buscar"
        '
        'uxToolStripGeneral
        '
        Me.uxToolStripGeneral.BackgroundImage = CType(resources.GetObject("uxToolStripGeneral.BackgroundImage"),System.Drawing.Image)
        Me.uxToolStripGeneral.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripGeneral.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripGeneral.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripGeneral.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonNuevo, Me.uxToolStripButtonVer, Me.uxToolStripButtonModificar, Me.uxToolStripButtonEliminar, Me.uxToolStripSeparator, Me.uxToolStripButtonSalir})
        Me.uxToolStripGeneral.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.uxToolStripGeneral.Location = New System.Drawing.Point(116, 0)
        Me.uxToolStripGeneral.Name = "uxToolStripGeneral"
        Me.uxToolStripGeneral.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripGeneral.Size = New System.Drawing.Size(128, 27)
        Me.uxToolStripGeneral.TabIndex = 0
        Me.uxToolStripGeneral.Text = "General"
        '
        'uxToolStripButtonNuevo
        '
        Me.uxToolStripButtonNuevo.AutoSize = false
        Me.uxToolStripButtonNuevo.AutoToolTip = false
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
        Me.uxToolStripButtonVer.AutoSize = false
        Me.uxToolStripButtonVer.AutoToolTip = false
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
        Me.uxToolStripButtonModificar.AutoSize = false
        Me.uxToolStripButtonModificar.AutoToolTip = false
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
        Me.uxToolStripButtonEliminar.AutoSize = false
        Me.uxToolStripButtonEliminar.AutoToolTip = false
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
        Me.uxToolStripSeparator.AutoSize = false
        Me.uxToolStripSeparator.Name = "uxToolStripSeparator"
        Me.uxToolStripSeparator.Size = New System.Drawing.Size(6, 24)
        '
        'uxToolStripButtonSalir
        '
        Me.uxToolStripButtonSalir.AutoSize = false
        Me.uxToolStripButtonSalir.AutoToolTip = false
        Me.uxToolStripButtonSalir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonSalir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonSalir.Name = "uxToolStripButtonSalir"
        Me.uxToolStripButtonSalir.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonSalir.Text = "Salir16"
        Me.uxToolStripButtonSalir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonSalir.ToolTipText = "Salir"
        '
        'uxColumnIdAlumno
        '
        Me.uxColumnIdAlumno.DataPropertyName = "IdAlumno"
        Me.uxColumnIdAlumno.HeaderText = "IdAlumno"
        Me.uxColumnIdAlumno.Name = "uxColumnIdAlumno"
        Me.uxColumnIdAlumno.ReadOnly = true
        Me.uxColumnIdAlumno.Visible = false
        '
        'uxColumnApellidos
        '
        Me.uxColumnApellidos.DataPropertyName = "PrimerApellido"
        Me.uxColumnApellidos.HeaderText = "1º Apellido"
        Me.uxColumnApellidos.Name = "uxColumnApellidos"
        Me.uxColumnApellidos.ReadOnly = true
        '
        'uxColumnApellidos2
        '
        Me.uxColumnApellidos2.DataPropertyName = "SegundoApellido"
        Me.uxColumnApellidos2.HeaderText = "2º Apellido"
        Me.uxColumnApellidos2.Name = "uxColumnApellidos2"
        Me.uxColumnApellidos2.ReadOnly = true
        '
        'uxColumnNombre
        '
        Me.uxColumnNombre.DataPropertyName = "Nombre"
        Me.uxColumnNombre.HeaderText = "Nombre"
        Me.uxColumnNombre.Name = "uxColumnNombre"
        Me.uxColumnNombre.ReadOnly = true
        '
        'uxColumnTipoNif
        '
        Me.uxColumnTipoNif.DataPropertyName = "IdTipoDocumento"
        Me.uxColumnTipoNif.HeaderText = "Tipo doc."
        Me.uxColumnTipoNif.Name = "uxColumnTipoNif"
        Me.uxColumnTipoNif.ReadOnly = true
        Me.uxColumnTipoNif.Visible = false
        '
        'uxColumnTipoDocumento
        '
        Me.uxColumnTipoDocumento.DataPropertyName = "TipoDocumento"
        Me.uxColumnTipoDocumento.HeaderText = "Tipo doc."
        Me.uxColumnTipoDocumento.Name = "uxColumnTipoDocumento"
        Me.uxColumnTipoDocumento.ReadOnly = true
        '
        'uxColumnNif
        '
        Me.uxColumnNif.DataPropertyName = "Documento"
        Me.uxColumnNif.HeaderText = "Documento"
        Me.uxColumnNif.Name = "uxColumnNif"
        Me.uxColumnNif.ReadOnly = true
        '
        'uxColumnNuss
        '
        Me.uxColumnNuss.DataPropertyName = "Nuss"
        Me.uxColumnNuss.HeaderText = "NUSS"
        Me.uxColumnNuss.Name = "uxColumnNuss"
        Me.uxColumnNuss.ReadOnly = true
        '
        'uxColumnFechaNac
        '
        Me.uxColumnFechaNac.DataPropertyName = "FechaNacimiento"
        Me.uxColumnFechaNac.HeaderText = "F. nacimiento"
        Me.uxColumnFechaNac.Name = "uxColumnFechaNac"
        Me.uxColumnFechaNac.ReadOnly = true
        '
        'uxColumnSexo
        '
        Me.uxColumnSexo.DataPropertyName = "Sexo"
        Me.uxColumnSexo.HeaderText = "Sexo"
        Me.uxColumnSexo.Name = "uxColumnSexo"
        Me.uxColumnSexo.ReadOnly = true
        '
        'uxColumnTelefono
        '
        Me.uxColumnTelefono.DataPropertyName = "Telefono"
        Me.uxColumnTelefono.HeaderText = "Telf."
        Me.uxColumnTelefono.Name = "uxColumnTelefono"
        Me.uxColumnTelefono.ReadOnly = true
        '
        'uxColumnEmail
        '
        Me.uxColumnEmail.DataPropertyName = "Email"
        Me.uxColumnEmail.HeaderText = "Email"
        Me.uxColumnEmail.Name = "uxColumnEmail"
        Me.uxColumnEmail.ReadOnly = true
        '
        'uxColumnBloqueado
        '
        Me.uxColumnBloqueado.DataPropertyName = "bloqueado"
        Me.uxColumnBloqueado.HeaderText = "Bloqueado"
        Me.uxColumnBloqueado.Name = "uxColumnBloqueado"
        Me.uxColumnBloqueado.ReadOnly = true
        Me.uxColumnBloqueado.Visible = false
        '
        'uxColumnEstaBloqueado
        '
        Me.uxColumnEstaBloqueado.DataPropertyName = "BloqueadoTexto"
        Me.uxColumnEstaBloqueado.HeaderText = "Bloqueado"
        Me.uxColumnEstaBloqueado.Name = "uxColumnEstaBloqueado"
        Me.uxColumnEstaBloqueado.ReadOnly = true
        '
        'uxColumnDireccion
        '
        Me.uxColumnDireccion.DataPropertyName = "Direccion"
        Me.uxColumnDireccion.HeaderText = "Dirección"
        Me.uxColumnDireccion.Name = "uxColumnDireccion"
        Me.uxColumnDireccion.ReadOnly = true
        '
        'uxColumnNumeroCasa
        '
        Me.uxColumnNumeroCasa.DataPropertyName = "NumeroCasa"
        Me.uxColumnNumeroCasa.HeaderText = "Nº"
        Me.uxColumnNumeroCasa.Name = "uxColumnNumeroCasa"
        Me.uxColumnNumeroCasa.ReadOnly = true
        '
        'uxColumnCP
        '
        Me.uxColumnCP.DataPropertyName = "CodigoPostal"
        Me.uxColumnCP.HeaderText = "CP"
        Me.uxColumnCP.Name = "uxColumnCP"
        Me.uxColumnCP.ReadOnly = true
        '
        'uxColumnPoblacion
        '
        Me.uxColumnPoblacion.DataPropertyName = "Poblacion"
        Me.uxColumnPoblacion.HeaderText = "Población"
        Me.uxColumnPoblacion.Name = "uxColumnPoblacion"
        Me.uxColumnPoblacion.ReadOnly = true
        '
        'uxColumnCodProvincia
        '
        Me.uxColumnCodProvincia.DataPropertyName = "IdProvincia"
        Me.uxColumnCodProvincia.HeaderText = "Cód. provincia"
        Me.uxColumnCodProvincia.Name = "uxColumnCodProvincia"
        Me.uxColumnCodProvincia.ReadOnly = true
        Me.uxColumnCodProvincia.Visible = false
        '
        'uxColumnProvincia
        '
        Me.uxColumnProvincia.DataPropertyName = "Provincia"
        Me.uxColumnProvincia.HeaderText = "Provincia"
        Me.uxColumnProvincia.Name = "uxColumnProvincia"
        Me.uxColumnProvincia.ReadOnly = true
        '
        'uxColumnIdVirtualiaAlu
        '
        Me.uxColumnIdVirtualiaAlu.DataPropertyName = "IdPlataformaAlumno"
        Me.uxColumnIdVirtualiaAlu.HeaderText = "idvirtualiaalu"
        Me.uxColumnIdVirtualiaAlu.Name = "uxColumnIdVirtualiaAlu"
        Me.uxColumnIdVirtualiaAlu.ReadOnly = true
        Me.uxColumnIdVirtualiaAlu.Visible = false
        '
        'uxColumnUsuarioWeb
        '
        Me.uxColumnUsuarioWeb.DataPropertyName = "UsuarioWeb"
        Me.uxColumnUsuarioWeb.HeaderText = "UsuarioWeb"
        Me.uxColumnUsuarioWeb.Name = "uxColumnUsuarioWeb"
        Me.uxColumnUsuarioWeb.ReadOnly = true
        Me.uxColumnUsuarioWeb.Visible = false
        '
        'AlumnosForm
        '
        Me.Alto = 300
        Me.AltoGrid = 528
        Me.Ancho = 300
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonBuscar = Me.uxbtnBuscar
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxToolStripContainer)
        Me.DoubleBuffered = true
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.GridPrincipal = Me.uxgrd
        Me.GroupBoxFiltros = Me.uxgbxFiltros
        Me.InformacionNotificaciones.CampoDescripcionRegistro = Nothing
        Me.InformacionNotificaciones.CampoIdIdentidad = Nothing
        Me.InformacionNotificaciones.CampoIdRegistro = Nothing
        Me.InformacionNotificaciones.CampoIdSociedad = Nothing
        Me.InformacionObservaciones.IconosLLamativos = false
        Me.KeyPreview = true
        Me.MinimumSize = New System.Drawing.Size(480, 320)
        Me.Name = "AlumnosForm"
        Me.NombreId = "@idalumno"
        Me.NombreIdRegistro = "idalumno"
        Me.Posicion = New System.Drawing.Point(15, 15)
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_Alumnos_Select"
        Me.ProcUpdate = ""
        Me.ShowInTaskbar = false
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Persona16"
        Me.Text = "Alumnos"
        Me.ToolStripContainer = Me.uxToolStripContainer
        Me.ToolStripProgressBar = Me.uxToolStripProgressBar
        Me.ToolStripStatusLabelFiltro = Me.uxToolStripStatusLabelFiltro
        Me.ToolStripStatusLabelRegistros = Me.uxToolStripStatusLabelRegistros
        Me.uxToolStripContainer.BottomToolStripPanel.ResumeLayout(false)
        Me.uxToolStripContainer.BottomToolStripPanel.PerformLayout
        Me.uxToolStripContainer.ContentPanel.ResumeLayout(false)
        Me.uxToolStripContainer.TopToolStripPanel.ResumeLayout(false)
        Me.uxToolStripContainer.TopToolStripPanel.PerformLayout
        Me.uxToolStripContainer.ResumeLayout(false)
        Me.uxToolStripContainer.PerformLayout
        Me.uxStatusStrip.ResumeLayout(false)
        Me.uxStatusStrip.PerformLayout
        CType(Me.uxgrd,System.ComponentModel.ISupportInitialize).EndInit
        Me.uxgbxFiltros.ResumeLayout(false)
        Me.uxToolStripDatos.ResumeLayout(false)
        Me.uxToolStripDatos.PerformLayout
        Me.uxToolStripGeneral.ResumeLayout(false)
        Me.uxToolStripGeneral.PerformLayout
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents uxStatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents uxToolStripStatusLabelFiltro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxToolStripStatusLabelRegistros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxToolStripProgressBar As System.Windows.Forms.ToolStripProgressBar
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
    Friend WithEvents uxfltTipoDocumento As Recursos.FiltroCombo
    Friend WithEvents uxfltApellidos2 As Recursos.FiltroText
    Friend WithEvents uxfltApellido1 As Recursos.FiltroText
    Friend WithEvents uxfltNombre As Recursos.FiltroText
    Friend WithEvents uxfltDocumento As Recursos.FiltroText
    Friend WithEvents uxfltProvincia As Recursos.FiltroCombo
    Friend WithEvents uxfltFechaNacimiento As Recursos.FiltroDateDesdeHasta
    Friend WithEvents uxtxtEmail As Recursos.FiltroText
    Friend WithEvents uxColumnIdAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnApellidos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnApellidos2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoNif As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoDocumento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNif As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNuss As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaNac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnSexo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTelefono As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEmail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnBloqueado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEstaBloqueado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDireccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumeroCasa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPoblacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodProvincia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnProvincia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdVirtualiaAlu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnUsuarioWeb As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
