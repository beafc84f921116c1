<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentosEstandarModiForm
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
        Me.uxgrpDocumentos = New System.Windows.Forms.GroupBox
        Me.uxfltTipoDocumento = New Recursos.FiltroList
        Me.uxfltNombre = New Recursos.FiltroText
        Me.uxbtnBuscarDocumentos = New System.Windows.Forms.Button
        Me.uxpnlDocumentos = New Recursos.PanelAsignacion
        Me.uxColumnIdDocumentoDocumentacionEstandarAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoDocumentoAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDocumentoAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumentoAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnDocumentoAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoAmbitoAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoAmbitoAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoExtensionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoExtensionAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoDatosAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDatosAsignados = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdDocumentoDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDocumentoDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoDocumentoDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnDocumentoDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoAmbitoDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoAmbitoDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoExtensionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoExtensionDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdTipoDatosDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnTipoDatosDisponibles = New System.Windows.Forms.DataGridViewColumn
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxgrpDocumentos.SuspendLayout()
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
        'uxgrpDocumentos
        '
        Me.uxgrpDocumentos.Controls.Add(Me.uxfltTipoDocumento)
        Me.uxgrpDocumentos.Controls.Add(Me.uxfltNombre)
        Me.uxgrpDocumentos.Controls.Add(Me.uxbtnBuscarDocumentos)
        Me.uxgrpDocumentos.Location = New System.Drawing.Point(12, 12)
        Me.uxgrpDocumentos.Name = "uxgrpDocumentos"
        Me.uxgrpDocumentos.Size = New System.Drawing.Size(992, 131)
        Me.uxgrpDocumentos.TabIndex = 0
        Me.uxgrpDocumentos.TabStop = False
        Me.uxgrpDocumentos.Text = "Búsqueda de documentos"
        '
        'uxfltTipoDocumento
        '
        Me.uxfltTipoDocumento.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.uxfltTipoDocumento.CheckBox.AutoSize = True
        Me.uxfltTipoDocumento.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoDocumento.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltTipoDocumento.CheckBox.Name = "uxchkFiltro"
        Me.uxfltTipoDocumento.CheckBox.Size = New System.Drawing.Size(117, 17)
        Me.uxfltTipoDocumento.CheckBox.TabIndex = 0
        Me.uxfltTipoDocumento.CheckBox.Text = "Tipo de documento"
        Me.uxfltTipoDocumento.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltTipoDocumento.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltTipoDocumento.Estilo = Recursos.FiltroBase.EstiloControl.CheckBox
        Me.uxfltTipoDocumento.Location = New System.Drawing.Point(421, 27)
        Me.uxfltTipoDocumento.MargenPanelControles = 0
        Me.uxfltTipoDocumento.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltTipoDocumento.MiembroMostrar = Nothing
        Me.uxfltTipoDocumento.MiembroValor = Nothing
        Me.uxfltTipoDocumento.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltTipoDocumento.Name = "uxfltTipoDocumento"
        Me.uxfltTipoDocumento.NombreParametro = "@IdsTipoDocumentos"
        Me.uxfltTipoDocumento.ProcSelect = Nothing
        Me.uxfltTipoDocumento.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxfltTipoDocumento.Size = New System.Drawing.Size(482, 93)
        Me.uxfltTipoDocumento.TabIndex = 1
        '
        'uxfltNombre
        '
        Me.uxfltNombre.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        '
        '
        '
        Me.uxfltNombre.CheckBox.AutoSize = True
        Me.uxfltNombre.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNombre.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltNombre.CheckBox.Name = "uxchkFiltro"
        Me.uxfltNombre.CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.uxfltNombre.CheckBox.TabIndex = 0
        Me.uxfltNombre.CheckBox.Text = "Nombre"
        Me.uxfltNombre.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltNombre.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltNombre.Estilo = Recursos.FiltroBase.EstiloControl.CheckBox
        Me.uxfltNombre.Location = New System.Drawing.Point(24, 27)
        Me.uxfltNombre.MargenPanelControles = -40
        Me.uxfltNombre.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltNombre.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltNombre.Name = "uxfltNombre"
        Me.uxfltNombre.NombreParametro = "@Nombre"
        Me.uxfltNombre.Size = New System.Drawing.Size(322, 24)
        Me.uxfltNombre.TabIndex = 0
        Me.uxfltNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltNombre.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Contenido
        Me.uxfltNombre.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Alfanumerico
        '
        'uxbtnBuscarDocumentos
        '
        Me.uxbtnBuscarDocumentos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarDocumentos.Location = New System.Drawing.Point(926, 65)
        Me.uxbtnBuscarDocumentos.Name = "uxbtnBuscarDocumentos"
        Me.uxbtnBuscarDocumentos.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscarDocumentos.TabIndex = 2
        Me.uxbtnBuscarDocumentos.Tag = ""
        Me.uxbtnBuscarDocumentos.Text = "Buscar"
        Me.uxbtnBuscarDocumentos.UseVisualStyleBackColor = True
        '
        'uxpnlDocumentos
        '
        Me.uxpnlDocumentos.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.Todos
        Me.uxpnlDocumentos.Button = Me.uxbtnBuscarDocumentos
        Me.uxpnlDocumentos.CampoIdAsignados = "IdDocumentoDocumentacionEstandar"
        Me.uxpnlDocumentos.CargarDatosAlIniciarAsignados = True
        Me.uxpnlDocumentos.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDocumentos.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDocumentos.ColumnaIntegridadReferencial = Nothing
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdDocumentoDocumentacionEstandarAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdDocumentoAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdTipoAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdTipoDocumentoAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnTipoDocumentoAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnDocumentoAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdTipoAmbitoAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnTipoAmbitoAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdTipoExtensionAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnTipoExtensionAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdTipoDatosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnTipoDatosAsignados)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnIdDocumentoDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnTipoDocumentoDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoDocumentoDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnDocumentoDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoAmbitoDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnTipoAmbitoDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoExtensionDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnTipoExtensionDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoDatosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnTipoDatosDisponibles)
        Me.uxpnlDocumentos.Cursor = System.Windows.Forms.Cursors.Default
        Me.uxpnlDocumentos.DataTableAsignados = Nothing
        Me.uxpnlDocumentos.DataTableDisponibles = Nothing
        Me.uxpnlDocumentos.GridAsignadosAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlDocumentos.GridAsignadosColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlDocumentos.GridAsignadosMinimunWidth = 0
        Me.uxpnlDocumentos.GridDisponiblesAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlDocumentos.GridDisponiblesColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlDocumentos.GridDisponiblesMinimunWidth = 0
        Me.uxpnlDocumentos.LabelAsignados = "Documentos estándar asignados"
        Me.uxpnlDocumentos.LabelDisponibles = "Documentos disponibles"
        Me.uxpnlDocumentos.Location = New System.Drawing.Point(3, 149)
        Me.uxpnlDocumentos.MinimumSize = New System.Drawing.Size(333, 288)
        Me.uxpnlDocumentos.Name = "uxpnlDocumentos"
        Me.uxpnlDocumentos.ParametroIdAsignados = "@IdDocumentoDocumentacionEstandar"
        ParametroGuardar1.NombreColumna = "IdTipo"
        ParametroGuardar1.NombreParametro = "@IdTipo"
        ParametroGuardar1.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar1.ValorPorDefecto = Nothing
        ParametroGuardar2.NombreColumna = "IdDocumento"
        ParametroGuardar2.NombreParametro = "@IdDocumento"
        ParametroGuardar2.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar2.ValorPorDefecto = Nothing
        Me.uxpnlDocumentos.ParametrosGuardar.Add(ParametroGuardar1)
        Me.uxpnlDocumentos.ParametrosGuardar.Add(ParametroGuardar2)
        Me.uxpnlDocumentos.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdTipo", System.Data.SqlDbType.Int, 0, "IdTipo"))
        Me.uxpnlDocumentos.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@Nombre", System.Data.SqlDbType.VarChar, 0, "Nombre"))
        Me.uxpnlDocumentos.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdsTipoDocumentos", System.Data.SqlDbType.VarChar, 0, "IdsTipoDocumentos"))
        Me.uxpnlDocumentos.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdsDocumentos", System.Data.SqlDbType.VarChar, 0, "IdsDocumentos"))
        Me.uxpnlDocumentos.ProcDeleteAsignados = "up_fe_DocumentosDocumentacionEstandar_Delete"
        Me.uxpnlDocumentos.ProcInsertAsignados = "up_fe_DocumentosDocumentacionEstandar_Insert"
        Me.uxpnlDocumentos.ProcSelectAsignados = "up_fe_DocumentosDocumentacionEstandar_Select_Asignadas"
        Me.uxpnlDocumentos.ProcSelectDisponibles = "up_fe_DocumentosDocumentacionEstandar_Select_DocumentosDisponibles"
        Me.uxpnlDocumentos.Size = New System.Drawing.Size(1011, 514)
        Me.uxpnlDocumentos.TabIndex = 1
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
        'uxColumnIdTipoDocumentoAsignados
        '
        Me.uxColumnIdTipoDocumentoAsignados.DataPropertyName = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoAsignados.HeaderText = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoAsignados.Name = "uxColumnIdTipoDocumentoAsignados"
        Me.uxColumnIdTipoDocumentoAsignados.Visible = False
        '
        'uxColumnTipoDocumentoAsignados
        '
        Me.uxColumnTipoDocumentoAsignados.DataPropertyName = "TipoDocumento"
        Me.uxColumnTipoDocumentoAsignados.HeaderText = "Tipo documento"
        Me.uxColumnTipoDocumentoAsignados.Name = "uxColumnTipoDocumentoAsignados"
        '
        'uxColumnIdDocumentoAsignados
        '
        Me.uxColumnIdDocumentoAsignados.DataPropertyName = "IdDocumento"
        Me.uxColumnIdDocumentoAsignados.HeaderText = "IdDocumento"
        Me.uxColumnIdDocumentoAsignados.Name = "uxColumnIdDocumentoAsignados"
        Me.uxColumnIdDocumentoAsignados.Visible = False
        '
        'uxColumnDocumentoAsignados
        '
        Me.uxColumnDocumentoAsignados.DataPropertyName = "Documento"
        Me.uxColumnDocumentoAsignados.HeaderText = "Documento"
        Me.uxColumnDocumentoAsignados.Name = "uxColumnDocumentoAsignados"
        '
        'uxColumnIdTipoAmbitoAsignados
        '
        Me.uxColumnIdTipoAmbitoAsignados.DataPropertyName = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoAsignados.HeaderText = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoAsignados.Name = "uxColumnIdTipoAmbitoAsignados"
        Me.uxColumnIdTipoAmbitoAsignados.Visible = False
        '
        'uxColumnTipoAmbitoAsignados
        '
        Me.uxColumnTipoAmbitoAsignados.DataPropertyName = "TipoAmbito"
        Me.uxColumnTipoAmbitoAsignados.HeaderText = "Tipo ámbito"
        Me.uxColumnTipoAmbitoAsignados.Name = "uxColumnTipoAmbitoAsignados"
        Me.uxColumnTipoAmbitoAsignados.Visible = False
        '
        'uxColumnIdTipoExtensionAsignados
        '
        Me.uxColumnIdTipoExtensionAsignados.DataPropertyName = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionAsignados.HeaderText = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionAsignados.Name = "uxColumnIdTipoExtensionAsignados"
        Me.uxColumnIdTipoExtensionAsignados.Visible = False
        '
        'uxColumnTipoExtensionAsignados
        '
        Me.uxColumnTipoExtensionAsignados.DataPropertyName = "TipoExtension"
        Me.uxColumnTipoExtensionAsignados.HeaderText = "Tipo extensión"
        Me.uxColumnTipoExtensionAsignados.Name = "uxColumnTipoExtensionAsignados"
        Me.uxColumnTipoExtensionAsignados.Visible = False
        '
        'uxColumnIdTipoDatosAsignados
        '
        Me.uxColumnIdTipoDatosAsignados.DataPropertyName = "IdTipoDatos"
        Me.uxColumnIdTipoDatosAsignados.HeaderText = "IdTipoDatos"
        Me.uxColumnIdTipoDatosAsignados.Name = "uxColumnIdTipoDatosAsignados"
        Me.uxColumnIdTipoDatosAsignados.Visible = False
        '
        'uxColumnTipoDatosAsignados
        '
        Me.uxColumnTipoDatosAsignados.DataPropertyName = "TipoDatos"
        Me.uxColumnTipoDatosAsignados.HeaderText = "Tipo datos"
        Me.uxColumnTipoDatosAsignados.Name = "uxColumnTipoDatosAsignados"
        '
        'uxColumnIdDocumentoDisponibles
        '
        Me.uxColumnIdDocumentoDisponibles.DataPropertyName = "IdDocumento"
        Me.uxColumnIdDocumentoDisponibles.HeaderText = "IdDocumento"
        Me.uxColumnIdDocumentoDisponibles.Name = "uxColumnIdDocumentoDisponibles"
        Me.uxColumnIdDocumentoDisponibles.Visible = False
        '
        'uxColumnTipoDocumentoDisponibles
        '
        Me.uxColumnTipoDocumentoDisponibles.DataPropertyName = "TipoDocumento"
        Me.uxColumnTipoDocumentoDisponibles.HeaderText = "TipoDocumento"
        Me.uxColumnTipoDocumentoDisponibles.Name = "uxColumnTipoDocumentoDisponibles"
        '
        'uxColumnIdTipoDocumentoDisponibles
        '
        Me.uxColumnIdTipoDocumentoDisponibles.DataPropertyName = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoDisponibles.HeaderText = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoDisponibles.Name = "uxColumnIdTipoDocumentoDisponibles"
        Me.uxColumnIdTipoDocumentoDisponibles.Visible = False
        '
        'uxColumnDocumentoDisponibles
        '
        Me.uxColumnDocumentoDisponibles.DataPropertyName = "Documento"
        Me.uxColumnDocumentoDisponibles.HeaderText = "Documento"
        Me.uxColumnDocumentoDisponibles.Name = "uxColumnDocumentoDisponibles"
        '
        'uxColumnIdTipoAmbitoDisponibles
        '
        Me.uxColumnIdTipoAmbitoDisponibles.DataPropertyName = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoDisponibles.HeaderText = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoDisponibles.Name = "uxColumnIdTipoAmbitoDisponibles"
        Me.uxColumnIdTipoAmbitoDisponibles.Visible = False
        '
        'uxColumnTipoAmbitoDisponibles
        '
        Me.uxColumnTipoAmbitoDisponibles.DataPropertyName = "TipoAmbito"
        Me.uxColumnTipoAmbitoDisponibles.HeaderText = "Tipo ámbito"
        Me.uxColumnTipoAmbitoDisponibles.Name = "uxColumnTipoAmbitoDisponibles"
        Me.uxColumnTipoAmbitoDisponibles.Visible = False
        '
        'uxColumnIdTipoExtensionDisponibles
        '
        Me.uxColumnIdTipoExtensionDisponibles.DataPropertyName = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionDisponibles.HeaderText = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionDisponibles.Name = "uxColumnIdTipoExtensionDisponibles"
        Me.uxColumnIdTipoExtensionDisponibles.Visible = False
        '
        'uxColumnTipoExtensionDisponibles
        '
        Me.uxColumnTipoExtensionDisponibles.DataPropertyName = "TipoExtension"
        Me.uxColumnTipoExtensionDisponibles.HeaderText = "TipoExtension"
        Me.uxColumnTipoExtensionDisponibles.Name = "uxColumnTipoExtensionDisponibles"
        Me.uxColumnTipoExtensionDisponibles.Visible = False
        '
        'uxColumnIdTipoDatosDisponibles
        '
        Me.uxColumnIdTipoDatosDisponibles.DataPropertyName = "IdTipoDatos"
        Me.uxColumnIdTipoDatosDisponibles.HeaderText = "IdTipoDatos"
        Me.uxColumnIdTipoDatosDisponibles.Name = "uxColumnIdTipoDatosDisponibles"
        Me.uxColumnIdTipoDatosDisponibles.Visible = False
        '
        'uxColumnTipoDatosDisponibles
        '
        Me.uxColumnTipoDatosDisponibles.DataPropertyName = "TipoDatos"
        Me.uxColumnTipoDatosDisponibles.HeaderText = "Tipo datos"
        Me.uxColumnTipoDatosDisponibles.Name = "uxColumnTipoDatosDisponibles"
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
        'DocumentosEstandarModiForm
        '
        Me.AcceptButton = Me.uxbtnBuscarDocumentos
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxgrpDocumentos)
        Me.Controls.Add(Me.uxpnlDocumentos)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "DocumentosEstandarModiForm"
        Me.NombreId = "@IdPrueba"
        Me.NombreIdRegistro = "IdPrueba"
        Me.ProcDelete = "up_fx_Prueba_Delete"
        Me.ProcInsert = "up_fx_Prueba_Insert"
        Me.ProcSelect = "up_fx_Prueba_Select"
        Me.ProcUpdate = "up_fx_Prueba_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Hoja16"
        Me.Text = "Modificar documentos estándar"
        ToolTipRow1.Control = Me.uxbtnGuardar
        ToolTipRow1.Texto = "Guarda los cambios realizados."
        ToolTipRow2.Control = Me.uxbtnSalir
        ToolTipRow2.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.ToolTipColeccion.Add(ToolTipRow2)
        Me.uxgrpDocumentos.ResumeLayout(False)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxpnlDocumentos As Recursos.PanelAsignacion
    Friend WithEvents uxColumnIdDocumentoDocumentacionEstandarAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdTipoAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdDocumentoAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnDocumentoAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdTipoDocumentoAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoDocumentoAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdDocumentacionDocumentacionDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdDocumentacionDocumentacionAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdDocumentoDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnDocumentoDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdTipoDocumentoDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoDocumentoDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdTipoAmbitoAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoAmbitoAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdTipoExtensionAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoExtensionAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoDatosAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdTipoAmbitoDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoAmbitoDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdTipoExtensionDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoExtensionDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoDatosDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdTipoDatosAsignados As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdTipoDatosDisponibles As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxgrpDocumentos As System.Windows.Forms.GroupBox
    Friend WithEvents uxbtnBuscarDocumentos As System.Windows.Forms.Button
    Friend WithEvents uxfltNombre As Recursos.FiltroText
    Friend WithEvents uxfltTipoDocumento As Recursos.FiltroList
End Class
