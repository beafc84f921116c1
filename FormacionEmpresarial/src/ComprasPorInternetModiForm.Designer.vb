<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ComprasPorInternetModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Dim ct_9 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim ct_10 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim ttr_3 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ttr_4 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxgbx = New System.Windows.Forms.GroupBox
        Me.uxcmbEstado = New Recursos.LabelCombo
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbx.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(249, 208)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(315, 208)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxgbx
        '
        Me.uxgbx.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbx.Controls.Add(Me.uxcmbEstado)
        Me.uxgbx.Location = New System.Drawing.Point(6, 6)
        Me.uxgbx.Name = "uxgbx"
        Me.uxgbx.Size = New System.Drawing.Size(369, 198)
        Me.uxgbx.TabIndex = 0
        Me.uxgbx.TabStop = False
        Me.uxgbx.Text = "Estado de la solicitud"
        '
        'uxcmbEstado
        '
        Me.uxcmbEstado.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbEstado.ColorFoco = System.Drawing.Color.LightCyan
        ct_9.Nombre = "Aceptada"
        ct_9.Valor = 0
        ct_10.Nombre = "Rechazada"
        ct_10.Valor = 1
        Me.uxcmbEstado.CustomTable.Add(ct_9)
        Me.uxcmbEstado.CustomTable.Add(ct_10)
        Me.uxcmbEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbEstado.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxcmbEstado.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxcmbEstado.Label.AutoSize = True
        Me.uxcmbEstado.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbEstado.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbEstado.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbEstado.Label.Name = "uxlblEtiqueta"
        Me.uxcmbEstado.Label.Size = New System.Drawing.Size(40, 13)
        Me.uxcmbEstado.Label.TabIndex = 0
        Me.uxcmbEstado.Label.Text = "Estado"
        Me.uxcmbEstado.Location = New System.Drawing.Point(53, 45)
        Me.uxcmbEstado.MargenPanelControles = -40
        Me.uxcmbEstado.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbEstado.MiembroMostrar = Nothing
        Me.uxcmbEstado.MiembroValor = Nothing
        Me.uxcmbEstado.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbEstado.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Simple
        Me.uxcmbEstado.Name = "uxcmbEstado"
        Me.uxcmbEstado.NombreCampo = "Rechazada"
        Me.uxcmbEstado.NombreParametro = "@Rechazada"
        Me.uxcmbEstado.ProcSelect = Nothing
        Me.uxcmbEstado.SeleccionarSiempre = True
        Me.uxcmbEstado.Size = New System.Drawing.Size(250, 24)
        Me.uxcmbEstado.TabIndex = 0
        Me.uxcmbEstado.UsarCustomTable = True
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
        Me.uxMenuGrid.Size = New System.Drawing.Size(198, 286)
        '
        'ComprasPorInternetModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonGuardar = Me.uxbtnGuardar
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(380, 272)
        Me.Controls.Add(Me.uxgbx)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "ComprasPorInternetModiForm"
        Me.NombreId = "@IdCompra"
        Me.NombreIdRegistro = "IdCompra"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_Compras_Select"
        Me.ProcUpdate = "up_fe_Compras_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cambiar estado solicitud"
        ttr_3.Control = Me.uxbtnGuardar
        ttr_3.Texto = "Guarda los cambios realizados."
        ttr_4.Control = Me.uxbtnSalir
        ttr_4.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(ttr_3)
        Me.ToolTipColeccion.Add(ttr_4)
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbx.ResumeLayout(False)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxgbx As System.Windows.Forms.GroupBox
    Friend WithEvents uxcmbEstado As Recursos.LabelCombo
End Class
