<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AgendaClientesModiForm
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
        Me.components = New System.ComponentModel.Container
        Dim ToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxGroupBox = New System.Windows.Forms.GroupBox
        Me.uxfndCliente = New Recursos.LabelBuscar
        Me.uxtxtEmail = New Recursos.LabelText
        Me.uxtxtObservaciones = New Recursos.LabelText
        Me.uxtxtDepartamento = New Recursos.LabelText
        Me.uxtxtDelegacion = New Recursos.LabelText
        Me.uxtxtTelefonoMovil = New Recursos.LabelText
        Me.uxtxtTelefono = New Recursos.LabelText
        Me.uxtxtCargo = New Recursos.LabelText
        Me.uxtxtNombre = New Recursos.LabelText
        Me.uxtxtApellidos = New Recursos.LabelText
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxGroupBox.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(439, 363)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(505, 363)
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
        Me.uxGroupBox.Controls.Add(Me.uxfndCliente)
        Me.uxGroupBox.Controls.Add(Me.uxtxtEmail)
        Me.uxGroupBox.Controls.Add(Me.uxtxtObservaciones)
        Me.uxGroupBox.Controls.Add(Me.uxtxtDepartamento)
        Me.uxGroupBox.Controls.Add(Me.uxtxtDelegacion)
        Me.uxGroupBox.Controls.Add(Me.uxtxtTelefonoMovil)
        Me.uxGroupBox.Controls.Add(Me.uxtxtTelefono)
        Me.uxGroupBox.Controls.Add(Me.uxtxtCargo)
        Me.uxGroupBox.Controls.Add(Me.uxtxtNombre)
        Me.uxGroupBox.Controls.Add(Me.uxtxtApellidos)
        Me.uxGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.uxGroupBox.Name = "uxGroupBox"
        Me.uxGroupBox.Size = New System.Drawing.Size(553, 345)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Datos de la agenda"
        '
        'uxfndCliente
        '
        Me.uxfndCliente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndCliente.AutoCargarDatos = True
        Me.uxfndCliente.BackColor = System.Drawing.Color.Transparent
        Me.uxfndCliente.Buscador = True
        Me.uxfndCliente.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.BajoAlta
        Me.uxfndCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndCliente.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndCliente.ControlEnlazado = Nothing
        Me.uxfndCliente.DataTable = Nothing
        Me.uxfndCliente.Estilo = Recursos.LabelBase.EstiloControl.SoloTextoGalvaraLabelText
        Me.uxfndCliente.Label.AutoSize = True
        Me.uxfndCliente.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndCliente.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndCliente.Label.Name = "uxlblEtiqueta"
        Me.uxfndCliente.Label.Size = New System.Drawing.Size(40, 13)
        Me.uxfndCliente.Label.TabIndex = 0
        Me.uxfndCliente.Label.Text = "Cliente"
        Me.uxfndCliente.Location = New System.Drawing.Point(28, 23)
        Me.uxfndCliente.MargenPanelControles = -30
        Me.uxfndCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndCliente.MiembroMostrar = "RazonSocial"
        Me.uxfndCliente.MiembroValor = "IdCliente"
        Me.uxfndCliente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndCliente.Name = "uxfndCliente"
        Me.uxfndCliente.NombreCampo = "IdCliente"
        Me.uxfndCliente.NombreCampoMostrar = "RazonSocial"
        Me.uxfndCliente.NombreParametro = "@IdCliente"
        Me.uxfndCliente.NombreParametroFiltrado = "@RazonSocial"
        Me.uxfndCliente.ProcSelect = "up_fe_Clientes_Select"
        Me.uxfndCliente.Size = New System.Drawing.Size(489, 24)
        Me.uxfndCliente.TabIndex = 9
        Me.uxfndCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndCliente.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxtxtEmail
        '
        Me.uxtxtEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtEmail.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEmail.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtEmail.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtEmail.Estilo = Recursos.LabelBase.EstiloControl.SoloTextoGalvaraLabelText
        Me.uxtxtEmail.Formato = Nothing
        Me.uxtxtEmail.Label.AutoSize = True
        Me.uxtxtEmail.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEmail.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtEmail.Label.Name = "uxlblEtiqueta"
        Me.uxtxtEmail.Label.Size = New System.Drawing.Size(31, 13)
        Me.uxtxtEmail.Label.TabIndex = 0
        Me.uxtxtEmail.Label.Text = "Email"
        Me.uxtxtEmail.Location = New System.Drawing.Point(28, 286)
        Me.uxtxtEmail.MargenPanelControles = -30
        Me.uxtxtEmail.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtEmail.MaxLength = 100
        Me.uxtxtEmail.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtEmail.Multiline = False
        Me.uxtxtEmail.Name = "uxtxtEmail"
        Me.uxtxtEmail.NombreCampo = "Email"
        Me.uxtxtEmail.NombreParametro = "@Email"
        Me.uxtxtEmail.Size = New System.Drawing.Size(489, 24)
        Me.uxtxtEmail.TabIndex = 8
        Me.uxtxtEmail.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtEmail.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxtxtObservaciones
        '
        Me.uxtxtObservaciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtObservaciones.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtObservaciones.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtObservaciones.Estilo = Recursos.LabelBase.EstiloControl.SoloTextoGalvaraLabelText
        Me.uxtxtObservaciones.Formato = Nothing
        Me.uxtxtObservaciones.Label.AutoSize = True
        Me.uxtxtObservaciones.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtObservaciones.Label.Name = "uxlblEtiqueta"
        Me.uxtxtObservaciones.Label.Size = New System.Drawing.Size(78, 13)
        Me.uxtxtObservaciones.Label.TabIndex = 0
        Me.uxtxtObservaciones.Label.Text = "Observaciones"
        Me.uxtxtObservaciones.Location = New System.Drawing.Point(28, 215)
        Me.uxtxtObservaciones.MargenPanelControles = -30
        Me.uxtxtObservaciones.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtObservaciones.MaxLength = 200
        Me.uxtxtObservaciones.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtObservaciones.Multiline = True
        Me.uxtxtObservaciones.Name = "uxtxtObservaciones"
        Me.uxtxtObservaciones.NombreCampo = "Observaciones"
        Me.uxtxtObservaciones.NombreParametro = "@Observaciones"
        Me.uxtxtObservaciones.Size = New System.Drawing.Size(489, 71)
        Me.uxtxtObservaciones.TabIndex = 7
        Me.uxtxtObservaciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtObservaciones.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxtxtDepartamento
        '
        Me.uxtxtDepartamento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtDepartamento.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtDepartamento.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtDepartamento.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtDepartamento.Estilo = Recursos.LabelBase.EstiloControl.SoloTextoGalvaraLabelText
        Me.uxtxtDepartamento.Formato = Nothing
        Me.uxtxtDepartamento.Label.AutoSize = True
        Me.uxtxtDepartamento.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtDepartamento.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtDepartamento.Label.Name = "uxlblEtiqueta"
        Me.uxtxtDepartamento.Label.Size = New System.Drawing.Size(76, 13)
        Me.uxtxtDepartamento.Label.TabIndex = 0
        Me.uxtxtDepartamento.Label.Text = "Departamento"
        Me.uxtxtDepartamento.Location = New System.Drawing.Point(28, 191)
        Me.uxtxtDepartamento.MargenPanelControles = -30
        Me.uxtxtDepartamento.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtDepartamento.MaxLength = 50
        Me.uxtxtDepartamento.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtDepartamento.Multiline = False
        Me.uxtxtDepartamento.Name = "uxtxtDepartamento"
        Me.uxtxtDepartamento.NombreCampo = "Departamento"
        Me.uxtxtDepartamento.NombreParametro = "@Departamento"
        Me.uxtxtDepartamento.Size = New System.Drawing.Size(489, 24)
        Me.uxtxtDepartamento.TabIndex = 6
        Me.uxtxtDepartamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtDepartamento.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxtxtDelegacion
        '
        Me.uxtxtDelegacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtDelegacion.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtDelegacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtDelegacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtDelegacion.Estilo = Recursos.LabelBase.EstiloControl.SoloTextoGalvaraLabelText
        Me.uxtxtDelegacion.Formato = Nothing
        Me.uxtxtDelegacion.Label.AutoSize = True
        Me.uxtxtDelegacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtDelegacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtDelegacion.Label.Name = "uxlblEtiqueta"
        Me.uxtxtDelegacion.Label.Size = New System.Drawing.Size(59, 13)
        Me.uxtxtDelegacion.Label.TabIndex = 0
        Me.uxtxtDelegacion.Label.Text = "Delegación"
        Me.uxtxtDelegacion.Location = New System.Drawing.Point(28, 167)
        Me.uxtxtDelegacion.MargenPanelControles = -30
        Me.uxtxtDelegacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtDelegacion.MaxLength = 50
        Me.uxtxtDelegacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtDelegacion.Multiline = False
        Me.uxtxtDelegacion.Name = "uxtxtDelegacion"
        Me.uxtxtDelegacion.NombreCampo = "Delegacion"
        Me.uxtxtDelegacion.NombreParametro = "@Delegacion"
        Me.uxtxtDelegacion.Size = New System.Drawing.Size(489, 24)
        Me.uxtxtDelegacion.TabIndex = 5
        Me.uxtxtDelegacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtDelegacion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxtxtTelefonoMovil
        '
        Me.uxtxtTelefonoMovil.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtTelefonoMovil.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTelefonoMovil.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtTelefonoMovil.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtTelefonoMovil.Estilo = Recursos.LabelBase.EstiloControl.SoloTextoGalvaraLabelText
        Me.uxtxtTelefonoMovil.Formato = Nothing
        Me.uxtxtTelefonoMovil.Label.AutoSize = True
        Me.uxtxtTelefonoMovil.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTelefonoMovil.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtTelefonoMovil.Label.Name = "uxlblEtiqueta"
        Me.uxtxtTelefonoMovil.Label.Size = New System.Drawing.Size(31, 13)
        Me.uxtxtTelefonoMovil.Label.TabIndex = 0
        Me.uxtxtTelefonoMovil.Label.Text = "Móvil"
        Me.uxtxtTelefonoMovil.Location = New System.Drawing.Point(28, 143)
        Me.uxtxtTelefonoMovil.MargenPanelControles = -30
        Me.uxtxtTelefonoMovil.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtTelefonoMovil.MaxLength = 20
        Me.uxtxtTelefonoMovil.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtTelefonoMovil.Multiline = False
        Me.uxtxtTelefonoMovil.Name = "uxtxtTelefonoMovil"
        Me.uxtxtTelefonoMovil.NombreCampo = "Movil"
        Me.uxtxtTelefonoMovil.NombreParametro = "@Movil"
        Me.uxtxtTelefonoMovil.Size = New System.Drawing.Size(489, 24)
        Me.uxtxtTelefonoMovil.TabIndex = 4
        Me.uxtxtTelefonoMovil.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtTelefonoMovil.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxtxtTelefono
        '
        Me.uxtxtTelefono.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtTelefono.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTelefono.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtTelefono.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtTelefono.Estilo = Recursos.LabelBase.EstiloControl.SoloTextoGalvaraLabelText
        Me.uxtxtTelefono.Formato = Nothing
        Me.uxtxtTelefono.Label.AutoSize = True
        Me.uxtxtTelefono.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTelefono.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtTelefono.Label.Name = "uxlblEtiqueta"
        Me.uxtxtTelefono.Label.Size = New System.Drawing.Size(49, 13)
        Me.uxtxtTelefono.Label.TabIndex = 0
        Me.uxtxtTelefono.Label.Text = "Teléfono"
        Me.uxtxtTelefono.Location = New System.Drawing.Point(28, 119)
        Me.uxtxtTelefono.MargenPanelControles = -30
        Me.uxtxtTelefono.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtTelefono.MaxLength = 20
        Me.uxtxtTelefono.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtTelefono.Multiline = False
        Me.uxtxtTelefono.Name = "uxtxtTelefono"
        Me.uxtxtTelefono.NombreCampo = "Telefono"
        Me.uxtxtTelefono.NombreParametro = "@Telefono"
        Me.uxtxtTelefono.Size = New System.Drawing.Size(489, 24)
        Me.uxtxtTelefono.TabIndex = 3
        Me.uxtxtTelefono.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtTelefono.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxtxtCargo
        '
        Me.uxtxtCargo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtCargo.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCargo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCargo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCargo.Estilo = Recursos.LabelBase.EstiloControl.SoloTextoGalvaraLabelText
        Me.uxtxtCargo.Formato = Nothing
        Me.uxtxtCargo.Label.AutoSize = True
        Me.uxtxtCargo.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCargo.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCargo.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCargo.Label.Size = New System.Drawing.Size(36, 13)
        Me.uxtxtCargo.Label.TabIndex = 0
        Me.uxtxtCargo.Label.Text = "Cargo"
        Me.uxtxtCargo.Location = New System.Drawing.Point(28, 95)
        Me.uxtxtCargo.MargenPanelControles = -30
        Me.uxtxtCargo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCargo.MaxLength = 50
        Me.uxtxtCargo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCargo.Multiline = False
        Me.uxtxtCargo.Name = "uxtxtCargo"
        Me.uxtxtCargo.NombreCampo = "Cargo"
        Me.uxtxtCargo.NombreParametro = "@Cargo"
        Me.uxtxtCargo.Size = New System.Drawing.Size(489, 24)
        Me.uxtxtCargo.TabIndex = 2
        Me.uxtxtCargo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtCargo.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxtxtNombre
        '
        Me.uxtxtNombre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtNombre.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtNombre.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtNombre.Estilo = Recursos.LabelBase.EstiloControl.SoloTextoGalvaraLabelText
        Me.uxtxtNombre.Formato = Nothing
        Me.uxtxtNombre.Label.AutoSize = True
        Me.uxtxtNombre.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombre.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtNombre.Label.Name = "uxlblEtiqueta"
        Me.uxtxtNombre.Label.Size = New System.Drawing.Size(44, 13)
        Me.uxtxtNombre.Label.TabIndex = 0
        Me.uxtxtNombre.Label.Text = "Nombre"
        Me.uxtxtNombre.Location = New System.Drawing.Point(28, 71)
        Me.uxtxtNombre.MargenPanelControles = -30
        Me.uxtxtNombre.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtNombre.MaxLength = 50
        Me.uxtxtNombre.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtNombre.Multiline = False
        Me.uxtxtNombre.Name = "uxtxtNombre"
        Me.uxtxtNombre.NombreCampo = "Nombre"
        Me.uxtxtNombre.NombreParametro = "@Nombre"
        Me.uxtxtNombre.Size = New System.Drawing.Size(489, 24)
        Me.uxtxtNombre.TabIndex = 1
        Me.uxtxtNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtNombre.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxtxtApellidos
        '
        Me.uxtxtApellidos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtApellidos.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtApellidos.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtApellidos.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtApellidos.Estilo = Recursos.LabelBase.EstiloControl.SoloTextoGalvaraLabelText
        Me.uxtxtApellidos.Formato = Nothing
        Me.uxtxtApellidos.Label.AutoSize = True
        Me.uxtxtApellidos.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtApellidos.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtApellidos.Label.Name = "uxlblEtiqueta"
        Me.uxtxtApellidos.Label.Size = New System.Drawing.Size(49, 13)
        Me.uxtxtApellidos.Label.TabIndex = 0
        Me.uxtxtApellidos.Label.Text = "Apellidos"
        Me.uxtxtApellidos.Location = New System.Drawing.Point(28, 47)
        Me.uxtxtApellidos.MargenPanelControles = -30
        Me.uxtxtApellidos.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtApellidos.MaxLength = 100
        Me.uxtxtApellidos.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtApellidos.Multiline = False
        Me.uxtxtApellidos.Name = "uxtxtApellidos"
        Me.uxtxtApellidos.NombreCampo = "Apellidos"
        Me.uxtxtApellidos.NombreParametro = "@Apellidos"
        Me.uxtxtApellidos.Size = New System.Drawing.Size(489, 24)
        Me.uxtxtApellidos.TabIndex = 0
        Me.uxtxtApellidos.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtApellidos.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.Grid = Nothing
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
        '
        'AgendaClientesModiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(577, 430)
        Me.Controls.Add(Me.uxGroupBox)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "AgendaClientesModiForm"
        Me.NombreId = "@IdAgendaCliente"
        Me.NombreIdRegistro = "IdAgendaCliente"
        Me.ProcDelete = "up_fe_AgendaClientes_Delete"
        Me.ProcInsert = "up_fe_AgendaClientes_Insert"
        Me.ProcSelect = "up_fe_AgendaClientes_Select"
        Me.ProcUpdate = "up_fe_AgendaClientes_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Agenda16"
        Me.Text = "Añadir / modificar agenda cliente"
        ToolTipRow1.Control = Me.uxbtnGuardar
        ToolTipRow1.Texto = "Guarda los cambios realizados."
        ToolTipRow2.Control = Me.uxbtnSalir
        ToolTipRow2.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.ToolTipColeccion.Add(ToolTipRow2)
        Me.uxGroupBox.ResumeLayout(False)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxtxtEmail As Recursos.LabelText
    Friend WithEvents uxtxtObservaciones As Recursos.LabelText
    Friend WithEvents uxtxtDepartamento As Recursos.LabelText
    Friend WithEvents uxtxtDelegacion As Recursos.LabelText
    Friend WithEvents uxtxtTelefonoMovil As Recursos.LabelText
    Friend WithEvents uxtxtTelefono As Recursos.LabelText
    Friend WithEvents uxtxtCargo As Recursos.LabelText
    Friend WithEvents uxtxtNombre As Recursos.LabelText
    Friend WithEvents uxtxtApellidos As Recursos.LabelText
    Friend WithEvents uxfndCliente As Recursos.LabelBuscar
End Class
