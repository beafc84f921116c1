Partial Class CursosAlumnosDocentesForm

    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda

    Implements CompartidoFormacionEmpresarial.Modulo.IFormularioRefrescable

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CursosAlumnosDocentesForm))
        Me.uxToolStripContainer = New System.Windows.Forms.ToolStripContainer
        Me.uxStatusStrip = New System.Windows.Forms.StatusStrip
        Me.uxToolStripStatusLabelFiltro = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxToolStripStatusLabelRegistros = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar
        Me.uxlblEmpresas = New System.Windows.Forms.Label
        Me.uxgrdEmpresas = New System.Windows.Forms.DataGridView
        Me.uxColumnIdClienteEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnNumeroDocumentoEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnRazonSocialEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnProvinciaEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDelegacionEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnConsultorEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxgrdCurso = New System.Windows.Forms.DataGridView
        Me.uxColumnIdCurso = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdAgrupacion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdTipoBonificacion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnAno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTipoProducto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCodigoAccion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDenominacion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTipoAccion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnModalidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnHoras = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCodigoCurso = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnEstado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDelegacion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnProvincia = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnPoblacion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaInicio = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaFin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxlblCurso = New System.Windows.Forms.Label
        Me.uxlblDocentes = New System.Windows.Forms.Label
        Me.uxlblAlumnos = New System.Windows.Forms.Label
        Me.uxgrdDocentes = New System.Windows.Forms.DataGridView
        Me.uxColumnIdCursoDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnNombreCompletoDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDocumentoDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnNussDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTelefonoDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTelefonoMovilDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDireccionDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCodigoPostalDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnProvinciaDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColiumnPoblacionDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxgrdAlumnos = New System.Windows.Forms.DataGridView
        Me.uxColumnIdAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdCursoAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnNombreCompletoAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDocumentoAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnoNussAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTelefonoAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTelefonoMovilAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDireccionAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCodigoPostalAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnProvinciaAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnPoblacionAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnEmpresaAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnHorasAportacionPrivada = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTipoEstadoAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTipoEstadoPlataforma = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnBonificadoAlumnoTexto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxToolStripAlumnos = New System.Windows.Forms.ToolStrip
        Me.uxToolStripButtonAsignarAlumno = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonModificarAlumno = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonEliminarAlumno = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripDocentes = New System.Windows.Forms.ToolStrip
        Me.uxToolStripButtonAsignarDocente = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonModificarDocente = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonEliminarDocente = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripArchivosCursos = New System.Windows.Forms.ToolStrip
        Me.uxToolStripButtonVerArchivosCurso = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonVerArchivosMiniaturasCurso = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonNuevoArchivoCurso = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripArchivosCursosAlumnos = New System.Windows.Forms.ToolStrip
        Me.uxToolStripButtonVerArchivosCursoAlumno = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonVerArchivosMiniaturasCursoAlumno = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonNuevoArchivoCursoAlumno = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripOtros = New System.Windows.Forms.ToolStrip
        Me.uxToolStripButtonGuardar = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonCambiarEstadoAlumno = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonMarcarTodoCursoSi = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonMarcarTodoCursoNo = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonMarcarTodoCursoNr = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonMarcarTodoAlumnoSi = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonMarcarTodoAlumnoNo = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonMarcarTodoAlumnoNr = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonMarcarTodoDocenteSi = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonMarcarTodoDocenteNo = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonMarcarTodoDocenteNr = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonMarcarTodoEmpresaSi = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonMarcarTodoEmpresaNo = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonMarcarTodoEmpresaNr = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripGeneral = New System.Windows.Forms.ToolStrip
        Me.uxToolStripButtonSalir = New System.Windows.Forms.ToolStripButton
        Me.uxMenuGridCurso = New Recursos.MenuGrid(Me.components)
        Me.uxMenuGridAlumnos = New Recursos.MenuGrid(Me.components)
        Me.uxMenuGridDocentes = New Recursos.MenuGrid(Me.components)
        Me.uxMenuGridEmpresas = New Recursos.MenuGrid(Me.components)
        Me.uxToolStripContainer.BottomToolStripPanel.SuspendLayout()
        Me.uxToolStripContainer.ContentPanel.SuspendLayout()
        Me.uxToolStripContainer.TopToolStripPanel.SuspendLayout()
        Me.uxToolStripContainer.SuspendLayout()
        Me.uxStatusStrip.SuspendLayout()
        CType(Me.uxgrdEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrdCurso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrdDocentes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrdAlumnos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxToolStripAlumnos.SuspendLayout()
        Me.uxToolStripDocentes.SuspendLayout()
        Me.uxToolStripArchivosCursos.SuspendLayout()
        Me.uxToolStripArchivosCursosAlumnos.SuspendLayout()
        Me.uxToolStripOtros.SuspendLayout()
        Me.uxToolStripGeneral.SuspendLayout()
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
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxlblEmpresas)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxgrdEmpresas)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxgrdCurso)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxlblCurso)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxlblDocentes)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxlblAlumnos)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxgrdDocentes)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxgrdAlumnos)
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
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripAlumnos)
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripDocentes)
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripArchivosCursos)
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripArchivosCursosAlumnos)
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripOtros)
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
        'uxlblEmpresas
        '
        Me.uxlblEmpresas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxlblEmpresas.AutoSize = True
        Me.uxlblEmpresas.Location = New System.Drawing.Point(6, 540)
        Me.uxlblEmpresas.Name = "uxlblEmpresas"
        Me.uxlblEmpresas.Size = New System.Drawing.Size(53, 13)
        Me.uxlblEmpresas.TabIndex = 6
        Me.uxlblEmpresas.Text = "Empresas"
        '
        'uxgrdEmpresas
        '
        Me.uxgrdEmpresas.AllowUserToAddRows = False
        Me.uxgrdEmpresas.AllowUserToDeleteRows = False
        Me.uxgrdEmpresas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdEmpresas.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrdEmpresas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdEmpresas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdClienteEmpresa, Me.uxColumnNumeroDocumentoEmpresa, Me.uxColumnRazonSocialEmpresa, Me.uxColumnProvinciaEmpresa, Me.uxColumnDelegacionEmpresa, Me.uxColumnConsultorEmpresa})
        Me.uxgrdEmpresas.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrdEmpresas.Location = New System.Drawing.Point(6, 554)
        Me.uxgrdEmpresas.Name = "uxgrdEmpresas"
        Me.uxgrdEmpresas.ReadOnly = True
        Me.uxgrdEmpresas.Size = New System.Drawing.Size(1001, 124)
        Me.uxgrdEmpresas.TabIndex = 7
        '
        'uxColumnIdClienteEmpresa
        '
        Me.uxColumnIdClienteEmpresa.DataPropertyName = "IdCliente"
        Me.uxColumnIdClienteEmpresa.Frozen = True
        Me.uxColumnIdClienteEmpresa.HeaderText = "IdCliente"
        Me.uxColumnIdClienteEmpresa.Name = "uxColumnIdClienteEmpresa"
        Me.uxColumnIdClienteEmpresa.ReadOnly = True
        Me.uxColumnIdClienteEmpresa.Visible = False
        '
        'uxColumnNumeroDocumentoEmpresa
        '
        Me.uxColumnNumeroDocumentoEmpresa.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnNumeroDocumentoEmpresa.DataPropertyName = "CIF"
        Me.uxColumnNumeroDocumentoEmpresa.Frozen = True
        Me.uxColumnNumeroDocumentoEmpresa.HeaderText = "Nº documento"
        Me.uxColumnNumeroDocumentoEmpresa.Name = "uxColumnNumeroDocumentoEmpresa"
        Me.uxColumnNumeroDocumentoEmpresa.ReadOnly = True
        Me.uxColumnNumeroDocumentoEmpresa.Width = 200
        '
        'uxColumnRazonSocialEmpresa
        '
        Me.uxColumnRazonSocialEmpresa.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnRazonSocialEmpresa.DataPropertyName = "RazonSocial"
        Me.uxColumnRazonSocialEmpresa.Frozen = True
        Me.uxColumnRazonSocialEmpresa.HeaderText = "Razón social"
        Me.uxColumnRazonSocialEmpresa.Name = "uxColumnRazonSocialEmpresa"
        Me.uxColumnRazonSocialEmpresa.ReadOnly = True
        '
        'uxColumnProvinciaEmpresa
        '
        Me.uxColumnProvinciaEmpresa.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnProvinciaEmpresa.DataPropertyName = "NombreProvincia"
        Me.uxColumnProvinciaEmpresa.HeaderText = "Provincia"
        Me.uxColumnProvinciaEmpresa.Name = "uxColumnProvinciaEmpresa"
        Me.uxColumnProvinciaEmpresa.ReadOnly = True
        '
        'uxColumnDelegacionEmpresa
        '
        Me.uxColumnDelegacionEmpresa.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnDelegacionEmpresa.DataPropertyName = "Delegacion"
        Me.uxColumnDelegacionEmpresa.HeaderText = "Delegación"
        Me.uxColumnDelegacionEmpresa.Name = "uxColumnDelegacionEmpresa"
        Me.uxColumnDelegacionEmpresa.ReadOnly = True
        '
        'uxColumnConsultorEmpresa
        '
        Me.uxColumnConsultorEmpresa.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnConsultorEmpresa.DataPropertyName = "Consultor"
        Me.uxColumnConsultorEmpresa.HeaderText = "Consultor"
        Me.uxColumnConsultorEmpresa.Name = "uxColumnConsultorEmpresa"
        Me.uxColumnConsultorEmpresa.ReadOnly = True
        '
        'uxgrdCurso
        '
        Me.uxgrdCurso.AllowUserToAddRows = False
        Me.uxgrdCurso.AllowUserToDeleteRows = False
        Me.uxgrdCurso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdCurso.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrdCurso.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdCurso.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdCurso, Me.uxColumnIdAgrupacion, Me.uxColumnIdTipoBonificacion, Me.uxColumnAno, Me.uxColumnTipoProducto, Me.uxColumnCodigoAccion, Me.uxColumnDenominacion, Me.uxColumnTipoAccion, Me.uxColumnModalidad, Me.uxColumnHoras, Me.uxColumnCodigoCurso, Me.uxColumnEstado, Me.uxColumnDelegacion, Me.uxColumnProvincia, Me.uxColumnPoblacion, Me.uxColumnFechaInicio, Me.uxColumnFechaFin})
        Me.uxgrdCurso.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrdCurso.Location = New System.Drawing.Point(6, 12)
        Me.uxgrdCurso.Name = "uxgrdCurso"
        Me.uxgrdCurso.ReadOnly = True
        Me.uxgrdCurso.Size = New System.Drawing.Size(1001, 83)
        Me.uxgrdCurso.TabIndex = 1
        '
        'uxColumnIdCurso
        '
        Me.uxColumnIdCurso.DataPropertyName = "IdCurso"
        Me.uxColumnIdCurso.HeaderText = "IdCurso"
        Me.uxColumnIdCurso.Name = "uxColumnIdCurso"
        Me.uxColumnIdCurso.ReadOnly = True
        Me.uxColumnIdCurso.Visible = False
        '
        'uxColumnIdAgrupacion
        '
        Me.uxColumnIdAgrupacion.DataPropertyName = "IdAgrupacion"
        Me.uxColumnIdAgrupacion.HeaderText = "IdAgrupacion"
        Me.uxColumnIdAgrupacion.Name = "uxColumnIdAgrupacion"
        Me.uxColumnIdAgrupacion.ReadOnly = True
        Me.uxColumnIdAgrupacion.Visible = False
        '
        'uxColumnIdTipoBonificacion
        '
        Me.uxColumnIdTipoBonificacion.DataPropertyName = "IdTipoBonificacion"
        Me.uxColumnIdTipoBonificacion.HeaderText = "IdTipoBonificacion"
        Me.uxColumnIdTipoBonificacion.Name = "uxColumnIdTipoBonificacion"
        Me.uxColumnIdTipoBonificacion.ReadOnly = True
        Me.uxColumnIdTipoBonificacion.Visible = False
        '
        'uxColumnAno
        '
        Me.uxColumnAno.DataPropertyName = "Ano"
        Me.uxColumnAno.HeaderText = "Año"
        Me.uxColumnAno.Name = "uxColumnAno"
        Me.uxColumnAno.ReadOnly = True
        '
        'uxColumnTipoProducto
        '
        Me.uxColumnTipoProducto.DataPropertyName = "TipoProducto"
        Me.uxColumnTipoProducto.HeaderText = "Tipo producto"
        Me.uxColumnTipoProducto.Name = "uxColumnTipoProducto"
        Me.uxColumnTipoProducto.ReadOnly = True
        '
        'uxColumnCodigoAccion
        '
        Me.uxColumnCodigoAccion.DataPropertyName = "CodigoAccion"
        Me.uxColumnCodigoAccion.HeaderText = "Código acción"
        Me.uxColumnCodigoAccion.Name = "uxColumnCodigoAccion"
        Me.uxColumnCodigoAccion.ReadOnly = True
        '
        'uxColumnDenominacion
        '
        Me.uxColumnDenominacion.DataPropertyName = "Denominacion"
        Me.uxColumnDenominacion.HeaderText = "Denominación"
        Me.uxColumnDenominacion.Name = "uxColumnDenominacion"
        Me.uxColumnDenominacion.ReadOnly = True
        '
        'uxColumnTipoAccion
        '
        Me.uxColumnTipoAccion.DataPropertyName = "TipoAccion"
        Me.uxColumnTipoAccion.HeaderText = "Tipo acción"
        Me.uxColumnTipoAccion.Name = "uxColumnTipoAccion"
        Me.uxColumnTipoAccion.ReadOnly = True
        '
        'uxColumnModalidad
        '
        Me.uxColumnModalidad.DataPropertyName = "Modalidad"
        Me.uxColumnModalidad.HeaderText = "Modalidad"
        Me.uxColumnModalidad.Name = "uxColumnModalidad"
        Me.uxColumnModalidad.ReadOnly = True
        '
        'uxColumnHoras
        '
        Me.uxColumnHoras.DataPropertyName = "HorasTotales"
        Me.uxColumnHoras.HeaderText = "Horas"
        Me.uxColumnHoras.Name = "uxColumnHoras"
        Me.uxColumnHoras.ReadOnly = True
        '
        'uxColumnCodigoCurso
        '
        Me.uxColumnCodigoCurso.DataPropertyName = "Codigo"
        Me.uxColumnCodigoCurso.HeaderText = "Código curso"
        Me.uxColumnCodigoCurso.Name = "uxColumnCodigoCurso"
        Me.uxColumnCodigoCurso.ReadOnly = True
        '
        'uxColumnEstado
        '
        Me.uxColumnEstado.DataPropertyName = "Estado"
        Me.uxColumnEstado.HeaderText = "Estado"
        Me.uxColumnEstado.Name = "uxColumnEstado"
        Me.uxColumnEstado.ReadOnly = True
        '
        'uxColumnDelegacion
        '
        Me.uxColumnDelegacion.DataPropertyName = "Delegacion"
        Me.uxColumnDelegacion.HeaderText = "Delegación"
        Me.uxColumnDelegacion.Name = "uxColumnDelegacion"
        Me.uxColumnDelegacion.ReadOnly = True
        '
        'uxColumnProvincia
        '
        Me.uxColumnProvincia.DataPropertyName = "Provincia"
        Me.uxColumnProvincia.HeaderText = "Provincia"
        Me.uxColumnProvincia.Name = "uxColumnProvincia"
        Me.uxColumnProvincia.ReadOnly = True
        '
        'uxColumnPoblacion
        '
        Me.uxColumnPoblacion.DataPropertyName = "Poblacion"
        Me.uxColumnPoblacion.HeaderText = "Población"
        Me.uxColumnPoblacion.Name = "uxColumnPoblacion"
        Me.uxColumnPoblacion.ReadOnly = True
        '
        'uxColumnFechaInicio
        '
        Me.uxColumnFechaInicio.DataPropertyName = "FechaInicio"
        Me.uxColumnFechaInicio.HeaderText = "Fecha inicio"
        Me.uxColumnFechaInicio.Name = "uxColumnFechaInicio"
        Me.uxColumnFechaInicio.ReadOnly = True
        '
        'uxColumnFechaFin
        '
        Me.uxColumnFechaFin.DataPropertyName = "FechaFin"
        Me.uxColumnFechaFin.HeaderText = "Fecha fin"
        Me.uxColumnFechaFin.Name = "uxColumnFechaFin"
        Me.uxColumnFechaFin.ReadOnly = True
        '
        'uxlblCurso
        '
        Me.uxlblCurso.AutoSize = True
        Me.uxlblCurso.Location = New System.Drawing.Point(6, -1)
        Me.uxlblCurso.Name = "uxlblCurso"
        Me.uxlblCurso.Size = New System.Drawing.Size(35, 13)
        Me.uxlblCurso.TabIndex = 0
        Me.uxlblCurso.Text = "Curso"
        '
        'uxlblDocentes
        '
        Me.uxlblDocentes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxlblDocentes.AutoSize = True
        Me.uxlblDocentes.Location = New System.Drawing.Point(6, 402)
        Me.uxlblDocentes.Name = "uxlblDocentes"
        Me.uxlblDocentes.Size = New System.Drawing.Size(52, 13)
        Me.uxlblDocentes.TabIndex = 4
        Me.uxlblDocentes.Text = "Docentes"
        '
        'uxlblAlumnos
        '
        Me.uxlblAlumnos.AutoSize = True
        Me.uxlblAlumnos.Location = New System.Drawing.Point(6, 98)
        Me.uxlblAlumnos.Name = "uxlblAlumnos"
        Me.uxlblAlumnos.Size = New System.Drawing.Size(47, 13)
        Me.uxlblAlumnos.TabIndex = 2
        Me.uxlblAlumnos.Text = "Alumnos"
        '
        'uxgrdDocentes
        '
        Me.uxgrdDocentes.AllowUserToAddRows = False
        Me.uxgrdDocentes.AllowUserToDeleteRows = False
        Me.uxgrdDocentes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdDocentes.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrdDocentes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdDocentes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdCursoDocente, Me.uxColumnIdDocente, Me.uxColumnNombreCompletoDocente, Me.uxColumnDocumentoDocente, Me.uxColumnNussDocente, Me.uxColumnTelefonoDocente, Me.uxColumnTelefonoMovilDocente, Me.uxColumnDireccionDocente, Me.uxColumnCodigoPostalDocente, Me.uxColumnProvinciaDocente, Me.uxColiumnPoblacionDocente})
        Me.uxgrdDocentes.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrdDocentes.Location = New System.Drawing.Point(6, 415)
        Me.uxgrdDocentes.Name = "uxgrdDocentes"
        Me.uxgrdDocentes.ReadOnly = True
        Me.uxgrdDocentes.Size = New System.Drawing.Size(1001, 122)
        Me.uxgrdDocentes.TabIndex = 5
        '
        'uxColumnIdCursoDocente
        '
        Me.uxColumnIdCursoDocente.DataPropertyName = "IdCursoDocente"
        Me.uxColumnIdCursoDocente.Frozen = True
        Me.uxColumnIdCursoDocente.HeaderText = "IdCursoDocente"
        Me.uxColumnIdCursoDocente.Name = "uxColumnIdCursoDocente"
        Me.uxColumnIdCursoDocente.ReadOnly = True
        Me.uxColumnIdCursoDocente.Visible = False
        '
        'uxColumnIdDocente
        '
        Me.uxColumnIdDocente.DataPropertyName = "IdDocente"
        Me.uxColumnIdDocente.Frozen = True
        Me.uxColumnIdDocente.HeaderText = "IdDocente"
        Me.uxColumnIdDocente.Name = "uxColumnIdDocente"
        Me.uxColumnIdDocente.ReadOnly = True
        Me.uxColumnIdDocente.Visible = False
        '
        'uxColumnNombreCompletoDocente
        '
        Me.uxColumnNombreCompletoDocente.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnNombreCompletoDocente.DataPropertyName = "NombreCompleto"
        Me.uxColumnNombreCompletoDocente.Frozen = True
        Me.uxColumnNombreCompletoDocente.HeaderText = "Nombre completo"
        Me.uxColumnNombreCompletoDocente.Name = "uxColumnNombreCompletoDocente"
        Me.uxColumnNombreCompletoDocente.ReadOnly = True
        Me.uxColumnNombreCompletoDocente.Width = 200
        '
        'uxColumnDocumentoDocente
        '
        Me.uxColumnDocumentoDocente.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnDocumentoDocente.DataPropertyName = "Documento"
        Me.uxColumnDocumentoDocente.Frozen = True
        Me.uxColumnDocumentoDocente.HeaderText = "Documento"
        Me.uxColumnDocumentoDocente.Name = "uxColumnDocumentoDocente"
        Me.uxColumnDocumentoDocente.ReadOnly = True
        '
        'uxColumnNussDocente
        '
        Me.uxColumnNussDocente.DataPropertyName = "Nuss"
        Me.uxColumnNussDocente.Frozen = True
        Me.uxColumnNussDocente.HeaderText = "NUSS"
        Me.uxColumnNussDocente.Name = "uxColumnNussDocente"
        Me.uxColumnNussDocente.ReadOnly = True
        '
        'uxColumnTelefonoDocente
        '
        Me.uxColumnTelefonoDocente.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnTelefonoDocente.DataPropertyName = "Telefono"
        Me.uxColumnTelefonoDocente.HeaderText = "Teléfono"
        Me.uxColumnTelefonoDocente.Name = "uxColumnTelefonoDocente"
        Me.uxColumnTelefonoDocente.ReadOnly = True
        '
        'uxColumnTelefonoMovilDocente
        '
        Me.uxColumnTelefonoMovilDocente.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnTelefonoMovilDocente.DataPropertyName = "Movil"
        Me.uxColumnTelefonoMovilDocente.HeaderText = "Telef. móvil"
        Me.uxColumnTelefonoMovilDocente.Name = "uxColumnTelefonoMovilDocente"
        Me.uxColumnTelefonoMovilDocente.ReadOnly = True
        '
        'uxColumnDireccionDocente
        '
        Me.uxColumnDireccionDocente.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnDireccionDocente.DataPropertyName = "Direccion"
        Me.uxColumnDireccionDocente.HeaderText = "Dirección"
        Me.uxColumnDireccionDocente.Name = "uxColumnDireccionDocente"
        Me.uxColumnDireccionDocente.ReadOnly = True
        '
        'uxColumnCodigoPostalDocente
        '
        Me.uxColumnCodigoPostalDocente.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnCodigoPostalDocente.DataPropertyName = "Cp"
        Me.uxColumnCodigoPostalDocente.HeaderText = "C.P."
        Me.uxColumnCodigoPostalDocente.Name = "uxColumnCodigoPostalDocente"
        Me.uxColumnCodigoPostalDocente.ReadOnly = True
        '
        'uxColumnProvinciaDocente
        '
        Me.uxColumnProvinciaDocente.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnProvinciaDocente.DataPropertyName = "Provincia"
        Me.uxColumnProvinciaDocente.HeaderText = "Provincia"
        Me.uxColumnProvinciaDocente.Name = "uxColumnProvinciaDocente"
        Me.uxColumnProvinciaDocente.ReadOnly = True
        '
        'uxColiumnPoblacionDocente
        '
        Me.uxColiumnPoblacionDocente.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColiumnPoblacionDocente.DataPropertyName = "Poblacion"
        Me.uxColiumnPoblacionDocente.HeaderText = "Población"
        Me.uxColiumnPoblacionDocente.Name = "uxColiumnPoblacionDocente"
        Me.uxColiumnPoblacionDocente.ReadOnly = True
        '
        'uxgrdAlumnos
        '
        Me.uxgrdAlumnos.AllowUserToAddRows = False
        Me.uxgrdAlumnos.AllowUserToDeleteRows = False
        Me.uxgrdAlumnos.AllowUserToResizeRows = False
        Me.uxgrdAlumnos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdAlumnos.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxgrdAlumnos.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrdAlumnos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdAlumnos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdAlumno, Me.uxColumnIdCursoAlumno, Me.uxColumnNombreCompletoAlumno, Me.uxColumnDocumentoAlumno, Me.uxColumnoNussAlumno, Me.uxColumnTelefonoAlumno, Me.uxColumnTelefonoMovilAlumno, Me.uxColumnDireccionAlumno, Me.uxColumnCodigoPostalAlumno, Me.uxColumnProvinciaAlumno, Me.uxColumnPoblacionAlumno, Me.uxColumnEmpresaAlumno, Me.uxColumnHorasAportacionPrivada, Me.uxColumnTipoEstadoAlumno, Me.uxColumnTipoEstadoPlataforma, Me.uxColumnBonificadoAlumnoTexto})
        Me.uxgrdAlumnos.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrdAlumnos.Location = New System.Drawing.Point(6, 111)
        Me.uxgrdAlumnos.Name = "uxgrdAlumnos"
        Me.uxgrdAlumnos.ReadOnly = True
        Me.uxgrdAlumnos.Size = New System.Drawing.Size(1001, 290)
        Me.uxgrdAlumnos.TabIndex = 3
        '
        'uxColumnIdAlumno
        '
        Me.uxColumnIdAlumno.DataPropertyName = "IdAlumno"
        Me.uxColumnIdAlumno.Frozen = True
        Me.uxColumnIdAlumno.HeaderText = "IdAlumno"
        Me.uxColumnIdAlumno.Name = "uxColumnIdAlumno"
        Me.uxColumnIdAlumno.ReadOnly = True
        Me.uxColumnIdAlumno.Visible = False
        '
        'uxColumnIdCursoAlumno
        '
        Me.uxColumnIdCursoAlumno.DataPropertyName = "IdCursoAlumno"
        Me.uxColumnIdCursoAlumno.Frozen = True
        Me.uxColumnIdCursoAlumno.HeaderText = "IdCursoAlumno"
        Me.uxColumnIdCursoAlumno.Name = "uxColumnIdCursoAlumno"
        Me.uxColumnIdCursoAlumno.ReadOnly = True
        Me.uxColumnIdCursoAlumno.Visible = False
        '
        'uxColumnNombreCompletoAlumno
        '
        Me.uxColumnNombreCompletoAlumno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnNombreCompletoAlumno.DataPropertyName = "NombreCompletoAlumno"
        Me.uxColumnNombreCompletoAlumno.Frozen = True
        Me.uxColumnNombreCompletoAlumno.HeaderText = "Nombre completo"
        Me.uxColumnNombreCompletoAlumno.Name = "uxColumnNombreCompletoAlumno"
        Me.uxColumnNombreCompletoAlumno.ReadOnly = True
        Me.uxColumnNombreCompletoAlumno.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.uxColumnNombreCompletoAlumno.Width = 200
        '
        'uxColumnDocumentoAlumno
        '
        Me.uxColumnDocumentoAlumno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnDocumentoAlumno.DataPropertyName = "DocumentoAlumno"
        Me.uxColumnDocumentoAlumno.Frozen = True
        Me.uxColumnDocumentoAlumno.HeaderText = "Documento"
        Me.uxColumnDocumentoAlumno.Name = "uxColumnDocumentoAlumno"
        Me.uxColumnDocumentoAlumno.ReadOnly = True
        '
        'uxColumnoNussAlumno
        '
        Me.uxColumnoNussAlumno.DataPropertyName = "NussAlumno"
        Me.uxColumnoNussAlumno.HeaderText = "NUSS"
        Me.uxColumnoNussAlumno.Name = "uxColumnoNussAlumno"
        Me.uxColumnoNussAlumno.ReadOnly = True
        '
        'uxColumnTelefonoAlumno
        '
        Me.uxColumnTelefonoAlumno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnTelefonoAlumno.DataPropertyName = "TelefonoAlumno"
        Me.uxColumnTelefonoAlumno.HeaderText = "Teléfono"
        Me.uxColumnTelefonoAlumno.Name = "uxColumnTelefonoAlumno"
        Me.uxColumnTelefonoAlumno.ReadOnly = True
        '
        'uxColumnTelefonoMovilAlumno
        '
        Me.uxColumnTelefonoMovilAlumno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnTelefonoMovilAlumno.DataPropertyName = "TelefonoMovilAlumno"
        Me.uxColumnTelefonoMovilAlumno.HeaderText = "Telef. móvil"
        Me.uxColumnTelefonoMovilAlumno.Name = "uxColumnTelefonoMovilAlumno"
        Me.uxColumnTelefonoMovilAlumno.ReadOnly = True
        '
        'uxColumnDireccionAlumno
        '
        Me.uxColumnDireccionAlumno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnDireccionAlumno.DataPropertyName = "DireccionAlumno"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.uxColumnDireccionAlumno.DefaultCellStyle = DataGridViewCellStyle1
        Me.uxColumnDireccionAlumno.HeaderText = "Dirección"
        Me.uxColumnDireccionAlumno.Name = "uxColumnDireccionAlumno"
        Me.uxColumnDireccionAlumno.ReadOnly = True
        '
        'uxColumnCodigoPostalAlumno
        '
        Me.uxColumnCodigoPostalAlumno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnCodigoPostalAlumno.DataPropertyName = "CodigoPostalAlumno"
        Me.uxColumnCodigoPostalAlumno.HeaderText = "C.P."
        Me.uxColumnCodigoPostalAlumno.Name = "uxColumnCodigoPostalAlumno"
        Me.uxColumnCodigoPostalAlumno.ReadOnly = True
        '
        'uxColumnProvinciaAlumno
        '
        Me.uxColumnProvinciaAlumno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnProvinciaAlumno.DataPropertyName = "ProvinciaAlumno"
        Me.uxColumnProvinciaAlumno.HeaderText = "Provincia"
        Me.uxColumnProvinciaAlumno.Name = "uxColumnProvinciaAlumno"
        Me.uxColumnProvinciaAlumno.ReadOnly = True
        '
        'uxColumnPoblacionAlumno
        '
        Me.uxColumnPoblacionAlumno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnPoblacionAlumno.DataPropertyName = "PoblacionAlumno"
        Me.uxColumnPoblacionAlumno.HeaderText = "Población"
        Me.uxColumnPoblacionAlumno.Name = "uxColumnPoblacionAlumno"
        Me.uxColumnPoblacionAlumno.ReadOnly = True
        '
        'uxColumnEmpresaAlumno
        '
        Me.uxColumnEmpresaAlumno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnEmpresaAlumno.DataPropertyName = "Empresa"
        Me.uxColumnEmpresaAlumno.HeaderText = "Empresa"
        Me.uxColumnEmpresaAlumno.Name = "uxColumnEmpresaAlumno"
        Me.uxColumnEmpresaAlumno.ReadOnly = True
        '
        'uxColumnHorasAportacionPrivada
        '
        Me.uxColumnHorasAportacionPrivada.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnHorasAportacionPrivada.DataPropertyName = "HorasAportacionPrivada"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N1"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.uxColumnHorasAportacionPrivada.DefaultCellStyle = DataGridViewCellStyle2
        Me.uxColumnHorasAportacionPrivada.HeaderText = "Horas aportación privada"
        Me.uxColumnHorasAportacionPrivada.Name = "uxColumnHorasAportacionPrivada"
        Me.uxColumnHorasAportacionPrivada.ReadOnly = True
        Me.uxColumnHorasAportacionPrivada.Width = 150
        '
        'uxColumnTipoEstadoAlumno
        '
        Me.uxColumnTipoEstadoAlumno.DataPropertyName = "TipoEstadoAlumno"
        Me.uxColumnTipoEstadoAlumno.HeaderText = "Estado alumno"
        Me.uxColumnTipoEstadoAlumno.Name = "uxColumnTipoEstadoAlumno"
        Me.uxColumnTipoEstadoAlumno.ReadOnly = True
        '
        'uxColumnTipoEstadoPlataforma
        '
        Me.uxColumnTipoEstadoPlataforma.DataPropertyName = "TipoEstadoPlataforma"
        Me.uxColumnTipoEstadoPlataforma.HeaderText = "Estado plataforma"
        Me.uxColumnTipoEstadoPlataforma.Name = "uxColumnTipoEstadoPlataforma"
        Me.uxColumnTipoEstadoPlataforma.ReadOnly = True
        '
        'uxColumnBonificadoAlumnoTexto
        '
        Me.uxColumnBonificadoAlumnoTexto.DataPropertyName = "BonificadoAlumnoTexto"
        Me.uxColumnBonificadoAlumnoTexto.HeaderText = "Bonificable"
        Me.uxColumnBonificadoAlumnoTexto.Name = "uxColumnBonificadoAlumnoTexto"
        Me.uxColumnBonificadoAlumnoTexto.ReadOnly = True
        '
        'uxToolStripAlumnos
        '
        Me.uxToolStripAlumnos.BackgroundImage = CType(resources.GetObject("uxToolStripAlumnos.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripAlumnos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripAlumnos.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripAlumnos.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripAlumnos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonAsignarAlumno, Me.uxToolStripButtonModificarAlumno, Me.uxToolStripButtonEliminarAlumno})
        Me.uxToolStripAlumnos.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.uxToolStripAlumnos.Location = New System.Drawing.Point(3, 0)
        Me.uxToolStripAlumnos.Name = "uxToolStripAlumnos"
        Me.uxToolStripAlumnos.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripAlumnos.Size = New System.Drawing.Size(75, 27)
        Me.uxToolStripAlumnos.TabIndex = 0
        Me.uxToolStripAlumnos.Text = "Alumnos"
        '
        'uxToolStripButtonAsignarAlumno
        '
        Me.uxToolStripButtonAsignarAlumno.AutoSize = False
        Me.uxToolStripButtonAsignarAlumno.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonAsignarAlumno.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonAsignarAlumno.Name = "uxToolStripButtonAsignarAlumno"
        Me.uxToolStripButtonAsignarAlumno.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonAsignarAlumno.Text = "PersonaAsignar16"
        Me.uxToolStripButtonAsignarAlumno.ToolTipText = "Asignar alumno"
        '
        'uxToolStripButtonModificarAlumno
        '
        Me.uxToolStripButtonModificarAlumno.AutoSize = False
        Me.uxToolStripButtonModificarAlumno.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonModificarAlumno.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonModificarAlumno.Name = "uxToolStripButtonModificarAlumno"
        Me.uxToolStripButtonModificarAlumno.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonModificarAlumno.Text = "PersonaModificar16"
        Me.uxToolStripButtonModificarAlumno.ToolTipText = "Modificar alumno"
        '
        'uxToolStripButtonEliminarAlumno
        '
        Me.uxToolStripButtonEliminarAlumno.AutoSize = False
        Me.uxToolStripButtonEliminarAlumno.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonEliminarAlumno.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonEliminarAlumno.Name = "uxToolStripButtonEliminarAlumno"
        Me.uxToolStripButtonEliminarAlumno.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonEliminarAlumno.Text = "PersonaEliminar16"
        Me.uxToolStripButtonEliminarAlumno.ToolTipText = "Eliminar alumno"
        '
        'uxToolStripDocentes
        '
        Me.uxToolStripDocentes.BackgroundImage = CType(resources.GetObject("uxToolStripDocentes.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripDocentes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripDocentes.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripDocentes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripDocentes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonAsignarDocente, Me.uxToolStripButtonModificarDocente, Me.uxToolStripButtonEliminarDocente})
        Me.uxToolStripDocentes.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.uxToolStripDocentes.Location = New System.Drawing.Point(78, 0)
        Me.uxToolStripDocentes.Name = "uxToolStripDocentes"
        Me.uxToolStripDocentes.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripDocentes.Size = New System.Drawing.Size(75, 27)
        Me.uxToolStripDocentes.TabIndex = 1
        Me.uxToolStripDocentes.Text = "Docentes"
        '
        'uxToolStripButtonAsignarDocente
        '
        Me.uxToolStripButtonAsignarDocente.AutoSize = False
        Me.uxToolStripButtonAsignarDocente.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonAsignarDocente.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonAsignarDocente.Name = "uxToolStripButtonAsignarDocente"
        Me.uxToolStripButtonAsignarDocente.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonAsignarDocente.Text = "PersonaAsignar16"
        Me.uxToolStripButtonAsignarDocente.ToolTipText = "Asignar docente "
        '
        'uxToolStripButtonModificarDocente
        '
        Me.uxToolStripButtonModificarDocente.AutoSize = False
        Me.uxToolStripButtonModificarDocente.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonModificarDocente.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonModificarDocente.Name = "uxToolStripButtonModificarDocente"
        Me.uxToolStripButtonModificarDocente.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonModificarDocente.Text = "PersonaModificar16"
        Me.uxToolStripButtonModificarDocente.ToolTipText = "Modificar docente"
        '
        'uxToolStripButtonEliminarDocente
        '
        Me.uxToolStripButtonEliminarDocente.AutoSize = False
        Me.uxToolStripButtonEliminarDocente.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonEliminarDocente.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonEliminarDocente.Name = "uxToolStripButtonEliminarDocente"
        Me.uxToolStripButtonEliminarDocente.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonEliminarDocente.Text = "PersonaEliminar16"
        Me.uxToolStripButtonEliminarDocente.ToolTipText = "Eliminar docente "
        '
        'uxToolStripArchivosCursos
        '
        Me.uxToolStripArchivosCursos.BackgroundImage = CType(resources.GetObject("uxToolStripArchivosCursos.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripArchivosCursos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripArchivosCursos.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripArchivosCursos.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripArchivosCursos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonVerArchivosCurso, Me.uxToolStripButtonVerArchivosMiniaturasCurso, Me.uxToolStripButtonNuevoArchivoCurso})
        Me.uxToolStripArchivosCursos.Location = New System.Drawing.Point(153, 0)
        Me.uxToolStripArchivosCursos.Name = "uxToolStripArchivosCursos"
        Me.uxToolStripArchivosCursos.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripArchivosCursos.Size = New System.Drawing.Size(72, 25)
        Me.uxToolStripArchivosCursos.TabIndex = 15
        Me.uxToolStripArchivosCursos.Text = "Archivos del curso"
        '
        'uxToolStripButtonVerArchivosCurso
        '
        Me.uxToolStripButtonVerArchivosCurso.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVerArchivosCurso.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonVerArchivosCurso.Name = "uxToolStripButtonVerArchivosCurso"
        Me.uxToolStripButtonVerArchivosCurso.Size = New System.Drawing.Size(23, 22)
        Me.uxToolStripButtonVerArchivosCurso.Text = "Presupuesto16"
        Me.uxToolStripButtonVerArchivosCurso.ToolTipText = "Ver archivos del curso"
        '
        'uxToolStripButtonVerArchivosMiniaturasCurso
        '
        Me.uxToolStripButtonVerArchivosMiniaturasCurso.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVerArchivosMiniaturasCurso.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonVerArchivosMiniaturasCurso.Name = "uxToolStripButtonVerArchivosMiniaturasCurso"
        Me.uxToolStripButtonVerArchivosMiniaturasCurso.Size = New System.Drawing.Size(23, 22)
        Me.uxToolStripButtonVerArchivosMiniaturasCurso.Text = "PresupuestoLupa16"
        Me.uxToolStripButtonVerArchivosMiniaturasCurso.ToolTipText = "Ver archivos del curso en miniatura"
        '
        'uxToolStripButtonNuevoArchivoCurso
        '
        Me.uxToolStripButtonNuevoArchivoCurso.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonNuevoArchivoCurso.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonNuevoArchivoCurso.Name = "uxToolStripButtonNuevoArchivoCurso"
        Me.uxToolStripButtonNuevoArchivoCurso.Size = New System.Drawing.Size(23, 22)
        Me.uxToolStripButtonNuevoArchivoCurso.Text = "PresupuestoNuevo16"
        Me.uxToolStripButtonNuevoArchivoCurso.ToolTipText = "Nuevo archivo del curso"
        '
        'uxToolStripArchivosCursosAlumnos
        '
        Me.uxToolStripArchivosCursosAlumnos.BackgroundImage = CType(resources.GetObject("uxToolStripArchivosCursosAlumnos.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripArchivosCursosAlumnos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripArchivosCursosAlumnos.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripArchivosCursosAlumnos.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripArchivosCursosAlumnos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonVerArchivosCursoAlumno, Me.uxToolStripButtonVerArchivosMiniaturasCursoAlumno, Me.uxToolStripButtonNuevoArchivoCursoAlumno})
        Me.uxToolStripArchivosCursosAlumnos.Location = New System.Drawing.Point(256, 0)
        Me.uxToolStripArchivosCursosAlumnos.Name = "uxToolStripArchivosCursosAlumnos"
        Me.uxToolStripArchivosCursosAlumnos.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripArchivosCursosAlumnos.Size = New System.Drawing.Size(72, 25)
        Me.uxToolStripArchivosCursosAlumnos.TabIndex = 14
        Me.uxToolStripArchivosCursosAlumnos.Text = "Archivos del alumno en curso"
        '
        'uxToolStripButtonVerArchivosCursoAlumno
        '
        Me.uxToolStripButtonVerArchivosCursoAlumno.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVerArchivosCursoAlumno.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonVerArchivosCursoAlumno.Name = "uxToolStripButtonVerArchivosCursoAlumno"
        Me.uxToolStripButtonVerArchivosCursoAlumno.Size = New System.Drawing.Size(23, 22)
        Me.uxToolStripButtonVerArchivosCursoAlumno.Text = "Presupuesto16"
        Me.uxToolStripButtonVerArchivosCursoAlumno.ToolTipText = "Ver archivos del alumno en curso"
        '
        'uxToolStripButtonVerArchivosMiniaturasCursoAlumno
        '
        Me.uxToolStripButtonVerArchivosMiniaturasCursoAlumno.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVerArchivosMiniaturasCursoAlumno.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonVerArchivosMiniaturasCursoAlumno.Name = "uxToolStripButtonVerArchivosMiniaturasCursoAlumno"
        Me.uxToolStripButtonVerArchivosMiniaturasCursoAlumno.Size = New System.Drawing.Size(23, 22)
        Me.uxToolStripButtonVerArchivosMiniaturasCursoAlumno.Text = "PresupuestoLupa16"
        Me.uxToolStripButtonVerArchivosMiniaturasCursoAlumno.ToolTipText = "Ver archivos del alumno en curso en miniatura"
        '
        'uxToolStripButtonNuevoArchivoCursoAlumno
        '
        Me.uxToolStripButtonNuevoArchivoCursoAlumno.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonNuevoArchivoCursoAlumno.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonNuevoArchivoCursoAlumno.Name = "uxToolStripButtonNuevoArchivoCursoAlumno"
        Me.uxToolStripButtonNuevoArchivoCursoAlumno.Size = New System.Drawing.Size(23, 22)
        Me.uxToolStripButtonNuevoArchivoCursoAlumno.Text = "PresupuestoNuevo16"
        Me.uxToolStripButtonNuevoArchivoCursoAlumno.ToolTipText = "Nuevo archivo del alumno en curso"
        '
        'uxToolStripOtros
        '
        Me.uxToolStripOtros.BackgroundImage = CType(resources.GetObject("uxToolStripOtros.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripOtros.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripOtros.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripOtros.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripOtros.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonGuardar, Me.uxToolStripButtonCambiarEstadoAlumno, Me.uxToolStripButtonMarcarTodoCursoSi, Me.uxToolStripButtonMarcarTodoCursoNo, Me.uxToolStripButtonMarcarTodoCursoNr, Me.uxToolStripButtonMarcarTodoAlumnoSi, Me.uxToolStripButtonMarcarTodoAlumnoNo, Me.uxToolStripButtonMarcarTodoAlumnoNr, Me.uxToolStripButtonMarcarTodoDocenteSi, Me.uxToolStripButtonMarcarTodoDocenteNo, Me.uxToolStripButtonMarcarTodoDocenteNr, Me.uxToolStripButtonMarcarTodoEmpresaSi, Me.uxToolStripButtonMarcarTodoEmpresaNo, Me.uxToolStripButtonMarcarTodoEmpresaNr})
        Me.uxToolStripOtros.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.uxToolStripOtros.Location = New System.Drawing.Point(334, 0)
        Me.uxToolStripOtros.Name = "uxToolStripOtros"
        Me.uxToolStripOtros.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripOtros.Size = New System.Drawing.Size(327, 27)
        Me.uxToolStripOtros.TabIndex = 3
        Me.uxToolStripOtros.Text = "Otros"
        '
        'uxToolStripButtonGuardar
        '
        Me.uxToolStripButtonGuardar.AutoSize = False
        Me.uxToolStripButtonGuardar.AutoToolTip = False
        Me.uxToolStripButtonGuardar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonGuardar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonGuardar.Name = "uxToolStripButtonGuardar"
        Me.uxToolStripButtonGuardar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonGuardar.Text = "Guardar16"
        Me.uxToolStripButtonGuardar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonGuardar.ToolTipText = "Guardar"
        '
        'uxToolStripButtonCambiarEstadoAlumno
        '
        Me.uxToolStripButtonCambiarEstadoAlumno.AutoSize = False
        Me.uxToolStripButtonCambiarEstadoAlumno.AutoToolTip = False
        Me.uxToolStripButtonCambiarEstadoAlumno.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonCambiarEstadoAlumno.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonCambiarEstadoAlumno.Name = "uxToolStripButtonCambiarEstadoAlumno"
        Me.uxToolStripButtonCambiarEstadoAlumno.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonCambiarEstadoAlumno.Text = "Refrescar16"
        Me.uxToolStripButtonCambiarEstadoAlumno.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonCambiarEstadoAlumno.ToolTipText = "Cambiar estado del alumno"
        '
        'uxToolStripButtonMarcarTodoCursoSi
        '
        Me.uxToolStripButtonMarcarTodoCursoSi.AutoSize = False
        Me.uxToolStripButtonMarcarTodoCursoSi.AutoToolTip = False
        Me.uxToolStripButtonMarcarTodoCursoSi.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonMarcarTodoCursoSi.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonMarcarTodoCursoSi.Name = "uxToolStripButtonMarcarTodoCursoSi"
        Me.uxToolStripButtonMarcarTodoCursoSi.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonMarcarTodoCursoSi.Tag = ""
        Me.uxToolStripButtonMarcarTodoCursoSi.Text = "CheckSi16"
        Me.uxToolStripButtonMarcarTodoCursoSi.ToolTipText = "Marcar todo en el curso a 'sí'"
        '
        'uxToolStripButtonMarcarTodoCursoNo
        '
        Me.uxToolStripButtonMarcarTodoCursoNo.AutoSize = False
        Me.uxToolStripButtonMarcarTodoCursoNo.AutoToolTip = False
        Me.uxToolStripButtonMarcarTodoCursoNo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonMarcarTodoCursoNo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonMarcarTodoCursoNo.Name = "uxToolStripButtonMarcarTodoCursoNo"
        Me.uxToolStripButtonMarcarTodoCursoNo.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonMarcarTodoCursoNo.Tag = ""
        Me.uxToolStripButtonMarcarTodoCursoNo.Text = "CheckSiRojo16"
        Me.uxToolStripButtonMarcarTodoCursoNo.ToolTipText = "Marcar todo en el curso a 'no'"
        '
        'uxToolStripButtonMarcarTodoCursoNr
        '
        Me.uxToolStripButtonMarcarTodoCursoNr.AutoSize = False
        Me.uxToolStripButtonMarcarTodoCursoNr.AutoToolTip = False
        Me.uxToolStripButtonMarcarTodoCursoNr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonMarcarTodoCursoNr.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonMarcarTodoCursoNr.Name = "uxToolStripButtonMarcarTodoCursoNr"
        Me.uxToolStripButtonMarcarTodoCursoNr.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonMarcarTodoCursoNr.Tag = ""
        Me.uxToolStripButtonMarcarTodoCursoNr.Text = "CheckSiAmarillo16"
        Me.uxToolStripButtonMarcarTodoCursoNr.ToolTipText = "Marcar todo en el curso a 'n.r.'"
        '
        'uxToolStripButtonMarcarTodoAlumnoSi
        '
        Me.uxToolStripButtonMarcarTodoAlumnoSi.AutoSize = False
        Me.uxToolStripButtonMarcarTodoAlumnoSi.AutoToolTip = False
        Me.uxToolStripButtonMarcarTodoAlumnoSi.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonMarcarTodoAlumnoSi.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonMarcarTodoAlumnoSi.Name = "uxToolStripButtonMarcarTodoAlumnoSi"
        Me.uxToolStripButtonMarcarTodoAlumnoSi.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonMarcarTodoAlumnoSi.Text = "CheckSi16"
        Me.uxToolStripButtonMarcarTodoAlumnoSi.ToolTipText = "Marcar todo en el alumno a 'sí'"
        '
        'uxToolStripButtonMarcarTodoAlumnoNo
        '
        Me.uxToolStripButtonMarcarTodoAlumnoNo.AutoSize = False
        Me.uxToolStripButtonMarcarTodoAlumnoNo.AutoToolTip = False
        Me.uxToolStripButtonMarcarTodoAlumnoNo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonMarcarTodoAlumnoNo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonMarcarTodoAlumnoNo.Name = "uxToolStripButtonMarcarTodoAlumnoNo"
        Me.uxToolStripButtonMarcarTodoAlumnoNo.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonMarcarTodoAlumnoNo.Text = "CheckSiRojo16"
        Me.uxToolStripButtonMarcarTodoAlumnoNo.ToolTipText = "Marcar todo en el alumno a 'no'"
        '
        'uxToolStripButtonMarcarTodoAlumnoNr
        '
        Me.uxToolStripButtonMarcarTodoAlumnoNr.AutoSize = False
        Me.uxToolStripButtonMarcarTodoAlumnoNr.AutoToolTip = False
        Me.uxToolStripButtonMarcarTodoAlumnoNr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonMarcarTodoAlumnoNr.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonMarcarTodoAlumnoNr.Name = "uxToolStripButtonMarcarTodoAlumnoNr"
        Me.uxToolStripButtonMarcarTodoAlumnoNr.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonMarcarTodoAlumnoNr.Text = "CheckSiAmarillo16"
        Me.uxToolStripButtonMarcarTodoAlumnoNr.ToolTipText = "Marcar todo en el alumno a 'n.r.'"
        '
        'uxToolStripButtonMarcarTodoDocenteSi
        '
        Me.uxToolStripButtonMarcarTodoDocenteSi.AutoSize = False
        Me.uxToolStripButtonMarcarTodoDocenteSi.AutoToolTip = False
        Me.uxToolStripButtonMarcarTodoDocenteSi.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonMarcarTodoDocenteSi.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonMarcarTodoDocenteSi.Name = "uxToolStripButtonMarcarTodoDocenteSi"
        Me.uxToolStripButtonMarcarTodoDocenteSi.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonMarcarTodoDocenteSi.Text = "CheckSi16"
        Me.uxToolStripButtonMarcarTodoDocenteSi.ToolTipText = "Marcar todo en el docente a 'sí'"
        '
        'uxToolStripButtonMarcarTodoDocenteNo
        '
        Me.uxToolStripButtonMarcarTodoDocenteNo.AutoSize = False
        Me.uxToolStripButtonMarcarTodoDocenteNo.AutoToolTip = False
        Me.uxToolStripButtonMarcarTodoDocenteNo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonMarcarTodoDocenteNo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonMarcarTodoDocenteNo.Name = "uxToolStripButtonMarcarTodoDocenteNo"
        Me.uxToolStripButtonMarcarTodoDocenteNo.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonMarcarTodoDocenteNo.Text = "CheckSiRojo16"
        Me.uxToolStripButtonMarcarTodoDocenteNo.ToolTipText = "Marcar todo en el docente a 'no'"
        '
        'uxToolStripButtonMarcarTodoDocenteNr
        '
        Me.uxToolStripButtonMarcarTodoDocenteNr.AutoSize = False
        Me.uxToolStripButtonMarcarTodoDocenteNr.AutoToolTip = False
        Me.uxToolStripButtonMarcarTodoDocenteNr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonMarcarTodoDocenteNr.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonMarcarTodoDocenteNr.Name = "uxToolStripButtonMarcarTodoDocenteNr"
        Me.uxToolStripButtonMarcarTodoDocenteNr.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonMarcarTodoDocenteNr.Text = "CheckSiAmarillo16"
        Me.uxToolStripButtonMarcarTodoDocenteNr.ToolTipText = "Marcar todo en el docente a 'n.r.'"
        '
        'uxToolStripButtonMarcarTodoEmpresaSi
        '
        Me.uxToolStripButtonMarcarTodoEmpresaSi.AutoSize = False
        Me.uxToolStripButtonMarcarTodoEmpresaSi.AutoToolTip = False
        Me.uxToolStripButtonMarcarTodoEmpresaSi.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonMarcarTodoEmpresaSi.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonMarcarTodoEmpresaSi.Name = "uxToolStripButtonMarcarTodoEmpresaSi"
        Me.uxToolStripButtonMarcarTodoEmpresaSi.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonMarcarTodoEmpresaSi.Text = "CheckSi16"
        Me.uxToolStripButtonMarcarTodoEmpresaSi.ToolTipText = "Marcar todo en la empresa a 'sí'"
        '
        'uxToolStripButtonMarcarTodoEmpresaNo
        '
        Me.uxToolStripButtonMarcarTodoEmpresaNo.AutoSize = False
        Me.uxToolStripButtonMarcarTodoEmpresaNo.AutoToolTip = False
        Me.uxToolStripButtonMarcarTodoEmpresaNo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonMarcarTodoEmpresaNo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonMarcarTodoEmpresaNo.Name = "uxToolStripButtonMarcarTodoEmpresaNo"
        Me.uxToolStripButtonMarcarTodoEmpresaNo.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonMarcarTodoEmpresaNo.Text = "CheckSiRojo16"
        Me.uxToolStripButtonMarcarTodoEmpresaNo.ToolTipText = "Marcar todo en la empresa a 'no'"
        '
        'uxToolStripButtonMarcarTodoEmpresaNr
        '
        Me.uxToolStripButtonMarcarTodoEmpresaNr.AutoSize = False
        Me.uxToolStripButtonMarcarTodoEmpresaNr.AutoToolTip = False
        Me.uxToolStripButtonMarcarTodoEmpresaNr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonMarcarTodoEmpresaNr.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonMarcarTodoEmpresaNr.Name = "uxToolStripButtonMarcarTodoEmpresaNr"
        Me.uxToolStripButtonMarcarTodoEmpresaNr.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonMarcarTodoEmpresaNr.Text = "CheckSiAmarillo16"
        Me.uxToolStripButtonMarcarTodoEmpresaNr.ToolTipText = "Marcar todo en la empresa a 'n.r'"
        '
        'uxToolStripGeneral
        '
        Me.uxToolStripGeneral.BackgroundImage = CType(resources.GetObject("uxToolStripGeneral.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripGeneral.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripGeneral.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripGeneral.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripGeneral.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonSalir})
        Me.uxToolStripGeneral.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.uxToolStripGeneral.Location = New System.Drawing.Point(741, 0)
        Me.uxToolStripGeneral.Name = "uxToolStripGeneral"
        Me.uxToolStripGeneral.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripGeneral.Size = New System.Drawing.Size(27, 27)
        Me.uxToolStripGeneral.TabIndex = 2
        Me.uxToolStripGeneral.Text = "General"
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
        'uxMenuGridCurso
        '
        Me.uxMenuGridCurso.AllowMerge = False
        Me.uxMenuGridCurso.ColumnasOrdenables = False
        Me.uxMenuGridCurso.Grid = Me.uxgrdCurso
        Me.uxMenuGridCurso.InsertarElementosOrdenacion = False
        Me.uxMenuGridCurso.MostrarOpcionesFiltrado = False
        Me.uxMenuGridCurso.Name = "uxMenuGridCurso"
        Me.uxMenuGridCurso.PermitirConfiguracion = False
        Me.uxMenuGridCurso.Size = New System.Drawing.Size(198, 308)
        '
        'uxMenuGridAlumnos
        '
        Me.uxMenuGridAlumnos.AllowMerge = False
        Me.uxMenuGridAlumnos.ColumnasOrdenables = False
        Me.uxMenuGridAlumnos.Grid = Me.uxgrdAlumnos
        Me.uxMenuGridAlumnos.InsertarElementosOrdenacion = False
        Me.uxMenuGridAlumnos.MostrarOpcionesFiltrado = False
        Me.uxMenuGridAlumnos.Name = "uxMenuGridAlumnos"
        Me.uxMenuGridAlumnos.PermitirConfiguracion = False
        Me.uxMenuGridAlumnos.Size = New System.Drawing.Size(198, 308)
        '
        'uxMenuGridDocentes
        '
        Me.uxMenuGridDocentes.AllowMerge = False
        Me.uxMenuGridDocentes.ColumnasOrdenables = False
        Me.uxMenuGridDocentes.Grid = Me.uxgrdDocentes
        Me.uxMenuGridDocentes.InsertarElementosOrdenacion = False
        Me.uxMenuGridDocentes.MostrarOpcionesFiltrado = False
        Me.uxMenuGridDocentes.Name = "uxMenuGridDocentes"
        Me.uxMenuGridDocentes.PermitirConfiguracion = False
        Me.uxMenuGridDocentes.Size = New System.Drawing.Size(198, 308)
        '
        'uxMenuGridEmpresas
        '
        Me.uxMenuGridEmpresas.AllowMerge = False
        Me.uxMenuGridEmpresas.ColumnasOrdenables = False
        Me.uxMenuGridEmpresas.Grid = Me.uxgrdEmpresas
        Me.uxMenuGridEmpresas.InsertarElementosOrdenacion = False
        Me.uxMenuGridEmpresas.MostrarOpcionesFiltrado = False
        Me.uxMenuGridEmpresas.Name = "uxMenuGridEmpresas"
        Me.uxMenuGridEmpresas.PermitirConfiguracion = False
        Me.uxMenuGridEmpresas.Size = New System.Drawing.Size(198, 308)
        '
        'CursosAlumnosDocentesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxToolStripContainer)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InformacionArchivos.ListaPropiedadesArchivoForm = Nothing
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
        Me.Name = "CursosAlumnosDocentesForm"
        Me.NombreId = "@IdCurso"
        Me.NombreIdRegistro = "IdCurso"
        Me.ProcSelect = "up_fe_Cursos_Select"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Grupos16"
        Me.Text = "Alumnos y docentes"
        Me.ToolStripContainer = Me.uxToolStripContainer
        Me.uxToolStripContainer.BottomToolStripPanel.ResumeLayout(False)
        Me.uxToolStripContainer.BottomToolStripPanel.PerformLayout()
        Me.uxToolStripContainer.ContentPanel.ResumeLayout(False)
        Me.uxToolStripContainer.ContentPanel.PerformLayout()
        Me.uxToolStripContainer.TopToolStripPanel.ResumeLayout(False)
        Me.uxToolStripContainer.TopToolStripPanel.PerformLayout()
        Me.uxToolStripContainer.ResumeLayout(False)
        Me.uxToolStripContainer.PerformLayout()
        Me.uxStatusStrip.ResumeLayout(False)
        Me.uxStatusStrip.PerformLayout()
        CType(Me.uxgrdEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrdCurso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrdDocentes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrdAlumnos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxToolStripAlumnos.ResumeLayout(False)
        Me.uxToolStripAlumnos.PerformLayout()
        Me.uxToolStripDocentes.ResumeLayout(False)
        Me.uxToolStripDocentes.PerformLayout()
        Me.uxToolStripArchivosCursos.ResumeLayout(False)
        Me.uxToolStripArchivosCursos.PerformLayout()
        Me.uxToolStripArchivosCursosAlumnos.ResumeLayout(False)
        Me.uxToolStripArchivosCursosAlumnos.PerformLayout()
        Me.uxToolStripOtros.ResumeLayout(False)
        Me.uxToolStripOtros.PerformLayout()
        Me.uxToolStripGeneral.ResumeLayout(False)
        Me.uxToolStripGeneral.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
