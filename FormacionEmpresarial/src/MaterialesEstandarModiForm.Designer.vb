<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MaterialesEstandarModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ParametroGuardar1 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar2 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim ToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxpnlMateriales = New Recursos.PanelAsignacion()
        Me.uxbtnBuscarMateriales = New System.Windows.Forms.Button()
        Me.uxColumnIdManualEstandarMaterialesAsignados = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnIdManualMaterialesAsignados = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnNumeroMaterialesAsignados = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnNumeroISBNMaterialesAsignados = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnIdTipoManualMaterialesAsignados = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnTipoManualMaterialesAsignados = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnNombreMaterialesAsignados = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnActivoMaterialesAsignados = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnIdManualMaterialesDisponibles = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnNumeroMaterialesDisponibles = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnNumeroISBNMaterialesDisponibles = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnIdTipoManualMaterialesDisponibles = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnTipoManualMaterialesDisponibles = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnNombreMaterialesDisponibles = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnActivoMaterialesDisponibles = New System.Windows.Forms.DataGridViewColumn()
        Me.uxgrpMateriales = New System.Windows.Forms.GroupBox()
        Me.uxfltTipoManual = New Recursos.FiltroList()
        Me.uxfltActivo = New Recursos.FiltroCombo()
        Me.uxfltNombreMaterial = New Recursos.FiltroText()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgrpMateriales.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(878, 669)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(944, 669)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.Grid = Nothing
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
        '
        'uxpnlMateriales
        '
        Me.uxpnlMateriales.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlMateriales.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.GuardarCancelar
        Me.uxpnlMateriales.Button = Me.uxbtnBuscarMateriales
        Me.uxpnlMateriales.CampoIdAsignados = "IdManualEstandar"
        Me.uxpnlMateriales.CargarDatosAlIniciarAsignados = True
        Me.uxpnlMateriales.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlMateriales.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlMateriales.ColumnaIntegridadReferencial = Nothing
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnIdManualEstandarMaterialesAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnIdManualMaterialesAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnNumeroMaterialesAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnNumeroISBNMaterialesAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnIdTipoManualMaterialesAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnTipoManualMaterialesAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnNombreMaterialesAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnActivoMaterialesAsignados)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnIdManualMaterialesDisponibles)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnNumeroMaterialesDisponibles)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnNumeroISBNMaterialesDisponibles)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoManualMaterialesDisponibles)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnTipoManualMaterialesDisponibles)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnNombreMaterialesDisponibles)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnActivoMaterialesDisponibles)
        Me.uxpnlMateriales.Cursor = System.Windows.Forms.Cursors.Default
        Me.uxpnlMateriales.DataTableAsignados = Nothing
        Me.uxpnlMateriales.DataTableDisponibles = Nothing
        Me.uxpnlMateriales.GridAsignadosAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlMateriales.GridAsignadosColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlMateriales.GridAsignadosMinimunWidth = 0
        Me.uxpnlMateriales.GridDisponiblesAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlMateriales.GridDisponiblesColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlMateriales.GridDisponiblesMinimunWidth = 0
        Me.uxpnlMateriales.LabelAsignados = "Materiales asignados"
        Me.uxpnlMateriales.LabelDisponibles = "Materiales disponibles"
        Me.uxpnlMateriales.Location = New System.Drawing.Point(3, 149)
        Me.uxpnlMateriales.MinimumSize = New System.Drawing.Size(246, 290)
        Me.uxpnlMateriales.Name = "uxpnlMateriales"
        Me.uxpnlMateriales.ParametroIdAsignados = "@IdManualEstandar"
        ParametroGuardar1.NombreColumna = "IdManual"
        ParametroGuardar1.NombreParametro = "@IdManual"
        ParametroGuardar1.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar1.ValorPorDefecto = Nothing
        ParametroGuardar2.NombreColumna = "IdTipo"
        ParametroGuardar2.NombreParametro = "@IdTipo"
        ParametroGuardar2.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar2.ValorPorDefecto = Nothing
        Me.uxpnlMateriales.ParametrosGuardar.Add(ParametroGuardar1)
        Me.uxpnlMateriales.ParametrosGuardar.Add(ParametroGuardar2)
        Me.uxpnlMateriales.ProcDeleteAsignados = "up_fe_ManualesEstandar_Delete"
        Me.uxpnlMateriales.ProcInsertAsignados = "up_fe_ManualesEstandar_Insert"
        Me.uxpnlMateriales.ProcSelectAsignados = "up_fe_ManualesEstandar_Select"
        Me.uxpnlMateriales.ProcSelectDisponibles = "up_fe_ManualesEstandar_Select_Disponibles"
        Me.uxpnlMateriales.Size = New System.Drawing.Size(1011, 514)
        Me.uxpnlMateriales.TabIndex = 4
        '
        'uxbtnBuscarMateriales
        '
        Me.uxbtnBuscarMateriales.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarMateriales.Location = New System.Drawing.Point(926, 70)
        Me.uxbtnBuscarMateriales.Name = "uxbtnBuscarMateriales"
        Me.uxbtnBuscarMateriales.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscarMateriales.TabIndex = 4
        Me.uxbtnBuscarMateriales.Tag = "Buscar"
        Me.uxbtnBuscarMateriales.Text = "Buscar"
        Me.uxbtnBuscarMateriales.UseVisualStyleBackColor = True
        '
        'uxColumnIdManualEstandarMaterialesAsignados
        '
        Me.uxColumnIdManualEstandarMaterialesAsignados.DataPropertyName = "IdManualEstandar"
        Me.uxColumnIdManualEstandarMaterialesAsignados.HeaderText = "IdManualEstandar"
        Me.uxColumnIdManualEstandarMaterialesAsignados.Name = "uxColumnIdManualEstandarMaterialesAsignados"
        Me.uxColumnIdManualEstandarMaterialesAsignados.Visible = False
        '
        'uxColumnIdManualMaterialesAsignados
        '
        Me.uxColumnIdManualMaterialesAsignados.DataPropertyName = "IdManual"
        Me.uxColumnIdManualMaterialesAsignados.HeaderText = "IdManual"
        Me.uxColumnIdManualMaterialesAsignados.Name = "uxColumnIdManualMaterialesAsignados"
        Me.uxColumnIdManualMaterialesAsignados.Visible = False
        '
        'uxColumnNumeroMaterialesAsignados
        '
        Me.uxColumnNumeroMaterialesAsignados.DataPropertyName = "Numero"
        Me.uxColumnNumeroMaterialesAsignados.HeaderText = "Número"
        Me.uxColumnNumeroMaterialesAsignados.Name = "uxColumnNumeroMaterialesAsignados"
        '
        'uxColumnNumeroISBNMaterialesAsignados
        '
        Me.uxColumnNumeroISBNMaterialesAsignados.DataPropertyName = "NumeroISBN"
        Me.uxColumnNumeroISBNMaterialesAsignados.HeaderText = "Número ISBN"
        Me.uxColumnNumeroISBNMaterialesAsignados.Name = "uxColumnNumeroISBNMaterialesAsignados"
        '
        'uxColumnIdTipoManualMaterialesAsignados
        '
        Me.uxColumnIdTipoManualMaterialesAsignados.DataPropertyName = "IdTipoManual"
        Me.uxColumnIdTipoManualMaterialesAsignados.HeaderText = "IdTipoManual"
        Me.uxColumnIdTipoManualMaterialesAsignados.Name = "uxColumnIdTipoManualMaterialesAsignados"
        Me.uxColumnIdTipoManualMaterialesAsignados.Visible = False
        '
        'uxColumnTipoManualMaterialesAsignados
        '
        Me.uxColumnTipoManualMaterialesAsignados.DataPropertyName = "TipoManual"
        Me.uxColumnTipoManualMaterialesAsignados.HeaderText = "Tipo material"
        Me.uxColumnTipoManualMaterialesAsignados.Name = "uxColumnTipoManualMaterialesAsignados"
        '
        'uxColumnNombreMaterialesAsignados
        '
        Me.uxColumnNombreMaterialesAsignados.DataPropertyName = "Nombre"
        Me.uxColumnNombreMaterialesAsignados.HeaderText = "Nombre"
        Me.uxColumnNombreMaterialesAsignados.Name = "uxColumnNombreMaterialesAsignados"
        '
        'uxColumnActivoMaterialesAsignados
        '
        Me.uxColumnActivoMaterialesAsignados.DataPropertyName = "Activo"
        Me.uxColumnActivoMaterialesAsignados.HeaderText = "Activo"
        Me.uxColumnActivoMaterialesAsignados.Name = "uxColumnActivoMaterialesAsignados"
        '
        'uxColumnIdManualMaterialesDisponibles
        '
        Me.uxColumnIdManualMaterialesDisponibles.DataPropertyName = "IdManual"
        Me.uxColumnIdManualMaterialesDisponibles.HeaderText = "IdManual"
        Me.uxColumnIdManualMaterialesDisponibles.Name = "uxColumnIdManualMaterialesDisponibles"
        Me.uxColumnIdManualMaterialesDisponibles.Visible = False
        '
        'uxColumnNumeroMaterialesDisponibles
        '
        Me.uxColumnNumeroMaterialesDisponibles.DataPropertyName = "Numero"
        Me.uxColumnNumeroMaterialesDisponibles.HeaderText = "Número"
        Me.uxColumnNumeroMaterialesDisponibles.Name = "uxColumnNumeroMaterialesDisponibles"
        '
        'uxColumnNumeroISBNMaterialesDisponibles
        '
        Me.uxColumnNumeroISBNMaterialesDisponibles.DataPropertyName = "NumeroISBN"
        Me.uxColumnNumeroISBNMaterialesDisponibles.HeaderText = "Número ISBN"
        Me.uxColumnNumeroISBNMaterialesDisponibles.Name = "uxColumnNumeroISBNMaterialesDisponibles"
        '
        'uxColumnIdTipoManualMaterialesDisponibles
        '
        Me.uxColumnIdTipoManualMaterialesDisponibles.DataPropertyName = "IdTipoManual"
        Me.uxColumnIdTipoManualMaterialesDisponibles.HeaderText = "IdTipoManual"
        Me.uxColumnIdTipoManualMaterialesDisponibles.Name = "uxColumnIdTipoManualMaterialesDisponibles"
        Me.uxColumnIdTipoManualMaterialesDisponibles.Visible = False
        '
        'uxColumnTipoManualMaterialesDisponibles
        '
        Me.uxColumnTipoManualMaterialesDisponibles.DataPropertyName = "TipoManual"
        Me.uxColumnTipoManualMaterialesDisponibles.HeaderText = "Tipo material"
        Me.uxColumnTipoManualMaterialesDisponibles.Name = "uxColumnTipoManualMaterialesDisponibles"
        '
        'uxColumnNombreMaterialesDisponibles
        '
        Me.uxColumnNombreMaterialesDisponibles.DataPropertyName = "Nombre"
        Me.uxColumnNombreMaterialesDisponibles.HeaderText = "Nombre"
        Me.uxColumnNombreMaterialesDisponibles.Name = "uxColumnNombreMaterialesDisponibles"
        '
        'uxColumnActivoMaterialesDisponibles
        '
        Me.uxColumnActivoMaterialesDisponibles.DataPropertyName = "Activo"
        Me.uxColumnActivoMaterialesDisponibles.HeaderText = "Activo"
        Me.uxColumnActivoMaterialesDisponibles.Name = "uxColumnActivoMaterialesDisponibles"
        '
        'uxgrpMateriales
        '
        Me.uxgrpMateriales.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrpMateriales.Controls.Add(Me.uxfltTipoManual)
        Me.uxgrpMateriales.Controls.Add(Me.uxfltActivo)
        Me.uxgrpMateriales.Controls.Add(Me.uxfltNombreMaterial)
        Me.uxgrpMateriales.Controls.Add(Me.uxbtnBuscarMateriales)
        Me.uxgrpMateriales.Location = New System.Drawing.Point(12, 12)
        Me.uxgrpMateriales.Name = "uxgrpMateriales"
        Me.uxgrpMateriales.Size = New System.Drawing.Size(992, 131)
        Me.uxgrpMateriales.TabIndex = 3
        Me.uxgrpMateriales.TabStop = False
        Me.uxgrpMateriales.Text = "Busqueda materiales"
        '
        'uxfltTipoManual
        '
        Me.uxfltTipoManual.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfltTipoManual.AutoCargarDatos = True
        Me.uxfltTipoManual.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoManual.CheckBox.AutoSize = True
        Me.uxfltTipoManual.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoManual.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltTipoManual.CheckBox.Name = "uxchkFiltro"
        Me.uxfltTipoManual.CheckBox.Size = New System.Drawing.Size(118, 17)
        Me.uxfltTipoManual.CheckBox.TabIndex = 0
        Me.uxfltTipoManual.CheckBox.TabStop = False
        Me.uxfltTipoManual.CheckBox.Text = "Tipos de materiales"
        Me.uxfltTipoManual.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltTipoManual.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltTipoManual.Estilo = Recursos.FiltroBase.EstiloControl.General
        Me.uxfltTipoManual.Location = New System.Drawing.Point(538, 17)
        Me.uxfltTipoManual.MargenPanelControles = 10
        Me.uxfltTipoManual.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltTipoManual.MiembroMostrar = "Nombre"
        Me.uxfltTipoManual.MiembroValor = "IdTipoMaterial"
        Me.uxfltTipoManual.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltTipoManual.Name = "uxfltTipoManual"
        Me.uxfltTipoManual.NombreParametro = Nothing
        Me.uxfltTipoManual.ProcSelect = "up_fe_TiposMateriales_Select"
        Me.uxfltTipoManual.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxfltTipoManual.Size = New System.Drawing.Size(370, 108)
        Me.uxfltTipoManual.TabIndex = 7
        '
        'uxfltActivo
        '
        Me.uxfltActivo.BackColor = System.Drawing.Color.Transparent
        Me.uxfltActivo.CargarConSiNo = True
        Me.uxfltActivo.CheckBox.AutoSize = True
        Me.uxfltActivo.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltActivo.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltActivo.CheckBox.Name = "uxchkFiltro"
        Me.uxfltActivo.CheckBox.Size = New System.Drawing.Size(56, 17)
        Me.uxfltActivo.CheckBox.TabIndex = 0
        Me.uxfltActivo.CheckBox.Text = "Activo"
        Me.uxfltActivo.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltActivo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltActivo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltActivo.Estilo = Recursos.FiltroBase.EstiloControl.General
        Me.uxfltActivo.Location = New System.Drawing.Point(8, 41)
        Me.uxfltActivo.MargenPanelControles = -50
        Me.uxfltActivo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltActivo.MiembroMostrar = Nothing
        Me.uxfltActivo.MiembroValor = Nothing
        Me.uxfltActivo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltActivo.Name = "uxfltActivo"
        Me.uxfltActivo.NombreParametro = "@Activo"
        Me.uxfltActivo.ProcSelect = Nothing
        Me.uxfltActivo.Size = New System.Drawing.Size(124, 24)
        Me.uxfltActivo.TabIndex = 6
        '
        'uxfltNombreMaterial
        '
        Me.uxfltNombreMaterial.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNombreMaterial.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltNombreMaterial.CheckBox.AutoSize = True
        Me.uxfltNombreMaterial.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNombreMaterial.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltNombreMaterial.CheckBox.Name = "uxchkFiltro"
        Me.uxfltNombreMaterial.CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.uxfltNombreMaterial.CheckBox.TabIndex = 0
        Me.uxfltNombreMaterial.CheckBox.Text = "Nombre"
        Me.uxfltNombreMaterial.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltNombreMaterial.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltNombreMaterial.Estilo = Recursos.FiltroBase.EstiloControl.General
        Me.uxfltNombreMaterial.Location = New System.Drawing.Point(8, 17)
        Me.uxfltNombreMaterial.MargenPanelControles = -50
        Me.uxfltNombreMaterial.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltNombreMaterial.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltNombreMaterial.Name = "uxfltNombreMaterial"
        Me.uxfltNombreMaterial.NombreParametro = "@Nombre"
        Me.uxfltNombreMaterial.Size = New System.Drawing.Size(372, 24)
        Me.uxfltNombreMaterial.TabIndex = 5
        Me.uxfltNombreMaterial.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltNombreMaterial.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Contiene
        Me.uxfltNombreMaterial.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Normal
        '
        'MaterialesEstandarModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxpnlMateriales)
        Me.Controls.Add(Me.uxgrpMateriales)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "MaterialesEstandarModiForm"
        Me.NombreId = "@IdPrueba"
        Me.NombreIdRegistro = "IdPrueba"
        Me.ProcDelete = "up_fx_Prueba_Delete"
        Me.ProcInsert = "up_fx_Prueba_Insert"
        Me.ProcSelect = "up_fx_Prueba_Select"
        Me.ProcUpdate = "up_fx_Prueba_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Producto16"
        Me.Text = "Materiales estándar agrupación"
        ToolTipRow1.Control = Me.uxbtnGuardar
        ToolTipRow1.Texto = "Guarda los cambios realizados."
        ToolTipRow2.Control = Me.uxbtnSalir
        ToolTipRow2.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.ToolTipColeccion.Add(ToolTipRow2)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgrpMateriales.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxpnlMateriales As Recursos.PanelAsignacion
    Friend WithEvents uxbtnBuscarMateriales As System.Windows.Forms.Button
    Friend WithEvents uxColumnIdManualEstandarMaterialesAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdManualMaterialesAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnNumeroMaterialesAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnNumeroISBNMaterialesDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdTipoManualMaterialesDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoManualMaterialesDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnActivoMaterialesDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnNumeroISBNMaterialesAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdTipoManualMaterialesAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoManualMaterialesAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnActivoMaterialesAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnNombreMaterialesAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdManualMaterialesDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnNumeroMaterialesDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnNombreMaterialesDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxgrpMateriales As System.Windows.Forms.GroupBox
    Friend WithEvents uxfltTipoManual As Recursos.FiltroList
    Friend WithEvents uxfltActivo As Recursos.FiltroCombo
    Friend WithEvents uxfltNombreMaterial As Recursos.FiltroText
End Class
