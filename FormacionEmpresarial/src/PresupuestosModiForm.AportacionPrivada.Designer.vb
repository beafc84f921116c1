Partial Class PresupuestosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart3()
        '
        'uxcmbDelegacion
        '
        Me.uxcmbDelegacion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxcmbDelegacion.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxcmbDelegacion.FormattingEnabled = True
        Me.uxcmbDelegacion.Location = New System.Drawing.Point(25, 172)
        Me.uxcmbDelegacion.MiembroMostrar = Nothing
        Me.uxcmbDelegacion.MiembroValor = Nothing
        Me.uxcmbDelegacion.Name = "uxcmbDelegacion"
        Me.uxcmbDelegacion.ProcSelect = Nothing
        Me.uxcmbDelegacion.SeleccionarSiempre = True
        Me.uxcmbDelegacion.Size = New System.Drawing.Size(187, 21)
        Me.uxcmbDelegacion.TabIndex = 25
        Me.uxcmbDelegacion.UsarComboEscribe = True
        '
        'Label38
        '
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(315, 235)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(64, 13)
        Me.Label38.TabIndex = 39
        Me.Label38.Text = "Nº jornadas"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(25, 156)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 13)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Delegación"
        '
        'uxcmbTipoProducto
        '
        Me.uxcmbTipoProducto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxcmbTipoProducto.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxcmbTipoProducto.FormattingEnabled = True
        Me.uxcmbTipoProducto.Location = New System.Drawing.Point(341, 135)
        Me.uxcmbTipoProducto.MiembroMostrar = Nothing
        Me.uxcmbTipoProducto.MiembroValor = Nothing
        Me.uxcmbTipoProducto.Name = "uxcmbTipoProducto"
        Me.uxcmbTipoProducto.ProcSelect = Nothing
        Me.uxcmbTipoProducto.SeleccionarSiempre = True
        Me.uxcmbTipoProducto.Size = New System.Drawing.Size(177, 21)
        Me.uxcmbTipoProducto.TabIndex = 18
        Me.uxcmbTipoProducto.UsarComboEscribe = True
        '
        'uxlblTipoProducto
        '
        Me.uxlblTipoProducto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxlblTipoProducto.AutoSize = True
        Me.uxlblTipoProducto.Location = New System.Drawing.Point(338, 119)
        Me.uxlblTipoProducto.Name = "uxlblTipoProducto"
        Me.uxlblTipoProducto.Size = New System.Drawing.Size(73, 13)
        Me.uxlblTipoProducto.TabIndex = 17
        Me.uxlblTipoProducto.Text = "Tipo producto"
        '
        'uxpckFecha
        '
        Me.uxpckFecha.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxpckFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFecha.Location = New System.Drawing.Point(130, 135)
        Me.uxpckFecha.Name = "uxpckFecha"
        Me.uxpckFecha.Size = New System.Drawing.Size(82, 21)
        Me.uxpckFecha.TabIndex = 14
        '
        'uxcmbTipoPresupuesto
        '
        Me.uxcmbTipoPresupuesto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxcmbTipoPresupuesto.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxcmbTipoPresupuesto.FormattingEnabled = True
        Me.uxcmbTipoPresupuesto.Location = New System.Drawing.Point(217, 135)
        Me.uxcmbTipoPresupuesto.MiembroMostrar = Nothing
        Me.uxcmbTipoPresupuesto.MiembroValor = Nothing
        Me.uxcmbTipoPresupuesto.Name = "uxcmbTipoPresupuesto"
        Me.uxcmbTipoPresupuesto.ProcSelect = Nothing
        Me.uxcmbTipoPresupuesto.SeleccionarSiempre = True
        Me.uxcmbTipoPresupuesto.Size = New System.Drawing.Size(118, 21)
        Me.uxcmbTipoPresupuesto.TabIndex = 16
        Me.uxcmbTipoPresupuesto.UsarComboEscribe = True
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(214, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Tipo de presupuesto"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(127, 118)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "F. presupuesto"
        '
        'uxtxtNumeroPresupuesto
        '
        Me.uxtxtNumeroPresupuesto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtNumeroPresupuesto.Bloqueado = True
        Me.uxtxtNumeroPresupuesto.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtNumeroPresupuesto.ForzarCero = True
        Me.uxtxtNumeroPresupuesto.Location = New System.Drawing.Point(25, 135)
        Me.uxtxtNumeroPresupuesto.Name = "uxtxtNumeroPresupuesto"
        Me.uxtxtNumeroPresupuesto.Size = New System.Drawing.Size(99, 21)
        Me.uxtxtNumeroPresupuesto.TabIndex = 12
        Me.uxtxtNumeroPresupuesto.Text = "0"
        Me.uxtxtNumeroPresupuesto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtNumeroPresupuesto.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Numerico
        '
        'uxlblNumeroPresupuesto
        '
        Me.uxlblNumeroPresupuesto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxlblNumeroPresupuesto.AutoSize = True
        Me.uxlblNumeroPresupuesto.Location = New System.Drawing.Point(24, 119)
        Me.uxlblNumeroPresupuesto.Name = "uxlblNumeroPresupuesto"
        Me.uxlblNumeroPresupuesto.Size = New System.Drawing.Size(101, 13)
        Me.uxlblNumeroPresupuesto.TabIndex = 11
        Me.uxlblNumeroPresupuesto.Text = "Nº pres. (estimado)"
        '
        'uxcmbRecibidoFichaFGC
        '
        Me.uxcmbRecibidoFichaFGC.AutoCubrir = False
        Me.uxcmbRecibidoFichaFGC.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbRecibidoFichaFGC.CargarConSiNo = True
        Me.uxcmbRecibidoFichaFGC.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbRecibidoFichaFGC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbRecibidoFichaFGC.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxcmbRecibidoFichaFGC.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxcmbRecibidoFichaFGC.FormularioLink = Nothing
        Me.uxcmbRecibidoFichaFGC.Label.AutoSize = True
        Me.uxcmbRecibidoFichaFGC.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbRecibidoFichaFGC.Label.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.uxcmbRecibidoFichaFGC.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbRecibidoFichaFGC.Label.Name = "uxlblEtiqueta"
        Me.uxcmbRecibidoFichaFGC.Label.Size = New System.Drawing.Size(95, 13)
        Me.uxcmbRecibidoFichaFGC.Label.TabIndex = 0
        Me.uxcmbRecibidoFichaFGC.Label.Text = "Recibido ficha club"
        Me.uxcmbRecibidoFichaFGC.Location = New System.Drawing.Point(395, 557)
        Me.uxcmbRecibidoFichaFGC.MargenPanelControles = -10
        Me.uxcmbRecibidoFichaFGC.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbRecibidoFichaFGC.MiembroMostrar = Nothing
        Me.uxcmbRecibidoFichaFGC.MiembroValor = Nothing
        Me.uxcmbRecibidoFichaFGC.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbRecibidoFichaFGC.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Seleccion1
        Me.uxcmbRecibidoFichaFGC.Name = "uxcmbRecibidoFichaFGC"
        Me.uxcmbRecibidoFichaFGC.NombreCampo = "RecibidoFichaFGC"
        Me.uxcmbRecibidoFichaFGC.NombreParametro = "@RecibidoFichaFGC"
        Me.uxcmbRecibidoFichaFGC.ProcSelect = Nothing
        Me.uxcmbRecibidoFichaFGC.Size = New System.Drawing.Size(150, 24)
        Me.uxcmbRecibidoFichaFGC.TabIndex = 46
        '
        'uxtxtLugarImparticion
        '
        Me.uxtxtLugarImparticion.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxtxtLugarImparticion.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtLugarImparticion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtLugarImparticion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtLugarImparticion.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtLugarImparticion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtLugarImparticion.Formato = Nothing
        Me.uxtxtLugarImparticion.Label.AutoSize = True
        Me.uxtxtLugarImparticion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtLugarImparticion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtLugarImparticion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtLugarImparticion.Label.Name = "uxlblEtiqueta"
        Me.uxtxtLugarImparticion.Label.Size = New System.Drawing.Size(87, 13)
        Me.uxtxtLugarImparticion.Label.TabIndex = 0
        Me.uxtxtLugarImparticion.Label.Text = "Lugar impartición"
        Me.uxtxtLugarImparticion.Location = New System.Drawing.Point(554, 557)
        Me.uxtxtLugarImparticion.MargenPanelControles = -20
        Me.uxtxtLugarImparticion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtLugarImparticion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtLugarImparticion.Name = "uxtxtLugarImparticion"
        Me.uxtxtLugarImparticion.NombreCampo = "LugarImparticion"
        Me.uxtxtLugarImparticion.NombreParametro = "@LugarImparticion"
        Me.uxtxtLugarImparticion.Size = New System.Drawing.Size(429, 24)
        Me.uxtxtLugarImparticion.TabIndex = 1
        Me.uxtxtLugarImparticion.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtLugarImparticion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cadena
        '
        'uxpnlAportacionPrivada
        '
        Me.uxpnlAportacionPrivada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxtxtFacturaOrganizacion)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxtxtFacturaImparticion)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxbtnWeb)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxtxtImporteNoRecuperable)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxtxtCosteTotalFormacion)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxtxtCosteLaboralTotal)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.Label6)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxtxtPorcentajeAportacionPrivadaTeorica)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.Label40)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.Label36)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.Label28)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.Label27)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.Label26)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.Label25)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.Label24)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxtxtPorcentajeAportacionPrivadaReal)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxtxtImporteBonificable)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxtxtCosteMaximoBonificable)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxcmbCosteMedioHora)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxnumHorasJornadaLaboral)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxtxtModuloEconomicoEstandar)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxtxtHorasTotalesInfo)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxtxtPorcentajeAportacionPrivada)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxchkCreditoDisponible)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxnumCreditoDisponible)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxpckCreditoDisponible)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.Label1)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.Label23)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.Label3)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.Label2)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.uxtxtTotalFacturas)
        Me.uxpnlAportacionPrivada.Controls.Add(Me.Label30)
        Me.uxpnlAportacionPrivada.Location = New System.Drawing.Point(12, 553)
        Me.uxpnlAportacionPrivada.Name = "uxpnlAportacionPrivada"
        Me.uxpnlAportacionPrivada.Size = New System.Drawing.Size(989, 109)
        Me.uxpnlAportacionPrivada.TabIndex = 0
        '
        'uxtxtFacturaOrganizacion
        '
        Me.uxtxtFacturaOrganizacion.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxtxtFacturaOrganizacion.AutoCubrir = False
        Me.uxtxtFacturaOrganizacion.AutoGuardar = False
        Me.uxtxtFacturaOrganizacion.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtFacturaOrganizacion.Bloqueado = True
        Me.uxtxtFacturaOrganizacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtFacturaOrganizacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtFacturaOrganizacion.Estilo = Recursos.LabelBase.EstiloControl.Resaltado
        Me.uxtxtFacturaOrganizacion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtFacturaOrganizacion.Formato = Nothing
        Me.uxtxtFacturaOrganizacion.ForzarCero = True
        Me.uxtxtFacturaOrganizacion.Label.AutoSize = True
        Me.uxtxtFacturaOrganizacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtFacturaOrganizacion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtFacturaOrganizacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtFacturaOrganizacion.Label.Name = "uxlblEtiqueta"
        Me.uxtxtFacturaOrganizacion.Label.Size = New System.Drawing.Size(94, 13)
        Me.uxtxtFacturaOrganizacion.Label.TabIndex = 0
        Me.uxtxtFacturaOrganizacion.Label.Text = "Fact. organización"
        Me.uxtxtFacturaOrganizacion.Location = New System.Drawing.Point(748, 26)
        Me.uxtxtFacturaOrganizacion.MargenPanelControles = 0
        Me.uxtxtFacturaOrganizacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtFacturaOrganizacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtFacturaOrganizacion.Name = "uxtxtFacturaOrganizacion"
        Me.uxtxtFacturaOrganizacion.NombreCampo = "FacturaOrganizacion"
        Me.uxtxtFacturaOrganizacion.NombreParametro = "@FacturaOrganizacion"
        Me.uxtxtFacturaOrganizacion.Size = New System.Drawing.Size(99, 39)
        Me.uxtxtFacturaOrganizacion.TabIndex = 10
        Me.uxtxtFacturaOrganizacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtFacturaOrganizacion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Moneda
        '
        'uxtxtFacturaImparticion
        '
        Me.uxtxtFacturaImparticion.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxtxtFacturaImparticion.AutoCubrir = False
        Me.uxtxtFacturaImparticion.AutoGuardar = False
        Me.uxtxtFacturaImparticion.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtFacturaImparticion.Bloqueado = True
        Me.uxtxtFacturaImparticion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtFacturaImparticion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtFacturaImparticion.Estilo = Recursos.LabelBase.EstiloControl.Resaltado
        Me.uxtxtFacturaImparticion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtFacturaImparticion.Formato = Nothing
        Me.uxtxtFacturaImparticion.ForzarCero = True
        Me.uxtxtFacturaImparticion.Label.AutoSize = True
        Me.uxtxtFacturaImparticion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtFacturaImparticion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtFacturaImparticion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtFacturaImparticion.Label.Name = "uxlblEtiqueta"
        Me.uxtxtFacturaImparticion.Label.Size = New System.Drawing.Size(84, 13)
        Me.uxtxtFacturaImparticion.Label.TabIndex = 0
        Me.uxtxtFacturaImparticion.Label.Text = "Fact. impartición"
        Me.uxtxtFacturaImparticion.Location = New System.Drawing.Point(633, 26)
        Me.uxtxtFacturaImparticion.MargenPanelControles = 0
        Me.uxtxtFacturaImparticion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtFacturaImparticion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtFacturaImparticion.Name = "uxtxtFacturaImparticion"
        Me.uxtxtFacturaImparticion.NombreCampo = "FacturaImparticion"
        Me.uxtxtFacturaImparticion.NombreParametro = "@FacturaImparticion"
        Me.uxtxtFacturaImparticion.Size = New System.Drawing.Size(101, 39)
        Me.uxtxtFacturaImparticion.TabIndex = 9
        Me.uxtxtFacturaImparticion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtFacturaImparticion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Moneda
        '
        'uxtxtImporteNoRecuperable
        '
        Me.uxtxtImporteNoRecuperable.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxtxtImporteNoRecuperable.AutoCubrir = False
        Me.uxtxtImporteNoRecuperable.AutoGuardar = False
        Me.uxtxtImporteNoRecuperable.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtImporteNoRecuperable.Bloqueado = True
        Me.uxtxtImporteNoRecuperable.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtImporteNoRecuperable.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtImporteNoRecuperable.Estilo = Recursos.LabelBase.EstiloControl.Resaltado
        Me.uxtxtImporteNoRecuperable.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtImporteNoRecuperable.Formato = Nothing
        Me.uxtxtImporteNoRecuperable.ForzarCero = True
        Me.uxtxtImporteNoRecuperable.Label.AutoSize = True
        Me.uxtxtImporteNoRecuperable.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtImporteNoRecuperable.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtImporteNoRecuperable.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtImporteNoRecuperable.Label.Name = "uxlblEtiqueta"
        Me.uxtxtImporteNoRecuperable.Label.Size = New System.Drawing.Size(101, 13)
        Me.uxtxtImporteNoRecuperable.Label.TabIndex = 0
        Me.uxtxtImporteNoRecuperable.Label.Text = "Imp. no recuperable"
        Me.uxtxtImporteNoRecuperable.Location = New System.Drawing.Point(633, 65)
        Me.uxtxtImporteNoRecuperable.MargenPanelControles = 0
        Me.uxtxtImporteNoRecuperable.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtImporteNoRecuperable.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtImporteNoRecuperable.Name = "uxtxtImporteNoRecuperable"
        Me.uxtxtImporteNoRecuperable.NombreCampo = "ImporteNoRecuperable"
        Me.uxtxtImporteNoRecuperable.NombreParametro = "@ImporteNoRecuperable"
        Me.uxtxtImporteNoRecuperable.Size = New System.Drawing.Size(101, 39)
        Me.uxtxtImporteNoRecuperable.TabIndex = 25
        Me.uxtxtImporteNoRecuperable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtImporteNoRecuperable.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Moneda
        '
        'uxtxtCosteTotalFormacion
        '
        Me.uxtxtCosteTotalFormacion.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxtxtCosteTotalFormacion.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCosteTotalFormacion.Bloqueado = True
        Me.uxtxtCosteTotalFormacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCosteTotalFormacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCosteTotalFormacion.Estilo = Recursos.LabelBase.EstiloControl.Resaltado
        Me.uxtxtCosteTotalFormacion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtCosteTotalFormacion.Formato = Nothing
        Me.uxtxtCosteTotalFormacion.ForzarCero = True
        Me.uxtxtCosteTotalFormacion.Label.AutoSize = True
        Me.uxtxtCosteTotalFormacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCosteTotalFormacion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtCosteTotalFormacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCosteTotalFormacion.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCosteTotalFormacion.Label.Size = New System.Drawing.Size(101, 13)
        Me.uxtxtCosteTotalFormacion.Label.TabIndex = 0
        Me.uxtxtCosteTotalFormacion.Label.Text = "Coste tot. formación"
        Me.uxtxtCosteTotalFormacion.Location = New System.Drawing.Point(322, 65)
        Me.uxtxtCosteTotalFormacion.MargenPanelControles = 15
        Me.uxtxtCosteTotalFormacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCosteTotalFormacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCosteTotalFormacion.Name = "uxtxtCosteTotalFormacion"
        Me.uxtxtCosteTotalFormacion.NombreCampo = Nothing
        Me.uxtxtCosteTotalFormacion.NombreParametro = Nothing
        Me.uxtxtCosteTotalFormacion.Size = New System.Drawing.Size(105, 39)
        Me.uxtxtCosteTotalFormacion.TabIndex = 19
        Me.uxtxtCosteTotalFormacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtCosteTotalFormacion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Moneda
        '
        'uxtxtCosteLaboralTotal
        '
        Me.uxtxtCosteLaboralTotal.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxtxtCosteLaboralTotal.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCosteLaboralTotal.Bloqueado = True
        Me.uxtxtCosteLaboralTotal.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCosteLaboralTotal.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCosteLaboralTotal.Estilo = Recursos.LabelBase.EstiloControl.Resaltado
        Me.uxtxtCosteLaboralTotal.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtCosteLaboralTotal.Formato = Nothing
        Me.uxtxtCosteLaboralTotal.ForzarCero = True
        Me.uxtxtCosteLaboralTotal.Label.AutoSize = True
        Me.uxtxtCosteLaboralTotal.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCosteLaboralTotal.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtCosteLaboralTotal.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCosteLaboralTotal.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCosteLaboralTotal.Label.Size = New System.Drawing.Size(72, 13)
        Me.uxtxtCosteLaboralTotal.Label.TabIndex = 0
        Me.uxtxtCosteLaboralTotal.Label.Text = "Coste lab. tot."
        Me.uxtxtCosteLaboralTotal.Location = New System.Drawing.Point(233, 65)
        Me.uxtxtCosteLaboralTotal.MargenPanelControles = 0
        Me.uxtxtCosteLaboralTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCosteLaboralTotal.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCosteLaboralTotal.Name = "uxtxtCosteLaboralTotal"
        Me.uxtxtCosteLaboralTotal.NombreCampo = Nothing
        Me.uxtxtCosteLaboralTotal.NombreParametro = Nothing
        Me.uxtxtCosteLaboralTotal.Size = New System.Drawing.Size(75, 39)
        Me.uxtxtCosteLaboralTotal.TabIndex = 17
        Me.uxtxtCosteLaboralTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtCosteLaboralTotal.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Moneda
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(970, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 13)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "%"
        Me.Label6.Visible = False
        '
        'uxtxtPorcentajeAportacionPrivadaTeorica
        '
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.Bloqueado = True
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.Estilo = Recursos.LabelBase.EstiloControl.Resaltado
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.Formato = Nothing
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.ForzarCero = True
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.Label.AutoSize = True
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.Label.Name = "uxlblEtiqueta"
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.Label.Size = New System.Drawing.Size(103, 13)
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.Label.TabIndex = 0
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.Label.Text = "% aport. priv. teórica"
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.Location = New System.Drawing.Point(862, 65)
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.MargenPanelControles = 15
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.Name = "uxtxtPorcentajeAportacionPrivadaTeorica"
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.NombreCampo = Nothing
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.NombreParametro = Nothing
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.Size = New System.Drawing.Size(108, 39)
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.TabIndex = 29
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Moneda
        Me.uxtxtPorcentajeAportacionPrivadaTeorica.Visible = False
        '
        'Label40
        '
        Me.Label40.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(429, 46)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(84, 13)
        Me.Label40.TabIndex = 8
        Me.Label40.Text = "€/ hora alumnos"
        '
        'Label36
        '
        Me.Label36.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(211, 86)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(23, 13)
        Me.Label36.TabIndex = 18
        Me.Label36.Text = "€/h"
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(735, 86)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(13, 13)
        Me.Label28.TabIndex = 28
        Me.Label28.Text = "€"
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(621, 86)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 13)
        Me.Label27.TabIndex = 26
        Me.Label27.Text = "€"
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(535, 86)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(13, 13)
        Me.Label26.TabIndex = 24
        Me.Label26.Text = "€"
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(429, 86)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 13)
        Me.Label25.TabIndex = 22
        Me.Label25.Text = "€"
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(310, 86)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 13)
        Me.Label24.TabIndex = 20
        Me.Label24.Text = "€"
        '
        'uxtxtPorcentajeAportacionPrivadaReal
        '
        Me.uxtxtPorcentajeAportacionPrivadaReal.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxtxtPorcentajeAportacionPrivadaReal.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtPorcentajeAportacionPrivadaReal.Bloqueado = True
        Me.uxtxtPorcentajeAportacionPrivadaReal.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtPorcentajeAportacionPrivadaReal.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtPorcentajeAportacionPrivadaReal.Estilo = Recursos.LabelBase.EstiloControl.Resaltado
        Me.uxtxtPorcentajeAportacionPrivadaReal.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtPorcentajeAportacionPrivadaReal.Formato = Nothing
        Me.uxtxtPorcentajeAportacionPrivadaReal.ForzarCero = True
        Me.uxtxtPorcentajeAportacionPrivadaReal.Label.AutoSize = True
        Me.uxtxtPorcentajeAportacionPrivadaReal.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtPorcentajeAportacionPrivadaReal.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtPorcentajeAportacionPrivadaReal.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtPorcentajeAportacionPrivadaReal.Label.Name = "uxlblEtiqueta"
        Me.uxtxtPorcentajeAportacionPrivadaReal.Label.Size = New System.Drawing.Size(88, 13)
        Me.uxtxtPorcentajeAportacionPrivadaReal.Label.TabIndex = 0
        Me.uxtxtPorcentajeAportacionPrivadaReal.Label.Text = "% aport. priv. real"
        Me.uxtxtPorcentajeAportacionPrivadaReal.Location = New System.Drawing.Point(748, 65)
        Me.uxtxtPorcentajeAportacionPrivadaReal.MargenPanelControles = 15
        Me.uxtxtPorcentajeAportacionPrivadaReal.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtPorcentajeAportacionPrivadaReal.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtPorcentajeAportacionPrivadaReal.Name = "uxtxtPorcentajeAportacionPrivadaReal"
        Me.uxtxtPorcentajeAportacionPrivadaReal.NombreCampo = Nothing
        Me.uxtxtPorcentajeAportacionPrivadaReal.NombreParametro = Nothing
        Me.uxtxtPorcentajeAportacionPrivadaReal.Size = New System.Drawing.Size(99, 39)
        Me.uxtxtPorcentajeAportacionPrivadaReal.TabIndex = 27
        Me.uxtxtPorcentajeAportacionPrivadaReal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtPorcentajeAportacionPrivadaReal.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Moneda
        '
        'uxtxtImporteBonificable
        '
        Me.uxtxtImporteBonificable.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxtxtImporteBonificable.AutoCubrir = False
        Me.uxtxtImporteBonificable.AutoGuardar = False
        Me.uxtxtImporteBonificable.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtImporteBonificable.Bloqueado = True
        Me.uxtxtImporteBonificable.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtImporteBonificable.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtImporteBonificable.Estilo = Recursos.LabelBase.EstiloControl.Resaltado
        Me.uxtxtImporteBonificable.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtImporteBonificable.Formato = Nothing
        Me.uxtxtImporteBonificable.ForzarCero = True
        Me.uxtxtImporteBonificable.Label.AutoSize = True
        Me.uxtxtImporteBonificable.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtImporteBonificable.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtImporteBonificable.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtImporteBonificable.Label.Name = "uxlblEtiqueta"
        Me.uxtxtImporteBonificable.Label.Size = New System.Drawing.Size(56, 13)
        Me.uxtxtImporteBonificable.Label.TabIndex = 0
        Me.uxtxtImporteBonificable.Label.Text = "Imp. bonif."
        Me.uxtxtImporteBonificable.Location = New System.Drawing.Point(548, 65)
        Me.uxtxtImporteBonificable.MargenPanelControles = -15
        Me.uxtxtImporteBonificable.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtImporteBonificable.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtImporteBonificable.Name = "uxtxtImporteBonificable"
        Me.uxtxtImporteBonificable.NombreCampo = "ImporteBonificable"
        Me.uxtxtImporteBonificable.NombreParametro = "@ImporteBonificable"
        Me.uxtxtImporteBonificable.Size = New System.Drawing.Size(71, 39)
        Me.uxtxtImporteBonificable.TabIndex = 23
        Me.uxtxtImporteBonificable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtImporteBonificable.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Moneda
        '
        'uxtxtCosteMaximoBonificable
        '
        Me.uxtxtCosteMaximoBonificable.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxtxtCosteMaximoBonificable.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCosteMaximoBonificable.Bloqueado = True
        Me.uxtxtCosteMaximoBonificable.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCosteMaximoBonificable.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCosteMaximoBonificable.Estilo = Recursos.LabelBase.EstiloControl.Resaltado
        Me.uxtxtCosteMaximoBonificable.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtCosteMaximoBonificable.Formato = Nothing
        Me.uxtxtCosteMaximoBonificable.ForzarCero = True
        Me.uxtxtCosteMaximoBonificable.Label.AutoSize = True
        Me.uxtxtCosteMaximoBonificable.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCosteMaximoBonificable.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtCosteMaximoBonificable.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCosteMaximoBonificable.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCosteMaximoBonificable.Label.Size = New System.Drawing.Size(88, 13)
        Me.uxtxtCosteMaximoBonificable.Label.TabIndex = 0
        Me.uxtxtCosteMaximoBonificable.Label.Text = "Coste máx. bonif."
        Me.uxtxtCosteMaximoBonificable.Location = New System.Drawing.Point(442, 65)
        Me.uxtxtCosteMaximoBonificable.MargenPanelControles = 10
        Me.uxtxtCosteMaximoBonificable.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCosteMaximoBonificable.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCosteMaximoBonificable.Name = "uxtxtCosteMaximoBonificable"
        Me.uxtxtCosteMaximoBonificable.NombreCampo = Nothing
        Me.uxtxtCosteMaximoBonificable.NombreParametro = Nothing
        Me.uxtxtCosteMaximoBonificable.Size = New System.Drawing.Size(91, 39)
        Me.uxtxtCosteMaximoBonificable.TabIndex = 21
        Me.uxtxtCosteMaximoBonificable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtCosteMaximoBonificable.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Moneda
        '
        'uxcmbCosteMedioHora
        '
        Me.uxcmbCosteMedioHora.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxcmbCosteMedioHora.AutoCargarDatos = True
        Me.uxcmbCosteMedioHora.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbCosteMedioHora.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbCosteMedioHora.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbCosteMedioHora.Estilo = Recursos.LabelBase.EstiloControl.Resaltado
        Me.uxcmbCosteMedioHora.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxcmbCosteMedioHora.FormularioLink = Nothing
        Me.uxcmbCosteMedioHora.Label.AutoSize = True
        Me.uxcmbCosteMedioHora.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbCosteMedioHora.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbCosteMedioHora.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbCosteMedioHora.Label.Name = "uxlblEtiqueta"
        Me.uxcmbCosteMedioHora.Label.Size = New System.Drawing.Size(89, 13)
        Me.uxcmbCosteMedioHora.Label.TabIndex = 0
        Me.uxcmbCosteMedioHora.Label.Text = "Coste medio hora"
        Me.uxcmbCosteMedioHora.Location = New System.Drawing.Point(121, 65)
        Me.uxcmbCosteMedioHora.MargenPanelControles = -15
        Me.uxcmbCosteMedioHora.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbCosteMedioHora.MiembroMostrar = "CosteHoraMedio"
        Me.uxcmbCosteMedioHora.MiembroValor = "IdCosteHoraMedio"
        Me.uxcmbCosteMedioHora.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbCosteMedioHora.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Seleccion1
        Me.uxcmbCosteMedioHora.Name = "uxcmbCosteMedioHora"
        Me.uxcmbCosteMedioHora.NombreCampo = "CosteHoraMedio"
        Me.uxcmbCosteMedioHora.NombreParametro = "@CosteHoraMedio"
        Me.uxcmbCosteMedioHora.ProcSelect = "up_fe_CostesHorasMedios_Select"
        Me.uxcmbCosteMedioHora.Size = New System.Drawing.Size(88, 39)
        Me.uxcmbCosteMedioHora.TabIndex = 16
        '
        'uxnumHorasJornadaLaboral
        '
        Me.uxnumHorasJornadaLaboral.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxnumHorasJornadaLaboral.BackColor = System.Drawing.Color.Transparent
        Me.uxnumHorasJornadaLaboral.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumHorasJornadaLaboral.DecimalPlaces = 0
        Me.uxnumHorasJornadaLaboral.Estilo = Recursos.LabelBase.EstiloControl.Resaltado
        Me.uxnumHorasJornadaLaboral.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxnumHorasJornadaLaboral.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxnumHorasJornadaLaboral.Label.AutoSize = True
        Me.uxnumHorasJornadaLaboral.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnumHorasJornadaLaboral.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxnumHorasJornadaLaboral.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnumHorasJornadaLaboral.Label.Name = "uxlblEtiqueta"
        Me.uxnumHorasJornadaLaboral.Label.Size = New System.Drawing.Size(93, 13)
        Me.uxnumHorasJornadaLaboral.Label.TabIndex = 0
        Me.uxnumHorasJornadaLaboral.Label.Text = "Horas jornada lab."
        Me.uxnumHorasJornadaLaboral.Location = New System.Drawing.Point(10, 65)
        Me.uxnumHorasJornadaLaboral.MargenPanelControles = 10
        Me.uxnumHorasJornadaLaboral.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnumHorasJornadaLaboral.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.uxnumHorasJornadaLaboral.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnumHorasJornadaLaboral.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnumHorasJornadaLaboral.Name = "uxnumHorasJornadaLaboral"
        Me.uxnumHorasJornadaLaboral.NombreCampo = "HorasJornadaLaboral"
        Me.uxnumHorasJornadaLaboral.NombreParametro = "@HorasJornadaLaboral"
        Me.uxnumHorasJornadaLaboral.Size = New System.Drawing.Size(106, 39)
        Me.uxnumHorasJornadaLaboral.TabIndex = 15
        Me.uxnumHorasJornadaLaboral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnumHorasJornadaLaboral.ThousandsSeparator = False
        Me.uxnumHorasJornadaLaboral.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxtxtModuloEconomicoEstandar
        '
        Me.uxtxtModuloEconomicoEstandar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uxtxtModuloEconomicoEstandar.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtModuloEconomicoEstandar.Bloqueado = True
        Me.uxtxtModuloEconomicoEstandar.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtModuloEconomicoEstandar.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtModuloEconomicoEstandar.Estilo = Recursos.LabelBase.EstiloControl.Resaltado
        Me.uxtxtModuloEconomicoEstandar.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtModuloEconomicoEstandar.Formato = Nothing
        Me.uxtxtModuloEconomicoEstandar.ForzarCero = True
        Me.uxtxtModuloEconomicoEstandar.Label.AutoSize = True
        Me.uxtxtModuloEconomicoEstandar.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtModuloEconomicoEstandar.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtModuloEconomicoEstandar.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtModuloEconomicoEstandar.Label.Name = "uxlblEtiqueta"
    End Sub

End Class
