<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportarExcelAlumnosModiForm
    Inherits Recursos.Comun.ControlUX.IntecoFormModi20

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
        Me.uxbtnContinuar = New System.Windows.Forms.Button
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxnudNumeroAlumnos = New Recursos.LabelNumeric
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnContinuar
        '
        Me.uxbtnContinuar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnContinuar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxbtnContinuar.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxbtnContinuar.Location = New System.Drawing.Point(355, 208)
        Me.uxbtnContinuar.Name = "uxbtnContinuar"
        Me.uxbtnContinuar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnContinuar.TabIndex = 1
        Me.uxbtnContinuar.Tag = "Siguiente"
        Me.uxbtnContinuar.Text = "Continuar"
        Me.uxbtnContinuar.UseVisualStyleBackColor = True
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
        Me.uxMenuGrid.Size = New System.Drawing.Size(199, 242)
        '
        'uxnudNumeroAlumnos
        '
        Me.uxnudNumeroAlumnos.BackColor = System.Drawing.Color.Transparent
        Me.uxnudNumeroAlumnos.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnudNumeroAlumnos.DecimalPlaces = 0
        Me.uxnudNumeroAlumnos.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxnudNumeroAlumnos.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxnudNumeroAlumnos.Label.AutoSize = True
        Me.uxnudNumeroAlumnos.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnudNumeroAlumnos.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnudNumeroAlumnos.Label.Name = "uxlblEtiqueta"
        Me.uxnudNumeroAlumnos.Label.Size = New System.Drawing.Size(216, 13)
        Me.uxnudNumeroAlumnos.Label.TabIndex = 0
        Me.uxnudNumeroAlumnos.Label.Text = "Por favor, introduzca el número de alumnos"
        Me.uxnudNumeroAlumnos.Location = New System.Drawing.Point(45, 38)
        Me.uxnudNumeroAlumnos.MargenPanelControles = 105
        Me.uxnudNumeroAlumnos.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnudNumeroAlumnos.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.uxnudNumeroAlumnos.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnudNumeroAlumnos.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnudNumeroAlumnos.Name = "uxnudNumeroAlumnos"
        Me.uxnudNumeroAlumnos.NombreCampo = Nothing
        Me.uxnudNumeroAlumnos.NombreParametro = Nothing
        Me.uxnudNumeroAlumnos.Size = New System.Drawing.Size(330, 24)
        Me.uxnudNumeroAlumnos.TabIndex = 0
        Me.uxnudNumeroAlumnos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnudNumeroAlumnos.ThousandsSeparator = False
        Me.uxnudNumeroAlumnos.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'ImportarExcelAlumnosModiForm
        '
        Me.AutoCubrir = False
        Me.AutoGuardar = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnContinuar
        Me.ClientSize = New System.Drawing.Size(420, 266)
        Me.Controls.Add(Me.uxnudNumeroAlumnos)
        Me.Controls.Add(Me.uxbtnContinuar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "ImportarExcelAlumnosModiForm"
        Me.NombreId = "@IdPrueba"
        Me.NombreIdRegistro = "IdPrueba"
        Me.ProcDelete = "up_fx_Prueba_Delete"
        Me.ProcInsert = "up_fx_Prueba_Insert"
        Me.ProcSelect = "up_fx_Prueba_Select"
        Me.ProcUpdate = "up_fx_Prueba_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Excel16"
        Me.Text = "Importar Excel de alumnos"
        Me.TipoAccesoDatos = Recursos.Comun.ControlUX.TipoAccesoDatosFormulario.ModiStandard
        ToolTipRow1.Control = Nothing
        ToolTipRow1.Texto = "Guarda los cambios realizados."
        ToolTipRow2.Control = Me.uxbtnContinuar
        ToolTipRow2.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.ToolTipColeccion.Add(ToolTipRow2)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxbtnContinuar As System.Windows.Forms.Button
    Friend WithEvents uxnudNumeroAlumnos As Recursos.LabelNumeric
End Class
