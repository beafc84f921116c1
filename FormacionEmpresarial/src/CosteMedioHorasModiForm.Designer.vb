<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CosteMedioHorasModiForm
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
        Dim uxToolTipRowGuardar As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim uxToolTipRowSalir As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxGroupBox = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.uxnumCosteMedioHora = New Recursos.LabelNumeric
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxGroupBox.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(231, 201)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(297, 201)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxGroupBox
        '
        Me.uxGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxGroupBox.Controls.Add(Me.Label1)
        Me.uxGroupBox.Controls.Add(Me.uxnumCosteMedioHora)
        Me.uxGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.uxGroupBox.Name = "uxGroupBox"
        Me.uxGroupBox.Size = New System.Drawing.Size(345, 183)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Datos del coste medio de la hora"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(271, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "€ / hora"
        '
        'uxnumCosteMedioHora
        '
        Me.uxnumCosteMedioHora.BackColor = System.Drawing.Color.Transparent
        Me.uxnumCosteMedioHora.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumCosteMedioHora.DecimalPlaces = 2
        Me.uxnumCosteMedioHora.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxnumCosteMedioHora.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxnumCosteMedioHora.Label.AutoSize = True
        Me.uxnumCosteMedioHora.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnumCosteMedioHora.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnumCosteMedioHora.Label.Name = "uxlblEtiqueta"
        Me.uxnumCosteMedioHora.Label.Size = New System.Drawing.Size(117, 13)
        Me.uxnumCosteMedioHora.Label.TabIndex = 0
        Me.uxnumCosteMedioHora.Label.Text = "Coste medio de la hora"
        Me.uxnumCosteMedioHora.Location = New System.Drawing.Point(18, 72)
        Me.uxnumCosteMedioHora.MargenPanelControles = 10
        Me.uxnumCosteMedioHora.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnumCosteMedioHora.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.uxnumCosteMedioHora.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnumCosteMedioHora.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnumCosteMedioHora.Name = "uxnumCosteMedioHora"
        Me.uxnumCosteMedioHora.NombreCampo = "CosteHoraMedio"
        Me.uxnumCosteMedioHora.NombreParametro = "@CosteHoraMedio"
        Me.uxnumCosteMedioHora.Size = New System.Drawing.Size(250, 24)
        Me.uxnumCosteMedioHora.TabIndex = 0
        Me.uxnumCosteMedioHora.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnumCosteMedioHora.ThousandsSeparator = False
        Me.uxnumCosteMedioHora.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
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
        'CosteMedioHorasModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(369, 266)
        Me.Controls.Add(Me.uxGroupBox)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "CosteMedioHorasModiForm"
        Me.NombreId = "@IdCosteHoraMedio"
        Me.NombreIdRegistro = "IdCosteHoraMedio"
        Me.ProcDelete = "up_fe_CostesHorasMedios_Delete"
        Me.ProcInsert = "up_fe_CostesHorasMedios_Insert"
        Me.ProcSelect = "up_fe_CostesHorasMedios_Select"
        Me.ProcUpdate = "up_fe_CostesHorasMedios_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Billetes16"
        Me.Text = "Añadir / modificar costes medio de la hora"
        uxToolTipRowGuardar.Control = Me.uxbtnGuardar
        uxToolTipRowGuardar.Texto = "Guarda los cambios realizados."
        uxToolTipRowSalir.Control = Me.uxbtnSalir
        uxToolTipRowSalir.Texto = "Cierra el formulario actual."
        ToolTipColeccion.Add(uxToolTipRowGuardar)
        ToolTipColeccion.Add(uxToolTipRowSalir)
        Me.uxGroupBox.ResumeLayout(False)
        Me.uxGroupBox.PerformLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxnumCosteMedioHora As Recursos.LabelNumeric
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
