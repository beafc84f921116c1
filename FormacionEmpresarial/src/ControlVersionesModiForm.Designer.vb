<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlVersionesModiForm
    Inherits Recursos.Comun.ControlUX.IntecoFormModi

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
        Me.components = New System.ComponentModel.Container()
        Dim CustomTableRow1 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim CustomTableRow2 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ControlVersionesModiForm))
        Me.uxButtonSalir = New System.Windows.Forms.Button()
        Me.uxButtonGuardar = New System.Windows.Forms.Button()
        Me.uxGroupBoxDatosVersion = New System.Windows.Forms.GroupBox()
        Me.uxLabelTexto = New System.Windows.Forms.Label()
        Me.uxLabelVersionSecundaria = New System.Windows.Forms.Label()
        Me.uxLabelVersionPrincipal = New System.Windows.Forms.Label()
        Me.uxLabelFechaInicioDesarrollo = New System.Windows.Forms.Label()
        Me.uxLabelModulo = New System.Windows.Forms.Label()
        Me.uxTextBoxTexto = New System.Windows.Forms.TextBox()
        Me.uxTextBoxVersionSecundaria = New System.Windows.Forms.TextBox()
        Me.uxComboBoxModulo = New System.Windows.Forms.ComboBox()
        Me.uxDateTimePickerFechaDesarrollo = New System.Windows.Forms.DateTimePicker()
        Me.uxTextBoxVersionPrincipal = New System.Windows.Forms.TextBox()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxGroupBoxPublicar = New System.Windows.Forms.GroupBox()
        Me.uxLabelBytes = New System.Windows.Forms.Label()
        Me.uxButtonSeleccionarArchivo = New System.Windows.Forms.Button()
        Me.uxTextBoxArchivo = New System.Windows.Forms.TextBox()
        Me.uxLabelArchivo = New System.Windows.Forms.Label()
        Me.uxLabelPorcentaje = New System.Windows.Forms.Label()
        Me.uxLabelProgreso = New System.Windows.Forms.Label()
        Me.uxProgressBar = New System.Windows.Forms.ProgressBar()
        Me.uxButtonPublicar = New System.Windows.Forms.Button()
        Me.uxLabelFechaPublicacion = New System.Windows.Forms.Label()
        Me.uxDateTimePickerFechaPublicacion = New System.Windows.Forms.DateTimePicker()
        Me.uxLabelPublicado = New System.Windows.Forms.Label()
        Me.uxComboBoxIPublicado = New Recursos.ComboBoxI()
        Me.uxGroupBoxDatosVersion.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxGroupBoxPublicar.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxButtonSalir
        '
        Me.uxButtonSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxButtonSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxButtonSalir.Location = New System.Drawing.Point(421, 524)
        Me.uxButtonSalir.Name = "uxButtonSalir"
        Me.uxButtonSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxButtonSalir.TabIndex = 3
        Me.uxButtonSalir.Tag = "Salir"
        Me.uxButtonSalir.Text = "Salir"
        Me.uxButtonSalir.UseVisualStyleBackColor = True
        '
        'uxButtonGuardar
        '
        Me.uxButtonGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxButtonGuardar.Location = New System.Drawing.Point(356, 524)
        Me.uxButtonGuardar.Name = "uxButtonGuardar"
        Me.uxButtonGuardar.Size = New System.Drawing.Size(60, 55)
        Me.uxButtonGuardar.TabIndex = 2
        Me.uxButtonGuardar.Tag = "Guardar"
        Me.uxButtonGuardar.Text = "Guardar"
        Me.uxButtonGuardar.UseVisualStyleBackColor = True
        '
        'uxGroupBoxDatosVersion
        '
        Me.uxGroupBoxDatosVersion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxGroupBoxDatosVersion.Controls.Add(Me.uxLabelTexto)
        Me.uxGroupBoxDatosVersion.Controls.Add(Me.uxLabelVersionSecundaria)
        Me.uxGroupBoxDatosVersion.Controls.Add(Me.uxLabelVersionPrincipal)
        Me.uxGroupBoxDatosVersion.Controls.Add(Me.uxLabelFechaInicioDesarrollo)
        Me.uxGroupBoxDatosVersion.Controls.Add(Me.uxLabelModulo)
        Me.uxGroupBoxDatosVersion.Controls.Add(Me.uxTextBoxTexto)
        Me.uxGroupBoxDatosVersion.Controls.Add(Me.uxTextBoxVersionSecundaria)
        Me.uxGroupBoxDatosVersion.Controls.Add(Me.uxComboBoxModulo)
        Me.uxGroupBoxDatosVersion.Controls.Add(Me.uxDateTimePickerFechaDesarrollo)
        Me.uxGroupBoxDatosVersion.Controls.Add(Me.uxTextBoxVersionPrincipal)
        Me.uxGroupBoxDatosVersion.Location = New System.Drawing.Point(13, 12)
        Me.uxGroupBoxDatosVersion.Name = "uxGroupBoxDatosVersion"
        Me.uxGroupBoxDatosVersion.Size = New System.Drawing.Size(468, 325)
        Me.uxGroupBoxDatosVersion.TabIndex = 0
        Me.uxGroupBoxDatosVersion.TabStop = False
        Me.uxGroupBoxDatosVersion.Text = "Datos de la versión"
        '
        'uxLabelTexto
        '
        Me.uxLabelTexto.AutoSize = True
        Me.uxLabelTexto.Location = New System.Drawing.Point(3, 126)
        Me.uxLabelTexto.Name = "uxLabelTexto"
        Me.uxLabelTexto.Size = New System.Drawing.Size(288, 13)
        Me.uxLabelTexto.TabIndex = 8
        Me.uxLabelTexto.Text = "Texto (lista de añadidos/cambios/arreglos de esta versión)"
        '
        'uxLabelVersionSecundaria
        '
        Me.uxLabelVersionSecundaria.AutoSize = True
        Me.uxLabelVersionSecundaria.Location = New System.Drawing.Point(3, 103)
        Me.uxLabelVersionSecundaria.Name = "uxLabelVersionSecundaria"
        Me.uxLabelVersionSecundaria.Size = New System.Drawing.Size(97, 13)
        Me.uxLabelVersionSecundaria.TabIndex = 6
        Me.uxLabelVersionSecundaria.Text = "Versión secundaria"
        '
        'uxLabelVersionPrincipal
        '
        Me.uxLabelVersionPrincipal.AutoSize = True
        Me.uxLabelVersionPrincipal.Location = New System.Drawing.Point(3, 78)
        Me.uxLabelVersionPrincipal.Name = "uxLabelVersionPrincipal"
        Me.uxLabelVersionPrincipal.Size = New System.Drawing.Size(84, 13)
        Me.uxLabelVersionPrincipal.TabIndex = 4
        Me.uxLabelVersionPrincipal.Text = "Versión principal"
        '
        'uxLabelFechaInicioDesarrollo
        '
        Me.uxLabelFechaInicioDesarrollo.AutoSize = True
        Me.uxLabelFechaInicioDesarrollo.Location = New System.Drawing.Point(3, 53)
        Me.uxLabelFechaInicioDesarrollo.Name = "uxLabelFechaInicioDesarrollo"
        Me.uxLabelFechaInicioDesarrollo.Size = New System.Drawing.Size(112, 13)
        Me.uxLabelFechaInicioDesarrollo.TabIndex = 2
        Me.uxLabelFechaInicioDesarrollo.Text = "Fecha inicio desarrollo"
        '
        'uxLabelModulo
        '
        Me.uxLabelModulo.AutoSize = True
        Me.uxLabelModulo.Location = New System.Drawing.Point(3, 28)
        Me.uxLabelModulo.Name = "uxLabelModulo"
        Me.uxLabelModulo.Size = New System.Drawing.Size(41, 13)
        Me.uxLabelModulo.TabIndex = 0
        Me.uxLabelModulo.Text = "Módulo"
        '
        'uxTextBoxTexto
        '
        Me.uxTextBoxTexto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxTextBoxTexto.Location = New System.Drawing.Point(6, 143)
        Me.uxTextBoxTexto.MaxLength = 5000
        Me.uxTextBoxTexto.Multiline = True
        Me.uxTextBoxTexto.Name = "uxTextBoxTexto"
        Me.uxTextBoxTexto.Size = New System.Drawing.Size(456, 176)
        Me.uxTextBoxTexto.TabIndex = 9
        '
        'uxTextBoxVersionSecundaria
        '
        Me.uxTextBoxVersionSecundaria.Location = New System.Drawing.Point(121, 100)
        Me.uxTextBoxVersionSecundaria.MaxLength = 200
        Me.uxTextBoxVersionSecundaria.Name = "uxTextBoxVersionSecundaria"
        Me.uxTextBoxVersionSecundaria.Size = New System.Drawing.Size(51, 21)
        Me.uxTextBoxVersionSecundaria.TabIndex = 7
        '
        'uxComboBoxModulo
        '
        Me.uxComboBoxModulo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxComboBoxModulo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.uxComboBoxModulo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.uxComboBoxModulo.FormattingEnabled = True
        Me.uxComboBoxModulo.Location = New System.Drawing.Point(50, 25)
        Me.uxComboBoxModulo.Name = "uxComboBoxModulo"
        Me.uxComboBoxModulo.Size = New System.Drawing.Size(398, 21)
        Me.uxComboBoxModulo.TabIndex = 1
        '
        'uxDateTimePickerFechaDesarrollo
        '
        Me.uxDateTimePickerFechaDesarrollo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxDateTimePickerFechaDesarrollo.Location = New System.Drawing.Point(121, 49)
        Me.uxDateTimePickerFechaDesarrollo.Name = "uxDateTimePickerFechaDesarrollo"
        Me.uxDateTimePickerFechaDesarrollo.Size = New System.Drawing.Size(80, 21)
        Me.uxDateTimePickerFechaDesarrollo.TabIndex = 3
        '
        'uxTextBoxVersionPrincipal
        '
        Me.uxTextBoxVersionPrincipal.Location = New System.Drawing.Point(121, 75)
        Me.uxTextBoxVersionPrincipal.MaxLength = 200
        Me.uxTextBoxVersionPrincipal.Name = "uxTextBoxVersionPrincipal"
        Me.uxTextBoxVersionPrincipal.Size = New System.Drawing.Size(51, 21)
        Me.uxTextBoxVersionPrincipal.TabIndex = 5
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        '
        'uxGroupBoxPublicar
        '
        Me.uxGroupBoxPublicar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxGroupBoxPublicar.Controls.Add(Me.uxLabelBytes)
        Me.uxGroupBoxPublicar.Controls.Add(Me.uxButtonSeleccionarArchivo)
        Me.uxGroupBoxPublicar.Controls.Add(Me.uxTextBoxArchivo)
        Me.uxGroupBoxPublicar.Controls.Add(Me.uxLabelArchivo)
        Me.uxGroupBoxPublicar.Controls.Add(Me.uxLabelPorcentaje)
        Me.uxGroupBoxPublicar.Controls.Add(Me.uxLabelProgreso)
        Me.uxGroupBoxPublicar.Controls.Add(Me.uxProgressBar)
        Me.uxGroupBoxPublicar.Controls.Add(Me.uxButtonPublicar)
        Me.uxGroupBoxPublicar.Controls.Add(Me.uxLabelFechaPublicacion)
        Me.uxGroupBoxPublicar.Controls.Add(Me.uxDateTimePickerFechaPublicacion)
        Me.uxGroupBoxPublicar.Controls.Add(Me.uxLabelPublicado)
        Me.uxGroupBoxPublicar.Controls.Add(Me.uxComboBoxIPublicado)
        Me.uxGroupBoxPublicar.Location = New System.Drawing.Point(13, 337)
        Me.uxGroupBoxPublicar.Name = "uxGroupBoxPublicar"
        Me.uxGroupBoxPublicar.Size = New System.Drawing.Size(468, 181)
        Me.uxGroupBoxPublicar.TabIndex = 1
        Me.uxGroupBoxPublicar.TabStop = False
        Me.uxGroupBoxPublicar.Text = "Publicar"
        '
        'uxLabelBytes
        '
        Me.uxLabelBytes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxLabelBytes.Location = New System.Drawing.Point(200, 131)
        Me.uxLabelBytes.Name = "uxLabelBytes"
        Me.uxLabelBytes.Size = New System.Drawing.Size(196, 13)
        Me.uxLabelBytes.TabIndex = 10
        Me.uxLabelBytes.Text = "Completados 0 de 0 bytes"
        Me.uxLabelBytes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'uxButtonSeleccionarArchivo
        '
        Me.uxButtonSeleccionarArchivo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxButtonSeleccionarArchivo.Location = New System.Drawing.Point(402, 52)
        Me.uxButtonSeleccionarArchivo.Name = "uxButtonSeleccionarArchivo"
        Me.uxButtonSeleccionarArchivo.Size = New System.Drawing.Size(60, 55)
        Me.uxButtonSeleccionarArchivo.TabIndex = 6
        Me.uxButtonSeleccionarArchivo.Tag = "Abrir"
        Me.uxButtonSeleccionarArchivo.Text = "Selecc."
        Me.uxButtonSeleccionarArchivo.UseVisualStyleBackColor = True
        '
        'uxTextBoxArchivo
        '
        Me.uxTextBoxArchivo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxTextBoxArchivo.Location = New System.Drawing.Point(9, 86)
        Me.uxTextBoxArchivo.Name = "uxTextBoxArchivo"
        Me.uxTextBoxArchivo.Size = New System.Drawing.Size(387, 21)
        Me.uxTextBoxArchivo.TabIndex = 5
        '
        'uxLabelArchivo
        '
        Me.uxLabelArchivo.AutoSize = True
        Me.uxLabelArchivo.Location = New System.Drawing.Point(9, 70)
        Me.uxLabelArchivo.Name = "uxLabelArchivo"
        Me.uxLabelArchivo.Size = New System.Drawing.Size(43, 13)
        Me.uxLabelArchivo.TabIndex = 4
        Me.uxLabelArchivo.Text = "Archivo"
        '
        'uxLabelPorcentaje
        '
        Me.uxLabelPorcentaje.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxLabelPorcentaje.AutoSize = True
        Me.uxLabelPorcentaje.Location = New System.Drawing.Point(75, 131)
        Me.uxLabelPorcentaje.Name = "uxLabelPorcentaje"
        Me.uxLabelPorcentaje.Size = New System.Drawing.Size(0, 13)
        Me.uxLabelPorcentaje.TabIndex = 9
        '
        'uxLabelProgreso
        '
        Me.uxLabelProgreso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxLabelProgreso.AutoSize = True
        Me.uxLabelProgreso.Location = New System.Drawing.Point(9, 131)
        Me.uxLabelProgreso.Name = "uxLabelProgreso"
        Me.uxLabelProgreso.Size = New System.Drawing.Size(50, 13)
        Me.uxLabelProgreso.TabIndex = 7
        Me.uxLabelProgreso.Text = "Progreso"
        '
        'uxProgressBar
        '
        Me.uxProgressBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxProgressBar.Location = New System.Drawing.Point(9, 147)
        Me.uxProgressBar.Name = "uxProgressBar"
        Me.uxProgressBar.Size = New System.Drawing.Size(387, 23)
        Me.uxProgressBar.TabIndex = 8
        '
        'uxButtonPublicar
        '
        Me.uxButtonPublicar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxButtonPublicar.Location = New System.Drawing.Point(402, 115)
        Me.uxButtonPublicar.Name = "uxButtonPublicar"
        Me.uxButtonPublicar.Size = New System.Drawing.Size(60, 55)
        Me.uxButtonPublicar.TabIndex = 11
        Me.uxButtonPublicar.Tag = "Internet"
        Me.uxButtonPublicar.Text = "Publicar"
        Me.uxButtonPublicar.UseVisualStyleBackColor = True
        '
        'uxLabelFechaPublicacion
        '
        Me.uxLabelFechaPublicacion.AutoSize = True
        Me.uxLabelFechaPublicacion.Location = New System.Drawing.Point(9, 44)
        Me.uxLabelFechaPublicacion.Name = "uxLabelFechaPublicacion"
        Me.uxLabelFechaPublicacion.Size = New System.Drawing.Size(91, 13)
        Me.uxLabelFechaPublicacion.TabIndex = 2
        Me.uxLabelFechaPublicacion.Text = "Fecha publicación"
        Me.uxLabelFechaPublicacion.Visible = False
        '
        'uxDateTimePickerFechaPublicacion
        '
        Me.uxDateTimePickerFechaPublicacion.Checked = False
        Me.uxDateTimePickerFechaPublicacion.Enabled = False
        Me.uxDateTimePickerFechaPublicacion.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxDateTimePickerFechaPublicacion.Location = New System.Drawing.Point(108, 40)
        Me.uxDateTimePickerFechaPublicacion.Name = "uxDateTimePickerFechaPublicacion"
        Me.uxDateTimePickerFechaPublicacion.ShowCheckBox = True
        Me.uxDateTimePickerFechaPublicacion.Size = New System.Drawing.Size(96, 21)
        Me.uxDateTimePickerFechaPublicacion.TabIndex = 3
        Me.uxDateTimePickerFechaPublicacion.Visible = False
        '
        'uxLabelPublicado
        '
        Me.uxLabelPublicado.AutoSize = True
        Me.uxLabelPublicado.Location = New System.Drawing.Point(9, 21)
        Me.uxLabelPublicado.Name = "uxLabelPublicado"
        Me.uxLabelPublicado.Size = New System.Drawing.Size(52, 13)
        Me.uxLabelPublicado.TabIndex = 0
        Me.uxLabelPublicado.Text = "Publicado"
        '
        'uxComboBoxIPublicado
        '
        CustomTableRow1.Nombre = "No"
        CustomTableRow1.Valor = 0
        CustomTableRow2.Nombre = "Sí"
        CustomTableRow2.Valor = 1
        Me.uxComboBoxIPublicado.CustomTable.Add(CustomTableRow1)
        Me.uxComboBoxIPublicado.CustomTable.Add(CustomTableRow2)
        Me.uxComboBoxIPublicado.DisplayMember = "Nombre"
        Me.uxComboBoxIPublicado.Enabled = False
        Me.uxComboBoxIPublicado.FormattingEnabled = True
        Me.uxComboBoxIPublicado.Location = New System.Drawing.Point(108, 18)
        Me.uxComboBoxIPublicado.Name = "uxComboBoxIPublicado"
        Me.uxComboBoxIPublicado.SeleccionarSiempre = True
        Me.uxComboBoxIPublicado.Size = New System.Drawing.Size(51, 21)
        Me.uxComboBoxIPublicado.TabIndex = 1
        Me.uxComboBoxIPublicado.UsarCustomTable = True
        Me.uxComboBoxIPublicado.ValueMember = "Valor"
        '
        'ControlVersionesModiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxButtonSalir
        Me.ClientSize = New System.Drawing.Size(494, 588)
        Me.Controls.Add(Me.uxGroupBoxPublicar)
        Me.Controls.Add(Me.uxGroupBoxDatosVersion)
        Me.Controls.Add(Me.uxButtonGuardar)
        Me.Controls.Add(Me.uxButtonSalir)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "ControlVersionesModiForm"
        Me.NombreId = "@IdRegistroCambios"
        Me.NombreIdRegistro = "IdRegistroCambios"
        Me.ProcDelete = ""
        Me.ProcInsert = "up_ac_RegistroCambios_Insert"
        Me.ProcSelect = "up_ac_RegistroCambios_Select"
        Me.ProcUpdate = "up_ac_RegistroCambios_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Proyecto16"
        Me.Text = "Añadir / modificar versión de programa"
        Me.uxGroupBoxDatosVersion.ResumeLayout(False)
        Me.uxGroupBoxDatosVersion.PerformLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxGroupBoxPublicar.ResumeLayout(False)
        Me.uxGroupBoxPublicar.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxButtonSalir As System.Windows.Forms.Button
    Friend WithEvents uxButtonGuardar As System.Windows.Forms.Button
    Friend WithEvents uxGroupBoxDatosVersion As System.Windows.Forms.GroupBox
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxLabelTexto As System.Windows.Forms.Label
    Friend WithEvents uxLabelVersionSecundaria As System.Windows.Forms.Label
    Friend WithEvents uxLabelVersionPrincipal As System.Windows.Forms.Label
    Friend WithEvents uxLabelFechaInicioDesarrollo As System.Windows.Forms.Label
    Friend WithEvents uxLabelModulo As System.Windows.Forms.Label
    Friend WithEvents uxTextBoxTexto As System.Windows.Forms.TextBox
    Friend WithEvents uxTextBoxVersionSecundaria As System.Windows.Forms.TextBox
    Friend WithEvents uxComboBoxModulo As System.Windows.Forms.ComboBox
    Friend WithEvents uxDateTimePickerFechaDesarrollo As System.Windows.Forms.DateTimePicker
    Friend WithEvents uxTextBoxVersionPrincipal As System.Windows.Forms.TextBox
    Friend WithEvents uxGroupBoxPublicar As System.Windows.Forms.GroupBox
    Friend WithEvents uxLabelFechaPublicacion As System.Windows.Forms.Label
    Friend WithEvents uxDateTimePickerFechaPublicacion As System.Windows.Forms.DateTimePicker
    Friend WithEvents uxLabelPublicado As System.Windows.Forms.Label
    Friend WithEvents uxComboBoxIPublicado As Recursos.ComboBoxI
    Friend WithEvents uxProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents uxButtonPublicar As System.Windows.Forms.Button
    Friend WithEvents uxLabelPorcentaje As System.Windows.Forms.Label
    Friend WithEvents uxLabelProgreso As System.Windows.Forms.Label
    Friend WithEvents uxButtonSeleccionarArchivo As System.Windows.Forms.Button
    Friend WithEvents uxTextBoxArchivo As System.Windows.Forms.TextBox
    Friend WithEvents uxLabelArchivo As System.Windows.Forms.Label
    Friend WithEvents uxLabelBytes As System.Windows.Forms.Label
End Class
