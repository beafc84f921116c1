<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConsultoresModiForm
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
        Me.components = New System.ComponentModel.Container
        Dim ParametroGuardar1 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim ParametroGuardar2 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim ParametroGuardar3 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim ParametroGuardar4 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim ParametroGuardar5 As Recursos.Comun.Datos.ParametroGuardar = New Recursos.Comun.Datos.ParametroGuardar
        Dim ToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ToolTipRow3 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ToolTipRow4 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxcmbVerCatalogoGeneral = New Recursos.LabelCombo
        Me.uxcmbVerDocumentacionGeneral = New Recursos.LabelCombo
        Me.uxtxtObservaciones = New Recursos.LabelText
        Me.uxfndIdCnae = New Recursos.LabelBuscar
        Me.uxfndIdConvenio = New Recursos.LabelBuscar
        Me.uxtxtEmail = New Recursos.LabelText
        Me.uxtxtPersonaContacto = New Recursos.LabelText
        Me.uxtxtFax = New Recursos.LabelText
        Me.uxtxtTelefono = New Recursos.LabelText
        Me.uxpnlDireccion = New Recursos.PanelDireccion
        Me.uxtxtNombre = New Recursos.LabelText
        Me.uxpnlDocumentoIdentificacion = New Recursos.PanelDocumento
        Me.uxcmbActivo = New Recursos.LabelCombo
        Me.uxcmbDelegacion = New Recursos.LabelCombo
        Me.uxpnlProvincias = New Recursos.PanelAsignacion
        Me.uxColumnIdConsultorProvinciaAsignada = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdConsultorAsignada = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdProvinciaAsignada = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNombreProvinciaAsignada = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdProvinciaDisponible = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnNombreProvinciaDisponible = New System.Windows.Forms.DataGridViewColumn
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxErrorProviderSugerencias = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.uxtabPageDatosDelConsultor = New System.Windows.Forms.TabPage
        Me.uxfndConsultorPadre = New Recursos.LabelBuscar
        Me.uxchkConsultorTipoColaborador = New Recursos.CheckBoxI
        Me.uxTabPageAsignarCatalogo = New System.Windows.Forms.TabPage
        Me.uxpnlCatalogos = New Recursos.PanelAsignacion
        Me.uxColumnIdCatalogoConsultor = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdCatalogo = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnCatalogo = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnIdCatalogoDisponible = New System.Windows.Forms.DataGridViewColumn
        Me.uxColumnCatalogoDisponible = New System.Windows.Forms.DataGridViewColumn
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxErrorProviderSugerencias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.uxtabPageDatosDelConsultor.SuspendLayout()
        Me.uxTabPageAsignarCatalogo.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(661, 676)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(727, 676)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxcmbVerCatalogoGeneral
        '
        Me.uxcmbVerCatalogoGeneral.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbVerCatalogoGeneral.CargarConSiNo = True
        Me.uxcmbVerCatalogoGeneral.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbVerCatalogoGeneral.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbVerCatalogoGeneral.Estilo = Recursos.LabelBase.EstiloControl.Estandar
        Me.uxcmbVerCatalogoGeneral.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Estandar
        Me.uxcmbVerCatalogoGeneral.FormularioLink = Nothing
        Me.uxcmbVerCatalogoGeneral.Label.AutoSize = True
        Me.uxcmbVerCatalogoGeneral.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbVerCatalogoGeneral.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbVerCatalogoGeneral.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbVerCatalogoGeneral.Label.Name = "uxlblEtiqueta"
        Me.uxcmbVerCatalogoGeneral.Label.Size = New System.Drawing.Size(105, 13)
        Me.uxcmbVerCatalogoGeneral.Label.TabIndex = 0
        Me.uxcmbVerCatalogoGeneral.Label.Text = "Ver catálogo general"
        Me.uxcmbVerCatalogoGeneral.Location = New System.Drawing.Point(128, 294)
        Me.uxcmbVerCatalogoGeneral.MargenPanelControles = 0
        Me.uxcmbVerCatalogoGeneral.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbVerCatalogoGeneral.MiembroMostrar = ""
        Me.uxcmbVerCatalogoGeneral.MiembroValor = ""
        Me.uxcmbVerCatalogoGeneral.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbVerCatalogoGeneral.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.IndexValue
        Me.uxcmbVerCatalogoGeneral.Name = "uxcmbVerCatalogoGeneral"
        Me.uxcmbVerCatalogoGeneral.NombreCampo = "VerCatalogoGeneral"
        Me.uxcmbVerCatalogoGeneral.NombreParametro = "@VerCatalogoGeneral"
        Me.uxcmbVerCatalogoGeneral.ProcSelect = ""
        Me.uxcmbVerCatalogoGeneral.Size = New System.Drawing.Size(152, 24)
        Me.uxcmbVerCatalogoGeneral.TabIndex = 12
        '
        'uxcmbVerDocumentacionGeneral
        '
        Me.uxcmbVerDocumentacionGeneral.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbVerDocumentacionGeneral.CargarConSiNo = True
        Me.uxcmbVerDocumentacionGeneral.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbVerDocumentacionGeneral.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbVerDocumentacionGeneral.Estilo = Recursos.LabelBase.EstiloControl.Estandar
        Me.uxcmbVerDocumentacionGeneral.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Estandar
        Me.uxcmbVerDocumentacionGeneral.FormularioLink = Nothing
        Me.uxcmbVerDocumentacionGeneral.Label.AutoSize = True
        Me.uxcmbVerDocumentacionGeneral.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbVerDocumentacionGeneral.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbVerDocumentacionGeneral.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbVerDocumentacionGeneral.Label.Name = "uxlblEtiqueta"
        Me.uxcmbVerDocumentacionGeneral.Label.Size = New System.Drawing.Size(137, 13)
        Me.uxcmbVerDocumentacionGeneral.Label.TabIndex = 0
        Me.uxcmbVerDocumentacionGeneral.Label.Text = "Ver documentación general"
        Me.uxcmbVerDocumentacionGeneral.Location = New System.Drawing.Point(292, 294)
        Me.uxcmbVerDocumentacionGeneral.MargenPanelControles = 30
        Me.uxcmbVerDocumentacionGeneral.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbVerDocumentacionGeneral.MiembroMostrar = ""
        Me.uxcmbVerDocumentacionGeneral.MiembroValor = ""
        Me.uxcmbVerDocumentacionGeneral.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbVerDocumentacionGeneral.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.IndexValue
        Me.uxcmbVerDocumentacionGeneral.Name = "uxcmbVerDocumentacionGeneral"
        Me.uxcmbVerDocumentacionGeneral.NombreCampo = "VerDocumentacionGeneral"
        Me.uxcmbVerDocumentacionGeneral.NombreParametro = "@VerDocumentacionGeneral"
        Me.uxcmbVerDocumentacionGeneral.ProcSelect = ""
        Me.uxcmbVerDocumentacionGeneral.Size = New System.Drawing.Size(183, 24)
        Me.uxcmbVerDocumentacionGeneral.TabIndex = 13
        '
        'uxtxtObservaciones
        '
        Me.uxtxtObservaciones.AcceptsReturn = True
        Me.uxtxtObservaciones.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtObservaciones.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtObservaciones.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtObservaciones.Estilo = Recursos.LabelBase.EstiloControl.Extenso
        Me.uxtxtObservaciones.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Estandar
        Me.uxtxtObservaciones.Formato = Nothing
        Me.uxtxtObservaciones.Label.AutoSize = True
        Me.uxtxtObservaciones.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservaciones.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtObservaciones.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtObservaciones.Label.Name = "uxlblEtiqueta"
        Me.uxtxtObservaciones.Label.Size = New System.Drawing.Size(78, 13)
        Me.uxtxtObservaciones.Label.TabIndex = 0
        Me.uxtxtObservaciones.Label.Text = "Observaciones"
        Me.uxtxtObservaciones.Location = New System.Drawing.Point(9, 317)
        Me.uxtxtObservaciones.MargenPanelControles = -49
        Me.uxtxtObservaciones.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtObservaciones.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtObservaciones.Multiline = True
        Me.uxtxtObservaciones.Name = "uxtxtObservaciones"
        Me.uxtxtObservaciones.NombreCampo = "Observaciones"
        Me.uxtxtObservaciones.NombreParametro = "@Observaciones"
        Me.uxtxtObservaciones.Size = New System.Drawing.Size(401, 315)
        Me.uxtxtObservaciones.TabIndex = 14
        Me.uxtxtObservaciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtObservaciones.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxfndIdCnae
        '
        Me.uxfndIdCnae.AnchoListBox = 0
        Me.uxfndIdCnae.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndIdCnae.AutoCargarDatos = True
        Me.uxfndIdCnae.BackColor = System.Drawing.Color.Transparent
        Me.uxfndIdCnae.Buscador = True
        Me.uxfndIdCnae.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.PrimeraCarga
        Me.uxfndIdCnae.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndIdCnae.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndIdCnae.ControlEnlazado = Nothing
        Me.uxfndIdCnae.DataTable = Nothing
        Me.uxfndIdCnae.Estilo = Recursos.LabelBase.EstiloControl.Estandar
        Me.uxfndIdCnae.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Estandar
        Me.uxfndIdCnae.Habilitado = True
        Me.uxfndIdCnae.IgnorarAcentos = False
        Me.uxfndIdCnae.Label.AutoSize = True
        Me.uxfndIdCnae.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndIdCnae.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndIdCnae.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndIdCnae.Label.Name = "uxlblFiltro"
        Me.uxfndIdCnae.Label.Size = New System.Drawing.Size(36, 13)
        Me.uxfndIdCnae.Label.TabIndex = 0
        Me.uxfndIdCnae.Label.Text = "CNAE"
        Me.uxfndIdCnae.Location = New System.Drawing.Point(10, 270)
        Me.uxfndIdCnae.MargenPanelControles = -49
        Me.uxfndIdCnae.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndIdCnae.MiembroFiltrar = Nothing
        Me.uxfndIdCnae.MiembroMostrar = "NombreCod"
        Me.uxfndIdCnae.MiembroValor = "IdCnae"
        Me.uxfndIdCnae.MiembroValorSecundario = Nothing
        Me.uxfndIdCnae.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndIdCnae.Name = "uxfndIdCnae"
        Me.uxfndIdCnae.NombreCampo = "IdCnae"
        Me.uxfndIdCnae.NombreCampoMostrar = "NombreCodCnae"
        Me.uxfndIdCnae.NombreParametro = "@IdCnae"
        Me.uxfndIdCnae.NombreParametroFiltrado = "@NombreCod"
        Me.uxfndIdCnae.ProcSelect = "up_fx_Cnaes_Select"
        Me.uxfndIdCnae.Size = New System.Drawing.Size(750, 24)
        Me.uxfndIdCnae.TabIndex = 10
        Me.uxfndIdCnae.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndIdCnae.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxfndIdConvenio
        '
        Me.uxfndIdConvenio.AnchoListBox = 0
        Me.uxfndIdConvenio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndIdConvenio.AutoCargarDatos = True
        Me.uxfndIdConvenio.BackColor = System.Drawing.Color.Transparent
        Me.uxfndIdConvenio.Buscador = True
        Me.uxfndIdConvenio.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.PrimeraCarga
        Me.uxfndIdConvenio.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndIdConvenio.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndIdConvenio.ControlEnlazado = Nothing
        Me.uxfndIdConvenio.DataTable = Nothing
        Me.uxfndIdConvenio.Estilo = Recursos.LabelBase.EstiloControl.Estandar
        Me.uxfndIdConvenio.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Estandar
        Me.uxfndIdConvenio.Habilitado = True
        Me.uxfndIdConvenio.IgnorarAcentos = False
        Me.uxfndIdConvenio.Label.AutoSize = True
        Me.uxfndIdConvenio.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndIdConvenio.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndIdConvenio.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndIdConvenio.Label.Name = "uxlblFiltro"
        Me.uxfndIdConvenio.Label.Size = New System.Drawing.Size(52, 13)
        Me.uxfndIdConvenio.Label.TabIndex = 0
        Me.uxfndIdConvenio.Label.Text = "Convenio"
        Me.uxfndIdConvenio.Location = New System.Drawing.Point(10, 246)
        Me.uxfndIdConvenio.MargenPanelControles = -49
        Me.uxfndIdConvenio.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndIdConvenio.MiembroFiltrar = Nothing
        Me.uxfndIdConvenio.MiembroMostrar = "NombreCodConvenio"
        Me.uxfndIdConvenio.MiembroValor = "IdConvenio"
        Me.uxfndIdConvenio.MiembroValorSecundario = Nothing
        Me.uxfndIdConvenio.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndIdConvenio.Name = "uxfndIdConvenio"
        Me.uxfndIdConvenio.NombreCampo = "IdConvenio"
        Me.uxfndIdConvenio.NombreCampoMostrar = "Convenio"
        Me.uxfndIdConvenio.NombreParametro = "@IdConvenio"
        Me.uxfndIdConvenio.NombreParametroFiltrado = "@NombreCodConvenio"
        Me.uxfndIdConvenio.ProcSelect = "up_fx_Convenios_Select"
        Me.uxfndIdConvenio.Size = New System.Drawing.Size(750, 24)
        Me.uxfndIdConvenio.TabIndex = 9
        Me.uxfndIdConvenio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndIdConvenio.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxtxtEmail
        '
        Me.uxtxtEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtEmail.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEmail.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtEmail.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtEmail.Decimales = 0
        Me.uxtxtEmail.Estilo = Recursos.LabelBase.EstiloControl.Estandar
        Me.uxtxtEmail.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Estandar
        Me.uxtxtEmail.Formato = Nothing
        Me.uxtxtEmail.Label.AutoSize = True
        Me.uxtxtEmail.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEmail.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtEmail.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtEmail.Label.Name = "uxlblEtiqueta"
        Me.uxtxtEmail.Label.Size = New System.Drawing.Size(32, 13)
        Me.uxtxtEmail.Label.TabIndex = 0
        Me.uxtxtEmail.Label.Text = "Email"
        Me.uxtxtEmail.Location = New System.Drawing.Point(302, 198)
        Me.uxtxtEmail.MargenPanelControles = -35
        Me.uxtxtEmail.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtEmail.MaxLength = 320
        Me.uxtxtEmail.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtEmail.Name = "uxtxtEmail"
        Me.uxtxtEmail.NombreCampo = "Email"
        Me.uxtxtEmail.NombreParametro = "@Email"
        Me.uxtxtEmail.Size = New System.Drawing.Size(458, 24)
        Me.uxtxtEmail.TabIndex = 6
        Me.uxtxtEmail.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtEmail.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxtxtPersonaContacto
        '
        Me.uxtxtPersonaContacto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtPersonaContacto.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtPersonaContacto.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtPersonaContacto.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtPersonaContacto.Decimales = 0
        Me.uxtxtPersonaContacto.Estilo = Recursos.LabelBase.EstiloControl.Estandar
        Me.uxtxtPersonaContacto.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Estandar
        Me.uxtxtPersonaContacto.Formato = Nothing
        Me.uxtxtPersonaContacto.Label.AutoSize = True
        Me.uxtxtPersonaContacto.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtPersonaContacto.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtPersonaContacto.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtPersonaContacto.Label.Name = "uxlblEtiqueta"
        Me.uxtxtPersonaContacto.Label.Size = New System.Drawing.Size(76, 13)
        Me.uxtxtPersonaContacto.Label.TabIndex = 0
        Me.uxtxtPersonaContacto.Label.Text = "Pers. contacto"
        Me.uxtxtPersonaContacto.Location = New System.Drawing.Point(302, 222)
        Me.uxtxtPersonaContacto.MargenPanelControles = -35
        Me.uxtxtPersonaContacto.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtPersonaContacto.MaxLength = 200
        Me.uxtxtPersonaContacto.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtPersonaContacto.Name = "uxtxtPersonaContacto"
        Me.uxtxtPersonaContacto.NombreCampo = "PersonaContacto"
        Me.uxtxtPersonaContacto.NombreParametro = "@PersonaContacto"
        Me.uxtxtPersonaContacto.Size = New System.Drawing.Size(458, 24)
        Me.uxtxtPersonaContacto.TabIndex = 8
        Me.uxtxtPersonaContacto.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtPersonaContacto.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxtxtFax
        '
        Me.uxtxtFax.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtFax.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtFax.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtFax.Decimales = 0
        Me.uxtxtFax.Estilo = Recursos.LabelBase.EstiloControl.Estandar
        Me.uxtxtFax.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Estandar
        Me.uxtxtFax.Formato = Nothing
        Me.uxtxtFax.Label.AutoSize = True
        Me.uxtxtFax.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtFax.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtFax.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtFax.Label.Name = "uxlblEtiqueta"
        Me.uxtxtFax.Label.Size = New System.Drawing.Size(24, 13)
        Me.uxtxtFax.Label.TabIndex = 0
        Me.uxtxtFax.Label.Text = "Fax"
        Me.uxtxtFax.Location = New System.Drawing.Point(10, 222)
        Me.uxtxtFax.MargenPanelControles = -49
        Me.uxtxtFax.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtFax.MaxLength = 20
        Me.uxtxtFax.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtFax.Name = "uxtxtFax"
        Me.uxtxtFax.NombreCampo = "Fax"
        Me.uxtxtFax.NombreParametro = "@Fax"
        Me.uxtxtFax.Size = New System.Drawing.Size(270, 24)
        Me.uxtxtFax.TabIndex = 7
        Me.uxtxtFax.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtFax.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Telefono
        '
        'uxtxtTelefono
        '
        Me.uxtxtTelefono.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTelefono.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtTelefono.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtTelefono.Decimales = 0
        Me.uxtxtTelefono.Estilo = Recursos.LabelBase.EstiloControl.Estandar
        Me.uxtxtTelefono.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Estandar
        Me.uxtxtTelefono.Formato = Nothing
        Me.uxtxtTelefono.Label.AutoSize = True
        Me.uxtxtTelefono.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTelefono.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtTelefono.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtTelefono.Label.Name = "uxlblEtiqueta"
        Me.uxtxtTelefono.Label.Size = New System.Drawing.Size(49, 13)
        Me.uxtxtTelefono.Label.TabIndex = 0
        Me.uxtxtTelefono.Label.Text = "Teléfono"
        Me.uxtxtTelefono.Location = New System.Drawing.Point(10, 198)
        Me.uxtxtTelefono.MargenPanelControles = -49
        Me.uxtxtTelefono.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtTelefono.MaxLength = 20
        Me.uxtxtTelefono.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtTelefono.Name = "uxtxtTelefono"
        Me.uxtxtTelefono.NombreCampo = "Telefono"
        Me.uxtxtTelefono.NombreParametro = "@Telefono"
        Me.uxtxtTelefono.Size = New System.Drawing.Size(270, 24)
        Me.uxtxtTelefono.TabIndex = 5
        Me.uxtxtTelefono.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtTelefono.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Telefono
        '
        'uxpnlDireccion
        '
        Me.uxpnlDireccion.AnadirElementoSinAsignarPaises = True
        Me.uxpnlDireccion.AnadirElementoSinAsignarProvincias = True
        Me.uxpnlDireccion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlDireccion.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlDireccion.CambiarColorEnFoco = False
        Me.uxpnlDireccion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpnlDireccion.IdPaisEspana = 60
        Me.uxpnlDireccion.Location = New System.Drawing.Point(10, 104)
        Me.uxpnlDireccion.MargenPanelControles = -49
        Me.uxpnlDireccion.MiembroMostrarPaises = "Nombre"
        Me.uxpnlDireccion.MiembroMostrarProvincias = "NombrePro"
        Me.uxpnlDireccion.MiembroValorPaises = "IdPais"
        Me.uxpnlDireccion.MiembroValorProvincias = "IdProvincia"
        Me.uxpnlDireccion.MostrarLongitudLatitud = False
        Me.uxpnlDireccion.Name = "uxpnlDireccion"
        Me.uxpnlDireccion.ProcedimientoPaises = "up_fx_Paises_Select"
        Me.uxpnlDireccion.ProcedimientoProvincias = "up_fx_Provincias_Select"
        Me.uxpnlDireccion.Size = New System.Drawing.Size(750, 92)
        Me.uxpnlDireccion.TabIndex = 4
        '
        'uxtxtNombre
        '
        Me.uxtxtNombre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtNombre.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtNombre.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtNombre.Estilo = Recursos.LabelBase.EstiloControl.Estandar
        Me.uxtxtNombre.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Estandar
        Me.uxtxtNombre.Formato = Nothing
        Me.uxtxtNombre.Label.AutoSize = True
        Me.uxtxtNombre.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtNombre.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtNombre.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtNombre.Label.Name = "uxlblEtiqueta"
        Me.uxtxtNombre.Label.Size = New System.Drawing.Size(44, 13)
        Me.uxtxtNombre.Label.TabIndex = 0
        Me.uxtxtNombre.Label.Text = "Nombre"
        Me.uxtxtNombre.Location = New System.Drawing.Point(10, 56)
        Me.uxtxtNombre.MargenPanelControles = -49
        Me.uxtxtNombre.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtNombre.MaxLength = 500
        Me.uxtxtNombre.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtNombre.Name = "uxtxtNombre"
        Me.uxtxtNombre.NombreCampo = "Nombre"
        Me.uxtxtNombre.NombreParametro = "@Nombre"
        Me.uxtxtNombre.Size = New System.Drawing.Size(750, 24)
        Me.uxtxtNombre.TabIndex = 2
        Me.uxtxtNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtNombre.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxpnlDocumentoIdentificacion
        '
        Me.uxpnlDocumentoIdentificacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlDocumentoIdentificacion.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlDocumentoIdentificacion.IdPaisActual = -1
        Me.uxpnlDocumentoIdentificacion.IdPaisEspana = 0
        Me.uxpnlDocumentoIdentificacion.IdTipoCif = 10
        Me.uxpnlDocumentoIdentificacion.IdTipoDni = 9
        Me.uxpnlDocumentoIdentificacion.IdTipoNie = 12
        Me.uxpnlDocumentoIdentificacion.IdTipoOtros = 24
        Me.uxpnlDocumentoIdentificacion.IdTipoPasaporte = 11
        Me.uxpnlDocumentoIdentificacion.IdTipoSinAsignar = 0
        Me.uxpnlDocumentoIdentificacion.Location = New System.Drawing.Point(10, 32)
        Me.uxpnlDocumentoIdentificacion.MostrarOtros = True
        Me.uxpnlDocumentoIdentificacion.Name = "uxpnlDocumentoIdentificacion"
        Me.uxpnlDocumentoIdentificacion.Size = New System.Drawing.Size(750, 26)
        Me.uxpnlDocumentoIdentificacion.TabIndex = 1
        Me.uxpnlDocumentoIdentificacion.TipoPersona = Recursos.PanelDocumento.TipoPersonaDocumento.Ambitos
        '
        'uxcmbActivo
        '
        Me.uxcmbActivo.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbActivo.CargarConSiNo = True
        Me.uxcmbActivo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbActivo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbActivo.Estilo = Recursos.LabelBase.EstiloControl.Estandar
        Me.uxcmbActivo.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Estandar
        Me.uxcmbActivo.FormularioLink = Nothing
        Me.uxcmbActivo.Label.AutoSize = True
        Me.uxcmbActivo.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbActivo.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbActivo.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbActivo.Label.Name = "uxlblEtiqueta"
        Me.uxcmbActivo.Label.Size = New System.Drawing.Size(37, 13)
        Me.uxcmbActivo.Label.TabIndex = 0
        Me.uxcmbActivo.Label.Text = "Activo"
        Me.uxcmbActivo.Location = New System.Drawing.Point(10, 294)
        Me.uxcmbActivo.MargenPanelControles = -49
        Me.uxcmbActivo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbActivo.MiembroMostrar = ""
        Me.uxcmbActivo.MiembroValor = ""
        Me.uxcmbActivo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbActivo.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.IndexValue
        Me.uxcmbActivo.Name = "uxcmbActivo"
        Me.uxcmbActivo.NombreCampo = "Activo"
        Me.uxcmbActivo.NombreParametro = "@Activo"
        Me.uxcmbActivo.ProcSelect = ""
        Me.uxcmbActivo.Size = New System.Drawing.Size(105, 24)
        Me.uxcmbActivo.TabIndex = 11
        '
        'uxcmbDelegacion
        '
        Me.uxcmbDelegacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbDelegacion.AutoCargarDatos = True
        Me.uxcmbDelegacion.AutoCubrir = False
        Me.uxcmbDelegacion.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbDelegacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbDelegacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbDelegacion.Estilo = Recursos.LabelBase.EstiloControl.Estandar
        Me.uxcmbDelegacion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Estandar
        Me.uxcmbDelegacion.FormularioLink = Nothing
        Me.uxcmbDelegacion.Label.AutoSize = True
        Me.uxcmbDelegacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbDelegacion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbDelegacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbDelegacion.Label.Name = "uxlblEtiqueta"
        Me.uxcmbDelegacion.Label.Size = New System.Drawing.Size(61, 13)
        Me.uxcmbDelegacion.Label.TabIndex = 0
        Me.uxcmbDelegacion.Label.Text = "Delegación"
        Me.uxcmbDelegacion.Location = New System.Drawing.Point(10, 80)
        Me.uxcmbDelegacion.MargenPanelControles = -49
        Me.uxcmbDelegacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbDelegacion.MiembroMostrar = "Nombre"
        Me.uxcmbDelegacion.MiembroValor = "IdDelegacion"
        Me.uxcmbDelegacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbDelegacion.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.IndexValue
        Me.uxcmbDelegacion.Name = "uxcmbDelegacion"
        Me.uxcmbDelegacion.NombreCampo = "IdDelegacion"
        Me.uxcmbDelegacion.NombreParametro = "@IdDelegacion"
        Me.uxcmbDelegacion.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@Activo", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "1"))
        Me.uxcmbDelegacion.ProcSelect = "up_fe_Delegaciones_Select"
        Me.uxcmbDelegacion.Size = New System.Drawing.Size(750, 24)
        Me.uxcmbDelegacion.TabIndex = 3
        '
        'uxpnlProvincias
        '
        Me.uxpnlProvincias.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlProvincias.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlProvincias.Button = Nothing
        Me.uxpnlProvincias.CampoIdAsignados = "IdConsultorProvincia"
        Me.uxpnlProvincias.CargarDatosAlIniciarAsignados = True
        Me.uxpnlProvincias.CargarDatosAlIniciarDisponibles = True
        Me.uxpnlProvincias.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlProvincias.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlProvincias.ColumnaIntegridadReferencial = Nothing
        Me.uxpnlProvincias.ColumnasGridAsignados.Add(Me.uxColumnIdConsultorProvinciaAsignada)
        Me.uxpnlProvincias.ColumnasGridAsignados.Add(Me.uxColumnIdConsultorAsignada)
        Me.uxpnlProvincias.ColumnasGridAsignados.Add(Me.uxColumnIdProvinciaAsignada)
        Me.uxpnlProvincias.ColumnasGridAsignados.Add(Me.uxColumnNombreProvinciaAsignada)
        Me.uxpnlProvincias.ColumnasGridDisponibles.Add(Me.uxColumnIdProvinciaDisponible)
        Me.uxpnlProvincias.ColumnasGridDisponibles.Add(Me.uxColumnNombreProvinciaDisponible)
        Me.uxpnlProvincias.DataTableAsignados = Nothing
        Me.uxpnlProvincias.DataTableDisponibles = Nothing
        Me.uxpnlProvincias.GridAsignadosAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlProvincias.GridAsignadosColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlProvincias.GridAsignadosMinimunWidth = 0
        Me.uxpnlProvincias.GridDisponiblesAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlProvincias.GridDisponiblesColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlProvincias.GridDisponiblesMinimunWidth = 0
        Me.uxpnlProvincias.LabelAsignados = "Provincias asignadas"
        Me.uxpnlProvincias.LabelDisponibles = "Provincias disponibles"
        Me.uxpnlProvincias.Location = New System.Drawing.Point(427, 317)
        Me.uxpnlProvincias.MinimumSize = New System.Drawing.Size(246, 250)
        Me.uxpnlProvincias.Name = "uxpnlProvincias"
        Me.uxpnlProvincias.ParametroIdAsignados = "@IdConsultorProvincia"
        ParametroGuardar1.NombreColumna = "IdConsultor"
        ParametroGuardar1.NombreParametro = "@IdConsultor"
        ParametroGuardar1.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar1.ValorPorDefecto = Nothing
        ParametroGuardar2.NombreColumna = "IdProvincia"
        ParametroGuardar2.NombreParametro = "@IdProvincia"
        ParametroGuardar2.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar2.ValorPorDefecto = Nothing
        Me.uxpnlProvincias.ParametrosGuardar.Add(ParametroGuardar1)
        Me.uxpnlProvincias.ParametrosGuardar.Add(ParametroGuardar2)
        Me.uxpnlProvincias.ProcDeleteAsignados = "up_fe_Consultores_Provincias_Delete"
        Me.uxpnlProvincias.ProcInsertAsignados = "up_fe_Consultores_Provincias_Insert"
        Me.uxpnlProvincias.ProcSelectAsignados = "up_fe_Consultores_Provincias_Select_Asignadas"
        Me.uxpnlProvincias.ProcSelectDisponibles = "up_fe_Consultores_Provincias_Select_Disponibles"
        Me.uxpnlProvincias.Size = New System.Drawing.Size(337, 315)
        Me.uxpnlProvincias.TabIndex = 15
        '
        'uxColumnIdConsultorProvinciaAsignada
        '
        Me.uxColumnIdConsultorProvinciaAsignada.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnIdConsultorProvinciaAsignada.DataPropertyName = "IdConsultorProvincia"
        Me.uxColumnIdConsultorProvinciaAsignada.HeaderText = "IdConsultorProvincia"
        Me.uxColumnIdConsultorProvinciaAsignada.Name = "uxColumnIdConsultorProvinciaAsignada"
        Me.uxColumnIdConsultorProvinciaAsignada.Visible = False
        '
        'uxColumnIdConsultorAsignada
        '
        Me.uxColumnIdConsultorAsignada.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnIdConsultorAsignada.DataPropertyName = "IdConsultor"
        Me.uxColumnIdConsultorAsignada.HeaderText = "IdConsultor"
        Me.uxColumnIdConsultorAsignada.Name = "uxColumnIdConsultorAsignada"
        Me.uxColumnIdConsultorAsignada.Visible = False
        '
        'uxColumnIdProvinciaAsignada
        '
        Me.uxColumnIdProvinciaAsignada.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnIdProvinciaAsignada.DataPropertyName = "IdProvincia"
        Me.uxColumnIdProvinciaAsignada.HeaderText = "IdProvincia"
        Me.uxColumnIdProvinciaAsignada.Name = "uxColumnIdProvinciaAsignada"
        Me.uxColumnIdProvinciaAsignada.Visible = False
        '
        'uxColumnNombreProvinciaAsignada
        '
        Me.uxColumnNombreProvinciaAsignada.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.uxColumnNombreProvinciaAsignada.DataPropertyName = "NombreProvincia"
        Me.uxColumnNombreProvinciaAsignada.HeaderText = "NombreProvincia"
        Me.uxColumnNombreProvinciaAsignada.Name = "uxColumnNombreProvinciaAsignada"
        '
        'uxColumnIdProvinciaDisponible
        '
        Me.uxColumnIdProvinciaDisponible.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnIdProvinciaDisponible.DataPropertyName = "IdProvincia"
        Me.uxColumnIdProvinciaDisponible.HeaderText = "IdProvincia"
        Me.uxColumnIdProvinciaDisponible.Name = "uxColumnIdProvinciaDisponible"
        Me.uxColumnIdProvinciaDisponible.Visible = False
        '
        'uxColumnNombreProvinciaDisponible
        '
        Me.uxColumnNombreProvinciaDisponible.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.uxColumnNombreProvinciaDisponible.DataPropertyName = "NombreProvincia"
        Me.uxColumnNombreProvinciaDisponible.HeaderText = "NombreProvincia"
        Me.uxColumnNombreProvinciaDisponible.Name = "uxColumnNombreProvinciaDisponible"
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
        'uxErrorProviderSugerencias
        '
        Me.uxErrorProviderSugerencias.BlinkRate = 200
        Me.uxErrorProviderSugerencias.ContainerControl = Me
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.uxtabPageDatosDelConsultor)
        Me.TabControl1.Controls.Add(Me.uxTabPageAsignarCatalogo)
        Me.TabControl1.Location = New System.Drawing.Point(6, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(786, 664)
        Me.TabControl1.TabIndex = 0
        '
        'uxtabPageDatosDelConsultor
        '
        Me.uxtabPageDatosDelConsultor.Controls.Add(Me.uxfndConsultorPadre)
        Me.uxtabPageDatosDelConsultor.Controls.Add(Me.uxtxtNombre)
        Me.uxtabPageDatosDelConsultor.Controls.Add(Me.uxchkConsultorTipoColaborador)
        Me.uxtabPageDatosDelConsultor.Controls.Add(Me.uxcmbVerDocumentacionGeneral)
        Me.uxtabPageDatosDelConsultor.Controls.Add(Me.uxcmbVerCatalogoGeneral)
        Me.uxtabPageDatosDelConsultor.Controls.Add(Me.uxpnlDocumentoIdentificacion)
        Me.uxtabPageDatosDelConsultor.Controls.Add(Me.uxfndIdCnae)
        Me.uxtabPageDatosDelConsultor.Controls.Add(Me.uxcmbDelegacion)
        Me.uxtabPageDatosDelConsultor.Controls.Add(Me.uxfndIdConvenio)
        Me.uxtabPageDatosDelConsultor.Controls.Add(Me.uxcmbActivo)
        Me.uxtabPageDatosDelConsultor.Controls.Add(Me.uxtxtEmail)
        Me.uxtabPageDatosDelConsultor.Controls.Add(Me.uxtxtPersonaContacto)
        Me.uxtabPageDatosDelConsultor.Controls.Add(Me.uxpnlDireccion)
        Me.uxtabPageDatosDelConsultor.Controls.Add(Me.uxtxtFax)
        Me.uxtabPageDatosDelConsultor.Controls.Add(Me.uxtxtTelefono)
        Me.uxtabPageDatosDelConsultor.Controls.Add(Me.uxtxtObservaciones)
        Me.uxtabPageDatosDelConsultor.Controls.Add(Me.uxpnlProvincias)
        Me.uxtabPageDatosDelConsultor.Location = New System.Drawing.Point(4, 22)
        Me.uxtabPageDatosDelConsultor.Name = "uxtabPageDatosDelConsultor"
        Me.uxtabPageDatosDelConsultor.Padding = New System.Windows.Forms.Padding(3)
        Me.uxtabPageDatosDelConsultor.Size = New System.Drawing.Size(778, 638)
        Me.uxtabPageDatosDelConsultor.TabIndex = 0
        Me.uxtabPageDatosDelConsultor.Text = "Datos del consultor"
        Me.uxtabPageDatosDelConsultor.UseVisualStyleBackColor = True
        '
        'uxfndConsultorPadre
        '
        Me.uxfndConsultorPadre.AnchoListBox = 0
        Me.uxfndConsultorPadre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndConsultorPadre.AutoCargarDatos = True
        Me.uxfndConsultorPadre.BackColor = System.Drawing.Color.Transparent
        Me.uxfndConsultorPadre.Buscador = True
        Me.uxfndConsultorPadre.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.PrimeraCarga
        Me.uxfndConsultorPadre.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndConsultorPadre.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndConsultorPadre.ControlEnlazado = Nothing
        Me.uxfndConsultorPadre.DataTable = Nothing
        Me.uxfndConsultorPadre.Estilo = Recursos.LabelBase.EstiloControl.Estandar
        Me.uxfndConsultorPadre.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Estandar
        Me.uxfndConsultorPadre.Habilitado = True
        Me.uxfndConsultorPadre.IgnorarAcentos = False
        Me.uxfndConsultorPadre.Label.AutoSize = True
        Me.uxfndConsultorPadre.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndConsultorPadre.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxfndConsultorPadre.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndConsultorPadre.Label.Name = "uxlblFiltro"
        Me.uxfndConsultorPadre.Label.Size = New System.Drawing.Size(81, 13)
        Me.uxfndConsultorPadre.Label.TabIndex = 0
        Me.uxfndConsultorPadre.Label.Text = "Consultor padre"
        Me.uxfndConsultorPadre.Location = New System.Drawing.Point(202, 8)
        Me.uxfndConsultorPadre.MargenPanelControles = -30
        Me.uxfndConsultorPadre.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndConsultorPadre.MiembroFiltrar = Nothing
        Me.uxfndConsultorPadre.MiembroMostrar = "Nombre"
        Me.uxfndConsultorPadre.MiembroValor = "IdConsultor"
        Me.uxfndConsultorPadre.MiembroValorSecundario = Nothing
        Me.uxfndConsultorPadre.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndConsultorPadre.Name = "uxfndConsultorPadre"
        Me.uxfndConsultorPadre.NombreCampo = "IdConsultorPadre"
        Me.uxfndConsultorPadre.NombreCampoMostrar = "ConsultorPadre"
        Me.uxfndConsultorPadre.NombreParametro = "@IdConsultorPadre"
        Me.uxfndConsultorPadre.NombreParametroFiltrado = "@Nombre"
        Me.uxfndConsultorPadre.ProcSelect = "up_fe_Consultores_Select"
        Me.uxfndConsultorPadre.Size = New System.Drawing.Size(558, 24)
        Me.uxfndConsultorPadre.TabIndex = 16
        Me.uxfndConsultorPadre.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndConsultorPadre.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Texto
        '
        'uxchkConsultorTipoColaborador
        '
        Me.uxchkConsultorTipoColaborador.AutoSize = True
        Me.uxchkConsultorTipoColaborador.Location = New System.Drawing.Point(13, 9)
        Me.uxchkConsultorTipoColaborador.Name = "uxchkConsultorTipoColaborador"
        Me.uxchkConsultorTipoColaborador.Size = New System.Drawing.Size(168, 17)
        Me.uxchkConsultorTipoColaborador.TabIndex = 0
        Me.uxchkConsultorTipoColaborador.Text = "Consultor de tipo colaborador"
        Me.uxchkConsultorTipoColaborador.UseVisualStyleBackColor = True
        '
        'uxTabPageAsignarCatalogo
        '
        Me.uxTabPageAsignarCatalogo.Controls.Add(Me.uxpnlCatalogos)
        Me.uxTabPageAsignarCatalogo.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageAsignarCatalogo.Name = "uxTabPageAsignarCatalogo"
        Me.uxTabPageAsignarCatalogo.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageAsignarCatalogo.Size = New System.Drawing.Size(778, 638)
        Me.uxTabPageAsignarCatalogo.TabIndex = 1
        Me.uxTabPageAsignarCatalogo.Text = "Asignar catálogos de Pack Pro"
        Me.uxTabPageAsignarCatalogo.UseVisualStyleBackColor = True
        '
        'uxpnlCatalogos
        '
        Me.uxpnlCatalogos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpnlCatalogos.BackColor = System.Drawing.Color.Transparent
        Me.uxpnlCatalogos.BotonesAsignacion = Recursos.PanelAsignacion.VisibilidadBotones.Ambos
        Me.uxpnlCatalogos.Button = Nothing
        Me.uxpnlCatalogos.CampoIdAsignados = "IdCatalogoConsultor"
        Me.uxpnlCatalogos.ColorFondoAsignados = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlCatalogos.ColorFondoDisponibles = System.Drawing.SystemColors.AppWorkspace
        Me.uxpnlCatalogos.ColumnaIntegridadReferencial = "IdCatalogo"
        Me.uxpnlCatalogos.ColumnasGridAsignados.Add(Me.uxColumnIdCatalogoConsultor)
        Me.uxpnlCatalogos.ColumnasGridAsignados.Add(Me.uxColumnIdCatalogo)
        Me.uxpnlCatalogos.ColumnasGridAsignados.Add(Me.uxColumnCatalogo)
        Me.uxpnlCatalogos.ColumnasGridDisponibles.Add(Me.uxColumnIdCatalogoDisponible)
        Me.uxpnlCatalogos.ColumnasGridDisponibles.Add(Me.uxColumnCatalogoDisponible)
        Me.uxpnlCatalogos.Cursor = System.Windows.Forms.Cursors.Default
        Me.uxpnlCatalogos.DataTableAsignados = Nothing
        Me.uxpnlCatalogos.DataTableDisponibles = Nothing
        Me.uxpnlCatalogos.GridAsignadosAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlCatalogos.GridAsignadosColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlCatalogos.GridAsignadosMinimunWidth = 0
        Me.uxpnlCatalogos.GridDisponiblesAutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.uxpnlCatalogos.GridDisponiblesColumnSortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxpnlCatalogos.GridDisponiblesMinimunWidth = 0
        Me.uxpnlCatalogos.LabelAsignados = "Catálogos asignados (Pack Pro)"
        Me.uxpnlCatalogos.LabelDisponibles = "Catálogos disponibles (Pack Pro)"
        Me.uxpnlCatalogos.Location = New System.Drawing.Point(16, 3)
        Me.uxpnlCatalogos.MinimumSize = New System.Drawing.Size(246, 290)
        Me.uxpnlCatalogos.Name = "uxpnlCatalogos"
        Me.uxpnlCatalogos.ParametroIdAsignados = "@IdCatalogoConsultor"
        ParametroGuardar3.NombreColumna = "IdCatalogo"
        ParametroGuardar3.NombreParametro = "@IdCatalogo"
        ParametroGuardar3.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar3.ValorPorDefecto = Nothing
        ParametroGuardar4.NombreColumna = "IdConsultor"
        ParametroGuardar4.NombreParametro = "@IdConsultor"
        ParametroGuardar4.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar4.ValorPorDefecto = Nothing
        ParametroGuardar5.NombreColumna = "IdIdentidad"
        ParametroGuardar5.NombreParametro = "@IdIdentidad"
        ParametroGuardar5.TipoDato = System.Data.SqlDbType.Int
        ParametroGuardar5.ValorPorDefecto = Nothing
        Me.uxpnlCatalogos.ParametrosGuardar.Add(ParametroGuardar3)
        Me.uxpnlCatalogos.ParametrosGuardar.Add(ParametroGuardar4)
        Me.uxpnlCatalogos.ParametrosGuardar.Add(ParametroGuardar5)
        Me.uxpnlCatalogos.ParametrosSelectDisponibles.Add(New System.Data.SqlClient.SqlParameter("@IdConsultor", System.Data.SqlDbType.Int, 0, "IdConsultor"))
        Me.uxpnlCatalogos.ProcDeleteAsignados = "up_fe_Catalogos_Consultores_Delete"
        Me.uxpnlCatalogos.ProcInsertAsignados = "up_fe_Catalogos_Consultores_Insert"
        Me.uxpnlCatalogos.ProcSelectAsignados = "up_fe_Catalogos_Consultores_Select"
        Me.uxpnlCatalogos.ProcSelectDisponibles = "up_fe_Catalogos_Select_Disponibles"
        Me.uxpnlCatalogos.Size = New System.Drawing.Size(746, 629)
        Me.uxpnlCatalogos.TabIndex = 0
        '
        'uxColumnIdCatalogoConsultor
        '
        Me.uxColumnIdCatalogoConsultor.DataPropertyName = "IdCatalogoConsultor"
        Me.uxColumnIdCatalogoConsultor.HeaderText = "IdCatalogoConsultor"
        Me.uxColumnIdCatalogoConsultor.Name = "uxColumnIdCatalogoConsultor"
        Me.uxColumnIdCatalogoConsultor.Visible = False
        '
        'uxColumnIdCatalogo
        '
        Me.uxColumnIdCatalogo.DataPropertyName = "IdCatalogo"
        Me.uxColumnIdCatalogo.HeaderText = "IdCatalogo"
        Me.uxColumnIdCatalogo.Name = "uxColumnIdCatalogo"
        Me.uxColumnIdCatalogo.Visible = False
        '
        'uxColumnCatalogo
        '
        Me.uxColumnCatalogo.DataPropertyName = "Catalogo"
        Me.uxColumnCatalogo.HeaderText = "Catálogo"
        Me.uxColumnCatalogo.Name = "uxColumnCatalogo"
        '
        'uxColumnIdCatalogoDisponible
        '
        Me.uxColumnIdCatalogoDisponible.DataPropertyName = "IdCatalogo"
        Me.uxColumnIdCatalogoDisponible.HeaderText = "IdCatalogo"
        Me.uxColumnIdCatalogoDisponible.Name = "uxColumnIdCatalogoDisponible"
        Me.uxColumnIdCatalogoDisponible.Visible = False
        '
        'uxColumnCatalogoDisponible
        '
        Me.uxColumnCatalogoDisponible.DataPropertyName = "Catalogo"
        Me.uxColumnCatalogoDisponible.HeaderText = "Catálogo"
        Me.uxColumnCatalogoDisponible.Name = "uxColumnCatalogoDisponible"
        '
        'ConsultoresModiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonGuardar = Me.uxbtnGuardar
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(792, 734)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InformacionInformes.CampoEmail = Nothing
        Me.InformacionInformes.CampoIdentificador = Nothing
        Me.InformacionInformes.FiltroComboSociedad = Nothing
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "ConsultoresModiForm"
        Me.NombreId = "@IdConsultor"
        Me.NombreIdRegistro = "IdConsultor"
        Me.ProcDelete = "up_fe_Consultores_Delete"
        Me.ProcInsert = "up_fe_Consultores_Insert"
        Me.ProcSelect = "up_fe_Consultores_Select"
        Me.ProcUpdate = "up_fe_Consultores_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Cliente16"
        Me.Text = "Añadir / modificar consultor"
        ToolTipRow1.Control = Me.uxbtnGuardar
        ToolTipRow1.Texto = "Guarda los cambios realizados."
        ToolTipRow2.Control = Me.uxbtnSalir
        ToolTipRow2.Texto = "Cierra el formulario actual."
        ToolTipRow3.Control = Me.uxcmbVerCatalogoGeneral
        ToolTipRow3.Texto = "Indica si el consultor ve el catálogo general de la red de agencias aparte del pr" & _
            "opio (en caso de que tenga uno)."
        ToolTipRow4.Control = Me.uxcmbVerDocumentacionGeneral
        ToolTipRow4.Texto = "Indica si el consultor ve los archivos generales de la red de agencias aparte de l" & _
            "os propios (en caso de tenerlos)."
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.ToolTipColeccion.Add(ToolTipRow2)
        Me.ToolTipColeccion.Add(ToolTipRow3)
        Me.ToolTipColeccion.Add(ToolTipRow4)
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxErrorProviderSugerencias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.uxtabPageDatosDelConsultor.ResumeLayout(False)
        Me.uxtabPageDatosDelConsultor.PerformLayout()
        Me.uxTabPageAsignarCatalogo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxcmbDelegacion As Recursos.LabelCombo
    Friend WithEvents uxtxtNombre As Recursos.LabelText
    Friend WithEvents uxcmbActivo As Recursos.LabelCombo
    Friend WithEvents uxpnlDocumentoIdentificacion As Recursos.PanelDocumento
    Friend WithEvents uxpnlDireccion As Recursos.PanelDireccion
    Friend WithEvents uxtxtEmail As Recursos.LabelText
    Friend WithEvents uxtxtPersonaContacto As Recursos.LabelText
    Friend WithEvents uxtxtFax As Recursos.LabelText
    Friend WithEvents uxtxtTelefono As Recursos.LabelText
    Friend WithEvents uxtxtObservaciones As Recursos.LabelText
    Friend WithEvents uxfndIdCnae As Recursos.LabelBuscar
    Friend WithEvents uxfndIdConvenio As Recursos.LabelBuscar
    Friend WithEvents uxErrorProviderSugerencias As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxpnlProvincias As Recursos.PanelAsignacion
    Friend WithEvents uxColumnIdConsultorProvinciaAsignada As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdConsultorAsignada As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdProvinciaAsignada As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnNombreProvinciaAsignada As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdProvinciaDisponible As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnNombreProvinciaDisponible As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxcmbVerCatalogoGeneral As Recursos.LabelCombo
    Friend WithEvents uxcmbVerDocumentacionGeneral As Recursos.LabelCombo
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents uxtabPageDatosDelConsultor As System.Windows.Forms.TabPage
    Friend WithEvents uxTabPageAsignarCatalogo As System.Windows.Forms.TabPage
    Friend WithEvents uxpnlCatalogos As Recursos.PanelAsignacion
    Friend WithEvents uxColumnIdCatalogoConsultor As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdCatalogo As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnCatalogo As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdCatalogoDisponible As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnCatalogoDisponible As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxchkConsultorTipoColaborador As Recursos.CheckBoxI
    Friend WithEvents uxfndConsultorPadre As Recursos.LabelBuscar
End Class
