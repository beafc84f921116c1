Partial Class CursosForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CursosForm))
        Me.uxToolStripContainer = New System.Windows.Forms.ToolStripContainer()
        Me.uxStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.uxToolStripStatusLabelFiltro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.uxToolStripStatusLabelRegistros = New System.Windows.Forms.ToolStripStatusLabel()
        Me.uxToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.uxgrd = New System.Windows.Forms.DataGridView()
        Me.uxColumnIdCurso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdTipoModalidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoCompleto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnAno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoProducto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigosBonos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoAgrupacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnAgrupacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoAccion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDenominacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoAccion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnModalidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnHoras = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnHorasDistancia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoAccionCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoGrupoCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEstado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDelegacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnProvincia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPoblacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaInicio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaFin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaComunicacionFTFE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaPrevistaComunicacionFTFE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnBonificado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaBonificacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEntidadImpartidora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDocumentacionPendiente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnUbicacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnAlumnosCurso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNumeroMaterialesEnviados = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnMaterialesEntregados = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaUltimoEnvioMaterial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNumeroDocumentosEnviados = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDocumentosEntregados = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaUltimoEnvioDocumento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNumeroDiplomasEnviados = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDiplomasEntregados = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaUltimoEnvioDiploma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnConIncidencias = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDireccionURLCampusValidadaTexto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPersonalTecnicoGestion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxGroupBoxFiltros = New System.Windows.Forms.GroupBox()
        Me.uxfltCodigoGrupoCliente = New Recursos.FiltroText()
        Me.uxcmb = New Recursos.FiltroCombo()
        Me.uxfltCodigoBonoGenerado = New Recursos.FiltroCombo()
        Me.uxfltCodigoBono = New Recursos.FiltroText()
        Me.uxfltIdPreinscriptorLatam = New Recursos.FiltroBuscar()
        Me.uxfltDireccionUrlCampusValidada = New Recursos.FiltroCombo()
        Me.uxfltCodigoAccionCliente = New Recursos.FiltroText()
        Me.uxcmbConIncidencias = New Recursos.FiltroCombo()
        Me.uxfltFechaPrevistaComunicacionFTFE = New Recursos.FiltroDateDesdeHasta()
        Me.uxfltFechaEnvioMateriales = New Recursos.FiltroDateDesdeHasta()
        Me.uxfltMaterialesEntregados = New Recursos.FiltroCombo()
        Me.uxfltDocumentacionPendiente = New Recursos.FiltroCombo()
        Me.uxfltFechaEntregaDiplomas = New Recursos.FiltroDateDesdeHasta()
        Me.uxfltFechaEntregaDocumentos = New Recursos.FiltroDateDesdeHasta()
        Me.uxfltDocumentosEntregados = New Recursos.FiltroCombo()
        Me.uxfltDiplomasEntregados = New Recursos.FiltroCombo()
        Me.uxfltCliente = New Recursos.FiltroBuscar()
        Me.uxFiltroCursos = New RecursosFE.FiltroCursos()
        Me.uxbtnBuscar = New System.Windows.Forms.Button()
        Me.uxToolStripOtros = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripButtonVerAlumnosYDocentes = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonVerDocumentacion = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonUbicacionDocumentacion = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonHorario = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonHorarioDistancia = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonImprimirDocumentos = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonImprimirDiplomas = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonVerEnviosMaterial = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonCursosInspecciones = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonVerIncidencias = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonVerListadoEnvios = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonVerAlertas = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonLlamadas = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonGenerarExcelAlumnos = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonImportarExcelAlumnos = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonDocentesCursoTiposEncuestaAsociadoA = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripGeneral = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripButtonNuevo = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonVer = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonModificar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonEliminar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.uxToolStripButtonSalir = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripExportacionXmlFTFE = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripButtonParticipantes = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonInicioGrupos = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonFinalizacionGrupos = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonFinalizacionGruposCodigosCliente = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripDatos = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripButtonFiltrar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonBuscar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripImportaciones = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripButtonImportarArchivosExcelAlumnos = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonVerArchivosExcelAlumnos = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripContainer.BottomToolStripPanel.SuspendLayout()
        Me.uxToolStripContainer.ContentPanel.SuspendLayout()
        Me.uxToolStripContainer.TopToolStripPanel.SuspendLayout()
        Me.uxToolStripContainer.SuspendLayout()
        Me.uxStatusStrip.SuspendLayout()
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxGroupBoxFiltros.SuspendLayout()
        Me.uxToolStripOtros.SuspendLayout()
        Me.uxToolStripGeneral.SuspendLayout()
        Me.uxToolStripExportacionXmlFTFE.SuspendLayout()
        Me.uxToolStripDatos.SuspendLayout()
        Me.uxToolStripImportaciones.SuspendLayout()
        Me.SuspendLayout()
        '
        'myInformacionArchivos
        '
        Me.myInformacionArchivos.IdTipoPropietario = 8
        Me.myInformacionArchivos.ModuloArchivosActivo = True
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
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripImportaciones)
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripOtros)
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripGeneral)
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripExportacionXmlFTFE)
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
        Me.uxgrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdCurso, Me.uxColumnIdTipoModalidad, Me.uxColumnIdAccionFormativa, Me.uxColumnCodigoCompleto, Me.uxColumnNombre, Me.uxColumnAno, Me.uxColumnTipoProducto, Me.uxColumnCodigosBonos, Me.uxColumnCodigoAgrupacion, Me.uxColumnAgrupacion, Me.uxColumnCodigoAccion, Me.uxColumnDenominacion, Me.uxColumnTipoAccion, Me.uxColumnModalidad, Me.uxColumnHoras, Me.uxColumnHorasDistancia, Me.uxColumnCodigo, Me.uxColumnCodigoAccionCliente, Me.uxColumnCodigoGrupoCliente, Me.uxColumnEstado, Me.uxColumnDelegacion, Me.uxColumnProvincia, Me.uxColumnPoblacion, Me.uxColumnFechaInicio, Me.uxColumnFechaFin, Me.uxColumnFechaComunicacionFTFE, Me.uxColumnFechaPrevistaComunicacionFTFE, Me.uxColumnBonificado, Me.uxColumnFechaBonificacion, Me.uxColumnEntidadImpartidora, Me.uxColumnDocumentacionPendiente, Me.uxColumnUbicacion, Me.uxColumnAlumnosCurso, Me.uxColumnNumeroMaterialesEnviados, Me.uxColumnMaterialesEntregados, Me.uxColumnFechaUltimoEnvioMaterial, Me.uxColumnNumeroDocumentosEnviados, Me.uxColumnDocumentosEntregados, Me.uxColumnFechaUltimoEnvioDocumento, Me.uxColumnNumeroDiplomasEnviados, Me.uxColumnDiplomasEntregados, Me.uxColumnFechaUltimoEnvioDiploma, Me.uxColumnConIncidencias, Me.uxColumnDireccionURLCampusValidadaTexto, Me.uxColumnPersonalTecnicoGestion})
        Me.uxgrd.ContextMenuStrip = Me.uxMenuGrid
        Me.uxgrd.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrd.Location = New System.Drawing.Point(3, 258)
        Me.uxgrd.Name = "uxgrd"
        Me.uxgrd.ReadOnly = True
        Me.uxgrd.Size = New System.Drawing.Size(1006, 420)
        Me.uxgrd.TabIndex = 1
        '
        'uxColumnIdCurso
        '
        Me.uxColumnIdCurso.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnIdCurso.DataPropertyName = "IdCurso"
        Me.uxColumnIdCurso.HeaderText = "IdCurso"
        Me.uxColumnIdCurso.Name = "uxColumnIdCurso"
        Me.uxColumnIdCurso.ReadOnly = True
        Me.uxColumnIdCurso.Visible = False
        '
        'uxColumnIdTipoModalidad
        '
        Me.uxColumnIdTipoModalidad.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnIdTipoModalidad.DataPropertyName = "IdTipoModalidad"
        Me.uxColumnIdTipoModalidad.HeaderText = "IdTipoModalidad"
        Me.uxColumnIdTipoModalidad.Name = "uxColumnIdTipoModalidad"
        Me.uxColumnIdTipoModalidad.ReadOnly = True
        Me.uxColumnIdTipoModalidad.Visible = False
        '
        'uxColumnIdAccionFormativa
        '
        Me.uxColumnIdAccionFormativa.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnIdAccionFormativa.DataPropertyName = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativa.HeaderText = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativa.Name = "uxColumnIdAccionFormativa"
        Me.uxColumnIdAccionFormativa.ReadOnly = True
        Me.uxColumnIdAccionFormativa.Visible = False
        '
        'uxColumnCodigoCompleto
        '
        Me.uxColumnCodigoCompleto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnCodigoCompleto.DataPropertyName = "CodigoCompleto"
        Me.uxColumnCodigoCompleto.HeaderText = "Código completo"
        Me.uxColumnCodigoCompleto.Name = "uxColumnCodigoCompleto"
        Me.uxColumnCodigoCompleto.ReadOnly = True
        '
        'uxColumnNombre
        '
        Me.uxColumnNombre.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnNombre.DataPropertyName = "Nombre"
        Me.uxColumnNombre.HeaderText = "Nombre"
        Me.uxColumnNombre.Name = "uxColumnNombre"
        Me.uxColumnNombre.ReadOnly = True
        Me.uxColumnNombre.Visible = False
        '
        'uxColumnAno
        '
        Me.uxColumnAno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnAno.DataPropertyName = "Ano"
        Me.uxColumnAno.HeaderText = "Año"
        Me.uxColumnAno.Name = "uxColumnAno"
        Me.uxColumnAno.ReadOnly = True
        Me.uxColumnAno.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.uxColumnAno.Width = 40
        '
        'uxColumnTipoProducto
        '
        Me.uxColumnTipoProducto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnTipoProducto.DataPropertyName = "TipoProducto"
        Me.uxColumnTipoProducto.HeaderText = "Tipo producto"
        Me.uxColumnTipoProducto.Name = "uxColumnTipoProducto"
        Me.uxColumnTipoProducto.ReadOnly = True
        Me.uxColumnTipoProducto.Width = 110
        '
        'uxColumnCodigosBonos
        '
        Me.uxColumnCodigosBonos.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnCodigosBonos.DataPropertyName = "CodigosBonosGenerados"
        Me.uxColumnCodigosBonos.HeaderText = "Códigos bono generados"
        Me.uxColumnCodigosBonos.Name = "uxColumnCodigosBonos"
        Me.uxColumnCodigosBonos.ReadOnly = True
        Me.uxColumnCodigosBonos.Width = 125
        '
        'uxColumnCodigoAgrupacion
        '
        Me.uxColumnCodigoAgrupacion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnCodigoAgrupacion.DataPropertyName = "CodigoAgrupacion"
        Me.uxColumnCodigoAgrupacion.HeaderText = "Código agrupación"
        Me.uxColumnCodigoAgrupacion.Name = "uxColumnCodigoAgrupacion"
        Me.uxColumnCodigoAgrupacion.ReadOnly = True
        Me.uxColumnCodigoAgrupacion.Width = 80
        '
        'uxColumnAgrupacion
        '
        Me.uxColumnAgrupacion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnAgrupacion.DataPropertyName = "Agrupacion"
        Me.uxColumnAgrupacion.HeaderText = "Agrupación"
        Me.uxColumnAgrupacion.Name = "uxColumnAgrupacion"
        Me.uxColumnAgrupacion.ReadOnly = True
        Me.uxColumnAgrupacion.Width = 140
        '
        'uxColumnCodigoAccion
        '
        Me.uxColumnCodigoAccion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnCodigoAccion.DataPropertyName = "CodigoAccion"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.NullValue = Nothing
        Me.uxColumnCodigoAccion.DefaultCellStyle = DataGridViewCellStyle31
        Me.uxColumnCodigoAccion.HeaderText = "Código acción"
        Me.uxColumnCodigoAccion.Name = "uxColumnCodigoAccion"
        Me.uxColumnCodigoAccion.ReadOnly = True
        Me.uxColumnCodigoAccion.Width = 55
        '
        'uxColumnDenominacion
        '
        Me.uxColumnDenominacion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnDenominacion.DataPropertyName = "Denominacion"
        Me.uxColumnDenominacion.HeaderText = "Denominación"
        Me.uxColumnDenominacion.Name = "uxColumnDenominacion"
        Me.uxColumnDenominacion.ReadOnly = True
        Me.uxColumnDenominacion.Width = 180
        '
        'uxColumnTipoAccion
        '
        Me.uxColumnTipoAccion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnTipoAccion.DataPropertyName = "TipoAccion"
        Me.uxColumnTipoAccion.HeaderText = "Tipo acción"
        Me.uxColumnTipoAccion.Name = "uxColumnTipoAccion"
        Me.uxColumnTipoAccion.ReadOnly = True
        Me.uxColumnTipoAccion.Width = 85
        '
        'uxColumnModalidad
        '
        Me.uxColumnModalidad.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnModalidad.DataPropertyName = "Modalidad"
        Me.uxColumnModalidad.HeaderText = "Modalidad"
        Me.uxColumnModalidad.Name = "uxColumnModalidad"
        Me.uxColumnModalidad.ReadOnly = True
        Me.uxColumnModalidad.Width = 80
        '
        'uxColumnHoras
        '
        Me.uxColumnHoras.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnHoras.DataPropertyName = "HorasTotales"
        Me.uxColumnHoras.HeaderText = "Horas"
        Me.uxColumnHoras.Name = "uxColumnHoras"
        Me.uxColumnHoras.ReadOnly = True
        Me.uxColumnHoras.Width = 60
        '
        'uxColumnHorasDistancia
        '
        Me.uxColumnHorasDistancia.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnHorasDistancia.DataPropertyName = "HorasDistancia"
        Me.uxColumnHorasDistancia.HeaderText = "HorasDistancia"
        Me.uxColumnHorasDistancia.Name = "uxColumnHorasDistancia"
        Me.uxColumnHorasDistancia.ReadOnly = True
        Me.uxColumnHorasDistancia.Visible = False
        '
        'uxColumnCodigo
        '
        Me.uxColumnCodigo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnCodigo.DataPropertyName = "Codigo"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.uxColumnCodigo.DefaultCellStyle = DataGridViewCellStyle32
        Me.uxColumnCodigo.HeaderText = "Código curso"
        Me.uxColumnCodigo.Name = "uxColumnCodigo"
        Me.uxColumnCodigo.ReadOnly = True
        Me.uxColumnCodigo.Width = 60
        '
        'uxColumnCodigoAccionCliente
        '
        Me.uxColumnCodigoAccionCliente.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnCodigoAccionCliente.DataPropertyName = "CodigoAccionCliente"
        Me.uxColumnCodigoAccionCliente.HeaderText = "Cód. acción cliente"
        Me.uxColumnCodigoAccionCliente.Name = "uxColumnCodigoAccionCliente"
        Me.uxColumnCodigoAccionCliente.ReadOnly = True
        Me.uxColumnCodigoAccionCliente.Width = 110
        '
        'uxColumnCodigoGrupoCliente
        '
        Me.uxColumnCodigoGrupoCliente.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnCodigoGrupoCliente.DataPropertyName = "CodigoGrupoCliente"
        Me.uxColumnCodigoGrupoCliente.HeaderText = "Cód. grupo cliente"
        Me.uxColumnCodigoGrupoCliente.Name = "uxColumnCodigoGrupoCliente"
        Me.uxColumnCodigoGrupoCliente.ReadOnly = True
        Me.uxColumnCodigoGrupoCliente.Width = 70
        '
        'uxColumnEstado
        '
        Me.uxColumnEstado.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnEstado.DataPropertyName = "Estado"
        Me.uxColumnEstado.HeaderText = "Estado"
        Me.uxColumnEstado.Name = "uxColumnEstado"
        Me.uxColumnEstado.ReadOnly = True
        Me.uxColumnEstado.Width = 65
        '
        'uxColumnDelegacion
        '
        Me.uxColumnDelegacion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnDelegacion.DataPropertyName = "Delegacion"
        Me.uxColumnDelegacion.HeaderText = "Delegación"
        Me.uxColumnDelegacion.Name = "uxColumnDelegacion"
        Me.uxColumnDelegacion.ReadOnly = True
        Me.uxColumnDelegacion.Visible = False
        '
        'uxColumnProvincia
        '
        Me.uxColumnProvincia.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnProvincia.DataPropertyName = "Provincia"
        Me.uxColumnProvincia.HeaderText = "Provincia"
        Me.uxColumnProvincia.Name = "uxColumnProvincia"
        Me.uxColumnProvincia.ReadOnly = True
        Me.uxColumnProvincia.Width = 75
        '
        'uxColumnPoblacion
        '
        Me.uxColumnPoblacion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnPoblacion.DataPropertyName = "Poblacion"
        Me.uxColumnPoblacion.HeaderText = "Población"
        Me.uxColumnPoblacion.Name = "uxColumnPoblacion"
        Me.uxColumnPoblacion.ReadOnly = True
        Me.uxColumnPoblacion.Width = 80
        '
        'uxColumnFechaInicio
        '
        Me.uxColumnFechaInicio.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFechaInicio.DataPropertyName = "FechaInicio"
        DataGridViewCellStyle33.Format = "d"
        DataGridViewCellStyle33.NullValue = Nothing
        Me.uxColumnFechaInicio.DefaultCellStyle = DataGridViewCellStyle33
        Me.uxColumnFechaInicio.HeaderText = "F. inicio"
        Me.uxColumnFechaInicio.Name = "uxColumnFechaInicio"
        Me.uxColumnFechaInicio.ReadOnly = True
        Me.uxColumnFechaInicio.Width = 65
        '
        'uxColumnFechaFin
        '
        Me.uxColumnFechaFin.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFechaFin.DataPropertyName = "FechaFin"
        DataGridViewCellStyle34.Format = "d"
        DataGridViewCellStyle34.NullValue = Nothing
        Me.uxColumnFechaFin.DefaultCellStyle = DataGridViewCellStyle34
        Me.uxColumnFechaFin.HeaderText = "F. fin"
        Me.uxColumnFechaFin.Name = "uxColumnFechaFin"
        Me.uxColumnFechaFin.ReadOnly = True
        Me.uxColumnFechaFin.Width = 65
        '
        'uxColumnFechaComunicacionFTFE
        '
        Me.uxColumnFechaComunicacionFTFE.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFechaComunicacionFTFE.DataPropertyName = "FechaComunicacionFTFE"
        Me.uxColumnFechaComunicacionFTFE.HeaderText = "F. com. FTFE"
        Me.uxColumnFechaComunicacionFTFE.Name = "uxColumnFechaComunicacionFTFE"
        Me.uxColumnFechaComunicacionFTFE.ReadOnly = True
        Me.uxColumnFechaComunicacionFTFE.Width = 65
        '
        'uxColumnFechaPrevistaComunicacionFTFE
        '
        Me.uxColumnFechaPrevistaComunicacionFTFE.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFechaPrevistaComunicacionFTFE.DataPropertyName = "FechaPrevistaComunicacionFTFE"
        Me.uxColumnFechaPrevistaComunicacionFTFE.HeaderText = "F. prev. com. FTFE"
        Me.uxColumnFechaPrevistaComunicacionFTFE.Name = "uxColumnFechaPrevistaComunicacionFTFE"
        Me.uxColumnFechaPrevistaComunicacionFTFE.ReadOnly = True
        Me.uxColumnFechaPrevistaComunicacionFTFE.Width = 70
        '
        'uxColumnBonificado
        '
        Me.uxColumnBonificado.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnBonificado.DataPropertyName = "Bonificado"
        Me.uxColumnBonificado.HeaderText = "Bonificado"
        Me.uxColumnBonificado.Name = "uxColumnBonificado"
        Me.uxColumnBonificado.ReadOnly = True
        Me.uxColumnBonificado.Width = 90
        '
        'uxColumnFechaBonificacion
        '
        Me.uxColumnFechaBonificacion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFechaBonificacion.DataPropertyName = "FechaBonificacion"
        Me.uxColumnFechaBonificacion.HeaderText = "F. bonificación"
        Me.uxColumnFechaBonificacion.Name = "uxColumnFechaBonificacion"
        Me.uxColumnFechaBonificacion.ReadOnly = True
        Me.uxColumnFechaBonificacion.Width = 70
        '
        'uxColumnEntidadImpartidora
        '
        Me.uxColumnEntidadImpartidora.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnEntidadImpartidora.DataPropertyName = "EntidadImpartidora"
        Me.uxColumnEntidadImpartidora.HeaderText = "Entidad impartidora"
        Me.uxColumnEntidadImpartidora.Name = "uxColumnEntidadImpartidora"
        Me.uxColumnEntidadImpartidora.ReadOnly = True
        Me.uxColumnEntidadImpartidora.Width = 140
        '
        'uxColumnDocumentacionPendiente
        '
        Me.uxColumnDocumentacionPendiente.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnDocumentacionPendiente.DataPropertyName = "DocumentacionPendiente"
        Me.uxColumnDocumentacionPendiente.HeaderText = "Documentación pendiente"
        Me.uxColumnDocumentacionPendiente.Name = "uxColumnDocumentacionPendiente"
        Me.uxColumnDocumentacionPendiente.ReadOnly = True
        Me.uxColumnDocumentacionPendiente.Visible = False
        '
        'uxColumnUbicacion
        '
        Me.uxColumnUbicacion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnUbicacion.DataPropertyName = "Ubicacion"
        Me.uxColumnUbicacion.HeaderText = "Ubicación"
        Me.uxColumnUbicacion.Name = "uxColumnUbicacion"
        Me.uxColumnUbicacion.ReadOnly = True
        Me.uxColumnUbicacion.Width = 90
        '
        'uxColumnAlumnosCurso
        '
        Me.uxColumnAlumnosCurso.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnAlumnosCurso.DataPropertyName = "AlumnosCurso"
        Me.uxColumnAlumnosCurso.HeaderText = "Nº alumnos"
        Me.uxColumnAlumnosCurso.Name = "uxColumnAlumnosCurso"
        Me.uxColumnAlumnosCurso.ReadOnly = True
        Me.uxColumnAlumnosCurso.Width = 55
        '
        'uxColumnNumeroMaterialesEnviados
        '
        Me.uxColumnNumeroMaterialesEnviados.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnNumeroMaterialesEnviados.DataPropertyName = "NumeroMaterialesEnviados"
        Me.uxColumnNumeroMaterialesEnviados.HeaderText = "Nº de materiales enviados"
        Me.uxColumnNumeroMaterialesEnviados.Name = "uxColumnNumeroMaterialesEnviados"
        Me.uxColumnNumeroMaterialesEnviados.ReadOnly = True
        Me.uxColumnNumeroMaterialesEnviados.Width = 60
        '
        'uxColumnMaterialesEntregados
        '
        Me.uxColumnMaterialesEntregados.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnMaterialesEntregados.DataPropertyName = "MaterialesEntregadosTexto"
        Me.uxColumnMaterialesEntregados.HeaderText = "Materiales entregados"
        Me.uxColumnMaterialesEntregados.Name = "uxColumnMaterialesEntregados"
        Me.uxColumnMaterialesEntregados.ReadOnly = True
        Me.uxColumnMaterialesEntregados.Width = 70
        '
        'uxColumnFechaUltimoEnvioMaterial
        '
        Me.uxColumnFechaUltimoEnvioMaterial.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFechaUltimoEnvioMaterial.DataPropertyName = "FechaUltimoEnvioMaterial"
        Me.uxColumnFechaUltimoEnvioMaterial.HeaderText = "Fecha último envío material"
        Me.uxColumnFechaUltimoEnvioMaterial.Name = "uxColumnFechaUltimoEnvioMaterial"
        Me.uxColumnFechaUltimoEnvioMaterial.ReadOnly = True
        Me.uxColumnFechaUltimoEnvioMaterial.Width = 70
        '
        'uxColumnNumeroDocumentosEnviados
        '
        Me.uxColumnNumeroDocumentosEnviados.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnNumeroDocumentosEnviados.DataPropertyName = "NumeroDocumentosEnviados"
        Me.uxColumnNumeroDocumentosEnviados.HeaderText = "Nº de documentos enviados"
        Me.uxColumnNumeroDocumentosEnviados.Name = "uxColumnNumeroDocumentosEnviados"
        Me.uxColumnNumeroDocumentosEnviados.ReadOnly = True
        Me.uxColumnNumeroDocumentosEnviados.Width = 70
        '
        'uxColumnDocumentosEntregados
        '
        Me.uxColumnDocumentosEntregados.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnDocumentosEntregados.DataPropertyName = "DocumentosEntregados"
        Me.uxColumnDocumentosEntregados.HeaderText = "Documentos entregados"
        Me.uxColumnDocumentosEntregados.Name = "uxColumnDocumentosEntregados"
        Me.uxColumnDocumentosEntregados.ReadOnly = True
        Me.uxColumnDocumentosEntregados.Width = 70
        '
        'uxColumnFechaUltimoEnvioDocumento
        '
        Me.uxColumnFechaUltimoEnvioDocumento.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFechaUltimoEnvioDocumento.DataPropertyName = "FechaUltimoEnvioDocumento"
        Me.uxColumnFechaUltimoEnvioDocumento.HeaderText = "Fecha último envío documento"
        Me.uxColumnFechaUltimoEnvioDocumento.Name = "uxColumnFechaUltimoEnvioDocumento"
        Me.uxColumnFechaUltimoEnvioDocumento.ReadOnly = True
        Me.uxColumnFechaUltimoEnvioDocumento.Width = 70
        '
        'uxColumnNumeroDiplomasEnviados
        '
        Me.uxColumnNumeroDiplomasEnviados.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnNumeroDiplomasEnviados.DataPropertyName = "NumeroDiplomasEnviados"
        Me.uxColumnNumeroDiplomasEnviados.HeaderText = "Nº de diplomas enviados"
        Me.uxColumnNumeroDiplomasEnviados.Name = "uxColumnNumeroDiplomasEnviados"
        Me.uxColumnNumeroDiplomasEnviados.ReadOnly = True
        Me.uxColumnNumeroDiplomasEnviados.Width = 55
        '
        'uxColumnDiplomasEntregados
        '
        Me.uxColumnDiplomasEntregados.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnDiplomasEntregados.DataPropertyName = "DiplomasEntregados"
        Me.uxColumnDiplomasEntregados.HeaderText = "Diplomas entregados"
        Me.uxColumnDiplomasEntregados.Name = "uxColumnDiplomasEntregados"
        Me.uxColumnDiplomasEntregados.ReadOnly = True
        Me.uxColumnDiplomasEntregados.Width = 70
        '
        'uxColumnFechaUltimoEnvioDiploma
        '
        Me.uxColumnFechaUltimoEnvioDiploma.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFechaUltimoEnvioDiploma.DataPropertyName = "FechaUltimoEnvioDiploma"
        Me.uxColumnFechaUltimoEnvioDiploma.HeaderText = "Fecha último envío diploma"
        Me.uxColumnFechaUltimoEnvioDiploma.Name = "uxColumnFechaUltimoEnvioDiploma"
        Me.uxColumnFechaUltimoEnvioDiploma.ReadOnly = True
        Me.uxColumnFechaUltimoEnvioDiploma.Width = 65
        '
        'uxColumnConIncidencias
        '
        Me.uxColumnConIncidencias.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnConIncidencias.DataPropertyName = "ConIncidencias"
        Me.uxColumnConIncidencias.HeaderText = "Con incidencias"
        Me.uxColumnConIncidencias.Name = "uxColumnConIncidencias"
        Me.uxColumnConIncidencias.ReadOnly = True
        Me.uxColumnConIncidencias.Width = 60
        '
        'uxColumnDireccionURLCampusValidadaTexto
        '
        Me.uxColumnDireccionURLCampusValidadaTexto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnDireccionURLCampusValidadaTexto.DataPropertyName = "DireccionURLCampusValidadaTexto"
        Me.uxColumnDireccionURLCampusValidadaTexto.HeaderText = "URL campus val."
        Me.uxColumnDireccionURLCampusValidadaTexto.Name = "uxColumnDireccionURLCampusValidadaTexto"
        Me.uxColumnDireccionURLCampusValidadaTexto.ReadOnly = True
        Me.uxColumnDireccionURLCampusValidadaTexto.Width = 50
        '
        'uxColumnPersonalTecnicoGestion
        '
        Me.uxColumnPersonalTecnicoGestion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnPersonalTecnicoGestion.DataPropertyName = "PersonalTecnicoGestion"
        Me.uxColumnPersonalTecnicoGestion.HeaderText = "Técnico gestión"
        Me.uxColumnPersonalTecnicoGestion.Name = "uxColumnPersonalTecnicoGestion"
        Me.uxColumnPersonalTecnicoGestion.ReadOnly = True
        Me.uxColumnPersonalTecnicoGestion.Width = 110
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
        'uxGroupBoxFiltros
        '
        Me.uxGroupBoxFiltros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxGroupBoxFiltros.BackColor = System.Drawing.SystemColors.Control
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltCodigoGrupoCliente)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxcmb)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltCodigoBonoGenerado)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltCodigoBono)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltIdPreinscriptorLatam)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltDireccionUrlCampusValidada)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltCodigoAccionCliente)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxcmbConIncidencias)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltFechaPrevistaComunicacionFTFE)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltFechaEnvioMateriales)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltMaterialesEntregados)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltDocumentacionPendiente)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltFechaEntregaDiplomas)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltFechaEntregaDocumentos)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltDocumentosEntregados)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltDiplomasEntregados)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltCliente)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxFiltroCursos)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxbtnBuscar)
        Me.uxGroupBoxFiltros.Location = New System.Drawing.Point(3, 2)
        Me.uxGroupBoxFiltros.Name = "uxGroupBoxFiltros"
        Me.uxGroupBoxFiltros.Size = New System.Drawing.Size(1006, 250)
        Me.uxGroupBoxFiltros.TabIndex = 0
        Me.uxGroupBoxFiltros.TabStop = False
        '
        'uxfltCodigoGrupoCliente
        '
        Me.uxfltCodigoGrupoCliente.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCodigoGrupoCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltCodigoGrupoCliente.CheckBox.AutoSize = True
        Me.uxfltCodigoGrupoCliente.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCodigoGrupoCliente.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltCodigoGrupoCliente.CheckBox.Name = "uxchkFiltro"
        Me.uxfltCodigoGrupoCliente.CheckBox.Size = New System.Drawing.Size(114, 17)
        Me.uxfltCodigoGrupoCliente.CheckBox.TabIndex = 0
        Me.uxfltCodigoGrupoCliente.CheckBox.Text = "Cód. grupo cliente"
        Me.uxfltCodigoGrupoCliente.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltCodigoGrupoCliente.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltCodigoGrupoCliente.Estilo = Recursos.FiltroBase.EstiloControl.Recogido
        Me.uxfltCodigoGrupoCliente.Location = New System.Drawing.Point(647, 221)
        Me.uxfltCodigoGrupoCliente.MargenPanelControles = 0
        Me.uxfltCodigoGrupoCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltCodigoGrupoCliente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltCodigoGrupoCliente.Name = "uxfltCodigoGrupoCliente"
        Me.uxfltCodigoGrupoCliente.NombreParametro = "@CodigoGrupoCliente"
        Me.uxfltCodigoGrupoCliente.Size = New System.Drawing.Size(236, 24)
        Me.uxfltCodigoGrupoCliente.TabIndex = 17
        Me.uxfltCodigoGrupoCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltCodigoGrupoCliente.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Igual
        Me.uxfltCodigoGrupoCliente.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cadena
        '
        'uxcmb
        '
        Me.uxcmb.AutoCargarDatos = True
        Me.uxcmb.BackColor = System.Drawing.Color.Transparent
        Me.uxcmb.CheckBox.AutoSize = True
        Me.uxcmb.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxcmb.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxcmb.CheckBox.Name = "uxchkFiltro"
        Me.uxcmb.CheckBox.Size = New System.Drawing.Size(100, 17)
        Me.uxcmb.CheckBox.TabIndex = 0
        Me.uxcmb.CheckBox.Text = "Técnico gestión"
        Me.uxcmb.CheckBox.UseVisualStyleBackColor = False
        Me.uxcmb.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmb.Estilo = Recursos.FiltroBase.EstiloControl.Recogido
        Me.uxcmb.Location = New System.Drawing.Point(6, 222)
        Me.uxcmb.MargenPanelControles = 0
        Me.uxcmb.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmb.MiembroMostrar = "Nombre"
        Me.uxcmb.MiembroValor = "IdPersonal"
        Me.uxcmb.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmb.Name = "uxcmb"
        Me.uxcmb.NombreParametro = "@IdPersonalTecnicoGestion"
        Me.uxcmb.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdDepartamento", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, CType("53", Object)))
        Me.uxcmb.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@Obsoleto", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, CType("0", Object)))
        Me.uxcmb.ProcSelect = "up_fx_Personal_Select"
        Me.uxcmb.Size = New System.Drawing.Size(333, 24)
        Me.uxcmb.TabIndex = 5
        Me.uxcmb.UsarComboEscribe = True
        '
        'uxfltCodigoBonoGenerado
        '
        Me.uxfltCodigoBonoGenerado.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCodigoBonoGenerado.CargarConSiNo = True
        Me.uxfltCodigoBonoGenerado.CheckBox.AutoSize = True
        Me.uxfltCodigoBonoGenerado.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCodigoBonoGenerado.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltCodigoBonoGenerado.CheckBox.Name = "uxchkFiltro"
        Me.uxfltCodigoBonoGenerado.CheckBox.Size = New System.Drawing.Size(125, 17)
        Me.uxfltCodigoBonoGenerado.CheckBox.TabIndex = 0
        Me.uxfltCodigoBonoGenerado.CheckBox.Text = "Cód. bono generado"
        Me.uxfltCodigoBonoGenerado.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltCodigoBonoGenerado.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltCodigoBonoGenerado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltCodigoBonoGenerado.Estilo = Recursos.FiltroBase.EstiloControl.Recogido
        Me.uxfltCodigoBonoGenerado.Location = New System.Drawing.Point(227, 148)
        Me.uxfltCodigoBonoGenerado.MargenPanelControles = 10
        Me.uxfltCodigoBonoGenerado.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltCodigoBonoGenerado.MiembroMostrar = ""
        Me.uxfltCodigoBonoGenerado.MiembroValor = ""
        Me.uxfltCodigoBonoGenerado.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltCodigoBonoGenerado.Name = "uxfltCodigoBonoGenerado"
        Me.uxfltCodigoBonoGenerado.NombreParametro = "@CodigoBonoGenerado"
        Me.uxfltCodigoBonoGenerado.ProcSelect = Nothing
        Me.uxfltCodigoBonoGenerado.Size = New System.Drawing.Size(161, 24)
        Me.uxfltCodigoBonoGenerado.TabIndex = 6
        '
        'uxfltCodigoBono
        '
        Me.uxfltCodigoBono.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCodigoBono.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltCodigoBono.CheckBox.AutoSize = True
        Me.uxfltCodigoBono.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCodigoBono.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltCodigoBono.CheckBox.Name = "uxchkFiltro"
        Me.uxfltCodigoBono.CheckBox.Size = New System.Drawing.Size(98, 17)
        Me.uxfltCodigoBono.CheckBox.TabIndex = 0
        Me.uxfltCodigoBono.CheckBox.Text = "Cód. generado"
        Me.uxfltCodigoBono.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltCodigoBono.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltCodigoBono.Estilo = Recursos.FiltroBase.EstiloControl.Recogido
        Me.uxfltCodigoBono.Location = New System.Drawing.Point(208, 173)
        Me.uxfltCodigoBono.MargenPanelControles = -20
        Me.uxfltCodigoBono.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltCodigoBono.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltCodigoBono.Name = "uxfltCodigoBono"
        Me.uxfltCodigoBono.NombreParametro = "@CodigoBono"
        Me.uxfltCodigoBono.Size = New System.Drawing.Size(180, 24)
        Me.uxfltCodigoBono.TabIndex = 7
        Me.uxfltCodigoBono.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltCodigoBono.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Igual
        Me.uxfltCodigoBono.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cadena
        '
        'uxfltIdPreinscriptorLatam
        '
        Me.uxfltIdPreinscriptorLatam.AnchoListBox = 0
        Me.uxfltIdPreinscriptorLatam.AutoCargarDatos = True
        Me.uxfltIdPreinscriptorLatam.BackColor = System.Drawing.Color.Transparent
        Me.uxfltIdPreinscriptorLatam.Buscador = True
        Me.uxfltIdPreinscriptorLatam.Caracteres = 5
        Me.uxfltIdPreinscriptorLatam.CargadoDatos = Recursos.FiltroBuscar.TipoCargadoDatos.Automático
        Me.uxfltIdPreinscriptorLatam.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltIdPreinscriptorLatam.CheckBox.AutoSize = True
        Me.uxfltIdPreinscriptorLatam.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltIdPreinscriptorLatam.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltIdPreinscriptorLatam.CheckBox.Name = "uxchkFiltro"
        Me.uxfltIdPreinscriptorLatam.CheckBox.Size = New System.Drawing.Size(126, 17)
        Me.uxfltIdPreinscriptorLatam.CheckBox.TabIndex = 0
        Me.uxfltIdPreinscriptorLatam.CheckBox.Text = "Preinscriptor (Latam)"
        Me.uxfltIdPreinscriptorLatam.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltIdPreinscriptorLatam.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxfltIdPreinscriptorLatam.ControlEnlazado = Nothing
        Me.uxfltIdPreinscriptorLatam.DataTable = Nothing
        Me.uxfltIdPreinscriptorLatam.Estilo = Recursos.FiltroBase.EstiloControl.Recogido
        Me.uxfltIdPreinscriptorLatam.IgnorarAcentos = False
        Me.uxfltIdPreinscriptorLatam.LanzarClickBotonF4 = False
        Me.uxfltIdPreinscriptorLatam.Location = New System.Drawing.Point(573, 197)
        Me.uxfltIdPreinscriptorLatam.MargenPanelControles = 10
        Me.uxfltIdPreinscriptorLatam.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltIdPreinscriptorLatam.MiembroFiltrar = Nothing
        Me.uxfltIdPreinscriptorLatam.MiembroMostrar = "Nombre"
        Me.uxfltIdPreinscriptorLatam.MiembroValor = "IdConsultor"
        Me.uxfltIdPreinscriptorLatam.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltIdPreinscriptorLatam.Name = "uxfltIdPreinscriptorLatam"
        Me.uxfltIdPreinscriptorLatam.NombreParametro = "@IdPreinscriptorLatam"
        Me.uxfltIdPreinscriptorLatam.NombreParametroFiltrado = "@Nombre"
        Me.uxfltIdPreinscriptorLatam.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@Latam", System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, CType("1", Object)))
        Me.uxfltIdPreinscriptorLatam.ProcSelect = "up_fe_Consultores_Select"
        Me.uxfltIdPreinscriptorLatam.Size = New System.Drawing.Size(333, 24)
        Me.uxfltIdPreinscriptorLatam.TabIndex = 16
        Me.uxfltIdPreinscriptorLatam.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltIdPreinscriptorLatam.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cadena
        '
        'uxfltDireccionUrlCampusValidada
        '
        Me.uxfltDireccionUrlCampusValidada.BackColor = System.Drawing.Color.Transparent
        Me.uxfltDireccionUrlCampusValidada.CargarConSiNo = True
        Me.uxfltDireccionUrlCampusValidada.CheckBox.AutoSize = True
        Me.uxfltDireccionUrlCampusValidada.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltDireccionUrlCampusValidada.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltDireccionUrlCampusValidada.CheckBox.Name = "uxchkFiltro"
        Me.uxfltDireccionUrlCampusValidada.CheckBox.Size = New System.Drawing.Size(127, 17)
        Me.uxfltDireccionUrlCampusValidada.CheckBox.TabIndex = 0
        Me.uxfltDireccionUrlCampusValidada.CheckBox.Text = "URL campus validada"
        Me.uxfltDireccionUrlCampusValidada.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltDireccionUrlCampusValidada.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltDireccionUrlCampusValidada.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltDireccionUrlCampusValidada.Estilo = Recursos.FiltroBase.EstiloControl.Recogido
        Me.uxfltDireccionUrlCampusValidada.Location = New System.Drawing.Point(391, 197)
        Me.uxfltDireccionUrlCampusValidada.MargenPanelControles = 15
        Me.uxfltDireccionUrlCampusValidada.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltDireccionUrlCampusValidada.MiembroMostrar = Nothing
        Me.uxfltDireccionUrlCampusValidada.MiembroValor = Nothing
        Me.uxfltDireccionUrlCampusValidada.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltDireccionUrlCampusValidada.Name = "uxfltDireccionUrlCampusValidada"
        Me.uxfltDireccionUrlCampusValidada.NombreParametro = "@DireccionUrlCampusValidada"
        Me.uxfltDireccionUrlCampusValidada.ProcSelect = Nothing
        Me.uxfltDireccionUrlCampusValidada.Size = New System.Drawing.Size(175, 24)
        Me.uxfltDireccionUrlCampusValidada.TabIndex = 11
        '
        'uxfltCodigoAccionCliente
        '
        Me.uxfltCodigoAccionCliente.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCodigoAccionCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltCodigoAccionCliente.CheckBox.AutoSize = True
        Me.uxfltCodigoAccionCliente.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCodigoAccionCliente.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltCodigoAccionCliente.CheckBox.Name = "uxchkFiltro"
        Me.uxfltCodigoAccionCliente.CheckBox.Size = New System.Drawing.Size(116, 17)
        Me.uxfltCodigoAccionCliente.CheckBox.TabIndex = 0
        Me.uxfltCodigoAccionCliente.CheckBox.Text = "Cód. acción cliente"
        Me.uxfltCodigoAccionCliente.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltCodigoAccionCliente.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltCodigoAccionCliente.Estilo = Recursos.FiltroBase.EstiloControl.Recogido
        Me.uxfltCodigoAccionCliente.Location = New System.Drawing.Point(391, 221)
        Me.uxfltCodigoAccionCliente.MargenPanelControles = 0
        Me.uxfltCodigoAccionCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltCodigoAccionCliente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltCodigoAccionCliente.Name = "uxfltCodigoAccionCliente"
        Me.uxfltCodigoAccionCliente.NombreParametro = "@CodigoAccionCliente"
        Me.uxfltCodigoAccionCliente.Size = New System.Drawing.Size(236, 24)
        Me.uxfltCodigoAccionCliente.TabIndex = 12
        Me.uxfltCodigoAccionCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltCodigoAccionCliente.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Igual
        Me.uxfltCodigoAccionCliente.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cadena
        '
        'uxcmbConIncidencias
        '
        Me.uxcmbConIncidencias.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbConIncidencias.CargarConSiNo = True
        Me.uxcmbConIncidencias.CheckBox.AutoSize = True
        Me.uxcmbConIncidencias.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbConIncidencias.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbConIncidencias.CheckBox.Name = "uxchkFiltro"
        Me.uxcmbConIncidencias.CheckBox.Size = New System.Drawing.Size(99, 17)
        Me.uxcmbConIncidencias.CheckBox.TabIndex = 0
        Me.uxcmbConIncidencias.CheckBox.Text = "Con incidencias"
        Me.uxcmbConIncidencias.CheckBox.UseVisualStyleBackColor = False
        Me.uxcmbConIncidencias.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbConIncidencias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbConIncidencias.Estilo = Recursos.FiltroBase.EstiloControl.Recogido
        Me.uxcmbConIncidencias.Location = New System.Drawing.Point(6, 197)
        Me.uxcmbConIncidencias.MargenPanelControles = -18
        Me.uxcmbConIncidencias.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbConIncidencias.MiembroMostrar = ""
        Me.uxcmbConIncidencias.MiembroValor = ""
        Me.uxcmbConIncidencias.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbConIncidencias.Name = "uxcmbConIncidencias"
        Me.uxcmbConIncidencias.NombreParametro = "@ConIncidencias"
        Me.uxcmbConIncidencias.ProcSelect = Nothing
        Me.uxcmbConIncidencias.Size = New System.Drawing.Size(151, 24)
        Me.uxcmbConIncidencias.TabIndex = 4
        '
        'uxfltFechaPrevistaComunicacionFTFE
        '
        Me.uxfltFechaPrevistaComunicacionFTFE.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaPrevistaComunicacionFTFE.CheckBox.AutoSize = True
        Me.uxfltFechaPrevistaComunicacionFTFE.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaPrevistaComunicacionFTFE.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltFechaPrevistaComunicacionFTFE.CheckBox.Name = "uxchkFiltro"
        Me.uxfltFechaPrevistaComunicacionFTFE.CheckBox.Size = New System.Drawing.Size(118, 17)
        Me.uxfltFechaPrevistaComunicacionFTFE.CheckBox.TabIndex = 0
        Me.uxfltFechaPrevistaComunicacionFTFE.CheckBox.Text = "F. prev. com. FTFE"
        Me.uxfltFechaPrevistaComunicacionFTFE.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltFechaPrevistaComunicacionFTFE.ColorFocoDesde = System.Drawing.Color.LightCyan
        Me.uxfltFechaPrevistaComunicacionFTFE.ColorFocoHasta = System.Drawing.Color.LightCyan
        Me.uxfltFechaPrevistaComunicacionFTFE.DiaInicialDesde = Recursos.DateTimePickerI.TipoDiaInicial.Uno_del_mes
        Me.uxfltFechaPrevistaComunicacionFTFE.DiaInicialHasta = Recursos.DateTimePickerI.TipoDiaInicial.Uno_del_mes
        Me.uxfltFechaPrevistaComunicacionFTFE.Estilo = Recursos.FiltroBase.EstiloControl.Recogido
        Me.uxfltFechaPrevistaComunicacionFTFE.FormatDesde = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaPrevistaComunicacionFTFE.FormatHasta = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaPrevistaComunicacionFTFE.Location = New System.Drawing.Point(6, 123)
        Me.uxfltFechaPrevistaComunicacionFTFE.MargenPanelControles = 5
        Me.uxfltFechaPrevistaComunicacionFTFE.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltFechaPrevistaComunicacionFTFE.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltFechaPrevistaComunicacionFTFE.Name = "uxfltFechaPrevistaComunicacionFTFE"
        Me.uxfltFechaPrevistaComunicacionFTFE.NombreParametroDesde = "@FechaPrevistaComunicacionFTFEDesde"
        Me.uxfltFechaPrevistaComunicacionFTFE.NombreParametroHasta = "@FechaPrevistaComunicacionFTFEHasta"
        Me.uxfltFechaPrevistaComunicacionFTFE.Size = New System.Drawing.Size(321, 24)
        Me.uxfltFechaPrevistaComunicacionFTFE.TabIndex = 1
        '
        'uxfltFechaEnvioMateriales
        '
        Me.uxfltFechaEnvioMateriales.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaEnvioMateriales.CheckBox.AutoSize = True
        Me.uxfltFechaEnvioMateriales.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaEnvioMateriales.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltFechaEnvioMateriales.CheckBox.Name = "uxchkFiltro"
        Me.uxfltFechaEnvioMateriales.CheckBox.Size = New System.Drawing.Size(136, 17)
        Me.uxfltFechaEnvioMateriales.CheckBox.TabIndex = 0
        Me.uxfltFechaEnvioMateriales.CheckBox.Text = "Fecha envío materiales"
        Me.uxfltFechaEnvioMateriales.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltFechaEnvioMateriales.ColorFocoDesde = System.Drawing.Color.LightCyan
        Me.uxfltFechaEnvioMateriales.ColorFocoHasta = System.Drawing.Color.LightCyan
        Me.uxfltFechaEnvioMateriales.DiaInicialDesde = Recursos.DateTimePickerI.TipoDiaInicial.Uno_del_mes
        Me.uxfltFechaEnvioMateriales.DiaInicialHasta = Recursos.DateTimePickerI.TipoDiaInicial.Uno_del_mes
        Me.uxfltFechaEnvioMateriales.Estilo = Recursos.FiltroBase.EstiloControl.Recogido
        Me.uxfltFechaEnvioMateriales.FormatDesde = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaEnvioMateriales.FormatHasta = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaEnvioMateriales.Location = New System.Drawing.Point(573, 171)
        Me.uxfltFechaEnvioMateriales.MargenPanelControles = 45
        Me.uxfltFechaEnvioMateriales.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltFechaEnvioMateriales.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltFechaEnvioMateriales.Name = "uxfltFechaEnvioMateriales"
        Me.uxfltFechaEnvioMateriales.NombreParametroDesde = "@FechaEnvioMaterialDesde"
        Me.uxfltFechaEnvioMateriales.NombreParametroHasta = "@FechaEnvioMaterialHasta"
        Me.uxfltFechaEnvioMateriales.Size = New System.Drawing.Size(360, 24)
        Me.uxfltFechaEnvioMateriales.TabIndex = 15
        '
        'uxfltMaterialesEntregados
        '
        Me.uxfltMaterialesEntregados.BackColor = System.Drawing.Color.Transparent
        Me.uxfltMaterialesEntregados.CargarConSiNo = True
        Me.uxfltMaterialesEntregados.CheckBox.AutoSize = True
        Me.uxfltMaterialesEntregados.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltMaterialesEntregados.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltMaterialesEntregados.CheckBox.Name = "uxchkFiltro"
        Me.uxfltMaterialesEntregados.CheckBox.Size = New System.Drawing.Size(121, 17)
        Me.uxfltMaterialesEntregados.CheckBox.TabIndex = 0
        Me.uxfltMaterialesEntregados.CheckBox.Text = "Materiales enviados"
        Me.uxfltMaterialesEntregados.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltMaterialesEntregados.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltMaterialesEntregados.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltMaterialesEntregados.Estilo = Recursos.FiltroBase.EstiloControl.Recogido
        Me.uxfltMaterialesEntregados.Location = New System.Drawing.Point(391, 173)
        Me.uxfltMaterialesEntregados.MargenPanelControles = 25
        Me.uxfltMaterialesEntregados.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltMaterialesEntregados.MiembroMostrar = Nothing
        Me.uxfltMaterialesEntregados.MiembroValor = Nothing
        Me.uxfltMaterialesEntregados.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltMaterialesEntregados.Name = "uxfltMaterialesEntregados"
        Me.uxfltMaterialesEntregados.NombreParametro = "@MaterialesEnviados"
        Me.uxfltMaterialesEntregados.ProcSelect = Nothing
        Me.uxfltMaterialesEntregados.Size = New System.Drawing.Size(178, 24)
        Me.uxfltMaterialesEntregados.TabIndex = 10
        '
        'uxfltDocumentacionPendiente
        '
        Me.uxfltDocumentacionPendiente.BackColor = System.Drawing.Color.Transparent
        Me.uxfltDocumentacionPendiente.CargarConSiNo = True
        Me.uxfltDocumentacionPendiente.CheckBox.AutoSize = True
        Me.uxfltDocumentacionPendiente.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltDocumentacionPendiente.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltDocumentacionPendiente.CheckBox.Name = "uxchkFiltro"
        Me.uxfltDocumentacionPendiente.CheckBox.Size = New System.Drawing.Size(150, 17)
        Me.uxfltDocumentacionPendiente.CheckBox.TabIndex = 0
        Me.uxfltDocumentacionPendiente.CheckBox.Text = "Documentación pendiente"
        Me.uxfltDocumentacionPendiente.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltDocumentacionPendiente.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltDocumentacionPendiente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltDocumentacionPendiente.Estilo = Recursos.FiltroBase.EstiloControl.Recogido
        Me.uxfltDocumentacionPendiente.Location = New System.Drawing.Point(6, 171)
        Me.uxfltDocumentacionPendiente.MargenPanelControles = 38
        Me.uxfltDocumentacionPendiente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltDocumentacionPendiente.MiembroMostrar = Nothing
        Me.uxfltDocumentacionPendiente.MiembroValor = Nothing
        Me.uxfltDocumentacionPendiente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltDocumentacionPendiente.Name = "uxfltDocumentacionPendiente"
        Me.uxfltDocumentacionPendiente.NombreParametro = "@DocumentacionPendiente"
        Me.uxfltDocumentacionPendiente.ProcSelect = Nothing
        Me.uxfltDocumentacionPendiente.Size = New System.Drawing.Size(199, 24)
        Me.uxfltDocumentacionPendiente.TabIndex = 3
        '
        'uxfltFechaEntregaDiplomas
        '
        Me.uxfltFechaEntregaDiplomas.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaEntregaDiplomas.CheckBox.AutoSize = True
        Me.uxfltFechaEntregaDiplomas.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaEntregaDiplomas.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltFechaEntregaDiplomas.CheckBox.Name = "uxchkFiltro"
        Me.uxfltFechaEntregaDiplomas.CheckBox.Size = New System.Drawing.Size(140, 17)
        Me.uxfltFechaEntregaDiplomas.CheckBox.TabIndex = 0
        Me.uxfltFechaEntregaDiplomas.CheckBox.Text = "Fecha entrega diplomas"
        Me.uxfltFechaEntregaDiplomas.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltFechaEntregaDiplomas.ColorFocoDesde = System.Drawing.Color.LightCyan
        Me.uxfltFechaEntregaDiplomas.ColorFocoHasta = System.Drawing.Color.LightCyan
        Me.uxfltFechaEntregaDiplomas.DiaInicialDesde = Recursos.DateTimePickerI.TipoDiaInicial.Uno_del_mes
        Me.uxfltFechaEntregaDiplomas.DiaInicialHasta = Recursos.DateTimePickerI.TipoDiaInicial.Uno_del_mes
        Me.uxfltFechaEntregaDiplomas.Estilo = Recursos.FiltroBase.EstiloControl.Recogido
        Me.uxfltFechaEntregaDiplomas.FormatDesde = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaEntregaDiplomas.FormatHasta = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaEntregaDiplomas.Location = New System.Drawing.Point(573, 146)
        Me.uxfltFechaEntregaDiplomas.MargenPanelControles = 45
        Me.uxfltFechaEntregaDiplomas.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltFechaEntregaDiplomas.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltFechaEntregaDiplomas.Name = "uxfltFechaEntregaDiplomas"
        Me.uxfltFechaEntregaDiplomas.NombreParametroDesde = "@FechaEntregaDiplomasDesde"
        Me.uxfltFechaEntregaDiplomas.NombreParametroHasta = "@FechaEntregaDiplomasHasta"
        Me.uxfltFechaEntregaDiplomas.Size = New System.Drawing.Size(360, 24)
        Me.uxfltFechaEntregaDiplomas.TabIndex = 14
        '
        'uxfltFechaEntregaDocumentos
        '
        Me.uxfltFechaEntregaDocumentos.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaEntregaDocumentos.CheckBox.AutoSize = True
        Me.uxfltFechaEntregaDocumentos.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaEntregaDocumentos.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltFechaEntregaDocumentos.CheckBox.Name = "uxchkFiltro"
        Me.uxfltFechaEntregaDocumentos.CheckBox.Size = New System.Drawing.Size(157, 17)
        Me.uxfltFechaEntregaDocumentos.CheckBox.TabIndex = 0
        Me.uxfltFechaEntregaDocumentos.CheckBox.Text = "Fecha entrega documentos"
        Me.uxfltFechaEntregaDocumentos.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltFechaEntregaDocumentos.ColorFocoDesde = System.Drawing.Color.LightCyan
        Me.uxfltFechaEntregaDocumentos.ColorFocoHasta = System.Drawing.Color.LightCyan
        Me.uxfltFechaEntregaDocumentos.DiaInicialDesde = Recursos.DateTimePickerI.TipoDiaInicial.Uno_del_mes
        Me.uxfltFechaEntregaDocumentos.DiaInicialHasta = Recursos.DateTimePickerI.TipoDiaInicial.Uno_del_mes
        Me.uxfltFechaEntregaDocumentos.Estilo = Recursos.FiltroBase.EstiloControl.Recogido
        Me.uxfltFechaEntregaDocumentos.FormatDesde = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaEntregaDocumentos.FormatHasta = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaEntregaDocumentos.Location = New System.Drawing.Point(573, 124)
        Me.uxfltFechaEntregaDocumentos.MargenPanelControles = 45
        Me.uxfltFechaEntregaDocumentos.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltFechaEntregaDocumentos.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltFechaEntregaDocumentos.Name = "uxfltFechaEntregaDocumentos"
        Me.uxfltFechaEntregaDocumentos.NombreParametroDesde = "@FechaEntregaDocumentosDesde"
        Me.uxfltFechaEntregaDocumentos.NombreParametroHasta = "@FechaEntregaDocumentosHasta"
        Me.uxfltFechaEntregaDocumentos.Size = New System.Drawing.Size(360, 24)
        Me.uxfltFechaEntregaDocumentos.TabIndex = 13
        '
        'uxfltDocumentosEntregados
        '
        Me.uxfltDocumentosEntregados.BackColor = System.Drawing.Color.Transparent
        Me.uxfltDocumentosEntregados.CargarConSiNo = True
        Me.uxfltDocumentosEntregados.CheckBox.AutoSize = True
        Me.uxfltDocumentosEntregados.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltDocumentosEntregados.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltDocumentosEntregados.CheckBox.Name = "uxchkFiltro"
        Me.uxfltDocumentosEntregados.CheckBox.Size = New System.Drawing.Size(143, 17)
        Me.uxfltDocumentosEntregados.CheckBox.TabIndex = 0
        Me.uxfltDocumentosEntregados.CheckBox.Text = "Documentos entregados"
        Me.uxfltDocumentosEntregados.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltDocumentosEntregados.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltDocumentosEntregados.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltDocumentosEntregados.Estilo = Recursos.FiltroBase.EstiloControl.Recogido
        Me.uxfltDocumentosEntregados.Location = New System.Drawing.Point(391, 124)
        Me.uxfltDocumentosEntregados.MargenPanelControles = 25
        Me.uxfltDocumentosEntregados.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltDocumentosEntregados.MiembroMostrar = Nothing
        Me.uxfltDocumentosEntregados.MiembroValor = Nothing
        Me.uxfltDocumentosEntregados.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltDocumentosEntregados.Name = "uxfltDocumentosEntregados"
        Me.uxfltDocumentosEntregados.NombreParametro = "@DocumentosEntregados"
        Me.uxfltDocumentosEntregados.ProcSelect = Nothing
        Me.uxfltDocumentosEntregados.Size = New System.Drawing.Size(178, 24)
        Me.uxfltDocumentosEntregados.TabIndex = 8
        '
        'uxfltDiplomasEntregados
        '
        Me.uxfltDiplomasEntregados.BackColor = System.Drawing.Color.Transparent
        Me.uxfltDiplomasEntregados.CargarConSiNo = True
        Me.uxfltDiplomasEntregados.CheckBox.AutoSize = True
        Me.uxfltDiplomasEntregados.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltDiplomasEntregados.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltDiplomasEntregados.CheckBox.Name = "uxchkFiltro"
        Me.uxfltDiplomasEntregados.CheckBox.Size = New System.Drawing.Size(126, 17)
        Me.uxfltDiplomasEntregados.CheckBox.TabIndex = 0
        Me.uxfltDiplomasEntregados.CheckBox.Text = "Diplomas entregados"
        Me.uxfltDiplomasEntregados.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltDiplomasEntregados.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltDiplomasEntregados.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltDiplomasEntregados.Estilo = Recursos.FiltroBase.EstiloControl.Recogido
        Me.uxfltDiplomasEntregados.Location = New System.Drawing.Point(391, 148)
        Me.uxfltDiplomasEntregados.MargenPanelControles = 25
        Me.uxfltDiplomasEntregados.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltDiplomasEntregados.MiembroMostrar = Nothing
        Me.uxfltDiplomasEntregados.MiembroValor = Nothing
        Me.uxfltDiplomasEntregados.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltDiplomasEntregados.Name = "uxfltDiplomasEntregados"
        Me.uxfltDiplomasEntregados.NombreParametro = "@DiplomasEntregados"
        Me.uxfltDiplomasEntregados.ProcSelect = Nothing
        Me.uxfltDiplomasEntregados.Size = New System.Drawing.Size(178, 24)
        Me.uxfltDiplomasEntregados.TabIndex = 9
        '
        'uxfltCliente
        '
        Me.uxfltCliente.AnchoListBox = 0
        Me.uxfltCliente.AutoCargarDatos = True
        Me.uxfltCliente.BackColor = System.Drawing.Color.Transparent
        Me.uxfltCliente.Buscador = True
        Me.uxfltCliente.Caracteres = 5
        Me.uxfltCliente.CargadoDatos = Recursos.FiltroBuscar.TipoCargadoDatos.Automático
        Me.uxfltCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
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
        Me.uxfltCliente.Estilo = Recursos.FiltroBase.EstiloControl.Recogido
        Me.uxfltCliente.IgnorarAcentos = False
        Me.uxfltCliente.LanzarClickBotonF4 = False
        Me.uxfltCliente.Location = New System.Drawing.Point(6, 146)
        Me.uxfltCliente.MargenPanelControles = -55
        Me.uxfltCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltCliente.MiembroFiltrar = Nothing
        Me.uxfltCliente.MiembroMostrar = "NombreComercial"
        Me.uxfltCliente.MiembroValor = "IdCliente"
        Me.uxfltCliente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltCliente.Name = "uxfltCliente"
        Me.uxfltCliente.NombreParametro = "@IdCliente"
        Me.uxfltCliente.NombreParametroFiltrado = "@NombreComercial"
        Me.uxfltCliente.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@ClienteFormacionEmpresarial", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, CType("1", Object)))
        Me.uxfltCliente.ProcSelect = "up_fe_Clientes_Select"
        Me.uxfltCliente.Size = New System.Drawing.Size(217, 24)
        Me.uxfltCliente.TabIndex = 2
        Me.uxfltCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltCliente.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cadena
        '
        'uxFiltroCursos
        '
        Me.uxFiltroCursos.BackColor = System.Drawing.Color.Transparent
        Me.uxFiltroCursos.Location = New System.Drawing.Point(5, 11)
        Me.uxFiltroCursos.Name = "uxFiltroCursos"
        Me.uxFiltroCursos.Size = New System.Drawing.Size(928, 113)
        Me.uxFiltroCursos.TabIndex = 0
        '
        'uxbtnBuscar
        '
        Me.uxbtnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscar.Location = New System.Drawing.Point(939, 188)
        Me.uxbtnBuscar.Name = "uxbtnBuscar"
        Me.uxbtnBuscar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uxbtnBuscar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscar.TabIndex = 18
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
        Me.uxToolStripOtros.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonVerAlumnosYDocentes, Me.uxToolStripButtonVerDocumentacion, Me.uxToolStripButtonUbicacionDocumentacion, Me.uxToolStripButtonHorario, Me.uxToolStripButtonHorarioDistancia, Me.uxToolStripButtonImprimirDocumentos, Me.uxToolStripButtonImprimirDiplomas, Me.uxToolStripButtonVerEnviosMaterial, Me.uxToolStripButtonCursosInspecciones, Me.uxToolStripButtonVerIncidencias, Me.uxToolStripButtonVerListadoEnvios, Me.uxToolStripButtonVerAlertas, Me.uxToolStripButtonLlamadas, Me.uxToolStripButtonGenerarExcelAlumnos, Me.uxToolStripButtonImportarExcelAlumnos, Me.uxToolStripButtonDocentesCursoTiposEncuestaAsociadoA})
        Me.uxToolStripOtros.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.uxToolStripOtros.Location = New System.Drawing.Point(3, 0)
        Me.uxToolStripOtros.Name = "uxToolStripOtros"
        Me.uxToolStripOtros.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripOtros.Size = New System.Drawing.Size(375, 27)
        Me.uxToolStripOtros.TabIndex = 0
        Me.uxToolStripOtros.Text = "Otros"
        '
        'uxToolStripButtonVerAlumnosYDocentes
        '
        Me.uxToolStripButtonVerAlumnosYDocentes.AutoSize = False
        Me.uxToolStripButtonVerAlumnosYDocentes.AutoToolTip = False
        Me.uxToolStripButtonVerAlumnosYDocentes.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVerAlumnosYDocentes.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonVerAlumnosYDocentes.Name = "uxToolStripButtonVerAlumnosYDocentes"
        Me.uxToolStripButtonVerAlumnosYDocentes.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonVerAlumnosYDocentes.Text = "Grupos16"
        Me.uxToolStripButtonVerAlumnosYDocentes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonVerAlumnosYDocentes.ToolTipText = "Ver alumnos y docentes"
        '
        'uxToolStripButtonVerDocumentacion
        '
        Me.uxToolStripButtonVerDocumentacion.AutoSize = False
        Me.uxToolStripButtonVerDocumentacion.AutoToolTip = False
        Me.uxToolStripButtonVerDocumentacion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVerDocumentacion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonVerDocumentacion.Name = "uxToolStripButtonVerDocumentacion"
        Me.uxToolStripButtonVerDocumentacion.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonVerDocumentacion.Text = "CarpetaAzulLupa16"
        Me.uxToolStripButtonVerDocumentacion.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonVerDocumentacion.ToolTipText = "Ver documentación"
        '
        'uxToolStripButtonUbicacionDocumentacion
        '
        Me.uxToolStripButtonUbicacionDocumentacion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonUbicacionDocumentacion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonUbicacionDocumentacion.Name = "uxToolStripButtonUbicacionDocumentacion"
        Me.uxToolStripButtonUbicacionDocumentacion.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonUbicacionDocumentacion.Text = "Cajon16"
        Me.uxToolStripButtonUbicacionDocumentacion.ToolTipText = "Ubicación de la documentacion"
        '
        'uxToolStripButtonHorario
        '
        Me.uxToolStripButtonHorario.AutoSize = False
        Me.uxToolStripButtonHorario.AutoToolTip = False
        Me.uxToolStripButtonHorario.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonHorario.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonHorario.Name = "uxToolStripButtonHorario"
        Me.uxToolStripButtonHorario.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonHorario.Tag = ""
        Me.uxToolStripButtonHorario.Text = "Historial16"
        Me.uxToolStripButtonHorario.ToolTipText = "Horario"
        '
        'uxToolStripButtonHorarioDistancia
        '
        Me.uxToolStripButtonHorarioDistancia.AutoSize = False
        Me.uxToolStripButtonHorarioDistancia.AutoToolTip = False
        Me.uxToolStripButtonHorarioDistancia.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonHorarioDistancia.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonHorarioDistancia.Name = "uxToolStripButtonHorarioDistancia"
        Me.uxToolStripButtonHorarioDistancia.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonHorarioDistancia.Tag = ""
        Me.uxToolStripButtonHorarioDistancia.Text = "HistorialVerde16"
        Me.uxToolStripButtonHorarioDistancia.ToolTipText = "Horario de distancia"
        '
        'uxToolStripButtonImprimirDocumentos
        '
        Me.uxToolStripButtonImprimirDocumentos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonImprimirDocumentos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonImprimirDocumentos.Name = "uxToolStripButtonImprimirDocumentos"
        Me.uxToolStripButtonImprimirDocumentos.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonImprimirDocumentos.Text = "Imprimir16"
        Me.uxToolStripButtonImprimirDocumentos.ToolTipText = "Impresión / envío de documentos"
        '
        'uxToolStripButtonImprimirDiplomas
        '
        Me.uxToolStripButtonImprimirDiplomas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonImprimirDiplomas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonImprimirDiplomas.Name = "uxToolStripButtonImprimirDiplomas"
        Me.uxToolStripButtonImprimirDiplomas.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonImprimirDiplomas.Text = "Imprimir16"
        Me.uxToolStripButtonImprimirDiplomas.ToolTipText = "Impresión / envío de diplomas"
        '
        'uxToolStripButtonVerEnviosMaterial
        '
        Me.uxToolStripButtonVerEnviosMaterial.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVerEnviosMaterial.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonVerEnviosMaterial.Name = "uxToolStripButtonVerEnviosMaterial"
        Me.uxToolStripButtonVerEnviosMaterial.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonVerEnviosMaterial.Text = "Material16"
        Me.uxToolStripButtonVerEnviosMaterial.ToolTipText = "Ver envíos de material"
        '
        'uxToolStripButtonCursosInspecciones
        '
        Me.uxToolStripButtonCursosInspecciones.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonCursosInspecciones.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonCursosInspecciones.Name = "uxToolStripButtonCursosInspecciones"
        Me.uxToolStripButtonCursosInspecciones.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonCursosInspecciones.Text = "Albaran16"
        Me.uxToolStripButtonCursosInspecciones.ToolTipText = "Inspecciones de cursos"
        '
        'uxToolStripButtonVerIncidencias
        '
        Me.uxToolStripButtonVerIncidencias.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVerIncidencias.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonVerIncidencias.Name = "uxToolStripButtonVerIncidencias"
        Me.uxToolStripButtonVerIncidencias.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonVerIncidencias.Text = "AtencionVerde16"
        Me.uxToolStripButtonVerIncidencias.ToolTipText = "Ver incidencias"
        '
        'uxToolStripButtonVerListadoEnvios
        '
        Me.uxToolStripButtonVerListadoEnvios.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVerListadoEnvios.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonVerListadoEnvios.Name = "uxToolStripButtonVerListadoEnvios"
        Me.uxToolStripButtonVerListadoEnvios.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonVerListadoEnvios.Text = "Hoja16"
        Me.uxToolStripButtonVerListadoEnvios.ToolTipText = "Ver listado de envíos"
        '
        'uxToolStripButtonVerAlertas
        '
        Me.uxToolStripButtonVerAlertas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVerAlertas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonVerAlertas.Name = "uxToolStripButtonVerAlertas"
        Me.uxToolStripButtonVerAlertas.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonVerAlertas.Tag = ""
        Me.uxToolStripButtonVerAlertas.Text = "Atencion16"
        Me.uxToolStripButtonVerAlertas.ToolTipText = "Ver alertas"
        '
        'uxToolStripButtonLlamadas
        '
        Me.uxToolStripButtonLlamadas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonLlamadas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonLlamadas.Name = "uxToolStripButtonLlamadas"
        Me.uxToolStripButtonLlamadas.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonLlamadas.Text = "Llamada16"
        Me.uxToolStripButtonLlamadas.ToolTipText = "Llamadas"
        '
        'uxToolStripButtonGenerarExcelAlumnos
        '
        Me.uxToolStripButtonGenerarExcelAlumnos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonGenerarExcelAlumnos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonGenerarExcelAlumnos.Name = "uxToolStripButtonGenerarExcelAlumnos"
        Me.uxToolStripButtonGenerarExcelAlumnos.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonGenerarExcelAlumnos.Tag = ""
        Me.uxToolStripButtonGenerarExcelAlumnos.Text = "Excel16"
        Me.uxToolStripButtonGenerarExcelAlumnos.ToolTipText = "Generar Excel de alumnos"
        '
        'uxToolStripButtonImportarExcelAlumnos
        '
        Me.uxToolStripButtonImportarExcelAlumnos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonImportarExcelAlumnos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonImportarExcelAlumnos.Name = "uxToolStripButtonImportarExcelAlumnos"
        Me.uxToolStripButtonImportarExcelAlumnos.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonImportarExcelAlumnos.Tag = ""
        Me.uxToolStripButtonImportarExcelAlumnos.Text = "Excel16"
        Me.uxToolStripButtonImportarExcelAlumnos.ToolTipText = "Importar Excel de alumnos"
        '
        'uxToolStripButtonDocentesCursoTiposEncuestaAsociadoA
        '
        Me.uxToolStripButtonDocentesCursoTiposEncuestaAsociadoA.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonDocentesCursoTiposEncuestaAsociadoA.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonDocentesCursoTiposEncuestaAsociadoA.Name = "uxToolStripButtonDocentesCursoTiposEncuestaAsociadoA"
        Me.uxToolStripButtonDocentesCursoTiposEncuestaAsociadoA.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonDocentesCursoTiposEncuestaAsociadoA.Tag = ""
        Me.uxToolStripButtonDocentesCursoTiposEncuestaAsociadoA.Text = "Proveedor16"
        Me.uxToolStripButtonDocentesCursoTiposEncuestaAsociadoA.ToolTipText = "Asignación de docentes a tipos de encuesta"
        '
        'uxToolStripGeneral
        '
        Me.uxToolStripGeneral.BackgroundImage = CType(resources.GetObject("uxToolStripGeneral.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripGeneral.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripGeneral.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripGeneral.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripGeneral.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonNuevo, Me.uxToolStripButtonVer, Me.uxToolStripButtonModificar, Me.uxToolStripButtonEliminar, Me.uxToolStripSeparator, Me.uxToolStripButtonSalir})
        Me.uxToolStripGeneral.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.uxToolStripGeneral.Location = New System.Drawing.Point(618, 0)
        Me.uxToolStripGeneral.Name = "uxToolStripGeneral"
        Me.uxToolStripGeneral.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripGeneral.Size = New System.Drawing.Size(128, 27)
        Me.uxToolStripGeneral.TabIndex = 1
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
        'uxToolStripExportacionXmlFTFE
        '
        Me.uxToolStripExportacionXmlFTFE.BackgroundImage = CType(resources.GetObject("uxToolStripExportacionXmlFTFE.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripExportacionXmlFTFE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripExportacionXmlFTFE.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripExportacionXmlFTFE.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripExportacionXmlFTFE.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonParticipantes, Me.uxToolStripButtonInicioGrupos, Me.uxToolStripButtonFinalizacionGrupos, Me.uxToolStripButtonFinalizacionGruposCodigosCliente})
        Me.uxToolStripExportacionXmlFTFE.Location = New System.Drawing.Point(746, 0)
        Me.uxToolStripExportacionXmlFTFE.Name = "uxToolStripExportacionXmlFTFE"
        Me.uxToolStripExportacionXmlFTFE.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripExportacionXmlFTFE.Size = New System.Drawing.Size(99, 27)
        Me.uxToolStripExportacionXmlFTFE.TabIndex = 3
        Me.uxToolStripExportacionXmlFTFE.Text = "XML FTFE"
        '
        'uxToolStripButtonParticipantes
        '
        Me.uxToolStripButtonParticipantes.AutoSize = False
        Me.uxToolStripButtonParticipantes.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonParticipantes.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonParticipantes.Name = "uxToolStripButtonParticipantes"
        Me.uxToolStripButtonParticipantes.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonParticipantes.Text = "Cargar16"
        Me.uxToolStripButtonParticipantes.ToolTipText = "Participantes"
        '
        'uxToolStripButtonInicioGrupos
        '
        Me.uxToolStripButtonInicioGrupos.AutoSize = False
        Me.uxToolStripButtonInicioGrupos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonInicioGrupos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonInicioGrupos.Name = "uxToolStripButtonInicioGrupos"
        Me.uxToolStripButtonInicioGrupos.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonInicioGrupos.Text = "Cargar16"
        Me.uxToolStripButtonInicioGrupos.ToolTipText = "Inicio de grupos"
        '
        'uxToolStripButtonFinalizacionGrupos
        '
        Me.uxToolStripButtonFinalizacionGrupos.AutoSize = False
        Me.uxToolStripButtonFinalizacionGrupos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonFinalizacionGrupos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonFinalizacionGrupos.Name = "uxToolStripButtonFinalizacionGrupos"
        Me.uxToolStripButtonFinalizacionGrupos.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonFinalizacionGrupos.Text = "Cargar16"
        Me.uxToolStripButtonFinalizacionGrupos.ToolTipText = "Finalización de grupos"
        '
        'uxToolStripButtonFinalizacionGruposCodigosCliente
        '
        Me.uxToolStripButtonFinalizacionGruposCodigosCliente.AutoSize = False
        Me.uxToolStripButtonFinalizacionGruposCodigosCliente.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonFinalizacionGruposCodigosCliente.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonFinalizacionGruposCodigosCliente.Name = "uxToolStripButtonFinalizacionGruposCodigosCliente"
        Me.uxToolStripButtonFinalizacionGruposCodigosCliente.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonFinalizacionGruposCodigosCliente.Text = "Cargar16"
        Me.uxToolStripButtonFinalizacionGruposCodigosCliente.ToolTipText = "Finalización de grupos (códigos cliente)"
        '
        'uxToolStripDatos
        '
        Me.uxToolStripDatos.BackgroundImage = CType(resources.GetObject("uxToolStripDatos.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripDatos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripDatos.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripDatos.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripDatos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonFiltrar, Me.uxToolStripButtonBuscar})
        Me.uxToolStripDatos.Location = New System.Drawing.Point(965, 0)
        Me.uxToolStripDatos.Name = "uxToolStripDatos"
        Me.uxToolStripDatos.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripDatos.Size = New System.Drawing.Size(51, 27)
        Me.uxToolStripDatos.TabIndex = 2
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
        'uxToolStripImportaciones
        '
        Me.uxToolStripImportaciones.BackgroundImage = CType(resources.GetObject("uxToolStripImportaciones.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripImportaciones.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripImportaciones.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripImportaciones.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripImportaciones.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonImportarArchivosExcelAlumnos, Me.uxToolStripButtonVerArchivosExcelAlumnos})
        Me.uxToolStripImportaciones.Location = New System.Drawing.Point(483, 0)
        Me.uxToolStripImportaciones.Name = "uxToolStripImportaciones"
        Me.uxToolStripImportaciones.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripImportaciones.Size = New System.Drawing.Size(82, 27)
        Me.uxToolStripImportaciones.TabIndex = 14
        Me.uxToolStripImportaciones.Text = "Importaciones"
        '
        'uxToolStripButtonImportarArchivosExcelAlumnos
        '
        Me.uxToolStripButtonImportarArchivosExcelAlumnos.AutoSize = False
        Me.uxToolStripButtonImportarArchivosExcelAlumnos.AutoToolTip = False
        Me.uxToolStripButtonImportarArchivosExcelAlumnos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonImportarArchivosExcelAlumnos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonImportarArchivosExcelAlumnos.Name = "uxToolStripButtonImportarArchivosExcelAlumnos"
        Me.uxToolStripButtonImportarArchivosExcelAlumnos.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonImportarArchivosExcelAlumnos.Text = "Factura16"
        Me.uxToolStripButtonImportarArchivosExcelAlumnos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonImportarArchivosExcelAlumnos.ToolTipText = "Importar archivos"
        '
        'uxToolStripButtonVerArchivosExcelAlumnos
        '
        Me.uxToolStripButtonVerArchivosExcelAlumnos.AutoSize = False
        Me.uxToolStripButtonVerArchivosExcelAlumnos.AutoToolTip = False
        Me.uxToolStripButtonVerArchivosExcelAlumnos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVerArchivosExcelAlumnos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonVerArchivosExcelAlumnos.Name = "uxToolStripButtonVerArchivosExcelAlumnos"
        Me.uxToolStripButtonVerArchivosExcelAlumnos.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonVerArchivosExcelAlumnos.Text = "Ver16"
        Me.uxToolStripButtonVerArchivosExcelAlumnos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonVerArchivosExcelAlumnos.ToolTipText = "Ver archivos"
        '
        'CursosForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxToolStripContainer)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridPrincipal = Me.uxgrd
        Me.GroupBoxFiltros = Me.uxGroupBoxFiltros
        Me.InformacionNotificaciones.CampoDescripcionRegistro = Nothing
        Me.InformacionNotificaciones.CampoIdIdentidad = Nothing
        Me.InformacionNotificaciones.CampoIdRegistro = Nothing
        Me.InformacionNotificaciones.CampoIdSociedad = Nothing
        Me.InformacionObservaciones.IconosLLamativos = False
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 320)
        Me.Name = "CursosForm"
        Me.NombreId = "@IdCurso"
        Me.NombreIdRegistro = "IdCurso"
        Me.NombreMostrarModoSeleccion = "Nombre"
        Me.NombreValorModoSeleccion = "IdCurso"
        Me.ProcDelete = "up_fe_Cursos_Delete"
        Me.ProcInsert = "up_fe_Cursos_Insert"
        Me.ProcSelect = "up_fe_Cursos_Select"
        Me.ProcUpdate = "up_fe_Cursos_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Manual16"
        Me.Text = "Cursos"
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
        Me.uxToolStripOtros.ResumeLayout(False)
        Me.uxToolStripOtros.PerformLayout()
        Me.uxToolStripGeneral.ResumeLayout(False)
        Me.uxToolStripGeneral.PerformLayout()
        Me.uxToolStripExportacionXmlFTFE.ResumeLayout(False)
        Me.uxToolStripExportacionXmlFTFE.PerformLayout()
        Me.uxToolStripDatos.ResumeLayout(False)
        Me.uxToolStripDatos.PerformLayout()
        Me.uxToolStripImportaciones.ResumeLayout(False)
        Me.uxToolStripImportaciones.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
