Partial Class AgrupacionesModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim uxParamIdConvenioAgrupacionConveniosAgrupacionAsignados As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxParamIdManualConveniosAgrupacionAsignados As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxParamIdConvenioAgrupacionDocumentoDocumentosAsignados As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxParamIdDocumentoDocumentosAsignados As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxParamIdConvenioAgrupacionDocumentacionAsignados As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxParamIdDocumentacionDocumentacionAsignados As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxParamIdConvenioAgrupacionDiplomasAsignados As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxParamIdDocumentoDiplomasAsignados As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxParamIdGrupoEncuestasAsignados As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxParamIdEncuestaAsignados As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxParamIdEncuestadoAsignados As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxTTLaMiniChangeLog1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim uxTTLaMiniChangeLog2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxPictureBoxLogoPie = New System.Windows.Forms.PictureBox
        Me.uxPictureBoxLogoCabecera = New System.Windows.Forms.PictureBox
        Me.uxPictureBoxLogoPiePrescriptor = New System.Windows.Forms.PictureBox
        Me.uxPictureBoxLogoCabeceraPrescriptor = New System.Windows.Forms.PictureBox
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxTabControl = New System.Windows.Forms.TabControl
        Me.uxTabPageAgrupaciones = New System.Windows.Forms.TabPage
        Me.uxGroupBox = New System.Windows.Forms.GroupBox
        Me.uxtxtDireccionURLCampus = New Recursos.LabelText
        Me.uxfndEntidadOrganizadora = New Recursos.LabelBuscar
        Me.uxfndPrescriptor = New Recursos.LabelBuscar
        Me.uxtxtNumero = New System.Windows.Forms.TextBox
        Me.uxlblFecha = New System.Windows.Forms.Label
        Me.uxpckFecha = New System.Windows.Forms.DateTimePicker
        Me.uxlblNumero = New System.Windows.Forms.Label
        Me.uxlblNombre = New System.Windows.Forms.Label
        Me.uxtxtNombre = New System.Windows.Forms.TextBox
        Me.uxGroupBoxLogosPrescriptor = New System.Windows.Forms.GroupBox
        Me.uxbtnQuitarLogoPiePrescriptor = New System.Windows.Forms.Button
        Me.uxbtnBuscarLogoPiePrescriptor = New System.Windows.Forms.Button
        Me.uxbtnQuitarLogoCabeceraPrescriptor = New System.Windows.Forms.Button
        Me.uxbtnBuscarLogoCabeceraPrescriptor = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.uxGroupBoxLogos = New System.Windows.Forms.GroupBox
        Me.uxbtnQuitarLogoPie = New System.Windows.Forms.Button
        Me.uxbtnBuscarLogoPie = New System.Windows.Forms.Button
        Me.uxbtnQuitarLogoCabecera = New System.Windows.Forms.Button
        Me.uxbtnBuscarLogoCabecera = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.uxTabPageMateriales = New System.Windows.Forms.TabPage
        Me.uxpnlMateriales = New Recursos.PanelAsignacion
        Me.uxbtnBuscarMateriales = New System.Windows.Forms.Button
        Me.uxColumnIdConvenioAgrupacionManualConveniosAgrupacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdConvenioAgrupacionConveniosAgrupacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdManualConveniosAgrupacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNumeroConveniosAgrupacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNumeroISBNConveniosAgrupacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoManualConveniosAgrupacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoManualConveniosAgrupacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNombreConveniosAgrupacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnActivoConveniosAgrupacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdManualConveniosAgrupacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNumeroConveniosAgrupacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNumeroISBNConveniosAgrupacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoManualConveniosAgrupacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoManualConveniosAgrupacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNombreConveniosAgrupacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnActivoConveniosAgrupacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxgrpMateriales = New System.Windows.Forms.GroupBox
        Me.uxfltTipoManual = New Recursos.FiltroList
        Me.uxfltActivo = New Recursos.FiltroCombo
        Me.uxfltNombreMaterial = New Recursos.FiltroText
        Me.uxTabPageDocumentos = New System.Windows.Forms.TabPage
        Me.uxpnlDocumentos = New Recursos.PanelAsignacion
        Me.uxbtnBuscarDocumentos = New System.Windows.Forms.Button
        Me.uxColumnIdConvenioAgrupacionDocumentoDocumentosAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdConvenioAgrupacionDocumentosAsignados = New System.Windows.Forms.DataGridViewColumn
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
        Me.uxColumnIdConvenioAgrupacionDocumentacionDocumentacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdConvenioAgrupacionDocumentacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumentacionDocumentacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoDocumentacionDocumentacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDocumentacionDocumentacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnDocumentacionDocumentacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnModalidadesDocumentacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumentacionDocumentacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoDocumentacionDocumentacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDocumentacionDocumentacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnDocumentacionDocumentacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnModalidadesDocumentacionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxgrpDocumentacion = New System.Windows.Forms.GroupBox
        Me.uxchkTipoDocumentacion = New System.Windows.Forms.CheckBox
        Me.uxchkNombreDocumentacion = New System.Windows.Forms.CheckBox
        Me.uxtxtNombreDocumentacion = New Recursos.TextBoxI
        Me.uxlstTipoDocumentacion = New Recursos.ListBoxI
        Me.uxTabPageDiplomas = New System.Windows.Forms.TabPage
        Me.uxpnlDiplomas = New Recursos.PanelAsignacion
        Me.uxbtnBuscarDiplomas = New System.Windows.Forms.Button
        Me.uxColumnIdConvenioAgrupacionDocumentoDiplomasAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdConvenioAgrupacionDiplomasAsignados = New System.Windows.Forms.DataGridViewColumn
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
        Me.uxTabPageEncuestas = New System.Windows.Forms.TabPage
        Me.uxpnlEncuestas = New Recursos.PanelAsignacion
        Me.uxbtnBuscarEncuestas = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.uxfltEncuestasAsociadoA = New Recursos.FiltroCombo
        Me.uxfltEncuestasRealizadaPor = New Recursos.FiltroCombo
        Me.uxfltEncuestasNombre = New Recursos.FiltroText
        Me.uxColumnEncIdEncuestaAccionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnEncIdEncuestaAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnEncIdAgrupacionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnEncEncuestaAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnEncAsociadoATextoAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnEncRealizadoPorTextoAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnEncIdEncuestaDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnEncEncuestaDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnEncAsociadoATextoDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnEncRealizadoPorTextoDisponibles = New System.Windows.Forms.DataGridViewColumn
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxPictureBoxLogoPie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxPictureBoxLogoCabecera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxPictureBoxLogoPiePrescriptor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxPictureBoxLogoCabeceraPrescriptor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxTabControl.SuspendLayout()
        Me.uxTabPageAgrupaciones.SuspendLayout()
        Me.uxGroupBox.SuspendLayout()
        Me.uxGroupBoxLogosPrescriptor.SuspendLayout()
        Me.uxGroupBoxLogos.SuspendLayout()
        Me.uxTabPageMateriales.SuspendLayout()
        Me.uxgrpMateriales.SuspendLayout()
        Me.uxTabPageDocumentos.SuspendLayout()
        Me.uxgrpDocumentos.SuspendLayout()
        Me.uxTabPageDocumentacion.SuspendLayout()
        Me.uxgrpDocumentacion.SuspendLayout()
        Me.uxTabPageDiplomas.SuspendLayout()
        Me.uxgrpDiplomas.SuspendLayout()
        Me.uxTabPageEncuestas.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxErrorProvider.SetIconAlignment(Me.uxbtnGuardar, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(878, 671)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(944, 671)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        '
        'uxPictureBoxLogoPie
        '
        Me.uxPictureBoxLogoPie.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxPictureBoxLogoPie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxErrorProvider.SetIconAlignment(Me.uxPictureBoxLogoPie, System.Windows.Forms.ErrorIconAlignment.BottomRight)
        Me.uxErrorProvider.SetIconPadding(Me.uxPictureBoxLogoPie, 2)
        Me.uxPictureBoxLogoPie.Location = New System.Drawing.Point(237, 45)
        Me.uxPictureBoxLogoPie.Name = "uxPictureBoxLogoPie"
        Me.uxPictureBoxLogoPie.Size = New System.Drawing.Size(217, 268)
        Me.uxPictureBoxLogoPie.TabIndex = 58
        Me.uxPictureBoxLogoPie.TabStop = False
        '
        'uxPictureBoxLogoCabecera
        '
        Me.uxPictureBoxLogoCabecera.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxPictureBoxLogoCabecera.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxErrorProvider.SetIconAlignment(Me.uxPictureBoxLogoCabecera, System.Windows.Forms.ErrorIconAlignment.BottomRight)
        Me.uxErrorProvider.SetIconPadding(Me.uxPictureBoxLogoCabecera, 2)
        Me.uxPictureBoxLogoCabecera.Location = New System.Drawing.Point(10, 45)
        Me.uxPictureBoxLogoCabecera.Name = "uxPictureBoxLogoCabecera"
        Me.uxPictureBoxLogoCabecera.Size = New System.Drawing.Size(217, 268)
        Me.uxPictureBoxLogoCabecera.TabIndex = 55
        Me.uxPictureBoxLogoCabecera.TabStop = False
        '
        'uxPictureBoxLogoPiePrescriptor
        '
        Me.uxPictureBoxLogoPiePrescriptor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxPictureBoxLogoPiePrescriptor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxErrorProvider.SetIconAlignment(Me.uxPictureBoxLogoPiePrescriptor, System.Windows.Forms.ErrorIconAlignment.BottomRight)
        Me.uxErrorProvider.SetIconPadding(Me.uxPictureBoxLogoPiePrescriptor, 2)
        Me.uxPictureBoxLogoPiePrescriptor.Location = New System.Drawing.Point(244, 45)
        Me.uxPictureBoxLogoPiePrescriptor.Name = "uxPictureBoxLogoPiePrescriptor"
        Me.uxPictureBoxLogoPiePrescriptor.Size = New System.Drawing.Size(217, 268)
        Me.uxPictureBoxLogoPiePrescriptor.TabIndex = 58
        Me.uxPictureBoxLogoPiePrescriptor.TabStop = False
        '
        'uxPictureBoxLogoCabeceraPrescriptor
        '
        Me.uxPictureBoxLogoCabeceraPrescriptor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxPictureBoxLogoCabeceraPrescriptor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxErrorProvider.SetIconAlignment(Me.uxPictureBoxLogoCabeceraPrescriptor, System.Windows.Forms.ErrorIconAlignment.BottomRight)
        Me.uxErrorProvider.SetIconPadding(Me.uxPictureBoxLogoCabeceraPrescriptor, 2)
        Me.uxPictureBoxLogoCabeceraPrescriptor.Location = New System.Drawing.Point(16, 45)
        Me.uxPictureBoxLogoCabeceraPrescriptor.Name = "uxPictureBoxLogoCabeceraPrescriptor"
        Me.uxPictureBoxLogoCabeceraPrescriptor.Size = New System.Drawing.Size(217, 268)
        Me.uxPictureBoxLogoCabeceraPrescriptor.TabIndex = 55
        Me.uxPictureBoxLogoCabeceraPrescriptor.TabStop = False
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.Grid = Nothing
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
        '
        'uxTabControl
        '
        Me.uxTabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxTabControl.Controls.Add(Me.uxTabPageAgrupaciones)
        Me.uxTabControl.Controls.Add(Me.uxTabPageMateriales)
        Me.uxTabControl.Controls.Add(Me.uxTabPageDocumentos)
        Me.uxTabControl.Controls.Add(Me.uxTabPageDocumentacion)
        Me.uxTabControl.Controls.Add(Me.uxTabPageDiplomas)
        Me.uxTabControl.Controls.Add(Me.uxTabPageEncuestas)
        Me.uxTabControl.Location = New System.Drawing.Point(3, 3)
        Me.uxTabControl.Name = "uxTabControl"
        Me.uxTabControl.SelectedIndex = 0
        Me.uxTabControl.Size = New System.Drawing.Size(1010, 662)
        Me.uxTabControl.TabIndex = 0
        '
        'uxTabPageAgrupaciones
        '
        Me.uxTabPageAgrupaciones.Controls.Add(Me.uxGroupBox)
        Me.uxTabPageAgrupaciones.Controls.Add(Me.uxGroupBoxLogosPrescriptor)
        Me.uxTabPageAgrupaciones.Controls.Add(Me.uxGroupBoxLogos)
        Me.uxTabPageAgrupaciones.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageAgrupaciones.Name = "uxTabPageAgrupaciones"
        Me.uxTabPageAgrupaciones.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageAgrupaciones.Size = New System.Drawing.Size(1002, 636)
        Me.uxTabPageAgrupaciones.TabIndex = 0
        Me.uxTabPageAgrupaciones.Text = "Agrupaciones"
        Me.uxTabPageAgrupaciones.UseVisualStyleBackColor = True
        '
        'uxGroupBox
        '
        Me.uxGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxGroupBox.Controls.Add(Me.uxtxtDireccionURLCampus)
        Me.uxGroupBox.Controls.Add(Me.uxfndEntidadOrganizadora)
        Me.uxGroupBox.Controls.Add(Me.uxfndPrescriptor)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNumero)
        Me.uxGroupBox.Controls.Add(Me.uxlblFecha)
        Me.uxGroupBox.Controls.Add(Me.uxpckFecha)
        Me.uxGroupBox.Controls.Add(Me.uxlblNumero)
        Me.uxGroupBox.Controls.Add(Me.uxlblNombre)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNombre)
        Me.uxGroupBox.Location = New System.Drawing.Point(6, 6)
        Me.uxGroupBox.Name = "uxGroupBox"
        Me.uxGroupBox.Size = New System.Drawing.Size(985, 226)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Datos de la agrupación"
        '
        'uxtxtDireccionURLCampus
        '
        Me.uxtxtDireccionURLCampus.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtDireccionURLCampus.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtDireccionURLCampus.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtDireccionURLCampus.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtDireccionURLCampus.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Izquierda
        Me.uxtxtDireccionURLCampus.Formato = Nothing
        Me.uxtxtDireccionURLCampus.Label.AutoSize = True
        Me.uxtxtDireccionURLCampus.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtDireccionURLCampus.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtDireccionURLCampus.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtDireccionURLCampus.Label.Name = "uxlblEtiqueta"
        Me.uxtxtDireccionURLCampus.Label.Size = New System.Drawing.Size(134, 13)
        Me.uxtxtDireccionURLCampus.Label.TabIndex = 0
        Me.uxtxtDireccionURLCampus.Label.Text = "Dirección URL del campus"
        Me.uxtxtDireccionURLCampus.Location = New System.Drawing.Point(14, 185)
        Me.uxtxtDireccionURLCampus.MargenPanelControles = 20
        Me.uxtxtDireccionURLCampus.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtDireccionURLCampus.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtDireccionURLCampus.Name = "uxtxtDireccionURLCampus"
        Me.uxtxtDireccionURLCampus.NombreCampo = "DireccionURLCampus"
        Me.uxtxtDireccionURLCampus.NombreParametro = "@DireccionURLCampus"
        Me.uxtxtDireccionURLCampus.Size = New System.Drawing.Size(950, 24)
        Me.uxtxtDireccionURLCampus.TabIndex = 8
        Me.uxtxtDireccionURLCampus.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtDireccionURLCampus.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxfndEntidadOrganizadora
        '
        Me.uxfndEntidadOrganizadora.AnchoListBox = 0
        Me.uxfndEntidadOrganizadora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndEntidadOrganizadora.AutoCargarDatos = True
        Me.uxfndEntidadOrganizadora.BackColor = System.Drawing.Color.Transparent
        Me.uxfndEntidadOrganizadora.Buscador = True
        Me.uxfndEntidadOrganizadora.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.NoCargado
        Me.uxfndEntidadOrganizadora.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndEntidadOrganizadora.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndEntidadOrganizadora.ControlEnlazado = Nothing
        Me.uxfndEntidadOrganizadora.DataTable = Nothing
        Me.uxfndEntidadOrganizadora.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxfndEntidadOrganizadora.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Izquierda
        Me.uxfndEntidadOrganizadora.Habilitado = True
        Me.uxfndEntidadOrganizadora.IgnorarAcentos = False
        Me.uxfndEntidadOrganizadora.Label.AutoSize = True
        Me.uxfndEntidadOrganizadora.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndEntidadOrganizadora.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndEntidadOrganizadora.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndEntidadOrganizadora.Label.Name = "uxlblFiltro"
        Me.uxfndEntidadOrganizadora.Label.Size = New System.Drawing.Size(107, 13)
        Me.uxfndEntidadOrganizadora.Label.TabIndex = 0
        Me.uxfndEntidadOrganizadora.Label.Text = "Entidad organizadora"
        Me.uxfndEntidadOrganizadora.Location = New System.Drawing.Point(14, 103)
        Me.uxfndEntidadOrganizadora.MargenPanelControles = 20
        Me.uxfndEntidadOrganizadora.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndEntidadOrganizadora.MiembroFiltrar = Nothing
        Me.uxfndEntidadOrganizadora.MiembroMostrar = "NombreComercial"
        Me.uxfndEntidadOrganizadora.MiembroValor = "IdCliente"
        Me.uxfndEntidadOrganizadora.MiembroValorSecundario = Nothing
        Me.uxfndEntidadOrganizadora.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndEntidadOrganizadora.Name = "uxfndEntidadOrganizadora"
        Me.uxfndEntidadOrganizadora.NombreCampo = Nothing
        Me.uxfndEntidadOrganizadora.NombreCampoMostrar = Nothing
        Me.uxfndEntidadOrganizadora.NombreParametro = Nothing
        Me.uxfndEntidadOrganizadora.NombreParametroFiltrado = "@NombreComercial"
        Me.uxfndEntidadOrganizadora.ProcSelect = "up_fe_Clientes_Select"
        Me.uxfndEntidadOrganizadora.Size = New System.Drawing.Size(950, 24)
        Me.uxfndEntidadOrganizadora.TabIndex = 6
        Me.uxfndEntidadOrganizadora.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndEntidadOrganizadora.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxfndPrescriptor
        '
        Me.uxfndPrescriptor.AnchoListBox = 0
        Me.uxfndPrescriptor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndPrescriptor.AutoCargarDatos = True
        Me.uxfndPrescriptor.BackColor = System.Drawing.Color.Transparent
        Me.uxfndPrescriptor.Buscador = True
        Me.uxfndPrescriptor.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.NoCargado
        Me.uxfndPrescriptor.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndPrescriptor.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndPrescriptor.ControlEnlazado = Nothing
        Me.uxfndPrescriptor.DataTable = Nothing
        Me.uxfndPrescriptor.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxfndPrescriptor.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Izquierda
        Me.uxfndPrescriptor.Habilitado = True
        Me.uxfndPrescriptor.IgnorarAcentos = False
        Me.uxfndPrescriptor.Label.AutoSize = True
        Me.uxfndPrescriptor.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndPrescriptor.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndPrescriptor.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndPrescriptor.Label.Name = "uxlblFiltro"
        Me.uxfndPrescriptor.Label.Size = New System.Drawing.Size(57, 13)
        Me.uxfndPrescriptor.Label.TabIndex = 0
        Me.uxfndPrescriptor.Label.Text = "Prescriptor"
        Me.uxfndPrescriptor.Location = New System.Drawing.Point(14, 144)
        Me.uxfndPrescriptor.MargenPanelControles = 20
        Me.uxfndPrescriptor.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndPrescriptor.MiembroFiltrar = Nothing
        Me.uxfndPrescriptor.MiembroMostrar = "NombreComercial"
        Me.uxfndPrescriptor.MiembroValor = "IdCliente"
        Me.uxfndPrescriptor.MiembroValorSecundario = Nothing
        Me.uxfndPrescriptor.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndPrescriptor.Name = "uxfndPrescriptor"
        Me.uxfndPrescriptor.NombreCampo = Nothing
        Me.uxfndPrescriptor.NombreCampoMostrar = Nothing
        Me.uxfndPrescriptor.NombreParametro = Nothing
        Me.uxfndPrescriptor.NombreParametroFiltrado = "@NombreComercial"
        Me.uxfndPrescriptor.ProcSelect = "up_fe_Clientes_Select"
        Me.uxfndPrescriptor.Size = New System.Drawing.Size(950, 24)
        Me.uxfndPrescriptor.TabIndex = 7
        Me.uxfndPrescriptor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndPrescriptor.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxtxtNumero
        '
        Me.uxtxtNumero.Location = New System.Drawing.Point(143, 27)
        Me.uxtxtNumero.MaxLength = 200
        Me.uxtxtNumero.Name = "uxtxtNumero"
        Me.uxtxtNumero.Size = New System.Drawing.Size(80, 21)
        Me.uxtxtNumero.TabIndex = 1
        Me.uxtxtNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxlblFecha
        '
        Me.uxlblFecha.AutoSize = True
        Me.uxlblFecha.Location = New System.Drawing.Point(238, 31)
        Me.uxlblFecha.Name = "uxlblFecha"
        Me.uxlblFecha.Size = New System.Drawing.Size(36, 13)
        Me.uxlblFecha.TabIndex = 2
        Me.uxlblFecha.Text = "Fecha"
        '
        'uxpckFecha
        '
        Me.uxpckFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFecha.Location = New System.Drawing.Point(280, 27)
        Me.uxpckFecha.Name = "uxpckFecha"
        Me.uxpckFecha.ShowUpDown = True
        Me.uxpckFecha.Size = New System.Drawing.Size(85, 21)
        Me.uxpckFecha.TabIndex = 3
        Me.uxpckFecha.Value = New Date(2007, 2, 7, 0, 0, 0, 0)
        '
        'uxlblNumero
        '
        Me.uxlblNumero.AutoSize = True
        Me.uxlblNumero.Location = New System.Drawing.Point(14, 31)
        Me.uxlblNumero.Name = "uxlblNumero"
        Me.uxlblNumero.Size = New System.Drawing.Size(44, 13)
        Me.uxlblNumero.TabIndex = 0
        Me.uxlblNumero.Text = "Número"
        '
        'uxlblNombre
        '
        Me.uxlblNombre.AutoSize = True
        Me.uxlblNombre.Location = New System.Drawing.Point(14, 69)
        Me.uxlblNombre.Name = "uxlblNombre"
        Me.uxlblNombre.Size = New System.Drawing.Size(44, 13)
        Me.uxlblNombre.TabIndex = 4
        Me.uxlblNombre.Text = "Nombre"
        '
        'uxtxtNombre
        '
        Me.uxtxtNombre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtNombre.Location = New System.Drawing.Point(143, 65)
        Me.uxtxtNombre.Name = "uxtxtNombre"
        Me.uxtxtNombre.Size = New System.Drawing.Size(821, 21)
        Me.uxtxtNombre.TabIndex = 5
        '
        'uxGroupBoxLogosPrescriptor
        '
        Me.uxGroupBoxLogosPrescriptor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxGroupBoxLogosPrescriptor.Controls.Add(Me.uxbtnQuitarLogoPiePrescriptor)
        Me.uxGroupBoxLogosPrescriptor.Controls.Add(Me.uxbtnBuscarLogoPiePrescriptor)
        Me.uxGroupBoxLogosPrescriptor.Controls.Add(Me.uxPictureBoxLogoPiePrescriptor)
        Me.uxGroupBoxLogosPrescriptor.Controls.Add(Me.uxbtnQuitarLogoCabeceraPrescriptor)
        Me.uxGroupBoxLogosPrescriptor.Controls.Add(Me.uxbtnBuscarLogoCabeceraPrescriptor)
        Me.uxGroupBoxLogosPrescriptor.Controls.Add(Me.uxPictureBoxLogoCabeceraPrescriptor)
        Me.uxGroupBoxLogosPrescriptor.Controls.Add(Me.Label4)
        Me.uxGroupBoxLogosPrescriptor.Controls.Add(Me.Label5)
        Me.uxGroupBoxLogosPrescriptor.Location = New System.Drawing.Point(515, 238)
        Me.uxGroupBoxLogosPrescriptor.Name = "uxGroupBoxLogosPrescriptor"
        Me.uxGroupBoxLogosPrescriptor.Size = New System.Drawing.Size(476, 392)
        Me.uxGroupBoxLogosPrescriptor.TabIndex = 1
        Me.uxGroupBoxLogosPrescriptor.TabStop = False
        Me.uxGroupBoxLogosPrescriptor.Text = "Logos del prescriptor"
        '
        'uxbtnQuitarLogoPiePrescriptor
        '
        Me.uxbtnQuitarLogoPiePrescriptor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxbtnQuitarLogoPiePrescriptor.Location = New System.Drawing.Point(291, 326)
        Me.uxbtnQuitarLogoPiePrescriptor.Name = "uxbtnQuitarLogoPiePrescriptor"
        Me.uxbtnQuitarLogoPiePrescriptor.Size = New System.Drawing.Size(41, 41)
        Me.uxbtnQuitarLogoPiePrescriptor.TabIndex = 5
        Me.uxbtnQuitarLogoPiePrescriptor.Tag = "CheckNo"
        Me.uxbtnQuitarLogoPiePrescriptor.UseVisualStyleBackColor = True
        '
        'uxbtnBuscarLogoPiePrescriptor
        '
        Me.uxbtnBuscarLogoPiePrescriptor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarLogoPiePrescriptor.Location = New System.Drawing.Point(244, 326)
        Me.uxbtnBuscarLogoPiePrescriptor.Name = "uxbtnBuscarLogoPiePrescriptor"
        Me.uxbtnBuscarLogoPiePrescriptor.Size = New System.Drawing.Size(41, 41)
        Me.uxbtnBuscarLogoPiePrescriptor.TabIndex = 4
        Me.uxbtnBuscarLogoPiePrescriptor.Tag = "BuscarImagen"
        Me.uxbtnBuscarLogoPiePrescriptor.UseVisualStyleBackColor = True
        '
        'uxbtnQuitarLogoCabeceraPrescriptor
        '
        Me.uxbtnQuitarLogoCabeceraPrescriptor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxbtnQuitarLogoCabeceraPrescriptor.Location = New System.Drawing.Point(63, 326)
        Me.uxbtnQuitarLogoCabeceraPrescriptor.Name = "uxbtnQuitarLogoCabeceraPrescriptor"
        Me.uxbtnQuitarLogoCabeceraPrescriptor.Size = New System.Drawing.Size(41, 41)
        Me.uxbtnQuitarLogoCabeceraPrescriptor.TabIndex = 3
        Me.uxbtnQuitarLogoCabeceraPrescriptor.Tag = "CheckNo"
        Me.uxbtnQuitarLogoCabeceraPrescriptor.UseVisualStyleBackColor = True
        '
        'uxbtnBuscarLogoCabeceraPrescriptor
        '
        Me.uxbtnBuscarLogoCabeceraPrescriptor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarLogoCabeceraPrescriptor.Location = New System.Drawing.Point(16, 326)
        Me.uxbtnBuscarLogoCabeceraPrescriptor.Name = "uxbtnBuscarLogoCabeceraPrescriptor"
        Me.uxbtnBuscarLogoCabeceraPrescriptor.Size = New System.Drawing.Size(41, 41)
        Me.uxbtnBuscarLogoCabeceraPrescriptor.TabIndex = 2
        Me.uxbtnBuscarLogoCabeceraPrescriptor.Tag = "BuscarImagen"
        Me.uxbtnBuscarLogoCabeceraPrescriptor.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(244, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Logo para el pie"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Logo para la cabecera"
        '
        'uxGroupBoxLogos
        '
        Me.uxGroupBoxLogos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxGroupBoxLogos.Controls.Add(Me.uxbtnQuitarLogoPie)
        Me.uxGroupBoxLogos.Controls.Add(Me.uxbtnBuscarLogoPie)
        Me.uxGroupBoxLogos.Controls.Add(Me.uxPictureBoxLogoPie)
        Me.uxGroupBoxLogos.Controls.Add(Me.uxbtnQuitarLogoCabecera)
        Me.uxGroupBoxLogos.Controls.Add(Me.uxbtnBuscarLogoCabecera)
        Me.uxGroupBoxLogos.Controls.Add(Me.uxPictureBoxLogoCabecera)
        Me.uxGroupBoxLogos.Controls.Add(Me.Label1)
        Me.uxGroupBoxLogos.Controls.Add(Me.Label3)
        Me.uxGroupBoxLogos.Location = New System.Drawing.Point(6, 238)
        Me.uxGroupBoxLogos.Name = "uxGroupBoxLogos"
        Me.uxGroupBoxLogos.Size = New System.Drawing.Size(467, 392)
        Me.uxGroupBoxLogos.TabIndex = 0
        Me.uxGroupBoxLogos.TabStop = False
        Me.uxGroupBoxLogos.Text = "Logos"
        '
        'uxbtnQuitarLogoPie
        '
        Me.uxbtnQuitarLogoPie.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxbtnQuitarLogoPie.Location = New System.Drawing.Point(284, 326)
        Me.uxbtnQuitarLogoPie.Name = "uxbtnQuitarLogoPie"
        Me.uxbtnQuitarLogoPie.Size = New System.Drawing.Size(41, 41)
        Me.uxbtnQuitarLogoPie.TabIndex = 3
        Me.uxbtnQuitarLogoPie.Tag = "CheckNo"
        Me.uxbtnQuitarLogoPie.UseVisualStyleBackColor = True
        '
        'uxbtnBuscarLogoPie
        '
        Me.uxbtnBuscarLogoPie.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarLogoPie.Location = New System.Drawing.Point(237, 326)
        Me.uxbtnBuscarLogoPie.Name = "uxbtnBuscarLogoPie"
        Me.uxbtnBuscarLogoPie.Size = New System.Drawing.Size(41, 41)
        Me.uxbtnBuscarLogoPie.TabIndex = 2
        Me.uxbtnBuscarLogoPie.Tag = "BuscarImagen"
        Me.uxbtnBuscarLogoPie.UseVisualStyleBackColor = True
        '
        'uxbtnQuitarLogoCabecera
        '
        Me.uxbtnQuitarLogoCabecera.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxbtnQuitarLogoCabecera.Location = New System.Drawing.Point(57, 326)
        Me.uxbtnQuitarLogoCabecera.Name = "uxbtnQuitarLogoCabecera"
        Me.uxbtnQuitarLogoCabecera.Size = New System.Drawing.Size(41, 41)
        Me.uxbtnQuitarLogoCabecera.TabIndex = 1
        Me.uxbtnQuitarLogoCabecera.Tag = "CheckNo"
        Me.uxbtnQuitarLogoCabecera.UseVisualStyleBackColor = True
        '
        'uxbtnBuscarLogoCabecera
        '
        Me.uxbtnBuscarLogoCabecera.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarLogoCabecera.Location = New System.Drawing.Point(10, 326)
        Me.uxbtnBuscarLogoCabecera.Name = "uxbtnBuscarLogoCabecera"
        Me.uxbtnBuscarLogoCabecera.Size = New System.Drawing.Size(41, 41)
        Me.uxbtnBuscarLogoCabecera.TabIndex = 0
        Me.uxbtnBuscarLogoCabecera.Tag = "BuscarImagen"
        Me.uxbtnBuscarLogoCabecera.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(237, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Logo para el pie"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Logo para la cabecera"
        '
        'uxTabPageMateriales
        '
        Me.uxTabPageMateriales.Controls.Add(Me.uxpnlMateriales)
        Me.uxTabPageMateriales.Controls.Add(Me.uxgrpMateriales)
        Me.uxTabPageMateriales.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageMateriales.Name = "uxTabPageMateriales"
        Me.uxTabPageMateriales.Size = New System.Drawing.Size(1002, 636)
        Me.uxTabPageMateriales.TabIndex = 3
        Me.uxTabPageMateriales.Text = "Materiales"
        Me.uxTabPageMateriales.UseVisualStyleBackColor = True
        '
        'uxpnlMateriales
        '
        Me.uxpnlMateriales.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlMateriales.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlMateriales.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.Asignar
        Me.uxpnlMateriales.Button = Me.uxbtnBuscarMateriales
        Me.uxpnlMateriales.CampoIdAsignados = "IdConvenioAgrupacionManual"
        Me.uxpnlMateriales.CargarDatosAlIniciarAsignados = True
        Me.uxpnlMateriales.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlMateriales.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlMateriales.ColumnaIntegridadReferencial = Nothing
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnIdConvenioAgrupacionManualConveniosAgrupacionAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnIdConvenioAgrupacionConveniosAgrupacionAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnIdManualConveniosAgrupacionAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnNumeroConveniosAgrupacionAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnNumeroISBNConveniosAgrupacionAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnIdTipoManualConveniosAgrupacionAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnTipoManualConveniosAgrupacionAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnNombreConveniosAgrupacionAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnActivoConveniosAgrupacionAsignados)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnIdManualConveniosAgrupacionDisponibles)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnNumeroConveniosAgrupacionDisponibles)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnNumeroISBNConveniosAgrupacionDisponibles)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoManualConveniosAgrupacionDisponibles)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnTipoManualConveniosAgrupacionDisponibles)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnNombreConveniosAgrupacionDisponibles)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnActivoConveniosAgrupacionDisponibles)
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
        Me.uxpnlMateriales.Location = New System.Drawing.Point(11, 142)
        Me.uxpnlMateriales.MinimumSize = New System.Drawing.Size(246, 290)
        Me.uxpnlMateriales.Name = "uxpnlMateriales"
        Me.uxpnlMateriales.ParametroIdAsignados = "@IdConvenioAgrupacionManual"
        uxParamIdConvenioAgrupacionConveniosAgrupacionAsignados.NombreColumna = "IdConvenioAgrupacion"
        uxParamIdConvenioAgrupacionConveniosAgrupacionAsignados.NombreParametro = "@IdConvenioAgrupacion"
        uxParamIdConvenioAgrupacionConveniosAgrupacionAsignados.TipoDato = System.Data.SqlDbType.Int
        uxParamIdConvenioAgrupacionConveniosAgrupacionAsignados.ValorPorDefecto = Nothing
        uxParamIdManualConveniosAgrupacionAsignados.NombreColumna = "IdManual"
        uxParamIdManualConveniosAgrupacionAsignados.NombreParametro = "IdManual"
        uxParamIdManualConveniosAgrupacionAsignados.TipoDato = System.Data.SqlDbType.Int
        uxParamIdManualConveniosAgrupacionAsignados.ValorPorDefecto = Nothing
        Me.uxpnlMateriales.ParametrosGuardar.Add(uxParamIdConvenioAgrupacionConveniosAgrupacionAsignados)
        Me.uxpnlMateriales.ParametrosGuardar.Add(uxParamIdManualConveniosAgrupacionAsignados)
        Me.uxpnlMateriales.ProcDeleteAsignados = "up_fe_ConveniosAgrupacion_Manuales_Delete"
        Me.uxpnlMateriales.ProcInsertAsignados = "up_fe_ConveniosAgrupacion_Manuales_Insert"
        Me.uxpnlMateriales.ProcSelectAsignados = "up_fe_ConveniosAgrupacion_Manuales_Select"
        Me.uxpnlMateriales.ProcSelectDisponibles = "up_fe_ConveniosAgrupacion_Manuales_Select_Disponibles"
        Me.uxpnlMateriales.Size = New System.Drawing.Size(986, 491)
        Me.uxpnlMateriales.TabIndex = 4
        '
        'uxbtnBuscarMateriales
        '
        Me.uxbtnBuscarMateriales.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarMateriales.Location = New System.Drawing.Point(920, 71)
        Me.uxbtnBuscarMateriales.Name = "uxbtnBuscarMateriales"
        Me.uxbtnBuscarMateriales.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscarMateriales.TabIndex = 4
        Me.uxbtnBuscarMateriales.Tag = "Buscar"
        Me.uxbtnBuscarMateriales.Text = "Buscar"
        Me.uxbtnBuscarMateriales.UseVisualStyleBackColor = True
        '
        'uxColumnIdConvenioAgrupacionManualConveniosAgrupacionAsignados
        '
        Me.uxColumnIdConvenioAgrupacionManualConveniosAgrupacionAsignados.DataPropertyName = "IdConvenioAgrupacionManual"
        Me.uxColumnIdConvenioAgrupacionManualConveniosAgrupacionAsignados.HeaderText = "IdConvenioAgrupacionManual"
        Me.uxColumnIdConvenioAgrupacionManualConveniosAgrupacionAsignados.Name = "uxColumnIdConvenioAgrupacionManualConveniosAgrupacionAsignados"
        Me.uxColumnIdConvenioAgrupacionManualConveniosAgrupacionAsignados.Visible = False
        '
        'uxColumnIdConvenioAgrupacionConveniosAgrupacionAsignados
        '
        Me.uxColumnIdConvenioAgrupacionConveniosAgrupacionAsignados.DataPropertyName = "IdConvenioAgrupacion"
        Me.uxColumnIdConvenioAgrupacionConveniosAgrupacionAsignados.HeaderText = "IdConvenioAgrupacion"
        Me.uxColumnIdConvenioAgrupacionConveniosAgrupacionAsignados.Name = "uxColumnIdConvenioAgrupacionConveniosAgrupacionAsignados"
        Me.uxColumnIdConvenioAgrupacionConveniosAgrupacionAsignados.Visible = False
        '
        'uxColumnIdManualConveniosAgrupacionAsignados
        '
        Me.uxColumnIdManualConveniosAgrupacionAsignados.DataPropertyName = "IdManual"
        Me.uxColumnIdManualConveniosAgrupacionAsignados.HeaderText = "IdManual"
        Me.uxColumnIdManualConveniosAgrupacionAsignados.Name = "uxColumnIdManualConveniosAgrupacionAsignados"
        Me.uxColumnIdManualConveniosAgrupacionAsignados.Visible = False
        '
        'uxColumnNumeroConveniosAgrupacionAsignados
        '
        Me.uxColumnNumeroConveniosAgrupacionAsignados.DataPropertyName = "Numero"
        Me.uxColumnNumeroConveniosAgrupacionAsignados.HeaderText = "Número"
        Me.uxColumnNumeroConveniosAgrupacionAsignados.Name = "uxColumnNumeroConveniosAgrupacionAsignados"
        '
        'uxColumnNumeroISBNConveniosAgrupacionAsignados
        '
        Me.uxColumnNumeroISBNConveniosAgrupacionAsignados.DataPropertyName = "NumeroISBN"
        Me.uxColumnNumeroISBNConveniosAgrupacionAsignados.HeaderText = "Número ISBN"
        Me.uxColumnNumeroISBNConveniosAgrupacionAsignados.Name = "uxColumnNumeroISBNConveniosAgrupacionAsignados"
        '
        'uxColumnIdTipoManualConveniosAgrupacionAsignados
        '
        Me.uxColumnIdTipoManualConveniosAgrupacionAsignados.DataPropertyName = "IdTipoManual"
        Me.uxColumnIdTipoManualConveniosAgrupacionAsignados.HeaderText = "IdTipoManual"
        Me.uxColumnIdTipoManualConveniosAgrupacionAsignados.Name = "uxColumnIdTipoManualConveniosAgrupacionAsignados"
        Me.uxColumnIdTipoManualConveniosAgrupacionAsignados.Visible = False
        '
        'uxColumnTipoManualConveniosAgrupacionAsignados
        '
        Me.uxColumnTipoManualConveniosAgrupacionAsignados.DataPropertyName = "TipoManual"
        Me.uxColumnTipoManualConveniosAgrupacionAsignados.HeaderText = "Tipo material"
        Me.uxColumnTipoManualConveniosAgrupacionAsignados.Name = "uxColumnTipoManualConveniosAgrupacionAsignados"
        '
        'uxColumnNombreConveniosAgrupacionAsignados
        '
        Me.uxColumnNombreConveniosAgrupacionAsignados.DataPropertyName = "Nombre"
        Me.uxColumnNombreConveniosAgrupacionAsignados.HeaderText = "Nombre"
        Me.uxColumnNombreConveniosAgrupacionAsignados.Name = "uxColumnNombreConveniosAgrupacionAsignados"
        '
        'uxColumnActivoConveniosAgrupacionAsignados
        '
        Me.uxColumnActivoConveniosAgrupacionAsignados.DataPropertyName = "Activo"
        Me.uxColumnActivoConveniosAgrupacionAsignados.HeaderText = "Activo"
        Me.uxColumnActivoConveniosAgrupacionAsignados.Name = "uxColumnActivoConveniosAgrupacionAsignados"
        '
        'uxColumnIdManualConveniosAgrupacionDisponibles
        '
        Me.uxColumnIdManualConveniosAgrupacionDisponibles.DataPropertyName = "IdManual"
        Me.uxColumnIdManualConveniosAgrupacionDisponibles.HeaderText = "IdManual"
        Me.uxColumnIdManualConveniosAgrupacionDisponibles.Name = "uxColumnIdManualConveniosAgrupacionDisponibles"
        Me.uxColumnIdManualConveniosAgrupacionDisponibles.Visible = False
        '
        'uxColumnNumeroConveniosAgrupacionDisponibles
        '
        Me.uxColumnNumeroConveniosAgrupacionDisponibles.DataPropertyName = "Numero"
        Me.uxColumnNumeroConveniosAgrupacionDisponibles.HeaderText = "Número"
        Me.uxColumnNumeroConveniosAgrupacionDisponibles.Name = "uxColumnNumeroConveniosAgrupacionDisponibles"
        '
        'uxColumnNumeroISBNConveniosAgrupacionDisponibles
        '
        Me.uxColumnNumeroISBNConveniosAgrupacionDisponibles.DataPropertyName = "NumeroISBN"
        Me.uxColumnNumeroISBNConveniosAgrupacionDisponibles.HeaderText = "Número ISBN"
        Me.uxColumnNumeroISBNConveniosAgrupacionDisponibles.Name = "uxColumnNumeroISBNConveniosAgrupacionDisponibles"
        '
        'uxColumnIdTipoManualConveniosAgrupacionDisponibles
        '
        Me.uxColumnIdTipoManualConveniosAgrupacionDisponibles.DataPropertyName = "IdTipoManual"
        Me.uxColumnIdTipoManualConveniosAgrupacionDisponibles.HeaderText = "IdTipoManual"
        Me.uxColumnIdTipoManualConveniosAgrupacionDisponibles.Name = "uxColumnIdTipoManualConveniosAgrupacionDisponibles"
        Me.uxColumnIdTipoManualConveniosAgrupacionDisponibles.Visible = False
        '
        'uxColumnTipoManualConveniosAgrupacionDisponibles
        '
        Me.uxColumnTipoManualConveniosAgrupacionDisponibles.DataPropertyName = "TipoManual"
        Me.uxColumnTipoManualConveniosAgrupacionDisponibles.HeaderText = "Tipo material"
        Me.uxColumnTipoManualConveniosAgrupacionDisponibles.Name = "uxColumnTipoManualConveniosAgrupacionDisponibles"
        '
        'uxColumnNombreConveniosAgrupacionDisponibles
        '
        Me.uxColumnNombreConveniosAgrupacionDisponibles.DataPropertyName = "Nombre"
        Me.uxColumnNombreConveniosAgrupacionDisponibles.HeaderText = "Nombre"
        Me.uxColumnNombreConveniosAgrupacionDisponibles.Name = "uxColumnNombreConveniosAgrupacionDisponibles"
        '
        'uxColumnActivoConveniosAgrupacionDisponibles
        '
        Me.uxColumnActivoConveniosAgrupacionDisponibles.DataPropertyName = "Activo"
        Me.uxColumnActivoConveniosAgrupacionDisponibles.HeaderText = "Activo"
        Me.uxColumnActivoConveniosAgrupacionDisponibles.Name = "uxColumnActivoConveniosAgrupacionDisponibles"
        '
        'uxgrpMateriales
        '
        Me.uxgrpMateriales.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrpMateriales.Controls.Add(Me.uxfltTipoManual)
        Me.uxgrpMateriales.Controls.Add(Me.uxfltActivo)
        Me.uxgrpMateriales.Controls.Add(Me.uxfltNombreMaterial)
        Me.uxgrpMateriales.Controls.Add(Me.uxbtnBuscarMateriales)
        Me.uxgrpMateriales.Location = New System.Drawing.Point(11, 3)
        Me.uxgrpMateriales.Name = "uxgrpMateriales"
        Me.uxgrpMateriales.Size = New System.Drawing.Size(986, 133)
        Me.uxgrpMateriales.TabIndex = 3
        Me.uxgrpMateriales.TabStop = False
        Me.uxgrpMateriales.Text = "Busqueda materiales"
        '
        'uxfltTipoManual
        '
        Me.uxfltTipoManual.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfltTipoManual.AutoCargarDatos = True
        Me.uxfltTipoManual.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoManual.CheckBox.AutoSize = True
        Me.uxfltTipoManual.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoManual.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltTipoManual.CheckBox.Name = "uxchkFiltro"
        Me.uxfltTipoManual.CheckBox.Size = New System.Drawing.Size(103, 17)
        Me.uxfltTipoManual.CheckBox.TabIndex = 0
        Me.uxfltTipoManual.CheckBox.Text = "Tipos materiales"
        Me.uxfltTipoManual.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltTipoManual.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltTipoManual.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltTipoManual.Location = New System.Drawing.Point(506, 17)
        Me.uxfltTipoManual.MargenPanelControles = 0
        Me.uxfltTipoManual.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltTipoManual.MiembroMostrar = "Nombre"
        Me.uxfltTipoManual.MiembroValor = "IdTipoMaterial"
        Me.uxfltTipoManual.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltTipoManual.Name = "uxfltTipoManual"
        Me.uxfltTipoManual.NombreParametro = Nothing
        Me.uxfltTipoManual.ProcSelect = "up_fe_TiposMateriales_Select"
        Me.uxfltTipoManual.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxfltTipoManual.Size = New System.Drawing.Size(405, 113)
        Me.uxfltTipoManual.TabIndex = 7
        '
        'uxfltActivo
        '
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
        Me.uxfltActivo.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltActivo.Location = New System.Drawing.Point(8, 41)
        Me.uxfltActivo.MargenPanelControles = -50
        Me.uxfltActivo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltActivo.MiembroMostrar = Nothing
        Me.uxfltActivo.MiembroValor = Nothing
        Me.uxfltActivo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltActivo.Name = "uxfltActivo"
        Me.uxfltActivo.NombreParametro = "@Activo"
        Me.uxfltActivo.ProcSelect = Nothing
        Me.uxfltActivo.Size = New System.Drawing.Size(124, 24)
        Me.uxfltActivo.TabIndex = 6
        '
        'uxfltNombreMaterial
        '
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
        Me.uxfltNombreMaterial.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltNombreMaterial.Location = New System.Drawing.Point(8, 17)
        Me.uxfltNombreMaterial.MargenPanelControles = -50
        Me.uxfltNombreMaterial.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltNombreMaterial.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltNombreMaterial.Name = "uxfltNombreMaterial"
        Me.uxfltNombreMaterial.NombreParametro = "@Nombre"
        Me.uxfltNombreMaterial.Size = New System.Drawing.Size(372, 24)
        Me.uxfltNombreMaterial.TabIndex = 5
        Me.uxfltNombreMaterial.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltNombreMaterial.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Cualquiera
        Me.uxfltNombreMaterial.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxTabPageDocumentos
        '
        Me.uxTabPageDocumentos.Controls.Add(Me.uxpnlDocumentos)
        Me.uxTabPageDocumentos.Controls.Add(Me.uxgrpDocumentos)
        Me.uxTabPageDocumentos.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageDocumentos.Name = "uxTabPageDocumentos"
        Me.uxTabPageDocumentos.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageDocumentos.Size = New System.Drawing.Size(1002, 636)
        Me.uxTabPageDocumentos.TabIndex = 1
        Me.uxTabPageDocumentos.Text = "Documentos"
        Me.uxTabPageDocumentos.UseVisualStyleBackColor = True
        '
        'uxpnlDocumentos
        '
        Me.uxpnlDocumentos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlDocumentos.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlDocumentos.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.Asignar
        Me.uxpnlDocumentos.Button = Me.uxbtnBuscarDocumentos
        Me.uxpnlDocumentos.CampoIdAsignados = "IdConvenioAgrupacionDocumento"
        Me.uxpnlDocumentos.CargarDatosAlIniciarAsignados = True
        Me.uxpnlDocumentos.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDocumentos.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDocumentos.ColumnaIntegridadReferencial = Nothing
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdConvenioAgrupacionDocumentoDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdConvenioAgrupacionDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdDocumentoDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdTipoDocumentoDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnTipoDocumentoDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnDocumentoDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdTipoAmbitoDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnTipoAmbitoDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdTipoExtensionDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnTipoExtensionDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdTipoDatosDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnTipoDatosDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnIdDocumentoDocumentosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoDocumentoDocumentosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnTipoDocumentoDocumentosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnDocumentoDocumentosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoAmbitoDocumentosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnTipoAmbitoDocumentosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoExtensionDocumentosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnTipoExtensionDocumentosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoDatosDocumentosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnTipoDatosDocumentosDisponibles)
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
        Me.uxpnlDocumentos.Location = New System.Drawing.Point(11, 142)
        Me.uxpnlDocumentos.MinimumSize = New System.Drawing.Size(246, 330)
        Me.uxpnlDocumentos.Name = "uxpnlDocumentos"
        Me.uxpnlDocumentos.ParametroIdAsignados = "@IdConvenioAgrupacionDocumento"
        uxParamIdConvenioAgrupacionDocumentoDocumentosAsignados.NombreColumna = "IdConvenioAgrupacion"
        uxParamIdConvenioAgrupacionDocumentoDocumentosAsignados.NombreParametro = "@IdConvenioAgrupacion"
        uxParamIdConvenioAgrupacionDocumentoDocumentosAsignados.TipoDato = System.Data.SqlDbType.Int
        uxParamIdConvenioAgrupacionDocumentoDocumentosAsignados.ValorPorDefecto = Nothing
        uxParamIdDocumentoDocumentosAsignados.NombreColumna = "IdDocumento"
        uxParamIdDocumentoDocumentosAsignados.NombreParametro = "@IdDocumento"
        uxParamIdDocumentoDocumentosAsignados.TipoDato = System.Data.SqlDbType.Int
        uxParamIdDocumentoDocumentosAsignados.ValorPorDefecto = Nothing
        Me.uxpnlDocumentos.ParametrosGuardar.Add(uxParamIdConvenioAgrupacionDocumentoDocumentosAsignados)
        Me.uxpnlDocumentos.ParametrosGuardar.Add(uxParamIdDocumentoDocumentosAsignados)
        Me.uxpnlDocumentos.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdConvenioAgrupacion", System.Data.SqlDbType.Int, 0, "IdConvenioAgrupacion"))
        Me.uxpnlDocumentos.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@Nombre", System.Data.SqlDbType.VarChar, 0, "Nombre"))
        Me.uxpnlDocumentos.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdsTipoDocumentos", System.Data.SqlDbType.VarChar, 0, "IdsTipoDocumentos"))
        Me.uxpnlDocumentos.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdsDocumentos", System.Data.SqlDbType.VarChar, 0, "IdsDocumentos"))
        Me.uxpnlDocumentos.ProcDeleteAsignados = "up_fe_ConveniosAgrupacion_Documentos_Delete"
        Me.uxpnlDocumentos.ProcInsertAsignados = "up_fe_ConveniosAgrupacion_Documentos_Insert"
        Me.uxpnlDocumentos.ProcSelectAsignados = "up_fe_ConveniosAgrupacion_Documentos_Select"
        Me.uxpnlDocumentos.ProcSelectDisponibles = "up_fe_ConveniosAgrupacion_Documentos_Select_Disponibles"
        Me.uxpnlDocumentos.Size = New System.Drawing.Size(986, 491)
        Me.uxpnlDocumentos.TabIndex = 5
        '
        'uxbtnBuscarDocumentos
        '
        Me.uxbtnBuscarDocumentos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarDocumentos.Location = New System.Drawing.Point(920, 71)
        Me.uxbtnBuscarDocumentos.Name = "uxbtnBuscarDocumentos"
        Me.uxbtnBuscarDocumentos.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscarDocumentos.TabIndex = 4
        Me.uxbtnBuscarDocumentos.Tag = "Buscar"
        Me.uxbtnBuscarDocumentos.Text = "Buscar"
        Me.uxbtnBuscarDocumentos.UseVisualStyleBackColor = True
        '
        'uxColumnIdConvenioAgrupacionDocumentoDocumentosAsignados
        '
        Me.uxColumnIdConvenioAgrupacionDocumentoDocumentosAsignados.DataPropertyName = "IdConvenioAgrupacionDocumento"
        Me.uxColumnIdConvenioAgrupacionDocumentoDocumentosAsignados.HeaderText = "IdConvenioAgrupacionDocumento"
        Me.uxColumnIdConvenioAgrupacionDocumentoDocumentosAsignados.Name = "uxColumnIdConvenioAgrupacionDocumentoDocumentosAsignados"
        Me.uxColumnIdConvenioAgrupacionDocumentoDocumentosAsignados.Visible = False
        '
        'uxColumnIdConvenioAgrupacionDocumentosAsignados
        '
        Me.uxColumnIdConvenioAgrupacionDocumentosAsignados.DataPropertyName = "IdConvenioAgrupacion"
        Me.uxColumnIdConvenioAgrupacionDocumentosAsignados.HeaderText = "IdConvenioAgrupacion"
        Me.uxColumnIdConvenioAgrupacionDocumentosAsignados.Name = "uxColumnIdConvenioAgrupacionDocumentosAsignados"
        Me.uxColumnIdConvenioAgrupacionDocumentosAsignados.Visible = False
        '
        'uxColumnIdDocumentoDocumentosAsignados
        '
        Me.uxColumnIdDocumentoDocumentosAsignados.DataPropertyName = "IdDocumento"
        Me.uxColumnIdDocumentoDocumentosAsignados.HeaderText = "IdDocumento"
        Me.uxColumnIdDocumentoDocumentosAsignados.Name = "uxColumnIdDocumentoDocumentosAsignados"
        Me.uxColumnIdDocumentoDocumentosAsignados.Visible = False
        '
        'uxColumnIdTipoDocumentoDocumentosAsignados
        '
        Me.uxColumnIdTipoDocumentoDocumentosAsignados.DataPropertyName = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoDocumentosAsignados.HeaderText = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoDocumentosAsignados.Name = "uxColumnIdTipoDocumentoDocumentosAsignados"
        Me.uxColumnIdTipoDocumentoDocumentosAsignados.Visible = False
        '
        'uxColumnTipoDocumentoDocumentosAsignados
        '
        Me.uxColumnTipoDocumentoDocumentosAsignados.DataPropertyName = "TipoDocumento"
        Me.uxColumnTipoDocumentoDocumentosAsignados.HeaderText = "Tipo documento"
        Me.uxColumnTipoDocumentoDocumentosAsignados.Name = "uxColumnTipoDocumentoDocumentosAsignados"
        '
        'uxColumnDocumentoDocumentosAsignados
        '
        Me.uxColumnDocumentoDocumentosAsignados.DataPropertyName = "Documento"
        Me.uxColumnDocumentoDocumentosAsignados.HeaderText = "Documento"
        Me.uxColumnDocumentoDocumentosAsignados.Name = "uxColumnDocumentoDocumentosAsignados"
        '
        'uxColumnIdTipoAmbitoDocumentosAsignados
        '
        Me.uxColumnIdTipoAmbitoDocumentosAsignados.DataPropertyName = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoDocumentosAsignados.HeaderText = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoDocumentosAsignados.Name = "uxColumnIdTipoAmbitoDocumentosAsignados"
        Me.uxColumnIdTipoAmbitoDocumentosAsignados.Visible = False
        '
        'uxColumnTipoAmbitoDocumentosAsignados
        '
        Me.uxColumnTipoAmbitoDocumentosAsignados.DataPropertyName = "TipoAmbito"
        Me.uxColumnTipoAmbitoDocumentosAsignados.HeaderText = "Tipo ámbito"
        Me.uxColumnTipoAmbitoDocumentosAsignados.Name = "uxColumnTipoAmbitoDocumentosAsignados"
        Me.uxColumnTipoAmbitoDocumentosAsignados.Visible = False
        '
        'uxColumnIdTipoExtensionDocumentosAsignados
        '
        Me.uxColumnIdTipoExtensionDocumentosAsignados.DataPropertyName = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionDocumentosAsignados.HeaderText = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionDocumentosAsignados.Name = "uxColumnIdTipoExtensionDocumentosAsignados"
        Me.uxColumnIdTipoExtensionDocumentosAsignados.Visible = False
        '
        'uxColumnTipoExtensionDocumentosAsignados
        '
        Me.uxColumnTipoExtensionDocumentosAsignados.DataPropertyName = "TipoExtension"
        Me.uxColumnTipoExtensionDocumentosAsignados.HeaderText = "Tipo extensión"
        Me.uxColumnTipoExtensionDocumentosAsignados.Name = "uxColumnTipoExtensionDocumentosAsignados"
        Me.uxColumnTipoExtensionDocumentosAsignados.Visible = False
        '
        'uxColumnIdTipoDatosDocumentosAsignados
        '
        Me.uxColumnIdTipoDatosDocumentosAsignados.DataPropertyName = "IdTipoDatos"
        Me.uxColumnIdTipoDatosDocumentosAsignados.HeaderText = "IdTipoDatos"
        Me.uxColumnIdTipoDatosDocumentosAsignados.Name = "uxColumnIdTipoDatosDocumentosAsignados"
        Me.uxColumnIdTipoDatosDocumentosAsignados.Visible = False
        '
        'uxColumnTipoDatosDocumentosAsignados
        '
        Me.uxColumnTipoDatosDocumentosAsignados.DataPropertyName = "TipoDatos"
        Me.uxColumnTipoDatosDocumentosAsignados.HeaderText = "Tipo datos"
        Me.uxColumnTipoDatosDocumentosAsignados.Name = "uxColumnTipoDatosDocumentosAsignados"
        '
        'uxColumnIdDocumentoDocumentosDisponibles
        '
        Me.uxColumnIdDocumentoDocumentosDisponibles.DataPropertyName = "IdDocumento"
        Me.uxColumnIdDocumentoDocumentosDisponibles.HeaderText = "IdDocumento"
        Me.uxColumnIdDocumentoDocumentosDisponibles.Name = "uxColumnIdDocumentoDocumentosDisponibles"
        Me.uxColumnIdDocumentoDocumentosDisponibles.Visible = False
        '
        'uxColumnIdTipoDocumentoDocumentosDisponibles
        '
        Me.uxColumnIdTipoDocumentoDocumentosDisponibles.DataPropertyName = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoDocumentosDisponibles.HeaderText = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoDocumentosDisponibles.Name = "uxColumnIdTipoDocumentoDocumentosDisponibles"
        Me.uxColumnIdTipoDocumentoDocumentosDisponibles.Visible = False
        '
        'uxColumnTipoDocumentoDocumentosDisponibles
        '
        Me.uxColumnTipoDocumentoDocumentosDisponibles.DataPropertyName = "TipoDocumento"
        Me.uxColumnTipoDocumentoDocumentosDisponibles.HeaderText = "Tipo documento"
        Me.uxColumnTipoDocumentoDocumentosDisponibles.Name = "uxColumnTipoDocumentoDocumentosDisponibles"
        '
        'uxColumnDocumentoDocumentosDisponibles
        '
        Me.uxColumnDocumentoDocumentosDisponibles.DataPropertyName = "Documento"
        Me.uxColumnDocumentoDocumentosDisponibles.HeaderText = "Documento"
        Me.uxColumnDocumentoDocumentosDisponibles.Name = "uxColumnDocumentoDocumentosDisponibles"
        '
        'uxColumnIdTipoAmbitoDocumentosDisponibles
        '
        Me.uxColumnIdTipoAmbitoDocumentosDisponibles.DataPropertyName = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoDocumentosDisponibles.HeaderText = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoDocumentosDisponibles.Name = "uxColumnIdTipoAmbitoDocumentosDisponibles"
        Me.uxColumnIdTipoAmbitoDocumentosDisponibles.Visible = False
        '
        'uxColumnTipoAmbitoDocumentosDisponibles
        '
        Me.uxColumnTipoAmbitoDocumentosDisponibles.DataPropertyName = "TipoAmbito"
        Me.uxColumnTipoAmbitoDocumentosDisponibles.HeaderText = "Tipo ámbito"
        Me.uxColumnTipoAmbitoDocumentosDisponibles.Name = "uxColumnTipoAmbitoDocumentosDisponibles"
        Me.uxColumnTipoAmbitoDocumentosDisponibles.Visible = False
        '
        'uxColumnIdTipoExtensionDocumentosDisponibles
        '
        Me.uxColumnIdTipoExtensionDocumentosDisponibles.DataPropertyName = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionDocumentosDisponibles.HeaderText = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionDocumentosDisponibles.Name = "uxColumnIdTipoExtensionDocumentosDisponibles"
        Me.uxColumnIdTipoExtensionDocumentosDisponibles.Visible = False
        '
        'uxColumnTipoExtensionDocumentosDisponibles
        '
        Me.uxColumnTipoExtensionDocumentosDisponibles.DataPropertyName = "TipoExtension"
        Me.uxColumnTipoExtensionDocumentosDisponibles.HeaderText = "Tipo extensión"
        Me.uxColumnTipoExtensionDocumentosDisponibles.Name = "uxColumnTipoExtensionDocumentosDisponibles"
        Me.uxColumnTipoExtensionDocumentosDisponibles.Visible = False
        '
        'uxColumnIdTipoDatosDocumentosDisponibles
        '
        Me.uxColumnIdTipoDatosDocumentosDisponibles.DataPropertyName = "IdTipoDatos"
        Me.uxColumnIdTipoDatosDocumentosDisponibles.HeaderText = "IdTipoDatos"
        Me.uxColumnIdTipoDatosDocumentosDisponibles.Name = "uxColumnIdTipoDatosDocumentosDisponibles"
        Me.uxColumnIdTipoDatosDocumentosDisponibles.Visible = False
        '
        'uxColumnTipoDatosDocumentosDisponibles
        '
        Me.uxColumnTipoDatosDocumentosDisponibles.DataPropertyName = "TipoDatos"
        Me.uxColumnTipoDatosDocumentosDisponibles.HeaderText = "Tipo datos"
        Me.uxColumnTipoDatosDocumentosDisponibles.Name = "uxColumnTipoDatosDocumentosDisponibles"
        '
        'uxgrpDocumentos
        '
        Me.uxgrpDocumentos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrpDocumentos.Controls.Add(Me.uxbtnBuscarDocumentos)
        Me.uxgrpDocumentos.Controls.Add(Me.uxchkTipoDocumento)
        Me.uxgrpDocumentos.Controls.Add(Me.uxchkNombreDocumento)
        Me.uxgrpDocumentos.Controls.Add(Me.uxtxtNombreDocumento)
        Me.uxgrpDocumentos.Controls.Add(Me.uxlstTipoDocumento)
        Me.uxgrpDocumentos.Location = New System.Drawing.Point(11, 3)
        Me.uxgrpDocumentos.Name = "uxgrpDocumentos"
        Me.uxgrpDocumentos.Size = New System.Drawing.Size(986, 133)
        Me.uxgrpDocumentos.TabIndex = 4
        Me.uxgrpDocumentos.TabStop = False
        Me.uxgrpDocumentos.Text = "Busqueda documentos"
        '
        'uxchkTipoDocumento
        '
        Me.uxchkTipoDocumento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxchkTipoDocumento.AutoSize = True
        Me.uxchkTipoDocumento.Location = New System.Drawing.Point(506, 20)
        Me.uxchkTipoDocumento.Name = "uxchkTipoDocumento"
        Me.uxchkTipoDocumento.Size = New System.Drawing.Size(102, 17)
        Me.uxchkTipoDocumento.TabIndex = 3
        Me.uxchkTipoDocumento.Text = "Tipo documento"
        Me.uxchkTipoDocumento.UseVisualStyleBackColor = True
        '
        'uxchkNombreDocumento
        '
        Me.uxchkNombreDocumento.AutoSize = True
        Me.uxchkNombreDocumento.Location = New System.Drawing.Point(8, 20)
        Me.uxchkNombreDocumento.Name = "uxchkNombreDocumento"
        Me.uxchkNombreDocumento.Size = New System.Drawing.Size(63, 17)
        Me.uxchkNombreDocumento.TabIndex = 2
        Me.uxchkNombreDocumento.Text = "Nombre"
        Me.uxchkNombreDocumento.UseVisualStyleBackColor = True
        '
        'uxtxtNombreDocumento
        '
        Me.uxtxtNombreDocumento.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtNombreDocumento.Location = New System.Drawing.Point(71, 18)
        Me.uxtxtNombreDocumento.Name = "uxtxtNombreDocumento"
        Me.uxtxtNombreDocumento.Size = New System.Drawing.Size(309, 21)
        Me.uxtxtNombreDocumento.TabIndex = 1
        Me.uxtxtNombreDocumento.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        Me.uxtxtNombreDocumento.Visible = False
        '
        'uxlstTipoDocumento
        '
        Me.uxlstTipoDocumento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlstTipoDocumento.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxlstTipoDocumento.FormattingEnabled = True
        Me.uxlstTipoDocumento.Location = New System.Drawing.Point(617, 17)
        Me.uxlstTipoDocumento.MiembroMostrar = Nothing
        Me.uxlstTipoDocumento.MiembroValor = Nothing
        Me.uxlstTipoDocumento.Name = "uxlstTipoDocumento"
        Me.uxlstTipoDocumento.ProcSelect = Nothing
        Me.uxlstTipoDocumento.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxlstTipoDocumento.Size = New System.Drawing.Size(294, 108)
        Me.uxlstTipoDocumento.TabIndex = 0
        Me.uxlstTipoDocumento.Visible = False
        '
        'uxTabPageDocumentacion
        '
        Me.uxTabPageDocumentacion.Controls.Add(Me.uxpnlDocumentacion)
        Me.uxTabPageDocumentacion.Controls.Add(Me.uxgrpDocumentacion)
        Me.uxTabPageDocumentacion.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageDocumentacion.Name = "uxTabPageDocumentacion"
        Me.uxTabPageDocumentacion.Size = New System.Drawing.Size(1002, 636)
        Me.uxTabPageDocumentacion.TabIndex = 2
        Me.uxTabPageDocumentacion.Text = "Documentación"
        Me.uxTabPageDocumentacion.UseVisualStyleBackColor = True
        '
        'uxpnlDocumentacion
        '
        Me.uxpnlDocumentacion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlDocumentacion.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlDocumentacion.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.Asignar
        Me.uxpnlDocumentacion.Button = Me.uxbtnBuscarDocumentacion
        Me.uxpnlDocumentacion.CampoIdAsignados = "IdConvenioAgrupacionDocumentacion"
        Me.uxpnlDocumentacion.CargarDatosAlIniciarAsignados = True
        Me.uxpnlDocumentacion.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDocumentacion.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDocumentacion.ColumnaIntegridadReferencial = Nothing
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnIdConvenioAgrupacionDocumentacionDocumentacionAsignados)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnIdConvenioAgrupacionDocumentacionAsignados)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnIdDocumentacionDocumentacionAsignados)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnIdTipoDocumentacionDocumentacionAsignados)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnTipoDocumentacionDocumentacionAsignados)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnDocumentacionDocumentacionAsignados)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnModalidadesDocumentacionAsignados)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnIdDocumentacionDocumentacionDisponibles)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoDocumentacionDocumentacionDisponibles)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnTipoDocumentacionDocumentacionDisponibles)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnDocumentacionDocumentacionDisponibles)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnModalidadesDocumentacionDisponibles)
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
        Me.uxpnlDocumentacion.Location = New System.Drawing.Point(11, 142)
        Me.uxpnlDocumentacion.MinimumSize = New System.Drawing.Size(333, 288)
        Me.uxpnlDocumentacion.Name = "uxpnlDocumentacion"
        Me.uxpnlDocumentacion.ParametroIdAsignados = "@IdConvenioAgrupacionDocumentacion"
        uxParamIdConvenioAgrupacionDocumentacionAsignados.NombreColumna = "IdConvenioAgrupacion"
        uxParamIdConvenioAgrupacionDocumentacionAsignados.NombreParametro = "@IdConvenioAgrupacion"
        uxParamIdConvenioAgrupacionDocumentacionAsignados.TipoDato = System.Data.SqlDbType.Int
        uxParamIdConvenioAgrupacionDocumentacionAsignados.ValorPorDefecto = Nothing
        uxParamIdDocumentacionDocumentacionAsignados.NombreColumna = "IdDocumentacion"
        uxParamIdDocumentacionDocumentacionAsignados.NombreParametro = "@IdDocumentacion"
        uxParamIdDocumentacionDocumentacionAsignados.TipoDato = System.Data.SqlDbType.Int
        uxParamIdDocumentacionDocumentacionAsignados.ValorPorDefecto = Nothing
        Me.uxpnlDocumentacion.ParametrosGuardar.Add(uxParamIdConvenioAgrupacionDocumentacionAsignados)
        Me.uxpnlDocumentacion.ParametrosGuardar.Add(uxParamIdDocumentacionDocumentacionAsignados)
        Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdConvenioAgrupacion", System.Data.SqlDbType.Int, 0, "IdConvenioAgrupacion"))
        Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@Nombre", System.Data.SqlDbType.VarChar, 0, "Nombre"))
        Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdsTipoDocumentacion", System.Data.SqlDbType.VarChar, 0, "IdsTipoDocumentacion"))
        Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdsDocumentacion", System.Data.SqlDbType.VarChar, 0, "IdsDocumentacion"))
        Me.uxpnlDocumentacion.ProcDeleteAsignados = "up_fe_ConveniosAgrupacion_Documentacion_Delete"
        Me.uxpnlDocumentacion.ProcInsertAsignados = "up_fe_ConveniosAgrupacion_Documentacion_Insert"
        Me.uxpnlDocumentacion.ProcSelectAsignados = "up_fe_ConveniosAgrupacion_Documentacion_Select"
        Me.uxpnlDocumentacion.ProcSelectDisponibles = "up_fe_ConveniosAgrupacion_Documentacion_Select_Disponibles"
        Me.uxpnlDocumentacion.Size = New System.Drawing.Size(986, 491)
        Me.uxpnlDocumentacion.TabIndex = 4
        '
        'uxbtnBuscarDocumentacion
        '
        Me.uxbtnBuscarDocumentacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarDocumentacion.Location = New System.Drawing.Point(920, 71)
        Me.uxbtnBuscarDocumentacion.Name = "uxbtnBuscarDocumentacion"
        Me.uxbtnBuscarDocumentacion.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscarDocumentacion.TabIndex = 4
        Me.uxbtnBuscarDocumentacion.Tag = "Buscar"
        Me.uxbtnBuscarDocumentacion.Text = "Buscar"
        Me.uxbtnBuscarDocumentacion.UseVisualStyleBackColor = True
        '
        'uxColumnIdConvenioAgrupacionDocumentacionDocumentacionAsignados
        '
        Me.uxColumnIdConvenioAgrupacionDocumentacionDocumentacionAsignados.DataPropertyName = "IdConvenioAgrupacionDocumentacion"
        Me.uxColumnIdConvenioAgrupacionDocumentacionDocumentacionAsignados.HeaderText = "IdConvenioAgrupacion"
        Me.uxColumnIdConvenioAgrupacionDocumentacionDocumentacionAsignados.Name = "uxColumnIdConvenioAgrupacionDocumentacionDocumentacionAsignados"
        Me.uxColumnIdConvenioAgrupacionDocumentacionDocumentacionAsignados.Visible = False
        '
        'uxColumnIdConvenioAgrupacionDocumentacionAsignados
        '
        Me.uxColumnIdConvenioAgrupacionDocumentacionAsignados.DataPropertyName = "IdConvenioAgrupacion"
        Me.uxColumnIdConvenioAgrupacionDocumentacionAsignados.HeaderText = "IdConvenioAgrupacion"
        Me.uxColumnIdConvenioAgrupacionDocumentacionAsignados.Name = "uxColumnIdConvenioAgrupacionDocumentacionAsignados"
        Me.uxColumnIdConvenioAgrupacionDocumentacionAsignados.Visible = False
        '
        'uxColumnIdDocumentacionDocumentacionAsignados
        '
        Me.uxColumnIdDocumentacionDocumentacionAsignados.DataPropertyName = "IdDocumentacion"
        Me.uxColumnIdDocumentacionDocumentacionAsignados.HeaderText = "IdDocumentacion"
        Me.uxColumnIdDocumentacionDocumentacionAsignados.Name = "uxColumnIdDocumentacionDocumentacionAsignados"
        Me.uxColumnIdDocumentacionDocumentacionAsignados.Visible = False
        '
        'uxColumnIdTipoDocumentacionDocumentacionAsignados
        '
        Me.uxColumnIdTipoDocumentacionDocumentacionAsignados.DataPropertyName = "IdTipoDocumentacion"
        Me.uxColumnIdTipoDocumentacionDocumentacionAsignados.HeaderText = "IdTipoDocumentacion"
        Me.uxColumnIdTipoDocumentacionDocumentacionAsignados.Name = "uxColumnIdTipoDocumentacionDocumentacionAsignados"
        Me.uxColumnIdTipoDocumentacionDocumentacionAsignados.Visible = False
        '
        'uxColumnTipoDocumentacionDocumentacionAsignados
        '
        Me.uxColumnTipoDocumentacionDocumentacionAsignados.DataPropertyName = "TipoDocumentacion"
        Me.uxColumnTipoDocumentacionDocumentacionAsignados.HeaderText = "Tipo documentación"
        Me.uxColumnTipoDocumentacionDocumentacionAsignados.Name = "uxColumnTipoDocumentacionDocumentacionAsignados"
        '
        'uxColumnDocumentacionDocumentacionAsignados
        '
        Me.uxColumnDocumentacionDocumentacionAsignados.DataPropertyName = "Documentacion"
        Me.uxColumnDocumentacionDocumentacionAsignados.HeaderText = "Documentación"
        Me.uxColumnDocumentacionDocumentacionAsignados.Name = "uxColumnDocumentacionDocumentacionAsignados"
        '
        'uxColumnModalidadesDocumentacionAsignados
        '
        Me.uxColumnModalidadesDocumentacionAsignados.DataPropertyName = "Modalidades"
        Me.uxColumnModalidadesDocumentacionAsignados.HeaderText = "Modalidades"
        Me.uxColumnModalidadesDocumentacionAsignados.Name = "uxColumnModalidadesDocumentacionAsignados"
        '
        'uxColumnIdDocumentacionDocumentacionDisponibles
        '
        Me.uxColumnIdDocumentacionDocumentacionDisponibles.DataPropertyName = "IdDocumentacion"
        Me.uxColumnIdDocumentacionDocumentacionDisponibles.HeaderText = "IdDocumentacion"
        Me.uxColumnIdDocumentacionDocumentacionDisponibles.Name = "uxColumnIdDocumentacionDocumentacionDisponibles"
        Me.uxColumnIdDocumentacionDocumentacionDisponibles.Visible = False
        '
        'uxColumnIdTipoDocumentacionDocumentacionDisponibles
        '
        Me.uxColumnIdTipoDocumentacionDocumentacionDisponibles.DataPropertyName = "IdTipoDocumentacion"
        Me.uxColumnIdTipoDocumentacionDocumentacionDisponibles.HeaderText = "IdTipoDocumentacion"
        Me.uxColumnIdTipoDocumentacionDocumentacionDisponibles.Name = "uxColumnIdTipoDocumentacionDocumentacionDisponibles"
        Me.uxColumnIdTipoDocumentacionDocumentacionDisponibles.Visible = False
        '
        'uxColumnTipoDocumentacionDocumentacionDisponibles
        '
        Me.uxColumnTipoDocumentacionDocumentacionDisponibles.DataPropertyName = "TipoDocumentacion"
        Me.uxColumnTipoDocumentacionDocumentacionDisponibles.HeaderText = "Tipo documentación"
        Me.uxColumnTipoDocumentacionDocumentacionDisponibles.Name = "uxColumnTipoDocumentacionDocumentacionDisponibles"
        '
        'uxColumnDocumentacionDocumentacionDisponibles
        '
        Me.uxColumnDocumentacionDocumentacionDisponibles.DataPropertyName = "Documentacion"
        Me.uxColumnDocumentacionDocumentacionDisponibles.HeaderText = "Documentación"
        Me.uxColumnDocumentacionDocumentacionDisponibles.Name = "uxColumnDocumentacionDocumentacionDisponibles"
        '
        'uxColumnModalidadesDocumentacionDisponibles
        '
        Me.uxColumnModalidadesDocumentacionDisponibles.DataPropertyName = "Modalidades"
        Me.uxColumnModalidadesDocumentacionDisponibles.HeaderText = "Modalidades"
        Me.uxColumnModalidadesDocumentacionDisponibles.Name = "uxColumnModalidadesDocumentacionDisponibles"
        '
        'uxgrpDocumentacion
        '
        Me.uxgrpDocumentacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrpDocumentacion.Controls.Add(Me.uxbtnBuscarDocumentacion)
        Me.uxgrpDocumentacion.Controls.Add(Me.uxchkTipoDocumentacion)
        Me.uxgrpDocumentacion.Controls.Add(Me.uxchkNombreDocumentacion)
        Me.uxgrpDocumentacion.Controls.Add(Me.uxtxtNombreDocumentacion)
        Me.uxgrpDocumentacion.Controls.Add(Me.uxlstTipoDocumentacion)
        Me.uxgrpDocumentacion.Location = New System.Drawing.Point(11, 3)
        Me.uxgrpDocumentacion.Name = "uxgrpDocumentacion"
        Me.uxgrpDocumentacion.Size = New System.Drawing.Size(986, 133)
        Me.uxgrpDocumentacion.TabIndex = 3
        Me.uxgrpDocumentacion.TabStop = False
        Me.uxgrpDocumentacion.Text = "Busqueda documentación"
        '
        'uxchkTipoDocumentacion
        '
        Me.uxchkTipoDocumentacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxchkTipoDocumentacion.AutoSize = True
        Me.uxchkTipoDocumentacion.Location = New System.Drawing.Point(487, 20)
        Me.uxchkTipoDocumentacion.Name = "uxchkTipoDocumentacion"
        Me.uxchkTipoDocumentacion.Size = New System.Drawing.Size(121, 17)
        Me.uxchkTipoDocumentacion.TabIndex = 3
        Me.uxchkTipoDocumentacion.Text = "Tipo documentación"
        Me.uxchkTipoDocumentacion.UseVisualStyleBackColor = True
        '
        'uxchkNombreDocumentacion
        '
        Me.uxchkNombreDocumentacion.AutoSize = True
        Me.uxchkNombreDocumentacion.Location = New System.Drawing.Point(8, 20)
        Me.uxchkNombreDocumentacion.Name = "uxchkNombreDocumentacion"
        Me.uxchkNombreDocumentacion.Size = New System.Drawing.Size(63, 17)
        Me.uxchkNombreDocumentacion.TabIndex = 2
        Me.uxchkNombreDocumentacion.Text = "Nombre"
        Me.uxchkNombreDocumentacion.UseVisualStyleBackColor = True
        '
        'uxtxtNombreDocumentacion
        '
        Me.uxtxtNombreDocumentacion.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtNombreDocumentacion.Location = New System.Drawing.Point(71, 18)
        Me.uxtxtNombreDocumentacion.Name = "uxtxtNombreDocumentacion"
        Me.uxtxtNombreDocumentacion.Size = New System.Drawing.Size(309, 21)
        Me.uxtxtNombreDocumentacion.TabIndex = 1
        Me.uxtxtNombreDocumentacion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        Me.uxtxtNombreDocumentacion.Visible = False
        '
        'uxlstTipoDocumentacion
        '
        Me.uxlstTipoDocumentacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlstTipoDocumentacion.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxlstTipoDocumentacion.FormattingEnabled = True
        Me.uxlstTipoDocumentacion.Location = New System.Drawing.Point(617, 17)
        Me.uxlstTipoDocumentacion.MiembroMostrar = Nothing
        Me.uxlstTipoDocumentacion.MiembroValor = Nothing
        Me.uxlstTipoDocumentacion.Name = "uxlstTipoDocumentacion"
        Me.uxlstTipoDocumentacion.ProcSelect = Nothing
        Me.uxlstTipoDocumentacion.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxlstTipoDocumentacion.Size = New System.Drawing.Size(294, 108)
        Me.uxlstTipoDocumentacion.TabIndex = 0
        Me.uxlstTipoDocumentacion.Visible = False
        '
        'uxTabPageDiplomas
        '
        Me.uxTabPageDiplomas.Controls.Add(Me.uxpnlDiplomas)
        Me.uxTabPageDiplomas.Controls.Add(Me.uxgrpDiplomas)
        Me.uxTabPageDiplomas.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageDiplomas.Name = "uxTabPageDiplomas"
        Me.uxTabPageDiplomas.Size = New System.Drawing.Size(1002, 636)
        Me.uxTabPageDiplomas.TabIndex = 4
        Me.uxTabPageDiplomas.Text = "Diplomas"
        Me.uxTabPageDiplomas.UseVisualStyleBackColor = True
        '
        'uxpnlDiplomas
        '
        Me.uxpnlDiplomas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlDiplomas.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlDiplomas.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.Asignar
        Me.uxpnlDiplomas.Button = Me.uxbtnBuscarDiplomas
        Me.uxpnlDiplomas.CampoIdAsignados = "IdConvenioAgrupacionDocumento"
        Me.uxpnlDiplomas.CargarDatosAlIniciarAsignados = True
        Me.uxpnlDiplomas.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDiplomas.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDiplomas.ColumnaIntegridadReferencial = Nothing
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnIdConvenioAgrupacionDocumentoDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnIdConvenioAgrupacionDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnIdDocumentoDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnIdTipoDocumentoDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnTipoDocumentoDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnDocumentoDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnIdTipoAmbitoDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnTipoAmbitoDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnIdTipoExtensionDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnTipoExtensionDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnIdTipoDatosDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnTipoDatosDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnIdDocumentoDiplomasDisponibles)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoDocumentoDiplomasDisponibles)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnTipoDocumentoDiplomasDisponibles)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnDocumentoDiplomasDisponibles)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoAmbitoDiplomasDisponibles)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnTipoAmbitoDiplomasDisponibles)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoExtensionDiplomasDisponibles)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnTipoExtensionDiplomasDisponibles)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoDatosDiplomasDisponibles)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnTipoDatosDiplomasDisponibles)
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
        Me.uxpnlDiplomas.Location = New System.Drawing.Point(11, 142)
        Me.uxpnlDiplomas.MinimumSize = New System.Drawing.Size(246, 290)
        Me.uxpnlDiplomas.Name = "uxpnlDiplomas"
        Me.uxpnlDiplomas.ParametroIdAsignados = "@IdConvenioAgrupacionDocumento"
        uxParamIdConvenioAgrupacionDiplomasAsignados.NombreColumna = "IdConvenioAgrupacion"
        uxParamIdConvenioAgrupacionDiplomasAsignados.NombreParametro = "@IdConvenioAgrupacion"
        uxParamIdConvenioAgrupacionDiplomasAsignados.TipoDato = System.Data.SqlDbType.Int
        uxParamIdConvenioAgrupacionDiplomasAsignados.ValorPorDefecto = Nothing
        uxParamIdDocumentoDiplomasAsignados.NombreColumna = "IdDocumento"
        uxParamIdDocumentoDiplomasAsignados.NombreParametro = "@IdDocumento"
        uxParamIdDocumentoDiplomasAsignados.TipoDato = System.Data.SqlDbType.Int
        uxParamIdDocumentoDiplomasAsignados.ValorPorDefecto = Nothing
        Me.uxpnlDiplomas.ParametrosGuardar.Add(uxParamIdConvenioAgrupacionDiplomasAsignados)
        Me.uxpnlDiplomas.ParametrosGuardar.Add(uxParamIdDocumentoDiplomasAsignados)
        Me.uxpnlDiplomas.ProcDeleteAsignados = "up_fe_ConveniosAgrupacion_Documentos_Delete"
        Me.uxpnlDiplomas.ProcInsertAsignados = "up_fe_ConveniosAgrupacion_Documentos_Insert"
        Me.uxpnlDiplomas.ProcSelectAsignados = "up_fe_ConveniosAgrupacion_Documentos_Select"
        Me.uxpnlDiplomas.ProcSelectDisponibles = "up_fe_ConveniosAgrupacion_Documentos_Select_Disponibles"
        Me.uxpnlDiplomas.Size = New System.Drawing.Size(986, 491)
        Me.uxpnlDiplomas.TabIndex = 8
        '
        'uxbtnBuscarDiplomas
        '
        Me.uxbtnBuscarDiplomas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarDiplomas.Location = New System.Drawing.Point(920, 71)
        Me.uxbtnBuscarDiplomas.Name = "uxbtnBuscarDiplomas"
        Me.uxbtnBuscarDiplomas.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscarDiplomas.TabIndex = 4
        Me.uxbtnBuscarDiplomas.Tag = "Buscar"
        Me.uxbtnBuscarDiplomas.Text = "Buscar"
        Me.uxbtnBuscarDiplomas.UseVisualStyleBackColor = True
        '
        'uxColumnIdConvenioAgrupacionDocumentoDiplomasAsignados
        '
        Me.uxColumnIdConvenioAgrupacionDocumentoDiplomasAsignados.DataPropertyName = "IdConvenioAgrupacionDocumento"
        Me.uxColumnIdConvenioAgrupacionDocumentoDiplomasAsignados.HeaderText = "IdConvenioAgrupacionDocumento"
        Me.uxColumnIdConvenioAgrupacionDocumentoDiplomasAsignados.Name = "uxColumnIdConvenioAgrupacionDocumentoDiplomasAsignados"
        Me.uxColumnIdConvenioAgrupacionDocumentoDiplomasAsignados.Visible = False
        '
        'uxColumnIdConvenioAgrupacionDiplomasAsignados
        '
        Me.uxColumnIdConvenioAgrupacionDiplomasAsignados.DataPropertyName = "IdConvenioAgrupacion"
        Me.uxColumnIdConvenioAgrupacionDiplomasAsignados.HeaderText = "IdConvenioAgrupacion"
        Me.uxColumnIdConvenioAgrupacionDiplomasAsignados.Name = "uxColumnIdConvenioAgrupacionDiplomasAsignados"
        Me.uxColumnIdConvenioAgrupacionDiplomasAsignados.Visible = False
        '
        'uxColumnIdDocumentoDiplomasAsignados
        '
        Me.uxColumnIdDocumentoDiplomasAsignados.DataPropertyName = "IdDocumento"
        Me.uxColumnIdDocumentoDiplomasAsignados.HeaderText = "IdDocumento"
        Me.uxColumnIdDocumentoDiplomasAsignados.Name = "uxColumnIdDocumentoDiplomasAsignados"
        Me.uxColumnIdDocumentoDiplomasAsignados.Visible = False
        '
        'uxColumnIdTipoDocumentoDiplomasAsignados
        '
        Me.uxColumnIdTipoDocumentoDiplomasAsignados.DataPropertyName = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoDiplomasAsignados.HeaderText = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoDiplomasAsignados.Name = "uxColumnIdTipoDocumentoDiplomasAsignados"
        Me.uxColumnIdTipoDocumentoDiplomasAsignados.Visible = False
        '
        'uxColumnTipoDocumentoDiplomasAsignados
        '
        Me.uxColumnTipoDocumentoDiplomasAsignados.DataPropertyName = "TipoDocumento"
        Me.uxColumnTipoDocumentoDiplomasAsignados.HeaderText = "Tipo diploma"
        Me.uxColumnTipoDocumentoDiplomasAsignados.Name = "uxColumnTipoDocumentoDiplomasAsignados"
        '
        'uxColumnDocumentoDiplomasAsignados
        '
        Me.uxColumnDocumentoDiplomasAsignados.DataPropertyName = "Documento"
        Me.uxColumnDocumentoDiplomasAsignados.HeaderText = "Diploma"
        Me.uxColumnDocumentoDiplomasAsignados.Name = "uxColumnDocumentoDiplomasAsignados"
        '
        'uxColumnIdTipoAmbitoDiplomasAsignados
        '
        Me.uxColumnIdTipoAmbitoDiplomasAsignados.DataPropertyName = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoDiplomasAsignados.HeaderText = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoDiplomasAsignados.Name = "uxColumnIdTipoAmbitoDiplomasAsignados"
        Me.uxColumnIdTipoAmbitoDiplomasAsignados.Visible = False
        '
        'uxColumnTipoAmbitoDiplomasAsignados
        '
        Me.uxColumnTipoAmbitoDiplomasAsignados.DataPropertyName = "TipoAmbito"
        Me.uxColumnTipoAmbitoDiplomasAsignados.HeaderText = "Tipo ámbito"
        Me.uxColumnTipoAmbitoDiplomasAsignados.Name = "uxColumnTipoAmbitoDiplomasAsignados"
        Me.uxColumnTipoAmbitoDiplomasAsignados.Visible = False
        '
        'uxColumnIdTipoExtensionDiplomasAsignados
        '
        Me.uxColumnIdTipoExtensionDiplomasAsignados.DataPropertyName = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionDiplomasAsignados.HeaderText = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionDiplomasAsignados.Name = "uxColumnIdTipoExtensionDiplomasAsignados"
        Me.uxColumnIdTipoExtensionDiplomasAsignados.Visible = False
        '
        'uxColumnTipoExtensionDiplomasAsignados
        '
        Me.uxColumnTipoExtensionDiplomasAsignados.DataPropertyName = "TipoExtension"
        Me.uxColumnTipoExtensionDiplomasAsignados.HeaderText = "Tipo extensión"
        Me.uxColumnTipoExtensionDiplomasAsignados.Name = "uxColumnTipoExtensionDiplomasAsignados"
        Me.uxColumnTipoExtensionDiplomasAsignados.Visible = False
        '
        'uxColumnIdTipoDatosDiplomasAsignados
        '
        Me.uxColumnIdTipoDatosDiplomasAsignados.DataPropertyName = "IdTipoDatos"
        Me.uxColumnIdTipoDatosDiplomasAsignados.HeaderText = "IdTipoDatos"
        Me.uxColumnIdTipoDatosDiplomasAsignados.Name = "uxColumnIdTipoDatosDiplomasAsignados"
        Me.uxColumnIdTipoDatosDiplomasAsignados.Visible = False
        '
        'uxColumnTipoDatosDiplomasAsignados
        '
        Me.uxColumnTipoDatosDiplomasAsignados.DataPropertyName = "TipoDatos"
        Me.uxColumnTipoDatosDiplomasAsignados.HeaderText = "Tipo datos"
        Me.uxColumnTipoDatosDiplomasAsignados.Name = "uxColumnTipoDatosDiplomasAsignados"
        '
        'uxColumnIdDocumentoDiplomasDisponibles
        '
        Me.uxColumnIdDocumentoDiplomasDisponibles.DataPropertyName = "IdDocumento"
        Me.uxColumnIdDocumentoDiplomasDisponibles.HeaderText = "IdDocumento"
        Me.uxColumnIdDocumentoDiplomasDisponibles.Name = "uxColumnIdDocumentoDiplomasDisponibles"
        Me.uxColumnIdDocumentoDiplomasDisponibles.Visible = False
        '
        'uxColumnIdTipoDocumentoDiplomasDisponibles
        '
        Me.uxColumnIdTipoDocumentoDiplomasDisponibles.DataPropertyName = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoDiplomasDisponibles.HeaderText = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoDiplomasDisponibles.Name = "uxColumnIdTipoDocumentoDiplomasDisponibles"
        Me.uxColumnIdTipoDocumentoDiplomasDisponibles.Visible = False
        '
        'uxColumnTipoDocumentoDiplomasDisponibles
        '
        Me.uxColumnTipoDocumentoDiplomasDisponibles.DataPropertyName = "TipoDocumento"
        Me.uxColumnTipoDocumentoDiplomasDisponibles.HeaderText = "Tipo diploma"
        Me.uxColumnTipoDocumentoDiplomasDisponibles.Name = "uxColumnTipoDocumentoDiplomasDisponibles"
        '
        'uxColumnDocumentoDiplomasDisponibles
        '
        Me.uxColumnDocumentoDiplomasDisponibles.DataPropertyName = "Documento"
        Me.uxColumnDocumentoDiplomasDisponibles.HeaderText = "Diploma"
        Me.uxColumnDocumentoDiplomasDisponibles.Name = "uxColumnDocumentoDiplomasDisponibles"
        '
        'uxColumnIdTipoAmbitoDiplomasDisponibles
        '
        Me.uxColumnIdTipoAmbitoDiplomasDisponibles.DataPropertyName = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoDiplomasDisponibles.HeaderText = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoDiplomasDisponibles.Name = "uxColumnIdTipoAmbitoDiplomasDisponibles"
        Me.uxColumnIdTipoAmbitoDiplomasDisponibles.Visible = False
        '
        'uxColumnTipoAmbitoDiplomasDisponibles
        '
        Me.uxColumnTipoAmbitoDiplomasDisponibles.DataPropertyName = "TipoAmbito"
        Me.uxColumnTipoAmbitoDiplomasDisponibles.HeaderText = "Tipo ámbito"
        Me.uxColumnTipoAmbitoDiplomasDisponibles.Name = "uxColumnTipoAmbitoDiplomasDisponibles"
        Me.uxColumnTipoAmbitoDiplomasDisponibles.Visible = False
        '
        'uxColumnIdTipoExtensionDiplomasDisponibles
        '
        Me.uxColumnIdTipoExtensionDiplomasDisponibles.DataPropertyName = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionDiplomasDisponibles.HeaderText = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionDiplomasDisponibles.Name = "uxColumnIdTipoExtensionDiplomasDisponibles"
        Me.uxColumnIdTipoExtensionDiplomasDisponibles.Visible = False
        '
        'uxColumnTipoExtensionDiplomasDisponibles
        '
        Me.uxColumnTipoExtensionDiplomasDisponibles.DataPropertyName = "TipoExtension"
        Me.uxColumnTipoExtensionDiplomasDisponibles.HeaderText = "TipoExtension"
        Me.uxColumnTipoExtensionDiplomasDisponibles.Name = "uxColumnTipoExtensionDiplomasDisponibles"
        Me.uxColumnTipoExtensionDiplomasDisponibles.Visible = False
        '
        'uxColumnIdTipoDatosDiplomasDisponibles
        '
        Me.uxColumnIdTipoDatosDiplomasDisponibles.DataPropertyName = "IdTipoDatos"
        Me.uxColumnIdTipoDatosDiplomasDisponibles.HeaderText = "IdTipoDatos"
        Me.uxColumnIdTipoDatosDiplomasDisponibles.Name = "uxColumnIdTipoDatosDiplomasDisponibles"
        Me.uxColumnIdTipoDatosDiplomasDisponibles.Visible = False
        '
        'uxColumnTipoDatosDiplomasDisponibles
        '
        Me.uxColumnTipoDatosDiplomasDisponibles.DataPropertyName = "TipoDatos"
        Me.uxColumnTipoDatosDiplomasDisponibles.HeaderText = "Tipo datos"
        Me.uxColumnTipoDatosDiplomasDisponibles.Name = "uxColumnTipoDatosDiplomasDisponibles"
        '
        'uxgrpDiplomas
        '
        Me.uxgrpDiplomas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrpDiplomas.Controls.Add(Me.uxfltTipoDiploma)
        Me.uxgrpDiplomas.Controls.Add(Me.uxfltNombreDiploma)
        Me.uxgrpDiplomas.Controls.Add(Me.uxbtnBuscarDiplomas)
        Me.uxgrpDiplomas.Location = New System.Drawing.Point(11, 3)
        Me.uxgrpDiplomas.Name = "uxgrpDiplomas"
        Me.uxgrpDiplomas.Size = New System.Drawing.Size(986, 133)
        Me.uxgrpDiplomas.TabIndex = 7
        Me.uxgrpDiplomas.TabStop = False
        Me.uxgrpDiplomas.Text = "Busqueda documentos"
        '
        'uxfltTipoDiploma
        '
        Me.uxfltTipoDiploma.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfltTipoDiploma.AutoCargarDatos = True
        Me.uxfltTipoDiploma.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoDiploma.CheckBox.AutoSize = True
        Me.uxfltTipoDiploma.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoDiploma.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltTipoDiploma.CheckBox.Name = "uxchkFiltro"
        Me.uxfltTipoDiploma.CheckBox.Size = New System.Drawing.Size(85, 17)
        Me.uxfltTipoDiploma.CheckBox.TabIndex = 0
        Me.uxfltTipoDiploma.CheckBox.Text = "Tipo diploma"
        Me.uxfltTipoDiploma.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltTipoDiploma.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltTipoDiploma.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltTipoDiploma.Location = New System.Drawing.Point(506, 17)
        Me.uxfltTipoDiploma.MargenPanelControles = 0
        Me.uxfltTipoDiploma.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltTipoDiploma.MiembroMostrar = "Nombre"
        Me.uxfltTipoDiploma.MiembroValor = "IdTipo"
        Me.uxfltTipoDiploma.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltTipoDiploma.Name = "uxfltTipoDiploma"
        Me.uxfltTipoDiploma.NombreParametro = "@IdTipo"
        Me.uxfltTipoDiploma.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoDefinicion", System.Data.DataRowVersion.Current, "42"))
        Me.uxfltTipoDiploma.ProcSelect = "up_fe_Tipos_Select"
        Me.uxfltTipoDiploma.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxfltTipoDiploma.Size = New System.Drawing.Size(405, 113)
        Me.uxfltTipoDiploma.TabIndex = 6
        '
        'uxfltNombreDiploma
        '
        Me.uxfltNombreDiploma.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNombreDiploma.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltNombreDiploma.CheckBox.AutoSize = True
        Me.uxfltNombreDiploma.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNombreDiploma.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltNombreDiploma.CheckBox.Name = "uxchkFiltro"
        Me.uxfltNombreDiploma.CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.uxfltNombreDiploma.CheckBox.TabIndex = 0
        Me.uxfltNombreDiploma.CheckBox.Text = "Nombre"
        Me.uxfltNombreDiploma.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltNombreDiploma.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltNombreDiploma.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltNombreDiploma.Location = New System.Drawing.Point(8, 17)
        Me.uxfltNombreDiploma.MargenPanelControles = -50
        Me.uxfltNombreDiploma.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltNombreDiploma.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltNombreDiploma.Name = "uxfltNombreDiploma"
        Me.uxfltNombreDiploma.NombreParametro = "@Nombre"
        Me.uxfltNombreDiploma.Size = New System.Drawing.Size(372, 24)
        Me.uxfltNombreDiploma.TabIndex = 5
        Me.uxfltNombreDiploma.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltNombreDiploma.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Cualquiera
        Me.uxfltNombreDiploma.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxTabPageEncuestas
        '
        Me.uxTabPageEncuestas.Controls.Add(Me.uxpnlEncuestas)
        Me.uxTabPageEncuestas.Controls.Add(Me.GroupBox1)
        Me.uxTabPageEncuestas.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageEncuestas.Name = "uxTabPageEncuestas"
        Me.uxTabPageEncuestas.Size = New System.Drawing.Size(1002, 636)
        Me.uxTabPageEncuestas.TabIndex = 5
        Me.uxTabPageEncuestas.Text = "Encuestas"
        Me.uxTabPageEncuestas.UseVisualStyleBackColor = True
        '
        'uxpnlEncuestas
        '
        Me.uxpnlEncuestas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlEncuestas.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlEncuestas.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.Asignar
        Me.uxpnlEncuestas.Button = Me.uxbtnBuscarEncuestas
        Me.uxpnlEncuestas.CampoIdAsignados = "IdEncuestaAgrupacion"
        Me.uxpnlEncuestas.CargarDatosAlIniciarAsignados = True
        Me.uxpnlEncuestas.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlEncuestas.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlEncuestas.ColumnaIntegridadReferencial = Nothing
        Me.uxpnlEncuestas.ColumnasGridAsignados.Add(Me.uxColumnEncIdEncuestaAccionAsignados)
        Me.uxpnlEncuestas.ColumnasGridAsignados.Add(Me.uxColumnEncIdEncuestaAsignados)
        Me.uxpnlEncuestas.ColumnasGridAsignados.Add(Me.uxColumnEncIdAgrupacionAsignados)
        Me.uxpnlEncuestas.ColumnasGridAsignados.Add(Me.uxColumnEncEncuestaAsignados)
        Me.uxpnlEncuestas.ColumnasGridAsignados.Add(Me.uxColumnEncAsociadoATextoAsignados)
        Me.uxpnlEncuestas.ColumnasGridAsignados.Add(Me.uxColumnEncRealizadoPorTextoAsignados)
        Me.uxpnlEncuestas.ColumnasGridDisponibles.Add(Me.uxColumnEncIdEncuestaDisponibles)
        Me.uxpnlEncuestas.ColumnasGridDisponibles.Add(Me.uxColumnEncEncuestaDisponibles)
        Me.uxpnlEncuestas.ColumnasGridDisponibles.Add(Me.uxColumnEncAsociadoATextoDisponibles)
        Me.uxpnlEncuestas.ColumnasGridDisponibles.Add(Me.uxColumnEncRealizadoPorTextoDisponibles)
        Me.uxpnlEncuestas.Cursor = System.Windows.Forms.Cursors.Default
        Me.uxpnlEncuestas.DataTableAsignados = Nothing
        Me.uxpnlEncuestas.DataTableDisponibles = Nothing
        Me.uxpnlEncuestas.GridAsignadosAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlEncuestas.GridAsignadosColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlEncuestas.GridAsignadosMinimunWidth = 0
        Me.uxpnlEncuestas.GridDisponiblesAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlEncuestas.GridDisponiblesColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlEncuestas.GridDisponiblesMinimunWidth = 0
        Me.uxpnlEncuestas.LabelAsignados = "Encuestas asignadas"
        Me.uxpnlEncuestas.LabelDisponibles = "Encuestas disponibles"
        Me.uxpnlEncuestas.Location = New System.Drawing.Point(3, 80)
        Me.uxpnlEncuestas.MinimumSize = New System.Drawing.Size(246, 290)
        Me.uxpnlEncuestas.Name = "uxpnlEncuestas"
        Me.uxpnlEncuestas.ParametroIdAsignados = "@IdEncuestaAgrupacion"
        uxParamIdGrupoEncuestasAsignados.NombreColumna = "IdAgrupacion"
        uxParamIdGrupoEncuestasAsignados.NombreParametro = "@IdAgrupacion"
        uxParamIdGrupoEncuestasAsignados.TipoDato = System.Data.SqlDbType.Int
        uxParamIdGrupoEncuestasAsignados.ValorPorDefecto = Nothing
        uxParamIdEncuestaAsignados.NombreColumna = "IdEncuesta"
        uxParamIdEncuestaAsignados.NombreParametro = "@IdEncuesta"
        uxParamIdEncuestaAsignados.TipoDato = System.Data.SqlDbType.Int
        uxParamIdEncuestaAsignados.ValorPorDefecto = Nothing
        uxParamIdEncuestadoAsignados.NombreColumna = "IdIdentidad"
        uxParamIdEncuestadoAsignados.NombreParametro = "@IdIdentidad"
        uxParamIdEncuestadoAsignados.TipoDato = System.Data.SqlDbType.Int
        uxParamIdEncuestadoAsignados.ValorPorDefecto = Nothing
        Me.uxpnlEncuestas.ParametrosGuardar.Add(uxParamIdGrupoEncuestasAsignados)
        Me.uxpnlEncuestas.ParametrosGuardar.Add(uxParamIdEncuestaAsignados)
        Me.uxpnlEncuestas.ParametrosGuardar.Add(uxParamIdEncuestadoAsignados)
        Me.uxpnlEncuestas.ProcDeleteAsignados = "up_fe_EncuestasAgrupaciones_Delete"
        Me.uxpnlEncuestas.ProcInsertAsignados = "up_fe_EncuestasAgrupaciones_Insert"
        Me.uxpnlEncuestas.ProcSelectAsignados = "up_fe_EncuestasAgrupaciones_Select"
        Me.uxpnlEncuestas.ProcSelectDisponibles = "up_fe_EncuestasAgrupaciones_Select_Disponibles"
        Me.uxpnlEncuestas.Size = New System.Drawing.Size(996, 553)
        Me.uxpnlEncuestas.TabIndex = 9
        '
        'uxbtnBuscarEncuestas
        '
        Me.uxbtnBuscarEncuestas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarEncuestas.Location = New System.Drawing.Point(930, 14)
        Me.uxbtnBuscarEncuestas.Name = "uxbtnBuscarEncuestas"
        Me.uxbtnBuscarEncuestas.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscarEncuestas.TabIndex = 4
        Me.uxbtnBuscarEncuestas.Tag = "Buscar"
        Me.uxbtnBuscarEncuestas.Text = "Buscar"
        Me.uxbtnBuscarEncuestas.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.uxfltEncuestasAsociadoA)
        Me.GroupBox1.Controls.Add(Me.uxfltEncuestasRealizadaPor)
        Me.GroupBox1.Controls.Add(Me.uxfltEncuestasNombre)
        Me.GroupBox1.Controls.Add(Me.uxbtnBuscarEncuestas)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(996, 76)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Búsqueda de encuestas"
        '
        'uxfltEncuestasAsociadoA
        '
        Me.uxfltEncuestasAsociadoA.AutoCargarDatos = True
        Me.uxfltEncuestasAsociadoA.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEncuestasAsociadoA.CheckBox.AutoSize = True
        Me.uxfltEncuestasAsociadoA.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEncuestasAsociadoA.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltEncuestasAsociadoA.CheckBox.Name = "uxchkFiltro"
        Me.uxfltEncuestasAsociadoA.CheckBox.Size = New System.Drawing.Size(78, 17)
        Me.uxfltEncuestasAsociadoA.CheckBox.TabIndex = 0
        Me.uxfltEncuestasAsociadoA.CheckBox.Text = "Asociado a"
        Me.uxfltEncuestasAsociadoA.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltEncuestasAsociadoA.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltEncuestasAsociadoA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltEncuestasAsociadoA.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltEncuestasAsociadoA.Location = New System.Drawing.Point(7, 41)
        Me.uxfltEncuestasAsociadoA.MargenPanelControles = -35
        Me.uxfltEncuestasAsociadoA.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltEncuestasAsociadoA.MiembroMostrar = "Nombre"
        Me.uxfltEncuestasAsociadoA.MiembroValor = "IdTipoEncuestaAsociado"
        Me.uxfltEncuestasAsociadoA.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltEncuestasAsociadoA.Name = "uxfltEncuestasAsociadoA"
        Me.uxfltEncuestasAsociadoA.NombreParametro = "@AsociadoA"
        Me.uxfltEncuestasAsociadoA.ProcSelect = "up_en_TiposEncuesta_AsociadoA_Select_Encuestados"
        Me.uxfltEncuestasAsociadoA.Size = New System.Drawing.Size(170, 24)
        Me.uxfltEncuestasAsociadoA.TabIndex = 6
        '
        'uxfltEncuestasRealizadaPor
        '
        Me.uxfltEncuestasRealizadaPor.AutoCargarDatos = True
        Me.uxfltEncuestasRealizadaPor.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEncuestasRealizadaPor.CheckBox.AutoSize = True
        Me.uxfltEncuestasRealizadaPor.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEncuestasRealizadaPor.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltEncuestasRealizadaPor.CheckBox.Name = "uxchkFiltro"
        Me.uxfltEncuestasRealizadaPor.CheckBox.Size = New System.Drawing.Size(91, 17)
        Me.uxfltEncuestasRealizadaPor.CheckBox.TabIndex = 0
        Me.uxfltEncuestasRealizadaPor.CheckBox.Text = "Realizada por"
        Me.uxfltEncuestasRealizadaPor.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltEncuestasRealizadaPor.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltEncuestasRealizadaPor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltEncuestasRealizadaPor.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltEncuestasRealizadaPor.Location = New System.Drawing.Point(184, 41)
        Me.uxfltEncuestasRealizadaPor.MargenPanelControles = -20
        Me.uxfltEncuestasRealizadaPor.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltEncuestasRealizadaPor.MiembroMostrar = "Nombre"
        Me.uxfltEncuestasRealizadaPor.MiembroValor = "IdTipoEncuesta"
        Me.uxfltEncuestasRealizadaPor.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltEncuestasRealizadaPor.Name = "uxfltEncuestasRealizadaPor"
        Me.uxfltEncuestasRealizadaPor.NombreParametro = "@RealizadoPor"
        Me.uxfltEncuestasRealizadaPor.ProcSelect = "up_en_TiposEncuesta_Select"
        Me.uxfltEncuestasRealizadaPor.Size = New System.Drawing.Size(185, 24)
        Me.uxfltEncuestasRealizadaPor.TabIndex = 7
        '
        'uxfltEncuestasNombre
        '
        Me.uxfltEncuestasNombre.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEncuestasNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltEncuestasNombre.CheckBox.AutoSize = True
        Me.uxfltEncuestasNombre.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEncuestasNombre.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltEncuestasNombre.CheckBox.Name = "uxchkFiltro"
        Me.uxfltEncuestasNombre.CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.uxfltEncuestasNombre.CheckBox.TabIndex = 0
        Me.uxfltEncuestasNombre.CheckBox.Text = "Nombre"
        Me.uxfltEncuestasNombre.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltEncuestasNombre.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltEncuestasNombre.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltEncuestasNombre.Location = New System.Drawing.Point(8, 17)
        Me.uxfltEncuestasNombre.MargenPanelControles = -20
        Me.uxfltEncuestasNombre.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltEncuestasNombre.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltEncuestasNombre.Name = "uxfltEncuestasNombre"
        Me.uxfltEncuestasNombre.NombreParametro = "@Nombre"
        Me.uxfltEncuestasNombre.Size = New System.Drawing.Size(361, 24)
        Me.uxfltEncuestasNombre.TabIndex = 5
        Me.uxfltEncuestasNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltEncuestasNombre.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Cualquiera
        Me.uxfltEncuestasNombre.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxColumnEncIdEncuestaAccionAsignados
        '
        Me.uxColumnEncIdEncuestaAccionAsignados.DataPropertyName = "IdEncuestaAgrupacion"
        Me.uxColumnEncIdEncuestaAccionAsignados.HeaderText = "IdEncuestaAgrupacion"
        Me.uxColumnEncIdEncuestaAccionAsignados.Name = "uxColumnEncIdEncuestaAccionAsignados"
        Me.uxColumnEncIdEncuestaAccionAsignados.Visible = False
        '
        'uxColumnEncIdEncuestaAsignados
        '
        Me.uxColumnEncIdEncuestaAsignados.DataPropertyName = "IdEncuesta"
        Me.uxColumnEncIdEncuestaAsignados.HeaderText = "IdEncuesta"
        Me.uxColumnEncIdEncuestaAsignados.Name = "uxColumnEncIdEncuestaAsignados"
        Me.uxColumnEncIdEncuestaAsignados.Visible = False
        '
        'uxColumnEncIdAgrupacionAsignados
        '
        Me.uxColumnEncIdAgrupacionAsignados.DataPropertyName = "IdAgrupacion"
        Me.uxColumnEncIdAgrupacionAsignados.HeaderText = "IdAgrupacion"
        Me.uxColumnEncIdAgrupacionAsignados.Name = "uxColumnEncIdAgrupacionAsignados"
        Me.uxColumnEncIdAgrupacionAsignados.Visible = False
        '
        'uxColumnEncEncuestaAsignados
        '
        Me.uxColumnEncEncuestaAsignados.DataPropertyName = "Encuesta"
        Me.uxColumnEncEncuestaAsignados.HeaderText = "Encuesta"
        Me.uxColumnEncEncuestaAsignados.Name = "uxColumnEncEncuestaAsignados"
        '
        'uxColumnEncAsociadoATextoAsignados
        '
        Me.uxColumnEncAsociadoATextoAsignados.DataPropertyName = "AsociadoATexto"
        Me.uxColumnEncAsociadoATextoAsignados.HeaderText = "Asociado a"
        Me.uxColumnEncAsociadoATextoAsignados.Name = "uxColumnEncAsociadoATextoAsignados"
        '
        'uxColumnEncRealizadoPorTextoAsignados
        '
        Me.uxColumnEncRealizadoPorTextoAsignados.DataPropertyName = "RealizadoPorTexto"
        Me.uxColumnEncRealizadoPorTextoAsignados.HeaderText = "Realizado por"
        Me.uxColumnEncRealizadoPorTextoAsignados.Name = "uxColumnEncRealizadoPorTextoAsignados"
        '
        'uxColumnEncIdEncuestaDisponibles
        '
        Me.uxColumnEncIdEncuestaDisponibles.DataPropertyName = "IdEncuesta"
        Me.uxColumnEncIdEncuestaDisponibles.HeaderText = "IdEncuesta"
        Me.uxColumnEncIdEncuestaDisponibles.Name = "uxColumnEncIdEncuestaDisponibles"
        Me.uxColumnEncIdEncuestaDisponibles.Visible = False
        '
        'uxColumnEncEncuestaDisponibles
        '
        Me.uxColumnEncEncuestaDisponibles.DataPropertyName = "Encuesta"
        Me.uxColumnEncEncuestaDisponibles.HeaderText = "Encuesta"
        Me.uxColumnEncEncuestaDisponibles.Name = "uxColumnEncEncuestaDisponibles"
        '
        'uxColumnEncAsociadoATextoDisponibles
        '
        Me.uxColumnEncAsociadoATextoDisponibles.DataPropertyName = "AsociadoATexto"
        Me.uxColumnEncAsociadoATextoDisponibles.HeaderText = "Asociado a"
        Me.uxColumnEncAsociadoATextoDisponibles.Name = "uxColumnEncAsociadoATextoDisponibles"
        '
        'uxColumnEncRealizadoPorTextoDisponibles
        '
        Me.uxColumnEncRealizadoPorTextoDisponibles.DataPropertyName = "RealizadoPorTexto"
        Me.uxColumnEncRealizadoPorTextoDisponibles.HeaderText = "Realizado por"
        Me.uxColumnEncRealizadoPorTextoDisponibles.Name = "uxColumnEncRealizadoPorTextoDisponibles"
        '
        'AgrupacionesModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxTabControl)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "AgrupacionesModiForm"
        Me.NombreId = "@IdConvenioAgrupacion"
        Me.NombreIdRegistro = "IdConvenioAgrupacion"
        Me.ProcDelete = "up_fe_ConveniosAgrupacion_Delete"
        Me.ProcInsert = "up_fe_ConveniosAgrupacion_Insert"
        Me.ProcSelect = "up_fe_ConveniosAgrupacion_Select"
        Me.ProcUpdate = "up_fe_ConveniosAgrupacion_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Proyecto16"
        Me.Text = "Añadir / modificar agrupaciones"
        uxTTLaMiniChangeLog1.Control = Me.uxbtnGuardar
        uxTTLaMiniChangeLog1.Texto = "Guarda los cambios realizados."
        uxTTLaMiniChangeLog2.Control = Me.uxbtnSalir
        uxTTLaMiniChangeLog2.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(uxTTLaMiniChangeLog1)
        Me.ToolTipColeccion.Add(uxTTLaMiniChangeLog2)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxPictureBoxLogoPie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxPictureBoxLogoCabecera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxPictureBoxLogoPiePrescriptor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxPictureBoxLogoCabeceraPrescriptor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxTabControl.ResumeLayout(False)
        Me.uxTabPageAgrupaciones.ResumeLayout(False)
        Me.uxGroupBox.ResumeLayout(False)
        Me.uxGroupBox.PerformLayout()
        Me.uxGroupBoxLogosPrescriptor.ResumeLayout(False)
        Me.uxGroupBoxLogosPrescriptor.PerformLayout()
        Me.uxGroupBoxLogos.ResumeLayout(False)
        Me.uxGroupBoxLogos.PerformLayout()
        Me.uxTabPageMateriales.ResumeLayout(False)
        Me.uxgrpMateriales.ResumeLayout(False)
        Me.uxTabPageDocumentos.ResumeLayout(False)
        Me.uxgrpDocumentos.ResumeLayout(False)
        Me.uxgrpDocumentos.PerformLayout()
        Me.uxTabPageDocumentacion.ResumeLayout(False)
        Me.uxgrpDocumentacion.ResumeLayout(False)
        Me.uxgrpDocumentacion.PerformLayout()
        Me.uxTabPageDiplomas.ResumeLayout(False)
        Me.uxgrpDiplomas.ResumeLayout(False)
        Me.uxTabPageEncuestas.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
