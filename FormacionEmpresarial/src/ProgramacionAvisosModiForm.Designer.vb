<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgramacionAvisosModiForm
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
        Dim uxComboItem2 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim uxComboItem8 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim uxComboItem9 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim uxComboItem10 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim uxComboItem11 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim uxComboItem12 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim uxComboItem237 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim uxComboItem238 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim uxComboItem5 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim uxComboItem224 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim uxComboItem243 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim uxComboItem241 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim TToolTipRow9 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Dim TToolTipRow10 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow()
        Me.uxbtnGuardar = New System.Windows.Forms.Button()
        Me.uxbtnSalir = New System.Windows.Forms.Button()
        Me.uxgbx = New System.Windows.Forms.GroupBox()
        Me.uxcmbCasoEspecial = New Recursos.LabelCombo()
        Me.uxfndTipoAviso = New Recursos.LabelBuscar()
        Me.uxtxtConsultaAsuntoMail = New Recursos.LabelText()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelDias = New System.Windows.Forms.Label()
        Me.uxcmbTipoEjecucion = New Recursos.LabelCombo()
        Me.uxchkDomingo = New System.Windows.Forms.CheckBox()
        Me.uxchkSabado = New System.Windows.Forms.CheckBox()
        Me.uxchkViernes = New System.Windows.Forms.CheckBox()
        Me.uxchkJueves = New System.Windows.Forms.CheckBox()
        Me.uxchkMiercoles = New System.Windows.Forms.CheckBox()
        Me.uxchkMartes = New System.Windows.Forms.CheckBox()
        Me.uxchkLunes = New System.Windows.Forms.CheckBox()
        Me.uxtxtEventoEjecucion = New Recursos.LabelText()
        Me.uxtxtAsuntoMail = New Recursos.LabelText()
        Me.uxtxtConsultaListaCorreosTelefonos = New Recursos.LabelText()
        Me.uxtxtListaCorreosTelefonos = New Recursos.LabelText()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.uxtxtConclusionTextoMail = New Recursos.LabelText()
        Me.uxtxtConsultaTextoMail = New Recursos.LabelText()
        Me.uxtxtTextoMail = New Recursos.LabelText()
        Me.uxtxtIntroduccionTextoMail = New Recursos.LabelText()
        Me.uxchkVisible = New System.Windows.Forms.CheckBox()
        Me.uxtxtDescripcionCorta = New Recursos.LabelText()
        Me.uxcmbActivo = New Recursos.LabelCombo()
        Me.uxcmbModoEnvio = New Recursos.LabelCombo()
        Me.uxtxtDescripcionLarga = New Recursos.LabelText()
        Me.uxtxtObservacionesListaDestinatarios = New Recursos.LabelText()
        Me.uxcmbTipoTabla = New Recursos.LabelCombo()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.Process1 = New System.Diagnostics.Process()
        Me.uxgbx.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(885, 685)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(951, 685)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxgbx
        '
        Me.uxgbx.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbx.Controls.Add(Me.uxcmbCasoEspecial)
        Me.uxgbx.Controls.Add(Me.uxfndTipoAviso)
        Me.uxgbx.Controls.Add(Me.uxtxtConsultaAsuntoMail)
        Me.uxgbx.Controls.Add(Me.GroupBox2)
        Me.uxgbx.Controls.Add(Me.uxtxtAsuntoMail)
        Me.uxgbx.Controls.Add(Me.uxtxtConsultaListaCorreosTelefonos)
        Me.uxgbx.Controls.Add(Me.uxtxtListaCorreosTelefonos)
        Me.uxgbx.Controls.Add(Me.GroupBox1)
        Me.uxgbx.Controls.Add(Me.uxchkVisible)
        Me.uxgbx.Controls.Add(Me.uxtxtDescripcionCorta)
        Me.uxgbx.Controls.Add(Me.uxcmbActivo)
        Me.uxgbx.Controls.Add(Me.uxcmbModoEnvio)
        Me.uxgbx.Controls.Add(Me.uxtxtDescripcionLarga)
        Me.uxgbx.Controls.Add(Me.uxtxtObservacionesListaDestinatarios)
        Me.uxgbx.Controls.Add(Me.uxcmbTipoTabla)
        Me.uxgbx.Location = New System.Drawing.Point(6, 6)
        Me.uxgbx.Name = "uxgbx"
        Me.uxgbx.Size = New System.Drawing.Size(1005, 675)
        Me.uxgbx.TabIndex = 0
        Me.uxgbx.TabStop = False
        Me.uxgbx.Text = "Datos del aviso"
        '
        'uxcmbCasoEspecial
        '
        Me.uxcmbCasoEspecial.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbCasoEspecial.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbCasoEspecial.ColorFoco = System.Drawing.Color.LightCyan
        uxComboItem2.Nombre = "Normal"
        uxComboItem2.Valor = 0
        uxComboItem5.Nombre = "Especial 1"
        uxComboItem5.Valor = 1
        uxComboItem224.Nombre = "Especial 2"
        uxComboItem224.Valor = 2
        uxComboItem243.Nombre = "Especial 3"
        uxComboItem243.Valor = 3
        Me.uxcmbCasoEspecial.CustomTable.Add(uxComboItem2)
        Me.uxcmbCasoEspecial.CustomTable.Add(uxComboItem5)
        Me.uxcmbCasoEspecial.CustomTable.Add(uxComboItem224)
        Me.uxcmbCasoEspecial.CustomTable.Add(uxComboItem243)
        Me.uxcmbCasoEspecial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbCasoEspecial.Estilo = Recursos.LabelBase.EstiloControl.Fijo
        Me.uxcmbCasoEspecial.Label.AutoSize = True
        Me.uxcmbCasoEspecial.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbCasoEspecial.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbCasoEspecial.Label.Name = "uxlblEtiqueta"
        Me.uxcmbCasoEspecial.Label.Size = New System.Drawing.Size(72, 13)
        Me.uxcmbCasoEspecial.Label.TabIndex = 0
        Me.uxcmbCasoEspecial.Label.Text = "Caso especial"
        Me.uxcmbCasoEspecial.Location = New System.Drawing.Point(671, 55)
        Me.uxcmbCasoEspecial.MargenPanelControles = 0
        Me.uxcmbCasoEspecial.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbCasoEspecial.MiembroMostrar = Nothing
        Me.uxcmbCasoEspecial.MiembroValor = Nothing
        Me.uxcmbCasoEspecial.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbCasoEspecial.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Patron
        Me.uxcmbCasoEspecial.Name = "uxcmbCasoEspecial"
        Me.uxcmbCasoEspecial.NombreCampo = "CasoEspecial"
        Me.uxcmbCasoEspecial.NombreParametro = "@CasoEspecial"
        Me.uxcmbCasoEspecial.ProcSelect = Nothing
        Me.uxcmbCasoEspecial.Size = New System.Drawing.Size(152, 41)
        Me.uxcmbCasoEspecial.TabIndex = 4
        Me.uxcmbCasoEspecial.UsarCustomTable = True
        '
        'uxfndTipoAviso
        '
        Me.uxfndTipoAviso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfndTipoAviso.AutoCargarDatos = True
        Me.uxfndTipoAviso.BackColor = System.Drawing.Color.Transparent
        Me.uxfndTipoAviso.Buscador = True
        Me.uxfndTipoAviso.CargadoDatos = Recursos.LabelBuscar.TipoCargadoDatos.Automático
        Me.uxfndTipoAviso.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfndTipoAviso.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfndTipoAviso.ControlEnlazado = Nothing
        Me.uxfndTipoAviso.DataTable = Nothing
        Me.uxfndTipoAviso.Estilo = Recursos.LabelBase.EstiloControl.Fijo
        Me.uxfndTipoAviso.Label.AutoSize = True
        Me.uxfndTipoAviso.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxfndTipoAviso.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxfndTipoAviso.Label.Name = "uxlblEtiqueta"
        Me.uxfndTipoAviso.Label.Size = New System.Drawing.Size(70, 13)
        Me.uxfndTipoAviso.Label.TabIndex = 0
        Me.uxfndTipoAviso.Label.Text = "Tipo de aviso"
        Me.uxfndTipoAviso.Location = New System.Drawing.Point(9, 15)
        Me.uxfndTipoAviso.MargenPanelControles = 0
        Me.uxfndTipoAviso.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfndTipoAviso.MiembroMostrar = "Nombre"
        Me.uxfndTipoAviso.MiembroValor = "IdTipoAvisoPorMail"
        Me.uxfndTipoAviso.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfndTipoAviso.Name = "uxfndTipoAviso"
        Me.uxfndTipoAviso.NombreCampo = "IdTipoAvisoPorMail"
        Me.uxfndTipoAviso.NombreCampoMostrar = "Tipo"
        Me.uxfndTipoAviso.NombreParametro = "@IdTipoAvisoPorMail"
        Me.uxfndTipoAviso.NombreParametroFiltrado = "Nombre"
        Me.uxfndTipoAviso.ProcSelect = "up_fe_AvisosPorMailTipos_Select"
        Me.uxfndTipoAviso.Size = New System.Drawing.Size(635, 46)
        Me.uxfndTipoAviso.TabIndex = 0
        Me.uxfndTipoAviso.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfndTipoAviso.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxtxtConsultaAsuntoMail
        '
        Me.uxtxtConsultaAsuntoMail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtConsultaAsuntoMail.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtConsultaAsuntoMail.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtConsultaAsuntoMail.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtConsultaAsuntoMail.Estilo = Recursos.LabelBase.EstiloControl.Fijo
        Me.uxtxtConsultaAsuntoMail.Formato = Nothing
        Me.uxtxtConsultaAsuntoMail.Label.AutoSize = True
        Me.uxtxtConsultaAsuntoMail.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtConsultaAsuntoMail.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtConsultaAsuntoMail.Label.Name = "uxlblEtiqueta"
        Me.uxtxtConsultaAsuntoMail.Label.Size = New System.Drawing.Size(108, 13)
        Me.uxtxtConsultaAsuntoMail.Label.TabIndex = 0
        Me.uxtxtConsultaAsuntoMail.Label.Text = "Asunto del aviso SQL"
        Me.uxtxtConsultaAsuntoMail.Location = New System.Drawing.Point(515, 133)
        Me.uxtxtConsultaAsuntoMail.MargenPanelControles = 0
        Me.uxtxtConsultaAsuntoMail.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtConsultaAsuntoMail.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtConsultaAsuntoMail.Multiline = False
        Me.uxtxtConsultaAsuntoMail.Name = "uxtxtConsultaAsuntoMail"
        Me.uxtxtConsultaAsuntoMail.NombreCampo = "ConsultaAsuntoMail"
        Me.uxtxtConsultaAsuntoMail.NombreParametro = "@ConsultaAsuntoMail"
        Me.uxtxtConsultaAsuntoMail.Size = New System.Drawing.Size(468, 44)
        Me.uxtxtConsultaAsuntoMail.TabIndex = 9
        Me.uxtxtConsultaAsuntoMail.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtConsultaAsuntoMail.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.LabelDias)
        Me.GroupBox2.Controls.Add(Me.uxcmbTipoEjecucion)
        Me.GroupBox2.Controls.Add(Me.uxchkDomingo)
        Me.GroupBox2.Controls.Add(Me.uxchkSabado)
        Me.GroupBox2.Controls.Add(Me.uxchkViernes)
        Me.GroupBox2.Controls.Add(Me.uxchkJueves)
        Me.GroupBox2.Controls.Add(Me.uxchkMiercoles)
        Me.GroupBox2.Controls.Add(Me.uxchkMartes)
        Me.GroupBox2.Controls.Add(Me.uxchkLunes)
        Me.GroupBox2.Controls.Add(Me.uxtxtEventoEjecucion)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 611)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(996, 58)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        '
        'LabelDias
        '
        Me.LabelDias.AutoSize = True
        Me.LabelDias.Location = New System.Drawing.Point(6, 26)
        Me.LabelDias.Name = "LabelDias"
        Me.LabelDias.Size = New System.Drawing.Size(27, 13)
        Me.LabelDias.TabIndex = 1
        Me.LabelDias.Text = "Días"
        '
        'uxcmbTipoEjecucion
        '
        Me.uxcmbTipoEjecucion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxcmbTipoEjecucion.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipoEjecucion.ColorFoco = System.Drawing.Color.LightCyan
        uxComboItem8.Nombre = "Periódicamente"
        uxComboItem8.Valor = 1
        uxComboItem9.Nombre = "Por evento"
        uxComboItem9.Valor = 2
        Me.uxcmbTipoEjecucion.CustomTable.Add(uxComboItem8)
        Me.uxcmbTipoEjecucion.CustomTable.Add(uxComboItem9)
        Me.uxcmbTipoEjecucion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbTipoEjecucion.Estilo = Recursos.LabelBase.EstiloControl.Variable
        Me.uxcmbTipoEjecucion.Label.AutoSize = True
        Me.uxcmbTipoEjecucion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipoEjecucion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbTipoEjecucion.Label.Name = "uxlblEtiqueta"
        Me.uxcmbTipoEjecucion.Label.Size = New System.Drawing.Size(58, 13)
        Me.uxcmbTipoEjecucion.Label.TabIndex = 0
        Me.uxcmbTipoEjecucion.Label.Text = "Se ejecuta"
        Me.uxcmbTipoEjecucion.Location = New System.Drawing.Point(3, -1)
        Me.uxcmbTipoEjecucion.MargenPanelControles = -50
        Me.uxcmbTipoEjecucion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbTipoEjecucion.MiembroMostrar = Nothing
        Me.uxcmbTipoEjecucion.MiembroValor = Nothing
        Me.uxcmbTipoEjecucion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbTipoEjecucion.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Patron
        Me.uxcmbTipoEjecucion.Name = "uxcmbTipoEjecucion"
        Me.uxcmbTipoEjecucion.NombreCampo = "TipoEjecucion"
        Me.uxcmbTipoEjecucion.NombreParametro = "@TipoEjecucion"
        Me.uxcmbTipoEjecucion.ProcSelect = Nothing
        Me.uxcmbTipoEjecucion.Size = New System.Drawing.Size(250, 24)
        Me.uxcmbTipoEjecucion.TabIndex = 0
        Me.uxcmbTipoEjecucion.UsarCustomTable = True
        '
        'uxchkDomingo
        '
        Me.uxchkDomingo.Appearance = System.Windows.Forms.Appearance.Button
        Me.uxchkDomingo.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uxchkDomingo.Location = New System.Drawing.Point(632, 23)
        Me.uxchkDomingo.Name = "uxchkDomingo"
        Me.uxchkDomingo.Size = New System.Drawing.Size(89, 23)
        Me.uxchkDomingo.TabIndex = 8
        Me.uxchkDomingo.Text = "Domingo"
        Me.uxchkDomingo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.uxchkDomingo.UseVisualStyleBackColor = True
        '
        'uxchkSabado
        '
        Me.uxchkSabado.Appearance = System.Windows.Forms.Appearance.Button
        Me.uxchkSabado.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uxchkSabado.Location = New System.Drawing.Point(537, 23)
        Me.uxchkSabado.Name = "uxchkSabado"
        Me.uxchkSabado.Size = New System.Drawing.Size(89, 23)
        Me.uxchkSabado.TabIndex = 7
        Me.uxchkSabado.Text = "Sábado"
        Me.uxchkSabado.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.uxchkSabado.UseVisualStyleBackColor = True
        '
        'uxchkViernes
        '
        Me.uxchkViernes.Appearance = System.Windows.Forms.Appearance.Button
        Me.uxchkViernes.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uxchkViernes.Location = New System.Drawing.Point(443, 23)
        Me.uxchkViernes.Name = "uxchkViernes"
        Me.uxchkViernes.Size = New System.Drawing.Size(89, 23)
        Me.uxchkViernes.TabIndex = 6
        Me.uxchkViernes.Text = "Viernes"
        Me.uxchkViernes.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.uxchkViernes.UseVisualStyleBackColor = True
        '
        'uxchkJueves
        '
        Me.uxchkJueves.Appearance = System.Windows.Forms.Appearance.Button
        Me.uxchkJueves.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uxchkJueves.Location = New System.Drawing.Point(348, 23)
        Me.uxchkJueves.Name = "uxchkJueves"
        Me.uxchkJueves.Size = New System.Drawing.Size(89, 23)
        Me.uxchkJueves.TabIndex = 5
        Me.uxchkJueves.Text = "Jueves"
        Me.uxchkJueves.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.uxchkJueves.UseVisualStyleBackColor = True
        '
        'uxchkMiercoles
        '
        Me.uxchkMiercoles.Appearance = System.Windows.Forms.Appearance.Button
        Me.uxchkMiercoles.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uxchkMiercoles.Location = New System.Drawing.Point(253, 23)
        Me.uxchkMiercoles.Name = "uxchkMiercoles"
        Me.uxchkMiercoles.Size = New System.Drawing.Size(89, 23)
        Me.uxchkMiercoles.TabIndex = 4
        Me.uxchkMiercoles.Text = "Miércoles"
        Me.uxchkMiercoles.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.uxchkMiercoles.UseVisualStyleBackColor = True
        '
        'uxchkMartes
        '
        Me.uxchkMartes.Appearance = System.Windows.Forms.Appearance.Button
        Me.uxchkMartes.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uxchkMartes.Location = New System.Drawing.Point(158, 23)
        Me.uxchkMartes.Name = "uxchkMartes"
        Me.uxchkMartes.Size = New System.Drawing.Size(89, 23)
        Me.uxchkMartes.TabIndex = 3
        Me.uxchkMartes.Text = "Martes"
        Me.uxchkMartes.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.uxchkMartes.UseVisualStyleBackColor = True
        '
        'uxchkLunes
        '
        Me.uxchkLunes.Appearance = System.Windows.Forms.Appearance.Button
        Me.uxchkLunes.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uxchkLunes.Location = New System.Drawing.Point(63, 23)
        Me.uxchkLunes.Name = "uxchkLunes"
        Me.uxchkLunes.Size = New System.Drawing.Size(89, 23)
        Me.uxchkLunes.TabIndex = 2
        Me.uxchkLunes.Text = "Lunes"
        Me.uxchkLunes.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.uxchkLunes.UseVisualStyleBackColor = True
        '
        'uxtxtEventoEjecucion
        '
        Me.uxtxtEventoEjecucion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtEventoEjecucion.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEventoEjecucion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtEventoEjecucion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtEventoEjecucion.Estilo = Recursos.LabelBase.EstiloControl.Variable
        Me.uxtxtEventoEjecucion.Formato = Nothing
        Me.uxtxtEventoEjecucion.Label.AutoSize = True
        Me.uxtxtEventoEjecucion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEventoEjecucion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtEventoEjecucion.Label.Name = "uxlblEtiqueta"
        Me.uxtxtEventoEjecucion.Label.Size = New System.Drawing.Size(41, 13)
        Me.uxtxtEventoEjecucion.Label.TabIndex = 0
        Me.uxtxtEventoEjecucion.Label.Text = "Evento"
        Me.uxtxtEventoEjecucion.Location = New System.Drawing.Point(3, 23)
        Me.uxtxtEventoEjecucion.MargenPanelControles = -50
        Me.uxtxtEventoEjecucion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtEventoEjecucion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtEventoEjecucion.Multiline = False
        Me.uxtxtEventoEjecucion.Name = "uxtxtEventoEjecucion"
        Me.uxtxtEventoEjecucion.NombreCampo = "EventoEjecucion"
        Me.uxtxtEventoEjecucion.NombreParametro = "@EventoEjecucion"
        Me.uxtxtEventoEjecucion.Size = New System.Drawing.Size(976, 24)
        Me.uxtxtEventoEjecucion.TabIndex = 9
        Me.uxtxtEventoEjecucion.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtEventoEjecucion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxtxtAsuntoMail
        '
        Me.uxtxtAsuntoMail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtAsuntoMail.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtAsuntoMail.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtAsuntoMail.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtAsuntoMail.Estilo = Recursos.LabelBase.EstiloControl.Fijo
        Me.uxtxtAsuntoMail.Formato = Nothing
        Me.uxtxtAsuntoMail.Label.AutoSize = True
        Me.uxtxtAsuntoMail.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtAsuntoMail.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtAsuntoMail.Label.Name = "uxlblEtiqueta"
        Me.uxtxtAsuntoMail.Label.Size = New System.Drawing.Size(86, 13)
        Me.uxtxtAsuntoMail.Label.TabIndex = 0
        Me.uxtxtAsuntoMail.Label.Text = "Asunto del aviso"
        Me.uxtxtAsuntoMail.Location = New System.Drawing.Point(8, 133)
        Me.uxtxtAsuntoMail.MargenPanelControles = 0
        Me.uxtxtAsuntoMail.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtAsuntoMail.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtAsuntoMail.Multiline = False
        Me.uxtxtAsuntoMail.Name = "uxtxtAsuntoMail"
        Me.uxtxtAsuntoMail.NombreCampo = "AsuntoMail"
        Me.uxtxtAsuntoMail.NombreParametro = "@AsuntoMail"
        Me.uxtxtAsuntoMail.Size = New System.Drawing.Size(482, 44)
        Me.uxtxtAsuntoMail.TabIndex = 8
        Me.uxtxtAsuntoMail.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtAsuntoMail.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxtxtConsultaListaCorreosTelefonos
        '
        Me.uxtxtConsultaListaCorreosTelefonos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtConsultaListaCorreosTelefonos.AutoGuardar = False
        Me.uxtxtConsultaListaCorreosTelefonos.AutoScroll = True
        Me.uxtxtConsultaListaCorreosTelefonos.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtConsultaListaCorreosTelefonos.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtConsultaListaCorreosTelefonos.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtConsultaListaCorreosTelefonos.Estilo = Recursos.LabelBase.EstiloControl.Fijo
        Me.uxtxtConsultaListaCorreosTelefonos.Formato = Nothing
        Me.uxtxtConsultaListaCorreosTelefonos.Label.AutoSize = True
        Me.uxtxtConsultaListaCorreosTelefonos.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtConsultaListaCorreosTelefonos.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtConsultaListaCorreosTelefonos.Label.Name = "uxlblEtiqueta"
        Me.uxtxtConsultaListaCorreosTelefonos.Label.Size = New System.Drawing.Size(105, 13)
        Me.uxtxtConsultaListaCorreosTelefonos.Label.TabIndex = 0
        Me.uxtxtConsultaListaCorreosTelefonos.Label.Text = "Lista de correos SQL"
        Me.uxtxtConsultaListaCorreosTelefonos.Location = New System.Drawing.Point(518, 450)
        Me.uxtxtConsultaListaCorreosTelefonos.MargenPanelControles = 0
        Me.uxtxtConsultaListaCorreosTelefonos.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtConsultaListaCorreosTelefonos.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtConsultaListaCorreosTelefonos.Multiline = True
        Me.uxtxtConsultaListaCorreosTelefonos.Name = "uxtxtConsultaListaCorreosTelefonos"
        Me.uxtxtConsultaListaCorreosTelefonos.NombreCampo = "ConsultaListaCorreosTelefonos"
        Me.uxtxtConsultaListaCorreosTelefonos.NombreParametro = "@ConsultaListaCorreos"
        Me.uxtxtConsultaListaCorreosTelefonos.Size = New System.Drawing.Size(465, 118)
        Me.uxtxtConsultaListaCorreosTelefonos.TabIndex = 12
        Me.uxtxtConsultaListaCorreosTelefonos.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtConsultaListaCorreosTelefonos.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxtxtListaCorreosTelefonos
        '
        Me.uxtxtListaCorreosTelefonos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtListaCorreosTelefonos.AutoGuardar = False
        Me.uxtxtListaCorreosTelefonos.AutoScroll = True
        Me.uxtxtListaCorreosTelefonos.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtListaCorreosTelefonos.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtListaCorreosTelefonos.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtListaCorreosTelefonos.Estilo = Recursos.LabelBase.EstiloControl.Fijo
        Me.uxtxtListaCorreosTelefonos.Formato = Nothing
        Me.uxtxtListaCorreosTelefonos.Label.AutoSize = True
        Me.uxtxtListaCorreosTelefonos.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtListaCorreosTelefonos.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtListaCorreosTelefonos.Label.Name = "uxlblEtiqueta"
        Me.uxtxtListaCorreosTelefonos.Label.Size = New System.Drawing.Size(83, 13)
        Me.uxtxtListaCorreosTelefonos.Label.TabIndex = 0
        Me.uxtxtListaCorreosTelefonos.Label.Text = "Lista de correos"
        Me.uxtxtListaCorreosTelefonos.Location = New System.Drawing.Point(9, 449)
        Me.uxtxtListaCorreosTelefonos.MargenPanelControles = 0
        Me.uxtxtListaCorreosTelefonos.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtListaCorreosTelefonos.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtListaCorreosTelefonos.Multiline = True
        Me.uxtxtListaCorreosTelefonos.Name = "uxtxtListaCorreosTelefonos"
        Me.uxtxtListaCorreosTelefonos.NombreCampo = "ListaCorreosTelefonos"
        Me.uxtxtListaCorreosTelefonos.NombreParametro = "@ListaCorreos"
        Me.uxtxtListaCorreosTelefonos.Size = New System.Drawing.Size(483, 118)
        Me.uxtxtListaCorreosTelefonos.TabIndex = 11
        Me.uxtxtListaCorreosTelefonos.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtListaCorreosTelefonos.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.uxtxtConclusionTextoMail)
        Me.GroupBox1.Controls.Add(Me.uxtxtConsultaTextoMail)
        Me.GroupBox1.Controls.Add(Me.uxtxtTextoMail)
        Me.GroupBox1.Controls.Add(Me.uxtxtIntroduccionTextoMail)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 174)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(996, 273)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        '
        'uxtxtConclusionTextoMail
        '
        Me.uxtxtConclusionTextoMail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtConclusionTextoMail.AutoScroll = True
        Me.uxtxtConclusionTextoMail.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtConclusionTextoMail.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtConclusionTextoMail.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtConclusionTextoMail.Estilo = Recursos.LabelBase.EstiloControl.Fijo
        Me.uxtxtConclusionTextoMail.Formato = Nothing
        Me.uxtxtConclusionTextoMail.Label.AutoSize = True
        Me.uxtxtConclusionTextoMail.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtConclusionTextoMail.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtConclusionTextoMail.Label.Name = "uxlblEtiqueta"
        Me.uxtxtConclusionTextoMail.Label.Size = New System.Drawing.Size(149, 13)
        Me.uxtxtConclusionTextoMail.Label.TabIndex = 0
        Me.uxtxtConclusionTextoMail.Label.Text = "Conclusión del texto del aviso"
        Me.uxtxtConclusionTextoMail.Location = New System.Drawing.Point(3, 208)
        Me.uxtxtConclusionTextoMail.MargenPanelControles = 0
        Me.uxtxtConclusionTextoMail.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtConclusionTextoMail.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtConclusionTextoMail.Multiline = True
        Me.uxtxtConclusionTextoMail.Name = "uxtxtConclusionTextoMail"
        Me.uxtxtConclusionTextoMail.NombreCampo = "ConclusionTextoMail"
        Me.uxtxtConclusionTextoMail.NombreParametro = "@ConclusionTextoMail"
        Me.uxtxtConclusionTextoMail.Size = New System.Drawing.Size(976, 61)
        Me.uxtxtConclusionTextoMail.TabIndex = 3
        Me.uxtxtConclusionTextoMail.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtConclusionTextoMail.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxtxtConsultaTextoMail
        '
        Me.uxtxtConsultaTextoMail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtConsultaTextoMail.AutoScroll = True
        Me.uxtxtConsultaTextoMail.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtConsultaTextoMail.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtConsultaTextoMail.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtConsultaTextoMail.Estilo = Recursos.LabelBase.EstiloControl.Fijo
        Me.uxtxtConsultaTextoMail.Formato = Nothing
        Me.uxtxtConsultaTextoMail.Label.AutoSize = True
        Me.uxtxtConsultaTextoMail.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtConsultaTextoMail.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtConsultaTextoMail.Label.Name = "uxlblEtiqueta"
        Me.uxtxtConsultaTextoMail.Label.Size = New System.Drawing.Size(102, 13)
        Me.uxtxtConsultaTextoMail.Label.TabIndex = 0
        Me.uxtxtConsultaTextoMail.Label.Text = "Texto del aviso SQL"
        Me.uxtxtConsultaTextoMail.Location = New System.Drawing.Point(511, 72)
        Me.uxtxtConsultaTextoMail.MargenPanelControles = 0
        Me.uxtxtConsultaTextoMail.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtConsultaTextoMail.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtConsultaTextoMail.Multiline = True
        Me.uxtxtConsultaTextoMail.Name = "uxtxtConsultaTextoMail"
        Me.uxtxtConsultaTextoMail.NombreCampo = "ConsultaTextoMail"
        Me.uxtxtConsultaTextoMail.NombreParametro = "@ConsultaTextoMail"
        Me.uxtxtConsultaTextoMail.Size = New System.Drawing.Size(468, 136)
        Me.uxtxtConsultaTextoMail.TabIndex = 2
        Me.uxtxtConsultaTextoMail.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtConsultaTextoMail.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxtxtTextoMail
        '
        Me.uxtxtTextoMail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtTextoMail.AutoScroll = True
        Me.uxtxtTextoMail.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTextoMail.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtTextoMail.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtTextoMail.Estilo = Recursos.LabelBase.EstiloControl.Fijo
        Me.uxtxtTextoMail.Formato = Nothing
        Me.uxtxtTextoMail.Label.AutoSize = True
        Me.uxtxtTextoMail.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtTextoMail.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtTextoMail.Label.Name = "uxlblEtiqueta"
        Me.uxtxtTextoMail.Label.Size = New System.Drawing.Size(80, 13)
        Me.uxtxtTextoMail.Label.TabIndex = 0
        Me.uxtxtTextoMail.Label.Text = "Texto del aviso"
        Me.uxtxtTextoMail.Location = New System.Drawing.Point(2, 72)
        Me.uxtxtTextoMail.MargenPanelControles = 0
        Me.uxtxtTextoMail.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtTextoMail.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtTextoMail.Multiline = True
        Me.uxtxtTextoMail.Name = "uxtxtTextoMail"
        Me.uxtxtTextoMail.NombreCampo = "TextoMail"
        Me.uxtxtTextoMail.NombreParametro = "@TextoMail"
        Me.uxtxtTextoMail.Size = New System.Drawing.Size(484, 136)
        Me.uxtxtTextoMail.TabIndex = 1
        Me.uxtxtTextoMail.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtTextoMail.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxtxtIntroduccionTextoMail
        '
        Me.uxtxtIntroduccionTextoMail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtIntroduccionTextoMail.AutoScroll = True
        Me.uxtxtIntroduccionTextoMail.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtIntroduccionTextoMail.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtIntroduccionTextoMail.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtIntroduccionTextoMail.Estilo = Recursos.LabelBase.EstiloControl.Fijo
        Me.uxtxtIntroduccionTextoMail.Formato = Nothing
        Me.uxtxtIntroduccionTextoMail.Label.AutoSize = True
        Me.uxtxtIntroduccionTextoMail.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtIntroduccionTextoMail.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtIntroduccionTextoMail.Label.Name = "uxlblEtiqueta"
        Me.uxtxtIntroduccionTextoMail.Label.Size = New System.Drawing.Size(152, 13)
        Me.uxtxtIntroduccionTextoMail.Label.TabIndex = 0
        Me.uxtxtIntroduccionTextoMail.Label.Text = "Introducción al texto del aviso"
        Me.uxtxtIntroduccionTextoMail.Location = New System.Drawing.Point(2, 11)
        Me.uxtxtIntroduccionTextoMail.MargenPanelControles = 0
        Me.uxtxtIntroduccionTextoMail.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtIntroduccionTextoMail.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtIntroduccionTextoMail.Multiline = True
        Me.uxtxtIntroduccionTextoMail.Name = "uxtxtIntroduccionTextoMail"
        Me.uxtxtIntroduccionTextoMail.NombreCampo = "IntroduccionTextoMail"
        Me.uxtxtIntroduccionTextoMail.NombreParametro = "@IntroduccionTextoMail"
        Me.uxtxtIntroduccionTextoMail.Size = New System.Drawing.Size(977, 61)
        Me.uxtxtIntroduccionTextoMail.TabIndex = 0
        Me.uxtxtIntroduccionTextoMail.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtIntroduccionTextoMail.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxchkVisible
        '
        Me.uxchkVisible.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxchkVisible.AutoSize = True
        Me.uxchkVisible.Checked = True
        Me.uxchkVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.uxchkVisible.Location = New System.Drawing.Point(899, 113)
        Me.uxchkVisible.Name = "uxchkVisible"
        Me.uxchkVisible.Size = New System.Drawing.Size(84, 17)
        Me.uxchkVisible.TabIndex = 7
        Me.uxchkVisible.Text = "Aviso visible"
        Me.uxchkVisible.UseVisualStyleBackColor = True
        '
        'uxtxtDescripcionCorta
        '
        Me.uxtxtDescripcionCorta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtDescripcionCorta.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtDescripcionCorta.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtDescripcionCorta.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtDescripcionCorta.Estilo = Recursos.LabelBase.EstiloControl.Fijo
        Me.uxtxtDescripcionCorta.Formato = Nothing
        Me.uxtxtDescripcionCorta.Label.AutoSize = True
        Me.uxtxtDescripcionCorta.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtDescripcionCorta.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtDescripcionCorta.Label.Name = "uxlblEtiqueta"
        Me.uxtxtDescripcionCorta.Label.Size = New System.Drawing.Size(92, 13)
        Me.uxtxtDescripcionCorta.Label.TabIndex = 0
        Me.uxtxtDescripcionCorta.Label.Text = "Descripción breve"
        Me.uxtxtDescripcionCorta.Location = New System.Drawing.Point(8, 55)
        Me.uxtxtDescripcionCorta.MargenPanelControles = 0
        Me.uxtxtDescripcionCorta.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtDescripcionCorta.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtDescripcionCorta.Multiline = False
        Me.uxtxtDescripcionCorta.Name = "uxtxtDescripcionCorta"
        Me.uxtxtDescripcionCorta.NombreCampo = "DescripcionCorta"
        Me.uxtxtDescripcionCorta.NombreParametro = "@DescripcionCorta"
        Me.uxtxtDescripcionCorta.Size = New System.Drawing.Size(636, 44)
        Me.uxtxtDescripcionCorta.TabIndex = 3
        Me.uxtxtDescripcionCorta.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtDescripcionCorta.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxcmbActivo
        '
        Me.uxcmbActivo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbActivo.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbActivo.CargarConSiNo = True
        Me.uxcmbActivo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbActivo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbActivo.Estilo = Recursos.LabelBase.EstiloControl.Fijo
        Me.uxcmbActivo.Label.AutoSize = True
        Me.uxcmbActivo.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbActivo.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbActivo.Label.Name = "uxlblEtiqueta"
        Me.uxcmbActivo.Label.Size = New System.Drawing.Size(65, 13)
        Me.uxcmbActivo.Label.TabIndex = 0
        Me.uxcmbActivo.Label.Text = "Aviso activo"
        Me.uxcmbActivo.Location = New System.Drawing.Point(848, 15)
        Me.uxcmbActivo.MargenPanelControles = -40
        Me.uxcmbActivo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbActivo.MiembroMostrar = Nothing
        Me.uxcmbActivo.MiembroValor = Nothing
        Me.uxcmbActivo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbActivo.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Patron
        Me.uxcmbActivo.Name = "uxcmbActivo"
        Me.uxcmbActivo.NombreCampo = "Activo"
        Me.uxcmbActivo.NombreParametro = "@Activo"
        Me.uxcmbActivo.ProcSelect = Nothing
        Me.uxcmbActivo.Size = New System.Drawing.Size(135, 43)
        Me.uxcmbActivo.TabIndex = 2
        '
        'uxcmbModoEnvio
        '
        Me.uxcmbModoEnvio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbModoEnvio.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbModoEnvio.ColorFoco = System.Drawing.Color.LightCyan
        uxComboItem10.Nombre = "Mail"
        uxComboItem10.Valor = 0
        uxComboItem11.Nombre = "SMS"
        uxComboItem11.Valor = 1
        uxComboItem12.Nombre = "Fax"
        uxComboItem12.Valor = 2
        uxComboItem237.Nombre = "Alerta"
        uxComboItem237.Valor = 3
        Me.uxcmbModoEnvio.CustomTable.Add(uxComboItem10)
        Me.uxcmbModoEnvio.CustomTable.Add(uxComboItem11)
        Me.uxcmbModoEnvio.CustomTable.Add(uxComboItem12)
        Me.uxcmbModoEnvio.CustomTable.Add(uxComboItem237)
        Me.uxcmbModoEnvio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbModoEnvio.Estilo = Recursos.LabelBase.EstiloControl.Fijo
        Me.uxcmbModoEnvio.Label.AutoSize = True
        Me.uxcmbModoEnvio.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbModoEnvio.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbModoEnvio.Label.Name = "uxlblEtiqueta"
        Me.uxcmbModoEnvio.Label.Size = New System.Drawing.Size(77, 13)
        Me.uxcmbModoEnvio.Label.TabIndex = 0
        Me.uxcmbModoEnvio.Label.Text = "Modo de envío"
        Me.uxcmbModoEnvio.Location = New System.Drawing.Point(671, 15)
        Me.uxcmbModoEnvio.MargenPanelControles = -30
        Me.uxcmbModoEnvio.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbModoEnvio.MiembroMostrar = Nothing
        Me.uxcmbModoEnvio.MiembroValor = Nothing
        Me.uxcmbModoEnvio.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbModoEnvio.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Patron
        Me.uxcmbModoEnvio.Name = "uxcmbModoEnvio"
        Me.uxcmbModoEnvio.NombreCampo = "ModoEnvio"
        Me.uxcmbModoEnvio.NombreParametro = "@ModoEnvio"
        Me.uxcmbModoEnvio.ProcSelect = Nothing
        Me.uxcmbModoEnvio.Size = New System.Drawing.Size(152, 43)
        Me.uxcmbModoEnvio.TabIndex = 1
        Me.uxcmbModoEnvio.UsarCustomTable = True
        '
        'uxtxtDescripcionLarga
        '
        Me.uxtxtDescripcionLarga.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtDescripcionLarga.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtDescripcionLarga.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtDescripcionLarga.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtDescripcionLarga.Estilo = Recursos.LabelBase.EstiloControl.Fijo
        Me.uxtxtDescripcionLarga.Formato = Nothing
        Me.uxtxtDescripcionLarga.Label.AutoSize = True
        Me.uxtxtDescripcionLarga.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtDescripcionLarga.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtDescripcionLarga.Label.Name = "uxlblEtiqueta"
        Me.uxtxtDescripcionLarga.Label.Size = New System.Drawing.Size(88, 13)
        Me.uxtxtDescripcionLarga.Label.TabIndex = 0
        Me.uxtxtDescripcionLarga.Label.Text = "Descripción larga"
        Me.uxtxtDescripcionLarga.Location = New System.Drawing.Point(8, 95)
        Me.uxtxtDescripcionLarga.MargenPanelControles = 0
        Me.uxtxtDescripcionLarga.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtDescripcionLarga.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtDescripcionLarga.Multiline = False
        Me.uxtxtDescripcionLarga.Name = "uxtxtDescripcionLarga"
        Me.uxtxtDescripcionLarga.NombreCampo = "DescripcionLarga"
        Me.uxtxtDescripcionLarga.NombreParametro = "@DescripcionLarga"
        Me.uxtxtDescripcionLarga.Size = New System.Drawing.Size(866, 41)
        Me.uxtxtDescripcionLarga.TabIndex = 6
        Me.uxtxtDescripcionLarga.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtDescripcionLarga.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxtxtObservacionesListaDestinatarios
        '
        Me.uxtxtObservacionesListaDestinatarios.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtObservacionesListaDestinatarios.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservacionesListaDestinatarios.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtObservacionesListaDestinatarios.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtObservacionesListaDestinatarios.Estilo = Recursos.LabelBase.EstiloControl.Fijo
        Me.uxtxtObservacionesListaDestinatarios.Formato = Nothing
        Me.uxtxtObservacionesListaDestinatarios.Label.AutoSize = True
        Me.uxtxtObservacionesListaDestinatarios.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtObservacionesListaDestinatarios.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtObservacionesListaDestinatarios.Label.Name = "uxlblEtiqueta"
        Me.uxtxtObservacionesListaDestinatarios.Label.Size = New System.Drawing.Size(206, 13)
        Me.uxtxtObservacionesListaDestinatarios.Label.TabIndex = 0
        Me.uxtxtObservacionesListaDestinatarios.Label.Text = "Observaciones de la lista de destinatarios"
        Me.uxtxtObservacionesListaDestinatarios.Location = New System.Drawing.Point(9, 567)
        Me.uxtxtObservacionesListaDestinatarios.MargenPanelControles = 0
        Me.uxtxtObservacionesListaDestinatarios.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtObservacionesListaDestinatarios.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtObservacionesListaDestinatarios.Multiline = False
        Me.uxtxtObservacionesListaDestinatarios.Name = "uxtxtObservacionesListaDestinatarios"
        Me.uxtxtObservacionesListaDestinatarios.NombreCampo = "ObservacionesListaDestinatarios"
        Me.uxtxtObservacionesListaDestinatarios.NombreParametro = "@ObservacionesListaDestinatarios"
        Me.uxtxtObservacionesListaDestinatarios.Size = New System.Drawing.Size(974, 41)
        Me.uxtxtObservacionesListaDestinatarios.TabIndex = 13
        Me.uxtxtObservacionesListaDestinatarios.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtObservacionesListaDestinatarios.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Otro
        '
        'uxcmbTipoTabla
        '
        Me.uxcmbTipoTabla.AnadirElementoSinAsignar = True
        Me.uxcmbTipoTabla.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxcmbTipoTabla.AutoCargarDatos = True
        Me.uxcmbTipoTabla.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipoTabla.ColorFoco = System.Drawing.Color.LightCyan
        uxComboItem238.Nombre = "40"
        uxComboItem238.Valor = 40
        uxComboItem241.Nombre = "42"
        uxComboItem241.Valor = 42
        Me.uxcmbTipoTabla.CustomTable.Add(uxComboItem238)
        Me.uxcmbTipoTabla.CustomTable.Add(uxComboItem241)
        Me.uxcmbTipoTabla.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbTipoTabla.Estilo = Recursos.LabelBase.EstiloControl.Fijo
        Me.uxcmbTipoTabla.Label.AutoSize = True
        Me.uxcmbTipoTabla.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbTipoTabla.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbTipoTabla.Label.Name = "uxlblEtiqueta"
        Me.uxcmbTipoTabla.Label.Size = New System.Drawing.Size(97, 13)
        Me.uxcmbTipoTabla.Label.TabIndex = 0
        Me.uxcmbTipoTabla.Label.Text = "Tipo de propietario"
        Me.uxcmbTipoTabla.Location = New System.Drawing.Point(848, 55)
        Me.uxcmbTipoTabla.MargenPanelControles = 0
        Me.uxcmbTipoTabla.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbTipoTabla.MiembroMostrar = "Nombre"
        Me.uxcmbTipoTabla.MiembroValor = "IdTipo"
        Me.uxcmbTipoTabla.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbTipoTabla.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Patron
        Me.uxcmbTipoTabla.Name = "uxcmbTipoTabla"
        Me.uxcmbTipoTabla.NombreCampo = "IdTipoTabla"
        Me.uxcmbTipoTabla.NombreParametro = "@IdTipoTabla"
        Me.uxcmbTipoTabla.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", "11"))
        Me.uxcmbTipoTabla.ProcSelect = "up_fx_Tipos_Select"
        Me.uxcmbTipoTabla.Size = New System.Drawing.Size(135, 41)
        Me.uxcmbTipoTabla.TabIndex = 5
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
        'Process1
        '
        Me.Process1.StartInfo.Domain = ""
        Me.Process1.StartInfo.LoadUserProfile = False
        Me.Process1.StartInfo.Password = Nothing
        Me.Process1.StartInfo.StandardErrorEncoding = Nothing
        Me.Process1.StartInfo.StandardOutputEncoding = Nothing
        Me.Process1.StartInfo.UserName = ""
        Me.Process1.SynchronizingObject = Me
        '
        'ProgramacionAvisosModiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonGuardar = Me.uxbtnGuardar
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(1016, 743)
        Me.Controls.Add(Me.uxgbx)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(766, 777)
        Me.Name = "ProgramacionAvisosModiForm"
        Me.NombreId = "@IdAvisoPorMail"
        Me.NombreIdRegistro = "IdAvisoPorMail"
        Me.ProcDelete = ""
        Me.ProcInsert = "up_fe_avisosPorMail_Insert"
        Me.ProcSelect = "up_fe_AvisosPorMail_Select"
        Me.ProcUpdate = "up_fe_avisosPorMail_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Correo16"
        Me.Text = "Añadir / modificar avisos automáticos"
        TToolTipRow9.Control = Me.uxbtnGuardar
        TToolTipRow9.Texto = "Guarda los cambios realizados."
        TToolTipRow10.Control = Me.uxbtnSalir
        TToolTipRow10.Texto = "Cierra el formulario actual."
        Me.ToolTipColeccion.Add(TToolTipRow9)
        Me.ToolTipColeccion.Add(TToolTipRow10)
        Me.uxgbx.ResumeLayout(False)
        Me.uxgbx.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxgbx As System.Windows.Forms.GroupBox
    Friend WithEvents Process1 As System.Diagnostics.Process
    Friend WithEvents uxtxtConsultaAsuntoMail As Recursos.LabelText
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelDias As System.Windows.Forms.Label
    Friend WithEvents uxcmbTipoEjecucion As Recursos.LabelCombo
    Friend WithEvents uxchkDomingo As System.Windows.Forms.CheckBox
    Friend WithEvents uxchkSabado As System.Windows.Forms.CheckBox
    Friend WithEvents uxchkViernes As System.Windows.Forms.CheckBox
    Friend WithEvents uxchkJueves As System.Windows.Forms.CheckBox
    Friend WithEvents uxchkMiercoles As System.Windows.Forms.CheckBox
    Friend WithEvents uxchkMartes As System.Windows.Forms.CheckBox
    Friend WithEvents uxchkLunes As System.Windows.Forms.CheckBox
    Friend WithEvents uxtxtEventoEjecucion As Recursos.LabelText
    Friend WithEvents uxtxtAsuntoMail As Recursos.LabelText
    Friend WithEvents uxtxtConsultaListaCorreosTelefonos As Recursos.LabelText
    Friend WithEvents uxtxtListaCorreosTelefonos As Recursos.LabelText
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents uxtxtConclusionTextoMail As Recursos.LabelText
    Friend WithEvents uxtxtConsultaTextoMail As Recursos.LabelText
    Friend WithEvents uxtxtTextoMail As Recursos.LabelText
    Friend WithEvents uxtxtIntroduccionTextoMail As Recursos.LabelText
    Friend WithEvents uxchkVisible As System.Windows.Forms.CheckBox
    Friend WithEvents uxtxtDescripcionCorta As Recursos.LabelText
    Friend WithEvents uxcmbActivo As Recursos.LabelCombo
    Friend WithEvents uxcmbModoEnvio As Recursos.LabelCombo
    Friend WithEvents uxtxtDescripcionLarga As Recursos.LabelText
    Friend WithEvents uxtxtObservacionesListaDestinatarios As Recursos.LabelText
    Friend WithEvents uxfndTipoAviso As Recursos.LabelBuscar
    Friend WithEvents uxcmbCasoEspecial As Recursos.LabelCombo
    Friend WithEvents uxcmbTipoTabla As Recursos.LabelCombo
End Class
