Partial Class PresupuestosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'uxtxtModuloEconomicoEstandar
        '
        Me.uxtxtModuloEconomicoEstandar.Label.Size = New System.Drawing.Size(141, 13)
        Me.uxtxtModuloEconomicoEstandar.Label.TabIndex = 0
        Me.uxtxtModuloEconomicoEstandar.Label.Text = "Módulo económico estándar"
        Me.uxtxtModuloEconomicoEstandar.Location = New System.Drawing.Point(233, 26)
        Me.uxtxtModuloEconomicoEstandar.MargenPanelControles = 0
        Me.uxtxtModuloEconomicoEstandar.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtModuloEconomicoEstandar.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtModuloEconomicoEstandar.Name = "uxtxtModuloEconomicoEstandar"
        Me.uxtxtModuloEconomicoEstandar.NombreCampo = Nothing
        Me.uxtxtModuloEconomicoEstandar.NombreParametro = Nothing
        Me.uxtxtModuloEconomicoEstandar.Size = New System.Drawing.Size(194, 39)
        Me.uxtxtModuloEconomicoEstandar.TabIndex = 7
        Me.uxtxtModuloEconomicoEstandar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtModuloEconomicoEstandar.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Decimales
        '
        'uxtxtHorasTotalesInfo
        '
        Me.uxtxtHorasTotalesInfo.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxtxtHorasTotalesInfo.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtHorasTotalesInfo.Bloqueado = True
        Me.uxtxtHorasTotalesInfo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtHorasTotalesInfo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtHorasTotalesInfo.Estilo = Recursos.LabelBase.EstiloControl.Texto
        Me.uxtxtHorasTotalesInfo.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtHorasTotalesInfo.Formato = Nothing
        Me.uxtxtHorasTotalesInfo.ForzarCero = True
        Me.uxtxtHorasTotalesInfo.Label.AutoSize = True
        Me.uxtxtHorasTotalesInfo.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtHorasTotalesInfo.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtHorasTotalesInfo.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtHorasTotalesInfo.Label.Name = "uxlblEtiqueta"
        Me.uxtxtHorasTotalesInfo.Label.Size = New System.Drawing.Size(69, 13)
        Me.uxtxtHorasTotalesInfo.Label.TabIndex = 0
        Me.uxtxtHorasTotalesInfo.Label.Text = "Horas totales"
        Me.uxtxtHorasTotalesInfo.Location = New System.Drawing.Point(122, 26)
        Me.uxtxtHorasTotalesInfo.MargenPanelControles = -40
        Me.uxtxtHorasTotalesInfo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtHorasTotalesInfo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtHorasTotalesInfo.Name = "uxtxtHorasTotalesInfo"
        Me.uxtxtHorasTotalesInfo.NombreCampo = Nothing
        Me.uxtxtHorasTotalesInfo.NombreParametro = Nothing
        Me.uxtxtHorasTotalesInfo.Size = New System.Drawing.Size(87, 39)
        Me.uxtxtHorasTotalesInfo.TabIndex = 6
        Me.uxtxtHorasTotalesInfo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtHorasTotalesInfo.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Decimales
        '
        'uxtxtPorcentajeAportacionPrivada
        '
        Me.uxtxtPorcentajeAportacionPrivada.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxtxtPorcentajeAportacionPrivada.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtPorcentajeAportacionPrivada.Bloqueado = True
        Me.uxtxtPorcentajeAportacionPrivada.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtPorcentajeAportacionPrivada.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtPorcentajeAportacionPrivada.Decimales = 1
        Me.uxtxtPorcentajeAportacionPrivada.Estilo = Recursos.LabelBase.EstiloControl.Texto
        Me.uxtxtPorcentajeAportacionPrivada.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtPorcentajeAportacionPrivada.Formato = Nothing
        Me.uxtxtPorcentajeAportacionPrivada.ForzarCero = True
        Me.uxtxtPorcentajeAportacionPrivada.Label.AutoSize = True
        Me.uxtxtPorcentajeAportacionPrivada.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtPorcentajeAportacionPrivada.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtPorcentajeAportacionPrivada.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtPorcentajeAportacionPrivada.Label.Name = "uxlblEtiqueta"
        Me.uxtxtPorcentajeAportacionPrivada.Label.Size = New System.Drawing.Size(106, 13)
        Me.uxtxtPorcentajeAportacionPrivada.Label.TabIndex = 0
        Me.uxtxtPorcentajeAportacionPrivada.Label.Text = "% aportación privada"
        Me.uxtxtPorcentajeAportacionPrivada.Location = New System.Drawing.Point(10, 26)
        Me.uxtxtPorcentajeAportacionPrivada.MargenPanelControles = 0
        Me.uxtxtPorcentajeAportacionPrivada.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtPorcentajeAportacionPrivada.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtPorcentajeAportacionPrivada.Name = "uxtxtPorcentajeAportacionPrivada"
        Me.uxtxtPorcentajeAportacionPrivada.NombreCampo = Nothing
        Me.uxtxtPorcentajeAportacionPrivada.NombreParametro = Nothing
        Me.uxtxtPorcentajeAportacionPrivada.Size = New System.Drawing.Size(106, 39)
        Me.uxtxtPorcentajeAportacionPrivada.TabIndex = 5
        Me.uxtxtPorcentajeAportacionPrivada.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtPorcentajeAportacionPrivada.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Decimales
        '
        'uxchkCreditoDisponible
        '
        Me.uxchkCreditoDisponible.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxchkCreditoDisponible.AutoSize = True
        Me.uxchkCreditoDisponible.Location = New System.Drawing.Point(7, 5)
        Me.uxchkCreditoDisponible.Name = "uxchkCreditoDisponible"
        Me.uxchkCreditoDisponible.Size = New System.Drawing.Size(120, 17)
        Me.uxchkCreditoDisponible.TabIndex = 0
        Me.uxchkCreditoDisponible.Text = "Crédito disponible a"
        Me.uxchkCreditoDisponible.UseVisualStyleBackColor = True
        '
        'uxnumCreditoDisponible
        '
        Me.uxnumCreditoDisponible.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxnumCreditoDisponible.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumCreditoDisponible.DecimalPlaces = 2
        Me.uxnumCreditoDisponible.Enabled = False
        Me.uxnumCreditoDisponible.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxnumCreditoDisponible.Location = New System.Drawing.Point(221, 3)
        Me.uxnumCreditoDisponible.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.uxnumCreditoDisponible.Minimum = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.uxnumCreditoDisponible.Name = "uxnumCreditoDisponible"
        Me.uxnumCreditoDisponible.Size = New System.Drawing.Size(117, 21)
        Me.uxnumCreditoDisponible.TabIndex = 2
        Me.uxnumCreditoDisponible.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxpckCreditoDisponible
        '
        Me.uxpckCreditoDisponible.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxpckCreditoDisponible.Enabled = False
        Me.uxpckCreditoDisponible.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckCreditoDisponible.Location = New System.Drawing.Point(127, 3)
        Me.uxpckCreditoDisponible.Name = "uxpckCreditoDisponible"
        Me.uxpckCreditoDisponible.Size = New System.Drawing.Size(84, 21)
        Me.uxpckCreditoDisponible.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(341, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "€"
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(972, 46)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 13)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "€"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(848, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "€"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(734, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "€"
        '
        'uxtxtTotalFacturas
        '
        Me.uxtxtTotalFacturas.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxtxtTotalFacturas.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTotalFacturas.Bloqueado = True
        Me.uxtxtTotalFacturas.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtTotalFacturas.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtTotalFacturas.Estilo = Recursos.LabelBase.EstiloControl.Texto
        Me.uxtxtTotalFacturas.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtTotalFacturas.Formato = Nothing
        Me.uxtxtTotalFacturas.ForzarCero = True
        Me.uxtxtTotalFacturas.Label.AutoSize = True
        Me.uxtxtTotalFacturas.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTotalFacturas.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtTotalFacturas.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtTotalFacturas.Label.Name = "uxlblEtiqueta"
        Me.uxtxtTotalFacturas.Label.Size = New System.Drawing.Size(72, 13)
        Me.uxtxtTotalFacturas.Label.TabIndex = 0
        Me.uxtxtTotalFacturas.Label.Text = "Total facturas"
        Me.uxtxtTotalFacturas.Location = New System.Drawing.Point(862, 26)
        Me.uxtxtTotalFacturas.MargenPanelControles = -50
        Me.uxtxtTotalFacturas.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtTotalFacturas.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtTotalFacturas.Name = "uxtxtTotalFacturas"
        Me.uxtxtTotalFacturas.NombreCampo = Nothing
        Me.uxtxtTotalFacturas.NombreParametro = Nothing
        Me.uxtxtTotalFacturas.Size = New System.Drawing.Size(108, 39)
        Me.uxtxtTotalFacturas.TabIndex = 12
        Me.uxtxtTotalFacturas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtTotalFacturas.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Decimales
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(846, 86)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(18, 13)
        Me.Label30.TabIndex = 30
        Me.Label30.Text = "%"
        '
        'uxgrpAccionCatalogo
        '
        Me.uxgrpAccionCatalogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.uxgrpAccionCatalogo.Controls.Add(Me.uxcmbIvaMatriculacionDinamizacion)
        Me.uxgrpAccionCatalogo.Controls.Add(Me.uxcmbTipoServicio)
        Me.uxgrpAccionCatalogo.Controls.Add(Me.uxtxtPrecioFinalCatalogo)
        Me.uxgrpAccionCatalogo.Controls.Add(Me.uxtxtImporteTotalCatalogo)
        Me.uxgrpAccionCatalogo.Controls.Add(Me.uxnumPorcentajeDescuento)
        Me.uxgrpAccionCatalogo.Controls.Add(Me.uxnumPrecioAlumnoCatalogo)
        Me.uxgrpAccionCatalogo.Controls.Add(Me.Label21)
        Me.uxgrpAccionCatalogo.Controls.Add(Me.Label22)
        Me.uxgrpAccionCatalogo.Controls.Add(Me.Label19)
        Me.uxgrpAccionCatalogo.Controls.Add(Me.Label20)
        Me.uxgrpAccionCatalogo.Controls.Add(Me.Label18)
        Me.uxgrpAccionCatalogo.Controls.Add(Me.Label17)
        Me.uxgrpAccionCatalogo.Controls.Add(Me.Label14)
        Me.uxgrpAccionCatalogo.Controls.Add(Me.Label13)
        Me.uxgrpAccionCatalogo.Location = New System.Drawing.Point(23, 277)
        Me.uxgrpAccionCatalogo.Name = "uxgrpAccionCatalogo"
        Me.uxgrpAccionCatalogo.Size = New System.Drawing.Size(939, 272)
        Me.uxgrpAccionCatalogo.TabIndex = 45
        Me.uxgrpAccionCatalogo.TabStop = False
        Me.uxgrpAccionCatalogo.Text = "Acción catálogo"
        Me.uxgrpAccionCatalogo.Visible = False
        '
        'uxcmbIvaMatriculacionDinamizacion
        '
        Me.uxcmbIvaMatriculacionDinamizacion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxcmbIvaMatriculacionDinamizacion.AutoCargarDatos = True
        Me.uxcmbIvaMatriculacionDinamizacion.AutoCubrir = False
        Me.uxcmbIvaMatriculacionDinamizacion.AutoGuardar = False
        Me.uxcmbIvaMatriculacionDinamizacion.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbIvaMatriculacionDinamizacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbIvaMatriculacionDinamizacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbIvaMatriculacionDinamizacion.Estilo = Recursos.LabelBase.EstiloControl.Lista
        Me.uxcmbIvaMatriculacionDinamizacion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxcmbIvaMatriculacionDinamizacion.FormularioLink = Nothing
        Me.uxcmbIvaMatriculacionDinamizacion.Label.AutoSize = True
        Me.uxcmbIvaMatriculacionDinamizacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbIvaMatriculacionDinamizacion.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbIvaMatriculacionDinamizacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbIvaMatriculacionDinamizacion.Label.Name = "uxlblEtiqueta"
        Me.uxcmbIvaMatriculacionDinamizacion.Label.Size = New System.Drawing.Size(24, 13)
        Me.uxcmbIvaMatriculacionDinamizacion.Label.TabIndex = 0
        Me.uxcmbIvaMatriculacionDinamizacion.Label.Text = "IVA"
        Me.uxcmbIvaMatriculacionDinamizacion.Location = New System.Drawing.Point(21, 179)
        Me.uxcmbIvaMatriculacionDinamizacion.MargenPanelControles = -20
        Me.uxcmbIvaMatriculacionDinamizacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbIvaMatriculacionDinamizacion.MiembroMostrar = "Nombre"
        Me.uxcmbIvaMatriculacionDinamizacion.MiembroValor = "IdIva"
        Me.uxcmbIvaMatriculacionDinamizacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbIvaMatriculacionDinamizacion.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.DropDownList
        Me.uxcmbIvaMatriculacionDinamizacion.Name = "uxcmbIvaMatriculacionDinamizacion"
        Me.uxcmbIvaMatriculacionDinamizacion.NombreCampo = "IdIvaMatriculacionDinamizacion"
        Me.uxcmbIvaMatriculacionDinamizacion.NombreParametro = "@IdIvaMatriculacionDinamizacion"
        Me.uxcmbIvaMatriculacionDinamizacion.ProcSelect = "up_fe_Ivas_Select"
        Me.uxcmbIvaMatriculacionDinamizacion.Size = New System.Drawing.Size(395, 24)
        Me.uxcmbIvaMatriculacionDinamizacion.TabIndex = 17
        Me.uxcmbIvaMatriculacionDinamizacion.UsarComboEscribe = True
        '
        'uxcmbTipoServicio
        '
        Me.uxcmbTipoServicio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbTipoServicio.AutoCargarDatos = True
        Me.uxcmbTipoServicio.AutoCubrir = False
        Me.uxcmbTipoServicio.AutoGuardar = False
        Me.uxcmbTipoServicio.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipoServicio.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbTipoServicio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbTipoServicio.Estilo = Recursos.LabelBase.EstiloControl.Lista
        Me.uxcmbTipoServicio.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxcmbTipoServicio.FormularioLink = Nothing
        Me.uxcmbTipoServicio.Label.AutoSize = True
        Me.uxcmbTipoServicio.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipoServicio.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbTipoServicio.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbTipoServicio.Label.Name = "uxlblEtiqueta"
        Me.uxcmbTipoServicio.Label.Size = New System.Drawing.Size(81, 13)
        Me.uxcmbTipoServicio.Label.TabIndex = 0
        Me.uxcmbTipoServicio.Label.Text = "Tipo de servicio"
        Me.uxcmbTipoServicio.Location = New System.Drawing.Point(21, 32)
        Me.uxcmbTipoServicio.MargenPanelControles = -19
        Me.uxcmbTipoServicio.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbTipoServicio.MiembroMostrar = "Nombre"
        Me.uxcmbTipoServicio.MiembroValor = "IdTipo"
        Me.uxcmbTipoServicio.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbTipoServicio.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.DropDownList
        Me.uxcmbTipoServicio.Name = "uxcmbTipoServicio"
        Me.uxcmbTipoServicio.NombreCampo = "IdTipoServicio"
        Me.uxcmbTipoServicio.NombreParametro = "@IdTipoServicio"
        Me.uxcmbTipoServicio.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "65"))
        Me.uxcmbTipoServicio.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbTipoServicio.Size = New System.Drawing.Size(251, 24)
        Me.uxcmbTipoServicio.TabIndex = 16
        '
        'uxtxtPrecioFinalCatalogo
        '
        Me.uxtxtPrecioFinalCatalogo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtPrecioFinalCatalogo.BackColor = System.Drawing.SystemColors.Window
        Me.uxtxtPrecioFinalCatalogo.Bloqueado = True
        Me.uxtxtPrecioFinalCatalogo.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtPrecioFinalCatalogo.ForzarCero = True
        Me.uxtxtPrecioFinalCatalogo.Location = New System.Drawing.Point(113, 151)
        Me.uxtxtPrecioFinalCatalogo.Name = "uxtxtPrecioFinalCatalogo"
        Me.uxtxtPrecioFinalCatalogo.Size = New System.Drawing.Size(117, 21)
        Me.uxtxtPrecioFinalCatalogo.TabIndex = 9
        Me.uxtxtPrecioFinalCatalogo.Text = "0"
        Me.uxtxtPrecioFinalCatalogo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtPrecioFinalCatalogo.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Decimales
        '
        'uxtxtImporteTotalCatalogo
        '
        Me.uxtxtImporteTotalCatalogo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtImporteTotalCatalogo.BackColor = System.Drawing.SystemColors.Window
        Me.uxtxtImporteTotalCatalogo.Bloqueado = True
        Me.uxtxtImporteTotalCatalogo.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtImporteTotalCatalogo.ForzarCero = True
        Me.uxtxtImporteTotalCatalogo.Location = New System.Drawing.Point(113, 95)
        Me.uxtxtImporteTotalCatalogo.Name = "uxtxtImporteTotalCatalogo"
        Me.uxtxtImporteTotalCatalogo.Size = New System.Drawing.Size(117, 21)
        Me.uxtxtImporteTotalCatalogo.TabIndex = 4
        Me.uxtxtImporteTotalCatalogo.Text = "0"
        Me.uxtxtImporteTotalCatalogo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtImporteTotalCatalogo.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Decimales
        '
        'uxnumPorcentajeDescuento
        '
        Me.uxnumPorcentajeDescuento.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxnumPorcentajeDescuento.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumPorcentajeDescuento.DecimalPlaces = 2
        Me.uxnumPorcentajeDescuento.Location = New System.Drawing.Point(113, 123)
        Me.uxnumPorcentajeDescuento.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.uxnumPorcentajeDescuento.Name = "uxnumPorcentajeDescuento"
        Me.uxnumPorcentajeDescuento.Size = New System.Drawing.Size(117, 21)
        Me.uxnumPorcentajeDescuento.TabIndex = 8
        Me.uxnumPorcentajeDescuento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxnumPrecioAlumnoCatalogo
        '
        Me.uxnumPrecioAlumnoCatalogo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxnumPrecioAlumnoCatalogo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumPrecioAlumnoCatalogo.DecimalPlaces = 2
        Me.uxnumPrecioAlumnoCatalogo.Location = New System.Drawing.Point(113, 63)
        Me.uxnumPrecioAlumnoCatalogo.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.uxnumPrecioAlumnoCatalogo.Name = "uxnumPrecioAlumnoCatalogo"
        Me.uxnumPrecioAlumnoCatalogo.Size = New System.Drawing.Size(117, 21)
        Me.uxnumPrecioAlumnoCatalogo.TabIndex = 1
        Me.uxnumPrecioAlumnoCatalogo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(237, 154)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 13)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "€"
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(20, 153)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(59, 13)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "Precio final"
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(237, 125)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(18, 13)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "%"
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(20, 124)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(71, 13)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "% descuento"
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(237, 97)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "€"
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(20, 96)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(70, 13)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Importe total"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(237, 65)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(99, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "€/alumno por curso"
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(20, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(73, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Precio alumno"
        '
        'uxgrpGestionBonificacion
        '
        Me.uxgrpGestionBonificacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.uxgrpGestionBonificacion.Controls.Add(Me.uxcmbIva)
        Me.uxgrpGestionBonificacion.Controls.Add(Me.uxtxtPorcentajeCostesGB)
        Me.uxgrpGestionBonificacion.Controls.Add(Me.uxtxtPrecioFinalGB)
        Me.uxgrpGestionBonificacion.Controls.Add(Me.uxtxtImporteTotalGestionBonificacion)
        Me.uxgrpGestionBonificacion.Controls.Add(Me.Label11)
        Me.uxgrpGestionBonificacion.Controls.Add(Me.uxnumPrecioImparticion)
        Me.uxgrpGestionBonificacion.Controls.Add(Me.uxnumPrecioAlumnoGestionBonificacion)
        Me.uxgrpGestionBonificacion.Controls.Add(Me.uxlblPorcentajeCostes)
        Me.uxgrpGestionBonificacion.Controls.Add(Me.Label62)
        Me.uxgrpGestionBonificacion.Controls.Add(Me.uxlblPrecioCurso)
        Me.uxgrpGestionBonificacion.Controls.Add(Me.Label60)
        Me.uxgrpGestionBonificacion.Controls.Add(Me.Label57)
        Me.uxgrpGestionBonificacion.Controls.Add(Me.Label58)
        Me.uxgrpGestionBonificacion.Controls.Add(Me.Label55)
        Me.uxgrpGestionBonificacion.Controls.Add(Me.Label56)
        Me.uxgrpGestionBonificacion.Controls.Add(Me.Label53)
        Me.uxgrpGestionBonificacion.Location = New System.Drawing.Point(22, 277)
        Me.uxgrpGestionBonificacion.Name = "uxgrpGestionBonificacion"
        Me.uxgrpGestionBonificacion.Size = New System.Drawing.Size(943, 272)
        Me.uxgrpGestionBonificacion.TabIndex = 45
        Me.uxgrpGestionBonificacion.TabStop = False
        Me.uxgrpGestionBonificacion.Text = "Gestión bonificación"
        Me.uxgrpGestionBonificacion.Visible = False
        '
        'uxcmbIva
        '
        Me.uxcmbIva.AutoCargarDatos = True
        Me.uxcmbIva.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbIva.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbIva.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbIva.Enabled = False
        Me.uxcmbIva.Estilo = Recursos.LabelBase.EstiloControl.Lista
        Me.uxcmbIva.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxcmbIva.FormularioLink = Nothing
        Me.uxcmbIva.Label.AutoSize = True
        Me.uxcmbIva.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbIva.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbIva.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbIva.Label.Name = "uxlblEtiqueta"
        Me.uxcmbIva.Label.Size = New System.Drawing.Size(24, 13)
        Me.uxcmbIva.Label.TabIndex = 0
        Me.uxcmbIva.Label.Text = "IVA"
        Me.uxcmbIva.Location = New System.Drawing.Point(22, 142)
        Me.uxcmbIva.MargenPanelControles = 3
        Me.uxcmbIva.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbIva.MiembroMostrar = "Nombre"
        Me.uxcmbIva.MiembroValor = "IdIva"
        Me.uxcmbIva.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbIva.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.DropDownList
        Me.uxcmbIva.Name = "uxcmbIva"
        Me.uxcmbIva.NombreCampo = "IdIva"
        Me.uxcmbIva.NombreParametro = "@IdIva"
        Me.uxcmbIva.ProcSelect = "up_fe_Ivas_Select"
        Me.uxcmbIva.Size = New System.Drawing.Size(395, 24)
        Me.uxcmbIva.TabIndex = 9
        Me.uxcmbIva.UsarComboEscribe = True
        '
        'uxtxtPorcentajeCostesGB
        '
        Me.uxtxtPorcentajeCostesGB.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtPorcentajeCostesGB.BackColor = System.Drawing.SystemColors.Window
        Me.uxtxtPorcentajeCostesGB.Bloqueado = True
        Me.uxtxtPorcentajeCostesGB.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtPorcentajeCostesGB.ForzarCero = True
        Me.uxtxtPorcentajeCostesGB.Location = New System.Drawing.Point(484, 114)
        Me.uxtxtPorcentajeCostesGB.Name = "uxtxtPorcentajeCostesGB"
        Me.uxtxtPorcentajeCostesGB.Size = New System.Drawing.Size(117, 21)
        Me.uxtxtPorcentajeCostesGB.TabIndex = 13
        Me.uxtxtPorcentajeCostesGB.Text = "0"
        Me.uxtxtPorcentajeCostesGB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtPorcentajeCostesGB.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Decimales
        '
        'uxtxtPrecioFinalGB
        '
        Me.uxtxtPrecioFinalGB.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtPrecioFinalGB.BackColor = System.Drawing.SystemColors.Window
        Me.uxtxtPrecioFinalGB.Bloqueado = True
        Me.uxtxtPrecioFinalGB.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtPrecioFinalGB.ForzarCero = True
        Me.uxtxtPrecioFinalGB.Location = New System.Drawing.Point(136, 115)
        Me.uxtxtPrecioFinalGB.Name = "uxtxtPrecioFinalGB"
        Me.uxtxtPrecioFinalGB.Size = New System.Drawing.Size(117, 21)
        Me.uxtxtPrecioFinalGB.TabIndex = 10
        Me.uxtxtPrecioFinalGB.Text = "0"
        Me.uxtxtPrecioFinalGB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtPrecioFinalGB.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Decimales
        '
        'uxtxtImporteTotalGestionBonificacion
        '
        Me.uxtxtImporteTotalGestionBonificacion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtImporteTotalGestionBonificacion.BackColor = System.Drawing.SystemColors.Window
        Me.uxtxtImporteTotalGestionBonificacion.Bloqueado = True
        Me.uxtxtImporteTotalGestionBonificacion.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtImporteTotalGestionBonificacion.ForzarCero = True
        Me.uxtxtImporteTotalGestionBonificacion.Location = New System.Drawing.Point(136, 60)
        Me.uxtxtImporteTotalGestionBonificacion.Name = "uxtxtImporteTotalGestionBonificacion"
        Me.uxtxtImporteTotalGestionBonificacion.Size = New System.Drawing.Size(117, 21)
        Me.uxtxtImporteTotalGestionBonificacion.TabIndex = 3
        Me.uxtxtImporteTotalGestionBonificacion.Text = "0"
        Me.uxtxtImporteTotalGestionBonificacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtImporteTotalGestionBonificacion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Decimales
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(19, 63)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Precio gestión"
        '
        'uxnumPrecioImparticion
        '
        Me.uxnumPrecioImparticion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxnumPrecioImparticion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumPrecioImparticion.DecimalPlaces = 2
        Me.uxnumPrecioImparticion.Location = New System.Drawing.Point(136, 88)
        Me.uxnumPrecioImparticion.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.uxnumPrecioImparticion.Name = "uxnumPrecioImparticion"
        Me.uxnumPrecioImparticion.Size = New System.Drawing.Size(117, 21)
        Me.uxnumPrecioImparticion.TabIndex = 4
        Me.uxnumPrecioImparticion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxnumPrecioAlumnoGestionBonificacion
        '
        Me.uxnumPrecioAlumnoGestionBonificacion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxnumPrecioAlumnoGestionBonificacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumPrecioAlumnoGestionBonificacion.DecimalPlaces = 2
        Me.uxnumPrecioAlumnoGestionBonificacion.Location = New System.Drawing.Point(136, 33)
        Me.uxnumPrecioAlumnoGestionBonificacion.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.uxnumPrecioAlumnoGestionBonificacion.Name = "uxnumPrecioAlumnoGestionBonificacion"
        Me.uxnumPrecioAlumnoGestionBonificacion.Size = New System.Drawing.Size(117, 21)
        Me.uxnumPrecioAlumnoGestionBonificacion.TabIndex = 0
        Me.uxnumPrecioAlumnoGestionBonificacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxlblPorcentajeCostes
        '
        Me.uxlblPorcentajeCostes.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxlblPorcentajeCostes.AutoSize = True
        Me.uxlblPorcentajeCostes.Location = New System.Drawing.Point(607, 118)
        Me.uxlblPorcentajeCostes.Name = "uxlblPorcentajeCostes"
        Me.uxlblPorcentajeCostes.Size = New System.Drawing.Size(18, 13)
        Me.uxlblPorcentajeCostes.TabIndex = 14
        Me.uxlblPorcentajeCostes.Text = "%"
        '
        'Label62
        '
        Me.Label62.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(425, 118)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(56, 13)
        Me.Label62.TabIndex = 12
        Me.Label62.Text = "% gestión"
        '
        'uxlblPrecioCurso
        '
        Me.uxlblPrecioCurso.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxlblPrecioCurso.AutoSize = True
        Me.uxlblPrecioCurso.Location = New System.Drawing.Point(260, 118)
        Me.uxlblPrecioCurso.Name = "uxlblPrecioCurso"
        Me.uxlblPrecioCurso.Size = New System.Drawing.Size(13, 13)
        Me.uxlblPrecioCurso.TabIndex = 11
        Me.uxlblPrecioCurso.Text = "€"
        '
        'Label60
        '
        Me.Label60.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(19, 119)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(59, 13)
        Me.Label60.TabIndex = 8
        Me.Label60.Text = "Precio final"
        '
        'Label57
        '
        Me.Label57.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(260, 90)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(13, 13)
        Me.Label57.TabIndex = 6
        Me.Label57.Text = "€"
        '
        'Label58
        '
        Me.Label58.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(19, 91)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(90, 13)
        Me.Label58.TabIndex = 7
        Me.Label58.Text = "Precio impartición"
        '
        'Label55
        '
        Me.Label55.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(260, 63)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(13, 13)
        Me.Label55.TabIndex = 5
        Me.Label55.Text = "€"
        '
        'Label56
        '
        Me.Label56.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(19, 37)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(111, 13)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "Precio gestión alumno"
        '
        'Label53
        '
        Me.Label53.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(260, 36)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(80, 13)
        Me.Label53.TabIndex = 1
        Me.Label53.Text = "€/alumno curso"
        '
        'uxgrpAccionAMedida
        '
        Me.uxgrpAccionAMedida.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.uxgrpAccionAMedida.Controls.Add(Me.Label15)
        Me.uxgrpAccionAMedida.Controls.Add(Me.uxtxtPrecioFinalMedida)
        Me.uxgrpAccionAMedida.Controls.Add(Me.uxnumDescuento)
        Me.uxgrpAccionAMedida.Controls.Add(Me.uxcmbTipo)
        Me.uxgrpAccionAMedida.Controls.Add(Me.Label50)
        Me.uxgrpAccionAMedida.Controls.Add(Me.uxtxtCantidad)
        Me.uxgrpAccionAMedida.Controls.Add(Me.uxtxtTotalImportePartidas)
        Me.uxgrpAccionAMedida.Controls.Add(Me.uxtxtImporte)
        Me.uxgrpAccionAMedida.Controls.Add(Me.Label12)
        Me.uxgrpAccionAMedida.Controls.Add(Me.uxnumPorcentajeMargen)
        Me.uxgrpAccionAMedida.Controls.Add(Me.uxnumPrecio)
        Me.uxgrpAccionAMedida.Controls.Add(Me.Label39)
        Me.uxgrpAccionAMedida.Controls.Add(Me.Label41)
        Me.uxgrpAccionAMedida.Controls.Add(Me.Label33)
        Me.uxgrpAccionAMedida.Controls.Add(Me.Label32)
        Me.uxgrpAccionAMedida.Controls.Add(Me.uxbtnEliminar)
        Me.uxgrpAccionAMedida.Controls.Add(Me.uxbtnModificar)
        Me.uxgrpAccionAMedida.Controls.Add(Me.uxbtnAñadir)
        Me.uxgrpAccionAMedida.Controls.Add(Me.uxgrdPartida)
        Me.uxgrpAccionAMedida.Controls.Add(Me.Label31)
        Me.uxgrpAccionAMedida.Controls.Add(Me.uxcmbTipoTarifa)
        Me.uxgrpAccionAMedida.Controls.Add(Me.uxlblTipoTarifa)
        Me.uxgrpAccionAMedida.Controls.Add(Me.Label29)
        Me.uxgrpAccionAMedida.Controls.Add(Me.uxcmbTiposPartida)
        Me.uxgrpAccionAMedida.Controls.Add(Me.uxlblTiposPartida)
        Me.uxgrpAccionAMedida.Controls.Add(Me.uxfndDescripcion)
        Me.uxgrpAccionAMedida.Location = New System.Drawing.Point(23, 277)
        Me.uxgrpAccionAMedida.Name = "uxgrpAccionAMedida"
        Me.uxgrpAccionAMedida.Size = New System.Drawing.Size(934, 272)
        Me.uxgrpAccionAMedida.TabIndex = 43
        Me.uxgrpAccionAMedida.TabStop = False
        Me.uxgrpAccionAMedida.Text = "Acción a medida"
        Me.uxgrpAccionAMedida.Visible = False
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(505, 245)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 13)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "€"
        '
        'uxtxtPrecioFinalMedida
        '
        Me.uxtxtPrecioFinalMedida.AutoCubrir = False
        Me.uxtxtPrecioFinalMedida.AutoGuardar = False
        Me.uxtxtPrecioFinalMedida.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtPrecioFinalMedida.Bloqueado = True
        Me.uxtxtPrecioFinalMedida.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtPrecioFinalMedida.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtPrecioFinalMedida.Estilo = Recursos.LabelBase.EstiloControl.Lista
        Me.uxtxtPrecioFinalMedida.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtPrecioFinalMedida.Formato = Nothing
        Me.uxtxtPrecioFinalMedida.ForzarCero = True
        Me.uxtxtPrecioFinalMedida.Label.AutoSize = True
        Me.uxtxtPrecioFinalMedida.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtPrecioFinalMedida.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtPrecioFinalMedida.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtPrecioFinalMedida.Label.Name = "uxlblEtiqueta"
        Me.uxtxtPrecioFinalMedida.Label.Size = New System.Drawing.Size(59, 13)
        Me.uxtxtPrecioFinalMedida.Label.TabIndex = 0
        Me.uxtxtPrecioFinalMedida.Label.Text = "Precio final"
        Me.uxtxtPrecioFinalMedida.Location = New System.Drawing.Point(675, 243)
        Me.uxtxtPrecioFinalMedida.MargenPanelControles = -40
        Me.uxtxtPrecioFinalMedida.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtPrecioFinalMedida.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtPrecioFinalMedida.Name = "uxtxtPrecioFinalMedida"
        Me.uxtxtPrecioFinalMedida.NombreCampo = "PrecioFinal"
        Me.uxtxtPrecioFinalMedida.NombreParametro = "@PrecioFinal"
        Me.uxtxtPrecioFinalMedida.Size = New System.Drawing.Size(197, 24)
        Me.uxtxtPrecioFinalMedida.TabIndex = 24
        Me.uxtxtPrecioFinalMedida.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtPrecioFinalMedida.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Decimales
        '
        'uxnumDescuento
        '
        Me.uxnumDescuento.AutoCubrir = False
        Me.uxnumDescuento.AutoGuardar = False
        Me.uxnumDescuento.BackColor = System.Drawing.Color.Transparent
        Me.uxnumDescuento.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumDescuento.DecimalPlaces = 2
        Me.uxnumDescuento.Estilo = Recursos.LabelBase.EstiloControl.Lista
        Me.uxnumDescuento.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxnumDescuento.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxnumDescuento.Label.AutoSize = True
        Me.uxnumDescuento.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnumDescuento.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxnumDescuento.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnumDescuento.Label.Name = "uxlblEtiqueta"
    End Sub

End Class
