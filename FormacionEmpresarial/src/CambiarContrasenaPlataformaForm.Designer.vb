<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CambiarContrasenaPlataformaForm
    Inherits Recursos.Comun.ControlUX.GalvaraForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxtxtContrasena = New Recursos.LabelText()
        Me.uxtxtConfirmarContrasena = New Recursos.LabelText()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'uxtxtContrasena
        '
        Me.uxtxtContrasena.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtContrasena.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtContrasena.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtContrasena.Estilo = Recursos.LabelBase.EstiloControl.EtiquetaArriba
        Me.uxtxtContrasena.Formato = Nothing
        Me.uxtxtContrasena.Label.AutoSize = True
        Me.uxtxtContrasena.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtContrasena.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtContrasena.Label.Name = "uxlblEtiqueta"
        Me.uxtxtContrasena.Label.Size = New System.Drawing.Size(61, 13)
        Me.uxtxtContrasena.Label.TabIndex = 0
        Me.uxtxtContrasena.Label.Text = "Contraseña"
        Me.uxtxtContrasena.Location = New System.Drawing.Point(22, 20)
        Me.uxtxtContrasena.MargenPanelControles = 0
        Me.uxtxtContrasena.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtContrasena.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtContrasena.Multiline = False
        Me.uxtxtContrasena.Name = "uxtxtContrasena"
        Me.uxtxtContrasena.NombreCampo = Nothing
        Me.uxtxtContrasena.NombreParametro = Nothing
        Me.uxtxtContrasena.Size = New System.Drawing.Size(250, 37)
        Me.uxtxtContrasena.TabIndex = 0
        Me.uxtxtContrasena.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtContrasena.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Normal
        '
        'uxtxtConfirmarContrasena
        '
        Me.uxtxtConfirmarContrasena.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtConfirmarContrasena.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtConfirmarContrasena.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtConfirmarContrasena.Estilo = Recursos.LabelBase.EstiloControl.EtiquetaArriba
        Me.uxtxtConfirmarContrasena.Formato = Nothing
        Me.uxtxtConfirmarContrasena.Label.AutoSize = True
        Me.uxtxtConfirmarContrasena.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtConfirmarContrasena.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtConfirmarContrasena.Label.Name = "uxlblEtiqueta"
        Me.uxtxtConfirmarContrasena.Label.Size = New System.Drawing.Size(107, 13)
        Me.uxtxtConfirmarContrasena.Label.TabIndex = 0
        Me.uxtxtConfirmarContrasena.Label.Text = "Confirmar contraseña"
        Me.uxtxtConfirmarContrasena.Location = New System.Drawing.Point(22, 70)
        Me.uxtxtConfirmarContrasena.MargenPanelControles = 0
        Me.uxtxtConfirmarContrasena.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtConfirmarContrasena.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtConfirmarContrasena.Multiline = False
        Me.uxtxtConfirmarContrasena.Name = "uxtxtConfirmarContrasena"
        Me.uxtxtConfirmarContrasena.NombreCampo = Nothing
        Me.uxtxtConfirmarContrasena.NombreParametro = Nothing
        Me.uxtxtConfirmarContrasena.Size = New System.Drawing.Size(250, 38)
        Me.uxtxtConfirmarContrasena.TabIndex = 1
        Me.uxtxtConfirmarContrasena.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtConfirmarContrasena.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Normal
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(156, 141)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(222, 141)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 3
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'CambiarContrasenaPlataformaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 208)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxtxtConfirmarContrasena)
        Me.Controls.Add(Me.uxtxtContrasena)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "CambiarContrasenaPlataformaForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Contrasena16"
        Me.Text = "Cambiar contraseña"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxtxtContrasena As Recursos.LabelText
    Friend WithEvents uxtxtConfirmarContrasena As Recursos.LabelText
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
End Class
