<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentosModiForm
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
        Me.components = New System.ComponentModel.Container
        Dim ParametroGuardar1 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim ParametroGuardar2 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim ToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxGroupBox = New System.Windows.Forms.GroupBox
        Me.uxtxtNombre = New Recursos.LabelText
        Me.uxlblModalidades = New System.Windows.Forms.Label
        Me.uxPanelAsignacionModalidades = New Recursos.PanelAsignacion
        Me.uxColumnIdDocumentoTipoModalidad = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumento = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoModalidad = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnModalidad = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumentoTipoModalidadD = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumentoD = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoModalidadD = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnModalidadD = New System.Windows.Forms.DataGridViewColumn
        Me.uxbtnNuevoTipo = New System.Windows.Forms.Button
        Me.uxgbxArchivo = New System.Windows.Forms.GroupBox
        Me.uxtxtVersion = New Recursos.LabelText
        Me.uxcmbTipoDatos = New Recursos.LabelCombo
        Me.uxpckFecha = New Recursos.LabelDate
        Me.uxcmbExtension = New Recursos.LabelCombo
        Me.uxbtnSeleccionarArchivo = New System.Windows.Forms.Button
        Me.uxtxtArchivo = New Recursos.LabelText
        Me.uxgbxDocumentacion = New System.Windows.Forms.GroupBox
        Me.uxcmbTipoDocumentacion = New Recursos.ComboBoxI
        Me.uxchkGeneraDocumentacion = New System.Windows.Forms.CheckBox
        Me.uxcmbDocumentacion = New Recursos.ComboBoxI
        Me.uxoptExistente = New System.Windows.Forms.RadioButton
        Me.uxoptNuevaDocumentacion = New System.Windows.Forms.RadioButton
        Me.uxtxtObservaciones = New Recursos.LabelText
        Me.uxcmbAmbito = New Recursos.LabelCombo
        Me.uxcmbTipo = New Recursos.LabelCombo
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxGroupBox.SuspendLayout()
        Me.uxgbxArchivo.SuspendLayout()
        Me.uxgbxDocumentacion.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(754, 401)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(820, 401)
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
        Me.uxGroupBox.Controls.Add(Me.uxtxtNombre)
        Me.uxGroupBox.Controls.Add(Me.uxlblModalidades)
        Me.uxGroupBox.Controls.Add(Me.uxPanelAsignacionModalidades)
        Me.uxGroupBox.Controls.Add(Me.uxbtnNuevoTipo)
        Me.uxGroupBox.Controls.Add(Me.uxgbxArchivo)
        Me.uxGroupBox.Controls.Add(Me.uxgbxDocumentacion)
        Me.uxGroupBox.Controls.Add(Me.uxtxtObservaciones)
        Me.uxGroupBox.Controls.Add(Me.uxcmbAmbito)
        Me.uxGroupBox.Controls.Add(Me.uxcmbTipo)
        Me.uxGroupBox.Location = New System.Drawing.Point(12, 6)
        Me.uxGroupBox.Name = "uxGroupBox"
        Me.uxGroupBox.Size = New System.Drawing.Size(868, 383)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Datos del documento"
        '
        'uxtxtNombre
        '
        Me.uxtxtNombre.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtNombre.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtNombre.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtNombre.Formato = Nothing
        Me.uxtxtNombre.Label.AutoSize = True
        Me.uxtxtNombre.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombre.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtNombre.Label.Name = "uxlblFiltro"
        Me.uxtxtNombre.Label.Size = New System.Drawing.Size(44, 13)
        Me.uxtxtNombre.Label.TabIndex = 0
        Me.uxtxtNombre.Label.Text = "Nombre"
        Me.uxtxtNombre.Location = New System.Drawing.Point(12, 50)
        Me.uxtxtNombre.MargenPanelControles = -30
        Me.uxtxtNombre.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtNombre.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtNombre.Multiline = False
        Me.uxtxtNombre.Name = "uxtxtNombre"
        Me.uxtxtNombre.NombreCampo = "Nombre"
        Me.uxtxtNombre.NombreParametro = "@Nombre"
        Me.uxtxtNombre.Size = New System.Drawing.Size(430, 24)
        Me.uxtxtNombre.TabIndex = 2
        Me.uxtxtNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtNombre.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Literal
        '
        'uxlblModalidades
        '
        Me.uxlblModalidades.AutoSize = True
        Me.uxlblModalidades.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxlblModalidades.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.uxlblModalidades.Location = New System.Drawing.Point(513, 25)
        Me.uxlblModalidades.Name = "uxlblModalidades"
        Me.uxlblModalidades.Size = New System.Drawing.Size(139, 13)
        Me.uxlblModalidades.TabIndex = 7
        Me.uxlblModalidades.Text = "Asignación de modalidades:"
        '
        'uxPanelAsignacionModalidades
        '
        Me.uxPanelAsignacionModalidades.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxPanelAsignacionModalidades.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.Centro
        Me.uxPanelAsignacionModalidades.Button = Nothing
        Me.uxPanelAsignacionModalidades.CampoIdAsignados = "IdDocumentoTipoModalidad"
        Me.uxPanelAsignacionModalidades.CargarDatosAlIniciarAsignados = True
        Me.uxPanelAsignacionModalidades.CargarDatosAlIniciarDisponibles = True
        Me.uxPanelAsignacionModalidades.ColorFondoAsignados = System.Drawing.SystemColors.InactiveCaptionText
        Me.uxPanelAsignacionModalidades.ColorFondoDisponibles = System.Drawing.SystemColors.InactiveCaptionText
        Me.uxPanelAsignacionModalidades.ColumnaIntegridadReferencial = Nothing
        Me.uxPanelAsignacionModalidades.ColumnasGridAsignados.Add(Me.uxColumnIdDocumentoTipoModalidad)
        Me.uxPanelAsignacionModalidades.ColumnasGridAsignados.Add(Me.uxColumnIdDocumento)
        Me.uxPanelAsignacionModalidades.ColumnasGridAsignados.Add(Me.uxColumnIdTipoModalidad)
        Me.uxPanelAsignacionModalidades.ColumnasGridAsignados.Add(Me.uxColumnModalidad)
        Me.uxPanelAsignacionModalidades.ColumnasGridDisponibles.Add(Me.uxColumnIdDocumentoTipoModalidadD)
        Me.uxPanelAsignacionModalidades.ColumnasGridDisponibles.Add(Me.uxColumnIdDocumentoD)
        Me.uxPanelAsignacionModalidades.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoModalidadD)
        Me.uxPanelAsignacionModalidades.ColumnasGridDisponibles.Add(Me.uxColumnModalidadD)
        Me.uxPanelAsignacionModalidades.Cursor = System.Windows.Forms.Cursors.Default
        Me.uxPanelAsignacionModalidades.DataTableAsignados = Nothing
        Me.uxPanelAsignacionModalidades.DataTableDisponibles = Nothing
        Me.uxPanelAsignacionModalidades.GridAsignadosAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxPanelAsignacionModalidades.GridAsignadosColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxPanelAsignacionModalidades.GridAsignadosMinimunWidth = 0
        Me.uxPanelAsignacionModalidades.GridDisponiblesAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxPanelAsignacionModalidades.GridDisponiblesColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxPanelAsignacionModalidades.GridDisponiblesMinimunWidth = 0
        Me.uxPanelAsignacionModalidades.LabelAsignados = "Asignadas"
        Me.uxPanelAsignacionModalidades.Location = New System.Drawing.Point(503, 41)
        Me.uxPanelAsignacionModalidades.MinimumSize = New System.Drawing.Size(246, 290)
        Me.uxPanelAsignacionModalidades.Name = "uxPanelAsignacionModalidades"
        Me.uxPanelAsignacionModalidades.ParametroIdAsignados = "@IdDocumentoTipoModalidad"
        ParametroGuardar1.NombreColumna = "IdDocumento"
        ParametroGuardar1.NombreParametro = "@IdDocumento"
        ParametroGuardar1.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar1.ValorPorDefecto = Nothing
        ParametroGuardar2.NombreColumna = "IdTipoModalidad"
        ParametroGuardar2.NombreParametro = "@IdTipoModalidad"
        ParametroGuardar2.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar2.ValorPorDefecto = Nothing
        Me.uxPanelAsignacionModalidades.ParametrosGuardar.Add(ParametroGuardar1)
        Me.uxPanelAsignacionModalidades.ParametrosGuardar.Add(ParametroGuardar2)
        Me.uxPanelAsignacionModalidades.ParametrosSelectAsignados.Add(New System.Data.SqlClient.SqlParameter("@IdDocumento", System.Data.SqlDbType.Int))
        Me.uxPanelAsignacionModalidades.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdDocumento", System.Data.SqlDbType.Int))
        Me.uxPanelAsignacionModalidades.ProcDeleteAsignados = "up_fe_Documentos_TiposModalidades_Delete"
        Me.uxPanelAsignacionModalidades.ProcInsertAsignados = "up_fe_Documentos_TiposModalidades_Insert"
        Me.uxPanelAsignacionModalidades.ProcSelectAsignados = "up_fe_Documentos_TiposModalidades_Select"
        Me.uxPanelAsignacionModalidades.ProcSelectDisponibles = "up_fe_Documentos_TiposModalidades_Select_Disponibles"
        Me.uxPanelAsignacionModalidades.Size = New System.Drawing.Size(363, 330)
        Me.uxPanelAsignacionModalidades.TabIndex = 8
        '
        'uxColumnIdDocumentoTipoModalidad
        '
        Me.uxColumnIdDocumentoTipoModalidad.DataPropertyName = "IdDocumentoTipoModalidad"
        Me.uxColumnIdDocumentoTipoModalidad.HeaderText = "IdDocumentoTipoModalidad"
        Me.uxColumnIdDocumentoTipoModalidad.Name = "uxColumnIdDocumentoTipoModalidad"
        Me.uxColumnIdDocumentoTipoModalidad.Visible = False
        '
        'uxColumnIdDocumento
        '
        Me.uxColumnIdDocumento.DataPropertyName = "IdDocumento"
        Me.uxColumnIdDocumento.HeaderText = "IdDocumento"
        Me.uxColumnIdDocumento.Name = "uxColumnIdDocumento"
        Me.uxColumnIdDocumento.Visible = False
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
        'uxColumnIdDocumentoTipoModalidadD
        '
        Me.uxColumnIdDocumentoTipoModalidadD.DataPropertyName = "IdDocumentoTipoModalidad"
        Me.uxColumnIdDocumentoTipoModalidadD.HeaderText = "IdDocumentoTipoModalidad"
        Me.uxColumnIdDocumentoTipoModalidadD.Name = "uxColumnIdDocumentoTipoModalidadD"
        Me.uxColumnIdDocumentoTipoModalidadD.Visible = False
        '
        'uxColumnIdDocumentoD
        '
        Me.uxColumnIdDocumentoD.DataPropertyName = "IdDocumento"
        Me.uxColumnIdDocumentoD.HeaderText = "IdDocumento"
        Me.uxColumnIdDocumentoD.Name = "uxColumnIdDocumentoD"
        Me.uxColumnIdDocumentoD.Visible = False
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
        'uxbtnNuevoTipo
        '
        Me.uxbtnNuevoTipo.AutoSize = True
        Me.uxbtnNuevoTipo.Location = New System.Drawing.Point(446, 26)
        Me.uxbtnNuevoTipo.Name = "uxbtnNuevoTipo"
        Me.uxbtnNuevoTipo.Size = New System.Drawing.Size(49, 23)
        Me.uxbtnNuevoTipo.TabIndex = 1
        Me.uxbtnNuevoTipo.Tag = ""
        Me.uxbtnNuevoTipo.Text = "Nuevo"
        Me.uxbtnNuevoTipo.UseVisualStyleBackColor = True
        '
        'uxgbxArchivo
        '
        Me.uxgbxArchivo.Controls.Add(Me.uxtxtVersion)
        Me.uxgbxArchivo.Controls.Add(Me.uxcmbTipoDatos)
        Me.uxgbxArchivo.Controls.Add(Me.uxpckFecha)
        Me.uxgbxArchivo.Controls.Add(Me.uxcmbExtension)
        Me.uxgbxArchivo.Controls.Add(Me.uxbtnSeleccionarArchivo)
        Me.uxgbxArchivo.Controls.Add(Me.uxtxtArchivo)
        Me.uxgbxArchivo.Location = New System.Drawing.Point(12, 168)
        Me.uxgbxArchivo.Name = "uxgbxArchivo"
        Me.uxgbxArchivo.Size = New System.Drawing.Size(483, 82)
        Me.uxgbxArchivo.TabIndex = 5
        Me.uxgbxArchivo.TabStop = False
        Me.uxgbxArchivo.Text = "Archivo"
        '
        'uxtxtVersion
        '
        Me.uxtxtVersion.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtVersion.Bloqueado = True
        Me.uxtxtVersion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtVersion.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtVersion.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtVersion.Formato = Nothing
        Me.uxtxtVersion.ForzarCero = True
        Me.uxtxtVersion.Label.AutoSize = True
        Me.uxtxtVersion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtVersion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtVersion.Label.Name = "uxlblFiltro"
        Me.uxtxtVersion.Label.Size = New System.Drawing.Size(42, 13)
        Me.uxtxtVersion.Label.TabIndex = 0
        Me.uxtxtVersion.Label.Text = "Versión"
        Me.uxtxtVersion.Location = New System.Drawing.Point(348, 47)
        Me.uxtxtVersion.MargenPanelControles = -60
        Me.uxtxtVersion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtVersion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtVersion.Multiline = False
        Me.uxtxtVersion.Name = "uxtxtVersion"
        Me.uxtxtVersion.NombreCampo = "Version"
        Me.uxtxtVersion.NombreParametro = "@Version"
        Me.uxtxtVersion.Size = New System.Drawing.Size(129, 24)
        Me.uxtxtVersion.TabIndex = 5
        Me.uxtxtVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtVersion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Entero
        '
        'uxcmbTipoDatos
        '
        Me.uxcmbTipoDatos.AnadirElementoSinAsignar = True
        Me.uxcmbTipoDatos.AutoCargarDatos = True
        Me.uxcmbTipoDatos.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipoDatos.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbTipoDatos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbTipoDatos.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxcmbTipoDatos.Label.AutoSize = True
        Me.uxcmbTipoDatos.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipoDatos.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbTipoDatos.Label.Name = "uxlblFiltro"
        Me.uxcmbTipoDatos.Label.Size = New System.Drawing.Size(72, 13)
        Me.uxcmbTipoDatos.Label.TabIndex = 0
        Me.uxcmbTipoDatos.Label.Text = "Tipo de datos"
        Me.uxcmbTipoDatos.Location = New System.Drawing.Point(130, 47)
        Me.uxcmbTipoDatos.MargenPanelControles = -40
        Me.uxcmbTipoDatos.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbTipoDatos.MiembroMostrar = "Nombre"
        Me.uxcmbTipoDatos.MiembroValor = "IdTipo"
        Me.uxcmbTipoDatos.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbTipoDatos.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Nada
        Me.uxcmbTipoDatos.Name = "uxcmbTipoDatos"
        Me.uxcmbTipoDatos.NombreCampo = "IdTipoDatos"
        Me.uxcmbTipoDatos.NombreParametro = "@IdTipoDatos"
        Me.uxcmbTipoDatos.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "45"))
        Me.uxcmbTipoDatos.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbTipoDatos.Size = New System.Drawing.Size(211, 24)
        Me.uxcmbTipoDatos.TabIndex = 4
        '
        'uxpckFecha
        '
        Me.uxpckFecha.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFecha.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFecha.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Ninguno
        Me.uxpckFecha.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxpckFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFecha.Label.AutoSize = True
        Me.uxpckFecha.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFecha.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckFecha.Label.Name = "uxlblFiltro"
        Me.uxpckFecha.Label.Size = New System.Drawing.Size(36, 13)
        Me.uxpckFecha.Label.TabIndex = 0
        Me.uxpckFecha.Label.Text = "Fecha"
        Me.uxpckFecha.Location = New System.Drawing.Point(5, 47)
        Me.uxpckFecha.MargenPanelControles = -70
        Me.uxpckFecha.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckFecha.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckFecha.Name = "uxpckFecha"
        Me.uxpckFecha.NombreCampo = "Fecha"
        Me.uxpckFecha.NombreParametro = "@Fecha"
        Me.uxpckFecha.ShowCheckBox = False
        Me.uxpckFecha.Size = New System.Drawing.Size(125, 24)
        Me.uxpckFecha.TabIndex = 3
        '
        'uxcmbExtension
        '
        Me.uxcmbExtension.AutoCargarDatos = True
        Me.uxcmbExtension.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbExtension.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbExtension.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbExtension.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxcmbExtension.Label.AutoSize = True
        Me.uxcmbExtension.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbExtension.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbExtension.Label.Name = "uxlblFiltro"
        Me.uxcmbExtension.Label.Size = New System.Drawing.Size(54, 13)
        Me.uxcmbExtension.Label.TabIndex = 0
        Me.uxcmbExtension.Label.Text = "Extensión"
        Me.uxcmbExtension.Location = New System.Drawing.Point(348, 20)
        Me.uxcmbExtension.MargenPanelControles = -60
        Me.uxcmbExtension.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbExtension.MiembroMostrar = "Nombre"
        Me.uxcmbExtension.MiembroValor = "IdTipo"
        Me.uxcmbExtension.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbExtension.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Nada
        Me.uxcmbExtension.Name = "uxcmbExtension"
        Me.uxcmbExtension.NombreCampo = "IdTipoExtension"
        Me.uxcmbExtension.NombreParametro = "@IdTipoExtension"
        Me.uxcmbExtension.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "44"))
        Me.uxcmbExtension.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbExtension.Size = New System.Drawing.Size(129, 24)
        Me.uxcmbExtension.TabIndex = 2
        '
        'uxbtnSeleccionarArchivo
        '
        Me.uxbtnSeleccionarArchivo.Location = New System.Drawing.Point(314, 20)
        Me.uxbtnSeleccionarArchivo.Name = "uxbtnSeleccionarArchivo"
        Me.uxbtnSeleccionarArchivo.Size = New System.Drawing.Size(27, 23)
        Me.uxbtnSeleccionarArchivo.TabIndex = 1
        Me.uxbtnSeleccionarArchivo.Tag = ""
        Me.uxbtnSeleccionarArchivo.Text = "..."
        Me.uxbtnSeleccionarArchivo.UseVisualStyleBackColor = True
        '
        'uxtxtArchivo
        '
        Me.uxtxtArchivo.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtArchivo.Bloqueado = True
        Me.uxtxtArchivo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtArchivo.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtArchivo.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtArchivo.Formato = Nothing
        Me.uxtxtArchivo.Label.AutoSize = True
        Me.uxtxtArchivo.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtArchivo.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtArchivo.Label.Name = "uxlblFiltro"
        Me.uxtxtArchivo.Label.Size = New System.Drawing.Size(43, 13)
        Me.uxtxtArchivo.Label.TabIndex = 0
        Me.uxtxtArchivo.Label.Text = "Archivo"
        Me.uxtxtArchivo.Location = New System.Drawing.Point(5, 20)
        Me.uxtxtArchivo.MargenPanelControles = -70
        Me.uxtxtArchivo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtArchivo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtArchivo.Multiline = False
        Me.uxtxtArchivo.Name = "uxtxtArchivo"
        Me.uxtxtArchivo.NombreCampo = "Archivo"
        Me.uxtxtArchivo.NombreParametro = "@Archivo"
        Me.uxtxtArchivo.Size = New System.Drawing.Size(308, 24)
        Me.uxtxtArchivo.TabIndex = 0
        Me.uxtxtArchivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtArchivo.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Literal
        '
        'uxgbxDocumentacion
        '
        Me.uxgbxDocumentacion.Controls.Add(Me.uxcmbTipoDocumentacion)
        Me.uxgbxDocumentacion.Controls.Add(Me.uxchkGeneraDocumentacion)
        Me.uxgbxDocumentacion.Controls.Add(Me.uxcmbDocumentacion)
        Me.uxgbxDocumentacion.Controls.Add(Me.uxoptExistente)
        Me.uxgbxDocumentacion.Controls.Add(Me.uxoptNuevaDocumentacion)
        Me.uxgbxDocumentacion.Location = New System.Drawing.Point(12, 262)
        Me.uxgbxDocumentacion.Name = "uxgbxDocumentacion"
        Me.uxgbxDocumentacion.Size = New System.Drawing.Size(483, 102)
        Me.uxgbxDocumentacion.TabIndex = 6
        Me.uxgbxDocumentacion.TabStop = False
        Me.uxgbxDocumentacion.Text = "Documentación "
        Me.uxgbxDocumentacion.Visible = False
        '
        'uxcmbTipoDocumentacion
        '
        Me.uxcmbTipoDocumentacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbTipoDocumentacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbTipoDocumentacion.FormattingEnabled = True
        Me.uxcmbTipoDocumentacion.Location = New System.Drawing.Point(150, 42)
        Me.uxcmbTipoDocumentacion.MiembroMostrar = "Nombre"
        Me.uxcmbTipoDocumentacion.MiembroValor = "IdTipo"
        Me.uxcmbTipoDocumentacion.Name = "uxcmbTipoDocumentacion"
        Me.uxcmbTipoDocumentacion.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", "41"))
        Me.uxcmbTipoDocumentacion.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbTipoDocumentacion.Size = New System.Drawing.Size(327, 21)
        Me.uxcmbTipoDocumentacion.TabIndex = 2
        Me.uxcmbTipoDocumentacion.Visible = False
        '
        'uxchkGeneraDocumentacion
        '
        Me.uxchkGeneraDocumentacion.AutoSize = True
        Me.uxchkGeneraDocumentacion.Location = New System.Drawing.Point(6, 19)
        Me.uxchkGeneraDocumentacion.Name = "uxchkGeneraDocumentacion"
        Me.uxchkGeneraDocumentacion.Size = New System.Drawing.Size(202, 17)
        Me.uxchkGeneraDocumentacion.TabIndex = 0
        Me.uxchkGeneraDocumentacion.Text = "El documento genera documentación"
        Me.uxchkGeneraDocumentacion.UseVisualStyleBackColor = True
        '
        'uxcmbDocumentacion
        '
        Me.uxcmbDocumentacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbDocumentacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbDocumentacion.FormattingEnabled = True
        Me.uxcmbDocumentacion.Location = New System.Drawing.Point(85, 69)
        Me.uxcmbDocumentacion.MiembroMostrar = "Nombre"
        Me.uxcmbDocumentacion.MiembroValor = "IdDocumentacion"
        Me.uxcmbDocumentacion.Name = "uxcmbDocumentacion"
        Me.uxcmbDocumentacion.ProcSelect = "up_fe_Documentacion_Select"
        Me.uxcmbDocumentacion.Size = New System.Drawing.Size(392, 21)
        Me.uxcmbDocumentacion.TabIndex = 4
        Me.uxcmbDocumentacion.Visible = False
        '
        'uxoptExistente
        '
        Me.uxoptExistente.AutoSize = True
        Me.uxoptExistente.Enabled = False
        Me.uxoptExistente.Location = New System.Drawing.Point(11, 70)
        Me.uxoptExistente.Name = "uxoptExistente"
        Me.uxoptExistente.Size = New System.Drawing.Size(70, 17)
        Me.uxoptExistente.TabIndex = 3
        Me.uxoptExistente.Text = "Existente"
        Me.uxoptExistente.UseVisualStyleBackColor = True
        '
        'uxoptNuevaDocumentacion
        '
        Me.uxoptNuevaDocumentacion.AutoSize = True
        Me.uxoptNuevaDocumentacion.Enabled = False
        Me.uxoptNuevaDocumentacion.Location = New System.Drawing.Point(11, 43)
        Me.uxoptNuevaDocumentacion.Name = "uxoptNuevaDocumentacion"
        Me.uxoptNuevaDocumentacion.Size = New System.Drawing.Size(131, 17)
        Me.uxoptNuevaDocumentacion.TabIndex = 1
        Me.uxoptNuevaDocumentacion.Text = "Nueva documentación"
        Me.uxoptNuevaDocumentacion.UseVisualStyleBackColor = True
        '
        'uxtxtObservaciones
        '
        Me.uxtxtObservaciones.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtObservaciones.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtObservaciones.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtObservaciones.Formato = Nothing
        Me.uxtxtObservaciones.Label.AutoSize = True
        Me.uxtxtObservaciones.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtObservaciones.Label.Name = "uxlblFiltro"
        Me.uxtxtObservaciones.Label.Size = New System.Drawing.Size(78, 13)
        Me.uxtxtObservaciones.Label.TabIndex = 0
        Me.uxtxtObservaciones.Label.Text = "Observaciones"
        Me.uxtxtObservaciones.Location = New System.Drawing.Point(12, 98)
        Me.uxtxtObservaciones.MargenPanelControles = -30
        Me.uxtxtObservaciones.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtObservaciones.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtObservaciones.Multiline = True
        Me.uxtxtObservaciones.Name = "uxtxtObservaciones"
        Me.uxtxtObservaciones.NombreCampo = "Observaciones"
        Me.uxtxtObservaciones.NombreParametro = "@Observaciones"
        Me.uxtxtObservaciones.Size = New System.Drawing.Size(430, 67)
        Me.uxtxtObservaciones.TabIndex = 4
        Me.uxtxtObservaciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtObservaciones.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Literal
        '
        'uxcmbAmbito
        '
        Me.uxcmbAmbito.AutoCargarDatos = True
        Me.uxcmbAmbito.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbAmbito.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbAmbito.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbAmbito.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxcmbAmbito.Label.AutoSize = True
        Me.uxcmbAmbito.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbAmbito.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbAmbito.Label.Name = "uxlblFiltro"
        Me.uxcmbAmbito.Label.Size = New System.Drawing.Size(40, 13)
        Me.uxcmbAmbito.Label.TabIndex = 0
        Me.uxcmbAmbito.Label.Text = "Ámbito"
        Me.uxcmbAmbito.Location = New System.Drawing.Point(12, 74)
        Me.uxcmbAmbito.MargenPanelControles = -30
        Me.uxcmbAmbito.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbAmbito.MiembroMostrar = "Nombre"
        Me.uxcmbAmbito.MiembroValor = "IdTipo"
        Me.uxcmbAmbito.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbAmbito.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Nada
        Me.uxcmbAmbito.Name = "uxcmbAmbito"
        Me.uxcmbAmbito.NombreCampo = "IdTipoAmbito"
        Me.uxcmbAmbito.NombreParametro = "@IdTipoAmbito"
        Me.uxcmbAmbito.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "43"))
        Me.uxcmbAmbito.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbAmbito.Size = New System.Drawing.Size(430, 24)
        Me.uxcmbAmbito.TabIndex = 3
        '
        'uxcmbTipo
        '
        Me.uxcmbTipo.AutoCargarDatos = True
        Me.uxcmbTipo.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbTipo.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxcmbTipo.Label.AutoSize = True
        Me.uxcmbTipo.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipo.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbTipo.Label.Name = "uxlblFiltro"
        Me.uxcmbTipo.Label.Size = New System.Drawing.Size(27, 13)
        Me.uxcmbTipo.Label.TabIndex = 0
        Me.uxcmbTipo.Label.Text = "Tipo"
        Me.uxcmbTipo.Location = New System.Drawing.Point(12, 26)
        Me.uxcmbTipo.MargenPanelControles = -30
        Me.uxcmbTipo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbTipo.MiembroMostrar = "Nombre"
        Me.uxcmbTipo.MiembroValor = "IdTipo"
        Me.uxcmbTipo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbTipo.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Nada
        Me.uxcmbTipo.Name = "uxcmbTipo"
        Me.uxcmbTipo.NombreCampo = "IdTipoDocumento"
        Me.uxcmbTipo.NombreParametro = "@IdTipoDocumento"
        Me.uxcmbTipo.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "42"))
        Me.uxcmbTipo.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbTipo.Size = New System.Drawing.Size(430, 24)
        Me.uxcmbTipo.TabIndex = 0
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
        'DocumentosModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxGroupBox)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "DocumentosModiForm"
        Me.NombreId = "@IdDocumento"
        Me.NombreIdRegistro = "IdDocumento"
        Me.ProcDelete = "up_fe_Documentos_Delete"
        Me.ProcInsert = "up_fe_Documentos_Insert"
        Me.ProcSelect = "up_fe_Documentos_Select"
        Me.ProcUpdate = "up_fe_Documentos_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "CarpetaAzul16"
        Me.Text = "Añadir / modificar documento"
        ToolTipRow1.Control = Me.uxbtnGuardar
        ToolTipRow1.Texto = "Guarda los cambios realizados."
        ToolTipRow2.Control = Me.uxbtnSalir
        ToolTipRow2.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.ToolTipColeccion.Add(ToolTipRow2)
        Me.uxGroupBox.ResumeLayout(False)
        Me.uxGroupBox.PerformLayout()
        Me.uxgbxArchivo.ResumeLayout(False)
        Me.uxgbxDocumentacion.ResumeLayout(False)
        Me.uxgbxDocumentacion.PerformLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxcmbAmbito As Recursos.LabelCombo
    Friend WithEvents uxcmbTipo As Recursos.LabelCombo
    Friend WithEvents uxtxtObservaciones As Recursos.LabelText
    Friend WithEvents uxgbxDocumentacion As System.Windows.Forms.GroupBox
    Friend WithEvents uxcmbTipoDocumentacion As Recursos.ComboBoxI
    Friend WithEvents uxchkGeneraDocumentacion As System.Windows.Forms.CheckBox
    Friend WithEvents uxcmbDocumentacion As Recursos.ComboBoxI
    Friend WithEvents uxoptExistente As System.Windows.Forms.RadioButton
    Friend WithEvents uxoptNuevaDocumentacion As System.Windows.Forms.RadioButton
    Friend WithEvents uxgbxArchivo As System.Windows.Forms.GroupBox
    Friend WithEvents uxcmbTipoDatos As Recursos.LabelCombo
    Friend WithEvents uxpckFecha As Recursos.LabelDate
    Friend WithEvents uxcmbExtension As Recursos.LabelCombo
    Friend WithEvents uxbtnSeleccionarArchivo As System.Windows.Forms.Button
    Friend WithEvents uxtxtArchivo As Recursos.LabelText
    Friend WithEvents uxbtnNuevoTipo As System.Windows.Forms.Button
    Friend WithEvents uxlblModalidades As System.Windows.Forms.Label
    Friend WithEvents uxPanelAsignacionModalidades As Recursos.PanelAsignacion
    Friend WithEvents uxColumnIdDocumentoTipoModalidad As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdDocumento As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdTipoModalidad As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnModalidad As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdDocumentoTipoModalidadD As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdDocumentoD As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdTipoModalidadD As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnModalidadD As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxtxtVersion As Recursos.LabelText
    Friend WithEvents uxtxtNombre As Recursos.LabelText
End Class
