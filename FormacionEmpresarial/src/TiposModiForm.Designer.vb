<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TiposModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'Descartar reemplazos de formulario para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de formularios Windows
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim uxToolTipRowGuardar As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim uxToolTipRowSalir As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Me.uxButtonGuardar = New System.Windows.Forms.Button()
        Me.uxButtonSalir = New System.Windows.Forms.Button()
        Me.uxGroupBox = New System.Windows.Forms.GroupBox()
        Me.uxnumNombre = New Recursos.LabelNumeric()
        Me.uxLabelDescripcion = New System.Windows.Forms.Label()
        Me.uxTextBoxDescripcion = New System.Windows.Forms.TextBox()
        Me.uxLabelNombre = New System.Windows.Forms.Label()
        Me.uxTextBoxNombre = New System.Windows.Forms.TextBox()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxGroupBox.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxButtonGuardar
        '
        Me.uxButtonGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxButtonGuardar.Location = New System.Drawing.Point(352, 201)
        Me.uxButtonGuardar.Name = "uxButtonGuardar"
        Me.uxButtonGuardar.Size = New System.Drawing.Size(60, 55)
        Me.uxButtonGuardar.TabIndex = 1
        Me.uxButtonGuardar.Tag = "Guardar"
        Me.uxButtonGuardar.Text = "Guardar"
        Me.uxButtonGuardar.UseVisualStyleBackColor = True
        '
        'uxButtonSalir
        '
        Me.uxButtonSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxButtonSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxButtonSalir.Location = New System.Drawing.Point(418, 201)
        Me.uxButtonSalir.Name = "uxButtonSalir"
        Me.uxButtonSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxButtonSalir.TabIndex = 2
        Me.uxButtonSalir.Tag = "Salir"
        Me.uxButtonSalir.Text = "Salir"
        Me.uxButtonSalir.UseVisualStyleBackColor = True
        '
        'uxGroupBox
        '
        Me.uxGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxGroupBox.Controls.Add(Me.uxnumNombre)
        Me.uxGroupBox.Controls.Add(Me.uxLabelDescripcion)
        Me.uxGroupBox.Controls.Add(Me.uxTextBoxDescripcion)
        Me.uxGroupBox.Controls.Add(Me.uxLabelNombre)
        Me.uxGroupBox.Controls.Add(Me.uxTextBoxNombre)
        Me.uxGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.uxGroupBox.Name = "uxGroupBox"
        Me.uxGroupBox.Size = New System.Drawing.Size(466, 183)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Datos"
        '
        'uxnumNombre
        '
        Me.uxnumNombre.BackColor = System.Drawing.Color.Transparent
        Me.uxnumNombre.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumNombre.DecimalPlaces = 2
        Me.uxnumNombre.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxnumNombre.Increment = New Decimal(New Integer() {50, 0, 0, 131072})
        Me.uxnumNombre.Label.AutoSize = True
        Me.uxnumNombre.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnumNombre.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnumNombre.Label.Name = "uxlblEtiqueta"
        Me.uxnumNombre.Label.Size = New System.Drawing.Size(31, 13)
        Me.uxnumNombre.Label.TabIndex = 0
        Me.uxnumNombre.Label.Text = "Valor"
        Me.uxnumNombre.Location = New System.Drawing.Point(10, 21)
        Me.uxnumNombre.MargenPanelControles = -53
        Me.uxnumNombre.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnumNombre.Maximum = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.uxnumNombre.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnumNombre.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnumNombre.Name = "uxnumNombre"
        Me.uxnumNombre.NombreCampo = "Nombre"
        Me.uxnumNombre.NombreParametro = "@Nombre"
        Me.uxnumNombre.Size = New System.Drawing.Size(238, 24)
        Me.uxnumNombre.TabIndex = 4
        Me.uxnumNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnumNombre.ThousandsSeparator = False
        Me.uxnumNombre.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxLabelDescripcion
        '
        Me.uxLabelDescripcion.AutoSize = True
        Me.uxLabelDescripcion.Location = New System.Drawing.Point(7, 59)
        Me.uxLabelDescripcion.Name = "uxLabelDescripcion"
        Me.uxLabelDescripcion.Size = New System.Drawing.Size(61, 13)
        Me.uxLabelDescripcion.TabIndex = 2
        Me.uxLabelDescripcion.Text = "Descripción"
        '
        'uxTextBoxDescripcion
        '
        Me.uxTextBoxDescripcion.AcceptsReturn = True
        Me.uxTextBoxDescripcion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxTextBoxDescripcion.Location = New System.Drawing.Point(68, 56)
        Me.uxTextBoxDescripcion.MaxLength = 100
        Me.uxTextBoxDescripcion.Multiline = True
        Me.uxTextBoxDescripcion.Name = "uxTextBoxDescripcion"
        Me.uxTextBoxDescripcion.Size = New System.Drawing.Size(378, 107)
        Me.uxTextBoxDescripcion.TabIndex = 3
        '
        'uxLabelNombre
        '
        Me.uxLabelNombre.AutoSize = True
        Me.uxLabelNombre.Location = New System.Drawing.Point(7, 32)
        Me.uxLabelNombre.Name = "uxLabelNombre"
        Me.uxLabelNombre.Size = New System.Drawing.Size(44, 13)
        Me.uxLabelNombre.TabIndex = 0
        Me.uxLabelNombre.Text = "Nombre"
        '
        'uxTextBoxNombre
        '
        Me.uxTextBoxNombre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxTextBoxNombre.Location = New System.Drawing.Point(68, 29)
        Me.uxTextBoxNombre.Name = "uxTextBoxNombre"
        Me.uxTextBoxNombre.Size = New System.Drawing.Size(378, 21)
        Me.uxTextBoxNombre.TabIndex = 1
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
        'TiposModiForm
        '
        Me.AcceptButton = Me.uxButtonGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxButtonSalir
        Me.ClientSize = New System.Drawing.Size(492, 268)
        Me.Controls.Add(Me.uxGroupBox)
        Me.Controls.Add(Me.uxButtonGuardar)
        Me.Controls.Add(Me.uxButtonSalir)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "TiposModiForm"
        Me.NombreId = "@IdTipo"
        Me.NombreIdRegistro = "IdTipo"
        Me.ProcDelete = "up_fe_Tipos_Delete"
        Me.ProcInsert = "up_fe_Tipos_Insert"
        Me.ProcSelect = "up_fe_Tipos_Select"
        Me.ProcUpdate = "up_fe_Tipos_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Añadir / modificar tipos"
        uxToolTipRowGuardar.Control = Me.uxButtonGuardar
        uxToolTipRowGuardar.Texto = "Guarda los cambios realizados."
        uxToolTipRowSalir.Control = Me.uxButtonSalir
        uxToolTipRowSalir.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(uxToolTipRowGuardar)
        Me.ToolTipColeccion.Add(uxToolTipRowSalir)
        Me.uxGroupBox.ResumeLayout(False)
        Me.uxGroupBox.PerformLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxButtonSalir As System.Windows.Forms.Button
    Friend WithEvents uxButtonGuardar As System.Windows.Forms.Button
    Friend WithEvents uxGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents uxLabelNombre As System.Windows.Forms.Label
    Friend WithEvents uxTextBoxNombre As System.Windows.Forms.TextBox
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxLabelDescripcion As System.Windows.Forms.Label
    Friend WithEvents uxTextBoxDescripcion As System.Windows.Forms.TextBox
    Friend WithEvents uxnumNombre As Recursos.LabelNumeric

End Class
