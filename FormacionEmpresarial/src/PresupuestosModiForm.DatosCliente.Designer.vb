Imports Recursos.Comun.ControlUX

Partial Class PresupuestosModiForm
    Inherits GalvaraFormModi

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'uxcmbTipoFormaPago
        '
        Me.uxcmbTipoFormaPago.ProcSelect = "up_fe_Tipos_Select"
        Me.uxcmbTipoFormaPago.Size = New System.Drawing.Size(227, 38)
        Me.uxcmbTipoFormaPago.TabIndex = 23
        Me.uxcmbTipoFormaPago.UsarComboEscribe = True
        '
        'uxtxtHorasPresenciales
        '
        Me.uxtxtHorasPresenciales.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtHorasPresenciales.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtHorasPresenciales.Bloqueado = True
        Me.uxtxtHorasPresenciales.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtHorasPresenciales.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtHorasPresenciales.Estilo = Recursos.LabelBase.EstiloControl.Numerico
        Me.uxtxtHorasPresenciales.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtHorasPresenciales.Formato = Nothing
        Me.uxtxtHorasPresenciales.ForzarCero = True
        Me.uxtxtHorasPresenciales.Label.AutoSize = True
        Me.uxtxtHorasPresenciales.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtHorasPresenciales.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtHorasPresenciales.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtHorasPresenciales.Label.Name = "uxlblEtiqueta"
        Me.uxtxtHorasPresenciales.Label.Size = New System.Drawing.Size(56, 13)
        Me.uxtxtHorasPresenciales.Label.TabIndex = 0
        Me.uxtxtHorasPresenciales.Label.Text = "H. presen."
        Me.uxtxtHorasPresenciales.Location = New System.Drawing.Point(25, 234)
        Me.uxtxtHorasPresenciales.MargenPanelControles = -50
        Me.uxtxtHorasPresenciales.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtHorasPresenciales.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtHorasPresenciales.Name = "uxtxtHorasPresenciales"
        Me.uxtxtHorasPresenciales.NombreCampo = "HorasPresenciales"
        Me.uxtxtHorasPresenciales.NombreParametro = "@HorasPresenciales"
        Me.uxtxtHorasPresenciales.Size = New System.Drawing.Size(67, 42)
        Me.uxtxtHorasPresenciales.TabIndex = 35
        Me.uxtxtHorasPresenciales.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtHorasPresenciales.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Numerico
        '
        'uxtxtHorasDistancia
        '
        Me.uxtxtHorasDistancia.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtHorasDistancia.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtHorasDistancia.Bloqueado = True
        Me.uxtxtHorasDistancia.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtHorasDistancia.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtHorasDistancia.Estilo = Recursos.LabelBase.EstiloControl.Numerico
        Me.uxtxtHorasDistancia.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtHorasDistancia.Formato = Nothing
        Me.uxtxtHorasDistancia.ForzarCero = True
        Me.uxtxtHorasDistancia.Label.AutoSize = True
        Me.uxtxtHorasDistancia.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtHorasDistancia.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtHorasDistancia.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtHorasDistancia.Label.Name = "uxlblEtiqueta"
        Me.uxtxtHorasDistancia.Label.Size = New System.Drawing.Size(63, 13)
        Me.uxtxtHorasDistancia.Label.TabIndex = 0
        Me.uxtxtHorasDistancia.Label.Text = "H. distancia"
        Me.uxtxtHorasDistancia.Location = New System.Drawing.Point(95, 234)
        Me.uxtxtHorasDistancia.MargenPanelControles = -50
        Me.uxtxtHorasDistancia.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtHorasDistancia.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtHorasDistancia.Name = "uxtxtHorasDistancia"
        Me.uxtxtHorasDistancia.NombreCampo = "HorasDistancia"
        Me.uxtxtHorasDistancia.NombreParametro = "@HorasDistancia"
        Me.uxtxtHorasDistancia.Size = New System.Drawing.Size(67, 42)
        Me.uxtxtHorasDistancia.TabIndex = 36
        Me.uxtxtHorasDistancia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtHorasDistancia.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Numerico
        '
        'uxtxtHorasTeleformacion
        '
        Me.uxtxtHorasTeleformacion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtHorasTeleformacion.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtHorasTeleformacion.Bloqueado = True
        Me.uxtxtHorasTeleformacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtHorasTeleformacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtHorasTeleformacion.Estilo = Recursos.LabelBase.EstiloControl.Numerico
        Me.uxtxtHorasTeleformacion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtHorasTeleformacion.Formato = Nothing
        Me.uxtxtHorasTeleformacion.ForzarCero = True
        Me.uxtxtHorasTeleformacion.Label.AutoSize = True
        Me.uxtxtHorasTeleformacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtHorasTeleformacion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtHorasTeleformacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtHorasTeleformacion.Label.Name = "uxlblEtiqueta"
        Me.uxtxtHorasTeleformacion.Label.Size = New System.Drawing.Size(53, 13)
        Me.uxtxtHorasTeleformacion.Label.TabIndex = 0
        Me.uxtxtHorasTeleformacion.Label.Text = "H. telefor."
        Me.uxtxtHorasTeleformacion.Location = New System.Drawing.Point(166, 234)
        Me.uxtxtHorasTeleformacion.MargenPanelControles = -50
        Me.uxtxtHorasTeleformacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtHorasTeleformacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtHorasTeleformacion.Name = "uxtxtHorasTeleformacion"
        Me.uxtxtHorasTeleformacion.NombreCampo = "HorasTeleformacion"
        Me.uxtxtHorasTeleformacion.NombreParametro = "@HorasTeleformacion"
        Me.uxtxtHorasTeleformacion.Size = New System.Drawing.Size(67, 42)
        Me.uxtxtHorasTeleformacion.TabIndex = 37
        Me.uxtxtHorasTeleformacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtHorasTeleformacion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Numerico
        '
        'uxnumNumeroAlumnos
        '
        Me.uxnumNumeroAlumnos.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxnumNumeroAlumnos.BackColor = System.Drawing.Color.Transparent
        Me.uxnumNumeroAlumnos.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumNumeroAlumnos.DecimalPlaces = 0
        Me.uxnumNumeroAlumnos.Estilo = Recursos.LabelBase.EstiloControl.Numerico
        Me.uxnumNumeroAlumnos.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxnumNumeroAlumnos.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxnumNumeroAlumnos.Label.AutoSize = True
        Me.uxnumNumeroAlumnos.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxnumNumeroAlumnos.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxnumNumeroAlumnos.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxnumNumeroAlumnos.Label.Name = "uxlblEtiqueta"
        Me.uxnumNumeroAlumnos.Label.Size = New System.Drawing.Size(62, 13)
        Me.uxnumNumeroAlumnos.Label.TabIndex = 0
        Me.uxnumNumeroAlumnos.Label.Text = "Nº Alumnos"
        Me.uxnumNumeroAlumnos.Location = New System.Drawing.Point(388, 234)
        Me.uxnumNumeroAlumnos.MargenPanelControles = 0
        Me.uxnumNumeroAlumnos.Margin = New System.Windows.Forms.Padding(0)
        Me.uxnumNumeroAlumnos.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.uxnumNumeroAlumnos.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxnumNumeroAlumnos.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxnumNumeroAlumnos.Name = "uxnumNumeroAlumnos"
        Me.uxnumNumeroAlumnos.NombreCampo = "NumeroAlumnos"
        Me.uxnumNumeroAlumnos.NombreParametro = "@NumeroAlumnos"
        Me.uxnumNumeroAlumnos.Size = New System.Drawing.Size(69, 42)
        Me.uxnumNumeroAlumnos.TabIndex = 41
        Me.uxnumNumeroAlumnos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxnumNumeroAlumnos.ThousandsSeparator = False
        Me.uxnumNumeroAlumnos.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        '
        'uxtxtTelefono
        '
        Me.uxtxtTelefono.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtTelefono.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTelefono.Bloqueado = True
        Me.uxtxtTelefono.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtTelefono.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtTelefono.Enabled = False
        Me.uxtxtTelefono.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtTelefono.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtTelefono.Formato = Nothing
        Me.uxtxtTelefono.Label.AutoSize = True
        Me.uxtxtTelefono.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTelefono.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtTelefono.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtTelefono.Label.Name = "uxlblFiltro"
        Me.uxtxtTelefono.Label.Size = New System.Drawing.Size(49, 13)
        Me.uxtxtTelefono.Label.TabIndex = 0
        Me.uxtxtTelefono.Label.Text = "Teléfono"
        Me.uxtxtTelefono.Location = New System.Drawing.Point(693, 89)
        Me.uxtxtTelefono.MargenPanelControles = -60
        Me.uxtxtTelefono.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtTelefono.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtTelefono.Name = "uxtxtTelefono"
        Me.uxtxtTelefono.NombreCampo = "Telefono"
        Me.uxtxtTelefono.NombreParametro = Nothing
        Me.uxtxtTelefono.Size = New System.Drawing.Size(275, 24)
        Me.uxtxtTelefono.TabIndex = 10
        Me.uxtxtTelefono.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtTelefono.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Nombre
        '
        'uxtxtEmail
        '
        Me.uxtxtEmail.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtEmail.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEmail.Bloqueado = True
        Me.uxtxtEmail.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtEmail.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtEmail.Enabled = False
        Me.uxtxtEmail.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtEmail.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtEmail.Formato = Nothing
        Me.uxtxtEmail.Label.AutoSize = True
        Me.uxtxtEmail.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEmail.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtEmail.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtEmail.Label.Name = "uxlblFiltro"
        Me.uxtxtEmail.Label.Size = New System.Drawing.Size(32, 13)
        Me.uxtxtEmail.Label.TabIndex = 0
        Me.uxtxtEmail.Label.Text = "Email"
        Me.uxtxtEmail.Location = New System.Drawing.Point(433, 89)
        Me.uxtxtEmail.MargenPanelControles = -60
        Me.uxtxtEmail.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtEmail.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtEmail.Name = "uxtxtEmail"
        Me.uxtxtEmail.NombreCampo = "Email"
        Me.uxtxtEmail.NombreParametro = Nothing
        Me.uxtxtEmail.Size = New System.Drawing.Size(257, 24)
        Me.uxtxtEmail.TabIndex = 9
        Me.uxtxtEmail.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtEmail.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Nombre
        '
        'uxtxtPais
        '
        Me.uxtxtPais.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtPais.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtPais.Bloqueado = True
        Me.uxtxtPais.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtPais.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtPais.Enabled = False
        Me.uxtxtPais.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtPais.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtPais.Formato = Nothing
        Me.uxtxtPais.Label.AutoSize = True
        Me.uxtxtPais.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtPais.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtPais.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtPais.Label.Name = "uxlblFiltro"
        Me.uxtxtPais.Label.Size = New System.Drawing.Size(29, 13)
        Me.uxtxtPais.Label.TabIndex = 0
        Me.uxtxtPais.Label.Text = "País"
        Me.uxtxtPais.Location = New System.Drawing.Point(217, 89)
        Me.uxtxtPais.MargenPanelControles = -80
        Me.uxtxtPais.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtPais.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtPais.Name = "uxtxtPais"
        Me.uxtxtPais.NombreCampo = "Pais"
        Me.uxtxtPais.NombreParametro = Nothing
        Me.uxtxtPais.Size = New System.Drawing.Size(203, 24)
        Me.uxtxtPais.TabIndex = 8
        Me.uxtxtPais.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtPais.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Nombre
        '
        'uxtxtCP
        '
        Me.uxtxtCP.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtCP.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCP.Bloqueado = True
        Me.uxtxtCP.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCP.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCP.Enabled = False
        Me.uxtxtCP.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtCP.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtCP.Formato = Nothing
        Me.uxtxtCP.Label.AutoSize = True
        Me.uxtxtCP.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCP.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtCP.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCP.Label.Name = "uxlblFiltro"
        Me.uxtxtCP.Label.Size = New System.Drawing.Size(71, 13)
        Me.uxtxtCP.Label.TabIndex = 0
        Me.uxtxtCP.Label.Text = "Código postal"
        Me.uxtxtCP.Location = New System.Drawing.Point(34, 89)
        Me.uxtxtCP.MargenPanelControles = -20
        Me.uxtxtCP.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCP.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCP.Name = "uxtxtCP"
        Me.uxtxtCP.NombreCampo = "CP"
        Me.uxtxtCP.NombreParametro = Nothing
        Me.uxtxtCP.Size = New System.Drawing.Size(167, 24)
        Me.uxtxtCP.TabIndex = 7
        Me.uxtxtCP.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtCP.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Nombre
        '
        'uxtxtNombreProvincia
        '
        Me.uxtxtNombreProvincia.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtNombreProvincia.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombreProvincia.Bloqueado = True
        Me.uxtxtNombreProvincia.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtNombreProvincia.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtNombreProvincia.Enabled = False
        Me.uxtxtNombreProvincia.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtNombreProvincia.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtNombreProvincia.Formato = Nothing
        Me.uxtxtNombreProvincia.Label.AutoSize = True
        Me.uxtxtNombreProvincia.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombreProvincia.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtNombreProvincia.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtNombreProvincia.Label.Name = "uxlblFiltro"
        Me.uxtxtNombreProvincia.Label.Size = New System.Drawing.Size(51, 13)
        Me.uxtxtNombreProvincia.Label.TabIndex = 0
        Me.uxtxtNombreProvincia.Label.Text = "Provincia"
        Me.uxtxtNombreProvincia.Location = New System.Drawing.Point(693, 65)
        Me.uxtxtNombreProvincia.MargenPanelControles = -60
        Me.uxtxtNombreProvincia.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtNombreProvincia.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtNombreProvincia.Name = "uxtxtNombreProvincia"
        Me.uxtxtNombreProvincia.NombreCampo = "NombreProvincia"
        Me.uxtxtNombreProvincia.NombreParametro = Nothing
        Me.uxtxtNombreProvincia.Size = New System.Drawing.Size(275, 24)
        Me.uxtxtNombreProvincia.TabIndex = 6
        Me.uxtxtNombreProvincia.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtNombreProvincia.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Nombre
        '
        'uxtxtPoblacion
        '
        Me.uxtxtPoblacion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtPoblacion.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtPoblacion.Bloqueado = True
        Me.uxtxtPoblacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtPoblacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtPoblacion.Enabled = False
        Me.uxtxtPoblacion.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtPoblacion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtPoblacion.Formato = Nothing
        Me.uxtxtPoblacion.Label.AutoSize = True
        Me.uxtxtPoblacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtPoblacion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtPoblacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtPoblacion.Label.Name = "uxlblFiltro"
        Me.uxtxtPoblacion.Label.Size = New System.Drawing.Size(54, 13)
        Me.uxtxtPoblacion.Label.TabIndex = 0
        Me.uxtxtPoblacion.Label.Text = "Población"
        Me.uxtxtPoblacion.Location = New System.Drawing.Point(433, 65)
        Me.uxtxtPoblacion.MargenPanelControles = -60
        Me.uxtxtPoblacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtPoblacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtPoblacion.Name = "uxtxtPoblacion"
        Me.uxtxtPoblacion.NombreCampo = "Poblacion"
        Me.uxtxtPoblacion.NombreParametro = Nothing
        Me.uxtxtPoblacion.Size = New System.Drawing.Size(257, 24)
        Me.uxtxtPoblacion.TabIndex = 5
        Me.uxtxtPoblacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtPoblacion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Nombre
        '
        'uxtxtDireccion
        '
        Me.uxtxtDireccion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtDireccion.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtDireccion.Bloqueado = True
        Me.uxtxtDireccion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtDireccion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtDireccion.Enabled = False
        Me.uxtxtDireccion.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtDireccion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtDireccion.Formato = Nothing
        Me.uxtxtDireccion.Label.AutoSize = True
        Me.uxtxtDireccion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtDireccion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtDireccion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtDireccion.Label.Name = "uxlblFiltro"
        Me.uxtxtDireccion.Label.Size = New System.Drawing.Size(52, 13)
        Me.uxtxtDireccion.Label.TabIndex = 0
        Me.uxtxtDireccion.Label.Text = "Dirección"
        Me.uxtxtDireccion.Location = New System.Drawing.Point(34, 65)
        Me.uxtxtDireccion.MargenPanelControles = -20
        Me.uxtxtDireccion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtDireccion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtDireccion.Name = "uxtxtDireccion"
        Me.uxtxtDireccion.NombreCampo = "Direccion"
        Me.uxtxtDireccion.NombreParametro = Nothing
        Me.uxtxtDireccion.Size = New System.Drawing.Size(386, 24)
        Me.uxtxtDireccion.TabIndex = 4
        Me.uxtxtDireccion.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtDireccion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Nombre
        '
        'uxnumNumeroJornadas
        '
        Me.uxnumNumeroJornadas.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxnumNumeroJornadas.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxnumNumeroJornadas.Location = New System.Drawing.Point(312, 251)
        Me.uxnumNumeroJornadas.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.uxnumNumeroJornadas.Name = "uxnumNumeroJornadas"
        Me.uxnumNumeroJornadas.Size = New System.Drawing.Size(70, 21)
        Me.uxnumNumeroJornadas.TabIndex = 40
        Me.uxnumNumeroJornadas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxtxtCIF
        '
        Me.uxtxtCIF.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtCIF.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCIF.Bloqueado = True
        Me.uxtxtCIF.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCIF.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCIF.Enabled = False
        Me.uxtxtCIF.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtCIF.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtCIF.Formato = Nothing
        Me.uxtxtCIF.Label.AutoSize = True
        Me.uxtxtCIF.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCIF.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtCIF.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCIF.Label.Name = "uxlblFiltro"
        Me.uxtxtCIF.Label.Size = New System.Drawing.Size(23, 13)
        Me.uxtxtCIF.Label.TabIndex = 0
        Me.uxtxtCIF.Label.Text = "CIF"
        Me.uxtxtCIF.Location = New System.Drawing.Point(693, 41)
        Me.uxtxtCIF.MargenPanelControles = -60
        Me.uxtxtCIF.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCIF.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCIF.Name = "uxtxtCIF"
        Me.uxtxtCIF.NombreCampo = "CIF"
        Me.uxtxtCIF.NombreParametro = Nothing
        Me.uxtxtCIF.Size = New System.Drawing.Size(275, 24)
        Me.uxtxtCIF.TabIndex = 3
        Me.uxtxtCIF.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtCIF.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Nombre
        '
        'uxtxtRazonSocial
        '
        Me.uxtxtRazonSocial.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtRazonSocial.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtRazonSocial.Bloqueado = True
        Me.uxtxtRazonSocial.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtRazonSocial.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtRazonSocial.Enabled = False
        Me.uxtxtRazonSocial.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtRazonSocial.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtRazonSocial.Formato = Nothing
        Me.uxtxtRazonSocial.Label.AutoSize = True
        Me.uxtxtRazonSocial.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtRazonSocial.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtRazonSocial.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtRazonSocial.Label.Name = "uxlblFiltro"
        Me.uxtxtRazonSocial.Label.Size = New System.Drawing.Size(68, 13)
        Me.uxtxtRazonSocial.Label.TabIndex = 0
        Me.uxtxtRazonSocial.Label.Text = "Razón social"
        Me.uxtxtRazonSocial.Location = New System.Drawing.Point(356, 41)
        Me.uxtxtRazonSocial.MargenPanelControles = -40
        Me.uxtxtRazonSocial.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtRazonSocial.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtRazonSocial.Name = "uxtxtRazonSocial"
        Me.uxtxtRazonSocial.NombreCampo = "RazonSocial"
        Me.uxtxtRazonSocial.NombreParametro = Nothing
        Me.uxtxtRazonSocial.Size = New System.Drawing.Size(334, 24)
        Me.uxtxtRazonSocial.TabIndex = 2
        Me.uxtxtRazonSocial.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtRazonSocial.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Nombre
        '
        'uxtxtNombreComercial
        '
        Me.uxtxtNombreComercial.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtNombreComercial.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombreComercial.Bloqueado = True
        Me.uxtxtNombreComercial.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtNombreComercial.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtNombreComercial.Enabled = False
        Me.uxtxtNombreComercial.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxtxtNombreComercial.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtNombreComercial.Formato = Nothing
        Me.uxtxtNombreComercial.Label.AutoSize = True
        Me.uxtxtNombreComercial.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombreComercial.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtNombreComercial.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtNombreComercial.Label.Name = "uxlblFiltro"
        Me.uxtxtNombreComercial.Label.Size = New System.Drawing.Size(92, 13)
        Me.uxtxtNombreComercial.Label.TabIndex = 0
        Me.uxtxtNombreComercial.Label.Text = "Nombre comercial"
        Me.uxtxtNombreComercial.Location = New System.Drawing.Point(34, 41)
        Me.uxtxtNombreComercial.MargenPanelControles = -20
        Me.uxtxtNombreComercial.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtNombreComercial.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtNombreComercial.Name = "uxtxtNombreComercial"
        Me.uxtxtNombreComercial.NombreCampo = "NombreComercial"
        Me.uxtxtNombreComercial.NombreParametro = Nothing
        Me.uxtxtNombreComercial.Size = New System.Drawing.Size(316, 24)
        Me.uxtxtNombreComercial.TabIndex = 1
        Me.uxtxtNombreComercial.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtNombreComercial.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Nombre
        '
        'uxpckFechaEstado
        '
        Me.uxpckFechaEstado.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxpckFechaEstado.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaEstado.Location = New System.Drawing.Point(652, 135)
        Me.uxpckFechaEstado.Name = "uxpckFechaEstado"
        Me.uxpckFechaEstado.Size = New System.Drawing.Size(82, 21)
        Me.uxpckFechaEstado.TabIndex = 22
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(649, 118)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 13)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "F. estado"
        '
        'uxcmbTipoEstadoPresupuesto
        '
        Me.uxcmbTipoEstadoPresupuesto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxcmbTipoEstadoPresupuesto.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxcmbTipoEstadoPresupuesto.FormattingEnabled = True
        Me.uxcmbTipoEstadoPresupuesto.Location = New System.Drawing.Point(524, 135)
        Me.uxcmbTipoEstadoPresupuesto.MiembroMostrar = Nothing
        Me.uxcmbTipoEstadoPresupuesto.MiembroValor = Nothing
        Me.uxcmbTipoEstadoPresupuesto.Name = "uxcmbTipoEstadoPresupuesto"
        Me.uxcmbTipoEstadoPresupuesto.ProcSelect = Nothing
        Me.uxcmbTipoEstadoPresupuesto.SeleccionarSiempre = True
        Me.uxcmbTipoEstadoPresupuesto.Size = New System.Drawing.Size(122, 21)
        Me.uxcmbTipoEstadoPresupuesto.TabIndex = 20
        Me.uxcmbTipoEstadoPresupuesto.UsarComboEscribe = True
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(524, 119)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Estado presupuesto"
        '
        'uxtxtHorasTotales
        '
        Me.uxtxtHorasTotales.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtHorasTotales.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtHorasTotales.Bloqueado = True
        Me.uxtxtHorasTotales.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtHorasTotales.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtHorasTotales.Estilo = Recursos.LabelBase.EstiloControl.Numerico
        Me.uxtxtHorasTotales.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtHorasTotales.Formato = Nothing
        Me.uxtxtHorasTotales.ForzarCero = True
        Me.uxtxtHorasTotales.Label.AutoSize = True
        Me.uxtxtHorasTotales.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtHorasTotales.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtHorasTotales.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtHorasTotales.Label.Name = "uxlblEtiqueta"
        Me.uxtxtHorasTotales.Label.Size = New System.Drawing.Size(69, 13)
        Me.uxtxtHorasTotales.Label.TabIndex = 0
        Me.uxtxtHorasTotales.Label.Text = "Horas totales"
        Me.uxtxtHorasTotales.Location = New System.Drawing.Point(238, 234)
        Me.uxtxtHorasTotales.MargenPanelControles = -50
        Me.uxtxtHorasTotales.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtHorasTotales.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtHorasTotales.Name = "uxtxtHorasTotales"
        Me.uxtxtHorasTotales.NombreCampo = Nothing
        Me.uxtxtHorasTotales.NombreParametro = Nothing
        Me.uxtxtHorasTotales.Size = New System.Drawing.Size(67, 42)
        Me.uxtxtHorasTotales.TabIndex = 38
        Me.uxtxtHorasTotales.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtHorasTotales.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Numerico
        '
        'uxtxtNivel
        '
        Me.uxtxtNivel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtNivel.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNivel.Bloqueado = True
        Me.uxtxtNivel.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtNivel.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtNivel.Estilo = Recursos.LabelBase.EstiloControl.Numerico
        Me.uxtxtNivel.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtNivel.Formato = Nothing
        Me.uxtxtNivel.Label.AutoSize = True
        Me.uxtxtNivel.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNivel.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtNivel.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtNivel.Label.Name = "uxlblEtiqueta"
        Me.uxtxtNivel.Label.Size = New System.Drawing.Size(31, 13)
        Me.uxtxtNivel.Label.TabIndex = 0
        Me.uxtxtNivel.Label.Text = "Nivel"
        Me.uxtxtNivel.Location = New System.Drawing.Point(836, 194)
        Me.uxtxtNivel.MargenPanelControles = -50
        Me.uxtxtNivel.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtNivel.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtNivel.Name = "uxtxtNivel"
        Me.uxtxtNivel.NombreCampo = Nothing
        Me.uxtxtNivel.NombreParametro = Nothing
        Me.uxtxtNivel.Size = New System.Drawing.Size(132, 42)
        Me.uxtxtNivel.TabIndex = 34
        Me.uxtxtNivel.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtNivel.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Nombre
        '
        'uxtxtEntidadImpartidora
        '
        Me.uxtxtEntidadImpartidora.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtEntidadImpartidora.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEntidadImpartidora.Bloqueado = True
        Me.uxtxtEntidadImpartidora.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtEntidadImpartidora.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtEntidadImpartidora.Estilo = Recursos.LabelBase.EstiloControl.Numerico
        Me.uxtxtEntidadImpartidora.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtEntidadImpartidora.Formato = Nothing
        Me.uxtxtEntidadImpartidora.Label.AutoSize = True
        Me.uxtxtEntidadImpartidora.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEntidadImpartidora.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtEntidadImpartidora.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtEntidadImpartidora.Label.Name = "uxlblEtiqueta"
        Me.uxtxtEntidadImpartidora.Label.Size = New System.Drawing.Size(97, 13)
        Me.uxtxtEntidadImpartidora.Label.TabIndex = 0
        Me.uxtxtEntidadImpartidora.Label.Text = "Entidad impartidora"
        Me.uxtxtEntidadImpartidora.Location = New System.Drawing.Point(476, 194)
        Me.uxtxtEntidadImpartidora.MargenPanelControles = 0
        Me.uxtxtEntidadImpartidora.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtEntidadImpartidora.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtEntidadImpartidora.Name = "uxtxtEntidadImpartidora"
        Me.uxtxtEntidadImpartidora.NombreCampo = Nothing
        Me.uxtxtEntidadImpartidora.NombreParametro = Nothing
        Me.uxtxtEntidadImpartidora.Size = New System.Drawing.Size(230, 42)
        Me.uxtxtEntidadImpartidora.TabIndex = 32
        Me.uxtxtEntidadImpartidora.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtEntidadImpartidora.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Nombre
        '
        'uxtxtModalidad
        '
        Me.uxtxtModalidad.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtModalidad.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtModalidad.Bloqueado = True
        Me.uxtxtModalidad.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtModalidad.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtModalidad.Estilo = Recursos.LabelBase.EstiloControl.Numerico
        Me.uxtxtModalidad.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtModalidad.Formato = Nothing
        Me.uxtxtModalidad.Label.AutoSize = True
        Me.uxtxtModalidad.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtModalidad.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtModalidad.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtModalidad.Label.Name = "uxlblEtiqueta"
        Me.uxtxtModalidad.Label.Size = New System.Drawing.Size(56, 13)
        Me.uxtxtModalidad.Label.TabIndex = 0
        Me.uxtxtModalidad.Label.Text = "Modalidad"
        Me.uxtxtModalidad.Location = New System.Drawing.Point(711, 194)
        Me.uxtxtModalidad.MargenPanelControles = -50
        Me.uxtxtModalidad.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtModalidad.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtModalidad.Name = "uxtxtModalidad"
        Me.uxtxtModalidad.NombreCampo = Nothing
        Me.uxtxtModalidad.NombreParametro = Nothing
        Me.uxtxtModalidad.Size = New System.Drawing.Size(120, 42)
        Me.uxtxtModalidad.TabIndex = 33
        Me.uxtxtModalidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtModalidad.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Nombre
        '
        'uxfndClientes
        '
        Me.uxfndClientes.AnchoListBox = 0
        Me.uxfndClientes.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxfndClientes.AutoCargarDatos = True
        Me.uxfndClientes.BackColor = System.Drawing.Color.Transparent
        Me.uxfndClientes.Buscador = True
        Me.uxfndClientes.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.Automatica
        Me.uxfndClientes.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndClientes.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndClientes.ControlEnlazado = Nothing
        Me.uxfndClientes.DataTable = Nothing
        Me.uxfndClientes.Estilo = Recursos.LabelBase.EstiloControl.Normal
        Me.uxfndClientes.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxfndClientes.Habilitado = True
        Me.uxfndClientes.IgnorarAcentos = False
        Me.uxfndClientes.Label.AutoSize = True
        Me.uxfndClientes.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndClientes.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndClientes.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndClientes.Label.Name = "uxlblFiltro"
        Me.uxfndClientes.Label.Size = New System.Drawing.Size(39, 13)
        Me.uxfndClientes.Label.TabIndex = 0
        Me.uxfndClientes.Label.Text = "Cliente"
        Me.uxfndClientes.Location = New System.Drawing.Point(34, 17)
        Me.uxfndClientes.MargenPanelControles = -20
        Me.uxfndClientes.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndClientes.MiembroFiltrar = Nothing
        Me.uxfndClientes.MiembroMostrar = "RazonSocial"
        Me.uxfndClientes.MiembroValor = "IdCliente"
        Me.uxfndClientes.MiembroValorSecundario = Nothing
        Me.uxfndClientes.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndClientes.Name = "uxfndClientes"
        Me.uxfndClientes.NombreCampo = "IdCliente"
        Me.uxfndClientes.NombreCampoMostrar = "RazonSocial"
        Me.uxfndClientes.NombreParametro = "@IdCliente"
        Me.uxfndClientes.NombreParametroFiltrado = "@RazonSocial"
        Me.uxfndClientes.ProcSelect = "up_fe_Clientes_Select"
        Me.uxfndClientes.Size = New System.Drawing.Size(655, 24)
        Me.uxfndClientes.TabIndex = 0
        Me.uxfndClientes.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndClientes.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Nombre
    End Sub

End Class
