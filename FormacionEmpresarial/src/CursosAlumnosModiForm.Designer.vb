Partial Class CursosAlumnosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim CustomTableRow14 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow11 As Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow12 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow3 As Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow4 As Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow9 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow10 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow7 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow8 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow15 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        CustomTableRow11 = New Recursos.ComboBoxI.CustomTableRow
        CustomTableRow3 = New Recursos.ComboBoxI.CustomTableRow
        CustomTableRow4 = New Recursos.ComboBoxI.CustomTableRow
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CursosAlumnosModiForm))
        Dim ToolTipRow7 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ToolTipRow8 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ToolTipRow21 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxnudHorasAportacionPrivada = New Recursos.LabelNumeric
        Me.uxgbxDatosAlumno = New System.Windows.Forms.GroupBox
        Me.uxtxtCodigoBono = New Recursos.LabelText
        Me.uxchkAfectadoViolenciaGenero = New System.Windows.Forms.CheckBox
        Me.uxchkAfectadoTerrorismo = New System.Windows.Forms.CheckBox
        Me.uxchkIntroducirDatosEmpresa = New System.Windows.Forms.CheckBox
        Me.uxcmbGrupoCotizacion = New Recursos.LabelCombo
        Me.uxcmbAreaFuncional = New Recursos.LabelCombo
        Me.uxcmbCategoriaProfesional = New Recursos.LabelCombo
        Me.uxPanelDireccionA = New Recursos.PanelDireccion
        Me.uxcmbEstudios = New Recursos.LabelCombo
        Me.uxPanelDatosPersonalesA = New Recursos.PanelDatosPersonales
        Me.uxcmbDiscapacitadoA = New Recursos.ComboBoxI
        Me.uxcmbMayor45A = New Recursos.ComboBoxI
        Me.uxcmbBonificadoA = New Recursos.ComboBoxI
        Me.uxlblBonificadoA = New System.Windows.Forms.Label
        Me.uxlblMayor45A = New System.Windows.Forms.Label
        Me.uxlblTelefonoA = New System.Windows.Forms.Label
        Me.uxtxtTelefonoA = New System.Windows.Forms.TextBox
        Me.uxtxtEmailA = New System.Windows.Forms.TextBox
        Me.uxlblEmailA = New System.Windows.Forms.Label
        Me.uxlblDiscapacitadoA = New System.Windows.Forms.Label
        Me.uxlblTelefonoMovilA = New System.Windows.Forms.Label
        Me.uxtxtTelefonoMovilA = New System.Windows.Forms.TextBox
        Me.uxPanelDocumentoA = New Recursos.PanelDocumento
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxgbxDatosEmpresa = New System.Windows.Forms.GroupBox
        Me.uxfndCnae = New Recursos.LabelBuscar
        Me.uxfndConvenio = New Recursos.LabelBuscar
        Me.uxcmbPymeE = New Recursos.ComboBoxI
        Me.uxlblTelefonoE = New System.Windows.Forms.Label
        Me.uxtxtTelefonoE = New System.Windows.Forms.TextBox
        Me.uxPanelDireccionE = New Recursos.PanelDireccion
        Me.uxtxtRazonSocialE = New System.Windows.Forms.TextBox
        Me.uxtxtActividadE = New System.Windows.Forms.TextBox
        Me.uxtxtSectorE = New System.Windows.Forms.TextBox
        Me.uxlblPymeE = New System.Windows.Forms.Label
        Me.uxlblActividadE = New System.Windows.Forms.Label
        Me.uxlblSectorE = New System.Windows.Forms.Label
        Me.uxlblNussE = New System.Windows.Forms.Label
        Me.uxtxtNussE = New System.Windows.Forms.TextBox
        Me.uxlblRazonSocialE = New System.Windows.Forms.Label
        Me.uxPanelDocumentoE = New Recursos.PanelDocumento
        Me.uxgbxDatosCentroTrabajo = New System.Windows.Forms.GroupBox
        Me.uxbtnCopiar = New System.Windows.Forms.Button
        Me.uxPanelDireccionC = New Recursos.PanelDireccion
        Me.uxtxtRazonSocialC = New System.Windows.Forms.TextBox
        Me.uxlblFaxC = New System.Windows.Forms.Label
        Me.uxtxtFaxC = New System.Windows.Forms.TextBox
        Me.uxtxtSectorC = New System.Windows.Forms.TextBox
        Me.uxlblSectorC = New System.Windows.Forms.Label
        Me.uxlblTelefonoC = New System.Windows.Forms.Label
        Me.uxtxtTelefonoC = New System.Windows.Forms.TextBox
        Me.uxlblNussC = New System.Windows.Forms.Label
        Me.uxtxtNussC = New System.Windows.Forms.TextBox
        Me.uxlblRazonSocialC = New System.Windows.Forms.Label
        Me.uxErrorProviderSugerencias = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.uxcmbDireccionEnvioMaterial = New Recursos.LabelCombo
        Me.uxgbxPreinscriptorLatam = New System.Windows.Forms.GroupBox
        Me.uxfndIdPreinscriptorLatam = New Recursos.LabelBuscar
        Me.uxgbxDatosAlumno.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbxDatosEmpresa.SuspendLayout()
        Me.uxgbxDatosCentroTrabajo.SuspendLayout()
        CType(Me.uxErrorProviderSugerencias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.uxgbxPreinscriptorLatam.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(757, 597)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(823, 597)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 6
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxnudHorasAportacionPrivada
        '
        Me.uxnudHorasAportacionPrivada.AutoCubrir = False
        Me.uxnudHorasAportacionPrivada.AutoGuardar = False
        Me.uxnudHorasAportacionPrivada.BackColor = System.Drawing.Color.Transparent
        Me.uxnudHorasAportacionPrivada.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnudHorasAportacionPrivada.DecimalPlaces = 1
        Me.uxnudHorasAportacionPrivada.Estilo = Recursos.LabelBase.EstiloControl.Moderno
        Me.uxnudHorasAportacionPrivada.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Moderna
        Me.uxnudHorasAportacionPrivada.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'uxnudHorasAportacionPrivada.Label
        '
        Me.uxnudHorasAportacionPrivada.Label.AutoSize = True
        Me.uxnudHorasAportacionPrivada.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnudHorasAportacionPrivada.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxnudHorasAportacionPrivada.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnudHorasAportacionPrivada.Label.Name = "uxlblEtiqueta"
        Me.uxnudHorasAportacionPrivada.Label.Size = New System.Drawing.Size(143, 13)
        Me.uxnudHorasAportacionPrivada.Label.TabIndex = 0
        Me.uxnudHorasAportacionPrivada.Label.Text = "Horas de aportación privada"
        Me.uxnudHorasAportacionPrivada.Location = New System.Drawing.Point(455, 189)
        Me.uxnudHorasAportacionPrivada.MargenPanelControles = 40
        Me.uxnudHorasAportacionPrivada.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnudHorasAportacionPrivada.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.uxnudHorasAportacionPrivada.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnudHorasAportacionPrivada.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnudHorasAportacionPrivada.Name = "uxnudHorasAportacionPrivada"
        Me.uxnudHorasAportacionPrivada.NombreCampo = "HorasAportacionPrivada"
        Me.uxnudHorasAportacionPrivada.NombreParametro = "@HorasAportacionPrivada"
        Me.uxnudHorasAportacionPrivada.Size = New System.Drawing.Size(240, 24)
        Me.uxnudHorasAportacionPrivada.TabIndex = 19
        Me.uxnudHorasAportacionPrivada.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnudHorasAportacionPrivada.ThousandsSeparator = False
        Me.uxnudHorasAportacionPrivada.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxgbxDatosAlumno
        '
        Me.uxgbxDatosAlumno.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxtxtCodigoBono)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxchkAfectadoViolenciaGenero)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxchkAfectadoTerrorismo)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxchkIntroducirDatosEmpresa)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxnudHorasAportacionPrivada)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxcmbGrupoCotizacion)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxcmbAreaFuncional)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxcmbCategoriaProfesional)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxPanelDireccionA)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxcmbEstudios)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxPanelDatosPersonalesA)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxcmbDiscapacitadoA)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxcmbMayor45A)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxcmbBonificadoA)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxlblBonificadoA)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxlblMayor45A)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxlblTelefonoA)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxtxtTelefonoA)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxtxtEmailA)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxlblEmailA)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxlblDiscapacitadoA)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxlblTelefonoMovilA)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxtxtTelefonoMovilA)
        Me.uxgbxDatosAlumno.Controls.Add(Me.uxPanelDocumentoA)
        Me.uxgbxDatosAlumno.Location = New System.Drawing.Point(10, 4)
        Me.uxgbxDatosAlumno.Name = "uxgbxDatosAlumno"
        Me.uxgbxDatosAlumno.Size = New System.Drawing.Size(870, 245)
        Me.uxgbxDatosAlumno.TabIndex = 0
        Me.uxgbxDatosAlumno.TabStop = False
        Me.uxgbxDatosAlumno.Text = "Datos del alumno"
        '
        'uxtxtCodigoBono
        '
        Me.uxtxtCodigoBono.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoBono.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCodigoBono.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCodigoBono.Estilo = Recursos.LabelBase.EstiloControl.Moderno
        Me.uxtxtCodigoBono.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Moderna
        Me.uxtxtCodigoBono.Formato = Nothing
        '
        'uxtxtCodigoBono.Label
        '
        Me.uxtxtCodigoBono.Label.AutoSize = True
        Me.uxtxtCodigoBono.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoBono.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxtxtCodigoBono.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCodigoBono.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCodigoBono.Label.TabIndex = 0
        Me.uxtxtCodigoBono.Label.Text = "Código promocional"
        Me.uxtxtCodigoBono.Location = New System.Drawing.Point(132, 209)
        Me.uxtxtCodigoBono.MargenPanelControles = 0
        Me.uxtxtCodigoBono.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCodigoBono.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCodigoBono.Name = "uxtxtCodigoBono"
        Me.uxtxtCodigoBono.NombreCampo = "CodigoBono"
        Me.uxtxtCodigoBono.NombreParametro = "@CodigoBono"
        Me.uxtxtCodigoBono.Size = New System.Drawing.Size(304, 24)
        Me.uxtxtCodigoBono.TabIndex = 23
        Me.uxtxtCodigoBono.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtCodigoBono.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cadena
        '
        'uxchkAfectadoViolenciaGenero
        '
        Me.uxchkAfectadoViolenciaGenero.AutoSize = True
        Me.uxchkAfectadoViolenciaGenero.Location = New System.Drawing.Point(458, 216)
        Me.uxchkAfectadoViolenciaGenero.Name = "uxchkAfectadoViolenciaGenero"
        Me.uxchkAfectadoViolenciaGenero.Size = New System.Drawing.Size(194, 17)
        Me.uxchkAfectadoViolenciaGenero.TabIndex = 21
        Me.uxchkAfectadoViolenciaGenero.Text = "Afectado / víctima violencia género"
        Me.uxchkAfectadoViolenciaGenero.UseVisualStyleBackColor = True
        '
        'uxchkAfectadoTerrorismo
        '
        Me.uxchkAfectadoTerrorismo.AutoSize = True
        Me.uxchkAfectadoTerrorismo.Location = New System.Drawing.Point(690, 216)
        Me.uxchkAfectadoTerrorismo.Name = "uxchkAfectadoTerrorismo"
        Me.uxchkAfectadoTerrorismo.Size = New System.Drawing.Size(165, 17)
        Me.uxchkAfectadoTerrorismo.TabIndex = 22
        Me.uxchkAfectadoTerrorismo.Text = "Afectado / víctima terrorismo"
        Me.uxchkAfectadoTerrorismo.UseVisualStyleBackColor = True
        '
        'uxchkIntroducirDatosEmpresa
        '
        Me.uxchkIntroducirDatosEmpresa.AutoSize = True
        Me.uxchkIntroducirDatosEmpresa.Checked = True
        Me.uxchkIntroducirDatosEmpresa.CheckState = System.Windows.Forms.CheckState.Checked
        Me.uxchkIntroducirDatosEmpresa.Location = New System.Drawing.Point(708, 192)
        Me.uxchkIntroducirDatosEmpresa.Name = "uxchkIntroducirDatosEmpresa"
        Me.uxchkIntroducirDatosEmpresa.Size = New System.Drawing.Size(147, 17)
        Me.uxchkIntroducirDatosEmpresa.TabIndex = 20
        Me.uxchkIntroducirDatosEmpresa.Text = "Introducir datos empresa"
        Me.uxchkIntroducirDatosEmpresa.UseVisualStyleBackColor = True
        Me.uxchkIntroducirDatosEmpresa.Visible = False
        '
        'uxcmbGrupoCotizacion
        '
        Me.uxcmbGrupoCotizacion.AutoCargarDatos = True
        Me.uxcmbGrupoCotizacion.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbGrupoCotizacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbGrupoCotizacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbGrupoCotizacion.Estilo = Recursos.LabelBase.EstiloControl.Moderno
        Me.uxcmbGrupoCotizacion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Moderna
        Me.uxcmbGrupoCotizacion.FormularioLink = Nothing
        '
        'uxcmbGrupoCotizacion.Label
        '
        Me.uxcmbGrupoCotizacion.Label.AutoSize = True
        Me.uxcmbGrupoCotizacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbGrupoCotizacion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbGrupoCotizacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbGrupoCotizacion.Label.Name = "uxlblFiltro"
        Me.uxcmbGrupoCotizacion.Label.Size = New System.Drawing.Size(102, 13)
        Me.uxcmbGrupoCotizacion.Label.TabIndex = 0
        Me.uxcmbGrupoCotizacion.Label.Text = "Grupo de cotización"
        Me.uxcmbGrupoCotizacion.Location = New System.Drawing.Point(455, 90)
        Me.uxcmbGrupoCotizacion.MargenPanelControles = 0
        Me.uxcmbGrupoCotizacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbGrupoCotizacion.MiembroMostrar = "Nombre"
        Me.uxcmbGrupoCotizacion.MiembroValor = "IdTipo"
        Me.uxcmbGrupoCotizacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbGrupoCotizacion.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.NoSeleccionarEnLista
        Me.uxcmbGrupoCotizacion.Name = "uxcmbGrupoCotizacion"
        Me.uxcmbGrupoCotizacion.NombreCampo = "IdTipoGrupoCotizacionAlumno"
        Me.uxcmbGrupoCotizacion.NombreParametro = "@IdTipoGrupoCotizacionAlumno"
        Me.uxcmbGrupoCotizacion.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "39"))
        Me.uxcmbGrupoCotizacion.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbGrupoCotizacion.Size = New System.Drawing.Size(400, 24)
        Me.uxcmbGrupoCotizacion.TabIndex = 6
        '
        'uxcmbAreaFuncional
        '
        Me.uxcmbAreaFuncional.AutoCargarDatos = True
        Me.uxcmbAreaFuncional.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbAreaFuncional.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbAreaFuncional.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbAreaFuncional.Estilo = Recursos.LabelBase.EstiloControl.Moderno
        Me.uxcmbAreaFuncional.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Moderna
        Me.uxcmbAreaFuncional.FormularioLink = Nothing
        '
        'uxcmbAreaFuncional.Label
        '
        Me.uxcmbAreaFuncional.Label.AutoSize = True
        Me.uxcmbAreaFuncional.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbAreaFuncional.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbAreaFuncional.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbAreaFuncional.Label.Name = "uxlblFiltro"
        Me.uxcmbAreaFuncional.Label.Size = New System.Drawing.Size(75, 13)
        Me.uxcmbAreaFuncional.Label.TabIndex = 0
        Me.uxcmbAreaFuncional.Label.Text = "Área funcional"
        Me.uxcmbAreaFuncional.Location = New System.Drawing.Point(455, 66)
        Me.uxcmbAreaFuncional.MargenPanelControles = 0
        Me.uxcmbAreaFuncional.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbAreaFuncional.MiembroMostrar = "Nombre"
        Me.uxcmbAreaFuncional.MiembroValor = "IdTipo"
        Me.uxcmbAreaFuncional.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbAreaFuncional.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.NoSeleccionarEnLista
        Me.uxcmbAreaFuncional.Name = "uxcmbAreaFuncional"
        Me.uxcmbAreaFuncional.NombreCampo = "IdTipoAreaFuncionalAlumno"
        Me.uxcmbAreaFuncional.NombreParametro = "@IdTipoAreaFuncionalAlumno"
        Me.uxcmbAreaFuncional.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "38"))
        Me.uxcmbAreaFuncional.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbAreaFuncional.Size = New System.Drawing.Size(400, 24)
        Me.uxcmbAreaFuncional.TabIndex = 5
        '
        'uxcmbCategoriaProfesional
        '
        Me.uxcmbCategoriaProfesional.AutoCargarDatos = True
        Me.uxcmbCategoriaProfesional.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbCategoriaProfesional.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbCategoriaProfesional.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbCategoriaProfesional.Estilo = Recursos.LabelBase.EstiloControl.Moderno
        Me.uxcmbCategoriaProfesional.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Moderna
        Me.uxcmbCategoriaProfesional.FormularioLink = Nothing
        '
        'uxcmbCategoriaProfesional.Label
        '
        Me.uxcmbCategoriaProfesional.Label.AutoSize = True
        Me.uxcmbCategoriaProfesional.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbCategoriaProfesional.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbCategoriaProfesional.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbCategoriaProfesional.Label.Name = "uxlblFiltro"
        Me.uxcmbCategoriaProfesional.Label.Size = New System.Drawing.Size(108, 13)
        Me.uxcmbCategoriaProfesional.Label.TabIndex = 0
        Me.uxcmbCategoriaProfesional.Label.Text = "Categoría profesional"
        Me.uxcmbCategoriaProfesional.Location = New System.Drawing.Point(455, 42)
        Me.uxcmbCategoriaProfesional.MargenPanelControles = 0
        Me.uxcmbCategoriaProfesional.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbCategoriaProfesional.MiembroMostrar = "Nombre"
        Me.uxcmbCategoriaProfesional.MiembroValor = "IdTipo"
        Me.uxcmbCategoriaProfesional.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbCategoriaProfesional.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.NoSeleccionarEnLista
        Me.uxcmbCategoriaProfesional.Name = "uxcmbCategoriaProfesional"
        Me.uxcmbCategoriaProfesional.NombreCampo = "IdTipoCategoriaProfesionalAlumno"
        Me.uxcmbCategoriaProfesional.NombreParametro = "@IdTipoCategoriaProfesionalAlumno"
        Me.uxcmbCategoriaProfesional.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "37"))
        Me.uxcmbCategoriaProfesional.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbCategoriaProfesional.Size = New System.Drawing.Size(400, 24)
        Me.uxcmbCategoriaProfesional.TabIndex = 4
        '
        'uxPanelDireccionA
        '
        Me.uxPanelDireccionA.BackColor = System.Drawing.Color.Transparent
        Me.uxPanelDireccionA.CambiarColorEnFoco = False
        Me.uxPanelDireccionA.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxPanelDireccionA.IdPaisEspana = 60
        Me.uxPanelDireccionA.Location = New System.Drawing.Point(12, 115)
        Me.uxPanelDireccionA.MargenPanelControles = -49
        Me.uxPanelDireccionA.MiembroMostrarPaises = "Nombre"
        Me.uxPanelDireccionA.MiembroMostrarProvincias = "NombrePro"
        Me.uxPanelDireccionA.MiembroValorPaises = "IdPais"
        Me.uxPanelDireccionA.MiembroValorProvincias = "IdProvincia"
        Me.uxPanelDireccionA.MostrarLongitudLatitud = False
        Me.uxPanelDireccionA.Name = "uxPanelDireccionA"
        Me.uxPanelDireccionA.ProcedimientoPaises = "up_fx_Paises_Select"
        Me.uxPanelDireccionA.ProcedimientoProvincias = "up_fx_Provincias_Select"
        Me.uxPanelDireccionA.Size = New System.Drawing.Size(424, 94)
        Me.uxPanelDireccionA.TabIndex = 2
        '
        'uxcmbEstudios
        '
        Me.uxcmbEstudios.AutoCargarDatos = True
        Me.uxcmbEstudios.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbEstudios.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbEstudios.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbEstudios.Estilo = Recursos.LabelBase.EstiloControl.Moderno
        Me.uxcmbEstudios.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Moderna
        Me.uxcmbEstudios.FormularioLink = Nothing
        '
        'uxcmbEstudios.Label
        '
        Me.uxcmbEstudios.Label.AutoSize = True
        Me.uxcmbEstudios.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbEstudios.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbEstudios.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbEstudios.Label.Name = "uxlblFiltro"
        Me.uxcmbEstudios.Label.Size = New System.Drawing.Size(47, 13)
        Me.uxcmbEstudios.Label.TabIndex = 0
        Me.uxcmbEstudios.Label.Text = "Estudios"
        Me.uxcmbEstudios.Location = New System.Drawing.Point(455, 18)
        Me.uxcmbEstudios.MargenPanelControles = 0
        Me.uxcmbEstudios.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbEstudios.MiembroMostrar = "Nombre"
        Me.uxcmbEstudios.MiembroValor = "IdTipo"
        Me.uxcmbEstudios.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbEstudios.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.NoSeleccionarEnLista
        Me.uxcmbEstudios.Name = "uxcmbEstudios"
        Me.uxcmbEstudios.NombreCampo = "IdTipoEstudiosAlumno"
        Me.uxcmbEstudios.NombreParametro = "@IdTipoEstudiosAlumno"
        Me.uxcmbEstudios.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "36"))
        Me.uxcmbEstudios.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbEstudios.Size = New System.Drawing.Size(400, 24)
        Me.uxcmbEstudios.TabIndex = 3
        '
        'uxPanelDatosPersonalesA
        '
        Me.uxPanelDatosPersonalesA.BackColor = System.Drawing.Color.Transparent
        Me.uxPanelDatosPersonalesA.CargarDatosAlIniciar = False
        CustomTableRow14.Nombre = "Hombre"
        CustomTableRow14.Valor = 0
        CustomTableRow12.Nombre = "Mujer"
        CustomTableRow12.Valor = 1
        Me.uxPanelDatosPersonalesA.CustomTable.Add(CustomTableRow14)
        Me.uxPanelDatosPersonalesA.CustomTable.Add(CustomTableRow12)
        Me.uxErrorProviderSugerencias.SetIconAlignment(Me.uxPanelDatosPersonalesA, System.Windows.Forms.ErrorIconAlignment.BottomRight)
        Me.uxPanelDatosPersonalesA.Location = New System.Drawing.Point(12, 45)
        Me.uxPanelDatosPersonalesA.MiembroMostrarSexo = "Nombre"
        Me.uxPanelDatosPersonalesA.MiembroValorSexo = "IdTipo"
        Me.uxPanelDatosPersonalesA.Name = "uxPanelDatosPersonalesA"
        Me.uxPanelDatosPersonalesA.ProcedimientoSexo = "up_fe_Tipos_Select"
        Me.uxPanelDatosPersonalesA.Size = New System.Drawing.Size(424, 73)
        Me.uxPanelDatosPersonalesA.TabIndex = 1
        Me.uxPanelDatosPersonalesA.UsarCustomTable = True
        '
        'uxcmbDiscapacitadoA
        '
        Me.uxcmbDiscapacitadoA.ColorFoco = System.Drawing.Color.LightCyan
        CustomTableRow9.Nombre = "No"
        CustomTableRow9.Valor = 0
        CustomTableRow10.Nombre = "Sí"
        CustomTableRow10.Valor = 1
        Me.uxcmbDiscapacitadoA.CustomTable.Add(CustomTableRow9)
        Me.uxcmbDiscapacitadoA.CustomTable.Add(CustomTableRow10)
        Me.uxcmbDiscapacitadoA.DisplayMember = "Nombre"
        Me.uxcmbDiscapacitadoA.FormattingEnabled = True
        Me.uxcmbDiscapacitadoA.Location = New System.Drawing.Point(803, 115)
        Me.uxcmbDiscapacitadoA.MiembroMostrar = Nothing
        Me.uxcmbDiscapacitadoA.MiembroValor = Nothing
        Me.uxcmbDiscapacitadoA.Name = "uxcmbDiscapacitadoA"
        Me.uxcmbDiscapacitadoA.ProcSelect = Nothing
        Me.uxcmbDiscapacitadoA.Size = New System.Drawing.Size(52, 21)
        Me.uxcmbDiscapacitadoA.TabIndex = 12
        Me.uxcmbDiscapacitadoA.UsarCustomTable = True
        Me.uxcmbDiscapacitadoA.ValueMember = "Valor"
        '
        'uxcmbMayor45A
        '
        Me.uxcmbMayor45A.ColorFoco = System.Drawing.Color.LightCyan
        CustomTableRow7.Nombre = "No"
        CustomTableRow7.Valor = 0
        CustomTableRow8.Nombre = "Sí"
        CustomTableRow8.Valor = 1
        Me.uxcmbMayor45A.CustomTable.Add(CustomTableRow7)
        Me.uxcmbMayor45A.CustomTable.Add(CustomTableRow8)
        Me.uxcmbMayor45A.DisplayMember = "Nombre"
        Me.uxcmbMayor45A.FormattingEnabled = True
        Me.uxcmbMayor45A.Location = New System.Drawing.Point(658, 115)
        Me.uxcmbMayor45A.MiembroMostrar = Nothing
        Me.uxcmbMayor45A.MiembroValor = Nothing
        Me.uxcmbMayor45A.Name = "uxcmbMayor45A"
        Me.uxcmbMayor45A.ProcSelect = Nothing
        Me.uxcmbMayor45A.Size = New System.Drawing.Size(52, 21)
        Me.uxcmbMayor45A.TabIndex = 10
        Me.uxcmbMayor45A.UsarCustomTable = True
        Me.uxcmbMayor45A.ValueMember = "Valor"
        '
        'uxcmbBonificadoA
        '
        Me.uxcmbBonificadoA.ColorFoco = System.Drawing.Color.LightCyan
        CustomTableRow15.Nombre = "Sí"
        CustomTableRow15.Valor = 1
        CustomTableRow11.Nombre = "No"
        CustomTableRow11.Valor = 0
        Me.uxcmbBonificadoA.CustomTable.Add(CustomTableRow15)
        Me.uxcmbBonificadoA.CustomTable.Add(CustomTableRow11)
        Me.uxcmbBonificadoA.DisplayMember = "Nombre"
        Me.uxcmbBonificadoA.FormattingEnabled = True
        Me.uxcmbBonificadoA.Location = New System.Drawing.Point(516, 115)
        Me.uxcmbBonificadoA.MiembroMostrar = Nothing
        Me.uxcmbBonificadoA.MiembroValor = Nothing
        Me.uxcmbBonificadoA.Name = "uxcmbBonificadoA"
        Me.uxcmbBonificadoA.ProcSelect = Nothing
        Me.uxcmbBonificadoA.Size = New System.Drawing.Size(52, 21)
        Me.uxcmbBonificadoA.TabIndex = 8
        Me.uxcmbBonificadoA.UsarCustomTable = True
        Me.uxcmbBonificadoA.ValueMember = "Valor"
        '
        'uxlblBonificadoA
        '
        Me.uxlblBonificadoA.AutoSize = True
        Me.uxlblBonificadoA.Location = New System.Drawing.Point(455, 119)
        Me.uxlblBonificadoA.Name = "uxlblBonificadoA"
        Me.uxlblBonificadoA.Size = New System.Drawing.Size(58, 13)
        Me.uxlblBonificadoA.TabIndex = 7
        Me.uxlblBonificadoA.Text = "Bonificable"
        '
        'uxlblMayor45A
        '
        Me.uxlblMayor45A.AutoSize = True
        Me.uxlblMayor45A.Location = New System.Drawing.Point(585, 119)
        Me.uxlblMayor45A.Name = "uxlblMayor45A"
        Me.uxlblMayor45A.Size = New System.Drawing.Size(67, 13)
        Me.uxlblMayor45A.TabIndex = 9
        Me.uxlblMayor45A.Text = "Mayor de 45"
        '
        'uxlblTelefonoA
        '
        Me.uxlblTelefonoA.AutoSize = True
        Me.uxlblTelefonoA.Location = New System.Drawing.Point(455, 143)
        Me.uxlblTelefonoA.Name = "uxlblTelefonoA"
        Me.uxlblTelefonoA.Size = New System.Drawing.Size(49, 13)
        Me.uxlblTelefonoA.TabIndex = 13
        Me.uxlblTelefonoA.Text = "Teléfono"
        '
        'uxtxtTelefonoA
        '
        Me.uxtxtTelefonoA.Location = New System.Drawing.Point(516, 140)
        Me.uxtxtTelefonoA.MaxLength = 20
        Me.uxtxtTelefonoA.Name = "uxtxtTelefonoA"
        Me.uxtxtTelefonoA.Size = New System.Drawing.Size(116, 21)
        Me.uxtxtTelefonoA.TabIndex = 14
        '
        'uxtxtEmailA
        '
        Me.uxtxtEmailA.Location = New System.Drawing.Point(516, 165)
        Me.uxtxtEmailA.MaxLength = 50
        Me.uxtxtEmailA.Name = "uxtxtEmailA"
        Me.uxtxtEmailA.Size = New System.Drawing.Size(339, 21)
        Me.uxtxtEmailA.TabIndex = 18
        '
        'uxlblEmailA
        '
        Me.uxlblEmailA.AutoSize = True
        Me.uxlblEmailA.Location = New System.Drawing.Point(455, 168)
        Me.uxlblEmailA.Name = "uxlblEmailA"
        Me.uxlblEmailA.Size = New System.Drawing.Size(35, 13)
        Me.uxlblEmailA.TabIndex = 17
        Me.uxlblEmailA.Text = "E-mail"
        '
        'uxlblDiscapacitadoA
        '
        Me.uxlblDiscapacitadoA.AutoSize = True
        Me.uxlblDiscapacitadoA.Location = New System.Drawing.Point(724, 118)
        Me.uxlblDiscapacitadoA.Name = "uxlblDiscapacitadoA"
        Me.uxlblDiscapacitadoA.Size = New System.Drawing.Size(73, 13)
        Me.uxlblDiscapacitadoA.TabIndex = 11
        Me.uxlblDiscapacitadoA.Text = "Discapacitado"
        '
        'uxlblTelefonoMovilA
        '
        Me.uxlblTelefonoMovilA.AutoSize = True
        Me.uxlblTelefonoMovilA.Location = New System.Drawing.Point(640, 144)
        Me.uxlblTelefonoMovilA.Name = "uxlblTelefonoMovilA"
        Me.uxlblTelefonoMovilA.Size = New System.Drawing.Size(76, 13)
        Me.uxlblTelefonoMovilA.TabIndex = 15
        Me.uxlblTelefonoMovilA.Text = "Teléfono móvil"
        '
        'uxtxtTelefonoMovilA
        '
        Me.uxtxtTelefonoMovilA.Location = New System.Drawing.Point(722, 140)
        Me.uxtxtTelefonoMovilA.MaxLength = 20
        Me.uxtxtTelefonoMovilA.Name = "uxtxtTelefonoMovilA"
        Me.uxtxtTelefonoMovilA.Size = New System.Drawing.Size(133, 21)
        Me.uxtxtTelefonoMovilA.TabIndex = 16
        '
        'uxPanelDocumentoA
        '
        Me.uxPanelDocumentoA.BackColor = System.Drawing.Color.Transparent
        Me.uxPanelDocumentoA.IdTipoCif = 0
        Me.uxPanelDocumentoA.IdTipoDni = 0
        Me.uxPanelDocumentoA.IdTipoNie = 2
        Me.uxPanelDocumentoA.IdTipoOtros = 3
        Me.uxPanelDocumentoA.IdTipoPasaporte = 1
        Me.uxPanelDocumentoA.IdTipoSinAsignar = 0
        Me.uxPanelDocumentoA.Location = New System.Drawing.Point(12, 21)
        Me.uxPanelDocumentoA.MostrarCif = False
        Me.uxPanelDocumentoA.MostrarOtros = True
        Me.uxPanelDocumentoA.Name = "uxPanelDocumentoA"
        Me.uxPanelDocumentoA.Size = New System.Drawing.Size(424, 26)
        Me.uxPanelDocumentoA.TabIndex = 0
        Me.uxPanelDocumentoA.TipoPersona = Recursos.PanelDocumento.TipoPersonaDocumento.Persona
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.Grid = Nothing
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(186, 208)
        '
        'uxgbxDatosEmpresa
        '
        Me.uxgbxDatosEmpresa.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxgbxDatosEmpresa.Controls.Add(Me.uxfndCnae)
        Me.uxgbxDatosEmpresa.Controls.Add(Me.uxfndConvenio)
        Me.uxgbxDatosEmpresa.Controls.Add(Me.uxcmbPymeE)
        Me.uxgbxDatosEmpresa.Controls.Add(Me.uxlblTelefonoE)
        Me.uxgbxDatosEmpresa.Controls.Add(Me.uxtxtTelefonoE)
        Me.uxgbxDatosEmpresa.Controls.Add(Me.uxPanelDireccionE)
        Me.uxgbxDatosEmpresa.Controls.Add(Me.uxtxtRazonSocialE)
        Me.uxgbxDatosEmpresa.Controls.Add(Me.uxtxtActividadE)
        Me.uxgbxDatosEmpresa.Controls.Add(Me.uxtxtSectorE)
        Me.uxgbxDatosEmpresa.Controls.Add(Me.uxlblPymeE)
        Me.uxgbxDatosEmpresa.Controls.Add(Me.uxlblActividadE)
        Me.uxgbxDatosEmpresa.Controls.Add(Me.uxlblSectorE)
        Me.uxgbxDatosEmpresa.Controls.Add(Me.uxlblNussE)
        Me.uxgbxDatosEmpresa.Controls.Add(Me.uxtxtNussE)
        Me.uxgbxDatosEmpresa.Controls.Add(Me.uxlblRazonSocialE)
        Me.uxgbxDatosEmpresa.Controls.Add(Me.uxPanelDocumentoE)
        Me.uxgbxDatosEmpresa.Location = New System.Drawing.Point(10, 255)
        Me.uxgbxDatosEmpresa.Name = "uxgbxDatosEmpresa"
        Me.uxgbxDatosEmpresa.Size = New System.Drawing.Size(870, 157)
        Me.uxgbxDatosEmpresa.TabIndex = 1
        Me.uxgbxDatosEmpresa.TabStop = False
        Me.uxgbxDatosEmpresa.Text = "Datos de la empresa"
        '
        'uxfndCnae
        '
        Me.uxfndCnae.AnchoListBox = 0
        Me.uxfndCnae.AutoCargarDatos = True
        Me.uxfndCnae.BackColor = System.Drawing.Color.Transparent
        Me.uxfndCnae.Buscador = True
        Me.uxfndCnae.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.AlAbrirControlPadre
        Me.uxfndCnae.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndCnae.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndCnae.ControlEnlazado = Nothing
        Me.uxfndCnae.DataTable = Nothing
        Me.uxfndCnae.Estilo = Recursos.LabelBase.EstiloControl.Moderno
        Me.uxfndCnae.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Moderna
        Me.uxfndCnae.Habilitado = True
        '
        'uxfndCnae.Label
        '
        Me.uxfndCnae.Label.AutoSize = True
        Me.uxfndCnae.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndCnae.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndCnae.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndCnae.Label.Name = "uxlblFiltro"
        Me.uxfndCnae.Label.Size = New System.Drawing.Size(36, 13)
        Me.uxfndCnae.Label.TabIndex = 0
        Me.uxfndCnae.Label.Text = "CNAE"
        Me.uxfndCnae.Location = New System.Drawing.Point(12, 114)
        Me.uxfndCnae.MargenPanelControles = -51
        Me.uxfndCnae.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndCnae.MiembroMostrar = "NombreCod"
        Me.uxfndCnae.MiembroValor = "IdCnae"
        Me.uxfndCnae.MiembroValorSecundario = Nothing
        Me.uxfndCnae.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndCnae.Name = "uxfndCnae"
        Me.uxfndCnae.NombreCampo = "IdCnaeEmpresa"
        Me.uxfndCnae.NombreCampoMostrar = "NombreCodCnaeEmpresa"
        Me.uxfndCnae.NombreParametro = "@IdCnaeEmpresa"
        Me.uxfndCnae.NombreParametroFiltrado = "@NombreCod"
        Me.uxfndCnae.ProcSelect = "up_fx_Cnaes_Select"
        Me.uxfndCnae.Size = New System.Drawing.Size(422, 24)
        Me.uxfndCnae.TabIndex = 6
        Me.uxfndCnae.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndCnae.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cadena
        '
        'uxfndConvenio
        '
        Me.uxfndConvenio.AnchoListBox = 0
        Me.uxfndConvenio.AutoCargarDatos = True
        Me.uxfndConvenio.BackColor = System.Drawing.Color.Transparent
        Me.uxfndConvenio.Buscador = True
        Me.uxfndConvenio.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.AlAbrirControlPadre
        Me.uxfndConvenio.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndConvenio.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndConvenio.ControlEnlazado = Nothing
        Me.uxfndConvenio.DataTable = Nothing
        Me.uxfndConvenio.Estilo = Recursos.LabelBase.EstiloControl.Moderno
        Me.uxfndConvenio.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Moderna
        Me.uxfndConvenio.Habilitado = True
        '
        'uxfndConvenio.Label
        '
        Me.uxfndConvenio.Label.AutoSize = True
        Me.uxfndConvenio.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndConvenio.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndConvenio.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndConvenio.Label.Name = "uxlblFiltro"
        Me.uxfndConvenio.Label.Size = New System.Drawing.Size(52, 13)
        Me.uxfndConvenio.Label.TabIndex = 0
        Me.uxfndConvenio.Label.Text = "Convenio"
        Me.uxfndConvenio.Location = New System.Drawing.Point(12, 89)
        Me.uxfndConvenio.MargenPanelControles = -51
        Me.uxfndConvenio.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndConvenio.MiembroMostrar = "NombreCodConvenio"
        Me.uxfndConvenio.MiembroValor = "IdConvenio"
        Me.uxfndConvenio.MiembroValorSecundario = Nothing
        Me.uxfndConvenio.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndConvenio.Name = "uxfndConvenio"
        Me.uxfndConvenio.NombreCampo = "IdConvenioEmpresa"
        Me.uxfndConvenio.NombreCampoMostrar = "ConvenioEmpresa"
        Me.uxfndConvenio.NombreParametro = "@IdConvenioEmpresa"
        Me.uxfndConvenio.NombreParametroFiltrado = "@NombreCodConvenio"
        Me.uxfndConvenio.ProcSelect = "up_fx_Convenios_Select"
        Me.uxfndConvenio.Size = New System.Drawing.Size(422, 24)
        Me.uxfndConvenio.TabIndex = 5
        Me.uxfndConvenio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndConvenio.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cadena
        '
        'uxcmbPymeE
        '
        Me.uxcmbPymeE.ColorFoco = System.Drawing.Color.LightCyan
        CustomTableRow3.Nombre = "Sí"
        CustomTableRow3.Valor = 1
        CustomTableRow4.Nombre = "No"
        CustomTableRow4.Valor = 0
        Me.uxcmbPymeE.CustomTable.Add(CustomTableRow3)
        Me.uxcmbPymeE.CustomTable.Add(CustomTableRow4)
        Me.uxcmbPymeE.DisplayMember = "Nombre"
        Me.uxcmbPymeE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbPymeE.FormattingEnabled = True
        Me.uxcmbPymeE.Location = New System.Drawing.Point(517, 129)
        Me.uxcmbPymeE.MiembroMostrar = Nothing
        Me.uxcmbPymeE.MiembroValor = Nothing
        Me.uxcmbPymeE.Name = "uxcmbPymeE"
        Me.uxcmbPymeE.ProcSelect = Nothing
        Me.uxcmbPymeE.Size = New System.Drawing.Size(43, 21)
        Me.uxcmbPymeE.TabIndex = 11
        Me.uxcmbPymeE.UsarCustomTable = True
        Me.uxcmbPymeE.ValueMember = "Valor"
        '
        'uxlblTelefonoE
        '
        Me.uxlblTelefonoE.AutoSize = True
        Me.uxlblTelefonoE.Location = New System.Drawing.Point(455, 17)
        Me.uxlblTelefonoE.Name = "uxlblTelefonoE"
        Me.uxlblTelefonoE.Size = New System.Drawing.Size(49, 13)
        Me.uxlblTelefonoE.TabIndex = 7
        Me.uxlblTelefonoE.Text = "Teléfono"
        '
        'uxtxtTelefonoE
        '
        Me.uxtxtTelefonoE.Location = New System.Drawing.Point(517, 13)
        Me.uxtxtTelefonoE.MaxLength = 20
        Me.uxtxtTelefonoE.Name = "uxtxtTelefonoE"
        Me.uxtxtTelefonoE.Size = New System.Drawing.Size(338, 21)
        Me.uxtxtTelefonoE.TabIndex = 8
        '
        'uxPanelDireccionE
        '
        Me.uxPanelDireccionE.BackColor = System.Drawing.Color.Transparent
        Me.uxPanelDireccionE.CambiarColorEnFoco = False
        Me.uxPanelDireccionE.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxPanelDireccionE.IdPaisEspana = 60
        Me.uxPanelDireccionE.Location = New System.Drawing.Point(455, 35)
        Me.uxPanelDireccionE.MargenPanelControles = -49
        Me.uxPanelDireccionE.MiembroMostrarPaises = "Nombre"
        Me.uxPanelDireccionE.MiembroMostrarProvincias = "NombrePro"
        Me.uxPanelDireccionE.MiembroValorPaises = "IdPais"
        Me.uxPanelDireccionE.MiembroValorProvincias = "IdProvincia"
        Me.uxPanelDireccionE.MostrarLongitudLatitud = False
        Me.uxPanelDireccionE.Name = "uxPanelDireccionE"
        Me.uxPanelDireccionE.ProcedimientoPaises = "up_fx_Paises_Select"
        Me.uxPanelDireccionE.ProcedimientoProvincias = "up_fx_Provincias_Select"
        Me.uxPanelDireccionE.Size = New System.Drawing.Size(400, 94)
        Me.uxPanelDireccionE.TabIndex = 9
        '
        'uxtxtRazonSocialE
        '
        Me.uxtxtRazonSocialE.Location = New System.Drawing.Point(72, 42)
        Me.uxtxtRazonSocialE.Name = "uxtxtRazonSocialE"
        Me.uxtxtRazonSocialE.Size = New System.Drawing.Size(362, 21)
        Me.uxtxtRazonSocialE.TabIndex = 2
        '
        'uxtxtActividadE
        '
        Me.uxtxtActividadE.Location = New System.Drawing.Point(781, 130)
        Me.uxtxtActividadE.MaxLength = 200
        Me.uxtxtActividadE.Name = "uxtxtActividadE"
        Me.uxtxtActividadE.Size = New System.Drawing.Size(67, 21)
        Me.uxtxtActividadE.TabIndex = 15
        Me.uxtxtActividadE.Visible = False
        '
        'uxtxtSectorE
        '
        Me.uxtxtSectorE.Location = New System.Drawing.Point(645, 130)
        Me.uxtxtSectorE.MaxLength = 200
        Me.uxtxtSectorE.Name = "uxtxtSectorE"
        Me.uxtxtSectorE.Size = New System.Drawing.Size(67, 21)
        Me.uxtxtSectorE.TabIndex = 13
        Me.uxtxtSectorE.Visible = False
        '
        'uxlblPymeE
        '
        Me.uxlblPymeE.AutoSize = True
        Me.uxlblPymeE.Location = New System.Drawing.Point(455, 133)
        Me.uxlblPymeE.Name = "uxlblPymeE"
        Me.uxlblPymeE.Size = New System.Drawing.Size(33, 13)
        Me.uxlblPymeE.TabIndex = 10
        Me.uxlblPymeE.Text = "PYME"
        '
        'uxlblActividadE
        '
        Me.uxlblActividadE.AutoSize = True
        Me.uxlblActividadE.Location = New System.Drawing.Point(721, 134)
        Me.uxlblActividadE.Name = "uxlblActividadE"
        Me.uxlblActividadE.Size = New System.Drawing.Size(51, 13)
        Me.uxlblActividadE.TabIndex = 14
        Me.uxlblActividadE.Text = "Actividad"
        Me.uxlblActividadE.Visible = False
        '
        'uxlblSectorE
        '
        Me.uxlblSectorE.AutoSize = True
        Me.uxlblSectorE.Location = New System.Drawing.Point(585, 134)
        Me.uxlblSectorE.Name = "uxlblSectorE"
        Me.uxlblSectorE.Size = New System.Drawing.Size(38, 13)
        Me.uxlblSectorE.TabIndex = 12
        Me.uxlblSectorE.Text = "Sector"
        Me.uxlblSectorE.Visible = False
        '
        'uxlblNussE
        '
        Me.uxlblNussE.AutoSize = True
        Me.uxlblNussE.Location = New System.Drawing.Point(12, 69)
        Me.uxlblNussE.Name = "uxlblNussE"
        Me.uxlblNussE.Size = New System.Drawing.Size(33, 13)
        Me.uxlblNussE.TabIndex = 3
        Me.uxlblNussE.Text = "NUSS"
        '
        'uxtxtNussE
        '
        Me.uxtxtNussE.Location = New System.Drawing.Point(72, 65)
        Me.uxtxtNussE.MaxLength = 50
        Me.uxtxtNussE.Name = "uxtxtNussE"
        Me.uxtxtNussE.Size = New System.Drawing.Size(362, 21)
        Me.uxtxtNussE.TabIndex = 4
        '
        'uxlblRazonSocialE
        '
        Me.uxlblRazonSocialE.AutoSize = True
        Me.uxlblRazonSocialE.Location = New System.Drawing.Point(12, 46)
        Me.uxlblRazonSocialE.Name = "uxlblRazonSocialE"
        Me.uxlblRazonSocialE.Size = New System.Drawing.Size(47, 13)
        Me.uxlblRazonSocialE.TabIndex = 1
        Me.uxlblRazonSocialE.Text = "R. social"
        '
        'uxPanelDocumentoE
        '
        Me.uxPanelDocumentoE.BackColor = System.Drawing.Color.Transparent
        Me.uxPanelDocumentoE.IdTipoCif = 10
        Me.uxPanelDocumentoE.IdTipoDni = 9
        Me.uxPanelDocumentoE.IdTipoNie = 12
        Me.uxPanelDocumentoE.IdTipoOtros = 24
        Me.uxPanelDocumentoE.IdTipoPasaporte = 11
        Me.uxPanelDocumentoE.IdTipoSinAsignar = 0
        Me.uxPanelDocumentoE.Location = New System.Drawing.Point(10, 18)
        Me.uxPanelDocumentoE.MostrarOtros = True
        Me.uxPanelDocumentoE.Name = "uxPanelDocumentoE"
        Me.uxPanelDocumentoE.Size = New System.Drawing.Size(424, 26)
        Me.uxPanelDocumentoE.TabIndex = 0
        Me.uxPanelDocumentoE.TipoPersona = Recursos.PanelDocumento.TipoPersonaDocumento.Empresa
        '
        'uxgbxDatosCentroTrabajo
        '
        Me.uxgbxDatosCentroTrabajo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxgbxDatosCentroTrabajo.Controls.Add(Me.uxbtnCopiar)
        Me.uxgbxDatosCentroTrabajo.Controls.Add(Me.uxPanelDireccionC)
        Me.uxgbxDatosCentroTrabajo.Controls.Add(Me.uxtxtRazonSocialC)
        Me.uxgbxDatosCentroTrabajo.Controls.Add(Me.uxlblFaxC)
        Me.uxgbxDatosCentroTrabajo.Controls.Add(Me.uxtxtFaxC)
        Me.uxgbxDatosCentroTrabajo.Controls.Add(Me.uxtxtSectorC)
        Me.uxgbxDatosCentroTrabajo.Controls.Add(Me.uxlblSectorC)
        Me.uxgbxDatosCentroTrabajo.Controls.Add(Me.uxlblTelefonoC)
        Me.uxgbxDatosCentroTrabajo.Controls.Add(Me.uxtxtTelefonoC)
        Me.uxgbxDatosCentroTrabajo.Controls.Add(Me.uxlblNussC)
        Me.uxgbxDatosCentroTrabajo.Controls.Add(Me.uxtxtNussC)
        Me.uxgbxDatosCentroTrabajo.Controls.Add(Me.uxlblRazonSocialC)
        Me.uxgbxDatosCentroTrabajo.Location = New System.Drawing.Point(10, 418)
        Me.uxgbxDatosCentroTrabajo.Name = "uxgbxDatosCentroTrabajo"
        Me.uxgbxDatosCentroTrabajo.Size = New System.Drawing.Size(870, 140)
        Me.uxgbxDatosCentroTrabajo.TabIndex = 2
        Me.uxgbxDatosCentroTrabajo.TabStop = False
        Me.uxgbxDatosCentroTrabajo.Text = "Datos del centro de trabajo"
        '
        'uxbtnCopiar
        '
        Me.uxbtnCopiar.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxbtnCopiar.Location = New System.Drawing.Point(149, 0)
        Me.uxbtnCopiar.Name = "uxbtnCopiar"
        Me.uxbtnCopiar.Size = New System.Drawing.Size(146, 17)
        Me.uxbtnCopiar.TabIndex = 0
        Me.uxbtnCopiar.Text = "Copiar datos de la empresa"
        Me.uxbtnCopiar.UseVisualStyleBackColor = True
        '
        'uxPanelDireccionC
        '
        Me.uxPanelDireccionC.BackColor = System.Drawing.Color.Transparent
        Me.uxPanelDireccionC.CambiarColorEnFoco = False
        Me.uxPanelDireccionC.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxPanelDireccionC.IdPaisEspana = 60
        Me.uxPanelDireccionC.Location = New System.Drawing.Point(455, 20)
        Me.uxPanelDireccionC.MargenPanelControles = -49
        Me.uxPanelDireccionC.MiembroMostrarPaises = "Nombre"
        Me.uxPanelDireccionC.MiembroMostrarProvincias = "NombrePro"
        Me.uxPanelDireccionC.MiembroValorPaises = "IdPais"
        Me.uxPanelDireccionC.MiembroValorProvincias = "IdProvincia"
        Me.uxPanelDireccionC.MostrarLongitudLatitud = False
        Me.uxPanelDireccionC.Name = "uxPanelDireccionC"
        Me.uxPanelDireccionC.ProcedimientoPaises = "up_fx_Paises_Select"
        Me.uxPanelDireccionC.ProcedimientoProvincias = "up_fx_Provincias_Select"
        Me.uxPanelDireccionC.Size = New System.Drawing.Size(400, 94)
        Me.uxPanelDireccionC.TabIndex = 11
        '
        'uxtxtRazonSocialC
        '
        Me.uxtxtRazonSocialC.Location = New System.Drawing.Point(75, 20)
        Me.uxtxtRazonSocialC.MaxLength = 200
        Me.uxtxtRazonSocialC.Name = "uxtxtRazonSocialC"
        Me.uxtxtRazonSocialC.Size = New System.Drawing.Size(359, 21)
        Me.uxtxtRazonSocialC.TabIndex = 2
        '
        'uxlblFaxC
        '
        Me.uxlblFaxC.AutoSize = True
        Me.uxlblFaxC.Location = New System.Drawing.Point(12, 116)
        Me.uxlblFaxC.Name = "uxlblFaxC"
        Me.uxlblFaxC.Size = New System.Drawing.Size(25, 13)
        Me.uxlblFaxC.TabIndex = 9
        Me.uxlblFaxC.Text = "Fax"
        '
        'uxtxtFaxC
        '
        Me.uxtxtFaxC.Location = New System.Drawing.Point(75, 112)
        Me.uxtxtFaxC.MaxLength = 20
        Me.uxtxtFaxC.Name = "uxtxtFaxC"
        Me.uxtxtFaxC.Size = New System.Drawing.Size(359, 21)
        Me.uxtxtFaxC.TabIndex = 10
        '
        'uxtxtSectorC
        '
        Me.uxtxtSectorC.Location = New System.Drawing.Point(75, 66)
        Me.uxtxtSectorC.MaxLength = 200
        Me.uxtxtSectorC.Name = "uxtxtSectorC"
        Me.uxtxtSectorC.Size = New System.Drawing.Size(359, 21)
        Me.uxtxtSectorC.TabIndex = 6
        '
        'uxlblSectorC
        '
        Me.uxlblSectorC.AutoSize = True
        Me.uxlblSectorC.Location = New System.Drawing.Point(12, 70)
        Me.uxlblSectorC.Name = "uxlblSectorC"
        Me.uxlblSectorC.Size = New System.Drawing.Size(38, 13)
        Me.uxlblSectorC.TabIndex = 5
        Me.uxlblSectorC.Text = "Sector"
        '
        'uxlblTelefonoC
        '
        Me.uxlblTelefonoC.AutoSize = True
        Me.uxlblTelefonoC.Location = New System.Drawing.Point(12, 93)
        Me.uxlblTelefonoC.Name = "uxlblTelefonoC"
        Me.uxlblTelefonoC.Size = New System.Drawing.Size(49, 13)
        Me.uxlblTelefonoC.TabIndex = 7
        Me.uxlblTelefonoC.Text = "Teléfono"
        '
        'uxtxtTelefonoC
        '
        Me.uxtxtTelefonoC.Location = New System.Drawing.Point(75, 89)
        Me.uxtxtTelefonoC.MaxLength = 20
        Me.uxtxtTelefonoC.Name = "uxtxtTelefonoC"
        Me.uxtxtTelefonoC.Size = New System.Drawing.Size(359, 21)
        Me.uxtxtTelefonoC.TabIndex = 8
        '
        'uxlblNussC
        '
        Me.uxlblNussC.AutoSize = True
        Me.uxlblNussC.Location = New System.Drawing.Point(12, 47)
        Me.uxlblNussC.Name = "uxlblNussC"
        Me.uxlblNussC.Size = New System.Drawing.Size(33, 13)
        Me.uxlblNussC.TabIndex = 3
        Me.uxlblNussC.Text = "NUSS"
        '
        'uxtxtNussC
        '
        Me.uxtxtNussC.Location = New System.Drawing.Point(75, 43)
        Me.uxtxtNussC.MaxLength = 50
        Me.uxtxtNussC.Name = "uxtxtNussC"
        Me.uxtxtNussC.Size = New System.Drawing.Size(359, 21)
        Me.uxtxtNussC.TabIndex = 4
        '
        'uxlblRazonSocialC
        '
        Me.uxlblRazonSocialC.AutoSize = True
        Me.uxlblRazonSocialC.Location = New System.Drawing.Point(12, 24)
        Me.uxlblRazonSocialC.Name = "uxlblRazonSocialC"
        Me.uxlblRazonSocialC.Size = New System.Drawing.Size(47, 13)
        Me.uxlblRazonSocialC.TabIndex = 1
        Me.uxlblRazonSocialC.Text = "R. social"
        '
        'uxErrorProviderSugerencias
        '
        Me.uxErrorProviderSugerencias.BlinkRate = 200
        Me.uxErrorProviderSugerencias.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.uxErrorProviderSugerencias.ContainerControl = Me
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox1.Controls.Add(Me.uxcmbDireccionEnvioMaterial)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 564)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(281, 54)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dirección de envío del material"
        '
        'uxcmbDireccionEnvioMaterial
        '
        Me.uxcmbDireccionEnvioMaterial.AutoCargarDatos = True
        Me.uxcmbDireccionEnvioMaterial.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbDireccionEnvioMaterial.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbDireccionEnvioMaterial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbDireccionEnvioMaterial.Estilo = Recursos.LabelBase.EstiloControl.Moderno
        Me.uxcmbDireccionEnvioMaterial.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Moderna
        Me.uxcmbDireccionEnvioMaterial.FormularioLink = Nothing
        '
        'uxcmbDireccionEnvioMaterial.Label
        '
        Me.uxcmbDireccionEnvioMaterial.Label.AutoSize = True
        Me.uxcmbDireccionEnvioMaterial.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbDireccionEnvioMaterial.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbDireccionEnvioMaterial.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbDireccionEnvioMaterial.Label.Name = "uxlblEtiqueta"
        Me.uxcmbDireccionEnvioMaterial.Label.Size = New System.Drawing.Size(28, 13)
        Me.uxcmbDireccionEnvioMaterial.Label.TabIndex = 0
        Me.uxcmbDireccionEnvioMaterial.Label.Text = "Tipo"
        Me.uxcmbDireccionEnvioMaterial.Location = New System.Drawing.Point(10, 17)
        Me.uxcmbDireccionEnvioMaterial.MargenPanelControles = -51
        Me.uxcmbDireccionEnvioMaterial.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbDireccionEnvioMaterial.MiembroMostrar = "Nombre"
        Me.uxcmbDireccionEnvioMaterial.MiembroValor = "IdTipo"
        Me.uxcmbDireccionEnvioMaterial.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbDireccionEnvioMaterial.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.NoSeleccionarEnLista
        Me.uxcmbDireccionEnvioMaterial.Name = "uxcmbDireccionEnvioMaterial"
        Me.uxcmbDireccionEnvioMaterial.NombreCampo = "IdTipoDireccionEnvioMaterial"
        Me.uxcmbDireccionEnvioMaterial.NombreParametro = "@IdTipoDireccionEnvioMaterial"
        Me.uxcmbDireccionEnvioMaterial.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "58"))
        Me.uxcmbDireccionEnvioMaterial.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbDireccionEnvioMaterial.Size = New System.Drawing.Size(250, 24)
        Me.uxcmbDireccionEnvioMaterial.TabIndex = 0
        '
        'uxgbxPreinscriptorLatam
        '
        Me.uxgbxPreinscriptorLatam.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxPreinscriptorLatam.Controls.Add(Me.uxfndIdPreinscriptorLatam)
        Me.uxgbxPreinscriptorLatam.Location = New System.Drawing.Point(297, 564)
        Me.uxgbxPreinscriptorLatam.Name = "uxgbxPreinscriptorLatam"
        Me.uxgbxPreinscriptorLatam.Size = New System.Drawing.Size(394, 54)
        Me.uxgbxPreinscriptorLatam.TabIndex = 4
        Me.uxgbxPreinscriptorLatam.TabStop = False
        Me.uxgbxPreinscriptorLatam.Text = "Preinscriptor del alumno"
        Me.uxgbxPreinscriptorLatam.Visible = False
        '
        'uxfndIdPreinscriptorLatam
        '
        Me.uxfndIdPreinscriptorLatam.AnchoListBox = 0
        Me.uxfndIdPreinscriptorLatam.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndIdPreinscriptorLatam.AutoCargarDatos = True
        Me.uxfndIdPreinscriptorLatam.BackColor = System.Drawing.Color.Transparent
        Me.uxfndIdPreinscriptorLatam.Buscador = True
        Me.uxfndIdPreinscriptorLatam.Caracteres = 5
        Me.uxfndIdPreinscriptorLatam.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.AlAbrirControlPadre
        Me.uxfndIdPreinscriptorLatam.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndIdPreinscriptorLatam.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndIdPreinscriptorLatam.ControlEnlazado = Nothing
        Me.uxfndIdPreinscriptorLatam.DataTable = Nothing
        Me.uxfndIdPreinscriptorLatam.Estilo = Recursos.LabelBase.EstiloControl.Moderno
        Me.uxfndIdPreinscriptorLatam.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Moderna
        Me.uxfndIdPreinscriptorLatam.Habilitado = True
        '
        'uxfndIdPreinscriptorLatam.Label
        '
        Me.uxfndIdPreinscriptorLatam.Label.AutoSize = True
        Me.uxfndIdPreinscriptorLatam.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndIdPreinscriptorLatam.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxfndIdPreinscriptorLatam.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndIdPreinscriptorLatam.Label.Name = "uxlblEtiqueta"
        Me.uxfndIdPreinscriptorLatam.Label.Size = New System.Drawing.Size(44, 13)
        Me.uxfndIdPreinscriptorLatam.Label.TabIndex = 0
        Me.uxfndIdPreinscriptorLatam.Label.Text = "Nombre"
        Me.uxfndIdPreinscriptorLatam.Location = New System.Drawing.Point(10, 17)
        Me.uxfndIdPreinscriptorLatam.MargenPanelControles = -60
        Me.uxfndIdPreinscriptorLatam.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndIdPreinscriptorLatam.MiembroMostrar = "Nombre"
        Me.uxfndIdPreinscriptorLatam.MiembroValor = "IdConsultor"
        Me.uxfndIdPreinscriptorLatam.MiembroValorSecundario = Nothing
        Me.uxfndIdPreinscriptorLatam.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndIdPreinscriptorLatam.Name = "uxfndIdPreinscriptorLatam"
        Me.uxfndIdPreinscriptorLatam.NombreCampo = "IdPreinscriptorLatam"
        Me.uxfndIdPreinscriptorLatam.NombreCampoMostrar = "NombrePreinscriptorLatam"
        Me.uxfndIdPreinscriptorLatam.NombreParametro = "@IdPreinscriptorLatam"
        Me.uxfndIdPreinscriptorLatam.NombreParametroFiltrado = "@Nombre"
        Me.uxfndIdPreinscriptorLatam.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@Latam", System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "1"))
        Me.uxfndIdPreinscriptorLatam.ProcSelect = "up_fe_Consultores_Select"
        Me.uxfndIdPreinscriptorLatam.Size = New System.Drawing.Size(361, 24)
        Me.uxfndIdPreinscriptorLatam.TabIndex = 0
        Me.uxfndIdPreinscriptorLatam.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndIdPreinscriptorLatam.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cadena
        '
        'CursosAlumnosModiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(892, 662)
        Me.Controls.Add(Me.uxgbxDatosAlumno)
        Me.Controls.Add(Me.uxgbxPreinscriptorLatam)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxgbxDatosEmpresa)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxgbxDatosCentroTrabajo)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "CursosAlumnosModiForm"
        Me.NombreId = "@IdCursoAlumno"
        Me.NombreIdRegistro = "IdCursoAlumno"
        Me.ProcDelete = "up_fe_CursosAlumnos_Delete"
        Me.ProcInsert = "up_fe_CursosAlumnos_Insert"
        Me.ProcSelect = "up_fe_CursosAlumnos_Select"
        Me.ProcUpdate = "up_fe_CursosAlumnos_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "PersonaModificar16"
        Me.Text = "Añadir / modificar alumno"
        ToolTipRow7.Control = Me.uxbtnGuardar
        ToolTipRow7.Texto = "Guarda los cambios realizados."
        ToolTipRow8.Control = Me.uxbtnSalir
        ToolTipRow8.Texto = "Cierra el formulario actual."
        ToolTipRow21.Control = Me.uxnudHorasAportacionPrivada
        ToolTipRow21.Texto = "Nº de horas que el alumno debe realizar en jornada laboral."
        Me.ToolTipColeccion.Add(ToolTipRow7)
        Me.ToolTipColeccion.Add(ToolTipRow8)
        Me.ToolTipColeccion.Add(ToolTipRow21)
        Me.uxgbxDatosAlumno.ResumeLayout(False)
        Me.uxgbxDatosAlumno.PerformLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbxDatosEmpresa.ResumeLayout(False)
        Me.uxgbxDatosEmpresa.PerformLayout()
        Me.uxgbxDatosCentroTrabajo.ResumeLayout(False)
        Me.uxgbxDatosCentroTrabajo.PerformLayout()
        CType(Me.uxErrorProviderSugerencias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.uxgbxPreinscriptorLatam.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
