Partial Class AplicacionesWebModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim EstadoCmbGestionBonificacionEspecifica1 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim EstadoCmbGestionBonificacionEspecifica2 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ToolTip1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim ToolTip2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim ToolTip3 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim ToolTip4 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim ToolTip5 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxbtnAñadirAccion = New System.Windows.Forms.Button()
        Me.uxbtnModificarAccion = New System.Windows.Forms.Button()
        Me.uxbtnEliminarAccion = New System.Windows.Forms.Button()
        Me.uxgbxDatosAcciones = New System.Windows.Forms.GroupBox()
        Me.uxgbxFechasInicio = New System.Windows.Forms.GroupBox()
        Me.uxpckFechaInicio = New Recursos.LabelDate()
        Me.uxbtnEliminarFechaInicio = New System.Windows.Forms.Button()
        Me.uxbtnAñadirFechaInicio = New System.Windows.Forms.Button()
        Me.uxgrdFechasInicio = New System.Windows.Forms.DataGridView()
        Me.uxColumnFIIdAplicacionWebAccionFormativaFechaInicio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFIIdAplicacionWebAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFIIdAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFIFechaInicio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxgbxGestionBonificacionAcciones = New System.Windows.Forms.GroupBox()
        Me.uxcmbGestionBonificacionEspecifica = New Recursos.LabelCombo()
        Me.uxnudImporteIncrementoGestionBonificacionAccion = New Recursos.LabelNumeric()
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion = New Recursos.LabelCombo()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.uxtxtUrlPlataformaPorAccion = New Recursos.LabelText()
        Me.uxfndAccionFormativa = New Recursos.LabelBuscar()
        Me.uxnudPrecioOferta = New Recursos.LabelNumeric()
        Me.uxnudPrecio = New Recursos.LabelNumeric()
        Me.uxcmbOferta = New Recursos.LabelCombo()
        Me.uxcmbRecomendada = New Recursos.LabelCombo()
        Me.uxcmbActiva = New Recursos.LabelCombo()
        Me.uxgrdAccionesFormativas = New System.Windows.Forms.DataGridView()
        Me.uxColumnIdAplicacionWebAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreLargoAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnAccionConPlanFormativo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnConvocatoria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoPlanFormativo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnModalidadAccionFormativa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnActivo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnActivoTexto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnRecomendado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnRecomendadoTexto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnOferta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnOfertaTexto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPrecio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPrecioOferta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnGestionBonificacionEspecifica = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnGestionBonificacionEspecificaTexto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnImporteIncrementoGestionBonificacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdTipoIncrementoGestionBonificacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoIncrementoGestionBonificacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnUrlPlataforma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechasInicio = New System.Windows.Forms.DataGridViewImageColumn()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxgbxDatosAplicacionWeb = New System.Windows.Forms.GroupBox()
        Me.uxtxtEmailContacto = New Recursos.LabelText()
        Me.uxfndIdEntidadImpartidora = New Recursos.LabelBuscar()
        Me.uxtxtTelefonoContacto = New Recursos.LabelText()
        Me.uxfndIdEntidadColaboradora = New Recursos.LabelBuscar()
        Me.uxfndIdAgrupacion = New Recursos.LabelBuscar()
        Me.uxtxtUrlPlataforma = New Recursos.LabelText()
        Me.uxtxtNombre = New Recursos.LabelText()
        Me.uxtxtUrl = New Recursos.LabelText()
        Me.uxgbxLogo = New System.Windows.Forms.GroupBox()
        Me.uxbtnQuitarLogo = New System.Windows.Forms.Button()
        Me.uxbtnBuscarLogo = New System.Windows.Forms.Button()
        Me.uxPictureBoxLogo = New Recursos.PictureBoxI()
        Me.uxgbxGestionBonificacion = New System.Windows.Forms.GroupBox()
        Me.uxnudImporteIncrementoGestionBonificacion = New Recursos.LabelNumeric()
        Me.uxcmbIdTipoIncrementoGestionBonificacion = New Recursos.LabelCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbxDatosAcciones.SuspendLayout()
        Me.uxgbxFechasInicio.SuspendLayout()
        CType(Me.uxgrdFechasInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbxGestionBonificacionAcciones.SuspendLayout()
        CType(Me.uxgrdAccionesFormativas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbxDatosAplicacionWeb.SuspendLayout()
        Me.uxgbxLogo.SuspendLayout()
        CType(Me.uxPictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbxGestionBonificacion.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(885, 676)
        Me.uxbtnGuardar.Name = "uxbtnGuardar"
        Me.uxbtnGuardar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnGuardar.TabIndex = 3
        Me.uxbtnGuardar.Tag = "Guardar"
        Me.uxbtnGuardar.Text = "Guardar"
        Me.uxbtnGuardar.UseVisualStyleBackColor = True
        '
        'uxbtnSalir
        '
        Me.uxbtnSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxbtnSalir.Location = New System.Drawing.Point(951, 676)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 4
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxbtnAñadirAccion
        '
        Me.uxbtnAñadirAccion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxErrorProvider.SetIconAlignment(Me.uxbtnAñadirAccion, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.uxbtnAñadirAccion.Location = New System.Drawing.Point(740, 62)
        Me.uxbtnAñadirAccion.Name = "uxbtnAñadirAccion"
        Me.uxbtnAñadirAccion.Size = New System.Drawing.Size(82, 24)
        Me.uxbtnAñadirAccion.TabIndex = 7
        Me.uxbtnAñadirAccion.Tag = "Nuevo16"
        Me.uxbtnAñadirAccion.Text = "Añadir"
        Me.uxbtnAñadirAccion.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.uxbtnAñadirAccion.UseVisualStyleBackColor = True
        '
        'uxbtnModificarAccion
        '
        Me.uxbtnModificarAccion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnModificarAccion.Location = New System.Drawing.Point(828, 62)
        Me.uxbtnModificarAccion.Name = "uxbtnModificarAccion"
        Me.uxbtnModificarAccion.Size = New System.Drawing.Size(82, 24)
        Me.uxbtnModificarAccion.TabIndex = 8
        Me.uxbtnModificarAccion.Tag = "Modificar16"
        Me.uxbtnModificarAccion.Text = "Modificar"
        Me.uxbtnModificarAccion.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.uxbtnModificarAccion.UseVisualStyleBackColor = True
        '
        'uxbtnEliminarAccion
        '
        Me.uxbtnEliminarAccion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnEliminarAccion.Location = New System.Drawing.Point(916, 62)
        Me.uxbtnEliminarAccion.Name = "uxbtnEliminarAccion"
        Me.uxbtnEliminarAccion.Size = New System.Drawing.Size(82, 24)
        Me.uxbtnEliminarAccion.TabIndex = 9
        Me.uxbtnEliminarAccion.Tag = "CheckNo16"
        Me.uxbtnEliminarAccion.Text = "Eliminar"
        Me.uxbtnEliminarAccion.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.uxbtnEliminarAccion.UseVisualStyleBackColor = True
        '
        'uxgbxDatosAcciones
        '
        Me.uxgbxDatosAcciones.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxDatosAcciones.Controls.Add(Me.uxgbxFechasInicio)
        Me.uxgbxDatosAcciones.Controls.Add(Me.uxgbxGestionBonificacionAcciones)
        Me.uxgbxDatosAcciones.Controls.Add(Me.uxtxtUrlPlataformaPorAccion)
        Me.uxgbxDatosAcciones.Controls.Add(Me.uxfndAccionFormativa)
        Me.uxgbxDatosAcciones.Controls.Add(Me.uxbtnEliminarAccion)
        Me.uxgbxDatosAcciones.Controls.Add(Me.uxbtnModificarAccion)
        Me.uxgbxDatosAcciones.Controls.Add(Me.uxbtnAñadirAccion)
        Me.uxgbxDatosAcciones.Controls.Add(Me.uxnudPrecioOferta)
        Me.uxgbxDatosAcciones.Controls.Add(Me.uxnudPrecio)
        Me.uxgbxDatosAcciones.Controls.Add(Me.uxcmbOferta)
        Me.uxgbxDatosAcciones.Controls.Add(Me.uxcmbRecomendada)
        Me.uxgbxDatosAcciones.Controls.Add(Me.uxcmbActiva)
        Me.uxgbxDatosAcciones.Controls.Add(Me.uxgrdAccionesFormativas)
        Me.uxgbxDatosAcciones.Location = New System.Drawing.Point(6, 177)
        Me.uxgbxDatosAcciones.Name = "uxgbxDatosAcciones"
        Me.uxgbxDatosAcciones.Size = New System.Drawing.Size(1005, 493)
        Me.uxgbxDatosAcciones.TabIndex = 2
        Me.uxgbxDatosAcciones.TabStop = False
        Me.uxgbxDatosAcciones.Text = "Acciones asignadas"
        '
        'uxgbxFechasInicio
        '
        Me.uxgbxFechasInicio.Controls.Add(Me.uxpckFechaInicio)
        Me.uxgbxFechasInicio.Controls.Add(Me.uxbtnEliminarFechaInicio)
        Me.uxgbxFechasInicio.Controls.Add(Me.uxbtnAñadirFechaInicio)
        Me.uxgbxFechasInicio.Controls.Add(Me.uxgrdFechasInicio)
        Me.uxgbxFechasInicio.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxgbxFechasInicio.Location = New System.Drawing.Point(215, 161)
        Me.uxgbxFechasInicio.Name = "uxgbxFechasInicio"
        Me.uxgbxFechasInicio.Size = New System.Drawing.Size(274, 197)
        Me.uxgbxFechasInicio.TabIndex = 13
        Me.uxgbxFechasInicio.TabStop = False
        Me.uxgbxFechasInicio.Text = "Fechas de inicio"
        Me.uxgbxFechasInicio.Visible = False
        '
        'uxpckFechaInicio
        '
        Me.uxpckFechaInicio.AutoCubrir = False
        Me.uxpckFechaInicio.AutoGuardar = False
        Me.uxpckFechaInicio.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaInicio.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFechaInicio.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.InicioMes
        Me.uxpckFechaInicio.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxpckFechaInicio.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxpckFechaInicio.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxpckFechaInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaInicio.Label.AutoSize = True
        Me.uxpckFechaInicio.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaInicio.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxpckFechaInicio.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckFechaInicio.Label.Name = "uxlblEtiqueta"
        Me.uxpckFechaInicio.Label.Size = New System.Drawing.Size(77, 13)
        Me.uxpckFechaInicio.Label.TabIndex = 0
        Me.uxpckFechaInicio.Label.Text = "Fecha de inicio"
        Me.uxpckFechaInicio.Location = New System.Drawing.Point(15, 17)
        Me.uxpckFechaInicio.MargenPanelControles = -20
        Me.uxpckFechaInicio.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckFechaInicio.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckFechaInicio.Name = "uxpckFechaInicio"
        Me.uxpckFechaInicio.NombreCampo = Nothing
        Me.uxpckFechaInicio.NombreParametro = Nothing
        Me.uxpckFechaInicio.ShowCheckBox = False
        Me.uxpckFechaInicio.Size = New System.Drawing.Size(184, 24)
        Me.uxpckFechaInicio.TabIndex = 15
        '
        'uxbtnEliminarFechaInicio
        '
        Me.uxbtnEliminarFechaInicio.Location = New System.Drawing.Point(235, 17)
        Me.uxbtnEliminarFechaInicio.Name = "uxbtnEliminarFechaInicio"
        Me.uxbtnEliminarFechaInicio.Size = New System.Drawing.Size(26, 24)
        Me.uxbtnEliminarFechaInicio.TabIndex = 14
        Me.uxbtnEliminarFechaInicio.Tag = "CheckNo16"
        Me.uxbtnEliminarFechaInicio.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.uxbtnEliminarFechaInicio.UseVisualStyleBackColor = True
        '
        'uxbtnAñadirFechaInicio
        '
        Me.uxErrorProvider.SetIconAlignment(Me.uxbtnAñadirFechaInicio, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.uxbtnAñadirFechaInicio.Location = New System.Drawing.Point(203, 17)
        Me.uxbtnAñadirFechaInicio.Name = "uxbtnAñadirFechaInicio"
        Me.uxbtnAñadirFechaInicio.Size = New System.Drawing.Size(26, 24)
        Me.uxbtnAñadirFechaInicio.TabIndex = 13
        Me.uxbtnAñadirFechaInicio.Tag = "Nuevo16"
        Me.uxbtnAñadirFechaInicio.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.uxbtnAñadirFechaInicio.UseVisualStyleBackColor = True
        '
        'uxgrdFechasInicio
        '
        Me.uxgrdFechasInicio.AllowUserToAddRows = False
        Me.uxgrdFechasInicio.AllowUserToDeleteRows = False
        Me.uxgrdFechasInicio.AllowUserToResizeRows = False
        Me.uxgrdFechasInicio.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdFechasInicio.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdFechasInicio.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnFIIdAplicacionWebAccionFormativaFechaInicio, Me.uxColumnFIIdAplicacionWebAccionFormativa, Me.uxColumnFIIdAccionFormativa, Me.uxColumnFIFechaInicio})
        Me.uxgrdFechasInicio.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.uxgrdFechasInicio.Location = New System.Drawing.Point(15, 48)
        Me.uxgrdFechasInicio.MultiSelect = False
        Me.uxgrdFechasInicio.Name = "uxgrdFechasInicio"
        Me.uxgrdFechasInicio.RowHeadersWidth = 21
        Me.uxgrdFechasInicio.Size = New System.Drawing.Size(245, 135)
        Me.uxgrdFechasInicio.TabIndex = 12
        '
        'uxColumnFIIdAplicacionWebAccionFormativaFechaInicio
        '
        Me.uxColumnFIIdAplicacionWebAccionFormativaFechaInicio.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFIIdAplicacionWebAccionFormativaFechaInicio.DataPropertyName = "IdAplicacionWebAccionFormativaFechaInicio"
        Me.uxColumnFIIdAplicacionWebAccionFormativaFechaInicio.HeaderText = "IdAplicacionWebAccionFormativaFechaInicio"
        Me.uxColumnFIIdAplicacionWebAccionFormativaFechaInicio.Name = "uxColumnFIIdAplicacionWebAccionFormativaFechaInicio"
        Me.uxColumnFIIdAplicacionWebAccionFormativaFechaInicio.ReadOnly = True
        Me.uxColumnFIIdAplicacionWebAccionFormativaFechaInicio.Visible = False
        Me.uxColumnFIIdAplicacionWebAccionFormativaFechaInicio.Width = 120
        '
        'uxColumnFIIdAplicacionWebAccionFormativa
        '
        Me.uxColumnFIIdAplicacionWebAccionFormativa.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFIIdAplicacionWebAccionFormativa.DataPropertyName = "IdAplicacionWebAccionFormativa"
        Me.uxColumnFIIdAplicacionWebAccionFormativa.HeaderText = "IdAplicacionWebAccionFormativa"
        Me.uxColumnFIIdAplicacionWebAccionFormativa.Name = "uxColumnFIIdAplicacionWebAccionFormativa"
        Me.uxColumnFIIdAplicacionWebAccionFormativa.ReadOnly = True
        Me.uxColumnFIIdAplicacionWebAccionFormativa.Visible = False
        Me.uxColumnFIIdAplicacionWebAccionFormativa.Width = 120
        '
        'uxColumnFIIdAccionFormativa
        '
        Me.uxColumnFIIdAccionFormativa.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFIIdAccionFormativa.DataPropertyName = "IdAccionFormativa"
        Me.uxColumnFIIdAccionFormativa.HeaderText = "IdAccionFormativa"
        Me.uxColumnFIIdAccionFormativa.Name = "uxColumnFIIdAccionFormativa"
        Me.uxColumnFIIdAccionFormativa.ReadOnly = True
        Me.uxColumnFIIdAccionFormativa.Visible = False
        Me.uxColumnFIIdAccionFormativa.Width = 120
        '
        'uxColumnFIFechaInicio
        '
        Me.uxColumnFIFechaInicio.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFIFechaInicio.DataPropertyName = "FechaInicio"
        Me.uxColumnFIFechaInicio.HeaderText = "Fecha de Inicio"
        Me.uxColumnFIFechaInicio.Name = "uxColumnFIFechaInicio"
        Me.uxColumnFIFechaInicio.ReadOnly = True
        Me.uxColumnFIFechaInicio.Width = 120
        '
        'uxgbxGestionBonificacionAcciones
        '
        Me.uxgbxGestionBonificacionAcciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxGestionBonificacionAcciones.Controls.Add(Me.uxcmbGestionBonificacionEspecifica)
        Me.uxgbxGestionBonificacionAcciones.Controls.Add(Me.uxnudImporteIncrementoGestionBonificacionAccion)
        Me.uxgbxGestionBonificacionAcciones.Controls.Add(Me.uxcmbIdTipoIncrementoGestionBonificacionAccion)
        Me.uxgbxGestionBonificacionAcciones.Controls.Add(Me.Label2)
        Me.uxgbxGestionBonificacionAcciones.Location = New System.Drawing.Point(6, 43)
        Me.uxgbxGestionBonificacionAcciones.Name = "uxgbxGestionBonificacionAcciones"
        Me.uxgbxGestionBonificacionAcciones.Size = New System.Drawing.Size(547, 40)
        Me.uxgbxGestionBonificacionAcciones.TabIndex = 11
        Me.uxgbxGestionBonificacionAcciones.TabStop = False
        Me.uxgbxGestionBonificacionAcciones.Text = "Gestión de la bonificación"
        '
        'uxcmbGestionBonificacionEspecifica
        '
        Me.uxcmbGestionBonificacionEspecifica.AutoCubrir = False
        Me.uxcmbGestionBonificacionEspecifica.AutoGuardar = False
        Me.uxcmbGestionBonificacionEspecifica.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbGestionBonificacionEspecifica.ColorFoco = System.Drawing.Color.LightCyan
        EstadoCmbGestionBonificacionEspecifica1.Nombre = "General"
        EstadoCmbGestionBonificacionEspecifica1.Valor = 0
        EstadoCmbGestionBonificacionEspecifica2.Nombre = "Específica"
        EstadoCmbGestionBonificacionEspecifica2.Valor = 1
        Me.uxcmbGestionBonificacionEspecifica.CustomTable.Add(EstadoCmbGestionBonificacionEspecifica1)
        Me.uxcmbGestionBonificacionEspecifica.CustomTable.Add(EstadoCmbGestionBonificacionEspecifica2)
        Me.uxcmbGestionBonificacionEspecifica.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbGestionBonificacionEspecifica.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxcmbGestionBonificacionEspecifica.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxcmbGestionBonificacionEspecifica.FormularioLink = Nothing
        Me.uxcmbGestionBonificacionEspecifica.Label.AutoSize = True
        Me.uxcmbGestionBonificacionEspecifica.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbGestionBonificacionEspecifica.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbGestionBonificacionEspecifica.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbGestionBonificacionEspecifica.Label.Name = "uxlblEtiqueta"
        Me.uxcmbGestionBonificacionEspecifica.Label.Size = New System.Drawing.Size(0, 13)
        Me.uxcmbGestionBonificacionEspecifica.Label.TabIndex = 0
        Me.uxcmbGestionBonificacionEspecifica.Location = New System.Drawing.Point(6, 13)
        Me.uxcmbGestionBonificacionEspecifica.MargenPanelControles = -110
        Me.uxcmbGestionBonificacionEspecifica.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbGestionBonificacionEspecifica.MiembroMostrar = Nothing
        Me.uxcmbGestionBonificacionEspecifica.MiembroValor = "up_gf_TiposCerrados_Select"
        Me.uxcmbGestionBonificacionEspecifica.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbGestionBonificacionEspecifica.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.POR_CLAVE_PRIMARIA
        Me.uxcmbGestionBonificacionEspecifica.Name = "uxcmbGestionBonificacionEspecifica"
        Me.uxcmbGestionBonificacionEspecifica.NombreCampo = Nothing
        Me.uxcmbGestionBonificacionEspecifica.NombreParametro = Nothing
        Me.uxcmbGestionBonificacionEspecifica.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "76"))
        Me.uxcmbGestionBonificacionEspecifica.ProcSelect = Nothing
        Me.uxcmbGestionBonificacionEspecifica.Size = New System.Drawing.Size(156, 24)
        Me.uxcmbGestionBonificacionEspecifica.TabIndex = 14
        Me.uxcmbGestionBonificacionEspecifica.UsarCustomTable = True
        '
        'uxnudImporteIncrementoGestionBonificacionAccion
        '
        Me.uxnudImporteIncrementoGestionBonificacionAccion.AutoCubrir = False
        Me.uxnudImporteIncrementoGestionBonificacionAccion.AutoGuardar = False
        Me.uxnudImporteIncrementoGestionBonificacionAccion.BackColor = System.Drawing.Color.Transparent
        Me.uxnudImporteIncrementoGestionBonificacionAccion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnudImporteIncrementoGestionBonificacionAccion.DecimalPlaces = 2
        Me.uxnudImporteIncrementoGestionBonificacionAccion.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxnudImporteIncrementoGestionBonificacionAccion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxnudImporteIncrementoGestionBonificacionAccion.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxnudImporteIncrementoGestionBonificacionAccion.Label.AutoSize = True
        Me.uxnudImporteIncrementoGestionBonificacionAccion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnudImporteIncrementoGestionBonificacionAccion.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxnudImporteIncrementoGestionBonificacionAccion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnudImporteIncrementoGestionBonificacionAccion.Label.Name = "uxlblEtiqueta"
        Me.uxnudImporteIncrementoGestionBonificacionAccion.Label.Size = New System.Drawing.Size(62, 13)
        Me.uxnudImporteIncrementoGestionBonificacionAccion.Label.TabIndex = 0
        Me.uxnudImporteIncrementoGestionBonificacionAccion.Label.Text = "Incremento"
        Me.uxnudImporteIncrementoGestionBonificacionAccion.Location = New System.Drawing.Point(166, 12)
        Me.uxnudImporteIncrementoGestionBonificacionAccion.MargenPanelControles = -40
        Me.uxnudImporteIncrementoGestionBonificacionAccion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnudImporteIncrementoGestionBonificacionAccion.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.uxnudImporteIncrementoGestionBonificacionAccion.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnudImporteIncrementoGestionBonificacionAccion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnudImporteIncrementoGestionBonificacionAccion.Name = "uxnudImporteIncrementoGestionBonificacionAccion"
        Me.uxnudImporteIncrementoGestionBonificacionAccion.NombreCampo = Nothing
        Me.uxnudImporteIncrementoGestionBonificacionAccion.NombreParametro = Nothing
        Me.uxnudImporteIncrementoGestionBonificacionAccion.Size = New System.Drawing.Size(172, 24)
        Me.uxnudImporteIncrementoGestionBonificacionAccion.TabIndex = 13
        Me.uxnudImporteIncrementoGestionBonificacionAccion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnudImporteIncrementoGestionBonificacionAccion.ThousandsSeparator = False
        Me.uxnudImporteIncrementoGestionBonificacionAccion.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxcmbIdTipoIncrementoGestionBonificacionAccion
        '
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.AutoCargarDatos = True
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.AutoCubrir = False
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.AutoGuardar = False
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.FormularioLink = Nothing
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.Label.AutoSize = True
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.Label.Name = "uxlblEtiqueta"
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.Label.Size = New System.Drawing.Size(0, 13)
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.Label.TabIndex = 0
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.Location = New System.Drawing.Point(362, 12)
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.MargenPanelControles = -110
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.MiembroMostrar = "Nombre"
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.MiembroValor = "IdTipo"
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.POR_CLAVE_PRIMARIA
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.Name = "uxcmbIdTipoIncrementoGestionBonificacionAccion"
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.NombreCampo = Nothing
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.NombreParametro = Nothing
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "106"))
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.ProcSelect = "up_gf_TiposCerrados_Select"
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.Size = New System.Drawing.Size(168, 24)
        Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(344, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "€"
        '
        'uxtxtUrlPlataformaPorAccion
        '
        Me.uxtxtUrlPlataformaPorAccion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtUrlPlataformaPorAccion.AutoCubrir = False
        Me.uxtxtUrlPlataformaPorAccion.AutoGuardar = False
        Me.uxtxtUrlPlataformaPorAccion.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtUrlPlataformaPorAccion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtUrlPlataformaPorAccion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtUrlPlataformaPorAccion.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxtxtUrlPlataformaPorAccion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxtxtUrlPlataformaPorAccion.Formato = Nothing
        Me.uxtxtUrlPlataformaPorAccion.Label.AutoSize = True
        Me.uxtxtUrlPlataformaPorAccion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtUrlPlataformaPorAccion.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxtxtUrlPlataformaPorAccion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtUrlPlataformaPorAccion.Label.Name = "uxlblEtiqueta"
        Me.uxtxtUrlPlataformaPorAccion.Label.Size = New System.Drawing.Size(75, 13)
        Me.uxtxtUrlPlataformaPorAccion.Label.TabIndex = 0
        Me.uxtxtUrlPlataformaPorAccion.Label.Text = "Url plataforma"
        Me.uxtxtUrlPlataformaPorAccion.Location = New System.Drawing.Point(556, 55)
        Me.uxtxtUrlPlataformaPorAccion.MargenPanelControles = -21
        Me.uxtxtUrlPlataformaPorAccion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtUrlPlataformaPorAccion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtUrlPlataformaPorAccion.Name = "uxtxtUrlPlataformaPorAccion"
        Me.uxtxtUrlPlataformaPorAccion.NombreCampo = "UrlPlataforma"
        Me.uxtxtUrlPlataformaPorAccion.NombreParametro = "@UrlPlataforma"
        Me.uxtxtUrlPlataformaPorAccion.Size = New System.Drawing.Size(171, 24)
        Me.uxtxtUrlPlataformaPorAccion.TabIndex = 6
        Me.uxtxtUrlPlataformaPorAccion.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtUrlPlataformaPorAccion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.TextoLibre
        Me.uxtxtUrlPlataformaPorAccion.Visible = False
        '
        'uxfndAccionFormativa
        '
        Me.uxfndAccionFormativa.AnchoListBox = 0
        Me.uxfndAccionFormativa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndAccionFormativa.AutoCubrir = False
        Me.uxfndAccionFormativa.AutoGuardar = False
        Me.uxfndAccionFormativa.BackColor = System.Drawing.Color.Transparent
        Me.uxfndAccionFormativa.Buscador = True
        Me.uxfndAccionFormativa.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.SOLO_CLAVE
        Me.uxfndAccionFormativa.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndAccionFormativa.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndAccionFormativa.ControlEnlazado = Nothing
        Me.uxfndAccionFormativa.DataTable = Nothing
        Me.uxfndAccionFormativa.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxfndAccionFormativa.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxfndAccionFormativa.Habilitado = True
        Me.uxfndAccionFormativa.IgnorarAcentos = True
        Me.uxfndAccionFormativa.Label.AutoSize = True
        Me.uxfndAccionFormativa.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndAccionFormativa.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxfndAccionFormativa.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndAccionFormativa.Label.Name = "uxlblEtiqueta"
        Me.uxfndAccionFormativa.Label.Size = New System.Drawing.Size(87, 13)
        Me.uxfndAccionFormativa.Label.TabIndex = 0
        Me.uxfndAccionFormativa.Label.Text = "Acción formativa"
        Me.uxfndAccionFormativa.Location = New System.Drawing.Point(11, 19)
        Me.uxfndAccionFormativa.MargenPanelControles = -20
        Me.uxfndAccionFormativa.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndAccionFormativa.MiembroFiltrar = Nothing
        Me.uxfndAccionFormativa.MiembroMostrar = "NombreLargo"
        Me.uxfndAccionFormativa.MiembroValor = "IdAccionFormativa"
        Me.uxfndAccionFormativa.MiembroValorSecundario = Nothing
        Me.uxfndAccionFormativa.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndAccionFormativa.Name = "uxfndAccionFormativa"
        Me.uxfndAccionFormativa.NombreCampo = "IdAccionFormativa"
        Me.uxfndAccionFormativa.NombreCampoMostrar = "NombreLargo"
        Me.uxfndAccionFormativa.NombreParametro = "@IdAccionFormativa"
        Me.uxfndAccionFormativa.NombreParametroFiltrado = "@NombreLargo"
        Me.uxfndAccionFormativa.ProcSelect = "up_gf_AccionesFormativas_Select"
        Me.uxfndAccionFormativa.Size = New System.Drawing.Size(340, 24)
        Me.uxfndAccionFormativa.TabIndex = 0
        Me.uxfndAccionFormativa.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndAccionFormativa.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.TextoLibre
        '
        'uxnudPrecioOferta
        '
        Me.uxnudPrecioOferta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxnudPrecioOferta.AutoCubrir = False
        Me.uxnudPrecioOferta.AutoGuardar = False
        Me.uxnudPrecioOferta.BackColor = System.Drawing.Color.Transparent
        Me.uxnudPrecioOferta.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnudPrecioOferta.DecimalPlaces = 2
        Me.uxnudPrecioOferta.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxnudPrecioOferta.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxnudPrecioOferta.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxnudPrecioOferta.Label.AutoSize = True
        Me.uxnudPrecioOferta.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnudPrecioOferta.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxnudPrecioOferta.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnudPrecioOferta.Label.Name = "uxlblEtiqueta"
        Me.uxnudPrecioOferta.Label.Size = New System.Drawing.Size(69, 13)
        Me.uxnudPrecioOferta.Label.TabIndex = 0
        Me.uxnudPrecioOferta.Label.Text = "Precio oferta"
        Me.uxnudPrecioOferta.Location = New System.Drawing.Point(835, 19)
        Me.uxnudPrecioOferta.MargenPanelControles = -35
        Me.uxnudPrecioOferta.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnudPrecioOferta.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.uxnudPrecioOferta.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnudPrecioOferta.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnudPrecioOferta.Name = "uxnudPrecioOferta"
        Me.uxnudPrecioOferta.NombreCampo = Nothing
        Me.uxnudPrecioOferta.NombreParametro = Nothing
        Me.uxnudPrecioOferta.Size = New System.Drawing.Size(162, 24)
        Me.uxnudPrecioOferta.TabIndex = 5
        Me.uxnudPrecioOferta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnudPrecioOferta.ThousandsSeparator = False
        Me.uxnudPrecioOferta.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxnudPrecio
        '
        Me.uxnudPrecio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxnudPrecio.AutoCubrir = False
        Me.uxnudPrecio.AutoGuardar = False
        Me.uxnudPrecio.BackColor = System.Drawing.Color.Transparent
        Me.uxnudPrecio.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnudPrecio.DecimalPlaces = 2
        Me.uxnudPrecio.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxnudPrecio.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxnudPrecio.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxnudPrecio.Label.AutoSize = True
        Me.uxnudPrecio.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnudPrecio.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxnudPrecio.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnudPrecio.Label.Name = "uxlblEtiqueta"
        Me.uxnudPrecio.Label.Size = New System.Drawing.Size(36, 13)
        Me.uxnudPrecio.Label.TabIndex = 0
        Me.uxnudPrecio.Label.Text = "Precio"
        Me.uxnudPrecio.Location = New System.Drawing.Point(692, 19)
        Me.uxnudPrecio.MargenPanelControles = -70
        Me.uxnudPrecio.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnudPrecio.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.uxnudPrecio.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnudPrecio.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnudPrecio.Name = "uxnudPrecio"
        Me.uxnudPrecio.NombreCampo = Nothing
        Me.uxnudPrecio.NombreParametro = Nothing
        Me.uxnudPrecio.Size = New System.Drawing.Size(126, 24)
        Me.uxnudPrecio.TabIndex = 4
        Me.uxnudPrecio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnudPrecio.ThousandsSeparator = False
        Me.uxnudPrecio.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxcmbOferta
        '
        Me.uxcmbOferta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbOferta.AutoCubrir = False
        Me.uxcmbOferta.AutoGuardar = False
        Me.uxcmbOferta.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbOferta.CargarConSiNo = True
        Me.uxcmbOferta.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbOferta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbOferta.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxcmbOferta.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxcmbOferta.FormularioLink = Nothing
        Me.uxcmbOferta.Label.AutoSize = True
        Me.uxcmbOferta.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbOferta.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbOferta.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbOferta.Label.Name = "uxlblEtiqueta"
        Me.uxcmbOferta.Label.Size = New System.Drawing.Size(39, 13)
        Me.uxcmbOferta.Label.TabIndex = 0
        Me.uxcmbOferta.Label.Text = "Oferta"
        Me.uxcmbOferta.Location = New System.Drawing.Point(594, 19)
        Me.uxcmbOferta.MargenPanelControles = -72
        Me.uxcmbOferta.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbOferta.MiembroMostrar = Nothing
        Me.uxcmbOferta.MiembroValor = Nothing
        Me.uxcmbOferta.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbOferta.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.POR_CLAVE_PRIMARIA
        Me.uxcmbOferta.Name = "uxcmbOferta"
        Me.uxcmbOferta.NombreCampo = Nothing
        Me.uxcmbOferta.NombreParametro = Nothing
        Me.uxcmbOferta.ProcSelect = Nothing
        Me.uxcmbOferta.Size = New System.Drawing.Size(81, 24)
        Me.uxcmbOferta.TabIndex = 3
        '
        'uxcmbRecomendada
        '
        Me.uxcmbRecomendada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbRecomendada.AutoCubrir = False
        Me.uxcmbRecomendada.AutoGuardar = False
        Me.uxcmbRecomendada.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbRecomendada.CargarConSiNo = True
        Me.uxcmbRecomendada.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbRecomendada.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbRecomendada.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxcmbRecomendada.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxcmbRecomendada.FormularioLink = Nothing
        Me.uxcmbRecomendada.Label.AutoSize = True
        Me.uxcmbRecomendada.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbRecomendada.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbRecomendada.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbRecomendada.Label.Name = "uxlblEtiqueta"
        Me.uxcmbRecomendada.Label.Size = New System.Drawing.Size(75, 13)
        Me.uxcmbRecomendada.Label.TabIndex = 0
        Me.uxcmbRecomendada.Label.Text = "Recomendado"
        Me.uxcmbRecomendada.Location = New System.Drawing.Point(459, 19)
        Me.uxcmbRecomendada.MargenPanelControles = -35
        Me.uxcmbRecomendada.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbRecomendada.MiembroMostrar = Nothing
        Me.uxcmbRecomendada.MiembroValor = Nothing
        Me.uxcmbRecomendada.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbRecomendada.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.POR_CLAVE_PRIMARIA
        Me.uxcmbRecomendada.Name = "uxcmbRecomendada"
        Me.uxcmbRecomendada.NombreCampo = Nothing
        Me.uxcmbRecomendada.NombreParametro = Nothing
        Me.uxcmbRecomendada.ProcSelect = Nothing
        Me.uxcmbRecomendada.Size = New System.Drawing.Size(118, 24)
        Me.uxcmbRecomendada.TabIndex = 2
        '
        'uxcmbActiva
        '
        Me.uxcmbActiva.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbActiva.AutoCubrir = False
        Me.uxcmbActiva.AutoGuardar = False
        Me.uxcmbActiva.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbActiva.CargarConSiNo = True
        Me.uxcmbActiva.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbActiva.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbActiva.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxcmbActiva.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxcmbActiva.FormularioLink = Nothing
        Me.uxcmbActiva.Label.AutoSize = True
        Me.uxcmbActiva.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbActiva.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbActiva.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbActiva.Label.Name = "uxlblEtiqueta"
        Me.uxcmbActiva.Label.Size = New System.Drawing.Size(37, 13)
        Me.uxcmbActiva.Label.TabIndex = 0
        Me.uxcmbActiva.Label.Text = "Activo"
        Me.uxcmbActiva.Location = New System.Drawing.Point(363, 19)
        Me.uxcmbActiva.MargenPanelControles = -72
        Me.uxcmbActiva.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbActiva.MiembroMostrar = Nothing
        Me.uxcmbActiva.MiembroValor = Nothing
        Me.uxcmbActiva.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbActiva.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.POR_CLAVE_PRIMARIA
        Me.uxcmbActiva.Name = "uxcmbActiva"
        Me.uxcmbActiva.NombreCampo = Nothing
        Me.uxcmbActiva.NombreParametro = Nothing
        Me.uxcmbActiva.ProcSelect = Nothing
        Me.uxcmbActiva.Size = New System.Drawing.Size(79, 24)
        Me.uxcmbActiva.TabIndex = 1
        '
        'uxgrdAccionesFormativas
        '
        Me.uxgrdAccionesFormativas.AllowUserToAddRows = False
        Me.uxgrdAccionesFormativas.AllowUserToDeleteRows = False
        Me.uxgrdAccionesFormativas.AllowUserToResizeRows = False
        Me.uxgrdAccionesFormativas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdAccionesFormativas.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxgrdAccionesFormativas.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrdAccionesFormativas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdAccionesFormativas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdAplicacionWebAccionFormativa, Me.uxColumnIdAccionFormativa, Me.uxColumnNombreLargoAccionFormativa, Me.uxColumnAccionConPlanFormativo, Me.uxColumnConvocatoria, Me.uxColumnCodigoPlanFormativo, Me.uxColumnCodigoAccionFormativa, Me.uxColumnNombreAccionFormativa, Me.uxColumnModalidadAccionFormativa, Me.uxColumnActivo, Me.uxColumnActivoTexto, Me.uxColumnRecomendado, Me.uxColumnRecomendadoTexto, Me.uxColumnOferta, Me.uxColumnOfertaTexto, Me.uxColumnPrecio, Me.uxColumnPrecioOferta, Me.uxColumnGestionBonificacionEspecifica, Me.uxColumnGestionBonificacionEspecificaTexto, Me.uxColumnImporteIncrementoGestionBonificacion, Me.uxColumnIdTipoIncrementoGestionBonificacion, Me.uxColumnTipoIncrementoGestionBonificacion, Me.uxColumnUrlPlataforma, Me.uxColumnFechasInicio})
        Me.uxgrdAccionesFormativas.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrdAccionesFormativas.Location = New System.Drawing.Point(6, 92)
        Me.uxgrdAccionesFormativas.Name = "uxgrdAccionesFormativas"
        Me.uxgrdAccionesFormativas.ReadOnly = True
        Me.uxgrdAccionesFormativas.Size = New System.Drawing.Size(992, 395)
        Me.uxgrdAccionesFormativas.TabIndex = 10
        '
        'uxColumnIdAplicacionWebAccionFormativa
        '
        Me.uxColumnIdAplicacionWebAccionFormativa.DataPropertyName = "IdAplicacionWebAccionFormativa"
        Me.uxColumnIdAplicacionWebAccionFormativa.HeaderText = "IdAplicacionWebAccionFormativa"
        Me.uxColumnIdAplicacionWebAccionFormativa.Name = "uxColumnIdAplicacionWebAccionFormativa"
        Me.uxColumnIdAplicacionWebAccionFormativa.ReadOnly = True
        Me.uxColumnIdAplicacionWebAccionFormativa.Visible = False
        '
        'uxColumnIdAccionFormativa
        '
        Me.uxColumnIdAccionFormativa.DataPropertyName = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativa.HeaderText = "IdAccionFormativa"
        Me.uxColumnIdAccionFormativa.Name = "uxColumnIdAccionFormativa"
        Me.uxColumnIdAccionFormativa.ReadOnly = True
        Me.uxColumnIdAccionFormativa.Visible = False
        '
        'uxColumnNombreLargoAccionFormativa
        '
        Me.uxColumnNombreLargoAccionFormativa.DataPropertyName = "NombreLargoAccionFormativa"
        Me.uxColumnNombreLargoAccionFormativa.HeaderText = "Nombre largo"
        Me.uxColumnNombreLargoAccionFormativa.Name = "uxColumnNombreLargoAccionFormativa"
        Me.uxColumnNombreLargoAccionFormativa.ReadOnly = True
        Me.uxColumnNombreLargoAccionFormativa.Visible = False
        '
        'uxColumnAccionConPlanFormativo
        '
        Me.uxColumnAccionConPlanFormativo.DataPropertyName = "AccionConPlanFormativo"
        Me.uxColumnAccionConPlanFormativo.HeaderText = "AccionConPlanFormativo"
        Me.uxColumnAccionConPlanFormativo.Name = "uxColumnAccionConPlanFormativo"
        Me.uxColumnAccionConPlanFormativo.ReadOnly = True
        Me.uxColumnAccionConPlanFormativo.Visible = False
        '
        'uxColumnConvocatoria
        '
        Me.uxColumnConvocatoria.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnConvocatoria.DataPropertyName = "Convocatoria"
        Me.uxColumnConvocatoria.HeaderText = "Convoc."
        Me.uxColumnConvocatoria.Name = "uxColumnConvocatoria"
        Me.uxColumnConvocatoria.ReadOnly = True
        Me.uxColumnConvocatoria.Width = 60
        '
        'uxColumnCodigoPlanFormativo
        '
        Me.uxColumnCodigoPlanFormativo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnCodigoPlanFormativo.DataPropertyName = "CodigoPlanFormativo"
        Me.uxColumnCodigoPlanFormativo.HeaderText = "C. plan"
        Me.uxColumnCodigoPlanFormativo.Name = "uxColumnCodigoPlanFormativo"
        Me.uxColumnCodigoPlanFormativo.ReadOnly = True
        Me.uxColumnCodigoPlanFormativo.Width = 70
        '
        'uxColumnCodigoAccionFormativa
        '
        Me.uxColumnCodigoAccionFormativa.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnCodigoAccionFormativa.DataPropertyName = "CodigoAccionFormativa"
        Me.uxColumnCodigoAccionFormativa.HeaderText = "C. acción"
        Me.uxColumnCodigoAccionFormativa.Name = "uxColumnCodigoAccionFormativa"
        Me.uxColumnCodigoAccionFormativa.ReadOnly = True
        Me.uxColumnCodigoAccionFormativa.Width = 80
        '
        'uxColumnNombreAccionFormativa
        '
        Me.uxColumnNombreAccionFormativa.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnNombreAccionFormativa.DataPropertyName = "NombreAccionFormativa"
        Me.uxColumnNombreAccionFormativa.HeaderText = "Nombre acción"
        Me.uxColumnNombreAccionFormativa.Name = "uxColumnNombreAccionFormativa"
        Me.uxColumnNombreAccionFormativa.ReadOnly = True
        Me.uxColumnNombreAccionFormativa.Width = 230
        '
        'uxColumnModalidadAccionFormativa
        '
        Me.uxColumnModalidadAccionFormativa.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnModalidadAccionFormativa.DataPropertyName = "ModalidadAccionFormativa"
        Me.uxColumnModalidadAccionFormativa.HeaderText = "Modalidad"
        Me.uxColumnModalidadAccionFormativa.Name = "uxColumnModalidadAccionFormativa"
        Me.uxColumnModalidadAccionFormativa.ReadOnly = True
        Me.uxColumnModalidadAccionFormativa.Width = 90
        '
        'uxColumnActivo
        '
        Me.uxColumnActivo.DataPropertyName = "Activo"
        Me.uxColumnActivo.HeaderText = "Activo"
        Me.uxColumnActivo.Name = "uxColumnActivo"
        Me.uxColumnActivo.ReadOnly = True
        Me.uxColumnActivo.Visible = False
        '
        'uxColumnActivoTexto
        '
        Me.uxColumnActivoTexto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnActivoTexto.DataPropertyName = "ActivoTexto"
        Me.uxColumnActivoTexto.HeaderText = "Activo"
        Me.uxColumnActivoTexto.Name = "uxColumnActivoTexto"
        Me.uxColumnActivoTexto.ReadOnly = True
        Me.uxColumnActivoTexto.Width = 50
        '
        'uxColumnRecomendado
        '
        Me.uxColumnRecomendado.DataPropertyName = "Recomendado"
        Me.uxColumnRecomendado.HeaderText = "Recomendado"
        Me.uxColumnRecomendado.Name = "uxColumnRecomendado"
        Me.uxColumnRecomendado.ReadOnly = True
        Me.uxColumnRecomendado.Visible = False
        '
        'uxColumnRecomendadoTexto
        '
        Me.uxColumnRecomendadoTexto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnRecomendadoTexto.DataPropertyName = "RecomendadoTexto"
        Me.uxColumnRecomendadoTexto.HeaderText = "Recomendado"
        Me.uxColumnRecomendadoTexto.Name = "uxColumnRecomendadoTexto"
        Me.uxColumnRecomendadoTexto.ReadOnly = True
        Me.uxColumnRecomendadoTexto.Width = 85
        '
        'uxColumnOferta
        '
        Me.uxColumnOferta.DataPropertyName = "Oferta"
        Me.uxColumnOferta.HeaderText = "Oferta"
        Me.uxColumnOferta.Name = "uxColumnOferta"
        Me.uxColumnOferta.ReadOnly = True
        Me.uxColumnOferta.Visible = False
        '
        'uxColumnOfertaTexto
        '
        Me.uxColumnOfertaTexto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnOfertaTexto.DataPropertyName = "OfertaTexto"
        Me.uxColumnOfertaTexto.HeaderText = "Oferta"
        Me.uxColumnOfertaTexto.Name = "uxColumnOfertaTexto"
        Me.uxColumnOfertaTexto.ReadOnly = True
        Me.uxColumnOfertaTexto.Width = 50
        '
        'uxColumnPrecio
        '
        Me.uxColumnPrecio.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnPrecio.DataPropertyName = "Precio"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.uxColumnPrecio.DefaultCellStyle = DataGridViewCellStyle1
        Me.uxColumnPrecio.HeaderText = "Precio (€)"
        Me.uxColumnPrecio.Name = "uxColumnPrecio"
        Me.uxColumnPrecio.ReadOnly = True
        Me.uxColumnPrecio.Width = 90
        '
        'uxColumnPrecioOferta
        '
        Me.uxColumnPrecioOferta.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnPrecioOferta.DataPropertyName = "PrecioOferta"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.uxColumnPrecioOferta.DefaultCellStyle = DataGridViewCellStyle2
        Me.uxColumnPrecioOferta.HeaderText = "Precio oferta (€)"
        Me.uxColumnPrecioOferta.Name = "uxColumnPrecioOferta"
        Me.uxColumnPrecioOferta.ReadOnly = True
        Me.uxColumnPrecioOferta.Width = 120
        '
        'uxColumnGestionBonificacionEspecifica
        '
        Me.uxColumnGestionBonificacionEspecifica.DataPropertyName = "GestionBonificacionEspecifica"
        Me.uxColumnGestionBonificacionEspecifica.HeaderText = "GestionBonificacionEspecifica"
        Me.uxColumnGestionBonificacionEspecifica.Name = "uxColumnGestionBonificacionEspecifica"
        Me.uxColumnGestionBonificacionEspecifica.ReadOnly = True
        Me.uxColumnGestionBonificacionEspecifica.Visible = False
        '
        'uxColumnGestionBonificacionEspecificaTexto
        '
        Me.uxColumnGestionBonificacionEspecificaTexto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnGestionBonificacionEspecificaTexto.DataPropertyName = "GestionBonificacionEspecificaTexto"
        Me.uxColumnGestionBonificacionEspecificaTexto.HeaderText = "Gest. bonificación"
        Me.uxColumnGestionBonificacionEspecificaTexto.Name = "uxColumnGestionBonificacionEspecificaTexto"
        Me.uxColumnGestionBonificacionEspecificaTexto.ReadOnly = True
        Me.uxColumnGestionBonificacionEspecificaTexto.Width = 80
        '
        'uxColumnImporteIncrementoGestionBonificacion
        '
        Me.uxColumnImporteIncrementoGestionBonificacion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnImporteIncrementoGestionBonificacion.DataPropertyName = "ImporteIncrementoGestionBonificacion"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.uxColumnImporteIncrementoGestionBonificacion.DefaultCellStyle = DataGridViewCellStyle3
        Me.uxColumnImporteIncrementoGestionBonificacion.HeaderText = "Incremento gest. bonif. (€)"
        Me.uxColumnImporteIncrementoGestionBonificacion.Name = "uxColumnImporteIncrementoGestionBonificacion"
        Me.uxColumnImporteIncrementoGestionBonificacion.ReadOnly = True
        Me.uxColumnImporteIncrementoGestionBonificacion.Width = 70
        '
        'uxColumnIdTipoIncrementoGestionBonificacion
        '
        Me.uxColumnIdTipoIncrementoGestionBonificacion.DataPropertyName = "IdTipoIncrementoGestionBonificacion"
        Me.uxColumnIdTipoIncrementoGestionBonificacion.HeaderText = "IdTipoIncrementoGestionBonificacion"
        Me.uxColumnIdTipoIncrementoGestionBonificacion.Name = "uxColumnIdTipoIncrementoGestionBonificacion"
        Me.uxColumnIdTipoIncrementoGestionBonificacion.ReadOnly = True
        Me.uxColumnIdTipoIncrementoGestionBonificacion.Visible = False
        '
        'uxColumnTipoIncrementoGestionBonificacion
        '
        Me.uxColumnTipoIncrementoGestionBonificacion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnTipoIncrementoGestionBonificacion.DataPropertyName = "TipoIncrementoGestionBonificacion"
        Me.uxColumnTipoIncrementoGestionBonificacion.HeaderText = "Tipo increm. gest. bonif."
        Me.uxColumnTipoIncrementoGestionBonificacion.Name = "uxColumnTipoIncrementoGestionBonificacion"
        Me.uxColumnTipoIncrementoGestionBonificacion.ReadOnly = True
        Me.uxColumnTipoIncrementoGestionBonificacion.Width = 80
        '
        'uxColumnUrlPlataforma
        '
        Me.uxColumnUrlPlataforma.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnUrlPlataforma.DataPropertyName = "UrlPlataforma"
        Me.uxColumnUrlPlataforma.HeaderText = "Url plataforma"
        Me.uxColumnUrlPlataforma.Name = "uxColumnUrlPlataforma"
        Me.uxColumnUrlPlataforma.ReadOnly = True
        Me.uxColumnUrlPlataforma.Width = 250
        '
        'uxColumnFechasInicio
        '
        Me.uxColumnFechasInicio.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFechasInicio.HeaderText = "Fechas de Inicio"
        Me.uxColumnFechasInicio.Name = "uxColumnFechasInicio"
        Me.uxColumnFechasInicio.ReadOnly = True
        Me.uxColumnFechasInicio.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.uxColumnFechasInicio.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.DataTableTodo = Nothing
        Me.uxMenuGrid.Grid = Nothing
        Me.uxMenuGrid.ModificandoDataSource = False
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
        '
        'uxgbxDatosAplicacionWeb
        '
        Me.uxgbxDatosAplicacionWeb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxDatosAplicacionWeb.Controls.Add(Me.uxtxtEmailContacto)
        Me.uxgbxDatosAplicacionWeb.Controls.Add(Me.uxfndIdEntidadImpartidora)
        Me.uxgbxDatosAplicacionWeb.Controls.Add(Me.uxtxtTelefonoContacto)
        Me.uxgbxDatosAplicacionWeb.Controls.Add(Me.uxfndIdEntidadColaboradora)
        Me.uxgbxDatosAplicacionWeb.Controls.Add(Me.uxfndIdAgrupacion)
        Me.uxgbxDatosAplicacionWeb.Controls.Add(Me.uxtxtUrlPlataforma)
        Me.uxgbxDatosAplicacionWeb.Controls.Add(Me.uxtxtNombre)
        Me.uxgbxDatosAplicacionWeb.Controls.Add(Me.uxtxtUrl)
        Me.uxgbxDatosAplicacionWeb.Location = New System.Drawing.Point(6, 6)
        Me.uxgbxDatosAplicacionWeb.Name = "uxgbxDatosAplicacionWeb"
        Me.uxgbxDatosAplicacionWeb.Size = New System.Drawing.Size(768, 123)
        Me.uxgbxDatosAplicacionWeb.TabIndex = 0
        Me.uxgbxDatosAplicacionWeb.TabStop = False
        Me.uxgbxDatosAplicacionWeb.Text = "Datos de la aplicación web"
        '
        'uxtxtEmailContacto
        '
        Me.uxtxtEmailContacto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtEmailContacto.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEmailContacto.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtEmailContacto.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtEmailContacto.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxtxtEmailContacto.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxtxtEmailContacto.Formato = Nothing
        Me.uxtxtEmailContacto.Label.AutoSize = True
        Me.uxtxtEmailContacto.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEmailContacto.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxtxtEmailContacto.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtEmailContacto.Label.Name = "uxlblEtiqueta"
        Me.uxtxtEmailContacto.Label.Size = New System.Drawing.Size(76, 13)
        Me.uxtxtEmailContacto.Label.TabIndex = 0
        Me.uxtxtEmailContacto.Label.Text = "Email contacto"
        Me.uxtxtEmailContacto.Location = New System.Drawing.Point(553, 69)
        Me.uxtxtEmailContacto.MargenPanelControles = -30
        Me.uxtxtEmailContacto.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtEmailContacto.MaxLength = 320
        Me.uxtxtEmailContacto.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtEmailContacto.Name = "uxtxtEmailContacto"
        Me.uxtxtEmailContacto.NombreCampo = "EmailContacto"
        Me.uxtxtEmailContacto.NombreParametro = "@EmailContacto"
        Me.uxtxtEmailContacto.Size = New System.Drawing.Size(202, 24)
        Me.uxtxtEmailContacto.TabIndex = 7
        Me.uxtxtEmailContacto.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtEmailContacto.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.TextoLibre
        '
        'uxfndIdEntidadImpartidora
        '
        Me.uxfndIdEntidadImpartidora.AnchoListBox = 0
        Me.uxfndIdEntidadImpartidora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndIdEntidadImpartidora.AutoCargarDatos = True
        Me.uxfndIdEntidadImpartidora.BackColor = System.Drawing.Color.Transparent
        Me.uxfndIdEntidadImpartidora.Buscador = True
        Me.uxfndIdEntidadImpartidora.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.SOLO_CLAVE
        Me.uxfndIdEntidadImpartidora.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndIdEntidadImpartidora.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndIdEntidadImpartidora.ControlEnlazado = Nothing
        Me.uxfndIdEntidadImpartidora.DataTable = Nothing
        Me.uxfndIdEntidadImpartidora.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxfndIdEntidadImpartidora.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxfndIdEntidadImpartidora.Habilitado = True
        Me.uxfndIdEntidadImpartidora.IgnorarAcentos = False
        Me.uxfndIdEntidadImpartidora.Label.AutoSize = True
        Me.uxfndIdEntidadImpartidora.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndIdEntidadImpartidora.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxfndIdEntidadImpartidora.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndIdEntidadImpartidora.Label.Name = "uxlblEtiqueta"
        Me.uxfndIdEntidadImpartidora.Label.TabIndex = 0
        Me.uxfndIdEntidadImpartidora.Label.Text = "Entidad impartidora"
        Me.uxfndIdEntidadImpartidora.Location = New System.Drawing.Point(11, 93)
        Me.uxfndIdEntidadImpartidora.MargenPanelControles = 0
        Me.uxfndIdEntidadImpartidora.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndIdEntidadImpartidora.MiembroFiltrar = Nothing
        Me.uxfndIdEntidadImpartidora.MiembroMostrar = "NombreComercial"
        Me.uxfndIdEntidadImpartidora.MiembroValor = "IdEntidadImpartidora"
        Me.uxfndIdEntidadImpartidora.MiembroValorSecundario = Nothing
        Me.uxfndIdEntidadImpartidora.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndIdEntidadImpartidora.Name = "uxfndIdEntidadImpartidora"
        Me.uxfndIdEntidadImpartidora.NombreCampo = "IdEntidadImpartidora"
        Me.uxfndIdEntidadImpartidora.NombreCampoMostrar = "NombreEntidadImpartidora"
        Me.uxfndIdEntidadImpartidora.NombreParametro = "@IdEntidadImpartidora"
        Me.uxfndIdEntidadImpartidora.NombreParametroFiltrado = "@NombreComercial"
        Me.uxfndIdEntidadImpartidora.ProcSelect = "up_gf_EntidadesImpartidoras_Select"
        Me.uxfndIdEntidadImpartidora.Size = New System.Drawing.Size(381, 24)
        Me.uxfndIdEntidadImpartidora.TabIndex = 6
        Me.uxfndIdEntidadImpartidora.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndIdEntidadImpartidora.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.TextoLibre
        '
        'uxtxtTelefonoContacto
        '
        Me.uxtxtTelefonoContacto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtTelefonoContacto.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTelefonoContacto.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtTelefonoContacto.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtTelefonoContacto.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxtxtTelefonoContacto.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxtxtTelefonoContacto.Formato = Nothing
        Me.uxtxtTelefonoContacto.Label.AutoSize = True
        Me.uxtxtTelefonoContacto.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTelefonoContacto.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxtxtTelefonoContacto.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtTelefonoContacto.Label.Name = "uxlblEtiqueta"
        Me.uxtxtTelefonoContacto.Label.Size = New System.Drawing.Size(74, 13)
        Me.uxtxtTelefonoContacto.Label.TabIndex = 0
        Me.uxtxtTelefonoContacto.Label.Text = "Telf. contacto"
        Me.uxtxtTelefonoContacto.Location = New System.Drawing.Point(401, 69)
        Me.uxtxtTelefonoContacto.MargenPanelControles = -30
        Me.uxtxtTelefonoContacto.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtTelefonoContacto.MaxLength = 20
        Me.uxtxtTelefonoContacto.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtTelefonoContacto.Name = "uxtxtTelefonoContacto"
        Me.uxtxtTelefonoContacto.NombreCampo = "TelefonoContacto"
        Me.uxtxtTelefonoContacto.NombreParametro = "@TelefonoContacto"
        Me.uxtxtTelefonoContacto.Size = New System.Drawing.Size(152, 24)
        Me.uxtxtTelefonoContacto.TabIndex = 5
        Me.uxtxtTelefonoContacto.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtTelefonoContacto.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.TextoLibre
        '
        'uxfndIdEntidadColaboradora
        '
        Me.uxfndIdEntidadColaboradora.AnchoListBox = 0
        Me.uxfndIdEntidadColaboradora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndIdEntidadColaboradora.AutoCargarDatos = True
        Me.uxfndIdEntidadColaboradora.BackColor = System.Drawing.Color.Transparent
        Me.uxfndIdEntidadColaboradora.Buscador = True
        Me.uxfndIdEntidadColaboradora.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.SOLO_CLAVE
        Me.uxfndIdEntidadColaboradora.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndIdEntidadColaboradora.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndIdEntidadColaboradora.ControlEnlazado = Nothing
        Me.uxfndIdEntidadColaboradora.DataTable = Nothing
        Me.uxfndIdEntidadColaboradora.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxfndIdEntidadColaboradora.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxfndIdEntidadColaboradora.Habilitado = True
        Me.uxfndIdEntidadColaboradora.IgnorarAcentos = False
        Me.uxfndIdEntidadColaboradora.Label.AutoSize = True
        Me.uxfndIdEntidadColaboradora.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndIdEntidadColaboradora.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxfndIdEntidadColaboradora.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndIdEntidadColaboradora.Label.Name = "uxlblEtiqueta"
        Me.uxfndIdEntidadColaboradora.Label.Size = New System.Drawing.Size(109, 13)
        Me.uxfndIdEntidadColaboradora.Label.TabIndex = 0
        Me.uxfndIdEntidadColaboradora.Label.Text = "Entidad colaboradora"
        Me.uxfndIdEntidadColaboradora.Location = New System.Drawing.Point(11, 69)
        Me.uxfndIdEntidadColaboradora.MargenPanelControles = 0
        Me.uxfndIdEntidadColaboradora.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndIdEntidadColaboradora.MiembroFiltrar = Nothing
        Me.uxfndIdEntidadColaboradora.MiembroMostrar = "NombreComercial"
        Me.uxfndIdEntidadColaboradora.MiembroValor = "IdEntidadColaboradora"
        Me.uxfndIdEntidadColaboradora.MiembroValorSecundario = Nothing
        Me.uxfndIdEntidadColaboradora.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndIdEntidadColaboradora.Name = "uxfndIdEntidadColaboradora"
        Me.uxfndIdEntidadColaboradora.NombreCampo = "IdEntidadColaboradora"
        Me.uxfndIdEntidadColaboradora.NombreCampoMostrar = "NombreEntidadColaboradora"
        Me.uxfndIdEntidadColaboradora.NombreParametro = "@IdEntidadColaboradora"
        Me.uxfndIdEntidadColaboradora.NombreParametroFiltrado = "@NombreComercial"
        Me.uxfndIdEntidadColaboradora.ProcSelect = "up_gf_EntidadesColaboradoras_Select"
        Me.uxfndIdEntidadColaboradora.Size = New System.Drawing.Size(381, 24)
        Me.uxfndIdEntidadColaboradora.TabIndex = 2
        Me.uxfndIdEntidadColaboradora.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndIdEntidadColaboradora.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.TextoLibre
        '
        'uxfndIdAgrupacion
        '
        Me.uxfndIdAgrupacion.AnchoListBox = 0
        Me.uxfndIdAgrupacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndIdAgrupacion.AutoCargarDatos = True
        Me.uxfndIdAgrupacion.BackColor = System.Drawing.Color.Transparent
        Me.uxfndIdAgrupacion.Buscador = True
        Me.uxfndIdAgrupacion.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.SOLO_CLAVE
        Me.uxfndIdAgrupacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndIdAgrupacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndIdAgrupacion.ControlEnlazado = Nothing
        Me.uxfndIdAgrupacion.DataTable = Nothing
        Me.uxfndIdAgrupacion.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxfndIdAgrupacion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxfndIdAgrupacion.Habilitado = True
        Me.uxfndIdAgrupacion.IgnorarAcentos = False
        Me.uxfndIdAgrupacion.Label.AutoSize = True
        Me.uxfndIdAgrupacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndIdAgrupacion.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxfndIdAgrupacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndIdAgrupacion.Label.Name = "uxlblEtiqueta"
        Me.uxfndIdAgrupacion.Label.Size = New System.Drawing.Size(61, 13)
        Me.uxfndIdAgrupacion.Label.TabIndex = 0
        Me.uxfndIdAgrupacion.Label.Text = "Agrupación"
        Me.uxfndIdAgrupacion.Location = New System.Drawing.Point(11, 45)
        Me.uxfndIdAgrupacion.MargenPanelControles = -50
        Me.uxfndIdAgrupacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndIdAgrupacion.MiembroFiltrar = Nothing
        Me.uxfndIdAgrupacion.MiembroMostrar = "NombreLargo"
        Me.uxfndIdAgrupacion.MiembroValor = "IdAgrupacion"
        Me.uxfndIdAgrupacion.MiembroValorSecundario = Nothing
        Me.uxfndIdAgrupacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndIdAgrupacion.Name = "uxfndIdAgrupacion"
        Me.uxfndIdAgrupacion.NombreCampo = "IdAgrupacion"
        Me.uxfndIdAgrupacion.NombreCampoMostrar = "NombreLargoAgrupacion"
        Me.uxfndIdAgrupacion.NombreParametro = "@IdAgrupacion"
        Me.uxfndIdAgrupacion.NombreParametroFiltrado = "@NombreLargo"
        Me.uxfndIdAgrupacion.ProcSelect = "up_gf_Agrupaciones_Select"
        Me.uxfndIdAgrupacion.Size = New System.Drawing.Size(381, 24)
        Me.uxfndIdAgrupacion.TabIndex = 1
        Me.uxfndIdAgrupacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndIdAgrupacion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.TextoLibre
        '
        'uxtxtUrlPlataforma
        '
        Me.uxtxtUrlPlataforma.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtUrlPlataforma.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtUrlPlataforma.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtUrlPlataforma.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtUrlPlataforma.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxtxtUrlPlataforma.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxtxtUrlPlataforma.Formato = Nothing
        Me.uxtxtUrlPlataforma.Label.AutoSize = True
        Me.uxtxtUrlPlataforma.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtUrlPlataforma.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxtxtUrlPlataforma.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtUrlPlataforma.Label.Name = "uxlblEtiqueta"
        Me.uxtxtUrlPlataforma.Label.Size = New System.Drawing.Size(75, 13)
        Me.uxtxtUrlPlataforma.Label.TabIndex = 0
        Me.uxtxtUrlPlataforma.Label.Text = "Url plataforma"
        Me.uxtxtUrlPlataforma.Location = New System.Drawing.Point(401, 45)
        Me.uxtxtUrlPlataforma.MargenPanelControles = -30
        Me.uxtxtUrlPlataforma.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtUrlPlataforma.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtUrlPlataforma.Name = "uxtxtUrlPlataforma"
        Me.uxtxtUrlPlataforma.NombreCampo = "UrlPlataforma"
        Me.uxtxtUrlPlataforma.NombreParametro = "@UrlPlataforma"
        Me.uxtxtUrlPlataforma.Size = New System.Drawing.Size(354, 24)
        Me.uxtxtUrlPlataforma.TabIndex = 4
        Me.uxtxtUrlPlataforma.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtUrlPlataforma.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.TextoLibre
        '
        'uxtxtNombre
        '
        Me.uxtxtNombre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtNombre.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtNombre.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtNombre.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxtxtNombre.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxtxtNombre.Formato = Nothing
        Me.uxtxtNombre.Label.AutoSize = True
        Me.uxtxtNombre.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombre.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxtxtNombre.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtNombre.Label.Name = "uxlblEtiqueta"
        Me.uxtxtNombre.Label.Size = New System.Drawing.Size(44, 13)
        Me.uxtxtNombre.Label.TabIndex = 0
        Me.uxtxtNombre.Label.Text = "Nombre"
        Me.uxtxtNombre.Location = New System.Drawing.Point(11, 21)
        Me.uxtxtNombre.MargenPanelControles = -50
        Me.uxtxtNombre.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtNombre.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtNombre.Name = "uxtxtNombre"
        Me.uxtxtNombre.NombreCampo = "Nombre"
        Me.uxtxtNombre.NombreParametro = "@Nombre"
        Me.uxtxtNombre.Size = New System.Drawing.Size(381, 24)
        Me.uxtxtNombre.TabIndex = 0
        Me.uxtxtNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtNombre.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.TextoLibre
        '
        'uxtxtUrl
        '
        Me.uxtxtUrl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtUrl.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtUrl.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtUrl.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtUrl.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxtxtUrl.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxtxtUrl.Formato = Nothing
        Me.uxtxtUrl.Label.AutoSize = True
        Me.uxtxtUrl.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtUrl.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxtxtUrl.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtUrl.Label.Name = "uxlblEtiqueta"
        Me.uxtxtUrl.Label.Size = New System.Drawing.Size(20, 13)
        Me.uxtxtUrl.Label.TabIndex = 0
        Me.uxtxtUrl.Label.Text = "Url"
        Me.uxtxtUrl.Location = New System.Drawing.Point(401, 21)
        Me.uxtxtUrl.MargenPanelControles = -30
        Me.uxtxtUrl.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtUrl.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtUrl.Name = "uxtxtUrl"
        Me.uxtxtUrl.NombreCampo = "Url"
        Me.uxtxtUrl.NombreParametro = "@Url"
        Me.uxtxtUrl.Size = New System.Drawing.Size(354, 24)
        Me.uxtxtUrl.TabIndex = 3
        Me.uxtxtUrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtUrl.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.TextoLibre
        '
        'uxgbxLogo
        '
        Me.uxgbxLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxLogo.Controls.Add(Me.uxbtnQuitarLogo)
        Me.uxgbxLogo.Controls.Add(Me.uxbtnBuscarLogo)
        Me.uxgbxLogo.Controls.Add(Me.uxPictureBoxLogo)
        Me.uxgbxLogo.Location = New System.Drawing.Point(780, 6)
        Me.uxgbxLogo.Name = "uxgbxLogo"
        Me.uxgbxLogo.Size = New System.Drawing.Size(231, 170)
        Me.uxgbxLogo.TabIndex = 1
        Me.uxgbxLogo.TabStop = False
        Me.uxgbxLogo.Text = "Logo"
        '
        'uxbtnQuitarLogo
        '
        Me.uxbtnQuitarLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxbtnQuitarLogo.Location = New System.Drawing.Point(12, 58)
        Me.uxbtnQuitarLogo.Name = "uxbtnQuitarLogo"
        Me.uxbtnQuitarLogo.Size = New System.Drawing.Size(41, 41)
        Me.uxbtnQuitarLogo.TabIndex = 1
        Me.uxbtnQuitarLogo.Tag = "CheckNo"
        Me.uxbtnQuitarLogo.UseVisualStyleBackColor = True
        '
        'uxbtnBuscarLogo
        '
        Me.uxbtnBuscarLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscarLogo.Location = New System.Drawing.Point(12, 17)
        Me.uxbtnBuscarLogo.Name = "uxbtnBuscarLogo"
        Me.uxbtnBuscarLogo.Size = New System.Drawing.Size(41, 41)
        Me.uxbtnBuscarLogo.TabIndex = 0
        Me.uxbtnBuscarLogo.Tag = "BuscarImagen"
        Me.uxbtnBuscarLogo.UseVisualStyleBackColor = True
        '
        'uxPictureBoxLogo
        '
        Me.uxPictureBoxLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxPictureBoxLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxPictureBoxLogo.Image = Nothing
        Me.uxPictureBoxLogo.Location = New System.Drawing.Point(59, 17)
        Me.uxPictureBoxLogo.Name = "uxPictureBoxLogo"
        Me.uxPictureBoxLogo.Rotacion = Recursos.PictureBoxI.TipoRotacion.no_rota
        Me.uxPictureBoxLogo.Size = New System.Drawing.Size(161, 141)
        Me.uxPictureBoxLogo.TabIndex = 0
        Me.uxPictureBoxLogo.TabStop = False
        Me.uxPictureBoxLogo.Volteado = Recursos.PictureBoxI.TipoVolteado.no_volteado
        '
        'uxgbxGestionBonificacion
        '
        Me.uxgbxGestionBonificacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxGestionBonificacion.Controls.Add(Me.uxnudImporteIncrementoGestionBonificacion)
        Me.uxgbxGestionBonificacion.Controls.Add(Me.uxcmbIdTipoIncrementoGestionBonificacion)
        Me.uxgbxGestionBonificacion.Controls.Add(Me.Label1)
        Me.uxgbxGestionBonificacion.Location = New System.Drawing.Point(6, 130)
        Me.uxgbxGestionBonificacion.Name = "uxgbxGestionBonificacion"
        Me.uxgbxGestionBonificacion.Size = New System.Drawing.Size(768, 46)
        Me.uxgbxGestionBonificacion.TabIndex = 5
        Me.uxgbxGestionBonificacion.TabStop = False
        Me.uxgbxGestionBonificacion.Text = "Gestión de la bonificación"
        '
        'uxnudImporteIncrementoGestionBonificacion
        '
        Me.uxnudImporteIncrementoGestionBonificacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxnudImporteIncrementoGestionBonificacion.BackColor = System.Drawing.Color.Transparent
        Me.uxnudImporteIncrementoGestionBonificacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnudImporteIncrementoGestionBonificacion.DecimalPlaces = 2
        Me.uxnudImporteIncrementoGestionBonificacion.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxnudImporteIncrementoGestionBonificacion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxnudImporteIncrementoGestionBonificacion.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxnudImporteIncrementoGestionBonificacion.Label.AutoSize = True
        Me.uxnudImporteIncrementoGestionBonificacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnudImporteIncrementoGestionBonificacion.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxnudImporteIncrementoGestionBonificacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnudImporteIncrementoGestionBonificacion.Label.Name = "uxlblEtiqueta"
        Me.uxnudImporteIncrementoGestionBonificacion.Label.Size = New System.Drawing.Size(62, 13)
        Me.uxnudImporteIncrementoGestionBonificacion.Label.TabIndex = 0
        Me.uxnudImporteIncrementoGestionBonificacion.Label.Text = "Incremento"
        Me.uxnudImporteIncrementoGestionBonificacion.Location = New System.Drawing.Point(11, 17)
        Me.uxnudImporteIncrementoGestionBonificacion.MargenPanelControles = -20
        Me.uxnudImporteIncrementoGestionBonificacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnudImporteIncrementoGestionBonificacion.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.uxnudImporteIncrementoGestionBonificacion.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnudImporteIncrementoGestionBonificacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnudImporteIncrementoGestionBonificacion.Name = "uxnudImporteIncrementoGestionBonificacion"
        Me.uxnudImporteIncrementoGestionBonificacion.NombreCampo = "ImporteIncrementoGestionBonificacion"
        Me.uxnudImporteIncrementoGestionBonificacion.NombreParametro = "@ImporteIncrementoGestionBonificacion"
        Me.uxnudImporteIncrementoGestionBonificacion.Size = New System.Drawing.Size(194, 24)
        Me.uxnudImporteIncrementoGestionBonificacion.TabIndex = 10
        Me.uxnudImporteIncrementoGestionBonificacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnudImporteIncrementoGestionBonificacion.ThousandsSeparator = False
        Me.uxnudImporteIncrementoGestionBonificacion.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxcmbIdTipoIncrementoGestionBonificacion
        '
        Me.uxcmbIdTipoIncrementoGestionBonificacion.AutoCargarDatos = True
        Me.uxcmbIdTipoIncrementoGestionBonificacion.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbIdTipoIncrementoGestionBonificacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbIdTipoIncrementoGestionBonificacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbIdTipoIncrementoGestionBonificacion.Estilo = Recursos.LabelBase.EstiloControl.NORMAL
        Me.uxcmbIdTipoIncrementoGestionBonificacion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.NORMAL
        Me.uxcmbIdTipoIncrementoGestionBonificacion.FormularioLink = Nothing
        Me.uxcmbIdTipoIncrementoGestionBonificacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbIdTipoIncrementoGestionBonificacion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbIdTipoIncrementoGestionBonificacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbIdTipoIncrementoGestionBonificacion.Label.Name = "uxlblEtiqueta"
        Me.uxcmbIdTipoIncrementoGestionBonificacion.Label.TabIndex = 0
        Me.uxcmbIdTipoIncrementoGestionBonificacion.Location = New System.Drawing.Point(224, 17)
        Me.uxcmbIdTipoIncrementoGestionBonificacion.MargenPanelControles = -110
        Me.uxcmbIdTipoIncrementoGestionBonificacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbIdTipoIncrementoGestionBonificacion.MiembroMostrar = "Nombre"
        Me.uxcmbIdTipoIncrementoGestionBonificacion.MiembroValor = "IdTipo"
        Me.uxcmbIdTipoIncrementoGestionBonificacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbIdTipoIncrementoGestionBonificacion.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.POR_CLAVE_PRIMARIA
        Me.uxcmbIdTipoIncrementoGestionBonificacion.Name = "uxcmbIdTipoIncrementoGestionBonificacion"
        Me.uxcmbIdTipoIncrementoGestionBonificacion.NombreCampo = "IdTipoIncrementoGestionBonificacion"
        Me.uxcmbIdTipoIncrementoGestionBonificacion.NombreParametro = "@IdTipoIncrementoGestionBonificacion"
        Me.uxcmbIdTipoIncrementoGestionBonificacion.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "106"))
        Me.uxcmbIdTipoIncrementoGestionBonificacion.ProcSelect = "up_gf_TiposCerrados_Select"
        Me.uxcmbIdTipoIncrementoGestionBonificacion.Size = New System.Drawing.Size(168, 24)
        Me.uxcmbIdTipoIncrementoGestionBonificacion.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(206, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "€"
        '
        'AplicacionesWebModiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonGuardar = Me.uxbtnGuardar
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxgbxGestionBonificacion)
        Me.Controls.Add(Me.uxgbxLogo)
        Me.Controls.Add(Me.uxgbxDatosAplicacionWeb)
        Me.Controls.Add(Me.uxgbxDatosAcciones)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InformacionInformes.CampoEmail = Nothing
        Me.InformacionInformes.CampoIdentificador = Nothing
        Me.InformacionInformes.FiltroComboSociedad = Nothing
        Me.MinimumSize = New System.Drawing.Size(900, 350)
        Me.Name = "AplicacionesWebModiForm"
        Me.NombreId = "@IdAplicacionWeb"
        Me.NombreIdRegistro = "IdAplicacionWeb"
        Me.ProcDelete = ""
        Me.ProcInsert = "up_fe_AplicacionesWeb_Insert"
        Me.ProcSelect = "up_fe_AplicacionesWeb_Select"
        Me.ProcUpdate = "up_fe_AplicacionesWeb_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Internet16"
        Me.Text = "Añadir / modificar aplicación web"
        ToolTip1.Control = Me.uxbtnGuardar
        ToolTip1.Texto = "Guarda los cambios realizados."
        ToolTip2.Control = Me.uxbtnSalir
        ToolTip2.Texto = "Cierra el formulario actual."
        ToolTip3.Control = Me.uxbtnAñadirAccion
        ToolTip3.Texto = "Añadir acción a la aplicación web."
        ToolTip4.Control = Me.uxbtnModificarAccion
        ToolTip4.Texto = "Modificar la acción seleccionada en la aplicación web."
        ToolTip5.Control = Me.uxbtnEliminarAccion
        ToolTip5.Texto = "Eliminar la acción seleccionada de la aplicación web."
        Me.ToolTipColeccion.Add(ToolTip1)
        Me.ToolTipColeccion.Add(ToolTip2)
        Me.ToolTipColeccion.Add(ToolTip3)
        Me.ToolTipColeccion.Add(ToolTip4)
        Me.ToolTipColeccion.Add(ToolTip5)
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbxDatosAcciones.ResumeLayout(False)
        Me.uxgbxFechasInicio.ResumeLayout(False)
        CType(Me.uxgrdFechasInicio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbxGestionBonificacionAcciones.ResumeLayout(False)
        Me.uxgbxGestionBonificacionAcciones.PerformLayout()
        CType(Me.uxgrdAccionesFormativas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbxDatosAplicacionWeb.ResumeLayout(False)
        Me.uxgbxLogo.ResumeLayout(False)
        CType(Me.uxPictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbxGestionBonificacion.ResumeLayout(False)
        Me.uxgbxGestionBonificacion.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
