<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CosteDocenteModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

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
        Dim uxTTRBtnGuardar As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim uxTTRBtnSalir As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxgbx = New System.Windows.Forms.GroupBox
        Me.uxlblSimbolo = New System.Windows.Forms.Label
        Me.uxlblCosteDocente = New Recursos.LabelNumeric
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbx.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(173, 124)
        Me.uxbtnGuardar.Name = "uxbtnGuardar"
        Me.uxbtnGuardar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnGuardar.TabIndex = 1
        Me.uxbtnGuardar.Tag = "Guardar"
        Me.uxbtnGuardar.Text = "Guardar"
        Me.uxbtnGuardar.UseVisualStyleBackColor = True
        '
        'uxbtnSalir
        '
        Me.uxbtnSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxbtnSalir.Location = New System.Drawing.Point(239, 124)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxgbx
        '
        Me.uxgbx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxgbx.Controls.Add(Me.uxlblSimbolo)
        Me.uxgbx.Controls.Add(Me.uxlblCosteDocente)
        Me.uxgbx.Location = New System.Drawing.Point(6, 6)
        Me.uxgbx.Name = "uxgbx"
        Me.uxgbx.Size = New System.Drawing.Size(293, 114)
        Me.uxgbx.TabIndex = 0
        Me.uxgbx.TabStop = False
        '
        'uxlblSimbolo
        '
        Me.uxlblSimbolo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlblSimbolo.AutoSize = True
        Me.uxlblSimbolo.Location = New System.Drawing.Point(260, 37)
        Me.uxlblSimbolo.Name = "uxlblSimbolo"
        Me.uxlblSimbolo.Size = New System.Drawing.Size(13, 13)
        Me.uxlblSimbolo.TabIndex = 1
        Me.uxlblSimbolo.Text = "€"
        '
        'uxlblCosteDocente
        '
        Me.uxlblCosteDocente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlblCosteDocente.BackColor = System.Drawing.Color.Transparent
        Me.uxlblCosteDocente.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxlblCosteDocente.DecimalPlaces = 2
        Me.uxlblCosteDocente.Estilo = Recursos.LabelBase.EstiloControl.Generico
        Me.uxlblCosteDocente.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Generica
        Me.uxlblCosteDocente.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxlblCosteDocente.Label.AutoSize = True
        Me.uxlblCosteDocente.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxlblCosteDocente.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxlblCosteDocente.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxlblCosteDocente.Label.Name = "uxlblEtiqueta"
        Me.uxlblCosteDocente.Label.Size = New System.Drawing.Size(77, 13)
        Me.uxlblCosteDocente.Label.TabIndex = 0
        Me.uxlblCosteDocente.Label.Text = "Coste docente"
        Me.uxlblCosteDocente.Location = New System.Drawing.Point(20, 31)
        Me.uxlblCosteDocente.MargenPanelControles = -15
        Me.uxlblCosteDocente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxlblCosteDocente.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.uxlblCosteDocente.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxlblCosteDocente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxlblCosteDocente.Name = "uxlblCosteDocente"
        Me.uxlblCosteDocente.NombreCampo = "CosteDocente"
        Me.uxlblCosteDocente.NombreParametro = "@CosteDocente"
        Me.uxlblCosteDocente.Size = New System.Drawing.Size(237, 24)
        Me.uxlblCosteDocente.TabIndex = 0
        Me.uxlblCosteDocente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxlblCosteDocente.ThousandsSeparator = False
        Me.uxlblCosteDocente.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.Grid = Nothing
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(198, 286)
        '
        'CosteDocenteModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonGuardar = Me.uxbtnGuardar
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(304, 182)
        Me.Controls.Add(Me.uxgbx)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(150, 150)
        Me.Name = "CosteDocenteModiForm"
        Me.NombreId = "@IdCursoDocente"
        Me.NombreIdRegistro = "IdCursoDocente"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_CursosDocentes_Select"
        Me.ProcUpdate = "up_fe_CursosDocentes_Update_CosteDocente"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Dinero16"
        Me.Text = "Cambiar coste del docente"
        uxTTRBtnGuardar.Control = Me.uxbtnGuardar
        uxTTRBtnGuardar.Texto = "Guarda los cambios realizados."
        uxTTRBtnSalir.Control = Me.uxbtnSalir
        uxTTRBtnSalir.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(uxTTRBtnGuardar)
        Me.ToolTipColeccion.Add(uxTTRBtnSalir)
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbx.ResumeLayout(False)
        Me.uxgbx.PerformLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxgbx As System.Windows.Forms.GroupBox
    Friend WithEvents uxlblCosteDocente As Recursos.LabelNumeric
    Friend WithEvents uxlblSimbolo As System.Windows.Forms.Label
End Class
