Partial Class AccionesFormativasModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.   
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AccionesFormativasModiForm))
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxbtnPlantillaAccion = New System.Windows.Forms.Button
        Me.uxTabControl = New System.Windows.Forms.TabControl
        Me.uxTabPageDatosGenerales = New System.Windows.Forms.TabPage
        Me.uxtxtCodigoPlataforma = New Recursos.LabelText
        Me.uxcmbLatam = New Recursos.LabelCombo
        Me.uxtxtCodigo = New Recursos.LabelText
        Me.uxcmbNivel = New Recursos.LabelCombo
        Me.uxnumHorasTeleformacion = New Recursos.LabelNumeric
        Me.uxnumHorasDistancia = New Recursos.LabelNumeric
        Me.uxnumHorasPresenciales = New Recursos.LabelNumeric
        Me.uxtxtHorasTotales = New Recursos.LabelText
        Me.uxgrpCostesAccion = New System.Windows.Forms.GroupBox
        Me.uxnumCostesAlumno = New Recursos.NumericUpDownI
        Me.uxlblCostesAlumno = New System.Windows.Forms.Label
        Me.uxlblEuros = New System.Windows.Forms.Label
        Me.uxnumCostesImparticion = New Recursos.NumericUpDownI
        Me.uxlblCostesImparticion = New System.Windows.Forms.Label
        Me.uxbtnEliminar = New System.Windows.Forms.Button
        Me.uxbtnAsignar = New System.Windows.Forms.Button
        Me.uxGroupBoxMedida = New System.Windows.Forms.GroupBox
        Me.uxNumericUpDownParticipantes = New System.Windows.Forms.NumericUpDown
        Me.uxtxtNombre = New System.Windows.Forms.TextBox
        Me.uxcmbBonificar = New Recursos.ComboBoxI
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.uxbtnEliminarParticipante = New System.Windows.Forms.Button
        Me.uxgrdParticipantes = New System.Windows.Forms.DataGridView
        Me.uxColumnIdNumeroParticipantesEmpresa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdAccionFormativaParticipantes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnNombre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnParticipantes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxbtnAñadirParticipante = New System.Windows.Forms.Button
        Me.uxgrdSector = New System.Windows.Forms.DataGridView
        Me.uxColumnIdSectorPlanForcem = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdAccionFormativaSectorPlanesForcem = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCodigoSector = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDenominacion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxtxtDenominacion = New System.Windows.Forms.TextBox
        Me.uxtxtObjetivos = New System.Windows.Forms.TextBox
        Me.uxtxtContenidos = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.uxcmbIdEntidadImpartidora = New Recursos.ComboBoxI
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.uxcmbIdTipoModalidad = New Recursos.ComboBoxI
        Me.Label9 = New System.Windows.Forms.Label
        Me.uxcmbIdTipoEstado = New Recursos.ComboBoxI
        Me.uxcmbTipoAccionFormativa = New Recursos.ComboBoxI
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.uxTabPageAgrupaciones = New System.Windows.Forms.TabPage
        Me.uxpnlAgrupaciones = New Recursos.PanelAsignacion
        Me.uxColumnIdAccionFormativaConvenioAgrupacionConveniosAgrupacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdAccionFormativaConveniosAgrupacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdConvenioAgrupacionConveniosAgrupacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnCodigoConveniosAgrupacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnFechaCreacionConveniosAgrupacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNombreConveniosAgrupacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnSolicitanteConveniosAgrupacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdConvenioAgrupacionConveniosAgrupacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnCodigoConveniosAgrupacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnFechaCreacionConveniosAgrupacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNombreConveniosAgrupacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnSolicitanteConveniosAgrupacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxTabPagePlataforma = New System.Windows.Forms.TabPage
        Me.uxcmbCampus = New Recursos.LabelCombo
        Me.uxCursosPlataformaSelf = New CompartidoFormacionEmpresarial.CursosPlataformaSelf
        Me.uxColumnIdAccionFormativaCursoPlataforma1 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdAccionFormativa1 = New System.Windows.Forms.DataGridViewColumn
        Me.uxTabPageMateriales = New System.Windows.Forms.TabPage
        Me.uxpnlMateriales = New Recursos.PanelAsignacion
        Me.uxbtnBuscarMateriales = New System.Windows.Forms.Button
        Me.uxColumnIdAccionFormativaManualMaterialesAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdAccionFormativaMaterialesAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdManualMaterialesAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoManualMaterialesAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNumeroISBNMaterialesAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoManualMaterialesAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNombreMaterialesAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnActivoMaterialesAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdManualMaterialesDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNumeroISBNMaterialesDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoManualMaterialesDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoManualMaterialesDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNombreMaterialesDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnActivoMaterialesDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxgrpMateriales = New System.Windows.Forms.GroupBox
        Me.uxfltNumeroMaterial = New Recursos.FiltroText
        Me.uxfltTipoManual = New Recursos.FiltroList
        Me.uxfltActivo = New Recursos.FiltroCombo
        Me.uxfltNombreMaterial = New Recursos.FiltroText
        Me.uxTabPageDocumentos = New System.Windows.Forms.TabPage
        Me.uxpnlDocumentos = New Recursos.PanelAsignacion
        Me.uxbtnBuscarDocumentos = New System.Windows.Forms.Button
        Me.uxColumnIdAccionFormativaDocumentoDocumentosAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdAccionFormativaDocumentosAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumentoDocumentosAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoDocumentoDocumentosAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDocumentoDocumentosAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnDocumentoDocumentosAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoAmbitoDocumentosAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoAmbitoDocumentosAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoExtensionDocumentosAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoExtensionDocumentosAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoDatosDocumentosAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDatosDocumentosAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumentoDocumentosDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoDocumentoDocumentosDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDocumentoDocumentosDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnDocumentoDocumentosDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoAmbitoDocumentosDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoAmbitoDocumentosDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoExtensionDocumentosDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoExtensionDocumentosDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoDatosDocumentosDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDatosDocumentosDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxgrpDocumentos = New System.Windows.Forms.GroupBox
        Me.uxchkTipoDocumento = New System.Windows.Forms.CheckBox
        Me.uxchkNombreDocumento = New System.Windows.Forms.CheckBox
        Me.uxtxtNombreDocumento = New Recursos.TextBoxI
        Me.uxlstTipoDocumento = New Recursos.ListBoxI
        Me.uxTabPageDocumentacion = New System.Windows.Forms.TabPage
        Me.uxpnlDocumentacion = New Recursos.PanelAsignacion
        Me.uxbtnBuscarDocumentacion = New System.Windows.Forms.Button
        Me.uxColumnIdAccionFormativaDocumentacionDocumentacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdAccionFormativaDocumentacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoDocumentacionDocumentacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDocumentacionDocumentacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumentacionDocumentacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnDocumentacionDocumentacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnModalidadesDocumentacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumentacionDocumentacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoDocumentacionDocumentacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDocumentacionDocumentacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNombreDocumentacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnModalidadesDocumentacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxgrpDocumentacion = New System.Windows.Forms.GroupBox
        Me.uxchkTipoDocumentacion = New System.Windows.Forms.CheckBox
        Me.uxchkNombreDocumentacion = New System.Windows.Forms.CheckBox
        Me.uxtxtNombreDocumentacion = New Recursos.TextBoxI
        Me.uxlstTipoDocumentacion = New Recursos.ListBoxI
        Me.uxTabPageDiplomas = New System.Windows.Forms.TabPage
        Me.uxpnlDiplomas = New Recursos.PanelAsignacion
        Me.uxbtnBuscarDiplomas = New System.Windows.Forms.Button
        Me.uxColumnEncIdEncuestaAccionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnEncIdEncuestaAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnEncIdAccionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnEncEncuestaAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnEncAsociadoATextoAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnEncIdEncuestaDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnEncEncuestaDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnEncAsociadoATextoDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnEncRealizadoPorTextoDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdAccionFormativaDocumentoDiplomasAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdAccionFormativaDiplomasAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumentoDiplomasAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoDocumentoDiplomasAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDocumentoDiplomasAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnDocumentoDiplomasAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoAmbitoDiplomasAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoAmbitoDiplomasAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoExtensionDiplomasAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoExtensionDiplomasAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoDatosDiplomasAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDatosDiplomasAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumentoDiplomasDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoDocumentoDiplomasDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDocumentoDiplomasDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnDocumentoDiplomasDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoAmbitoDiplomasDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoAmbitoDiplomasDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoExtensionDiplomasDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoExtensionDiplomasDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoDatosDiplomasDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDatosDiplomasDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxgrpDiplomas = New System.Windows.Forms.GroupBox
        Me.uxfltTipoDiploma = New Recursos.FiltroList
        Me.uxfltNombreDiploma = New Recursos.FiltroText
        Me.uxTabPageContenidoTraseraDiploma = New System.Windows.Forms.TabPage
        Me.uxtxtContenidoTraseraDiploma = New Recursos.LabelText
        Me.uxTabPageRedAgencias = New System.Windows.Forms.TabPage
        Me.uxbtnArchivoExaminar = New System.Windows.Forms.Button
        Me.uxpnlCatalogos = New Recursos.PanelAsignacion
        Me.uxColumnIdCatalogoAccionFormativa = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdCatalogo = New System.Windows.Forms.DataGridViewColumn
        Me.uColumnCatalogo = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdCatalogoDisponible = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnCatalogo = New System.Windows.Forms.DataGridViewColumn
        Me.uxtxtNombreArchivoFichaAccionWeb = New Recursos.LabelText
        Me.uxnudDiasDuracion = New Recursos.LabelNumeric
        Me.uxnudNumeroCursosSimultaneos = New Recursos.LabelNumeric
        Me.uxnudPrecioWeb = New Recursos.LabelNumeric
        Me.uxcmbPublicarWeb = New Recursos.LabelCombo
        Me.uxTabPageContenidosElearning = New System.Windows.Forms.TabPage
        Me.uxbtnEliminarContenidoElearning = New System.Windows.Forms.Button
        Me.uxbtnAñadirContenidoElearning = New System.Windows.Forms.Button
        Me.uxgrdContenidosElearning = New System.Windows.Forms.DataGridView
        Me.uxColumnContenidosIdContenidoElearningAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnContenidosIdContenidoElearning = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnContenidosIdAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnContenidosNombreContenido = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnContenidosNombreProveedor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxTabPageEncuestas = New System.Windows.Forms.TabPage
        Me.uxpnlEncuestas = New Recursos.PanelAsignacion
        Me.uxbtnBuscarEncuestas = New System.Windows.Forms.Button
        Me.uxColumnEncRealizadoPorTextoAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.uxfltEncuestasAsociadoA = New Recursos.FiltroCombo
        Me.uxfltEncuestasRealizadaPor = New Recursos.FiltroCombo
        Me.uxfltEncuestasNombre = New Recursos.FiltroText
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.TextBoxI1 = New Recursos.TextBoxI
        Me.ListBoxI1 = New Recursos.ListBoxI
        Me.TextBoxI2 = New Recursos.TextBoxI
        Me.ListBoxI2 = New Recursos.ListBoxI
        Me.uxgbxBarraProgreso = New System.Windows.Forms.GroupBox
        Me.uxlblPorcentaje = New System.Windows.Forms.Label
        Me.uxProgressBar = New System.Windows.Forms.ProgressBar
        Me.uxTabControl.SuspendLayout()
        Me.uxTabPageDatosGenerales.SuspendLayout()
        Me.uxgrpCostesAccion.SuspendLayout()
        CType(Me.uxnumCostesAlumno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxnumCostesImparticion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxGroupBoxMedida.SuspendLayout()
        CType(Me.uxNumericUpDownParticipantes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrdParticipantes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrdSector, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxTabPageAgrupaciones.SuspendLayout()
        Me.uxTabPagePlataforma.SuspendLayout()
        Me.uxTabPageMateriales.SuspendLayout()
        Me.uxgrpMateriales.SuspendLayout()
        Me.uxTabPageDocumentos.SuspendLayout()
        Me.uxgrpDocumentos.SuspendLayout()
        Me.uxTabPageDocumentacion.SuspendLayout()
        Me.uxgrpDocumentacion.SuspendLayout()
        Me.uxTabPageDiplomas.SuspendLayout()
        Me.uxgrpDiplomas.SuspendLayout()
        Me.uxTabPageContenidoTraseraDiploma.SuspendLayout()
        Me.uxTabPageRedAgencias.SuspendLayout()
        Me.uxTabPageContenidosElearning.SuspendLayout()
        CType(Me.uxgrdContenidosElearning, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxTabPageEncuestas.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbxBarraProgreso.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxErrorProvider.SetIconAlignment(Me.uxbtnGuardar, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(872, 667)
        Me.uxbtnGuardar.Name = "uxbtnGuardar"
        Me.uxbtnGuardar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnGuardar.TabIndex = 1
        Me.uxbtnGuardar.Tag = "Guardar"
        Me.uxbtnGuardar.Text = "Guardar"
        Me.uxbtnGuardar.UseVisualStyleBackColor = True
        '
        'uxbtnSalir
        '
        Me.uxbtnSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxbtnSalir.Location = New System.Drawing.Point(938, 667)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxbtnPlantillaAccion
        '
        Me.uxbtnPlantillaAccion.Location = New System.Drawing.Point(313, 9)
        Me.uxbtnPlantillaAccion.Name = "uxbtnPlantillaAccion"
        Me.uxbtnPlantillaAccion.Size = New System.Drawing.Size(23, 23)
        Me.uxbtnPlantillaAccion.TabIndex = 2
        Me.uxbtnPlantillaAccion.Tag = "Buscar16"
        Me.uxbtnPlantillaAccion.UseVisualStyleBackColor = True
        '
        'uxTabControl
        '
        Me.uxTabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxTabControl.Controls.Add(Me.uxTabPageDatosGenerales)
        Me.uxTabControl.Controls.Add(Me.uxTabPageAgrupaciones)
        Me.uxTabControl.Controls.Add(Me.uxTabPagePlataforma)
        Me.uxTabControl.Controls.Add(Me.uxTabPageMateriales)
        Me.uxTabControl.Controls.Add(Me.uxTabPageDocumentos)
        Me.uxTabControl.Controls.Add(Me.uxTabPageDocumentacion)
        Me.uxTabControl.Controls.Add(Me.uxTabPageDiplomas)
        Me.uxTabControl.Controls.Add(Me.uxTabPageContenidoTraseraDiploma)
        Me.uxTabControl.Controls.Add(Me.uxTabPageRedAgencias)
        Me.uxTabControl.Controls.Add(Me.uxTabPageContenidosElearning)
        Me.uxTabControl.Controls.Add(Me.uxTabPageEncuestas)
        Me.uxTabControl.Location = New System.Drawing.Point(1, 1)
        Me.uxTabControl.Name = "uxTabControl"
        Me.uxTabControl.SelectedIndex = 0
        Me.uxTabControl.Size = New System.Drawing.Size(1012, 660)
        Me.uxTabControl.TabIndex = 0
        '
        'uxTabPageDatosGenerales
        '
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxtxtCodigoPlataforma)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxcmbLatam)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxtxtCodigo)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxcmbNivel)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxnumHorasTeleformacion)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxnumHorasDistancia)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxnumHorasPresenciales)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxtxtHorasTotales)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxgrpCostesAccion)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxbtnPlantillaAccion)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxbtnEliminar)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxbtnAsignar)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxGroupBoxMedida)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxgrdSector)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxtxtDenominacion)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxtxtObjetivos)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxtxtContenidos)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.Label1)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxcmbIdEntidadImpartidora)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.Label2)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.Label5)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxcmbIdTipoModalidad)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.Label9)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxcmbIdTipoEstado)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.uxcmbTipoAccionFormativa)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.Label11)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.Label4)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.Label14)
        Me.uxTabPageDatosGenerales.Controls.Add(Me.Label3)
        Me.uxTabPageDatosGenerales.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageDatosGenerales.Name = "uxTabPageDatosGenerales"
        Me.uxTabPageDatosGenerales.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageDatosGenerales.Size = New System.Drawing.Size(1004, 634)
        Me.uxTabPageDatosGenerales.TabIndex = 0
        Me.uxTabPageDatosGenerales.Text = "Acciones formativas"
        Me.uxTabPageDatosGenerales.UseVisualStyleBackColor = True
        '
        'uxtxtCodigoPlataforma
        '
        Me.uxtxtCodigoPlataforma.AutoCubrir = False
        Me.uxtxtCodigoPlataforma.AutoGuardar = False
        Me.uxtxtCodigoPlataforma.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoPlataforma.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCodigoPlataforma.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCodigoPlataforma.Decimales = 0
        Me.uxtxtCodigoPlataforma.Estilo = Recursos.LabelBase.EstiloControl.Predeterminado
        Me.uxtxtCodigoPlataforma.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Predeterminado
        Me.uxtxtCodigoPlataforma.Formato = Nothing
        Me.uxtxtCodigoPlataforma.Label.AutoSize = True
        Me.uxtxtCodigoPlataforma.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoPlataforma.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtCodigoPlataforma.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCodigoPlataforma.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCodigoPlataforma.Label.Size = New System.Drawing.Size(63, 13)
        Me.uxtxtCodigoPlataforma.Label.TabIndex = 0
        Me.uxtxtCodigoPlataforma.Label.Text = "Código plat."
        Me.uxtxtCodigoPlataforma.Location = New System.Drawing.Point(540, 9)
        Me.uxtxtCodigoPlataforma.MargenPanelControles = -15
        Me.uxtxtCodigoPlataforma.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCodigoPlataforma.MaxLength = 6
        Me.uxtxtCodigoPlataforma.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCodigoPlataforma.Name = "uxtxtCodigoPlataforma"
        Me.uxtxtCodigoPlataforma.NombreCampo = "CodigoPlataforma"
        Me.uxtxtCodigoPlataforma.NombreParametro = "@CodigoPlataforma"
        Me.uxtxtCodigoPlataforma.Size = New System.Drawing.Size(184, 24)
        Me.uxtxtCodigoPlataforma.TabIndex = 28
        Me.uxtxtCodigoPlataforma.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtCodigoPlataforma.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxcmbLatam
        '
        Me.uxcmbLatam.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbLatam.CargarConSiNo = True
        Me.uxcmbLatam.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbLatam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbLatam.Estilo = Recursos.LabelBase.EstiloControl.Predeterminado
        Me.uxcmbLatam.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Predeterminado
        Me.uxcmbLatam.FormularioLink = Nothing
        Me.uxcmbLatam.Label.AutoSize = True
        Me.uxcmbLatam.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbLatam.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbLatam.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbLatam.Label.Name = "uxlblEtiqueta"
        Me.uxcmbLatam.Label.Size = New System.Drawing.Size(40, 13)
        Me.uxcmbLatam.Label.TabIndex = 0
        Me.uxcmbLatam.Label.Text = "LATAM"
        Me.uxcmbLatam.Location = New System.Drawing.Point(867, 62)
        Me.uxcmbLatam.MargenPanelControles = -70
        Me.uxcmbLatam.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbLatam.MiembroMostrar = Nothing
        Me.uxcmbLatam.MiembroValor = Nothing
        Me.uxcmbLatam.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbLatam.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.id
        Me.uxcmbLatam.Name = "uxcmbLatam"
        Me.uxcmbLatam.NombreCampo = "Latam"
        Me.uxcmbLatam.NombreParametro = "@Latam"
        Me.uxcmbLatam.ProcSelect = Nothing
        Me.uxcmbLatam.Size = New System.Drawing.Size(82, 24)
        Me.uxcmbLatam.TabIndex = 11
        '
        'uxtxtCodigo
        '
        Me.uxtxtCodigo.AutoCubrir = False
        Me.uxtxtCodigo.AutoGuardar = False
        Me.uxtxtCodigo.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCodigo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCodigo.Decimales = 0
        Me.uxtxtCodigo.Estilo = Recursos.LabelBase.EstiloControl.Predeterminado
        Me.uxtxtCodigo.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Predeterminado
        Me.uxtxtCodigo.Formato = Nothing
        Me.uxtxtCodigo.Label.AutoSize = True
        Me.uxtxtCodigo.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigo.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtCodigo.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCodigo.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCodigo.Label.Size = New System.Drawing.Size(91, 13)
        Me.uxtxtCodigo.Label.TabIndex = 0
        Me.uxtxtCodigo.Label.Text = "Código (estimado)"
        Me.uxtxtCodigo.Location = New System.Drawing.Point(347, 10)
        Me.uxtxtCodigo.MargenPanelControles = -15
        Me.uxtxtCodigo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCodigo.MaxLength = 6
        Me.uxtxtCodigo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCodigo.Name = "uxtxtCodigo"
        Me.uxtxtCodigo.NombreCampo = "Codigo"
        Me.uxtxtCodigo.NombreParametro = "@Codigo"
        Me.uxtxtCodigo.Size = New System.Drawing.Size(184, 24)
        Me.uxtxtCodigo.TabIndex = 3
        Me.uxtxtCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtCodigo.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxcmbNivel
        '
        Me.uxcmbNivel.AutoCargarDatos = True
        Me.uxcmbNivel.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbNivel.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbNivel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbNivel.Estilo = Recursos.LabelBase.EstiloControl.Predeterminado
        Me.uxcmbNivel.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Predeterminado
        Me.uxcmbNivel.FormularioLink = Nothing
        Me.uxcmbNivel.Label.AutoSize = True
        Me.uxcmbNivel.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbNivel.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbNivel.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbNivel.Label.Name = "uxlblEtiqueta"
        Me.uxcmbNivel.Label.Size = New System.Drawing.Size(31, 13)
        Me.uxcmbNivel.Label.TabIndex = 0
        Me.uxcmbNivel.Label.Text = "Nivel"
        Me.uxcmbNivel.Location = New System.Drawing.Point(464, 61)
        Me.uxcmbNivel.MargenPanelControles = -70
        Me.uxcmbNivel.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbNivel.MiembroMostrar = "Nombre"
        Me.uxcmbNivel.MiembroValor = "IdTipo"
        Me.uxcmbNivel.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbNivel.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.id
        Me.uxcmbNivel.Name = "uxcmbNivel"
        Me.uxcmbNivel.NombreCampo = Nothing
        Me.uxcmbNivel.NombreParametro = Nothing
        Me.uxcmbNivel.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoDefinicion", System.Data.DataRowVersion.Current, "3"))
        Me.uxcmbNivel.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbNivel.SeleccionarSiempre = True
        Me.uxcmbNivel.Size = New System.Drawing.Size(181, 24)
        Me.uxcmbNivel.TabIndex = 10
        Me.uxcmbNivel.UsarComboEscribe = True
        '
        'uxnumHorasTeleformacion
        '
        Me.uxnumHorasTeleformacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxnumHorasTeleformacion.BackColor = System.Drawing.Color.Transparent
        Me.uxnumHorasTeleformacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumHorasTeleformacion.DecimalPlaces = 0
        Me.uxnumHorasTeleformacion.Estilo = Recursos.LabelBase.EstiloControl.Predeterminado
        Me.uxnumHorasTeleformacion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Predeterminado
        Me.uxnumHorasTeleformacion.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxnumHorasTeleformacion.Label.AutoSize = True
        Me.uxnumHorasTeleformacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnumHorasTeleformacion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxnumHorasTeleformacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnumHorasTeleformacion.Label.Name = "uxlblEtiqueta"
        Me.uxnumHorasTeleformacion.Label.Size = New System.Drawing.Size(101, 13)
        Me.uxnumHorasTeleformacion.Label.TabIndex = 0
        Me.uxnumHorasTeleformacion.Label.Text = "Horas teleformación"
        Me.uxnumHorasTeleformacion.Location = New System.Drawing.Point(464, 94)
        Me.uxnumHorasTeleformacion.MargenPanelControles = 0
        Me.uxnumHorasTeleformacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnumHorasTeleformacion.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.uxnumHorasTeleformacion.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnumHorasTeleformacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnumHorasTeleformacion.Name = "uxnumHorasTeleformacion"
        Me.uxnumHorasTeleformacion.NombreCampo = "HorasTeleformacion"
        Me.uxnumHorasTeleformacion.NombreParametro = "@HorasTeleformacion"
        Me.uxnumHorasTeleformacion.Size = New System.Drawing.Size(181, 24)
        Me.uxnumHorasTeleformacion.TabIndex = 14
        Me.uxnumHorasTeleformacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnumHorasTeleformacion.ThousandsSeparator = False
        Me.uxnumHorasTeleformacion.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxnumHorasDistancia
        '
        Me.uxnumHorasDistancia.BackColor = System.Drawing.Color.Transparent
        Me.uxnumHorasDistancia.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumHorasDistancia.DecimalPlaces = 0
        Me.uxnumHorasDistancia.Estilo = Recursos.LabelBase.EstiloControl.Predeterminado
        Me.uxnumHorasDistancia.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Predeterminado
        Me.uxnumHorasDistancia.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxnumHorasDistancia.Label.AutoSize = True
        Me.uxnumHorasDistancia.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnumHorasDistancia.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxnumHorasDistancia.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnumHorasDistancia.Label.Name = "uxlblEtiqueta"
        Me.uxnumHorasDistancia.Label.Size = New System.Drawing.Size(80, 13)
        Me.uxnumHorasDistancia.Label.TabIndex = 0
        Me.uxnumHorasDistancia.Label.Text = "Horas distancia"
        Me.uxnumHorasDistancia.Location = New System.Drawing.Point(269, 94)
        Me.uxnumHorasDistancia.MargenPanelControles = -20
        Me.uxnumHorasDistancia.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnumHorasDistancia.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.uxnumHorasDistancia.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnumHorasDistancia.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnumHorasDistancia.Name = "uxnumHorasDistancia"
        Me.uxnumHorasDistancia.NombreCampo = "HorasDistancia"
        Me.uxnumHorasDistancia.NombreParametro = "@HorasDistancia"
        Me.uxnumHorasDistancia.Size = New System.Drawing.Size(160, 24)
        Me.uxnumHorasDistancia.TabIndex = 13
        Me.uxnumHorasDistancia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnumHorasDistancia.ThousandsSeparator = False
        Me.uxnumHorasDistancia.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxnumHorasPresenciales
        '
        Me.uxnumHorasPresenciales.BackColor = System.Drawing.Color.Transparent
        Me.uxnumHorasPresenciales.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumHorasPresenciales.DecimalPlaces = 0
        Me.uxnumHorasPresenciales.Estilo = Recursos.LabelBase.EstiloControl.Predeterminado
        Me.uxnumHorasPresenciales.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Predeterminado
        Me.uxnumHorasPresenciales.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxnumHorasPresenciales.Label.AutoSize = True
        Me.uxnumHorasPresenciales.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnumHorasPresenciales.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxnumHorasPresenciales.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnumHorasPresenciales.Label.Name = "uxlblEtiqueta"
        Me.uxnumHorasPresenciales.Label.Size = New System.Drawing.Size(97, 13)
        Me.uxnumHorasPresenciales.Label.TabIndex = 0
        Me.uxnumHorasPresenciales.Label.Text = "Horas presenciales"
        Me.uxnumHorasPresenciales.Location = New System.Drawing.Point(25, 94)
        Me.uxnumHorasPresenciales.MargenPanelControles = -2
        Me.uxnumHorasPresenciales.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnumHorasPresenciales.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.uxnumHorasPresenciales.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnumHorasPresenciales.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnumHorasPresenciales.Name = "uxnumHorasPresenciales"
        Me.uxnumHorasPresenciales.NombreCampo = "HorasPresenciales"
        Me.uxnumHorasPresenciales.NombreParametro = "@HorasPresenciales"
        Me.uxnumHorasPresenciales.Size = New System.Drawing.Size(180, 24)
        Me.uxnumHorasPresenciales.TabIndex = 12
        Me.uxnumHorasPresenciales.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnumHorasPresenciales.ThousandsSeparator = False
        Me.uxnumHorasPresenciales.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxtxtHorasTotales
        '
        Me.uxtxtHorasTotales.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtHorasTotales.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtHorasTotales.Bloqueado = True
        Me.uxtxtHorasTotales.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtHorasTotales.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtHorasTotales.Estilo = Recursos.LabelBase.EstiloControl.Predeterminado
        Me.uxtxtHorasTotales.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Predeterminado
        Me.uxtxtHorasTotales.Formato = Nothing
        Me.uxtxtHorasTotales.ForzarCero = True
        Me.uxtxtHorasTotales.Label.AutoSize = True
        Me.uxtxtHorasTotales.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtHorasTotales.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtHorasTotales.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtHorasTotales.Label.Name = "uxlblEtiqueta"
        Me.uxtxtHorasTotales.Label.Size = New System.Drawing.Size(69, 13)
        Me.uxtxtHorasTotales.Label.TabIndex = 0
        Me.uxtxtHorasTotales.Label.Text = "Horas totales"
        Me.uxtxtHorasTotales.Location = New System.Drawing.Point(803, 94)
        Me.uxtxtHorasTotales.MargenPanelControles = -30
        Me.uxtxtHorasTotales.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtHorasTotales.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtHorasTotales.Name = "uxtxtHorasTotales"
        Me.uxtxtHorasTotales.NombreCampo = Nothing
        Me.uxtxtHorasTotales.NombreParametro = Nothing
        Me.uxtxtHorasTotales.Size = New System.Drawing.Size(146, 24)
        Me.uxtxtHorasTotales.TabIndex = 15
        Me.uxtxtHorasTotales.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtHorasTotales.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Entero
        '
        'uxgrpCostesAccion
        '
        Me.uxgrpCostesAccion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrpCostesAccion.Controls.Add(Me.uxnumCostesAlumno)
        Me.uxgrpCostesAccion.Controls.Add(Me.uxlblCostesAlumno)
        Me.uxgrpCostesAccion.Controls.Add(Me.uxlblEuros)
        Me.uxgrpCostesAccion.Controls.Add(Me.uxnumCostesImparticion)
        Me.uxgrpCostesAccion.Controls.Add(Me.uxlblCostesImparticion)
        Me.uxgrpCostesAccion.Location = New System.Drawing.Point(798, 547)
        Me.uxgrpCostesAccion.Name = "uxgrpCostesAccion"
        Me.uxgrpCostesAccion.Size = New System.Drawing.Size(200, 81)
        Me.uxgrpCostesAccion.TabIndex = 27
        Me.uxgrpCostesAccion.TabStop = False
        Me.uxgrpCostesAccion.Text = "Costes acción"
        '
        'uxnumCostesAlumno
        '
        Me.uxnumCostesAlumno.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumCostesAlumno.DecimalPlaces = 2
        Me.uxnumCostesAlumno.Location = New System.Drawing.Point(60, 48)
        Me.uxnumCostesAlumno.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.uxnumCostesAlumno.Name = "uxnumCostesAlumno"
        Me.uxnumCostesAlumno.Size = New System.Drawing.Size(120, 21)
        Me.uxnumCostesAlumno.TabIndex = 12
        Me.uxnumCostesAlumno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxlblCostesAlumno
        '
        Me.uxlblCostesAlumno.AutoSize = True
        Me.uxlblCostesAlumno.Location = New System.Drawing.Point(6, 50)
        Me.uxlblCostesAlumno.Name = "uxlblCostesAlumno"
        Me.uxlblCostesAlumno.Size = New System.Drawing.Size(51, 13)
        Me.uxlblCostesAlumno.TabIndex = 11
        Me.uxlblCostesAlumno.Text = "€/alumno"
        '
        'uxlblEuros
        '
        Me.uxlblEuros.AutoSize = True
        Me.uxlblEuros.Location = New System.Drawing.Point(135, 42)
        Me.uxlblEuros.Name = "uxlblEuros"
        Me.uxlblEuros.Size = New System.Drawing.Size(13, 13)
        Me.uxlblEuros.TabIndex = 10
        Me.uxlblEuros.Text = "€"
        '
        'uxnumCostesImparticion
        '
        Me.uxnumCostesImparticion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumCostesImparticion.DecimalPlaces = 2
        Me.uxnumCostesImparticion.Location = New System.Drawing.Point(9, 40)
        Me.uxnumCostesImparticion.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.uxnumCostesImparticion.Name = "uxnumCostesImparticion"
        Me.uxnumCostesImparticion.Size = New System.Drawing.Size(120, 21)
        Me.uxnumCostesImparticion.TabIndex = 9
        Me.uxnumCostesImparticion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxlblCostesImparticion
        '
        Me.uxlblCostesImparticion.AutoSize = True
        Me.uxlblCostesImparticion.Location = New System.Drawing.Point(6, 21)
        Me.uxlblCostesImparticion.Name = "uxlblCostesImparticion"
        Me.uxlblCostesImparticion.Size = New System.Drawing.Size(145, 13)
        Me.uxlblCostesImparticion.TabIndex = 8
        Me.uxlblCostesImparticion.Text = "Costes de impartición sin IVA"
        '
        'uxbtnEliminar
        '
        Me.uxbtnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnEliminar.Location = New System.Drawing.Point(958, 407)
        Me.uxbtnEliminar.Name = "uxbtnEliminar"
        Me.uxbtnEliminar.Size = New System.Drawing.Size(40, 40)
        Me.uxbtnEliminar.TabIndex = 23
        Me.uxbtnEliminar.Tag = "CheckNo"
        Me.uxbtnEliminar.UseVisualStyleBackColor = True
        '
        'uxbtnAsignar
        '
        Me.uxbtnAsignar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnAsignar.Location = New System.Drawing.Point(958, 361)
        Me.uxbtnAsignar.Name = "uxbtnAsignar"
        Me.uxbtnAsignar.Size = New System.Drawing.Size(40, 40)
        Me.uxbtnAsignar.TabIndex = 22
        Me.uxbtnAsignar.Tag = "Anadir"
        Me.uxbtnAsignar.UseVisualStyleBackColor = True
        '
        'uxGroupBoxMedida
        '
        Me.uxGroupBoxMedida.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
