<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModulosEconomicosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim De As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim A As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim Incremento As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim Parametroguardar1 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Tooltiprow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim Tooltiprow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxGroupBox = New System.Windows.Forms.GroupBox()
        Me.uxgrdModuloEconomicoIncremento = New Recursos.MultiDataGridView(Me.components)
        Me.uxnumTeleformacion = New Recursos.LabelNumeric()
        Me.uxnumDistancia = New Recursos.LabelNumeric()
        Me.uxnumPresencialMedioSuperior = New Recursos.LabelNumeric()
        Me.uxnumPresencialBasico = New Recursos.LabelNumeric()
        Me.uxpckAño = New Recursos.LabelDate()
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.uxColumnIdModuloEconomicoIncremento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdModuloEconomico = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnMinimo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnMaximo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIncremento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxGroupBox.SuspendLayout()
        CType(Me.uxgrdModuloEconomicoIncremento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(334, 358)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(400, 358)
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
        Me.uxGroupBox.Controls.Add(Me.Label4)
        Me.uxGroupBox.Controls.Add(Me.Label3)
        Me.uxGroupBox.Controls.Add(Me.Label2)
        Me.uxGroupBox.Controls.Add(Me.Label1)
        Me.uxGroupBox.Controls.Add(Me.uxgrdModuloEconomicoIncremento)
        Me.uxGroupBox.Controls.Add(Me.uxnumTeleformacion)
        Me.uxGroupBox.Controls.Add(Me.uxnumDistancia)
        Me.uxGroupBox.Controls.Add(Me.uxnumPresencialMedioSuperior)
        Me.uxGroupBox.Controls.Add(Me.uxnumPresencialBasico)
        Me.uxGroupBox.Controls.Add(Me.uxpckAño)
        Me.uxGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.uxGroupBox.Name = "uxGroupBox"
        Me.uxGroupBox.Size = New System.Drawing.Size(448, 340)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Datos del módulo económico"
        '
        'uxgrdModuloEconomicoIncremento
        '
        Me.uxgrdModuloEconomicoIncremento.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdModuloEconomicoIncremento.CampoId = "IdModuloEconomicoIncremento"
        Me.uxgrdModuloEconomicoIncremento.CampoOrdenacion = Nothing
        Me.uxgrdModuloEconomicoIncremento.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdModuloEconomicoIncremento.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdModuloEconomicoIncremento, Me.uxColumnIdModuloEconomico, Me.uxColumnMinimo, Me.uxColumnMaximo, Me.uxColumnIncremento})
        Me.uxgrdModuloEconomicoIncremento.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.uxgrdModuloEconomicoIncremento.Location = New System.Drawing.Point(16, 144)
        Me.uxgrdModuloEconomicoIncremento.MinimumSize = New System.Drawing.Size(100, 46)
        Me.uxgrdModuloEconomicoIncremento.Name = "uxgrdModuloEconomicoIncremento"
        Me.uxgrdModuloEconomicoIncremento.ParametroId = "@IdModuloEconomicoIncremento"
        De.NombreColumna = "IdModuloEconomico"
        De.NombreParametro = "@IdModuloEconomico"
        De.TipoDato = System.Data.SqlDbType.Int
        De.ValorPorDefecto = Nothing
        A.NombreColumna = "Minimo"
        A.NombreParametro = "@Minimo"
        A.TipoDato = System.Data.SqlDbType.Int
        A.ValorPorDefecto = Nothing
        Incremento.NombreColumna = "Maximo"
        Incremento.NombreParametro = "@Maximo"
        Incremento.TipoDato = System.Data.SqlDbType.Int
        Incremento.ValorPorDefecto = Nothing
        Parametroguardar1.NombreColumna = "Incremento"
        Parametroguardar1.NombreParametro = "@Incremento"
        Parametroguardar1.TipoDato = System.Data.SqlDbType.Decimal
        Parametroguardar1.ValorPorDefecto = Nothing
        Me.uxgrdModuloEconomicoIncremento.ParametrosGuardar.Add(De)
        Me.uxgrdModuloEconomicoIncremento.ParametrosGuardar.Add(A)
        Me.uxgrdModuloEconomicoIncremento.ParametrosGuardar.Add(Incremento)
        Me.uxgrdModuloEconomicoIncremento.ParametrosGuardar.Add(Parametroguardar1)
        Me.uxgrdModuloEconomicoIncremento.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdModuloEconomico", System.Data.SqlDbType.Int, 0, "IdModuloEconomico"))
        Me.uxgrdModuloEconomicoIncremento.ProcDelete = "up_fe_ModulosEconomicosIncrementos_Delete"
        Me.uxgrdModuloEconomicoIncremento.ProcInsert = "up_fe_ModulosEconomicosIncrementos_Insert"
        Me.uxgrdModuloEconomicoIncremento.ProcSelect = "up_fe_ModulosEconomicosIncrementos_Select"
        Me.uxgrdModuloEconomicoIncremento.ProcUpdate = "up_fe_ModulosEconomicosIncrementos_Update"
        Me.uxgrdModuloEconomicoIncremento.RedimensionarConRuedaRaton = False
        Me.uxgrdModuloEconomicoIncremento.Size = New System.Drawing.Size(414, 182)
        Me.uxgrdModuloEconomicoIncremento.TabIndex = 5
        '
        'uxnumTeleformacion
        '
        Me.uxnumTeleformacion.BackColor = System.Drawing.Color.Transparent
        Me.uxnumTeleformacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumTeleformacion.DecimalPlaces = 2
        Me.uxnumTeleformacion.Estilo = Recursos.LabelBase.EstiloControl.Labels
        Me.uxnumTeleformacion.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxnumTeleformacion.Label.AutoSize = True
        Me.uxnumTeleformacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnumTeleformacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnumTeleformacion.Label.Name = "uxlblEtiqueta"
        Me.uxnumTeleformacion.Label.Size = New System.Drawing.Size(74, 13)
        Me.uxnumTeleformacion.Label.TabIndex = 0
        Me.uxnumTeleformacion.Label.Text = "Teleformación"
        Me.uxnumTeleformacion.Location = New System.Drawing.Point(16, 117)
        Me.uxnumTeleformacion.MargenPanelControles = 20
        Me.uxnumTeleformacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnumTeleformacion.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.uxnumTeleformacion.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnumTeleformacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnumTeleformacion.Name = "uxnumTeleformacion"
        Me.uxnumTeleformacion.NombreCampo = "Teleformacion"
        Me.uxnumTeleformacion.NombreParametro = "@Teleformacion"
        Me.uxnumTeleformacion.Size = New System.Drawing.Size(261, 24)
        Me.uxnumTeleformacion.TabIndex = 4
        Me.uxnumTeleformacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnumTeleformacion.ThousandsSeparator = False
        Me.uxnumTeleformacion.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxnumDistancia
        '
        Me.uxnumDistancia.BackColor = System.Drawing.Color.Transparent
        Me.uxnumDistancia.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumDistancia.DecimalPlaces = 2
        Me.uxnumDistancia.Estilo = Recursos.LabelBase.EstiloControl.Labels
        Me.uxnumDistancia.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxnumDistancia.Label.AutoSize = True
        Me.uxnumDistancia.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnumDistancia.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnumDistancia.Label.Name = "uxlblEtiqueta"
        Me.uxnumDistancia.Label.Size = New System.Drawing.Size(50, 13)
        Me.uxnumDistancia.Label.TabIndex = 0
        Me.uxnumDistancia.Label.Text = "Distancia"
        Me.uxnumDistancia.Location = New System.Drawing.Point(16, 93)
        Me.uxnumDistancia.MargenPanelControles = 20
        Me.uxnumDistancia.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnumDistancia.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.uxnumDistancia.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnumDistancia.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnumDistancia.Name = "uxnumDistancia"
        Me.uxnumDistancia.NombreCampo = "Distancia"
        Me.uxnumDistancia.NombreParametro = "@Distancia"
        Me.uxnumDistancia.Size = New System.Drawing.Size(261, 24)
        Me.uxnumDistancia.TabIndex = 3
        Me.uxnumDistancia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnumDistancia.ThousandsSeparator = False
        Me.uxnumDistancia.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxnumPresencialMedioSuperior
        '
        Me.uxnumPresencialMedioSuperior.BackColor = System.Drawing.Color.Transparent
        Me.uxnumPresencialMedioSuperior.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumPresencialMedioSuperior.DecimalPlaces = 2
        Me.uxnumPresencialMedioSuperior.Estilo = Recursos.LabelBase.EstiloControl.Labels
        Me.uxnumPresencialMedioSuperior.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxnumPresencialMedioSuperior.Label.AutoSize = True
        Me.uxnumPresencialMedioSuperior.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnumPresencialMedioSuperior.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnumPresencialMedioSuperior.Label.Name = "uxlblEtiqueta"
        Me.uxnumPresencialMedioSuperior.Label.Size = New System.Drawing.Size(129, 13)
        Me.uxnumPresencialMedioSuperior.Label.TabIndex = 0
        Me.uxnumPresencialMedioSuperior.Label.Text = "Presencial medio/superior"
        Me.uxnumPresencialMedioSuperior.Location = New System.Drawing.Point(16, 69)
        Me.uxnumPresencialMedioSuperior.MargenPanelControles = 20
        Me.uxnumPresencialMedioSuperior.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnumPresencialMedioSuperior.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.uxnumPresencialMedioSuperior.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnumPresencialMedioSuperior.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnumPresencialMedioSuperior.Name = "uxnumPresencialMedioSuperior"
        Me.uxnumPresencialMedioSuperior.NombreCampo = "PresencialMedioSuperior"
        Me.uxnumPresencialMedioSuperior.NombreParametro = "@PresencialMedioSuperior"
        Me.uxnumPresencialMedioSuperior.Size = New System.Drawing.Size(261, 24)
        Me.uxnumPresencialMedioSuperior.TabIndex = 2
        Me.uxnumPresencialMedioSuperior.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnumPresencialMedioSuperior.ThousandsSeparator = False
        Me.uxnumPresencialMedioSuperior.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxnumPresencialBasico
        '
        Me.uxnumPresencialBasico.BackColor = System.Drawing.Color.Transparent
        Me.uxnumPresencialBasico.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumPresencialBasico.DecimalPlaces = 2
        Me.uxnumPresencialBasico.Estilo = Recursos.LabelBase.EstiloControl.Labels
        Me.uxnumPresencialBasico.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxnumPresencialBasico.Label.AutoSize = True
        Me.uxnumPresencialBasico.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnumPresencialBasico.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnumPresencialBasico.Label.Name = "uxlblEtiqueta"
        Me.uxnumPresencialBasico.Label.Size = New System.Drawing.Size(88, 13)
        Me.uxnumPresencialBasico.Label.TabIndex = 0
        Me.uxnumPresencialBasico.Label.Text = "Presencial básico"
        Me.uxnumPresencialBasico.Location = New System.Drawing.Point(16, 45)
        Me.uxnumPresencialBasico.MargenPanelControles = 20
        Me.uxnumPresencialBasico.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnumPresencialBasico.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.uxnumPresencialBasico.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnumPresencialBasico.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnumPresencialBasico.Name = "uxnumPresencialBasico"
        Me.uxnumPresencialBasico.NombreCampo = "PresencialBasico"
        Me.uxnumPresencialBasico.NombreParametro = "@PresencialBasico"
        Me.uxnumPresencialBasico.Size = New System.Drawing.Size(261, 24)
        Me.uxnumPresencialBasico.TabIndex = 1
        Me.uxnumPresencialBasico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnumPresencialBasico.ThousandsSeparator = False
        Me.uxnumPresencialBasico.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxpckAño
        '
        Me.uxpckAño.BackColor = System.Drawing.Color.Transparent
        Me.uxpckAño.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckAño.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Hoy
        Me.uxpckAño.Estilo = Recursos.LabelBase.EstiloControl.Labels
        Me.uxpckAño.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.uxpckAño.Label.AutoSize = True
        Me.uxpckAño.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckAño.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckAño.Label.Name = "uxlblEtiqueta"
        Me.uxpckAño.Label.Size = New System.Drawing.Size(26, 13)
        Me.uxpckAño.Label.TabIndex = 0
        Me.uxpckAño.Label.Text = "Año"
        Me.uxpckAño.Location = New System.Drawing.Point(16, 21)
        Me.uxpckAño.MargenPanelControles = 20
        Me.uxpckAño.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckAño.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckAño.Name = "uxpckAño"
        Me.uxpckAño.NombreCampo = "Ano"
        Me.uxpckAño.NombreParametro = "@Ano"
        Me.uxpckAño.ShowCheckBox = False
        Me.uxpckAño.Size = New System.Drawing.Size(211, 24)
        Me.uxpckAño.TabIndex = 0
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.Grid = Nothing
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(199, 220)
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(280, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "€/alumno"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(280, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "€/alumno"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(280, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "€/alumno"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(280, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "€/alumno"
        '
        'uxColumnIdModuloEconomicoIncremento
        '
        Me.uxColumnIdModuloEconomicoIncremento.DataPropertyName = "IdModuloEconomicoIncremento"
        Me.uxColumnIdModuloEconomicoIncremento.HeaderText = "IdModuloEconomicoIncremento"
        Me.uxColumnIdModuloEconomicoIncremento.Name = "uxColumnIdModuloEconomicoIncremento"
        Me.uxColumnIdModuloEconomicoIncremento.Visible = False
        '
        'uxColumnIdModuloEconomico
        '
        Me.uxColumnIdModuloEconomico.DataPropertyName = "IdModuloEconomico"
        Me.uxColumnIdModuloEconomico.HeaderText = "IdModuloEconomico"
        Me.uxColumnIdModuloEconomico.Name = "uxColumnIdModuloEconomico"
        Me.uxColumnIdModuloEconomico.Visible = False
        '
        'uxColumnMinimo
        '
        Me.uxColumnMinimo.DataPropertyName = "Minimo"
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = "0"
        Me.uxColumnMinimo.DefaultCellStyle = DataGridViewCellStyle1
        Me.uxColumnMinimo.HeaderText = "De trabajadores"
        Me.uxColumnMinimo.Name = "uxColumnMinimo"
        Me.uxColumnMinimo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'uxColumnMaximo
        '
        Me.uxColumnMaximo.DataPropertyName = "Maximo"
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = "0"
        Me.uxColumnMaximo.DefaultCellStyle = DataGridViewCellStyle2
        Me.uxColumnMaximo.HeaderText = "A trabajadores"
        Me.uxColumnMaximo.Name = "uxColumnMaximo"
        Me.uxColumnMaximo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'uxColumnIncremento
        '
        Me.uxColumnIncremento.DataPropertyName = "Incremento"
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = "0"
        Me.uxColumnIncremento.DefaultCellStyle = DataGridViewCellStyle3
        Me.uxColumnIncremento.HeaderText = "Incremento (%)"
        Me.uxColumnIncremento.Name = "uxColumnIncremento"
        Me.uxColumnIncremento.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ModulosEconomicosModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(472, 423)
        Me.Controls.Add(Me.uxGroupBox)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "ModulosEconomicosModiForm"
        Me.NombreId = "@IdModuloEconomico"
        Me.NombreIdRegistro = "IdModuloEconomico"
        Me.ProcDelete = "up_fe_ModulosEconomicos_Delete"
        Me.ProcInsert = "up_fe_ModulosEconomicos_Insert"
        Me.ProcSelect = "up_fe_ModulosEconomicos_Select"
        Me.ProcUpdate = "up_fe_ModulosEconomicos_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Billetes16"
        Me.Text = "Añadir / modificar módulo económico"
        Tooltiprow1.Control = Me.uxbtnGuardar
        Tooltiprow1.Texto = "Guarda los cambios realizados."
        Tooltiprow2.Control = Me.uxbtnSalir
        Tooltiprow2.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(Tooltiprow1)
        Me.ToolTipColeccion.Add(Tooltiprow2)
        Me.uxGroupBox.ResumeLayout(False)
        Me.uxGroupBox.PerformLayout()
        CType(Me.uxgrdModuloEconomicoIncremento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxpckAño As Recursos.LabelDate
    Friend WithEvents uxnumTeleformacion As Recursos.LabelNumeric
    Friend WithEvents uxnumDistancia As Recursos.LabelNumeric
    Friend WithEvents uxnumPresencialMedioSuperior As Recursos.LabelNumeric
    Friend WithEvents uxnumPresencialBasico As Recursos.LabelNumeric
    Friend WithEvents uxgrdModuloEconomicoIncremento As Recursos.MultiDataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents uxColumnIdModuloEconomicoIncremento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdModuloEconomico As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnMinimo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnMaximo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIncremento As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
