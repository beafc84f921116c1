<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AlertaForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AlertaForm))
        Me.uxlblAlerta = New System.Windows.Forms.Label()
        Me.PictureBoxI1 = New Recursos.PictureBoxI()
        Me.uxlblTexto = New System.Windows.Forms.Label()
        CType(Me.PictureBoxI1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxlblAlerta
        '
        Me.uxlblAlerta.AutoSize = True
        Me.uxlblAlerta.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxlblAlerta.Location = New System.Drawing.Point(53, 12)
        Me.uxlblAlerta.Name = "uxlblAlerta"
        Me.uxlblAlerta.Size = New System.Drawing.Size(40, 14)
        Me.uxlblAlerta.TabIndex = 0
        Me.uxlblAlerta.Text = "Alerta"
        '
        'PictureBoxI1
        '
        Me.PictureBoxI1.Image = CType(resources.GetObject("PictureBoxI1.Image"), System.Drawing.Image)
        Me.PictureBoxI1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBoxI1.Name = "PictureBoxI1"
        Me.PictureBoxI1.Rotacion = Recursos.PictureBoxI.TipoRotacion.Rotacion0
        Me.PictureBoxI1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxI1.TabIndex = 1
        Me.PictureBoxI1.TabStop = False
        Me.PictureBoxI1.Volteado = Recursos.PictureBoxI.TipoVolteado.SinVolteo
        '
        'uxlblTexto
        '
        Me.uxlblTexto.Location = New System.Drawing.Point(53, 30)
        Me.uxlblTexto.Name = "uxlblTexto"
        Me.uxlblTexto.Size = New System.Drawing.Size(270, 65)
        Me.uxlblTexto.TabIndex = 2
        Me.uxlblTexto.Text = "Texto de la alerta"
        '
        'AlertaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(335, 104)
        Me.Controls.Add(Me.uxlblTexto)
        Me.Controls.Add(Me.PictureBoxI1)
        Me.Controls.Add(Me.uxlblAlerta)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AlertaForm"
        CType(Me.PictureBoxI1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents uxlblAlerta As System.Windows.Forms.Label
    Friend WithEvents PictureBoxI1 As Recursos.PictureBoxI
    Friend WithEvents uxlblTexto As System.Windows.Forms.Label
End Class
