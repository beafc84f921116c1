<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentacionModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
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
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ParametroGuardar1 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar2 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim ToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxGroupBox = New System.Windows.Forms.GroupBox()
        Me.uxlblModalidades = New System.Windows.Forms.Label()
        Me.uxtxtObservaciones = New Recursos.LabelText()
        Me.uxPanelAsignacionModalidades = New Recursos.PanelAsignacion()
        Me.uxColumnIdDocumentacionTipoModalidad = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnIdDocumentacion = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnIdTipoModalidad = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnModalidad = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnIdDocumentacionTipoModalidadD = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnIdDocumentacionD = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnIdTipoModalidadD = New System.Windows.Forms.DataGridViewColumn()
        Me.uxColumnModalidadD = New System.Windows.Forms.DataGridViewColumn()
        Me.uxcmbTipo = New Recursos.LabelCombo()
        Me.uxtxtNombre = New Recursos.LabelText()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxGroupBox.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(629, 378)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(695, 378)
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
        Me.uxGroupBox.Controls.Add(Me.uxlblModalidades)
        Me.uxGroupBox.Controls.Add(Me.uxtxtObservaciones)
        Me.uxGroupBox.Controls.Add(Me.uxPanelAsignacionModalidades)
        Me.uxGroupBox.Controls.Add(Me.uxcmbTipo)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNombre)
        Me.uxGroupBox.Location = New System.Drawing.Point(12, 5)
        Me.uxGroupBox.Name = "uxGroupBox"
        Me.uxGroupBox.Size = New System.Drawing.Size(743, 367)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Datos de la documentación"
        '
        'uxlblModalidades
        '
        Me.uxlblModalidades.AutoSize = True
        Me.uxlblModalidades.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxlblModalidades.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.uxlblModalidades.Location = New System.Drawing.Point(387, 14)
        Me.uxlblModalidades.Name = "uxlblModalidades"
        Me.uxlblModalidades.Size = New System.Drawing.Size(139, 13)
        Me.uxlblModalidades.TabIndex = 3
        Me.uxlblModalidades.Text = "Asignación de modalidades:"
        '
        'uxtxtObservaciones
        '
        Me.uxtxtObservaciones.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtObservaciones.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtObservaciones.Estilo = CType(0, Recursos.LabelBase.EstiloControl)
        Me.uxtxtObservaciones.Label.AutoSize = True
        Me.uxtxtObservaciones.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtObservaciones.Label.Name = "uxlblFiltro"
        Me.uxtxtObservaciones.Label.Size = New System.Drawing.Size(78, 13)
        Me.uxtxtObservaciones.Label.TabIndex = 0
        Me.uxtxtObservaciones.Label.Text = "Observaciones"
        Me.uxtxtObservaciones.Location = New System.Drawing.Point(12, 67)
        Me.uxtxtObservaciones.MargenPanelControles = -30
        Me.uxtxtObservaciones.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtObservaciones.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtObservaciones.Multiline = True
        Me.uxtxtObservaciones.Name = "uxtxtObservaciones"
        Me.uxtxtObservaciones.NombreCampo = "Observaciones"
        Me.uxtxtObservaciones.NombreParametro = "@Observaciones"
        Me.uxtxtObservaciones.Size = New System.Drawing.Size(359, 293)
        Me.uxtxtObservaciones.TabIndex = 2
        Me.uxtxtObservaciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtObservaciones.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otros
        '
        'uxPanelAsignacionModalidades
        '
        Me.uxPanelAsignacionModalidades.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxPanelAsignacionModalidades.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.Todos
        Me.uxPanelAsignacionModalidades.Button = Nothing
        Me.uxPanelAsignacionModalidades.CampoIdAsignados = "IdDocumentacionTipoModalidad"
        Me.uxPanelAsignacionModalidades.CargarDatosAlIniciarAsignados = True
        Me.uxPanelAsignacionModalidades.CargarDatosAlIniciarDisponibles = True
        Me.uxPanelAsignacionModalidades.ColorFondoAsignados = System.Drawing.SystemColors.InactiveCaptionText
        Me.uxPanelAsignacionModalidades.ColorFondoDisponibles = System.Drawing.SystemColors.InactiveCaptionText
        Me.uxPanelAsignacionModalidades.ColumnasGridAsignados.Add(Me.uxColumnIdDocumentacionTipoModalidad)
        Me.uxPanelAsignacionModalidades.ColumnasGridAsignados.Add(Me.uxColumnIdDocumentacion)
        Me.uxPanelAsignacionModalidades.ColumnasGridAsignados.Add(Me.uxColumnIdTipoModalidad)
        Me.uxPanelAsignacionModalidades.ColumnasGridAsignados.Add(Me.uxColumnModalidad)
        Me.uxPanelAsignacionModalidades.ColumnasGridDisponibles.Add(Me.uxColumnIdDocumentacionTipoModalidadD)
        Me.uxPanelAsignacionModalidades.ColumnasGridDisponibles.Add(Me.uxColumnIdDocumentacionD)
        Me.uxPanelAsignacionModalidades.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoModalidadD)
        Me.uxPanelAsignacionModalidades.ColumnasGridDisponibles.Add(Me.uxColumnModalidadD)
        Me.uxPanelAsignacionModalidades.DataTableAsignados = Nothing
        Me.uxPanelAsignacionModalidades.DataTableDisponibles = Nothing
        Me.uxPanelAsignacionModalidades.LabelAsignados = "Asignadas"
        Me.uxPanelAsignacionModalidades.Location = New System.Drawing.Point(377, 30)
        Me.uxPanelAsignacionModalidades.MinimumSize = New System.Drawing.Size(246, 290)
        Me.uxPanelAsignacionModalidades.Name = "uxPanelAsignacionModalidades"
        Me.uxPanelAsignacionModalidades.ParametroIdAsignados = "@IdDocumentacionTipoModalidad"
        ParametroGuardar1.NombreColumna = "IdDocumentacion"
        ParametroGuardar1.NombreParametro = "@IdDocumentacion"
        ParametroGuardar1.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar1.ValorPorDefecto = Nothing
        ParametroGuardar2.NombreColumna = "IdTipoModalidad"
        ParametroGuardar2.NombreParametro = "@IdTipoModalidad"
        ParametroGuardar2.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar2.ValorPorDefecto = Nothing
        Me.uxPanelAsignacionModalidades.ParametrosGuardar.Add(ParametroGuardar1)
        Me.uxPanelAsignacionModalidades.ParametrosGuardar.Add(ParametroGuardar2)
        Me.uxPanelAsignacionModalidades.ParametrosSelectAsignados.Add(New System.Data.SqlClient.SqlParameter("@IdDocumentacion", System.Data.SqlDbType.Int))
        Me.uxPanelAsignacionModalidades.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdDocumentacion", System.Data.SqlDbType.Int))
        Me.uxPanelAsignacionModalidades.ProcDeleteAsignados = "up_fe_Documentacion_TiposModalidades_Delete"
        Me.uxPanelAsignacionModalidades.ProcInsertAsignados = "up_fe_Documentacion_TiposModalidades_Insert"
        Me.uxPanelAsignacionModalidades.ProcSelectAsignados = "up_fe_Documentacion_TiposModalidades_Select"
        Me.uxPanelAsignacionModalidades.ProcSelectDisponibles = "up_fe_Documentacion_TiposModalidades_Select_Disponibles"
        Me.uxPanelAsignacionModalidades.Size = New System.Drawing.Size(363, 330)
        Me.uxPanelAsignacionModalidades.TabIndex = 4
        '
        'uxColumnIdDocumentacionTipoModalidad
        '
        Me.uxColumnIdDocumentacionTipoModalidad.DataPropertyName = "IdDocumentacionTipoModalidad"
        Me.uxColumnIdDocumentacionTipoModalidad.HeaderText = "IdDocumentacionTipoModalidad"
        Me.uxColumnIdDocumentacionTipoModalidad.Name = "uxColumnIdDocumentacionTipoModalidad"
        Me.uxColumnIdDocumentacionTipoModalidad.Visible = False
        '
        'uxColumnIdDocumentacion
        '
        Me.uxColumnIdDocumentacion.DataPropertyName = "IdDocumentacion"
        Me.uxColumnIdDocumentacion.HeaderText = "IdDocumentacion"
        Me.uxColumnIdDocumentacion.Name = "uxColumnIdDocumentacion"
        Me.uxColumnIdDocumentacion.Visible = False
        '
        'uxColumnIdTipoModalidad
        '
        Me.uxColumnIdTipoModalidad.DataPropertyName = "IdTipoModalidad"
        Me.uxColumnIdTipoModalidad.HeaderText = "IdTipoModalidad"
        Me.uxColumnIdTipoModalidad.Name = "uxColumnIdTipoModalidad"
        Me.uxColumnIdTipoModalidad.Visible = False
        '
        'uxColumnModalidad
        '
        Me.uxColumnModalidad.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.uxColumnModalidad.DataPropertyName = "Modalidad"
        Me.uxColumnModalidad.HeaderText = "Modalidad"
        Me.uxColumnModalidad.Name = "uxColumnModalidad"
        '
        'uxColumnIdDocumentacionTipoModalidadD
        '
        Me.uxColumnIdDocumentacionTipoModalidadD.DataPropertyName = "IdDocumentacionTipoModalidad"
        Me.uxColumnIdDocumentacionTipoModalidadD.HeaderText = "IdDocumentacionTipoModalidad"
        Me.uxColumnIdDocumentacionTipoModalidadD.Name = "uxColumnIdDocumentacionTipoModalidadD"
        Me.uxColumnIdDocumentacionTipoModalidadD.Visible = False
        '
        'uxColumnIdDocumentacionD
        '
        Me.uxColumnIdDocumentacionD.DataPropertyName = "IdDocumentacion"
        Me.uxColumnIdDocumentacionD.HeaderText = "IdDocumentacion"
        Me.uxColumnIdDocumentacionD.Name = "uxColumnIdDocumentacionD"
        Me.uxColumnIdDocumentacionD.Visible = False
        '
        'uxColumnIdTipoModalidadD
        '
        Me.uxColumnIdTipoModalidadD.DataPropertyName = "IdTipoModalidad"
        Me.uxColumnIdTipoModalidadD.HeaderText = "IdTipoModalidad"
        Me.uxColumnIdTipoModalidadD.Name = "uxColumnIdTipoModalidadD"
        Me.uxColumnIdTipoModalidadD.Visible = False
        '
        'uxColumnModalidadD
        '
        Me.uxColumnModalidadD.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.uxColumnModalidadD.DataPropertyName = "Modalidad"
        Me.uxColumnModalidadD.HeaderText = "Modalidad"
        Me.uxColumnModalidadD.Name = "uxColumnModalidadD"
        '
        'uxcmbTipo
        '
        Me.uxcmbTipo.AutoCargarDatos = True
        Me.uxcmbTipo.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbTipo.Estilo = CType(0, Recursos.LabelBase.EstiloControl)
        Me.uxcmbTipo.Label.AutoSize = True
        Me.uxcmbTipo.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipo.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbTipo.Label.Name = "uxlblFiltro"
        Me.uxcmbTipo.Label.Size = New System.Drawing.Size(27, 13)
        Me.uxcmbTipo.Label.TabIndex = 0
        Me.uxcmbTipo.Label.Text = "Tipo"
        Me.uxcmbTipo.Location = New System.Drawing.Point(12, 43)
        Me.uxcmbTipo.MargenPanelControles = -30
        Me.uxcmbTipo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbTipo.MiembroMostrar = "Nombre"
        Me.uxcmbTipo.MiembroValor = "IdTipo"
        Me.uxcmbTipo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbTipo.Name = "uxcmbTipo"
        Me.uxcmbTipo.NombreCampo = "IdTipoDocumentacion"
        Me.uxcmbTipo.NombreParametro = "@IdTipoDocumentacion"
        Me.uxcmbTipo.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", "41"))
        Me.uxcmbTipo.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbTipo.SeleccionarSiempre = True
        Me.uxcmbTipo.Size = New System.Drawing.Size(359, 24)
        Me.uxcmbTipo.TabIndex = 1
        Me.uxcmbTipo.UsarComboEscribe = True
        '
        'uxtxtNombre
        '
        Me.uxtxtNombre.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtNombre.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtNombre.Estilo = CType(0, Recursos.LabelBase.EstiloControl)
        Me.uxtxtNombre.Label.AutoSize = True
        Me.uxtxtNombre.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombre.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtNombre.Label.Name = "uxlblFiltro"
        Me.uxtxtNombre.Label.Size = New System.Drawing.Size(44, 13)
        Me.uxtxtNombre.Label.TabIndex = 0
        Me.uxtxtNombre.Label.Text = "Nombre"
        Me.uxtxtNombre.Location = New System.Drawing.Point(12, 19)
        Me.uxtxtNombre.MargenPanelControles = -30
        Me.uxtxtNombre.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtNombre.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtNombre.Multiline = False
        Me.uxtxtNombre.Name = "uxtxtNombre"
        Me.uxtxtNombre.NombreCampo = "Nombre"
        Me.uxtxtNombre.NombreParametro = "@Nombre"
        Me.uxtxtNombre.Size = New System.Drawing.Size(359, 24)
        Me.uxtxtNombre.TabIndex = 0
        Me.uxtxtNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtNombre.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otros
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
        'DocumentacionModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(767, 443)
        Me.Controls.Add(Me.uxGroupBox)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "DocumentacionModiForm"
        Me.NombreId = "@IdDocumentacion"
        Me.NombreIdRegistro = "IdDocumentacion"
        Me.ProcDelete = "up_fe_Documentacion_Delete"
        Me.ProcInsert = "up_fe_Documentacion_Insert"
        Me.ProcSelect = "up_fe_Documentacion_Select"
        Me.ProcUpdate = "up_fe_Documentacion_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "CarpetaAzul16"
        Me.Text = "Añadir / modificar documentación"
        ToolTipRow1.Control = Me.uxbtnGuardar
        ToolTipRow1.Texto = "Guarda los cambios realizados."
        ToolTipRow2.Control = Me.uxbtnSalir
        ToolTipRow2.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.ToolTipColeccion.Add(ToolTipRow2)
        Me.uxGroupBox.ResumeLayout(False)
        Me.uxGroupBox.PerformLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxtxtNombre As Recursos.LabelText
    Friend WithEvents uxcmbTipo As Recursos.LabelCombo
    Friend WithEvents uxlblModalidades As System.Windows.Forms.Label
    Friend WithEvents uxPanelAsignacionModalidades As Recursos.PanelAsignacion
    Friend WithEvents uxColumnIdDocumentacionTipoModalidad As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdDocumentacion As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdTipoModalidad As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnModalidad As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxtxtObservaciones As Recursos.LabelText
    Friend WithEvents uxColumnIdDocumentacionTipoModalidadD As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdDocumentacionD As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdTipoModalidadD As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnModalidadD As System.Windows.Forms.DataGridViewColumn

End Class
