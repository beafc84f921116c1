<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CursosUbicacionDocumentacionModiForm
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
        Dim ToolTipRow4 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ToolTipRow5 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxgbx = New System.Windows.Forms.GroupBox
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxtxtBalda = New Recursos.LabelText
        Me.uxtxtCarpeta = New Recursos.LabelText
        Me.uxtxtEstanteria = New Recursos.LabelText
        Me.uxtxtObservacionesUbicacion = New Recursos.LabelText
        Me.uxgbx.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(331, 276)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(397, 276)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxgbx
        '
        Me.uxgbx.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbx.Controls.Add(Me.uxtxtObservacionesUbicacion)
        Me.uxgbx.Controls.Add(Me.uxtxtEstanteria)
        Me.uxgbx.Controls.Add(Me.uxtxtCarpeta)
        Me.uxgbx.Controls.Add(Me.uxtxtBalda)
        Me.uxgbx.Location = New System.Drawing.Point(6, 6)
        Me.uxgbx.Name = "uxgbx"
        Me.uxgbx.Size = New System.Drawing.Size(451, 266)
        Me.uxgbx.TabIndex = 0
        Me.uxgbx.TabStop = False
        Me.uxgbx.Text = "Datos de la ubicación"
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
        Me.uxMenuGrid.Size = New System.Drawing.Size(199, 220)
        '
        'uxtxtBalda
        '
        Me.uxtxtBalda.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtBalda.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtBalda.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtBalda.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtBalda.Formato = Nothing
        Me.uxtxtBalda.Label.AutoSize = True
        Me.uxtxtBalda.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtBalda.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtBalda.Label.Name = "uxlblEtiqueta"
        Me.uxtxtBalda.Label.Size = New System.Drawing.Size(33, 13)
        Me.uxtxtBalda.Label.TabIndex = 0
        Me.uxtxtBalda.Label.Text = "Balda"
        Me.uxtxtBalda.Location = New System.Drawing.Point(20, 26)
        Me.uxtxtBalda.MargenPanelControles = -40
        Me.uxtxtBalda.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtBalda.MaxLength = 50
        Me.uxtxtBalda.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtBalda.Multiline = False
        Me.uxtxtBalda.Name = "uxtxtBalda"
        Me.uxtxtBalda.NombreCampo = "Balda"
        Me.uxtxtBalda.NombreParametro = "@Balda"
        Me.uxtxtBalda.Size = New System.Drawing.Size(410, 24)
        Me.uxtxtBalda.TabIndex = 0
        Me.uxtxtBalda.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtBalda.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Alfanumerico
        '
        'uxtxtCarpeta
        '
        Me.uxtxtCarpeta.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCarpeta.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCarpeta.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCarpeta.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtCarpeta.Formato = Nothing
        Me.uxtxtCarpeta.Label.AutoSize = True
        Me.uxtxtCarpeta.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCarpeta.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCarpeta.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCarpeta.Label.Size = New System.Drawing.Size(46, 13)
        Me.uxtxtCarpeta.Label.TabIndex = 0
        Me.uxtxtCarpeta.Label.Text = "Carpeta"
        Me.uxtxtCarpeta.Location = New System.Drawing.Point(20, 50)
        Me.uxtxtCarpeta.MargenPanelControles = -40
        Me.uxtxtCarpeta.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCarpeta.MaxLength = 50
        Me.uxtxtCarpeta.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCarpeta.Multiline = False
        Me.uxtxtCarpeta.Name = "uxtxtCarpeta"
        Me.uxtxtCarpeta.NombreCampo = "Carpeta"
        Me.uxtxtCarpeta.NombreParametro = "@Carpeta"
        Me.uxtxtCarpeta.Size = New System.Drawing.Size(410, 24)
        Me.uxtxtCarpeta.TabIndex = 1
        Me.uxtxtCarpeta.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtCarpeta.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Alfanumerico
        '
        'uxtxtEstanteria
        '
        Me.uxtxtEstanteria.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEstanteria.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtEstanteria.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtEstanteria.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtEstanteria.Formato = Nothing
        Me.uxtxtEstanteria.Label.AutoSize = True
        Me.uxtxtEstanteria.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEstanteria.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtEstanteria.Label.Name = "uxlblEtiqueta"
        Me.uxtxtEstanteria.Label.Size = New System.Drawing.Size(56, 13)
        Me.uxtxtEstanteria.Label.TabIndex = 0
        Me.uxtxtEstanteria.Label.Text = "Estantería"
        Me.uxtxtEstanteria.Location = New System.Drawing.Point(20, 74)
        Me.uxtxtEstanteria.MargenPanelControles = -40
        Me.uxtxtEstanteria.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtEstanteria.MaxLength = 50
        Me.uxtxtEstanteria.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtEstanteria.Multiline = False
        Me.uxtxtEstanteria.Name = "uxtxtEstanteria"
        Me.uxtxtEstanteria.NombreCampo = "Estanteria"
        Me.uxtxtEstanteria.NombreParametro = "@Estanteria"
        Me.uxtxtEstanteria.Size = New System.Drawing.Size(410, 24)
        Me.uxtxtEstanteria.TabIndex = 2
        Me.uxtxtEstanteria.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtEstanteria.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Alfanumerico
        '
        'uxtxtObservacionesUbicacion
        '
        Me.uxtxtObservacionesUbicacion.AcceptsReturn = True
        Me.uxtxtObservacionesUbicacion.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservacionesUbicacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtObservacionesUbicacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtObservacionesUbicacion.Estilo = Recursos.LabelBase.EstiloControl.Alto
        Me.uxtxtObservacionesUbicacion.Formato = Nothing
        Me.uxtxtObservacionesUbicacion.Label.AutoSize = True
        Me.uxtxtObservacionesUbicacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservacionesUbicacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtObservacionesUbicacion.Label.Name = "uxlblEtiqueta"
        Me.uxtxtObservacionesUbicacion.Label.Size = New System.Drawing.Size(78, 13)
        Me.uxtxtObservacionesUbicacion.Label.TabIndex = 0
        Me.uxtxtObservacionesUbicacion.Label.Text = "Observaciones"
        Me.uxtxtObservacionesUbicacion.Location = New System.Drawing.Point(20, 98)
        Me.uxtxtObservacionesUbicacion.MargenPanelControles = 0
        Me.uxtxtObservacionesUbicacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtObservacionesUbicacion.MaxLength = 500
        Me.uxtxtObservacionesUbicacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtObservacionesUbicacion.Multiline = True
        Me.uxtxtObservacionesUbicacion.Name = "uxtxtObservacionesUbicacion"
        Me.uxtxtObservacionesUbicacion.NombreCampo = "ObservacionesUbicacion"
        Me.uxtxtObservacionesUbicacion.NombreParametro = "@ObservacionesUbicacion"
        Me.uxtxtObservacionesUbicacion.Size = New System.Drawing.Size(410, 142)
        Me.uxtxtObservacionesUbicacion.TabIndex = 3
        Me.uxtxtObservacionesUbicacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtObservacionesUbicacion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Alfanumerico
        '
        'CursosUbicacionDocumentacionModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonGuardar = Me.uxbtnGuardar
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(462, 334)
        Me.Controls.Add(Me.uxgbx)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumSize = New System.Drawing.Size(470, 368)
        Me.MinimumSize = New System.Drawing.Size(470, 368)
        Me.Name = "CursosUbicacionDocumentacionModiForm"
        Me.NombreId = "@IdCurso"
        Me.NombreIdRegistro = "IdCurso"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_Cursos_Select_Ubicacion"
        Me.ProcUpdate = "up_fe_Cursos_Update_Ubicacion"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Cajon16"
        Me.Text = "Modificar la ubicación de la documentación"
        ToolTipRow4.Control = Me.uxbtnGuardar
        ToolTipRow4.Texto = "Guarda los cambios realizados."
        ToolTipRow5.Control = Me.uxbtnSalir
        ToolTipRow5.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(ToolTipRow4)
        Me.ToolTipColeccion.Add(ToolTipRow5)
        Me.uxgbx.ResumeLayout(False)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxgbx As System.Windows.Forms.GroupBox
    Friend WithEvents uxtxtObservacionesUbicacion As Recursos.LabelText
    Friend WithEvents uxtxtEstanteria As Recursos.LabelText
    Friend WithEvents uxtxtCarpeta As Recursos.LabelText
    Friend WithEvents uxtxtBalda As Recursos.LabelText
End Class
