<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EnviosMaterialModiForm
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ToolTipRow3 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim ToolTipRow4 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxGroupBox = New System.Windows.Forms.GroupBox()
        Me.uxgrd = New System.Windows.Forms.DataGridView()
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxlblCurso = New System.Windows.Forms.Label()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxpckFechaEnvio = New Recursos.LabelDate()
        Me.uxColumnIdEnvioMaterial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdTipoMaterial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdManual = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNumero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoMaterial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreMaterial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnStockTexto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnYaEnviados = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxGroupBox.SuspendLayout()
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(654, 501)
        Me.uxbtnGuardar.Name = "uxbtnGuardar"
        Me.uxbtnGuardar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnGuardar.TabIndex = 2
        Me.uxbtnGuardar.Tag = "Guardar"
        Me.uxbtnGuardar.Text = "Guardar"
        Me.uxbtnGuardar.UseVisualStyleBackColor = True
        '
        'uxbtnSalir
        '
        Me.uxbtnSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxbtnSalir.Location = New System.Drawing.Point(720, 501)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 3
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxGroupBox
        '
        Me.uxGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxGroupBox.Controls.Add(Me.uxgrd)
        Me.uxGroupBox.Controls.Add(Me.uxlblCurso)
        Me.uxGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.uxGroupBox.Name = "uxGroupBox"
        Me.uxGroupBox.Size = New System.Drawing.Size(768, 483)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Datos del envío de material"
        '
        'uxgrd
        '
        Me.uxgrd.AllowUserToAddRows = False
        Me.uxgrd.AllowUserToDeleteRows = False
        Me.uxgrd.AllowUserToResizeRows = False
        Me.uxgrd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxgrd.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdEnvioMaterial, Me.uxColumnIdTipoMaterial, Me.uxColumnIdManual, Me.uxColumnNumero, Me.uxColumnTipoMaterial, Me.uxColumnNombreMaterial, Me.uxColumnCantidad, Me.uxColumnStock, Me.uxColumnStockTexto, Me.uxColumnYaEnviados})
        Me.uxgrd.ContextMenuStrip = Me.uxMenuGrid
        Me.uxgrd.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrd.Location = New System.Drawing.Point(6, 56)
        Me.uxgrd.Name = "uxgrd"
        Me.uxgrd.Size = New System.Drawing.Size(756, 421)
        Me.uxgrd.TabIndex = 1
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.Grid = Nothing
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
        '
        'uxlblCurso
        '
        Me.uxlblCurso.AutoSize = True
        Me.uxlblCurso.Location = New System.Drawing.Point(21, 28)
        Me.uxlblCurso.Name = "uxlblCurso"
        Me.uxlblCurso.Size = New System.Drawing.Size(35, 13)
        Me.uxlblCurso.TabIndex = 0
        Me.uxlblCurso.Text = "Curso"
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        '
        'uxpckFechaEnvio
        '
        Me.uxpckFechaEnvio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxpckFechaEnvio.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaEnvio.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFechaEnvio.DateChecked = False
        Me.uxpckFechaEnvio.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Ninguno
        Me.uxpckFechaEnvio.Estilo = Recursos.LabelBase.EstiloControl.Fila
        Me.uxpckFechaEnvio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        '
        'uxpckFechaEnvio.Label
        '
        Me.uxpckFechaEnvio.Label.AutoSize = True
        Me.uxpckFechaEnvio.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaEnvio.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckFechaEnvio.Label.Name = "uxlblEtiqueta"
        Me.uxpckFechaEnvio.Label.Size = New System.Drawing.Size(80, 13)
        Me.uxpckFechaEnvio.Label.TabIndex = 0
        Me.uxpckFechaEnvio.Label.Text = "Fecha de envío"
        Me.uxpckFechaEnvio.Location = New System.Drawing.Point(36, 510)
        Me.uxpckFechaEnvio.MargenPanelControles = -25
        Me.uxpckFechaEnvio.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckFechaEnvio.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckFechaEnvio.Name = "uxpckFechaEnvio"
        Me.uxpckFechaEnvio.NombreCampo = Nothing
        Me.uxpckFechaEnvio.NombreParametro = Nothing
        Me.uxpckFechaEnvio.Size = New System.Drawing.Size(180, 24)
        Me.uxpckFechaEnvio.TabIndex = 1
        '
        'uxColumnIdEnvioMaterial
        '
        Me.uxColumnIdEnvioMaterial.DataPropertyName = "IdEnvioMaterial"
        Me.uxColumnIdEnvioMaterial.HeaderText = "IdEnvioMaterial"
        Me.uxColumnIdEnvioMaterial.Name = "uxColumnIdEnvioMaterial"
        Me.uxColumnIdEnvioMaterial.Visible = False
        '
        'uxColumnIdTipoMaterial
        '
        Me.uxColumnIdTipoMaterial.DataPropertyName = "IdTipoMaterial"
        Me.uxColumnIdTipoMaterial.HeaderText = "IdTipoMaterial"
        Me.uxColumnIdTipoMaterial.Name = "uxColumnIdTipoMaterial"
        Me.uxColumnIdTipoMaterial.Visible = False
        '
        'uxColumnIdManual
        '
        Me.uxColumnIdManual.DataPropertyName = "IdManual"
        Me.uxColumnIdManual.HeaderText = "IdManual"
        Me.uxColumnIdManual.Name = "uxColumnIdManual"
        Me.uxColumnIdManual.Visible = False
        '
        'uxColumnNumero
        '
        Me.uxColumnNumero.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnNumero.DataPropertyName = "IdManual"
        Me.uxColumnNumero.HeaderText = "Número"
        Me.uxColumnNumero.Name = "uxColumnNumero"
        Me.uxColumnNumero.ReadOnly = True
        Me.uxColumnNumero.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.uxColumnNumero.Width = 70
        '
        'uxColumnTipoMaterial
        '
        Me.uxColumnTipoMaterial.DataPropertyName = "TipoMaterial"
        Me.uxColumnTipoMaterial.HeaderText = "Tipo de material"
        Me.uxColumnTipoMaterial.Name = "uxColumnTipoMaterial"
        Me.uxColumnTipoMaterial.ReadOnly = True
        Me.uxColumnTipoMaterial.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'uxColumnNombreMaterial
        '
        Me.uxColumnNombreMaterial.DataPropertyName = "Nombre"
        Me.uxColumnNombreMaterial.HeaderText = "Nombre de material"
        Me.uxColumnNombreMaterial.Name = "uxColumnNombreMaterial"
        Me.uxColumnNombreMaterial.ReadOnly = True
        Me.uxColumnNombreMaterial.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'uxColumnCantidad
        '
        Me.uxColumnCantidad.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnCantidad.DataPropertyName = "Cantidad"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.uxColumnCantidad.DefaultCellStyle = DataGridViewCellStyle1
        Me.uxColumnCantidad.HeaderText = "Cantidad"
        Me.uxColumnCantidad.Name = "uxColumnCantidad"
        Me.uxColumnCantidad.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.uxColumnCantidad.Width = 70
        '
        'uxColumnStock
        '
        Me.uxColumnStock.DataPropertyName = "Stock"
        Me.uxColumnStock.HeaderText = "Stock"
        Me.uxColumnStock.Name = "uxColumnStock"
        Me.uxColumnStock.Visible = False
        '
        'uxColumnStockTexto
        '
        Me.uxColumnStockTexto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnStockTexto.DataPropertyName = "StockTexto"
        Me.uxColumnStockTexto.HeaderText = "Stock"
        Me.uxColumnStockTexto.Name = "uxColumnStockTexto"
        Me.uxColumnStockTexto.ReadOnly = True
        Me.uxColumnStockTexto.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.uxColumnStockTexto.Width = 40
        '
        'uxColumnYaEnviados
        '
        Me.uxColumnYaEnviados.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnYaEnviados.DataPropertyName = "YaEnviados"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.uxColumnYaEnviados.DefaultCellStyle = DataGridViewCellStyle2
        Me.uxColumnYaEnviados.HeaderText = "Ya enviados"
        Me.uxColumnYaEnviados.Name = "uxColumnYaEnviados"
        Me.uxColumnYaEnviados.ReadOnly = True
        Me.uxColumnYaEnviados.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.uxColumnYaEnviados.Width = 70
        '
        'EnviosMaterialModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.uxpckFechaEnvio)
        Me.Controls.Add(Me.uxGroupBox)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "EnviosMaterialModiForm"
        Me.NombreId = "@IdEnvioMaterial"
        Me.NombreIdRegistro = "IdEnvioMaterial"
        Me.ProcDelete = ""
        Me.ProcInsert = "up_fe_EnviosMaterial_Insert"
        Me.ProcSelect = ""
        Me.ProcUpdate = "up_fe_EnviosMaterial_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Material16"
        Me.Text = "Añadir / modificar envío de material"
        ToolTipRow3.Control = Me.uxbtnGuardar
        ToolTipRow3.Texto = "Guarda los cambios realizados."
        ToolTipRow4.Control = Me.uxbtnSalir
        ToolTipRow4.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(ToolTipRow3)
        Me.ToolTipColeccion.Add(ToolTipRow4)
        Me.uxGroupBox.ResumeLayout(False)
        Me.uxGroupBox.PerformLayout()
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxbtnSalir As Button
    Friend WithEvents uxbtnGuardar As Button
    Friend WithEvents uxGroupBox As GroupBox
    Friend WithEvents uxErrorProvider As ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxlblCurso As Label
    Friend WithEvents uxgrd As DataGridView
    Friend WithEvents uxpckFechaEnvio As Recursos.LabelDate
    Friend WithEvents uxColumnIdEnvioMaterial As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdTipoMaterial As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdManual As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumero As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoMaterial As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreMaterial As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCantidad As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnStock As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnStockTexto As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnYaEnviados As Windows.Forms.DataGridViewTextBoxColumn
End Class
