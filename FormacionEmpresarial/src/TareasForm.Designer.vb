<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TareasForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TareasForm))
        Me.uxSplitContainer = New System.Windows.Forms.SplitContainer
        Me.uxTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel
        Me.EtiquetaInformativa1 = New FormacionEmpresarial.EtiquetaInformativa
        Me.EtiquetaInformativa2 = New FormacionEmpresarial.EtiquetaInformativa
        Me.uxTarea = New TareaPrueba
        Me.uxToolStrip = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.uxSplitContainer.Panel1.SuspendLayout()
        Me.uxSplitContainer.Panel2.SuspendLayout()
        Me.uxSplitContainer.SuspendLayout()
        Me.uxTableLayoutPanel.SuspendLayout()
        Me.uxToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxSplitContainer
        '
        Me.uxSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.uxSplitContainer.Name = "uxSplitContainer"
        '
        'uxSplitContainer.Panel1
        '
        Me.uxSplitContainer.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.uxSplitContainer.Panel1.BackgroundImage = CType(resources.GetObject("uxSplitContainer.Panel1.BackgroundImage"), System.Drawing.Image)
        Me.uxSplitContainer.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxSplitContainer.Panel1.Controls.Add(Me.uxTableLayoutPanel)
        Me.uxSplitContainer.Panel1.Padding = New System.Windows.Forms.Padding(8)
        '
        'uxSplitContainer.Panel2
        '
        Me.uxSplitContainer.Panel2.BackColor = System.Drawing.Color.White
        Me.uxSplitContainer.Panel2.Controls.Add(Me.uxToolStrip)
        Me.uxSplitContainer.Panel2.Controls.Add(Me.uxTarea)
        Me.uxSplitContainer.Size = New System.Drawing.Size(600, 700)
        Me.uxSplitContainer.SplitterDistance = 252
        Me.uxSplitContainer.TabIndex = 0
        '
        'uxTableLayoutPanel
        '
        Me.uxTableLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.uxTableLayoutPanel.ColumnCount = 1
        Me.uxTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.uxTableLayoutPanel.Controls.Add(Me.EtiquetaInformativa1, 0, 0)
        Me.uxTableLayoutPanel.Controls.Add(Me.EtiquetaInformativa2, 0, 1)
        Me.uxTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxTableLayoutPanel.Location = New System.Drawing.Point(8, 8)
        Me.uxTableLayoutPanel.Name = "uxTableLayoutPanel"
        Me.uxTableLayoutPanel.RowCount = 3
        Me.uxTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.uxTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.uxTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.uxTableLayoutPanel.Size = New System.Drawing.Size(236, 684)
        Me.uxTableLayoutPanel.TabIndex = 1
        '
        'EtiquetaInformativa1
        '
        Me.EtiquetaInformativa1.BackColor = System.Drawing.Color.White
        Me.EtiquetaInformativa1.BackgroundImage = CType(resources.GetObject("EtiquetaInformativa1.BackgroundImage"), System.Drawing.Image)
        Me.EtiquetaInformativa1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EtiquetaInformativa1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiquetaInformativa1.Desplegado = False
        Me.EtiquetaInformativa1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EtiquetaInformativa1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaInformativa1.Location = New System.Drawing.Point(3, 3)
        Me.EtiquetaInformativa1.Name = "EtiquetaInformativa1"
        Me.EtiquetaInformativa1.Size = New System.Drawing.Size(230, 39)
        Me.EtiquetaInformativa1.TabIndex = 0
        '
        'EtiquetaInformativa2
        '
        Me.EtiquetaInformativa2.BackColor = System.Drawing.Color.White
        Me.EtiquetaInformativa2.BackgroundImage = CType(resources.GetObject("EtiquetaInformativa2.BackgroundImage"), System.Drawing.Image)
        Me.EtiquetaInformativa2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EtiquetaInformativa2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiquetaInformativa2.Desplegado = False
        Me.EtiquetaInformativa2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EtiquetaInformativa2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaInformativa2.Location = New System.Drawing.Point(3, 48)
        Me.EtiquetaInformativa2.Name = "EtiquetaInformativa2"
        Me.EtiquetaInformativa2.Size = New System.Drawing.Size(230, 39)
        Me.EtiquetaInformativa2.TabIndex = 1
        '
        'uxTarea
        '
        Me.uxTarea.BackColor = System.Drawing.Color.White
        Me.uxTarea.BackgroundImage = CType(resources.GetObject("uxTarea.BackgroundImage"), System.Drawing.Image)
        Me.uxTarea.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxTarea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxTarea.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxTarea.Location = New System.Drawing.Point(0, 0)
        Me.uxTarea.MinimumSize = New System.Drawing.Size(460, 420)
        Me.uxTarea.Name = "uxTarea"
        Me.uxTarea.Size = New System.Drawing.Size(460, 700)
        Me.uxTarea.TabIndex = 0
        '
        'uxToolStrip
        '
        Me.uxToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.uxToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripComboBox1, Me.ToolStripButton2})
        Me.uxToolStrip.Location = New System.Drawing.Point(0, 675)
        Me.uxToolStrip.Name = "uxToolStrip"
        Me.uxToolStrip.Size = New System.Drawing.Size(344, 25)
        Me.uxToolStrip.TabIndex = 1
        Me.uxToolStrip.Text = "aaaaaaaaaaaaa"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripButton1.Text = "Mantener datos"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"kasdashkdasd", "kasdlkahsdlashd", "kjasdkjhasd"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(127, 20)
        Me.ToolStripButton2.Text = "Preguntar al guardar"
        '
        'TareasForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(600, 700)
        Me.Controls.Add(Me.uxSplitContainer)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "TareasForm"
        Me.uxSplitContainer.Panel1.ResumeLayout(False)
        Me.uxSplitContainer.Panel2.ResumeLayout(False)
        Me.uxSplitContainer.Panel2.PerformLayout()
        Me.uxSplitContainer.ResumeLayout(False)
        Me.uxTableLayoutPanel.ResumeLayout(False)
        Me.uxToolStrip.ResumeLayout(False)
        Me.uxToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents uxTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents EtiquetaInformativa2 As EtiquetaInformativa
    Friend WithEvents uxTarea As TareaPrueba
    Friend WithEvents EtiquetaInformativa1 As EtiquetaInformativa
    Friend WithEvents uxToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
End Class
