<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PropuestasModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'Form remplaza a Dispose para limpiar la lista de componentes.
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
        Dim ToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxGroupBox = New System.Windows.Forms.GroupBox
        Me.uxgrdPresupuestos = New System.Windows.Forms.DataGridView
        Me.uxpckFecha = New Recursos.LabelDate
        Me.uxtxtNumero = New Recursos.LabelText
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxColumnNumeroPresupuesto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaPresupuesto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTipoPresupuesto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTipoProducto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnEstadoPresupuesto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxGroupBox.SuspendLayout()
        CType(Me.uxgrdPresupuestos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(550, 486)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(616, 486)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxGroupBox
        '
        Me.uxGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxGroupBox.Controls.Add(Me.uxgrdPresupuestos)
        Me.uxGroupBox.Controls.Add(Me.uxpckFecha)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNumero)
        Me.uxGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.uxGroupBox.Name = "uxGroupBox"
        Me.uxGroupBox.Size = New System.Drawing.Size(664, 468)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Datos de la prueba"
        '
        'uxgrdPresupuestos
        '
        Me.uxgrdPresupuestos.AllowUserToAddRows = False
        Me.uxgrdPresupuestos.AllowUserToDeleteRows = False
        Me.uxgrdPresupuestos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdPresupuestos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnNumeroPresupuesto, Me.uxColumnFechaPresupuesto, Me.uxColumnTipoPresupuesto, Me.uxColumnTipoProducto, Me.uxColumnEstadoPresupuesto})
        Me.uxgrdPresupuestos.Location = New System.Drawing.Point(9, 102)
        Me.uxgrdPresupuestos.Name = "uxgrdPresupuestos"
        Me.uxgrdPresupuestos.Size = New System.Drawing.Size(631, 344)
        Me.uxgrdPresupuestos.TabIndex = 3
        '
        'uxpckFecha
        '
        Me.uxpckFecha.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFecha.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFecha.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Normal
        Me.uxpckFecha.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxpckFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFecha.Label.AutoSize = True
        Me.uxpckFecha.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFecha.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckFecha.Label.Name = "uxlblFiltro"
        Me.uxpckFecha.Label.Size = New System.Drawing.Size(36, 13)
        Me.uxpckFecha.Label.TabIndex = 0
        Me.uxpckFecha.Label.Text = "Fecha"
        Me.uxpckFecha.Location = New System.Drawing.Point(9, 76)
        Me.uxpckFecha.MargenPanelControles = -60
        Me.uxpckFecha.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckFecha.Name = "uxpckFecha"
        Me.uxpckFecha.NombreCampo = "Fecha"
        Me.uxpckFecha.NombreParametro = "@Fecha"
        Me.uxpckFecha.ShowCheckBox = False
        Me.uxpckFecha.Size = New System.Drawing.Size(131, 23)
        Me.uxpckFecha.TabIndex = 2
        '
        'uxtxtNumero
        '
        Me.uxtxtNumero.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNumero.Bloqueado = True
        Me.uxtxtNumero.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtNumero.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtNumero.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtNumero.Label.AutoSize = True
        Me.uxtxtNumero.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNumero.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtNumero.Label.Name = "uxlblFiltro"
        Me.uxtxtNumero.Label.Size = New System.Drawing.Size(44, 13)
        Me.uxtxtNumero.Label.TabIndex = 0
        Me.uxtxtNumero.Label.Text = "Numero"
        Me.uxtxtNumero.Location = New System.Drawing.Point(9, 28)
        Me.uxtxtNumero.MargenPanelControles = -60
        Me.uxtxtNumero.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtNumero.Multiline = False
        Me.uxtxtNumero.Name = "uxtxtNumero"
        Me.uxtxtNumero.NombreCampo = "Numero"
        Me.uxtxtNumero.NombreParametro = "@Numero"
        Me.uxtxtNumero.Size = New System.Drawing.Size(131, 24)
        Me.uxtxtNumero.TabIndex = 0
        Me.uxtxtNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtNumero.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cadena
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
        'uxColumnNumeroPresupuesto
        '
        Me.uxColumnNumeroPresupuesto.DataPropertyName = "Numero"
        Me.uxColumnNumeroPresupuesto.HeaderText = "Numero presupuesto"
        Me.uxColumnNumeroPresupuesto.Name = "uxColumnNumeroPresupuesto"
        '
        'uxColumnFechaPresupuesto
        '
        Me.uxColumnFechaPresupuesto.DataPropertyName = "Fecha"
        Me.uxColumnFechaPresupuesto.HeaderText = "Fecha presupuesto"
        Me.uxColumnFechaPresupuesto.Name = "uxColumnFechaPresupuesto"
        '
        'uxColumnTipoPresupuesto
        '
        Me.uxColumnTipoPresupuesto.DataPropertyName = "TipoPresupuesto"
        Me.uxColumnTipoPresupuesto.HeaderText = "Tipo presupuesto"
        Me.uxColumnTipoPresupuesto.Name = "uxColumnTipoPresupuesto"
        '
        'uxColumnTipoProducto
        '
        Me.uxColumnTipoProducto.DataPropertyName = "TipoProducto"
        Me.uxColumnTipoProducto.HeaderText = "Tipo producto"
        Me.uxColumnTipoProducto.Name = "uxColumnTipoProducto"
        '
        'uxColumnEstadoPresupuesto
        '
        Me.uxColumnEstadoPresupuesto.DataPropertyName = "TipoEstadoPresupuesto"
        Me.uxColumnEstadoPresupuesto.HeaderText = "Estado presupuesto"
        Me.uxColumnEstadoPresupuesto.Name = "uxColumnEstadoPresupuesto"
        '
        'PropuestasModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(688, 551)
        Me.Controls.Add(Me.uxGroupBox)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "PropuestasModiForm"
        Me.NombreId = "@IdPropuesta"
        Me.NombreIdRegistro = "IdPropuesta"
        Me.ProcDelete = "up_fe_Propuestas_Delete"
        Me.ProcInsert = "up_fe_Propuestas_Insert"
        Me.ProcSelect = "up_fe_Propuestas_Select"
        Me.ProcUpdate = "up_fe_Propuestas_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "DineroVerde16"
        Me.Text = "Propuestas"
        ToolTipRow1.Control = Me.uxbtnGuardar
        ToolTipRow1.Texto = "Guarda los cambios realizados."
        ToolTipRow2.Control = Me.uxbtnSalir
        ToolTipRow2.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.ToolTipColeccion.Add(ToolTipRow2)
        Me.uxGroupBox.ResumeLayout(False)
        CType(Me.uxgrdPresupuestos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxpckFecha As Recursos.LabelDate
    Friend WithEvents uxtxtNumero As Recursos.LabelText
    Friend WithEvents uxgrdPresupuestos As System.Windows.Forms.DataGridView
    Friend WithEvents uxColumnNumeroPresupuesto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaPresupuesto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoPresupuesto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEstadoPresupuesto As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
