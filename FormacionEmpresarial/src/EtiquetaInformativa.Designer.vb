<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EtiquetaInformativa
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EtiquetaInformativa))
        Me.uxlblTitulo = New System.Windows.Forms.Label()
        Me.uxlblContenido = New System.Windows.Forms.Label()
        Me.uxlblFecha = New System.Windows.Forms.Label()
        Me.uxpnl = New System.Windows.Forms.Panel()
        Me.uxPictureBox = New Recursos.PictureBoxI()
        CType(Me.uxPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxlblTitulo
        '
        Me.uxlblTitulo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlblTitulo.AutoSize = True
        Me.uxlblTitulo.BackColor = System.Drawing.Color.Transparent
        Me.uxlblTitulo.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxlblTitulo.Location = New System.Drawing.Point(24, 4)
        Me.uxlblTitulo.Name = "uxlblTitulo"
        Me.uxlblTitulo.Size = New System.Drawing.Size(40, 18)
        Me.uxlblTitulo.TabIndex = 0
        Me.uxlblTitulo.Text = "Título"
        '
        'uxlblContenido
        '
        Me.uxlblContenido.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlblContenido.AutoSize = True
        Me.uxlblContenido.BackColor = System.Drawing.Color.Transparent
        Me.uxlblContenido.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxlblContenido.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.uxlblContenido.Location = New System.Drawing.Point(24, 21)
        Me.uxlblContenido.Name = "uxlblContenido"
        Me.uxlblContenido.Size = New System.Drawing.Size(59, 16)
        Me.uxlblContenido.TabIndex = 1
        Me.uxlblContenido.Text = "Contenido"
        '
        'uxlblFecha
        '
        Me.uxlblFecha.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlblFecha.AutoSize = True
        Me.uxlblFecha.BackColor = System.Drawing.Color.Transparent
        Me.uxlblFecha.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxlblFecha.Location = New System.Drawing.Point(260, 4)
        Me.uxlblFecha.Name = "uxlblFecha"
        Me.uxlblFecha.Size = New System.Drawing.Size(41, 18)
        Me.uxlblFecha.TabIndex = 2
        Me.uxlblFecha.Text = "Fecha"
        '
        'uxpnl
        '
        Me.uxpnl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnl.BackColor = System.Drawing.Color.Transparent
        Me.uxpnl.Location = New System.Drawing.Point(3, 40)
        Me.uxpnl.Name = "uxpnl"
        Me.uxpnl.Size = New System.Drawing.Size(294, 107)
        Me.uxpnl.TabIndex = 3
        '
        'uxPictureBox
        '
        Me.uxPictureBox.Image = Nothing
        Me.uxPictureBox.Location = New System.Drawing.Point(4, 5)
        Me.uxPictureBox.Name = "uxPictureBox"
        Me.uxPictureBox.Rotacion = Recursos.PictureBoxI.TipoRotacion.Rotacion0
        Me.uxPictureBox.Size = New System.Drawing.Size(16, 16)
        Me.uxPictureBox.TabIndex = 0
        Me.uxPictureBox.TabStop = False
        Me.uxPictureBox.Volteado = Recursos.PictureBoxI.TipoVolteado.SinVolteo
        '
        'EtiquetaInformativa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.uxpnl)
        Me.Controls.Add(Me.uxlblFecha)
        Me.Controls.Add(Me.uxlblContenido)
        Me.Controls.Add(Me.uxlblTitulo)
        Me.Controls.Add(Me.uxPictureBox)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "EtiquetaInformativa"
        Me.Size = New System.Drawing.Size(300, 150)
        CType(Me.uxPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents uxPictureBox As Recursos.PictureBoxI
    Friend WithEvents uxlblTitulo As System.Windows.Forms.Label
    Friend WithEvents uxlblContenido As System.Windows.Forms.Label
    Friend WithEvents uxlblFecha As System.Windows.Forms.Label
    Friend WithEvents uxpnl As System.Windows.Forms.Panel

End Class
