Partial Class AccionesFormativasModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        uxGroupBoxMedida.Controls.Add(Me.uxNumericUpDownParticipantes)
        uxGroupBoxMedida.Controls.Add(Me.uxtxtNombre)
        uxGroupBoxMedida.Controls.Add(Me.uxcmbBonificar)
        uxGroupBoxMedida.Controls.Add(Me.Label7)
        uxGroupBoxMedida.Controls.Add(Me.Label8)
        uxGroupBoxMedida.Controls.Add(Me.uxbtnEliminarParticipante)
        uxGroupBoxMedida.Controls.Add(Me.uxgrdParticipantes)
        uxGroupBoxMedida.Controls.Add(Me.uxbtnAñadirParticipante)
        '
        'uxGroupBoxMedida
        '
        Me.uxGroupBoxMedida.Location = New System.Drawing.Point(28, 547)
        Me.uxGroupBoxMedida.Name = "uxGroupBoxMedida"
        Me.uxGroupBoxMedida.Size = New System.Drawing.Size(764, 81)
        Me.uxGroupBoxMedida.TabIndex = 26
        Me.uxGroupBoxMedida.TabStop = False
        Me.uxGroupBoxMedida.Text = "Tipo Medida"
        Me.uxGroupBoxMedida.Visible = False
        '
        'uxNumericUpDownParticipantes
        '
        Me.uxNumericUpDownParticipantes.Location = New System.Drawing.Point(436, 14)
        Me.uxNumericUpDownParticipantes.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.uxNumericUpDownParticipantes.Name = "uxNumericUpDownParticipantes"
        Me.uxNumericUpDownParticipantes.Size = New System.Drawing.Size(235, 21)
        Me.uxNumericUpDownParticipantes.TabIndex = 1
        Me.uxNumericUpDownParticipantes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxtxtNombre
        '
        Me.uxtxtNombre.Location = New System.Drawing.Point(199, 14)
        Me.uxtxtNombre.Name = "uxtxtNombre"
        Me.uxtxtNombre.Size = New System.Drawing.Size(231, 21)
        Me.uxtxtNombre.TabIndex = 0
        '
        'uxcmbBonificar
        '
        Me.uxcmbBonificar.ColorFoco = System.Drawing.SystemColors.Window
        Dim CustomTableRow1 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        CustomTableRow1.Nombre = "No"
        CustomTableRow1.Valor = 0
        Dim CustomTableRow2 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        CustomTableRow2.Nombre = "Si"
        CustomTableRow2.Valor = 1
        Me.uxcmbBonificar.CustomTable.Add(CustomTableRow1)
        Me.uxcmbBonificar.CustomTable.Add(CustomTableRow2)
        Me.uxcmbBonificar.DisplayMember = "Nombre"
        Me.uxcmbBonificar.FormattingEnabled = True
        Me.uxcmbBonificar.Location = New System.Drawing.Point(186, 132)
        Me.uxcmbBonificar.MiembroMostrar = Nothing
        Me.uxcmbBonificar.MiembroValor = Nothing
        Me.uxcmbBonificar.Name = "uxcmbBonificar"
        Me.uxcmbBonificar.ProcSelect = Nothing
        Me.uxcmbBonificar.Size = New System.Drawing.Size(157, 21)
        Me.uxcmbBonificar.TabIndex = 7
        Me.uxcmbBonificar.UsarCustomTable = True
        Me.uxcmbBonificar.ValueMember = "Valor"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(166, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Número de participantes previsto"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 135)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(174, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Desea bonificar la acción formativa"
        '
        'uxbtnEliminarParticipante
        '
        Me.uxbtnEliminarParticipante.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnEliminarParticipante.Location = New System.Drawing.Point(703, 87)
        Me.uxbtnEliminarParticipante.Name = "uxbtnEliminarParticipante"
        Me.uxbtnEliminarParticipante.Size = New System.Drawing.Size(40, 40)
        Me.uxbtnEliminarParticipante.TabIndex = 5
        Me.uxbtnEliminarParticipante.Tag = "CheckNo"
        Me.uxbtnEliminarParticipante.UseVisualStyleBackColor = True
        '
        'uxgrdParticipantes
        '
        Me.uxgrdParticipantes.AllowUserToAddRows = False
        Me.uxgrdParticipantes.AllowUserToDeleteRows = False
        Me.uxgrdParticipantes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdParticipantes.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxgrdParticipantes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdNumeroParticipantesEmpresa, Me.uxColumnIdAccionFormativaParticipantes, Me.uxColumnNombre, Me.uxColumnParticipantes})
        Me.uxgrdParticipantes.Location = New System.Drawing.Point(178, 41)
        Me.uxgrdParticipantes.Name = "uxgrdParticipantes"
        Me.uxgrdParticipantes.RowHeadersWidth = 20
        Me.uxgrdParticipantes.Size = New System.Drawing.Size(519, 85)
        Me.uxgrdParticipantes.TabIndex = 3
        '
        'uxColumnIdNumeroParticipantesEmpresa
        '
        Me.uxColumnIdNumeroParticipantesEmpresa.DataPropertyName = "IdNumeroParticipantesEmpresa"
        Me.uxColumnIdNumeroParticipantesEmpresa.HeaderText = "IdNumeroParticipantesEmpresa"
        Me.uxColumnIdNumeroParticipantesEmpresa.Name = "uxColumnIdNumeroParticipantesEmpresa"
        Me.uxColumnIdNumeroParticipantesEmpresa.Visible = False
        '
        'uxColumnIdAccionFormativaParticipantes
        '
        Me.uxColumnIdAccionFormativaParticipantes.DataPropertyName = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativaParticipantes.HeaderText = "IdAccionFormativaParticipantes"
        Me.uxColumnIdAccionFormativaParticipantes.Name = "uxColumnIdAccionFormativaParticipantes"
        Me.uxColumnIdAccionFormativaParticipantes.Visible = False
        '
        'uxColumnNombre
        '
        Me.uxColumnNombre.DataPropertyName = "Nombre"
        Me.uxColumnNombre.HeaderText = "Empresa"
        Me.uxColumnNombre.Name = "uxColumnNombre"
        '
        'uxColumnParticipantes
        '
        Me.uxColumnParticipantes.DataPropertyName = "Participantes"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.uxColumnParticipantes.DefaultCellStyle = DataGridViewCellStyle1
        Me.uxColumnParticipantes.HeaderText = "Participantes"
        Me.uxColumnParticipantes.Name = "uxColumnParticipantes"
        '
        'uxbtnAñadirParticipante
        '
        Me.uxbtnAñadirParticipante.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnAñadirParticipante.Location = New System.Drawing.Point(703, 41)
        Me.uxbtnAñadirParticipante.Name = "uxbtnAñadirParticipante"
        Me.uxbtnAñadirParticipante.Size = New System.Drawing.Size(40, 40)
        Me.uxbtnAñadirParticipante.TabIndex = 4
        Me.uxbtnAñadirParticipante.Tag = "Anadir"
        Me.uxbtnAñadirParticipante.UseVisualStyleBackColor = True
        '
        'uxgrdSector
        '
        Me.uxgrdSector.AllowUserToAddRows = False
        Me.uxgrdSector.AllowUserToDeleteRows = False
        Me.uxgrdSector.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdSector.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxgrdSector.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdSectorPlanForcem, Me.uxColumnIdAccionFormativaSectorPlanesForcem, Me.uxColumnIdAccionFormativa, Me.uxColumnCodigoSector, Me.uxColumnDenominacion})
        Me.uxgrdSector.Location = New System.Drawing.Point(134, 361)
        Me.uxgrdSector.Name = "uxgrdSector"
        Me.uxgrdSector.RowHeadersWidth = 20
        Me.uxgrdSector.Size = New System.Drawing.Size(814, 158)
        Me.uxgrdSector.TabIndex = 21
        '
        'uxColumnIdSectorPlanForcem
        '
        Me.uxColumnIdSectorPlanForcem.DataPropertyName = "IdSectorPlanForcem"
        Me.uxColumnIdSectorPlanForcem.HeaderText = "IdSectorPlanForcem"
        Me.uxColumnIdSectorPlanForcem.Name = "uxColumnIdSectorPlanForcem"
        Me.uxColumnIdSectorPlanForcem.Visible = False
        '
        'uxColumnIdAccionFormativaSectorPlanesForcem
        '
        Me.uxColumnIdAccionFormativaSectorPlanesForcem.DataPropertyName = "IdAccionFormativaSectorPlanesForcem"
        Me.uxColumnIdAccionFormativaSectorPlanesForcem.HeaderText = "IdAccionFormativaSectorPlanesForcem"
        Me.uxColumnIdAccionFormativaSectorPlanesForcem.Name = "uxColumnIdAccionFormativaSectorPlanesForcem"
        Me.uxColumnIdAccionFormativaSectorPlanesForcem.Visible = False
        '
        'uxColumnIdAccionFormativa
        '
        Me.uxColumnIdAccionFormativa.DataPropertyName = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativa.HeaderText = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativa.Name = "uxColumnIdAccionFormativa"
        Me.uxColumnIdAccionFormativa.Visible = False
        '
        'uxColumnCodigoSector
        '
        Me.uxColumnCodigoSector.DataPropertyName = "CodigoSector"
        Me.uxColumnCodigoSector.HeaderText = "Código sector"
        Me.uxColumnCodigoSector.Name = "uxColumnCodigoSector"
        '
        'uxColumnDenominacion
        '
        Me.uxColumnDenominacion.DataPropertyName = "Denominacion"
        Me.uxColumnDenominacion.HeaderText = "Denominación"
        Me.uxColumnDenominacion.Name = "uxColumnDenominacion"
        '
        'uxtxtDenominacion
        '
        Me.uxtxtDenominacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtDenominacion.Location = New System.Drawing.Point(134, 38)
        Me.uxtxtDenominacion.Name = "uxtxtDenominacion"
        Me.uxtxtDenominacion.Size = New System.Drawing.Size(815, 21)
        Me.uxtxtDenominacion.TabIndex = 7
        '
        'uxtxtObjetivos
        '
        Me.uxtxtObjetivos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtObjetivos.Location = New System.Drawing.Point(134, 121)
        Me.uxtxtObjetivos.MaxLength = 0
        Me.uxtxtObjetivos.Multiline = True
        Me.uxtxtObjetivos.Name = "uxtxtObjetivos"
        Me.uxtxtObjetivos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.uxtxtObjetivos.Size = New System.Drawing.Size(815, 114)
        Me.uxtxtObjetivos.TabIndex = 17
        '
        'uxtxtContenidos
        '
        Me.uxtxtContenidos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtContenidos.Location = New System.Drawing.Point(134, 241)
        Me.uxtxtContenidos.MaxLength = 0
        Me.uxtxtContenidos.Multiline = True
        Me.uxtxtContenidos.Name = "uxtxtContenidos"
        Me.uxtxtContenidos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.uxtxtContenidos.Size = New System.Drawing.Size(815, 114)
        Me.uxtxtContenidos.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Tipo acción formativa"
        '
        'uxcmbIdEntidadImpartidora
        '
        Me.uxcmbIdEntidadImpartidora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbIdEntidadImpartidora.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxcmbIdEntidadImpartidora.FormattingEnabled = True
        Me.uxcmbIdEntidadImpartidora.Location = New System.Drawing.Point(134, 526)
        Me.uxcmbIdEntidadImpartidora.MiembroMostrar = Nothing
        Me.uxcmbIdEntidadImpartidora.MiembroValor = Nothing
        Me.uxcmbIdEntidadImpartidora.Name = "uxcmbIdEntidadImpartidora"
        Me.uxcmbIdEntidadImpartidora.ProcSelect = Nothing
        Me.uxcmbIdEntidadImpartidora.Size = New System.Drawing.Size(815, 21)
        Me.uxcmbIdEntidadImpartidora.TabIndex = 25
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(25, 361)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Sectores"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(25, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Modalidad"
        '
        'uxcmbIdTipoModalidad
        '
        Me.uxcmbIdTipoModalidad.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxcmbIdTipoModalidad.FormattingEnabled = True
        Me.uxcmbIdTipoModalidad.Location = New System.Drawing.Point(134, 64)
        Me.uxcmbIdTipoModalidad.MiembroMostrar = Nothing
        Me.uxcmbIdTipoModalidad.MiembroValor = Nothing
        Me.uxcmbIdTipoModalidad.Name = "uxcmbIdTipoModalidad"
        Me.uxcmbIdTipoModalidad.ProcSelect = Nothing
        Me.uxcmbIdTipoModalidad.Size = New System.Drawing.Size(196, 21)
        Me.uxcmbIdTipoModalidad.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(25, 244)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Contenidos"
        '
        'uxcmbIdTipoEstado
        '
        Me.uxcmbIdTipoEstado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbIdTipoEstado.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxcmbIdTipoEstado.FormattingEnabled = True
        Me.uxcmbIdTipoEstado.Location = New System.Drawing.Point(773, 10)
        Me.uxcmbIdTipoEstado.MiembroMostrar = Nothing
        Me.uxcmbIdTipoEstado.MiembroValor = Nothing
        Me.uxcmbIdTipoEstado.Name = "uxcmbIdTipoEstado"
        Me.uxcmbIdTipoEstado.ProcSelect = Nothing
        Me.uxcmbIdTipoEstado.Size = New System.Drawing.Size(176, 21)
        Me.uxcmbIdTipoEstado.TabIndex = 5
        '
        'uxcmbTipoAccionFormativa
        '
        Me.uxcmbTipoAccionFormativa.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxcmbTipoAccionFormativa.FormattingEnabled = True
        Me.uxcmbTipoAccionFormativa.Location = New System.Drawing.Point(134, 10)
        Me.uxcmbTipoAccionFormativa.MiembroMostrar = Nothing
        Me.uxcmbTipoAccionFormativa.MiembroValor = Nothing
        Me.uxcmbTipoAccionFormativa.Name = "uxcmbTipoAccionFormativa"
        Me.uxcmbTipoAccionFormativa.ProcSelect = Nothing
        Me.uxcmbTipoAccionFormativa.Size = New System.Drawing.Size(179, 21)
        Me.uxcmbTipoAccionFormativa.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(25, 124)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Objetivos"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(729, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Estado"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(25, 531)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 13)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "Entidad impartidora"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(25, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Denominación"
        '
        'uxTabPageAgrupaciones
        '
        Me.uxTabPageAgrupaciones.Controls.Add(Me.uxpnlAgrupaciones)
        Me.uxTabPageAgrupaciones.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageAgrupaciones.Name = "uxTabPageAgrupaciones"
        Me.uxTabPageAgrupaciones.Size = New System.Drawing.Size(1004, 634)
        Me.uxTabPageAgrupaciones.TabIndex = 5
        Me.uxTabPageAgrupaciones.Text = "Agrupaciones"
        Me.uxTabPageAgrupaciones.UseVisualStyleBackColor = True
        '
        'uxpnlAgrupaciones
        '
        Me.uxpnlAgrupaciones.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlAgrupaciones.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlAgrupaciones.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.Todos
        Me.uxpnlAgrupaciones.Button = Nothing
        Me.uxpnlAgrupaciones.CampoIdAsignados = "IdAccionFormativaConvenioAgrupacion"
        Me.uxpnlAgrupaciones.CargarDatosAlIniciarAsignados = True
        Me.uxpnlAgrupaciones.CargarDatosAlIniciarDisponibles = True
        Me.uxpnlAgrupaciones.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlAgrupaciones.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlAgrupaciones.ColumnaIntegridadReferencial = Nothing
        Me.uxpnlAgrupaciones.ColumnasGridAsignados.Add(Me.uxColumnIdAccionFormativaConvenioAgrupacionConveniosAgrupacionAsignados)
        Me.uxpnlAgrupaciones.ColumnasGridAsignados.Add(Me.uxColumnIdAccionFormativaConveniosAgrupacionAsignados)
        Me.uxpnlAgrupaciones.ColumnasGridAsignados.Add(Me.uxColumnIdConvenioAgrupacionConveniosAgrupacionAsignados)
        Me.uxpnlAgrupaciones.ColumnasGridAsignados.Add(Me.uxColumnCodigoConveniosAgrupacionAsignados)
        Me.uxpnlAgrupaciones.ColumnasGridAsignados.Add(Me.uxColumnFechaCreacionConveniosAgrupacionAsignados)
        Me.uxpnlAgrupaciones.ColumnasGridAsignados.Add(Me.uxColumnNombreConveniosAgrupacionAsignados)
        Me.uxpnlAgrupaciones.ColumnasGridAsignados.Add(Me.uxColumnSolicitanteConveniosAgrupacionAsignados)
        Me.uxpnlAgrupaciones.ColumnasGridDisponibles.Add(Me.uxColumnIdConvenioAgrupacionConveniosAgrupacionDisponibles)
        Me.uxpnlAgrupaciones.ColumnasGridDisponibles.Add(Me.uxColumnCodigoConveniosAgrupacionDisponibles)
        Me.uxpnlAgrupaciones.ColumnasGridDisponibles.Add(Me.uxColumnFechaCreacionConveniosAgrupacionDisponibles)
        Me.uxpnlAgrupaciones.ColumnasGridDisponibles.Add(Me.uxColumnNombreConveniosAgrupacionDisponibles)
        Me.uxpnlAgrupaciones.ColumnasGridDisponibles.Add(Me.uxColumnSolicitanteConveniosAgrupacionDisponibles)
        Me.uxpnlAgrupaciones.DataTableAsignados = Nothing
        Me.uxpnlAgrupaciones.DataTableDisponibles = Nothing
        Me.uxpnlAgrupaciones.GridAsignadosAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlAgrupaciones.GridAsignadosColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlAgrupaciones.GridAsignadosMinimunWidth = 0
        Me.uxpnlAgrupaciones.GridDisponiblesAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlAgrupaciones.GridDisponiblesColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlAgrupaciones.GridDisponiblesMinimunWidth = 0
        Me.uxpnlAgrupaciones.LabelAsignados = "Agrupaciones asignados"
        Me.uxpnlAgrupaciones.LabelDisponibles = "Agrupaciones disponibles"
        Me.uxpnlAgrupaciones.Location = New System.Drawing.Point(3, 3)
        Me.uxpnlAgrupaciones.MinimumSize = New System.Drawing.Size(246, 290)
        Me.uxpnlAgrupaciones.Name = "uxpnlAgrupaciones"
        Me.uxpnlAgrupaciones.ParametroIdAsignados = "@IdAccionFormativaConvenioAgrupacion"
        Dim ParametroGuardar13 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        ParametroGuardar13.NombreColumna = "IdAccionFormativa"
        ParametroGuardar13.NombreParametro = "@IdAccionFormativa"
        ParametroGuardar13.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar13.ValorPorDefecto = Nothing
        Dim ParametroGuardar14 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        ParametroGuardar14.NombreColumna = "IdConvenioAgrupacion"
        ParametroGuardar14.NombreParametro = "@IdConvenioAgrupacion"
        ParametroGuardar14.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar14.ValorPorDefecto = Nothing
        Me.uxpnlAgrupaciones.ParametrosGuardar.Add(ParametroGuardar13)
        Me.uxpnlAgrupaciones.ParametrosGuardar.Add(ParametroGuardar14)
        Me.uxpnlAgrupaciones.ProcDeleteAsignados = "up_fe_AccionesFormativas_ConveniosAgrupacion_Delete"
        Me.uxpnlAgrupaciones.ProcInsertAsignados = "up_fe_AccionesFormativas_ConveniosAgrupacion_Insert"
        Me.uxpnlAgrupaciones.ProcSelectAsignados = "up_fe_AccionesFormativas_ConveniosAgrupacion_Select_Asignadas"
        Me.uxpnlAgrupaciones.ProcSelectDisponibles = "up_fe_AccionesFormativas_ConveniosAgrupacion_Select_Disponibles"
        Me.uxpnlAgrupaciones.Size = New System.Drawing.Size(996, 628)
        Me.uxpnlAgrupaciones.TabIndex = 0
        '
        'uxColumnIdAccionFormativaConvenioAgrupacionConveniosAgrupacionAsignados
        '
        Me.uxColumnIdAccionFormativaConvenioAgrupacionConveniosAgrupacionAsignados.DataPropertyName = "IdAccionFormativaConvenioAgrupacion"
        Me.uxColumnIdAccionFormativaConvenioAgrupacionConveniosAgrupacionAsignados.HeaderText = "IdAccionFormativaConvenioAgrupacion"
        Me.uxColumnIdAccionFormativaConvenioAgrupacionConveniosAgrupacionAsignados.Name = "uxColumnIdAccionFormativaConvenioAgrupacionConveniosAgrupacionAsignados"
        Me.uxColumnIdAccionFormativaConvenioAgrupacionConveniosAgrupacionAsignados.Visible = False
        '
        'uxColumnIdAccionFormativaConveniosAgrupacionAsignados
        '
        Me.uxColumnIdAccionFormativaConveniosAgrupacionAsignados.DataPropertyName = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativaConveniosAgrupacionAsignados.HeaderText = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativaConveniosAgrupacionAsignados.Name = "uxColumnIdAccionFormativaConveniosAgrupacionAsignados"
        Me.uxColumnIdAccionFormativaConveniosAgrupacionAsignados.Visible = False
        '
        'uxColumnIdConvenioAgrupacionConveniosAgrupacionAsignados
        '
        Me.uxColumnIdConvenioAgrupacionConveniosAgrupacionAsignados.DataPropertyName = "IdConvenioAgrupacion"
        Me.uxColumnIdConvenioAgrupacionConveniosAgrupacionAsignados.HeaderText = "IdConvenioAgrupacion"
        Me.uxColumnIdConvenioAgrupacionConveniosAgrupacionAsignados.Name = "uxColumnIdConvenioAgrupacionConveniosAgrupacionAsignados"
        Me.uxColumnIdConvenioAgrupacionConveniosAgrupacionAsignados.Visible = False
        '
        'uxColumnCodigoConveniosAgrupacionAsignados
        '
        Me.uxColumnCodigoConveniosAgrupacionAsignados.DataPropertyName = "Codigo"
        Me.uxColumnCodigoConveniosAgrupacionAsignados.HeaderText = "Código"
        Me.uxColumnCodigoConveniosAgrupacionAsignados.Name = "uxColumnCodigoConveniosAgrupacionAsignados"
        '
        'uxColumnFechaCreacionConveniosAgrupacionAsignados
        '
        Me.uxColumnFechaCreacionConveniosAgrupacionAsignados.DataPropertyName = "FechaCreacion"
        Me.uxColumnFechaCreacionConveniosAgrupacionAsignados.HeaderText = "Fecha"
        Me.uxColumnFechaCreacionConveniosAgrupacionAsignados.Name = "uxColumnFechaCreacionConveniosAgrupacionAsignados"
        '
        'uxColumnNombreConveniosAgrupacionAsignados
        '
        Me.uxColumnNombreConveniosAgrupacionAsignados.DataPropertyName = "Nombre"
        Me.uxColumnNombreConveniosAgrupacionAsignados.HeaderText = "Nombre"
        Me.uxColumnNombreConveniosAgrupacionAsignados.Name = "uxColumnNombreConveniosAgrupacionAsignados"
        '
        'uxColumnSolicitanteConveniosAgrupacionAsignados
        '
        Me.uxColumnSolicitanteConveniosAgrupacionAsignados.DataPropertyName = "Solicitante"
        Me.uxColumnSolicitanteConveniosAgrupacionAsignados.HeaderText = "Solicitante"
        Me.uxColumnSolicitanteConveniosAgrupacionAsignados.Name = "uxColumnSolicitanteConveniosAgrupacionAsignados"
        '
        'uxColumnIdConvenioAgrupacionConveniosAgrupacionDisponibles
        '
        Me.uxColumnIdConvenioAgrupacionConveniosAgrupacionDisponibles.DataPropertyName = "IdConvenioAgrupacion"
        Me.uxColumnIdConvenioAgrupacionConveniosAgrupacionDisponibles.HeaderText = "IdConvenioAgrupacion"
        Me.uxColumnIdConvenioAgrupacionConveniosAgrupacionDisponibles.Name = "uxColumnIdConvenioAgrupacionConveniosAgrupacionDisponibles"
        Me.uxColumnIdConvenioAgrupacionConveniosAgrupacionDisponibles.Visible = False
        '
        'uxColumnCodigoConveniosAgrupacionDisponibles
        '
        Me.uxColumnCodigoConveniosAgrupacionDisponibles.DataPropertyName = "Codigo"
        Me.uxColumnCodigoConveniosAgrupacionDisponibles.HeaderText = "Código"
        Me.uxColumnCodigoConveniosAgrupacionDisponibles.Name = "uxColumnCodigoConveniosAgrupacionDisponibles"
        '
        'uxColumnFechaCreacionConveniosAgrupacionDisponibles
        '
        Me.uxColumnFechaCreacionConveniosAgrupacionDisponibles.DataPropertyName = "FechaCreacion"
        Me.uxColumnFechaCreacionConveniosAgrupacionDisponibles.HeaderText = "Fecha"
        Me.uxColumnFechaCreacionConveniosAgrupacionDisponibles.Name = "uxColumnFechaCreacionConveniosAgrupacionDisponibles"
        '
        'uxColumnNombreConveniosAgrupacionDisponibles
        '
        Me.uxColumnNombreConveniosAgrupacionDisponibles.DataPropertyName = "Nombre"
        Me.uxColumnNombreConveniosAgrupacionDisponibles.HeaderText = "Nombre"
        Me.uxColumnNombreConveniosAgrupacionDisponibles.Name = "uxColumnNombreConveniosAgrupacionDisponibles"
        '
        'uxColumnSolicitanteConveniosAgrupacionDisponibles
        '
        Me.uxColumnSolicitanteConveniosAgrupacionDisponibles.DataPropertyName = "Solicitante"
        Me.uxColumnSolicitanteConveniosAgrupacionDisponibles.HeaderText = "Solicitante"
        Me.uxColumnSolicitanteConveniosAgrupacionDisponibles.Name = "uxColumnSolicitanteConveniosAgrupacionDisponibles"
        '
        'uxTabPagePlataforma
        '
        Me.uxTabPagePlataforma.Controls.Add(Me.uxcmbCampus)
        Me.uxTabPagePlataforma.Controls.Add(Me.uxCursosPlataformaSelf)
        Me.uxTabPagePlataforma.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPagePlataforma.Name = "uxTabPagePlataforma"
        Me.uxTabPagePlataforma.Size = New System.Drawing.Size(1004, 634)
        Me.uxTabPagePlataforma.TabIndex = 1
        Me.uxTabPagePlataforma.Text = "Plataforma"
        Me.uxTabPagePlataforma.UseVisualStyleBackColor = True
        '
        'uxcmbCampus
        '
        Me.uxcmbCampus.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbCampus.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbCampus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbCampus.Estilo = Recursos.LabelBase.EstiloControl.[Default]
        Me.uxcmbCampus.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.[Default]
        Me.uxcmbCampus.FormularioLink = Nothing
        Me.uxcmbCampus.Label.AutoSize = True
        Me.uxcmbCampus.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbCampus.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbCampus.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbCampus.Label.Name = "uxlblEtiqueta"
        Me.uxcmbCampus.Label.Size = New System.Drawing.Size(45, 13)
        Me.uxcmbCampus.Label.TabIndex = 0
        Me.uxcmbCampus.Label.Text = "Campus"
        Me.uxcmbCampus.Location = New System.Drawing.Point(11, 13)
        Me.uxcmbCampus.MargenPanelControles = -31
        Me.uxcmbCampus.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbCampus.MiembroMostrar = Nothing
        Me.uxcmbCampus.MiembroValor = Nothing
        Me.uxcmbCampus.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbCampus.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Auto
        Me.uxcmbCampus.Name = "uxcmbCampus"
        Me.uxcmbCampus.NombreCampo = "IdCampus"
        Me.uxcmbCampus.NombreParametro = "@IdCampus"
        Me.uxcmbCampus.ProcSelect = Nothing
        Me.uxcmbCampus.Size = New System.Drawing.Size(366, 24)
        Me.uxcmbCampus.TabIndex = 0
        Me.uxcmbCampus.UsarComboEscribe = True
        '
        'uxCursosPlataformaSelf
        '
        Me.uxCursosPlataformaSelf.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxCursosPlataformaSelf.BackColor = System.Drawing.Color.Transparent
        Me.uxCursosPlataformaSelf.CampoId = "IdAccionFormativaCursoPlataforma"
        Me.uxCursosPlataformaSelf.CargarComboCursosPlataforma = True
        Me.uxCursosPlataformaSelf.ColorFondoGrid = System.Drawing.SystemColors.AppWorkspace
        Me.uxCursosPlataformaSelf.ColumnasGrid.Add(Me.uxColumnIdAccionFormativaCursoPlataforma1)
        Me.uxCursosPlataformaSelf.ColumnasGrid.Add(Me.uxColumnIdAccionFormativa1)
        Me.uxCursosPlataformaSelf.Cursor = System.Windows.Forms.Cursors.Default
        Me.uxCursosPlataformaSelf.DataTable = Nothing
        Me.uxCursosPlataformaSelf.GridAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxCursosPlataformaSelf.GridColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxCursosPlataformaSelf.GridMinimunWidth = 0
        Me.uxCursosPlataformaSelf.IdCampusPlataformaSelf = 111
        Me.uxCursosPlataformaSelf.Location = New System.Drawing.Point(7, 34)
        Me.uxCursosPlataformaSelf.MinimumSize = New System.Drawing.Size(340, 150)
        Me.uxCursosPlataformaSelf.Name = "uxCursosPlataformaSelf"
        Me.uxCursosPlataformaSelf.NombreCursoTabla = "NombreCursoPlataforma"
        Me.uxCursosPlataformaSelf.NombreIdTabla = "IdCursoPlataforma"
        Me.uxCursosPlataformaSelf.ParametroId = "@IdAccionFormativaCursoPlataforma"
        Dim ParametroGuardar9 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        ParametroGuardar9.NombreColumna = "IdAccionFormativa"
        ParametroGuardar9.NombreParametro = "@IdAccionFormativa"
        ParametroGuardar9.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar9.ValorPorDefecto = Nothing
        Dim ParametroGuardar10 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        ParametroGuardar10.NombreColumna = "IdCursoPlataforma"
        ParametroGuardar10.NombreParametro = "@IdCursoPlataforma"
        ParametroGuardar10.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar10.ValorPorDefecto = Nothing
        Dim ParametroGuardar11 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        ParametroGuardar11.NombreColumna = "NombreCursoPlataforma"
        ParametroGuardar11.NombreParametro = "@NombreCursoPlataforma"
        ParametroGuardar11.TipoDato = System.Data.SqlDbType.VarChar
        ParametroGuardar11.ValorPorDefecto = Nothing
        Me.uxCursosPlataformaSelf.ParametrosGuardar.Add(ParametroGuardar9)
        Me.uxCursosPlataformaSelf.ParametrosGuardar.Add(ParametroGuardar10)
        Me.uxCursosPlataformaSelf.ParametrosGuardar.Add(ParametroGuardar11)
        Me.uxCursosPlataformaSelf.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("IdAccionFormativa", System.Data.SqlDbType.Int, 0, "IdAccionFormativa"))
        Me.uxCursosPlataformaSelf.ProcDelete = "up_fe_AccionesFormativas_CursosPlataforma_Delete"
        Me.uxCursosPlataformaSelf.ProcInsert = "up_fe_AccionesFormativas_CursosPlataforma_Insert"
        Me.uxCursosPlataformaSelf.ProcSelect = "up_fe_AccionesFormativas_CursosPlataforma_Select"
        Me.uxCursosPlataformaSelf.Size = New System.Drawing.Size(992, 597)
        Me.uxCursosPlataformaSelf.TabIndex = 1
        '
        'uxColumnIdAccionFormativaCursoPlataforma1
        '
        Me.uxColumnIdAccionFormativaCursoPlataforma1.DataPropertyName = "IdAccionFormativaCursoPlataforma"
        Me.uxColumnIdAccionFormativaCursoPlataforma1.HeaderText = "IdAccionFormativaCursoPlataforma"
        Me.uxColumnIdAccionFormativaCursoPlataforma1.Name = "uxColumnIdAccionFormativaCursoPlataforma1"
        Me.uxColumnIdAccionFormativaCursoPlataforma1.Visible = False
        '
        'uxColumnIdAccionFormativa1
        '
        Me.uxColumnIdAccionFormativa1.DataPropertyName = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativa1.HeaderText = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativa1.Name = "uxColumnIdAccionFormativa1"
        Me.uxColumnIdAccionFormativa1.Visible = False
        '
        'uxTabPageMateriales
        '
        Me.uxTabPageMateriales.Controls.Add(Me.uxpnlMateriales)
        Me.uxTabPageMateriales.Controls.Add(Me.uxgrpMateriales)
        Me.uxTabPageMateriales.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageMateriales.Name = "uxTabPageMateriales"
        Me.uxTabPageMateriales.Size = New System.Drawing.Size(1004, 634)
        Me.uxTabPageMateriales.TabIndex = 6
        Me.uxTabPageMateriales.Text = "Materiales"
        Me.uxTabPageMateriales.UseVisualStyleBackColor = True
        '
        'uxpnlMateriales
        '
        Me.uxpnlMateriales.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlMateriales.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlMateriales.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.Todos
        Me.uxpnlMateriales.Button = Me.uxbtnBuscarMateriales
        Me.uxpnlMateriales.CampoIdAsignados = "IdAccionFormativaManual"
        Me.uxpnlMateriales.CargarDatosAlIniciarAsignados = True
        Me.uxpnlMateriales.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlMateriales.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlMateriales.ColumnaIntegridadReferencial = Nothing
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnIdAccionFormativaManualMaterialesAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnIdAccionFormativaMaterialesAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnIdManualMaterialesAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnIdTipoManualMaterialesAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnNumeroISBNMaterialesAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnTipoManualMaterialesAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnNombreMaterialesAsignados)
        Me.uxpnlMateriales.ColumnasGridAsignados.Add(Me.uxColumnActivoMaterialesAsignados)
        Me.uxpnlMateriales.ColumnasGridDisponibles.Add(Me.uxColumnIdManualMaterialesDisponibles)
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
        Me.uxpnlMateriales.Location = New System.Drawing.Point(3, 153)
        Me.uxpnlMateriales.MinimumSize = New System.Drawing.Size(246, 290)
        Me.uxpnlMateriales.Name = "uxpnlMateriales"
        Me.uxpnlMateriales.ParametroIdAsignados = "@IdAccionFormativaManual"
        Dim ParametroGuardar15 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        ParametroGuardar15.NombreColumna = "IdAccionFormativa"
        ParametroGuardar15.NombreParametro = "@IdAccionFormativa"
        ParametroGuardar15.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar15.ValorPorDefecto = Nothing
        Dim ParametroGuardar16 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        ParametroGuardar16.NombreColumna = "IdManual"
        ParametroGuardar16.NombreParametro = "IdManual"
        ParametroGuardar16.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar16.ValorPorDefecto = Nothing
        Me.uxpnlMateriales.ParametrosGuardar.Add(ParametroGuardar15)
        Me.uxpnlMateriales.ParametrosGuardar.Add(ParametroGuardar16)
        Me.uxpnlMateriales.ProcDeleteAsignados = "up_fe_AccionesFormativas_Manuales_Delete"
        Me.uxpnlMateriales.ProcInsertAsignados = "up_fe_AccionesFormativas_Manuales_Insert"
        Me.uxpnlMateriales.ProcSelectAsignados = "up_fe_AccionesFormativas_Manuales_Select_Asignadas"
        Me.uxpnlMateriales.ProcSelectDisponibles = "up_fe_AccionesFormativas_Manuales_Select_Disponibles"
        Me.uxpnlMateriales.Size = New System.Drawing.Size(996, 478)
        Me.uxpnlMateriales.TabIndex = 2
        '
        'uxbtnBuscarMateriales
        '
        Me.uxbtnBuscarMateriales.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarMateriales.Location = New System.Drawing.Point(930, 83)
        Me.uxbtnBuscarMateriales.Name = "uxbtnBuscarMateriales"
        Me.uxbtnBuscarMateriales.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscarMateriales.TabIndex = 4
        Me.uxbtnBuscarMateriales.Tag = "Buscar"
        Me.uxbtnBuscarMateriales.Text = "Buscar"
        Me.uxbtnBuscarMateriales.UseVisualStyleBackColor = True
        '
        'uxColumnIdAccionFormativaManualMaterialesAsignados
        '
        Me.uxColumnIdAccionFormativaManualMaterialesAsignados.DataPropertyName = "IdAccionFormativaManual"
        Me.uxColumnIdAccionFormativaManualMaterialesAsignados.HeaderText = "IdAccionFormativaManual"
        Me.uxColumnIdAccionFormativaManualMaterialesAsignados.Name = "uxColumnIdAccionFormativaManualMaterialesAsignados"
        Me.uxColumnIdAccionFormativaManualMaterialesAsignados.Visible = False
        '
        'uxColumnIdAccionFormativaMaterialesAsignados
        '
        Me.uxColumnIdAccionFormativaMaterialesAsignados.DataPropertyName = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativaMaterialesAsignados.HeaderText = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativaMaterialesAsignados.Name = "uxColumnIdAccionFormativaMaterialesAsignados"
        Me.uxColumnIdAccionFormativaMaterialesAsignados.Visible = False
        '
        'uxColumnIdManualMaterialesAsignados
        '
        Me.uxColumnIdManualMaterialesAsignados.DataPropertyName = "IdManual"
        Me.uxColumnIdManualMaterialesAsignados.HeaderText = "Número"
        Me.uxColumnIdManualMaterialesAsignados.Name = "uxColumnIdManualMaterialesAsignados"
        '
        'uxColumnIdTipoManualMaterialesAsignados
        '
        Me.uxColumnIdTipoManualMaterialesAsignados.DataPropertyName = "IdTipoManual"
        Me.uxColumnIdTipoManualMaterialesAsignados.HeaderText = "IdTipoManual"
        Me.uxColumnIdTipoManualMaterialesAsignados.Name = "uxColumnIdTipoManualMaterialesAsignados"
        Me.uxColumnIdTipoManualMaterialesAsignados.Visible = False
        '
        'uxColumnNumeroISBNMaterialesAsignados
        '
        Me.uxColumnNumeroISBNMaterialesAsignados.DataPropertyName = "NumeroISBN"
        Me.uxColumnNumeroISBNMaterialesAsignados.HeaderText = "Número ISBN"
        Me.uxColumnNumeroISBNMaterialesAsignados.Name = "uxColumnNumeroISBNMaterialesAsignados"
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
        Me.uxColumnIdManualMaterialesDisponibles.HeaderText = "Número"
        Me.uxColumnIdManualMaterialesDisponibles.Name = "uxColumnIdManualMaterialesDisponibles"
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
        Me.uxgrpMateriales.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrpMateriales.Controls.Add(Me.uxfltNumeroMaterial)
        Me.uxgrpMateriales.Controls.Add(Me.uxfltTipoManual)
        Me.uxgrpMateriales.Controls.Add(Me.uxfltActivo)
        Me.uxgrpMateriales.Controls.Add(Me.uxfltNombreMaterial)
        Me.uxgrpMateriales.Controls.Add(Me.uxbtnBuscarMateriales)
        Me.uxgrpMateriales.Location = New System.Drawing.Point(3, 3)
        Me.uxgrpMateriales.Name = "uxgrpMateriales"
        Me.uxgrpMateriales.Size = New System.Drawing.Size(996, 144)
        Me.uxgrpMateriales.TabIndex = 1
        Me.uxgrpMateriales.TabStop = False
        Me.uxgrpMateriales.Text = "Busqueda materiales"
        '
        'uxfltNumeroMaterial
        '
        Me.uxfltNumeroMaterial.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNumeroMaterial.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltNumeroMaterial.CheckBox.AutoSize = True
        Me.uxfltNumeroMaterial.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNumeroMaterial.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltNumeroMaterial.CheckBox.Name = "uxchkFiltro"
        Me.uxfltNumeroMaterial.CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.uxfltNumeroMaterial.CheckBox.TabIndex = 0
        Me.uxfltNumeroMaterial.CheckBox.Text = "Número"
        Me.uxfltNumeroMaterial.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltNumeroMaterial.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltNumeroMaterial.Estilo = Recursos.FiltroBase.EstiloControl.[Default]
        Me.uxfltNumeroMaterial.Location = New System.Drawing.Point(8, 41)
        Me.uxfltNumeroMaterial.MargenPanelControles = -50
        Me.uxfltNumeroMaterial.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltNumeroMaterial.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltNumeroMaterial.Name = "uxfltNumeroMaterial"
        Me.uxfltNumeroMaterial.NombreParametro = "@IdMaterial"
        Me.uxfltNumeroMaterial.Size = New System.Drawing.Size(235, 24)
        Me.uxfltNumeroMaterial.TabIndex = 8
        Me.uxfltNumeroMaterial.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltNumeroMaterial.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Igual
        Me.uxfltNumeroMaterial.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Numerico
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
        Me.uxfltTipoManual.CheckBox.Size = New System.Drawing.Size(103, 17)
        Me.uxfltTipoManual.CheckBox.TabIndex = 0
        Me.uxfltTipoManual.CheckBox.Text = "Tipos materiales"
        Me.uxfltTipoManual.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltTipoManual.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltTipoManual.Estilo = Recursos.FiltroBase.EstiloControl.[Default]
        Me.uxfltTipoManual.Location = New System.Drawing.Point(542, 17)
        Me.uxfltTipoManual.MargenPanelControles = 0
        Me.uxfltTipoManual.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltTipoManual.MiembroMostrar = "Nombre"
        Me.uxfltTipoManual.MiembroValor = "IdTipoMaterial"
        Me.uxfltTipoManual.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltTipoManual.Name = "uxfltTipoManual"
        Me.uxfltTipoManual.NombreParametro = Nothing
        Me.uxfltTipoManual.ProcSelect = "up_fe_TiposMateriales_Select"
        Me.uxfltTipoManual.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxfltTipoManual.Size = New System.Drawing.Size(370, 117)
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
        Me.uxfltActivo.Estilo = Recursos.FiltroBase.EstiloControl.[Default]
        Me.uxfltActivo.Location = New System.Drawing.Point(8, 65)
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
        Me.uxfltNombreMaterial.Estilo = Recursos.FiltroBase.EstiloControl.[Default]
    End Sub

End Class
