<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GestionBonosForm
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GestionBonosForm))
        Me.uxToolStripContainer = New System.Windows.Forms.ToolStripContainer
        Me.uxStatusStrip = New System.Windows.Forms.StatusStrip
        Me.uxToolStripStatusLabelFiltro = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxToolStripStatusLabelRegistros = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar
        Me.uxgrd = New System.Windows.Forms.DataGridView
        Me.uxColumnIdBono = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaCaducidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnAnualidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdEstado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnEstado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdCliente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnRazonSocial = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCif = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTelefonoCliente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnEmailCliente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdCursoBonificado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCodigoCompletoCursoBonificado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaInicioCursoBonificado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaFinCursoBonificado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdCursoRegalo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCodigoCursoRegalo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnidalumno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnNIF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTelefonoAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnEmailAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxgbxFiltros = New System.Windows.Forms.GroupBox
        Me.uxfltAccionFormativa = New Recursos.FiltroBuscar
        Me.uxfltCursoBonificado = New Recursos.FiltroCombo
        Me.uxfltCursoRegalo = New Recursos.FiltroCombo
        Me.uxfltCodigo = New Recursos.FiltroText
        Me.uxfltEstado = New Recursos.FiltroList
        Me.uxfltAnualidad = New Recursos.FiltroNumeric
        Me.uxfltFechaCaducidad = New Recursos.FiltroDateDesdeHasta
        Me.uxfltCliente = New Recursos.FiltroBuscar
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
        'myInformacionArchivos
        '
        Me.myInformacionArchivos.IdTipoPropietario = 75
        Me.myInformacionArchivos.ModuloArchivosActivo = True
        '
        'myInformacionInformes
        '
        Me.myInformacionInformes.IdOrigenImpresion = 87
        Me.myInformacionInformes.ModuloInformesActivo = True
        '
        'uxToolStripContainer
        '
        '
        'uxToolStripContainer.BottomToolStripPanel
        '
        Me.uxToolStripContainer.BottomToolStripPanel.BackColor = System.Drawing.Color.FromArgb(146, 173, 216)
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
        Me.uxToolStripContainer.LeftToolStripPanel.BackColor = System.Drawing.Color.FromArgb(146, 173, 216)
        Me.uxToolStripContainer.LeftToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripContainer.LeftToolStripPanelVisible = False
        Me.uxToolStripContainer.Location = New System.Drawing.Point(0, 0)
        Me.uxToolStripContainer.Name = "uxToolStripContainer"
        '
        'uxToolStripContainer.RightToolStripPanel
        '
        Me.uxToolStripContainer.RightToolStripPanel.BackColor = System.Drawing.Color.FromArgb(146, 173, 216)
        Me.uxToolStripContainer.RightToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripContainer.RightToolStripPanelVisible = False
        Me.uxToolStripContainer.Size = New System.Drawing.Size(1016, 734)
        Me.uxToolStripContainer.TabIndex = 0
        Me.uxToolStripContainer.Text = "ToolStripContainer1"
        '
        'uxToolStripContainer.TopToolStripPanel
        '
        Me.uxToolStripContainer.TopToolStripPanel.BackColor = System.Drawing.Color.FromArgb(146, 173, 216)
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
        Me.uxgrd.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.uxgrd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxgrd.BackgroundColor = System.Drawing.Color.FromArgb(120, 167, 184)
        Me.uxgrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdBono, Me.uxColumnCodigo, Me.uxColumnFechaCaducidad, Me.uxColumnAnualidad, Me.uxColumnIdEstado, Me.uxColumnEstado, Me.uxColumnIdCliente, Me.uxColumnRazonSocial, Me.uxColumnCif, Me.uxColumnTelefonoCliente, Me.uxColumnEmailCliente, Me.uxColumnIdCursoBonificado, Me.uxColumnCodigoCompletoCursoBonificado, Me.uxColumnFechaInicioCursoBonificado, Me.uxColumnFechaFinCursoBonificado, Me.uxColumnIdCursoRegalo, Me.uxColumnCodigoCursoRegalo, Me.uxColumnidalumno, Me.uxColumnAlumno, Me.uxColumnNIF, Me.uxColumnTelefonoAlumno, Me.uxColumnEmailAlumno})
        Me.uxgrd.ContextMenuStrip = Me.uxMenuGrid
        Me.uxgrd.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrd.Location = New System.Drawing.Point(3, 131)
        Me.uxgrd.Name = "uxgrd"
        Me.uxgrd.ReadOnly = True
        Me.uxgrd.Size = New System.Drawing.Size(1006, 545)
        Me.uxgrd.TabIndex = 1
        '
        'uxColumnIdBono
        '
        Me.uxColumnIdBono.DataPropertyName = "IdBono"
        Me.uxColumnIdBono.HeaderText = "IdBono"
        Me.uxColumnIdBono.Name = "uxColumnIdBono"
        Me.uxColumnIdBono.ReadOnly = True
        Me.uxColumnIdBono.Visible = False
        '
        'uxColumnCodigo
        '
        Me.uxColumnCodigo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnCodigo.DataPropertyName = "Codigo"
        Me.uxColumnCodigo.HeaderText = "Código"
        Me.uxColumnCodigo.Name = "uxColumnCodigo"
        Me.uxColumnCodigo.ReadOnly = True
        Me.uxColumnCodigo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.uxColumnCodigo.Width = 80
        '
        'uxColumnFechaCaducidad
        '
        Me.uxColumnFechaCaducidad.DataPropertyName = "FechaCaducidad"
        Me.uxColumnFechaCaducidad.FillWeight = 51.22326!
        Me.uxColumnFechaCaducidad.HeaderText = "F.Caducidad"
        Me.uxColumnFechaCaducidad.Name = "uxColumnFechaCaducidad"
        Me.uxColumnFechaCaducidad.ReadOnly = True
        '
        'uxColumnAnualidad
        '
        Me.uxColumnAnualidad.DataPropertyName = "Anualidad"
        Me.uxColumnAnualidad.FillWeight = 81.95719!
        Me.uxColumnAnualidad.HeaderText = "Anualidad"
        Me.uxColumnAnualidad.Name = "uxColumnAnualidad"
        Me.uxColumnAnualidad.ReadOnly = True
        '
        'uxColumnIdEstado
        '
        Me.uxColumnIdEstado.DataPropertyName = "IdTipoEstado"
        Me.uxColumnIdEstado.HeaderText = "IdEstado"
        Me.uxColumnIdEstado.Name = "uxColumnIdEstado"
        Me.uxColumnIdEstado.ReadOnly = True
        Me.uxColumnIdEstado.Visible = False
        '
        'uxColumnEstado
        '
        Me.uxColumnEstado.DataPropertyName = "Estado"
        Me.uxColumnEstado.FillWeight = 133.3268!
        Me.uxColumnEstado.HeaderText = "Estado"
        Me.uxColumnEstado.Name = "uxColumnEstado"
        Me.uxColumnEstado.ReadOnly = True
        '
        'uxColumnIdCliente
        '
        Me.uxColumnIdCliente.DataPropertyName = "IdCliente"
        Me.uxColumnIdCliente.HeaderText = "IdCliente"
        Me.uxColumnIdCliente.Name = "uxColumnIdCliente"
        Me.uxColumnIdCliente.ReadOnly = True
        Me.uxColumnIdCliente.Visible = False
        '
        'uxColumnRazonSocial
        '
        Me.uxColumnRazonSocial.DataPropertyName = "RazonSocial"
        Me.uxColumnRazonSocial.FillWeight = 219.1875!
        Me.uxColumnRazonSocial.HeaderText = "Razon social"
        Me.uxColumnRazonSocial.Name = "uxColumnRazonSocial"
        Me.uxColumnRazonSocial.ReadOnly = True
        '
        'uxColumnCif
        '
        Me.uxColumnCif.DataPropertyName = "CIF"
        Me.uxColumnCif.FillWeight = 362.6972!
        Me.uxColumnCif.HeaderText = "Cif"
        Me.uxColumnCif.Name = "uxColumnCif"
        Me.uxColumnCif.ReadOnly = True
        '
        'uxColumnTelefonoCliente
        '
        Me.uxColumnTelefonoCliente.DataPropertyName = "TelefonoCliente"
        Me.uxColumnTelefonoCliente.FillWeight = 602.5641!
        Me.uxColumnTelefonoCliente.HeaderText = "Telefono"
        Me.uxColumnTelefonoCliente.Name = "uxColumnTelefonoCliente"
        Me.uxColumnTelefonoCliente.ReadOnly = True
        '
        'uxColumnEmailCliente
        '
        Me.uxColumnEmailCliente.DataPropertyName = "EmailCliente"
        Me.uxColumnEmailCliente.FillWeight = 5.449283!
        Me.uxColumnEmailCliente.HeaderText = "Email"
        Me.uxColumnEmailCliente.Name = "uxColumnEmailCliente"
        Me.uxColumnEmailCliente.ReadOnly = True
        '
        'uxColumnIdCursoBonificado
        '
        Me.uxColumnIdCursoBonificado.DataPropertyName = "IdCursoBonificado"
        Me.uxColumnIdCursoBonificado.HeaderText = "IdCursoBonificado"
        Me.uxColumnIdCursoBonificado.Name = "uxColumnIdCursoBonificado"
        Me.uxColumnIdCursoBonificado.ReadOnly = True
        Me.uxColumnIdCursoBonificado.Visible = False
        '
        'uxColumnCodigoCompletoCursoBonificado
        '
        Me.uxColumnCodigoCompletoCursoBonificado.DataPropertyName = "CodigoCompletoCursoBonificado"
        Me.uxColumnCodigoCompletoCursoBonificado.FillWeight = 5.449283!
        Me.uxColumnCodigoCompletoCursoBonificado.HeaderText = "Código"
        Me.uxColumnCodigoCompletoCursoBonificado.Name = "uxColumnCodigoCompletoCursoBonificado"
        Me.uxColumnCodigoCompletoCursoBonificado.ReadOnly = True
        '
        'uxColumnFechaInicioCursoBonificado
        '
        Me.uxColumnFechaInicioCursoBonificado.DataPropertyName = "FechaInicioCursoBonificado"
        Me.uxColumnFechaInicioCursoBonificado.FillWeight = 5.449283!
        Me.uxColumnFechaInicioCursoBonificado.HeaderText = "F. inicio"
        Me.uxColumnFechaInicioCursoBonificado.Name = "uxColumnFechaInicioCursoBonificado"
        Me.uxColumnFechaInicioCursoBonificado.ReadOnly = True
        '
        'uxColumnFechaFinCursoBonificado
        '
        Me.uxColumnFechaFinCursoBonificado.DataPropertyName = "FechaFinCursoBonificado"
        Me.uxColumnFechaFinCursoBonificado.FillWeight = 5.449283!
        Me.uxColumnFechaFinCursoBonificado.HeaderText = "F. fin"
        Me.uxColumnFechaFinCursoBonificado.Name = "uxColumnFechaFinCursoBonificado"
        Me.uxColumnFechaFinCursoBonificado.ReadOnly = True
        '
        'uxColumnIdCursoRegalo
        '
        Me.uxColumnIdCursoRegalo.DataPropertyName = "IdCursoRegalo"
        Me.uxColumnIdCursoRegalo.HeaderText = "IdCursoRegalo"
        Me.uxColumnIdCursoRegalo.Name = "uxColumnIdCursoRegalo"
        Me.uxColumnIdCursoRegalo.ReadOnly = True
        Me.uxColumnIdCursoRegalo.Visible = False
        '
        'uxColumnCodigoCursoRegalo
        '
        Me.uxColumnCodigoCursoRegalo.DataPropertyName = "CodigoCursoRegalo"
        Me.uxColumnCodigoCursoRegalo.FillWeight = 5.449283!
        Me.uxColumnCodigoCursoRegalo.HeaderText = "Código"
        Me.uxColumnCodigoCursoRegalo.Name = "uxColumnCodigoCursoRegalo"
        Me.uxColumnCodigoCursoRegalo.ReadOnly = True
        '
        'uxColumnidalumno
        '
        Me.uxColumnidalumno.DataPropertyName = "idalumno"
        Me.uxColumnidalumno.HeaderText = "idalumno"
        Me.uxColumnidalumno.Name = "uxColumnidalumno"
        Me.uxColumnidalumno.ReadOnly = True
        Me.uxColumnidalumno.Visible = False
        '
        'uxColumnAlumno
        '
        Me.uxColumnAlumno.DataPropertyName = "AlumnoRegalo"
        Me.uxColumnAlumno.FillWeight = 5.449283!
        Me.uxColumnAlumno.HeaderText = "Alumno"
        Me.uxColumnAlumno.Name = "uxColumnAlumno"
        Me.uxColumnAlumno.ReadOnly = True
        '
        'uxColumnNIF
        '
        Me.uxColumnNIF.DataPropertyName = "NIFAlumnoRegalo"
        Me.uxColumnNIF.FillWeight = 5.449283!
        Me.uxColumnNIF.HeaderText = "NIF"
        Me.uxColumnNIF.Name = "uxColumnNIF"
        Me.uxColumnNIF.ReadOnly = True
        '
        'uxColumnTelefonoAlumno
        '
        Me.uxColumnTelefonoAlumno.DataPropertyName = "TelefonoAlumnoRegalo"
        Me.uxColumnTelefonoAlumno.FillWeight = 5.449283!
        Me.uxColumnTelefonoAlumno.HeaderText = "Telefono"
        Me.uxColumnTelefonoAlumno.Name = "uxColumnTelefonoAlumno"
        Me.uxColumnTelefonoAlumno.ReadOnly = True
        '
        'uxColumnEmailAlumno
        '
        Me.uxColumnEmailAlumno.DataPropertyName = "EmailAlumnoRegalo"
        Me.uxColumnEmailAlumno.FillWeight = 5.449283!
        Me.uxColumnEmailAlumno.HeaderText = "Email"
        Me.uxColumnEmailAlumno.Name = "uxColumnEmailAlumno"
        Me.uxColumnEmailAlumno.ReadOnly = True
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
        Me.uxgbxFiltros.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.uxgbxFiltros.BackColor = System.Drawing.SystemColors.Control
        Me.uxgbxFiltros.Controls.Add(Me.uxfltAccionFormativa)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltCursoBonificado)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltCursoRegalo)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltCodigo)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltEstado)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltAnualidad)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltFechaCaducidad)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltCliente)
        Me.uxgbxFiltros.Controls.Add(Me.uxbtnBuscar)
        Me.uxgbxFiltros.Location = New System.Drawing.Point(3, 3)
        Me.uxgbxFiltros.Name = "uxgbxFiltros"
        Me.uxgbxFiltros.Size = New System.Drawing.Size(1006, 122)
        Me.uxgbxFiltros.TabIndex = 0
        Me.uxgbxFiltros.TabStop = False
        '
        'uxfltAccionFormativa
        '
        Me.uxfltAccionFormativa.AnchoListBox = 0
        Me.uxfltAccionFormativa.BackColor = System.Drawing.Color.Transparent
        Me.uxfltAccionFormativa.Buscador = True
        Me.uxfltAccionFormativa.CargadoDatos = Recursos.FiltroBuscar.TipoCargadoDatos.Manual
        Me.uxfltAccionFormativa.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        '
        '
        '
        Me.uxfltAccionFormativa.CheckBox.AutoSize = True
        Me.uxfltAccionFormativa.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltAccionFormativa.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltAccionFormativa.CheckBox.Name = "uxchkFiltro"
        Me.uxfltAccionFormativa.CheckBox.Size = New System.Drawing.Size(86, 17)
        Me.uxfltAccionFormativa.CheckBox.TabIndex = 0
        Me.uxfltAccionFormativa.CheckBox.Text = "A. formativa"
        Me.uxfltAccionFormativa.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltAccionFormativa.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltAccionFormativa.ControlEnlazado = Nothing
        Me.uxfltAccionFormativa.DataTable = Nothing
        Me.uxfltAccionFormativa.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltAccionFormativa.IgnorarAcentos = False
        Me.uxfltAccionFormativa.LanzarClickBotonF4 = False
        Me.uxfltAccionFormativa.Location = New System.Drawing.Point(315, 17)
        Me.uxfltAccionFormativa.MargenPanelControles = 0
        Me.uxfltAccionFormativa.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltAccionFormativa.MiembroFiltrar = Nothing
        Me.uxfltAccionFormativa.MiembroMostrar = "Denominacion"
        Me.uxfltAccionFormativa.MiembroValor = "IdAccionFormativa"
        Me.uxfltAccionFormativa.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltAccionFormativa.Name = "uxfltAccionFormativa"
        Me.uxfltAccionFormativa.NombreParametro = "@IdAccionFormativa"
        Me.uxfltAccionFormativa.NombreParametroFiltrado = "@Denominacion"
        Me.uxfltAccionFormativa.ProcSelect = "up_fe_AccionesFormativas_Select"
        Me.uxfltAccionFormativa.Size = New System.Drawing.Size(399, 24)
        Me.uxfltAccionFormativa.TabIndex = 4
        Me.uxfltAccionFormativa.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltAccionFormativa.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxfltCursoBonificado
        '
        Me.uxfltCursoBonificado.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCursoBonificado.CargarConSiNo = True
        '
        '
        '
        Me.uxfltCursoBonificado.CheckBox.AutoSize = True
        Me.uxfltCursoBonificado.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCursoBonificado.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltCursoBonificado.CheckBox.Name = "uxchkFiltro"
        Me.uxfltCursoBonificado.CheckBox.Size = New System.Drawing.Size(106, 17)
        Me.uxfltCursoBonificado.CheckBox.TabIndex = 0
        Me.uxfltCursoBonificado.CheckBox.Text = "Curso bonificado"
        Me.uxfltCursoBonificado.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltCursoBonificado.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltCursoBonificado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltCursoBonificado.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltCursoBonificado.Location = New System.Drawing.Point(719, 41)
        Me.uxfltCursoBonificado.MargenPanelControles = 0
        Me.uxfltCursoBonificado.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltCursoBonificado.MiembroMostrar = Nothing
        Me.uxfltCursoBonificado.MiembroValor = Nothing
        Me.uxfltCursoBonificado.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltCursoBonificado.Name = "uxfltCursoBonificado"
        Me.uxfltCursoBonificado.NombreParametro = "@CursoBonificado"
        Me.uxfltCursoBonificado.ProcSelect = Nothing
        Me.uxfltCursoBonificado.Size = New System.Drawing.Size(169, 24)
        Me.uxfltCursoBonificado.TabIndex = 7
        '
        'uxfltCursoRegalo
        '
        Me.uxfltCursoRegalo.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCursoRegalo.CargarConSiNo = True
        '
        '
        '
        Me.uxfltCursoRegalo.CheckBox.AutoSize = True
        Me.uxfltCursoRegalo.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCursoRegalo.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltCursoRegalo.CheckBox.Name = "uxchkFiltro"
        Me.uxfltCursoRegalo.CheckBox.Size = New System.Drawing.Size(87, 17)
        Me.uxfltCursoRegalo.CheckBox.TabIndex = 0
        Me.uxfltCursoRegalo.CheckBox.Text = "Curso regalo"
        Me.uxfltCursoRegalo.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltCursoRegalo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltCursoRegalo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltCursoRegalo.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltCursoRegalo.Location = New System.Drawing.Point(719, 17)
        Me.uxfltCursoRegalo.MargenPanelControles = 0
        Me.uxfltCursoRegalo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltCursoRegalo.MiembroMostrar = Nothing
        Me.uxfltCursoRegalo.MiembroValor = Nothing
        Me.uxfltCursoRegalo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltCursoRegalo.Name = "uxfltCursoRegalo"
        Me.uxfltCursoRegalo.NombreParametro = "@CursoRegalo"
        Me.uxfltCursoRegalo.ProcSelect = Nothing
        Me.uxfltCursoRegalo.Size = New System.Drawing.Size(169, 24)
        Me.uxfltCursoRegalo.TabIndex = 6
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
        Me.uxfltCodigo.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltCodigo.CheckBox.Name = "uxchkFiltro"
        Me.uxfltCodigo.CheckBox.Size = New System.Drawing.Size(59, 17)
        Me.uxfltCodigo.CheckBox.TabIndex = 0
        Me.uxfltCodigo.CheckBox.Text = "Código"
        Me.uxfltCodigo.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltCodigo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltCodigo.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltCodigo.Location = New System.Drawing.Point(4, 89)
        Me.uxfltCodigo.MargenPanelControles = -25
        Me.uxfltCodigo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltCodigo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltCodigo.Name = "uxfltCodigo"
        Me.uxfltCodigo.NombreParametro = "@Codigo"
        Me.uxfltCodigo.Size = New System.Drawing.Size(184, 24)
        Me.uxfltCodigo.TabIndex = 3
        Me.uxfltCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltCodigo.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Contiene
        Me.uxfltCodigo.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxfltEstado
        '
        Me.uxfltEstado.AutoCargarDatos = True
        Me.uxfltEstado.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.uxfltEstado.CheckBox.AutoSize = True
        Me.uxfltEstado.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEstado.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltEstado.CheckBox.Name = "uxchkFiltro"
        Me.uxfltEstado.CheckBox.Size = New System.Drawing.Size(59, 17)
        Me.uxfltEstado.CheckBox.TabIndex = 0
        Me.uxfltEstado.CheckBox.Text = "Estado"
        Me.uxfltEstado.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltEstado.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltEstado.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltEstado.Location = New System.Drawing.Point(315, 41)
        Me.uxfltEstado.MargenPanelControles = 0
        Me.uxfltEstado.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltEstado.MiembroMostrar = "Nombre"
        Me.uxfltEstado.MiembroValor = "IdTipo"
        Me.uxfltEstado.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltEstado.Name = "uxfltEstado"
        Me.uxfltEstado.NombreParametro = "@CadenaIdsTipoEstado"
        Me.uxfltEstado.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "67"))
        Me.uxfltEstado.ProcSelect = "up_fe_Tipos_Select"
        Me.uxfltEstado.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxfltEstado.Size = New System.Drawing.Size(399, 60)
        Me.uxfltEstado.TabIndex = 5
        '
        'uxfltAnualidad
        '
        Me.uxfltAnualidad.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.uxfltAnualidad.CheckBox.AutoSize = True
        Me.uxfltAnualidad.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltAnualidad.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltAnualidad.CheckBox.Name = "uxchkFiltro"
        Me.uxfltAnualidad.CheckBox.Size = New System.Drawing.Size(73, 17)
        Me.uxfltAnualidad.CheckBox.TabIndex = 0
        Me.uxfltAnualidad.CheckBox.Text = "Anualidad"
        Me.uxfltAnualidad.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltAnualidad.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltAnualidad.DecimalPlaces = 0
        Me.uxfltAnualidad.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltAnualidad.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxfltAnualidad.Location = New System.Drawing.Point(4, 65)
        Me.uxfltAnualidad.MargenPanelControles = -25
        Me.uxfltAnualidad.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltAnualidad.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.uxfltAnualidad.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxfltAnualidad.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltAnualidad.Name = "uxfltAnualidad"
        Me.uxfltAnualidad.NombreParametro = "@Anualidad"
        Me.uxfltAnualidad.Size = New System.Drawing.Size(184, 24)
        Me.uxfltAnualidad.TabIndex = 2
        Me.uxfltAnualidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxfltAnualidad.ThousandsSeparator = False
        Me.uxfltAnualidad.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Igual
        Me.uxfltAnualidad.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxfltFechaCaducidad
        '
        Me.uxfltFechaCaducidad.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.uxfltFechaCaducidad.CheckBox.AutoSize = True
        Me.uxfltFechaCaducidad.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaCaducidad.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltFechaCaducidad.CheckBox.Name = "uxchkFiltro"
        Me.uxfltFechaCaducidad.CheckBox.Size = New System.Drawing.Size(87, 17)
        Me.uxfltFechaCaducidad.CheckBox.TabIndex = 0
        Me.uxfltFechaCaducidad.CheckBox.Text = "F. caducidad"
        Me.uxfltFechaCaducidad.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltFechaCaducidad.ColorFocoDesde = System.Drawing.Color.LightCyan
        Me.uxfltFechaCaducidad.ColorFocoHasta = System.Drawing.Color.LightCyan
        Me.uxfltFechaCaducidad.DiaInicialDesde = Recursos.DateTimePickerI.TipoDiaInicial.Hoy
        Me.uxfltFechaCaducidad.DiaInicialHasta = Recursos.DateTimePickerI.TipoDiaInicial.Hoy
        Me.uxfltFechaCaducidad.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltFechaCaducidad.FormatDesde = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaCaducidad.FormatHasta = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaCaducidad.Location = New System.Drawing.Point(4, 41)
        Me.uxfltFechaCaducidad.MargenPanelControles = -25
        Me.uxfltFechaCaducidad.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltFechaCaducidad.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltFechaCaducidad.Name = "uxfltFechaCaducidad"
        Me.uxfltFechaCaducidad.NombreParametroDesde = "@FechaCaducidadDesde"
        Me.uxfltFechaCaducidad.NombreParametroHasta = "@FechaCaducidadHasta"
        Me.uxfltFechaCaducidad.Size = New System.Drawing.Size(306, 24)
        Me.uxfltFechaCaducidad.TabIndex = 1
        '
        'uxfltCliente
        '
        Me.uxfltCliente.AnchoListBox = 0
        Me.uxfltCliente.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCliente.Buscador = True
        Me.uxfltCliente.CargadoDatos = Recursos.FiltroBuscar.TipoCargadoDatos.Manual
        Me.uxfltCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        '
        '
        '
        Me.uxfltCliente.CheckBox.AutoSize = True
        Me.uxfltCliente.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCliente.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltCliente.CheckBox.Name = "uxchkFiltro"
        Me.uxfltCliente.CheckBox.Size = New System.Drawing.Size(59, 17)
        Me.uxfltCliente.CheckBox.TabIndex = 0
        Me.uxfltCliente.CheckBox.Text = "Cliente"
        Me.uxfltCliente.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltCliente.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltCliente.ControlEnlazado = Nothing
        Me.uxfltCliente.DataTable = Nothing
        Me.uxfltCliente.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltCliente.IgnorarAcentos = False
        Me.uxfltCliente.LanzarClickBotonF4 = False
        Me.uxfltCliente.Location = New System.Drawing.Point(4, 17)
        Me.uxfltCliente.MargenPanelControles = -25
        Me.uxfltCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltCliente.MiembroFiltrar = Nothing
        Me.uxfltCliente.MiembroMostrar = "RazonSocial"
        Me.uxfltCliente.MiembroValor = "IdCliente"
        Me.uxfltCliente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltCliente.Name = "uxfltCliente"
        Me.uxfltCliente.NombreParametro = "@IdCliente"
        Me.uxfltCliente.NombreParametroFiltrado = "@RazonSocial"
        Me.uxfltCliente.ProcSelect = "up_fe_Clientes_Select"
        Me.uxfltCliente.Size = New System.Drawing.Size(306, 24)
        Me.uxfltCliente.TabIndex = 0
        Me.uxfltCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltCliente.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxbtnBuscar
        '
        Me.uxbtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.uxbtnBuscar.Location = New System.Drawing.Point(939, 61)
        Me.uxbtnBuscar.Name = "uxbtnBuscar"
        Me.uxbtnBuscar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uxbtnBuscar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscar.TabIndex = 8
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
        'GestionBonosForm
        '
        Me.Alto = 300
        Me.Ancho = 300
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonBuscar = Me.uxbtnBuscar
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxToolStripContainer)
        Me.DoubleBuffered = True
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
        Me.Name = "GestionBonosForm"
        Me.NombreId = "@IdBono"
        Me.NombreIdRegistro = "IdBono"
        Me.NombreMostrarModoSeleccion = "Codigo"
        Me.NombreValorModoSeleccion = "IdBono"
        Me.Posicion = New System.Drawing.Point(15, 15)
        Me.ProcDelete = "up_fe_Bonos_Delete"
        Me.ProcInsert = "up_fe_Bonos_Insert"
        Me.ProcSelect = "up_fe_Bonos_Select"
        Me.ProcUpdate = "up_fe_Bonos_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Ticket16"
        Me.Text = "Gestión de Bonos Cursos CLUB"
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
    Friend WithEvents uxfltAccionFormativa As Recursos.FiltroBuscar
    Friend WithEvents uxfltCursoBonificado As Recursos.FiltroCombo
    Friend WithEvents uxfltCursoRegalo As Recursos.FiltroCombo
    Friend WithEvents uxfltCodigo As Recursos.FiltroText
    Friend WithEvents uxfltEstado As Recursos.FiltroList
    Friend WithEvents uxfltAnualidad As Recursos.FiltroNumeric
    Friend WithEvents uxfltFechaCaducidad As Recursos.FiltroDateDesdeHasta
    Friend WithEvents uxfltCliente As Recursos.FiltroBuscar
    Friend WithEvents uxColumnIdBono As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaCaducidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnAnualidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdEstado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEstado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnRazonSocial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCif As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTelefonoCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEmailCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCursoBonificado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoCompletoCursoBonificado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaInicioCursoBonificado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaFinCursoBonificado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCursoRegalo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoCursoRegalo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnidalumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNIF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTelefonoAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEmailAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
