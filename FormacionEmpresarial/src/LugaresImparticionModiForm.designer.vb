<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LugaresImparticionModiForm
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
        Me.components = New System.ComponentModel.Container
        Dim uxColumnDescripcionLiteralParameter1 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnTelefonoFijoValorParameter1 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnIdDatoContactoParameter1 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnIdTipoDatoContactoParameter1 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnIdTipoPropietarioParameter1 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnIdPropietarioParameter1 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnPrioridadParameter1 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnDescripcionLiteralParameter2 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnTelefonoFijoValorParameter2 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnIdDatoContactoParameter2 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnIdTipoDatoContactoParameter2 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnIdTipoPropietarioParameter2 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnIdPropietarioParameter2 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnPrioridadParameter2 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnDescripcionLiteralParameter3 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnTelefonoFijoValorParameter3 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnIdDatoContactoParameter3 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnIdTipoDatoContactoParameter3 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnIdTipoPropietarioParameter3 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnIdPropietarioParameter3 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim uxColumnPrioridadParameter3 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim ToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxGroupBox = New System.Windows.Forms.GroupBox
        Me.uxTabControl = New System.Windows.Forms.TabControl
        Me.uxTabPageTelefono = New System.Windows.Forms.TabPage
        Me.uxgrdTelefonoFijo = New Recursos.MultiDataGridView(Me.components)
        Me.uxColumnIdDatoContacto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTelefonoFijoValor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDescripcion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnPrioridad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdTipoDatoContacto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdPropietario = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdTipoPropietario = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxTabPageEmail = New System.Windows.Forms.TabPage
        Me.uxgrdEmail = New Recursos.MultiDataGridView(Me.components)
        Me.uxColumnEmailIdDatoContacto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnEmailValor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnEmailDescripcion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnEmailPrioridad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnEmailIdTipoDatoContacto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnEmailIdPropietario = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnEmailIdTipoPropietario = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxTabPageFax = New System.Windows.Forms.TabPage
        Me.uxgrdFax = New Recursos.MultiDataGridView(Me.components)
        Me.uxColumnFaxIdDatoContacto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFaxValor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFaxDescripcion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFaxPrioridad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFaxIdTipoDatoContacto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFaxIdPropietario = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFaxIdTipoPropietario = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxlblPais = New System.Windows.Forms.Label
        Me.uxcmbPais = New System.Windows.Forms.ComboBox
        Me.uxlblEntidadImpartidora = New System.Windows.Forms.Label
        Me.uxcmbEntidadImpartidora = New System.Windows.Forms.ComboBox
        Me.uxlblPersonaContacto = New System.Windows.Forms.Label
        Me.uxtxtPersonaContacto = New System.Windows.Forms.TextBox
        Me.uxtxtPoblacion = New System.Windows.Forms.TextBox
        Me.uxlblPoblacion = New System.Windows.Forms.Label
        Me.uxlblCodigoPostal = New System.Windows.Forms.Label
        Me.uxtxtCodigoPostal = New System.Windows.Forms.TextBox
        Me.uxlblDireccion = New System.Windows.Forms.Label
        Me.uxtxtDireccion = New System.Windows.Forms.TextBox
        Me.uxlblRazonSocial = New System.Windows.Forms.Label
        Me.uxtxtRazonSocial = New System.Windows.Forms.TextBox
        Me.uxlblTipoDocumento = New System.Windows.Forms.Label
        Me.uxcmbTipoDocumento = New System.Windows.Forms.ComboBox
        Me.uxlblProvincia = New System.Windows.Forms.Label
        Me.uxlblNumeroDocumento = New System.Windows.Forms.Label
        Me.uxcmbProvincia = New System.Windows.Forms.ComboBox
        Me.uxtxtNumeroDocumento = New System.Windows.Forms.TextBox
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxGroupBox.SuspendLayout()
        Me.uxTabControl.SuspendLayout()
        Me.uxTabPageTelefono.SuspendLayout()
        CType(Me.uxgrdTelefonoFijo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxTabPageEmail.SuspendLayout()
        CType(Me.uxgrdEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxTabPageFax.SuspendLayout()
        CType(Me.uxgrdFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(454, 517)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(520, 517)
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
        Me.uxGroupBox.Controls.Add(Me.uxTabControl)
        Me.uxGroupBox.Controls.Add(Me.uxlblPais)
        Me.uxGroupBox.Controls.Add(Me.uxcmbPais)
        Me.uxGroupBox.Controls.Add(Me.uxlblEntidadImpartidora)
        Me.uxGroupBox.Controls.Add(Me.uxcmbEntidadImpartidora)
        Me.uxGroupBox.Controls.Add(Me.uxlblPersonaContacto)
        Me.uxGroupBox.Controls.Add(Me.uxtxtPersonaContacto)
        Me.uxGroupBox.Controls.Add(Me.uxtxtPoblacion)
        Me.uxGroupBox.Controls.Add(Me.uxlblPoblacion)
        Me.uxGroupBox.Controls.Add(Me.uxlblCodigoPostal)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCodigoPostal)
        Me.uxGroupBox.Controls.Add(Me.uxlblDireccion)
        Me.uxGroupBox.Controls.Add(Me.uxtxtDireccion)
        Me.uxGroupBox.Controls.Add(Me.uxlblRazonSocial)
        Me.uxGroupBox.Controls.Add(Me.uxtxtRazonSocial)
        Me.uxGroupBox.Controls.Add(Me.uxlblTipoDocumento)
        Me.uxGroupBox.Controls.Add(Me.uxcmbTipoDocumento)
        Me.uxGroupBox.Controls.Add(Me.uxlblProvincia)
        Me.uxGroupBox.Controls.Add(Me.uxlblNumeroDocumento)
        Me.uxGroupBox.Controls.Add(Me.uxcmbProvincia)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNumeroDocumento)
        Me.uxGroupBox.Location = New System.Drawing.Point(12, 6)
        Me.uxGroupBox.Name = "uxGroupBox"
        Me.uxGroupBox.Size = New System.Drawing.Size(568, 505)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Datos del lugar de impartición"
        '
        'uxTabControl
        '
        Me.uxTabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxTabControl.Controls.Add(Me.uxTabPageTelefono)
        Me.uxTabControl.Controls.Add(Me.uxTabPageEmail)
        Me.uxTabControl.Controls.Add(Me.uxTabPageFax)
        Me.uxTabControl.Location = New System.Drawing.Point(11, 262)
        Me.uxTabControl.Name = "uxTabControl"
        Me.uxTabControl.SelectedIndex = 0
        Me.uxTabControl.Size = New System.Drawing.Size(546, 227)
        Me.uxTabControl.TabIndex = 20
        '
        'uxTabPageTelefono
        '
        Me.uxTabPageTelefono.Controls.Add(Me.uxgrdTelefonoFijo)
        Me.uxTabPageTelefono.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageTelefono.Name = "uxTabPageTelefono"
        Me.uxTabPageTelefono.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageTelefono.Size = New System.Drawing.Size(538, 201)
        Me.uxTabPageTelefono.TabIndex = 0
        Me.uxTabPageTelefono.Text = "Teléfono"
        Me.uxTabPageTelefono.UseVisualStyleBackColor = True
        '
        'uxgrdTelefonoFijo
        '
        Me.uxgrdTelefonoFijo.AllowUserToDeleteRows = False
        Me.uxgrdTelefonoFijo.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.uxgrdTelefonoFijo.CampoId = "IdDatoContacto"
        Me.uxgrdTelefonoFijo.CampoOrdenacion = "Prioridad"
        Me.uxgrdTelefonoFijo.CargarDatosAlIniciar = True
        Me.uxgrdTelefonoFijo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdTelefonoFijo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdDatoContacto, Me.uxColumnTelefonoFijoValor, Me.uxColumnDescripcion, Me.uxColumnPrioridad, Me.uxColumnIdTipoDatoContacto, Me.uxColumnIdPropietario, Me.uxColumnIdTipoPropietario})
        Me.uxgrdTelefonoFijo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxgrdTelefonoFijo.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.uxErrorProvider.SetIconAlignment(Me.uxgrdTelefonoFijo, System.Windows.Forms.ErrorIconAlignment.TopRight)
        Me.uxgrdTelefonoFijo.InicioOrdenacion = 1
        Me.uxgrdTelefonoFijo.Location = New System.Drawing.Point(3, 3)
        Me.uxgrdTelefonoFijo.MinimumSize = New System.Drawing.Size(100, 46)
        Me.uxgrdTelefonoFijo.MultiplicadorAltura = 175
        Me.uxgrdTelefonoFijo.MultiplicadorAnchura = 100
        Me.uxgrdTelefonoFijo.Name = "uxgrdTelefonoFijo"
        Me.uxgrdTelefonoFijo.ParametroId = "@IdDatoContacto"
        uxColumnDescripcionLiteralParameter1.NombreColumna = "IdTipoDatoContacto"
        uxColumnDescripcionLiteralParameter1.NombreParametro = "@IdTipoDatoContacto"
        uxColumnDescripcionLiteralParameter1.TipoDato = System.Data.SqlDbType.Int
        uxColumnDescripcionLiteralParameter1.ValorPorDefecto = "31"
        uxColumnTelefonoFijoValorParameter1.NombreColumna = "IdTipoPropietario"
        uxColumnTelefonoFijoValorParameter1.NombreParametro = "@IdTipoPropietario"
        uxColumnTelefonoFijoValorParameter1.TipoDato = System.Data.SqlDbType.Int
        uxColumnTelefonoFijoValorParameter1.ValorPorDefecto = ""
        uxColumnIdDatoContactoParameter1.NombreColumna = "IdPropietario"
        uxColumnIdDatoContactoParameter1.NombreParametro = "@IdPropietario"
        uxColumnIdDatoContactoParameter1.TipoDato = System.Data.SqlDbType.Int
        uxColumnIdDatoContactoParameter1.ValorPorDefecto = ""
        uxColumnIdTipoDatoContactoParameter1.NombreColumna = "Valor"
        uxColumnIdTipoDatoContactoParameter1.NombreParametro = "@Valor"
        uxColumnIdTipoDatoContactoParameter1.TipoDato = System.Data.SqlDbType.VarChar
        uxColumnIdTipoDatoContactoParameter1.ValorPorDefecto = Nothing
        uxColumnIdTipoPropietarioParameter1.NombreColumna = "Descripcion"
        uxColumnIdTipoPropietarioParameter1.NombreParametro = "@Descripcion"
        uxColumnIdTipoPropietarioParameter1.TipoDato = System.Data.SqlDbType.VarChar
        uxColumnIdTipoPropietarioParameter1.ValorPorDefecto = Nothing
        uxColumnIdPropietarioParameter1.NombreColumna = "Prioridad"
        uxColumnIdPropietarioParameter1.NombreParametro = "@Prioridad"
        uxColumnIdPropietarioParameter1.TipoDato = System.Data.SqlDbType.Int
        uxColumnIdPropietarioParameter1.ValorPorDefecto = Nothing
        uxColumnPrioridadParameter1.NombreColumna = "IdIdentidad"
        uxColumnPrioridadParameter1.NombreParametro = "@IdIdentidad"
        uxColumnPrioridadParameter1.TipoDato = System.Data.SqlDbType.Int
        uxColumnPrioridadParameter1.ValorPorDefecto = Nothing
        Me.uxgrdTelefonoFijo.ParametrosGuardar.Add(uxColumnDescripcionLiteralParameter1)
        Me.uxgrdTelefonoFijo.ParametrosGuardar.Add(uxColumnTelefonoFijoValorParameter1)
        Me.uxgrdTelefonoFijo.ParametrosGuardar.Add(uxColumnIdDatoContactoParameter1)
        Me.uxgrdTelefonoFijo.ParametrosGuardar.Add(uxColumnIdTipoDatoContactoParameter1)
        Me.uxgrdTelefonoFijo.ParametrosGuardar.Add(uxColumnIdTipoPropietarioParameter1)
        Me.uxgrdTelefonoFijo.ParametrosGuardar.Add(uxColumnIdPropietarioParameter1)
        Me.uxgrdTelefonoFijo.ParametrosGuardar.Add(uxColumnPrioridadParameter1)
        Me.uxgrdTelefonoFijo.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDatoContacto", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoDatoContacto", System.Data.DataRowVersion.Current, CType("31", Object)))
        Me.uxgrdTelefonoFijo.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdPropietario", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdPropietario", System.Data.DataRowVersion.Current, CType("", Object)))
        Me.uxgrdTelefonoFijo.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoPropietario", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoPropietario", System.Data.DataRowVersion.Current, CType("", Object)))
        Me.uxgrdTelefonoFijo.ProcDelete = "up_fe_DatosContacto_Delete"
        Me.uxgrdTelefonoFijo.ProcInsert = "up_fe_DatosContacto_Insert"
        Me.uxgrdTelefonoFijo.ProcSelect = "up_fe_DatosContacto_Select"
        Me.uxgrdTelefonoFijo.ProcUpdate = "up_fe_DatosContacto_Update"
        Me.uxgrdTelefonoFijo.RedimensionarConRuedaRaton = True
        Me.uxgrdTelefonoFijo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.uxgrdTelefonoFijo.Size = New System.Drawing.Size(532, 195)
        Me.uxgrdTelefonoFijo.TabIndex = 0
        '
        'uxColumnIdDatoContacto
        '
        Me.uxColumnIdDatoContacto.DataPropertyName = "IdDatoContacto"
        Me.uxColumnIdDatoContacto.HeaderText = "IdDatoContacto"
        Me.uxColumnIdDatoContacto.Name = "uxColumnIdDatoContacto"
        Me.uxColumnIdDatoContacto.Visible = False
        '
        'uxColumnTelefonoFijoValor
        '
        Me.uxColumnTelefonoFijoValor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnTelefonoFijoValor.DataPropertyName = "Valor"
        Me.uxColumnTelefonoFijoValor.HeaderText = "Teléfono"
        Me.uxColumnTelefonoFijoValor.MinimumWidth = 80
        Me.uxColumnTelefonoFijoValor.Name = "uxColumnTelefonoFijoValor"
        '
        'uxColumnDescripcion
        '
        Me.uxColumnDescripcion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.uxColumnDescripcion.DataPropertyName = "Descripcion"
        Me.uxColumnDescripcion.HeaderText = "Descripción"
        Me.uxColumnDescripcion.MinimumWidth = 50
        Me.uxColumnDescripcion.Name = "uxColumnDescripcion"
        '
        'uxColumnPrioridad
        '
        Me.uxColumnPrioridad.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnPrioridad.DataPropertyName = "Prioridad"
        Me.uxColumnPrioridad.HeaderText = "Prioridad"
        Me.uxColumnPrioridad.Name = "uxColumnPrioridad"
        Me.uxColumnPrioridad.Visible = False
        Me.uxColumnPrioridad.Width = 60
        '
        'uxColumnIdTipoDatoContacto
        '
        Me.uxColumnIdTipoDatoContacto.DataPropertyName = "IdTipoDatoContacto"
        Me.uxColumnIdTipoDatoContacto.HeaderText = "IdTipoDatoContacto"
        Me.uxColumnIdTipoDatoContacto.Name = "uxColumnIdTipoDatoContacto"
        Me.uxColumnIdTipoDatoContacto.Visible = False
        '
        'uxColumnIdPropietario
        '
        Me.uxColumnIdPropietario.DataPropertyName = "IdPropietario"
        Me.uxColumnIdPropietario.HeaderText = "IdPropietario"
        Me.uxColumnIdPropietario.Name = "uxColumnIdPropietario"
        Me.uxColumnIdPropietario.Visible = False
        '
        'uxColumnIdTipoPropietario
        '
        Me.uxColumnIdTipoPropietario.DataPropertyName = "IdTipoPropietario"
        Me.uxColumnIdTipoPropietario.HeaderText = "IdTipoPropietario"
        Me.uxColumnIdTipoPropietario.Name = "uxColumnIdTipoPropietario"
        Me.uxColumnIdTipoPropietario.Visible = False
        '
        'uxTabPageEmail
        '
        Me.uxTabPageEmail.Controls.Add(Me.uxgrdEmail)
        Me.uxTabPageEmail.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageEmail.Name = "uxTabPageEmail"
        Me.uxTabPageEmail.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageEmail.Size = New System.Drawing.Size(538, 201)
        Me.uxTabPageEmail.TabIndex = 1
        Me.uxTabPageEmail.Text = "E-mail"
        Me.uxTabPageEmail.UseVisualStyleBackColor = True
        '
        'uxgrdEmail
        '
        Me.uxgrdEmail.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.uxgrdEmail.CampoId = "IdDatoContacto"
        Me.uxgrdEmail.CampoOrdenacion = "Prioridad"
        Me.uxgrdEmail.CargarDatosAlIniciar = True
        Me.uxgrdEmail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdEmail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnEmailIdDatoContacto, Me.uxColumnEmailValor, Me.uxColumnEmailDescripcion, Me.uxColumnEmailPrioridad, Me.uxColumnEmailIdTipoDatoContacto, Me.uxColumnEmailIdPropietario, Me.uxColumnEmailIdTipoPropietario})
        Me.uxgrdEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxgrdEmail.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.uxErrorProvider.SetIconAlignment(Me.uxgrdEmail, System.Windows.Forms.ErrorIconAlignment.TopRight)
        Me.uxgrdEmail.InicioOrdenacion = 1
        Me.uxgrdEmail.Location = New System.Drawing.Point(3, 3)
        Me.uxgrdEmail.MinimumSize = New System.Drawing.Size(100, 46)
        Me.uxgrdEmail.MultiplicadorAltura = 175
        Me.uxgrdEmail.MultiplicadorAnchura = 100
        Me.uxgrdEmail.Name = "uxgrdEmail"
        Me.uxgrdEmail.ParametroId = "@IdDatoContacto"
        uxColumnDescripcionLiteralParameter2.NombreColumna = "IdTipoDatoContacto"
        uxColumnDescripcionLiteralParameter2.NombreParametro = "@IdTipoDatoContacto"
        uxColumnDescripcionLiteralParameter2.TipoDato = System.Data.SqlDbType.Int
        uxColumnDescripcionLiteralParameter2.ValorPorDefecto = "35"
        uxColumnTelefonoFijoValorParameter2.NombreColumna = "IdTipoPropietario"
        uxColumnTelefonoFijoValorParameter2.NombreParametro = "@IdTipoPropietario"
        uxColumnTelefonoFijoValorParameter2.TipoDato = System.Data.SqlDbType.Int
        uxColumnTelefonoFijoValorParameter2.ValorPorDefecto = ""
        uxColumnIdDatoContactoParameter2.NombreColumna = "IdPropietario"
        uxColumnIdDatoContactoParameter2.NombreParametro = "@IdPropietario"
        uxColumnIdDatoContactoParameter2.TipoDato = System.Data.SqlDbType.Int
        uxColumnIdDatoContactoParameter2.ValorPorDefecto = ""
        uxColumnIdTipoDatoContactoParameter2.NombreColumna = "Valor"
        uxColumnIdTipoDatoContactoParameter2.NombreParametro = "@Valor"
        uxColumnIdTipoDatoContactoParameter2.TipoDato = System.Data.SqlDbType.VarChar
        uxColumnIdTipoDatoContactoParameter2.ValorPorDefecto = Nothing
        uxColumnIdTipoPropietarioParameter2.NombreColumna = "Descripcion"
        uxColumnIdTipoPropietarioParameter2.NombreParametro = "@Descripcion"
        uxColumnIdTipoPropietarioParameter2.TipoDato = System.Data.SqlDbType.VarChar
        uxColumnIdTipoPropietarioParameter2.ValorPorDefecto = Nothing
        uxColumnIdPropietarioParameter2.NombreColumna = "Prioridad"
        uxColumnIdPropietarioParameter2.NombreParametro = "@Prioridad"
        uxColumnIdPropietarioParameter2.TipoDato = System.Data.SqlDbType.Int
        uxColumnIdPropietarioParameter2.ValorPorDefecto = Nothing
        uxColumnPrioridadParameter2.NombreColumna = "IdIdentidad"
        uxColumnPrioridadParameter2.NombreParametro = "@IdIdentidad"
        uxColumnPrioridadParameter2.TipoDato = System.Data.SqlDbType.Int
        uxColumnPrioridadParameter2.ValorPorDefecto = Nothing
        Me.uxgrdEmail.ParametrosGuardar.Add(uxColumnDescripcionLiteralParameter2)
        Me.uxgrdEmail.ParametrosGuardar.Add(uxColumnTelefonoFijoValorParameter2)
        Me.uxgrdEmail.ParametrosGuardar.Add(uxColumnIdDatoContactoParameter2)
        Me.uxgrdEmail.ParametrosGuardar.Add(uxColumnIdTipoDatoContactoParameter2)
        Me.uxgrdEmail.ParametrosGuardar.Add(uxColumnIdTipoPropietarioParameter2)
        Me.uxgrdEmail.ParametrosGuardar.Add(uxColumnIdPropietarioParameter2)
        Me.uxgrdEmail.ParametrosGuardar.Add(uxColumnPrioridadParameter2)
        Me.uxgrdEmail.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDatoContacto", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoDatoContacto", System.Data.DataRowVersion.Current, CType("35", Object)))
        Me.uxgrdEmail.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdPropietario", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdPropietario", System.Data.DataRowVersion.Current, CType("", Object)))
        Me.uxgrdEmail.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoPropietario", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoPropietario", System.Data.DataRowVersion.Current, CType("", Object)))
        Me.uxgrdEmail.ProcDelete = "up_fe_DatosContacto_Delete"
        Me.uxgrdEmail.ProcInsert = "up_fe_DatosContacto_Insert"
        Me.uxgrdEmail.ProcSelect = "up_fe_DatosContacto_Select"
        Me.uxgrdEmail.ProcUpdate = "up_fe_DatosContacto_Update"
        Me.uxgrdEmail.RedimensionarConRuedaRaton = True
        Me.uxgrdEmail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.uxgrdEmail.Size = New System.Drawing.Size(532, 195)
        Me.uxgrdEmail.TabIndex = 0
        '
        'uxColumnEmailIdDatoContacto
        '
        Me.uxColumnEmailIdDatoContacto.DataPropertyName = "IdDatoContacto"
        Me.uxColumnEmailIdDatoContacto.HeaderText = "IdDatoContacto"
        Me.uxColumnEmailIdDatoContacto.Name = "uxColumnEmailIdDatoContacto"
        Me.uxColumnEmailIdDatoContacto.Visible = False
        '
        'uxColumnEmailValor
        '
        Me.uxColumnEmailValor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnEmailValor.DataPropertyName = "Valor"
        Me.uxColumnEmailValor.HeaderText = "Email"
        Me.uxColumnEmailValor.MinimumWidth = 80
        Me.uxColumnEmailValor.Name = "uxColumnEmailValor"
        '
        'uxColumnEmailDescripcion
        '
        Me.uxColumnEmailDescripcion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.uxColumnEmailDescripcion.DataPropertyName = "Descripcion"
        Me.uxColumnEmailDescripcion.HeaderText = "Descripción"
        Me.uxColumnEmailDescripcion.MinimumWidth = 50
        Me.uxColumnEmailDescripcion.Name = "uxColumnEmailDescripcion"
        '
        'uxColumnEmailPrioridad
        '
        Me.uxColumnEmailPrioridad.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnEmailPrioridad.DataPropertyName = "Prioridad"
        Me.uxColumnEmailPrioridad.HeaderText = "Prioridad"
        Me.uxColumnEmailPrioridad.Name = "uxColumnEmailPrioridad"
        Me.uxColumnEmailPrioridad.Visible = False
        Me.uxColumnEmailPrioridad.Width = 60
        '
        'uxColumnEmailIdTipoDatoContacto
        '
        Me.uxColumnEmailIdTipoDatoContacto.DataPropertyName = "IdTipoDatoContacto"
        Me.uxColumnEmailIdTipoDatoContacto.HeaderText = "IdTipoDatoContacto"
        Me.uxColumnEmailIdTipoDatoContacto.Name = "uxColumnEmailIdTipoDatoContacto"
        Me.uxColumnEmailIdTipoDatoContacto.Visible = False
        '
        'uxColumnEmailIdPropietario
        '
        Me.uxColumnEmailIdPropietario.DataPropertyName = "IdPropietario"
        Me.uxColumnEmailIdPropietario.HeaderText = "IdPropietario"
        Me.uxColumnEmailIdPropietario.Name = "uxColumnEmailIdPropietario"
        Me.uxColumnEmailIdPropietario.Visible = False
        '
        'uxColumnEmailIdTipoPropietario
        '
        Me.uxColumnEmailIdTipoPropietario.DataPropertyName = "IdTipoPropietario"
        Me.uxColumnEmailIdTipoPropietario.HeaderText = "IdTipoPropietario"
        Me.uxColumnEmailIdTipoPropietario.Name = "uxColumnEmailIdTipoPropietario"
        Me.uxColumnEmailIdTipoPropietario.Visible = False
        '
        'uxTabPageFax
        '
        Me.uxTabPageFax.Controls.Add(Me.uxgrdFax)
        Me.uxTabPageFax.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageFax.Name = "uxTabPageFax"
        Me.uxTabPageFax.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageFax.Size = New System.Drawing.Size(538, 201)
        Me.uxTabPageFax.TabIndex = 2
        Me.uxTabPageFax.Text = "Fax"
        Me.uxTabPageFax.UseVisualStyleBackColor = True
        '
        'uxgrdFax
        '
        Me.uxgrdFax.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.uxgrdFax.CampoId = "IdDatoContacto"
        Me.uxgrdFax.CampoOrdenacion = "Prioridad"
        Me.uxgrdFax.CargarDatosAlIniciar = True
        Me.uxgrdFax.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdFax.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnFaxIdDatoContacto, Me.uxColumnFaxValor, Me.uxColumnFaxDescripcion, Me.uxColumnFaxPrioridad, Me.uxColumnFaxIdTipoDatoContacto, Me.uxColumnFaxIdPropietario, Me.uxColumnFaxIdTipoPropietario})
        Me.uxgrdFax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxgrdFax.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.uxErrorProvider.SetIconAlignment(Me.uxgrdFax, System.Windows.Forms.ErrorIconAlignment.TopRight)
        Me.uxgrdFax.InicioOrdenacion = 1
        Me.uxgrdFax.Location = New System.Drawing.Point(3, 3)
        Me.uxgrdFax.MinimumSize = New System.Drawing.Size(100, 46)
        Me.uxgrdFax.MultiplicadorAltura = 175
        Me.uxgrdFax.MultiplicadorAnchura = 100
        Me.uxgrdFax.Name = "uxgrdFax"
        Me.uxgrdFax.ParametroId = "@IdDatoContacto"
        uxColumnDescripcionLiteralParameter3.NombreColumna = "IdTipoDatoContacto"
        uxColumnDescripcionLiteralParameter3.NombreParametro = "@IdTipoDatoContacto"
        uxColumnDescripcionLiteralParameter3.TipoDato = System.Data.SqlDbType.Int
        uxColumnDescripcionLiteralParameter3.ValorPorDefecto = "34"
        uxColumnTelefonoFijoValorParameter3.NombreColumna = "IdTipoPropietario"
        uxColumnTelefonoFijoValorParameter3.NombreParametro = "@IdTipoPropietario"
        uxColumnTelefonoFijoValorParameter3.TipoDato = System.Data.SqlDbType.Int
        uxColumnTelefonoFijoValorParameter3.ValorPorDefecto = ""
        uxColumnIdDatoContactoParameter3.NombreColumna = "IdPropietario"
        uxColumnIdDatoContactoParameter3.NombreParametro = "@IdPropietario"
        uxColumnIdDatoContactoParameter3.TipoDato = System.Data.SqlDbType.Int
        uxColumnIdDatoContactoParameter3.ValorPorDefecto = ""
        uxColumnIdTipoDatoContactoParameter3.NombreColumna = "Valor"
        uxColumnIdTipoDatoContactoParameter3.NombreParametro = "@Valor"
        uxColumnIdTipoDatoContactoParameter3.TipoDato = System.Data.SqlDbType.VarChar
        uxColumnIdTipoDatoContactoParameter3.ValorPorDefecto = Nothing
        uxColumnIdTipoPropietarioParameter3.NombreColumna = "Descripcion"
        uxColumnIdTipoPropietarioParameter3.NombreParametro = "@Descripcion"
        uxColumnIdTipoPropietarioParameter3.TipoDato = System.Data.SqlDbType.VarChar
        uxColumnIdTipoPropietarioParameter3.ValorPorDefecto = Nothing
        uxColumnIdPropietarioParameter3.NombreColumna = "Prioridad"
        uxColumnIdPropietarioParameter3.NombreParametro = "@Prioridad"
        uxColumnIdPropietarioParameter3.TipoDato = System.Data.SqlDbType.Int
        uxColumnIdPropietarioParameter3.ValorPorDefecto = Nothing
        uxColumnPrioridadParameter3.NombreColumna = "IdIdentidad"
        uxColumnPrioridadParameter3.NombreParametro = "@IdIdentidad"
        uxColumnPrioridadParameter3.TipoDato = System.Data.SqlDbType.Int
        uxColumnPrioridadParameter3.ValorPorDefecto = Nothing
        Me.uxgrdFax.ParametrosGuardar.Add(uxColumnDescripcionLiteralParameter3)
        Me.uxgrdFax.ParametrosGuardar.Add(uxColumnTelefonoFijoValorParameter3)
        Me.uxgrdFax.ParametrosGuardar.Add(uxColumnIdDatoContactoParameter3)
        Me.uxgrdFax.ParametrosGuardar.Add(uxColumnIdTipoDatoContactoParameter3)
        Me.uxgrdFax.ParametrosGuardar.Add(uxColumnIdTipoPropietarioParameter3)
        Me.uxgrdFax.ParametrosGuardar.Add(uxColumnIdPropietarioParameter3)
        Me.uxgrdFax.ParametrosGuardar.Add(uxColumnPrioridadParameter3)
        Me.uxgrdFax.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDatoContacto", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoDatoContacto", System.Data.DataRowVersion.Current, CType("34", Object)))
        Me.uxgrdFax.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdPropietario", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdPropietario", System.Data.DataRowVersion.Current, CType("", Object)))
        Me.uxgrdFax.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoPropietario", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoPropietario", System.Data.DataRowVersion.Current, CType("", Object)))
        Me.uxgrdFax.ProcDelete = "up_fe_DatosContacto_Delete"
        Me.uxgrdFax.ProcInsert = "up_fe_DatosContacto_Insert"
        Me.uxgrdFax.ProcSelect = "up_fe_DatosContacto_Select"
        Me.uxgrdFax.ProcUpdate = "up_fe_DatosContacto_Update"
        Me.uxgrdFax.RedimensionarConRuedaRaton = True
        Me.uxgrdFax.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.uxgrdFax.Size = New System.Drawing.Size(532, 195)
        Me.uxgrdFax.TabIndex = 0
        '
        'uxColumnFaxIdDatoContacto
        '
        Me.uxColumnFaxIdDatoContacto.DataPropertyName = "IdDatoContacto"
        Me.uxColumnFaxIdDatoContacto.HeaderText = "IdDatoContacto"
        Me.uxColumnFaxIdDatoContacto.Name = "uxColumnFaxIdDatoContacto"
        Me.uxColumnFaxIdDatoContacto.Visible = False
        '
        'uxColumnFaxValor
        '
        Me.uxColumnFaxValor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFaxValor.DataPropertyName = "Valor"
        Me.uxColumnFaxValor.HeaderText = "Fax"
        Me.uxColumnFaxValor.MinimumWidth = 80
        Me.uxColumnFaxValor.Name = "uxColumnFaxValor"
        '
        'uxColumnFaxDescripcion
        '
        Me.uxColumnFaxDescripcion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.uxColumnFaxDescripcion.DataPropertyName = "Descripcion"
        Me.uxColumnFaxDescripcion.HeaderText = "Descripción"
        Me.uxColumnFaxDescripcion.MinimumWidth = 50
        Me.uxColumnFaxDescripcion.Name = "uxColumnFaxDescripcion"
        '
        'uxColumnFaxPrioridad
        '
        Me.uxColumnFaxPrioridad.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFaxPrioridad.DataPropertyName = "Prioridad"
        Me.uxColumnFaxPrioridad.HeaderText = "Prioridad"
        Me.uxColumnFaxPrioridad.Name = "uxColumnFaxPrioridad"
        Me.uxColumnFaxPrioridad.Visible = False
        Me.uxColumnFaxPrioridad.Width = 60
        '
        'uxColumnFaxIdTipoDatoContacto
        '
        Me.uxColumnFaxIdTipoDatoContacto.DataPropertyName = "IdTipoDatoContacto"
        Me.uxColumnFaxIdTipoDatoContacto.HeaderText = "IdTipoDatoContacto"
        Me.uxColumnFaxIdTipoDatoContacto.Name = "uxColumnFaxIdTipoDatoContacto"
        Me.uxColumnFaxIdTipoDatoContacto.Visible = False
        '
        'uxColumnFaxIdPropietario
        '
        Me.uxColumnFaxIdPropietario.DataPropertyName = "IdPropietario"
        Me.uxColumnFaxIdPropietario.HeaderText = "IdPropietario"
        Me.uxColumnFaxIdPropietario.Name = "uxColumnFaxIdPropietario"
        Me.uxColumnFaxIdPropietario.Visible = False
        '
        'uxColumnFaxIdTipoPropietario
        '
        Me.uxColumnFaxIdTipoPropietario.DataPropertyName = "IdTipoPropietario"
        Me.uxColumnFaxIdTipoPropietario.HeaderText = "IdTipoPropietario"
        Me.uxColumnFaxIdTipoPropietario.Name = "uxColumnFaxIdTipoPropietario"
        Me.uxColumnFaxIdTipoPropietario.Visible = False
        '
        'uxlblPais
        '
        Me.uxlblPais.AutoSize = True
        Me.uxlblPais.Location = New System.Drawing.Point(7, 197)
        Me.uxlblPais.Name = "uxlblPais"
        Me.uxlblPais.Size = New System.Drawing.Size(26, 13)
        Me.uxlblPais.TabIndex = 14
        Me.uxlblPais.Text = "País"
        '
        'uxcmbPais
        '
        Me.uxcmbPais.FormattingEnabled = True
        Me.uxcmbPais.Location = New System.Drawing.Point(75, 193)
        Me.uxcmbPais.Name = "uxcmbPais"
        Me.uxcmbPais.Size = New System.Drawing.Size(190, 21)
        Me.uxcmbPais.TabIndex = 15
        '
        'uxlblEntidadImpartidora
        '
        Me.uxlblEntidadImpartidora.Location = New System.Drawing.Point(6, 28)
        Me.uxlblEntidadImpartidora.Name = "uxlblEntidadImpartidora"
        Me.uxlblEntidadImpartidora.Size = New System.Drawing.Size(63, 30)
        Me.uxlblEntidadImpartidora.TabIndex = 0
        Me.uxlblEntidadImpartidora.Text = "Entidad impartidora"
        '
        'uxcmbEntidadImpartidora
        '
        Me.uxcmbEntidadImpartidora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbEntidadImpartidora.FormattingEnabled = True
        Me.uxcmbEntidadImpartidora.Location = New System.Drawing.Point(75, 34)
        Me.uxcmbEntidadImpartidora.Name = "uxcmbEntidadImpartidora"
        Me.uxcmbEntidadImpartidora.Size = New System.Drawing.Size(478, 21)
        Me.uxcmbEntidadImpartidora.TabIndex = 1
        '
        'uxlblPersonaContacto
        '
        Me.uxlblPersonaContacto.Location = New System.Drawing.Point(7, 217)
        Me.uxlblPersonaContacto.Name = "uxlblPersonaContacto"
        Me.uxlblPersonaContacto.Size = New System.Drawing.Size(62, 30)
        Me.uxlblPersonaContacto.TabIndex = 18
        Me.uxlblPersonaContacto.Text = "Persona de contacto"
        '
        'uxtxtPersonaContacto
        '
        Me.uxtxtPersonaContacto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtPersonaContacto.Location = New System.Drawing.Point(75, 226)
        Me.uxtxtPersonaContacto.Name = "uxtxtPersonaContacto"
        Me.uxtxtPersonaContacto.Size = New System.Drawing.Size(478, 21)
        Me.uxtxtPersonaContacto.TabIndex = 19
        '
        'uxtxtPoblacion
        '
        Me.uxtxtPoblacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtPoblacion.Location = New System.Drawing.Point(232, 159)
        Me.uxtxtPoblacion.Name = "uxtxtPoblacion"
        Me.uxtxtPoblacion.Size = New System.Drawing.Size(321, 21)
        Me.uxtxtPoblacion.TabIndex = 13
        '
        'uxlblPoblacion
        '
        Me.uxlblPoblacion.Location = New System.Drawing.Point(163, 162)
        Me.uxlblPoblacion.Name = "uxlblPoblacion"
        Me.uxlblPoblacion.Size = New System.Drawing.Size(63, 18)
        Me.uxlblPoblacion.TabIndex = 12
        Me.uxlblPoblacion.Text = "Población"
        '
        'uxlblCodigoPostal
        '
        Me.uxlblCodigoPostal.Location = New System.Drawing.Point(7, 159)
        Me.uxlblCodigoPostal.Name = "uxlblCodigoPostal"
        Me.uxlblCodigoPostal.Size = New System.Drawing.Size(49, 33)
        Me.uxlblCodigoPostal.TabIndex = 10
        Me.uxlblCodigoPostal.Text = "Codigo postal"
        '
        'uxtxtCodigoPostal
        '
        Me.uxtxtCodigoPostal.Location = New System.Drawing.Point(75, 159)
        Me.uxtxtCodigoPostal.Name = "uxtxtCodigoPostal"
        Me.uxtxtCodigoPostal.Size = New System.Drawing.Size(71, 21)
        Me.uxtxtCodigoPostal.TabIndex = 11
        '
        'uxlblDireccion
        '
        Me.uxlblDireccion.Location = New System.Drawing.Point(7, 132)
        Me.uxlblDireccion.Name = "uxlblDireccion"
        Me.uxlblDireccion.Size = New System.Drawing.Size(63, 19)
        Me.uxlblDireccion.TabIndex = 8
        Me.uxlblDireccion.Text = "Dirección"
        '
        'uxtxtDireccion
        '
        Me.uxtxtDireccion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtDireccion.Location = New System.Drawing.Point(75, 129)
        Me.uxtxtDireccion.Name = "uxtxtDireccion"
        Me.uxtxtDireccion.Size = New System.Drawing.Size(478, 21)
        Me.uxtxtDireccion.TabIndex = 9
        '
        'uxlblRazonSocial
        '
        Me.uxlblRazonSocial.Location = New System.Drawing.Point(7, 95)
        Me.uxlblRazonSocial.Name = "uxlblRazonSocial"
        Me.uxlblRazonSocial.Size = New System.Drawing.Size(39, 29)
        Me.uxlblRazonSocial.TabIndex = 6
        Me.uxlblRazonSocial.Text = "Razón social"
        '
        'uxtxtRazonSocial
        '
        Me.uxtxtRazonSocial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtRazonSocial.Location = New System.Drawing.Point(75, 95)
        Me.uxtxtRazonSocial.Name = "uxtxtRazonSocial"
        Me.uxtxtRazonSocial.Size = New System.Drawing.Size(478, 21)
        Me.uxtxtRazonSocial.TabIndex = 7
        '
        'uxlblTipoDocumento
        '
        Me.uxlblTipoDocumento.Location = New System.Drawing.Point(7, 58)
        Me.uxlblTipoDocumento.Name = "uxlblTipoDocumento"
        Me.uxlblTipoDocumento.Size = New System.Drawing.Size(62, 29)
        Me.uxlblTipoDocumento.TabIndex = 2
        Me.uxlblTipoDocumento.Text = "Tipo de documento"
        '
        'uxcmbTipoDocumento
        '
        Me.uxcmbTipoDocumento.FormattingEnabled = True
        Me.uxcmbTipoDocumento.Location = New System.Drawing.Point(75, 66)
        Me.uxcmbTipoDocumento.Name = "uxcmbTipoDocumento"
        Me.uxcmbTipoDocumento.Size = New System.Drawing.Size(71, 21)
        Me.uxcmbTipoDocumento.TabIndex = 3
        '
        'uxlblProvincia
        '
        Me.uxlblProvincia.AutoSize = True
        Me.uxlblProvincia.Location = New System.Drawing.Point(294, 197)
        Me.uxlblProvincia.Name = "uxlblProvincia"
        Me.uxlblProvincia.Size = New System.Drawing.Size(50, 13)
        Me.uxlblProvincia.TabIndex = 16
        Me.uxlblProvincia.Text = "Provincia"
        '
        'uxlblNumeroDocumento
        '
        Me.uxlblNumeroDocumento.Location = New System.Drawing.Point(163, 60)
        Me.uxlblNumeroDocumento.Name = "uxlblNumeroDocumento"
        Me.uxlblNumeroDocumento.Size = New System.Drawing.Size(63, 32)
        Me.uxlblNumeroDocumento.TabIndex = 4
        Me.uxlblNumeroDocumento.Text = "Número de documento"
        '
        'uxcmbProvincia
        '
        Me.uxcmbProvincia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbProvincia.FormattingEnabled = True
        Me.uxcmbProvincia.Location = New System.Drawing.Point(363, 193)
        Me.uxcmbProvincia.Name = "uxcmbProvincia"
        Me.uxcmbProvincia.Size = New System.Drawing.Size(190, 21)
        Me.uxcmbProvincia.TabIndex = 17
        '
        'uxtxtNumeroDocumento
        '
        Me.uxtxtNumeroDocumento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtNumeroDocumento.Location = New System.Drawing.Point(232, 66)
        Me.uxtxtNumeroDocumento.Name = "uxtxtNumeroDocumento"
        Me.uxtxtNumeroDocumento.Size = New System.Drawing.Size(321, 21)
        Me.uxtxtNumeroDocumento.TabIndex = 5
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
        'LugaresImparticionModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(592, 582)
        Me.Controls.Add(Me.uxGroupBox)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "LugaresImparticionModiForm"
        Me.NombreId = "@IdLugarImparticion"
        Me.NombreIdRegistro = "IdLugarImparticion"
        Me.ProcDelete = "up_fe_LugaresImparticion_Delete"
        Me.ProcInsert = "up_fe_LugaresImparticion_Insert"
        Me.ProcSelect = "up_fe_LugaresImparticion_Select"
        Me.ProcUpdate = "up_fe_LugaresImparticion_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Lugar16"
        Me.Text = "Añadir / modificar lugares de impartición"
        ToolTipRow1.Control = Me.uxbtnGuardar
        ToolTipRow1.Texto = "Guarda los cambios realizados."
        ToolTipRow2.Control = Me.uxbtnSalir
        ToolTipRow2.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.ToolTipColeccion.Add(ToolTipRow2)
        Me.uxGroupBox.ResumeLayout(False)
        Me.uxGroupBox.PerformLayout()
        Me.uxTabControl.ResumeLayout(False)
        Me.uxTabPageTelefono.ResumeLayout(False)
        CType(Me.uxgrdTelefonoFijo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxTabPageEmail.ResumeLayout(False)
        CType(Me.uxgrdEmail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxTabPageFax.ResumeLayout(False)
        CType(Me.uxgrdFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents uxlblProvincia As System.Windows.Forms.Label
    Friend WithEvents uxlblNumeroDocumento As System.Windows.Forms.Label
    Friend WithEvents uxcmbProvincia As System.Windows.Forms.ComboBox
    Friend WithEvents uxtxtNumeroDocumento As System.Windows.Forms.TextBox
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxlblTipoDocumento As System.Windows.Forms.Label
    Friend WithEvents uxcmbTipoDocumento As System.Windows.Forms.ComboBox
    Friend WithEvents uxlblRazonSocial As System.Windows.Forms.Label
    Friend WithEvents uxtxtRazonSocial As System.Windows.Forms.TextBox
    Friend WithEvents uxlblCodigoPostal As System.Windows.Forms.Label
    Friend WithEvents uxtxtCodigoPostal As System.Windows.Forms.TextBox
    Friend WithEvents uxlblDireccion As System.Windows.Forms.Label
    Friend WithEvents uxtxtDireccion As System.Windows.Forms.TextBox
    Friend WithEvents uxtxtPoblacion As System.Windows.Forms.TextBox
    Friend WithEvents uxlblPoblacion As System.Windows.Forms.Label
    Friend WithEvents uxlblPersonaContacto As System.Windows.Forms.Label
    Friend WithEvents uxtxtPersonaContacto As System.Windows.Forms.TextBox
    Friend WithEvents uxlblEntidadImpartidora As System.Windows.Forms.Label
    Friend WithEvents uxcmbEntidadImpartidora As System.Windows.Forms.ComboBox
    Friend WithEvents uxlblPais As System.Windows.Forms.Label
    Friend WithEvents uxcmbPais As System.Windows.Forms.ComboBox
    Friend WithEvents uxTabControl As System.Windows.Forms.TabControl
    Friend WithEvents uxTabPageTelefono As System.Windows.Forms.TabPage
    Friend WithEvents uxgrdTelefonoFijo As Recursos.MultiDataGridView
    Friend WithEvents uxColumnIdDatoContacto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTelefonoFijoValor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDescripcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPrioridad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdTipoDatoContacto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdPropietario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdTipoPropietario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxTabPageEmail As System.Windows.Forms.TabPage
    Friend WithEvents uxgrdEmail As Recursos.MultiDataGridView
    Friend WithEvents uxColumnEmailIdDatoContacto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEmailValor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEmailDescripcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEmailPrioridad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEmailIdTipoDatoContacto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEmailIdPropietario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEmailIdTipoPropietario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxTabPageFax As System.Windows.Forms.TabPage
    Friend WithEvents uxgrdFax As Recursos.MultiDataGridView
    Friend WithEvents uxColumnFaxIdDatoContacto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFaxValor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFaxDescripcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFaxPrioridad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFaxIdTipoDatoContacto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFaxIdPropietario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFaxIdTipoPropietario As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
