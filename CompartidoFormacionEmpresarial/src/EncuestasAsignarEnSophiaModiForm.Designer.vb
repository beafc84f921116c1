<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EncuestasAsignarEnSophiaModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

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

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.uxGroupBox = New System.Windows.Forms.GroupBox()
        Me.uxcmbAccionFormativa = New Recursos.LabelCombo()
        Me.uxcmbAgrupacion = New Recursos.LabelCombo()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxGroupBox.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxGroupBox
        '
        Me.uxGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxGroupBox.Controls.Add(Me.uxcmbAccionFormativa)
        Me.uxGroupBox.Controls.Add(Me.uxcmbAgrupacion)
        Me.uxGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.uxGroupBox.Name = "uxGroupBox"
        Me.uxGroupBox.Size = New System.Drawing.Size(460, 100)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Asignar la encuesta a"
        '
        'uxcmbAccionFormativa
        '
        Me.uxcmbAccionFormativa.AnadirElementoSinAsignar = True
        Me.uxcmbAccionFormativa.AutoCargarDatos = True
        Me.uxcmbAccionFormativa.Label.Text = "Acción formativa"
        Me.uxcmbAccionFormativa.Location = New System.Drawing.Point(12, 28)
        Me.uxcmbAccionFormativa.MiembroMostrar = "Denominacion"
        Me.uxcmbAccionFormativa.MiembroValor = "IdAccionFormativa"
        Me.uxcmbAccionFormativa.Name = "uxcmbAccionFormativa"
        Me.uxcmbAccionFormativa.ProcSelect = "up_fe_AccionesFormativas_Select"
        Me.uxcmbAccionFormativa.Size = New System.Drawing.Size(430, 24)
        Me.uxcmbAccionFormativa.TabIndex = 0
        '
        'uxcmbAgrupacion
        '
        Me.uxcmbAgrupacion.AnadirElementoSinAsignar = True
        Me.uxcmbAgrupacion.AutoCargarDatos = True
        Me.uxcmbAgrupacion.Label.Text = "Agrupación"
        Me.uxcmbAgrupacion.Location = New System.Drawing.Point(12, 60)
        Me.uxcmbAgrupacion.MiembroMostrar = "Nombre"
        Me.uxcmbAgrupacion.MiembroValor = "IdConvenioAgrupacion"
        Me.uxcmbAgrupacion.Name = "uxcmbAgrupacion"
        Me.uxcmbAgrupacion.ProcSelect = "up_fe_ConveniosAgrupacion_Select"
        Me.uxcmbAgrupacion.Size = New System.Drawing.Size(430, 24)
        Me.uxcmbAgrupacion.TabIndex = 1
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(346, 118)
        Me.uxbtnGuardar.Name = "uxbtnGuardar"
        Me.uxbtnGuardar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnGuardar.TabIndex = 1
        Me.uxbtnGuardar.Tag = "Guardar"
        Me.uxbtnGuardar.Text = "Guardar"
        '
        'uxbtnSalir
        '
        Me.uxbtnSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxbtnSalir.Location = New System.Drawing.Point(412, 118)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.ContainerControl = Me
        '
        'EncuestasAsignarEnSophiaModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(484, 183)
        Me.Controls.Add(Me.uxGroupBox)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Name = "EncuestasAsignarEnSophiaModiForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Proyecto16"
        Me.Text = "Asignar encuesta en Formación Empresarial"
        Me.uxGroupBox.ResumeLayout(False)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents uxcmbAccionFormativa As Recursos.LabelCombo
    Friend WithEvents uxcmbAgrupacion As Recursos.LabelCombo
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider

End Class
