Imports Recursos.Comun
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CursosDocentesModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.components = New System.ComponentModel.Container
        Dim CustomTableRow1 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow2 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow3 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CursosDocentesModiForm))
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxGroupBox = New System.Windows.Forms.GroupBox()
        Me.uxlstTipoModalidad = New Recursos.LabelList()
        Me.uxtxtObservaciones = New Recursos.LabelText()
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente = New System.Windows.Forms.GroupBox()
        Me.uxtxtCccEntidadClienteNumeroCuenta = New System.Windows.Forms.TextBox()
        Me.uxlblCccEntidadClienteNumeroCuenta = New System.Windows.Forms.Label()
        Me.uxtxtCccEntidadClienteDigitosControl = New System.Windows.Forms.TextBox()
        Me.uxlblCccEntidadClienteDigitosControl = New System.Windows.Forms.Label()
        Me.uxtxtCccEntidadClienteOficina = New System.Windows.Forms.TextBox()
        Me.uxlblCccEntidadClienteOficina = New System.Windows.Forms.Label()
        Me.uxtxtCccEntidadClienteEntidad = New System.Windows.Forms.TextBox()
        Me.uxlblCccEntidadClienteEntidad = New System.Windows.Forms.Label()
        Me.uxNumericUpDownHorasDocente = New System.Windows.Forms.NumericUpDown()
        Me.uxcmbTipoDocumento = New Recursos.ComboBoxI()
        Me.uxlblMovil = New System.Windows.Forms.Label()
        Me.uxlbTipoDocumento = New System.Windows.Forms.Label()
        Me.uxtxtDocumento = New System.Windows.Forms.TextBox()
        Me.uxlblNif = New System.Windows.Forms.Label()
        Me.uxtxtMovil = New System.Windows.Forms.TextBox()
        Me.uxpckFechaNacimiento = New System.Windows.Forms.DateTimePicker()
        Me.uxlblHorasCurso = New System.Windows.Forms.Label()
        Me.uxtxtHorasCurso = New System.Windows.Forms.TextBox()
        Me.uxtxtTelefono = New System.Windows.Forms.TextBox()
        Me.uxlblHorasDocente = New System.Windows.Forms.Label()
        Me.uxlblTelefono = New System.Windows.Forms.Label()
        Me.uxlblEmail = New System.Windows.Forms.Label()
        Me.uxtxtEmail = New System.Windows.Forms.TextBox()
        Me.uxlblTipoLaboral = New System.Windows.Forms.Label()
        Me.uxcmbTipoLaboral = New System.Windows.Forms.ComboBox()
        Me.uxlblFechaFin = New System.Windows.Forms.Label()
        Me.uxpckFechaFin = New System.Windows.Forms.DateTimePicker()
        Me.uxlblFechaInicio = New System.Windows.Forms.Label()
        Me.uxpckFechaInicio = New System.Windows.Forms.DateTimePicker()
        Me.uxlblTipoContrato = New System.Windows.Forms.Label()
        Me.uxcmbTipoContrato = New System.Windows.Forms.ComboBox()
        Me.uxlblPais = New System.Windows.Forms.Label()
        Me.uxcmbPais = New System.Windows.Forms.ComboBox()
        Me.uxlblProvincia = New System.Windows.Forms.Label()
        Me.uxcmbProvincia = New System.Windows.Forms.ComboBox()
        Me.uxlblPoblacion = New System.Windows.Forms.Label()
        Me.uxtxtPoblacion = New System.Windows.Forms.TextBox()
        Me.uxlblCp = New System.Windows.Forms.Label()
        Me.uxtxtCp = New System.Windows.Forms.TextBox()
        Me.uxlblDireccion = New System.Windows.Forms.Label()
        Me.uxtxtDireccion = New System.Windows.Forms.TextBox()
        Me.uxlblNuss = New System.Windows.Forms.Label()
        Me.uxtxtNuss = New System.Windows.Forms.TextBox()
        Me.uxlblFechaNacimiento = New System.Windows.Forms.Label()
        Me.uxlblApellido2 = New System.Windows.Forms.Label()
        Me.uxtxtApellido2 = New System.Windows.Forms.TextBox()
        Me.uxlblApellido1 = New System.Windows.Forms.Label()
        Me.uxtxtApellido1 = New System.Windows.Forms.TextBox()
        Me.uxlblNombre = New System.Windows.Forms.Label()
        Me.uxtxtNombre = New System.Windows.Forms.TextBox()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxErrorProviderSugerencias = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxGroupBox.SuspendLayout()
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente.SuspendLayout()
        CType(Me.uxNumericUpDownHorasDocente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxErrorProviderSugerencias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxbtnGuardar.Location = New System.Drawing.Point(508, 504)
        Me.uxbtnGuardar.Name = "uxbtnGuardar"
        Me.uxbtnGuardar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnGuardar.TabIndex = 1
        Me.uxbtnGuardar.Tag = "Guardar"
        Me.uxbtnGuardar.Text = "Guardar"
        Me.uxbtnGuardar.UseVisualStyleBackColor = True
        '
        'uxbtnSalir
        '
        Me.uxbtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxbtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxbtnSalir.Location = New System.Drawing.Point(574, 504)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxGroupBox
        '
        Me.uxGroupBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxGroupBox.Controls.Add(Me.uxlstTipoModalidad)
        Me.uxGroupBox.Controls.Add(Me.uxtxtObservaciones)
        Me.uxGroupBox.Controls.Add(Me.uxGroupBoxDatosCuentaBancariaEntidadCliente)
        Me.uxGroupBox.Controls.Add(Me.uxNumericUpDownHorasDocente)
        Me.uxGroupBox.Controls.Add(Me.uxcmbTipoDocumento)
        Me.uxGroupBox.Controls.Add(Me.uxlblMovil)
        Me.uxGroupBox.Controls.Add(Me.uxlbTipoDocumento)
        Me.uxGroupBox.Controls.Add(Me.uxtxtDocumento)
        Me.uxGroupBox.Controls.Add(Me.uxlblNif)
        Me.uxGroupBox.Controls.Add(Me.uxtxtMovil)
        Me.uxGroupBox.Controls.Add(Me.uxpckFechaNacimiento)
        Me.uxGroupBox.Controls.Add(Me.uxlblHorasCurso)
        Me.uxGroupBox.Controls.Add(Me.uxtxtHorasCurso)
        Me.uxGroupBox.Controls.Add(Me.uxtxtTelefono)
        Me.uxGroupBox.Controls.Add(Me.uxlblHorasDocente)
        Me.uxGroupBox.Controls.Add(Me.uxlblTelefono)
        Me.uxGroupBox.Controls.Add(Me.uxlblEmail)
        Me.uxGroupBox.Controls.Add(Me.uxtxtEmail)
        Me.uxGroupBox.Controls.Add(Me.uxlblTipoLaboral)
        Me.uxGroupBox.Controls.Add(Me.uxcmbTipoLaboral)
        Me.uxGroupBox.Controls.Add(Me.uxlblFechaFin)
        Me.uxGroupBox.Controls.Add(Me.uxpckFechaFin)
        Me.uxGroupBox.Controls.Add(Me.uxlblFechaInicio)
        Me.uxGroupBox.Controls.Add(Me.uxpckFechaInicio)
        Me.uxGroupBox.Controls.Add(Me.uxlblTipoContrato)
        Me.uxGroupBox.Controls.Add(Me.uxcmbTipoContrato)
        Me.uxGroupBox.Controls.Add(Me.uxlblPais)
        Me.uxGroupBox.Controls.Add(Me.uxcmbPais)
        Me.uxGroupBox.Controls.Add(Me.uxlblProvincia)
        Me.uxGroupBox.Controls.Add(Me.uxcmbProvincia)
        Me.uxGroupBox.Controls.Add(Me.uxlblPoblacion)
        Me.uxGroupBox.Controls.Add(Me.uxtxtPoblacion)
        Me.uxGroupBox.Controls.Add(Me.uxlblCp)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCp)
        Me.uxGroupBox.Controls.Add(Me.uxlblDireccion)
        Me.uxGroupBox.Controls.Add(Me.uxtxtDireccion)
        Me.uxGroupBox.Controls.Add(Me.uxlblNuss)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNuss)
        Me.uxGroupBox.Controls.Add(Me.uxlblFechaNacimiento)
        Me.uxGroupBox.Controls.Add(Me.uxlblApellido2)
        Me.uxGroupBox.Controls.Add(Me.uxtxtApellido2)
        Me.uxGroupBox.Controls.Add(Me.uxlblApellido1)
        Me.uxGroupBox.Controls.Add(Me.uxtxtApellido1)
        Me.uxGroupBox.Controls.Add(Me.uxlblNombre)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNombre)
        Me.uxGroupBox.Location = New System.Drawing.Point(9, 3)
        Me.uxGroupBox.Name = "uxGroupBox"
        Me.uxGroupBox.Size = New System.Drawing.Size(625, 495)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Datos del docente"
        '
        'uxlstTipoModalidad
        '
        Me.uxlstTipoModalidad.AutoCargarDatos = True
        Me.uxlstTipoModalidad.BackColor = System.Drawing.Color.Transparent
        Me.uxlstTipoModalidad.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxlstTipoModalidad.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxlstTipoModalidad.Label.AutoSize = True
        Me.uxlstTipoModalidad.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxlstTipoModalidad.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxlstTipoModalidad.Label.Name = "uxlblEtiqueta"
        Me.uxlstTipoModalidad.Label.Size = New System.Drawing.Size(78, 13)
        Me.uxlstTipoModalidad.Label.TabIndex = 0
        Me.uxlstTipoModalidad.Label.Text = "Tipo modalidad"
        Me.uxlstTipoModalidad.Location = New System.Drawing.Point(329, 251)
        Me.uxlstTipoModalidad.MargenPanelControles = -25
        Me.uxlstTipoModalidad.Margin = New System.Windows.Forms.Padding(0)
        Me.uxlstTipoModalidad.MiembroMostrar = "Nombre"
        Me.uxlstTipoModalidad.MiembroValor = "IdTipo"
        Me.uxlstTipoModalidad.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxlstTipoModalidad.Name = "uxlstTipoModalidad"
        Me.uxlstTipoModalidad.NombreCampo = Nothing
        Me.uxlstTipoModalidad.NombreParametro = Nothing
        Me.uxlstTipoModalidad.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "@IdTipoDefinicion", System.Data.DataRowVersion.Current, "4"))
        Me.uxlstTipoModalidad.ProcSelect = "up_fe_Tipos_Select"
        Me.uxlstTipoModalidad.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxlstTipoModalidad.Size = New System.Drawing.Size(282, 71)
        Me.uxlstTipoModalidad.TabIndex = 42
        '
        'uxtxtObservaciones
        '
        Me.uxtxtObservaciones.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtObservaciones.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtObservaciones.Estilo = Recursos.LabelBase.EstiloControl.Multiline
        Me.uxtxtObservaciones.Formato = Nothing
        Me.uxtxtObservaciones.Label.AutoSize = True
        Me.uxtxtObservaciones.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtObservaciones.Label.Name = "uxlblEtiqueta"
        Me.uxtxtObservaciones.Label.Size = New System.Drawing.Size(78, 13)
        Me.uxtxtObservaciones.Label.TabIndex = 0
        Me.uxtxtObservaciones.Label.Text = "Observaciones"
        Me.uxtxtObservaciones.Location = New System.Drawing.Point(16, 416)
        Me.uxtxtObservaciones.MargenPanelControles = 0
        Me.uxtxtObservaciones.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtObservaciones.MaxLength = 2000
        Me.uxtxtObservaciones.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtObservaciones.Multiline = True
        Me.uxtxtObservaciones.Name = "uxtxtObservaciones"
        Me.uxtxtObservaciones.NombreCampo = Nothing
        Me.uxtxtObservaciones.NombreParametro = Nothing
        Me.uxtxtObservaciones.Size = New System.Drawing.Size(595, 67)
        Me.uxtxtObservaciones.TabIndex = 44
        Me.uxtxtObservaciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtObservaciones.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Ninguno
        '
        'uxGroupBoxDatosCuentaBancariaEntidadCliente
        '
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente.Controls.Add(Me.uxtxtCccEntidadClienteNumeroCuenta)
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente.Controls.Add(Me.uxlblCccEntidadClienteNumeroCuenta)
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente.Controls.Add(Me.uxtxtCccEntidadClienteDigitosControl)
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente.Controls.Add(Me.uxlblCccEntidadClienteDigitosControl)
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente.Controls.Add(Me.uxtxtCccEntidadClienteOficina)
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente.Controls.Add(Me.uxlblCccEntidadClienteOficina)
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente.Controls.Add(Me.uxtxtCccEntidadClienteEntidad)
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente.Controls.Add(Me.uxlblCccEntidadClienteEntidad)
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente.Location = New System.Drawing.Point(16, 333)
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente.Name = "uxGroupBoxDatosCuentaBancariaEntidadCliente"
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente.Size = New System.Drawing.Size(506, 80)
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente.TabIndex = 43
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente.TabStop = False
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente.Text = "Datos de la cuenta bancaria"
        '
        'uxtxtCccEntidadClienteNumeroCuenta
        '
        Me.uxtxtCccEntidadClienteNumeroCuenta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtCccEntidadClienteNumeroCuenta.Location = New System.Drawing.Point(195, 44)
        Me.uxtxtCccEntidadClienteNumeroCuenta.MaxLength = 10
        Me.uxtxtCccEntidadClienteNumeroCuenta.Name = "uxtxtCccEntidadClienteNumeroCuenta"
        Me.uxtxtCccEntidadClienteNumeroCuenta.Size = New System.Drawing.Size(286, 21)
        Me.uxtxtCccEntidadClienteNumeroCuenta.TabIndex = 7
        '
        'uxlblCccEntidadClienteNumeroCuenta
        '
        Me.uxlblCccEntidadClienteNumeroCuenta.AutoSize = True
        Me.uxlblCccEntidadClienteNumeroCuenta.Location = New System.Drawing.Point(192, 28)
        Me.uxlblCccEntidadClienteNumeroCuenta.Name = "uxlblCccEntidadClienteNumeroCuenta"
        Me.uxlblCccEntidadClienteNumeroCuenta.Size = New System.Drawing.Size(95, 13)
        Me.uxlblCccEntidadClienteNumeroCuenta.TabIndex = 6
        Me.uxlblCccEntidadClienteNumeroCuenta.Text = "Número de cuenta"
        '
        'uxtxtCccEntidadClienteDigitosControl
        '
        Me.uxtxtCccEntidadClienteDigitosControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtCccEntidadClienteDigitosControl.Location = New System.Drawing.Point(139, 44)
        Me.uxtxtCccEntidadClienteDigitosControl.MaxLength = 2
        Me.uxtxtCccEntidadClienteDigitosControl.Name = "uxtxtCccEntidadClienteDigitosControl"
        Me.uxtxtCccEntidadClienteDigitosControl.Size = New System.Drawing.Size(48, 21)
        Me.uxtxtCccEntidadClienteDigitosControl.TabIndex = 5
        '
        'uxlblCccEntidadClienteDigitosControl
        '
        Me.uxlblCccEntidadClienteDigitosControl.AutoSize = True
        Me.uxlblCccEntidadClienteDigitosControl.Location = New System.Drawing.Point(136, 28)
        Me.uxlblCccEntidadClienteDigitosControl.Name = "uxlblCccEntidadClienteDigitosControl"
        Me.uxlblCccEntidadClienteDigitosControl.Size = New System.Drawing.Size(32, 13)
        Me.uxlblCccEntidadClienteDigitosControl.TabIndex = 4
        Me.uxlblCccEntidadClienteDigitosControl.Text = "D. C."
        '
        'uxtxtCccEntidadClienteOficina
        '
        Me.uxtxtCccEntidadClienteOficina.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtCccEntidadClienteOficina.Location = New System.Drawing.Point(76, 44)
        Me.uxtxtCccEntidadClienteOficina.MaxLength = 4
        Me.uxtxtCccEntidadClienteOficina.Name = "uxtxtCccEntidadClienteOficina"
        Me.uxtxtCccEntidadClienteOficina.Size = New System.Drawing.Size(56, 21)
        Me.uxtxtCccEntidadClienteOficina.TabIndex = 3
        '
        'uxlblCccEntidadClienteOficina
        '
        Me.uxlblCccEntidadClienteOficina.AutoSize = True
        Me.uxlblCccEntidadClienteOficina.Location = New System.Drawing.Point(73, 28)
        Me.uxlblCccEntidadClienteOficina.Name = "uxlblCccEntidadClienteOficina"
        Me.uxlblCccEntidadClienteOficina.Size = New System.Drawing.Size(40, 13)
        Me.uxlblCccEntidadClienteOficina.TabIndex = 2
        Me.uxlblCccEntidadClienteOficina.Text = "Oficina"
        '
        'uxtxtCccEntidadClienteEntidad
        '
        Me.uxtxtCccEntidadClienteEntidad.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtCccEntidadClienteEntidad.Location = New System.Drawing.Point(16, 44)
        Me.uxtxtCccEntidadClienteEntidad.MaxLength = 4
        Me.uxtxtCccEntidadClienteEntidad.Name = "uxtxtCccEntidadClienteEntidad"
        Me.uxtxtCccEntidadClienteEntidad.Size = New System.Drawing.Size(56, 21)
        Me.uxtxtCccEntidadClienteEntidad.TabIndex = 1
        '
        'uxlblCccEntidadClienteEntidad
        '
        Me.uxlblCccEntidadClienteEntidad.AutoSize = True
        Me.uxlblCccEntidadClienteEntidad.Location = New System.Drawing.Point(13, 28)
        Me.uxlblCccEntidadClienteEntidad.Name = "uxlblCccEntidadClienteEntidad"
        Me.uxlblCccEntidadClienteEntidad.Size = New System.Drawing.Size(43, 13)
        Me.uxlblCccEntidadClienteEntidad.TabIndex = 0
        Me.uxlblCccEntidadClienteEntidad.Text = "Entidad"
        '
        'uxNumericUpDownHorasDocente
        '
        Me.uxNumericUpDownHorasDocente.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxNumericUpDownHorasDocente.Location = New System.Drawing.Point(416, 177)
        Me.uxNumericUpDownHorasDocente.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.uxNumericUpDownHorasDocente.Name = "uxNumericUpDownHorasDocente"
        Me.uxNumericUpDownHorasDocente.Size = New System.Drawing.Size(195, 21)
        Me.uxNumericUpDownHorasDocente.TabIndex = 37
        Me.uxNumericUpDownHorasDocente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxcmbTipoDocumento
        '
        Me.uxcmbTipoDocumento.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxcmbTipoDocumento.ColorFoco = System.Drawing.Color.LightCyan
        CustomTableRow1.Nombre = "NIF"
        CustomTableRow1.Valor = 0
        CustomTableRow2.Nombre = "Pasaporte"
        CustomTableRow2.Valor = 1
        CustomTableRow3.Nombre = "Tarjeta de Residencia"
        CustomTableRow3.Valor = 2
        Me.uxcmbTipoDocumento.CustomTable.Add(CustomTableRow1)
        Me.uxcmbTipoDocumento.CustomTable.Add(CustomTableRow2)
        Me.uxcmbTipoDocumento.CustomTable.Add(CustomTableRow3)
        Me.uxcmbTipoDocumento.DisplayMember = "Nombre"
        Me.uxcmbTipoDocumento.Enabled = False
        Me.uxcmbTipoDocumento.FormattingEnabled = True
        Me.uxcmbTipoDocumento.Location = New System.Drawing.Point(117, 26)
        Me.uxcmbTipoDocumento.MiembroMostrar = Nothing
        Me.uxcmbTipoDocumento.MiembroValor = Nothing
        Me.uxcmbTipoDocumento.Name = "uxcmbTipoDocumento"
        Me.uxcmbTipoDocumento.ProcSelect = Nothing
        Me.uxcmbTipoDocumento.Size = New System.Drawing.Size(88, 21)
        Me.uxcmbTipoDocumento.TabIndex = 1
        Me.uxcmbTipoDocumento.UsarCustomTable = True
        Me.uxcmbTipoDocumento.ValueMember = "Valor"
        '
        'uxlblMovil
        '
        Me.uxlblMovil.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblMovil.AutoSize = True
        Me.uxlblMovil.Location = New System.Drawing.Point(329, 54)
        Me.uxlblMovil.Name = "uxlblMovil"
        Me.uxlblMovil.Size = New System.Drawing.Size(31, 13)
        Me.uxlblMovil.TabIndex = 26
        Me.uxlblMovil.Text = "Móvil"
        '
        'uxlbTipoDocumento
        '
        Me.uxlbTipoDocumento.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlbTipoDocumento.AutoSize = True
        Me.uxlbTipoDocumento.Location = New System.Drawing.Point(13, 29)
        Me.uxlbTipoDocumento.Name = "uxlbTipoDocumento"
        Me.uxlbTipoDocumento.Size = New System.Drawing.Size(98, 13)
        Me.uxlbTipoDocumento.TabIndex = 0
        Me.uxlbTipoDocumento.Text = "Tipo de documento"
        '
        'uxtxtDocumento
        '
        Me.uxtxtDocumento.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxtxtDocumento.Enabled = False
        Me.uxtxtDocumento.Location = New System.Drawing.Point(117, 51)
        Me.uxtxtDocumento.Name = "uxtxtDocumento"
        Me.uxtxtDocumento.Size = New System.Drawing.Size(195, 21)
        Me.uxtxtDocumento.TabIndex = 3
        '
        'uxlblNif
        '
        Me.uxlblNif.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblNif.AutoSize = True
        Me.uxlblNif.Location = New System.Drawing.Point(13, 54)
        Me.uxlblNif.Name = "uxlblNif"
        Me.uxlblNif.Size = New System.Drawing.Size(61, 13)
        Me.uxlblNif.TabIndex = 2
        Me.uxlblNif.Text = "Documento"
        '
        'uxtxtMovil
        '
        Me.uxtxtMovil.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxtxtMovil.Location = New System.Drawing.Point(416, 51)
        Me.uxtxtMovil.Name = "uxtxtMovil"
        Me.uxtxtMovil.Size = New System.Drawing.Size(195, 21)
        Me.uxtxtMovil.TabIndex = 27
        '
        'uxpckFechaNacimiento
        '
        Me.uxpckFechaNacimiento.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxpckFechaNacimiento.Enabled = False
        Me.uxpckFechaNacimiento.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaNacimiento.Location = New System.Drawing.Point(117, 151)
        Me.uxpckFechaNacimiento.Name = "uxpckFechaNacimiento"
        Me.uxpckFechaNacimiento.Size = New System.Drawing.Size(82, 21)
        Me.uxpckFechaNacimiento.TabIndex = 11
        Me.uxpckFechaNacimiento.Value = New Date(2008, 7, 4, 0, 0, 0, 0)
        '
        'uxlblHorasCurso
        '
        Me.uxlblHorasCurso.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblHorasCurso.AutoSize = True
        Me.uxlblHorasCurso.Location = New System.Drawing.Point(329, 204)
        Me.uxlblHorasCurso.Name = "uxlblHorasCurso"
        Me.uxlblHorasCurso.Size = New System.Drawing.Size(64, 13)
        Me.uxlblHorasCurso.TabIndex = 38
        Me.uxlblHorasCurso.Text = "Horas curso"
        '
        'uxtxtHorasCurso
        '
        Me.uxtxtHorasCurso.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxtxtHorasCurso.Location = New System.Drawing.Point(416, 201)
        Me.uxtxtHorasCurso.Name = "uxtxtHorasCurso"
        Me.uxtxtHorasCurso.Size = New System.Drawing.Size(195, 21)
        Me.uxtxtHorasCurso.TabIndex = 39
        Me.uxtxtHorasCurso.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxtxtTelefono
        '
        Me.uxtxtTelefono.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxtxtTelefono.Location = New System.Drawing.Point(416, 26)
        Me.uxtxtTelefono.Name = "uxtxtTelefono"
        Me.uxtxtTelefono.Size = New System.Drawing.Size(195, 21)
        Me.uxtxtTelefono.TabIndex = 25
        '
        'uxlblHorasDocente
        '
        Me.uxlblHorasDocente.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblHorasDocente.AutoSize = True
        Me.uxlblHorasDocente.Location = New System.Drawing.Point(329, 179)
        Me.uxlblHorasDocente.Name = "uxlblHorasDocente"
        Me.uxlblHorasDocente.Size = New System.Drawing.Size(77, 13)
        Me.uxlblHorasDocente.TabIndex = 36
        Me.uxlblHorasDocente.Text = "Horas docente"
        '
        'uxlblTelefono
        '
        Me.uxlblTelefono.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblTelefono.AutoSize = True
        Me.uxlblTelefono.Location = New System.Drawing.Point(329, 29)
        Me.uxlblTelefono.Name = "uxlblTelefono"
        Me.uxlblTelefono.Size = New System.Drawing.Size(49, 13)
        Me.uxlblTelefono.TabIndex = 24
        Me.uxlblTelefono.Text = "Teléfono"
        '
        'uxlblEmail
        '
        Me.uxlblEmail.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblEmail.AutoSize = True
        Me.uxlblEmail.Location = New System.Drawing.Point(329, 79)
        Me.uxlblEmail.Name = "uxlblEmail"
        Me.uxlblEmail.Size = New System.Drawing.Size(35, 13)
        Me.uxlblEmail.TabIndex = 28
        Me.uxlblEmail.Text = "E-mail"
        '
        'uxtxtEmail
        '
        Me.uxtxtEmail.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxtxtEmail.Location = New System.Drawing.Point(416, 76)
        Me.uxtxtEmail.Name = "uxtxtEmail"
        Me.uxtxtEmail.Size = New System.Drawing.Size(195, 21)
        Me.uxtxtEmail.TabIndex = 29
        '
        'uxlblTipoLaboral
        '
        Me.uxlblTipoLaboral.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblTipoLaboral.AutoSize = True
        Me.uxlblTipoLaboral.Location = New System.Drawing.Point(329, 229)
        Me.uxlblTipoLaboral.Name = "uxlblTipoLaboral"
        Me.uxlblTipoLaboral.Size = New System.Drawing.Size(62, 13)
        Me.uxlblTipoLaboral.TabIndex = 40
        Me.uxlblTipoLaboral.Text = "Tipo laboral"
        Me.uxlblTipoLaboral.Visible = False
        '
        'uxcmbTipoLaboral
        '
        Me.uxcmbTipoLaboral.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxcmbTipoLaboral.FormattingEnabled = True
        Me.uxcmbTipoLaboral.Location = New System.Drawing.Point(416, 226)
        Me.uxcmbTipoLaboral.Name = "uxcmbTipoLaboral"
        Me.uxcmbTipoLaboral.Size = New System.Drawing.Size(195, 21)
        Me.uxcmbTipoLaboral.TabIndex = 41
        Me.uxcmbTipoLaboral.Visible = False
        '
        'uxlblFechaFin
        '
        Me.uxlblFechaFin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblFechaFin.AutoSize = True
        Me.uxlblFechaFin.Location = New System.Drawing.Point(329, 155)
        Me.uxlblFechaFin.Name = "uxlblFechaFin"
        Me.uxlblFechaFin.Size = New System.Drawing.Size(51, 13)
        Me.uxlblFechaFin.TabIndex = 34
        Me.uxlblFechaFin.Text = "Fecha fin"
        '
        'uxpckFechaFin
        '
        Me.uxpckFechaFin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxpckFechaFin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaFin.Location = New System.Drawing.Point(416, 151)
        Me.uxpckFechaFin.Name = "uxpckFechaFin"
        Me.uxpckFechaFin.Size = New System.Drawing.Size(82, 21)
        Me.uxpckFechaFin.TabIndex = 35
        Me.uxpckFechaFin.Value = New Date(2008, 7, 4, 0, 0, 0, 0)
        '
        'uxlblFechaInicio
        '
        Me.uxlblFechaInicio.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblFechaInicio.AutoSize = True
        Me.uxlblFechaInicio.Location = New System.Drawing.Point(329, 129)
        Me.uxlblFechaInicio.Name = "uxlblFechaInicio"
        Me.uxlblFechaInicio.Size = New System.Drawing.Size(62, 13)
        Me.uxlblFechaInicio.TabIndex = 32
        Me.uxlblFechaInicio.Text = "Fecha inicio"
        '
        'uxpckFechaInicio
        '
        Me.uxpckFechaInicio.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxpckFechaInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaInicio.Location = New System.Drawing.Point(416, 125)
        Me.uxpckFechaInicio.Name = "uxpckFechaInicio"
        Me.uxpckFechaInicio.Size = New System.Drawing.Size(81, 21)
        Me.uxpckFechaInicio.TabIndex = 33
        Me.uxpckFechaInicio.Value = New Date(2008, 7, 4, 0, 0, 0, 0)
        '
        'uxlblTipoContrato
        '
        Me.uxlblTipoContrato.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblTipoContrato.AutoSize = True
        Me.uxlblTipoContrato.Location = New System.Drawing.Point(329, 104)
        Me.uxlblTipoContrato.Name = "uxlblTipoContrato"
        Me.uxlblTipoContrato.Size = New System.Drawing.Size(71, 13)
        Me.uxlblTipoContrato.TabIndex = 30
        Me.uxlblTipoContrato.Text = "Tipo contrato"
        '
        'uxcmbTipoContrato
        '
        Me.uxcmbTipoContrato.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxcmbTipoContrato.FormattingEnabled = True
        Me.uxcmbTipoContrato.Location = New System.Drawing.Point(416, 101)
        Me.uxcmbTipoContrato.Name = "uxcmbTipoContrato"
        Me.uxcmbTipoContrato.Size = New System.Drawing.Size(195, 21)
        Me.uxcmbTipoContrato.TabIndex = 31
        '
        'uxlblPais
        '
        Me.uxlblPais.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblPais.AutoSize = True
        Me.uxlblPais.Location = New System.Drawing.Point(13, 229)
        Me.uxlblPais.Name = "uxlblPais"
        Me.uxlblPais.Size = New System.Drawing.Size(26, 13)
        Me.uxlblPais.TabIndex = 16
        Me.uxlblPais.Text = "País"
        '
        'uxcmbPais
        '
        Me.uxcmbPais.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxcmbPais.FormattingEnabled = True
        Me.uxcmbPais.Location = New System.Drawing.Point(117, 226)
        Me.uxcmbPais.Name = "uxcmbPais"
        Me.uxcmbPais.Size = New System.Drawing.Size(195, 21)
        Me.uxcmbPais.TabIndex = 17
        '
        'uxlblProvincia
        '
        Me.uxlblProvincia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblProvincia.AutoSize = True
        Me.uxlblProvincia.Location = New System.Drawing.Point(13, 254)
        Me.uxlblProvincia.Name = "uxlblProvincia"
        Me.uxlblProvincia.Size = New System.Drawing.Size(50, 13)
        Me.uxlblProvincia.TabIndex = 18
        Me.uxlblProvincia.Text = "Provincia"
        '
        'uxcmbProvincia
        '
        Me.uxcmbProvincia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxcmbProvincia.FormattingEnabled = True
        Me.uxcmbProvincia.Location = New System.Drawing.Point(117, 251)
        Me.uxcmbProvincia.Name = "uxcmbProvincia"
        Me.uxcmbProvincia.Size = New System.Drawing.Size(195, 21)
        Me.uxcmbProvincia.TabIndex = 19
        '
        'uxlblPoblacion
        '
        Me.uxlblPoblacion.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblPoblacion.AutoSize = True
        Me.uxlblPoblacion.Location = New System.Drawing.Point(13, 306)
        Me.uxlblPoblacion.Name = "uxlblPoblacion"
        Me.uxlblPoblacion.Size = New System.Drawing.Size(52, 13)
        Me.uxlblPoblacion.TabIndex = 22
        Me.uxlblPoblacion.Text = "Población"
        '
        'uxtxtPoblacion
        '
        Me.uxtxtPoblacion.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxtxtPoblacion.Location = New System.Drawing.Point(117, 301)
        Me.uxtxtPoblacion.Name = "uxtxtPoblacion"
        Me.uxtxtPoblacion.Size = New System.Drawing.Size(195, 21)
        Me.uxtxtPoblacion.TabIndex = 23
        '
        'uxlblCp
        '
        Me.uxlblCp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblCp.AutoSize = True
        Me.uxlblCp.Location = New System.Drawing.Point(13, 204)
        Me.uxlblCp.Name = "uxlblCp"
        Me.uxlblCp.Size = New System.Drawing.Size(20, 13)
        Me.uxlblCp.TabIndex = 14
        Me.uxlblCp.Text = "CP"
        '
        'uxtxtCp
        '
        Me.uxtxtCp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxtxtCp.Location = New System.Drawing.Point(117, 201)
        Me.uxtxtCp.Name = "uxtxtCp"
        Me.uxtxtCp.Size = New System.Drawing.Size(195, 21)
        Me.uxtxtCp.TabIndex = 15
        '
        'uxlblDireccion
        '
        Me.uxlblDireccion.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblDireccion.AutoSize = True
        Me.uxlblDireccion.Location = New System.Drawing.Point(13, 279)
        Me.uxlblDireccion.Name = "uxlblDireccion"
        Me.uxlblDireccion.Size = New System.Drawing.Size(50, 13)
        Me.uxlblDireccion.TabIndex = 20
        Me.uxlblDireccion.Text = "Dirección"
        '
        'uxtxtDireccion
        '
        Me.uxtxtDireccion.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxtxtDireccion.Location = New System.Drawing.Point(117, 276)
        Me.uxtxtDireccion.Name = "uxtxtDireccion"
        Me.uxtxtDireccion.Size = New System.Drawing.Size(195, 21)
        Me.uxtxtDireccion.TabIndex = 21
        '
        'uxlblNuss
        '
        Me.uxlblNuss.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblNuss.AutoSize = True
        Me.uxlblNuss.Location = New System.Drawing.Point(13, 179)
        Me.uxlblNuss.Name = "uxlblNuss"
        Me.uxlblNuss.Size = New System.Drawing.Size(33, 13)
        Me.uxlblNuss.TabIndex = 12
        Me.uxlblNuss.Text = "NUSS"
        '
        'uxtxtNuss
        '
        Me.uxtxtNuss.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxtxtNuss.Enabled = False
        Me.uxtxtNuss.Location = New System.Drawing.Point(117, 176)
        Me.uxtxtNuss.Name = "uxtxtNuss"
        Me.uxtxtNuss.Size = New System.Drawing.Size(195, 21)
        Me.uxtxtNuss.TabIndex = 13
        '
        'uxlblFechaNacimiento
        '
        Me.uxlblFechaNacimiento.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblFechaNacimiento.AutoSize = True
        Me.uxlblFechaNacimiento.Location = New System.Drawing.Point(13, 155)
        Me.uxlblFechaNacimiento.Name = "uxlblFechaNacimiento"
        Me.uxlblFechaNacimiento.Size = New System.Drawing.Size(71, 13)
        Me.uxlblFechaNacimiento.TabIndex = 10
        Me.uxlblFechaNacimiento.Text = "F. nacimiento"
        '
        'uxlblApellido2
        '
        Me.uxlblApellido2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblApellido2.AutoSize = True
        Me.uxlblApellido2.Location = New System.Drawing.Point(13, 129)
        Me.uxlblApellido2.Name = "uxlblApellido2"
        Me.uxlblApellido2.Size = New System.Drawing.Size(88, 13)
        Me.uxlblApellido2.TabIndex = 8
        Me.uxlblApellido2.Text = "Segundo apellido"
        '
        'uxtxtApellido2
        '
        Me.uxtxtApellido2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxtxtApellido2.Enabled = False
        Me.uxtxtApellido2.Location = New System.Drawing.Point(117, 126)
        Me.uxtxtApellido2.Name = "uxtxtApellido2"
        Me.uxtxtApellido2.Size = New System.Drawing.Size(195, 21)
        Me.uxtxtApellido2.TabIndex = 9
        '
        'uxlblApellido1
        '
        Me.uxlblApellido1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblApellido1.AutoSize = True
        Me.uxlblApellido1.Location = New System.Drawing.Point(13, 104)
        Me.uxlblApellido1.Name = "uxlblApellido1"
        Me.uxlblApellido1.Size = New System.Drawing.Size(76, 13)
        Me.uxlblApellido1.TabIndex = 6
        Me.uxlblApellido1.Text = "Primer apellido"
        '
        'uxtxtApellido1
        '
        Me.uxtxtApellido1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxtxtApellido1.Enabled = False
        Me.uxtxtApellido1.Location = New System.Drawing.Point(117, 101)
        Me.uxtxtApellido1.Name = "uxtxtApellido1"
        Me.uxtxtApellido1.Size = New System.Drawing.Size(195, 21)
        Me.uxtxtApellido1.TabIndex = 7
        '
        'uxlblNombre
        '
        Me.uxlblNombre.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxlblNombre.AutoSize = True
        Me.uxlblNombre.Location = New System.Drawing.Point(13, 79)
        Me.uxlblNombre.Name = "uxlblNombre"
        Me.uxlblNombre.Size = New System.Drawing.Size(44, 13)
        Me.uxlblNombre.TabIndex = 4
        Me.uxlblNombre.Text = "Nombre"
        '
        'uxtxtNombre
        '
        Me.uxtxtNombre.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxtxtNombre.Enabled = False
        Me.uxtxtNombre.Location = New System.Drawing.Point(117, 76)
        Me.uxtxtNombre.Name = "uxtxtNombre"
        Me.uxtxtNombre.Size = New System.Drawing.Size(195, 21)
        Me.uxtxtNombre.TabIndex = 5
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        '
        'uxErrorProviderSugerencias
        '
        Me.uxErrorProviderSugerencias.BlinkRate = 200
        Me.uxErrorProviderSugerencias.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.uxErrorProviderSugerencias.ContainerControl = Me
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.Grid = Nothing
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
        '
        'CursosDocentesModiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(642, 566)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxGroupBox)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(562, 437)
        Me.Name = "CursosDocentesModiForm"
        Me.NombreId = "@IdCursoDocente"
        Me.NombreIdRegistro = "IdCursoDocente"
        Me.ProcDelete = "up_fe_CursosDocentes_Delete"
        Me.ProcInsert = "up_fe_CursosDocentes_Insert"
        Me.ProcSelect = "up_fe_CursosDocentes_Select"
        Me.ProcUpdate = "up_fe_CursosDocentes_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "PersonaModificar16"
        Me.Text = "Añadir / modificar docente"
        Me.uxGroupBox.ResumeLayout(False)
        Me.uxGroupBox.PerformLayout()
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente.ResumeLayout(False)
        Me.uxGroupBoxDatosCuentaBancariaEntidadCliente.PerformLayout()
        CType(Me.uxNumericUpDownHorasDocente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxErrorProviderSugerencias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents uxlblNombre As System.Windows.Forms.Label
    Friend WithEvents uxtxtNombre As System.Windows.Forms.TextBox
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxlblNif As System.Windows.Forms.Label
    Friend WithEvents uxtxtDocumento As System.Windows.Forms.TextBox
    Friend WithEvents uxlblApellido1 As System.Windows.Forms.Label
    Friend WithEvents uxtxtApellido1 As System.Windows.Forms.TextBox
    Friend WithEvents uxlblApellido2 As System.Windows.Forms.Label
    Friend WithEvents uxtxtApellido2 As System.Windows.Forms.TextBox
    Friend WithEvents uxlblFechaNacimiento As System.Windows.Forms.Label
    Friend WithEvents uxlblPoblacion As System.Windows.Forms.Label
    Friend WithEvents uxtxtPoblacion As System.Windows.Forms.TextBox
    Friend WithEvents uxlblCp As System.Windows.Forms.Label
    Friend WithEvents uxtxtCp As System.Windows.Forms.TextBox
    Friend WithEvents uxlblDireccion As System.Windows.Forms.Label
    Friend WithEvents uxtxtDireccion As System.Windows.Forms.TextBox
    Friend WithEvents uxlblNuss As System.Windows.Forms.Label
    Friend WithEvents uxtxtNuss As System.Windows.Forms.TextBox
    Friend WithEvents uxlblPais As System.Windows.Forms.Label
    Friend WithEvents uxcmbPais As System.Windows.Forms.ComboBox
    Friend WithEvents uxlblProvincia As System.Windows.Forms.Label
    Friend WithEvents uxcmbProvincia As System.Windows.Forms.ComboBox
    Friend WithEvents uxlblTipoContrato As System.Windows.Forms.Label
    Friend WithEvents uxcmbTipoContrato As System.Windows.Forms.ComboBox
    Friend WithEvents uxlblTelefono As System.Windows.Forms.Label
    Friend WithEvents uxtxtTelefono As System.Windows.Forms.TextBox
    Friend WithEvents uxlblTipoLaboral As System.Windows.Forms.Label
    Friend WithEvents uxcmbTipoLaboral As System.Windows.Forms.ComboBox
    Friend WithEvents uxlblFechaFin As System.Windows.Forms.Label
    Friend WithEvents uxpckFechaFin As System.Windows.Forms.DateTimePicker
    Friend WithEvents uxlblFechaInicio As System.Windows.Forms.Label
    Friend WithEvents uxpckFechaInicio As System.Windows.Forms.DateTimePicker
    Friend WithEvents uxlblEmail As System.Windows.Forms.Label
    Friend WithEvents uxtxtEmail As System.Windows.Forms.TextBox
    Friend WithEvents uxlblHorasCurso As System.Windows.Forms.Label
    Friend WithEvents uxtxtHorasCurso As System.Windows.Forms.TextBox
    Friend WithEvents uxlblHorasDocente As System.Windows.Forms.Label
    Friend WithEvents uxpckFechaNacimiento As System.Windows.Forms.DateTimePicker
    Friend WithEvents uxlbTipoDocumento As System.Windows.Forms.Label
    Friend WithEvents uxcmbTipoDocumento As Recursos.ComboBoxI
    Friend WithEvents uxlblMovil As System.Windows.Forms.Label
    Friend WithEvents uxtxtMovil As System.Windows.Forms.TextBox
    Friend WithEvents uxErrorProviderSugerencias As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxNumericUpDownHorasDocente As System.Windows.Forms.NumericUpDown

    Friend WithEvents uxGroupBoxDatosCuentaBancariaEntidadCliente As System.Windows.Forms.GroupBox
    Friend WithEvents uxtxtCccEntidadClienteNumeroCuenta As System.Windows.Forms.TextBox
    Friend WithEvents uxlblCccEntidadClienteNumeroCuenta As System.Windows.Forms.Label
    Friend WithEvents uxtxtCccEntidadClienteDigitosControl As System.Windows.Forms.TextBox
    Friend WithEvents uxlblCccEntidadClienteDigitosControl As System.Windows.Forms.Label
    Friend WithEvents uxtxtCccEntidadClienteOficina As System.Windows.Forms.TextBox
    Friend WithEvents uxlblCccEntidadClienteOficina As System.Windows.Forms.Label
    Friend WithEvents uxtxtCccEntidadClienteEntidad As System.Windows.Forms.TextBox
    Friend WithEvents uxlblCccEntidadClienteEntidad As System.Windows.Forms.Label
    Friend WithEvents uxtxtObservaciones As Recursos.LabelText
    Friend WithEvents uxlstTipoModalidad As Recursos.LabelList
End Class
