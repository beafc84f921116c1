<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AlumnosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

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
        Dim CustomTableRow1 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim CustomTableRow2 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxgbx = New System.Windows.Forms.GroupBox()
        Me.uxpnlDireccion = New Recursos.PanelDireccion()
        Me.uxpnlDatosPersonales = New Recursos.PanelDatosPersonales()
        Me.uxtxtMovil = New Recursos.LabelText()
        Me.uxtxtEmail = New Recursos.LabelText()
        Me.uxcmbBloqueado = New Recursos.LabelCombo()
        Me.uxtxtCodigoProvincia = New Recursos.LabelText()
        Me.uxtxtTelefono = New Recursos.LabelText()
        Me.uxtxtNrpAlumno = New Recursos.LabelText()
        Me.uxtxtNumeroCasa = New Recursos.LabelText()
        Me.uxpnlDocumento = New Recursos.PanelDocumento()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxgrpVisualizadorDocumentacion = New System.Windows.Forms.GroupBox()
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbx.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(619, 390)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(685, 390)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxgbx
        '
        Me.uxgbx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxgbx.Controls.Add(Me.uxpnlDireccion)
        Me.uxgbx.Controls.Add(Me.uxpnlDatosPersonales)
        Me.uxgbx.Controls.Add(Me.uxtxtMovil)
        Me.uxgbx.Controls.Add(Me.uxtxtEmail)
        Me.uxgbx.Controls.Add(Me.uxcmbBloqueado)
        Me.uxgbx.Controls.Add(Me.uxtxtCodigoProvincia)
        Me.uxgbx.Controls.Add(Me.uxtxtTelefono)
        Me.uxgbx.Controls.Add(Me.uxtxtNrpAlumno)
        Me.uxgbx.Controls.Add(Me.uxtxtNumeroCasa)
        Me.uxgbx.Controls.Add(Me.uxpnlDocumento)
        Me.uxgbx.Location = New System.Drawing.Point(6, 6)
        Me.uxgbx.Name = "uxgbx"
        Me.uxgbx.Size = New System.Drawing.Size(377, 380)
        Me.uxgbx.TabIndex = 0
        Me.uxgbx.TabStop = False
        Me.uxgbx.Text = "Datos del alumno"
        '
        'uxpnlDireccion
        '
        Me.uxpnlDireccion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxpnlDireccion.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlDireccion.CambiarColorEnFoco = False
        Me.uxpnlDireccion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpnlDireccion.IdPaisEspana = 60
        Me.uxpnlDireccion.Location = New System.Drawing.Point(22, 123)
        Me.uxpnlDireccion.MargenPanelControles = -49
        Me.uxpnlDireccion.MiembroMostrarPaises = "Nombre"
        Me.uxpnlDireccion.MiembroMostrarProvincias = "NombrePro"
        Me.uxpnlDireccion.MiembroValorPaises = "IdPais"
        Me.uxpnlDireccion.MiembroValorProvincias = "IdProvincia"
        Me.uxpnlDireccion.MostrarLongitudLatitud = False
        Me.uxpnlDireccion.Name = "uxpnlDireccion"
        Me.uxpnlDireccion.ProcedimientoPaises = "up_fx_Paises_Select"
        Me.uxpnlDireccion.ProcedimientoProvincias = "up_fx_Provincias_Select"
        Me.uxpnlDireccion.Size = New System.Drawing.Size(332, 92)
        Me.uxpnlDireccion.TabIndex = 2
        '
        'uxpnlDatosPersonales
        '
        Me.uxpnlDatosPersonales.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxpnlDatosPersonales.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlDatosPersonales.CargarDatosAlIniciar = False
        CustomTableRow1.Nombre = "V"
        CustomTableRow1.Valor = 0
        CustomTableRow2.Nombre = "M"
        CustomTableRow2.Valor = 1
        Me.uxpnlDatosPersonales.CustomTable.Add(CustomTableRow1)
        Me.uxpnlDatosPersonales.CustomTable.Add(CustomTableRow2)
        Me.uxpnlDatosPersonales.Location = New System.Drawing.Point(22, 21)
        Me.uxpnlDatosPersonales.MiembroMostrarSexo = "Nombre"
        Me.uxpnlDatosPersonales.MiembroValorSexo = "IdTipo"
        Me.uxpnlDatosPersonales.Name = "uxpnlDatosPersonales"
        Me.uxpnlDatosPersonales.ProcedimientoSexo = "up_fx_Tipos_Select"
        Me.uxpnlDatosPersonales.Size = New System.Drawing.Size(332, 68)
        Me.uxpnlDatosPersonales.TabIndex = 0
        Me.uxpnlDatosPersonales.UsarCustomTable = True
        '
        'uxtxtMovil
        '
        Me.uxtxtMovil.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtMovil.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtMovil.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtMovil.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtMovil.Estilo = Recursos.LabelBase.EstiloControl.TextBox
        Me.uxtxtMovil.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtMovil.Formato = Nothing
        Me.uxtxtMovil.Label.AutoSize = True
        Me.uxtxtMovil.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtMovil.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtMovil.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtMovil.Label.Name = "uxlblEtiqueta"
        Me.uxtxtMovil.Label.Size = New System.Drawing.Size(32, 13)
        Me.uxtxtMovil.Label.TabIndex = 0
        Me.uxtxtMovil.Label.Text = "Móvil"
        Me.uxtxtMovil.Location = New System.Drawing.Point(22, 266)
        Me.uxtxtMovil.MargenPanelControles = -50
        Me.uxtxtMovil.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtMovil.MaxLength = 50
        Me.uxtxtMovil.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtMovil.Name = "uxtxtMovil"
        Me.uxtxtMovil.NombreCampo = "Movil"
        Me.uxtxtMovil.NombreParametro = "@Movil"
        Me.uxtxtMovil.Size = New System.Drawing.Size(332, 24)
        Me.uxtxtMovil.TabIndex = 6
        Me.uxtxtMovil.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtMovil.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Ninguno
        '
        'uxtxtEmail
        '
        Me.uxtxtEmail.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtEmail.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEmail.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtEmail.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtEmail.Estilo = Recursos.LabelBase.EstiloControl.TextBox
        Me.uxtxtEmail.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtEmail.Formato = Nothing
        Me.uxtxtEmail.Label.AutoSize = True
        Me.uxtxtEmail.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEmail.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtEmail.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtEmail.Label.Name = "uxlblEtiqueta"
        Me.uxtxtEmail.Label.Size = New System.Drawing.Size(32, 13)
        Me.uxtxtEmail.Label.TabIndex = 0
        Me.uxtxtEmail.Label.Text = "Email"
        Me.uxtxtEmail.Location = New System.Drawing.Point(22, 290)
        Me.uxtxtEmail.MargenPanelControles = -50
        Me.uxtxtEmail.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtEmail.MaxLength = 255
        Me.uxtxtEmail.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtEmail.Name = "uxtxtEmail"
        Me.uxtxtEmail.NombreCampo = "Email"
        Me.uxtxtEmail.NombreParametro = "@Email"
        Me.uxtxtEmail.Size = New System.Drawing.Size(332, 24)
        Me.uxtxtEmail.TabIndex = 7
        Me.uxtxtEmail.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtEmail.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Ninguno
        '
        'uxcmbBloqueado
        '
        Me.uxcmbBloqueado.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxcmbBloqueado.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbBloqueado.CargarConSiNo = True
        Me.uxcmbBloqueado.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbBloqueado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbBloqueado.Estilo = Recursos.LabelBase.EstiloControl.TextBox
        Me.uxcmbBloqueado.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxcmbBloqueado.Label.AutoSize = True
        Me.uxcmbBloqueado.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbBloqueado.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbBloqueado.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbBloqueado.Label.Name = "uxlblEtiqueta"
        Me.uxcmbBloqueado.Label.Size = New System.Drawing.Size(58, 13)
        Me.uxcmbBloqueado.Label.TabIndex = 0
        Me.uxcmbBloqueado.Label.Text = "Bloqueado"
        Me.uxcmbBloqueado.Location = New System.Drawing.Point(22, 338)
        Me.uxcmbBloqueado.MargenPanelControles = -50
        Me.uxcmbBloqueado.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbBloqueado.MiembroMostrar = Nothing
        Me.uxcmbBloqueado.MiembroValor = Nothing
        Me.uxcmbBloqueado.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbBloqueado.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.IdValor
        Me.uxcmbBloqueado.Name = "uxcmbBloqueado"
        Me.uxcmbBloqueado.NombreCampo = "bloqueado"
        Me.uxcmbBloqueado.NombreParametro = "@bloqueado"
        Me.uxcmbBloqueado.ProcSelect = Nothing
        Me.uxcmbBloqueado.Size = New System.Drawing.Size(134, 24)
        Me.uxcmbBloqueado.TabIndex = 9
        Me.uxcmbBloqueado.UsarComboEscribe = True
        '
        'uxtxtCodigoProvincia
        '
        Me.uxtxtCodigoProvincia.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtCodigoProvincia.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoProvincia.Bloqueado = True
        Me.uxtxtCodigoProvincia.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCodigoProvincia.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCodigoProvincia.Estilo = Recursos.LabelBase.EstiloControl.TextBox
        Me.uxtxtCodigoProvincia.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtCodigoProvincia.Formato = Nothing
        Me.uxtxtCodigoProvincia.Label.AutoSize = True
        Me.uxtxtCodigoProvincia.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoProvincia.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtCodigoProvincia.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCodigoProvincia.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCodigoProvincia.Label.Size = New System.Drawing.Size(56, 13)
        Me.uxtxtCodigoProvincia.Label.TabIndex = 0
        Me.uxtxtCodigoProvincia.Label.Text = "Cód. prov."
        Me.uxtxtCodigoProvincia.Location = New System.Drawing.Point(22, 218)
        Me.uxtxtCodigoProvincia.MargenPanelControles = -50
        Me.uxtxtCodigoProvincia.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCodigoProvincia.MaxLength = 2
        Me.uxtxtCodigoProvincia.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCodigoProvincia.Name = "uxtxtCodigoProvincia"
        Me.uxtxtCodigoProvincia.NombreCampo = "codprovincia"
        Me.uxtxtCodigoProvincia.NombreParametro = "@codprovincia"
        Me.uxtxtCodigoProvincia.Size = New System.Drawing.Size(147, 24)
        Me.uxtxtCodigoProvincia.TabIndex = 3
        Me.uxtxtCodigoProvincia.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtCodigoProvincia.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Ninguno
        '
        'uxtxtTelefono
        '
        Me.uxtxtTelefono.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtTelefono.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTelefono.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtTelefono.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtTelefono.Estilo = Recursos.LabelBase.EstiloControl.TextBox
        Me.uxtxtTelefono.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtTelefono.Formato = Nothing
        Me.uxtxtTelefono.Label.AutoSize = True
        Me.uxtxtTelefono.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTelefono.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtTelefono.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtTelefono.Label.Name = "uxlblEtiqueta"
        Me.uxtxtTelefono.Label.Size = New System.Drawing.Size(49, 13)
        Me.uxtxtTelefono.Label.TabIndex = 0
        Me.uxtxtTelefono.Label.Text = "Teléfono"
        Me.uxtxtTelefono.Location = New System.Drawing.Point(22, 242)
        Me.uxtxtTelefono.MargenPanelControles = -50
        Me.uxtxtTelefono.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtTelefono.MaxLength = 50
        Me.uxtxtTelefono.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtTelefono.Name = "uxtxtTelefono"
        Me.uxtxtTelefono.NombreCampo = "Telefono"
        Me.uxtxtTelefono.NombreParametro = "@Telefono"
        Me.uxtxtTelefono.Size = New System.Drawing.Size(332, 24)
        Me.uxtxtTelefono.TabIndex = 5
        Me.uxtxtTelefono.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtTelefono.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Ninguno
        '
        'uxtxtNrpAlumno
        '
        Me.uxtxtNrpAlumno.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtNrpAlumno.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNrpAlumno.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtNrpAlumno.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtNrpAlumno.Estilo = Recursos.LabelBase.EstiloControl.TextBox
        Me.uxtxtNrpAlumno.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtNrpAlumno.Formato = Nothing
        Me.uxtxtNrpAlumno.Label.AutoSize = True
        Me.uxtxtNrpAlumno.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNrpAlumno.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtNrpAlumno.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtNrpAlumno.Label.Name = "uxlblEtiqueta"
        Me.uxtxtNrpAlumno.Label.Size = New System.Drawing.Size(30, 13)
        Me.uxtxtNrpAlumno.Label.TabIndex = 0
        Me.uxtxtNrpAlumno.Label.Text = "NRP"
        Me.uxtxtNrpAlumno.Location = New System.Drawing.Point(22, 314)
        Me.uxtxtNrpAlumno.MargenPanelControles = -50
        Me.uxtxtNrpAlumno.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtNrpAlumno.MaxLength = 50
        Me.uxtxtNrpAlumno.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtNrpAlumno.Name = "uxtxtNrpAlumno"
        Me.uxtxtNrpAlumno.NombreCampo = "nrpalumno"
        Me.uxtxtNrpAlumno.NombreParametro = "@nrpalumno"
        Me.uxtxtNrpAlumno.Size = New System.Drawing.Size(332, 24)
        Me.uxtxtNrpAlumno.TabIndex = 8
        Me.uxtxtNrpAlumno.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtNrpAlumno.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Ninguno
        '
        'uxtxtNumeroCasa
        '
        Me.uxtxtNumeroCasa.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtNumeroCasa.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNumeroCasa.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtNumeroCasa.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtNumeroCasa.Estilo = Recursos.LabelBase.EstiloControl.TextBox
        Me.uxtxtNumeroCasa.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtNumeroCasa.Formato = Nothing
        Me.uxtxtNumeroCasa.Label.AutoSize = True
        Me.uxtxtNumeroCasa.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNumeroCasa.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtNumeroCasa.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtNumeroCasa.Label.Name = "uxlblEtiqueta"
        Me.uxtxtNumeroCasa.Label.Size = New System.Drawing.Size(62, 13)
        Me.uxtxtNumeroCasa.Label.TabIndex = 0
        Me.uxtxtNumeroCasa.Label.Text = "Nº domicilio"
        Me.uxtxtNumeroCasa.Location = New System.Drawing.Point(181, 218)
        Me.uxtxtNumeroCasa.MargenPanelControles = -50
        Me.uxtxtNumeroCasa.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtNumeroCasa.MaxLength = 50
        Me.uxtxtNumeroCasa.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtNumeroCasa.Name = "uxtxtNumeroCasa"
        Me.uxtxtNumeroCasa.NombreCampo = "Numerocasa"
        Me.uxtxtNumeroCasa.NombreParametro = "@Numerocasa"
        Me.uxtxtNumeroCasa.Size = New System.Drawing.Size(173, 24)
        Me.uxtxtNumeroCasa.TabIndex = 4
        Me.uxtxtNumeroCasa.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtNumeroCasa.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Ninguno
        '
        'uxpnlDocumento
        '
        Me.uxpnlDocumento.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxpnlDocumento.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlDocumento.IdTipoCif = 0
        Me.uxpnlDocumento.IdTipoDni = 0
        Me.uxpnlDocumento.IdTipoNie = 2
        Me.uxpnlDocumento.IdTipoOtros = 3
        Me.uxpnlDocumento.IdTipoPasaporte = 1
        Me.uxpnlDocumento.IdTipoSinAsignar = 0
        Me.uxpnlDocumento.Location = New System.Drawing.Point(22, 95)
        Me.uxpnlDocumento.MostrarCif = False
        Me.uxpnlDocumento.MostrarOtros = True
        Me.uxpnlDocumento.Name = "uxpnlDocumento"
        Me.uxpnlDocumento.Size = New System.Drawing.Size(332, 22)
        Me.uxpnlDocumento.TabIndex = 1
        Me.uxpnlDocumento.TipoPersona = Recursos.PanelDocumento.TipoPersonaDocumento.Fisica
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
        'uxgrpVisualizadorDocumentacion
        '
        Me.uxgrpVisualizadorDocumentacion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrpVisualizadorDocumentacion.Location = New System.Drawing.Point(389, 6)
        Me.uxgrpVisualizadorDocumentacion.Name = "uxgrpVisualizadorDocumentacion"
        Me.uxgrpVisualizadorDocumentacion.Size = New System.Drawing.Size(351, 379)
        Me.uxgrpVisualizadorDocumentacion.TabIndex = 3
        Me.uxgrpVisualizadorDocumentacion.TabStop = False
        Me.uxgrpVisualizadorDocumentacion.Text = "Visualizador de documentación"
        '
        'AlumnosModiForm
        '
        Me.AcceptButton = Me.uxbtnGuardar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonGuardar = Me.uxbtnGuardar
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(750, 448)
        Me.Controls.Add(Me.uxgrpVisualizadorDocumentacion)
        Me.Controls.Add(Me.uxgbx)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(710, 480)
        Me.Name = "AlumnosModiForm"
        Me.NombreId = "@IdAlumno"
        Me.NombreIdRegistro = "IdAlumno"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fx_Alumnos_Select"
        Me.ProcUpdate = "up_fx_Alumnos_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Persona16"
        Me.Text = "Añadir / modificar alumno"
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbx.ResumeLayout(False)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxgbx As System.Windows.Forms.GroupBox
    Friend WithEvents uxtxtTelefono As Recursos.LabelText
    Friend WithEvents uxtxtNrpAlumno As Recursos.LabelText
    Friend WithEvents uxtxtNumeroCasa As Recursos.LabelText
    Friend WithEvents uxpnlDocumento As Recursos.PanelDocumento
    Friend WithEvents uxtxtCodigoProvincia As Recursos.LabelText
    Friend WithEvents uxcmbBloqueado As Recursos.LabelCombo
    Friend WithEvents uxtxtEmail As Recursos.LabelText
    Friend WithEvents uxtxtMovil As Recursos.LabelText
    Friend WithEvents uxpnlDireccion As Recursos.PanelDireccion
    Friend WithEvents uxpnlDatosPersonales As Recursos.PanelDatosPersonales
    Friend WithEvents uxgrpVisualizadorDocumentacion As System.Windows.Forms.GroupBox

End Class
