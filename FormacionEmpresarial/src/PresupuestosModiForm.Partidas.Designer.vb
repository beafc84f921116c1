Partial Public Class PresupuestosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim FilaCombo1 As New Recursos.ComboBoxI.CustomTableRow
        Dim FilaCombo2 As New Recursos.ComboBoxI.CustomTableRow
        Dim CeldaEstiloPrecio As New System.Windows.Forms.DataGridViewCellStyle
        Dim CeldaEstiloImporte As New System.Windows.Forms.DataGridViewCellStyle
        Dim FilaToolTip1 As New Recursos.Comun.ControlUX.ToolTipRow

        '
        'uxnumDescuento
        '
        Me.uxnumDescuento.Label.Size = New System.Drawing.Size(59, 13)
        Me.uxnumDescuento.Label.TabIndex = 0
        Me.uxnumDescuento.Label.Text = "Descuento"
        Me.uxnumDescuento.Location = New System.Drawing.Point(309, 243)
        Me.uxnumDescuento.MargenPanelControles = -50
        Me.uxnumDescuento.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnumDescuento.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.uxnumDescuento.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnumDescuento.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnumDescuento.Name = "uxnumDescuento"
        Me.uxnumDescuento.NombreCampo = "Descuento"
        Me.uxnumDescuento.NombreParametro = "@Descuento"
        Me.uxnumDescuento.Size = New System.Drawing.Size(193, 24)
        Me.uxnumDescuento.TabIndex = 19
        Me.uxnumDescuento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnumDescuento.ThousandsSeparator = False
        Me.uxnumDescuento.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxcmbTipo
        '
        Me.uxcmbTipo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxcmbTipo.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipo.ColorFoco = System.Drawing.Color.LightCyan
        FilaCombo1.Nombre = "Partida"
        FilaCombo1.Valor = 0
        FilaCombo2.Nombre = "Material"
        FilaCombo2.Valor = 1
        Me.uxcmbTipo.CustomTable.Add(FilaCombo1)
        Me.uxcmbTipo.CustomTable.Add(FilaCombo2)
        Me.uxcmbTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbTipo.Estilo = Recursos.LabelBase.EstiloControl.EstiloNormal
        Me.uxcmbTipo.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.EstiloInterno
        Me.uxcmbTipo.FormularioLink = Nothing
        Me.uxcmbTipo.Label.AutoSize = True
        Me.uxcmbTipo.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipo.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbTipo.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbTipo.Label.Name = "uxlblEtiqueta"
        Me.uxcmbTipo.Label.Size = New System.Drawing.Size(28, 13)
        Me.uxcmbTipo.Label.TabIndex = 0
        Me.uxcmbTipo.Label.Text = "Tipo"
        Me.uxcmbTipo.Location = New System.Drawing.Point(29, 19)
        Me.uxcmbTipo.MargenPanelControles = -75
        Me.uxcmbTipo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbTipo.MiembroMostrar = Nothing
        Me.uxcmbTipo.MiembroValor = Nothing
        Me.uxcmbTipo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbTipo.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.AceptaMultiple
        Me.uxcmbTipo.Name = "uxcmbTipo"
        Me.uxcmbTipo.NombreCampo = Nothing
        Me.uxcmbTipo.NombreParametro = Nothing
        Me.uxcmbTipo.ProcSelect = Nothing
        Me.uxcmbTipo.SeleccionarSiempre = True
        Me.uxcmbTipo.Size = New System.Drawing.Size(203, 24)
        Me.uxcmbTipo.TabIndex = 0
        Me.uxcmbTipo.UsarComboEscribe = True
        Me.uxcmbTipo.UsarCustomTable = True
        '
        'Label50
        '
        Me.Label50.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(878, 245)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(13, 13)
        Me.Label50.TabIndex = 25
        Me.Label50.Text = "€"
        '
        'uxtxtCantidad
        '
        Me.uxtxtCantidad.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtCantidad.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtCantidad.ForzarCero = True
        Me.uxtxtCantidad.Location = New System.Drawing.Point(723, 64)
        Me.uxtxtCantidad.Name = "uxtxtCantidad"
        Me.uxtxtCantidad.Size = New System.Drawing.Size(49, 21)
        Me.uxtxtCantidad.TabIndex = 9
        Me.uxtxtCantidad.Text = "0"
        Me.uxtxtCantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtCantidad.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Numérico
        '
        'uxtxtTotalImportePartidas
        '
        Me.uxtxtTotalImportePartidas.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtTotalImportePartidas.BackColor = System.Drawing.SystemColors.Window
        Me.uxtxtTotalImportePartidas.Bloqueado = True
        Me.uxtxtTotalImportePartidas.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtTotalImportePartidas.ForzarCero = True
        Me.uxtxtTotalImportePartidas.Location = New System.Drawing.Point(748, 219)
        Me.uxtxtTotalImportePartidas.Name = "uxtxtTotalImportePartidas"
        Me.uxtxtTotalImportePartidas.Size = New System.Drawing.Size(123, 21)
        Me.uxtxtTotalImportePartidas.TabIndex = 22
        Me.uxtxtTotalImportePartidas.Text = "0"
        Me.uxtxtTotalImportePartidas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtTotalImportePartidas.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Moneda
        '
        'uxtxtImporte
        '
        Me.uxtxtImporte.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtImporte.BackColor = System.Drawing.SystemColors.Window
        Me.uxtxtImporte.Bloqueado = True
        Me.uxtxtImporte.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtImporte.ForzarCero = True
        Me.uxtxtImporte.Location = New System.Drawing.Point(778, 64)
        Me.uxtxtImporte.Name = "uxtxtImporte"
        Me.uxtxtImporte.Size = New System.Drawing.Size(87, 21)
        Me.uxtxtImporte.TabIndex = 11
        Me.uxtxtImporte.Text = "0"
        Me.uxtxtImporte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtImporte.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Moneda
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(721, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 13)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "Cantidad"
        '
        'uxnumPorcentajeMargen
        '
        Me.uxnumPorcentajeMargen.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxnumPorcentajeMargen.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumPorcentajeMargen.DecimalPlaces = 2
        Me.uxnumPorcentajeMargen.Location = New System.Drawing.Point(87, 243)
        Me.uxnumPorcentajeMargen.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.uxnumPorcentajeMargen.Name = "uxnumPorcentajeMargen"
        Me.uxnumPorcentajeMargen.Size = New System.Drawing.Size(117, 21)
        Me.uxnumPorcentajeMargen.TabIndex = 17
        Me.uxnumPorcentajeMargen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnumPorcentajeMargen.Visible = False
        '
        'uxnumPrecio
        '
        Me.uxnumPrecio.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxnumPrecio.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumPrecio.DecimalPlaces = 2
        Me.uxnumPrecio.Location = New System.Drawing.Point(489, 64)
        Me.uxnumPrecio.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.uxnumPrecio.Name = "uxnumPrecio"
        Me.uxnumPrecio.Size = New System.Drawing.Size(108, 21)
        Me.uxnumPrecio.TabIndex = 5
        Me.uxnumPrecio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(210, 245)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(18, 13)
        Me.Label39.TabIndex = 18
        Me.Label39.Text = "%"
        Me.Label39.Visible = False
        '
        'Label41
        '
        Me.Label41.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(24, 245)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(57, 13)
        Me.Label41.TabIndex = 16
        Me.Label41.Text = "% margen"
        Me.Label41.Visible = False
        '
        'Label33
        '
        Me.Label33.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(877, 219)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(13, 13)
        Me.Label33.TabIndex = 23
        Me.Label33.Text = "€"
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(672, 219)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(70, 13)
        Me.Label32.TabIndex = 21
        Me.Label32.Text = "Total importe"
        '
        'uxgrdPartida
        '
        Me.uxgrdPartida.AllowUserToAddRows = False
        Me.uxgrdPartida.AllowUserToDeleteRows = False
        Me.uxgrdPartida.AllowUserToResizeColumns = False
        Me.uxgrdPartida.AllowUserToResizeRows = False
        Me.uxgrdPartida.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxgrdPartida.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdPartida.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdPresupuestoPartida, Me.uxColumnIdPresupuesto, Me.uxColumnIdTipoManual, Me.uxColumnIdTipoPartida, Me.uxColumnTipoPartida, Me.uxColumnIdManual, Me.uxColumnIdPartida, Me.uxColumnDescripcion, Me.uxColumnPrecio, Me.uxColumnIdTipoTarifa, Me.uxColumnTipoTarifa, Me.uxColumnCantidad, Me.uxColumnImporte})
        Me.uxgrdPartida.Location = New System.Drawing.Point(8, 91)
        Me.uxgrdPartida.Name = "uxgrdPartida"
        Me.uxgrdPartida.ReadOnly = True
        Me.uxgrdPartida.RowHeadersWidth = 20
        Me.uxgrdPartida.Size = New System.Drawing.Size(885, 122)
        Me.uxgrdPartida.TabIndex = 12
        '
        'uxColumnIdPresupuestoPartida
        '
        Me.uxColumnIdPresupuestoPartida.DataPropertyName = "IdPresupuestoPartida"
        Me.uxColumnIdPresupuestoPartida.HeaderText = "IdPresupuestoPartida"
        Me.uxColumnIdPresupuestoPartida.Name = "uxColumnIdPresupuestoPartida"
        Me.uxColumnIdPresupuestoPartida.ReadOnly = True
        Me.uxColumnIdPresupuestoPartida.Visible = False
        '
        'uxColumnIdPresupuesto
        '
        Me.uxColumnIdPresupuesto.DataPropertyName = "IdPresupuesto"
        Me.uxColumnIdPresupuesto.HeaderText = "IdPresupuesto"
        Me.uxColumnIdPresupuesto.Name = "uxColumnIdPresupuesto"
        Me.uxColumnIdPresupuesto.ReadOnly = True
        Me.uxColumnIdPresupuesto.Visible = False
        '
        'uxColumnIdTipoManual
        '
        Me.uxColumnIdTipoManual.DataPropertyName = "IdTipoManual"
        Me.uxColumnIdTipoManual.HeaderText = "IdTipoManual"
        Me.uxColumnIdTipoManual.Name = "uxColumnIdTipoManual"
        Me.uxColumnIdTipoManual.ReadOnly = True
        Me.uxColumnIdTipoManual.Visible = False
        '
        'uxColumnIdTipoPartida
        '
        Me.uxColumnIdTipoPartida.DataPropertyName = "IdTipoPartida"
        Me.uxColumnIdTipoPartida.HeaderText = "IdTipoPartida"
        Me.uxColumnIdTipoPartida.Name = "uxColumnIdTipoPartida"
        Me.uxColumnIdTipoPartida.ReadOnly = True
        Me.uxColumnIdTipoPartida.Visible = False
        '
        'uxColumnTipoPartida
        '
        Me.uxColumnTipoPartida.DataPropertyName = "TipoPartida"
        Me.uxColumnTipoPartida.HeaderText = "Tipo partida"
        Me.uxColumnTipoPartida.Name = "uxColumnTipoPartida"
        Me.uxColumnTipoPartida.ReadOnly = True
        Me.uxColumnTipoPartida.Width = 205
        '
        'uxColumnIdManual
        '
        Me.uxColumnIdManual.DataPropertyName = "IdManual"
        Me.uxColumnIdManual.HeaderText = "IdManual"
        Me.uxColumnIdManual.Name = "uxColumnIdManual"
        Me.uxColumnIdManual.ReadOnly = True
        Me.uxColumnIdManual.Visible = False
        '
        'uxColumnIdPartida
        '
        Me.uxColumnIdPartida.DataPropertyName = "IdPartida"
        Me.uxColumnIdPartida.HeaderText = "IdPartida"
        Me.uxColumnIdPartida.Name = "uxColumnIdPartida"
        Me.uxColumnIdPartida.ReadOnly = True
        Me.uxColumnIdPartida.Visible = False
        '
        'uxColumnDescripcion
        '
        Me.uxColumnDescripcion.DataPropertyName = "Descripcion"
        Me.uxColumnDescripcion.HeaderText = "Descripción"
        Me.uxColumnDescripcion.Name = "uxColumnDescripcion"
        Me.uxColumnDescripcion.ReadOnly = True
        Me.uxColumnDescripcion.Width = 255
        '
        'uxColumnPrecio
        '
        Me.uxColumnPrecio.DataPropertyName = "Precio"
        CeldaEstiloPrecio.Format = "C2"
        CeldaEstiloPrecio.NullValue = "0"
        Me.uxColumnPrecio.DefaultCellStyle = CeldaEstiloPrecio
        Me.uxColumnPrecio.HeaderText = "Precio"
        Me.uxColumnPrecio.Name = "uxColumnPrecio"
        Me.uxColumnPrecio.ReadOnly = True
        Me.uxColumnPrecio.Width = 113
        '
        'uxColumnIdTipoTarifa
        '
        Me.uxColumnIdTipoTarifa.DataPropertyName = "IdTipoTarifa"
        Me.uxColumnIdTipoTarifa.HeaderText = "IdTipoTarifa"
        Me.uxColumnIdTipoTarifa.Name = "uxColumnIdTipoTarifa"
        Me.uxColumnIdTipoTarifa.ReadOnly = True
        Me.uxColumnIdTipoTarifa.Visible = False
        '
        'uxColumnTipoTarifa
        '
        Me.uxColumnTipoTarifa.DataPropertyName = "TipoTarifa"
        Me.uxColumnTipoTarifa.HeaderText = "Tipo tarifa"
        Me.uxColumnTipoTarifa.Name = "uxColumnTipoTarifa"
        Me.uxColumnTipoTarifa.ReadOnly = True
        Me.uxColumnTipoTarifa.Width = 120
        '
        'uxColumnCantidad
        '
        Me.uxColumnCantidad.DataPropertyName = "Cantidad"
        Me.uxColumnCantidad.HeaderText = "Cantidad"
        Me.uxColumnCantidad.Name = "uxColumnCantidad"
        Me.uxColumnCantidad.ReadOnly = True
        Me.uxColumnCantidad.Width = 53
        '
        'uxColumnImporte
        '
        Me.uxColumnImporte.DataPropertyName = "Importe"
        CeldaEstiloImporte.Format = "C2"
        CeldaEstiloImporte.NullValue = "0"
        Me.uxColumnImporte.DefaultCellStyle = CeldaEstiloImporte
        Me.uxColumnImporte.HeaderText = "Importe"
        Me.uxColumnImporte.Name = "uxColumnImporte"
        Me.uxColumnImporte.ReadOnly = True
        Me.uxColumnImporte.Width = 90
        '
        'Label31
        '
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(777, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(45, 13)
        Me.Label31.TabIndex = 10
        Me.Label31.Text = "Importe"
        '
        'uxcmbTipoTarifa
        '
        Me.uxcmbTipoTarifa.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxcmbTipoTarifa.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxcmbTipoTarifa.FormattingEnabled = True
        Me.uxcmbTipoTarifa.Location = New System.Drawing.Point(603, 64)
        Me.uxcmbTipoTarifa.MiembroMostrar = Nothing
        Me.uxcmbTipoTarifa.MiembroValor = Nothing
        Me.uxcmbTipoTarifa.Name = "uxcmbTipoTarifa"
        Me.uxcmbTipoTarifa.ProcSelect = Nothing
        Me.uxcmbTipoTarifa.SeleccionarSiempre = True
        Me.uxcmbTipoTarifa.Size = New System.Drawing.Size(114, 21)
        Me.uxcmbTipoTarifa.TabIndex = 7
        Me.uxcmbTipoTarifa.UsarComboEscribe = True
        '
        'uxlblTipoTarifa
        '
        Me.uxlblTipoTarifa.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxlblTipoTarifa.AutoSize = True
        Me.uxlblTipoTarifa.Location = New System.Drawing.Point(604, 48)
        Me.uxlblTipoTarifa.Name = "uxlblTipoTarifa"
        Me.uxlblTipoTarifa.Size = New System.Drawing.Size(56, 13)
        Me.uxlblTipoTarifa.TabIndex = 6
        Me.uxlblTipoTarifa.Text = "Tipo tarifa"
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(492, 49)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(36, 13)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "Precio"
        '
        'uxcmbTiposPartida
        '
        Me.uxcmbTiposPartida.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxcmbTiposPartida.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxcmbTiposPartida.FormattingEnabled = True
        Me.uxcmbTiposPartida.Location = New System.Drawing.Point(27, 64)
        Me.uxcmbTiposPartida.MiembroMostrar = Nothing
        Me.uxcmbTiposPartida.MiembroValor = Nothing
        Me.uxcmbTiposPartida.Name = "uxcmbTiposPartida"
        Me.uxcmbTiposPartida.ProcSelect = Nothing
        Me.uxcmbTiposPartida.SeleccionarSiempre = True
        Me.uxcmbTiposPartida.Size = New System.Drawing.Size(205, 21)
        Me.uxcmbTiposPartida.TabIndex = 2
        Me.uxcmbTiposPartida.UsarComboEscribe = True
        '
        'uxlblTiposPartida
        '
        Me.uxlblTiposPartida.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxlblTiposPartida.AutoSize = True
        Me.uxlblTiposPartida.Location = New System.Drawing.Point(26, 50)
        Me.uxlblTiposPartida.Name = "uxlblTiposPartida"
        Me.uxlblTiposPartida.Size = New System.Drawing.Size(64, 13)
        Me.uxlblTiposPartida.TabIndex = 1
        Me.uxlblTiposPartida.Text = "Tipo partida"
        '
        'uxfndDescripcion
        '
        Me.uxfndDescripcion.AnchoCompletoListBox = True
        Me.uxfndDescripcion.AnchoListBox = 0
        Me.uxfndDescripcion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxfndDescripcion.AutoCargarDatos = True
        Me.uxfndDescripcion.BackColor = System.Drawing.Color.Transparent
        Me.uxfndDescripcion.Buscador = True
        Me.uxfndDescripcion.Caracteres = 2
        Me.uxfndDescripcion.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.MayorIgualCaracteres
        Me.uxfndDescripcion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndDescripcion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndDescripcion.ControlEnlazado = Nothing
        Me.uxfndDescripcion.DataTable = Nothing
        Me.uxfndDescripcion.EscrituraLibre = True
        Me.uxfndDescripcion.Estilo = Recursos.LabelBase.EstiloControl.EstiloSeleccionFlechaCargaAlMostrar
        Me.uxfndDescripcion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.EstiloInterno
        Me.uxfndDescripcion.Habilitado = True
        Me.uxfndDescripcion.IgnorarAcentos = False
        Me.uxfndDescripcion.Label.AutoSize = True
        Me.uxfndDescripcion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndDescripcion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndDescripcion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndDescripcion.Label.Name = "uxlblEtiqueta"
        Me.uxfndDescripcion.Label.Size = New System.Drawing.Size(63, 13)
        Me.uxfndDescripcion.Label.TabIndex = 0
        Me.uxfndDescripcion.Label.Text = "Descripción"
        Me.uxfndDescripcion.Location = New System.Drawing.Point(237, 47)
        Me.uxfndDescripcion.MargenPanelControles = -110
        Me.uxfndDescripcion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndDescripcion.MiembroFiltrar = Nothing
        Me.uxfndDescripcion.MiembroMostrar = ""
        Me.uxfndDescripcion.MiembroValor = Nothing
        Me.uxfndDescripcion.MiembroValorSecundario = Nothing
        Me.uxfndDescripcion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndDescripcion.Name = "uxfndDescripcion"
        Me.uxfndDescripcion.NombreCampo = Nothing
        Me.uxfndDescripcion.NombreCampoMostrar = Nothing
        Me.uxfndDescripcion.NombreParametro = Nothing
        Me.uxfndDescripcion.NombreParametroFiltrado = Nothing
        Me.uxfndDescripcion.ProcSelect = Nothing
        Me.uxfndDescripcion.Size = New System.Drawing.Size(248, 39)
        Me.uxfndDescripcion.TabIndex = 3
        Me.uxfndDescripcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndDescripcion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Carácter
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        '
        'uxtxtObservaciones
        '
        Me.uxtxtObservaciones.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxtxtObservaciones.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtObservaciones.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtObservaciones.Estilo = Recursos.LabelBase.EstiloControl.EstiloNormal
        Me.uxtxtObservaciones.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.EstiloInterno
        Me.uxtxtObservaciones.Formato = Nothing
        Me.uxtxtObservaciones.Label.AutoSize = True
        Me.uxtxtObservaciones.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtObservaciones.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtObservaciones.Label.Name = "uxlblEtiqueta"
        Me.uxtxtObservaciones.Label.Size = New System.Drawing.Size(78, 13)
        Me.uxtxtObservaciones.Label.TabIndex = 0
        Me.uxtxtObservaciones.Label.Text = "Observaciones"
        Me.uxtxtObservaciones.Location = New System.Drawing.Point(19, 676)
        Me.uxtxtObservaciones.MargenPanelControles = -20
        Me.uxtxtObservaciones.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtObservaciones.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtObservaciones.Multiline = True
        Me.uxtxtObservaciones.Name = "uxtxtObservaciones"
        Me.uxtxtObservaciones.NombreCampo = "Observaciones"
        Me.uxtxtObservaciones.NombreParametro = "@Observaciones"
        Me.uxtxtObservaciones.Size = New System.Drawing.Size(434, 56)
        Me.uxtxtObservaciones.TabIndex = 1
        Me.uxtxtObservaciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtObservaciones.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Carácter
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.DataTableTodo = Nothing
        Me.uxMenuGrid.Grid = Nothing
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(186, 186)
        '
        'uxtxtNotas
        '
        Me.uxtxtNotas.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxtxtNotas.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNotas.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtNotas.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtNotas.Estilo = Recursos.LabelBase.EstiloControl.EstiloNormal
        Me.uxtxtNotas.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.EstiloInterno
        Me.uxtxtNotas.Formato = Nothing
        Me.uxtxtNotas.Label.AutoSize = True
        Me.uxtxtNotas.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNotas.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtNotas.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtNotas.Label.Name = "uxlblEtiqueta"
        Me.uxtxtNotas.Label.Size = New System.Drawing.Size(35, 13)
        Me.uxtxtNotas.Label.TabIndex = 0
        Me.uxtxtNotas.Label.Text = "Notas"
        Me.uxtxtNotas.Location = New System.Drawing.Point(465, 676)
        Me.uxtxtNotas.MargenPanelControles = -60
        Me.uxtxtNotas.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtNotas.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtNotas.Multiline = True
        Me.uxtxtNotas.Name = "uxtxtNotas"
        Me.uxtxtNotas.NombreCampo = "Notas"
        Me.uxtxtNotas.NombreParametro = "@Notas"
        Me.uxtxtNotas.Size = New System.Drawing.Size(398, 56)
        Me.uxtxtNotas.TabIndex = 3
        Me.uxtxtNotas.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtNotas.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Carácter
        '
        'uxbtnAmpliarObservaciones
        '
        Me.uxbtnAmpliarObservaciones.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxbtnAmpliarObservaciones.ControlAsociado = Me.uxtxtObservaciones
        Me.uxbtnAmpliarObservaciones.Location = New System.Drawing.Point(76, 704)
        Me.uxbtnAmpliarObservaciones.Name = "uxbtnAmpliarObservaciones"
        Me.uxbtnAmpliarObservaciones.Size = New System.Drawing.Size(23, 23)
        Me.uxbtnAmpliarObservaciones.TabIndex = 2
        Me.uxbtnAmpliarObservaciones.Texto = Nothing
        Me.uxbtnAmpliarObservaciones.Titulo = Nothing
        Me.uxbtnAmpliarObservaciones.UseVisualStyleBackColor = True
        '
        'uxbtnAmpliarNotas
        '
        Me.uxbtnAmpliarNotas.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uxbtnAmpliarNotas.ControlAsociado = Me.uxtxtNotas
        Me.uxbtnAmpliarNotas.Location = New System.Drawing.Point(483, 704)
        Me.uxbtnAmpliarNotas.Name = "uxbtnAmpliarNotas"
        Me.uxbtnAmpliarNotas.Size = New System.Drawing.Size(23, 23)
        Me.uxbtnAmpliarNotas.TabIndex = 4
        Me.uxbtnAmpliarNotas.Texto = Nothing
        Me.uxbtnAmpliarNotas.Titulo = Nothing
        Me.uxbtnAmpliarNotas.UseVisualStyleBackColor = True
        '
        'PresupuestosModiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(1016, 740)
        Me.Controls.Add(Me.uxbtnAmpliarNotas)
        Me.Controls.Add(Me.uxbtnAmpliarObservaciones)
        Me.Controls.Add(Me.uxtxtNotas)
        Me.Controls.Add(Me.uxtxtObservaciones)
        Me.Controls.Add(Me.uxGroupBox)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "PresupuestosModiForm"
        Me.NombreId = "@IdPresupuesto"
        Me.NombreIdRegistro = "IdPresupuesto"
        Me.ProcDelete = "up_fe_Presupuestos_Delete"
        Me.ProcInsert = "up_fe_Presupuestos_Insert"
        Me.ProcSelect = "up_fe_Presupuestos_Select"
        Me.ProcUpdate = "up_fe_Presupuestos_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Banco16"
        Me.Text = "Añadir / modificar presupuestos"
        FilaToolTip1.Control = Me.uxbtnWeb
        FilaToolTip1.Texto = "Fundación Tripartita"
        Me.ToolTipColeccion.Add(FilaToolTip1)
        Me.uxGroupBox.ResumeLayout(False)
        Me.uxGroupBox.PerformLayout()
        CType(Me.uxnumNumeroJornadas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxpnlAportacionPrivada.ResumeLayout(False)
        Me.uxpnlAportacionPrivada.PerformLayout()
        CType(Me.uxnumCreditoDisponible, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgrpAccionCatalogo.ResumeLayout(False)
        Me.uxgrpAccionCatalogo.PerformLayout()
        CType(Me.uxnumPorcentajeDescuento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxnumPrecioAlumnoCatalogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgrpGestionBonificacion.ResumeLayout(False)
        Me.uxgrpGestionBonificacion.PerformLayout()
        CType(Me.uxnumPrecioImparticion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxnumPrecioAlumnoGestionBonificacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgrpAccionAMedida.ResumeLayout(False)
        Me.uxgrpAccionAMedida.PerformLayout()
        CType(Me.uxnumPorcentajeMargen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxnumPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrdPartida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
