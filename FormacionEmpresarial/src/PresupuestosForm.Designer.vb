Partial Class PresupuestosForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda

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
        Me.uxfltAño = New Recursos.FiltroText()
        Me.uxftlNumeroPresupuesto = New Recursos.FiltroText()
        Me.uxftlFechaPresupuesto = New Recursos.FiltroDateDesdeHasta()
        Me.uxfltCliente = New Recursos.FiltroBuscar()
        Me.uxftlTipoPresupuesto = New Recursos.FiltroCombo()
        Me.uxftlTipoProducto = New Recursos.FiltroCombo()
        Me.uxftlEstadoPresupuesto = New Recursos.FiltroCombo()
        Me.uxtxtCodigoAccion = New Recursos.FiltroText()
        Me.uxfltDenominacionAccion = New Recursos.FiltroText()
        Me.uxfltCodigoInterno = New Recursos.FiltroText()
        Me.uxfltCodigoCurso = New Recursos.FiltroText()
        Me.uxfltDelegacion = New Recursos.FiltroCombo()
        Me.uxchkDelegacionActivo = New System.Windows.Forms.CheckBox()
        Me.uxfltConsultor = New Recursos.FiltroCombo()
        Me.uxchkConsultorActivo = New System.Windows.Forms.CheckBox()
        Me.uxcmb = New Recursos.FiltroCombo()
        Me.uxfltEnvioClaves = New Recursos.FiltroCombo()
        Me.uxfltLigadoCurso = New Recursos.FiltroCombo()
        Me.uxfltFacturado = New Recursos.FiltroCombo()
        Me.uxcmbFacturable = New Recursos.FiltroCombo()
        Me.uxfltFichaFGC = New Recursos.FiltroCombo()
        Me.uxfltNumeroPropuesta = New Recursos.FiltroText()
        Me.uxfltFechaPropuesta = New Recursos.FiltroDateDesdeHasta()
        Me.uxfltComunidades = New Recursos.FiltroList()
        Me.uxbtnBuscar = New System.Windows.Forms.Button()
        Me.uxgrd = New System.Windows.Forms.DataGridView()
        Me.uxColumnIdPresupuesto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdPropuesta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdTipoPresupuesto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdTipoProducto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdTipoDocumentoIdentificacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdTipoEstadoPresupuesto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdDelegacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdConsultor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdComunidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdCurso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdPersonalTecnicoGestion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNumero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoPresupuesto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoProducto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoDocumentoIdentificacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCif = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnRazonSocial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoEstadoPresupuesto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaEstado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoInterno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoGrupoCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDenominacionAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDelegacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnConsultor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPersonalTecnicoGestion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnComunidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnLigadoCurso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoCurso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNumeroPropuesta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaPropuesta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFacturable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFacturado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnRecibidoFichaFGC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEnvioClaves = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxToolStripGeneral = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripButtonNuevo = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonVer = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonModificar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonEliminar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.uxToolStripButtonSalir = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripCursos = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripLigarCurso = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripDesligarCurso = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripCrearCurso = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripPropuestas = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripCrearPropuesta = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripLigarAPropuesta = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripDesligarPropuesta = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripEliminarPropuesta = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripOtros = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripDuplicar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonExportarPresupuesto = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonHistoricos = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonModificarPresupuestoAceptado = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonModificarConsultor = New System.Windows.Forms.ToolStripButton()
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
        Me.uxToolStripCursos.SuspendLayout()
        Me.uxToolStripPropuestas.SuspendLayout()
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
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripCursos)
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripPropuestas)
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
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltAño)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxftlNumeroPresupuesto)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxftlFechaPresupuesto)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltCliente)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxftlTipoPresupuesto)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxftlTipoProducto)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxftlEstadoPresupuesto)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxtxtCodigoAccion)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltDenominacionAccion)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltCodigoInterno)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltCodigoCurso)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltDelegacion)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxchkDelegacionActivo)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltConsultor)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxchkConsultorActivo)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxcmb)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltEnvioClaves)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltLigadoCurso)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltFacturado)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxcmbFacturable)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltFichaFGC)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltNumeroPropuesta)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltFechaPropuesta)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxfltComunidades)
        Me.uxGroupBoxFiltros.Controls.Add(Me.uxbtnBuscar)
        Me.uxGroupBoxFiltros.Location = New System.Drawing.Point(3, 2)
        Me.uxGroupBoxFiltros.Name = "uxGroupBoxFiltros"
        Me.uxGroupBoxFiltros.Size = New System.Drawing.Size(1006, 228)
        Me.uxGroupBoxFiltros.TabIndex = 0
        Me.uxGroupBoxFiltros.TabStop = False
        '
        'uxfltAño
        '
        Me.uxfltAño.CheckBox.Text = "Año"
        Me.uxfltAño.Location = New System.Drawing.Point(6, 16)
        Me.uxfltAño.Name = "uxfltAño"
        Me.uxfltAño.NombreParametro = "@Año"
        Me.uxfltAño.Size = New System.Drawing.Size(230, 24)
        Me.uxfltAño.TabIndex = 0
        '
        'uxftlNumeroPresupuesto
        '
        Me.uxftlNumeroPresupuesto.CheckBox.Text = "Nº presupuesto"
        Me.uxftlNumeroPresupuesto.Location = New System.Drawing.Point(240, 16)
        Me.uxftlNumeroPresupuesto.Name = "uxftlNumeroPresupuesto"
        Me.uxftlNumeroPresupuesto.NombreParametro = "@Numero"
        Me.uxftlNumeroPresupuesto.Size = New System.Drawing.Size(230, 24)
        Me.uxftlNumeroPresupuesto.TabIndex = 1
        '
        'uxftlFechaPresupuesto
        '
        Me.uxftlFechaPresupuesto.CheckBox.Text = "F. presupuesto"
        Me.uxftlFechaPresupuesto.Location = New System.Drawing.Point(474, 16)
        Me.uxftlFechaPresupuesto.Name = "uxftlFechaPresupuesto"
        Me.uxftlFechaPresupuesto.NombreParametroDesde = "@FechaDesde"
        Me.uxftlFechaPresupuesto.NombreParametroHasta = "@FechaHasta"
        Me.uxftlFechaPresupuesto.Size = New System.Drawing.Size(464, 24)
        Me.uxftlFechaPresupuesto.TabIndex = 2
        '
        'uxfltCliente
        '
        Me.uxfltCliente.Buscador = True
        Me.uxfltCliente.CheckBox.Text = "Cliente"
        Me.uxfltCliente.Location = New System.Drawing.Point(6, 40)
        Me.uxfltCliente.MiembroMostrar = "NombreComercial"
        Me.uxfltCliente.MiembroValor = "IdCliente"
        Me.uxfltCliente.Name = "uxfltCliente"
        Me.uxfltCliente.NombreParametro = "@IdCliente"
        Me.uxfltCliente.NombreParametroFiltrado = "@NombreComercial"
        Me.uxfltCliente.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@ClienteFormacionEmpresarial", CObj(1)))
        Me.uxfltCliente.ProcSelect = "up_fe_Clientes_Select"
        Me.uxfltCliente.Size = New System.Drawing.Size(230, 24)
        Me.uxfltCliente.TabIndex = 3
        '
        'uxftlTipoPresupuesto
        '
        Me.uxftlTipoPresupuesto.AutoCargarDatos = True
        Me.uxftlTipoPresupuesto.CheckBox.Text = "Tipo presupuesto"
        Me.uxftlTipoPresupuesto.Location = New System.Drawing.Point(240, 40)
        Me.uxftlTipoPresupuesto.MiembroMostrar = "Nombre"
        Me.uxftlTipoPresupuesto.MiembroValor = "IdTipo"
        Me.uxftlTipoPresupuesto.Name = "uxftlTipoPresupuesto"
        Me.uxftlTipoPresupuesto.NombreParametro = "@IdTipoPresupuesto"
        Me.uxftlTipoPresupuesto.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", CObj(71)))
        Me.uxftlTipoPresupuesto.ProcSelect = "up_fe_Tipos_Select"
        Me.uxftlTipoPresupuesto.Size = New System.Drawing.Size(230, 24)
        Me.uxftlTipoPresupuesto.TabIndex = 4
        '
        'uxftlTipoProducto
        '
        Me.uxftlTipoProducto.AutoCargarDatos = True
        Me.uxftlTipoProducto.CheckBox.Text = "Tipo producto"
        Me.uxftlTipoProducto.Location = New System.Drawing.Point(474, 40)
        Me.uxftlTipoProducto.MiembroMostrar = "Nombre"
        Me.uxftlTipoProducto.MiembroValor = "IdTipo"
        Me.uxftlTipoProducto.Name = "uxftlTipoProducto"
        Me.uxftlTipoProducto.NombreParametro = "@IdTipoProducto"
        Me.uxftlTipoProducto.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", CObj(68)))
        Me.uxftlTipoProducto.ProcSelect = "up_fe_Tipos_Select"
        Me.uxftlTipoProducto.Size = New System.Drawing.Size(230, 24)
        Me.uxftlTipoProducto.TabIndex = 5
        '
        'uxftlEstadoPresupuesto
        '
        Me.uxftlEstadoPresupuesto.AutoCargarDatos = True
        Me.uxftlEstadoPresupuesto.CheckBox.Text = "Estado"
        Me.uxftlEstadoPresupuesto.Location = New System.Drawing.Point(708, 40)
        Me.uxftlEstadoPresupuesto.MiembroMostrar = "Nombre"
        Me.uxftlEstadoPresupuesto.MiembroValor = "IdTipo"
        Me.uxftlEstadoPresupuesto.Name = "uxftlEstadoPresupuesto"
        Me.uxftlEstadoPresupuesto.NombreParametro = "@IdTipoEstadoPresupuesto"
        Me.uxftlEstadoPresupuesto.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", CObj(72)))
        Me.uxftlEstadoPresupuesto.ProcSelect = "up_fe_Tipos_Select"
        Me.uxftlEstadoPresupuesto.Size = New System.Drawing.Size(230, 24)
        Me.uxftlEstadoPresupuesto.TabIndex = 6
        '
        'uxtxtCodigoAccion
        '
        Me.uxtxtCodigoAccion.CheckBox.Text = "Cód. acción"
        Me.uxtxtCodigoAccion.Location = New System.Drawing.Point(6, 64)
        Me.uxtxtCodigoAccion.Name = "uxtxtCodigoAccion"
        Me.uxtxtCodigoAccion.NombreParametro = "@CodigoAccionFormativa"
        Me.uxtxtCodigoAccion.Size = New System.Drawing.Size(230, 24)
        Me.uxtxtCodigoAccion.TabIndex = 7
        '
        'uxfltDenominacionAccion
        '
        Me.uxfltDenominacionAccion.CheckBox.Text = "Denominación acción"
        Me.uxfltDenominacionAccion.Location = New System.Drawing.Point(240, 64)
        Me.uxfltDenominacionAccion.Name = "uxfltDenominacionAccion"
        Me.uxfltDenominacionAccion.NombreParametro = "@DenominacionAccionFormativa"
        Me.uxfltDenominacionAccion.Size = New System.Drawing.Size(230, 24)
        Me.uxfltDenominacionAccion.TabIndex = 8
        '
        'uxfltCodigoInterno
        '
        Me.uxfltCodigoInterno.CheckBox.Text = "Cód. acción cliente"
        Me.uxfltCodigoInterno.Location = New System.Drawing.Point(474, 64)
        Me.uxfltCodigoInterno.Name = "uxfltCodigoInterno"
        Me.uxfltCodigoInterno.NombreParametro = "@CodigoInterno"
        Me.uxfltCodigoInterno.Size = New System.Drawing.Size(230, 24)
        Me.uxfltCodigoInterno.TabIndex = 9
        '
        'uxfltCodigoCurso
        '
        Me.uxfltCodigoCurso.CheckBox.Text = "Cód. curso"
        Me.uxfltCodigoCurso.Location = New System.Drawing.Point(708, 64)
        Me.uxfltCodigoCurso.Name = "uxfltCodigoCurso"
        Me.uxfltCodigoCurso.NombreParametro = "@CodigoCurso"
        Me.uxfltCodigoCurso.Size = New System.Drawing.Size(230, 24)
        Me.uxfltCodigoCurso.TabIndex = 10
        '
        'uxfltDelegacion
        '
        Me.uxfltDelegacion.AutoCargarDatos = True
        Me.uxfltDelegacion.CheckBox.Text = "Delegación"
        Me.uxfltDelegacion.Location = New System.Drawing.Point(6, 88)
        Me.uxfltDelegacion.MiembroMostrar = "Nombre"
        Me.uxfltDelegacion.MiembroValor = "IdDelegacion"
        Me.uxfltDelegacion.Name = "uxfltDelegacion"
        Me.uxfltDelegacion.NombreParametro = "@IdDelegacion"
        Me.uxfltDelegacion.ProcSelect = "up_fe_Delegaciones_Select_Corto"
        Me.uxfltDelegacion.Size = New System.Drawing.Size(170, 24)
        Me.uxfltDelegacion.TabIndex = 11
        '
        'uxchkDelegacionActivo
        '
        Me.uxchkDelegacionActivo.AutoSize = True
        Me.uxchkDelegacionActivo.Location = New System.Drawing.Point(180, 91)
        Me.uxchkDelegacionActivo.Name = "uxchkDelegacionActivo"
        Me.uxchkDelegacionActivo.TabIndex = 12
        Me.uxchkDelegacionActivo.Text = "Activas"
        Me.uxchkDelegacionActivo.UseVisualStyleBackColor = True
        Me.uxchkDelegacionActivo.Visible = False
        '
        'uxfltConsultor
        '
        Me.uxfltConsultor.AutoCargarDatos = True
        Me.uxfltConsultor.CheckBox.Text = "Consultor"
        Me.uxfltConsultor.Location = New System.Drawing.Point(240, 88)
        Me.uxfltConsultor.MiembroMostrar = "Nombre"
        Me.uxfltConsultor.MiembroValor = "IdConsultor"
        Me.uxfltConsultor.Name = "uxfltConsultor"
        Me.uxfltConsultor.NombreParametro = "@IdConsultor"
        Me.uxfltConsultor.ProcSelect = "up_fe_Consultores_Select"
        Me.uxfltConsultor.Size = New System.Drawing.Size(170, 24)
        Me.uxfltConsultor.TabIndex = 13
        '
        'uxchkConsultorActivo
        '
        Me.uxchkConsultorActivo.AutoSize = True
        Me.uxchkConsultorActivo.Location = New System.Drawing.Point(414, 91)
        Me.uxchkConsultorActivo.Name = "uxchkConsultorActivo"
        Me.uxchkConsultorActivo.TabIndex = 14
        Me.uxchkConsultorActivo.Text = "Activos"
        Me.uxchkConsultorActivo.UseVisualStyleBackColor = True
        Me.uxchkConsultorActivo.Visible = False
        '
        'uxcmb
        '
        Me.uxcmb.AutoCargarDatos = True
        Me.uxcmb.CheckBox.Text = "Técnico gestión"
        Me.uxcmb.Location = New System.Drawing.Point(474, 88)
        Me.uxcmb.MiembroMostrar = "Nombre"
        Me.uxcmb.MiembroValor = "IdPersonal"
        Me.uxcmb.Name = "uxcmb"
        Me.uxcmb.NombreParametro = "@IdPersonalTecnicoGestion"
        Me.uxcmb.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdDepartamento", CObj(53)))
        Me.uxcmb.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@Obsoleto", CObj(0)))
        Me.uxcmb.ProcSelect = "up_fx_Personal_Select"
        Me.uxcmb.Size = New System.Drawing.Size(230, 24)
        Me.uxcmb.TabIndex = 15
        '
        'uxfltEnvioClaves
        '
        Me.uxfltEnvioClaves.AutoCargarDatos = True
        Me.uxfltEnvioClaves.CheckBox.Text = "Envío de claves"
        Me.uxfltEnvioClaves.Location = New System.Drawing.Point(708, 88)
        Me.uxfltEnvioClaves.MiembroMostrar = "Nombre"
        Me.uxfltEnvioClaves.MiembroValor = "IdTipo"
        Me.uxfltEnvioClaves.Name = "uxfltEnvioClaves"
        Me.uxfltEnvioClaves.NombreParametro = "@IdTipoEnvioClaves"
        Me.uxfltEnvioClaves.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", CObj(66)))
        Me.uxfltEnvioClaves.ProcSelect = "up_fe_Tipos_Select"
        Me.uxfltEnvioClaves.Size = New System.Drawing.Size(230, 24)
        Me.uxfltEnvioClaves.TabIndex = 16
        '
        'uxfltLigadoCurso
        '
        Me.uxfltLigadoCurso.CargarConSiNo = True
        Me.uxfltLigadoCurso.CheckBox.Text = "Ligado a curso"
        Me.uxfltLigadoCurso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltLigadoCurso.Location = New System.Drawing.Point(6, 112)
        Me.uxfltLigadoCurso.Name = "uxfltLigadoCurso"
        Me.uxfltLigadoCurso.NombreParametro = "@LigadoCurso"
        Me.uxfltLigadoCurso.Size = New System.Drawing.Size(230, 24)
        Me.uxfltLigadoCurso.TabIndex = 17
        '
        'uxfltFacturado
        '
        Me.uxfltFacturado.CargarConSiNo = True
        Me.uxfltFacturado.CheckBox.Text = "Facturado"
        Me.uxfltFacturado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltFacturado.Location = New System.Drawing.Point(240, 112)
        Me.uxfltFacturado.Name = "uxfltFacturado"
        Me.uxfltFacturado.NombreParametro = "@Facturado"
        Me.uxfltFacturado.Size = New System.Drawing.Size(230, 24)
        Me.uxfltFacturado.TabIndex = 18
        '
        'uxcmbFacturable
        '
        Me.uxcmbFacturable.CargarConSiNo = True
        Me.uxcmbFacturable.CheckBox.Text = "Facturable"
        Me.uxcmbFacturable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbFacturable.Location = New System.Drawing.Point(474, 112)
        Me.uxcmbFacturable.Name = "uxcmbFacturable"
        Me.uxcmbFacturable.NombreParametro = "@Facturable"
        Me.uxcmbFacturable.Size = New System.Drawing.Size(230, 24)
        Me.uxcmbFacturable.TabIndex = 19
        '
        'uxfltFichaFGC
        '
        Me.uxfltFichaFGC.CargarConSiNo = True
        Me.uxfltFichaFGC.CheckBox.Text = "Recibido ficha club"
        Me.uxfltFichaFGC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltFichaFGC.Location = New System.Drawing.Point(708, 112)
        Me.uxfltFichaFGC.Name = "uxfltFichaFGC"
        Me.uxfltFichaFGC.NombreParametro = "@RecibidoFichaFGC"
        Me.uxfltFichaFGC.Size = New System.Drawing.Size(230, 24)
        Me.uxfltFichaFGC.TabIndex = 20
        '
        'uxfltNumeroPropuesta
        '
        Me.uxfltNumeroPropuesta.CheckBox.Text = "Nº propuesta"
        Me.uxfltNumeroPropuesta.Location = New System.Drawing.Point(6, 136)
        Me.uxfltNumeroPropuesta.Name = "uxfltNumeroPropuesta"
        Me.uxfltNumeroPropuesta.NombreParametro = "@NumeroPropuesta"
        Me.uxfltNumeroPropuesta.Size = New System.Drawing.Size(230, 24)
        Me.uxfltNumeroPropuesta.TabIndex = 21
        '
        'uxfltFechaPropuesta
        '
        Me.uxfltFechaPropuesta.CheckBox.Text = "F. propuesta"
        Me.uxfltFechaPropuesta.Location = New System.Drawing.Point(240, 136)
        Me.uxfltFechaPropuesta.Name = "uxfltFechaPropuesta"
        Me.uxfltFechaPropuesta.NombreParametroDesde = "@FechaPropuestaDesde"
        Me.uxfltFechaPropuesta.NombreParametroHasta = "@FechaPropuestaHasta"
        Me.uxfltFechaPropuesta.Size = New System.Drawing.Size(464, 24)
        Me.uxfltFechaPropuesta.TabIndex = 22
        '
        'uxfltComunidades
        '
        Me.uxfltComunidades.AutoCargarDatos = True
        Me.uxfltComunidades.CheckBox.Text = "Comunidades"
        Me.uxfltComunidades.Location = New System.Drawing.Point(708, 136)
        Me.uxfltComunidades.MiembroMostrar = "NombreComunidad"
        Me.uxfltComunidades.MiembroValor = "IdComunidad"
        Me.uxfltComunidades.Name = "uxfltComunidades"
        Me.uxfltComunidades.NombreParametro = "@IdsComunidad"
        Me.uxfltComunidades.ProcSelect = "up_fx_Comunidades_Select"
        Me.uxfltComunidades.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.uxfltComunidades.Size = New System.Drawing.Size(230, 24)
        Me.uxfltComunidades.TabIndex = 23
        '
        'uxbtnBuscar
        '
        Me.uxbtnBuscar.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscar.Location = New System.Drawing.Point(940, 166)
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
        Me.uxgrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdPresupuesto, Me.uxColumnIdPropuesta, Me.uxColumnIdTipoPresupuesto, Me.uxColumnIdTipoProducto, Me.uxColumnIdCliente, Me.uxColumnIdTipoDocumentoIdentificacion, Me.uxColumnIdTipoEstadoPresupuesto, Me.uxColumnIdAccionFormativa, Me.uxColumnIdDelegacion, Me.uxColumnIdConsultor, Me.uxColumnIdComunidad, Me.uxColumnIdCurso, Me.uxColumnIdPersonalTecnicoGestion, Me.uxColumnNumero, Me.uxColumnFecha, Me.uxColumnTipoPresupuesto, Me.uxColumnTipoProducto, Me.uxColumnTipoDocumentoIdentificacion, Me.uxColumnCif, Me.uxColumnRazonSocial, Me.uxColumnTipoEstadoPresupuesto, Me.uxColumnFechaEstado, Me.uxColumnTotal, Me.uxColumnCodigoInterno, Me.uxColumnCodigoGrupoCliente, Me.uxColumnCodigoAccionFormativa, Me.uxColumnDenominacionAccionFormativa, Me.uxColumnDelegacion, Me.uxColumnConsultor, Me.uxColumnPersonalTecnicoGestion, Me.uxColumnComunidad, Me.uxColumnLigadoCurso, Me.uxColumnCodigoCurso, Me.uxColumnNumeroPropuesta, Me.uxColumnFechaPropuesta, Me.uxColumnFacturable, Me.uxColumnFacturado, Me.uxColumnRecibidoFichaFGC, Me.uxColumnEnvioClaves})
        Me.uxgrd.ContextMenuStrip = Me.uxMenuGrid
        Me.uxgrd.Location = New System.Drawing.Point(3, 236)
        Me.uxgrd.Name = "uxgrd"
        Me.uxgrd.ReadOnly = True
        Me.uxgrd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.uxgrd.Size = New System.Drawing.Size(1006, 439)
        Me.uxgrd.TabIndex = 1
        '
        'uxColumnIdPresupuesto
        '
        Me.uxColumnIdPresupuesto.DataPropertyName = "IdPresupuesto"
        Me.uxColumnIdPresupuesto.Name = "uxColumnIdPresupuesto"
        Me.uxColumnIdPresupuesto.Visible = False
        '
        'uxColumnIdPropuesta
        '
        Me.uxColumnIdPropuesta.DataPropertyName = "IdPropuesta"
        Me.uxColumnIdPropuesta.Name = "uxColumnIdPropuesta"
        Me.uxColumnIdPropuesta.Visible = False
        '
        'uxColumnIdTipoPresupuesto
        '
        Me.uxColumnIdTipoPresupuesto.DataPropertyName = "IdTipoPresupuesto"
        Me.uxColumnIdTipoPresupuesto.Name = "uxColumnIdTipoPresupuesto"
        Me.uxColumnIdTipoPresupuesto.Visible = False
        '
        'uxColumnIdTipoProducto
        '
        Me.uxColumnIdTipoProducto.DataPropertyName = "IdTipoProducto"
        Me.uxColumnIdTipoProducto.Name = "uxColumnIdTipoProducto"
        Me.uxColumnIdTipoProducto.Visible = False
        '
        'uxColumnIdCliente
        '
        Me.uxColumnIdCliente.DataPropertyName = "IdCliente"
        Me.uxColumnIdCliente.Name = "uxColumnIdCliente"
        Me.uxColumnIdCliente.Visible = False
        '
        'uxColumnIdTipoDocumentoIdentificacion
        '
        Me.uxColumnIdTipoDocumentoIdentificacion.DataPropertyName = "IdTipoDocumentoIdentificacion"
        Me.uxColumnIdTipoDocumentoIdentificacion.Name = "uxColumnIdTipoDocumentoIdentificacion"
        Me.uxColumnIdTipoDocumentoIdentificacion.Visible = False
        '
        'uxColumnIdTipoEstadoPresupuesto
        '
        Me.uxColumnIdTipoEstadoPresupuesto.DataPropertyName = "IdTipoEstadoPresupuesto"
        Me.uxColumnIdTipoEstadoPresupuesto.Name = "uxColumnIdTipoEstadoPresupuesto"
        Me.uxColumnIdTipoEstadoPresupuesto.Visible = False
        '
        'uxColumnIdAccionFormativa
        '
        Me.uxColumnIdAccionFormativa.DataPropertyName = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativa.Name = "uxColumnIdAccionFormativa"
        Me.uxColumnIdAccionFormativa.Visible = False
        '
        'uxColumnIdDelegacion
        '
        Me.uxColumnIdDelegacion.DataPropertyName = "IdDelegacion"
        Me.uxColumnIdDelegacion.Name = "uxColumnIdDelegacion"
        Me.uxColumnIdDelegacion.Visible = False
        '
        'uxColumnIdConsultor
        '
        Me.uxColumnIdConsultor.DataPropertyName = "IdConsultor"
        Me.uxColumnIdConsultor.Name = "uxColumnIdConsultor"
        Me.uxColumnIdConsultor.Visible = False
        '
        'uxColumnIdComunidad
        '
        Me.uxColumnIdComunidad.DataPropertyName = "IdComunidad"
        Me.uxColumnIdComunidad.Name = "uxColumnIdComunidad"
        Me.uxColumnIdComunidad.Visible = False
        '
        'uxColumnIdCurso
        '
        Me.uxColumnIdCurso.DataPropertyName = "IdCurso"
        Me.uxColumnIdCurso.Name = "uxColumnIdCurso"
        Me.uxColumnIdCurso.Visible = False
        '
        'uxColumnIdPersonalTecnicoGestion
        '
        Me.uxColumnIdPersonalTecnicoGestion.DataPropertyName = "IdPersonalTecnicoGestion"
        Me.uxColumnIdPersonalTecnicoGestion.Name = "uxColumnIdPersonalTecnicoGestion"
        Me.uxColumnIdPersonalTecnicoGestion.Visible = False
        '
        'uxColumnNumero
        '
        Me.uxColumnNumero.DataPropertyName = "Numero"
        Me.uxColumnNumero.HeaderText = "Número"
        Me.uxColumnNumero.Name = "uxColumnNumero"
        '
        'uxColumnFecha
        '
        Me.uxColumnFecha.DataPropertyName = "Fecha"
        Me.uxColumnFecha.HeaderText = "Fecha"
        Me.uxColumnFecha.Name = "uxColumnFecha"
        '
        'uxColumnTipoPresupuesto
        '
        Me.uxColumnTipoPresupuesto.DataPropertyName = "TipoPresupuesto"
        Me.uxColumnTipoPresupuesto.HeaderText = "Tipo presupuesto"
        Me.uxColumnTipoPresupuesto.Name = "uxColumnTipoPresupuesto"
        '
        'uxColumnTipoProducto
        '
        Me.uxColumnTipoProducto.DataPropertyName = "TipoProducto"
        Me.uxColumnTipoProducto.HeaderText = "Tipo producto"
        Me.uxColumnTipoProducto.Name = "uxColumnTipoProducto"
        '
        'uxColumnTipoDocumentoIdentificacion
        '
        Me.uxColumnTipoDocumentoIdentificacion.DataPropertyName = "TipoDocumentoIdentificacion"
        Me.uxColumnTipoDocumentoIdentificacion.HeaderText = "Tipo doc."
        Me.uxColumnTipoDocumentoIdentificacion.Name = "uxColumnTipoDocumentoIdentificacion"
        '
        'uxColumnCif
        '
        Me.uxColumnCif.DataPropertyName = "CIF"
        Me.uxColumnCif.HeaderText = "CIF"
        Me.uxColumnCif.Name = "uxColumnCif"
        '
        'uxColumnRazonSocial
        '
        Me.uxColumnRazonSocial.DataPropertyName = "RazonSocial"
        Me.uxColumnRazonSocial.HeaderText = "Razón social"
        Me.uxColumnRazonSocial.Name = "uxColumnRazonSocial"
        '
        'uxColumnTipoEstadoPresupuesto
        '
        Me.uxColumnTipoEstadoPresupuesto.DataPropertyName = "TipoEstadoPresupuesto"
        Me.uxColumnTipoEstadoPresupuesto.HeaderText = "Estado"
        Me.uxColumnTipoEstadoPresupuesto.Name = "uxColumnTipoEstadoPresupuesto"
        '
        'uxColumnFechaEstado
        '
        Me.uxColumnFechaEstado.DataPropertyName = "FechaEstado"
        Me.uxColumnFechaEstado.HeaderText = "F. estado"
        Me.uxColumnFechaEstado.Name = "uxColumnFechaEstado"
        '
        'uxColumnTotal
        '
        Me.uxColumnTotal.DataPropertyName = "Total"
        Me.uxColumnTotal.HeaderText = "Total"
        Me.uxColumnTotal.Name = "uxColumnTotal"
        '
        'uxColumnCodigoInterno
        '
        Me.uxColumnCodigoInterno.DataPropertyName = "CodigoInterno"
        Me.uxColumnCodigoInterno.HeaderText = "Cód. acción cliente"
        Me.uxColumnCodigoInterno.Name = "uxColumnCodigoInterno"
        '
        'uxColumnCodigoGrupoCliente
        '
        Me.uxColumnCodigoGrupoCliente.DataPropertyName = "CodigoGrupoCliente"
        Me.uxColumnCodigoGrupoCliente.HeaderText = "Cód. grupo cliente"
        Me.uxColumnCodigoGrupoCliente.Name = "uxColumnCodigoGrupoCliente"
        '
        'uxColumnCodigoAccionFormativa
        '
        Me.uxColumnCodigoAccionFormativa.DataPropertyName = "CodigoAccionFormativa"
        Me.uxColumnCodigoAccionFormativa.HeaderText = "Cód. acción"
        Me.uxColumnCodigoAccionFormativa.Name = "uxColumnCodigoAccionFormativa"
        '
        'uxColumnDenominacionAccionFormativa
        '
        Me.uxColumnDenominacionAccionFormativa.DataPropertyName = "DenominacionAccionFormativa"
        Me.uxColumnDenominacionAccionFormativa.HeaderText = "Acción formativa"
        Me.uxColumnDenominacionAccionFormativa.Name = "uxColumnDenominacionAccionFormativa"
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
        'uxColumnComunidad
        '
        Me.uxColumnComunidad.DataPropertyName = "Comunidad"
        Me.uxColumnComunidad.HeaderText = "Comunidad"
        Me.uxColumnComunidad.Name = "uxColumnComunidad"
        '
        'uxColumnLigadoCurso
        '
        Me.uxColumnLigadoCurso.DataPropertyName = "LigadoCurso"
        Me.uxColumnLigadoCurso.HeaderText = "Ligado a curso"
        Me.uxColumnLigadoCurso.Name = "uxColumnLigadoCurso"
        '
        'uxColumnCodigoCurso
        '
        Me.uxColumnCodigoCurso.DataPropertyName = "CodigoCurso"
        Me.uxColumnCodigoCurso.HeaderText = "Cód. curso"
        Me.uxColumnCodigoCurso.Name = "uxColumnCodigoCurso"
        '
        'uxColumnNumeroPropuesta
        '
        Me.uxColumnNumeroPropuesta.DataPropertyName = "NumeroPropuesta"
        Me.uxColumnNumeroPropuesta.HeaderText = "Nº propuesta"
        Me.uxColumnNumeroPropuesta.Name = "uxColumnNumeroPropuesta"
        '
        'uxColumnFechaPropuesta
        '
        Me.uxColumnFechaPropuesta.DataPropertyName = "FechaPropuesta"
        Me.uxColumnFechaPropuesta.HeaderText = "F. propuesta"
        Me.uxColumnFechaPropuesta.Name = "uxColumnFechaPropuesta"
        '
        'uxColumnFacturable
        '
        Me.uxColumnFacturable.DataPropertyName = "Facturable"
        Me.uxColumnFacturable.HeaderText = "Facturable"
        Me.uxColumnFacturable.Name = "uxColumnFacturable"
        '
        'uxColumnFacturado
        '
        Me.uxColumnFacturado.DataPropertyName = "Facturado"
        Me.uxColumnFacturado.HeaderText = "Facturado"
        Me.uxColumnFacturado.Name = "uxColumnFacturado"
        '
        'uxColumnRecibidoFichaFGC
        '
        Me.uxColumnRecibidoFichaFGC.DataPropertyName = "RecibidoFichaFGC"
        Me.uxColumnRecibidoFichaFGC.HeaderText = "Ficha club"
        Me.uxColumnRecibidoFichaFGC.Name = "uxColumnRecibidoFichaFGC"
        '
        'uxColumnEnvioClaves
        '
        Me.uxColumnEnvioClaves.DataPropertyName = "EnvioClaves"
        Me.uxColumnEnvioClaves.HeaderText = "Envío claves"
        Me.uxColumnEnvioClaves.Name = "uxColumnEnvioClaves"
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
        Me.uxToolStripGeneral.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonNuevo, Me.uxToolStripButtonVer, Me.uxToolStripButtonModificar, Me.uxToolStripButtonEliminar, Me.uxToolStripSeparator, Me.uxToolStripButtonSalir})
        Me.uxToolStripGeneral.Location = New System.Drawing.Point(3, 0)
        Me.uxToolStripGeneral.Name = "uxToolStripGeneral"
        Me.uxToolStripGeneral.Size = New System.Drawing.Size(129, 27)
        Me.uxToolStripGeneral.TabIndex = 0
        Me.uxToolStripGeneral.Text = "General"
        '
        'uxToolStripButtonNuevo
        '
        Me.uxToolStripButtonNuevo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonNuevo.Name = "uxToolStripButtonNuevo"
        Me.uxToolStripButtonNuevo.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonNuevo.Text = "Nuevo16"
        Me.uxToolStripButtonNuevo.ToolTipText = "Nuevo"
        '
        'uxToolStripButtonVer
        '
        Me.uxToolStripButtonVer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVer.Name = "uxToolStripButtonVer"
        Me.uxToolStripButtonVer.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonVer.Text = "Ver16"
        Me.uxToolStripButtonVer.ToolTipText = "Ver"
        '
        'uxToolStripButtonModificar
        '
        Me.uxToolStripButtonModificar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonModificar.Name = "uxToolStripButtonModificar"
        Me.uxToolStripButtonModificar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonModificar.Text = "Modificar16"
        Me.uxToolStripButtonModificar.ToolTipText = "Modificar"
        '
        'uxToolStripButtonEliminar
        '
        Me.uxToolStripButtonEliminar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonEliminar.Name = "uxToolStripButtonEliminar"
        Me.uxToolStripButtonEliminar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonEliminar.Text = "CheckNo16"
        Me.uxToolStripButtonEliminar.ToolTipText = "Eliminar"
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
        'uxToolStripCursos
        '
        Me.uxToolStripCursos.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripCursos.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripCursos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripLigarCurso, Me.uxToolStripDesligarCurso, Me.uxToolStripCrearCurso})
        Me.uxToolStripCursos.Location = New System.Drawing.Point(132, 0)
        Me.uxToolStripCursos.Name = "uxToolStripCursos"
        Me.uxToolStripCursos.Size = New System.Drawing.Size(75, 27)
        Me.uxToolStripCursos.TabIndex = 1
        Me.uxToolStripCursos.Text = "Cursos"
        '
        'uxToolStripLigarCurso
        '
        Me.uxToolStripLigarCurso.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripLigarCurso.Name = "uxToolStripLigarCurso"
        Me.uxToolStripLigarCurso.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripLigarCurso.Text = "Anadir16"
        Me.uxToolStripLigarCurso.ToolTipText = "Ligar a curso"
        '
        'uxToolStripDesligarCurso
        '
        Me.uxToolStripDesligarCurso.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripDesligarCurso.Name = "uxToolStripDesligarCurso"
        Me.uxToolStripDesligarCurso.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripDesligarCurso.Text = "Eliminar16"
        Me.uxToolStripDesligarCurso.ToolTipText = "Desligar del curso"
        '
        'uxToolStripCrearCurso
        '
        Me.uxToolStripCrearCurso.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripCrearCurso.Name = "uxToolStripCrearCurso"
        Me.uxToolStripCrearCurso.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripCrearCurso.Text = "Nuevo16"
        Me.uxToolStripCrearCurso.ToolTipText = "Crear curso"
        '
        'uxToolStripPropuestas
        '
        Me.uxToolStripPropuestas.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripPropuestas.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripPropuestas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripCrearPropuesta, Me.uxToolStripLigarAPropuesta, Me.uxToolStripDesligarPropuesta, Me.uxToolStripEliminarPropuesta})
        Me.uxToolStripPropuestas.Location = New System.Drawing.Point(207, 0)
        Me.uxToolStripPropuestas.Name = "uxToolStripPropuestas"
        Me.uxToolStripPropuestas.Size = New System.Drawing.Size(99, 27)
        Me.uxToolStripPropuestas.TabIndex = 2
        Me.uxToolStripPropuestas.Text = "Propuestas"
        '
        'uxToolStripCrearPropuesta
        '
        Me.uxToolStripCrearPropuesta.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripCrearPropuesta.Name = "uxToolStripCrearPropuesta"
        Me.uxToolStripCrearPropuesta.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripCrearPropuesta.Text = "PresupuestoNuevo16"
        Me.uxToolStripCrearPropuesta.ToolTipText = "Crear propuesta"
        '
        'uxToolStripLigarAPropuesta
        '
        Me.uxToolStripLigarAPropuesta.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripLigarAPropuesta.Name = "uxToolStripLigarAPropuesta"
        Me.uxToolStripLigarAPropuesta.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripLigarAPropuesta.Text = "Presupuesto16"
        Me.uxToolStripLigarAPropuesta.ToolTipText = "Ligar a propuesta"
        '
        'uxToolStripDesligarPropuesta
        '
        Me.uxToolStripDesligarPropuesta.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripDesligarPropuesta.Name = "uxToolStripDesligarPropuesta"
        Me.uxToolStripDesligarPropuesta.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripDesligarPropuesta.Text = "PresupuestoLupa16"
        Me.uxToolStripDesligarPropuesta.ToolTipText = "Desligar de la propuesta"
        '
        'uxToolStripEliminarPropuesta
        '
        Me.uxToolStripEliminarPropuesta.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripEliminarPropuesta.Name = "uxToolStripEliminarPropuesta"
        Me.uxToolStripEliminarPropuesta.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripEliminarPropuesta.Text = "CheckNo16"
        Me.uxToolStripEliminarPropuesta.ToolTipText = "Eliminar propuesta"
        '
        'uxToolStripOtros
        '
        Me.uxToolStripOtros.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripOtros.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripOtros.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripDuplicar, Me.uxToolStripButtonExportarPresupuesto, Me.uxToolStripButtonHistoricos, Me.uxToolStripButtonModificarPresupuestoAceptado, Me.uxToolStripButtonModificarConsultor})
        Me.uxToolStripOtros.Location = New System.Drawing.Point(306, 0)
        Me.uxToolStripOtros.Name = "uxToolStripOtros"
        Me.uxToolStripOtros.Size = New System.Drawing.Size(123, 27)
        Me.uxToolStripOtros.TabIndex = 3
        Me.uxToolStripOtros.Text = "Otros"
        '
        'uxToolStripDuplicar
        '
        Me.uxToolStripDuplicar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripDuplicar.Name = "uxToolStripDuplicar"
        Me.uxToolStripDuplicar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripDuplicar.Text = "Duplicar16"
        Me.uxToolStripDuplicar.ToolTipText = "Duplicar"
        '
        'uxToolStripButtonExportarPresupuesto
        '
        Me.uxToolStripButtonExportarPresupuesto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonExportarPresupuesto.Name = "uxToolStripButtonExportarPresupuesto"
        Me.uxToolStripButtonExportarPresupuesto.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonExportarPresupuesto.Text = "Hoja16"
        Me.uxToolStripButtonExportarPresupuesto.ToolTipText = "Exportar presupuesto"
        '
        'uxToolStripButtonHistoricos
        '
        Me.uxToolStripButtonHistoricos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonHistoricos.Name = "uxToolStripButtonHistoricos"
        Me.uxToolStripButtonHistoricos.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonHistoricos.Text = "Historial16"
        Me.uxToolStripButtonHistoricos.ToolTipText = "Históricos de modificaciones"
        '
        'uxToolStripButtonModificarPresupuestoAceptado
        '
        Me.uxToolStripButtonModificarPresupuestoAceptado.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonModificarPresupuestoAceptado.Name = "uxToolStripButtonModificarPresupuestoAceptado"
        Me.uxToolStripButtonModificarPresupuestoAceptado.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonModificarPresupuestoAceptado.Text = "Modificar16"
        Me.uxToolStripButtonModificarPresupuestoAceptado.ToolTipText = "Modificar presupuesto aceptado"
        '
        'uxToolStripButtonModificarConsultor
        '
        Me.uxToolStripButtonModificarConsultor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonModificarConsultor.Name = "uxToolStripButtonModificarConsultor"
        Me.uxToolStripButtonModificarConsultor.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonModificarConsultor.Text = "Persona16"
        Me.uxToolStripButtonModificarConsultor.ToolTipText = "Modificar consultor"
        '
        'uxToolStripDatos
        '
        Me.uxToolStripDatos.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripDatos.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripDatos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonFiltrar, Me.uxToolStripButtonBuscar})
        Me.uxToolStripDatos.Location = New System.Drawing.Point(429, 0)
        Me.uxToolStripDatos.Name = "uxToolStripDatos"
        Me.uxToolStripDatos.Size = New System.Drawing.Size(51, 27)
        Me.uxToolStripDatos.TabIndex = 4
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
        'PresupuestosForm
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
        Me.Name = "PresupuestosForm"
        Me.NombreId = "@IdPresupuesto"
        Me.NombreIdRegistro = "IdPresupuesto"
        Me.ProcDelete = "up_fe_Presupuestos_Delete"
        Me.ProcInsert = "up_fe_Presupuestos_Insert"
        Me.ProcSelect = "up_fe_Presupuestos_Select"
        Me.ProcUpdate = "up_fe_Presupuestos_Update"
        Me.Tag = "Presupuesto16"
        Me.Text = "Presupuestos"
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
        Me.uxToolStripCursos.ResumeLayout(False)
        Me.uxToolStripCursos.PerformLayout()
        Me.uxToolStripPropuestas.ResumeLayout(False)
        Me.uxToolStripPropuestas.PerformLayout()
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
    Friend WithEvents uxgrd As System.Windows.Forms.DataGridView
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
    Friend WithEvents uxToolStripCursos As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripDesligarCurso As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripLigarCurso As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripCrearCurso As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxfltCliente As Recursos.FiltroBuscar
    Friend WithEvents uxToolStripPropuestas As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripCrearPropuesta As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripEliminarPropuesta As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripLigarAPropuesta As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripDesligarPropuesta As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxftlNumeroPresupuesto As Recursos.FiltroText
    Friend WithEvents uxftlFechaPresupuesto As Recursos.FiltroDateDesdeHasta
    Friend WithEvents uxftlEstadoPresupuesto As Recursos.FiltroCombo
    Friend WithEvents uxftlTipoProducto As Recursos.FiltroCombo
    Friend WithEvents uxftlTipoPresupuesto As Recursos.FiltroCombo
    Friend WithEvents uxfltFechaPropuesta As Recursos.FiltroDateDesdeHasta
    Friend WithEvents uxfltNumeroPropuesta As Recursos.FiltroText
    Friend WithEvents uxToolStripOtros As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripDuplicar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonExportarPresupuesto As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonHistoricos As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonModificarPresupuestoAceptado As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxfltDenominacionAccion As Recursos.FiltroText
    Friend WithEvents uxfltDelegacion As Recursos.FiltroCombo
    Friend WithEvents uxtxtCodigoAccion As Recursos.FiltroText
    Friend WithEvents uxfltLigadoCurso As Recursos.FiltroCombo
    Friend WithEvents uxfltFacturado As Recursos.FiltroCombo
    Friend WithEvents uxfltAño As Recursos.FiltroText
    Friend WithEvents uxfltComunidades As Recursos.FiltroList
    Friend WithEvents uxfltConsultor As Recursos.FiltroCombo
    Friend WithEvents uxchkConsultorActivo As System.Windows.Forms.CheckBox
    Friend WithEvents uxchkDelegacionActivo As System.Windows.Forms.CheckBox
    Friend WithEvents uxfltCodigoInterno As Recursos.FiltroText
    Friend WithEvents uxfltCodigoCurso As Recursos.FiltroText
    Friend WithEvents uxToolStripButtonModificarConsultor As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxfltFichaFGC As Recursos.FiltroCombo
    Friend WithEvents uxfltEnvioClaves As Recursos.FiltroCombo
    Friend WithEvents uxcmb As Recursos.FiltroCombo
    Friend WithEvents uxcmbFacturable As Recursos.FiltroCombo
    Friend WithEvents uxColumnIdPresupuesto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdPropuesta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumeroPropuesta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaPropuesta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumero As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdTipoPresupuesto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoPresupuesto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdTipoProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdTipoDocumentoIdentificacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoDocumentoIdentificacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCif As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnRazonSocial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdTipoEstadoPresupuesto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoEstadoPresupuesto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaEstado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoInterno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoGrupoCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdAccionFormativa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoAccionFormativa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDenominacionAccionFormativa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdDelegacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDelegacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdConsultor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnConsultor As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
