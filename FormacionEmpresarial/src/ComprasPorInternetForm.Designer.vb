<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ComprasPorInternetForm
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim CustomTableRow2 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow3 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ComprasPorInternetForm))
        Me.uxToolStripContainer = New System.Windows.Forms.ToolStripContainer
        Me.uxStatusStrip = New System.Windows.Forms.StatusStrip
        Me.uxToolStripStatusLabelFiltro = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxToolStripStatusLabelRegistros = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar
        Me.uxgrdLineas = New System.Windows.Forms.DataGridView
        Me.uxColumnIdCompraLinea = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdCompraL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdCurso = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDenominacionAccion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdentificadorCurso = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaInicio = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaFin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnPrecioPorAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnNumeroAlumnos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxgrd = New System.Windows.Forms.DataGridView
        Me.uxColumnIdCompra = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdConsultor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFecha = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnNombreConsultor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnEstado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnRazonSocialEmpresaConvenio = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnNumeroCuenta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnImporteTotal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxgbxFiltros = New System.Windows.Forms.GroupBox
        Me.uxfltEstado = New Recursos.FiltroCombo
        Me.uxfltFecha = New Recursos.FiltroDateDesdeHasta
        Me.uxfltIdEmpresaConvenio = New Recursos.FiltroBuscar
        Me.uxfltIdConsultor = New Recursos.FiltroBuscar
        Me.uxbtnBuscar = New System.Windows.Forms.Button
        Me.uxToolStripOtros = New System.Windows.Forms.ToolStrip
        Me.uxToolStripButtonCambiarEstado = New System.Windows.Forms.ToolStripButton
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
        CType(Me.uxgrdLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbxFiltros.SuspendLayout()
        Me.uxToolStripOtros.SuspendLayout()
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
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxgrdLineas)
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
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripOtros)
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
        Me.uxToolStripStatusLabelFiltro.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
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
        Me.uxToolStripStatusLabelRegistros.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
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
        'uxgrdLineas
        '
        Me.uxgrdLineas.AllowUserToAddRows = False
        Me.uxgrdLineas.AllowUserToDeleteRows = False
        Me.uxgrdLineas.AllowUserToResizeRows = False
        Me.uxgrdLineas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdLineas.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxgrdLineas.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrdLineas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdLineas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdCompraLinea, Me.uxColumnIdCompraL, Me.uxColumnIdCurso, Me.uxColumnDenominacionAccion, Me.uxColumnIdentificadorCurso, Me.uxColumnFechaInicio, Me.uxColumnFechaFin, Me.uxColumnPrecioPorAlumno, Me.uxColumnNumeroAlumnos})
        Me.uxgrd.ContextMenuStrip = Me.uxMenuGrid
        Me.uxgrdLineas.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrdLineas.Location = New System.Drawing.Point(3, 418)
        Me.uxgrdLineas.Name = "uxgrdLineas"
        Me.uxgrdLineas.ReadOnly = True
        Me.uxgrdLineas.Size = New System.Drawing.Size(1006, 260)
        Me.uxgrdLineas.TabIndex = 2
        '
        'uxColumnIdCompraLinea
        '
        Me.uxColumnIdCompraLinea.DataPropertyName = "IdCompraLinea"
        Me.uxColumnIdCompraLinea.HeaderText = "IdCompraLinea"
        Me.uxColumnIdCompraLinea.Name = "uxColumnIdCompraLinea"
        Me.uxColumnIdCompraLinea.ReadOnly = True
        Me.uxColumnIdCompraLinea.Visible = False
        '
        'uxColumnIdCompraL
        '
        Me.uxColumnIdCompraL.DataPropertyName = "IdCompra"
        Me.uxColumnIdCompraL.HeaderText = "IdCompra"
        Me.uxColumnIdCompraL.Name = "uxColumnIdCompraL"
        Me.uxColumnIdCompraL.ReadOnly = True
        Me.uxColumnIdCompraL.Visible = False
        '
        'uxColumnIdCurso
        '
        Me.uxColumnIdCurso.DataPropertyName = "IdCurso"
        Me.uxColumnIdCurso.HeaderText = "IdCurso"
        Me.uxColumnIdCurso.Name = "uxColumnIdCurso"
        Me.uxColumnIdCurso.ReadOnly = True
        Me.uxColumnIdCurso.Visible = False
        '
        'uxColumnDenominacionAccion
        '
        Me.uxColumnDenominacionAccion.DataPropertyName = "DenominacionAccion"
        Me.uxColumnDenominacionAccion.HeaderText = "Acción formativa"
        Me.uxColumnDenominacionAccion.Name = "uxColumnDenominacionAccion"
        Me.uxColumnDenominacionAccion.ReadOnly = True
        '
        'uxColumnIdentificadorCurso
        '
        Me.uxColumnIdentificadorCurso.DataPropertyName = "IdentificadorCurso"
        Me.uxColumnIdentificadorCurso.HeaderText = "Identificador curso"
        Me.uxColumnIdentificadorCurso.Name = "uxColumnIdentificadorCurso"
        Me.uxColumnIdentificadorCurso.ReadOnly = True
        '
        'uxColumnFechaInicio
        '
        Me.uxColumnFechaInicio.DataPropertyName = "FechaInicio"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.uxColumnFechaInicio.DefaultCellStyle = DataGridViewCellStyle1
        Me.uxColumnFechaInicio.HeaderText = "F. inicio"
        Me.uxColumnFechaInicio.Name = "uxColumnFechaInicio"
        Me.uxColumnFechaInicio.ReadOnly = True
        '
        'uxColumnFechaFin
        '
        Me.uxColumnFechaFin.DataPropertyName = "FechaFin"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "d"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.uxColumnFechaFin.DefaultCellStyle = DataGridViewCellStyle10
        Me.uxColumnFechaFin.HeaderText = "F. fin"
        Me.uxColumnFechaFin.Name = "uxColumnFechaFin"
        Me.uxColumnFechaFin.ReadOnly = True
        '
        'uxColumnPrecioPorAlumno
        '
        Me.uxColumnPrecioPorAlumno.DataPropertyName = "PrecioPorAlumno"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.uxColumnPrecioPorAlumno.DefaultCellStyle = DataGridViewCellStyle2
        Me.uxColumnPrecioPorAlumno.HeaderText = "Precio por alumno €"
        Me.uxColumnPrecioPorAlumno.Name = "uxColumnPrecioPorAlumno"
        Me.uxColumnPrecioPorAlumno.ReadOnly = True
        '
        'uxColumnNumeroAlumnos
        '
        Me.uxColumnNumeroAlumnos.DataPropertyName = "NumeroAlumnos"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.uxColumnNumeroAlumnos.DefaultCellStyle = DataGridViewCellStyle3
        Me.uxColumnNumeroAlumnos.HeaderText = "Nº de alumnos"
        Me.uxColumnNumeroAlumnos.Name = "uxColumnNumeroAlumnos"
        Me.uxColumnNumeroAlumnos.ReadOnly = True
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.Grid = Me.uxgrd
        Me.uxMenuGrid.IntegrarMenuAcciones = True
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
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
        Me.uxgrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdCompra, Me.uxColumnIdConsultor, Me.uxColumnFecha, Me.uxColumnNombreConsultor, Me.uxColumnEstado, Me.uxColumnRazonSocialEmpresaConvenio, Me.uxColumnNumeroCuenta, Me.uxColumnImporteTotal})
        Me.uxgrd.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrd.Location = New System.Drawing.Point(3, 148)
        Me.uxgrd.Name = "uxgrd"
        Me.uxgrd.ReadOnly = True
        Me.uxgrd.Size = New System.Drawing.Size(1006, 260)
        Me.uxgrd.TabIndex = 1
        '
        'uxColumnIdCompra
        '
        Me.uxColumnIdCompra.DataPropertyName = "IdCompra"
        Me.uxColumnIdCompra.HeaderText = "Nº solicitud"
        Me.uxColumnIdCompra.Name = "uxColumnIdCompra"
        Me.uxColumnIdCompra.ReadOnly = True
        '
        'uxColumnIdConsultor
        '
        Me.uxColumnIdConsultor.DataPropertyName = "IdConsultor"
        Me.uxColumnIdConsultor.HeaderText = "IdConsultor"
        Me.uxColumnIdConsultor.Name = "uxColumnIdConsultor"
        Me.uxColumnIdConsultor.ReadOnly = True
        Me.uxColumnIdConsultor.Visible = False
        '
        'uxColumnFecha
        '
        Me.uxColumnFecha.DataPropertyName = "Fecha"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.uxColumnFecha.DefaultCellStyle = DataGridViewCellStyle4
        Me.uxColumnFecha.HeaderText = "Fecha"
        Me.uxColumnFecha.Name = "uxColumnFecha"
        Me.uxColumnFecha.ReadOnly = True
        '
        'uxColumnNombreConsultor
        '
        Me.uxColumnNombreConsultor.DataPropertyName = "NombreConsultor"
        Me.uxColumnNombreConsultor.HeaderText = "Consultor"
        Me.uxColumnNombreConsultor.Name = "uxColumnNombreConsultor"
        Me.uxColumnNombreConsultor.ReadOnly = True
        '
        'uxColumnEstado
        '
        Me.uxColumnEstado.DataPropertyName = "NombreRechazada"
        Me.uxColumnEstado.HeaderText = "Estado"
        Me.uxColumnEstado.Name = "uxColumnEstado"
        Me.uxColumnEstado.ReadOnly = True
        '
        'uxColumnRazonSocialEmpresaConvenio
        '
        Me.uxColumnRazonSocialEmpresaConvenio.DataPropertyName = "RazonSocialEmpresaConvenio"
        Me.uxColumnRazonSocialEmpresaConvenio.HeaderText = "Cliente agrupación"
        Me.uxColumnRazonSocialEmpresaConvenio.Name = "uxColumnRazonSocialEmpresaConvenio"
        Me.uxColumnRazonSocialEmpresaConvenio.ReadOnly = True
        '
        'uxColumnNumeroCuenta
        '
        Me.uxColumnNumeroCuenta.DataPropertyName = "NumeroCuenta"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.uxColumnNumeroCuenta.DefaultCellStyle = DataGridViewCellStyle5
        Me.uxColumnNumeroCuenta.HeaderText = "Número de cuenta"
        Me.uxColumnNumeroCuenta.Name = "uxColumnNumeroCuenta"
        Me.uxColumnNumeroCuenta.ReadOnly = True
        '
        'uxColumnImporteTotal
        '
        Me.uxColumnImporteTotal.DataPropertyName = "ImporteTotal"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.uxColumnImporteTotal.DefaultCellStyle = DataGridViewCellStyle6
        Me.uxColumnImporteTotal.HeaderText = "Importe total €"
        Me.uxColumnImporteTotal.Name = "uxColumnImporteTotal"
        Me.uxColumnImporteTotal.ReadOnly = True
        '
        'uxgbxFiltros
        '
        Me.uxgbxFiltros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxFiltros.BackColor = System.Drawing.SystemColors.Control
        Me.uxgbxFiltros.Controls.Add(Me.uxfltEstado)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltFecha)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltIdEmpresaConvenio)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltIdConsultor)
        Me.uxgbxFiltros.Controls.Add(Me.uxbtnBuscar)
        Me.uxgbxFiltros.Location = New System.Drawing.Point(3, 3)
        Me.uxgbxFiltros.Name = "uxgbxFiltros"
        Me.uxgbxFiltros.Size = New System.Drawing.Size(1006, 139)
        Me.uxgbxFiltros.TabIndex = 0
        Me.uxgbxFiltros.TabStop = False
        '
        'uxfltEstado
        '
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
        CustomTableRow2.Nombre = "Aceptada"
        CustomTableRow2.Valor = 0
        CustomTableRow3.Nombre = "Rechazada"
        CustomTableRow3.Valor = 1
        Me.uxfltEstado.CustomTable.Add(CustomTableRow2)
        Me.uxfltEstado.CustomTable.Add(CustomTableRow3)
        Me.uxfltEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltEstado.Estilo = Recursos.FiltroBase.EstiloControl.ControlFiltroGeneral
        Me.uxfltEstado.Location = New System.Drawing.Point(21, 101)
        Me.uxfltEstado.MargenPanelControles = 10
        Me.uxfltEstado.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltEstado.MiembroMostrar = Nothing
        Me.uxfltEstado.MiembroValor = Nothing
        Me.uxfltEstado.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltEstado.Name = "uxfltEstado"
        Me.uxfltEstado.NombreParametro = "@Rechazada"
        Me.uxfltEstado.ProcSelect = Nothing
        Me.uxfltEstado.SeleccionarSiempre = True
        Me.uxfltEstado.Size = New System.Drawing.Size(250, 24)
        Me.uxfltEstado.TabIndex = 6
        Me.uxfltEstado.UsarCustomTable = True
        '
        'uxfltFecha
        '
        Me.uxfltFecha.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFecha.CheckBox.AutoSize = True
        Me.uxfltFecha.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFecha.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltFecha.CheckBox.Name = "uxchkFiltro"
        Me.uxfltFecha.CheckBox.Size = New System.Drawing.Size(100, 17)
        Me.uxfltFecha.CheckBox.TabIndex = 0
        Me.uxfltFecha.CheckBox.Text = "F. de la compra"
        Me.uxfltFecha.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltFecha.ColorFocoDesde = System.Drawing.Color.LightCyan
        Me.uxfltFecha.ColorFocoHasta = System.Drawing.Color.LightCyan
        Me.uxfltFecha.DiaInicialDesde = Recursos.DateTimePickerI.TipoDiaInicial.PrimeroMesActual
        Me.uxfltFecha.DiaInicialHasta = Recursos.DateTimePickerI.TipoDiaInicial.PrimeroMesActual
        Me.uxfltFecha.Estilo = Recursos.FiltroBase.EstiloControl.ControlFiltroGeneral
        Me.uxfltFecha.FormatDesde = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFecha.FormatHasta = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFecha.Location = New System.Drawing.Point(21, 77)
        Me.uxfltFecha.MargenPanelControles = 10
        Me.uxfltFecha.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltFecha.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltFecha.Name = "uxfltFecha"
        Me.uxfltFecha.NombreParametroDesde = "@FechaDesde"
        Me.uxfltFecha.NombreParametroHasta = "@FechaHasta"
        Me.uxfltFecha.Size = New System.Drawing.Size(328, 24)
        Me.uxfltFecha.TabIndex = 5
        '
        'uxfltIdEmpresaConvenio
        '
        Me.uxfltIdEmpresaConvenio.AutoCargarDatos = True
        Me.uxfltIdEmpresaConvenio.BackColor = System.Drawing.Color.Transparent
        Me.uxfltIdEmpresaConvenio.Buscador = True
        Me.uxfltIdEmpresaConvenio.CargadoDatos = Recursos.FiltroBuscar.TipoCargadoDatos.Automatico
        Me.uxfltIdEmpresaConvenio.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltIdEmpresaConvenio.CheckBox.AutoSize = True
        Me.uxfltIdEmpresaConvenio.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltIdEmpresaConvenio.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltIdEmpresaConvenio.CheckBox.Name = "uxchkFiltro"
        Me.uxfltIdEmpresaConvenio.CheckBox.Size = New System.Drawing.Size(115, 17)
        Me.uxfltIdEmpresaConvenio.CheckBox.TabIndex = 0
        Me.uxfltIdEmpresaConvenio.CheckBox.Text = "Cliente agrupación"
        Me.uxfltIdEmpresaConvenio.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltIdEmpresaConvenio.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltIdEmpresaConvenio.ControlEnlazado = Nothing
        Me.uxfltIdEmpresaConvenio.DataTable = Nothing
        Me.uxfltIdEmpresaConvenio.Estilo = Recursos.FiltroBase.EstiloControl.ControlFiltroGeneral
        Me.uxfltIdEmpresaConvenio.Location = New System.Drawing.Point(21, 53)
        Me.uxfltIdEmpresaConvenio.MargenPanelControles = 10
        Me.uxfltIdEmpresaConvenio.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltIdEmpresaConvenio.MiembroMostrar = "RazonSocial"
        Me.uxfltIdEmpresaConvenio.MiembroValor = "IdEmpresaConvenio"
        Me.uxfltIdEmpresaConvenio.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltIdEmpresaConvenio.Name = "uxfltIdEmpresaConvenio"
        Me.uxfltIdEmpresaConvenio.NombreParametro = "@IdEmpresaConvenio"
        Me.uxfltIdEmpresaConvenio.NombreParametroFiltrado = "@RazonSocial"
        Me.uxfltIdEmpresaConvenio.ProcSelect = "up_fe_EmpresasConvenio_Select"
        Me.uxfltIdEmpresaConvenio.Size = New System.Drawing.Size(439, 24)
        Me.uxfltIdEmpresaConvenio.TabIndex = 3
        Me.uxfltIdEmpresaConvenio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltIdEmpresaConvenio.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxfltIdConsultor
        '
        Me.uxfltIdConsultor.AutoCargarDatos = True
        Me.uxfltIdConsultor.BackColor = System.Drawing.Color.Transparent
        Me.uxfltIdConsultor.Buscador = True
        Me.uxfltIdConsultor.CargadoDatos = Recursos.FiltroBuscar.TipoCargadoDatos.Automatico
        Me.uxfltIdConsultor.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltIdConsultor.CheckBox.AutoSize = True
        Me.uxfltIdConsultor.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltIdConsultor.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltIdConsultor.CheckBox.Name = "uxchkFiltro"
        Me.uxfltIdConsultor.CheckBox.Size = New System.Drawing.Size(72, 17)
        Me.uxfltIdConsultor.CheckBox.TabIndex = 0
        Me.uxfltIdConsultor.CheckBox.Text = "Consultor"
        Me.uxfltIdConsultor.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltIdConsultor.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltIdConsultor.ControlEnlazado = Nothing
        Me.uxfltIdConsultor.DataTable = Nothing
        Me.uxfltIdConsultor.Estilo = Recursos.FiltroBase.EstiloControl.ControlFiltroGeneral
        Me.uxfltIdConsultor.Location = New System.Drawing.Point(21, 29)
        Me.uxfltIdConsultor.MargenPanelControles = 10
        Me.uxfltIdConsultor.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltIdConsultor.MiembroMostrar = "Nombre"
        Me.uxfltIdConsultor.MiembroValor = "IdConsultor"
        Me.uxfltIdConsultor.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltIdConsultor.Name = "uxfltIdConsultor"
        Me.uxfltIdConsultor.NombreParametro = "@IdConsultor"
        Me.uxfltIdConsultor.NombreParametroFiltrado = "@Nombre"
        Me.uxfltIdConsultor.ProcSelect = "up_fe_Consultores_Select"
        Me.uxfltIdConsultor.Size = New System.Drawing.Size(439, 24)
        Me.uxfltIdConsultor.TabIndex = 0
        Me.uxfltIdConsultor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltIdConsultor.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxbtnBuscar
        '
        Me.uxbtnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscar.Location = New System.Drawing.Point(939, 78)
        Me.uxbtnBuscar.Name = "uxbtnBuscar"
        Me.uxbtnBuscar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uxbtnBuscar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscar.TabIndex = 2
        Me.uxbtnBuscar.Tag = "Buscar"
        Me.uxbtnBuscar.Text = "Buscar"
        Me.uxbtnBuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.uxbtnBuscar.UseVisualStyleBackColor = True
        '
        'uxToolStripOtros
        '
        Me.uxToolStripOtros.BackgroundImage = CType(resources.GetObject("uxToolStripOtros.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripOtros.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripOtros.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripOtros.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripOtros.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonCambiarEstado})
        Me.uxToolStripOtros.Location = New System.Drawing.Point(302, 0)
        Me.uxToolStripOtros.Name = "uxToolStripOtros"
        Me.uxToolStripOtros.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripOtros.Size = New System.Drawing.Size(58, 27)
        Me.uxToolStripOtros.TabIndex = 2
        Me.uxToolStripOtros.Text = "Otros"
        '
        'uxToolStripButtonCambiarEstado
        '
        Me.uxToolStripButtonCambiarEstado.AutoSize = False
        Me.uxToolStripButtonCambiarEstado.AutoToolTip = False
        Me.uxToolStripButtonCambiarEstado.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonCambiarEstado.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonCambiarEstado.Name = "uxToolStripButtonCambiarEstado"
        Me.uxToolStripButtonCambiarEstado.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonCambiarEstado.Text = "Volver16"
        Me.uxToolStripButtonCambiarEstado.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonCambiarEstado.ToolTipText = "Cambiar estado"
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
        'ComprasPorInternetForm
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
        Me.InformacionArchivos.IdTipoPropietario = 4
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
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "ComprasPorInternetForm"
        Me.NombreId = "@IdCompra"
        Me.NombreIdRegistro = "IdCompra"
        Me.NombreMostrarModoSeleccion = "IdCompra"
        Me.NombreValorModoSeleccion = "IdCompra"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_Compras_Select"
        Me.ProcUpdate = ""
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Internet16"
        Me.Text = "Solicitud de servicios de formación"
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
        CType(Me.uxgrdLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbxFiltros.ResumeLayout(False)
        Me.uxToolStripOtros.ResumeLayout(False)
        Me.uxToolStripOtros.PerformLayout()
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
    Friend WithEvents uxfltIdConsultor As Recursos.FiltroBuscar
    Friend WithEvents uxgrdLineas As System.Windows.Forms.DataGridView
    Friend WithEvents uxfltIdEmpresaConvenio As Recursos.FiltroBuscar
    Friend WithEvents uxColumnIdCompraLinea As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCompraL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCurso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDenominacionAccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdentificadorCurso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaInicio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaFin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPrecioPorAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumeroAlumnos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltFecha As Recursos.FiltroDateDesdeHasta
    Friend WithEvents uxfltEstado As Recursos.FiltroCombo
    Friend WithEvents uxColumnIdCompra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdConsultor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreConsultor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEstado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnRazonSocialEmpresaConvenio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumeroCuenta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnImporteTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxToolStripOtros As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripButtonCambiarEstado As System.Windows.Forms.ToolStripButton
End Class
