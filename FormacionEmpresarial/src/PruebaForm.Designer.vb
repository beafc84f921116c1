<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PruebaForm
  Inherits System.Windows.Forms.Form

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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PruebaForm))
    Me.Label1 = New System.Windows.Forms.Label()
    Me.PictureBoxI1 = New Recursos.PictureBoxI()
    CType(Me.PictureBoxI1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.Color.Gray
    Me.Label1.ForeColor = System.Drawing.Color.White
    Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
    Me.Label1.Location = New System.Drawing.Point(30, 28)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(190, 92)
    Me.Label1.TabIndex = 0
    Me.Label1.Text = "Label1 jsakjldhaskldh klashdhasdkj hasdkjasd ,sakldasñkl djklasjdklasjdklasjd kla" & _
        "sjdlkjasljdklasj dlasjdñaslk djasd klasjdkljañkldja skljdlasjdasjdñklas ñkasjdlk" & _
        "asjdklasjdljasñdasñ ldjñlaskjdñlasjdasd"
    '
    'PictureBoxI1
    '
    Me.PictureBoxI1.BackColor = System.Drawing.Color.Transparent
    Me.PictureBoxI1.BackgroundImage = CType(resources.GetObject("PictureBoxI1.BackgroundImage"), System.Drawing.Image)
    Me.PictureBoxI1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.PictureBoxI1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PictureBoxI1.Image = Nothing
    Me.PictureBoxI1.Location = New System.Drawing.Point(0, 0)
    Me.PictureBoxI1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.PictureBoxI1.Name = "PictureBoxI1"
    Me.PictureBoxI1.Rotacion = Recursos.PictureBoxI.TipoRotacion.Rotacion0
    Me.PictureBoxI1.Size = New System.Drawing.Size(250, 149)
    Me.PictureBoxI1.TabIndex = 1
    Me.PictureBoxI1.TabStop = False
    Me.PictureBoxI1.Volteado = Recursos.PictureBoxI.TipoVolteado.SinVolteo
    '
    'PruebaForm
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.Gray
    Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.ClientSize = New System.Drawing.Size(250, 149)
    Me.ControlBox = False
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.PictureBoxI1)
    Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "PruebaForm"
    Me.ShowIcon = False
    Me.ShowInTaskbar = False
    Me.Text = "PruebaForm"
    Me.TopMost = True
    Me.TransparencyKey = System.Drawing.Color.Gray
    CType(Me.PictureBoxI1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxI1 As Recursos.PictureBoxI
End Class
