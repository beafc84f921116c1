<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ContactosModiForm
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
        Dim CustomTableRow27 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow28 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow29 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow30 As Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow31 As Recursos.ComboBoxI.CustomTableRow
        Dim CustomTableRow32 As Recursos.ComboBoxI.CustomTableRow
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ContactosModiForm))
        CustomTableRow30 = New Recursos.ComboBoxI.CustomTableRow
        CustomTableRow31 = New Recursos.ComboBoxI.CustomTableRow
        CustomTableRow32 = New Recursos.ComboBoxI.CustomTableRow
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxGroupBox = New System.Windows.Forms.GroupBox
        Me.uxfndPropuesta = New Recursos.LabelBuscar
        Me.uxfndClientes = New Recursos.LabelBuscar
        Me.uxfndPersonal = New Recursos.LabelBuscar
        Me.uxoptPlanificado = New System.Windows.Forms.RadioButton
        Me.uxoptRealizado = New System.Windows.Forms.RadioButton
        Me.uxcmbRecontacto = New Recursos.ComboBoxI
        Me.uxlblRecontacto = New System.Windows.Forms.Label
        Me.uxcmbClasificado = New Recursos.ComboBoxI
        Me.uxlblClasificado = New System.Windows.Forms.Label
        Me.uxtxtObservaciones = New Recursos.TextBoxI
        Me.uxlblObservaciones = New System.Windows.Forms.Label
        Me.uxlblPersonaContacto = New System.Windows.Forms.Label
        Me.uxtxtPersonaContacto = New Recursos.TextBoxI
        Me.uxcmbTipoContacto = New Recursos.ComboBoxI
        Me.uxlblTipoContacto = New System.Windows.Forms.Label
        Me.uxpckHora = New Recursos.DateTimePickerI
        Me.uxlblHora = New System.Windows.Forms.Label
        Me.uxpckFechaContacto = New Recursos.DateTimePickerI
        Me.uxlblFecha = New System.Windows.Forms.Label
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxGroupBoxRecontacto = New System.Windows.Forms.GroupBox
        Me.uxfndPersonalTelrivelRecontacto = New Recursos.LabelBuscar
        Me.uxcmbClasificadoRecontacto = New Recursos.ComboBoxI
        Me.uxlblClasificadoRecontacto = New System.Windows.Forms.Label
        Me.uxtxtObservacionesRecontacto = New Recursos.TextBoxI
        Me.uxlblObservacionesRecontacto = New System.Windows.Forms.Label
        Me.uxlblPersonaRecontacto = New System.Windows.Forms.Label
        Me.uxtxtPersonaContactoRecontacto = New Recursos.TextBoxI
        Me.uxcmbTipoRecontacto = New Recursos.ComboBoxI
        Me.uxlblTipoRecontacto = New System.Windows.Forms.Label
        Me.uxpckHoraRecontacto = New Recursos.DateTimePickerI
        Me.uxlblHoraRecontacto = New System.Windows.Forms.Label
        Me.uxpckFechaRecontacto = New Recursos.DateTimePickerI
        Me.uxlblFechaRecontacto = New System.Windows.Forms.Label
        Me.uxGroupBox.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxGroupBoxRecontacto.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(654, 576)
        Me.uxbtnGuardar.Name = "uxbtnGuardar"
        Me.uxbtnGuardar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnGuardar.TabIndex = 2
        Me.uxbtnGuardar.Tag = "Guardar"
        Me.uxbtnGuardar.Text = "Guardar"
        Me.uxbtnGuardar.UseVisualStyleBackColor = True
        '
        'uxbtnSalir
        '
        Me.uxbtnSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.uxbtnSalir.Location = New System.Drawing.Point(720, 576)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 3
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxGroupBox
        '
        Me.uxGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxGroupBox.Controls.Add(Me.uxfndPropuesta)
        Me.uxGroupBox.Controls.Add(Me.uxfndClientes)
        Me.uxGroupBox.Controls.Add(Me.uxfndPersonal)
        Me.uxGroupBox.Controls.Add(Me.uxoptPlanificado)
        Me.uxGroupBox.Controls.Add(Me.uxoptRealizado)
        Me.uxGroupBox.Controls.Add(Me.uxcmbRecontacto)
        Me.uxGroupBox.Controls.Add(Me.uxlblRecontacto)
        Me.uxGroupBox.Controls.Add(Me.uxcmbClasificado)
        Me.uxGroupBox.Controls.Add(Me.uxlblClasificado)
        Me.uxGroupBox.Controls.Add(Me.uxtxtObservaciones)
        Me.uxGroupBox.Controls.Add(Me.uxlblObservaciones)
        Me.uxGroupBox.Controls.Add(Me.uxlblPersonaContacto)
        Me.uxGroupBox.Controls.Add(Me.uxtxtPersonaContacto)
        Me.uxGroupBox.Controls.Add(Me.uxcmbTipoContacto)
        Me.uxGroupBox.Controls.Add(Me.uxlblTipoContacto)
        Me.uxGroupBox.Controls.Add(Me.uxpckHora)
        Me.uxGroupBox.Controls.Add(Me.uxlblHora)
        Me.uxGroupBox.Controls.Add(Me.uxpckFechaContacto)
        Me.uxGroupBox.Controls.Add(Me.uxlblFecha)
        Me.uxGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.uxGroupBox.Name = "uxGroupBox"
        Me.uxGroupBox.Size = New System.Drawing.Size(774, 314)
        Me.uxGroupBox.TabIndex = 0
        Me.uxGroupBox.TabStop = False
        Me.uxGroupBox.Text = "Datos del contacto destinado a un cliente"
        '
        'uxfndPropuesta
        '
        Me.uxfndPropuesta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndPropuesta.AutoCargarDatos = True
        Me.uxfndPropuesta.BackColor = System.Drawing.Color.Transparent
        Me.uxfndPropuesta.BotonBuscarVisible = False
        Me.uxfndPropuesta.Buscador = True
        Me.uxfndPropuesta.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.Automatico
        Me.uxfndPropuesta.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndPropuesta.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxfndPropuesta.ControlEnlazado = Nothing
        Me.uxfndPropuesta.DataTable = Nothing
        Me.uxfndPropuesta.Estilo = Recursos.LabelBase.EstiloControl.Buscador
        Me.uxfndPropuesta.Label.AutoSize = True
        Me.uxfndPropuesta.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndPropuesta.Label.Location = New System.Drawing.Point(3, 3)
        Me.uxfndPropuesta.Label.Name = "uxlblFiltro"
        Me.uxfndPropuesta.Label.Size = New System.Drawing.Size(114, 13)
        Me.uxfndPropuesta.Label.TabIndex = 0
        Me.uxfndPropuesta.Label.Text = "Asociado a propuesta "
        Me.uxfndPropuesta.Location = New System.Drawing.Point(185, 251)
        Me.uxfndPropuesta.MargenPanelControles = 5
        Me.uxfndPropuesta.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndPropuesta.MiembroMostrar = "Descripcion"
        Me.uxfndPropuesta.MiembroValor = "IdPropuestaCom"
        Me.uxfndPropuesta.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndPropuesta.Name = "uxfndPropuesta"
        Me.uxfndPropuesta.NombreCampo = Nothing
        Me.uxfndPropuesta.NombreCampoMostrar = Nothing
        Me.uxfndPropuesta.NombreParametro = Nothing
        Me.uxfndPropuesta.NombreParametroFiltrado = "@Descripcion"
        Me.uxfndPropuesta.ProcSelect = "up_fe_Propuestas_Comerciales_Select"
        Me.uxfndPropuesta.Size = New System.Drawing.Size(572, 24)
        Me.uxfndPropuesta.TabIndex = 16
        Me.uxfndPropuesta.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndPropuesta.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxfndClientes
        '
        Me.uxfndClientes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndClientes.AutoCargarDatos = True
        Me.uxfndClientes.BackColor = System.Drawing.Color.Transparent
        Me.uxfndClientes.Buscador = True
        Me.uxfndClientes.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.Automatico
        Me.uxfndClientes.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndClientes.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxfndClientes.ControlEnlazado = Nothing
        Me.uxfndClientes.DataTable = Nothing
        Me.uxfndClientes.Estilo = Recursos.LabelBase.EstiloControl.Buscador
        Me.uxfndClientes.Label.AutoSize = True
        Me.uxfndClientes.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndClientes.Label.Location = New System.Drawing.Point(3, 3)
        Me.uxfndClientes.Label.Name = "uxlblFiltro"
        Me.uxfndClientes.Label.Size = New System.Drawing.Size(45, 13)
        Me.uxfndClientes.Label.TabIndex = 0
        Me.uxfndClientes.Label.Text = "Clientes"
        Me.uxfndClientes.Location = New System.Drawing.Point(7, 30)
        Me.uxfndClientes.MargenPanelControles = -16
        Me.uxfndClientes.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndClientes.MiembroMostrar = "NombreComercial"
        Me.uxfndClientes.MiembroValor = "IdCliente"
        Me.uxfndClientes.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndClientes.Name = "uxfndClientes"
        Me.uxfndClientes.NombreCampo = Nothing
        Me.uxfndClientes.NombreCampoMostrar = Nothing
        Me.uxfndClientes.NombreParametro = Nothing
        Me.uxfndClientes.NombreParametroFiltrado = "@NombreComercial"
        Me.uxfndClientes.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@ClienteFormacionEmpresarial", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "1"))
        Me.uxfndClientes.ProcSelect = "up_fe_Clientes_Select"
        Me.uxfndClientes.Size = New System.Drawing.Size(750, 24)
        Me.uxfndClientes.TabIndex = 0
        Me.uxfndClientes.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndClientes.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxfndPersonal
        '
        Me.uxfndPersonal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndPersonal.AutoCargarDatos = True
        Me.uxfndPersonal.BackColor = System.Drawing.Color.Transparent
        Me.uxfndPersonal.BotonBuscarVisible = False
        Me.uxfndPersonal.Buscador = True
        Me.uxfndPersonal.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.Automatico
        Me.uxfndPersonal.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndPersonal.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxfndPersonal.ControlEnlazado = Nothing
        Me.uxfndPersonal.DataTable = Nothing
        Me.uxfndPersonal.Estilo = Recursos.LabelBase.EstiloControl.Buscador
        Me.uxfndPersonal.Label.AutoSize = True
        Me.uxfndPersonal.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndPersonal.Label.Location = New System.Drawing.Point(3, 3)
        Me.uxfndPersonal.Label.Name = "uxlblFiltro"
        Me.uxfndPersonal.Label.Size = New System.Drawing.Size(83, 13)
        Me.uxfndPersonal.Label.TabIndex = 0
        Me.uxfndPersonal.Label.Text = "Personal Telrivel"
        Me.uxfndPersonal.Location = New System.Drawing.Point(8, 87)
        Me.uxfndPersonal.MargenPanelControles = -16
        Me.uxfndPersonal.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndPersonal.MiembroMostrar = "Nombre"
        Me.uxfndPersonal.MiembroValor = "IdPersonal"
        Me.uxfndPersonal.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndPersonal.Name = "uxfndPersonal"
        Me.uxfndPersonal.NombreCampo = Nothing
        Me.uxfndPersonal.NombreCampoMostrar = Nothing
        Me.uxfndPersonal.NombreParametro = Nothing
        Me.uxfndPersonal.NombreParametroFiltrado = "Nombre"
        Me.uxfndPersonal.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@Obsoleto", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "0"))
        Me.uxfndPersonal.ProcSelect = "up_fx_Personal_Select"
        Me.uxfndPersonal.Size = New System.Drawing.Size(352, 24)
        Me.uxfndPersonal.TabIndex = 7
        Me.uxfndPersonal.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndPersonal.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxoptPlanificado
        '
        Me.uxoptPlanificado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxoptPlanificado.AutoSize = True
        Me.uxoptPlanificado.Checked = True
        Me.uxoptPlanificado.Location = New System.Drawing.Point(681, 94)
        Me.uxoptPlanificado.Name = "uxoptPlanificado"
        Me.uxoptPlanificado.Size = New System.Drawing.Size(76, 17)
        Me.uxoptPlanificado.TabIndex = 11
        Me.uxoptPlanificado.TabStop = True
        Me.uxoptPlanificado.Text = "Planificado"
        Me.uxoptPlanificado.UseVisualStyleBackColor = True
        '
        'uxoptRealizado
        '
        Me.uxoptRealizado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxoptRealizado.AutoSize = True
        Me.uxoptRealizado.Location = New System.Drawing.Point(604, 94)
        Me.uxoptRealizado.Name = "uxoptRealizado"
        Me.uxoptRealizado.Size = New System.Drawing.Size(71, 17)
        Me.uxoptRealizado.TabIndex = 10
        Me.uxoptRealizado.Text = "Realizado"
        Me.uxoptRealizado.UseVisualStyleBackColor = True
        '
        'uxcmbRecontacto
        '
        Me.uxcmbRecontacto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxcmbRecontacto.CargarConSiNo = True
        Me.uxcmbRecontacto.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxcmbRecontacto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbRecontacto.FormattingEnabled = True
        Me.uxcmbRecontacto.Location = New System.Drawing.Point(103, 254)
        Me.uxcmbRecontacto.MiembroMostrar = Nothing
        Me.uxcmbRecontacto.MiembroValor = Nothing
        Me.uxcmbRecontacto.Name = "uxcmbRecontacto"
        Me.uxcmbRecontacto.ProcSelect = Nothing
        Me.uxcmbRecontacto.Size = New System.Drawing.Size(49, 21)
        Me.uxcmbRecontacto.TabIndex = 15
        '
        'uxlblRecontacto
        '
        Me.uxlblRecontacto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxlblRecontacto.AutoSize = True
        Me.uxlblRecontacto.Location = New System.Drawing.Point(11, 257)
        Me.uxlblRecontacto.Name = "uxlblRecontacto"
        Me.uxlblRecontacto.Size = New System.Drawing.Size(62, 13)
        Me.uxlblRecontacto.TabIndex = 14
        Me.uxlblRecontacto.Text = "Recontacto"
        '
        'uxcmbClasificado
        '
        Me.uxcmbClasificado.AnadirElementoSinAsignar = True
        Me.uxcmbClasificado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbClasificado.AutoCargarDatos = True
        Me.uxcmbClasificado.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxcmbClasificado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbClasificado.FormattingEnabled = True
        Me.uxcmbClasificado.Location = New System.Drawing.Point(103, 283)
        Me.uxcmbClasificado.MiembroMostrar = "NombreClasificacion"
        Me.uxcmbClasificado.MiembroValor = "IdClasificacionContacto"
        Me.uxcmbClasificado.Name = "uxcmbClasificado"
        Me.uxcmbClasificado.ProcSelect = "up_fe_ClasificacionContactos_Select"
        Me.uxcmbClasificado.Size = New System.Drawing.Size(141, 21)
        Me.uxcmbClasificado.TabIndex = 18
        '
        'uxlblClasificado
        '
        Me.uxlblClasificado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlblClasificado.AutoSize = True
        Me.uxlblClasificado.Location = New System.Drawing.Point(11, 286)
        Me.uxlblClasificado.Name = "uxlblClasificado"
        Me.uxlblClasificado.Size = New System.Drawing.Size(86, 13)
        Me.uxlblClasificado.TabIndex = 17
        Me.uxlblClasificado.Text = "Clasificado como"
        '
        'uxtxtObservaciones
        '
        Me.uxtxtObservaciones.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtObservaciones.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtObservaciones.Location = New System.Drawing.Point(103, 121)
        Me.uxtxtObservaciones.Multiline = True
        Me.uxtxtObservaciones.Name = "uxtxtObservaciones"
        Me.uxtxtObservaciones.Size = New System.Drawing.Size(654, 122)
        Me.uxtxtObservaciones.TabIndex = 13
        Me.uxtxtObservaciones.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxlblObservaciones
        '
        Me.uxlblObservaciones.AutoSize = True
        Me.uxlblObservaciones.Location = New System.Drawing.Point(11, 124)
        Me.uxlblObservaciones.Name = "uxlblObservaciones"
        Me.uxlblObservaciones.Size = New System.Drawing.Size(78, 13)
        Me.uxlblObservaciones.TabIndex = 12
        Me.uxlblObservaciones.Text = "Observaciones"
        '
        'uxlblPersonaContacto
        '
        Me.uxlblPersonaContacto.AutoSize = True
        Me.uxlblPersonaContacto.Location = New System.Drawing.Point(392, 61)
        Me.uxlblPersonaContacto.Name = "uxlblPersonaContacto"
        Me.uxlblPersonaContacto.Size = New System.Drawing.Size(106, 13)
        Me.uxlblPersonaContacto.TabIndex = 5
        Me.uxlblPersonaContacto.Text = "Persona de contacto"
        '
        'uxtxtPersonaContacto
        '
        Me.uxtxtPersonaContacto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtPersonaContacto.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtPersonaContacto.Location = New System.Drawing.Point(504, 58)
        Me.uxtxtPersonaContacto.Name = "uxtxtPersonaContacto"
        Me.uxtxtPersonaContacto.Size = New System.Drawing.Size(253, 21)
        Me.uxtxtPersonaContacto.TabIndex = 6
        Me.uxtxtPersonaContacto.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxcmbTipoContacto
        '
        Me.uxcmbTipoContacto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbTipoContacto.ColorFoco = System.Drawing.SystemColors.Window
        CustomTableRow27.Nombre = "Llamada"
        CustomTableRow27.Valor = 0
        CustomTableRow28.Nombre = "Visita"
        CustomTableRow28.Valor = 1
        CustomTableRow29.Nombre = "E-mail"
        CustomTableRow29.Valor = 2
        Me.uxcmbTipoContacto.CustomTable.Add(CustomTableRow27)
        Me.uxcmbTipoContacto.CustomTable.Add(CustomTableRow28)
        Me.uxcmbTipoContacto.CustomTable.Add(CustomTableRow29)
        Me.uxcmbTipoContacto.DisplayMember = "Nombre"
        Me.uxcmbTipoContacto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbTipoContacto.FormattingEnabled = True
        Me.uxcmbTipoContacto.Location = New System.Drawing.Point(482, 90)
        Me.uxcmbTipoContacto.MiembroMostrar = Nothing
        Me.uxcmbTipoContacto.MiembroValor = Nothing
        Me.uxcmbTipoContacto.Name = "uxcmbTipoContacto"
        Me.uxcmbTipoContacto.ProcSelect = Nothing
        Me.uxcmbTipoContacto.Size = New System.Drawing.Size(103, 21)
        Me.uxcmbTipoContacto.TabIndex = 9
        Me.uxcmbTipoContacto.UsarCustomTable = True
        Me.uxcmbTipoContacto.ValueMember = "Valor"
        '
        'uxlblTipoContacto
        '
        Me.uxlblTipoContacto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlblTipoContacto.AutoSize = True
        Me.uxlblTipoContacto.Location = New System.Drawing.Point(389, 93)
        Me.uxlblTipoContacto.Name = "uxlblTipoContacto"
        Me.uxlblTipoContacto.Size = New System.Drawing.Size(87, 13)
        Me.uxlblTipoContacto.TabIndex = 8
        Me.uxlblTipoContacto.Text = "Tipo de contacto"
        '
        'uxpckHora
        '
        Me.uxpckHora.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxpckHora.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Lunes
        Me.uxpckHora.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.uxpckHora.Location = New System.Drawing.Point(274, 57)
        Me.uxpckHora.Name = "uxpckHora"
        Me.uxpckHora.ShowUpDown = True
        Me.uxpckHora.Size = New System.Drawing.Size(70, 21)
        Me.uxpckHora.TabIndex = 4
        Me.uxpckHora.Value = New Date(2008, 10, 22, 0, 0, 0, 0)
        '
        'uxlblHora
        '
        Me.uxlblHora.AutoSize = True
        Me.uxlblHora.Location = New System.Drawing.Point(238, 61)
        Me.uxlblHora.Name = "uxlblHora"
        Me.uxlblHora.Size = New System.Drawing.Size(30, 13)
        Me.uxlblHora.TabIndex = 3
        Me.uxlblHora.Text = "Hora"
        '
        'uxpckFechaContacto
        '
        Me.uxpckFechaContacto.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxpckFechaContacto.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Lunes
        Me.uxpckFechaContacto.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaContacto.Location = New System.Drawing.Point(103, 58)
        Me.uxpckFechaContacto.Name = "uxpckFechaContacto"
        Me.uxpckFechaContacto.Size = New System.Drawing.Size(83, 21)
        Me.uxpckFechaContacto.TabIndex = 2
        Me.uxpckFechaContacto.Value = New Date(2008, 10, 22, 0, 0, 0, 0)
        '
        'uxlblFecha
        '
        Me.uxlblFecha.AutoSize = True
        Me.uxlblFecha.Location = New System.Drawing.Point(11, 61)
        Me.uxlblFecha.Name = "uxlblFecha"
        Me.uxlblFecha.Size = New System.Drawing.Size(81, 13)
        Me.uxlblFecha.TabIndex = 1
        Me.uxlblFecha.Text = "Fecha contacto"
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
        Me.uxMenuGrid.Size = New System.Drawing.Size(199, 220)
        '
        'uxGroupBoxRecontacto
        '
        Me.uxGroupBoxRecontacto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxGroupBoxRecontacto.Controls.Add(Me.uxfndPersonalTelrivelRecontacto)
        Me.uxGroupBoxRecontacto.Controls.Add(Me.uxcmbClasificadoRecontacto)
        Me.uxGroupBoxRecontacto.Controls.Add(Me.uxlblClasificadoRecontacto)
        Me.uxGroupBoxRecontacto.Controls.Add(Me.uxtxtObservacionesRecontacto)
        Me.uxGroupBoxRecontacto.Controls.Add(Me.uxlblObservacionesRecontacto)
        Me.uxGroupBoxRecontacto.Controls.Add(Me.uxlblPersonaRecontacto)
        Me.uxGroupBoxRecontacto.Controls.Add(Me.uxtxtPersonaContactoRecontacto)
        Me.uxGroupBoxRecontacto.Controls.Add(Me.uxcmbTipoRecontacto)
        Me.uxGroupBoxRecontacto.Controls.Add(Me.uxlblTipoRecontacto)
        Me.uxGroupBoxRecontacto.Controls.Add(Me.uxpckHoraRecontacto)
        Me.uxGroupBoxRecontacto.Controls.Add(Me.uxlblHoraRecontacto)
        Me.uxGroupBoxRecontacto.Controls.Add(Me.uxpckFechaRecontacto)
        Me.uxGroupBoxRecontacto.Controls.Add(Me.uxlblFechaRecontacto)
        Me.uxGroupBoxRecontacto.Enabled = False
        Me.uxGroupBoxRecontacto.Location = New System.Drawing.Point(12, 341)
        Me.uxGroupBoxRecontacto.Name = "uxGroupBoxRecontacto"
        Me.uxGroupBoxRecontacto.Size = New System.Drawing.Size(774, 226)
        Me.uxGroupBoxRecontacto.TabIndex = 1
        Me.uxGroupBoxRecontacto.TabStop = False
        Me.uxGroupBoxRecontacto.Text = "Datos del recontacto"
        '
        'uxfndPersonalTelrivelRecontacto
        '
        Me.uxfndPersonalTelrivelRecontacto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndPersonalTelrivelRecontacto.AutoCargarDatos = True
        Me.uxfndPersonalTelrivelRecontacto.BackColor = System.Drawing.Color.Transparent
        Me.uxfndPersonalTelrivelRecontacto.BotonBuscarVisible = False
        Me.uxfndPersonalTelrivelRecontacto.Buscador = True
        Me.uxfndPersonalTelrivelRecontacto.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.Automatico
        Me.uxfndPersonalTelrivelRecontacto.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndPersonalTelrivelRecontacto.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxfndPersonalTelrivelRecontacto.ControlEnlazado = Nothing
        Me.uxfndPersonalTelrivelRecontacto.DataTable = Nothing
        Me.uxfndPersonalTelrivelRecontacto.Estilo = Recursos.LabelBase.EstiloControl.Buscador
        Me.uxfndPersonalTelrivelRecontacto.Label.AutoSize = True
        Me.uxfndPersonalTelrivelRecontacto.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndPersonalTelrivelRecontacto.Label.Location = New System.Drawing.Point(3, 3)
        Me.uxfndPersonalTelrivelRecontacto.Label.Name = "uxlblFiltro"
        Me.uxfndPersonalTelrivelRecontacto.Label.Size = New System.Drawing.Size(83, 13)
        Me.uxfndPersonalTelrivelRecontacto.Label.TabIndex = 0
        Me.uxfndPersonalTelrivelRecontacto.Label.Text = "Personal Telrivel"
        Me.uxfndPersonalTelrivelRecontacto.Location = New System.Drawing.Point(9, 49)
        Me.uxfndPersonalTelrivelRecontacto.MargenPanelControles = -17
        Me.uxfndPersonalTelrivelRecontacto.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndPersonalTelrivelRecontacto.MiembroMostrar = "Nombre"
        Me.uxfndPersonalTelrivelRecontacto.MiembroValor = "IdPersonal"
        Me.uxfndPersonalTelrivelRecontacto.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndPersonalTelrivelRecontacto.Name = "uxfndPersonalTelrivelRecontacto"
        Me.uxfndPersonalTelrivelRecontacto.NombreCampo = Nothing
        Me.uxfndPersonalTelrivelRecontacto.NombreCampoMostrar = Nothing
        Me.uxfndPersonalTelrivelRecontacto.NombreParametro = Nothing
        Me.uxfndPersonalTelrivelRecontacto.NombreParametroFiltrado = "Nombre"
        Me.uxfndPersonalTelrivelRecontacto.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@Obsoleto", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "0"))
        Me.uxfndPersonalTelrivelRecontacto.ProcSelect = "up_fx_Personal_Select"
        Me.uxfndPersonalTelrivelRecontacto.Size = New System.Drawing.Size(353, 24)
        Me.uxfndPersonalTelrivelRecontacto.TabIndex = 6
        Me.uxfndPersonalTelrivelRecontacto.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndPersonalTelrivelRecontacto.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxcmbClasificadoRecontacto
        '
        Me.uxcmbClasificadoRecontacto.AnadirElementoSinAsignar = True
        Me.uxcmbClasificadoRecontacto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbClasificadoRecontacto.AutoCargarDatos = True
        Me.uxcmbClasificadoRecontacto.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxcmbClasificadoRecontacto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbClasificadoRecontacto.FormattingEnabled = True
        Me.uxcmbClasificadoRecontacto.Location = New System.Drawing.Point(103, 186)
        Me.uxcmbClasificadoRecontacto.MiembroMostrar = "NombreClasificacion"
        Me.uxcmbClasificadoRecontacto.MiembroValor = "IdClasificacionContacto"
        Me.uxcmbClasificadoRecontacto.Name = "uxcmbClasificadoRecontacto"
        Me.uxcmbClasificadoRecontacto.ProcSelect = "up_fe_ClasificacionContactos_Select"
        Me.uxcmbClasificadoRecontacto.Size = New System.Drawing.Size(154, 21)
        Me.uxcmbClasificadoRecontacto.TabIndex = 12
        '
        'uxlblClasificadoRecontacto
        '
        Me.uxlblClasificadoRecontacto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxlblClasificadoRecontacto.AutoSize = True
        Me.uxlblClasificadoRecontacto.Location = New System.Drawing.Point(11, 189)
        Me.uxlblClasificadoRecontacto.Name = "uxlblClasificadoRecontacto"
        Me.uxlblClasificadoRecontacto.Size = New System.Drawing.Size(86, 13)
        Me.uxlblClasificadoRecontacto.TabIndex = 11
        Me.uxlblClasificadoRecontacto.Text = "Clasificado como"
        '
        'uxtxtObservacionesRecontacto
        '
        Me.uxtxtObservacionesRecontacto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtObservacionesRecontacto.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtObservacionesRecontacto.Location = New System.Drawing.Point(103, 83)
        Me.uxtxtObservacionesRecontacto.Multiline = True
        Me.uxtxtObservacionesRecontacto.Name = "uxtxtObservacionesRecontacto"
        Me.uxtxtObservacionesRecontacto.Size = New System.Drawing.Size(655, 95)
        Me.uxtxtObservacionesRecontacto.TabIndex = 10
        Me.uxtxtObservacionesRecontacto.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxlblObservacionesRecontacto
        '
        Me.uxlblObservacionesRecontacto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxlblObservacionesRecontacto.AutoSize = True
        Me.uxlblObservacionesRecontacto.Location = New System.Drawing.Point(11, 86)
        Me.uxlblObservacionesRecontacto.Name = "uxlblObservacionesRecontacto"
        Me.uxlblObservacionesRecontacto.Size = New System.Drawing.Size(78, 13)
        Me.uxlblObservacionesRecontacto.TabIndex = 9
        Me.uxlblObservacionesRecontacto.Text = "Observaciones"
        '
        'uxlblPersonaRecontacto
        '
        Me.uxlblPersonaRecontacto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxlblPersonaRecontacto.AutoSize = True
        Me.uxlblPersonaRecontacto.Location = New System.Drawing.Point(390, 23)
        Me.uxlblPersonaRecontacto.Name = "uxlblPersonaRecontacto"
        Me.uxlblPersonaRecontacto.Size = New System.Drawing.Size(106, 13)
        Me.uxlblPersonaRecontacto.TabIndex = 4
        Me.uxlblPersonaRecontacto.Text = "Persona de contacto"
        '
        'uxtxtPersonaContactoRecontacto
        '
        Me.uxtxtPersonaContactoRecontacto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtPersonaContactoRecontacto.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxtxtPersonaContactoRecontacto.Location = New System.Drawing.Point(504, 20)
        Me.uxtxtPersonaContactoRecontacto.Name = "uxtxtPersonaContactoRecontacto"
        Me.uxtxtPersonaContactoRecontacto.Size = New System.Drawing.Size(254, 21)
        Me.uxtxtPersonaContactoRecontacto.TabIndex = 5
        Me.uxtxtPersonaContactoRecontacto.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxcmbTipoRecontacto
        '
        Me.uxcmbTipoRecontacto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbTipoRecontacto.ColorFoco = System.Drawing.SystemColors.Window
        CustomTableRow30.Nombre = "Llamada"
        CustomTableRow30.Valor = 0
        CustomTableRow31.Nombre = "Visita"
        CustomTableRow31.Valor = 1
        CustomTableRow32.Nombre = "E-mail"
        CustomTableRow32.Valor = 2
        Me.uxcmbTipoRecontacto.CustomTable.Add(CustomTableRow30)
        Me.uxcmbTipoRecontacto.CustomTable.Add(CustomTableRow31)
        Me.uxcmbTipoRecontacto.CustomTable.Add(CustomTableRow32)
        Me.uxcmbTipoRecontacto.DisplayMember = "Nombre"
        Me.uxcmbTipoRecontacto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbTipoRecontacto.FormattingEnabled = True
        Me.uxcmbTipoRecontacto.Location = New System.Drawing.Point(483, 52)
        Me.uxcmbTipoRecontacto.MiembroMostrar = Nothing
        Me.uxcmbTipoRecontacto.MiembroValor = Nothing
        Me.uxcmbTipoRecontacto.Name = "uxcmbTipoRecontacto"
        Me.uxcmbTipoRecontacto.ProcSelect = Nothing
        Me.uxcmbTipoRecontacto.Size = New System.Drawing.Size(103, 21)
        Me.uxcmbTipoRecontacto.TabIndex = 8
        Me.uxcmbTipoRecontacto.UsarCustomTable = True
        Me.uxcmbTipoRecontacto.ValueMember = "Valor"
        '
        'uxlblTipoRecontacto
        '
        Me.uxlblTipoRecontacto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlblTipoRecontacto.AutoSize = True
        Me.uxlblTipoRecontacto.Location = New System.Drawing.Point(390, 55)
        Me.uxlblTipoRecontacto.Name = "uxlblTipoRecontacto"
        Me.uxlblTipoRecontacto.Size = New System.Drawing.Size(87, 13)
        Me.uxlblTipoRecontacto.TabIndex = 7
        Me.uxlblTipoRecontacto.Text = "Tipo de contacto"
        '
        'uxpckHoraRecontacto
        '
        Me.uxpckHoraRecontacto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxpckHoraRecontacto.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxpckHoraRecontacto.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Lunes
        Me.uxpckHoraRecontacto.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.uxpckHoraRecontacto.Location = New System.Drawing.Point(274, 19)
        Me.uxpckHoraRecontacto.Name = "uxpckHoraRecontacto"
        Me.uxpckHoraRecontacto.ShowUpDown = True
        Me.uxpckHoraRecontacto.Size = New System.Drawing.Size(70, 21)
        Me.uxpckHoraRecontacto.TabIndex = 3
        Me.uxpckHoraRecontacto.Value = New Date(2008, 10, 22, 0, 0, 0, 0)
        '
        'uxlblHoraRecontacto
        '
        Me.uxlblHoraRecontacto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxlblHoraRecontacto.AutoSize = True
        Me.uxlblHoraRecontacto.Location = New System.Drawing.Point(238, 23)
        Me.uxlblHoraRecontacto.Name = "uxlblHoraRecontacto"
        Me.uxlblHoraRecontacto.Size = New System.Drawing.Size(30, 13)
        Me.uxlblHoraRecontacto.TabIndex = 2
        Me.uxlblHoraRecontacto.Text = "Hora"
        '
        'uxpckFechaRecontacto
        '
        Me.uxpckFechaRecontacto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxpckFechaRecontacto.ColorFoco = System.Drawing.SystemColors.Window
        Me.uxpckFechaRecontacto.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Lunes
        Me.uxpckFechaRecontacto.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaRecontacto.Location = New System.Drawing.Point(103, 20)
        Me.uxpckFechaRecontacto.Name = "uxpckFechaRecontacto"
        Me.uxpckFechaRecontacto.Size = New System.Drawing.Size(83, 21)
        Me.uxpckFechaRecontacto.TabIndex = 1
        Me.uxpckFechaRecontacto.Value = New Date(2008, 10, 22, 0, 0, 0, 0)
        '
        'uxlblFechaRecontacto
        '
        Me.uxlblFechaRecontacto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxlblFechaRecontacto.AutoSize = True
        Me.uxlblFechaRecontacto.Location = New System.Drawing.Point(11, 23)
        Me.uxlblFechaRecontacto.Name = "uxlblFechaRecontacto"
        Me.uxlblFechaRecontacto.Size = New System.Drawing.Size(91, 13)
        Me.uxlblFechaRecontacto.TabIndex = 0
        Me.uxlblFechaRecontacto.Text = "Fecha recontacto"
        '
        'ContactosModiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(792, 641)
        Me.Controls.Add(Me.uxGroupBox)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxGroupBoxRecontacto)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(700, 600)
        Me.Name = "ContactosModiForm"
        Me.NombreId = "@IdContactoCliente"
        Me.NombreIdRegistro = "IdContactoCliente"
        Me.ProcDelete = "up_fe_ContactosCliente_Delete"
        Me.ProcInsert = "up_fe_ContactosCliente_Insert"
        Me.ProcSelect = "up_fe_ContactosCliente_Select"
        Me.ProcUpdate = "up_fe_ContactosCliente_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Contacto16"
        Me.Text = "Añadir / modificar contactos"
        Me.uxGroupBox.ResumeLayout(False)
        Me.uxGroupBox.PerformLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxGroupBoxRecontacto.ResumeLayout(False)
        Me.uxGroupBoxRecontacto.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents uxlblFecha As System.Windows.Forms.Label
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxpckHora As Recursos.DateTimePickerI
    Friend WithEvents uxlblHora As System.Windows.Forms.Label
    Friend WithEvents uxpckFechaContacto As Recursos.DateTimePickerI
    Friend WithEvents uxlblPersonaContacto As System.Windows.Forms.Label
    Friend WithEvents uxtxtPersonaContacto As Recursos.TextBoxI
    Friend WithEvents uxcmbTipoContacto As Recursos.ComboBoxI
    Friend WithEvents uxlblTipoContacto As System.Windows.Forms.Label
    Friend WithEvents uxtxtObservaciones As Recursos.TextBoxI
    Friend WithEvents uxlblObservaciones As System.Windows.Forms.Label
    Friend WithEvents uxcmbClasificado As Recursos.ComboBoxI
    Friend WithEvents uxlblClasificado As System.Windows.Forms.Label
    Friend WithEvents uxcmbRecontacto As Recursos.ComboBoxI
    Friend WithEvents uxlblRecontacto As System.Windows.Forms.Label
    Friend WithEvents uxoptPlanificado As System.Windows.Forms.RadioButton
    Friend WithEvents uxoptRealizado As System.Windows.Forms.RadioButton
    Friend WithEvents uxfndPersonal As Recursos.LabelBuscar
    Friend WithEvents uxfndClientes As Recursos.LabelBuscar
    Friend WithEvents uxfndPropuesta As Recursos.LabelBuscar
    Friend WithEvents uxGroupBoxRecontacto As System.Windows.Forms.GroupBox
    Friend WithEvents uxfndPersonalTelrivelRecontacto As Recursos.LabelBuscar
    Friend WithEvents uxcmbClasificadoRecontacto As Recursos.ComboBoxI
    Friend WithEvents uxlblClasificadoRecontacto As System.Windows.Forms.Label
    Friend WithEvents uxtxtObservacionesRecontacto As Recursos.TextBoxI
    Friend WithEvents uxlblObservacionesRecontacto As System.Windows.Forms.Label
    Friend WithEvents uxlblPersonaRecontacto As System.Windows.Forms.Label
    Friend WithEvents uxtxtPersonaContactoRecontacto As Recursos.TextBoxI
    Friend WithEvents uxcmbTipoRecontacto As Recursos.ComboBoxI
    Friend WithEvents uxlblTipoRecontacto As System.Windows.Forms.Label
    Friend WithEvents uxpckHoraRecontacto As Recursos.DateTimePickerI
    Friend WithEvents uxlblHoraRecontacto As System.Windows.Forms.Label
    Friend WithEvents uxpckFechaRecontacto As Recursos.DateTimePickerI
    Friend WithEvents uxlblFechaRecontacto As System.Windows.Forms.Label
End Class
