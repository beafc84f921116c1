<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AvisoActualizacionRemotoForm
	Inherits Recursos.Comun.ControlUX.GalvaraFormAvisoActualizacionRemoto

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
		Me.uxbtnAceptar = New System.Windows.Forms.Button
		Me.uxgbx = New System.Windows.Forms.GroupBox
		Me.uxlblContador = New System.Windows.Forms.Label
		Me.uxlblTiempo = New System.Windows.Forms.Label
		Me.uxPictureBox = New System.Windows.Forms.PictureBox
		Me.uxlblTexto = New System.Windows.Forms.Label
		Me.uxgbx.SuspendLayout()
		CType(Me.uxPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'uxbtnAceptar
		'
		Me.uxbtnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.uxbtnAceptar.Location = New System.Drawing.Point(89, 246)
		Me.uxbtnAceptar.Name = "uxbtnAceptar"
		Me.uxbtnAceptar.Size = New System.Drawing.Size(120, 40)
		Me.uxbtnAceptar.TabIndex = 1
		Me.uxbtnAceptar.Tag = ""
		Me.uxbtnAceptar.Text = "Aceptar"
		Me.uxbtnAceptar.UseVisualStyleBackColor = True
		'
		'uxgbx
		'
		Me.uxgbx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
		Me.uxgbx.Controls.Add(Me.uxlblContador)
		Me.uxgbx.Controls.Add(Me.uxlblTiempo)
		Me.uxgbx.Controls.Add(Me.uxPictureBox)
		Me.uxgbx.Controls.Add(Me.uxlblTexto)
		Me.uxgbx.Location = New System.Drawing.Point(15, 6)
		Me.uxgbx.Name = "uxgbx"
		Me.uxgbx.Size = New System.Drawing.Size(268, 234)
		Me.uxgbx.TabIndex = 0
		Me.uxgbx.TabStop = False
		'
		'uxlblContador
		'
		Me.uxlblContador.AutoSize = True
		Me.uxlblContador.Location = New System.Drawing.Point(162, 194)
		Me.uxlblContador.Name = "uxlblContador"
		Me.uxlblContador.Size = New System.Drawing.Size(43, 13)
		Me.uxlblContador.TabIndex = 2
		Me.uxlblContador.Text = "30 seg."
		'
		'uxlblTiempo
		'
		Me.uxlblTiempo.AutoSize = True
		Me.uxlblTiempo.Location = New System.Drawing.Point(63, 194)
		Me.uxlblTiempo.Name = "uxlblTiempo"
		Me.uxlblTiempo.Size = New System.Drawing.Size(89, 13)
		Me.uxlblTiempo.TabIndex = 1
		Me.uxlblTiempo.Text = "Tiempo restante:"
		'
		'uxPictureBox
		'
		Me.uxPictureBox.Location = New System.Drawing.Point(118, 19)
		Me.uxPictureBox.Name = "uxPictureBox"
		Me.uxPictureBox.Size = New System.Drawing.Size(32, 32)
		Me.uxPictureBox.TabIndex = 1
		Me.uxPictureBox.TabStop = False
		'
		'uxlblTexto
		'
		Me.uxlblTexto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.uxlblTexto.Location = New System.Drawing.Point(6, 62)
		Me.uxlblTexto.Name = "uxlblTexto"
		Me.uxlblTexto.Size = New System.Drawing.Size(257, 127)
		Me.uxlblTexto.TabIndex = 0
		Me.uxlblTexto.Text = "Se requiere que cierre la aplicación para poder actualizarla en el servidor remot" & _
			"o. Se cerrará automáticamente pasados unos instantes. Guarde su trabajo. Si des" & _
			"ea cerrar ahora presione Aceptar."
		'
		'AvisoActualizacionRemotoForm
		'
		Me.AcceptButton = Me.uxbtnAceptar
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(298, 298)
		Me.ControlBox = False
		Me.Controls.Add(Me.uxgbx)
		Me.Controls.Add(Me.uxbtnAceptar)
		Me.DoubleBuffered = True
		Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.MinimumSize = New System.Drawing.Size(300, 300)
		Me.Name = "AvisoActualizacionRemotoForm"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Atención"
		Me.TopMost = True
		Me.uxgbx.ResumeLayout(False)
		Me.uxgbx.PerformLayout()
		CType(Me.uxPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents uxbtnAceptar As System.Windows.Forms.Button
	Friend WithEvents uxgbx As System.Windows.Forms.GroupBox
	Friend WithEvents uxlblTexto As System.Windows.Forms.Label
	Friend WithEvents uxPictureBox As System.Windows.Forms.PictureBox
	Friend WithEvents uxlblContador As System.Windows.Forms.Label
	Friend WithEvents uxlblTiempo As System.Windows.Forms.Label

End Class
