Partial Class AlumnosCursosForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda
    Implements CompartidoFormacionEmpresarial.Modulo.IFormularioBusquedaRefrescable

#Region " Código generado por el Diseñador de Windows Forms "

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.uxToolStripContainer = New System.Windows.Forms.ToolStripContainer()
        Me.uxStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.uxToolStripStatusLabelFiltro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.uxToolStripStatusLabelRegistros = New System.Windows.Forms.ToolStripStatusLabel()
        Me.uxToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.uxGroupBoxFiltros = New System.Windows.Forms.GroupBox()
        Me.uxFiltroCursos = New RecursosFE.FiltroCursos()
        Me.uxfltCliente = New Recursos.FiltroBuscar()
        Me.uxfltAlumno = New Recursos.FiltroBuscar()
        Me.uxfltNifAlumno = New Recursos.FiltroText()
        Me.uxfltCodigoBono = New Recursos.FiltroText()
        Me.uxfltEstadoAlumno = New Recursos.FiltroCombo()
        Me.uxfltEstadoAlumnoPlataforma = New Recursos.FiltroCombo()
        Me.uxfltPendienteMatricular = New Recursos.FiltroCombo()
        Me.uxfltConexionPlataforma = New Recursos.FiltroCombo()
        Me.uxfltDocumentacionPendiente = New Recursos.FiltroCombo()
        Me.uxcmbConIncidencias = New Recursos.FiltroCombo()
        Me.uxfltAlumnoBonificable = New Recursos.FiltroCombo()
        Me.uxfltDocentesCurso = New Recursos.FiltroText()
        Me.uxfltDelegacion = New Recursos.FiltroCombo()
        Me.uxchkDelegacionActivo = New System.Windows.Forms.CheckBox()
        Me.uxfltConsultor = New Recursos.FiltroCombo()
        Me.uxchkConsultorActivo = New System.Windows.Forms.CheckBox()
        Me.uxcmb = New Recursos.FiltroCombo()
        Me.uxfltIdPreinscriptorLatam = New Recursos.FiltroBuscar()
        Me.uxfltAutorizaComunicacionDatos = New Recursos.FiltroCombo()
        Me.uxfltDeseaPublicidad = New Recursos.FiltroCombo()
        Me.uxfltCodigoAccionCliente = New Recursos.FiltroText()
        Me.uxfltCodigoGrupoCliente = New Recursos.FiltroText()
        Me.uxfltFechaNegativaLOPD = New Recursos.FiltroDateDesdeHasta()
        Me.uxbtnBuscar = New System.Windows.Forms.Button()
        Me.uxgrd = New System.Windows.Forms.DataGridView()
        Me.uxColumnIdCurso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdCursoAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ucColumnIdAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdAlumnoPlataforma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdQuavoviaAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdVirtualiaAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdTipoEstadoAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdTipoEstadoPlataforma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreCompletoAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDocumentoAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoEstadoAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoEstadoPlataforma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPendienteMatricular = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDocumentacionPendiente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnConIncidencias = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoCompleto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnAno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoProducto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoBono = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoAgrupacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnAgrupacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoAccion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDenominacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoAccion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnModalidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnHoras = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnHorasAportacionPrivada = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEstado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDelegacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnConsultor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPersonalTecnicoGestion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnProvincia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPoblacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaInicio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaFin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoAccionCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoGrupoCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDocentesCurso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEmpresaAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnBonificadoAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombrePreinscriptorLatam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnUsuarioWebAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnClaveWebAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDireccionUrlCampus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoAccesoEncuestas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTiempoTotalConexion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNumeroTotalConexiones = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPorcentajeScorm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPorcentajeNoScorm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTelefonoAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTelefonoMovilAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEmailAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDireccionAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoPostalAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnProvinciaAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPoblacionAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDeseaPublicidadTexto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxToolStripGeneral = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripButtonVerDocumentacion = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonDatosAlumnos = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.uxToolStripButtonSalir = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripPlataforma = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripButtonMatricularAlumno = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonDesmatricularAlumno = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonCambiarContrasenaAlumno = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonBajaAlumnoSinMatricular = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonAltaDocente = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripOtros = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripButtonVerIncidencias = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonVerAlertas = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonLlamadas = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripDatos = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripButtonFiltrar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonBuscar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripContainer.BottomToolStripPanel.SuspendLayout()
        Me.uxToolStripContainer.ContentPanel.SuspendLayout()
        Me.uxToolStripContainer.TopToolStripPanel.SuspendLayout()
        Me.uxToolStripContainer.SuspendLayout()
        Me.uxStatusStrip.SuspendLayout()
        Me.uxGroupBoxFiltros.SuspendLayout()
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxToolStripGeneral.SuspendLayout()
        Me.uxToolStripPlataforma.SuspendLayout()
        Me.uxToolStripOtros.SuspendLayout()
        Me.uxToolStripDatos.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxToolStripContainer
        '
        Me.uxToolStripContainer.BottomToolStripPanel.Controls.Add(Me.uxStatusStrip)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxGroupBoxFiltros)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxgrd)
        Me.uxToolStripContainer.ContentPanel.Size = New System.Drawing.Size(1016, 683)
        Me.uxToolStripContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxToolStripContainer.LeftToolStripPanelVisible = False
        Me.uxToolStripContainer.Location = New System.Drawing.Point(0, 0)
        Me.uxToolStripContainer.Name = "uxToolStripContainer"
        Me.uxToolStripContainer.RightToolStripPanelVisible = False
        Me.uxToolStripContainer.Size = New System.Drawing.Size(1016, 734)
        Me.uxToolStripContainer.TabIndex = 0
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripGeneral)
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripPlataforma)
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripOtros)
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripDatos)
        '
        'uxStatusStrip
        '
        Me.uxStatusStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.uxStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripStatusLabelFiltro, Me.uxToolStripStatusLabelRegistros, Me.uxToolStripProgressBar})
        Me.uxStatusStrip.Location = New System.Drawing.Point(0, 0)
        Me.uxStatusStrip.Name = "uxStatusStrip"
        Me.uxStatusStrip.Size = New System.Drawing.Size(1016, 24)
        Me.uxStatusStrip.TabIndex = 0
        '
        'uxToolStripStatusLabelFiltro
        '
        Me.uxToolStripStatusLabelFiltro.Name = "uxToolStripStatusLabelFiltro"
        Me.uxToolStripStatusLabelFiltro.Spring = True
        Me.uxToolStripStatusLabelFiltro.Text = "Sin filtro"
        Me.uxToolStripStatusLabelFiltro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'uxToolStripStatusLabelRegistros
        '
        Me.uxToolStripStatusLabelRegistros.AutoSize = False
        Me.uxToolStripStatusLabelRegistros.Name = "uxToolStripStatusLabelRegistros"
        Me.uxToolStripStatusLabelRegistros.Size = New System.Drawing.Size(180, 19)
        Me.uxToolStripStatusLabelRegistros.Text = "Mostrando 0 registro(s)"
        '
        'uxToolStripProgressBar
        '
        Me.uxToolStripProgressBar.Name = "uxToolStripProgressBar"
        Me.uxToolStripProgressBar.Size = New System.Drawing.Size(100, 18)
        '
        'uxGroupBoxFiltros
        '
        Me.uxGroupBoxFiltros.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxFiltroCursos)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltCliente)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltAlumno)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltNifAlumno)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltCodigoBono)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltEstadoAlumno)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltEstadoAlumnoPlataforma)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltPendienteMatricular)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltConexionPlataforma)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltDocumentacionPendiente)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxcmbConIncidencias)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltAlumnoBonificable)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltDocentesCurso)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltDelegacion)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxchkDelegacionActivo)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltConsultor)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxchkConsultorActivo)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxcmb)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltIdPreinscriptorLatam)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltAutorizaComunicacionDatos)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltDeseaPublicidad)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltCodigoAccionCliente)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltCodigoGrupoCliente)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltFechaNegativaLOPD)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxbtnBuscar)
        Me.uxGroupBoxFiltros.Location = New System.Drawing.Point(3, 2)
        Me.uxGroupBoxFiltros.Name = "uxGroupBoxFiltros"
        Me.uxGroupBoxFiltros.Size = New System.Drawing.Size(1006, 274)
        Me.uxGroupBoxFiltros.TabIndex = 0
        Me.uxGroupBoxFiltros.TabStop = False
        '
        'uxFiltroCursos
        '
        Me.uxFiltroCursos.Location = New System.Drawing.Point(5, 11)
        Me.uxFiltroCursos.Name = "uxFiltroCursos"
        Me.uxFiltroCursos.Size = New System.Drawing.Size(928, 113)
        Me.uxFiltroCursos.TabIndex = 0
        '
        'uxfltCliente
        '
        Me.uxfltCliente.Buscador = True
        Me.uxfltCliente.CheckBox.Text = "Cliente"
        Me.uxfltCliente.Location = New System.Drawing.Point(6, 126)
        Me.uxfltCliente.MiembroMostrar = "NombreComercial"
        Me.uxfltCliente.MiembroValor = "IdCliente"
        Me.uxfltCliente.Name = "uxfltCliente"
        Me.uxfltCliente.NombreParametro = "@IdCliente"
        Me.uxfltCliente.NombreParametroFiltrado = "@NombreComercial"
        Me.uxfltCliente.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@ClienteFormacionEmpresarial", CObj(1)))
        Me.uxfltCliente.ProcSelect = "up_fe_Clientes_Select"
        Me.uxfltCliente.Size = New System.Drawing.Size(230, 24)
        Me.uxfltCliente.TabIndex = 1
        '
        'uxfltAlumno
        '
        Me.uxfltAlumno.Buscador = True
        Me.uxfltAlumno.CheckBox.Text = "Alumno"
        Me.uxfltAlumno.Location = New System.Drawing.Point(240, 126)
        Me.uxfltAlumno.MiembroMostrar = "NombreCompletoAlumno"
        Me.uxfltAlumno.MiembroValor = "IdAlumno"
        Me.uxfltAlumno.Name = "uxfltAlumno"
        Me.uxfltAlumno.NombreParametro = "@IdAlumno"
        Me.uxfltAlumno.NombreParametroFiltrado = "@Nombre"
        Me.uxfltAlumno.ProcSelect = "up_fe_Alumnos_Select"
        Me.uxfltAlumno.Size = New System.Drawing.Size(230, 24)
        Me.uxfltAlumno.TabIndex = 2
        '
        'uxfltNifAlumno
        '
        Me.uxfltNifAlumno.CheckBox.Text = "NIF alumno"
        Me.uxfltNifAlumno.Location = New System.Drawing.Point(474, 126)
        Me.uxfltNifAlumno.Name = "uxfltNifAlumno"
        Me.uxfltNifAlumno.NombreParametro = "@DocumentoAlumno"
        Me.uxfltNifAlumno.Size = New System.Drawing.Size(230, 24)
        Me.uxfltNifAlumno.TabIndex = 3
        '
        'uxfltCodigoBono
        '
        Me.uxfltCodigoBono.CheckBox.Text = "Cód. bono"
        Me.uxfltCodigoBono.Location = New System.Drawing.Point(708, 126)
        Me.uxfltCodigoBono.Name = "uxfltCodigoBono"
        Me.uxfltCodigoBono.NombreParametro = "@CodigoBono"
        Me.uxfltCodigoBono.Size = New System.Drawing.Size(230, 24)
        Me.uxfltCodigoBono.TabIndex = 4
        '
        'uxfltEstadoAlumno
        '
        Me.uxfltEstadoAlumno.AutoCargarDatos = True
        Me.uxfltEstadoAlumno.CheckBox.Text = "Estado alumno"
        Me.uxfltEstadoAlumno.Location = New System.Drawing.Point(6, 150)
        Me.uxfltEstadoAlumno.MiembroMostrar = "Nombre"
        Me.uxfltEstadoAlumno.MiembroValor = "IdTipo"
        Me.uxfltEstadoAlumno.Name = "uxfltEstadoAlumno"
        Me.uxfltEstadoAlumno.NombreParametro = "@IdTipoEstadoAlumno"
        Me.uxfltEstadoAlumno.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", CObj(60)))
        Me.uxfltEstadoAlumno.ProcSelect = "up_fe_Tipos_Select"
        Me.uxfltEstadoAlumno.Size = New System.Drawing.Size(230, 24)
        Me.uxfltEstadoAlumno.TabIndex = 5
        '
        'uxfltEstadoAlumnoPlataforma
        '
        Me.uxfltEstadoAlumnoPlataforma.CargarConSiNo = True
        Me.uxfltEstadoAlumnoPlataforma.CheckBox.Text = "Matric. plataforma"
        Me.uxfltEstadoAlumnoPlataforma.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltEstadoAlumnoPlataforma.Location = New System.Drawing.Point(240, 150)
        Me.uxfltEstadoAlumnoPlataforma.Name = "uxfltEstadoAlumnoPlataforma"
        Me.uxfltEstadoAlumnoPlataforma.NombreParametro = "@MatriculadoPlataforma"
        Me.uxfltEstadoAlumnoPlataforma.Size = New System.Drawing.Size(230, 24)
        Me.uxfltEstadoAlumnoPlataforma.TabIndex = 6
        '
        'uxfltPendienteMatricular
        '
        Me.uxfltPendienteMatricular.CargarConSiNo = True
        Me.uxfltPendienteMatricular.CheckBox.Text = "Pend. matricular"
        Me.uxfltPendienteMatricular.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltPendienteMatricular.Location = New System.Drawing.Point(474, 150)
        Me.uxfltPendienteMatricular.Name = "uxfltPendienteMatricular"
        Me.uxfltPendienteMatricular.NombreParametro = "@PendienteMatricular"
        Me.uxfltPendienteMatricular.Size = New System.Drawing.Size(230, 24)
        Me.uxfltPendienteMatricular.TabIndex = 7
        '
        'uxfltConexionPlataforma
        '
        Me.uxfltConexionPlataforma.CargarConSiNo = True
        Me.uxfltConexionPlataforma.CheckBox.Text = "Con conexiones"
        Me.uxfltConexionPlataforma.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltConexionPlataforma.Location = New System.Drawing.Point(708, 150)
        Me.uxfltConexionPlataforma.Name = "uxfltConexionPlataforma"
        Me.uxfltConexionPlataforma.NombreParametro = "@ConexionPlataforma"
        Me.uxfltConexionPlataforma.Size = New System.Drawing.Size(230, 24)
        Me.uxfltConexionPlataforma.TabIndex = 8
        '
        'uxfltDocumentacionPendiente
        '
        Me.uxfltDocumentacionPendiente.CargarConSiNo = True
        Me.uxfltDocumentacionPendiente.CheckBox.Text = "Doc. pendiente"
        Me.uxfltDocumentacionPendiente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltDocumentacionPendiente.Location = New System.Drawing.Point(6, 174)
        Me.uxfltDocumentacionPendiente.Name = "uxfltDocumentacionPendiente"
        Me.uxfltDocumentacionPendiente.NombreParametro = "@DocumentacionPendiente"
        Me.uxfltDocumentacionPendiente.Size = New System.Drawing.Size(230, 24)
        Me.uxfltDocumentacionPendiente.TabIndex = 9
        '
        'uxcmbConIncidencias
        '
        Me.uxcmbConIncidencias.CargarConSiNo = True
        Me.uxcmbConIncidencias.CheckBox.Text = "Con incidencias"
        Me.uxcmbConIncidencias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbConIncidencias.Location = New System.Drawing.Point(240, 174)
        Me.uxcmbConIncidencias.Name = "uxcmbConIncidencias"
        Me.uxcmbConIncidencias.NombreParametro = "@ConIncidencias"
        Me.uxcmbConIncidencias.Size = New System.Drawing.Size(230, 24)
        Me.uxcmbConIncidencias.TabIndex = 10
        '
        'uxfltAlumnoBonificable
        '
        Me.uxfltAlumnoBonificable.CargarConSiNo = True
        Me.uxfltAlumnoBonificable.CheckBox.Text = "Alumno bonificable"
        Me.uxfltAlumnoBonificable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltAlumnoBonificable.Location = New System.Drawing.Point(474, 174)
        Me.uxfltAlumnoBonificable.Name = "uxfltAlumnoBonificable"
        Me.uxfltAlumnoBonificable.NombreParametro = "@BonificadoAlumno"
        Me.uxfltAlumnoBonificable.Size = New System.Drawing.Size(230, 24)
        Me.uxfltAlumnoBonificable.TabIndex = 11
        '
        'uxfltDocentesCurso
        '
        Me.uxfltDocentesCurso.CheckBox.Text = "Docentes del curso"
        Me.uxfltDocentesCurso.Location = New System.Drawing.Point(708, 174)
        Me.uxfltDocentesCurso.Name = "uxfltDocentesCurso"
        Me.uxfltDocentesCurso.NombreParametro = "@DocentesCurso"
        Me.uxfltDocentesCurso.Size = New System.Drawing.Size(230, 24)
        Me.uxfltDocentesCurso.TabIndex = 12
        '
        'uxfltDelegacion
        '
        Me.uxfltDelegacion.AutoCargarDatos = True
        Me.uxfltDelegacion.CheckBox.Text = "Delegación"
        Me.uxfltDelegacion.Location = New System.Drawing.Point(6, 198)
        Me.uxfltDelegacion.MiembroMostrar = "Nombre"
        Me.uxfltDelegacion.MiembroValor = "IdDelegacion"
        Me.uxfltDelegacion.Name = "uxfltDelegacion"
        Me.uxfltDelegacion.NombreParametro = "@IdDelegacion"
        Me.uxfltDelegacion.ProcSelect = "up_fe_Delegaciones_Select_Corto"
        Me.uxfltDelegacion.Size = New System.Drawing.Size(170, 24)
        Me.uxfltDelegacion.TabIndex = 13
        '
        'uxchkDelegacionActivo
        '
        Me.uxchkDelegacionActivo.AutoSize = True
        Me.uxchkDelegacionActivo.Location = New System.Drawing.Point(180, 201)
        Me.uxchkDelegacionActivo.Name = "uxchkDelegacionActivo"
        Me.uxchkDelegacionActivo.TabIndex = 14
        Me.uxchkDelegacionActivo.Text = "Activas"
        Me.uxchkDelegacionActivo.UseVisualStyleBackColor = True
        Me.uxchkDelegacionActivo.Visible = False
        '
        'uxfltConsultor
        '
        Me.uxfltConsultor.AutoCargarDatos = True
        Me.uxfltConsultor.CheckBox.Text = "Consultor"
        Me.uxfltConsultor.Location = New System.Drawing.Point(240, 198)
        Me.uxfltConsultor.MiembroMostrar = "Nombre"
        Me.uxfltConsultor.MiembroValor = "IdConsultor"
        Me.uxfltConsultor.Name = "uxfltConsultor"
        Me.uxfltConsultor.NombreParametro = "@IdConsultor"
        Me.uxfltConsultor.ProcSelect = "up_fe_Consultores_Select"
        Me.uxfltConsultor.Size = New System.Drawing.Size(170, 24)
        Me.uxfltConsultor.TabIndex = 15
        '
        'uxchkConsultorActivo
        '
        Me.uxchkConsultorActivo.AutoSize = True
        Me.uxchkConsultorActivo.Location = New System.Drawing.Point(414, 201)
        Me.uxchkConsultorActivo.Name = "uxchkConsultorActivo"
        Me.uxchkConsultorActivo.TabIndex = 16
        Me.uxchkConsultorActivo.Text = "Activos"
        Me.uxchkConsultorActivo.UseVisualStyleBackColor = True
        Me.uxchkConsultorActivo.Visible = False
        '
        'uxcmb
        '
        Me.uxcmb.AutoCargarDatos = True
        Me.uxcmb.CheckBox.Text = "Técnico gestión"
        Me.uxcmb.Location = New System.Drawing.Point(474, 198)
        Me.uxcmb.MiembroMostrar = "Nombre"
        Me.uxcmb.MiembroValor = "IdPersonal"
        Me.uxcmb.Name = "uxcmb"
        Me.uxcmb.NombreParametro = "@IdPersonalTecnicoGestion"
        Me.uxcmb.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdDepartamento", CObj(53)))
        Me.uxcmb.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@Obsoleto", CObj(0)))
        Me.uxcmb.ProcSelect = "up_fx_Personal_Select"
        Me.uxcmb.Size = New System.Drawing.Size(230, 24)
        Me.uxcmb.TabIndex = 17
        '
        'uxfltIdPreinscriptorLatam
        '
        Me.uxfltIdPreinscriptorLatam.Buscador = True
        Me.uxfltIdPreinscriptorLatam.CheckBox.Text = "Preinscriptor (Latam)"
        Me.uxfltIdPreinscriptorLatam.Location = New System.Drawing.Point(708, 198)
        Me.uxfltIdPreinscriptorLatam.MiembroMostrar = "Nombre"
        Me.uxfltIdPreinscriptorLatam.MiembroValor = "IdConsultor"
        Me.uxfltIdPreinscriptorLatam.Name = "uxfltIdPreinscriptorLatam"
        Me.uxfltIdPreinscriptorLatam.NombreParametro = "@IdPreinscriptorLatam"
        Me.uxfltIdPreinscriptorLatam.NombreParametroFiltrado = "@Nombre"
        Me.uxfltIdPreinscriptorLatam.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@Latam", CObj(1)))
        Me.uxfltIdPreinscriptorLatam.ProcSelect = "up_fe_Consultores_Select"
        Me.uxfltIdPreinscriptorLatam.Size = New System.Drawing.Size(230, 24)
        Me.uxfltIdPreinscriptorLatam.TabIndex = 18
        '
        'uxfltAutorizaComunicacionDatos
        '
        Me.uxfltAutorizaComunicacionDatos.CargarConSiNo = True
        Me.uxfltAutorizaComunicacionDatos.CheckBox.Text = "Autoriza com. datos"
        Me.uxfltAutorizaComunicacionDatos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltAutorizaComunicacionDatos.Location = New System.Drawing.Point(6, 222)
        Me.uxfltAutorizaComunicacionDatos.Name = "uxfltAutorizaComunicacionDatos"
        Me.uxfltAutorizaComunicacionDatos.NombreParametro = "@AutorizaComunicacionDatos"
        Me.uxfltAutorizaComunicacionDatos.Size = New System.Drawing.Size(230, 24)
        Me.uxfltAutorizaComunicacionDatos.TabIndex = 19
        '
        'uxfltDeseaPublicidad
        '
        Me.uxfltDeseaPublicidad.CargarConSiNo = True
        Me.uxfltDeseaPublicidad.CheckBox.Text = "Desea publicidad"
        Me.uxfltDeseaPublicidad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltDeseaPublicidad.Location = New System.Drawing.Point(240, 222)
        Me.uxfltDeseaPublicidad.Name = "uxfltDeseaPublicidad"
        Me.uxfltDeseaPublicidad.NombreParametro = "@DeseaPublicidad"
        Me.uxfltDeseaPublicidad.Size = New System.Drawing.Size(230, 24)
        Me.uxfltDeseaPublicidad.TabIndex = 20
        '
        'uxfltCodigoAccionCliente
        '
        Me.uxfltCodigoAccionCliente.CheckBox.Text = "Cód. acción cliente"
        Me.uxfltCodigoAccionCliente.Location = New System.Drawing.Point(474, 222)
        Me.uxfltCodigoAccionCliente.Name = "uxfltCodigoAccionCliente"
        Me.uxfltCodigoAccionCliente.NombreParametro = "@CodigoAccionCliente"
        Me.uxfltCodigoAccionCliente.Size = New System.Drawing.Size(230, 24)
        Me.uxfltCodigoAccionCliente.TabIndex = 21
        '
        'uxfltCodigoGrupoCliente
        '
        Me.uxfltCodigoGrupoCliente.CheckBox.Text = "Cód. grupo cliente"
        Me.uxfltCodigoGrupoCliente.Location = New System.Drawing.Point(708, 222)
        Me.uxfltCodigoGrupoCliente.Name = "uxfltCodigoGrupoCliente"
        Me.uxfltCodigoGrupoCliente.NombreParametro = "@CodigoGrupoCliente"
        Me.uxfltCodigoGrupoCliente.Size = New System.Drawing.Size(230, 24)
        Me.uxfltCodigoGrupoCliente.TabIndex = 22
        '
        'uxfltFechaNegativaLOPD
        '
        Me.uxfltFechaNegativaLOPD.CheckBox.Text = "F. negativa LOPD"
        Me.uxfltFechaNegativaLOPD.Location = New System.Drawing.Point(6, 246)
        Me.uxfltFechaNegativaLOPD.Name = "uxfltFechaNegativaLOPD"
        Me.uxfltFechaNegativaLOPD.NombreParametroDesde = "@FechaNegativaLOPDDesde"
        Me.uxfltFechaNegativaLOPD.NombreParametroHasta = "@FechaNegativaLOPDHasta"
        Me.uxfltFechaNegativaLOPD.Size = New System.Drawing.Size(464, 24)
        Me.uxfltFechaNegativaLOPD.TabIndex = 23
        '
        'uxbtnBuscar
        '
        Me.uxbtnBuscar.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscar.Location = New System.Drawing.Point(940, 212)
        Me.uxbtnBuscar.Name = "uxbtnBuscar"
        Me.uxbtnBuscar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscar.TabIndex = 24
        Me.uxbtnBuscar.Tag = "Buscar"
        Me.uxbtnBuscar.Text = "Buscar"
        Me.uxbtnBuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.uxbtnBuscar.UseVisualStyleBackColor = True
        '
        'uxgrd
        '
        Me.uxgrd.AllowUserToAddRows = False
        Me.uxgrd.AllowUserToDeleteRows = False
        Me.uxgrd.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxgrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdCurso, Me.uxColumnIdCursoAlumno, Me.ucColumnIdAlumno, Me.uxColumnIdAlumnoPlataforma, Me.uxColumnIdQuavoviaAlumno, Me.uxColumnIdVirtualiaAlumno, Me.uxColumnIdTipoEstadoAlumno, Me.uxColumnIdTipoEstadoPlataforma, Me.uxColumnCodigoAlumno, Me.uxColumnNombreCompletoAlumno, Me.uxColumnDocumentoAlumno, Me.uxColumnTipoEstadoAlumno, Me.uxColumnTipoEstadoPlataforma, Me.uxColumnPendienteMatricular, Me.uxColumnDocumentacionPendiente, Me.uxColumnConIncidencias, Me.uxColumnCodigoCompleto, Me.uxColumnAno, Me.uxColumnTipoProducto, Me.uxColumnCodigoBono, Me.uxColumnCodigoAgrupacion, Me.uxColumnAgrupacion, Me.uxColumnCodigoAccion, Me.uxColumnDenominacion, Me.uxColumnTipoAccion, Me.uxColumnModalidad, Me.uxColumnHoras, Me.uxColumnHorasAportacionPrivada, Me.uxColumnCodigo, Me.uxColumnEstado, Me.uxColumnDelegacion, Me.uxColumnConsultor, Me.uxColumnPersonalTecnicoGestion, Me.uxColumnProvincia, Me.uxColumnPoblacion, Me.uxColumnFechaInicio, Me.uxColumnFechaFin, Me.uxColumnCodigoAccionCliente, Me.uxColumnCodigoGrupoCliente, Me.uxColumnDocentesCurso, Me.uxColumnEmpresaAlumno, Me.uxColumnBonificadoAlumno, Me.uxColumnNombrePreinscriptorLatam, Me.uxColumnUsuarioWebAlumno, Me.uxColumnClaveWebAlumno, Me.uxColumnDireccionUrlCampus, Me.uxColumnCodigoAccesoEncuestas, Me.uxColumnTiempoTotalConexion, Me.uxColumnNumeroTotalConexiones, Me.uxColumnPorcentajeScorm, Me.uxColumnPorcentajeNoScorm, Me.uxColumnTelefonoAlumno, Me.uxColumnTelefonoMovilAlumno, Me.uxColumnEmailAlumno, Me.uxColumnDireccionAlumno, Me.uxColumnCodigoPostalAlumno, Me.uxColumnProvinciaAlumno, Me.uxColumnPoblacionAlumno, Me.uxColumnDeseaPublicidadTexto})
        Me.uxgrd.ContextMenuStrip = Me.uxMenuGrid
        Me.uxgrd.Location = New System.Drawing.Point(3, 282)
        Me.uxgrd.Name = "uxgrd"
        Me.uxgrd.ReadOnly = True
        Me.uxgrd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.uxgrd.Size = New System.Drawing.Size(1006, 393)
        Me.uxgrd.TabIndex = 1
        '
        'uxColumnIdCurso
        '
        Me.uxColumnIdCurso.DataPropertyName = "IdCurso"
        Me.uxColumnIdCurso.Name = "uxColumnIdCurso"
        Me.uxColumnIdCurso.Visible = False
        '
        'uxColumnIdCursoAlumno
        '
        Me.uxColumnIdCursoAlumno.DataPropertyName = "IdCursoAlumno"
        Me.uxColumnIdCursoAlumno.Name = "uxColumnIdCursoAlumno"
        Me.uxColumnIdCursoAlumno.Visible = False
        '
        'ucColumnIdAlumno
        '
        Me.ucColumnIdAlumno.DataPropertyName = "IdAlumno"
        Me.ucColumnIdAlumno.Name = "ucColumnIdAlumno"
        Me.ucColumnIdAlumno.Visible = False
        '
        'uxColumnIdAlumnoPlataforma
        '
        Me.uxColumnIdAlumnoPlataforma.DataPropertyName = "IdAlumnoPlataforma"
        Me.uxColumnIdAlumnoPlataforma.Name = "uxColumnIdAlumnoPlataforma"
        Me.uxColumnIdAlumnoPlataforma.Visible = False
        '
        'uxColumnIdQuavoviaAlumno
        '
        Me.uxColumnIdQuavoviaAlumno.DataPropertyName = "IdQuavoviaAlumno"
        Me.uxColumnIdQuavoviaAlumno.Name = "uxColumnIdQuavoviaAlumno"
        Me.uxColumnIdQuavoviaAlumno.Visible = False
        '
        'uxColumnIdVirtualiaAlumno
        '
        Me.uxColumnIdVirtualiaAlumno.DataPropertyName = "IdVirtualiaAlumno"
        Me.uxColumnIdVirtualiaAlumno.Name = "uxColumnIdVirtualiaAlumno"
        Me.uxColumnIdVirtualiaAlumno.Visible = False
        '
        'uxColumnIdTipoEstadoAlumno
        '
        Me.uxColumnIdTipoEstadoAlumno.DataPropertyName = "IdTipoEstadoAlumno"
        Me.uxColumnIdTipoEstadoAlumno.Name = "uxColumnIdTipoEstadoAlumno"
        Me.uxColumnIdTipoEstadoAlumno.Visible = False
        '
        'uxColumnIdTipoEstadoPlataforma
        '
        Me.uxColumnIdTipoEstadoPlataforma.DataPropertyName = "IdTipoEstadoPlataforma"
        Me.uxColumnIdTipoEstadoPlataforma.Name = "uxColumnIdTipoEstadoPlataforma"
        Me.uxColumnIdTipoEstadoPlataforma.Visible = False
        '
        'uxColumnCodigoAlumno
        '
        Me.uxColumnCodigoAlumno.DataPropertyName = "CodigoAlumno"
        Me.uxColumnCodigoAlumno.HeaderText = "Cód. alumno"
        Me.uxColumnCodigoAlumno.Name = "uxColumnCodigoAlumno"
        '
        'uxColumnNombreCompletoAlumno
        '
        Me.uxColumnNombreCompletoAlumno.DataPropertyName = "NombreCompletoAlumno"
        Me.uxColumnNombreCompletoAlumno.HeaderText = "Alumno"
        Me.uxColumnNombreCompletoAlumno.Name = "uxColumnNombreCompletoAlumno"
        '
        'uxColumnDocumentoAlumno
        '
        Me.uxColumnDocumentoAlumno.DataPropertyName = "DocumentoAlumno"
        Me.uxColumnDocumentoAlumno.HeaderText = "Documento"
        Me.uxColumnDocumentoAlumno.Name = "uxColumnDocumentoAlumno"
        '
        'uxColumnTipoEstadoAlumno
        '
        Me.uxColumnTipoEstadoAlumno.DataPropertyName = "TipoEstadoAlumno"
        Me.uxColumnTipoEstadoAlumno.HeaderText = "Estado alumno"
        Me.uxColumnTipoEstadoAlumno.Name = "uxColumnTipoEstadoAlumno"
        '
        'uxColumnTipoEstadoPlataforma
        '
        Me.uxColumnTipoEstadoPlataforma.DataPropertyName = "TipoEstadoPlataforma"
        Me.uxColumnTipoEstadoPlataforma.HeaderText = "Estado plataforma"
        Me.uxColumnTipoEstadoPlataforma.Name = "uxColumnTipoEstadoPlataforma"
        '
        'uxColumnPendienteMatricular
        '
        Me.uxColumnPendienteMatricular.DataPropertyName = "PendienteMatricular"
        Me.uxColumnPendienteMatricular.HeaderText = "Pend. matricular"
        Me.uxColumnPendienteMatricular.Name = "uxColumnPendienteMatricular"
        '
        'uxColumnDocumentacionPendiente
        '
        Me.uxColumnDocumentacionPendiente.DataPropertyName = "DocumentacionPendiente"
        Me.uxColumnDocumentacionPendiente.HeaderText = "Doc. pendiente"
        Me.uxColumnDocumentacionPendiente.Name = "uxColumnDocumentacionPendiente"
        '
        'uxColumnConIncidencias
        '
        Me.uxColumnConIncidencias.DataPropertyName = "ConIncidencias"
        Me.uxColumnConIncidencias.HeaderText = "Con incidencias"
        Me.uxColumnConIncidencias.Name = "uxColumnConIncidencias"
        '
        'uxColumnCodigoCompleto
        '
        Me.uxColumnCodigoCompleto.DataPropertyName = "CodigoCompleto"
        Me.uxColumnCodigoCompleto.HeaderText = "Código completo"
        Me.uxColumnCodigoCompleto.Name = "uxColumnCodigoCompleto"
        '
        'uxColumnAno
        '
        Me.uxColumnAno.DataPropertyName = "Ano"
        Me.uxColumnAno.HeaderText = "Año"
        Me.uxColumnAno.Name = "uxColumnAno"
        '
        'uxColumnTipoProducto
        '
        Me.uxColumnTipoProducto.DataPropertyName = "TipoProducto"
        Me.uxColumnTipoProducto.HeaderText = "Tipo producto"
        Me.uxColumnTipoProducto.Name = "uxColumnTipoProducto"
        '
        'uxColumnCodigoBono
        '
        Me.uxColumnCodigoBono.DataPropertyName = "CodigoBono"
        Me.uxColumnCodigoBono.HeaderText = "Cód. bono"
        Me.uxColumnCodigoBono.Name = "uxColumnCodigoBono"
        '
        'uxColumnCodigoAgrupacion
        '
        Me.uxColumnCodigoAgrupacion.DataPropertyName = "CodigoAgrupacion"
        Me.uxColumnCodigoAgrupacion.HeaderText = "Cód. agrupación"
        Me.uxColumnCodigoAgrupacion.Name = "uxColumnCodigoAgrupacion"
        '
        'uxColumnAgrupacion
        '
        Me.uxColumnAgrupacion.DataPropertyName = "Agrupacion"
        Me.uxColumnAgrupacion.HeaderText = "Agrupación"
        Me.uxColumnAgrupacion.Name = "uxColumnAgrupacion"
        '
        'uxColumnCodigoAccion
        '
        Me.uxColumnCodigoAccion.DataPropertyName = "CodigoAccion"
        Me.uxColumnCodigoAccion.HeaderText = "Cód. acción"
        Me.uxColumnCodigoAccion.Name = "uxColumnCodigoAccion"
        '
        'uxColumnDenominacion
        '
        Me.uxColumnDenominacion.DataPropertyName = "Denominacion"
        Me.uxColumnDenominacion.HeaderText = "Denominación"
        Me.uxColumnDenominacion.Name = "uxColumnDenominacion"
        '
        'uxColumnTipoAccion
        '
        Me.uxColumnTipoAccion.DataPropertyName = "TipoAccion"
        Me.uxColumnTipoAccion.HeaderText = "Tipo acción"
        Me.uxColumnTipoAccion.Name = "uxColumnTipoAccion"
        '
        'uxColumnModalidad
        '
        Me.uxColumnModalidad.DataPropertyName = "Modalidad"
        Me.uxColumnModalidad.HeaderText = "Modalidad"
        Me.uxColumnModalidad.Name = "uxColumnModalidad"
        '
        'uxColumnHoras
        '
        Me.uxColumnHoras.DataPropertyName = "HorasTotales"
        Me.uxColumnHoras.HeaderText = "Horas"
        Me.uxColumnHoras.Name = "uxColumnHoras"
        '
        'uxColumnHorasAportacionPrivada
        '
        Me.uxColumnHorasAportacionPrivada.DataPropertyName = "HorasAportacionPrivada"
        Me.uxColumnHorasAportacionPrivada.HeaderText = "Horas aport. privada"
        Me.uxColumnHorasAportacionPrivada.Name = "uxColumnHorasAportacionPrivada"
        '
        'uxColumnCodigo
        '
        Me.uxColumnCodigo.DataPropertyName = "CodigoCurso"
        Me.uxColumnCodigo.HeaderText = "Cód. curso"
        Me.uxColumnCodigo.Name = "uxColumnCodigo"
        '
        'uxColumnEstado
        '
        Me.uxColumnEstado.DataPropertyName = "Estado"
        Me.uxColumnEstado.HeaderText = "Estado curso"
        Me.uxColumnEstado.Name = "uxColumnEstado"
        '
        'uxColumnDelegacion
        '
        Me.uxColumnDelegacion.DataPropertyName = "Delegacion"
        Me.uxColumnDelegacion.HeaderText = "Delegación"
        Me.uxColumnDelegacion.Name = "uxColumnDelegacion"
        '
        'uxColumnConsultor
        '
        Me.uxColumnConsultor.DataPropertyName = "Consultor"
        Me.uxColumnConsultor.HeaderText = "Consultor"
        Me.uxColumnConsultor.Name = "uxColumnConsultor"
        '
        'uxColumnPersonalTecnicoGestion
        '
        Me.uxColumnPersonalTecnicoGestion.DataPropertyName = "PersonalTecnicoGestion"
        Me.uxColumnPersonalTecnicoGestion.HeaderText = "Técnico gestión"
        Me.uxColumnPersonalTecnicoGestion.Name = "uxColumnPersonalTecnicoGestion"
        '
        'uxColumnProvincia
        '
        Me.uxColumnProvincia.DataPropertyName = "Provincia"
        Me.uxColumnProvincia.HeaderText = "Provincia"
        Me.uxColumnProvincia.Name = "uxColumnProvincia"
        '
        'uxColumnPoblacion
        '
        Me.uxColumnPoblacion.DataPropertyName = "Poblacion"
        Me.uxColumnPoblacion.HeaderText = "Población"
        Me.uxColumnPoblacion.Name = "uxColumnPoblacion"
        '
        'uxColumnFechaInicio
        '
        Me.uxColumnFechaInicio.DataPropertyName = "FechaInicio"
        Me.uxColumnFechaInicio.HeaderText = "F. inicio"
        Me.uxColumnFechaInicio.Name = "uxColumnFechaInicio"
        '
        'uxColumnFechaFin
        '
        Me.uxColumnFechaFin.DataPropertyName = "FechaFin"
        Me.uxColumnFechaFin.HeaderText = "F. fin"
        Me.uxColumnFechaFin.Name = "uxColumnFechaFin"
        '
        'uxColumnCodigoAccionCliente
        '
        Me.uxColumnCodigoAccionCliente.DataPropertyName = "CodigoAccionCliente"
        Me.uxColumnCodigoAccionCliente.HeaderText = "Cód. acción cliente"
        Me.uxColumnCodigoAccionCliente.Name = "uxColumnCodigoAccionCliente"
        '
        'uxColumnCodigoGrupoCliente
        '
        Me.uxColumnCodigoGrupoCliente.DataPropertyName = "CodigoGrupoCliente"
        Me.uxColumnCodigoGrupoCliente.HeaderText = "Cód. grupo cliente"
        Me.uxColumnCodigoGrupoCliente.Name = "uxColumnCodigoGrupoCliente"
        '
        'uxColumnDocentesCurso
        '
        Me.uxColumnDocentesCurso.DataPropertyName = "DocentesCurso"
        Me.uxColumnDocentesCurso.HeaderText = "Docentes"
        Me.uxColumnDocentesCurso.Name = "uxColumnDocentesCurso"
        '
        'uxColumnEmpresaAlumno
        '
        Me.uxColumnEmpresaAlumno.DataPropertyName = "Empresa"
        Me.uxColumnEmpresaAlumno.HeaderText = "Empresa"
        Me.uxColumnEmpresaAlumno.Name = "uxColumnEmpresaAlumno"
        '
        'uxColumnBonificadoAlumno
        '
        Me.uxColumnBonificadoAlumno.DataPropertyName = "BonificadoAlumnoTexto"
        Me.uxColumnBonificadoAlumno.HeaderText = "Bonificado"
        Me.uxColumnBonificadoAlumno.Name = "uxColumnBonificadoAlumno"
        '
        'uxColumnNombrePreinscriptorLatam
        '
        Me.uxColumnNombrePreinscriptorLatam.DataPropertyName = "NombrePreinscriptorLatam"
        Me.uxColumnNombrePreinscriptorLatam.HeaderText = "Preinscriptor (Latam)"
        Me.uxColumnNombrePreinscriptorLatam.Name = "uxColumnNombrePreinscriptorLatam"
        '
        'uxColumnUsuarioWebAlumno
        '
        Me.uxColumnUsuarioWebAlumno.DataPropertyName = "UsuarioWebAlumno"
        Me.uxColumnUsuarioWebAlumno.HeaderText = "Usuario web"
        Me.uxColumnUsuarioWebAlumno.Name = "uxColumnUsuarioWebAlumno"
        '
        'uxColumnClaveWebAlumno
        '
        Me.uxColumnClaveWebAlumno.DataPropertyName = "ClaveWebAlumno"
        Me.uxColumnClaveWebAlumno.HeaderText = "Clave web"
        Me.uxColumnClaveWebAlumno.Name = "uxColumnClaveWebAlumno"
        '
        'uxColumnDireccionUrlCampus
        '
        Me.uxColumnDireccionUrlCampus.DataPropertyName = "DireccionUrlCampus"
        Me.uxColumnDireccionUrlCampus.HeaderText = "URL campus"
        Me.uxColumnDireccionUrlCampus.Name = "uxColumnDireccionUrlCampus"
        '
        'uxColumnCodigoAccesoEncuestas
        '
        Me.uxColumnCodigoAccesoEncuestas.DataPropertyName = "CodigoAccesoEncuestas"
        Me.uxColumnCodigoAccesoEncuestas.HeaderText = "Cód. acceso encuestas"
        Me.uxColumnCodigoAccesoEncuestas.Name = "uxColumnCodigoAccesoEncuestas"
        '
        'uxColumnTiempoTotalConexion
        '
        Me.uxColumnTiempoTotalConexion.DataPropertyName = "TiempoTotalConexion"
        Me.uxColumnTiempoTotalConexion.HeaderText = "Tiempo conexión"
        Me.uxColumnTiempoTotalConexion.Name = "uxColumnTiempoTotalConexion"
        '
        'uxColumnNumeroTotalConexiones
        '
        Me.uxColumnNumeroTotalConexiones.DataPropertyName = "NumeroTotalConexiones"
        Me.uxColumnNumeroTotalConexiones.HeaderText = "Nº conexiones"
        Me.uxColumnNumeroTotalConexiones.Name = "uxColumnNumeroTotalConexiones"
        '
        'uxColumnPorcentajeScorm
        '
        Me.uxColumnPorcentajeScorm.DataPropertyName = "PorcentajeScorm"
        Me.uxColumnPorcentajeScorm.HeaderText = "% SCORM"
        Me.uxColumnPorcentajeScorm.Name = "uxColumnPorcentajeScorm"
        '
        'uxColumnPorcentajeNoScorm
        '
        Me.uxColumnPorcentajeNoScorm.DataPropertyName = "PorcentajeNoScorm"
        Me.uxColumnPorcentajeNoScorm.HeaderText = "% no SCORM"
        Me.uxColumnPorcentajeNoScorm.Name = "uxColumnPorcentajeNoScorm"
        '
        'uxColumnTelefonoAlumno
        '
        Me.uxColumnTelefonoAlumno.DataPropertyName = "TelefonoAlumno"
        Me.uxColumnTelefonoAlumno.HeaderText = "Teléfono"
        Me.uxColumnTelefonoAlumno.Name = "uxColumnTelefonoAlumno"
        '
        'uxColumnTelefonoMovilAlumno
        '
        Me.uxColumnTelefonoMovilAlumno.DataPropertyName = "TelefonoMovilAlumno"
        Me.uxColumnTelefonoMovilAlumno.HeaderText = "Móvil"
        Me.uxColumnTelefonoMovilAlumno.Name = "uxColumnTelefonoMovilAlumno"
        '
        'uxColumnEmailAlumno
        '
        Me.uxColumnEmailAlumno.DataPropertyName = "EmailAlumno"
        Me.uxColumnEmailAlumno.HeaderText = "Email"
        Me.uxColumnEmailAlumno.Name = "uxColumnEmailAlumno"
        '
        'uxColumnDireccionAlumno
        '
        Me.uxColumnDireccionAlumno.DataPropertyName = "DireccionAlumno"
        Me.uxColumnDireccionAlumno.HeaderText = "Dirección"
        Me.uxColumnDireccionAlumno.Name = "uxColumnDireccionAlumno"
        '
        'uxColumnCodigoPostalAlumno
        '
        Me.uxColumnCodigoPostalAlumno.DataPropertyName = "CodigoPostalAlumno"
        Me.uxColumnCodigoPostalAlumno.HeaderText = "C. postal"
        Me.uxColumnCodigoPostalAlumno.Name = "uxColumnCodigoPostalAlumno"
        '
        'uxColumnProvinciaAlumno
        '
        Me.uxColumnProvinciaAlumno.DataPropertyName = "ProvinciaAlumno"
        Me.uxColumnProvinciaAlumno.HeaderText = "Provincia alumno"
        Me.uxColumnProvinciaAlumno.Name = "uxColumnProvinciaAlumno"
        '
        'uxColumnPoblacionAlumno
        '
        Me.uxColumnPoblacionAlumno.DataPropertyName = "PoblacionAlumno"
        Me.uxColumnPoblacionAlumno.HeaderText = "Población alumno"
        Me.uxColumnPoblacionAlumno.Name = "uxColumnPoblacionAlumno"
        '
        'uxColumnDeseaPublicidadTexto
        '
        Me.uxColumnDeseaPublicidadTexto.DataPropertyName = "DeseaPublicidadTexto"
        Me.uxColumnDeseaPublicidadTexto.HeaderText = "Desea publicidad"
        Me.uxColumnDeseaPublicidadTexto.Name = "uxColumnDeseaPublicidadTexto"
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.Grid = Me.uxgrd
        Me.uxMenuGrid.Name = "uxMenuGrid"
        '
        'uxToolStripGeneral
        '
        Me.uxToolStripGeneral.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripGeneral.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripGeneral.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonVerDocumentacion, Me.uxToolStripButtonDatosAlumnos, Me.uxToolStripSeparator, Me.uxToolStripButtonSalir})
        Me.uxToolStripGeneral.Location = New System.Drawing.Point(3, 0)
        Me.uxToolStripGeneral.Name = "uxToolStripGeneral"
        Me.uxToolStripGeneral.Size = New System.Drawing.Size(81, 27)
        Me.uxToolStripGeneral.TabIndex = 0
        Me.uxToolStripGeneral.Text = "General"
        '
        'uxToolStripButtonVerDocumentacion
        '
        Me.uxToolStripButtonVerDocumentacion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVerDocumentacion.Name = "uxToolStripButtonVerDocumentacion"
        Me.uxToolStripButtonVerDocumentacion.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonVerDocumentacion.Text = "CarpetaAzulLupa16"
        Me.uxToolStripButtonVerDocumentacion.ToolTipText = "Ver documentación"
        '
        'uxToolStripButtonDatosAlumnos
        '
        Me.uxToolStripButtonDatosAlumnos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonDatosAlumnos.Name = "uxToolStripButtonDatosAlumnos"
        Me.uxToolStripButtonDatosAlumnos.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonDatosAlumnos.Text = "Persona16"
        Me.uxToolStripButtonDatosAlumnos.ToolTipText = "Datos de alumnos"
        '
        'uxToolStripSeparator
        '
        Me.uxToolStripSeparator.Name = "uxToolStripSeparator"
        Me.uxToolStripSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'uxToolStripButtonSalir
        '
        Me.uxToolStripButtonSalir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonSalir.Name = "uxToolStripButtonSalir"
        Me.uxToolStripButtonSalir.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonSalir.Text = "Salir16"
        Me.uxToolStripButtonSalir.ToolTipText = "Salir"
        '
        'uxToolStripPlataforma
        '
        Me.uxToolStripPlataforma.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripPlataforma.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripPlataforma.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonMatricularAlumno, Me.uxToolStripButtonDesmatricularAlumno, Me.uxToolStripButtonCambiarContrasenaAlumno, Me.uxToolStripButtonBajaAlumnoSinMatricular, Me.uxToolStripButtonAltaDocente})
        Me.uxToolStripPlataforma.Location = New System.Drawing.Point(84, 0)
        Me.uxToolStripPlataforma.Name = "uxToolStripPlataforma"
        Me.uxToolStripPlataforma.Size = New System.Drawing.Size(123, 27)
        Me.uxToolStripPlataforma.TabIndex = 1
        Me.uxToolStripPlataforma.Text = "Plataforma"
        '
        'uxToolStripButtonMatricularAlumno
        '
        Me.uxToolStripButtonMatricularAlumno.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonMatricularAlumno.Name = "uxToolStripButtonMatricularAlumno"
        Me.uxToolStripButtonMatricularAlumno.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonMatricularAlumno.Text = "PersonaAsignar16"
        Me.uxToolStripButtonMatricularAlumno.ToolTipText = "Matricular alumnos en la plataforma"
        '
        'uxToolStripButtonDesmatricularAlumno
        '
        Me.uxToolStripButtonDesmatricularAlumno.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonDesmatricularAlumno.Name = "uxToolStripButtonDesmatricularAlumno"
        Me.uxToolStripButtonDesmatricularAlumno.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonDesmatricularAlumno.Text = "PersonaEliminar16"
        Me.uxToolStripButtonDesmatricularAlumno.ToolTipText = "Desmatricular alumno de la plataforma"
        '
        'uxToolStripButtonCambiarContrasenaAlumno
        '
        Me.uxToolStripButtonCambiarContrasenaAlumno.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonCambiarContrasenaAlumno.Name = "uxToolStripButtonCambiarContrasenaAlumno"
        Me.uxToolStripButtonCambiarContrasenaAlumno.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonCambiarContrasenaAlumno.Text = "CambiarContrasena16"
        Me.uxToolStripButtonCambiarContrasenaAlumno.ToolTipText = "Cambiar contraseña del alumno"
        '
        'uxToolStripButtonBajaAlumnoSinMatricular
        '
        Me.uxToolStripButtonBajaAlumnoSinMatricular.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonBajaAlumnoSinMatricular.Name = "uxToolStripButtonBajaAlumnoSinMatricular"
        Me.uxToolStripButtonBajaAlumnoSinMatricular.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonBajaAlumnoSinMatricular.Text = "CheckNo16"
        Me.uxToolStripButtonBajaAlumnoSinMatricular.ToolTipText = "Baja del alumno"
        '
        'uxToolStripButtonAltaDocente
        '
        Me.uxToolStripButtonAltaDocente.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonAltaDocente.Name = "uxToolStripButtonAltaDocente"
        Me.uxToolStripButtonAltaDocente.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonAltaDocente.Text = "PersonaModificar16"
        Me.uxToolStripButtonAltaDocente.ToolTipText = "Alta de docente"
        '
        'uxToolStripOtros
        '
        Me.uxToolStripOtros.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripOtros.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripOtros.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonVerIncidencias, Me.uxToolStripButtonVerAlertas, Me.uxToolStripButtonLlamadas})
        Me.uxToolStripOtros.Location = New System.Drawing.Point(207, 0)
        Me.uxToolStripOtros.Name = "uxToolStripOtros"
        Me.uxToolStripOtros.Size = New System.Drawing.Size(75, 27)
        Me.uxToolStripOtros.TabIndex = 2
        Me.uxToolStripOtros.Text = "Otros"
        '
        'uxToolStripButtonVerIncidencias
        '
        Me.uxToolStripButtonVerIncidencias.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVerIncidencias.Name = "uxToolStripButtonVerIncidencias"
        Me.uxToolStripButtonVerIncidencias.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonVerIncidencias.Text = "AtencionVerde16"
        Me.uxToolStripButtonVerIncidencias.ToolTipText = "Ver incidencias"
        '
        'uxToolStripButtonVerAlertas
        '
        Me.uxToolStripButtonVerAlertas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVerAlertas.Name = "uxToolStripButtonVerAlertas"
        Me.uxToolStripButtonVerAlertas.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonVerAlertas.Text = "Atencion16"
        Me.uxToolStripButtonVerAlertas.ToolTipText = "Ver alertas"
        '
        'uxToolStripButtonLlamadas
        '
        Me.uxToolStripButtonLlamadas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonLlamadas.Name = "uxToolStripButtonLlamadas"
        Me.uxToolStripButtonLlamadas.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonLlamadas.Text = "Llamada16"
        Me.uxToolStripButtonLlamadas.ToolTipText = "Llamadas"
        '
        'uxToolStripDatos
        '
        Me.uxToolStripDatos.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripDatos.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripDatos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonFiltrar, Me.uxToolStripButtonBuscar})
        Me.uxToolStripDatos.Location = New System.Drawing.Point(282, 0)
        Me.uxToolStripDatos.Name = "uxToolStripDatos"
        Me.uxToolStripDatos.Size = New System.Drawing.Size(51, 27)
        Me.uxToolStripDatos.TabIndex = 3
        Me.uxToolStripDatos.Text = "Datos"
        '
        'uxToolStripButtonFiltrar
        '
        Me.uxToolStripButtonFiltrar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonFiltrar.Name = "uxToolStripButtonFiltrar"
        Me.uxToolStripButtonFiltrar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonFiltrar.Text = "CheckSi16"
        Me.uxToolStripButtonFiltrar.ToolTipText = "Mostrar/Ocultar filtros"
        '
        'uxToolStripButtonBuscar
        '
        Me.uxToolStripButtonBuscar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonBuscar.Name = "uxToolStripButtonBuscar"
        Me.uxToolStripButtonBuscar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonBuscar.Text = "Buscar16"
        Me.uxToolStripButtonBuscar.ToolTipText = "Buscar"
        '
        'AlumnosCursosForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxToolStripContainer)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridPrincipal = Me.uxgrd
        Me.GroupBoxFiltros = Me.uxGroupBoxFiltros
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 320)
        Me.Name = "AlumnosCursosForm"
        Me.NombreId = "@IdCursoAlumno"
        Me.NombreIdRegistro = "IdCursoAlumno"
        Me.NombreMostrarModoSeleccion = "CodigoAlumno"
        Me.NombreValorModoSeleccion = "IdCursoAlumno"
        Me.ProcSelect = "up_fe_CursosAlumnos_Select"
        Me.Tag = "Grupos16"
        Me.Text = "Alumnos de cursos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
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
        Me.uxGroupBoxFiltros.ResumeLayout(False)
        Me.uxGroupBoxFiltros.PerformLayout()
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxToolStripGeneral.ResumeLayout(False)
        Me.uxToolStripGeneral.PerformLayout()
        Me.uxToolStripPlataforma.ResumeLayout(False)
        Me.uxToolStripPlataforma.PerformLayout()
        Me.uxToolStripOtros.ResumeLayout(False)
        Me.uxToolStripOtros.PerformLayout()
        Me.uxToolStripDatos.ResumeLayout(False)
        Me.uxToolStripDatos.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents uxToolStripContainer As System.Windows.Forms.ToolStripContainer
    Friend WithEvents uxStatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents uxToolStripStatusLabelFiltro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxToolStripStatusLabelRegistros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxToolStripProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents uxGroupBoxFiltros As System.Windows.Forms.GroupBox
    Friend WithEvents uxToolStripGeneral As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents uxToolStripButtonSalir As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripDatos As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripButtonFiltrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonBuscar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonVerDocumentacion As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxbtnBuscar As System.Windows.Forms.Button
    Friend WithEvents uxgrd As System.Windows.Forms.DataGridView
    Friend WithEvents uxFiltroCursos As RecursosFE.FiltroCursos
    Friend WithEvents uxfltAlumno As Recursos.FiltroBuscar
    Friend WithEvents uxfltCliente As Recursos.FiltroBuscar
    Friend WithEvents uxfltDocumentacionPendiente As Recursos.FiltroCombo
    Friend WithEvents uxfltNifAlumno As Recursos.FiltroText
    Friend WithEvents uxToolStripButtonDatosAlumnos As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripPlataforma As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripButtonMatricularAlumno As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonDesmatricularAlumno As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonCambiarContrasenaAlumno As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonBajaAlumnoSinMatricular As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonAltaDocente As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxfltEstadoAlumno As Recursos.FiltroCombo
    Friend WithEvents uxfltEstadoAlumnoPlataforma As Recursos.FiltroCombo
    Friend WithEvents uxToolStripOtros As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripButtonVerIncidencias As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxfltPendienteMatricular As Recursos.FiltroCombo
    Friend WithEvents uxfltConexionPlataforma As Recursos.FiltroCombo
    Friend WithEvents uxcmbConIncidencias As Recursos.FiltroCombo
    Friend WithEvents uxfltAlumnoBonificable As Recursos.FiltroCombo
    Friend WithEvents uxToolStripButtonVerAlertas As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxfltDelegacion As Recursos.FiltroCombo
    Friend WithEvents uxfltConsultor As Recursos.FiltroCombo
    Friend WithEvents uxToolStripButtonLlamadas As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxfltAutorizaComunicacionDatos As Recursos.FiltroCombo
    Friend WithEvents uxfltDeseaPublicidad As Recursos.FiltroCombo
    Friend WithEvents uxfltFechaNegativaLOPD As Recursos.FiltroDateDesdeHasta
    Friend WithEvents uxchkConsultorActivo As System.Windows.Forms.CheckBox
    Friend WithEvents uxchkDelegacionActivo As System.Windows.Forms.CheckBox
    Friend WithEvents uxfltDocentesCurso As Recursos.FiltroText
    Friend WithEvents uxfltIdPreinscriptorLatam As Recursos.FiltroBuscar
    Friend WithEvents uxfltCodigoBono As Recursos.FiltroText
    Friend WithEvents uxcmb As Recursos.FiltroCombo
    Friend WithEvents uxfltCodigoGrupoCliente As Recursos.FiltroText
    Friend WithEvents uxfltCodigoAccionCliente As Recursos.FiltroText
    Friend WithEvents uxColumnIdCurso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCursoAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ucColumnIdAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdAlumnoPlataforma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdQuavoviaAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoCompleto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnAno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoBono As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoAgrupacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnAgrupacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoAccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDenominacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoAccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnModalidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHoras As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHorasAportacionPrivada As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEstado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDelegacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnConsultor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnProvincia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPoblacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaInicio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaFin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoAccionCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoGrupoCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreCompletoAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDocumentoAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnUsuarioWebAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnClaveWebAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTelefonoAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
#End Region

End Class
