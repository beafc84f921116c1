<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EntidadesImpartidorasModiForm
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
        Me.components = New System.ComponentModel.Container()
        Dim ParametroGuardar14 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar23 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar22 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar21 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar20 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar19 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar29 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar31 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar32 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar30 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar28 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar24 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar25 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar26 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar27 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar33 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar34 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar35 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar36 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar37 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ParametroGuardar38 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar()
        Dim ToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim ToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxGroupBox = New System.Windows.Forms.GroupBox()
        Me.uxTabControl = New System.Windows.Forms.TabControl()
        Me.uxTabPageTelefono = New System.Windows.Forms.TabPage()
        Me.uxgrdTelefonoFijo = New Recursos.MultiDataGridView(Me.components)
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxTabPageEmail = New System.Windows.Forms.TabPage()
        Me.uxgrdEmail = New Recursos.MultiDataGridView(Me.components)
        Me.uxColumnEmailIdDatoContacto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEmailValor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEmailDescripcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEmailPrioridad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEmailIdTipoDatoContacto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEmailIdPropietario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEmailIdTipoPropietario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxTabPageFax = New System.Windows.Forms.TabPage()
        Me.uxgrdFax = New Recursos.MultiDataGridView(Me.components)
        Me.uxColumnFaxIdDatoContacto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFaxValor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFaxDescripcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFaxPrioridad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFaxIdTipoDatoContacto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFaxIdPropietario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFaxIdTipoPropietario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxlblPais = New System.Windows.Forms.Label()
        Me.uxcmbPais = New System.Windows.Forms.ComboBox()
        Me.uxlblPersonaContacto = New System.Windows.Forms.Label()
        Me.uxtxtPersonaContacto = New System.Windows.Forms.TextBox()
        Me.uxtxtPoblacion = New System.Windows.Forms.TextBox()
        Me.uxlblPoblacion = New System.Windows.Forms.Label()
        Me.uxlblCodigoPostal = New System.Windows.Forms.Label()
        Me.uxtxtCodigoPostal = New System.Windows.Forms.TextBox()
        Me.uxlblDireccion = New System.Windows.Forms.Label()
        Me.uxtxtDireccion = New System.Windows.Forms.TextBox()
        Me.uxlblRazonSocial = New System.Windows.Forms.Label()
        Me.uxtxtRazonSocial = New System.Windows.Forms.TextBox()
        Me.uxlblTipoDocumento = New System.Windows.Forms.Label()
        Me.uxcmbTipoDocumento = New System.Windows.Forms.ComboBox()
        Me.uxlblProvincia = New System.Windows.Forms.Label()
        Me.uxlblNumeroDocumento = New System.Windows.Forms.Label()
        Me.uxcmbProvincia = New System.Windows.Forms.ComboBox()
        Me.uxtxtNumeroDocumento = New System.Windows.Forms.TextBox()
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
        Me.uxbtnGuardar.Location = New System.Drawing.Point(454, 479)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(520, 479)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxGroupBox
        '
        Me.uxGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxGroupBox.Controls.Add(Me.uxTabControl)
        Me.uxGroupBox.Controls.Add(Me.uxlblPais)
        Me.uxGroupBox.Controls.Add(Me.uxcmbPais)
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
        Me.uxGroupBox.Size = New System.Drawing.Size(568, 467)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Datos de la entidad impartidora"
        '
        'uxTabControl
        '
        Me.uxTabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxTabControl.Controls.Add(Me.uxTabPageTelefono)
        Me.uxTabControl.Controls.Add(Me.uxTabPageEmail)
        Me.uxTabControl.Controls.Add(Me.uxTabPageFax)
        Me.uxTabControl.Location = New System.Drawing.Point(11, 224)
        Me.uxTabControl.Name = "uxTabControl"
        Me.uxTabControl.SelectedIndex = 0
        Me.uxTabControl.Size = New System.Drawing.Size(546, 227)
        Me.uxTabControl.TabIndex = 18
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
        Me.uxgrdTelefonoFijo.AllowUserToAddRows = False
        Me.uxgrdTelefonoFijo.AllowUserToDeleteRows = False
        Me.uxgrdTelefonoFijo.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.uxgrdTelefonoFijo.CampoId = "IdDatoContacto"
        Me.uxgrdTelefonoFijo.CampoOrdenacion = "Prioridad"
        Me.uxgrdTelefonoFijo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdTelefonoFijo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.uxgrdTelefonoFijo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxgrdTelefonoFijo.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.uxErrorProvider.SetIconAlignment(Me.uxgrdTelefonoFijo, System.Windows.Forms.ErrorIconAlignment.TopRight)
        Me.uxgrdTelefonoFijo.Location = New System.Drawing.Point(3, 3)
        Me.uxgrdTelefonoFijo.MinimumSize = New System.Drawing.Size(100, 46)
        Me.uxgrdTelefonoFijo.MultiplicadorAltura = 175
        Me.uxgrdTelefonoFijo.Name = "uxgrdTelefonoFijo"
        Me.uxgrdTelefonoFijo.ParametroId = "@IdDatoContacto"
        ParametroGuardar14.NombreColumna = "IdTipoDatoContacto"
        ParametroGuardar14.NombreParametro = "@IdTipoDatoContacto"
        ParametroGuardar14.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar14.ValorPorDefecto = "31"
        ParametroGuardar23.NombreColumna = "IdTipoPropietario"
        ParametroGuardar23.NombreParametro = "@IdTipoPropietario"
        ParametroGuardar23.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar23.ValorPorDefecto = ""
        ParametroGuardar22.NombreColumna = "IdPropietario"
        ParametroGuardar22.NombreParametro = "@IdPropietario"
        ParametroGuardar22.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar22.ValorPorDefecto = ""
        ParametroGuardar21.NombreColumna = "Valor"
        ParametroGuardar21.NombreParametro = "@Valor"
        ParametroGuardar21.TipoDato = System.Data.SqlDbType.VarChar
        ParametroGuardar21.ValorPorDefecto = Nothing
        ParametroGuardar20.NombreColumna = "Descripcion"
        ParametroGuardar20.NombreParametro = "@Descripcion"
        ParametroGuardar20.TipoDato = System.Data.SqlDbType.VarChar
        ParametroGuardar20.ValorPorDefecto = Nothing
        ParametroGuardar19.NombreColumna = "Prioridad"
        ParametroGuardar19.NombreParametro = "@Prioridad"
        ParametroGuardar19.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar19.ValorPorDefecto = Nothing
        ParametroGuardar29.NombreColumna = "IdIdentidad"
        ParametroGuardar29.NombreParametro = "@IdIdentidad"
        ParametroGuardar29.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar29.ValorPorDefecto = Nothing
        Me.uxgrdTelefonoFijo.ParametrosGuardar.Add(ParametroGuardar14)
        Me.uxgrdTelefonoFijo.ParametrosGuardar.Add(ParametroGuardar23)
        Me.uxgrdTelefonoFijo.ParametrosGuardar.Add(ParametroGuardar22)
        Me.uxgrdTelefonoFijo.ParametrosGuardar.Add(ParametroGuardar21)
        Me.uxgrdTelefonoFijo.ParametrosGuardar.Add(ParametroGuardar20)
        Me.uxgrdTelefonoFijo.ParametrosGuardar.Add(ParametroGuardar19)
        Me.uxgrdTelefonoFijo.ParametrosGuardar.Add(ParametroGuardar29)
        Me.uxgrdTelefonoFijo.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDatoContacto", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoDatoContacto", System.Data.DataRowVersion.Current, "31"))
        Me.uxgrdTelefonoFijo.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdPropietario", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdPropietario", System.Data.DataRowVersion.Current, ""))
        Me.uxgrdTelefonoFijo.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoPropietario", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoPropietario", System.Data.DataRowVersion.Current, ""))
        Me.uxgrdTelefonoFijo.PermitirEliminarRegistrosSeleccionadosActualmente = True
        Me.uxgrdTelefonoFijo.ProcDelete = "up_fe_DatosContacto_Delete"
        Me.uxgrdTelefonoFijo.ProcInsert = "up_fe_DatosContacto_Insert"
        Me.uxgrdTelefonoFijo.ProcSelect = "up_fe_DatosContacto_Select"
        Me.uxgrdTelefonoFijo.ProcUpdate = "up_fe_DatosContacto_Update"
        Me.uxgrdTelefonoFijo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.uxgrdTelefonoFijo.Size = New System.Drawing.Size(532, 195)
        Me.uxgrdTelefonoFijo.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "IdDatoContacto"
        Me.DataGridViewTextBoxColumn1.HeaderText = "IdDatoContacto"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Valor"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Teléfono"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 80
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Descripcion"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Descripción"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Prioridad"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Prioridad"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 60
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "IdTipoDatoContacto"
        Me.DataGridViewTextBoxColumn5.HeaderText = "IdTipoDatoContacto"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "IdPropietario"
        Me.DataGridViewTextBoxColumn6.HeaderText = "IdPropietario"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "IdTipoPropietario"
        Me.DataGridViewTextBoxColumn7.HeaderText = "IdTipoPropietario"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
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
        Me.uxgrdEmail.AllowUserToAddRows = False
        Me.uxgrdEmail.AllowUserToDeleteRows = False
        Me.uxgrdEmail.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.uxgrdEmail.CampoId = "IdDatoContacto"
        Me.uxgrdEmail.CampoOrdenacion = "Prioridad"
        Me.uxgrdEmail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdEmail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnEmailIdDatoContacto, Me.uxColumnEmailValor, Me.uxColumnEmailDescripcion, Me.uxColumnEmailPrioridad, Me.uxColumnEmailIdTipoDatoContacto, Me.uxColumnEmailIdPropietario, Me.uxColumnEmailIdTipoPropietario})
        Me.uxgrdEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxgrdEmail.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.uxErrorProvider.SetIconAlignment(Me.uxgrdEmail, System.Windows.Forms.ErrorIconAlignment.TopRight)
        Me.uxgrdEmail.Location = New System.Drawing.Point(3, 3)
        Me.uxgrdEmail.MinimumSize = New System.Drawing.Size(100, 46)
        Me.uxgrdEmail.MultiplicadorAltura = 175
        Me.uxgrdEmail.Name = "uxgrdEmail"
        Me.uxgrdEmail.ParametroId = "@IdDatoContacto"
        ParametroGuardar28.NombreColumna = "IdTipoDatoContacto"
        ParametroGuardar28.NombreParametro = "@IdTipoDatoContacto"
        ParametroGuardar28.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar28.ValorPorDefecto = "35"
        ParametroGuardar24.NombreColumna = "IdTipoPropietario"
        ParametroGuardar24.NombreParametro = "@IdTipoPropietario"
        ParametroGuardar24.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar24.ValorPorDefecto = ""
        ParametroGuardar25.NombreColumna = "IdPropietario"
        ParametroGuardar25.NombreParametro = "@IdPropietario"
        ParametroGuardar25.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar25.ValorPorDefecto = ""
        ParametroGuardar26.NombreColumna = "Valor"
        ParametroGuardar26.NombreParametro = "@Valor"
        ParametroGuardar26.TipoDato = System.Data.SqlDbType.VarChar
        ParametroGuardar26.ValorPorDefecto = Nothing
        ParametroGuardar27.NombreColumna = "Descripcion"
        ParametroGuardar27.NombreParametro = "@Descripcion"
        ParametroGuardar27.TipoDato = System.Data.SqlDbType.VarChar
        ParametroGuardar27.ValorPorDefecto = Nothing
        ParametroGuardar31.NombreColumna = "Prioridad"
        ParametroGuardar31.NombreParametro = "@Prioridad"
        ParametroGuardar31.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar31.ValorPorDefecto = Nothing
        ParametroGuardar32.NombreColumna = "IdIdentidad"
        ParametroGuardar32.NombreParametro = "@IdIdentidad"
        ParametroGuardar32.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar32.ValorPorDefecto = Nothing
        Me.uxgrdEmail.ParametrosGuardar.Add(ParametroGuardar28)
        Me.uxgrdEmail.ParametrosGuardar.Add(ParametroGuardar24)
        Me.uxgrdEmail.ParametrosGuardar.Add(ParametroGuardar25)
        Me.uxgrdEmail.ParametrosGuardar.Add(ParametroGuardar26)
        Me.uxgrdEmail.ParametrosGuardar.Add(ParametroGuardar27)
        Me.uxgrdEmail.ParametrosGuardar.Add(ParametroGuardar31)
        Me.uxgrdEmail.ParametrosGuardar.Add(ParametroGuardar32)
        Me.uxgrdEmail.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDatoContacto", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoDatoContacto", System.Data.DataRowVersion.Current, "35"))
        Me.uxgrdEmail.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdPropietario", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdPropietario", System.Data.DataRowVersion.Current, ""))
        Me.uxgrdEmail.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoPropietario", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoPropietario", System.Data.DataRowVersion.Current, ""))
        Me.uxgrdEmail.PermitirEliminarRegistrosSeleccionadosActualmente = True
        Me.uxgrdEmail.ProcDelete = "up_fe_DatosContacto_Delete"
        Me.uxgrdEmail.ProcInsert = "up_fe_DatosContacto_Insert"
        Me.uxgrdEmail.ProcSelect = "up_fe_DatosContacto_Select"
        Me.uxgrdEmail.ProcUpdate = "up_fe_DatosContacto_Update"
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
        Me.uxgrdFax.AllowUserToAddRows = False
        Me.uxgrdFax.AllowUserToDeleteRows = False
        Me.uxgrdFax.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.uxgrdFax.CampoId = "IdDatoContacto"
        Me.uxgrdFax.CampoOrdenacion = "Prioridad"
        Me.uxgrdFax.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdFax.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnFaxIdDatoContacto, Me.uxColumnFaxValor, Me.uxColumnFaxDescripcion, Me.uxColumnFaxPrioridad, Me.uxColumnFaxIdTipoDatoContacto, Me.uxColumnFaxIdPropietario, Me.uxColumnFaxIdTipoPropietario})
        Me.uxgrdFax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxgrdFax.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.uxErrorProvider.SetIconAlignment(Me.uxgrdFax, System.Windows.Forms.ErrorIconAlignment.TopRight)
        Me.uxgrdFax.Location = New System.Drawing.Point(3, 3)
        Me.uxgrdFax.MinimumSize = New System.Drawing.Size(100, 46)
        Me.uxgrdFax.MultiplicadorAltura = 175
        Me.uxgrdFax.Name = "uxgrdFax"
        Me.uxgrdFax.ParametroId = "@IdDatoContacto"
        ParametroGuardar30.NombreColumna = "IdTipoDatoContacto"
        ParametroGuardar30.NombreParametro = "@IdTipoDatoContacto"
        ParametroGuardar30.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar30.ValorPorDefecto = "34"
        ParametroGuardar33.NombreColumna = "IdTipoPropietario"
        ParametroGuardar33.NombreParametro = "@IdTipoPropietario"
        ParametroGuardar33.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar33.ValorPorDefecto = ""
        ParametroGuardar34.NombreColumna = "IdPropietario"
        ParametroGuardar34.NombreParametro = "@IdPropietario"
        ParametroGuardar34.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar34.ValorPorDefecto = ""
        ParametroGuardar35.NombreColumna = "Valor"
        ParametroGuardar35.NombreParametro = "@Valor"
        ParametroGuardar35.TipoDato = System.Data.SqlDbType.VarChar
        ParametroGuardar35.ValorPorDefecto = Nothing
        ParametroGuardar36.NombreColumna = "Descripcion"
        ParametroGuardar36.NombreParametro = "@Descripcion"
        ParametroGuardar36.TipoDato = System.Data.SqlDbType.VarChar
        ParametroGuardar36.ValorPorDefecto = Nothing
        ParametroGuardar37.NombreColumna = "Prioridad"
        ParametroGuardar37.NombreParametro = "@Prioridad"
        ParametroGuardar37.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar37.ValorPorDefecto = Nothing
        ParametroGuardar38.NombreColumna = "IdIdentidad"
        ParametroGuardar38.NombreParametro = "@IdIdentidad"
        ParametroGuardar38.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar38.ValorPorDefecto = Nothing
        Me.uxgrdFax.ParametrosGuardar.Add(ParametroGuardar30)
        Me.uxgrdFax.ParametrosGuardar.Add(ParametroGuardar33)
        Me.uxgrdFax.ParametrosGuardar.Add(ParametroGuardar34)
        Me.uxgrdFax.ParametrosGuardar.Add(ParametroGuardar35)
        Me.uxgrdFax.ParametrosGuardar.Add(ParametroGuardar36)
        Me.uxgrdFax.ParametrosGuardar.Add(ParametroGuardar37)
        Me.uxgrdFax.ParametrosGuardar.Add(ParametroGuardar38)
        Me.uxgrdFax.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDatoContacto", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoDatoContacto", System.Data.DataRowVersion.Current, "34"))
        Me.uxgrdFax.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdPropietario", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdPropietario", System.Data.DataRowVersion.Current, ""))
        Me.uxgrdFax.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoPropietario", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IdTipoPropietario", System.Data.DataRowVersion.Current, ""))
        Me.uxgrdFax.PermitirEliminarRegistrosSeleccionadosActualmente = True
        Me.uxgrdFax.ProcDelete = "up_fe_DatosContacto_Delete"
        Me.uxgrdFax.ProcInsert = "up_fe_DatosContacto_Insert"
        Me.uxgrdFax.ProcSelect = "up_fe_DatosContacto_Select"
        Me.uxgrdFax.ProcUpdate = "up_fe_DatosContacto_Update"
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
        Me.uxlblPais.Location = New System.Drawing.Point(6, 161)
        Me.uxlblPais.Name = "uxlblPais"
        Me.uxlblPais.Size = New System.Drawing.Size(26, 13)
        Me.uxlblPais.TabIndex = 12
        Me.uxlblPais.Text = "País"
        '
        'uxcmbPais
        '
        Me.uxcmbPais.FormattingEnabled = True
        Me.uxcmbPais.Location = New System.Drawing.Point(74, 157)
        Me.uxcmbPais.Name = "uxcmbPais"
        Me.uxcmbPais.Size = New System.Drawing.Size(190, 21)
        Me.uxcmbPais.TabIndex = 13
        '
        'uxlblPersonaContacto
        '
        Me.uxlblPersonaContacto.Location = New System.Drawing.Point(6, 181)
        Me.uxlblPersonaContacto.Name = "uxlblPersonaContacto"
        Me.uxlblPersonaContacto.Size = New System.Drawing.Size(62, 30)
        Me.uxlblPersonaContacto.TabIndex = 16
        Me.uxlblPersonaContacto.Text = "Persona de contacto"
        '
        'uxtxtPersonaContacto
        '
        Me.uxtxtPersonaContacto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtPersonaContacto.Location = New System.Drawing.Point(74, 190)
        Me.uxtxtPersonaContacto.Name = "uxtxtPersonaContacto"
        Me.uxtxtPersonaContacto.Size = New System.Drawing.Size(478, 21)
        Me.uxtxtPersonaContacto.TabIndex = 17
        '
        'uxtxtPoblacion
        '
        Me.uxtxtPoblacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtPoblacion.Location = New System.Drawing.Point(231, 123)
        Me.uxtxtPoblacion.Name = "uxtxtPoblacion"
        Me.uxtxtPoblacion.Size = New System.Drawing.Size(321, 21)
        Me.uxtxtPoblacion.TabIndex = 11
        '
        'uxlblPoblacion
        '
        Me.uxlblPoblacion.Location = New System.Drawing.Point(162, 123)
        Me.uxlblPoblacion.Name = "uxlblPoblacion"
        Me.uxlblPoblacion.Size = New System.Drawing.Size(63, 18)
        Me.uxlblPoblacion.TabIndex = 10
        Me.uxlblPoblacion.Text = "Población"
        '
        'uxlblCodigoPostal
        '
        Me.uxlblCodigoPostal.Location = New System.Drawing.Point(6, 123)
        Me.uxlblCodigoPostal.Name = "uxlblCodigoPostal"
        Me.uxlblCodigoPostal.Size = New System.Drawing.Size(49, 33)
        Me.uxlblCodigoPostal.TabIndex = 8
        Me.uxlblCodigoPostal.Text = "Código postal"
        '
        'uxtxtCodigoPostal
        '
        Me.uxtxtCodigoPostal.Location = New System.Drawing.Point(74, 123)
        Me.uxtxtCodigoPostal.Name = "uxtxtCodigoPostal"
        Me.uxtxtCodigoPostal.Size = New System.Drawing.Size(71, 21)
        Me.uxtxtCodigoPostal.TabIndex = 9
        '
        'uxlblDireccion
        '
        Me.uxlblDireccion.Location = New System.Drawing.Point(6, 96)
        Me.uxlblDireccion.Name = "uxlblDireccion"
        Me.uxlblDireccion.Size = New System.Drawing.Size(63, 19)
        Me.uxlblDireccion.TabIndex = 6
        Me.uxlblDireccion.Text = "Dirección"
        '
        'uxtxtDireccion
        '
        Me.uxtxtDireccion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtDireccion.Location = New System.Drawing.Point(74, 93)
        Me.uxtxtDireccion.Name = "uxtxtDireccion"
        Me.uxtxtDireccion.Size = New System.Drawing.Size(478, 21)
        Me.uxtxtDireccion.TabIndex = 7
        '
        'uxlblRazonSocial
        '
        Me.uxlblRazonSocial.Location = New System.Drawing.Point(6, 59)
        Me.uxlblRazonSocial.Name = "uxlblRazonSocial"
        Me.uxlblRazonSocial.Size = New System.Drawing.Size(39, 29)
        Me.uxlblRazonSocial.TabIndex = 4
        Me.uxlblRazonSocial.Text = "Razón social"
        '
        'uxtxtRazonSocial
        '
        Me.uxtxtRazonSocial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtRazonSocial.Location = New System.Drawing.Point(74, 59)
        Me.uxtxtRazonSocial.Name = "uxtxtRazonSocial"
        Me.uxtxtRazonSocial.Size = New System.Drawing.Size(478, 21)
        Me.uxtxtRazonSocial.TabIndex = 5
        '
        'uxlblTipoDocumento
        '
        Me.uxlblTipoDocumento.Location = New System.Drawing.Point(6, 22)
        Me.uxlblTipoDocumento.Name = "uxlblTipoDocumento"
        Me.uxlblTipoDocumento.Size = New System.Drawing.Size(62, 29)
        Me.uxlblTipoDocumento.TabIndex = 0
        Me.uxlblTipoDocumento.Text = "Tipo de documento"
        '
        'uxcmbTipoDocumento
        '
        Me.uxcmbTipoDocumento.FormattingEnabled = True
        Me.uxcmbTipoDocumento.Location = New System.Drawing.Point(74, 30)
        Me.uxcmbTipoDocumento.Name = "uxcmbTipoDocumento"
        Me.uxcmbTipoDocumento.Size = New System.Drawing.Size(71, 21)
        Me.uxcmbTipoDocumento.TabIndex = 1
        '
        'uxlblProvincia
        '
        Me.uxlblProvincia.AutoSize = True
        Me.uxlblProvincia.Location = New System.Drawing.Point(295, 161)
        Me.uxlblProvincia.Name = "uxlblProvincia"
        Me.uxlblProvincia.Size = New System.Drawing.Size(50, 13)
        Me.uxlblProvincia.TabIndex = 14
        Me.uxlblProvincia.Text = "Provincia"
        '
        'uxlblNumeroDocumento
        '
        Me.uxlblNumeroDocumento.Location = New System.Drawing.Point(162, 22)
        Me.uxlblNumeroDocumento.Name = "uxlblNumeroDocumento"
        Me.uxlblNumeroDocumento.Size = New System.Drawing.Size(63, 32)
        Me.uxlblNumeroDocumento.TabIndex = 2
        Me.uxlblNumeroDocumento.Text = "Número de documento"
        '
        'uxcmbProvincia
        '
        Me.uxcmbProvincia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbProvincia.FormattingEnabled = True
        Me.uxcmbProvincia.Location = New System.Drawing.Point(362, 157)
        Me.uxcmbProvincia.Name = "uxcmbProvincia"
        Me.uxcmbProvincia.Size = New System.Drawing.Size(190, 21)
        Me.uxcmbProvincia.TabIndex = 15
        '
        'uxtxtNumeroDocumento
        '
        Me.uxtxtNumeroDocumento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtNumeroDocumento.Location = New System.Drawing.Point(231, 30)
        Me.uxtxtNumeroDocumento.Name = "uxtxtNumeroDocumento"
        Me.uxtxtNumeroDocumento.Size = New System.Drawing.Size(321, 21)
        Me.uxtxtNumeroDocumento.TabIndex = 3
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
        'EntidadesImpartidorasModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(592, 544)
        Me.Controls.Add(Me.uxGroupBox)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "EntidadesImpartidorasModiForm"
        Me.NombreId = "@IdEntidadImpartidora"
        Me.NombreIdRegistro = "IdEntidadImpartidora"
        Me.ProcDelete = "up_fe_EntidadesImpartidoras_Delete"
        Me.ProcInsert = "up_fe_EntidadesImpartidoras_Insert"
        Me.ProcSelect = "up_fe_EntidadesImpartidoras_Select"
        Me.ProcUpdate = "up_fe_EntidadesImpartidoras_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Empresa16"
        Me.Text = "Añadir / modificar entidad impartidora"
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
    Friend WithEvents uxlblPais As System.Windows.Forms.Label
    Friend WithEvents uxcmbPais As System.Windows.Forms.ComboBox
    Friend WithEvents uxTabControl As System.Windows.Forms.TabControl
    Friend WithEvents uxTabPageTelefono As System.Windows.Forms.TabPage
    Friend WithEvents uxgrdTelefonoFijo As Recursos.MultiDataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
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
