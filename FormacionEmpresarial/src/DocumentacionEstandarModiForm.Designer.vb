<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentacionEstandarModiForm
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
        Dim ParametroGuardar1 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar2 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim ToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxpnlDocumentacion = New Recursos.PanelAsignacion()
        Me.uxbtnBuscarDocumentacion = New System.Windows.Forms.Button()
        Me.uxColumnIdDocumentoDocumentacionEstandarAsignados = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnIdTipoAsignados = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnIdDocumentacionAsignados = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnDocumentacionAsignados = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnIdTipoDocumentacionAsignados = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnTipoDocumentacionAsignados = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnModalidadesAsignados = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnIdDocumentacionDisponibles = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnDocumentacionDisponibles = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnIdTipoDocumentacionDisponibles = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnTipoDocumentacionDisponibles = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnModalidadesDisponibles = New System.Windows.Forms.DataGridViewColumn()
        Me.uxgrpDocumentacion = New System.Windows.Forms.GroupBox()
        Me.uxfltTipoDocumentacion = New Recursos.FiltroList()
        Me.uxfltNombre = New Recursos.FiltroText()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxgrpDocumentacion.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(878, 669)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(944, 669)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 3
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxpnlDocumentacion
        '
        Me.uxpnlDocumentacion.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.SoloQuitarTodosVisible
        Me.uxpnlDocumentacion.Button = Me.uxbtnBuscarDocumentacion
        Me.uxpnlDocumentacion.CampoIdAsignados = "IdDocumentoDocumentacionEstandar"
        Me.uxpnlDocumentacion.CargarDatosAlIniciarAsignados = True
        Me.uxpnlDocumentacion.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDocumentacion.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDocumentacion.ColumnaIntegridadReferencial = Nothing
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnIdDocumentoDocumentacionEstandarAsignados)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnIdTipoAsignados)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnIdDocumentacionAsignados)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnIdTipoDocumentacionAsignados)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnTipoDocumentacionAsignados)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnDocumentacionAsignados)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnModalidadesAsignados)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnIdDocumentacionDisponibles)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoDocumentacionDisponibles)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnTipoDocumentacionDisponibles)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnDocumentacionDisponibles)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnModalidadesDisponibles)
        Me.uxpnlDocumentacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.uxpnlDocumentacion.DataTableAsignados = Nothing
        Me.uxpnlDocumentacion.DataTableDisponibles = Nothing
        Me.uxpnlDocumentacion.GridAsignadosAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlDocumentacion.GridAsignadosColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlDocumentacion.GridAsignadosMinimunWidth = 0
        Me.uxpnlDocumentacion.GridDisponiblesAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlDocumentacion.GridDisponiblesColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlDocumentacion.GridDisponiblesMinimunWidth = 0
        Me.uxpnlDocumentacion.LabelAsignados = "Documentación estándar asignada"
        Me.uxpnlDocumentacion.LabelDisponibles = "Documentación disponible"
        Me.uxpnlDocumentacion.Location = New System.Drawing.Point(3, 149)
        Me.uxpnlDocumentacion.MinimumSize = New System.Drawing.Size(333, 288)
        Me.uxpnlDocumentacion.Name = "uxpnlDocumentacion"
        Me.uxpnlDocumentacion.ParametroIdAsignados = "@IdDocumentoDocumentacionEstandar"
        ParametroGuardar1.NombreColumna = "IdTipo"
        ParametroGuardar1.NombreParametro = "@IdTipo"
        ParametroGuardar1.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar1.ValorPorDefecto = Nothing
        ParametroGuardar2.NombreColumna = "IdDocumentacion"
        ParametroGuardar2.NombreParametro = "@IdDocumentacion"
        ParametroGuardar2.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar2.ValorPorDefecto = Nothing
        Me.uxpnlDocumentacion.ParametrosGuardar.Add(ParametroGuardar1)
        Me.uxpnlDocumentacion.ParametrosGuardar.Add(ParametroGuardar2)
        Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdTipo", System.Data.SqlDbType.Int, 0, "IdTipo"))
        Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@Nombre", System.Data.SqlDbType.VarChar, 0, "Nombre"))
        Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdsTipoDocumentacion", System.Data.SqlDbType.VarChar, 0, "IdsTipoDocumentacion"))
        Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdsDocumentacion", System.Data.SqlDbType.VarChar, 0, "IdsDocumentacion"))
        Me.uxpnlDocumentacion.ProcDeleteAsignados = "up_fe_DocumentosDocumentacionEstandar_Delete"
        Me.uxpnlDocumentacion.ProcInsertAsignados = "up_fe_DocumentosDocumentacionEstandar_Insert"
        Me.uxpnlDocumentacion.ProcSelectAsignados = "up_fe_DocumentosDocumentacionEstandar_Select_Asignadas"
        Me.uxpnlDocumentacion.ProcSelectDisponibles = "up_fe_DocumentosDocumentacionEstandar_Select_DocumentacionDisponibles"
        Me.uxpnlDocumentacion.Size = New System.Drawing.Size(1011, 514)
        Me.uxpnlDocumentacion.TabIndex = 1
        '
        'uxbtnBuscarDocumentacion
        '
        Me.uxbtnBuscarDocumentacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarDocumentacion.Location = New System.Drawing.Point(926, 65)
        Me.uxbtnBuscarDocumentacion.Name = "uxbtnBuscarDocumentacion"
        Me.uxbtnBuscarDocumentacion.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscarDocumentacion.TabIndex = 2
        Me.uxbtnBuscarDocumentacion.Tag = ""
        Me.uxbtnBuscarDocumentacion.Text = "Buscar"
        Me.uxbtnBuscarDocumentacion.UseVisualStyleBackColor = True
        '
        'uxColumnIdDocumentoDocumentacionEstandarAsignados
        '
        Me.uxColumnIdDocumentoDocumentacionEstandarAsignados.DataPropertyName = "IdDocumentoDocumentacionEstandar"
        Me.uxColumnIdDocumentoDocumentacionEstandarAsignados.HeaderText = "IdDocumentoDocumentacionEstandar"
        Me.uxColumnIdDocumentoDocumentacionEstandarAsignados.Name = "uxColumnIdDocumentoDocumentacionEstandarAsignados"
        Me.uxColumnIdDocumentoDocumentacionEstandarAsignados.Visible = False
        '
        'uxColumnIdTipoAsignados
        '
        Me.uxColumnIdTipoAsignados.DataPropertyName = "IdTipo"
        Me.uxColumnIdTipoAsignados.HeaderText = "IdTipo"
        Me.uxColumnIdTipoAsignados.Name = "uxColumnIdTipoAsignados"
        Me.uxColumnIdTipoAsignados.Visible = False
        '
        'uxColumnIdDocumentacionAsignados
        '
        Me.uxColumnIdDocumentacionAsignados.DataPropertyName = "IdDocumentacion"
        Me.uxColumnIdDocumentacionAsignados.HeaderText = "IdDocumentacion"
        Me.uxColumnIdDocumentacionAsignados.Name = "uxColumnIdDocumentacionAsignados"
        Me.uxColumnIdDocumentacionAsignados.Visible = False
        '
        'uxColumnDocumentacionAsignados
        '
        Me.uxColumnDocumentacionAsignados.DataPropertyName = "Documentacion"
        Me.uxColumnDocumentacionAsignados.HeaderText = "Documentacion"
        Me.uxColumnDocumentacionAsignados.Name = "uxColumnDocumentacionAsignados"
        '
        'uxColumnIdTipoDocumentacionAsignados
        '
        Me.uxColumnIdTipoDocumentacionAsignados.DataPropertyName = "IdTipoDocumentacion"
        Me.uxColumnIdTipoDocumentacionAsignados.HeaderText = "IdTipoDocumentacion"
        Me.uxColumnIdTipoDocumentacionAsignados.Name = "uxColumnIdTipoDocumentacionAsignados"
        Me.uxColumnIdTipoDocumentacionAsignados.Visible = False
        '
        'uxColumnTipoDocumentacionAsignados
        '
        Me.uxColumnTipoDocumentacionAsignados.DataPropertyName = "TipoDocumentacion"
        Me.uxColumnTipoDocumentacionAsignados.HeaderText = "Tipo documentación"
        Me.uxColumnTipoDocumentacionAsignados.Name = "uxColumnTipoDocumentacionAsignados"
        '
        'uxColumnModalidadesAsignados
        '
        Me.uxColumnModalidadesAsignados.DataPropertyName = "Modalidades"
        Me.uxColumnModalidadesAsignados.HeaderText = "Modalidades"
        Me.uxColumnModalidadesAsignados.Name = "uxColumnModalidadesAsignados"
        '
        'uxColumnIdDocumentacionDisponibles
        '
        Me.uxColumnIdDocumentacionDisponibles.DataPropertyName = "IdDocumentacion"
        Me.uxColumnIdDocumentacionDisponibles.HeaderText = "IdDocumentacion"
        Me.uxColumnIdDocumentacionDisponibles.Name = "uxColumnIdDocumentacionDisponibles"
        Me.uxColumnIdDocumentacionDisponibles.Visible = False
        '
        'uxColumnDocumentacionDisponibles
        '
        Me.uxColumnDocumentacionDisponibles.DataPropertyName = "Documentacion"
        Me.uxColumnDocumentacionDisponibles.HeaderText = "Documentación"
        Me.uxColumnDocumentacionDisponibles.Name = "uxColumnDocumentacionDisponibles"
        '
        'uxColumnIdTipoDocumentacionDisponibles
        '
        Me.uxColumnIdTipoDocumentacionDisponibles.DataPropertyName = "IdTipoDocumentacion"
        Me.uxColumnIdTipoDocumentacionDisponibles.HeaderText = "IdTipoDocumentacion"
        Me.uxColumnIdTipoDocumentacionDisponibles.Name = "uxColumnIdTipoDocumentacionDisponibles"
        Me.uxColumnIdTipoDocumentacionDisponibles.Visible = False
        '
        'uxColumnTipoDocumentacionDisponibles
        '
        Me.uxColumnTipoDocumentacionDisponibles.DataPropertyName = "TipoDocumentacion"
        Me.uxColumnTipoDocumentacionDisponibles.HeaderText = "Tipo documentación"
        Me.uxColumnTipoDocumentacionDisponibles.Name = "uxColumnTipoDocumentacionDisponibles"
        '
        'uxColumnModalidadesDisponibles
        '
        Me.uxColumnModalidadesDisponibles.DataPropertyName = "Modalidades"
        Me.uxColumnModalidadesDisponibles.HeaderText = "Modalidades"
        Me.uxColumnModalidadesDisponibles.Name = "uxColumnModalidadesDisponibles"
        '
        'uxgrpDocumentacion
        '
        Me.uxgrpDocumentacion.Controls.Add(Me.uxfltTipoDocumentacion)
        Me.uxgrpDocumentacion.Controls.Add(Me.uxfltNombre)
        Me.uxgrpDocumentacion.Controls.Add(Me.uxbtnBuscarDocumentacion)
        Me.uxgrpDocumentacion.Location = New System.Drawing.Point(12, 12)
        Me.uxgrpDocumentacion.Name = "uxgrpDocumentacion"
        Me.uxgrpDocumentacion.Size = New System.Drawing.Size(992, 131)
        Me.uxgrpDocumentacion.TabIndex = 0
        Me.uxgrpDocumentacion.TabStop = False
        Me.uxgrpDocumentacion.Text = "Busqueda documentación"
        '
        'uxfltTipoDocumentacion
        '
        Me.uxfltTipoDocumentacion.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoDocumentacion.CheckBox.AutoSize = True
        Me.uxfltTipoDocumentacion.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoDocumentacion.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltTipoDocumentacion.CheckBox.Name = "uxchkFiltro"
        Me.uxfltTipoDocumentacion.CheckBox.Size = New System.Drawing.Size(136, 17)
        Me.uxfltTipoDocumentacion.CheckBox.TabIndex = 0
        Me.uxfltTipoDocumentacion.CheckBox.Text = "Tipo de documentación"
        Me.uxfltTipoDocumentacion.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltTipoDocumentacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltTipoDocumentacion.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltTipoDocumentacion.Location = New System.Drawing.Point(421, 27)
        Me.uxfltTipoDocumentacion.MargenPanelControles = 17
        Me.uxfltTipoDocumentacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltTipoDocumentacion.MiembroMostrar = Nothing
        Me.uxfltTipoDocumentacion.MiembroValor = Nothing
        Me.uxfltTipoDocumentacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltTipoDocumentacion.Name = "uxfltTipoDocumentacion"
        Me.uxfltTipoDocumentacion.NombreParametro = "@IdsTipoDocumentacion"
        Me.uxfltTipoDocumentacion.ProcSelect = Nothing
        Me.uxfltTipoDocumentacion.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxfltTipoDocumentacion.Size = New System.Drawing.Size(482, 93)
        Me.uxfltTipoDocumentacion.TabIndex = 1
        '
        'uxfltNombre
        '
        Me.uxfltNombre.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltNombre.CheckBox.AutoSize = True
        Me.uxfltNombre.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNombre.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltNombre.CheckBox.Name = "uxchkFiltro"
        Me.uxfltNombre.CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.uxfltNombre.CheckBox.TabIndex = 0
        Me.uxfltNombre.CheckBox.Text = "Nombre"
        Me.uxfltNombre.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltNombre.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltNombre.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltNombre.Location = New System.Drawing.Point(24, 27)
        Me.uxfltNombre.MargenPanelControles = -40
        Me.uxfltNombre.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltNombre.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltNombre.Name = "uxfltNombre"
        Me.uxfltNombre.NombreParametro = "@Nombre"
        Me.uxfltNombre.Size = New System.Drawing.Size(322, 24)
        Me.uxfltNombre.TabIndex = 0
        Me.uxfltNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltNombre.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Contiene
        Me.uxfltNombre.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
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
        'DocumentacionEstandarModiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxpnlDocumentacion)
        Me.Controls.Add(Me.uxgrpDocumentacion)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "DocumentacionEstandarModiForm"
        Me.NombreId = "@IdPrueba"
        Me.NombreIdRegistro = "IdPrueba"
        Me.ProcDelete = "up_fx_Prueba_Delete"
        Me.ProcInsert = "up_fx_Prueba_Insert"
        Me.ProcSelect = "up_fx_Prueba_Select"
        Me.ProcUpdate = "up_fx_Prueba_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Hoja16"
        Me.Text = "Modificar documentación estándar"
        ToolTipRow1.Control = Me.uxbtnGuardar
        ToolTipRow1.Texto = "Guarda los cambios realizados."
        ToolTipRow2.Control = Me.uxbtnSalir
        ToolTipRow2.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.ToolTipColeccion.Add(ToolTipRow2)
        Me.uxgrpDocumentacion.ResumeLayout(False)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxgrpDocumentacion As System.Windows.Forms.GroupBox
    Friend WithEvents uxbtnBuscarDocumentacion As System.Windows.Forms.Button
    Friend WithEvents uxpnlDocumentacion As Recursos.PanelAsignacion
    Friend WithEvents uxColumnIdDocumentacionDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnDocumentacionDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdTipoDocumentacionDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoDocumentacionDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdDocumentoDocumentacionEstandarAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdTipoAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdDocumentacionAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnDocumentacionAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdTipoDocumentacionAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoDocumentacionAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnModalidadesAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnModalidadesDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxfltNombre As Recursos.FiltroText
    Friend WithEvents uxfltTipoDocumentacion As Recursos.FiltroList

End Class
