<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatosAsesoriaModiForm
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
        Me.components = New System.ComponentModel.Container()
        Dim ToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim ToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxgbx = New System.Windows.Forms.GroupBox()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxpckFechaComunicadoAsesoria = New Recursos.LabelDate()
        Me.uxpckFechaEnviadoContrato = New Recursos.LabelDate()
        Me.uxpckFechaRecibidoContrato = New Recursos.LabelDate()
        Me.uxgbx.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(161, 208)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(227, 208)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxgbx
        '
        Me.uxgbx.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxgbx.Controls.Add(Me.uxpckFechaRecibidoContrato)
        Me.uxgbx.Controls.Add(Me.uxpckFechaEnviadoContrato)
        Me.uxgbx.Controls.Add(Me.uxpckFechaComunicadoAsesoria)
        Me.uxgbx.Location = New System.Drawing.Point(6, 6)
        Me.uxgbx.Name = "uxgbx"
        Me.uxgbx.Size = New System.Drawing.Size(281, 198)
        Me.uxgbx.TabIndex = 0
        Me.uxgbx.TabStop = False
        Me.uxgbx.Text = "Datos de la asesoría"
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
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
        '
        'uxpckFechaComunicadoAsesoria
        '
        Me.uxpckFechaComunicadoAsesoria.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaComunicadoAsesoria.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFechaComunicadoAsesoria.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Lunes
        Me.uxpckFechaComunicadoAsesoria.Estilo = Recursos.LabelBase.EstiloControl.TipoLabelTextBox
        Me.uxpckFechaComunicadoAsesoria.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaComunicadoAsesoria.Label.AutoSize = True
        Me.uxpckFechaComunicadoAsesoria.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaComunicadoAsesoria.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckFechaComunicadoAsesoria.Label.Name = "uxlblEtiqueta"
        Me.uxpckFechaComunicadoAsesoria.Label.Size = New System.Drawing.Size(119, 13)
        Me.uxpckFechaComunicadoAsesoria.Label.TabIndex = 0
        Me.uxpckFechaComunicadoAsesoria.Label.Text = "F. comunicado asesoría"
        Me.uxpckFechaComunicadoAsesoria.Location = New System.Drawing.Point(32, 63)
        Me.uxpckFechaComunicadoAsesoria.MargenPanelControles = 10
        Me.uxpckFechaComunicadoAsesoria.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckFechaComunicadoAsesoria.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckFechaComunicadoAsesoria.Name = "uxpckFechaComunicadoAsesoria"
        Me.uxpckFechaComunicadoAsesoria.NombreCampo = "FechaComunicadoAsesoria"
        Me.uxpckFechaComunicadoAsesoria.NombreParametro = "@FechaComunicadoAsesoria"
        Me.uxpckFechaComunicadoAsesoria.Size = New System.Drawing.Size(217, 24)
        Me.uxpckFechaComunicadoAsesoria.TabIndex = 0
        '
        'uxpckFechaEnviadoContrato
        '
        Me.uxpckFechaEnviadoContrato.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaEnviadoContrato.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFechaEnviadoContrato.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Lunes
        Me.uxpckFechaEnviadoContrato.Estilo = Recursos.LabelBase.EstiloControl.TipoLabelTextBox
        Me.uxpckFechaEnviadoContrato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaEnviadoContrato.Label.AutoSize = True
        Me.uxpckFechaEnviadoContrato.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaEnviadoContrato.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckFechaEnviadoContrato.Label.Name = "uxlblEtiqueta"
        Me.uxpckFechaEnviadoContrato.Label.Size = New System.Drawing.Size(113, 13)
        Me.uxpckFechaEnviadoContrato.Label.TabIndex = 0
        Me.uxpckFechaEnviadoContrato.Label.Text = "F. enviado el contrato"
        Me.uxpckFechaEnviadoContrato.Location = New System.Drawing.Point(32, 87)
        Me.uxpckFechaEnviadoContrato.MargenPanelControles = 10
        Me.uxpckFechaEnviadoContrato.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckFechaEnviadoContrato.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckFechaEnviadoContrato.Name = "uxpckFechaEnviadoContrato"
        Me.uxpckFechaEnviadoContrato.NombreCampo = "FechaEnviadoContrato"
        Me.uxpckFechaEnviadoContrato.NombreParametro = "@FechaEnviadoContrato"
        Me.uxpckFechaEnviadoContrato.Size = New System.Drawing.Size(217, 24)
        Me.uxpckFechaEnviadoContrato.TabIndex = 1
        '
        'uxpckFechaRecibidoContrato
        '
        Me.uxpckFechaRecibidoContrato.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaRecibidoContrato.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFechaRecibidoContrato.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Lunes
        Me.uxpckFechaRecibidoContrato.Estilo = Recursos.LabelBase.EstiloControl.TipoLabelTextBox
        Me.uxpckFechaRecibidoContrato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaRecibidoContrato.Label.AutoSize = True
        Me.uxpckFechaRecibidoContrato.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaRecibidoContrato.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckFechaRecibidoContrato.Label.Name = "uxlblEtiqueta"
        Me.uxpckFechaRecibidoContrato.Label.Size = New System.Drawing.Size(112, 13)
        Me.uxpckFechaRecibidoContrato.Label.TabIndex = 0
        Me.uxpckFechaRecibidoContrato.Label.Text = "F. recibido el contrato"
        Me.uxpckFechaRecibidoContrato.Location = New System.Drawing.Point(32, 111)
        Me.uxpckFechaRecibidoContrato.MargenPanelControles = 10
        Me.uxpckFechaRecibidoContrato.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckFechaRecibidoContrato.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckFechaRecibidoContrato.Name = "uxpckFechaRecibidoContrato"
        Me.uxpckFechaRecibidoContrato.NombreCampo = "FechaRecibidoContrato"
        Me.uxpckFechaRecibidoContrato.NombreParametro = "@FechaRecibidoContrato"
        Me.uxpckFechaRecibidoContrato.Size = New System.Drawing.Size(217, 24)
        Me.uxpckFechaRecibidoContrato.TabIndex = 2
        '
        'DatosAsesoriaModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonGuardar = Me.uxbtnGuardar
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.uxgbx)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "DatosAsesoriaModiForm"
        Me.NombreId = "@IdCursoDocente"
        Me.NombreIdRegistro = "IdCursoDocente"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_CursosDocentes_Select"
        Me.ProcUpdate = "up_fe_CursosDocentes_Update_DatosAsesoria"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "CasaVerde16"
        Me.Text = "Añadir / modificar datos de asesoría"
        ToolTipRow1.Control = Me.uxbtnGuardar
        ToolTipRow1.Texto = "Guarda los cambios realizados."
        ToolTipRow2.Control = Me.uxbtnSalir
        ToolTipRow2.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.ToolTipColeccion.Add(ToolTipRow2)
        Me.uxgbx.ResumeLayout(False)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxgbx As System.Windows.Forms.GroupBox
    Friend WithEvents uxpckFechaRecibidoContrato As Recursos.LabelDate
    Friend WithEvents uxpckFechaEnviadoContrato As Recursos.LabelDate
    Friend WithEvents uxpckFechaComunicadoAsesoria As Recursos.LabelDate
End Class
