Partial Class AccionesFormativasModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim ParametroGuardar10 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar11 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar12 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar13 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar14 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar15 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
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
        Me.uxfltNombreMaterial.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Mostrar
        Me.uxTabPageDocumentos.Controls.Add(Me.uxpnlDocumentos)
        Me.uxTabPageDocumentos.Controls.Add(Me.uxgrpDocumentos)
        Me.uxTabPageDocumentos.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageDocumentos.Name = "uxTabPageDocumentos"
        Me.uxTabPageDocumentos.Size = New System.Drawing.Size(1004, 634)
        Me.uxTabPageDocumentos.TabIndex = 3
        Me.uxTabPageDocumentos.Text = "Documentos"
        Me.uxTabPageDocumentos.UseVisualStyleBackColor = True
        '
        'uxpnlDocumentos
        '
        Me.uxpnlDocumentos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlDocumentos.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlDocumentos.Button = Me.uxbtnBuscarDocumentos
        Me.uxpnlDocumentos.CampoIdAsignados = "IdAccionFormativaDocumento"
        Me.uxpnlDocumentos.CargarDatosAlIniciarAsignados = True
        Me.uxpnlDocumentos.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDocumentos.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDocumentos.ColumnaIntegridadReferencial = Nothing
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdAccionFormativaDocumentoDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdAccionFormativaDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdDocumentoDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdTipoDocumentoDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnTipoDocumentoDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnDocumentoDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdTipoAmbitoDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnTipoAmbitoDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdTipoExtensionDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnTipoExtensionDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnIdTipoDatosDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridAsignados.Add(Me.uxColumnTipoDatosDocumentosAsignados)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnIdDocumentoDocumentosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoDocumentoDocumentosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnTipoDocumentoDocumentosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnDocumentoDocumentosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoAmbitoDocumentosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnTipoAmbitoDocumentosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoExtensionDocumentosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnTipoExtensionDocumentosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoDatosDocumentosDisponibles)
        Me.uxpnlDocumentos.ColumnasGridDisponibles.Add(Me.uxColumnTipoDatosDocumentosDisponibles)
        Me.uxpnlDocumentos.Cursor = System.Windows.Forms.Cursors.Default
        Me.uxpnlDocumentos.DataTableAsignados = Nothing
        Me.uxpnlDocumentos.DataTableDisponibles = Nothing
        Me.uxpnlDocumentos.GridAsignadosAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlDocumentos.GridAsignadosColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlDocumentos.GridAsignadosMinimunWidth = 0
        Me.uxpnlDocumentos.GridDisponiblesAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlDocumentos.GridDisponiblesColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlDocumentos.GridDisponiblesMinimunWidth = 0
        Me.uxpnlDocumentos.LabelAsignados = "Documentos asignados"
        Me.uxpnlDocumentos.LabelDisponibles = "Documentos disponibles"
        Me.uxpnlDocumentos.Location = New System.Drawing.Point(3, 153)
        Me.uxpnlDocumentos.MinimumSize = New System.Drawing.Size(333, 288)
        Me.uxpnlDocumentos.Name = "uxpnlDocumentos"
        Me.uxpnlDocumentos.ParametroIdAsignados = "@IdAccionFormativaDocumento"
        ParametroGuardar10.NombreColumna = "IdAccionFormativa"
        ParametroGuardar10.NombreParametro = "@IdAccionFormativa"
        ParametroGuardar10.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar10.ValorPorDefecto = Nothing
        ParametroGuardar11.NombreColumna = "IdDocumento"
        ParametroGuardar11.NombreParametro = "@IdDocumento"
        ParametroGuardar11.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar11.ValorPorDefecto = Nothing
        Me.uxpnlDocumentos.ParametrosGuardar.Add(ParametroGuardar10)
        Me.uxpnlDocumentos.ParametrosGuardar.Add(ParametroGuardar11)
        Me.uxpnlDocumentos.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdAccionFormativa", System.Data.SqlDbType.Int, 0, "IdAccionFormativa"))
        Me.uxpnlDocumentos.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@Nombre", System.Data.SqlDbType.VarChar, 0, "Nombre"))
        Me.uxpnlDocumentos.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdsTipoDocumentos", System.Data.SqlDbType.VarChar, 0, "IdsTipoDocumentos"))
        Me.uxpnlDocumentos.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdsDocumentos", System.Data.SqlDbType.VarChar, 0, "IdsDocumentos"))
        Me.uxpnlDocumentos.ProcDeleteAsignados = "up_fe_AccionesFormativas_Documentos_Delete"
        Me.uxpnlDocumentos.ProcInsertAsignados = "up_fe_AccionesFormativas_Documentos_Insert"
        Me.uxpnlDocumentos.ProcSelectAsignados = "up_fe_AccionesFormativas_Documentos_Select"
        Me.uxpnlDocumentos.ProcSelectDisponibles = "up_fe_AccionesFormativas_Documentos_Select_Disponibles"
        Me.uxpnlDocumentos.Size = New System.Drawing.Size(996, 478)
        Me.uxpnlDocumentos.TabIndex = 3
        '
        'uxbtnBuscarDocumentos
        '
        Me.uxbtnBuscarDocumentos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarDocumentos.Location = New System.Drawing.Point(930, 83)
        Me.uxbtnBuscarDocumentos.Name = "uxbtnBuscarDocumentos"
        Me.uxbtnBuscarDocumentos.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscarDocumentos.TabIndex = 4
        Me.uxbtnBuscarDocumentos.Tag = "Buscar"
        Me.uxbtnBuscarDocumentos.Text = "Buscar"
        Me.uxbtnBuscarDocumentos.UseVisualStyleBackColor = True
        '
        'uxColumnIdAccionFormativaDocumentoDocumentosAsignados
        '
        Me.uxColumnIdAccionFormativaDocumentoDocumentosAsignados.DataPropertyName = "IdAccionFormativaDocumento"
        Me.uxColumnIdAccionFormativaDocumentoDocumentosAsignados.HeaderText = "IdAccionFormativaDocumento"
        Me.uxColumnIdAccionFormativaDocumentoDocumentosAsignados.Name = "uxColumnIdAccionFormativaDocumentoDocumentosAsignados"
        Me.uxColumnIdAccionFormativaDocumentoDocumentosAsignados.Visible = False
        '
        'uxColumnIdAccionFormativaDocumentosAsignados
        '
        Me.uxColumnIdAccionFormativaDocumentosAsignados.DataPropertyName = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativaDocumentosAsignados.HeaderText = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativaDocumentosAsignados.Name = "uxColumnIdAccionFormativaDocumentosAsignados"
        Me.uxColumnIdAccionFormativaDocumentosAsignados.Visible = False
        '
        'uxColumnIdDocumentoDocumentosAsignados
        '
        Me.uxColumnIdDocumentoDocumentosAsignados.DataPropertyName = "IdDocumento"
        Me.uxColumnIdDocumentoDocumentosAsignados.HeaderText = "IdDocumento"
        Me.uxColumnIdDocumentoDocumentosAsignados.Name = "uxColumnIdDocumentoDocumentosAsignados"
        Me.uxColumnIdDocumentoDocumentosAsignados.Visible = False
        '
        'uxColumnIdTipoDocumentoDocumentosAsignados
        '
        Me.uxColumnIdTipoDocumentoDocumentosAsignados.DataPropertyName = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoDocumentosAsignados.HeaderText = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoDocumentosAsignados.Name = "uxColumnIdTipoDocumentoDocumentosAsignados"
        Me.uxColumnIdTipoDocumentoDocumentosAsignados.Visible = False
        '
        'uxColumnTipoDocumentoDocumentosAsignados
        '
        Me.uxColumnTipoDocumentoDocumentosAsignados.DataPropertyName = "TipoDocumento"
        Me.uxColumnTipoDocumentoDocumentosAsignados.HeaderText = "Tipo documento"
        Me.uxColumnTipoDocumentoDocumentosAsignados.Name = "uxColumnTipoDocumentoDocumentosAsignados"
        '
        'uxColumnDocumentoDocumentosAsignados
        '
        Me.uxColumnDocumentoDocumentosAsignados.DataPropertyName = "Documento"
        Me.uxColumnDocumentoDocumentosAsignados.HeaderText = "Documento"
        Me.uxColumnDocumentoDocumentosAsignados.Name = "uxColumnDocumentoDocumentosAsignados"
        '
        'uxColumnIdTipoAmbitoDocumentosAsignados
        '
        Me.uxColumnIdTipoAmbitoDocumentosAsignados.DataPropertyName = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoDocumentosAsignados.HeaderText = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoDocumentosAsignados.Name = "uxColumnIdTipoAmbitoDocumentosAsignados"
        Me.uxColumnIdTipoAmbitoDocumentosAsignados.Visible = False
        '
        'uxColumnTipoAmbitoDocumentosAsignados
        '
        Me.uxColumnTipoAmbitoDocumentosAsignados.DataPropertyName = "TipoAmbito"
        Me.uxColumnTipoAmbitoDocumentosAsignados.HeaderText = "Tipo ámbito"
        Me.uxColumnTipoAmbitoDocumentosAsignados.Name = "uxColumnTipoAmbitoDocumentosAsignados"
        Me.uxColumnTipoAmbitoDocumentosAsignados.Visible = False
        '
        'uxColumnIdTipoExtensionDocumentosAsignados
        '
        Me.uxColumnIdTipoExtensionDocumentosAsignados.DataPropertyName = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionDocumentosAsignados.HeaderText = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionDocumentosAsignados.Name = "uxColumnIdTipoExtensionDocumentosAsignados"
        Me.uxColumnIdTipoExtensionDocumentosAsignados.Visible = False
        '
        'uxColumnTipoExtensionDocumentosAsignados
        '
        Me.uxColumnTipoExtensionDocumentosAsignados.DataPropertyName = "TipoExtension"
        Me.uxColumnTipoExtensionDocumentosAsignados.HeaderText = "Tipo extensión"
        Me.uxColumnTipoExtensionDocumentosAsignados.Name = "uxColumnTipoExtensionDocumentosAsignados"
        Me.uxColumnTipoExtensionDocumentosAsignados.Visible = False
        '
        'uxColumnIdTipoDatosDocumentosAsignados
        '
        Me.uxColumnIdTipoDatosDocumentosAsignados.DataPropertyName = "IdTipoDatos"
        Me.uxColumnIdTipoDatosDocumentosAsignados.HeaderText = "IdTipoDatos"
        Me.uxColumnIdTipoDatosDocumentosAsignados.Name = "uxColumnIdTipoDatosDocumentosAsignados"
        Me.uxColumnIdTipoDatosDocumentosAsignados.Visible = False
        '
        'uxColumnTipoDatosDocumentosAsignados
        '
        Me.uxColumnTipoDatosDocumentosAsignados.DataPropertyName = "TipoDatos"
        Me.uxColumnTipoDatosDocumentosAsignados.HeaderText = "Tipo datos"
        Me.uxColumnTipoDatosDocumentosAsignados.Name = "uxColumnTipoDatosDocumentosAsignados"
        '
        'uxColumnIdDocumentoDocumentosDisponibles
        '
        Me.uxColumnIdDocumentoDocumentosDisponibles.DataPropertyName = "IdDocumento"
        Me.uxColumnIdDocumentoDocumentosDisponibles.HeaderText = "IdDocumento"
        Me.uxColumnIdDocumentoDocumentosDisponibles.Name = "uxColumnIdDocumentoDocumentosDisponibles"
        Me.uxColumnIdDocumentoDocumentosDisponibles.Visible = False
        '
        'uxColumnIdTipoDocumentoDocumentosDisponibles
        '
        Me.uxColumnIdTipoDocumentoDocumentosDisponibles.DataPropertyName = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoDocumentosDisponibles.HeaderText = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoDocumentosDisponibles.Name = "uxColumnIdTipoDocumentoDocumentosDisponibles"
        Me.uxColumnIdTipoDocumentoDocumentosDisponibles.Visible = False
        '
        'uxColumnTipoDocumentoDocumentosDisponibles
        '
        Me.uxColumnTipoDocumentoDocumentosDisponibles.DataPropertyName = "TipoDocumento"
        Me.uxColumnTipoDocumentoDocumentosDisponibles.HeaderText = "Tipo documento"
        Me.uxColumnTipoDocumentoDocumentosDisponibles.Name = "uxColumnTipoDocumentoDocumentosDisponibles"
        '
        'uxColumnDocumentoDocumentosDisponibles
        '
        Me.uxColumnDocumentoDocumentosDisponibles.DataPropertyName = "Documento"
        Me.uxColumnDocumentoDocumentosDisponibles.HeaderText = "Documento"
        Me.uxColumnDocumentoDocumentosDisponibles.Name = "uxColumnDocumentoDocumentosDisponibles"
        '
        'uxColumnIdTipoAmbitoDocumentosDisponibles
        '
        Me.uxColumnIdTipoAmbitoDocumentosDisponibles.DataPropertyName = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoDocumentosDisponibles.HeaderText = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoDocumentosDisponibles.Name = "uxColumnIdTipoAmbitoDocumentosDisponibles"
        Me.uxColumnIdTipoAmbitoDocumentosDisponibles.Visible = False
        '
        'uxColumnTipoAmbitoDocumentosDisponibles
        '
        Me.uxColumnTipoAmbitoDocumentosDisponibles.DataPropertyName = "TipoAmbito"
        Me.uxColumnTipoAmbitoDocumentosDisponibles.HeaderText = "Tipo ámbito"
        Me.uxColumnTipoAmbitoDocumentosDisponibles.Name = "uxColumnTipoAmbitoDocumentosDisponibles"
        Me.uxColumnTipoAmbitoDocumentosDisponibles.Visible = False
        '
        'uxColumnIdTipoExtensionDocumentosDisponibles
        '
        Me.uxColumnIdTipoExtensionDocumentosDisponibles.DataPropertyName = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionDocumentosDisponibles.HeaderText = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionDocumentosDisponibles.Name = "uxColumnIdTipoExtensionDocumentosDisponibles"
        Me.uxColumnIdTipoExtensionDocumentosDisponibles.Visible = False
        '
        'uxColumnTipoExtensionDocumentosDisponibles
        '
        Me.uxColumnTipoExtensionDocumentosDisponibles.DataPropertyName = "TipoExtension"
        Me.uxColumnTipoExtensionDocumentosDisponibles.HeaderText = "TipoExtension"
        Me.uxColumnTipoExtensionDocumentosDisponibles.Name = "uxColumnTipoExtensionDocumentosDisponibles"
        Me.uxColumnTipoExtensionDocumentosDisponibles.Visible = False
        '
        'uxColumnIdTipoDatosDocumentosDisponibles
        '
        Me.uxColumnIdTipoDatosDocumentosDisponibles.DataPropertyName = "IdTipoDatos"
        Me.uxColumnIdTipoDatosDocumentosDisponibles.HeaderText = "IdTipoDatos"
        Me.uxColumnIdTipoDatosDocumentosDisponibles.Name = "uxColumnIdTipoDatosDocumentosDisponibles"
        Me.uxColumnIdTipoDatosDocumentosDisponibles.Visible = False
        '
        'uxColumnTipoDatosDocumentosDisponibles
        '
        Me.uxColumnTipoDatosDocumentosDisponibles.DataPropertyName = "TipoDatos"
        Me.uxColumnTipoDatosDocumentosDisponibles.HeaderText = "Tipo datos"
        Me.uxColumnTipoDatosDocumentosDisponibles.Name = "uxColumnTipoDatosDocumentosDisponibles"
        '
        'uxgrpDocumentos
        '
        Me.uxgrpDocumentos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrpDocumentos.Controls.Add(Me.uxbtnBuscarDocumentos)
        Me.uxgrpDocumentos.Controls.Add(Me.uxchkTipoDocumento)
        Me.uxgrpDocumentos.Controls.Add(Me.uxchkNombreDocumento)
        Me.uxgrpDocumentos.Controls.Add(Me.uxtxtNombreDocumento)
        Me.uxgrpDocumentos.Controls.Add(Me.uxlstTipoDocumento)
        Me.uxgrpDocumentos.Location = New System.Drawing.Point(3, 3)
        Me.uxgrpDocumentos.Name = "uxgrpDocumentos"
        Me.uxgrpDocumentos.Size = New System.Drawing.Size(996, 144)
        Me.uxgrpDocumentos.TabIndex = 0
        Me.uxgrpDocumentos.TabStop = False
        Me.uxgrpDocumentos.Text = "Busqueda documentos"
        '
        'uxchkTipoDocumento
        '
        Me.uxchkTipoDocumento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxchkTipoDocumento.AutoSize = True
        Me.uxchkTipoDocumento.Location = New System.Drawing.Point(542, 20)
        Me.uxchkTipoDocumento.Name = "uxchkTipoDocumento"
        Me.uxchkTipoDocumento.Size = New System.Drawing.Size(102, 17)
        Me.uxchkTipoDocumento.TabIndex = 3
        Me.uxchkTipoDocumento.Text = "Tipo documento"
        Me.uxchkTipoDocumento.UseVisualStyleBackColor = True
        '
        'uxchkNombreDocumento
        '
        Me.uxchkNombreDocumento.AutoSize = True
        Me.uxchkNombreDocumento.Location = New System.Drawing.Point(8, 20)
        Me.uxchkNombreDocumento.Name = "uxchkNombreDocumento"
        Me.uxchkNombreDocumento.Size = New System.Drawing.Size(63, 17)
        Me.uxchkNombreDocumento.TabIndex = 2
        Me.uxchkNombreDocumento.Text = "Nombre"
        Me.uxchkNombreDocumento.UseVisualStyleBackColor = True
        '
        'uxtxtNombreDocumento
        '
        Me.uxtxtNombreDocumento.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtNombreDocumento.Location = New System.Drawing.Point(99, 18)
        Me.uxtxtNombreDocumento.Name = "uxtxtNombreDocumento"
        Me.uxtxtNombreDocumento.Size = New System.Drawing.Size(281, 21)
        Me.uxtxtNombreDocumento.TabIndex = 1
        Me.uxtxtNombreDocumento.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Mostrar
        Me.uxtxtNombreDocumento.Visible = False
        '
        'uxlstTipoDocumento
        '
        Me.uxlstTipoDocumento.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlstTipoDocumento.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxlstTipoDocumento.FormattingEnabled = True
        Me.uxlstTipoDocumento.Location = New System.Drawing.Point(650, 17)
        Me.uxlstTipoDocumento.MiembroMostrar = Nothing
        Me.uxlstTipoDocumento.MiembroValor = Nothing
        Me.uxlstTipoDocumento.Name = "uxlstTipoDocumento"
        Me.uxlstTipoDocumento.ProcSelect = Nothing
        Me.uxlstTipoDocumento.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxlstTipoDocumento.Size = New System.Drawing.Size(274, 108)
        Me.uxlstTipoDocumento.TabIndex = 0
        Me.uxlstTipoDocumento.Visible = False
        '
        'uxTabPageDocumentacion
        '
        Me.uxTabPageDocumentacion.Controls.Add(Me.uxpnlDocumentacion)
        Me.uxTabPageDocumentacion.Controls.Add(Me.uxgrpDocumentacion)
        Me.uxTabPageDocumentacion.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageDocumentacion.Name = "uxTabPageDocumentacion"
        Me.uxTabPageDocumentacion.Size = New System.Drawing.Size(1004, 634)
        Me.uxTabPageDocumentacion.TabIndex = 4
        Me.uxTabPageDocumentacion.Text = "Documentación"
        Me.uxTabPageDocumentacion.UseVisualStyleBackColor = True
        '
        'uxpnlDocumentacion
        '
        Me.uxpnlDocumentacion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlDocumentacion.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlDocumentacion.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.Quitar
        Me.uxpnlDocumentacion.Button = Me.uxbtnBuscarDocumentacion
        Me.uxpnlDocumentacion.CampoIdAsignados = "IdAccionFormativaDocumentacion"
        Me.uxpnlDocumentacion.CargarDatosAlIniciarAsignados = True
        Me.uxpnlDocumentacion.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDocumentacion.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDocumentacion.ColumnaIntegridadReferencial = Nothing
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnIdAccionFormativaDocumentacionDocumentacionAsignados)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnIdAccionFormativaDocumentacionAsignados)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnIdTipoDocumentacionDocumentacionAsignados)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnTipoDocumentacionDocumentacionAsignados)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnIdDocumentacionDocumentacionAsignados)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnDocumentacionDocumentacionAsignados)
        Me.uxpnlDocumentacion.ColumnasGridAsignados.Add(Me.uxColumnModalidadesDocumentacionAsignados)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnIdDocumentacionDocumentacionDisponibles)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoDocumentacionDocumentacionDisponibles)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnTipoDocumentacionDocumentacionDisponibles)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnNombreDocumentacionDisponibles)
        Me.uxpnlDocumentacion.ColumnasGridDisponibles.Add(Me.uxColumnModalidadesDocumentacionDisponibles)
        Me.uxpnlDocumentacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.uxpnlDocumentacion.DataTableAsignados = Nothing
        Me.uxpnlDocumentacion.DataTableDisponibles = Nothing
        Me.uxpnlDocumentacion.GridAsignadosAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlDocumentacion.GridAsignadosColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlDocumentacion.GridAsignadosMinimunWidth = 0
        Me.uxpnlDocumentacion.GridDisponiblesAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlDocumentacion.GridDisponiblesColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlDocumentacion.GridDisponiblesMinimunWidth = 0
        Me.uxpnlDocumentacion.LabelAsignados = "Documentación asignada"
        Me.uxpnlDocumentacion.LabelDisponibles = "Documentación disponible"
        Me.uxpnlDocumentacion.Location = New System.Drawing.Point(3, 153)
        Me.uxpnlDocumentacion.MinimumSize = New System.Drawing.Size(333, 288)
        Me.uxpnlDocumentacion.Name = "uxpnlDocumentacion"
        Me.uxpnlDocumentacion.ParametroIdAsignados = "@IdAccionFormativaDocumentacion"
        ParametroGuardar12.NombreColumna = "IdAccionFormativa"
        ParametroGuardar12.NombreParametro = "@IdAccionFormativa"
        ParametroGuardar12.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar12.ValorPorDefecto = Nothing
        ParametroGuardar13.NombreColumna = "IdDocumentacion"
        ParametroGuardar13.NombreParametro = "@IdDocumentacion"
        ParametroGuardar13.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar13.ValorPorDefecto = Nothing
        Me.uxpnlDocumentacion.ParametrosGuardar.Add(ParametroGuardar12)
        Me.uxpnlDocumentacion.ParametrosGuardar.Add(ParametroGuardar13)
        Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdAccionFormativa", System.Data.SqlDbType.Int, 0, "IdAccionFormativa"))
        Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@Nombre", System.Data.SqlDbType.VarChar, 0, "Nombre"))
        Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdsTipoDocumentacion", System.Data.SqlDbType.VarChar, 0, "IdsTipoDocumentacion"))
        Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdsDocumentacion", System.Data.SqlDbType.VarChar, 0, "IdsDocumentacion"))
        Me.uxpnlDocumentacion.ProcDeleteAsignados = "up_fe_AccionesFormativas_Documentacion_Delete"
        Me.uxpnlDocumentacion.ProcInsertAsignados = "up_fe_AccionesFormativas_Documentacion_Insert"
        Me.uxpnlDocumentacion.ProcSelectAsignados = "up_fe_AccionesFormativas_Documentacion_Select"
        Me.uxpnlDocumentacion.ProcSelectDisponibles = "up_fe_AccionesFormativas_Documentacion_Select_Disponibles"
        Me.uxpnlDocumentacion.Size = New System.Drawing.Size(996, 478)
        Me.uxpnlDocumentacion.TabIndex = 2
        '
        'uxbtnBuscarDocumentacion
        '
        Me.uxbtnBuscarDocumentacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarDocumentacion.Location = New System.Drawing.Point(930, 83)
        Me.uxbtnBuscarDocumentacion.Name = "uxbtnBuscarDocumentacion"
        Me.uxbtnBuscarDocumentacion.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscarDocumentacion.TabIndex = 4
        Me.uxbtnBuscarDocumentacion.Tag = "Buscar"
        Me.uxbtnBuscarDocumentacion.Text = "Buscar"
        Me.uxbtnBuscarDocumentacion.UseVisualStyleBackColor = True
        '
        'uxColumnIdAccionFormativaDocumentacionDocumentacionAsignados
        '
        Me.uxColumnIdAccionFormativaDocumentacionDocumentacionAsignados.DataPropertyName = "IdAccionFormativaDocumentacion"
        Me.uxColumnIdAccionFormativaDocumentacionDocumentacionAsignados.HeaderText = "IdAccionFormativaDocumentacion"
        Me.uxColumnIdAccionFormativaDocumentacionDocumentacionAsignados.Name = "uxColumnIdAccionFormativaDocumentacionDocumentacionAsignados"
        Me.uxColumnIdAccionFormativaDocumentacionDocumentacionAsignados.Visible = False
        '
        'uxColumnIdAccionFormativaDocumentacionAsignados
        '
        Me.uxColumnIdAccionFormativaDocumentacionAsignados.DataPropertyName = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativaDocumentacionAsignados.HeaderText = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativaDocumentacionAsignados.Name = "uxColumnIdAccionFormativaDocumentacionAsignados"
        Me.uxColumnIdAccionFormativaDocumentacionAsignados.Visible = False
        '
        'uxColumnIdTipoDocumentacionDocumentacionAsignados
        '
        Me.uxColumnIdTipoDocumentacionDocumentacionAsignados.DataPropertyName = "IdTipoDocumentacion"
        Me.uxColumnIdTipoDocumentacionDocumentacionAsignados.HeaderText = "IdTipoDocumentacion"
        Me.uxColumnIdTipoDocumentacionDocumentacionAsignados.Name = "uxColumnIdTipoDocumentacionDocumentacionAsignados"
        Me.uxColumnIdTipoDocumentacionDocumentacionAsignados.Visible = False
        '
        'uxColumnTipoDocumentacionDocumentacionAsignados
        '
        Me.uxColumnTipoDocumentacionDocumentacionAsignados.DataPropertyName = "TipoDocumentacion"
        Me.uxColumnTipoDocumentacionDocumentacionAsignados.HeaderText = "Tipo documentación"
        Me.uxColumnTipoDocumentacionDocumentacionAsignados.Name = "uxColumnTipoDocumentacionDocumentacionAsignados"
        '
        'uxColumnIdDocumentacionDocumentacionAsignados
        '
        Me.uxColumnIdDocumentacionDocumentacionAsignados.DataPropertyName = "IdDocumentacion"
        Me.uxColumnIdDocumentacionDocumentacionAsignados.HeaderText = "IdDocumentacion"
        Me.uxColumnIdDocumentacionDocumentacionAsignados.Name = "uxColumnIdDocumentacionDocumentacionAsignados"
        Me.uxColumnIdDocumentacionDocumentacionAsignados.Visible = False
        '
        'uxColumnDocumentacionDocumentacionAsignados
        '
        Me.uxColumnDocumentacionDocumentacionAsignados.DataPropertyName = "Documentacion"
        Me.uxColumnDocumentacionDocumentacionAsignados.HeaderText = "Documentacion"
        Me.uxColumnDocumentacionDocumentacionAsignados.Name = "uxColumnDocumentacionDocumentacionAsignados"
        '
        'uxColumnModalidadesDocumentacionAsignados
        '
        Me.uxColumnModalidadesDocumentacionAsignados.DataPropertyName = "Modalidades"
        Me.uxColumnModalidadesDocumentacionAsignados.HeaderText = "Modalidades"
        Me.uxColumnModalidadesDocumentacionAsignados.Name = "uxColumnModalidadesDocumentacionAsignados"
        '
        'uxColumnIdDocumentacionDocumentacionDisponibles
        '
        Me.uxColumnIdDocumentacionDocumentacionDisponibles.DataPropertyName = "IdDocumentacion"
        Me.uxColumnIdDocumentacionDocumentacionDisponibles.HeaderText = "IdDocumentacion"
        Me.uxColumnIdDocumentacionDocumentacionDisponibles.Name = "uxColumnIdDocumentacionDocumentacionDisponibles"
        Me.uxColumnIdDocumentacionDocumentacionDisponibles.Visible = False
        '
        'uxColumnIdTipoDocumentacionDocumentacionDisponibles
        '
        Me.uxColumnIdTipoDocumentacionDocumentacionDisponibles.DataPropertyName = "IdTipoDocumentacion"
        Me.uxColumnIdTipoDocumentacionDocumentacionDisponibles.HeaderText = "IdTipoDocumentacion"
        Me.uxColumnIdTipoDocumentacionDocumentacionDisponibles.Name = "uxColumnIdTipoDocumentacionDocumentacionDisponibles"
        Me.uxColumnIdTipoDocumentacionDocumentacionDisponibles.Visible = False
        '
        'uxColumnTipoDocumentacionDocumentacionDisponibles
        '
        Me.uxColumnTipoDocumentacionDocumentacionDisponibles.DataPropertyName = "TipoDocumentacion"
        Me.uxColumnTipoDocumentacionDocumentacionDisponibles.HeaderText = "Tipo documentación"
        Me.uxColumnTipoDocumentacionDocumentacionDisponibles.Name = "uxColumnTipoDocumentacionDocumentacionDisponibles"
        '
        'uxColumnNombreDocumentacionDisponibles
        '
        Me.uxColumnNombreDocumentacionDisponibles.DataPropertyName = "Documentacion"
        Me.uxColumnNombreDocumentacionDisponibles.HeaderText = "Documentación"
        Me.uxColumnNombreDocumentacionDisponibles.Name = "uxColumnNombreDocumentacionDisponibles"
        '
        'uxColumnModalidadesDocumentacionDisponibles
        '
        Me.uxColumnModalidadesDocumentacionDisponibles.DataPropertyName = "Modalidades"
        Me.uxColumnModalidadesDocumentacionDisponibles.HeaderText = "Modalidades"
        Me.uxColumnModalidadesDocumentacionDisponibles.Name = "uxColumnModalidadesDocumentacionDisponibles"
        '
        'uxgrpDocumentacion
        '
        Me.uxgrpDocumentacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrpDocumentacion.Controls.Add(Me.uxbtnBuscarDocumentacion)
        Me.uxgrpDocumentacion.Controls.Add(Me.uxchkTipoDocumentacion)
        Me.uxgrpDocumentacion.Controls.Add(Me.uxchkNombreDocumentacion)
        Me.uxgrpDocumentacion.Controls.Add(Me.uxtxtNombreDocumentacion)
        Me.uxgrpDocumentacion.Controls.Add(Me.uxlstTipoDocumentacion)
        Me.uxgrpDocumentacion.Location = New System.Drawing.Point(3, 3)
        Me.uxgrpDocumentacion.Name = "uxgrpDocumentacion"
        Me.uxgrpDocumentacion.Size = New System.Drawing.Size(996, 144)
        Me.uxgrpDocumentacion.TabIndex = 1
        Me.uxgrpDocumentacion.TabStop = False
        Me.uxgrpDocumentacion.Text = "Busqueda documentación"
        '
        'uxchkTipoDocumentacion
        '
        Me.uxchkTipoDocumentacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxchkTipoDocumentacion.AutoSize = True
        Me.uxchkTipoDocumentacion.Location = New System.Drawing.Point(525, 20)
        Me.uxchkTipoDocumentacion.Name = "uxchkTipoDocumentacion"
        Me.uxchkTipoDocumentacion.Size = New System.Drawing.Size(121, 17)
        Me.uxchkTipoDocumentacion.TabIndex = 3
        Me.uxchkTipoDocumentacion.Text = "Tipo documentación"
        Me.uxchkTipoDocumentacion.UseVisualStyleBackColor = True
        '
        'uxchkNombreDocumentacion
        '
        Me.uxchkNombreDocumentacion.AutoSize = True
        Me.uxchkNombreDocumentacion.Location = New System.Drawing.Point(8, 20)
        Me.uxchkNombreDocumentacion.Name = "uxchkNombreDocumentacion"
        Me.uxchkNombreDocumentacion.Size = New System.Drawing.Size(63, 17)
        Me.uxchkNombreDocumentacion.TabIndex = 2
        Me.uxchkNombreDocumentacion.Text = "Nombre"
        Me.uxchkNombreDocumentacion.UseVisualStyleBackColor = True
        '
        'uxtxtNombreDocumentacion
        '
        Me.uxtxtNombreDocumentacion.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtNombreDocumentacion.Location = New System.Drawing.Point(99, 18)
        Me.uxtxtNombreDocumentacion.Name = "uxtxtNombreDocumentacion"
        Me.uxtxtNombreDocumentacion.Size = New System.Drawing.Size(281, 21)
        Me.uxtxtNombreDocumentacion.TabIndex = 1
        Me.uxtxtNombreDocumentacion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Mostrar
        Me.uxtxtNombreDocumentacion.Visible = False
        '
        'uxlstTipoDocumentacion
        '
        Me.uxlstTipoDocumentacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlstTipoDocumentacion.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxlstTipoDocumentacion.FormattingEnabled = True
        Me.uxlstTipoDocumentacion.Location = New System.Drawing.Point(650, 17)
        Me.uxlstTipoDocumentacion.MiembroMostrar = Nothing
        Me.uxlstTipoDocumentacion.MiembroValor = Nothing
        Me.uxlstTipoDocumentacion.Name = "uxlstTipoDocumentacion"
        Me.uxlstTipoDocumentacion.ProcSelect = Nothing
        Me.uxlstTipoDocumentacion.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxlstTipoDocumentacion.Size = New System.Drawing.Size(274, 108)
        Me.uxlstTipoDocumentacion.TabIndex = 0
        Me.uxlstTipoDocumentacion.Visible = False
        '
        'uxTabPageDiplomas
        '
        Me.uxTabPageDiplomas.Controls.Add(Me.uxpnlDiplomas)
        Me.uxTabPageDiplomas.Controls.Add(Me.uxgrpDiplomas)
        Me.uxTabPageDiplomas.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageDiplomas.Name = "uxTabPageDiplomas"
        Me.uxTabPageDiplomas.Size = New System.Drawing.Size(1004, 634)
        Me.uxTabPageDiplomas.TabIndex = 7
        Me.uxTabPageDiplomas.Text = "Diplomas"
        Me.uxTabPageDiplomas.UseVisualStyleBackColor = True
        '
        'uxpnlDiplomas
        '
        Me.uxpnlDiplomas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlDiplomas.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlDiplomas.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.Quitar
        Me.uxpnlDiplomas.Button = Me.uxbtnBuscarDiplomas
        Me.uxpnlDiplomas.CampoIdAsignados = "IdAccionFormativaDocumento"
        Me.uxpnlDiplomas.CargarDatosAlIniciarAsignados = True
        Me.uxpnlDiplomas.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDiplomas.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlDiplomas.ColumnaIntegridadReferencial = Nothing
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnIdAccionFormativaDocumentoDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnIdAccionFormativaDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnIdDocumentoDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnIdTipoDocumentoDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnTipoDocumentoDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnDocumentoDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnIdTipoAmbitoDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnTipoAmbitoDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnIdTipoExtensionDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnTipoExtensionDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnIdTipoDatosDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridAsignados.Add(Me.uxColumnTipoDatosDiplomasAsignados)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnIdDocumentoDiplomasDisponibles)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoDocumentoDiplomasDisponibles)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnTipoDocumentoDiplomasDisponibles)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnDocumentoDiplomasDisponibles)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoAmbitoDiplomasDisponibles)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnTipoAmbitoDiplomasDisponibles)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoExtensionDiplomasDisponibles)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnTipoExtensionDiplomasDisponibles)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnIdTipoDatosDiplomasDisponibles)
        Me.uxpnlDiplomas.ColumnasGridDisponibles.Add(Me.uxColumnTipoDatosDiplomasDisponibles)
        Me.uxpnlDiplomas.Cursor = System.Windows.Forms.Cursors.Default
        Me.uxpnlDiplomas.DataTableAsignados = Nothing
        Me.uxpnlDiplomas.DataTableDisponibles = Nothing
        Me.uxpnlDiplomas.GridAsignadosAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlDiplomas.GridAsignadosColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlDiplomas.GridAsignadosMinimunWidth = 0
        Me.uxpnlDiplomas.GridDisponiblesAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlDiplomas.GridDisponiblesColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlDiplomas.GridDisponiblesMinimunWidth = 0
        Me.uxpnlDiplomas.LabelAsignados = "Diplomas asignados"
        Me.uxpnlDiplomas.LabelDisponibles = "Diplomas disponibles"
        Me.uxpnlDiplomas.Location = New System.Drawing.Point(3, 153)
        Me.uxpnlDiplomas.MinimumSize = New System.Drawing.Size(246, 290)
        Me.uxpnlDiplomas.Name = "uxpnlDiplomas"
        Me.uxpnlDiplomas.ParametroIdAsignados = "@IdAccionFormativaDocumento"
        ParametroGuardar14.NombreColumna = "IdAccionFormativa"
        ParametroGuardar14.NombreParametro = "@IdAccionFormativa"
        ParametroGuardar14.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar14.ValorPorDefecto = Nothing
        ParametroGuardar15.NombreColumna = "IdDocumento"
        ParametroGuardar15.NombreParametro = "@IdDocumento"
        ParametroGuardar15.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar15.ValorPorDefecto = Nothing
        Me.uxpnlDiplomas.ParametrosGuardar.Add(ParametroGuardar14)
        Me.uxpnlDiplomas.ParametrosGuardar.Add(ParametroGuardar15)
        Me.uxpnlDiplomas.ProcDeleteAsignados = "up_fe_AccionesFormativas_Documentos_Delete"
        Me.uxpnlDiplomas.ProcInsertAsignados = "up_fe_AccionesFormativas_Documentos_Insert"
        Me.uxpnlDiplomas.ProcSelectAsignados = "up_fe_AccionesFormativas_Documentos_Select"
        Me.uxpnlDiplomas.ProcSelectDisponibles = "up_fe_AccionesFormativas_Documentos_Select_Disponibles"
        Me.uxpnlDiplomas.Size = New System.Drawing.Size(996, 478)
        Me.uxpnlDiplomas.TabIndex = 6
        '
        'uxbtnBuscarDiplomas
        '
        Me.uxbtnBuscarDiplomas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarDiplomas.Location = New System.Drawing.Point(930, 83)
        Me.uxbtnBuscarDiplomas.Name = "uxbtnBuscarDiplomas"
        Me.uxbtnBuscarDiplomas.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscarDiplomas.TabIndex = 4
        Me.uxbtnBuscarDiplomas.Tag = "Buscar"
        Me.uxbtnBuscarDiplomas.Text = "Buscar"
        Me.uxbtnBuscarDiplomas.UseVisualStyleBackColor = True
        '
        'uxColumnEncIdEncuestaAccionAsignados
        '
        Me.uxColumnEncIdEncuestaAccionAsignados.DataPropertyName = "IdEncuestaAccion"
        Me.uxColumnEncIdEncuestaAccionAsignados.HeaderText = "IdEncuestaAccion"
        Me.uxColumnEncIdEncuestaAccionAsignados.Name = "uxColumnEncIdEncuestaAccionAsignados"
        Me.uxColumnEncIdEncuestaAccionAsignados.Visible = False
        '
        'uxColumnEncIdEncuestaAsignados
        '
        Me.uxColumnEncIdEncuestaAsignados.DataPropertyName = "IdEncuesta"
        Me.uxColumnEncIdEncuestaAsignados.HeaderText = "IdEncuesta"
        Me.uxColumnEncIdEncuestaAsignados.Name = "uxColumnEncIdEncuestaAsignados"
        Me.uxColumnEncIdEncuestaAsignados.Visible = False
        '
        'uxColumnEncIdAccionAsignados
        '
        Me.uxColumnEncIdAccionAsignados.DataPropertyName = "IdAccion"
        Me.uxColumnEncIdAccionAsignados.HeaderText = "IdAccion"
        Me.uxColumnEncIdAccionAsignados.Name = "uxColumnEncIdAccionAsignados"
        Me.uxColumnEncIdAccionAsignados.Visible = False
        '
        'uxColumnEncEncuestaAsignados
        '
        Me.uxColumnEncEncuestaAsignados.DataPropertyName = "Encuesta"
        Me.uxColumnEncEncuestaAsignados.HeaderText = "Encuesta"
        Me.uxColumnEncEncuestaAsignados.Name = "uxColumnEncEncuestaAsignados"
        '
        'uxColumnEncAsociadoATextoAsignados
        '
        Me.uxColumnEncAsociadoATextoAsignados.DataPropertyName = "AsociadoATexto"
        Me.uxColumnEncAsociadoATextoAsignados.HeaderText = "Asociado a"
        Me.uxColumnEncAsociadoATextoAsignados.Name = "uxColumnEncAsociadoATextoAsignados"
        '
        'uxColumnEncIdEncuestaDisponibles
        '
        Me.uxColumnEncIdEncuestaDisponibles.DataPropertyName = "IdEncuesta"
        Me.uxColumnEncIdEncuestaDisponibles.HeaderText = "IdEncuesta"
        Me.uxColumnEncIdEncuestaDisponibles.Name = "uxColumnEncIdEncuestaDisponibles"
        Me.uxColumnEncIdEncuestaDisponibles.Visible = False
        '
        'uxColumnEncEncuestaDisponibles
        '
        Me.uxColumnEncEncuestaDisponibles.DataPropertyName = "Encuesta"
        Me.uxColumnEncEncuestaDisponibles.HeaderText = "Encuesta"
        Me.uxColumnEncEncuestaDisponibles.Name = "uxColumnEncEncuestaDisponibles"
        '
        'uxColumnEncAsociadoATextoDisponibles
        '
        Me.uxColumnEncAsociadoATextoDisponibles.DataPropertyName = "AsociadoATexto"
        Me.uxColumnEncAsociadoATextoDisponibles.HeaderText = "Asociado a"
        Me.uxColumnEncAsociadoATextoDisponibles.Name = "uxColumnEncAsociadoATextoDisponibles"
        '
        'uxColumnEncRealizadoPorTextoDisponibles
        '
        Me.uxColumnEncRealizadoPorTextoDisponibles.DataPropertyName = "RealizadoPorTexto"
        Me.uxColumnEncRealizadoPorTextoDisponibles.HeaderText = "Realizado por"
        Me.uxColumnEncRealizadoPorTextoDisponibles.Name = "uxColumnEncRealizadoPorTextoDisponibles"
        '
        'uxColumnIdAccionFormativaDocumentoDiplomasAsignados
        '
        Me.uxColumnIdAccionFormativaDocumentoDiplomasAsignados.DataPropertyName = "IdAccionFormativaDocumento"
        Me.uxColumnIdAccionFormativaDocumentoDiplomasAsignados.HeaderText = "IdAccionFormativaDocumento"
        Me.uxColumnIdAccionFormativaDocumentoDiplomasAsignados.Name = "uxColumnIdAccionFormativaDocumentoDiplomasAsignados"
        Me.uxColumnIdAccionFormativaDocumentoDiplomasAsignados.Visible = False
        '
        'uxColumnIdAccionFormativaDiplomasAsignados
        '
        Me.uxColumnIdAccionFormativaDiplomasAsignados.DataPropertyName = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativaDiplomasAsignados.HeaderText = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativaDiplomasAsignados.Name = "uxColumnIdAccionFormativaDiplomasAsignados"
        Me.uxColumnIdAccionFormativaDiplomasAsignados.Visible = False
        '
        'uxColumnIdDocumentoDiplomasAsignados
        '
        Me.uxColumnIdDocumentoDiplomasAsignados.DataPropertyName = "IdDocumento"
        Me.uxColumnIdDocumentoDiplomasAsignados.HeaderText = "IdDocumento"
        Me.uxColumnIdDocumentoDiplomasAsignados.Name = "uxColumnIdDocumentoDiplomasAsignados"
        Me.uxColumnIdDocumentoDiplomasAsignados.Visible = False
        '
        'uxColumnIdTipoDocumentoDiplomasAsignados
        '
        Me.uxColumnIdTipoDocumentoDiplomasAsignados.DataPropertyName = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoDiplomasAsignados.HeaderText = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoDiplomasAsignados.Name = "uxColumnIdTipoDocumentoDiplomasAsignados"
        Me.uxColumnIdTipoDocumentoDiplomasAsignados.Visible = False
        '
        'uxColumnTipoDocumentoDiplomasAsignados
        '
        Me.uxColumnTipoDocumentoDiplomasAsignados.DataPropertyName = "TipoDocumento"
        Me.uxColumnTipoDocumentoDiplomasAsignados.HeaderText = "Tipo diploma"
        Me.uxColumnTipoDocumentoDiplomasAsignados.Name = "uxColumnTipoDocumentoDiplomasAsignados"
        '
        'uxColumnDocumentoDiplomasAsignados
        '
        Me.uxColumnDocumentoDiplomasAsignados.DataPropertyName = "Documento"
        Me.uxColumnDocumentoDiplomasAsignados.HeaderText = "Diploma"
        Me.uxColumnDocumentoDiplomasAsignados.Name = "uxColumnDocumentoDiplomasAsignados"
        '
        'uxColumnIdTipoAmbitoDiplomasAsignados
        '
        Me.uxColumnIdTipoAmbitoDiplomasAsignados.DataPropertyName = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoDiplomasAsignados.HeaderText = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoDiplomasAsignados.Name = "uxColumnIdTipoAmbitoDiplomasAsignados"
        Me.uxColumnIdTipoAmbitoDiplomasAsignados.Visible = False
        '
        'uxColumnTipoAmbitoDiplomasAsignados
        '
        Me.uxColumnTipoAmbitoDiplomasAsignados.DataPropertyName = "TipoAmbito"
        Me.uxColumnTipoAmbitoDiplomasAsignados.HeaderText = "Tipo ámbito"
        Me.uxColumnTipoAmbitoDiplomasAsignados.Name = "uxColumnTipoAmbitoDiplomasAsignados"
        Me.uxColumnTipoAmbitoDiplomasAsignados.Visible = False
        '
        'uxColumnIdTipoExtensionDiplomasAsignados
        '
        Me.uxColumnIdTipoExtensionDiplomasAsignados.DataPropertyName = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionDiplomasAsignados.HeaderText = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionDiplomasAsignados.Name = "uxColumnIdTipoExtensionDiplomasAsignados"
        Me.uxColumnIdTipoExtensionDiplomasAsignados.Visible = False
        '
        'uxColumnTipoExtensionDiplomasAsignados
        '
        Me.uxColumnTipoExtensionDiplomasAsignados.DataPropertyName = "TipoExtension"
        Me.uxColumnTipoExtensionDiplomasAsignados.HeaderText = "Tipo extensión"
        Me.uxColumnTipoExtensionDiplomasAsignados.Name = "uxColumnTipoExtensionDiplomasAsignados"
        Me.uxColumnTipoExtensionDiplomasAsignados.Visible = False
        '
        'uxColumnIdTipoDatosDiplomasAsignados
        '
        Me.uxColumnIdTipoDatosDiplomasAsignados.DataPropertyName = "IdTipoDatos"
        Me.uxColumnIdTipoDatosDiplomasAsignados.HeaderText = "IdTipoDatos"
        Me.uxColumnIdTipoDatosDiplomasAsignados.Name = "uxColumnIdTipoDatosDiplomasAsignados"
        Me.uxColumnIdTipoDatosDiplomasAsignados.Visible = False
        '
        'uxColumnTipoDatosDiplomasAsignados
        '
        Me.uxColumnTipoDatosDiplomasAsignados.DataPropertyName = "TipoDatos"
        Me.uxColumnTipoDatosDiplomasAsignados.HeaderText = "Tipo datos"
        Me.uxColumnTipoDatosDiplomasAsignados.Name = "uxColumnTipoDatosDiplomasAsignados"
        '
        'uxColumnIdDocumentoDiplomasDisponibles
        '
        Me.uxColumnIdDocumentoDiplomasDisponibles.DataPropertyName = "IdDocumento"
        Me.uxColumnIdDocumentoDiplomasDisponibles.HeaderText = "IdDocumento"
        Me.uxColumnIdDocumentoDiplomasDisponibles.Name = "uxColumnIdDocumentoDiplomasDisponibles"
        Me.uxColumnIdDocumentoDiplomasDisponibles.Visible = False
        '
        'uxColumnIdTipoDocumentoDiplomasDisponibles
        '
        Me.uxColumnIdTipoDocumentoDiplomasDisponibles.DataPropertyName = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoDiplomasDisponibles.HeaderText = "IdTipoDocumento"
        Me.uxColumnIdTipoDocumentoDiplomasDisponibles.Name = "uxColumnIdTipoDocumentoDiplomasDisponibles"
        Me.uxColumnIdTipoDocumentoDiplomasDisponibles.Visible = False
        '
        'uxColumnTipoDocumentoDiplomasDisponibles
        '
        Me.uxColumnTipoDocumentoDiplomasDisponibles.DataPropertyName = "TipoDocumento"
        Me.uxColumnTipoDocumentoDiplomasDisponibles.HeaderText = "Tipo diploma"
        Me.uxColumnTipoDocumentoDiplomasDisponibles.Name = "uxColumnTipoDocumentoDiplomasDisponibles"
        '
        'uxColumnDocumentoDiplomasDisponibles
        '
        Me.uxColumnDocumentoDiplomasDisponibles.DataPropertyName = "Documento"
        Me.uxColumnDocumentoDiplomasDisponibles.HeaderText = "Diploma"
        Me.uxColumnDocumentoDiplomasDisponibles.Name = "uxColumnDocumentoDiplomasDisponibles"
        '
        'uxColumnIdTipoAmbitoDiplomasDisponibles
        '
        Me.uxColumnIdTipoAmbitoDiplomasDisponibles.DataPropertyName = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoDiplomasDisponibles.HeaderText = "IdTipoAmbito"
        Me.uxColumnIdTipoAmbitoDiplomasDisponibles.Name = "uxColumnIdTipoAmbitoDiplomasDisponibles"
        Me.uxColumnIdTipoAmbitoDiplomasDisponibles.Visible = False
        '
        'uxColumnTipoAmbitoDiplomasDisponibles
        '
        Me.uxColumnTipoAmbitoDiplomasDisponibles.DataPropertyName = "TipoAmbito"
        Me.uxColumnTipoAmbitoDiplomasDisponibles.HeaderText = "Tipo ámbito"
        Me.uxColumnTipoAmbitoDiplomasDisponibles.Name = "uxColumnTipoAmbitoDiplomasDisponibles"
        Me.uxColumnTipoAmbitoDiplomasDisponibles.Visible = False
        '
        'uxColumnIdTipoExtensionDiplomasDisponibles
        '
        Me.uxColumnIdTipoExtensionDiplomasDisponibles.DataPropertyName = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionDiplomasDisponibles.HeaderText = "IdTipoExtension"
        Me.uxColumnIdTipoExtensionDiplomasDisponibles.Name = "uxColumnIdTipoExtensionDiplomasDisponibles"
        Me.uxColumnIdTipoExtensionDiplomasDisponibles.Visible = False
        '
        'uxColumnTipoExtensionDiplomasDisponibles
        '
        Me.uxColumnTipoExtensionDiplomasDisponibles.DataPropertyName = "TipoExtension"
        Me.uxColumnTipoExtensionDiplomasDisponibles.HeaderText = "TipoExtension"
        Me.uxColumnTipoExtensionDiplomasDisponibles.Name = "uxColumnTipoExtensionDiplomasDisponibles"
        Me.uxColumnTipoExtensionDiplomasDisponibles.Visible = False
        '
        'uxColumnIdTipoDatosDiplomasDisponibles
        '
        Me.uxColumnIdTipoDatosDiplomasDisponibles.DataPropertyName = "IdTipoDatos"
        Me.uxColumnIdTipoDatosDiplomasDisponibles.HeaderText = "IdTipoDatos"
        Me.uxColumnIdTipoDatosDiplomasDisponibles.Name = "uxColumnIdTipoDatosDiplomasDisponibles"
        Me.uxColumnIdTipoDatosDiplomasDisponibles.Visible = False
        '
        'uxColumnTipoDatosDiplomasDisponibles
        '
        Me.uxColumnTipoDatosDiplomasDisponibles.DataPropertyName = "TipoDatos"
        Me.uxColumnTipoDatosDiplomasDisponibles.HeaderText = "Tipo datos"
        Me.uxColumnTipoDatosDiplomasDisponibles.Name = "uxColumnTipoDatosDiplomasDisponibles"
        '
        'uxgrpDiplomas
        '
        Me.uxgrpDiplomas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrpDiplomas.Controls.Add(Me.uxfltTipoDiploma)
        Me.uxgrpDiplomas.Controls.Add(Me.uxfltNombreDiploma)
        Me.uxgrpDiplomas.Controls.Add(Me.uxbtnBuscarDiplomas)
        Me.uxgrpDiplomas.Location = New System.Drawing.Point(3, 3)
        Me.uxgrpDiplomas.Name = "uxgrpDiplomas"
        Me.uxgrpDiplomas.Size = New System.Drawing.Size(996, 144)
        Me.uxgrpDiplomas.TabIndex = 5
        Me.uxgrpDiplomas.TabStop = False
        Me.uxgrpDiplomas.Text = "Busqueda documentos"
        '
        'uxfltTipoDiploma
        '
        Me.uxfltTipoDiploma.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfltTipoDiploma.AutoCargarDatos = True
        Me.uxfltTipoDiploma.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoDiploma.CheckBox.AutoSize = True
        Me.uxfltTipoDiploma.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoDiploma.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltTipoDiploma.CheckBox.Name = "uxchkFiltro"
        Me.uxfltTipoDiploma.CheckBox.Size = New System.Drawing.Size(85, 17)
        Me.uxfltTipoDiploma.CheckBox.TabIndex = 0
        Me.uxfltTipoDiploma.CheckBox.Text = "Tipo diploma"
        Me.uxfltTipoDiploma.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltTipoDiploma.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltTipoDiploma.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltTipoDiploma.Location = New System.Drawing.Point(542, 17)
        Me.uxfltTipoDiploma.MargenPanelControles = 0
        Me.uxfltTipoDiploma.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltTipoDiploma.MiembroMostrar = "Nombre"
        Me.uxfltTipoDiploma.MiembroValor = "IdTipo"
        Me.uxfltTipoDiploma.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltTipoDiploma.Name = "uxfltTipoDiploma"
        Me.uxfltTipoDiploma.NombreParametro = "@IdTipo"
        Me.uxfltTipoDiploma.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.[Int], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoDefinicion", System.Data.DataRowVersion.Current, "42"))
        Me.uxfltTipoDiploma.ProcSelect = "up_fe_Tipos_Select"
        Me.uxfltTipoDiploma.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxfltTipoDiploma.Size = New System.Drawing.Size(370, 117)
        Me.uxfltTipoDiploma.TabIndex = 6
        '
        'uxfltNombreDiploma
        '
        Me.uxfltNombreDiploma.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNombreDiploma.CharacterCasing = System.Windows.Forms.CharacterCasing.[Normal]
        Me.uxfltNombreDiploma.CheckBox.AutoSize = True
        Me.uxfltNombreDiploma.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNombreDiploma.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltNombreDiploma.CheckBox.Name = "uxchkFiltro"
        Me.uxfltNombreDiploma.CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.uxfltNombreDiploma.CheckBox.TabIndex = 0
        Me.uxfltNombreDiploma.CheckBox.Text = "Nombre"
        Me.uxfltNombreDiploma.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltNombreDiploma.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltNombreDiploma.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltNombreDiploma.Location = New System.Drawing.Point(8, 17)
        Me.uxfltNombreDiploma.MargenPanelControles = -20
        Me.uxfltNombreDiploma.Margin = New System.Windows.Forms.Padding(0)
    End Sub
End Class
