<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientesBPymeModiForm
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
    'El Diseñador de Windows Forms se puede usar para modificarlo.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim CustomTableRow1 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow2 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim ToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ToolTipRow3 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ToolTipRow4 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ToolTipRow5 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxbtnNuevaCuenta = New System.Windows.Forms.Button
        Me.uxbtnModificarCuenta = New System.Windows.Forms.Button
        Me.uxbtnEliminarCuenta = New System.Windows.Forms.Button
        Me.uxGroupBox = New System.Windows.Forms.GroupBox
        Me.uxcmbFormaPago = New Recursos.LabelCombo
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxgrdCuentas = New System.Windows.Forms.DataGridView
        Me.uxColumnIdCuentaBanco = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdCliente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnNombreCuenta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCuenta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIban = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnPredeterminado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDefecto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.uxcmbPredeterminado = New Recursos.LabelCombo
        Me.uxtxtCuenta = New Recursos.TextBoxI
        Me.uxlblIBAN = New System.Windows.Forms.Label
        Me.uxlblCCC = New System.Windows.Forms.Label
        Me.uxtxtIban1 = New Recursos.TextBoxI
        Me.uxtxtIban2 = New Recursos.TextBoxI
        Me.uxtxtIban3 = New Recursos.TextBoxI
        Me.uxtxtIban4 = New Recursos.TextBoxI
        Me.uxtxtNombreCuenta = New Recursos.LabelText
        Me.uxtxtIban6 = New Recursos.TextBoxI
        Me.uxtxtIban5 = New Recursos.TextBoxI
        Me.uxtxtEntidad = New Recursos.TextBoxI
        Me.uxtxtOficina = New Recursos.TextBoxI
        Me.uxtxtDC = New Recursos.TextBoxI
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.uxGroupBox.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrdCuentas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(654, 501)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(720, 501)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 3
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxbtnNuevaCuenta
        '
        Me.uxbtnNuevaCuenta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnNuevaCuenta.Location = New System.Drawing.Point(702, 15)
        Me.uxbtnNuevaCuenta.Name = "uxbtnNuevaCuenta"
        Me.uxbtnNuevaCuenta.Size = New System.Drawing.Size(32, 28)
        Me.uxbtnNuevaCuenta.TabIndex = 14
        Me.uxbtnNuevaCuenta.Tag = "Anadir16"
        Me.uxbtnNuevaCuenta.UseVisualStyleBackColor = True
        '
        'uxbtnModificarCuenta
        '
        Me.uxbtnModificarCuenta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnModificarCuenta.Location = New System.Drawing.Point(702, 45)
        Me.uxbtnModificarCuenta.Name = "uxbtnModificarCuenta"
        Me.uxbtnModificarCuenta.Size = New System.Drawing.Size(32, 28)
        Me.uxbtnModificarCuenta.TabIndex = 15
        Me.uxbtnModificarCuenta.Tag = "Modificar16"
        Me.uxbtnModificarCuenta.UseVisualStyleBackColor = True
        '
        'uxbtnEliminarCuenta
        '
        Me.uxbtnEliminarCuenta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnEliminarCuenta.Location = New System.Drawing.Point(702, 75)
        Me.uxbtnEliminarCuenta.Name = "uxbtnEliminarCuenta"
        Me.uxbtnEliminarCuenta.Size = New System.Drawing.Size(32, 28)
        Me.uxbtnEliminarCuenta.TabIndex = 16
        Me.uxbtnEliminarCuenta.Tag = "CheckNo16"
        Me.uxbtnEliminarCuenta.UseVisualStyleBackColor = True
        '
        'uxGroupBox
        '
        Me.uxGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxGroupBox.Controls.Add(Me.uxcmbFormaPago)
        Me.uxGroupBox.Location = New System.Drawing.Point(12, 8)
        Me.uxGroupBox.Name = "uxGroupBox"
        Me.uxGroupBox.Size = New System.Drawing.Size(768, 59)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Forma de pago"
        '
        'uxcmbFormaPago
        '
        Me.uxcmbFormaPago.AnadirElementoSinAsignar = True
        Me.uxcmbFormaPago.AutoCargarDatos = True
        Me.uxcmbFormaPago.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbFormaPago.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbFormaPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbFormaPago.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxcmbFormaPago.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxcmbFormaPago.Label.AutoSize = True
        Me.uxcmbFormaPago.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbFormaPago.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbFormaPago.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbFormaPago.Label.Name = "uxlblFiltro"
        Me.uxcmbFormaPago.Label.Size = New System.Drawing.Size(78, 13)
        Me.uxcmbFormaPago.Label.TabIndex = 0
        Me.uxcmbFormaPago.Label.Text = "Forma de pago"
        Me.uxcmbFormaPago.Location = New System.Drawing.Point(6, 20)
        Me.uxcmbFormaPago.MargenPanelControles = 15
        Me.uxcmbFormaPago.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbFormaPago.MiembroMostrar = "Descripcion"
        Me.uxcmbFormaPago.MiembroValor = "IdFormaPago"
        Me.uxcmbFormaPago.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbFormaPago.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Ninguno
        Me.uxcmbFormaPago.Name = "uxcmbFormaPago"
        Me.uxcmbFormaPago.NombreCampo = "IdFormaPago"
        Me.uxcmbFormaPago.NombreParametro = "@IdFormaPago"
        Me.uxcmbFormaPago.ProcSelect = "basicpyme..up_bp_FormasPago_Select"
        Me.uxcmbFormaPago.Size = New System.Drawing.Size(433, 24)
        Me.uxcmbFormaPago.TabIndex = 0
        Me.uxcmbFormaPago.UsarComboEscribe = True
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
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
        '
        'uxgrdCuentas
        '
        Me.uxgrdCuentas.AllowUserToAddRows = False
        Me.uxgrdCuentas.AllowUserToDeleteRows = False
        Me.uxgrdCuentas.AllowUserToResizeRows = False
        Me.uxgrdCuentas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdCuentas.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxgrdCuentas.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrdCuentas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdCuentas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdCuentaBanco, Me.uxColumnIdCliente, Me.uxColumnNombreCuenta, Me.uxColumnCuenta, Me.uxColumnIban, Me.uxColumnPredeterminado, Me.uxColumnDefecto})
        Me.uxgrdCuentas.ContextMenuStrip = Me.uxMenuGrid
        Me.uxgrdCuentas.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrdCuentas.Location = New System.Drawing.Point(12, 138)
        Me.uxgrdCuentas.Name = "uxgrdCuentas"
        Me.uxgrdCuentas.ReadOnly = True
        Me.uxgrdCuentas.Size = New System.Drawing.Size(743, 268)
        Me.uxgrdCuentas.TabIndex = 1
        '
        'uxColumnIdCuentaBanco
        '
        Me.uxColumnIdCuentaBanco.DataPropertyName = "IdCuentaBanco"
        Me.uxColumnIdCuentaBanco.HeaderText = "IdCuentaBanco"
        Me.uxColumnIdCuentaBanco.Name = "uxColumnIdCuentaBanco"
        Me.uxColumnIdCuentaBanco.ReadOnly = True
        Me.uxColumnIdCuentaBanco.Visible = False
        '
        'uxColumnIdCliente
        '
        Me.uxColumnIdCliente.DataPropertyName = "Id"
        Me.uxColumnIdCliente.HeaderText = "IdCliente"
        Me.uxColumnIdCliente.Name = "uxColumnIdCliente"
        Me.uxColumnIdCliente.ReadOnly = True
        Me.uxColumnIdCliente.Visible = False
        '
        'uxColumnNombreCuenta
        '
        Me.uxColumnNombreCuenta.DataPropertyName = "NombreCuenta"
        Me.uxColumnNombreCuenta.HeaderText = "Nombre"
        Me.uxColumnNombreCuenta.Name = "uxColumnNombreCuenta"
        Me.uxColumnNombreCuenta.ReadOnly = True
        '
        'uxColumnCuenta
        '
        Me.uxColumnCuenta.DataPropertyName = "CuentaFormateada"
        Me.uxColumnCuenta.HeaderText = "Cuenta"
        Me.uxColumnCuenta.Name = "uxColumnCuenta"
        Me.uxColumnCuenta.ReadOnly = True
        '
        'uxColumnIban
        '
        Me.uxColumnIban.DataPropertyName = "IbanFormateado"
        Me.uxColumnIban.HeaderText = "Iban"
        Me.uxColumnIban.Name = "uxColumnIban"
        Me.uxColumnIban.ReadOnly = True
        '
        'uxColumnPredeterminado
        '
        Me.uxColumnPredeterminado.DataPropertyName = "Predeterminado"
        Me.uxColumnPredeterminado.HeaderText = "Predeterminado"
        Me.uxColumnPredeterminado.Name = "uxColumnPredeterminado"
        Me.uxColumnPredeterminado.ReadOnly = True
        '
        'uxColumnDefecto
        '
        Me.uxColumnDefecto.DataPropertyName = "Defecto"
        Me.uxColumnDefecto.HeaderText = "Defecto"
        Me.uxColumnDefecto.Name = "uxColumnDefecto"
        Me.uxColumnDefecto.ReadOnly = True
        Me.uxColumnDefecto.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.uxcmbPredeterminado)
        Me.GroupBox1.Controls.Add(Me.uxtxtCuenta)
        Me.GroupBox1.Controls.Add(Me.uxbtnEliminarCuenta)
        Me.GroupBox1.Controls.Add(Me.uxbtnNuevaCuenta)
        Me.GroupBox1.Controls.Add(Me.uxlblIBAN)
        Me.GroupBox1.Controls.Add(Me.uxbtnModificarCuenta)
        Me.GroupBox1.Controls.Add(Me.uxlblCCC)
        Me.GroupBox1.Controls.Add(Me.uxtxtIban1)
        Me.GroupBox1.Controls.Add(Me.uxtxtIban2)
        Me.GroupBox1.Controls.Add(Me.uxtxtIban3)
        Me.GroupBox1.Controls.Add(Me.uxtxtIban4)
        Me.GroupBox1.Controls.Add(Me.uxtxtNombreCuenta)
        Me.GroupBox1.Controls.Add(Me.uxtxtIban6)
        Me.GroupBox1.Controls.Add(Me.uxtxtIban5)
        Me.GroupBox1.Controls.Add(Me.uxtxtEntidad)
        Me.GroupBox1.Controls.Add(Me.uxtxtOficina)
        Me.GroupBox1.Controls.Add(Me.uxtxtDC)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 17)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(743, 112)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos de la cuenta"
        '
        'uxcmbPredeterminado
        '
        Me.uxcmbPredeterminado.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbPredeterminado.ColorFoco = System.Drawing.Color.LightCyan
        CustomTableRow1.Nombre = "No"
        CustomTableRow1.Valor = 0
        CustomTableRow2.Nombre = "Sí"
        CustomTableRow2.Valor = 1
        Me.uxcmbPredeterminado.CustomTable.Add(CustomTableRow1)
        Me.uxcmbPredeterminado.CustomTable.Add(CustomTableRow2)
        Me.uxcmbPredeterminado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbPredeterminado.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxcmbPredeterminado.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxcmbPredeterminado.Label.AutoSize = True
        Me.uxcmbPredeterminado.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbPredeterminado.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbPredeterminado.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbPredeterminado.Label.Name = "uxlblEtiqueta"
        Me.uxcmbPredeterminado.Label.Size = New System.Drawing.Size(81, 13)
        Me.uxcmbPredeterminado.Label.TabIndex = 0
        Me.uxcmbPredeterminado.Label.Text = "Predeterminado"
        Me.uxcmbPredeterminado.Location = New System.Drawing.Point(449, 46)
        Me.uxcmbPredeterminado.MargenPanelControles = 0
        Me.uxcmbPredeterminado.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbPredeterminado.MiembroMostrar = Nothing
        Me.uxcmbPredeterminado.MiembroValor = Nothing
        Me.uxcmbPredeterminado.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbPredeterminado.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Ninguno
        Me.uxcmbPredeterminado.Name = "uxcmbPredeterminado"
        Me.uxcmbPredeterminado.NombreCampo = Nothing
        Me.uxcmbPredeterminado.NombreParametro = Nothing
        Me.uxcmbPredeterminado.ProcSelect = Nothing
        Me.uxcmbPredeterminado.SeleccionarSiempre = True
        Me.uxcmbPredeterminado.Size = New System.Drawing.Size(211, 24)
        Me.uxcmbPredeterminado.TabIndex = 6
        Me.uxcmbPredeterminado.UsarComboEscribe = True
        Me.uxcmbPredeterminado.UsarCustomTable = True
        '
        'uxtxtCuenta
        '
        Me.uxtxtCuenta.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCuenta.Location = New System.Drawing.Point(292, 48)
        Me.uxtxtCuenta.MaxLength = 10
        Me.uxtxtCuenta.Name = "uxtxtCuenta"
        Me.uxtxtCuenta.Size = New System.Drawing.Size(134, 21)
        Me.uxtxtCuenta.TabIndex = 5
        Me.uxtxtCuenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtCuenta.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.NuméricoDecimal
        '
        'uxlblIBAN
        '
        Me.uxlblIBAN.AutoSize = True
        Me.uxlblIBAN.Location = New System.Drawing.Point(6, 80)
        Me.uxlblIBAN.Name = "uxlblIBAN"
        Me.uxlblIBAN.Size = New System.Drawing.Size(35, 13)
        Me.uxlblIBAN.TabIndex = 7
        Me.uxlblIBAN.Text = "IBAN:"
        '
        'uxlblCCC
        '
        Me.uxlblCCC.AutoSize = True
        Me.uxlblCCC.Location = New System.Drawing.Point(6, 52)
        Me.uxlblCCC.Name = "uxlblCCC"
        Me.uxlblCCC.Size = New System.Drawing.Size(126, 13)
        Me.uxlblCCC.TabIndex = 1
        Me.uxlblCCC.Text = "Código cuenta corriente:"
        '
        'uxtxtIban1
        '
        Me.uxtxtIban1.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtIban1.Location = New System.Drawing.Point(132, 76)
        Me.uxtxtIban1.MaxLength = 4
        Me.uxtxtIban1.Name = "uxtxtIban1"
        Me.uxtxtIban1.Size = New System.Drawing.Size(52, 21)
        Me.uxtxtIban1.TabIndex = 8
        Me.uxtxtIban1.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Normal
        '
        'uxtxtIban2
        '
        Me.uxtxtIban2.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtIban2.Decimales = 0
        Me.uxtxtIban2.Location = New System.Drawing.Point(192, 76)
        Me.uxtxtIban2.MaxLength = 4
        Me.uxtxtIban2.Name = "uxtxtIban2"
        Me.uxtxtIban2.Size = New System.Drawing.Size(52, 21)
        Me.uxtxtIban2.TabIndex = 9
        Me.uxtxtIban2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtIban2.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.NuméricoDecimal
        Me.uxtxtIban2.ValorMaximo = 9999
        Me.uxtxtIban2.ValorMinimo = 0
        '
        'uxtxtIban3
        '
        Me.uxtxtIban3.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtIban3.Decimales = 0
        Me.uxtxtIban3.Location = New System.Drawing.Point(252, 76)
        Me.uxtxtIban3.MaxLength = 4
        Me.uxtxtIban3.Name = "uxtxtIban3"
        Me.uxtxtIban3.Size = New System.Drawing.Size(52, 21)
        Me.uxtxtIban3.TabIndex = 10
        Me.uxtxtIban3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtIban3.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.NuméricoDecimal
        Me.uxtxtIban3.ValorMaximo = 9999
        Me.uxtxtIban3.ValorMinimo = 0
        '
        'uxtxtIban4
        '
        Me.uxtxtIban4.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtIban4.Decimales = 0
        Me.uxtxtIban4.Location = New System.Drawing.Point(312, 76)
        Me.uxtxtIban4.MaxLength = 4
        Me.uxtxtIban4.Name = "uxtxtIban4"
        Me.uxtxtIban4.Size = New System.Drawing.Size(52, 21)
        Me.uxtxtIban4.TabIndex = 11
        Me.uxtxtIban4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtIban4.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.NuméricoDecimal
        Me.uxtxtIban4.ValorMaximo = 9999
        Me.uxtxtIban4.ValorMinimo = 0
        '
        'uxtxtNombreCuenta
        '
        Me.uxtxtNombreCuenta.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombreCuenta.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtNombreCuenta.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtNombreCuenta.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtNombreCuenta.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtNombreCuenta.Formato = Nothing
        Me.uxtxtNombreCuenta.Label.AutoSize = True
        Me.uxtxtNombreCuenta.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombreCuenta.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtNombreCuenta.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtNombreCuenta.Label.Name = "uxlblFiltro"
        Me.uxtxtNombreCuenta.Label.Size = New System.Drawing.Size(47, 13)
        Me.uxtxtNombreCuenta.Label.TabIndex = 0
        Me.uxtxtNombreCuenta.Label.Text = "Nombre:"
        Me.uxtxtNombreCuenta.Location = New System.Drawing.Point(6, 17)
        Me.uxtxtNombreCuenta.MargenPanelControles = 15
        Me.uxtxtNombreCuenta.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtNombreCuenta.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtNombreCuenta.Name = "uxtxtNombreCuenta"
        Me.uxtxtNombreCuenta.NombreCampo = "NombreCuenta"
        Me.uxtxtNombreCuenta.NombreParametro = "@NombreCuenta"
        Me.uxtxtNombreCuenta.Size = New System.Drawing.Size(654, 24)
        Me.uxtxtNombreCuenta.TabIndex = 0
        Me.uxtxtNombreCuenta.Tag = ""
        Me.uxtxtNombreCuenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtNombreCuenta.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Normal
        '
        'uxtxtIban6
        '
        Me.uxtxtIban6.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtIban6.Decimales = 0
        Me.uxtxtIban6.Location = New System.Drawing.Point(435, 76)
        Me.uxtxtIban6.MaxLength = 4
        Me.uxtxtIban6.Name = "uxtxtIban6"
        Me.uxtxtIban6.Size = New System.Drawing.Size(52, 21)
        Me.uxtxtIban6.TabIndex = 13
        Me.uxtxtIban6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtIban6.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.NuméricoDecimal
        Me.uxtxtIban6.ValorMaximo = 9999
        Me.uxtxtIban6.ValorMinimo = 0
        '
        'uxtxtIban5
        '
        Me.uxtxtIban5.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtIban5.Decimales = 0
        Me.uxtxtIban5.Location = New System.Drawing.Point(372, 76)
        Me.uxtxtIban5.MaxLength = 4
        Me.uxtxtIban5.Name = "uxtxtIban5"
        Me.uxtxtIban5.Size = New System.Drawing.Size(55, 21)
        Me.uxtxtIban5.TabIndex = 12
        Me.uxtxtIban5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtIban5.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.NuméricoDecimal
        Me.uxtxtIban5.ValorMaximo = 9999
        Me.uxtxtIban5.ValorMinimo = 0
        '
        'uxtxtEntidad
        '
        Me.uxtxtEntidad.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtEntidad.Decimales = 0
        Me.uxtxtEntidad.Location = New System.Drawing.Point(132, 48)
        Me.uxtxtEntidad.MaxLength = 4
        Me.uxtxtEntidad.Name = "uxtxtEntidad"
        Me.uxtxtEntidad.Size = New System.Drawing.Size(52, 21)
        Me.uxtxtEntidad.TabIndex = 2
        Me.uxtxtEntidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtEntidad.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.NuméricoDecimal
        Me.uxtxtEntidad.ValorMaximo = 9999
        Me.uxtxtEntidad.ValorMinimo = 0
        '
        'uxtxtOficina
        '
        Me.uxtxtOficina.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtOficina.Decimales = 0
        Me.uxtxtOficina.Location = New System.Drawing.Point(192, 48)
        Me.uxtxtOficina.MaxLength = 4
        Me.uxtxtOficina.Name = "uxtxtOficina"
        Me.uxtxtOficina.Size = New System.Drawing.Size(52, 21)
        Me.uxtxtOficina.TabIndex = 3
        Me.uxtxtOficina.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtOficina.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.NuméricoDecimal
        Me.uxtxtOficina.ValorMaximo = 9999
        Me.uxtxtOficina.ValorMinimo = 0
        '
        'uxtxtDC
        '
        Me.uxtxtDC.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtDC.Decimales = 0
        Me.uxtxtDC.Location = New System.Drawing.Point(252, 48)
        Me.uxtxtDC.MaxLength = 2
        Me.uxtxtDC.Name = "uxtxtDC"
        Me.uxtxtDC.Size = New System.Drawing.Size(31, 21)
        Me.uxtxtDC.TabIndex = 4
        Me.uxtxtDC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtDC.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.NuméricoDecimal
        Me.uxtxtDC.ValorMaximo = 99
        Me.uxtxtDC.ValorMinimo = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.uxgrdCuentas)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 73)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(768, 417)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Cuentas bancarias"
        '
        'ClientesBPymeModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.uxGroupBox)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "ClientesBPymeModiForm"
        Me.NombreId = "@IdCliente"
        Me.NombreIdRegistro = "Id"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "BasicPyme..up_bp_Clientes_Select"
        Me.ProcUpdate = "BasicPyme..up_bp_Clientes_Update_FormaPago"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Cliente16"
        Me.Text = "Modificar cliente de BasicPyme"
        ToolTipRow1.Control = Me.uxbtnGuardar
        ToolTipRow1.Texto = "Guarda los cambios realizados."
        ToolTipRow2.Control = Me.uxbtnSalir
        ToolTipRow2.Texto = "Cierra el formulario actual."
        ToolTipRow3.Control = Me.uxbtnNuevaCuenta
        ToolTipRow3.Texto = "Nueva cuenta bancaria"
        ToolTipRow4.Control = Me.uxbtnModificarCuenta
        ToolTipRow4.Texto = "Modificar cuenta bancaria"
        ToolTipRow5.Control = Me.uxbtnEliminarCuenta
        ToolTipRow5.Texto = "Eliminar cuenta bancaria"
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.ToolTipColeccion.Add(ToolTipRow2)
        Me.ToolTipColeccion.Add(ToolTipRow3)
        Me.ToolTipColeccion.Add(ToolTipRow4)
        Me.ToolTipColeccion.Add(ToolTipRow5)
        Me.uxGroupBox.ResumeLayout(False)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrdCuentas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxcmbFormaPago As Recursos.LabelCombo
    Friend WithEvents uxgrdCuentas As System.Windows.Forms.DataGridView
    Friend WithEvents uxbtnEliminarCuenta As System.Windows.Forms.Button
    Friend WithEvents uxbtnNuevaCuenta As System.Windows.Forms.Button
    Friend WithEvents uxbtnModificarCuenta As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents uxtxtCuenta As Recursos.TextBoxI
    Friend WithEvents uxlblIBAN As System.Windows.Forms.Label
    Friend WithEvents uxlblCCC As System.Windows.Forms.Label
    Friend WithEvents uxtxtIban1 As Recursos.TextBoxI
    Friend WithEvents uxtxtIban2 As Recursos.TextBoxI
    Friend WithEvents uxtxtIban3 As Recursos.TextBoxI
    Friend WithEvents uxtxtIban4 As Recursos.TextBoxI
    Friend WithEvents uxtxtNombreCuenta As Recursos.LabelText
    Friend WithEvents uxtxtIban6 As Recursos.TextBoxI
    Friend WithEvents uxtxtIban5 As Recursos.TextBoxI
    Friend WithEvents uxtxtEntidad As Recursos.TextBoxI
    Friend WithEvents uxtxtOficina As Recursos.TextBoxI
    Friend WithEvents uxtxtDC As Recursos.TextBoxI
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents uxcmbPredeterminado As Recursos.LabelCombo
    Friend WithEvents uxColumnIdCuentaBanco As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreCuenta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCuenta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIban As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPredeterminado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDefecto As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
