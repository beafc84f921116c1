<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CambiarContrasenaForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormCambiarContrasena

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
        Me.uxtxtContrasena = New System.Windows.Forms.TextBox()
        Me.uxbtnAceptar = New System.Windows.Forms.Button()
        Me.uxbtnCancelar = New System.Windows.Forms.Button()
        Me.uxtxtConfirmar = New System.Windows.Forms.TextBox()
        Me.uxlblContrasena = New System.Windows.Forms.Label()
        Me.uxlblConfirmar = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'uxtxtContrasena
        '
        Me.uxtxtContrasena.Location = New System.Drawing.Point(33, 25)
        Me.uxtxtContrasena.Name = "uxtxtContrasena"
        Me.uxtxtContrasena.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.uxtxtContrasena.Size = New System.Drawing.Size(228, 21)
        Me.uxtxtContrasena.TabIndex = 1
        '
        'uxbtnAceptar
        '
        Me.uxbtnAceptar.Location = New System.Drawing.Point(33, 102)
        Me.uxbtnAceptar.Name = "uxbtnAceptar"
        Me.uxbtnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.uxbtnAceptar.TabIndex = 4
        Me.uxbtnAceptar.Text = "Aceptar"
        Me.uxbtnAceptar.UseVisualStyleBackColor = True
        '
        'uxbtnCancelar
        '
        Me.uxbtnCancelar.Location = New System.Drawing.Point(186, 102)
        Me.uxbtnCancelar.Name = "uxbtnCancelar"
        Me.uxbtnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.uxbtnCancelar.TabIndex = 5
        Me.uxbtnCancelar.Text = "Cancelar"
        Me.uxbtnCancelar.UseVisualStyleBackColor = True
        '
        'uxtxtConfirmar
        '
        Me.uxtxtConfirmar.Location = New System.Drawing.Point(33, 64)
        Me.uxtxtConfirmar.Name = "uxtxtConfirmar"
        Me.uxtxtConfirmar.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.uxtxtConfirmar.Size = New System.Drawing.Size(228, 21)
        Me.uxtxtConfirmar.TabIndex = 3
        '
        'uxlblContrasena
        '
        Me.uxlblContrasena.AutoSize = True
        Me.uxlblContrasena.Location = New System.Drawing.Point(33, 9)
        Me.uxlblContrasena.Name = "uxlblContrasena"
        Me.uxlblContrasena.Size = New System.Drawing.Size(164, 13)
        Me.uxlblContrasena.TabIndex = 0
        Me.uxlblContrasena.Text = "Introduzca la contraseña nueva:"
        '
        'uxlblConfirmar
        '
        Me.uxlblConfirmar.AutoSize = True
        Me.uxlblConfirmar.Location = New System.Drawing.Point(33, 48)
        Me.uxlblConfirmar.Name = "uxlblConfirmar"
        Me.uxlblConfirmar.Size = New System.Drawing.Size(62, 13)
        Me.uxlblConfirmar.TabIndex = 2
        Me.uxlblConfirmar.Text = "Confírmela:"
        '
        'CambiarContrasenaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 136)
        Me.Controls.Add(Me.uxlblConfirmar)
        Me.Controls.Add(Me.uxlblContrasena)
        Me.Controls.Add(Me.uxtxtConfirmar)
        Me.Controls.Add(Me.uxbtnCancelar)
        Me.Controls.Add(Me.uxbtnAceptar)
        Me.Controls.Add(Me.uxtxtContrasena)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "CambiarContrasenaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cambiar contraseña"
        Me.TextBoxAceptar = Me.uxbtnAceptar
        Me.TextBoxCancelar = Me.uxbtnCancelar
        Me.TextBoxConfirmar = Me.uxtxtConfirmar
        Me.TextBoxContrasena = Me.uxtxtContrasena
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents uxtxtContrasena As System.Windows.Forms.TextBox
    Friend WithEvents uxbtnAceptar As System.Windows.Forms.Button
    Friend WithEvents uxbtnCancelar As System.Windows.Forms.Button
    Friend WithEvents uxtxtConfirmar As System.Windows.Forms.TextBox
    Friend WithEvents uxlblContrasena As System.Windows.Forms.Label
    Friend WithEvents uxlblConfirmar As System.Windows.Forms.Label
End Class
