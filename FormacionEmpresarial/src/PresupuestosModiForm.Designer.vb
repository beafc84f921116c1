Partial Class PresupuestosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.uxbtnWeb = New System.Windows.Forms.Button()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxbtnAñadir = New System.Windows.Forms.Button()
        Me.uxbtnEliminar = New System.Windows.Forms.Button()
        Me.uxbtnModificar = New System.Windows.Forms.Button()
        Me.uxGroupBox = New System.Windows.Forms.GroupBox()
        Me.uxcmbFacturable = New Recursos.LabelCombo()
        Me.uxcmbPersonalTecnicoGestion = New Recursos.LabelCombo()
        Me.uxcmbEnviarEmailConexionAlumnos = New Recursos.LabelCombo()
        Me.uxcmbEnviarInformeConexionesCliente = New Recursos.LabelCombo()
        Me.uxtxtCodigoGrupoCliente = New Recursos.LabelText()
        Me.uxcmbTipoEnvioClaves = New Recursos.LabelCombo()
        Me.uxfndConsultor = New Recursos.LabelBuscar()
        Me.uxfndAccionFormativa = New Recursos.LabelBuscar()
        Me.uxtxtCodigoInterno = New Recursos.LabelText()
        Me.uxcmbComunidad = New Recursos.LabelCombo()
        Me.uxcmbTipoFormaPago = New Recursos.LabelCombo()
        Me.uxtxtHorasPresenciales = New Recursos.LabelText()
        Me.uxtxtHorasDistancia = New Recursos.LabelText()
        Me.uxtxtHorasTeleformacion = New Recursos.LabelText()
        Me.uxnumNumeroAlumnos = New Recursos.LabelNumeric()
        Me.uxtxtTelefono = New Recursos.LabelText()
        Me.uxtxtEmail = New Recursos.LabelText()
        Me.uxtxtPais = New Recursos.LabelText()
        Me.uxtxtCP = New Recursos.LabelText()
        Me.uxtxtNombreProvincia = New Recursos.LabelText()
        Me.uxtxtPoblacion = New Recursos.LabelText()
        Me.uxtxtDireccion = New Recursos.LabelText()
        Me.uxnumNumeroJornadas = New Recursos.NumericUpDownI()
        Me.uxtxtCIF = New Recursos.LabelText()
        Me.uxtxtRazonSocial = New Recursos.LabelText()
        Me.uxtxtNombreComercial = New Recursos.LabelText()
        Me.uxpckFechaEstado = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.uxcmbTipoEstadoPresupuesto = New Recursos.ComboBoxI()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.uxtxtHorasTotales = New Recursos.LabelText()
        Me.uxtxtNivel = New Recursos.LabelText()
        Me.uxtxtEntidadImpartidora = New Recursos.LabelText()
        Me.uxtxtModalidad = New Recursos.LabelText()
        Me.uxfndClientes = New Recursos.LabelBuscar()
        Me.uxcmbDelegacion = New Recursos.ComboBoxI()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.uxcmbTipoProducto = New Recursos.ComboBoxI()
        Me.uxlblTipoProducto = New System.Windows.Forms.Label()
        Me.uxpckFecha = New System.Windows.Forms.DateTimePicker()
        Me.uxcmbTipoPresupuesto = New Recursos.ComboBoxI()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.uxtxtNumeroPresupuesto = New Recursos.TextBoxI()
        Me.uxlblNumeroPresupuesto = New System.Windows.Forms.Label()
        Me.uxcmbRecibidoFichaFGC = New Recursos.LabelCombo()
        Me.uxtxtLugarImparticion = New Recursos.LabelText()
        Me.uxpnlAportacionPrivada = New System.Windows.Forms.Panel()
        Me.uxtxtFacturaOrganizacion = New Recursos.LabelText()
        Me.uxtxtFacturaImparticion = New Recursos.LabelText()
        Me.uxtxtImporteNoRecuperable = New Recursos.LabelText()
        Me.uxtxtCosteTotalFormacion = New Recursos.LabelText()
        Me.uxtxtCosteLaboralTotal = New Recursos.LabelText()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.uxtxtPorcentajeAportacionPrivadaTeorica = New Recursos.LabelText()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.uxtxtPorcentajeAportacionPrivadaReal = New Recursos.LabelText()
        Me.uxtxtImporteBonificable = New Recursos.LabelText()
        Me.uxtxtCosteMaximoBonificable = New Recursos.LabelText()
        Me.uxcmbCosteMedioHora = New Recursos.LabelCombo()
        Me.uxnumHorasJornadaLaboral = New Recursos.LabelNumeric()
        Me.uxtxtModuloEconomicoEstandar = New Recursos.LabelText()
        Me.uxtxtHorasTotalesInfo = New Recursos.LabelText()
        Me.uxtxtPorcentajeAportacionPrivada = New Recursos.LabelText()
        Me.uxchkCreditoDisponible = New System.Windows.Forms.CheckBox()
        Me.uxnumCreditoDisponible = New Recursos.NumericUpDownI()
        Me.uxpckCreditoDisponible = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.uxtxtTotalFacturas = New Recursos.LabelText()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.uxgrpAccionCatalogo = New System.Windows.Forms.GroupBox()
        Me.uxcmbIvaMatriculacionDinamizacion = New Recursos.LabelCombo()
        Me.uxcmbTipoServicio = New Recursos.LabelCombo()
        Me.uxtxtPrecioFinalCatalogo = New Recursos.TextBoxI()
        Me.uxtxtImporteTotalCatalogo = New Recursos.TextBoxI()
        Me.uxnumPorcentajeDescuento = New Recursos.NumericUpDownI()
        Me.uxnumPrecioAlumnoCatalogo = New Recursos.NumericUpDownI()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.uxgrpGestionBonificacion = New System.Windows.Forms.GroupBox()
        Me.uxcmbIva = New Recursos.LabelCombo()
        Me.uxtxtPorcentajeCostesGB = New Recursos.TextBoxI()
        Me.uxtxtPrecioFinalGB = New Recursos.TextBoxI()
        Me.uxtxtImporteTotalGestionBonificacion = New Recursos.TextBoxI()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.uxnumPrecioImparticion = New Recursos.NumericUpDownI()
        Me.uxnumPrecioAlumnoGestionBonificacion = New Recursos.NumericUpDownI()
        Me.uxlblPorcentajeCostes = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.uxlblPrecioCurso = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.uxgrpAccionAMedida = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.uxtxtPrecioFinalMedida = New Recursos.LabelText()
        Me.uxnumDescuento = New Recursos.LabelNumeric()
        Me.uxcmbTipo = New Recursos.LabelCombo()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.uxtxtCantidad = New Recursos.TextBoxI()
        Me.uxtxtTotalImportePartidas = New Recursos.TextBoxI()
        Me.uxtxtImporte = New Recursos.TextBoxI()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.uxnumPorcentajeMargen = New Recursos.NumericUpDownI()
        Me.uxnumPrecio = New Recursos.NumericUpDownI()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.uxgrdPartida = New System.Windows.Forms.DataGridView()
        Me.uxColumnIdPresupuestoPartida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdPresupuesto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdTipoManual = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdTipoPartida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoPartida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdManual = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdPartida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDescripcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPrecio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdTipoTarifa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoTarifa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnImporte = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.uxcmbTipoTarifa = New Recursos.ComboBoxI()
        Me.uxlblTipoTarifa = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.uxcmbTiposPartida = New Recursos.ComboBoxI()
        Me.uxlblTiposPartida = New System.Windows.Forms.Label()
        Me.uxfndDescripcion = New Recursos.LabelBuscar()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxtxtObservaciones = New Recursos.LabelText()
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxtxtNotas = New Recursos.LabelText()
        Me.uxbtnAmpliarObservaciones = New Recursos.BotonAmpliarTexto()
        Me.uxbtnAmpliarNotas = New Recursos.BotonAmpliarTexto()
        Me.uxGroupBox.SuspendLayout()
        CType(Me.uxnumNumeroJornadas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxpnlAportacionPrivada.SuspendLayout()
        CType(Me.uxnumCreditoDisponible, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgrpAccionCatalogo.SuspendLayout()
        CType(Me.uxnumPorcentajeDescuento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxnumPrecioAlumnoCatalogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgrpGestionBonificacion.SuspendLayout()
        CType(Me.uxnumPrecioImparticion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxnumPrecioAlumnoGestionBonificacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgrpAccionAMedida.SuspendLayout()
        CType(Me.uxnumPorcentajeMargen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxnumPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrdPartida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnWeb
        '
        Me.uxbtnWeb.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxbtnWeb.Location = New System.Drawing.Point(352, 1)
        Me.uxbtnWeb.Name = "uxbtnWeb"
        Me.uxbtnWeb.Size = New System.Drawing.Size(28, 23)
        Me.uxbtnWeb.TabIndex = 4
        Me.uxbtnWeb.Tag = "Internet16"
        Me.uxbtnWeb.UseVisualStyleBackColor = True
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(880, 677)
        Me.uxbtnGuardar.Name = "uxbtnGuardar"
        Me.uxbtnGuardar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnGuardar.TabIndex = 5
        Me.uxbtnGuardar.Tag = "Guardar"
        Me.uxbtnGuardar.Text = "Guardar"
        Me.uxbtnGuardar.UseVisualStyleBackColor = True
        '
        'uxbtnSalir
        '
        Me.uxbtnSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxbtnSalir.Location = New System.Drawing.Point(946, 677)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 6
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxbtnAñadir
        '
        Me.uxbtnAñadir.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxbtnAñadir.Location = New System.Drawing.Point(901, 106)
        Me.uxbtnAñadir.Name = "uxbtnAñadir"
        Me.uxbtnAñadir.Size = New System.Drawing.Size(22, 22)
        Me.uxbtnAñadir.TabIndex = 13
        Me.uxbtnAñadir.Tag = "Anadir16"
        Me.uxbtnAñadir.UseVisualStyleBackColor = True
        '
        'uxbtnEliminar
        '
        Me.uxbtnEliminar.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxbtnEliminar.Location = New System.Drawing.Point(901, 152)
        Me.uxbtnEliminar.Name = "uxbtnEliminar"
        Me.uxbtnEliminar.Size = New System.Drawing.Size(22, 22)
        Me.uxbtnEliminar.TabIndex = 15
        Me.uxbtnEliminar.Tag = "CheckNo16"
        Me.uxbtnEliminar.UseVisualStyleBackColor = True
        '
        'uxbtnModificar
        '
        Me.uxbtnModificar.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxbtnModificar.Location = New System.Drawing.Point(901, 129)
        Me.uxbtnModificar.Name = "uxbtnModificar"
        Me.uxbtnModificar.Size = New System.Drawing.Size(22, 22)
        Me.uxbtnModificar.TabIndex = 14
        Me.uxbtnModificar.Tag = "Modificar16"
        Me.uxbtnModificar.UseVisualStyleBackColor = True
        '
        'uxGroupBox
        '
        Me.uxGroupBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxGroupBox.Controls.Add(Me.uxcmbFacturable)
        Me.uxGroupBox.Controls.Add(Me.uxcmbPersonalTecnicoGestion)
        Me.uxGroupBox.Controls.Add(Me.uxcmbEnviarEmailConexionAlumnos)
        Me.uxGroupBox.Controls.Add(Me.uxcmbEnviarInformeConexionesCliente)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCodigoGrupoCliente)
        Me.uxGroupBox.Controls.Add(Me.uxcmbTipoEnvioClaves)
        Me.uxGroupBox.Controls.Add(Me.uxfndConsultor)
        Me.uxGroupBox.Controls.Add(Me.uxfndAccionFormativa)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCodigoInterno)
        Me.uxGroupBox.Controls.Add(Me.uxcmbComunidad)
        Me.uxGroupBox.Controls.Add(Me.uxcmbTipoFormaPago)
        Me.uxGroupBox.Controls.Add(Me.uxtxtHorasPresenciales)
        Me.uxGroupBox.Controls.Add(Me.uxtxtHorasDistancia)
        Me.uxGroupBox.Controls.Add(Me.uxtxtHorasTeleformacion)
        Me.uxGroupBox.Controls.Add(Me.uxnumNumeroAlumnos)
        Me.uxGroupBox.Controls.Add(Me.uxtxtTelefono)
        Me.uxGroupBox.Controls.Add(Me.uxtxtEmail)
        Me.uxGroupBox.Controls.Add(Me.uxtxtPais)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCP)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNombreProvincia)
        Me.uxGroupBox.Controls.Add(Me.uxtxtPoblacion)
        Me.uxGroupBox.Controls.Add(Me.uxtxtDireccion)
        Me.uxGroupBox.Controls.Add(Me.uxnumNumeroJornadas)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCIF)
        Me.uxGroupBox.Controls.Add(Me.uxtxtRazonSocial)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNombreComercial)
        Me.uxGroupBox.Controls.Add(Me.uxpckFechaEstado)
        Me.uxGroupBox.Controls.Add(Me.Label10)
        Me.uxGroupBox.Controls.Add(Me.uxcmbTipoEstadoPresupuesto)
        Me.uxGroupBox.Controls.Add(Me.Label9)
        Me.uxGroupBox.Controls.Add(Me.uxtxtHorasTotales)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNivel)
        Me.uxGroupBox.Controls.Add(Me.uxtxtEntidadImpartidora)
        Me.uxGroupBox.Controls.Add(Me.uxtxtModalidad)
        Me.uxGroupBox.Controls.Add(Me.uxfndClientes)
        Me.uxGroupBox.Controls.Add(Me.uxcmbDelegacion)
        Me.uxGroupBox.Controls.Add(Me.Label38)
        Me.uxGroupBox.Controls.Add(Me.Label7)
        Me.uxGroupBox.Controls.Add(Me.uxcmbTipoProducto)
        Me.uxGroupBox.Controls.Add(Me.uxlblTipoProducto)
        Me.uxGroupBox.Controls.Add(Me.uxpckFecha)
        Me.uxGroupBox.Controls.Add(Me.uxcmbTipoPresupuesto)
        Me.uxGroupBox.Controls.Add(Me.Label5)
        Me.uxGroupBox.Controls.Add(Me.Label4)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNumeroPresupuesto)
        Me.uxGroupBox.Controls.Add(Me.uxlblNumeroPresupuesto)
        Me.uxGroupBox.Controls.Add(Me.uxcmbRecibidoFichaFGC)
        Me.uxGroupBox.Controls.Add(Me.uxtxtLugarImparticion)
        Me.uxGroupBox.Controls.Add(Me.uxpnlAportacionPrivada)
        Me.uxGroupBox.Controls.Add(Me.uxgrpAccionCatalogo)
        Me.uxGroupBox.Controls.Add(Me.uxgrpGestionBonificacion)
        Me.uxGroupBox.Controls.Add(Me.uxgrpAccionAMedida)
        Me.uxGroupBox.Location = New System.Drawing.Point(7, 6)
        Me.uxGroupBox.Name = "uxGroupBox"
        Me.uxGroupBox.Size = New System.Drawing.Size(1002, 663)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Datos del presupuesto"
        '
        'uxcmbFacturable
        '
        Me.uxcmbFacturable.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbFacturable.AutoCubrir = False
        Me.uxcmbFacturable.AutoGuardar = False
        Me.uxcmbFacturable.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbFacturable.CargarConSiNo = True
        Me.uxcmbFacturable.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbFacturable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbFacturable.Estilo = Recursos.LabelBase.EstiloControl.Ninguno
        Me.uxcmbFacturable.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Ninguno
        Me.uxcmbFacturable.FormularioLink = Nothing
        Me.uxcmbFacturable.Label.AutoSize = True
        Me.uxcmbFacturable.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbFacturable.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbFacturable.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbFacturable.Label.Name = "uxlblEtiqueta"
        Me.uxcmbFacturable.Label.Size = New System.Drawing.Size(58, 13)
        Me.uxcmbFacturable.Label.TabIndex = 0
        Me.uxcmbFacturable.Label.Text = "Facturable"
        Me.uxcmbFacturable.Location = New System.Drawing.Point(867, 236)
        Me.uxcmbFacturable.MargenPanelControles = -56
        Me.uxcmbFacturable.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbFacturable.MiembroMostrar = "Nombre"
        Me.uxcmbFacturable.MiembroValor = "IdTipo"
        Me.uxcmbFacturable.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbFacturable.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.TodosActivos
        Me.uxcmbFacturable.Name = "uxcmbFacturable"
        Me.uxcmbFacturable.NombreCampo = "Facturable"
        Me.uxcmbFacturable.NombreParametro = "@Facturable"
        Me.uxcmbFacturable.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "66"))
        Me.uxcmbFacturable.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbFacturable.Size = New System.Drawing.Size(103, 24)
        Me.uxcmbFacturable.TabIndex = 45
        '
        'uxcmbPersonalTecnicoGestion
        '
        Me.uxcmbPersonalTecnicoGestion.AnadirElementoSinAsignar = True
        Me.uxcmbPersonalTecnicoGestion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxcmbPersonalTecnicoGestion.AutoCargarDatos = True
        Me.uxcmbPersonalTecnicoGestion.AutoCubrir = False
        Me.uxcmbPersonalTecnicoGestion.AutoGuardar = False
        Me.uxcmbPersonalTecnicoGestion.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbPersonalTecnicoGestion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbPersonalTecnicoGestion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbPersonalTecnicoGestion.Estilo = Recursos.LabelBase.EstiloControl.Obligatorio
        Me.uxcmbPersonalTecnicoGestion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Ninguno
        Me.uxcmbPersonalTecnicoGestion.FormularioLink = Nothing
        Me.uxcmbPersonalTecnicoGestion.Label.AutoSize = True
        Me.uxcmbPersonalTecnicoGestion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbPersonalTecnicoGestion.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbPersonalTecnicoGestion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbPersonalTecnicoGestion.Label.Name = "uxlblEtiqueta"
        Me.uxcmbPersonalTecnicoGestion.Label.Size = New System.Drawing.Size(96, 13)
        Me.uxcmbPersonalTecnicoGestion.Label.TabIndex = 0
        Me.uxcmbPersonalTecnicoGestion.Label.Text = "Técnico de gestión"
        Me.uxcmbPersonalTecnicoGestion.Location = New System.Drawing.Point(743, 155)
        Me.uxcmbPersonalTecnicoGestion.MargenPanelControles = 0
        Me.uxcmbPersonalTecnicoGestion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbPersonalTecnicoGestion.MiembroMostrar = "Nombre"
        Me.uxcmbPersonalTecnicoGestion.MiembroValor = "IdPersonal"
        Me.uxcmbPersonalTecnicoGestion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbPersonalTecnicoGestion.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.TodosActivos
        Me.uxcmbPersonalTecnicoGestion.Name = "uxcmbPersonalTecnicoGestion"
        Me.uxcmbPersonalTecnicoGestion.NombreCampo = "IdPersonalTecnicoGestion"
        Me.uxcmbPersonalTecnicoGestion.NombreParametro = "@IdPersonalTecnicoGestion"
        Me.uxcmbPersonalTecnicoGestion.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdDepartamento", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "53"))
        Me.uxcmbPersonalTecnicoGestion.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@Obsoleto", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "0"))
        Me.uxcmbPersonalTecnicoGestion.ProcSelect = "up_fx_Personal_Select"
        Me.uxcmbPersonalTecnicoGestion.Size = New System.Drawing.Size(227, 40)
        Me.uxcmbPersonalTecnicoGestion.TabIndex = 30
        Me.uxcmbPersonalTecnicoGestion.UsarComboEscribe = True
        '
        'uxcmbEnviarEmailConexionAlumnos
        '
        Me.uxcmbEnviarEmailConexionAlumnos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbEnviarEmailConexionAlumnos.AutoCubrir = False
        Me.uxcmbEnviarEmailConexionAlumnos.AutoGuardar = False
        Me.uxcmbEnviarEmailConexionAlumnos.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbEnviarEmailConexionAlumnos.CargarConSiNo = True
        Me.uxcmbEnviarEmailConexionAlumnos.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbEnviarEmailConexionAlumnos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbEnviarEmailConexionAlumnos.Estilo = Recursos.LabelBase.EstiloControl.Ninguno
        Me.uxcmbEnviarEmailConexionAlumnos.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Ninguno
        Me.uxcmbEnviarEmailConexionAlumnos.FormularioLink = Nothing
        Me.uxcmbEnviarEmailConexionAlumnos.Label.AutoSize = True
        Me.uxcmbEnviarEmailConexionAlumnos.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbEnviarEmailConexionAlumnos.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbEnviarEmailConexionAlumnos.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbEnviarEmailConexionAlumnos.Label.Name = "uxlblEtiqueta"
        Me.uxcmbEnviarEmailConexionAlumnos.Label.Size = New System.Drawing.Size(177, 13)
        Me.uxcmbEnviarEmailConexionAlumnos.Label.TabIndex = 0
        Me.uxcmbEnviarEmailConexionAlumnos.Label.Text = "Enviar email conexión a los alumnos"
        Me.uxcmbEnviarEmailConexionAlumnos.Location = New System.Drawing.Point(637, 259)
        Me.uxcmbEnviarEmailConexionAlumnos.MargenPanelControles = 70
        Me.uxcmbEnviarEmailConexionAlumnos.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbEnviarEmailConexionAlumnos.MiembroMostrar = "Nombre"
        Me.uxcmbEnviarEmailConexionAlumnos.MiembroValor = "IdTipo"
        Me.uxcmbEnviarEmailConexionAlumnos.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbEnviarEmailConexionAlumnos.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.TodosActivos
        Me.uxcmbEnviarEmailConexionAlumnos.Name = "uxcmbEnviarEmailConexionAlumnos"
        Me.uxcmbEnviarEmailConexionAlumnos.NombreCampo = "EnviarEmailConexionAlumnos"
        Me.uxcmbEnviarEmailConexionAlumnos.NombreParametro = "@EnviarEmailConexionAlumnos"
        Me.uxcmbEnviarEmailConexionAlumnos.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "66"))
        Me.uxcmbEnviarEmailConexionAlumnos.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbEnviarEmailConexionAlumnos.Size = New System.Drawing.Size(224, 24)
        Me.uxcmbEnviarEmailConexionAlumnos.TabIndex = 44
        '
        'uxcmbEnviarInformeConexionesCliente
        '
        Me.uxcmbEnviarInformeConexionesCliente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbEnviarInformeConexionesCliente.AutoCubrir = False
        Me.uxcmbEnviarInformeConexionesCliente.AutoGuardar = False
        Me.uxcmbEnviarInformeConexionesCliente.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbEnviarInformeConexionesCliente.CargarConSiNo = True
        Me.uxcmbEnviarInformeConexionesCliente.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbEnviarInformeConexionesCliente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbEnviarInformeConexionesCliente.Estilo = Recursos.LabelBase.EstiloControl.Ninguno
        Me.uxcmbEnviarInformeConexionesCliente.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Ninguno
        Me.uxcmbEnviarInformeConexionesCliente.FormularioLink = Nothing
        Me.uxcmbEnviarInformeConexionesCliente.Label.AutoSize = True
        Me.uxcmbEnviarInformeConexionesCliente.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbEnviarInformeConexionesCliente.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbEnviarInformeConexionesCliente.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbEnviarInformeConexionesCliente.Label.Name = "uxlblEtiqueta"
        Me.uxcmbEnviarInformeConexionesCliente.Label.Size = New System.Drawing.Size(178, 13)
        Me.uxcmbEnviarInformeConexionesCliente.Label.TabIndex = 0
        Me.uxcmbEnviarInformeConexionesCliente.Label.Text = "Enviar informe conexiones al cliente"
        Me.uxcmbEnviarInformeConexionesCliente.Location = New System.Drawing.Point(637, 236)
        Me.uxcmbEnviarInformeConexionesCliente.MargenPanelControles = 70
        Me.uxcmbEnviarInformeConexionesCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbEnviarInformeConexionesCliente.MiembroMostrar = "Nombre"
        Me.uxcmbEnviarInformeConexionesCliente.MiembroValor = "IdTipo"
        Me.uxcmbEnviarInformeConexionesCliente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbEnviarInformeConexionesCliente.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.TodosActivos
        Me.uxcmbEnviarInformeConexionesCliente.Name = "uxcmbEnviarInformeConexionesCliente"
        Me.uxcmbEnviarInformeConexionesCliente.NombreCampo = "EnviarInformeConexionesCliente"
        Me.uxcmbEnviarInformeConexionesCliente.NombreParametro = "@EnviarInformeConexionesCliente"
        Me.uxcmbEnviarInformeConexionesCliente.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "66"))
        Me.uxcmbEnviarInformeConexionesCliente.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbEnviarInformeConexionesCliente.Size = New System.Drawing.Size(224, 24)
        Me.uxcmbEnviarInformeConexionesCliente.TabIndex = 43
        '
        'uxtxtCodigoGrupoCliente
        '
        Me.uxtxtCodigoGrupoCliente.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtCodigoGrupoCliente.AutoCubrir = False
        Me.uxtxtCodigoGrupoCliente.AutoGuardar = False
        Me.uxtxtCodigoGrupoCliente.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoGrupoCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCodigoGrupoCliente.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCodigoGrupoCliente.Estilo = Recursos.LabelBase.EstiloControl.Obligatorio
        Me.uxtxtCodigoGrupoCliente.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Ninguno
        Me.uxtxtCodigoGrupoCliente.Formato = Nothing
        Me.uxtxtCodigoGrupoCliente.Label.AutoSize = True
        Me.uxtxtCodigoGrupoCliente.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoGrupoCliente.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxtxtCodigoGrupoCliente.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCodigoGrupoCliente.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCodigoGrupoCliente.Label.Size = New System.Drawing.Size(95, 13)
        Me.uxtxtCodigoGrupoCliente.Label.TabIndex = 0
        Me.uxtxtCodigoGrupoCliente.Label.Text = "Cód. grupo cliente"
        Me.uxtxtCodigoGrupoCliente.Location = New System.Drawing.Point(631, 156)
        Me.uxtxtCodigoGrupoCliente.MargenPanelControles = 0
        Me.uxtxtCodigoGrupoCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCodigoGrupoCliente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCodigoGrupoCliente.Name = "uxtxtCodigoGrupoCliente"
        Me.uxtxtCodigoGrupoCliente.NombreCampo = "CodigoGrupoCliente"
        Me.uxtxtCodigoGrupoCliente.NombreParametro = "@CodigoGrupoCliente"
        Me.uxtxtCodigoGrupoCliente.Size = New System.Drawing.Size(99, 39)
        Me.uxtxtCodigoGrupoCliente.TabIndex = 29
        Me.uxtxtCodigoGrupoCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtCodigoGrupoCliente.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Sin_validacion
        '
        'uxcmbTipoEnvioClaves
        '
        Me.uxcmbTipoEnvioClaves.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbTipoEnvioClaves.AutoCargarDatos = True
        Me.uxcmbTipoEnvioClaves.AutoCubrir = False
        Me.uxcmbTipoEnvioClaves.AutoGuardar = False
        Me.uxcmbTipoEnvioClaves.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipoEnvioClaves.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbTipoEnvioClaves.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbTipoEnvioClaves.Estilo = Recursos.LabelBase.EstiloControl.Obligatorio
        Me.uxcmbTipoEnvioClaves.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Ninguno
        Me.uxcmbTipoEnvioClaves.FormularioLink = Nothing
        Me.uxcmbTipoEnvioClaves.Label.AutoSize = True
        Me.uxcmbTipoEnvioClaves.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipoEnvioClaves.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbTipoEnvioClaves.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbTipoEnvioClaves.Label.Name = "uxlblEtiqueta"
        Me.uxcmbTipoEnvioClaves.Label.Size = New System.Drawing.Size(81, 13)
        Me.uxcmbTipoEnvioClaves.Label.TabIndex = 0
        Me.uxcmbTipoEnvioClaves.Label.Text = "Envío de claves"
        Me.uxcmbTipoEnvioClaves.Location = New System.Drawing.Point(463, 233)
        Me.uxcmbTipoEnvioClaves.MargenPanelControles = -19
        Me.uxcmbTipoEnvioClaves.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbTipoEnvioClaves.MiembroMostrar = "Nombre"
        Me.uxcmbTipoEnvioClaves.MiembroValor = "IdTipo"
        Me.uxcmbTipoEnvioClaves.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbTipoEnvioClaves.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.TodosActivos
        Me.uxcmbTipoEnvioClaves.Name = "uxcmbTipoEnvioClaves"
        Me.uxcmbTipoEnvioClaves.NombreCampo = "IdTipoEnvioClaves"
        Me.uxcmbTipoEnvioClaves.NombreParametro = "@IdTipoEnvioClaves"
        Me.uxcmbTipoEnvioClaves.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "66"))
        Me.uxcmbTipoEnvioClaves.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbTipoEnvioClaves.Size = New System.Drawing.Size(167, 39)
        Me.uxcmbTipoEnvioClaves.TabIndex = 42
        '
        'uxfndConsultor
        '
        Me.uxfndConsultor.AnchoListBox = 0
        Me.uxfndConsultor.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxfndConsultor.AnchoTexto = True
        Me.uxfndConsultor.AutoCargarDatos = True
        Me.uxfndConsultor.BackColor = System.Drawing.Color.Transparent
        Me.uxfndConsultor.Buscador = True
        Me.uxfndConsultor.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.Diferido
        Me.uxfndConsultor.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndConsultor.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndConsultor.ControlEnlazado = Nothing
        Me.uxfndConsultor.DataTable = Nothing
        Me.uxfndConsultor.Estilo = Recursos.LabelBase.EstiloControl.Obligatorio
        Me.uxfndConsultor.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Ninguno
        Me.uxfndConsultor.Habilitado = True
        Me.uxfndConsultor.IgnorarAcentos = False
        Me.uxfndConsultor.Label.AutoSize = True
        Me.uxfndConsultor.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndConsultor.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndConsultor.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndConsultor.Label.Name = "uxlblFiltro"
        Me.uxfndConsultor.Label.Size = New System.Drawing.Size(51, 13)
        Me.uxfndConsultor.Label.TabIndex = 0
        Me.uxfndConsultor.Label.Text = "Consultor"
        Me.uxfndConsultor.Location = New System.Drawing.Point(217, 156)
        Me.uxfndConsultor.MargenPanelControles = -20
        Me.uxfndConsultor.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndConsultor.MiembroFiltrar = Nothing
        Me.uxfndConsultor.MiembroMostrar = "Nombre"
        Me.uxfndConsultor.MiembroValor = "IdConsultor"
        Me.uxfndConsultor.MiembroValorSecundario = Nothing
        Me.uxfndConsultor.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndConsultor.Name = "uxfndConsultor"
        Me.uxfndConsultor.NombreCampo = "IdConsultor"
        Me.uxfndConsultor.NombreCampoMostrar = "Consultor"
        Me.uxfndConsultor.NombreParametro = "@IdConsultor"
        Me.uxfndConsultor.NombreParametroFiltrado = "@Nombre"
        Me.uxfndConsultor.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@Activo", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "1"))
        Me.uxfndConsultor.ProcSelect = "up_fe_Consultores_Select"
        Me.uxfndConsultor.Size = New System.Drawing.Size(164, 38)
        Me.uxfndConsultor.TabIndex = 26
        Me.uxfndConsultor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndConsultor.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Sin_validacion
        '
        'uxfndAccionFormativa
        '
        Me.uxfndAccionFormativa.AnchoListBox = 0
        Me.uxfndAccionFormativa.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxfndAccionFormativa.AnchoTexto = True
        Me.uxfndAccionFormativa.AutoCargarDatos = True
        Me.uxfndAccionFormativa.BackColor = System.Drawing.Color.Transparent
        Me.uxfndAccionFormativa.Buscador = True
        Me.uxfndAccionFormativa.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.Diferido
        Me.uxfndAccionFormativa.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndAccionFormativa.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndAccionFormativa.ControlEnlazado = Nothing
        Me.uxfndAccionFormativa.DataTable = Nothing
        Me.uxfndAccionFormativa.Estilo = Recursos.LabelBase.EstiloControl.Obligatorio
        Me.uxfndAccionFormativa.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Ninguno
        Me.uxfndAccionFormativa.Habilitado = True
        Me.uxfndAccionFormativa.IgnorarAcentos = False
        Me.uxfndAccionFormativa.Label.AutoSize = True
        Me.uxfndAccionFormativa.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndAccionFormativa.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndAccionFormativa.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndAccionFormativa.Label.Name = "uxlblFiltro"
        Me.uxfndAccionFormativa.Label.Size = New System.Drawing.Size(86, 13)
        Me.uxfndAccionFormativa.Label.TabIndex = 0
        Me.uxfndAccionFormativa.Label.Text = "Acción formativa"
        Me.uxfndAccionFormativa.Location = New System.Drawing.Point(25, 194)
        Me.uxfndAccionFormativa.MargenPanelControles = -20
        Me.uxfndAccionFormativa.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndAccionFormativa.MiembroFiltrar = Nothing
        Me.uxfndAccionFormativa.MiembroMostrar = "NombreLargo"
        Me.uxfndAccionFormativa.MiembroValor = "IdAccionFormativa"
        Me.uxfndAccionFormativa.MiembroValorSecundario = Nothing
        Me.uxfndAccionFormativa.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndAccionFormativa.Name = "uxfndAccionFormativa"
        Me.uxfndAccionFormativa.NombreCampo = "IdAccionFormativa"
        Me.uxfndAccionFormativa.NombreCampoMostrar = "NombreLargoAccion"
        Me.uxfndAccionFormativa.NombreParametro = "@IdAccionFormativa"
        Me.uxfndAccionFormativa.NombreParametroFiltrado = "@NombreLargo"
        Me.uxfndAccionFormativa.ProcSelect = "up_fe_AccionesFormativas_Select"
        Me.uxfndAccionFormativa.Size = New System.Drawing.Size(446, 38)
        Me.uxfndAccionFormativa.TabIndex = 31
        Me.uxfndAccionFormativa.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndAccionFormativa.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Sin_validacion
        '
        'uxtxtCodigoInterno
        '
        Me.uxtxtCodigoInterno.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtCodigoInterno.AutoCubrir = False
        Me.uxtxtCodigoInterno.AutoGuardar = False
        Me.uxtxtCodigoInterno.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoInterno.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCodigoInterno.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCodigoInterno.Estilo = Recursos.LabelBase.EstiloControl.Obligatorio
        Me.uxtxtCodigoInterno.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Ninguno
        Me.uxtxtCodigoInterno.Formato = Nothing
        Me.uxtxtCodigoInterno.Label.AutoSize = True
        Me.uxtxtCodigoInterno.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoInterno.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxtxtCodigoInterno.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCodigoInterno.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCodigoInterno.Label.Size = New System.Drawing.Size(97, 13)
        Me.uxtxtCodigoInterno.Label.TabIndex = 0
        Me.uxtxtCodigoInterno.Label.Text = "Cód. acción cliente"
        Me.uxtxtCodigoInterno.Location = New System.Drawing.Point(526, 156)
        Me.uxtxtCodigoInterno.MargenPanelControles = 0
        Me.uxtxtCodigoInterno.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCodigoInterno.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCodigoInterno.Name = "uxtxtCodigoInterno"
        Me.uxtxtCodigoInterno.NombreCampo = "CodigoInterno"
        Me.uxtxtCodigoInterno.NombreParametro = "@CodigoInterno"
        Me.uxtxtCodigoInterno.Size = New System.Drawing.Size(99, 39)
        Me.uxtxtCodigoInterno.TabIndex = 28
        Me.uxtxtCodigoInterno.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtCodigoInterno.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Sin_validacion
        '
        'uxcmbComunidad
        '
        Me.uxcmbComunidad.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxcmbComunidad.AutoCargarDatos = True
        Me.uxcmbComunidad.AutoCubrir = False
        Me.uxcmbComunidad.AutoGuardar = False
        Me.uxcmbComunidad.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbComunidad.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbComunidad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbComunidad.Estilo = Recursos.LabelBase.EstiloControl.Obligatorio
        Me.uxcmbComunidad.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Ninguno
        Me.uxcmbComunidad.FormularioLink = Nothing
        Me.uxcmbComunidad.Label.AutoSize = True
        Me.uxcmbComunidad.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbComunidad.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbComunidad.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbComunidad.Label.Name = "uxlblEtiqueta"
        Me.uxcmbComunidad.Label.Size = New System.Drawing.Size(60, 13)
        Me.uxcmbComunidad.Label.TabIndex = 0
        Me.uxcmbComunidad.Label.Text = "Comunidad"
        Me.uxcmbComunidad.Location = New System.Drawing.Point(386, 156)
        Me.uxcmbComunidad.MargenPanelControles = 0
        Me.uxcmbComunidad.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbComunidad.MiembroMostrar = "NombreComunidad"
        Me.uxcmbComunidad.MiembroValor = "IdComunidad"
        Me.uxcmbComunidad.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbComunidad.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.TodosActivos
        Me.uxcmbComunidad.Name = "uxcmbComunidad"
        Me.uxcmbComunidad.NombreCampo = "IdComunidad"
        Me.uxcmbComunidad.NombreParametro = "@IdComunidad"
        Me.uxcmbComunidad.ProcSelect = "up_fx_Comunidades_Select"
        Me.uxcmbComunidad.Size = New System.Drawing.Size(134, 40)
        Me.uxcmbComunidad.TabIndex = 27
        Me.uxcmbComunidad.UsarComboEscribe = True
        '
        'uxcmbTipoFormaPago
        '
        Me.uxcmbTipoFormaPago.AutoCargarDatos = True
        Me.uxcmbTipoFormaPago.AutoCubrir = False
        Me.uxcmbTipoFormaPago.AutoGuardar = False
        Me.uxcmbTipoFormaPago.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipoFormaPago.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbTipoFormaPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbTipoFormaPago.Estilo = Recursos.LabelBase.EstiloControl.Obligatorio
        Me.uxcmbTipoFormaPago.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Ninguno
        Me.uxcmbTipoFormaPago.FormularioLink = Nothing
        Me.uxcmbTipoFormaPago.Label.AutoSize = True
        Me.uxcmbTipoFormaPago.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipoFormaPago.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbTipoFormaPago.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbTipoFormaPago.Label.Name = "uxlblEtiqueta"
        Me.uxcmbTipoFormaPago.Label.Size = New System.Drawing.Size(78, 13)
        Me.uxcmbTipoFormaPago.Label.TabIndex = 0
        Me.uxcmbTipoFormaPago.Label.Text = "Forma de pago"
        Me.uxcmbTipoFormaPago.Location = New System.Drawing.Point(743, 118)
        Me.uxcmbTipoFormaPago.MargenPanelControles = 0
        Me.uxcmbTipoFormaPago.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbTipoFormaPago.MiembroMostrar = "Nombre"
        Me.uxcmbTipoFormaPago.MiembroValor = "IdTipo"
        Me.uxcmbTipoFormaPago.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbTipoFormaPago.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.TodosActivos
        Me.uxcmbTipoFormaPago.Name = "uxcmbTipoFormaPago"
        Me.uxcmbTipoFormaPago.NombreCampo = "IdTipoFormaPago"
        Me.uxcmbTipoFormaPago.NombreParametro = "@IdTipoFormaPago"
        Me.uxcmbTipoFormaPago.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoDefinicion", System.Data.DataRowVersion.Current, "59"))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
