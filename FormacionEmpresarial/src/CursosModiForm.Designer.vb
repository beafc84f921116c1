Partial Class CursosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim parametroGuardarColumna1Tab11 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim parametroGuardarColumna1Tab6 As Recursos.Comun.Datos.ParametroGuardar
        Dim parametroGuardarColumna2Tab6 As Recursos.Comun.Datos.ParametroGuardar
        Dim parametroGuardarColumna2Tab11 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim parametroGuardarColumna3Tab11 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim parametroGuardarColumna1Tab2 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim parametroGuardarColumna2Tab2 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim parametroGuardarColumna1Tab3 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim parametroGuardarColumna2Tab3 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim parametroGuardarColumna1Tab4 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim parametroGuardarColumna2Tab4 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        parametroGuardarColumna1Tab6 = New Recursos.Comun.Datos.ParametroGuardar
        parametroGuardarColumna2Tab6 = New Recursos.Comun.Datos.ParametroGuardar
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxTab = New System.Windows.Forms.TabControl
        Me.uxTabPageDatos = New System.Windows.Forms.TabPage
        Me.uxcmbPersonalTecnicoGestion = New Recursos.LabelCombo
        Me.uxfndLocalidad = New Recursos.LabelBuscar
        Me.uxlblConvocatoriasLatam = New System.Windows.Forms.Label
        Me.uxtxtCodigoAccionCliente = New Recursos.LabelText
        Me.uxcmbDireccionUrlCampusValidada = New Recursos.LabelCombo
        Me.uxtxtDireccionUrlCampus = New Recursos.LabelText
        Me.uxgbxResponsable = New System.Windows.Forms.GroupBox
        Me.uxtxtSegundoApellidoResponsable = New Recursos.LabelText
        Me.uxtxtPrimerApellidoResponsable = New Recursos.LabelText
        Me.uxtxtTelefonoContacto = New Recursos.LabelText
        Me.uxtxtNombreResponsable = New Recursos.LabelText
        Me.uxtxtObservaciones = New System.Windows.Forms.TextBox
        Me.uxlblObservaciones = New System.Windows.Forms.Label
        Me.uxgbxLugarImparticion = New System.Windows.Forms.GroupBox
        Me.uxtxtTelefonoLugarImparticion = New Recursos.LabelText
        Me.uxtxtNombreLugarImparticion = New Recursos.LabelText
        Me.uxcmbLugarImparticion = New Recursos.LabelCombo
        Me.uxpnlDocumentoLugarImparticion = New Recursos.PanelDocumento
        Me.uxpnlDireccionLugarImparticion = New Recursos.PanelDireccion
        Me.uxgbxCalendario = New System.Windows.Forms.GroupBox
        Me.uxgbxTeleformacion = New System.Windows.Forms.GroupBox
        Me.uxchkTardeTE = New System.Windows.Forms.CheckBox
        Me.uxchkMananaTE = New System.Windows.Forms.CheckBox
        Me.uxNumericUpDownHorasTE = New System.Windows.Forms.NumericUpDown
        Me.uxlblHorasTE = New System.Windows.Forms.Label
        Me.uxchkDomingoTE = New System.Windows.Forms.CheckBox
        Me.uxchkSabadoTE = New System.Windows.Forms.CheckBox
        Me.uxchkViernesTE = New System.Windows.Forms.CheckBox
        Me.uxchkJuevesTE = New System.Windows.Forms.CheckBox
        Me.uxchkMiercolesTE = New System.Windows.Forms.CheckBox
        Me.uxchkMartesTE = New System.Windows.Forms.CheckBox
        Me.uxchkLunesTE = New System.Windows.Forms.CheckBox
        Me.uxlblDiasImparticionTE = New System.Windows.Forms.Label
        Me.uxpckTardeATE = New System.Windows.Forms.DateTimePicker
        Me.uxpckMananaATE = New System.Windows.Forms.DateTimePicker
        Me.uxpckTardeTE = New System.Windows.Forms.DateTimePicker
        Me.uxpckMananaTE = New System.Windows.Forms.DateTimePicker
        Me.uxlblTardeATE = New System.Windows.Forms.Label
        Me.uxlblMananaATE = New System.Windows.Forms.Label
        Me.uxlblTardeTE = New System.Windows.Forms.Label
        Me.uxlblMananaTE = New System.Windows.Forms.Label
        Me.uxlblHorarioTE = New System.Windows.Forms.Label
        Me.uxgbxADistancia = New System.Windows.Forms.GroupBox
        Me.uxchkTardeAD = New System.Windows.Forms.CheckBox
        Me.uxchkMananaAD = New System.Windows.Forms.CheckBox
        Me.uxNumericUpDownHorasAD = New System.Windows.Forms.NumericUpDown
        Me.uxlblHorasAD = New System.Windows.Forms.Label
        Me.uxchkDomingoAD = New System.Windows.Forms.CheckBox
        Me.uxchkSabadoAD = New System.Windows.Forms.CheckBox
        Me.uxchkViernesAD = New System.Windows.Forms.CheckBox
        Me.uxchkJuevesAD = New System.Windows.Forms.CheckBox
        Me.uxchkMiercolesAD = New System.Windows.Forms.CheckBox
        Me.uxchkMartesAD = New System.Windows.Forms.CheckBox
        Me.uxchkLunesAD = New System.Windows.Forms.CheckBox
        Me.uxlblDiasImparticionAD = New System.Windows.Forms.Label
        Me.uxpckTardeAAD = New System.Windows.Forms.DateTimePicker
        Me.uxpckMananaAAD = New System.Windows.Forms.DateTimePicker
        Me.uxpckTardeAD = New System.Windows.Forms.DateTimePicker
        Me.uxpckMananaAD = New System.Windows.Forms.DateTimePicker
        Me.uxlblTardeAAD = New System.Windows.Forms.Label
        Me.uxlblMananaAAD = New System.Windows.Forms.Label
        Me.uxlblTardeAD = New System.Windows.Forms.Label
        Me.uxlblMananaAD = New System.Windows.Forms.Label
        Me.uxlblHorarioAD = New System.Windows.Forms.Label
        Me.uxgbxPresencial = New System.Windows.Forms.GroupBox
        Me.uxchkTardePR = New System.Windows.Forms.CheckBox
        Me.uxchkMananaPR = New System.Windows.Forms.CheckBox
        Me.uxNumericUpDownHorasPR = New System.Windows.Forms.NumericUpDown
        Me.uxlblHorasPR = New System.Windows.Forms.Label
        Me.uxchkDomingoPR = New System.Windows.Forms.CheckBox
        Me.uxchkSabadoPR = New System.Windows.Forms.CheckBox
        Me.uxchkViernesPR = New System.Windows.Forms.CheckBox
        Me.uxchkJuevesPR = New System.Windows.Forms.CheckBox
        Me.uxchkMiercolesPR = New System.Windows.Forms.CheckBox
        Me.uxchkMartesPR = New System.Windows.Forms.CheckBox
        Me.uxchkLunesPR = New System.Windows.Forms.CheckBox
        Me.uxlblDiasImparticionPR = New System.Windows.Forms.Label
        Me.uxpckTardeAPR = New System.Windows.Forms.DateTimePicker
        Me.uxpckMananaAPR = New System.Windows.Forms.DateTimePicker
        Me.uxpckTardePR = New System.Windows.Forms.DateTimePicker
        Me.uxpckMananaPR = New System.Windows.Forms.DateTimePicker
        Me.uxlblTardeAPR = New System.Windows.Forms.Label
        Me.uxlblMananaAPR = New System.Windows.Forms.Label
        Me.uxlblTardePR = New System.Windows.Forms.Label
        Me.uxlblMananaPR = New System.Windows.Forms.Label
        Me.uxlblHorarioPR = New System.Windows.Forms.Label
        Me.uxpckFechaFin = New System.Windows.Forms.DateTimePicker
        Me.uxlblFechaFin = New System.Windows.Forms.Label
        Me.uxpckFechaInicio = New System.Windows.Forms.DateTimePicker
        Me.uxlblFechaInicio = New System.Windows.Forms.Label
        Me.uxpckFechaIntroduccionCalendario = New System.Windows.Forms.DateTimePicker
        Me.uxlblFechaIntroduccionCalendario = New System.Windows.Forms.Label
        Me.uxpckFechaBonificacion = New System.Windows.Forms.DateTimePicker
        Me.uxlblFechaBonificacion = New System.Windows.Forms.Label
        Me.uxpckFechaComunicacionFTFE = New System.Windows.Forms.DateTimePicker
        Me.uxlblFechaComunicacionFTFE = New System.Windows.Forms.Label
        Me.uxtxtHorasTotales = New Recursos.TextBoxI
        Me.uxlblHorasTotales = New System.Windows.Forms.Label
        Me.uxtxtModalidad = New Recursos.TextBoxI
        Me.uxlblModalidad = New System.Windows.Forms.Label
        Me.uxtxtCodigo = New Recursos.TextBoxI
        Me.uxlblCodigo = New System.Windows.Forms.Label
        Me.uxtxtCodigoAccion = New Recursos.TextBoxI
        Me.uxlblCodigoAccion = New System.Windows.Forms.Label
        Me.uxcmbBonificacion = New System.Windows.Forms.ComboBox
        Me.uxlblBonificacion = New System.Windows.Forms.Label
        Me.uxcmbEstado = New System.Windows.Forms.ComboBox
        Me.uxlblEstado = New System.Windows.Forms.Label
        Me.uxcmbTipoProducto = New System.Windows.Forms.ComboBox
        Me.uxlblTipoProducto = New System.Windows.Forms.Label
        Me.uxcmbEntidadImpartidora = New System.Windows.Forms.ComboBox
        Me.uxlblEntidadImpartidora = New System.Windows.Forms.Label
        Me.uxcmbDelegacion = New System.Windows.Forms.ComboBox
        Me.uxlblDelegacion = New System.Windows.Forms.Label
        Me.uxcmbAccionFormativa = New System.Windows.Forms.ComboBox
        Me.uxlblAccionFormativa = New System.Windows.Forms.Label
        Me.uxcmbAgrupacion = New System.Windows.Forms.ComboBox
        Me.uxlblAgrupacion = New System.Windows.Forms.Label
        Me.uxTabPagePlataforma = New System.Windows.Forms.TabPage
        Me.uxCursosPlataformaSelf = New CompartidoFormacionEmpresarial.CursosPlataformaSelf
        Me.uxColumnIdCursoCursoPlataforma = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdCurso = New System.Windows.Forms.DataGridViewColumn
        Me.uxTabPageMateriales = New System.Windows.Forms.TabPage
        Me.uxpnlMateriales = New Recursos.PanelAsignacion
        Me.uxbtnBuscarMateriales = New System.Windows.Forms.Button
        Me.uxColumnIdCursoManualA = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdCursoA4 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdManualA = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNumeroIsbnA = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoMaterialA = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNombreA = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnActivoA = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdCursoManualD = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdCursoD5 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdManualD = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNumeroIsbnD = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoMaterialD = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNombreD = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnActivoD = New System.Windows.Forms.DataGridViewColumn
        Me.uxgbxMateriales = New System.Windows.Forms.GroupBox
        Me.uxfltNumeroMaterial = New Recursos.FiltroText
        Me.uxfltTipoManual = New Recursos.FiltroList
        Me.uxfltActivo = New Recursos.FiltroCombo
        Me.uxfltNombreMaterial = New Recursos.FiltroText
        Me.uxTabPageDocumentos = New System.Windows.Forms.TabPage
        Me.uxpnlDocumentos = New Recursos.PanelAsignacion
        Me.uxbtnBuscarDocumentos = New System.Windows.Forms.Button
        Me.uxColumnIdCursoDocumentoA = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdCursoA = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumentoA = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDocumentoA = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnDocumentoA = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnModalidadesA = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDatosA = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdCursoDocumentoD = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdCursoD = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumentoD = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDocumentoD = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnDocumentoD = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnModalidadesD = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDatosD = New System.Windows.Forms.DataGridViewColumn
        Me.uxgbxDocumentos = New System.Windows.Forms.GroupBox
        Me.uxchkTipoDocumento = New System.Windows.Forms.CheckBox
        Me.uxchkNombreDocumento = New System.Windows.Forms.CheckBox
        Me.uxtxtNombreDocumento = New Recursos.TextBoxI
        Me.uxlstTipoDocumento = New Recursos.ListBoxI
        Me.uxTabPageDocumentacion = New System.Windows.Forms.TabPage
        Me.uxpnlDocumentacion = New Recursos.PanelAsignacion
        Me.uxbtnBuscarDocumentacion = New System.Windows.Forms.Button
        Me.uxColumnIdCursoDocumentacionA = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdCursoA2 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumentacionA = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDocumentacionA = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnDocumentacionA = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnModalidadesA2 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdCursoDocumentacionD = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdCursoD2 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumentacionD = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDocumentacionD = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnDocumentacionD = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnModalidadesD2 = New System.Windows.Forms.DataGridViewColumn
        Me.uxgbxDocumentacion = New System.Windows.Forms.GroupBox
        Me.uxchkTipoDocumentacion = New System.Windows.Forms.CheckBox
        Me.uxchkNombreDocumentacion = New System.Windows.Forms.CheckBox
        Me.uxtxtNombreDocumentacion = New Recursos.TextBoxI
        Me.uxlstTipoDocumentacion = New Recursos.ListBoxI
        Me.uxTabPageDiplomas = New System.Windows.Forms.TabPage
        Me.uxpnlDiplomas = New Recursos.PanelAsignacion
        Me.uxbtnBuscarDiplomas = New System.Windows.Forms.Button
        Me.uxColumnIdCursoDocumentoA3 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdCursoA3 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumentoA3 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDocumentoA3 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnDocumentoA3 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnModalidadesA3 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDatosA3 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdCursoDocumentoD3 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdCursoD3 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumentoD3 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDocumentoD3 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnDocumentoD3 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnModalidadesD3 = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDatosD3 = New System.Windows.Forms.DataGridViewColumn
        Me.uxgbxDiplomas = New System.Windows.Forms.GroupBox
        Me.uxchkTipoDiploma = New System.Windows.Forms.CheckBox
        Me.uxchkNombreDiploma = New System.Windows.Forms.CheckBox
        Me.uxtxtNombreDiploma = New Recursos.TextBoxI
        Me.uxlstTipoDiploma = New Recursos.ListBoxI
        Me.uxTabPageInspecciones = New System.Windows.Forms.TabPage
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxErrorProviderSugerencias = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxtxtCodigoGrupoCliente = New Recursos.LabelText
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxTab.SuspendLayout()
        Me.uxTabPageDatos.SuspendLayout()
        Me.uxgbxResponsable.SuspendLayout()
        Me.uxgbxLugarImparticion.SuspendLayout()
        Me.uxgbxCalendario.SuspendLayout()
        Me.uxgbxTeleformacion.SuspendLayout()
        CType(Me.uxNumericUpDownHorasTE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbxADistancia.SuspendLayout()
        CType(Me.uxNumericUpDownHorasAD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbxPresencial.SuspendLayout()
        CType(Me.uxNumericUpDownHorasPR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxTabPagePlataforma.SuspendLayout()
        Me.uxTabPageMateriales.SuspendLayout()
        Me.uxgbxMateriales.SuspendLayout()
        Me.uxTabPageDocumentos.SuspendLayout()
        Me.uxgbxDocumentos.SuspendLayout()
        Me.uxTabPageDocumentacion.SuspendLayout()
        Me.uxgbxDocumentacion.SuspendLayout()
        Me.uxTabPageDiplomas.SuspendLayout()
        Me.uxgbxDiplomas.SuspendLayout()
        CType(Me.uxErrorProviderSugerencias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'uxbtnGuardar
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(878, 669)
        Me.uxbtnGuardar.Name = "uxbtnGuardar"
        Me.uxbtnGuardar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnGuardar.TabIndex = 1
        Me.uxbtnGuardar.Tag = "Guardar"
        Me.uxbtnGuardar.Text = "Guardar"
        Me.uxbtnGuardar.UseVisualStyleBackColor = True
        'uxbtnSalir
        Me.uxbtnSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxbtnSalir.Location = New System.Drawing.Point(944, 669)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        'uxErrorProvider
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.uxErrorProvider.ContainerControl = Me
        'uxTab
        Me.uxTab.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxTab.Controls.Add(Me.uxTabPageDatos)
        Me.uxTab.Controls.Add(Me.uxTabPagePlataforma)
        Me.uxTab.Controls.Add(Me.uxTabPageMateriales)
        Me.uxTab.Controls.Add(Me.uxTabPageDocumentos)
        Me.uxTab.Controls.Add(Me.uxTabPageDocumentacion)
        Me.uxTab.Controls.Add(Me.uxTabPageDiplomas)
        Me.uxTab.Controls.Add(Me.uxTabPageInspecciones)
        Me.uxTab.Location = New System.Drawing.Point(1, 2)
        Me.uxTab.Name = "uxTab"
        Me.uxTab.SelectedIndex = 0
        Me.uxTab.Size = New System.Drawing.Size(1017, 661)
        Me.uxTab.TabIndex = 0
        'uxTabPageDatos
        Me.uxTabPageDatos.Controls.Add(Me.uxtxtCodigoGrupoCliente)
        Me.uxTabPageDatos.Controls.Add(Me.uxcmbPersonalTecnicoGestion)
        Me.uxTabPageDatos.Controls.Add(Me.uxfndLocalidad)
        Me.uxTabPageDatos.Controls.Add(Me.uxlblConvocatoriasLatam)
        Me.uxTabPageDatos.Controls.Add(Me.uxtxtCodigoAccionCliente)
        Me.uxTabPageDatos.Controls.Add(Me.uxcmbDireccionUrlCampusValidada)
        Me.uxTabPageDatos.Controls.Add(Me.uxtxtDireccionUrlCampus)
        Me.uxTabPageDatos.Controls.Add(Me.uxgbxResponsable)
        Me.uxTabPageDatos.Controls.Add(Me.uxtxtObservaciones)
        Me.uxTabPageDatos.Controls.Add(Me.uxlblObservaciones)
        Me.uxTabPageDatos.Controls.Add(Me.uxgbxLugarImparticion)
        Me.uxTabPageDatos.Controls.Add(Me.uxgbxCalendario)
        Me.uxTabPageDatos.Controls.Add(Me.uxpckFechaBonificacion)
        Me.uxTabPageDatos.Controls.Add(Me.uxlblFechaBonificacion)
        Me.uxTabPageDatos.Controls.Add(Me.uxpckFechaComunicacionFTFE)
        Me.uxTabPageDatos.Controls.Add(Me.uxlblFechaComunicacionFTFE)
        Me.uxTabPageDatos.Controls.Add(Me.uxtxtHorasTotales)
        Me.uxTabPageDatos.Controls.Add(Me.uxlblHorasTotales)
        Me.uxTabPageDatos.Controls.Add(Me.uxtxtModalidad)
        Me.uxTabPageDatos.Controls.Add(Me.uxlblModalidad)
        Me.uxTabPageDatos.Controls.Add(Me.uxtxtCodigo)
        Me.uxTabPageDatos.Controls.Add(Me.uxlblCodigo)
        Me.uxTabPageDatos.Controls.Add(Me.uxtxtCodigoAccion)
        Me.uxTabPageDatos.Controls.Add(Me.uxlblCodigoAccion)
        Me.uxTabPageDatos.Controls.Add(Me.uxcmbBonificacion)
        Me.uxTabPageDatos.Controls.Add(Me.uxlblBonificacion)
        Me.uxTabPageDatos.Controls.Add(Me.uxcmbEstado)
        Me.uxTabPageDatos.Controls.Add(Me.uxlblEstado)
        Me.uxTabPageDatos.Controls.Add(Me.uxcmbTipoProducto)
        Me.uxTabPageDatos.Controls.Add(Me.uxlblTipoProducto)
        Me.uxTabPageDatos.Controls.Add(Me.uxcmbEntidadImpartidora)
        Me.uxTabPageDatos.Controls.Add(Me.uxlblEntidadImpartidora)
        Me.uxTabPageDatos.Controls.Add(Me.uxcmbDelegacion)
        Me.uxTabPageDatos.Controls.Add(Me.uxlblDelegacion)
        Me.uxTabPageDatos.Controls.Add(Me.uxcmbAccionFormativa)
        Me.uxTabPageDatos.Controls.Add(Me.uxlblAccionFormativa)
        Me.uxTabPageDatos.Controls.Add(Me.uxcmbAgrupacion)
        Me.uxTabPageDatos.Controls.Add(Me.uxlblAgrupacion)
        Me.uxTabPageDatos.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageDatos.Name = "uxTabPageDatos"
        Me.uxTabPageDatos.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageDatos.Size = New System.Drawing.Size(1009, 635)
        Me.uxTabPageDatos.TabIndex = 0
        Me.uxTabPageDatos.Text = "Datos"
        Me.uxTabPageDatos.UseVisualStyleBackColor = True
        'uxcmbPersonalTecnicoGestion
        Me.uxcmbPersonalTecnicoGestion.AnadirElementoSinAsignar = True
        Me.uxcmbPersonalTecnicoGestion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxcmbPersonalTecnicoGestion.AutoCargarDatos = True
        Me.uxcmbPersonalTecnicoGestion.AutoCubrir = False
        Me.uxcmbPersonalTecnicoGestion.AutoGuardar = False
        Me.uxcmbPersonalTecnicoGestion.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbPersonalTecnicoGestion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbPersonalTecnicoGestion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbPersonalTecnicoGestion.Estilo = Recursos.LabelBase.EstiloControl.NoDefinido
        Me.uxcmbPersonalTecnicoGestion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NoDefinido
        Me.uxcmbPersonalTecnicoGestion.FormularioLink = Nothing
        Me.uxcmbPersonalTecnicoGestion.Label.AutoSize = True
        Me.uxcmbPersonalTecnicoGestion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbPersonalTecnicoGestion.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbPersonalTecnicoGestion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbPersonalTecnicoGestion.Label.Name = "uxlblEtiqueta"
        Me.uxcmbPersonalTecnicoGestion.Label.Size = New System.Drawing.Size(96, 13)
        Me.uxcmbPersonalTecnicoGestion.Label.TabIndex = 0
        Me.uxcmbPersonalTecnicoGestion.Label.Text = "Técnico de gestión"
        Me.uxcmbPersonalTecnicoGestion.Location = New System.Drawing.Point(554, 437)
        Me.uxcmbPersonalTecnicoGestion.MargenPanelControles = 0
        Me.uxcmbPersonalTecnicoGestion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbPersonalTecnicoGestion.MiembroMostrar = "Nombre"
        Me.uxcmbPersonalTecnicoGestion.MiembroValor = "IdPersonal"
        Me.uxcmbPersonalTecnicoGestion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbPersonalTecnicoGestion.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Combo
        Me.uxcmbPersonalTecnicoGestion.Name = "uxcmbPersonalTecnicoGestion"
        Me.uxcmbPersonalTecnicoGestion.NombreCampo = "IdPersonalTecnicoGestion"
        Me.uxcmbPersonalTecnicoGestion.NombreParametro = "@IdPersonalTecnicoGestion"
        Me.uxcmbPersonalTecnicoGestion.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdDepartamento", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "53"))
        Me.uxcmbPersonalTecnicoGestion.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@Obsoleto", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "0"))
        Me.uxcmbPersonalTecnicoGestion.ProcSelect = "up_fx_Personal_Select"
        Me.uxcmbPersonalTecnicoGestion.Size = New System.Drawing.Size(445, 24)
        Me.uxcmbPersonalTecnicoGestion.TabIndex = 34
        Me.uxcmbPersonalTecnicoGestion.UsarComboEscribe = True
        'uxfndLocalidad
        Me.uxfndLocalidad.AnchoListBox = 0
        Me.uxfndLocalidad.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndLocalidad.AutoCargarDatos = True
        Me.uxfndLocalidad.BackColor = System.Drawing.Color.Transparent
        Me.uxfndLocalidad.BotonBuscarVisible = False
        Me.uxfndLocalidad.Buscador = True
        Me.uxfndLocalidad.Caracteres = 2
        Me.uxfndLocalidad.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.AlFocus
        Me.uxfndLocalidad.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndLocalidad.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndLocalidad.ControlEnlazado = Nothing
        Me.uxfndLocalidad.DataTable = Nothing
        Me.uxfndLocalidad.Estilo = Recursos.LabelBase.EstiloControl.NoDefinido
        Me.uxfndLocalidad.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NoDefinido
        Me.uxfndLocalidad.Habilitado = True
        Me.uxfndLocalidad.IgnorarAcentos = False
        Me.uxfndLocalidad.Label.AutoSize = True
        Me.uxfndLocalidad.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndLocalidad.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndLocalidad.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndLocalidad.Label.Name = "uxlblEtiqueta"
        Me.uxfndLocalidad.Label.Size = New System.Drawing.Size(122, 13)
        Me.uxfndLocalidad.Label.TabIndex = 0
        Me.uxfndLocalidad.Label.Text = "Localidad de expedición"
        Me.uxfndLocalidad.Location = New System.Drawing.Point(554, 249)
        Me.uxfndLocalidad.MargenPanelControles = 10
        Me.uxfndLocalidad.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndLocalidad.MiembroFiltrar = Nothing
        Me.uxfndLocalidad.MiembroMostrar = "Nombre"
        Me.uxfndLocalidad.MiembroValor = "IdLocalidad"
        Me.uxfndLocalidad.MiembroValorSecundario = Nothing
        Me.uxfndLocalidad.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndLocalidad.Name = "uxfndLocalidad"
        Me.uxfndLocalidad.NombreCampo = "IdLocalidad"
        Me.uxfndLocalidad.NombreCampoMostrar = "Localidad"
        Me.uxfndLocalidad.NombreParametro = "@IdLocalidad"
        Me.uxfndLocalidad.NombreParametroFiltrado = "@Nombre"
        Me.uxfndLocalidad.ProcSelect = "up_Localidades_Select"
        Me.uxfndLocalidad.Size = New System.Drawing.Size(425, 24)
        Me.uxfndLocalidad.TabIndex = 5
        Me.uxfndLocalidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndLocalidad.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        'uxlblConvocatoriasLatam
        Me.uxlblConvocatoriasLatam.BackColor = System.Drawing.SystemColors.Info
        Me.uxlblConvocatoriasLatam.Location = New System.Drawing.Point(277, 236)
        Me.uxlblConvocatoriasLatam.Name = "uxlblConvocatoriasLatam"
        Me.uxlblConvocatoriasLatam.Size = New System.Drawing.Size(185, 49)
        Me.uxlblConvocatoriasLatam.TabIndex = 27
        Me.uxlblConvocatoriasLatam.Text = "Convocatorias Latam"
        Me.uxlblConvocatoriasLatam.Visible = False
        'uxtxtCodigoAccionCliente
        Me.uxtxtCodigoAccionCliente.AutoCubrir = False
        Me.uxtxtCodigoAccionCliente.AutoGuardar = False
        Me.uxtxtCodigoAccionCliente.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoAccionCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCodigoAccionCliente.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCodigoAccionCliente.Estilo = Recursos.LabelBase.EstiloControl.NoDefinido
        Me.uxtxtCodigoAccionCliente.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NoDefinido
        Me.uxtxtCodigoAccionCliente.Formato = Nothing
        Me.uxtxtCodigoAccionCliente.Label.AutoSize = True
        Me.uxtxtCodigoAccionCliente.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoAccionCliente.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxtxtCodigoAccionCliente.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCodigoAccionCliente.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCodigoAccionCliente.Label.Size = New System.Drawing.Size(69, 13)
        Me.uxtxtCodigoAccionCliente.Label.TabIndex = 0
        Me.uxtxtCodigoAccionCliente.Label.Text = "Cód. acc. cli."
        Me.uxtxtCodigoAccionCliente.Location = New System.Drawing.Point(374, 112)
        Me.uxtxtCodigoAccionCliente.MargenPanelControles = -40
        Me.uxtxtCodigoAccionCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCodigoAccionCliente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCodigoAccionCliente.Name = "uxtxtCodigoAccionCliente"
        Me.uxtxtCodigoAccionCliente.NombreCampo = "CodigoAccionCliente"
        Me.uxtxtCodigoAccionCliente.NombreParametro = "@CodigoAccionCliente"
        Me.uxtxtCodigoAccionCliente.Size = New System.Drawing.Size(169, 24)
        Me.uxtxtCodigoAccionCliente.TabIndex = 14
        Me.uxtxtCodigoAccionCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtCodigoAccionCliente.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        'uxcmbDireccionUrlCampusValidada
        Me.uxcmbDireccionUrlCampusValidada.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbDireccionUrlCampusValidada.CargarConSiNo = True
        Me.uxcmbDireccionUrlCampusValidada.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbDireccionUrlCampusValidada.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbDireccionUrlCampusValidada.Estilo = Recursos.LabelBase.EstiloControl.NoDefinido
        Me.uxcmbDireccionUrlCampusValidada.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NoDefinido
        Me.uxcmbDireccionUrlCampusValidada.FormularioLink = Nothing
        Me.uxcmbDireccionUrlCampusValidada.Label.AutoSize = True
        Me.uxcmbDireccionUrlCampusValidada.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbDireccionUrlCampusValidada.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbDireccionUrlCampusValidada.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbDireccionUrlCampusValidada.Label.Name = "uxlblEtiqueta"
        Me.uxcmbDireccionUrlCampusValidada.Label.Size = New System.Drawing.Size(47, 13)
        Me.uxcmbDireccionUrlCampusValidada.Label.TabIndex = 0
        Me.uxcmbDireccionUrlCampusValidada.Label.Text = "Validada"
        Me.uxcmbDireccionUrlCampusValidada.Location = New System.Drawing.Point(898, 412)
        Me.uxcmbDireccionUrlCampusValidada.MargenPanelControles = -60
        Me.uxcmbDireccionUrlCampusValidada.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbDireccionUrlCampusValidada.MiembroMostrar = Nothing
        Me.uxcmbDireccionUrlCampusValidada.MiembroValor = Nothing
        Me.uxcmbDireccionUrlCampusValidada.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbDireccionUrlCampusValidada.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Combo
        Me.uxcmbDireccionUrlCampusValidada.Name = "uxcmbDireccionUrlCampusValidada"
        Me.uxcmbDireccionUrlCampusValidada.NombreCampo = "DireccionUrlCampusValidada"
        Me.uxcmbDireccionUrlCampusValidada.NombreParametro = "@DireccionUrlCampusValidada"
        Me.uxcmbDireccionUrlCampusValidada.ProcSelect = Nothing
        Me.uxcmbDireccionUrlCampusValidada.Size = New System.Drawing.Size(101, 24)
        Me.uxcmbDireccionUrlCampusValidada.TabIndex = 32
        'uxtxtDireccionUrlCampus
        Me.uxtxtDireccionUrlCampus.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtDireccionUrlCampus.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtDireccionUrlCampus.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtDireccionUrlCampus.Estilo = Recursos.LabelBase.EstiloControl.NoDefinido
        Me.uxtxtDireccionUrlCampus.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NoDefinido
        Me.uxtxtDireccionUrlCampus.Formato = Nothing
        Me.uxtxtDireccionUrlCampus.Label.AutoSize = True
        Me.uxtxtDireccionUrlCampus.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtDireccionUrlCampus.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxtxtDireccionUrlCampus.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtDireccionUrlCampus.Label.Name = "uxlblEtiqueta"
        Me.uxtxtDireccionUrlCampus.Label.Size = New System.Drawing.Size(65, 13)
        Me.uxtxtDireccionUrlCampus.Label.TabIndex = 0
        Me.uxtxtDireccionUrlCampus.Label.Text = "URL campus"
        Me.uxtxtDireccionUrlCampus.Location = New System.Drawing.Point(554, 412)
        Me.uxtxtDireccionUrlCampus.MargenPanelControles = -40
        Me.uxtxtDireccionUrlCampus.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtDireccionUrlCampus.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtDireccionUrlCampus.Name = "uxtxtDireccionUrlCampus"
        Me.uxtxtDireccionUrlCampus.NombreCampo = "DireccionUrlCampus"
        Me.uxtxtDireccionUrlCampus.NombreParametro = "@DireccionUrlCampus"
        Me.uxtxtDireccionUrlCampus.Size = New System.Drawing.Size(333, 24)
        Me.uxtxtDireccionUrlCampus.TabIndex = 31
        Me.uxtxtDireccionUrlCampus.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtDireccionUrlCampus.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        'uxgbxResponsable
        Me.uxgbxResponsable.Controls.Add(Me.uxtxtSegundoApellidoResponsable)
        Me.uxgbxResponsable.Controls.Add(Me.uxtxtPrimerApellidoResponsable)
        Me.uxgbxResponsable.Controls.Add(Me.uxtxtTelefonoContacto)
        Me.uxgbxResponsable.Controls.Add(Me.uxtxtNombreResponsable)
        Me.uxgbxResponsable.Location = New System.Drawing.Point(554, 277)
        Me.uxgbxResponsable.Name = "uxgbxResponsable"
        Me.uxgbxResponsable.Size = New System.Drawing.Size(445, 127)
        Me.uxgbxResponsable.TabIndex = 30
        Me.uxgbxResponsable.TabStop = False
        Me.uxgbxResponsable.Text = "Responsable"
        'uxtxtSegundoApellidoResponsable
        Me.uxtxtSegundoApellidoResponsable.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtSegundoApellidoResponsable.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtSegundoApellidoResponsable.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtSegundoApellidoResponsable.Estilo = Recursos.LabelBase.EstiloControl.NoDefinido
        Me.uxtxtSegundoApellidoResponsable.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NoDefinido
        Me.uxtxtSegundoApellidoResponsable.Formato = Nothing
        Me.uxtxtSegundoApellidoResponsable.Label.AutoSize = True
        Me.uxtxtSegundoApellidoResponsable.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtSegundoApellidoResponsable.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtSegundoApellidoResponsable.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtSegundoApellidoResponsable.Label.Name = "uxlblEtiqueta"
        Me.uxtxtSegundoApellidoResponsable.Label.Size = New System.Drawing.Size(89, 13)
        Me.uxtxtSegundoApellidoResponsable.Label.TabIndex = 0
        Me.uxtxtSegundoApellidoResponsable.Label.Text = "Segundo apellido"
        Me.uxtxtSegundoApellidoResponsable.Location = New System.Drawing.Point(73, 72)
        Me.uxtxtSegundoApellidoResponsable.MargenPanelControles = -25
        Me.uxtxtSegundoApellidoResponsable.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtSegundoApellidoResponsable.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtSegundoApellidoResponsable.Name = "uxtxtSegundoApellidoResponsable"
        Me.uxtxtSegundoApellidoResponsable.NombreCampo = "SegundoApellidoResponsable"
        Me.uxtxtSegundoApellidoResponsable.NombreParametro = "@SegundoApellidoResponsable"
        Me.uxtxtSegundoApellidoResponsable.Size = New System.Drawing.Size(292, 24)
        Me.uxtxtSegundoApellidoResponsable.TabIndex = 2
        Me.uxtxtSegundoApellidoResponsable.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtSegundoApellidoResponsable.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        'uxtxtPrimerApellidoResponsable
        Me.uxtxtPrimerApellidoResponsable.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtPrimerApellidoResponsable.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtPrimerApellidoResponsable.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtPrimerApellidoResponsable.Estilo = Recursos.LabelBase.EstiloControl.NoDefinido
        Me.uxtxtPrimerApellidoResponsable.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NoDefinido
        Me.uxtxtPrimerApellidoResponsable.Formato = Nothing
        Me.uxtxtPrimerApellidoResponsable.Label.AutoSize = True
        Me.uxtxtPrimerApellidoResponsable.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtPrimerApellidoResponsable.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtPrimerApellidoResponsable.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtPrimerApellidoResponsable.Label.Name = "uxlblEtiqueta"
        Me.uxtxtPrimerApellidoResponsable.Label.Size = New System.Drawing.Size(75, 13)
        Me.uxtxtPrimerApellidoResponsable.Label.TabIndex = 0
        Me.uxtxtPrimerApellidoResponsable.Label.Text = "Primer apellido"
        Me.uxtxtPrimerApellidoResponsable.Location = New System.Drawing.Point(73, 48)
        Me.uxtxtPrimerApellidoResponsable.MargenPanelControles = -25
        Me.uxtxtPrimerApellidoResponsable.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtPrimerApellidoResponsable.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtPrimerApellidoResponsable.Name = "uxtxtPrimerApellidoResponsable"
        Me.uxtxtPrimerApellidoResponsable.NombreCampo = "PrimerApellidoResponsable"
        Me.uxtxtPrimerApellidoResponsable.NombreParametro = "@PrimerApellidoResponsable"
        Me.uxtxtPrimerApellidoResponsable.Size = New System.Drawing.Size(292, 24)
        Me.uxtxtPrimerApellidoResponsable.TabIndex = 1
        Me.uxtxtPrimerApellidoResponsable.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtPrimerApellidoResponsable.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        'uxtxtTelefonoContacto
        Me.uxtxtTelefonoContacto.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTelefonoContacto.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtTelefonoContacto.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtTelefonoContacto.Estilo = Recursos.LabelBase.EstiloControl.NoDefinido
        Me.uxtxtTelefonoContacto.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NoDefinido
        Me.uxtxtTelefonoContacto.Formato = Nothing
        Me.uxtxtTelefonoContacto.Label.AutoSize = True
        Me.uxtxtTelefonoContacto.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTelefonoContacto.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtTelefonoContacto.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtTelefonoContacto.Label.Name = "uxlblEtiqueta"
        Me.uxtxtTelefonoContacto.Label.Size = New System.Drawing.Size(70, 13)
        Me.uxtxtTelefonoContacto.Label.TabIndex = 0
        Me.uxtxtTelefonoContacto.Label.Text = "Tel. contacto"
        Me.uxtxtTelefonoContacto.Location = New System.Drawing.Point(73, 96)
        Me.uxtxtTelefonoContacto.MargenPanelControles = -25
        Me.uxtxtTelefonoContacto.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtTelefonoContacto.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtTelefonoContacto.Name = "uxtxtTelefonoContacto"
        Me.uxtxtTelefonoContacto.NombreCampo = "TelefonoContacto"
        Me.uxtxtTelefonoContacto.NombreParametro = "@TelefonoContacto"
        Me.uxtxtTelefonoContacto.Size = New System.Drawing.Size(292, 24)
        Me.uxtxtTelefonoContacto.TabIndex = 3
        Me.uxtxtTelefonoContacto.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtTelefonoContacto.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        'uxtxtNombreResponsable
        Me.uxtxtNombreResponsable.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombreResponsable.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtNombreResponsable.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtNombreResponsable.Estilo = Recursos.LabelBase.EstiloControl.NoDefinido
        Me.uxtxtNombreResponsable.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NoDefinido
        Me.uxtxtNombreResponsable.Formato = Nothing
        Me.uxtxtNombreResponsable.Label.AutoSize = True
        Me.uxtxtNombreResponsable.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombreResponsable.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtNombreResponsable.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtNombreResponsable.Label.Name = "uxlblEtiqueta"
        Me.uxtxtNombreResponsable.Label.Size = New System.Drawing.Size(44, 13)
        Me.uxtxtNombreResponsable.Label.TabIndex = 0
        Me.uxtxtNombreResponsable.Label.Text = "Nombre"
        Me.uxtxtNombreResponsable.Location = New System.Drawing.Point(73, 24)
        Me.uxtxtNombreResponsable.MargenPanelControles = -25
        Me.uxtxtNombreResponsable.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtNombreResponsable.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtNombreResponsable.Name = "uxtxtNombreResponsable"
        Me.uxtxtNombreResponsable.NombreCampo = "NombreResponsable"
        Me.uxtxtNombreResponsable.NombreParametro = "@NombreResponsable"
        Me.uxtxtNombreResponsable.Size = New System.Drawing.Size(292, 24)
        Me.uxtxtNombreResponsable.TabIndex = 0
        Me.uxtxtNombreResponsable.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtNombreResponsable.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        'uxtxtObservaciones
        Me.uxtxtObservaciones.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtObservaciones.Location = New System.Drawing.Point(554, 483)
        Me.uxtxtObservaciones.Multiline = True
        Me.uxtxtObservaciones.Name = "uxtxtObservaciones"
        Me.uxtxtObservaciones.Size = New System.Drawing.Size(445, 127)
        Me.uxtxtObservaciones.TabIndex = 32
        'uxlblObservaciones
        Me.uxlblObservaciones.AutoSize = True
        Me.uxlblObservaciones.Location = New System.Drawing.Point(553, 467)
        Me.uxlblObservaciones.Name = "uxlblObservaciones"
        Me.uxlblObservaciones.Size = New System.Drawing.Size(78, 13)
        Me.uxlblObservaciones.TabIndex = 33
        Me.uxlblObservaciones.Text = "Observaciones"
        'uxgbxLugarImparticion
        Me.uxgbxLugarImparticion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxLugarImparticion.Controls.Add(Me.uxtxtTelefonoLugarImparticion)
        Me.uxgbxLugarImparticion.Controls.Add(Me.uxtxtNombreLugarImparticion)
        Me.uxgbxLugarImparticion.Controls.Add(Me.uxcmbLugarImparticion)
        Me.uxgbxLugarImparticion.Controls.Add(Me.uxpnlDocumentoLugarImparticion)
        Me.uxgbxLugarImparticion.Controls.Add(Me.uxpnlDireccionLugarImparticion)
        Me.uxgbxLugarImparticion.Location = New System.Drawing.Point(554, 12)
        Me.uxgbxLugarImparticion.Name = "uxgbxLugarImparticion"
        Me.uxgbxLugarImparticion.Size = New System.Drawing.Size(445, 231)
        Me.uxgbxLugarImparticion.TabIndex = 29
        Me.uxgbxLugarImparticion.TabStop = False
        Me.uxgbxLugarImparticion.Text = "Lugar de impartición"
        'uxtxtTelefonoLugarImparticion
        Me.uxtxtTelefonoLugarImparticion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtTelefonoLugarImparticion.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTelefonoLugarImparticion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtTelefonoLugarImparticion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtTelefonoLugarImparticion.Enabled = False
        Me.uxtxtTelefonoLugarImparticion.Estilo = Recursos.LabelBase.EstiloControl.NoDefinido
        Me.uxtxtTelefonoLugarImparticion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NoDefinido
        Me.uxtxtTelefonoLugarImparticion.Formato = Nothing
        Me.uxtxtTelefonoLugarImparticion.Label.AutoSize = True
        Me.uxtxtTelefonoLugarImparticion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTelefonoLugarImparticion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtTelefonoLugarImparticion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtTelefonoLugarImparticion.Label.Name = "uxlblEtiqueta"
        Me.uxtxtTelefonoLugarImparticion.Label.Size = New System.Drawing.Size(49, 13)
        Me.uxtxtTelefonoLugarImparticion.Label.TabIndex = 0
        Me.uxtxtTelefonoLugarImparticion.Label.Text = "Teléfono"
        Me.uxtxtTelefonoLugarImparticion.Location = New System.Drawing.Point(13, 202)
        Me.uxtxtTelefonoLugarImparticion.MargenPanelControles = -49
        Me.uxtxtTelefonoLugarImparticion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtTelefonoLugarImparticion.MaxLength = 20
        Me.uxtxtTelefonoLugarImparticion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtTelefonoLugarImparticion.Name = "uxtxtTelefonoLugarImparticion"
        Me.uxtxtTelefonoLugarImparticion.NombreCampo = Nothing
        Me.uxtxtTelefonoLugarImparticion.NombreParametro = Nothing
        Me.uxtxtTelefonoLugarImparticion.Size = New System.Drawing.Size(412, 24)
        Me.uxtxtTelefonoLugarImparticion.TabIndex = 4
        Me.uxtxtTelefonoLugarImparticion.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtTelefonoLugarImparticion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        'uxtxtNombreLugarImparticion
        Me.uxtxtNombreLugarImparticion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtNombreLugarImparticion.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombreLugarImparticion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtNombreLugarImparticion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtNombreLugarImparticion.Enabled = False
        Me.uxtxtNombreLugarImparticion.Estilo = Recursos.LabelBase.EstiloControl.NoDefinido
        Me.uxtxtNombreLugarImparticion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NoDefinido
        Me.uxtxtNombreLugarImparticion.Formato = Nothing
        Me.uxtxtNombreLugarImparticion.Label.AutoSize = True
        Me.uxtxtNombreLugarImparticion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombreLugarImparticion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtNombreLugarImparticion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtNombreLugarImparticion.Label.Name = "uxlblEtiqueta"
        Me.uxtxtNombreLugarImparticion.Label.Size = New System.Drawing.Size(44, 13)
        Me.uxtxtNombreLugarImparticion.Label.TabIndex = 0
        Me.uxtxtNombreLugarImparticion.Label.Text = "Nombre"
        Me.uxtxtNombreLugarImparticion.Location = New System.Drawing.Point(13, 84)
        Me.uxtxtNombreLugarImparticion.MargenPanelControles = -49
        Me.uxtxtNombreLugarImparticion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtNombreLugarImparticion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtNombreLugarImparticion.Name = "uxtxtNombreLugarImparticion"
        Me.uxtxtNombreLugarImparticion.NombreCampo = Nothing
        Me.uxtxtNombreLugarImparticion.NombreParametro = Nothing
        Me.uxtxtNombreLugarImparticion.Size = New System.Drawing.Size(412, 24)
        Me.uxtxtNombreLugarImparticion.TabIndex = 2
        Me.uxtxtNombreLugarImparticion.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtNombreLugarImparticion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        'uxcmbLugarImparticion
        Me.uxcmbLugarImparticion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbLugarImparticion.AutoCargarDatos = True
        Me.uxcmbLugarImparticion.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbLugarImparticion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbLugarImparticion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbLugarImparticion.Estilo = Recursos.LabelBase.EstiloControl.Buscador
        Me.uxcmbLugarImparticion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NoDefinido
        Me.uxcmbLugarImparticion.FormularioLink = Nothing
        Me.uxcmbLugarImparticion.Label.AutoSize = True
        Me.uxcmbLugarImparticion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbLugarImparticion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbLugarImparticion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbLugarImparticion.Label.Name = "uxlblEtiqueta"
        Me.uxcmbLugarImparticion.Label.Size = New System.Drawing.Size(28, 13)
        Me.uxcmbLugarImparticion.Label.TabIndex = 0
        Me.uxcmbLugarImparticion.Label.Text = "Tipo"
        Me.uxcmbLugarImparticion.Location = New System.Drawing.Point(10, 15)
        Me.uxcmbLugarImparticion.MargenPanelControles = 0
        Me.uxcmbLugarImparticion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbLugarImparticion.MiembroMostrar = "Nombre"
        Me.uxcmbLugarImparticion.MiembroValor = "IdTipo"
        Me.uxcmbLugarImparticion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbLugarImparticion.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Combo
        Me.uxcmbLugarImparticion.Name = "uxcmbLugarImparticion"
        Me.uxcmbLugarImparticion.NombreCampo = Nothing
        Me.uxcmbLugarImparticion.NombreParametro = Nothing
        Me.uxcmbLugarImparticion.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "49"))
        Me.uxcmbLugarImparticion.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbLugarImparticion.Size = New System.Drawing.Size(415, 38)
        Me.uxcmbLugarImparticion.TabIndex = 0
        'uxpnlDocumentoLugarImparticion
        Me.uxpnlDocumentoLugarImparticion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlDocumentoLugarImparticion.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlDocumentoLugarImparticion.Enabled = False
        Me.uxpnlDocumentoLugarImparticion.IdPaisActual = -1
        Me.uxpnlDocumentoLugarImparticion.IdPaisEspana = 0
        Me.uxpnlDocumentoLugarImparticion.IdTipoCif = 10
        Me.uxpnlDocumentoLugarImparticion.IdTipoDni = 9
        Me.uxpnlDocumentoLugarImparticion.IdTipoNie = 0
        Me.uxpnlDocumentoLugarImparticion.IdTipoOtros = 0
        Me.uxpnlDocumentoLugarImparticion.IdTipoPasaporte = 0
        Me.uxpnlDocumentoLugarImparticion.IdTipoSinAsignar = 0
        Me.uxpnlDocumentoLugarImparticion.Location = New System.Drawing.Point(13, 60)
        Me.uxpnlDocumentoLugarImparticion.MostrarNie = False
        Me.uxpnlDocumentoLugarImparticion.MostrarPasaporte = False
        Me.uxpnlDocumentoLugarImparticion.Name = "uxpnlDocumentoLugarImparticion"
        Me.uxpnlDocumentoLugarImparticion.Size = New System.Drawing.Size(412, 22)
        Me.uxpnlDocumentoLugarImparticion.TabIndex = 1
        Me.uxpnlDocumentoLugarImparticion.TipoPersona = Recursos.PanelDocumento.TipoPersonaDocumento.Juridica
        'uxpnlDireccionLugarImparticion
        Me.uxpnlDireccionLugarImparticion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlDireccionLugarImparticion.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlDireccionLugarImparticion.CambiarColorEnFoco = False
        Me.uxpnlDireccionLugarImparticion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpnlDireccionLugarImparticion.Enabled = False
        Me.uxpnlDireccionLugarImparticion.IdPaisEspana = 60
        Me.uxpnlDireccionLugarImparticion.Location = New System.Drawing.Point(13, 108)
        Me.uxpnlDireccionLugarImparticion.MargenPanelControles = -49
        Me.uxpnlDireccionLugarImparticion.MiembroMostrarPaises = "Nombre"
        Me.uxpnlDireccionLugarImparticion.MiembroMostrarProvincias = "NombrePro"
        Me.uxpnlDireccionLugarImparticion.MiembroValorPaises = "IdPais"
        Me.uxpnlDireccionLugarImparticion.MiembroValorProvincias = "IdProvincia"
        Me.uxpnlDireccionLugarImparticion.MostrarLongitudLatitud = False
        Me.uxpnlDireccionLugarImparticion.Name = "uxpnlDireccionLugarImparticion"
        Me.uxpnlDireccionLugarImparticion.ProcedimientoPaises = "up_fx_Paises_Select"
        Me.uxpnlDireccionLugarImparticion.ProcedimientoProvincias = "up_fx_Provincias_Select"
        Me.uxpnlDireccionLugarImparticion.Size = New System.Drawing.Size(412, 94)
        Me.uxpnlDireccionLugarImparticion.TabIndex = 3
        'uxgbxCalendario
        Me.uxgbxCalendario.Controls.Add(Me.uxgbxTeleformacion)
        Me.uxgbxCalendario.Controls.Add(Me.uxgbxADistancia)
        Me.uxgbxCalendario.Controls.Add(Me.uxgbxPresencial)
        Me.uxgbxCalendario.Controls.Add(Me.uxpckFechaFin)
        Me.uxgbxCalendario.Controls.Add(Me.uxlblFechaFin)
        Me.uxgbxCalendario.Controls.Add(Me.uxpckFechaInicio)
        Me.uxgbxCalendario.Controls.Add(Me.uxlblFechaInicio)
        Me.uxgbxCalendario.Controls.Add(Me.uxpckFechaIntroduccionCalendario)
        Me.uxgbxCalendario.Controls.Add(Me.uxlblFechaIntroduccionCalendario)
        Me.uxgbxCalendario.Location = New System.Drawing.Point(16, 269)
        Me.uxgbxCalendario.Name = "uxgbxCalendario"
        Me.uxgbxCalendario.Size = New System.Drawing.Size(527, 341)
        Me.uxgbxCalendario.TabIndex = 28
        Me.uxgbxCalendario.TabStop = False
        Me.uxgbxCalendario.Text = "Calendario"
        'uxgbxTeleformacion
        Me.uxgbxTeleformacion.Controls.Add(Me.uxchkTardeTE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxchkMananaTE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxNumericUpDownHorasTE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxlblHorasTE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxchkDomingoTE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxchkSabadoTE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxchkViernesTE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxchkJuevesTE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxchkMiercolesTE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxchkMartesTE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxchkLunesTE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxlblDiasImparticionTE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxpckTardeATE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxpckMananaATE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxpckTardeTE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxpckMananaTE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxlblTardeATE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxlblMananaATE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxlblTardeTE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxlblMananaTE)
        Me.uxgbxTeleformacion.Controls.Add(Me.uxlblHorarioTE)
        Me.uxgbxTeleformacion.Location = New System.Drawing.Point(14, 234)
        Me.uxgbxTeleformacion.Name = "uxgbxTeleformacion"
        Me.uxgbxTeleformacion.Size = New System.Drawing.Size(499, 83)
        Me.uxgbxTeleformacion.TabIndex = 8
        Me.uxgbxTeleformacion.TabStop = False
        Me.uxgbxTeleformacion.Text = "Teleformación"
        Me.uxgbxTeleformacion.Visible = False
        'uxchkTardeTE
        Me.uxchkTardeTE.AutoSize = True
        Me.uxchkTardeTE.Location = New System.Drawing.Point(75, 61)
        Me.uxchkTardeTE.Name = "uxchkTardeTE"
        Me.uxchkTardeTE.Size = New System.Drawing.Size(15, 14)
        Me.uxchkTardeTE.TabIndex = 7
        Me.uxchkTardeTE.UseVisualStyleBackColor = True
        'uxchkMananaTE
        Me.uxchkMananaTE.AutoSize = True
        Me.uxchkMananaTE.Location = New System.Drawing.Point(75, 38)
        Me.uxchkMananaTE.Name = "uxchkMananaTE"
        Me.uxchkMananaTE.Size = New System.Drawing.Size(15, 14)
        Me.uxchkMananaTE.TabIndex = 2
        Me.uxchkMananaTE.UseVisualStyleBackColor = True
        'uxNumericUpDownHorasTE
        Me.uxNumericUpDownHorasTE.Location = New System.Drawing.Point(420, 32)
        Me.uxNumericUpDownHorasTE.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.uxNumericUpDownHorasTE.Name = "uxNumericUpDownHorasTE"
        Me.uxNumericUpDownHorasTE.Size = New System.Drawing.Size(61, 21)
        Me.uxNumericUpDownHorasTE.TabIndex = 20
        Me.uxNumericUpDownHorasTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'uxlblHorasTE
        Me.uxlblHorasTE.AutoSize = True
        Me.uxlblHorasTE.Location = New System.Drawing.Point(417, 16)
        Me.uxlblHorasTE.Name = "uxlblHorasTE"
        Me.uxlblHorasTE.Size = New System.Drawing.Size(35, 13)
        Me.uxlblHorasTE.TabIndex = 19
        Me.uxlblHorasTE.Text = "Horas"
        'uxchkDomingoTE
        Me.uxchkDomingoTE.AutoSize = True
        Me.uxchkDomingoTE.Location = New System.Drawing.Point(266, 59)
        Me.uxchkDomingoTE.Name = "uxchkDomingoTE"
        Me.uxchkDomingoTE.Size = New System.Drawing.Size(39, 17)
        Me.uxchkDomingoTE.TabIndex = 18
        Me.uxchkDomingoTE.Text = "Do"
        Me.uxchkDomingoTE.UseVisualStyleBackColor = True
        'uxchkSabadoTE
        Me.uxchkSabadoTE.AutoSize = True
        Me.uxchkSabadoTE.Location = New System.Drawing.Point(229, 59)
        Me.uxchkSabadoTE.Name = "uxchkSabadoTE"
        Me.uxchkSabadoTE.Size = New System.Drawing.Size(38, 17)
        Me.uxchkSabadoTE.TabIndex = 17
        Me.uxchkSabadoTE.Text = "Sa"
        Me.uxchkSabadoTE.UseVisualStyleBackColor = True
        'uxchkViernesTE
        Me.uxchkViernesTE.AutoSize = True
        Me.uxchkViernesTE.Location = New System.Drawing.Point(379, 36)
        Me.uxchkViernesTE.Name = "uxchkViernesTE"
        Me.uxchkViernesTE.Size = New System.Drawing.Size(34, 17)
        Me.uxchkViernesTE.TabIndex = 16
        Me.uxchkViernesTE.Text = "Vi"
        Me.uxchkViernesTE.UseVisualStyleBackColor = True
        'uxchkJuevesTE
        Me.uxchkJuevesTE.AutoSize = True
        Me.uxchkJuevesTE.Location = New System.Drawing.Point(342, 36)
        Me.uxchkJuevesTE.Name = "uxchkJuevesTE"
        Me.uxchkJuevesTE.Size = New System.Drawing.Size(37, 17)
        Me.uxchkJuevesTE.TabIndex = 15
        Me.uxchkJuevesTE.Text = "Ju"
        Me.uxchkJuevesTE.UseVisualStyleBackColor = True
        'uxchkMiercolesTE
        Me.uxchkMiercolesTE.AutoSize = True
        Me.uxchkMiercolesTE.Location = New System.Drawing.Point(306, 36)
        Me.uxchkMiercolesTE.Name = "uxchkMiercolesTE"
        Me.uxchkMiercolesTE.Size = New System.Drawing.Size(36, 17)
        Me.uxchkMiercolesTE.TabIndex = 14
        Me.uxchkMiercolesTE.Text = "Mi"
        Me.uxchkMiercolesTE.UseVisualStyleBackColor = True
        'uxchkMartesTE
        Me.uxchkMartesTE.AutoSize = True
        Me.uxchkMartesTE.Location = New System.Drawing.Point(266, 36)
        Me.uxchkMartesTE.Name = "uxchkMartesTE"
        Me.uxchkMartesTE.Size = New System.Drawing.Size(40, 17)
        Me.uxchkMartesTE.TabIndex = 13
        Me.uxchkMartesTE.Text = "Ma"
        Me.uxchkMartesTE.UseVisualStyleBackColor = True
        'uxchkLunesTE
        Me.uxchkLunesTE.AutoSize = True
        Me.uxchkLunesTE.Location = New System.Drawing.Point(229, 36)
        Me.uxchkLunesTE.Name = "uxchkLunesTE"
        Me.uxchkLunesTE.Size = New System.Drawing.Size(37, 17)
        Me.uxchkLunesTE.TabIndex = 12
        Me.uxchkLunesTE.Text = "Lu"
        Me.uxchkLunesTE.UseVisualStyleBackColor = True
        'uxlblDiasImparticionTE
        Me.uxlblDiasImparticionTE.AutoSize = True
        Me.uxlblDiasImparticionTE.Location = New System.Drawing.Point(226, 16)
        Me.uxlblDiasImparticionTE.Name = "uxlblDiasImparticionTE"
        Me.uxlblDiasImparticionTE.Size = New System.Drawing.Size(96, 13)
        Me.uxlblDiasImparticionTE.TabIndex = 11
        Me.uxlblDiasImparticionTE.Text = "Días de impartición"
        'uxpckTardeATE
        Me.uxpckTardeATE.CustomFormat = "HH:mm"
        Me.uxpckTardeATE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.uxpckTardeATE.Location = New System.Drawing.Point(157, 57)
        Me.uxpckTardeATE.Name = "uxpckTardeATE"
        Me.uxpckTardeATE.ShowUpDown = True
        Me.uxpckTardeATE.Size = New System.Drawing.Size(53, 21)
        Me.uxpckTardeATE.TabIndex = 10
        Me.uxpckTardeATE.Visible = False
        'uxpckMananaATE
        Me.uxpckMananaATE.CustomFormat = "HH:mm"
        Me.uxpckMananaATE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.uxpckMananaATE.Location = New System.Drawing.Point(157, 34)
        Me.uxpckMananaATE.Name = "uxpckMananaATE"
        Me.uxpckMananaATE.ShowUpDown = True
        Me.uxpckMananaATE.Size = New System.Drawing.Size(53, 21)
        Me.uxpckMananaATE.TabIndex = 5
        Me.uxpckMananaATE.Visible = False
        'uxpckTardeTE
        Me.uxpckTardeTE.CustomFormat = "HH:mm"
        Me.uxpckTardeTE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.uxpckTardeTE.Location = New System.Drawing.Point(92, 57)
        Me.uxpckTardeTE.Name = "uxpckTardeTE"
        Me.uxpckTardeTE.ShowUpDown = True
        Me.uxpckTardeTE.Size = New System.Drawing.Size(52, 21)
        Me.uxpckTardeTE.TabIndex = 8
        Me.uxpckTardeTE.Visible = False
        'uxpckMananaTE
        Me.uxpckMananaTE.CustomFormat = "HH:mm"
        Me.uxpckMananaTE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.uxpckMananaTE.Location = New System.Drawing.Point(92, 34)
        Me.uxpckMananaTE.Name = "uxpckMananaTE"
        Me.uxpckMananaTE.ShowUpDown = True
        Me.uxpckMananaTE.Size = New System.Drawing.Size(52, 21)
        Me.uxpckMananaTE.TabIndex = 3
        Me.uxpckMananaTE.Visible = False
        'uxlblTardeATE
        Me.uxlblTardeATE.AutoSize = True
        Me.uxlblTardeATE.Location = New System.Drawing.Point(144, 61)
        Me.uxlblTardeATE.Name = "uxlblTardeATE"
        Me.uxlblTardeATE.Size = New System.Drawing.Size(13, 13)
        Me.uxlblTardeATE.TabIndex = 9
        Me.uxlblTardeATE.Text = "a"
        Me.uxlblTardeATE.Visible = False
        'uxlblMananaATE
        Me.uxlblMananaATE.AutoSize = True
        Me.uxlblMananaATE.Location = New System.Drawing.Point(144, 38)
        Me.uxlblMananaATE.Name = "uxlblMananaATE"
        Me.uxlblMananaATE.Size = New System.Drawing.Size(13, 13)
        Me.uxlblMananaATE.TabIndex = 4
        Me.uxlblMananaATE.Text = "a"
        Me.uxlblMananaATE.Visible = False
        'uxlblTardeTE
        Me.uxlblTardeTE.AutoSize = True
        Me.uxlblTardeTE.Location = New System.Drawing.Point(20, 61)
        Me.uxlblTardeTE.Name = "uxlblTardeTE"
        Me.uxlblTardeTE.Size = New System.Drawing.Size(35, 13)
        Me.uxlblTardeTE.TabIndex = 6
        Me.uxlblTardeTE.Text = "Tarde"
        'uxlblMananaTE
        Me.uxlblMananaTE.AutoSize = True
        Me.uxlblMananaTE.Location = New System.Drawing.Point(20, 38)
        Me.uxlblMananaTE.Name = "uxlblMananaTE"
        Me.uxlblMananaTE.Size = New System.Drawing.Size(45, 13)
        Me.uxlblMananaTE.TabIndex = 1
        Me.uxlblMananaTE.Text = "Mañana"
        'uxlblHorarioTE
        Me.uxlblHorarioTE.AutoSize = True
        Me.uxlblHorarioTE.Location = New System.Drawing.Point(20, 16)
        Me.uxlblHorarioTE.Name = "uxlblHorarioTE"
        Me.uxlblHorarioTE.Size = New System.Drawing.Size(42, 13)
        Me.uxlblHorarioTE.TabIndex = 0
        Me.uxlblHorarioTE.Text = "Horario"
        'uxgbxADistancia
        Me.uxgbxADistancia.Controls.Add(Me.uxchkTardeAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxchkMananaAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxNumericUpDownHorasAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxlblHorasAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxchkDomingoAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxchkSabadoAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxchkViernesAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxchkJuevesAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxchkMiercolesAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxchkMartesAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxchkLunesAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxlblDiasImparticionAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxpckTardeAAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxpckMananaAAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxpckTardeAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxpckMananaAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxlblTardeAAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxlblMananaAAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxlblTardeAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxlblMananaAD)
        Me.uxgbxADistancia.Controls.Add(Me.uxlblHorarioAD)
        Me.uxgbxADistancia.Location = New System.Drawing.Point(14, 143)
        Me.uxgbxADistancia.Name = "uxgbxADistancia"
        Me.uxgbxADistancia.Size = New System.Drawing.Size(499, 83)
        Me.uxgbxADistancia.TabIndex = 7
        Me.uxgbxADistancia.TabStop = False
        Me.uxgbxADistancia.Text = "A distancia"
        Me.uxgbxADistancia.Visible = False
        'uxchkTardeAD
        Me.uxchkTardeAD.AutoSize = True
        Me.uxchkTardeAD.Location = New System.Drawing.Point(75, 61)
        Me.uxchkTardeAD.Name = "uxchkTardeAD"
        Me.uxchkTardeAD.Size = New System.Drawing.Size(15, 14)
        Me.uxchkTardeAD.TabIndex = 7
        Me.uxchkTardeAD.UseVisualStyleBackColor = True
        'uxchkMananaAD
        Me.uxchkMananaAD.AutoSize = True
        Me.uxchkMananaAD.Location = New System.Drawing.Point(75, 38)
        Me.uxchkMananaAD.Name = "uxchkMananaAD"
        Me.uxchkMananaAD.Size = New System.Drawing.Size(15, 14)
        Me.uxchkMananaAD.TabIndex = 2
        Me.uxchkMananaAD.UseVisualStyleBackColor = True
        'uxNumericUpDownHorasAD
        Me.uxNumericUpDownHorasAD.Location = New System.Drawing.Point(420, 32)
        Me.uxNumericUpDownHorasAD.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.uxNumericUpDownHorasAD.Name = "uxNumericUpDownHorasAD"
        Me.uxNumericUpDownHorasAD.Size = New System.Drawing.Size(61, 21)
        Me.uxNumericUpDownHorasAD.TabIndex = 20
        Me.uxNumericUpDownHorasAD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'uxlblHorasAD
        Me.uxlblHorasAD.AutoSize = True
        Me.uxlblHorasAD.Location = New System.Drawing.Point(417, 16)
        Me.uxlblHorasAD.Name = "uxlblHorasAD"
        Me.uxlblHorasAD.Size = New System.Drawing.Size(35, 13)
        Me.uxlblHorasAD.TabIndex = 19
        Me.uxlblHorasAD.Text = "Horas"
        'uxchkDomingoAD
        Me.uxchkDomingoAD.AutoSize = True
        Me.uxchkDomingoAD.Location = New System.Drawing.Point(266, 59)
        Me.uxchkDomingoAD.Name = "uxchkDomingoAD"
        Me.uxchkDomingoAD.Size = New System.Drawing.Size(39, 17)
        Me.uxchkDomingoAD.TabIndex = 18
        Me.uxchkDomingoAD.Text = "Do"
        Me.uxchkDomingoAD.UseVisualStyleBackColor = True
        'uxchkSabadoAD
        Me.uxchkSabadoAD.AutoSize = True
        Me.uxchkSabadoAD.Location = New System.Drawing.Point(229, 59)
        Me.uxchkSabadoAD.Name = "uxchkSabadoAD"
        Me.uxchkSabadoAD.Size = New System.Drawing.Size(38, 17)
        Me.uxchkSabadoAD.TabIndex = 17
        Me.uxchkSabadoAD.Text = "Sa"
        Me.uxchkSabadoAD.UseVisualStyleBackColor = True
        'uxchkViernesAD
        Me.uxchkViernesAD.AutoSize = True
        Me.uxchkViernesAD.Location = New System.Drawing.Point(379, 36)
        Me.uxchkViernesAD.Name = "uxchkViernesAD"
        Me.uxchkViernesAD.Size = New System.Drawing.Size(34, 17)
        Me.uxchkViernesAD.TabIndex = 16
        Me.uxchkViernesAD.Text = "Vi"
        Me.uxchkViernesAD.UseVisualStyleBackColor = True
        'uxchkJuevesAD
        Me.uxchkJuevesAD.AutoSize = True
        Me.uxchkJuevesAD.Location = New System.Drawing.Point(342, 36)
        Me.uxchkJuevesAD.Name = "uxchkJuevesAD"
        Me.uxchkJuevesAD.Size = New System.Drawing.Size(37, 17)
        Me.uxchkJuevesAD.TabIndex = 15
        Me.uxchkJuevesAD.Text = "Ju"
        Me.uxchkJuevesAD.UseVisualStyleBackColor = True
        'uxchkMiercolesAD
        Me.uxchkMiercolesAD.AutoSize = True
        Me.uxchkMiercolesAD.Location = New System.Drawing.Point(306, 36)
        Me.uxchkMiercolesAD.Name = "uxchkMiercolesAD"
        Me.uxchkMiercolesAD.Size = New System.Drawing.Size(36, 17)
        Me.uxchkMiercolesAD.TabIndex = 14
        Me.uxchkMiercolesAD.Text = "Mi"
        Me.uxchkMiercolesAD.UseVisualStyleBackColor = True
        'uxchkMartesAD
        Me.uxchkMartesAD.AutoSize = True
        Me.uxchkMartesAD.Location = New System.Drawing.Point(266, 36)
        Me.uxchkMartesAD.Name = "uxchkMartesAD"
        Me.uxchkMartesAD.Size = New System.Drawing.Size(40, 17)
        Me.uxchkMartesAD.TabIndex = 13
        Me.uxchkMartesAD.Text = "Ma"
        Me.uxchkMartesAD.UseVisualStyleBackColor = True
        'uxchkLunesAD
        Me.uxchkLunesAD.AutoSize = True
        Me.uxchkLunesAD.Location = New System.Drawing.Point(229, 36)
        Me.uxchkLunesAD.Name = "uxchkLunesAD"
        Me.uxchkLunesAD.Size = New System.Drawing.Size(37, 17)
        Me.uxchkLunesAD.TabIndex = 12
        Me.uxchkLunesAD.Text = "Lu"
        Me.uxchkLunesAD.UseVisualStyleBackColor = True
        'uxlblDiasImparticionAD
        Me.uxlblDiasImparticionAD.AutoSize = True
        Me.uxlblDiasImparticionAD.Location = New System.Drawing.Point(226, 16)
        Me.uxlblDiasImparticionAD.Name = "uxlblDiasImparticionAD"
        Me.uxlblDiasImparticionAD.Size = New System.Drawing.Size(96, 13)
        Me.uxlblDiasImparticionAD.TabIndex = 11
        Me.uxlblDiasImparticionAD.Text = "Días de impartición"
        'uxpckTardeAAD
        Me.uxpckTardeAAD.CustomFormat = "HH:mm"
        Me.uxpckTardeAAD.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.uxpckTardeAAD.Location = New System.Drawing.Point(157, 57)
        Me.uxpckTardeAAD.Name = "uxpckTardeAAD"
        Me.uxpckTardeAAD.ShowUpDown = True
        Me.uxpckTardeAAD.Size = New System.Drawing.Size(53, 21)
        Me.uxpckTardeAAD.TabIndex = 10
        Me.uxpckTardeAAD.Visible = False
        'uxpckMananaAAD
        Me.uxpckMananaAAD.CustomFormat = "HH:mm"
        Me.uxpckMananaAAD.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.uxpckMananaAAD.Location = New System.Drawing.Point(157, 34)
        Me.uxpckMananaAAD.Name = "uxpckMananaAAD"
        Me.uxpckMananaAAD.ShowUpDown = True
        Me.uxpckMananaAAD.Size = New System.Drawing.Size(53, 21)
        Me.uxpckMananaAAD.TabIndex = 5
        Me.uxpckMananaAAD.Visible = False
        'uxpckTardeAD
        Me.uxpckTardeAD.CustomFormat = "HH:mm"
        Me.uxpckTardeAD.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.uxpckTardeAD.Location = New System.Drawing.Point(92, 57)
        Me.uxpckTardeAD.Name = "uxpckTardeAD"
        Me.uxpckTardeAD.ShowUpDown = True
        Me.uxpckTardeAD.Size = New System.Drawing.Size(52, 21)
        Me.uxpckTardeAD.TabIndex = 8
        Me.uxpckTardeAD.Visible = False
        'uxpckMananaAD
        Me.uxpckMananaAD.CustomFormat = "HH:mm"
        Me.uxpckMananaAD.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.uxpckMananaAD.Location = New System.Drawing.Point(92, 34)
        Me.uxpckMananaAD.Name = "uxpckMananaAD"
        Me.uxpckMananaAD.ShowUpDown = True
        Me.uxpckMananaAD.Size = New System.Drawing.Size(52, 21)
        Me.uxpckMananaAD.TabIndex = 3
        Me.uxpckMananaAD.Visible = False
        'uxlblTardeAAD
        Me.uxlblTardeAAD.AutoSize = True
        Me.uxlblTardeAAD.Location = New System.Drawing.Point(144, 61)
        Me.uxlblTardeAAD.Name = "uxlblTardeAAD"
        Me.uxlblTardeAAD.Size = New System.Drawing.Size(13, 13)
        Me.uxlblTardeAAD.TabIndex = 9
        Me.uxlblTardeAAD.Text = "a"
        Me.uxlblTardeAAD.Visible = False
        'uxlblMananaAAD
        Me.uxlblMananaAAD.AutoSize = True
        Me.uxlblMananaAAD.Location = New System.Drawing.Point(144, 38)
        Me.uxlblMananaAAD.Name = "uxlblMananaAAD"
        Me.uxlblMananaAAD.Size = New System.Drawing.Size(13, 13)
        Me.uxlblMananaAAD.TabIndex = 4
        Me.uxlblMananaAAD.Text = "a"
        Me.uxlblMananaAAD.Visible = False
        'uxlblTardeAD
        Me.uxlblTardeAD.AutoSize = True
        Me.uxlblTardeAD.Location = New System.Drawing.Point(20, 61)
        Me.uxlblTardeAD.Name = "uxlblTardeAD"
        Me.uxlblTardeAD.Size = New System.Drawing.Size(35, 13)
        Me.uxlblTardeAD.TabIndex = 6
        Me.uxlblTardeAD.Text = "Tarde"
        'uxlblMananaAD
        Me.uxlblMananaAD.AutoSize = True
        Me.uxlblMananaAD.Location = New System.Drawing.Point(20, 38)
        Me.uxlblMananaAD.Name = "uxlblMananaAD"
        Me.uxlblMananaAD.Size = New System.Drawing.Size(45, 13)
        Me.uxlblMananaAD.TabIndex = 1
        Me.uxlblMananaAD.Text = "Mañana"
        'uxlblHorarioAD
        Me.uxlblHorarioAD.AutoSize = True
        Me.uxlblHorarioAD.Location = New System.Drawing.Point(20, 16)
        Me.uxlblHorarioAD.Name = "uxlblHorarioAD"
        Me.uxlblHorarioAD.Size = New System.Drawing.Size(42, 13)
        Me.uxlblHorarioAD.TabIndex = 0
        Me.uxlblHorarioAD.Text = "Horario"
        'uxgbxPresencial
        Me.uxgbxPresencial.Controls.Add(Me.uxchkTardePR)
        Me.uxgbxPresencial.Controls.Add(Me.uxchkMananaPR)
        Me.uxgbxPresencial.Controls.Add(Me.uxNumericUpDownHorasPR)
        Me.uxgbxPresencial.Controls.Add(Me.uxlblHorasPR)
        Me.uxgbxPresencial.Controls.Add(Me.uxchkDomingoPR)
        Me.uxgbxPresencial.Controls.Add(Me.uxchkSabadoPR)
        Me.uxgbxPresencial.Controls.Add(Me.uxchkViernesPR)
        Me.uxgbxPresencial.Controls.Add(Me.uxchkJuevesPR)
        Me.uxgbxPresencial.Controls.Add(Me.uxchkMiercolesPR)
        Me.uxgbxPresencial.Controls.Add(Me.uxchkMartesPR)
        Me.uxgbxPresencial.Controls.Add(Me.uxchkLunesPR)
        Me.uxgbxPresencial.Controls.Add(Me.uxlblDiasImparticionPR)
        Me.uxgbxPresencial.Controls.Add(Me.uxpckTardeAPR)
        Me.uxgbxPresencial.Controls.Add(Me.uxpckMananaAPR)
        Me.uxgbxPresencial.Controls.Add(Me.uxpckTardePR)
        Me.uxgbxPresencial.Controls.Add(Me.uxpckMananaPR)
        Me.uxgbxPresencial.Controls.Add(Me.uxlblTardeAPR)
        Me.uxgbxPresencial.Controls.Add(Me.uxlblMananaAPR)
        Me.uxgbxPresencial.Controls.Add(Me.uxlblTardePR)
        Me.uxgbxPresencial.Controls.Add(Me.uxlblMananaPR)
        Me.uxgbxPresencial.Controls.Add(Me.uxlblHorarioPR)
        Me.uxgbxPresencial.Location = New System.Drawing.Point(13, 52)
        Me.uxgbxPresencial.Name = "uxgbxPresencial"
        Me.uxgbxPresencial.Size = New System.Drawing.Size(499, 83)
        Me.uxgbxPresencial.TabIndex = 6
        Me.uxgbxPresencial.TabStop = False
        Me.uxgbxPresencial.Text = "Presencial"
        Me.uxgbxPresencial.Visible = False
        'uxchkTardePR
        Me.uxchkTardePR.AutoSize = True
        Me.uxchkTardePR.Location = New System.Drawing.Point(75, 61)
        Me.uxchkTardePR.Name = "uxchkTardePR"
        Me.uxchkTardePR.Size = New System.Drawing.Size(15, 14)
        Me.uxchkTardePR.TabIndex = 7
        Me.uxchkTardePR.UseVisualStyleBackColor = True
        'uxchkMananaPR
        Me.uxchkMananaPR.AutoSize = True
        Me.uxchkMananaPR.Location = New System.Drawing.Point(75, 38)
        Me.uxchkMananaPR.Name = "uxchkMananaPR"
        Me.uxchkMananaPR.Size = New System.Drawing.Size(15, 14)
        Me.uxchkMananaPR.TabIndex = 2
        Me.uxchkMananaPR.UseVisualStyleBackColor = True
        'uxNumericUpDownHorasPR
        Me.uxNumericUpDownHorasPR.Location = New System.Drawing.Point(420, 32)
        Me.uxNumericUpDownHorasPR.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.uxNumericUpDownHorasPR.Name = "uxNumericUpDownHorasPR"
        Me.uxNumericUpDownHorasPR.Size = New System.Drawing.Size(61, 21)
        Me.uxNumericUpDownHorasPR.TabIndex = 20
        Me.uxNumericUpDownHorasPR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'uxlblHorasPR
        Me.uxlblHorasPR.AutoSize = True
        Me.uxlblHorasPR.Location = New System.Drawing.Point(417, 16)
        Me.uxlblHorasPR.Name = "uxlblHorasPR"
        Me.uxlblHorasPR.Size = New System.Drawing.Size(35, 13)
        Me.uxlblHorasPR.TabIndex = 19
        Me.uxlblHorasPR.Text = "Horas"
        'uxchkDomingoPR
        Me.uxchkDomingoPR.AutoSize = True
        Me.uxchkDomingoPR.Location = New System.Drawing.Point(266, 59)
        Me.uxchkDomingoPR.Name = "uxchkDomingoPR"
        Me.uxchkDomingoPR.Size = New System.Drawing.Size(39, 17)
        Me.uxchkDomingoPR.TabIndex = 18
        Me.uxchkDomingoPR.Text = "Do"
        Me.uxchkDomingoPR.UseVisualStyleBackColor = True
        'uxchkSabadoPR
        Me.uxchkSabadoPR.AutoSize = True
        Me.uxchkSabadoPR.Location = New System.Drawing.Point(229, 59)
        Me.uxchkSabadoPR.Name = "uxchkSabadoPR"
        Me.uxchkSabadoPR.Size = New System.Drawing.Size(38, 17)
        Me.uxchkSabadoPR.TabIndex = 17
        Me.uxchkSabadoPR.Text = "Sa"
        Me.uxchkSabadoPR.UseVisualStyleBackColor = True
        'uxchkViernesPR
        Me.uxchkViernesPR.AutoSize = True
        Me.uxchkViernesPR.Location = New System.Drawing.Point(379, 36)
        Me.uxchkViernesPR.Name = "uxchkViernesPR"
        Me.uxchkViernesPR.Size = New System.Drawing.Size(34, 17)
        Me.uxchkViernesPR.TabIndex = 16
        Me.uxchkViernesPR.Text = "Vi"
        Me.uxchkViernesPR.UseVisualStyleBackColor = True
        'uxchkJuevesPR
        Me.uxchkJuevesPR.AutoSize = True
        Me.uxchkJuevesPR.Location = New System.Drawing.Point(342, 36)
        Me.uxchkJuevesPR.Name = "uxchkJuevesPR"
        Me.uxchkJuevesPR.Size = New System.Drawing.Size(37, 17)
        Me.uxchkJuevesPR.TabIndex = 15
        Me.uxchkJuevesPR.Text = "Ju"
        Me.uxchkJuevesPR.UseVisualStyleBackColor = True
        'uxchkMiercolesPR
        Me.uxchkMiercolesPR.AutoSize = True
        Me.uxchkMiercolesPR.Location = New System.Drawing.Point(306, 36)
        Me.uxchkMiercolesPR.Name = "uxchkMiercolesPR"
        Me.uxchkMiercolesPR.Size = New System.Drawing.Size(36, 17)
        Me.uxchkMiercolesPR.TabIndex = 14
        Me.uxchkMiercolesPR.Text = "Mi"
        Me.uxchkMiercolesPR.UseVisualStyleBackColor = True
        'uxchkMartesPR
        Me.uxchkMartesPR.AutoSize = True
        Me.uxchkMartesPR.Location = New System.Drawing.Point(266, 36)
        Me.uxchkMartesPR.Name = "uxchkMartesPR"
        Me.uxchkMartesPR.Size = New System.Drawing.Size(40, 17)
        Me.uxchkMartesPR.TabIndex = 13
        Me.uxchkMartesPR.Text = "Ma"
        Me.uxchkMartesPR.UseVisualStyleBackColor = True
        'uxchkLunesPR
        Me.uxchkLunesPR.AutoSize = True
        Me.uxchkLunesPR.Location = New System.Drawing.Point(229, 36)
        Me.uxchkLunesPR.Name = "uxchkLunesPR"
        Me.uxchkLunesPR.Size = New System.Drawing.Size(37, 17)
        Me.uxchkLunesPR.TabIndex = 12
        Me.uxchkLunesPR.Text = "Lu"
        Me.uxchkLunesPR.UseVisualStyleBackColor = True
        'uxlblDiasImparticionPR
        Me.uxlblDiasImparticionPR.AutoSize = True
        Me.uxlblDiasImparticionPR.Location = New System.Drawing.Point(226, 16)
        Me.uxlblDiasImparticionPR.Name = "uxlblDiasImparticionPR"
        Me.uxlblDiasImparticionPR.Size = New System.Drawing.Size(96, 13)
        Me.uxlblDiasImparticionPR.TabIndex = 11
        Me.uxlblDiasImparticionPR.Text = "Días de impartición"
        'uxpckTardeAPR
        Me.uxpckTardeAPR.CustomFormat = "HH:mm"
        Me.uxpckTardeAPR.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.uxpckTardeAPR.Location = New System.Drawing.Point(157, 57)
        Me.uxpckTardeAPR.Name = "uxpckTardeAPR"
        Me.uxpckTardeAPR.ShowUpDown = True
        Me.uxpckTardeAPR.Size = New System.Drawing.Size(53, 21)
        Me.uxpckTardeAPR.TabIndex = 10
        Me.uxpckTardeAPR.Visible = False
        'uxpckMananaAPR
        Me.uxpckMananaAPR.CustomFormat = "HH:mm"
        Me.uxpckMananaAPR.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.uxpckMananaAPR.Location = New System.Drawing.Point(157, 34)
        Me.uxpckMananaAPR.Name = "uxpckMananaAPR"
        Me.uxpckMananaAPR.ShowUpDown = True
        Me.uxpckMananaAPR.Size = New System.Drawing.Size(53, 21)
        Me.uxpckMananaAPR.TabIndex = 5
        Me.uxpckMananaAPR.Visible = False
        'uxpckTardePR
        Me.uxpckTardePR.CustomFormat = "HH:mm"
        Me.uxpckTardePR.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.uxpckTardePR.Location = New System.Drawing.Point(92, 57)
        Me.uxpckTardePR.Name = "uxpckTardePR"
        Me.uxpckTardePR.ShowUpDown = True
        Me.uxpckTardePR.Size = New System.Drawing.Size(52, 21)
        Me.uxpckTardePR.TabIndex = 8
        Me.uxpckTardePR.Visible = False
        'uxpckMananaPR
        Me.uxpckMananaPR.CustomFormat = "HH:mm"
        Me.uxpckMananaPR.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.uxpckMananaPR.Location = New System.Drawing.Point(92, 34)
        Me.uxpckMananaPR.Name = "uxpckMananaPR"
        Me.uxpckMananaPR.ShowUpDown = True
        Me.uxpckMananaPR.Size = New System.Drawing.Size(52, 21)
        Me.uxpckMananaPR.TabIndex = 3
        Me.uxpckMananaPR.Visible = False
        'uxlblTardeAPR
        Me.uxlblTardeAPR.AutoSize = True
        Me.uxlblTardeAPR.Location = New System.Drawing.Point(144, 61)
        Me.uxlblTardeAPR.Name = "uxlblTardeAPR"
        Me.uxlblTardeAPR.Size = New System.Drawing.Size(13, 13)
        Me.uxlblTardeAPR.TabIndex = 9
        Me.uxlblTardeAPR.Text = "a"
        Me.uxlblTardeAPR.Visible = False
        'uxlblMananaAPR
        Me.uxlblMananaAPR.AutoSize = True
        Me.uxlblMananaAPR.Location = New System.Drawing.Point(144, 38)
        Me.uxlblMananaAPR.Name = "uxlblMananaAPR"
        Me.uxlblMananaAPR.Size = New System.Drawing.Size(13, 13)
        Me.uxlblMananaAPR.TabIndex = 4
        Me.uxlblMananaAPR.Text = "a"
        Me.uxlblMananaAPR.Visible = False
        'uxlblTardePR
        Me.uxlblTardePR.AutoSize = True
        Me.uxlblTardePR.Location = New System.Drawing.Point(20, 61)
        Me.uxlblTardePR.Name = "uxlblTardePR"
        Me.uxlblTardePR.Size = New System.Drawing.Size(35, 13)
        Me.uxlblTardePR.TabIndex = 6
        Me.uxlblTardePR.Text = "Tarde"
        'uxlblMananaPR
        Me.uxlblMananaPR.AutoSize = True
        Me.uxlblMananaPR.Location = New System.Drawing.Point(20, 38)
        Me.uxlblMananaPR.Name = "uxlblMananaPR"
        Me.uxlblMananaPR.Size = New System.Drawing.Size(45, 13)
        Me.uxlblMananaPR.TabIndex = 1
        Me.uxlblMananaPR.Text = "Mañana"
        'uxlblHorarioPR
        Me.uxlblHorarioPR.AutoSize = True
        Me.uxlblHorarioPR.Location = New System.Drawing.Point(20, 16)
        Me.uxlblHorarioPR.Name = "uxlblHorarioPR"
        Me.uxlblHorarioPR.Size = New System.Drawing.Size(42, 13)
        Me.uxlblHorarioPR.TabIndex = 0
        Me.uxlblHorarioPR.Text = "Horario"
        'uxpckFechaFin
        Me.uxpckFechaFin.Checked = False
        Me.uxpckFechaFin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaFin.Location = New System.Drawing.Point(411, 19)
        Me.uxpckFechaFin.Name = "uxpckFechaFin"
        Me.uxpckFechaFin.ShowCheckBox = True
        Me.uxpckFechaFin.Size = New System.Drawing.Size(95, 21)
        Me.uxpckFechaFin.TabIndex = 5
        'uxlblFechaFin
        Me.uxlblFechaFin.AutoSize = True
        Me.uxlblFechaFin.Location = New System.Drawing.Point(373, 23)
        Me.uxlblFechaFin.Name = "uxlblFechaFin"
        Me.uxlblFechaFin.Size = New System.Drawing.Size(32, 13)
        Me.uxlblFechaFin.TabIndex = 4
        Me.uxlblFechaFin.Text = "F. fin"
        'uxpckFechaInicio
        Me.uxpckFechaInicio.Checked = False
        Me.uxpckFechaInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaInicio.Location = New System.Drawing.Point(261, 19)
        Me.uxpckFechaInicio.Name = "uxpckFechaInicio"
        Me.uxpckFechaInicio.ShowCheckBox = True
        Me.uxpckFechaInicio.Size = New System.Drawing.Size(95, 21)
        Me.uxpckFechaInicio.TabIndex = 3
        'uxlblFechaInicio
        Me.uxlblFechaInicio.AutoSize = True
        Me.uxlblFechaInicio.Location = New System.Drawing.Point(213, 23)
        Me.uxlblFechaInicio.Name = "uxlblFechaInicio"
        Me.uxlblFechaInicio.Size = New System.Drawing.Size(43, 13)
        Me.uxlblFechaInicio.TabIndex = 2
        Me.uxlblFechaInicio.Text = "F. inicio"
        'uxpckFechaIntroduccionCalendario
        Me.uxpckFechaIntroduccionCalendario.Checked = False
        Me.uxpckFechaIntroduccionCalendario.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaIntroduccionCalendario.Location = New System.Drawing.Point(100, 19)
        Me.uxpckFechaIntroduccionCalendario.Name = "uxpckFechaIntroduccionCalendario"
        Me.uxpckFechaIntroduccionCalendario.ShowCheckBox = True
        Me.uxpckFechaIntroduccionCalendario.Size = New System.Drawing.Size(95, 21)
        Me.uxpckFechaIntroduccionCalendario.TabIndex = 1
        'uxlblFechaIntroduccionCalendario
        Me.uxlblFechaIntroduccionCalendario.AutoSize = True
        Me.uxlblFechaIntroduccionCalendario.Location = New System.Drawing.Point(16, 23)
        Me.uxlblFechaIntroduccionCalendario.Name = "uxlblFechaIntroduccionCalendario"
        Me.uxlblFechaIntroduccionCalendario.Size = New System.Drawing.Size(78, 13)
        Me.uxlblFechaIntroduccionCalendario.TabIndex = 0
        Me.uxlblFechaIntroduccionCalendario.Text = "F. introducción"
        'uxpckFechaBonificacion
        Me.uxpckFechaBonificacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpckFechaBonificacion.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaBonificacion.Location = New System.Drawing.Point(461, 211)
        Me.uxpckFechaBonificacion.Name = "uxpckFechaBonificacion"
        Me.uxpckFechaBonificacion.Size = New System.Drawing.Size(82, 21)
        Me.uxpckFechaBonificacion.TabIndex = 24
        Me.uxpckFechaBonificacion.Visible = False
        'uxlblFechaBonificacion
        Me.uxlblFechaBonificacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlblFechaBonificacion.AutoSize = True
        Me.uxlblFechaBonificacion.Location = New System.Drawing.Point(365, 215)
        Me.uxlblFechaBonificacion.Name = "uxlblFechaBonificacion"
        Me.uxlblFechaBonificacion.Size = New System.Drawing.Size(95, 13)
        Me.uxlblFechaBonificacion.TabIndex = 23
        Me.uxlblFechaBonificacion.Text = "Fecha bonificación"
        Me.uxlblFechaBonificacion.Visible = False
        'uxpckFechaComunicacionFTFE
        Me.uxpckFechaComunicacionFTFE.Checked = False
        Me.uxpckFechaComunicacionFTFE.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaComunicacionFTFE.Location = New System.Drawing.Point(164, 236)
        Me.uxpckFechaComunicacionFTFE.Name = "uxpckFechaComunicacionFTFE"
        Me.uxpckFechaComunicacionFTFE.ShowCheckBox = True
        Me.uxpckFechaComunicacionFTFE.Size = New System.Drawing.Size(95, 21)
        Me.uxpckFechaComunicacionFTFE.TabIndex = 26
        'uxlblFechaComunicacionFTFE
        Me.uxlblFechaComunicacionFTFE.AutoSize = True
        Me.uxlblFechaComunicacionFTFE.Location = New System.Drawing.Point(29, 240)
        Me.uxlblFechaComunicacionFTFE.Name = "uxlblFechaComunicacionFTFE"
        Me.uxlblFechaComunicacionFTFE.Size = New System.Drawing.Size(129, 13)
        Me.uxlblFechaComunicacionFTFE.TabIndex = 25
        Me.uxlblFechaComunicacionFTFE.Text = "Fecha comunicación FTFE"
        'uxtxtHorasTotales
        Me.uxtxtHorasTotales.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtHorasTotales.Bloqueado = True
        Me.uxtxtHorasTotales.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtHorasTotales.Location = New System.Drawing.Point(318, 111)
        Me.uxtxtHorasTotales.Name = "uxtxtHorasTotales"
        Me.uxtxtHorasTotales.Size = New System.Drawing.Size(53, 21)
        Me.uxtxtHorasTotales.TabIndex = 13
        Me.uxtxtHorasTotales.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        'uxlblHorasTotales
        Me.uxlblHorasTotales.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlblHorasTotales.AutoSize = True
        Me.uxlblHorasTotales.Location = New System.Drawing.Point(241, 115)
        Me.uxlblHorasTotales.Name = "uxlblHorasTotales"
        Me.uxlblHorasTotales.Size = New System.Drawing.Size(71, 13)
        Me.uxlblHorasTotales.TabIndex = 12
        Me.uxlblHorasTotales.Text = "Horas totales"
        'uxtxtModalidad
        Me.uxtxtModalidad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtModalidad.Bloqueado = True
        Me.uxtxtModalidad.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtModalidad.Location = New System.Drawing.Point(318, 87)
        Me.uxtxtModalidad.Name = "uxtxtModalidad"
        Me.uxtxtModalidad.Size = New System.Drawing.Size(225, 21)
        Me.uxtxtModalidad.TabIndex = 9
        Me.uxtxtModalidad.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        'uxlblModalidad
        Me.uxlblModalidad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlblModalidad.AutoSize = True
        Me.uxlblModalidad.Location = New System.Drawing.Point(241, 91)
        Me.uxlblModalidad.Name = "uxlblModalidad"
        Me.uxlblModalidad.Size = New System.Drawing.Size(55, 13)
        Me.uxlblModalidad.TabIndex = 8
        Me.uxlblModalidad.Text = "Modalidad"
        'uxtxtCodigo
        Me.uxtxtCodigo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtCodigo.Bloqueado = True
        Me.uxtxtCodigo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCodigo.Location = New System.Drawing.Point(164, 112)
        Me.uxtxtCodigo.Name = "uxtxtCodigo"
        Me.uxtxtCodigo.Size = New System.Drawing.Size(67, 21)
        Me.uxtxtCodigo.TabIndex = 11
        Me.uxtxtCodigo.Text = "(sin asignar)"
        Me.uxtxtCodigo.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        'uxlblCodigo
        Me.uxlblCodigo.AutoSize = True
        Me.uxlblCodigo.Location = New System.Drawing.Point(29, 115)
        Me.uxlblCodigo.Name = "uxlblCodigo"
        Me.uxlblCodigo.Size = New System.Drawing.Size(84, 13)
        Me.uxlblCodigo.TabIndex = 10
        Me.uxlblCodigo.Text = "Código de curso"
        'uxtxtCodigoAccion
        Me.uxtxtCodigoAccion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtCodigoAccion.Bloqueado = True
        Me.uxtxtCodigoAccion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCodigoAccion.Location = New System.Drawing.Point(164, 87)
        Me.uxtxtCodigoAccion.Name = "uxtxtCodigoAccion"
        Me.uxtxtCodigoAccion.Size = New System.Drawing.Size(67, 21)
        Me.uxtxtCodigoAccion.TabIndex = 7
        Me.uxtxtCodigoAccion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        'uxlblCodigoAccion
        Me.uxlblCodigoAccion.AutoSize = True
        Me.uxlblCodigoAccion.Location = New System.Drawing.Point(29, 90)
        Me.uxlblCodigoAccion.Name = "uxlblCodigoAccion"
        Me.uxlblCodigoAccion.Size = New System.Drawing.Size(88, 13)
        Me.uxlblCodigoAccion.TabIndex = 6
        Me.uxlblCodigoAccion.Text = "Código de acción"
        'uxcmbBonificacion
        Me.uxcmbBonificacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbBonificacion.FormattingEnabled = True
        Me.uxcmbBonificacion.Location = New System.Drawing.Point(164, 212)
        Me.uxcmbBonificacion.Name = "uxcmbBonificacion"
        Me.uxcmbBonificacion.Size = New System.Drawing.Size(195, 21)
        Me.uxcmbBonificacion.TabIndex = 22
        'uxlblBonificacion
        Me.uxlblBonificacion.AutoSize = True
        Me.uxlblBonificacion.Location = New System.Drawing.Point(29, 215)
        Me.uxlblBonificacion.Name = "uxlblBonificacion"
        Me.uxlblBonificacion.Size = New System.Drawing.Size(63, 13)
        Me.uxlblBonificacion.TabIndex = 21
        Me.uxlblBonificacion.Text = "Bonificación"
        'uxcmbEstado
        Me.uxcmbEstado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbEstado.FormattingEnabled = True
        Me.uxcmbEstado.Location = New System.Drawing.Point(164, 187)
        Me.uxcmbEstado.Name = "uxcmbEstado"
        Me.uxcmbEstado.Size = New System.Drawing.Size(379, 21)
        Me.uxcmbEstado.TabIndex = 20
        'uxlblEstado
        Me.uxlblEstado.AutoSize = True
        Me.uxlblEstado.Location = New System.Drawing.Point(29, 190)
        Me.uxlblEstado.Name = "uxlblEstado"
        Me.uxlblEstado.Size = New System.Drawing.Size(40, 13)
        Me.uxlblEstado.TabIndex = 19
        Me.uxlblEstado.Text = "Estado"
        'uxcmbTipoProducto
        Me.uxcmbTipoProducto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbTipoProducto.FormattingEnabled = True
        Me.uxcmbTipoProducto.Location = New System.Drawing.Point(164, 12)
        Me.uxcmbTipoProducto.Name = "uxcmbTipoProducto"
        Me.uxcmbTipoProducto.Size = New System.Drawing.Size(379, 21)
        Me.uxcmbTipoProducto.TabIndex = 1
        'uxlblTipoProducto
        Me.uxlblTipoProducto.AutoSize = True
        Me.uxlblTipoProducto.Location = New System.Drawing.Point(29, 15)
        Me.uxlblTipoProducto.Name = "uxlblTipoProducto"
        Me.uxlblTipoProducto.Size = New System.Drawing.Size(88, 13)
        Me.uxlblTipoProducto.TabIndex = 0
        Me.uxlblTipoProducto.Text = "Tipo de producto"
        'uxcmbEntidadImpartidora
        Me.uxcmbEntidadImpartidora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbEntidadImpartidora.FormattingEnabled = True
        Me.uxcmbEntidadImpartidora.Location = New System.Drawing.Point(164, 162)
        Me.uxcmbEntidadImpartidora.Name = "uxcmbEntidadImpartidora"
        Me.uxcmbEntidadImpartidora.Size = New System.Drawing.Size(379, 21)
        Me.uxcmbEntidadImpartidora.TabIndex = 18
        'uxlblEntidadImpartidora
        Me.uxlblEntidadImpartidora.AutoSize = True
        Me.uxlblEntidadImpartidora.Location = New System.Drawing.Point(29, 165)
        Me.uxlblEntidadImpartidora.Name = "uxlblEntidadImpartidora"
        Me.uxlblEntidadImpartidora.Size = New System.Drawing.Size(100, 13)
        Me.uxlblEntidadImpartidora.TabIndex = 17
        Me.uxlblEntidadImpartidora.Text = "Entidad impartidora"
        'uxcmbDelegacion
        Me.uxcmbDelegacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbDelegacion.FormattingEnabled = True
        Me.uxcmbDelegacion.Location = New System.Drawing.Point(72, 137)
        Me.uxcmbDelegacion.Name = "uxcmbDelegacion"
        Me.uxcmbDelegacion.Size = New System.Drawing.Size(139, 21)
        Me.uxcmbDelegacion.TabIndex = 16
        Me.uxcmbDelegacion.Visible = False
        'uxlblDelegacion
        Me.uxlblDelegacion.AutoSize = True
        Me.uxlblDelegacion.Location = New System.Drawing.Point(29, 140)
        Me.uxlblDelegacion.Name = "uxlblDelegacion"
        Me.uxlblDelegacion.Size = New System.Drawing.Size(59, 13)
        Me.uxlblDelegacion.TabIndex = 15
        Me.uxlblDelegacion.Text = "Delegación"
        Me.uxlblDelegacion.Visible = False
        'uxcmbAccionFormativa
        Me.uxcmbAccionFormativa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbAccionFormativa.FormattingEnabled = True
        Me.uxcmbAccionFormativa.Location = New System.Drawing.Point(164, 62)
        Me.uxcmbAccionFormativa.Name = "uxcmbAccionFormativa"
        Me.uxcmbAccionFormativa.Size = New System.Drawing.Size(379, 21)
        Me.uxcmbAccionFormativa.TabIndex = 5
        'uxlblAccionFormativa
        Me.uxlblAccionFormativa.AutoSize = True
        Me.uxlblAccionFormativa.Location = New System.Drawing.Point(29, 65)
        Me.uxlblAccionFormativa.Name = "uxlblAccionFormativa"
        Me.uxlblAccionFormativa.Size = New System.Drawing.Size(87, 13)
        Me.uxlblAccionFormativa.TabIndex = 4
        Me.uxlblAccionFormativa.Text = "Acción formativa"
        'uxcmbAgrupacion
        Me.uxcmbAgrupacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbAgrupacion.FormattingEnabled = True
        Me.uxcmbAgrupacion.Location = New System.Drawing.Point(164, 37)
        Me.uxcmbAgrupacion.Name = "uxcmbAgrupacion"
        Me.uxcmbAgrupacion.Size = New System.Drawing.Size(379, 21)
        Me.uxcmbAgrupacion.TabIndex = 3
        'uxlblAgrupacion
        Me.uxlblAgrupacion.AutoSize = True
        Me.uxlblAgrupacion.Location = New System.Drawing.Point(29, 40)
        Me.uxlblAgrupacion.Name = "uxlblAgrupacion"
        Me.uxlblAgrupacion.Size = New System.Drawing.Size(61, 13)
        Me.uxlblAgrupacion.TabIndex = 2
        Me.uxlblAgrupacion.Text = "Agrupación"
        'uxTabPagePlataforma
        Me.uxTabPagePlataforma.Controls.Add(Me.uxCursosPlataformaSelf)
        Me.uxTabPagePlataforma.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPagePlataforma.Name = "uxTabPagePlataforma"
        Me.uxTabPagePlataforma.Size = New System.Drawing.Size(1009, 635)
        Me.uxTabPagePlataforma.TabIndex = 5
        Me.uxTabPagePlataforma.Text = "Plataforma"
        Me.uxTabPagePlataforma.UseVisualStyleBackColor = True
        'uxCursosPlataformaSelf
        Me.uxCursosPlataformaSelf.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxCursosPlataformaSelf.BackColor = System.Drawing.Color.Transparent
        Me.uxCursosPlataformaSelf.CampoId = "IdCursoCursoPlataforma"
        Me.uxCursosPlataformaSelf.CargarComboCursosPlataforma = True
        Me.uxCursosPlataformaSelf.ColorFondoGrid = System.Drawing.SystemColors.AppWorkspace
        Me.uxCursosPlataformaSelf.ColumnasGrid.Add(Me.uxColumnIdCursoCursoPlataforma)
        Me.uxCursosPlataformaSelf.ColumnasGrid.Add(Me.uxColumnIdCurso)
        Me.uxCursosPlataformaSelf.Cursor = System.Windows.Forms.Cursors.Default
        Me.uxCursosPlataformaSelf.DataTable = Nothing
        Me.uxCursosPlataformaSelf.GridAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxCursosPlataformaSelf.GridColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxCursosPlataformaSelf.GridMinimunWidth = 0
        Me.uxCursosPlataformaSelf.IdCampusPlataformaSelf = 111
        Me.uxCursosPlataformaSelf.Location = New System.Drawing.Point(3, 3)
        Me.uxCursosPlataformaSelf.MinimumSize = New System.Drawing.Size(340, 150)
        Me.uxCursosPlataformaSelf.Name = "uxCursosPlataformaSelf"
        Me.uxCursosPlataformaSelf.NombreCursoTabla = "NombreCursoPlataforma"
        Me.uxCursosPlataformaSelf.NombreIdTabla = "IdCursoPlataforma"
        Me.uxCursosPlataformaSelf.ParametroId = "@IdCursoCursoPlataforma"
        parametroGuardarColumna1Tab11.NombreColumna = "IdCurso"
        parametroGuardarColumna1Tab11.NombreParametro = "@IdCurso"
        parametroGuardarColumna1Tab11.TipoDato = System.Data.SqlDbType.Int
        parametroGuardarColumna1Tab11.ValorPorDefecto = Nothing
        parametroGuardarColumna2Tab11.NombreColumna = "IdCursoPlataforma"
        parametroGuardarColumna2Tab11.NombreParametro = "@IdCursoPlataforma"
        parametroGuardarColumna2Tab11.TipoDato = System.Data.SqlDbType.Int
        parametroGuardarColumna2Tab11.ValorPorDefecto = Nothing
        parametroGuardarColumna3Tab11.NombreColumna = "NombreCursoPlataforma"
        parametroGuardarColumna3Tab11.NombreParametro = "NombreCursoPlataforma"
        parametroGuardarColumna3Tab11.TipoDato = System.Data.SqlDbType.VarChar
        parametroGuardarColumna3Tab11.ValorPorDefecto = Nothing
        Me.uxCursosPlataformaSelf.ParametrosGuardar.Add(parametroGuardarColumna1Tab11)
        Me.uxCursosPlataformaSelf.ParametrosGuardar.Add(parametroGuardarColumna2Tab11)
        Me.uxCursosPlataformaSelf.ParametrosGuardar.Add(parametroGuardarColumna3Tab11)
        Me.uxCursosPlataformaSelf.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("IdCurso", System.Data.SqlDbType.Int, 0, "IdCurso"))
        Me.uxCursosPlataformaSelf.ProcDelete = "up_fe_Cursos_CursosPlataforma_Delete"
        Me.uxCursosPlataformaSelf.ProcInsert = "up_fe_Cursos_CursosPlataforma_Insert"
        Me.uxCursosPlataformaSelf.ProcSelect = "up_fe_Cursos_CursosPlataforma_Select"
        Me.uxCursosPlataformaSelf.Size = New System.Drawing.Size(1003, 629)
        Me.uxCursosPlataformaSelf.TabIndex = 26
        'uxColumnIdCursoCursoPlataforma
        Me.uxColumnIdCursoCursoPlataforma.DataPropertyName = "IdCursoCursoPlataforma"
        Me.uxColumnIdCursoCursoPlataforma.HeaderText = "IdCursoCursoPlataforma"
        Me.uxColumnIdCursoCursoPlataforma.Name = "uxColumnIdCursoCursoPlataforma"
        Me.uxColumnIdCursoCursoPlataforma.Visible = False
        'uxColumnIdCurso
        Me.uxColumnIdCurso.DataPropertyName = "IdCurso"
        Me.uxColumnIdCurso.HeaderText = "IdCurso"
        Me.uxColumnIdCurso.Name = "uxColumnIdCurso"
        Me.uxColumnIdCurso.Visible = False
        'uxTabPageMateriales
        Me.uxTabPageMateriales.Controls.Add(Me.uxpnlMateriales)
        Me.uxTabPageMateriales.Controls.Add(Me.uxgbxMateriales)
        Me.uxTabPageMateriales.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageMateriales.Name = "uxTabPageMateriales"
        Me.uxTabPageMateriales.Size = New System.Drawing.Size(1009, 635)
        Me.uxTabPageMateriales.TabIndex = 4
        Me.uxTabPageMateriales.Text = "Materiales"
        Me.uxTabPageMateriales.UseVisualStyleBackColor = True
        'uxpnlMateriales
        Me.uxpnlMateriales.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlMateriales.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlMateriales.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.OcultarBotones
        Me.uxpnlMateriales.Button = Me.uxbtnBuscarMateriales
        Me.uxpnlMateriales.CampoIdAsignados = "IdCursoManual"
        Me.uxpnlMateriales.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlMateriales.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlMateriales.ColumnaIntegridadReferencial = "IdManual"
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnIdCursoManualA)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnIdCursoA4)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnIdManualA)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnNumeroIsbnA)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnTipoMaterialA)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnNombreA)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnActivoA)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnIdCursoManualD)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnIdCursoD5)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnIdManualD)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnNumeroIsbnD)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnTipoMaterialD)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnNombreD)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnActivoD)
        Me.uxpnlMateriales.Cursor = System.Windows.Forms.Cursors.Default
        Me.uxpnlMateriales.DataTableAsignados = Nothing
        Me.uxpnlMateriales.DataTableDisponibles = Nothing
        Me.uxpnlMateriales.GridAsignadosAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlMateriales.GridAsignadosColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlMateriales.GridAsignadosMinimunWidth = 0
        Me.uxpnlMateriales.GridDisponiblesAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlMateriales.GridDisponiblesColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlMateriales.GridDisponiblesMinimunWidth = 0
        Me.uxpnlMateriales.LabelAsignados = "Materiales asignados"
        Me.uxpnlMateriales.LabelDisponibles = "Materiales disponibles"
        Me.uxpnlMateriales.Location = New System.Drawing.Point(0, 142)
        Me.uxpnlMateriales.MinimumSize = New System.Drawing.Size(333, 288)
        Me.uxpnlMateriales.Name = "uxpnlMateriales"
        Me.uxpnlMateriales.ParametroIdAsignados = "@IdCursoManual"
        parametroGuardarColumna1Tab2.NombreColumna = "IdCurso"
        parametroGuardarColumna1Tab2.NombreParametro = "@IdCurso"
        parametroGuardarColumna1Tab2.TipoDato = System.Data.SqlDbType.Int
        parametroGuardarColumna1Tab2.ValorPorDefecto = Nothing
        parametroGuardarColumna2Tab2.NombreColumna = "IdManual"
        parametroGuardarColumna2Tab2.NombreParametro = "@IdManual"
        parametroGuardarColumna2Tab2.TipoDato = System.Data.SqlDbType.Int
        parametroGuardarColumna2Tab2.ValorPorDefecto = Nothing
        Me.uxpnlMateriales.ParametrosGuardar.Add(parametroGuardarColumna1Tab2)
        Me.uxpnlMateriales.ParametrosGuardar.Add(parametroGuardarColumna2Tab2)
        Me.uxpnlMateriales.ParametrosSelectAsignados.Add(New System.Data.SqlClient.SqlParameter("@IdCurso", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "0"))
        Me.uxpnlMateriales.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdCurso", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "0"))
        Me.uxpnlMateriales.ProcDeleteAsignados = "up_fe_Cursos_Manuales_Delete"
        Me.uxpnlMateriales.ProcInsertAsignados = "up_fe_Cursos_Manuales_Insert"
        Me.uxpnlMateriales.ProcSelectAsignados = "up_fe_Cursos_Manuales_Select"
        Me.uxpnlMateriales.ProcSelectDisponibles = "up_fe_Cursos_Manuales_Select_Disponibles"
        Me.uxpnlMateriales.Size = New System.Drawing.Size(999, 490)
        Me.uxpnlMateriales.TabIndex = 1
        'uxbtnBuscarMateriales
        Me.uxbtnBuscarMateriales.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarMateriales.Location = New System.Drawing.Point(916, 18)
        Me.uxbtnBuscarMateriales.Name = "uxbtnBuscarMateriales"
        Me.uxbtnBuscarMateriales.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscarMateriales.TabIndex = 3
        Me.uxbtnBuscarMateriales.Tag = ""
        Me.uxbtnBuscarMateriales.Text = "Buscar"
        Me.uxbtnBuscarMateriales.UseVisualStyleBackColor = True
        'uxColumnIdCursoManualA
        Me.uxColumnIdCursoManualA.DataPropertyName = "IdCursoManual"
        Me.uxColumnIdCursoManualA.HeaderText = "IdCursoManual"
        Me.uxColumnIdCursoManualA.Name = "uxColumnIdCursoManualA"
        Me.uxColumnIdCursoManualA.Visible = False
        'uxColumnIdCursoA4
        Me.uxColumnIdCursoA4.DataPropertyName = "IdCurso"
        Me.uxColumnIdCursoA4.HeaderText = "IdCurso"
        Me.uxColumnIdCursoA4.Name = "uxColumnIdCursoA4"
        Me.uxColumnIdCursoA4.Visible = False
        'uxColumnIdManualA
        Me.uxColumnIdManualA.DataPropertyName = "IdManual"
        Me.uxColumnIdManualA.HeaderText = "Número"
        Me.uxColumnIdManualA.Name = "uxColumnIdManualA"
        'uxColumnNumeroIsbnA
        Me.uxColumnNumeroIsbnA.DataPropertyName = "NumeroISBN"
        Me.uxColumnNumeroIsbnA.HeaderText = "Número ISBN"
        Me.uxColumnNumeroIsbnA.Name = "uxColumnNumeroIsbnA"
        'uxColumnTipoMaterialA
        Me.uxColumnTipoMaterialA.DataPropertyName = "TipoManual"
        Me.uxColumnTipoMaterialA.HeaderText = "Tipo de material"
        Me.uxColumnTipoMaterialA.Name = "uxColumnTipoMaterialA"
        'uxColumnNombreA
        Me.uxColumnNombreA.DataPropertyName = "Nombre"
        Me.uxColumnNombreA.HeaderText = "Nombre"
        Me.uxColumnNombreA.Name = "uxColumnNombreA"
        'uxColumnActivoA
        Me.uxColumnActivoA.DataPropertyName = "Activo"
        Me.uxColumnActivoA.HeaderText = "Activo"
        Me.uxColumnActivoA.Name = "uxColumnActivoA"
        'uxColumnIdCursoManualD
        Me.uxColumnIdCursoManualD.DataPropertyName = "IdCursoManual"
        Me.uxColumnIdCursoManualD.HeaderText = "IdCursoManual"
        Me.uxColumnIdCursoManualD.Name = "uxColumnIdCursoManualD"
        Me.uxColumnIdCursoManualD.Visible = False
        'uxColumnIdCursoD5
        Me.uxColumnIdCursoD5.DataPropertyName = "IdCurso"
        Me.uxColumnIdCursoD5.HeaderText = "IdCurso"
        Me.uxColumnIdCursoD5.Name = "uxColumnIdCursoD5"
        Me.uxColumnIdCursoD5.Visible = False
        'uxColumnIdManualD
        Me.uxColumnIdManualD.DataPropertyName = "IdManual"
        Me.uxColumnIdManualD.HeaderText = "Número"
        Me.uxColumnIdManualD.Name = "uxColumnIdManualD"
        'uxColumnNumeroIsbnD
        Me.uxColumnNumeroIsbnD.DataPropertyName = "NumeroISBN"
        Me.uxColumnNumeroIsbnD.HeaderText = "Número ISBN"
        Me.uxColumnNumeroIsbnD.Name = "uxColumnNumeroIsbnD"
        'uxColumnTipoMaterialD
        Me.uxColumnTipoMaterialD.DataPropertyName = "TipoManual"
        Me.uxColumnTipoMaterialD.HeaderText = "Tipo de material"
        Me.uxColumnTipoMaterialD.Name = "uxColumnTipoMaterialD"
        'uxColumnNombreD
        Me.uxColumnNombreD.DataPropertyName = "Nombre"
        Me.uxColumnNombreD.HeaderText = "Nombre"
        Me.uxColumnNombreD.Name = "uxColumnNombreD"
        'uxColumnActivoD
        Me.uxColumnActivoD.DataPropertyName = "Activo"
        Me.uxColumnActivoD.HeaderText = "Activo"
        Me.uxColumnActivoD.Name = "uxColumnActivoD"
        'uxgbxMateriales
        Me.uxgbxMateriales.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxMateriales.Controls.Add(Me.uxfltNumeroMaterial)
        Me.uxgbxMateriales.Controls.Add(Me.uxfltTipoManual)
        Me.uxgbxMateriales.Controls.Add(Me.uxfltActivo)
        Me.uxgbxMateriales.Controls.Add(Me.uxfltNombreMaterial)
        Me.uxgbxMateriales.Controls.Add(Me.uxbtnBuscarMateriales)
        Me.uxgbxMateriales.Location = New System.Drawing.Point(8, 3)
        Me.uxgbxMateriales.Name = "uxgbxMateriales"
        Me.uxgbxMateriales.Size = New System.Drawing.Size(991, 133)
        Me.uxgbxMateriales.TabIndex = 0
        Me.uxgbxMateriales.TabStop = False
        Me.uxgbxMateriales.Text = "Búsqueda de materiales"
        'uxfltNumeroMaterial
        Me.uxfltNumeroMaterial.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNumeroMaterial.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltNumeroMaterial.CheckBox.AutoSize = True
        Me.uxfltNumeroMaterial.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNumeroMaterial.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltNumeroMaterial.CheckBox.Name = "uxchkFiltro"
        Me.uxfltNumeroMaterial.CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.uxfltNumeroMaterial.CheckBox.TabIndex = 0
        Me.uxfltNumeroMaterial.CheckBox.Text = "Número"
        Me.uxfltNumeroMaterial.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltNumeroMaterial.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltNumeroMaterial.Estilo = Recursos.FiltroBase.EstiloControl.NoDefinido
        Me.uxfltNumeroMaterial.Location = New System.Drawing.Point(15, 44)
        Me.uxfltNumeroMaterial.MargenPanelControles = -50
        Me.uxfltNumeroMaterial.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltNumeroMaterial.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltNumeroMaterial.Name = "uxfltNumeroMaterial"
        Me.uxfltNumeroMaterial.NombreParametro = "@IdManual"
        Me.uxfltNumeroMaterial.Size = New System.Drawing.Size(235, 24)
        Me.uxfltNumeroMaterial.TabIndex = 9
        Me.uxfltNumeroMaterial.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltNumeroMaterial.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Inicio
        Me.uxfltNumeroMaterial.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        'uxfltTipoManual
        Me.uxfltTipoManual.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfltTipoManual.AutoCargarDatos = True
        Me.uxfltTipoManual.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoManual.CheckBox.AutoSize = True
        Me.uxfltTipoManual.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoManual.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltTipoManual.CheckBox.Name = "uxchkFiltro"
        Me.uxfltTipoManual.CheckBox.Size = New System.Drawing.Size(118, 17)
        Me.uxfltTipoManual.CheckBox.TabIndex = 0
        Me.uxfltTipoManual.CheckBox.Text = "Tipos de materiales"
        Me.uxfltTipoManual.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltTipoManual.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltTipoManual.Estilo = Recursos.FiltroBase.EstiloControl.NoDefinido
        Me.uxfltTipoManual.Location = New System.Drawing.Point(516, 20)
        Me.uxfltTipoManual.MargenPanelControles = 0
        Me.uxfltTipoManual.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltTipoManual.MiembroMostrar = "Nombre"
        Me.uxfltTipoManual.MiembroValor = "IdTipoMaterial"
        Me.uxfltTipoManual.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltTipoManual.Name = "uxfltTipoManual"
        Me.uxfltTipoManual.NombreParametro = Nothing
        Me.uxfltTipoManual.ProcSelect = "up_fe_TiposMateriales_Select"
        Me.uxfltTipoManual.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxfltTipoManual.Size = New System.Drawing.Size(370, 101)
        Me.uxfltTipoManual.TabIndex = 2
        'uxfltActivo
        Me.uxfltActivo.BackColor = System.Drawing.Color.Transparent
        Me.uxfltActivo.CargarConSiNo = True
        Me.uxfltActivo.CheckBox.AutoSize = True
        Me.uxfltActivo.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltActivo.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltActivo.CheckBox.Name = "uxchkFiltro"
        Me.uxfltActivo.CheckBox.Size = New System.Drawing.Size(56, 17)
        Me.uxfltActivo.CheckBox.TabIndex = 0
        Me.uxfltActivo.CheckBox.Text = "Activo"
        Me.uxfltActivo.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltActivo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltActivo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltActivo.Estilo = Recursos.FiltroBase.EstiloControl.NoDefinido
        Me.uxfltActivo.Location = New System.Drawing.Point(15, 68)
        Me.uxfltActivo.MargenPanelControles = -50
        Me.uxfltActivo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltActivo.MiembroMostrar = Nothing
        Me.uxfltActivo.MiembroValor = Nothing
        Me.uxfltActivo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltActivo.Name = "uxfltActivo"
        Me.uxfltActivo.NombreParametro = "@Activo"
        Me.uxfltActivo.ProcSelect = Nothing
        Me.uxfltActivo.Size = New System.Drawing.Size(124, 24)
        Me.uxfltActivo.TabIndex = 1
        'uxfltNombreMaterial
        Me.uxfltNombreMaterial.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNombreMaterial.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltNombreMaterial.CheckBox.AutoSize = True
        Me.uxfltNombreMaterial.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNombreMaterial.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltNombreMaterial.CheckBox.Name = "uxchkFiltro"
        Me.uxfltNombreMaterial.CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.uxfltNombreMaterial.CheckBox.TabIndex = 0
        Me.uxfltNombreMaterial.CheckBox.Text = "Nombre"
        Me.uxfltNombreMaterial.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltNombreMaterial.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltNombreMaterial.Estilo = Recursos.FiltroBase.EstiloControl.NoDefinido
        Me.uxfltNombreMaterial.Location = New System.Drawing.Point(15, 20)
        Me.uxfltNombreMaterial.MargenPanelControles = -50
        Me.uxfltNombreMaterial.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltNombreMaterial.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltNombreMaterial.Name = "uxfltNombreMaterial"
        Me.uxfltNombreMaterial.NombreParametro = "@Nombre"
        Me.uxfltNombreMaterial.Size = New System.Drawing.Size(372, 24)
        Me.uxfltNombreMaterial.TabIndex = 0
        Me.uxfltNombreMaterial.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltNombreMaterial.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Inicio
        Me.uxfltNombreMaterial.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        'uxTabPageDocumentos
        Me.uxTabPageDocumentos.Controls.Add(Me.uxpnlDocumentos)
        Me.uxTabPageDocumentos.Controls.Add(Me.uxgbxDocumentos)
        Me.uxTabPageDocumentos.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageDocumentos.Name = "uxTabPageDocumentos"
        Me.uxTabPageDocumentos.Size = New System.Drawing.Size(1009, 635)
        Me.uxTabPageDocumentos.TabIndex = 2
        Me.uxTabPageDocumentos.Text = "Documentos"
        Me.uxTabPageDocumentos.UseVisualStyleBackColor = True
        'uxpnlDocumentos
        Me.uxpnlDocumentos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlDocumentos.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlDocumentos.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.OcultarBotones
        Me.uxpnlDocumentos.Button = Me.uxbtnBuscarDocumentos
        Me.uxpnlDocumentos.CampoIdAsignados = "IdCursoDocumento"
        Me.uxpnlDocumentos.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDocumentos.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDocumentos.ColumnaIntegridadReferencial = "IdDocumento"
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdCursoDocumentoA)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdCursoA)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdDocumentoA)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnTipoDocumentoA)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnDocumentoA)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnModalidadesA)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnTipoDatosA)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnIdCursoDocumentoD)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnIdCursoD)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnIdDocumentoD)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnTipoDocumentoD)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnDocumentoD)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnModalidadesD)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnTipoDatosD)
        Me.uxpnlDocumentos.Cursor = System.Windows.Forms.Cursors.Default
        Me.uxpnlDocumentos.DataTableAsignados = Nothing
        Me.uxpnlDocumentos.DataTableDisponibles = Nothing
        Me.uxpnlDocumentos.GridAsignadosAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlDocumentos.GridAsignadosColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlDocumentos.GridAsignadosMinimunWidth = 0
        Me.uxpnlDocumentos.GridDisponiblesAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlDocumentos.GridDisponiblesColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlDocumentos.GridDisponiblesMinimunWidth = 0
        Me.uxpnlDocumentos.LabelAsignados = "Documentos asignados"
        Me.uxpnlDocumentos.LabelDisponibles = "Documentos disponibles"
        Me.uxpnlDocumentos.Location = New System.Drawing.Point(0, 142)
        Me.uxpnlDocumentos.MinimumSize = New System.Drawing.Size(333, 288)
        Me.uxpnlDocumentos.Name = "uxpnlDocumentos"
        Me.uxpnlDocumentos.ParametroIdAsignados = "@IdCursoDocumento"
        parametroGuardarColumna1Tab3.NombreColumna = "IdCurso"
        parametroGuardarColumna1Tab3.NombreParametro = "@IdCurso"
        parametroGuardarColumna1Tab3.TipoDato = System.Data.SqlDbType.Int
        parametroGuardarColumna1Tab3.ValorPorDefecto = Nothing
        parametroGuardarColumna2Tab3.NombreColumna = "IdDocumento"
        parametroGuardarColumna2Tab3.NombreParametro = "@IdDocumento"
        parametroGuardarColumna2Tab3.TipoDato = System.Data.SqlDbType.Int
        parametroGuardarColumna2Tab3.ValorPorDefecto = Nothing
        Me.uxpnlDocumentos.ParametrosGuardar.Add(parametroGuardarColumna1Tab3)
        Me.uxpnlDocumentos.ParametrosGuardar.Add(parametroGuardarColumna2Tab3)
        Me.uxpnlDocumentos.ParametrosSelectAsignados.Add(New System.Data.SqlClient.SqlParameter("@IdCurso", System.Data.SqlDbType.Int))
        Me.uxpnlDocumentos.ParametrosSelectAsignados.Add(New System.Data.SqlClient.SqlParameter("@EsDiploma", System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "0"))
        Me.uxpnlDocumentos.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdCurso", System.Data.SqlDbType.Int))
        Me.uxpnlDocumentos.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdTipoModalidad", System.Data.SqlDbType.Int))
        Me.uxpnlDocumentos.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@EsDiploma", System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "0"))
        Me.uxpnlDocumentos.ProcDeleteAsignados = "up_fe_Cursos_Documentos_Delete"
        Me.uxpnlDocumentos.ProcInsertAsignados = "up_fe_Cursos_Documentos_Insert"
        Me.uxpnlDocumentos.ProcSelectAsignados = "up_fe_Cursos_Documentos_Select"
        Me.uxpnlDocumentos.ProcSelectDisponibles = "up_fe_Cursos_Documentos_Select_Disponibles"
        Me.uxpnlDocumentos.Size = New System.Drawing.Size(999, 490)
        Me.uxpnlDocumentos.TabIndex = 1
        'uxbtnBuscarDocumentos
        Me.uxbtnBuscarDocumentos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarDocumentos.Location = New System.Drawing.Point(916, 18)
        Me.uxbtnBuscarDocumentos.Name = "uxbtnBuscarDocumentos"
        Me.uxbtnBuscarDocumentos.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscarDocumentos.TabIndex = 4
        Me.uxbtnBuscarDocumentos.Tag = ""
        Me.uxbtnBuscarDocumentos.Text = "Buscar"
        Me.uxbtnBuscarDocumentos.UseVisualStyleBackColor = True
        'uxColumnIdCursoDocumentoA
        Me.uxColumnIdCursoDocumentoA.DataPropertyName = "IdCursoDocumento"
        Me.uxColumnIdCursoDocumentoA.HeaderText = "IdCursoDocumento"
        Me.uxColumnIdCursoDocumentoA.Name = "uxColumnIdCursoDocumentoA"
        Me.uxColumnIdCursoDocumentoA.Visible = False
        'uxColumnIdCursoA
        Me.uxColumnIdCursoA.DataPropertyName = "IdCurso"
        Me.uxColumnIdCursoA.HeaderText = "IdCurso"
        Me.uxColumnIdCursoA.Name = "uxColumnIdCursoA"
        Me.uxColumnIdCursoA.Visible = False
        'uxColumnIdDocumentoA
        Me.uxColumnIdDocumentoA.DataPropertyName = "IdDocumento"
        Me.uxColumnIdDocumentoA.HeaderText = "IdDocumento"
        Me.uxColumnIdDocumentoA.Name = "uxColumnIdDocumentoA"
        Me.uxColumnIdDocumentoA.Visible = False
        'uxColumnTipoDocumentoA
        Me.uxColumnTipoDocumentoA.DataPropertyName = "TipoDocumento"
        Me.uxColumnTipoDocumentoA.HeaderText = "Tipo de documento"
        Me.uxColumnTipoDocumentoA.Name = "uxColumnTipoDocumentoA"
        'uxColumnDocumentoA
        Me.uxColumnDocumentoA.DataPropertyName = "Documento"
        Me.uxColumnDocumentoA.HeaderText = "Documento"
        Me.uxColumnDocumentoA.Name = "uxColumnDocumentoA"
        'uxColumnModalidadesA
        Me.uxColumnModalidadesA.DataPropertyName = "Modalidades"
        Me.uxColumnModalidadesA.HeaderText = "Modalidades"
        Me.uxColumnModalidadesA.Name = "uxColumnModalidadesA"
        'uxColumnTipoDatosA
        Me.uxColumnTipoDatosA.DataPropertyName = "TipoDatos"
        Me.uxColumnTipoDatosA.HeaderText = "Tipo de datos"
        Me.uxColumnTipoDatosA.Name = "uxColumnTipoDatosA"
        'uxColumnIdCursoDocumentoD
        Me.uxColumnIdCursoDocumentoD.DataPropertyName = "IdCursoDocumento"
        Me.uxColumnIdCursoDocumentoD.HeaderText = "IdCursoDocumento"
        Me.uxColumnIdCursoDocumentoD.Name = "uxColumnIdCursoDocumentoD"
        Me.uxColumnIdCursoDocumentoD.Visible = False
        'uxColumnIdCursoD
        Me.uxColumnIdCursoD.DataPropertyName = "IdCurso"
        Me.uxColumnIdCursoD.HeaderText = "IdCurso"
        Me.uxColumnIdCursoD.Name = "uxColumnIdCursoD"
        Me.uxColumnIdCursoD.Visible = False
        'uxColumnIdDocumentoD
        Me.uxColumnIdDocumentoD.DataPropertyName = "IdDocumento"
        Me.uxColumnIdDocumentoD.HeaderText = "IdDocumento"
        Me.uxColumnIdDocumentoD.Name = "uxColumnIdDocumentoD"
        Me.uxColumnIdDocumentoD.Visible = False
        'uxColumnTipoDocumentoD
        Me.uxColumnTipoDocumentoD.DataPropertyName = "TipoDocumento"
        Me.uxColumnTipoDocumentoD.HeaderText = "Tipo de documento"
        Me.uxColumnTipoDocumentoD.Name = "uxColumnTipoDocumentoD"
        'uxColumnDocumentoD
        Me.uxColumnDocumentoD.DataPropertyName = "Documento"
        Me.uxColumnDocumentoD.HeaderText = "Documento"
        Me.uxColumnDocumentoD.Name = "uxColumnDocumentoD"
        'uxColumnModalidadesD
        Me.uxColumnModalidadesD.DataPropertyName = "Modalidades"
        Me.uxColumnModalidadesD.HeaderText = "Modalidades"
        Me.uxColumnModalidadesD.Name = "uxColumnModalidadesD"
        'uxColumnTipoDatosD
        Me.uxColumnTipoDatosD.DataPropertyName = "TipoDatos"
        Me.uxColumnTipoDatosD.HeaderText = "Tipo de datos"
        Me.uxColumnTipoDatosD.Name = "uxColumnTipoDatosD"
        'uxgbxDocumentos
        Me.uxgbxDocumentos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxDocumentos.Controls.Add(Me.uxbtnBuscarDocumentos)
        Me.uxgbxDocumentos.Controls.Add(Me.uxchkTipoDocumento)
        Me.uxgbxDocumentos.Controls.Add(Me.uxchkNombreDocumento)
        Me.uxgbxDocumentos.Controls.Add(Me.uxtxtNombreDocumento)
        Me.uxgbxDocumentos.Controls.Add(Me.uxlstTipoDocumento)
        Me.uxgbxDocumentos.Location = New System.Drawing.Point(8, 3)
        Me.uxgbxDocumentos.Name = "uxgbxDocumentos"
        Me.uxgbxDocumentos.Size = New System.Drawing.Size(991, 133)
        Me.uxgbxDocumentos.TabIndex = 0
        Me.uxgbxDocumentos.TabStop = False
        Me.uxgbxDocumentos.Text = "Búsqueda de documentos"
        'uxchkTipoDocumento
        Me.uxchkTipoDocumento.AutoSize = True
        Me.uxchkTipoDocumento.Location = New System.Drawing.Point(15, 45)
        Me.uxchkTipoDocumento.Name = "uxchkTipoDocumento"
        Me.uxchkTipoDocumento.Size = New System.Drawing.Size(102, 17)
        Me.uxchkTipoDocumento.TabIndex = 2
        Me.uxchkTipoDocumento.Text = "Tipo documento"
        Me.uxchkTipoDocumento.UseVisualStyleBackColor = True
        'uxchkNombreDocumento
        Me.uxchkNombreDocumento.AutoSize = True
        Me.uxchkNombreDocumento.Location = New System.Drawing.Point(15, 20)
        Me.uxchkNombreDocumento.Name = "uxchkNombreDocumento"
        Me.uxchkNombreDocumento.Size = New System.Drawing.Size(63, 17)
        Me.uxchkNombreDocumento.TabIndex = 0
        Me.uxchkNombreDocumento.Text = "Nombre"
        Me.uxchkNombreDocumento.UseVisualStyleBackColor = True
        'uxtxtNombreDocumento
        Me.uxtxtNombreDocumento.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtNombreDocumento.Location = New System.Drawing.Point(84, 18)
        Me.uxtxtNombreDocumento.Name = "uxtxtNombreDocumento"
        Me.uxtxtNombreDocumento.Size = New System.Drawing.Size(253, 21)
        Me.uxtxtNombreDocumento.TabIndex = 1
        Me.uxtxtNombreDocumento.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        Me.uxtxtNombreDocumento.Visible = False
        'uxlstTipoDocumento
        Me.uxlstTipoDocumento.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxlstTipoDocumento.FormattingEnabled = True
        Me.uxlstTipoDocumento.Location = New System.Drawing.Point(15, 68)
        Me.uxlstTipoDocumento.MiembroMostrar = Nothing
        Me.uxlstTipoDocumento.MiembroValor = Nothing
        Me.uxlstTipoDocumento.Name = "uxlstTipoDocumento"
        Me.uxlstTipoDocumento.ProcSelect = Nothing
        Me.uxlstTipoDocumento.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxlstTipoDocumento.Size = New System.Drawing.Size(297, 56)
        Me.uxlstTipoDocumento.TabIndex = 3
        Me.uxlstTipoDocumento.Visible = False
        'uxTabPageDocumentacion
        Me.uxTabPageDocumentacion.Controls.Add(Me.uxpnlDocumentacion)
        Me.uxTabPageDocumentacion.Controls.Add(Me.uxgbxDocumentacion)
        Me.uxTabPageDocumentacion.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageDocumentacion.Name = "uxTabPageDocumentacion"
        Me.uxTabPageDocumentacion.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageDocumentacion.Size = New System.Drawing.Size(1009, 635)
        Me.uxTabPageDocumentacion.TabIndex = 1
        Me.uxTabPageDocumentacion.Text = "Documentación"
        Me.uxTabPageDocumentacion.UseVisualStyleBackColor = True
        'uxpnlDocumentacion
        Me.uxpnlDocumentacion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlDocumentacion.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlDocumentacion.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.OcultarBotones
        Me.uxpnlDocumentacion.Button = Me.uxbtnBuscarDocumentacion
        Me.uxpnlDocumentacion.CampoIdAsignados = "IdCursoDocumentacion"
        Me.uxpnlDocumentacion.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDocumentacion.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDocumentacion.ColumnaIntegridadReferencial = "IdDocumentacion"
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnIdCursoDocumentacionA)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnIdCursoA2)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnIdDocumentacionA)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnTipoDocumentacionA)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnDocumentacionA)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnModalidadesA2)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnIdCursoDocumentacionD)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnIdCursoD2)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnIdDocumentacionD)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnTipoDocumentacionD)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnDocumentacionD)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnModalidadesD2)
        Me.uxpnlDocumentacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.uxpnlDocumentacion.DataTableAsignados = Nothing
        Me.uxpnlDocumentacion.DataTableDisponibles = Nothing
        Me.uxpnlDocumentacion.GridAsignadosAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlDocumentacion.GridAsignadosColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlDocumentacion.GridAsignadosMinimunWidth = 0
        Me.uxpnlDocumentacion.GridDisponiblesAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlDocumentacion.GridDisponiblesColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlDocumentacion.GridDisponiblesMinimunWidth = 0
        Me.uxpnlDocumentacion.LabelAsignados = "Documentación asignada"
        Me.uxpnlDocumentacion.LabelDisponibles = "Documentación disponible"
        Me.uxpnlDocumentacion.Location = New System.Drawing.Point(0, 142)
        Me.uxpnlDocumentacion.MinimumSize = New System.Drawing.Size(333, 288)
        Me.uxpnlDocumentacion.Name = "uxpnlDocumentacion"
        Me.uxpnlDocumentacion.ParametroIdAsignados = "@IdCursoDocumentacion"
        parametroGuardarColumna1Tab4.NombreColumna = "IdCurso"
        parametroGuardarColumna1Tab4.NombreParametro = "@IdCurso"
        parametroGuardarColumna1Tab4.TipoDato = System.Data.SqlDbType.Int
        parametroGuardarColumna1Tab4.ValorPorDefecto = Nothing
        parametroGuardarColumna2Tab4.NombreColumna = "IdDocumentacion"
        parametroGuardarColumna2Tab4.NombreParametro = "@IdDocumentacion"
        parametroGuardarColumna2Tab4.TipoDato = System.Data.SqlDbType.Int
        parametroGuardarColumna2Tab4.ValorPorDefecto = Nothing
        Me.uxpnlDocumentacion.ParametrosGuardar.Add(parametroGuardarColumna1Tab4)
        Me.uxpnlDocumentacion.ParametrosGuardar.Add(parametroGuardarColumna2Tab4)
        Me.uxpnlDocumentacion.ParametrosSelectAsignados.Add(New System.Data.SqlClient.SqlParameter("@IdCurso", System.Data.SqlDbType.Int))
        Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdCurso", System.Data.SqlDbType.Int))
        Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdTipoModalidad", System.Data.SqlDbType.Int))
        Me.uxpnlDocumentacion.ProcDeleteAsignados = "up_fe_Cursos_Documentacion_Delete"
        Me.uxpnlDocumentacion.ProcInsertAsignados = "up_fe_Cursos_Documentacion_Insert"
        Me.uxpnlDocumentacion.ProcSelectAsignados = "up_fe_Cursos_Documentacion_Select"
        Me.uxpnlDocumentacion.ProcSelectDisponibles = "up_fe_Cursos_Documentacion_Select_Disponibles"
        Me.uxpnlDocumentacion.Size = New System.Drawing.Size(999, 490)
        Me.uxpnlDocumentacion.TabIndex = 1
        'uxbtnBuscarDocumentacion
        Me.uxbtnBuscarDocumentacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarDocumentacion.Location = New System.Drawing.Point(916, 18)
        Me.uxbtnBuscarDocumentacion.Name = "uxbtnBuscarDocumentacion"
        Me.uxbtnBuscarDocumentacion.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscarDocumentacion.TabIndex = 4
        Me.uxbtnBuscarDocumentacion.Tag = ""
        Me.uxbtnBuscarDocumentacion.Text = "Buscar"
        Me.uxbtnBuscarDocumentacion.UseVisualStyleBackColor = True
        'uxColumnIdCursoDocumentacionA
        Me.uxColumnIdCursoDocumentacionA.DataPropertyName = "IdCursoDocumentacion"
        Me.uxColumnIdCursoDocumentacionA.HeaderText = "IdCursoDocumentacion"
        Me.uxColumnIdCursoDocumentacionA.Name = "uxColumnIdCursoDocumentacionA"
        Me.uxColumnIdCursoDocumentacionA.Visible = False
        'uxColumnIdCursoA2
        Me.uxColumnIdCursoA2.DataPropertyName = "IdCurso"
        Me.uxColumnIdCursoA2.HeaderText = "IdCurso"
        Me.uxColumnIdCursoA2.Name = "uxColumnIdCursoA2"
        Me.uxColumnIdCursoA2.Visible = False
        'uxColumnIdDocumentacionA
        Me.uxColumnIdDocumentacionA.DataPropertyName = "IdDocumentacion"
        Me.uxColumnIdDocumentacionA.HeaderText = "IdDocumentacion"
        Me.uxColumnIdDocumentacionA.Name = "uxColumnIdDocumentacionA"
        Me.uxColumnIdDocumentacionA.Visible = False
        'uxColumnTipoDocumentacionA
        Me.uxColumnTipoDocumentacionA.DataPropertyName = "TipoDocumentacion"
        Me.uxColumnTipoDocumentacionA.HeaderText = "Tipo de documentación"
        Me.uxColumnTipoDocumentacionA.Name = "uxColumnTipoDocumentacionA"
        'uxColumnDocumentacionA
        Me.uxColumnDocumentacionA.DataPropertyName = "Documentacion"
        Me.uxColumnDocumentacionA.HeaderText = "Documentación"
        Me.uxColumnDocumentacionA.Name = "uxColumnDocumentacionA"
        'uxColumnModalidadesA2
        Me.uxColumnModalidadesA2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnModalidadesA2.DataPropertyName = "Modalidades"
        Me.uxColumnModalidadesA2.HeaderText = "Modalidades"
        Me.uxColumnModalidadesA2.Name = "uxColumnModalidadesA2"
        'uxColumnIdCursoDocumentacionD
        Me.uxColumnIdCursoDocumentacionD.DataPropertyName = "IdCursoDocumentacion"
        Me.uxColumnIdCursoDocumentacionD.HeaderText = "IdCursoDocumentacion"
        Me.uxColumnIdCursoDocumentacionD.Name = "uxColumnIdCursoDocumentacionD"
        Me.uxColumnIdCursoDocumentacionD.Visible = False
        'uxColumnIdCursoD2
        Me.uxColumnIdCursoD2.DataPropertyName = "IdCurso"
        Me.uxColumnIdCursoD2.HeaderText = "IdCurso"
        Me.uxColumnIdCursoD2.Name = "uxColumnIdCursoD2"
        Me.uxColumnIdCursoD2.Visible = False
        'uxColumnIdDocumentacionD
        Me.uxColumnIdDocumentacionD.DataPropertyName = "IdDocumentacion"
        Me.uxColumnIdDocumentacionD.HeaderText = "IdDocumentacion"
        Me.uxColumnIdDocumentacionD.Name = "uxColumnIdDocumentacionD"
        Me.uxColumnIdDocumentacionD.Visible = False
        'uxColumnTipoDocumentacionD
        Me.uxColumnTipoDocumentacionD.DataPropertyName = "TipoDocumentacion"
        Me.uxColumnTipoDocumentacionD.HeaderText = "Tipo de documentación"
        Me.uxColumnTipoDocumentacionD.Name = "uxColumnTipoDocumentacionD"
        'uxColumnDocumentacionD
        Me.uxColumnDocumentacionD.DataPropertyName = "Documentacion"
        Me.uxColumnDocumentacionD.HeaderText = "Documentación"
        Me.uxColumnDocumentacionD.Name = "uxColumnDocumentacionD"
        'uxColumnModalidadesD2
        Me.uxColumnModalidadesD2.DataPropertyName = "Modalidades"
        Me.uxColumnModalidadesD2.HeaderText = "Modalidades"
        Me.uxColumnModalidadesD2.Name = "uxColumnModalidadesD2"
        'uxgbxDocumentacion
        Me.uxgbxDocumentacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxDocumentacion.Controls.Add(Me.uxbtnBuscarDocumentacion)
        Me.uxgbxDocumentacion.Controls.Add(Me.uxchkTipoDocumentacion)
        Me.uxgbxDocumentacion.Controls.Add(Me.uxchkNombreDocumentacion)
        Me.uxgbxDocumentacion.Controls.Add(Me.uxtxtNombreDocumentacion)
        Me.uxgbxDocumentacion.Controls.Add(Me.uxlstTipoDocumentacion)
        Me.uxgbxDocumentacion.Location = New System.Drawing.Point(8, 3)
        Me.uxgbxDocumentacion.Name = "uxgbxDocumentacion"
        Me.uxgbxDocumentacion.Size = New System.Drawing.Size(991, 133)
        Me.uxgbxDocumentacion.TabIndex = 0
        Me.uxgbxDocumentacion.TabStop = False
        Me.uxgbxDocumentacion.Text = "Búsqueda de documentación"
        'uxchkTipoDocumentacion
        Me.uxchkTipoDocumentacion.AutoSize = True
        Me.uxchkTipoDocumentacion.Location = New System.Drawing.Point(15, 45)
        Me.uxchkTipoDocumentacion.Name = "uxchkTipoDocumentacion"
        Me.uxchkTipoDocumentacion.Size = New System.Drawing.Size(121, 17)
        Me.uxchkTipoDocumentacion.TabIndex = 2
        Me.uxchkTipoDocumentacion.Text = "Tipo documentación"
        Me.uxchkTipoDocumentacion.UseVisualStyleBackColor = True
        'uxchkNombreDocumentacion
        Me.uxchkNombreDocumentacion.AutoSize = True
        Me.uxchkNombreDocumentacion.Location = New System.Drawing.Point(15, 20)
        Me.uxchkNombreDocumentacion.Name = "uxchkNombreDocumentacion"
        Me.uxchkNombreDocumentacion.Size = New System.Drawing.Size(63, 17)
        Me.uxchkNombreDocumentacion.TabIndex = 0
        Me.uxchkNombreDocumentacion.Text = "Nombre"
        Me.uxchkNombreDocumentacion.UseVisualStyleBackColor = True
        'uxtxtNombreDocumentacion
        Me.uxtxtNombreDocumentacion.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtNombreDocumentacion.Location = New System.Drawing.Point(84, 18)
        Me.uxtxtNombreDocumentacion.Name = "uxtxtNombreDocumentacion"
        Me.uxtxtNombreDocumentacion.Size = New System.Drawing.Size(253, 21)
        Me.uxtxtNombreDocumentacion.TabIndex = 1
        Me.uxtxtNombreDocumentacion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        Me.uxtxtNombreDocumentacion.Visible = False
        'uxlstTipoDocumentacion
        Me.uxlstTipoDocumentacion.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxlstTipoDocumentacion.FormattingEnabled = True
        Me.uxlstTipoDocumentacion.Location = New System.Drawing.Point(15, 68)
        Me.uxlstTipoDocumentacion.MiembroMostrar = Nothing
        Me.uxlstTipoDocumentacion.MiembroValor = Nothing
        Me.uxlstTipoDocumentacion.Name = "uxlstTipoDocumentacion"
        Me.uxlstTipoDocumentacion.ProcSelect = Nothing
        Me.uxlstTipoDocumentacion.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxlstTipoDocumentacion.Size = New System.Drawing.Size(297, 56)
        Me.uxlstTipoDocumentacion.TabIndex = 3
        Me.uxlstTipoDocumentacion.Visible = False
        'uxTabPageDiplomas
        Me.uxTabPageDiplomas.Controls.Add(Me.uxpnlDiplomas)
        Me.uxTabPageDiplomas.Controls.Add(Me.uxgbxDiplomas)
        Me.uxTabPageDiplomas.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageDiplomas.Name = "uxTabPageDiplomas"
        Me.uxTabPageDiplomas.Size = New System.Drawing.Size(1009, 635)
        Me.uxTabPageDiplomas.TabIndex = 3
        Me.uxTabPageDiplomas.Text = "Diplomas"
        Me.uxTabPageDiplomas.UseVisualStyleBackColor = True
        'uxpnlDiplomas
        Me.uxpnlDiplomas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlDiplomas.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlDiplomas.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.OcultarBotones
        Me.uxpnlDiplomas.Button = Me.uxbtnBuscarDiplomas
        Me.uxpnlDiplomas.CampoIdAsignados = "IdCursoDocumento"
        Me.uxpnlDiplomas.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDiplomas.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDiplomas.ColumnaIntegridadReferencial = "IdDocumento"
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnIdCursoDocumentoA3)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnIdCursoA3)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnIdDocumentoA3)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnTipoDocumentoA3)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnDocumentoA3)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnModalidadesA3)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnTipoDatosA3)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnIdCursoDocumentoD3)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnIdCursoD3)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnIdDocumentoD3)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnTipoDocumentoD3)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnDocumentoD3)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnModalidadesD3)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnTipoDatosD3)
        Me.uxpnlDiplomas.Cursor = System.Windows.Forms.Cursors.Default
        Me.uxpnlDiplomas.DataTableAsignados = Nothing
        Me.uxpnlDiplomas.DataTableDisponibles = Nothing
        Me.uxpnlDiplomas.GridAsignadosAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlDiplomas.GridAsignadosColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlDiplomas.GridAsignadosMinimunWidth = 0
        Me.uxpnlDiplomas.GridDisponiblesAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlDiplomas.GridDisponiblesColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlDiplomas.GridDisponiblesMinimunWidth = 0
        Me.uxpnlDiplomas.LabelAsignados = "Diplomas asignados"
        Me.uxpnlDiplomas.LabelDisponibles = "Diplomas disponibles"
        Me.uxpnlDiplomas.Location = New System.Drawing.Point(0, 142)
        Me.uxpnlDiplomas.MinimumSize = New System.Drawing.Size(333, 288)
        Me.uxpnlDiplomas.Name = "uxpnlDiplomas"
        Me.uxpnlDiplomas.ParametroIdAsignados = "@IdCursoDocumento"
        parametroGuardarColumna1Tab6.NombreColumna = "IdCurso"
        parametroGuardarColumna1Tab6.NombreParametro = "@IdCurso"
        parametroGuardarColumna1Tab6.TipoDato = System.Data.SqlDbType.Int
        parametroGuardarColumna1Tab6.ValorPorDefecto = Nothing
        parametroGuardarColumna2Tab6.NombreColumna = "IdDocumento"
        parametroGuardarColumna2Tab6.NombreParametro = "@IdDocumento"
        parametroGuardarColumna2Tab6.TipoDato = System.Data.SqlDbType.Int
        parametroGuardarColumna2Tab6.ValorPorDefecto = Nothing
        Me.uxpnlDiplomas.ParametrosGuardar.Add(parametroGuardarColumna1Tab6)
        Me.uxpnlDiplomas.ParametrosGuardar.Add(parametroGuardarColumna2Tab6)
        Me.uxpnlDiplomas.ParametrosSelectAsignados.Add(New System.Data.SqlClient.SqlParameter("@IdCurso", System.Data.SqlDbType.Int))
        Me.uxpnlDiplomas.ParametrosSelectAsignados.Add(New System.Data.SqlClient.SqlParameter("@EsDiploma", System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "1"))
        Me.uxpnlDiplomas.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdCurso", System.Data.SqlDbType.Int))
        Me.uxpnlDiplomas.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdTipoModalidad", System.Data.SqlDbType.Int))
        Me.uxpnlDiplomas.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@EsDiploma", System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "1"))
        Me.uxpnlDiplomas.ProcDeleteAsignados = "up_fe_Cursos_Documentos_Delete"
        Me.uxpnlDiplomas.ProcInsertAsignados = "up_fe_Cursos_Documentos_Insert"
        Me.uxpnlDiplomas.ProcSelectAsignados = "up_fe_Cursos_Documentos_Select"
        Me.uxpnlDiplomas.ProcSelectDisponibles = "up_fe_Cursos_Documentos_Select_Disponibles"
        Me.uxpnlDiplomas.Size = New System.Drawing.Size(999, 490)
        Me.uxpnlDiplomas.TabIndex = 1
        'uxbtnBuscarDiplomas
        Me.uxbtnBuscarDiplomas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarDiplomas.Location = New System.Drawing.Point(916, 18)
        Me.uxbtnBuscarDiplomas.Name = "uxbtnBuscarDiplomas"
        Me.uxbtnBuscarDiplomas.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscarDiplomas.TabIndex = 4
        Me.uxbtnBuscarDiplomas.Tag = ""
        Me.uxbtnBuscarDiplomas.Text = "Buscar"
        Me.uxbtnBuscarDiplomas.UseVisualStyleBackColor = True
        'uxColumnIdCursoDocumentoA3
        Me.uxColumnIdCursoDocumentoA3.DataPropertyName = "IdCursoDocumento"
        Me.uxColumnIdCursoDocumentoA3.HeaderText = "IdCursoDocumento"
        Me.uxColumnIdCursoDocumentoA3.Name = "uxColumnIdCursoDocumentoA3"
        Me.uxColumnIdCursoDocumentoA3.Visible = False
        'uxColumnIdCursoA3
        Me.uxColumnIdCursoA3.DataPropertyName = "IdCurso"
        Me.uxColumnIdCursoA3.HeaderText = "IdCurso"
        Me.uxColumnIdCursoA3.Name = "uxColumnIdCursoA3"
        Me.uxColumnIdCursoA3.Visible = False
        'uxColumnIdDocumentoA3
        Me.uxColumnIdDocumentoA3.DataPropertyName = "IdDocumento"
        Me.uxColumnIdDocumentoA3.HeaderText = "IdDocumento"
        Me.uxColumnIdDocumentoA3.Name = "uxColumnIdDocumentoA3"
        Me.uxColumnIdDocumentoA3.Visible = False
        'uxColumnTipoDocumentoA3
        Me.uxColumnTipoDocumentoA3.DataPropertyName = "TipoDocumento"
        Me.uxColumnTipoDocumentoA3.HeaderText = "Tipo de documento"
        Me.uxColumnTipoDocumentoA3.Name = "uxColumnTipoDocumentoA3"
        'uxColumnDocumentoA3
        Me.uxColumnDocumentoA3.DataPropertyName = "Documento"
        Me.uxColumnDocumentoA3.HeaderText = "Documento"
        Me.uxColumnDocumentoA3.Name = "uxColumnDocumentoA3"
        'uxColumnModalidadesA3
        Me.uxColumnModalidadesA3.DataPropertyName = "Modalidades"
        Me.uxColumnModalidadesA3.HeaderText = "Modalidades"
        Me.uxColumnModalidadesA3.Name = "uxColumnModalidadesA3"
        'uxColumnTipoDatosA3
        Me.uxColumnTipoDatosA3.DataPropertyName = "TipoDatos"
        Me.uxColumnTipoDatosA3.HeaderText = "Tipo de datos"
        Me.uxColumnTipoDatosA3.Name = "uxColumnTipoDatosA3"
        'uxColumnIdCursoDocumentoD3
        Me.uxColumnIdCursoDocumentoD3.DataPropertyName = "IdCursoDocumento"
        Me.uxColumnIdCursoDocumentoD3.HeaderText = "IdCursoDocumento"
        Me.uxColumnIdCursoDocumentoD3.Name = "uxColumnIdCursoDocumentoD3"
        Me.uxColumnIdCursoDocumentoD3.Visible = False
        'uxColumnIdCursoD3
        Me.uxColumnIdCursoD3.DataPropertyName = "IdCurso"
        Me.uxColumnIdCursoD3.HeaderText = "IdCurso"
        Me.uxColumnIdCursoD3.Name = "uxColumnIdCursoD3"
        Me.uxColumnIdCursoD3.Visible = False
        'uxColumnIdDocumentoD3
        Me.uxColumnIdDocumentoD3.DataPropertyName = "IdDocumento"
        Me.uxColumnIdDocumentoD3.HeaderText = "IdDocumento"
        Me.uxColumnIdDocumentoD3.Name = "uxColumnIdDocumentoD3"
        Me.uxColumnIdDocumentoD3.Visible = False
        'uxColumnTipoDocumentoD3
        Me.uxColumnTipoDocumentoD3.DataPropertyName = "TipoDocumento"
        Me.uxColumnTipoDocumentoD3.HeaderText = "Tipo de documento"
        Me.uxColumnTipoDocumentoD3.Name = "uxColumnTipoDocumentoD3"
        'uxColumnDocumentoD3
        Me.uxColumnDocumentoD3.DataPropertyName = "Documento"
        Me.uxColumnDocumentoD3.HeaderText = "Documento"
        Me.uxColumnDocumentoD3.Name = "uxColumnDocumentoD3"
        'uxColumnModalidadesD3
        Me.uxColumnModalidadesD3.DataPropertyName = "Modalidades"
        Me.uxColumnModalidadesD3.HeaderText = "Modalidades"
        Me.uxColumnModalidadesD3.Name = "uxColumnModalidadesD3"
        'uxColumnTipoDatosD3
        Me.uxColumnTipoDatosD3.DataPropertyName = "TipoDatos"
        Me.uxColumnTipoDatosD3.HeaderText = "Tipo de datos"
        Me.uxColumnTipoDatosD3.Name = "uxColumnTipoDatosD3"
        'uxgbxDiplomas
        Me.uxgbxDiplomas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxDiplomas.Controls.Add(Me.uxbtnBuscarDiplomas)
        Me.uxgbxDiplomas.Controls.Add(Me.uxchkTipoDiploma)
        Me.uxgbxDiplomas.Controls.Add(Me.uxchkNombreDiploma)
        Me.uxgbxDiplomas.Controls.Add(Me.uxtxtNombreDiploma)
        Me.uxgbxDiplomas.Controls.Add(Me.uxlstTipoDiploma)
        Me.uxgbxDiplomas.Location = New System.Drawing.Point(8, 3)
        Me.uxgbxDiplomas.Name = "uxgbxDiplomas"
        Me.uxgbxDiplomas.Size = New System.Drawing.Size(991, 133)
        Me.uxgbxDiplomas.TabIndex = 0
        Me.uxgbxDiplomas.TabStop = False
        Me.uxgbxDiplomas.Text = "Búsqueda de diplomas"
        'uxchkTipoDiploma
        Me.uxchkTipoDiploma.AutoSize = True
        Me.uxchkTipoDiploma.Location = New System.Drawing.Point(15, 45)
        Me.uxchkTipoDiploma.Name = "uxchkTipoDiploma"
        Me.uxchkTipoDiploma.Size = New System.Drawing.Size(85, 17)
        Me.uxchkTipoDiploma.TabIndex = 2
        Me.uxchkTipoDiploma.Text = "Tipo diploma"
        Me.uxchkTipoDiploma.UseVisualStyleBackColor = True
        'uxchkNombreDiploma
        Me.uxchkNombreDiploma.AutoSize = True
        Me.uxchkNombreDiploma.Location = New System.Drawing.Point(15, 20)
        Me.uxchkNombreDiploma.Name = "uxchkNombreDiploma"
        Me.uxchkNombreDiploma.Size = New System.Drawing.Size(63, 17)
        Me.uxchkNombreDiploma.TabIndex = 0
        Me.uxchkNombreDiploma.Text = "Nombre"
        Me.uxchkNombreDiploma.UseVisualStyleBackColor = True
        'uxtxtNombreDiploma
        Me.uxtxtNombreDiploma.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtNombreDiploma.Location = New System.Drawing.Point(84, 18)
        Me.uxtxtNombreDiploma.Name = "uxtxtNombreDiploma"
        Me.uxtxtNombreDiploma.Size = New System.Drawing.Size(253, 21)
        Me.uxtxtNombreDiploma.TabIndex = 1
        Me.uxtxtNombreDiploma.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        Me.uxtxtNombreDiploma.Visible = False
        'uxlstTipoDiploma
        Me.uxlstTipoDiploma.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxlstTipoDiploma.FormattingEnabled = True
        Me.uxlstTipoDiploma.Location = New System.Drawing.Point(15, 68)
        Me.uxlstTipoDiploma.MiembroMostrar = Nothing
        Me.uxlstTipoDiploma.MiembroValor = Nothing
        Me.uxlstTipoDiploma.Name = "uxlstTipoDiploma"
        Me.uxlstTipoDiploma.ProcSelect = Nothing
        Me.uxlstTipoDiploma.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxlstTipoDiploma.Size = New System.Drawing.Size(297, 56)
        Me.uxlstTipoDiploma.TabIndex = 3
        Me.uxlstTipoDiploma.Visible = False
        'uxTabPageInspecciones
        Me.uxTabPageInspecciones.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageInspecciones.Name = "uxTabPageInspecciones"
        Me.uxTabPageInspecciones.Size = New System.Drawing.Size(1009, 635)
        Me.uxTabPageInspecciones.TabIndex = 7
        Me.uxTabPageInspecciones.Text = "Inspecciones"
        Me.uxTabPageInspecciones.UseVisualStyleBackColor = True
        'uxMenuGrid
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.DataTableTodo = Nothing
        Me.uxMenuGrid.Grid = Nothing
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(186, 186)
        'uxErrorProviderSugerencias
        Me.uxErrorProviderSugerencias.BlinkRate = 200
        Me.uxErrorProviderSugerencias.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.uxErrorProviderSugerencias.ContainerControl = Me
        'uxtxtCodigoGrupoCliente
        Me.uxtxtCodigoGrupoCliente.AutoCubrir = False
        Me.uxtxtCodigoGrupoCliente.AutoGuardar = False
        Me.uxtxtCodigoGrupoCliente.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoGrupoCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCodigoGrupoCliente.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCodigoGrupoCliente.Estilo = Recursos.LabelBase.EstiloControl.NoDefinido
        Me.uxtxtCodigoGrupoCliente.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NoDefinido
        Me.uxtxtCodigoGrupoCliente.Formato = Nothing
        Me.uxtxtCodigoGrupoCliente.Label.AutoSize = True
        Me.uxtxtCodigoGrupoCliente.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoGrupoCliente.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxtxtCodigoGrupoCliente.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCodigoGrupoCliente.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCodigoGrupoCliente.Label.Size = New System.Drawing.Size(69, 13)
        Me.uxtxtCodigoGrupoCliente.Label.TabIndex = 0
        Me.uxtxtCodigoGrupoCliente.Label.Text = "Cód. gru. cli."
        Me.uxtxtCodigoGrupoCliente.Location = New System.Drawing.Point(374, 137)
        Me.uxtxtCodigoGrupoCliente.MargenPanelControles = -40
        Me.uxtxtCodigoGrupoCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCodigoGrupoCliente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCodigoGrupoCliente.Name = "uxtxtCodigoGrupoCliente"
        Me.uxtxtCodigoGrupoCliente.NombreCampo = "CodigoGrupoCliente"
        Me.uxtxtCodigoGrupoCliente.NombreParametro = "@CodigoGrupoCliente"
        Me.uxtxtCodigoGrupoCliente.Size = New System.Drawing.Size(169, 24)
        Me.uxtxtCodigoGrupoCliente.TabIndex = 35
        Me.uxtxtCodigoGrupoCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtCodigoGrupoCliente.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        'CursosModiForm
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxTab)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "CursosModiForm"
        Me.NombreId = "@IdCurso"
        Me.NombreIdRegistro = "IdCurso"
        Me.ProcDelete = "up_fe_Cursos_Delete"
        Me.ProcInsert = "up_fe_Cursos_Insert"
        Me.ProcSelect = "up_fe_Cursos_Select"
        Me.ProcUpdate = "up_fe_Cursos_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Manual16"
        Me.Text = "Añadir / modificar curso"
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxTab.ResumeLayout(False)
        Me.uxTabPageDatos.ResumeLayout(False)
        Me.uxTabPageDatos.PerformLayout()
        Me.uxgbxResponsable.ResumeLayout(False)
        Me.uxgbxLugarImparticion.ResumeLayout(False)
        Me.uxgbxCalendario.ResumeLayout(False)
        Me.uxgbxCalendario.PerformLayout()
        Me.uxgbxTeleformacion.ResumeLayout(False)
        Me.uxgbxTeleformacion.PerformLayout()
        CType(Me.uxNumericUpDownHorasTE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbxADistancia.ResumeLayout(False)
        Me.uxgbxADistancia.PerformLayout()
        CType(Me.uxNumericUpDownHorasAD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbxPresencial.ResumeLayout(False)
        Me.uxgbxPresencial.PerformLayout()
        CType(Me.uxNumericUpDownHorasPR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxTabPagePlataforma.ResumeLayout(False)
        Me.uxTabPageMateriales.ResumeLayout(False)
        Me.uxgbxMateriales.ResumeLayout(False)
        Me.uxTabPageDocumentos.ResumeLayout(False)
        Me.uxgbxDocumentos.ResumeLayout(False)
        Me.uxgbxDocumentos.PerformLayout()
        Me.uxTabPageDocumentacion.ResumeLayout(False)
        Me.uxgbxDocumentacion.ResumeLayout(False)
        Me.uxgbxDocumentacion.PerformLayout()
        Me.uxTabPageDiplomas.ResumeLayout(False)
        Me.uxgbxDiplomas.ResumeLayout(False)
        Me.uxgbxDiplomas.PerformLayout()
        CType(Me.uxErrorProviderSugerencias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
