<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormLogin

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents uxPictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents uxtxtUsuario As System.Windows.Forms.TextBox
    Friend WithEvents uxtxtContrasena As System.Windows.Forms.TextBox
    Friend WithEvents uxbtnAceptar As System.Windows.Forms.Button
    Friend WithEvents uxbtnCancelar As System.Windows.Forms.Button

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LoginForm))
        Me.uxtxtUsuario = New System.Windows.Forms.TextBox()
        Me.uxtxtContrasena = New System.Windows.Forms.TextBox()
        Me.uxbtnAceptar = New System.Windows.Forms.Button()
        Me.uxbtnCancelar = New System.Windows.Forms.Button()
        Me.uxPictureBoxLogo = New System.Windows.Forms.PictureBox()
        Me.uxContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.uxMenuCambiarFondo = New System.Windows.Forms.ToolStripMenuItem()
        Me.uxbtnConfigurarConexion = New System.Windows.Forms.Button()
        Me.uxlblSophia = New System.Windows.Forms.Label()
        CType(Me.uxPictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxContextMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxtxtUsuario
        '
        Me.uxtxtUsuario.Location = New System.Drawing.Point(153, 211)
        Me.uxtxtUsuario.Name = "uxtxtUsuario"
        Me.uxtxtUsuario.Size = New System.Drawing.Size(156, 21)
        Me.uxtxtUsuario.TabIndex = 0
        '
        'uxtxtContrasena
        '
        Me.uxtxtContrasena.Location = New System.Drawing.Point(153, 238)
        Me.uxtxtContrasena.Name = "uxtxtContrasena"
        Me.uxtxtContrasena.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.uxtxtContrasena.Size = New System.Drawing.Size(156, 21)
        Me.uxtxtContrasena.TabIndex = 1
        '
        'uxbtnAceptar
        '
        Me.uxbtnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.uxbtnAceptar.Image = CType(resources.GetObject("uxbtnAceptar.Image"), System.Drawing.Image)
        Me.uxbtnAceptar.Location = New System.Drawing.Point(98, 276)
        Me.uxbtnAceptar.Name = "uxbtnAceptar"
        Me.uxbtnAceptar.Size = New System.Drawing.Size(79, 23)
        Me.uxbtnAceptar.TabIndex = 2
        '
        'uxbtnCancelar
        '
        Me.uxbtnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxbtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.uxbtnCancelar.Image = CType(resources.GetObject("uxbtnCancelar.Image"), System.Drawing.Image)
        Me.uxbtnCancelar.Location = New System.Drawing.Point(207, 276)
        Me.uxbtnCancelar.Name = "uxbtnCancelar"
        Me.uxbtnCancelar.Size = New System.Drawing.Size(79, 23)
        Me.uxbtnCancelar.TabIndex = 3
        '
        'uxPictureBoxLogo
        '
        Me.uxPictureBoxLogo.ContextMenuStrip = Me.uxContextMenuStrip
        Me.uxPictureBoxLogo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxPictureBoxLogo.Location = New System.Drawing.Point(0, 0)
        Me.uxPictureBoxLogo.Name = "uxPictureBoxLogo"
        Me.uxPictureBoxLogo.Size = New System.Drawing.Size(368, 431)
        Me.uxPictureBoxLogo.TabIndex = 0
        Me.uxPictureBoxLogo.TabStop = False
        Me.uxPictureBoxLogo.WaitOnLoad = True
        '
        'uxContextMenuStrip
        '
        Me.uxContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuCambiarFondo})
        Me.uxContextMenuStrip.Name = "uxContextMenuStrip"
        Me.uxContextMenuStrip.Size = New System.Drawing.Size(155, 26)
        '
        'uxMenuCambiarFondo
        '
        Me.uxMenuCambiarFondo.Name = "uxMenuCambiarFondo"
        Me.uxMenuCambiarFondo.Size = New System.Drawing.Size(154, 22)
        Me.uxMenuCambiarFondo.Text = "Cambiar fondo"
        '
        'uxbtnConfigurarConexion
        '
        Me.uxbtnConfigurarConexion.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxbtnConfigurarConexion.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.uxbtnConfigurarConexion.Image = CType(resources.GetObject("uxbtnConfigurarConexion.Image"), System.Drawing.Image)
        Me.uxbtnConfigurarConexion.Location = New System.Drawing.Point(10, 400)
        Me.uxbtnConfigurarConexion.Name = "uxbtnConfigurarConexion"
        Me.uxbtnConfigurarConexion.Size = New System.Drawing.Size(83, 23)
        Me.uxbtnConfigurarConexion.TabIndex = 4
        '
        'uxlblSophia
        '
        Me.uxlblSophia.AutoSize = True
        Me.uxlblSophia.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxlblSophia.Location = New System.Drawing.Point(197, 37)
        Me.uxlblSophia.Name = "uxlblSophia"
        Me.uxlblSophia.Size = New System.Drawing.Size(112, 39)
        Me.uxlblSophia.TabIndex = 5
        Me.uxlblSophia.Text = "Sophia"
        '
        'LoginForm
        '
        Me.AcceptButton = Me.uxbtnAceptar
        Me.AplicarEstilosPersonalizados = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonAceptar = Me.uxbtnAceptar
        Me.BotonCancelar = Me.uxbtnCancelar
        Me.BotonConfigurarConexion = Me.uxbtnConfigurarConexion
        Me.CancelButton = Me.uxbtnCancelar
        Me.ClientSize = New System.Drawing.Size(368, 431)
        Me.ControlBox = False
        Me.Controls.Add(Me.uxbtnConfigurarConexion)
        Me.Controls.Add(Me.uxbtnCancelar)
        Me.Controls.Add(Me.uxlblSophia)
        Me.Controls.Add(Me.uxbtnAceptar)
        Me.Controls.Add(Me.uxtxtContrasena)
        Me.Controls.Add(Me.uxtxtUsuario)
        Me.Controls.Add(Me.uxPictureBoxLogo)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MenuCambiarImagenFondo = Me.uxMenuCambiarFondo
        Me.MinimizeBox = False
        Me.Name = "LoginForm"
        Me.PictureBoxFondo = Me.uxPictureBoxLogo
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        Me.TextBoxContrasena = Me.uxtxtContrasena
        Me.TextBoxUsuario = Me.uxtxtUsuario
        CType(Me.uxPictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxContextMenuStrip.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents uxbtnConfigurarConexion As System.Windows.Forms.Button
    Friend WithEvents uxContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents uxMenuCambiarFondo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uxlblSophia As System.Windows.Forms.Label

End Class
