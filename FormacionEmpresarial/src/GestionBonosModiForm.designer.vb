<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GestionBonosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

    'la clase reemplaza al método Dispose para limpiar la lista de componentes.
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
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim ToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxgbx = New System.Windows.Forms.GroupBox()
        Me.uxbtnAmpliarObservaciones = New Recursos.BotonAmpliarTexto()
        Me.uxtxtObservaciones = New Recursos.LabelText()
        Me.uxgbxCliente = New System.Windows.Forms.GroupBox()
        Me.uxlblEmailCliente = New System.Windows.Forms.Label()
        Me.uxlblTelefonoCliente = New System.Windows.Forms.Label()
        Me.uxlblPoblacionCliente = New System.Windows.Forms.Label()
        Me.uxlblCPCliente = New System.Windows.Forms.Label()
        Me.uxlblDireccionCliente = New System.Windows.Forms.Label()
        Me.uxlblRazonSocialCliente = New System.Windows.Forms.Label()
        Me.uxgbxCursoRegalo = New System.Windows.Forms.GroupBox()
        Me.uxlblFechaFinCursoRegalo = New System.Windows.Forms.Label()
        Me.uxlblFechaInicioCursoRegalo = New System.Windows.Forms.Label()
        Me.uxlblAccionFormativaCursoRegalo = New System.Windows.Forms.Label()
        Me.uxlblAñoCursoRegalo = New System.Windows.Forms.Label()
        Me.uxlblCodigoCursoRegalo = New System.Windows.Forms.Label()
        Me.uxcmbEstado = New Recursos.LabelCombo()
        Me.uxpckFechaEnvioEmail = New Recursos.LabelDate()
        Me.uxpckFechaEmision = New Recursos.LabelDate()
        Me.uxpckFechaCaducidad = New Recursos.LabelDate()
        Me.uxfndCliente = New Recursos.LabelBuscar()
        Me.uxtxtCodigoBono = New Recursos.LabelText()
        Me.uxfndAccionFormativa = New Recursos.LabelBuscar()
        Me.uxfndCursoAlumnoRegalo = New Recursos.LabelBuscar()
        Me.uxnudAnualidad = New Recursos.LabelNumeric()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxgbxCursoBonificado = New System.Windows.Forms.GroupBox()
        Me.uxgbxDatosCursoBonificado = New System.Windows.Forms.GroupBox()
        Me.uxlblFechaFinCursoBonificado = New System.Windows.Forms.Label()
        Me.uxlblFechaInicioCursoBonificado = New System.Windows.Forms.Label()
        Me.uxlblAccionFormativaCursoBonificado = New System.Windows.Forms.Label()
        Me.uxlblAñoCursoBonificado = New System.Windows.Forms.Label()
        Me.uxlblCodigoCursoBonificado = New System.Windows.Forms.Label()
        Me.uxfndCursoAlumnoBonificado = New Recursos.LabelBuscar()
        Me.uxErrorProviderSugerencias = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbx.SuspendLayout()
        Me.uxgbxCliente.SuspendLayout()
        Me.uxgbxCursoRegalo.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbxCursoBonificado.SuspendLayout()
        Me.uxgbxDatosCursoBonificado.SuspendLayout()
        CType(Me.uxErrorProviderSugerencias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(776, 547)
        Me.uxbtnGuardar.Name = "uxbtnGuardar"
        Me.uxbtnGuardar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnGuardar.TabIndex = 2
        Me.uxbtnGuardar.Tag = "Guardar"
        Me.uxbtnGuardar.Text = "Guardar"
        Me.uxbtnGuardar.UseVisualStyleBackColor = True
        '
        'uxbtnSalir
        '
        Me.uxbtnSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxbtnSalir.Location = New System.Drawing.Point(842, 547)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 3
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxgbx
        '
        Me.uxgbx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxgbx.Controls.Add(Me.uxbtnAmpliarObservaciones)
        Me.uxgbx.Controls.Add(Me.uxgbxCliente)
        Me.uxgbx.Controls.Add(Me.uxgbxCursoRegalo)
        Me.uxgbx.Controls.Add(Me.uxcmbEstado)
        Me.uxgbx.Controls.Add(Me.uxpckFechaEnvioEmail)
        Me.uxgbx.Controls.Add(Me.uxpckFechaEmision)
        Me.uxgbx.Controls.Add(Me.uxpckFechaCaducidad)
        Me.uxgbx.Controls.Add(Me.uxfndCliente)
        Me.uxgbx.Controls.Add(Me.uxtxtObservaciones)
        Me.uxgbx.Controls.Add(Me.uxtxtCodigoBono)
        Me.uxgbx.Controls.Add(Me.uxfndAccionFormativa)
        Me.uxgbx.Controls.Add(Me.uxfndCursoAlumnoRegalo)
        Me.uxgbx.Controls.Add(Me.uxnudAnualidad)
        Me.uxgbx.Location = New System.Drawing.Point(6, 126)
        Me.uxgbx.Name = "uxgbx"
        Me.uxgbx.Size = New System.Drawing.Size(896, 417)
        Me.uxgbx.TabIndex = 1
        Me.uxgbx.TabStop = False
        Me.uxgbx.Text = "Datos del bono"
        '
        'uxbtnAmpliarObservaciones
        '
        Me.uxbtnAmpliarObservaciones.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnAmpliarObservaciones.ControlAsociado = Me.uxtxtObservaciones
        Me.uxbtnAmpliarObservaciones.Location = New System.Drawing.Point(866, 290)
        Me.uxbtnAmpliarObservaciones.Name = "uxbtnAmpliarObservaciones"
        Me.uxbtnAmpliarObservaciones.Size = New System.Drawing.Size(23, 23)
        Me.uxbtnAmpliarObservaciones.TabIndex = 16
        Me.uxbtnAmpliarObservaciones.Texto = Nothing
        Me.uxbtnAmpliarObservaciones.Titulo = Nothing
        Me.uxbtnAmpliarObservaciones.UseVisualStyleBackColor = True
        '
        'uxtxtObservaciones
        '
        Me.uxtxtObservaciones.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtObservaciones.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtObservaciones.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtObservaciones.Estilo = Recursos.LabelBase.EstiloControl.Multilinea
        Me.uxtxtObservaciones.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Arriba
        Me.uxtxtObservaciones.Formato = Nothing
        Me.uxtxtObservaciones.Label.AutoSize = True
        Me.uxtxtObservaciones.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxtxtObservaciones.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtObservaciones.Label.Name = "uxlblEtiqueta"
        Me.uxtxtObservaciones.Label.Size = New System.Drawing.Size(78, 13)
        Me.uxtxtObservaciones.Label.TabIndex = 0
        Me.uxtxtObservaciones.Label.Text = "Observaciones"
        Me.uxtxtObservaciones.Location = New System.Drawing.Point(14, 274)
        Me.uxtxtObservaciones.MargenPanelControles = -20
        Me.uxtxtObservaciones.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtObservaciones.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtObservaciones.Multiline = True
        Me.uxtxtObservaciones.Name = "uxtxtObservaciones"
        Me.uxtxtObservaciones.NombreCampo = "Observaciones"
        Me.uxtxtObservaciones.NombreParametro = "@Observaciones"
        Me.uxtxtObservaciones.Size = New System.Drawing.Size(849, 129)
        Me.uxtxtObservaciones.TabIndex = 9
        Me.uxtxtObservaciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtObservaciones.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        Me.uxtxtObservaciones.UtilizarCorrectorOrtografico = True
        '
        'uxgbxCliente
        '
        Me.uxgbxCliente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxCliente.Controls.Add(Me.uxlblEmailCliente)
        Me.uxgbxCliente.Controls.Add(Me.uxlblTelefonoCliente)
        Me.uxgbxCliente.Controls.Add(Me.uxlblPoblacionCliente)
        Me.uxgbxCliente.Controls.Add(Me.uxlblCPCliente)
        Me.uxgbxCliente.Controls.Add(Me.uxlblDireccionCliente)
        Me.uxgbxCliente.Controls.Add(Me.uxlblRazonSocialCliente)
        Me.uxgbxCliente.Location = New System.Drawing.Point(461, 167)
        Me.uxgbxCliente.Name = "uxgbxCliente"
        Me.uxgbxCliente.Size = New System.Drawing.Size(428, 79)
        Me.uxgbxCliente.TabIndex = 15
        Me.uxgbxCliente.TabStop = False
        Me.uxgbxCliente.Text = "Datos del cliente"
        '
        'uxlblEmailCliente
        '
        Me.uxlblEmailCliente.AutoSize = True
        Me.uxlblEmailCliente.Location = New System.Drawing.Point(78, 56)
        Me.uxlblEmailCliente.Name = "uxlblEmailCliente"
        Me.uxlblEmailCliente.Size = New System.Drawing.Size(31, 13)
        Me.uxlblEmailCliente.TabIndex = 6
        Me.uxlblEmailCliente.Text = "Email"
        '
        'uxlblTelefonoCliente
        '
        Me.uxlblTelefonoCliente.AutoSize = True
        Me.uxlblTelefonoCliente.Location = New System.Drawing.Point(10, 56)
        Me.uxlblTelefonoCliente.Name = "uxlblTelefonoCliente"
        Me.uxlblTelefonoCliente.Size = New System.Drawing.Size(49, 13)
        Me.uxlblTelefonoCliente.TabIndex = 5
        Me.uxlblTelefonoCliente.Text = "Teléfono"
        '
        'uxlblPoblacionCliente
        '
        Me.uxlblPoblacionCliente.AutoSize = True
        Me.uxlblPoblacionCliente.Location = New System.Drawing.Point(78, 43)
        Me.uxlblPoblacionCliente.Name = "uxlblPoblacionCliente"
        Me.uxlblPoblacionCliente.Size = New System.Drawing.Size(52, 13)
        Me.uxlblPoblacionCliente.TabIndex = 4
        Me.uxlblPoblacionCliente.Text = "Población"
        '
        'uxlblCPCliente
        '
        Me.uxlblCPCliente.AutoSize = True
        Me.uxlblCPCliente.Location = New System.Drawing.Point(10, 43)
        Me.uxlblCPCliente.Name = "uxlblCPCliente"
        Me.uxlblCPCliente.Size = New System.Drawing.Size(20, 13)
        Me.uxlblCPCliente.TabIndex = 3
        Me.uxlblCPCliente.Text = "CP"
        '
        'uxlblDireccionCliente
        '
        Me.uxlblDireccionCliente.AutoSize = True
        Me.uxlblDireccionCliente.Location = New System.Drawing.Point(10, 30)
        Me.uxlblDireccionCliente.Name = "uxlblDireccionCliente"
        Me.uxlblDireccionCliente.Size = New System.Drawing.Size(50, 13)
        Me.uxlblDireccionCliente.TabIndex = 2
        Me.uxlblDireccionCliente.Text = "Dirección"
        '
        'uxlblRazonSocialCliente
        '
        Me.uxlblRazonSocialCliente.AutoSize = True
        Me.uxlblRazonSocialCliente.Location = New System.Drawing.Point(10, 17)
        Me.uxlblRazonSocialCliente.Name = "uxlblRazonSocialCliente"
        Me.uxlblRazonSocialCliente.Size = New System.Drawing.Size(66, 13)
        Me.uxlblRazonSocialCliente.TabIndex = 1
        Me.uxlblRazonSocialCliente.Text = "Razón social"
        '
        'uxgbxCursoRegalo
        '
        Me.uxgbxCursoRegalo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxCursoRegalo.Controls.Add(Me.uxlblFechaFinCursoRegalo)
        Me.uxgbxCursoRegalo.Controls.Add(Me.uxlblFechaInicioCursoRegalo)
        Me.uxgbxCursoRegalo.Controls.Add(Me.uxlblAccionFormativaCursoRegalo)
        Me.uxgbxCursoRegalo.Controls.Add(Me.uxlblAñoCursoRegalo)
        Me.uxgbxCursoRegalo.Controls.Add(Me.uxlblCodigoCursoRegalo)
        Me.uxgbxCursoRegalo.Location = New System.Drawing.Point(461, 20)
        Me.uxgbxCursoRegalo.Name = "uxgbxCursoRegalo"
        Me.uxgbxCursoRegalo.Size = New System.Drawing.Size(428, 72)
        Me.uxgbxCursoRegalo.TabIndex = 14
        Me.uxgbxCursoRegalo.TabStop = False
        Me.uxgbxCursoRegalo.Text = "Datos del curso"
        '
        'uxlblFechaFinCursoRegalo
        '
        Me.uxlblFechaFinCursoRegalo.AutoSize = True
        Me.uxlblFechaFinCursoRegalo.Location = New System.Drawing.Point(117, 47)
        Me.uxlblFechaFinCursoRegalo.Name = "uxlblFechaFinCursoRegalo"
        Me.uxlblFechaFinCursoRegalo.Size = New System.Drawing.Size(32, 13)
        Me.uxlblFechaFinCursoRegalo.TabIndex = 4
        Me.uxlblFechaFinCursoRegalo.Text = "F. fin"
        '
        'uxlblFechaInicioCursoRegalo
        '
        Me.uxlblFechaInicioCursoRegalo.AutoSize = True
        Me.uxlblFechaInicioCursoRegalo.Location = New System.Drawing.Point(6, 47)
        Me.uxlblFechaInicioCursoRegalo.Name = "uxlblFechaInicioCursoRegalo"
        Me.uxlblFechaInicioCursoRegalo.Size = New System.Drawing.Size(43, 13)
        Me.uxlblFechaInicioCursoRegalo.TabIndex = 3
        Me.uxlblFechaInicioCursoRegalo.Text = "F. inicio"
        '
        'uxlblAccionFormativaCursoRegalo
        '
        Me.uxlblAccionFormativaCursoRegalo.AutoSize = True
        Me.uxlblAccionFormativaCursoRegalo.Location = New System.Drawing.Point(117, 34)
        Me.uxlblAccionFormativaCursoRegalo.Name = "uxlblAccionFormativaCursoRegalo"
        Me.uxlblAccionFormativaCursoRegalo.Size = New System.Drawing.Size(38, 13)
        Me.uxlblAccionFormativaCursoRegalo.TabIndex = 2
        Me.uxlblAccionFormativaCursoRegalo.Text = "Acción"
        '
        'uxlblAñoCursoRegalo
        '
        Me.uxlblAñoCursoRegalo.AutoSize = True
        Me.uxlblAñoCursoRegalo.Location = New System.Drawing.Point(6, 34)
        Me.uxlblAñoCursoRegalo.Name = "uxlblAñoCursoRegalo"
        Me.uxlblAñoCursoRegalo.Size = New System.Drawing.Size(26, 13)
        Me.uxlblAñoCursoRegalo.TabIndex = 1
        Me.uxlblAñoCursoRegalo.Text = "Año"
        '
        'uxlblCodigoCursoRegalo
        '
        Me.uxlblCodigoCursoRegalo.AutoSize = True
        Me.uxlblCodigoCursoRegalo.Location = New System.Drawing.Point(6, 21)
        Me.uxlblCodigoCursoRegalo.Name = "uxlblCodigoCursoRegalo"
        Me.uxlblCodigoCursoRegalo.Size = New System.Drawing.Size(40, 13)
        Me.uxlblCodigoCursoRegalo.TabIndex = 0
        Me.uxlblCodigoCursoRegalo.Text = "Código"
        '
        'uxcmbEstado
        '
        Me.uxcmbEstado.AutoCargarDatos = True
        Me.uxcmbEstado.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbEstado.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbEstado.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.uxcmbEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbEstado.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxcmbEstado.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Arriba
        Me.uxcmbEstado.FormularioLink = Nothing
        Me.uxcmbEstado.Label.AutoSize = True
        Me.uxcmbEstado.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbEstado.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbEstado.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbEstado.Label.Name = "uxlblEtiqueta"
        Me.uxcmbEstado.Label.Size = New System.Drawing.Size(40, 13)
        Me.uxcmbEstado.Label.TabIndex = 0
        Me.uxcmbEstado.Label.Text = "Estado"
        Me.uxcmbEstado.Location = New System.Drawing.Point(14, 140)
        Me.uxcmbEstado.MargenPanelControles = 0
        Me.uxcmbEstado.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbEstado.MiembroMostrar = "Nombre"
        Me.uxcmbEstado.MiembroValor = "IdTipo"
        Me.uxcmbEstado.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbEstado.ModoSeleccionLista = Global.Recursos.Comun.ControlUX.ModoSeleccionLista.Ordenado
        Me.uxcmbEstado.Name = "uxcmbEstado"
        Me.uxcmbEstado.NombreCampo = "IdTipoEstado"
        Me.uxcmbEstado.NombreParametro = "@IdTipoEstado"
        Me.uxcmbEstado.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "67"))
        Me.uxcmbEstado.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbEstado.Size = New System.Drawing.Size(222, 24)
        Me.uxcmbEstado.TabIndex = 5
        '
        'uxpckFechaEnvioEmail
        '
        Me.uxpckFechaEnvioEmail.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaEnvioEmail.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFechaEnvioEmail.DateChecked = False
        Me.uxpckFechaEnvioEmail.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Fecha
        Me.uxpckFechaEnvioEmail.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxpckFechaEnvioEmail.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Arriba
        Me.uxpckFechaEnvioEmail.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaEnvioEmail.Label.AutoSize = True
        Me.uxpckFechaEnvioEmail.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaEnvioEmail.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxpckFechaEnvioEmail.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckFechaEnvioEmail.Label.Name = "uxlblEtiqueta"
        Me.uxpckFechaEnvioEmail.Label.Size = New System.Drawing.Size(67, 13)
        Me.uxpckFechaEnvioEmail.Label.TabIndex = 0
        Me.uxpckFechaEnvioEmail.Label.Text = "F. envío mail"
        Me.uxpckFechaEnvioEmail.Location = New System.Drawing.Point(461, 143)
        Me.uxpckFechaEnvioEmail.MargenPanelControles = 0
        Me.uxpckFechaEnvioEmail.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckFechaEnvioEmail.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckFechaEnvioEmail.Name = "uxpckFechaEnvioEmail"
        Me.uxpckFechaEnvioEmail.NombreCampo = "FechaEnvioMail"
        Me.uxpckFechaEnvioEmail.NombreParametro = "@FechaEnvioMail"
        Me.uxpckFechaEnvioEmail.Size = New System.Drawing.Size(208, 24)
        Me.uxpckFechaEnvioEmail.TabIndex = 6
        '
        'uxpckFechaEmision
        '
        Me.uxpckFechaEmision.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaEmision.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFechaEmision.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Fecha
        Me.uxpckFechaEmision.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxpckFechaEmision.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Arriba
        Me.uxpckFechaEmision.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaEmision.Label.AutoSize = True
        Me.uxpckFechaEmision.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaEmision.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxpckFechaEmision.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckFechaEmision.Label.Name = "uxlblEtiqueta"
        Me.uxpckFechaEmision.Label.Size = New System.Drawing.Size(74, 13)
        Me.uxpckFechaEmision.Label.TabIndex = 0
        Me.uxpckFechaEmision.Label.Text = "Fecha emisión"
        Me.uxpckFechaEmision.Location = New System.Drawing.Point(461, 95)
        Me.uxpckFechaEmision.MargenPanelControles = 0
        Me.uxpckFechaEmision.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckFechaEmision.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckFechaEmision.Name = "uxpckFechaEmision"
        Me.uxpckFechaEmision.NombreCampo = "FechaEmision"
        Me.uxpckFechaEmision.NombreParametro = "@FechaEmision"
        Me.uxpckFechaEmision.ShowCheckBox = False
        Me.uxpckFechaEmision.Size = New System.Drawing.Size(208, 24)
        Me.uxpckFechaEmision.TabIndex = 2
        '
        'uxpckFechaCaducidad
        '
        Me.uxpckFechaCaducidad.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaCaducidad.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFechaCaducidad.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Fecha
        Me.uxpckFechaCaducidad.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxpckFechaCaducidad.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Arriba
        Me.uxpckFechaCaducidad.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaCaducidad.Label.AutoSize = True
        Me.uxpckFechaCaducidad.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaCaducidad.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxpckFechaCaducidad.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckFechaCaducidad.Label.Name = "uxlblEtiqueta"
        Me.uxpckFechaCaducidad.Label.Size = New System.Drawing.Size(87, 13)
        Me.uxpckFechaCaducidad.Label.TabIndex = 0
        Me.uxpckFechaCaducidad.Label.Text = "Fecha caducidad"
        Me.uxpckFechaCaducidad.Location = New System.Drawing.Point(14, 116)
        Me.uxpckFechaCaducidad.MargenPanelControles = 0
        Me.uxpckFechaCaducidad.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckFechaCaducidad.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckFechaCaducidad.Name = "uxpckFechaCaducidad"
        Me.uxpckFechaCaducidad.NombreCampo = "FechaCaducidad"
        Me.uxpckFechaCaducidad.NombreParametro = "@FechaCaducidad"
        Me.uxpckFechaCaducidad.Size = New System.Drawing.Size(222, 24)
        Me.uxpckFechaCaducidad.TabIndex = 3
        '
        'uxfndCliente
        '
        Me.uxfndCliente.AnchoListBox = 0
        Me.uxfndCliente.AutoCargarDatos = True
        Me.uxfndCliente.BackColor = System.Drawing.Color.Transparent
        Me.uxfndCliente.Buscador = True
        Me.uxfndCliente.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.servidor
        Me.uxfndCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndCliente.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndCliente.ControlEnlazado = Nothing
        Me.uxfndCliente.DataTable = Nothing
        Me.uxfndCliente.Estilo = Recursos.LabelBase.EstiloControl.Multilinea
        Me.uxfndCliente.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Arriba
        Me.uxfndCliente.Habilitado = True
        Me.uxfndCliente.IgnorarAcentos = False
        Me.uxfndCliente.Label.AutoSize = True
        Me.uxfndCliente.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndCliente.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndCliente.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndCliente.Label.Name = "uxlblEtiqueta"
        Me.uxfndCliente.Label.Size = New System.Drawing.Size(39, 13)
        Me.uxfndCliente.Label.TabIndex = 0
        Me.uxfndCliente.Label.Text = "Cliente"
        Me.uxfndCliente.Location = New System.Drawing.Point(14, 164)
        Me.uxfndCliente.MargenPanelControles = -20
        Me.uxfndCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndCliente.MiembroFiltrar = Nothing
        Me.uxfndCliente.MiembroMostrar = "RazonSocial"
        Me.uxfndCliente.MiembroValor = "IdCliente"
        Me.uxfndCliente.MiembroValorSecundario = Nothing
        Me.uxfndCliente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndCliente.Name = "uxfndCliente"
        Me.uxfndCliente.NombreCampo = "IdCliente"
        Me.uxfndCliente.NombreCampoMostrar = "RazonSocial"
        Me.uxfndCliente.NombreParametro = "@IdCliente"
        Me.uxfndCliente.NombreParametroFiltrado = "@RazonSocial"
        Me.uxfndCliente.ProcSelect = "up_fe_Clientes_Select"
        Me.uxfndCliente.Size = New System.Drawing.Size(415, 43)
        Me.uxfndCliente.TabIndex = 7
        Me.uxfndCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndCliente.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxtxtCodigoBono
        '
        Me.uxtxtCodigoBono.AutoGuardar = False
        Me.uxtxtCodigoBono.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoBono.Bloqueado = True
        Me.uxtxtCodigoBono.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCodigoBono.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCodigoBono.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtCodigoBono.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Arriba
        Me.uxtxtCodigoBono.Formato = Nothing
        Me.uxtxtCodigoBono.Label.AutoSize = True
        Me.uxtxtCodigoBono.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoBono.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxtxtCodigoBono.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCodigoBono.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCodigoBono.Label.Size = New System.Drawing.Size(67, 13)
        Me.uxtxtCodigoBono.Label.TabIndex = 0
        Me.uxtxtCodigoBono.Label.Text = "Código bono"
        Me.uxtxtCodigoBono.Location = New System.Drawing.Point(14, 92)
        Me.uxtxtCodigoBono.MargenPanelControles = 0
        Me.uxtxtCodigoBono.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCodigoBono.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCodigoBono.Name = "uxtxtCodigoBono"
        Me.uxtxtCodigoBono.NombreCampo = "Codigo"
        Me.uxtxtCodigoBono.NombreParametro = ""
        Me.uxtxtCodigoBono.Size = New System.Drawing.Size(222, 24)
        Me.uxtxtCodigoBono.TabIndex = 1
        Me.uxtxtCodigoBono.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtCodigoBono.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxfndAccionFormativa
        '
        Me.uxfndAccionFormativa.AnchoListBox = 0
        Me.uxfndAccionFormativa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndAccionFormativa.AutoCargarDatos = True
        Me.uxfndAccionFormativa.BackColor = System.Drawing.Color.Transparent
        Me.uxfndAccionFormativa.Buscador = True
        Me.uxfndAccionFormativa.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.servidor
        Me.uxfndAccionFormativa.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndAccionFormativa.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndAccionFormativa.ControlEnlazado = Nothing
        Me.uxfndAccionFormativa.DataTable = Nothing
        Me.uxfndAccionFormativa.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxfndAccionFormativa.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Arriba
        Me.uxfndAccionFormativa.Habilitado = True
        Me.uxfndAccionFormativa.IgnorarAcentos = False
        Me.uxfndAccionFormativa.Label.AutoSize = True
        Me.uxfndAccionFormativa.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndAccionFormativa.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndAccionFormativa.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndAccionFormativa.Label.Name = "uxlblEtiqueta"
        Me.uxfndAccionFormativa.Label.Size = New System.Drawing.Size(112, 13)
        Me.uxfndAccionFormativa.Label.TabIndex = 0
        Me.uxfndAccionFormativa.Label.Text = "Acción que le interese"
        Me.uxfndAccionFormativa.Location = New System.Drawing.Point(14, 247)
        Me.uxfndAccionFormativa.MargenPanelControles = 0
        Me.uxfndAccionFormativa.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndAccionFormativa.MiembroFiltrar = Nothing
        Me.uxfndAccionFormativa.MiembroMostrar = "Denominacion"
        Me.uxfndAccionFormativa.MiembroValor = "IdAccionFormativa"
        Me.uxfndAccionFormativa.MiembroValorSecundario = Nothing
        Me.uxfndAccionFormativa.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndAccionFormativa.Name = "uxfndAccionFormativa"
        Me.uxfndAccionFormativa.NombreCampo = "IdAccionFormativa"
        Me.uxfndAccionFormativa.NombreCampoMostrar = "Denominacion"
        Me.uxfndAccionFormativa.NombreParametro = "@IdAccionFormativa"
        Me.uxfndAccionFormativa.NombreParametroFiltrado = "@Denominacion"
        Me.uxfndAccionFormativa.ProcSelect = "up_fe_AccionesFormativas_Select"
        Me.uxfndAccionFormativa.Size = New System.Drawing.Size(875, 24)
        Me.uxfndAccionFormativa.TabIndex = 8
        Me.uxfndAccionFormativa.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndAccionFormativa.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxfndCursoAlumnoRegalo
        '
        Me.uxfndCursoAlumnoRegalo.AnchoListBox = 0
        Me.uxfndCursoAlumnoRegalo.BackColor = System.Drawing.Color.Transparent
        Me.uxfndCursoAlumnoRegalo.Buscador = True
        Me.uxfndCursoAlumnoRegalo.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.servidor
        Me.uxfndCursoAlumnoRegalo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndCursoAlumnoRegalo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndCursoAlumnoRegalo.ControlEnlazado = Nothing
        Me.uxfndCursoAlumnoRegalo.DataTable = Nothing
        Me.uxfndCursoAlumnoRegalo.Estilo = Recursos.LabelBase.EstiloControl.Multilinea
        Me.uxfndCursoAlumnoRegalo.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Arriba
        Me.uxfndCursoAlumnoRegalo.Habilitado = True
        Me.uxfndCursoAlumnoRegalo.IgnorarAcentos = False
        Me.uxfndCursoAlumnoRegalo.Label.AutoSize = True
        Me.uxfndCursoAlumnoRegalo.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndCursoAlumnoRegalo.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndCursoAlumnoRegalo.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndCursoAlumnoRegalo.Label.Name = "uxlblEtiqueta"
        Me.uxfndCursoAlumnoRegalo.Label.Size = New System.Drawing.Size(109, 13)
        Me.uxfndCursoAlumnoRegalo.Label.TabIndex = 0
        Me.uxfndCursoAlumnoRegalo.Label.Text = "Curso Regalo Alumno"
        Me.uxfndCursoAlumnoRegalo.Location = New System.Drawing.Point(14, 17)
        Me.uxfndCursoAlumnoRegalo.MargenPanelControles = 0
        Me.uxfndCursoAlumnoRegalo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndCursoAlumnoRegalo.MiembroFiltrar = Nothing
        Me.uxfndCursoAlumnoRegalo.MiembroMostrar = "Descripcion"
        Me.uxfndCursoAlumnoRegalo.MiembroValor = "IdCursoAlumno"
        Me.uxfndCursoAlumnoRegalo.MiembroValorSecundario = Nothing
        Me.uxfndCursoAlumnoRegalo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndCursoAlumnoRegalo.Name = "uxfndCursoAlumnoRegalo"
        Me.uxfndCursoAlumnoRegalo.NombreCampo = "IdCursoAlumnoRegalo"
        Me.uxfndCursoAlumnoRegalo.NombreCampoMostrar = "CursoAlumnoRegalo"
        Me.uxfndCursoAlumnoRegalo.NombreParametro = "@IdCursoAlumnoRegalo"
        Me.uxfndCursoAlumnoRegalo.NombreParametroFiltrado = "@Descripcion"
        Me.uxfndCursoAlumnoRegalo.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@CursoRegalo", System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "1"))
        Me.uxfndCursoAlumnoRegalo.ProcSelect = "up_fe_CursosAlumnos_Select_Bonos"
        Me.uxfndCursoAlumnoRegalo.Size = New System.Drawing.Size(415, 41)
        Me.uxfndCursoAlumnoRegalo.TabIndex = 0
        Me.uxfndCursoAlumnoRegalo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndCursoAlumnoRegalo.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxnudAnualidad
        '
        Me.uxnudAnualidad.BackColor = System.Drawing.Color.Transparent
        Me.uxnudAnualidad.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnudAnualidad.DecimalPlaces = 0
        Me.uxnudAnualidad.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxnudAnualidad.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Arriba
        Me.uxnudAnualidad.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxnudAnualidad.Label.AutoSize = True
        Me.uxnudAnualidad.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnudAnualidad.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxnudAnualidad.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnudAnualidad.Label.Name = "uxlblEtiqueta"
        Me.uxnudAnualidad.Label.Size = New System.Drawing.Size(54, 13)
        Me.uxnudAnualidad.Label.TabIndex = 0
        Me.uxnudAnualidad.Label.Text = "Anualidad"
        Me.uxnudAnualidad.Location = New System.Drawing.Point(461, 119)
        Me.uxnudAnualidad.MargenPanelControles = 0
        Me.uxnudAnualidad.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnudAnualidad.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.uxnudAnualidad.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnudAnualidad.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnudAnualidad.Name = "uxnudAnualidad"
        Me.uxnudAnualidad.NombreCampo = "Anualidad"
        Me.uxnudAnualidad.NombreParametro = "@Anualidad"
        Me.uxnudAnualidad.Size = New System.Drawing.Size(208, 24)
        Me.uxnudAnualidad.TabIndex = 4
        Me.uxnudAnualidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnudAnualidad.ThousandsSeparator = False
        Me.uxnudAnualidad.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.Grid = Nothing
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
        '
        'uxgbxCursoBonificado
        '
        Me.uxgbxCursoBonificado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxCursoBonificado.Controls.Add(Me.uxgbxDatosCursoBonificado)
        Me.uxgbxCursoBonificado.Controls.Add(Me.uxfndCursoAlumnoBonificado)
        Me.uxgbxCursoBonificado.Location = New System.Drawing.Point(5, 12)
        Me.uxgbxCursoBonificado.Name = "uxgbxCursoBonificado"
        Me.uxgbxCursoBonificado.Size = New System.Drawing.Size(896, 104)
        Me.uxgbxCursoBonificado.TabIndex = 0
        Me.uxgbxCursoBonificado.TabStop = False
        Me.uxgbxCursoBonificado.Text = "Datos del curso bonificado"
        '
        'uxgbxDatosCursoBonificado
        '
        Me.uxgbxDatosCursoBonificado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxDatosCursoBonificado.Controls.Add(Me.uxlblFechaFinCursoBonificado)
        Me.uxgbxDatosCursoBonificado.Controls.Add(Me.uxlblFechaInicioCursoBonificado)
        Me.uxgbxDatosCursoBonificado.Controls.Add(Me.uxlblAccionFormativaCursoBonificado)
        Me.uxgbxDatosCursoBonificado.Controls.Add(Me.uxlblAñoCursoBonificado)
        Me.uxgbxDatosCursoBonificado.Controls.Add(Me.uxlblCodigoCursoBonificado)
        Me.uxgbxDatosCursoBonificado.Location = New System.Drawing.Point(462, 20)
        Me.uxgbxDatosCursoBonificado.Name = "uxgbxDatosCursoBonificado"
        Me.uxgbxDatosCursoBonificado.Size = New System.Drawing.Size(428, 72)
        Me.uxgbxDatosCursoBonificado.TabIndex = 16
        Me.uxgbxDatosCursoBonificado.TabStop = False
        Me.uxgbxDatosCursoBonificado.Text = "Datos del curso"
        '
        'uxlblFechaFinCursoBonificado
        '
        Me.uxlblFechaFinCursoBonificado.AutoSize = True
        Me.uxlblFechaFinCursoBonificado.Location = New System.Drawing.Point(117, 47)
        Me.uxlblFechaFinCursoBonificado.Name = "uxlblFechaFinCursoBonificado"
        Me.uxlblFechaFinCursoBonificado.Size = New System.Drawing.Size(32, 13)
        Me.uxlblFechaFinCursoBonificado.TabIndex = 4
        Me.uxlblFechaFinCursoBonificado.Text = "F. fin"
        '
        'uxlblFechaInicioCursoBonificado
        '
        Me.uxlblFechaInicioCursoBonificado.AutoSize = True
        Me.uxlblFechaInicioCursoBonificado.Location = New System.Drawing.Point(6, 47)
        Me.uxlblFechaInicioCursoBonificado.Name = "uxlblFechaInicioCursoBonificado"
        Me.uxlblFechaInicioCursoBonificado.Size = New System.Drawing.Size(43, 13)
        Me.uxlblFechaInicioCursoBonificado.TabIndex = 3
        Me.uxlblFechaInicioCursoBonificado.Text = "F. inicio"
        '
        'uxlblAccionFormativaCursoBonificado
        '
        Me.uxlblAccionFormativaCursoBonificado.AutoSize = True
        Me.uxlblAccionFormativaCursoBonificado.Location = New System.Drawing.Point(117, 34)
        Me.uxlblAccionFormativaCursoBonificado.Name = "uxlblAccionFormativaCursoBonificado"
        Me.uxlblAccionFormativaCursoBonificado.Size = New System.Drawing.Size(38, 13)
        Me.uxlblAccionFormativaCursoBonificado.TabIndex = 2
        Me.uxlblAccionFormativaCursoBonificado.Text = "Acción"
        '
        'uxlblAñoCursoBonificado
        '
        Me.uxlblAñoCursoBonificado.AutoSize = True
        Me.uxlblAñoCursoBonificado.Location = New System.Drawing.Point(6, 34)
        Me.uxlblAñoCursoBonificado.Name = "uxlblAñoCursoBonificado"
        Me.uxlblAñoCursoBonificado.Size = New System.Drawing.Size(26, 13)
        Me.uxlblAñoCursoBonificado.TabIndex = 1
        Me.uxlblAñoCursoBonificado.Text = "Año"
        '
        'uxlblCodigoCursoBonificado
        '
        Me.uxlblCodigoCursoBonificado.AutoSize = True
        Me.uxlblCodigoCursoBonificado.Location = New System.Drawing.Point(6, 21)
        Me.uxlblCodigoCursoBonificado.Name = "uxlblCodigoCursoBonificado"
        Me.uxlblCodigoCursoBonificado.Size = New System.Drawing.Size(40, 13)
        Me.uxlblCodigoCursoBonificado.TabIndex = 0
        Me.uxlblCodigoCursoBonificado.Text = "Código"
        '
        'uxfndCursoAlumnoBonificado
        '
        Me.uxfndCursoAlumnoBonificado.AnchoListBox = 0
        Me.uxfndCursoAlumnoBonificado.BackColor = System.Drawing.Color.Transparent
        Me.uxfndCursoAlumnoBonificado.Buscador = True
        Me.uxfndCursoAlumnoBonificado.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.servidor
        Me.uxfndCursoAlumnoBonificado.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndCursoAlumnoBonificado.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndCursoAlumnoBonificado.ControlEnlazado = Nothing
        Me.uxfndCursoAlumnoBonificado.DataTable = Nothing
        Me.uxfndCursoAlumnoBonificado.Estilo = Recursos.LabelBase.EstiloControl.Multilinea
        Me.uxfndCursoAlumnoBonificado.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Arriba
        Me.uxfndCursoAlumnoBonificado.Habilitado = True
        Me.uxfndCursoAlumnoBonificado.IgnorarAcentos = False
        Me.uxfndCursoAlumnoBonificado.Label.AutoSize = True
        Me.uxfndCursoAlumnoBonificado.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndCursoAlumnoBonificado.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndCursoAlumnoBonificado.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndCursoAlumnoBonificado.Label.Name = "uxlblEtiqueta"
        Me.uxfndCursoAlumnoBonificado.Label.Size = New System.Drawing.Size(125, 13)
        Me.uxfndCursoAlumnoBonificado.Label.TabIndex = 0
        Me.uxfndCursoAlumnoBonificado.Label.Text = "Curso Bonificado Alumno"
        Me.uxfndCursoAlumnoBonificado.Location = New System.Drawing.Point(15, 17)
        Me.uxfndCursoAlumnoBonificado.MargenPanelControles = 0
        Me.uxfndCursoAlumnoBonificado.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndCursoAlumnoBonificado.MiembroFiltrar = Nothing
        Me.uxfndCursoAlumnoBonificado.MiembroMostrar = "Descripcion"
        Me.uxfndCursoAlumnoBonificado.MiembroValor = "IdCursoAlumno"
        Me.uxfndCursoAlumnoBonificado.MiembroValorSecundario = Nothing
        Me.uxfndCursoAlumnoBonificado.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndCursoAlumnoBonificado.Name = "uxfndCursoAlumnoBonificado"
        Me.uxfndCursoAlumnoBonificado.NombreCampo = "IdCursoAlumnoBonificado"
        Me.uxfndCursoAlumnoBonificado.NombreCampoMostrar = "CursoAlumnoBonificado"
        Me.uxfndCursoAlumnoBonificado.NombreParametro = "@IdCursoAlumnoBonificado"
        Me.uxfndCursoAlumnoBonificado.NombreParametroFiltrado = "@Descripcion"
        Me.uxfndCursoAlumnoBonificado.ProcSelect = "up_fe_CursosAlumnos_Select_Bonos"
        Me.uxfndCursoAlumnoBonificado.Size = New System.Drawing.Size(415, 41)
        Me.uxfndCursoAlumnoBonificado.TabIndex = 0
        Me.uxfndCursoAlumnoBonificado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndCursoAlumnoBonificado.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxErrorProviderSugerencias
        '
        Me.uxErrorProviderSugerencias.BlinkRate = 200
        Me.uxErrorProviderSugerencias.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.uxErrorProviderSugerencias.ContainerControl = Me
        '
        'GestionBonosModiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonGuardar = Me.uxbtnGuardar
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(907, 605)
        Me.Controls.Add(Me.uxgbxCursoBonificado)
        Me.Controls.Add(Me.uxgbx)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InformacionInformes.CampoEmail = Nothing
        Me.InformacionInformes.CampoIdentificador = Nothing
        Me.InformacionInformes.FiltroComboSociedad = Nothing
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "GestionBonosModiForm"
        Me.NombreId = "@IdBono"
        Me.NombreIdRegistro = "IdBono"
        Me.ProcDelete = "up_fe_Bonos_Delete"
        Me.ProcInsert = "up_fe_Bonos_Insert"
        Me.ProcSelect = "up_fe_Bonos_Select"
        Me.ProcUpdate = "up_fe_Bonos_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Ticket16"
        Me.Text = "Añadir / modificar bonos"
        ToolTipRow1.Control = Me.uxbtnGuardar
        ToolTipRow1.Texto = "Guarda los cambios realizados."
        ToolTipRow2.Control = Me.uxbtnSalir
        ToolTipRow2.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.ToolTipColeccion.Add(ToolTipRow2)
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbx.ResumeLayout(False)
        Me.uxgbxCliente.ResumeLayout(False)
        Me.uxgbxCliente.PerformLayout()
        Me.uxgbxCursoRegalo.ResumeLayout(False)
        Me.uxgbxCursoRegalo.PerformLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbxCursoBonificado.ResumeLayout(False)
        Me.uxgbxDatosCursoBonificado.ResumeLayout(False)
        Me.uxgbxDatosCursoBonificado.PerformLayout()
        CType(Me.uxErrorProviderSugerencias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxgbx As System.Windows.Forms.GroupBox
    Friend WithEvents uxgbxCursoBonificado As System.Windows.Forms.GroupBox
    Friend WithEvents uxnudAnualidad As Recursos.LabelNumeric
    Friend WithEvents uxfndCursoAlumnoRegalo As Recursos.LabelBuscar
    Friend WithEvents uxfndAccionFormativa As Recursos.LabelBuscar
    Friend WithEvents uxtxtCodigoBono As Recursos.LabelText
    Friend WithEvents uxtxtObservaciones As Recursos.LabelText
    Friend WithEvents uxfndCliente As Recursos.LabelBuscar
    Friend WithEvents uxpckFechaCaducidad As Recursos.LabelDate
    Friend WithEvents uxpckFechaEmision As Recursos.LabelDate
    Friend WithEvents uxpckFechaEnvioEmail As Recursos.LabelDate
    Friend WithEvents uxcmbEstado As Recursos.LabelCombo
    Friend WithEvents uxgbxCliente As System.Windows.Forms.GroupBox
    Friend WithEvents uxlblEmailCliente As System.Windows.Forms.Label
    Friend WithEvents uxlblTelefonoCliente As System.Windows.Forms.Label
    Friend WithEvents uxlblPoblacionCliente As System.Windows.Forms.Label
    Friend WithEvents uxlblCPCliente As System.Windows.Forms.Label
    Friend WithEvents uxlblDireccionCliente As System.Windows.Forms.Label
    Friend WithEvents uxlblRazonSocialCliente As System.Windows.Forms.Label
    Friend WithEvents uxgbxCursoRegalo As System.Windows.Forms.GroupBox
    Friend WithEvents uxlblFechaFinCursoRegalo As System.Windows.Forms.Label
    Friend WithEvents uxlblFechaInicioCursoRegalo As System.Windows.Forms.Label
    Friend WithEvents uxlblAccionFormativaCursoRegalo As System.Windows.Forms.Label
    Friend WithEvents uxlblAñoCursoRegalo As System.Windows.Forms.Label
    Friend WithEvents uxlblCodigoCursoRegalo As System.Windows.Forms.Label
    Friend WithEvents uxErrorProviderSugerencias As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxgbxDatosCursoBonificado As System.Windows.Forms.GroupBox
    Friend WithEvents uxlblFechaFinCursoBonificado As System.Windows.Forms.Label
    Friend WithEvents uxlblFechaInicioCursoBonificado As System.Windows.Forms.Label
    Friend WithEvents uxlblAccionFormativaCursoBonificado As System.Windows.Forms.Label
    Friend WithEvents uxlblAñoCursoBonificado As System.Windows.Forms.Label
    Friend WithEvents uxlblCodigoCursoBonificado As System.Windows.Forms.Label
    Friend WithEvents uxfndCursoAlumnoBonificado As Recursos.LabelBuscar
    Friend WithEvents uxbtnAmpliarObservaciones As Recursos.BotonAmpliarTexto

End Class
