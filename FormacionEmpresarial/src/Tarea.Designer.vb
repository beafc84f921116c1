<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tarea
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
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxtxtDescripcion = New Recursos.TextBoxI
        Me.uxtxtComentario = New Recursos.TextBoxI
        Me.uxlblDescripcion = New System.Windows.Forms.Label
        Me.uxlblComentario = New System.Windows.Forms.Label
        Me.uxlblFechaFin = New System.Windows.Forms.Label
        Me.uxpckFechaFin = New Recursos.DateTimePickerI
        Me.uxnudHoras = New Recursos.NumericUpDownI
        Me.uxlblHoras = New System.Windows.Forms.Label
        CType(Me.uxnudHoras, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uxbtnGuardar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uxbtnGuardar.Location = New System.Drawing.Point(215, 229)
        Me.uxbtnGuardar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.uxbtnGuardar.Name = "uxbtnGuardar"
        Me.uxbtnGuardar.Size = New System.Drawing.Size(75, 28)
        Me.uxbtnGuardar.TabIndex = 8
        Me.uxbtnGuardar.Text = "Guardar"
        Me.uxbtnGuardar.UseVisualStyleBackColor = True
        '
        'uxtxtDescripcion
        '
        Me.uxtxtDescripcion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtDescripcion.Location = New System.Drawing.Point(10, 26)
        Me.uxtxtDescripcion.Multiline = True
        Me.uxtxtDescripcion.Name = "uxtxtDescripcion"
        Me.uxtxtDescripcion.Size = New System.Drawing.Size(280, 70)
        Me.uxtxtDescripcion.TabIndex = 1
        Me.uxtxtDescripcion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Ninguno
        '
        'uxtxtComentario
        '
        Me.uxtxtComentario.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtComentario.Location = New System.Drawing.Point(10, 121)
        Me.uxtxtComentario.Multiline = True
        Me.uxtxtComentario.Name = "uxtxtComentario"
        Me.uxtxtComentario.Size = New System.Drawing.Size(280, 70)
        Me.uxtxtComentario.TabIndex = 3
        Me.uxtxtComentario.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Ninguno
        '
        'uxlblDescripcion
        '
        Me.uxlblDescripcion.AutoSize = True
        Me.uxlblDescripcion.Location = New System.Drawing.Point(10, 7)
        Me.uxlblDescripcion.Name = "uxlblDescripcion"
        Me.uxlblDescripcion.Size = New System.Drawing.Size(67, 16)
        Me.uxlblDescripcion.TabIndex = 0
        Me.uxlblDescripcion.Text = "Descripción"
        '
        'uxlblComentario
        '
        Me.uxlblComentario.AutoSize = True
        Me.uxlblComentario.Location = New System.Drawing.Point(10, 102)
        Me.uxlblComentario.Name = "uxlblComentario"
        Me.uxlblComentario.Size = New System.Drawing.Size(66, 16)
        Me.uxlblComentario.TabIndex = 2
        Me.uxlblComentario.Text = "Comentario"
        '
        'uxlblFechaFin
        '
        Me.uxlblFechaFin.AutoSize = True
        Me.uxlblFechaFin.Location = New System.Drawing.Point(10, 208)
        Me.uxlblFechaFin.Name = "uxlblFechaFin"
        Me.uxlblFechaFin.Size = New System.Drawing.Size(69, 16)
        Me.uxlblFechaFin.TabIndex = 4
        Me.uxlblFechaFin.Text = "Fecha de fin"
        '
        'uxpckFechaFin
        '
        Me.uxpckFechaFin.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFechaFin.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Lunes
        Me.uxpckFechaFin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaFin.Location = New System.Drawing.Point(79, 204)
        Me.uxpckFechaFin.Name = "uxpckFechaFin"
        Me.uxpckFechaFin.Size = New System.Drawing.Size(92, 20)
        Me.uxpckFechaFin.TabIndex = 5
        Me.uxpckFechaFin.Value = New Date(2009, 6, 4, 0, 0, 0, 0)
        '
        'uxnudHoras
        '
        Me.uxnudHoras.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnudHoras.Location = New System.Drawing.Point(79, 227)
        Me.uxnudHoras.Name = "uxnudHoras"
        Me.uxnudHoras.Size = New System.Drawing.Size(72, 20)
        Me.uxnudHoras.TabIndex = 7
        '
        'uxlblHoras
        '
        Me.uxlblHoras.AutoSize = True
        Me.uxlblHoras.Location = New System.Drawing.Point(10, 229)
        Me.uxlblHoras.Name = "uxlblHoras"
        Me.uxlblHoras.Size = New System.Drawing.Size(37, 16)
        Me.uxlblHoras.TabIndex = 6
        Me.uxlblHoras.Text = "Horas"
        '
        'Tarea
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.uxlblHoras)
        Me.Controls.Add(Me.uxnudHoras)
        Me.Controls.Add(Me.uxpckFechaFin)
        Me.Controls.Add(Me.uxlblFechaFin)
        Me.Controls.Add(Me.uxlblComentario)
        Me.Controls.Add(Me.uxlblDescripcion)
        Me.Controls.Add(Me.uxtxtComentario)
        Me.Controls.Add(Me.uxtxtDescripcion)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Tarea"
        Me.Size = New System.Drawing.Size(300, 260)
        CType(Me.uxnudHoras, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxtxtDescripcion As Recursos.TextBoxI
    Friend WithEvents uxtxtComentario As Recursos.TextBoxI
    Friend WithEvents uxlblDescripcion As System.Windows.Forms.Label
    Friend WithEvents uxlblComentario As System.Windows.Forms.Label
    Friend WithEvents uxlblFechaFin As System.Windows.Forms.Label
    Friend WithEvents uxpckFechaFin As Recursos.DateTimePickerI
    Friend WithEvents uxnudHoras As Recursos.NumericUpDownI
    Friend WithEvents uxlblHoras As System.Windows.Forms.Label

End Class
