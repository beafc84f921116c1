<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientesDatosFTFEWebForm
    Inherits Recursos.Comun.ControlUX.GalvaraForm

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
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxWebBrowser = New System.Windows.Forms.WebBrowser
        Me.uxbtnRefrescar = New System.Windows.Forms.Button
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        '
        'uxWebBrowser
        '
        Me.uxWebBrowser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxWebBrowser.Location = New System.Drawing.Point(0, 0)
        Me.uxWebBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.uxWebBrowser.Name = "uxWebBrowser"
        Me.uxWebBrowser.Size = New System.Drawing.Size(1018, 736)
        Me.uxWebBrowser.TabIndex = 0
        '
        'uxbtnRefrescar
        '
        Me.uxbtnRefrescar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnRefrescar.Location = New System.Drawing.Point(876, 674)
        Me.uxbtnRefrescar.Name = "uxbtnRefrescar"
        Me.uxbtnRefrescar.Size = New System.Drawing.Size(111, 50)
        Me.uxbtnRefrescar.TabIndex = 1
        Me.uxbtnRefrescar.Tag = "Refrescar"
        Me.uxbtnRefrescar.Text = "Refrescar"
        Me.uxbtnRefrescar.UseVisualStyleBackColor = True
        '
        'ClientesDatosFTFEWebForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 736)
        Me.Controls.Add(Me.uxbtnRefrescar)
        Me.Controls.Add(Me.uxWebBrowser)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MinimumSize = New System.Drawing.Size(480, 320)
        Me.Name = "ClientesDatosFTFEWebForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Internet16"
        Me.Text = "Acceso a la web de la Fundación Tripartita"
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxWebBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents uxbtnRefrescar As System.Windows.Forms.Button
End Class
