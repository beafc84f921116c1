<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AlumnosDocumentacionModiForm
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
        Dim ToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxgbx = New System.Windows.Forms.GroupBox
        Me.uxbtnVisualizarAparte = New System.Windows.Forms.Button
        Me.uxbtnVisualizarAcoplado = New System.Windows.Forms.Button
        Me.uxcmbDocumentacion = New Recursos.LabelCombo
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnSalir
        '
        Me.uxbtnSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxbtnSalir.Location = New System.Drawing.Point(227, 497)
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
        Me.uxgbx.Location = New System.Drawing.Point(6, 76)
        Me.uxgbx.Name = "uxgbx"
        Me.uxgbx.Size = New System.Drawing.Size(281, 417)
        Me.uxgbx.TabIndex = 0
        Me.uxgbx.TabStop = False
        Me.uxgbx.Text = "Visualizador de documentación"
        '
        'uxbtnVisualizarAparte
        '
        Me.uxbtnVisualizarAparte.Location = New System.Drawing.Point(93, 36)
        Me.uxbtnVisualizarAparte.Name = "uxbtnVisualizarAparte"
        Me.uxbtnVisualizarAparte.Size = New System.Drawing.Size(75, 34)
        Me.uxbtnVisualizarAparte.TabIndex = 4
        Me.uxbtnVisualizarAparte.Text = "Visualizar aparte"
        Me.uxbtnVisualizarAparte.UseVisualStyleBackColor = True
        '
        'uxbtnVisualizarAcoplado
        '
        Me.uxbtnVisualizarAcoplado.Location = New System.Drawing.Point(9, 36)
        Me.uxbtnVisualizarAcoplado.Name = "uxbtnVisualizarAcoplado"
        Me.uxbtnVisualizarAcoplado.Size = New System.Drawing.Size(75, 34)
        Me.uxbtnVisualizarAcoplado.TabIndex = 3
        Me.uxbtnVisualizarAcoplado.Text = "Visualizar acoplado"
        Me.uxbtnVisualizarAcoplado.UseVisualStyleBackColor = True
        '
        'uxcmbDocumentacion
        '
        Me.uxcmbDocumentacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbDocumentacion.AutoCubrir = False
        Me.uxcmbDocumentacion.AutoGuardar = False
        Me.uxcmbDocumentacion.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbDocumentacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbDocumentacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbDocumentacion.Estilo = Recursos.LabelBase.EstiloControl.MantenerCodigo_y_descripcion
        Me.uxcmbDocumentacion.Label.AutoSize = True
        Me.uxcmbDocumentacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbDocumentacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbDocumentacion.Label.Name = "uxlblEtiqueta"
        Me.uxcmbDocumentacion.Label.Size = New System.Drawing.Size(80, 13)
        Me.uxcmbDocumentacion.Label.TabIndex = 0
        Me.uxcmbDocumentacion.Label.Text = "Documentación"
        Me.uxcmbDocumentacion.Location = New System.Drawing.Point(9, 9)
        Me.uxcmbDocumentacion.MargenPanelControles = -30
        Me.uxcmbDocumentacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbDocumentacion.MiembroMostrar = "Nombre"
        Me.uxcmbDocumentacion.MiembroValor = "IdDocumentoAdjunto"
        Me.uxcmbDocumentacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbDocumentacion.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Todos
        Me.uxcmbDocumentacion.Name = "uxcmbDocumentacion"
        Me.uxcmbDocumentacion.NombreCampo = ""
        Me.uxcmbDocumentacion.NombreParametro = ""
        Me.uxcmbDocumentacion.ProcSelect = "up_fx_DocumentosAdjuntos_Select"
        Me.uxcmbDocumentacion.Size = New System.Drawing.Size(274, 24)
        Me.uxcmbDocumentacion.TabIndex = 2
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
        'AlumnosDocumentacionModiForm
        '
        Me.AutoCubrir = False
        Me.AutoGuardar = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(292, 555)
        Me.Controls.Add(Me.uxbtnVisualizarAparte)
        Me.Controls.Add(Me.uxgbx)
        Me.Controls.Add(Me.uxbtnVisualizarAcoplado)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxcmbDocumentacion)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "AlumnosDocumentacionModiForm"
        Me.NombreId = ""
        Me.NombreIdRegistro = ""
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = ""
        Me.ProcUpdate = ""
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Visualizador de documentación"
        Me.TipoAccesoDatos = Recursos.Comun.ControlUX.TipoAccesoDatosFormulario.SinAcceso
        ToolTipRow1.Control = Nothing
        ToolTipRow1.Texto = "Guarda los cambios realizados."
        ToolTipRow2.Control = Me.uxbtnSalir
        ToolTipRow2.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.ToolTipColeccion.Add(ToolTipRow2)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
	Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
	Friend WithEvents uxgbx As System.Windows.Forms.GroupBox
	Friend WithEvents uxcmbDocumentacion As Recursos.LabelCombo
    Friend WithEvents uxbtnVisualizarAparte As System.Windows.Forms.Button
    Friend WithEvents uxbtnVisualizarAcoplado As System.Windows.Forms.Button
End Class
