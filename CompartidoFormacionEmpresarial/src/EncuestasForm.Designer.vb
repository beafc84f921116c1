<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EncuestasForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda20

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
        Dim CustomTableRow1 As Recursos.ListBoxI.CustomTableRow = New Recursos.ListBoxI.CustomTableRow()
        Dim CustomTableRow2 As Recursos.ListBoxI.CustomTableRow = New Recursos.ListBoxI.CustomTableRow()
        Dim CustomTableRow3 As Recursos.ListBoxI.CustomTableRow = New Recursos.ListBoxI.CustomTableRow()
        Dim CustomTableRow4 As Recursos.ListBoxI.CustomTableRow = New Recursos.ListBoxI.CustomTableRow()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EncuestasForm))
        Me.uxToolStripContainer = New System.Windows.Forms.ToolStripContainer()
        Me.uxStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.uxToolStripStatusLabelFiltro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.uxToolStripStatusLabelRegistros = New System.Windows.Forms.ToolStripStatusLabel()
        Me.uxToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.uxgbxFiltros = New System.Windows.Forms.GroupBox()
        Me.uxTabFiltros = New System.Windows.Forms.TabControl()
        Me.uxTabPageGeneral = New System.Windows.Forms.TabPage()
        Me.uxfltNombre = New Recursos.FiltroText()
        Me.uxfltAsociado = New Recursos.FiltroCombo()
        Me.uxfltPreguntasErroneas = New Recursos.CheckBoxI()
        Me.uxfltRealizadaPor = New Recursos.FiltroCombo()
        Me.uxfltAnonimo = New Recursos.FiltroCombo()
        Me.uxfltVigenteInternet = New Recursos.FiltroCombo()
        Me.uxTabPageGesfemxa = New System.Windows.Forms.TabPage()
        Me.uxfltPlanes = New RecursosFG.FiltroPlanes()
        Me.uxfltModalidad = New Recursos.FiltroList()
        Me.uxTabPageSophia = New System.Windows.Forms.TabPage()
        Me.uxfltAccionFormativaSophia = New Recursos.FiltroBuscar()
        Me.uxfltConsultorSophia = New Recursos.FiltroBuscar()
        Me.uxfltAgrupacionSophia = New Recursos.FiltroList()
        Me.uxfltModalidadSophia = New Recursos.FiltroList()
        Me.uxfltAñoSophia = New Recursos.FiltroList()
        Me.uxbtnBuscar = New System.Windows.Forms.Button()
        Me.uxgrd = New System.Windows.Forms.DataGridView()
        Me.uxColumnIdEncuesta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNumeroPaginas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnAsociado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnRealizadoPor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnModalidades = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnAnonimo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnVigenteInternet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnObsoleta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxToolStripGeneral = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripButtonNuevo = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonVer = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonModificar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonEliminar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.uxToolStripButtonSalir = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripDatos = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripButtonFiltrar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripButtonBuscar = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripOtros = New System.Windows.Forms.ToolStrip()
        Me.uxToolStripButtonAsignarEncuestasEnSophia = New System.Windows.Forms.ToolStripButton()
        Me.uxToolStripContainer.BottomToolStripPanel.SuspendLayout()
        Me.uxToolStripContainer.ContentPanel.SuspendLayout()
        Me.uxToolStripContainer.TopToolStripPanel.SuspendLayout()
        Me.uxToolStripContainer.SuspendLayout()
        Me.uxStatusStrip.SuspendLayout()
        Me.uxgbxFiltros.SuspendLayout()
        Me.uxTabFiltros.SuspendLayout()
        Me.uxTabPageGeneral.SuspendLayout()
        Me.uxTabPageGesfemxa.SuspendLayout()
        Me.uxTabPageSophia.SuspendLayout()
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxToolStripGeneral.SuspendLayout()
        Me.uxToolStripDatos.SuspendLayout()
        Me.uxToolStripOtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'myInformacionInformes
        '
        Me.myInformacionInformes.CampoIdentificador = "IdEncuesta"
        Me.myInformacionInformes.IdOrigenImpresion = 168
        Me.myInformacionInformes.ModuloInformesActivo = True
        Me.myInformacionInformes.UsarVersion2 = True
        '
        'uxToolStripContainer
        '
        '
        'uxToolStripContainer.BottomToolStripPanel
        '
        Me.uxToolStripContainer.BottomToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uxToolStripContainer.BottomToolStripPanel.Controls.Add(Me.uxStatusStrip)
        Me.uxToolStripContainer.BottomToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'uxToolStripContainer.ContentPanel
        '
        Me.uxToolStripContainer.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.uxToolStripContainer.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxgbxFiltros)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxgrd)
        Me.uxToolStripContainer.ContentPanel.Size = New System.Drawing.Size(1016, 683)
        Me.uxToolStripContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxToolStripContainer.LeftToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uxToolStripContainer.LeftToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripContainer.LeftToolStripPanelVisible = False
        Me.uxToolStripContainer.Location = New System.Drawing.Point(0, 0)
        Me.uxToolStripContainer.Name = "uxToolStripContainer"
        Me.uxToolStripContainer.RightToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uxToolStripContainer.RightToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripContainer.RightToolStripPanelVisible = False
        Me.uxToolStripContainer.Size = New System.Drawing.Size(1016, 734)
        Me.uxToolStripContainer.TabIndex = 0
        Me.uxToolStripContainer.Text = "ToolStripContainer1"
        '
        'uxToolStripContainer.TopToolStripPanel
        '
        Me.uxToolStripContainer.TopToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uxToolStripContainer.TopToolStripPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripGeneral)
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripDatos)
        Me.uxToolStripContainer.TopToolStripPanel.Controls.Add(Me.uxToolStripOtros)
        Me.uxToolStripContainer.TopToolStripPanel.MaximumSize = New System.Drawing.Size(0, 55)
        Me.uxToolStripContainer.TopToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'uxStatusStrip
        '
        Me.uxStatusStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.uxStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripStatusLabelFiltro, Me.uxToolStripStatusLabelRegistros, Me.uxToolStripProgressBar})
        Me.uxStatusStrip.Location = New System.Drawing.Point(0, 0)
        Me.uxStatusStrip.Name = "uxStatusStrip"
        Me.uxStatusStrip.ShowItemToolTips = True
        Me.uxStatusStrip.Size = New System.Drawing.Size(1016, 24)
        Me.uxStatusStrip.TabIndex = 0
        '
        'uxToolStripStatusLabelFiltro
        '
        Me.uxToolStripStatusLabelFiltro.AutoToolTip = True
        Me.uxToolStripStatusLabelFiltro.BackColor = System.Drawing.SystemColors.Control
        Me.uxToolStripStatusLabelFiltro.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.uxToolStripStatusLabelFiltro.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedOuter
        Me.uxToolStripStatusLabelFiltro.Name = "uxToolStripStatusLabelFiltro"
        Me.uxToolStripStatusLabelFiltro.Size = New System.Drawing.Size(719, 19)
        Me.uxToolStripStatusLabelFiltro.Spring = True
        Me.uxToolStripStatusLabelFiltro.Text = "Sin filtro"
        Me.uxToolStripStatusLabelFiltro.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'uxToolStripStatusLabelRegistros
        '
        Me.uxToolStripStatusLabelRegistros.AutoSize = False
        Me.uxToolStripStatusLabelRegistros.BackColor = System.Drawing.SystemColors.Control
        Me.uxToolStripStatusLabelRegistros.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.uxToolStripStatusLabelRegistros.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedOuter
        Me.uxToolStripStatusLabelRegistros.Name = "uxToolStripStatusLabelRegistros"
        Me.uxToolStripStatusLabelRegistros.Size = New System.Drawing.Size(180, 19)
        Me.uxToolStripStatusLabelRegistros.Text = "Mostrando 0 registro(s)"
        Me.uxToolStripStatusLabelRegistros.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'uxToolStripProgressBar
        '
        Me.uxToolStripProgressBar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.uxToolStripProgressBar.AutoSize = False
        Me.uxToolStripProgressBar.Name = "uxToolStripProgressBar"
        Me.uxToolStripProgressBar.Size = New System.Drawing.Size(100, 18)
        '
        'uxgbxFiltros
        '
        Me.uxgbxFiltros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxFiltros.BackColor = System.Drawing.SystemColors.Control
        Me.uxgbxFiltros.Controls.Add(Me.uxTabFiltros)
        Me.uxgbxFiltros.Controls.Add(Me.uxbtnBuscar)
        Me.uxgbxFiltros.Location = New System.Drawing.Point(3, -3)
        Me.uxgbxFiltros.Name = "uxgbxFiltros"
        Me.uxgbxFiltros.Size = New System.Drawing.Size(1006, 174)
        Me.uxgbxFiltros.TabIndex = 0
        Me.uxgbxFiltros.TabStop = False
        '
        'uxTabFiltros
        '
        Me.uxTabFiltros.Controls.Add(Me.uxTabPageGeneral)
        Me.uxTabFiltros.Controls.Add(Me.uxTabPageGesfemxa)
        Me.uxTabFiltros.Controls.Add(Me.uxTabPageSophia)
        Me.uxTabFiltros.Location = New System.Drawing.Point(4, 11)
        Me.uxTabFiltros.Name = "uxTabFiltros"
        Me.uxTabFiltros.SelectedIndex = 0
        Me.uxTabFiltros.Size = New System.Drawing.Size(936, 158)
        Me.uxTabFiltros.TabIndex = 12
        '
        'uxTabPageGeneral
        '
        Me.uxTabPageGeneral.Controls.Add(Me.uxfltNombre)
        Me.uxTabPageGeneral.Controls.Add(Me.uxfltAsociado)
        Me.uxTabPageGeneral.Controls.Add(Me.uxfltPreguntasErroneas)
        Me.uxTabPageGeneral.Controls.Add(Me.uxfltRealizadaPor)
        Me.uxTabPageGeneral.Controls.Add(Me.uxfltAnonimo)
        Me.uxTabPageGeneral.Controls.Add(Me.uxfltVigenteInternet)
        Me.uxTabPageGeneral.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageGeneral.Name = "uxTabPageGeneral"
        Me.uxTabPageGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageGeneral.Size = New System.Drawing.Size(928, 132)
        Me.uxTabPageGeneral.TabIndex = 0
        Me.uxTabPageGeneral.Text = "General"
        Me.uxTabPageGeneral.UseVisualStyleBackColor = True
        '
        'uxfltNombre
        '
        Me.uxfltNombre.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltNombre.CheckBox.AutoSize = True
        Me.uxfltNombre.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNombre.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltNombre.CheckBox.Name = "uxchkFiltro"
        Me.uxfltNombre.CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.uxfltNombre.CheckBox.TabIndex = 0
        Me.uxfltNombre.CheckBox.Text = "Nombre"
        Me.uxfltNombre.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltNombre.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltNombre.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltNombre.Location = New System.Drawing.Point(5, 5)
        Me.uxfltNombre.MargenPanelControles = -35
        Me.uxfltNombre.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltNombre.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltNombre.Name = "uxfltNombre"
        Me.uxfltNombre.NombreParametro = "@Nombre"
        Me.uxfltNombre.Size = New System.Drawing.Size(362, 24)
        Me.uxfltNombre.TabIndex = 0
        Me.uxfltNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltNombre.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.StartWith
        Me.uxfltNombre.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Ninguno
        '
        'uxfltAsociado
        '
        Me.uxfltAsociado.AutoCargarDatos = True
        Me.uxfltAsociado.BackColor = System.Drawing.Color.Transparent
        Me.uxfltAsociado.CheckBox.AutoSize = True
        Me.uxfltAsociado.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltAsociado.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltAsociado.CheckBox.Name = "uxchkFiltro"
        Me.uxfltAsociado.CheckBox.Size = New System.Drawing.Size(78, 17)
        Me.uxfltAsociado.CheckBox.TabIndex = 0
        Me.uxfltAsociado.CheckBox.Text = "Asociado a"
        Me.uxfltAsociado.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltAsociado.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltAsociado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltAsociado.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltAsociado.Location = New System.Drawing.Point(5, 31)
        Me.uxfltAsociado.MargenPanelControles = -35
        Me.uxfltAsociado.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltAsociado.MiembroMostrar = "Nombre"
        Me.uxfltAsociado.MiembroValor = "IdTipoEncuestaAsociado"
        Me.uxfltAsociado.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltAsociado.Name = "uxfltAsociado"
        Me.uxfltAsociado.NombreParametro = "@AsociadoA"
        Me.uxfltAsociado.ProcSelect = "up_en_TiposEncuesta_AsociadoA_Select_Encuestados"
        Me.uxfltAsociado.Size = New System.Drawing.Size(170, 24)
        Me.uxfltAsociado.TabIndex = 4
        '
        'uxfltPreguntasErroneas
        '
        Me.uxfltPreguntasErroneas.AutoSize = True
        Me.uxfltPreguntasErroneas.Location = New System.Drawing.Point(374, 35)
        Me.uxfltPreguntasErroneas.Name = "uxfltPreguntasErroneas"
        Me.uxfltPreguntasErroneas.Size = New System.Drawing.Size(193, 17)
        Me.uxfltPreguntasErroneas.TabIndex = 9
        Me.uxfltPreguntasErroneas.Text = "Encuestas con preguntas erróneas"
        Me.uxfltPreguntasErroneas.UseVisualStyleBackColor = True
        '
        'uxfltRealizadaPor
        '
        Me.uxfltRealizadaPor.AutoCargarDatos = True
        Me.uxfltRealizadaPor.BackColor = System.Drawing.Color.Transparent
        Me.uxfltRealizadaPor.CheckBox.AutoSize = True
        Me.uxfltRealizadaPor.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltRealizadaPor.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltRealizadaPor.CheckBox.Name = "uxchkFiltro"
        Me.uxfltRealizadaPor.CheckBox.Size = New System.Drawing.Size(91, 17)
        Me.uxfltRealizadaPor.CheckBox.TabIndex = 0
        Me.uxfltRealizadaPor.CheckBox.Text = "Realizada por"
        Me.uxfltRealizadaPor.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltRealizadaPor.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltRealizadaPor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltRealizadaPor.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltRealizadaPor.Location = New System.Drawing.Point(182, 31)
        Me.uxfltRealizadaPor.MargenPanelControles = -20
        Me.uxfltRealizadaPor.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltRealizadaPor.MiembroMostrar = "Nombre"
        Me.uxfltRealizadaPor.MiembroValor = "IdTipoEncuesta"
        Me.uxfltRealizadaPor.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltRealizadaPor.Name = "uxfltRealizadaPor"
        Me.uxfltRealizadaPor.NombreParametro = "@RealizadoPor"
        Me.uxfltRealizadaPor.ProcSelect = "up_en_TiposEncuesta_Select"
        Me.uxfltRealizadaPor.Size = New System.Drawing.Size(185, 24)
        Me.uxfltRealizadaPor.TabIndex = 5
        '
        'uxfltAnonimo
        '
        Me.uxfltAnonimo.BackColor = System.Drawing.Color.Transparent
        Me.uxfltAnonimo.CargarConSiNo = True
        Me.uxfltAnonimo.CheckBox.AutoSize = True
        Me.uxfltAnonimo.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltAnonimo.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltAnonimo.CheckBox.Name = "uxchkFiltro"
        Me.uxfltAnonimo.CheckBox.Size = New System.Drawing.Size(67, 17)
        Me.uxfltAnonimo.CheckBox.TabIndex = 0
        Me.uxfltAnonimo.CheckBox.Text = "Anónimo"
        Me.uxfltAnonimo.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltAnonimo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltAnonimo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltAnonimo.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltAnonimo.Location = New System.Drawing.Point(374, 5)
        Me.uxfltAnonimo.MargenPanelControles = -45
        Me.uxfltAnonimo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltAnonimo.MiembroMostrar = Nothing
        Me.uxfltAnonimo.MiembroValor = Nothing
        Me.uxfltAnonimo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltAnonimo.Name = "uxfltAnonimo"
        Me.uxfltAnonimo.NombreParametro = "@Anonimo"
        Me.uxfltAnonimo.ProcSelect = Nothing
        Me.uxfltAnonimo.Size = New System.Drawing.Size(122, 24)
        Me.uxfltAnonimo.TabIndex = 6
        '
        'uxfltVigenteInternet
        '
        Me.uxfltVigenteInternet.BackColor = System.Drawing.Color.Transparent
        Me.uxfltVigenteInternet.CargarConSiNo = True
        Me.uxfltVigenteInternet.CheckBox.AutoSize = True
        Me.uxfltVigenteInternet.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltVigenteInternet.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltVigenteInternet.CheckBox.Name = "uxchkFiltro"
        Me.uxfltVigenteInternet.CheckBox.Size = New System.Drawing.Size(118, 17)
        Me.uxfltVigenteInternet.CheckBox.TabIndex = 0
        Me.uxfltVigenteInternet.CheckBox.Text = "Vigente en internet"
        Me.uxfltVigenteInternet.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltVigenteInternet.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltVigenteInternet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltVigenteInternet.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltVigenteInternet.Location = New System.Drawing.Point(508, 5)
        Me.uxfltVigenteInternet.MargenPanelControles = 5
        Me.uxfltVigenteInternet.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltVigenteInternet.MiembroMostrar = Nothing
        Me.uxfltVigenteInternet.MiembroValor = Nothing
        Me.uxfltVigenteInternet.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltVigenteInternet.Name = "uxfltVigenteInternet"
        Me.uxfltVigenteInternet.NombreParametro = "@VigenteInternet"
        Me.uxfltVigenteInternet.ProcSelect = Nothing
        Me.uxfltVigenteInternet.Size = New System.Drawing.Size(165, 24)
        Me.uxfltVigenteInternet.TabIndex = 8
        '
        'uxTabPageGesfemxa
        '
        Me.uxTabPageGesfemxa.Controls.Add(Me.uxfltPlanes)
        Me.uxTabPageGesfemxa.Controls.Add(Me.uxfltModalidad)
        Me.uxTabPageGesfemxa.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageGesfemxa.Name = "uxTabPageGesfemxa"
        Me.uxTabPageGesfemxa.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageGesfemxa.Size = New System.Drawing.Size(928, 132)
        Me.uxTabPageGesfemxa.TabIndex = 2
        Me.uxTabPageGesfemxa.Text = "Gesfemxa"
        Me.uxTabPageGesfemxa.UseVisualStyleBackColor = True
        '
        'uxfltPlanes
        '
        Me.uxfltPlanes.BackColor = System.Drawing.Color.Transparent
        Me.uxfltPlanes.CheckBoxActivosVisible = False
        Me.uxfltPlanes.CheckBoxAño.AutoSize = True
        Me.uxfltPlanes.CheckBoxAño.BackColor = System.Drawing.Color.Transparent
        Me.uxfltPlanes.CheckBoxAño.Location = New System.Drawing.Point(4, 5)
        Me.uxfltPlanes.CheckBoxAño.Name = "uxCheckBoxAño"
        Me.uxfltPlanes.CheckBoxAño.Size = New System.Drawing.Size(45, 17)
        Me.uxfltPlanes.CheckBoxAño.TabIndex = 0
        Me.uxfltPlanes.CheckBoxAño.Text = "Año"
        Me.uxfltPlanes.CheckBoxAño.UseVisualStyleBackColor = False
        Me.uxfltPlanes.CheckBoxPlan.AutoSize = True
        Me.uxfltPlanes.CheckBoxPlan.BackColor = System.Drawing.Color.Transparent
        Me.uxfltPlanes.CheckBoxPlan.Location = New System.Drawing.Point(181, 5)
        Me.uxfltPlanes.CheckBoxPlan.Name = "uxCheckBoxPlanes"
        Me.uxfltPlanes.CheckBoxPlan.Size = New System.Drawing.Size(57, 17)
        Me.uxfltPlanes.CheckBoxPlan.TabIndex = 2
        Me.uxfltPlanes.CheckBoxPlan.Text = "Planes"
        Me.uxfltPlanes.CheckBoxPlan.UseVisualStyleBackColor = False
        Me.uxfltPlanes.CheckBoxPropiosVisible = False
        Me.uxfltPlanes.Location = New System.Drawing.Point(2, 48)
        Me.uxfltPlanes.ModoSeleccion = RecursosFG.FiltroPlanes.ModoSeleccionPlanes.SelectionModeMultiSimple
        Me.uxfltPlanes.Name = "uxfltPlanes"
        Me.uxfltPlanes.NombreCampoAños = "NombreAño"
        Me.uxfltPlanes.NombreCampoIdAños = "idaño"
        Me.uxfltPlanes.NombreCampoIdPlanes = "IdPlan"
        Me.uxfltPlanes.NombreCampoPlanes = "info_junta"
        Me.uxfltPlanes.NombreParametroActivos = "@activo"
        Me.uxfltPlanes.NombreParametroListaIdsAños = "@idano"
        Me.uxfltPlanes.NombreParametroPropios = "@propios"
        Me.uxfltPlanes.NombreParametroTipoPlan = "@tipoplan"
        Me.uxfltPlanes.NombreProcSelectAños = "up_fx_Anos_Select"
        Me.uxfltPlanes.NombreProcSelectPlanes = "up_fx_PlanesFormativos_Select"
        Me.uxfltPlanes.Size = New System.Drawing.Size(924, 83)
        Me.uxfltPlanes.TabIndex = 14
        Me.uxfltPlanes.TipoPlan = RecursosFG.FiltroPlanes.TipoPlanes.Todos
        '
        'uxfltModalidad
        '
        Me.uxfltModalidad.BackColor = System.Drawing.Color.Transparent
        Me.uxfltModalidad.CheckBox.AutoSize = True
        Me.uxfltModalidad.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltModalidad.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltModalidad.CheckBox.Name = "uxchkFiltro"
        Me.uxfltModalidad.CheckBox.Size = New System.Drawing.Size(74, 17)
        Me.uxfltModalidad.CheckBox.TabIndex = 0
        Me.uxfltModalidad.CheckBox.Text = "Modalidad"
        Me.uxfltModalidad.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltModalidad.ColorFoco = System.Drawing.Color.LightCyan
        CustomTableRow1.Nombre = "Presencial"
        CustomTableRow1.Valor = 0
        CustomTableRow2.Nombre = "Distancia"
        CustomTableRow2.Valor = 1
        CustomTableRow3.Nombre = "Mixta"
        CustomTableRow3.Valor = 2
        CustomTableRow4.Nombre = "Teleformación"
        CustomTableRow4.Valor = 3
        Me.uxfltModalidad.CustomTable.Add(CustomTableRow1)
        Me.uxfltModalidad.CustomTable.Add(CustomTableRow2)
        Me.uxfltModalidad.CustomTable.Add(CustomTableRow3)
        Me.uxfltModalidad.CustomTable.Add(CustomTableRow4)
        Me.uxfltModalidad.Estilo = Recursos.FiltroBase.EstiloControl.Normal
        Me.uxfltModalidad.Location = New System.Drawing.Point(5, 5)
        Me.uxfltModalidad.MargenPanelControles = -40
        Me.uxfltModalidad.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltModalidad.MiembroMostrar = Nothing
        Me.uxfltModalidad.MiembroValor = Nothing
        Me.uxfltModalidad.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltModalidad.Name = "uxfltModalidad"
        Me.uxfltModalidad.NombreParametro = "@CadenaIdsModalidad"
        Me.uxfltModalidad.ProcSelect = Nothing
        Me.uxfltModalidad.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxfltModalidad.Size = New System.Drawing.Size(208, 46)
        Me.uxfltModalidad.TabIndex = 15
        Me.uxfltModalidad.UsarCustomTable = True
        '
        'uxTabPageSophia
        '
        Me.uxTabPageSophia.Controls.Add(Me.uxfltAccionFormativaSophia)
        Me.uxTabPageSophia.Controls.Add(Me.uxfltConsultorSophia)
        Me.uxTabPageSophia.Controls.Add(Me.uxfltAgrupacionSophia)
        Me.uxTabPageSophia.Controls.Add(Me.uxfltModalidadSophia)
        Me.uxTabPageSophia.Controls.Add(Me.uxfltAñoSophia)
        Me.uxTabPageSophia.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageSophia.Name = "uxTabPageSophia"
        Me.uxTabPageSophia.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageSophia.Size = New System.Drawing.Size(928, 132)
        Me.uxTabPageSophia.TabIndex = 1
        Me.uxTabPageSophia.Text = "Sophia"
        Me.uxTabPageSophia.UseVisualStyleBackColor = True
        '
        'uxfltAccionFormativaSophia
        '
        Me.uxfltAccionFormativaSophia.AnchoListBox = 0
        Me.uxfltAccionFormativaSophia.AutoCargarDatos = True
        Me.uxfltAccionFormativaSophia.BackColor = System.Drawing.Color.Transparent
        Me.uxfltAccionFormativaSophia.Buscador = True
        Me.uxfltAccionFormativaSophia.CargadoDatos = Recursos.FiltroBuscar.TipoCargadoDatos.Parcial
        Me.uxfltAccionFormativaSophia.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltAccionFormativaSophia.CheckBox.AutoSize = True
        Me.uxfltAccionFormativaSophia.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltAccionFormativaSophia.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltAccionFormativaSophia.CheckBox.Name = "uxchkFiltro"
        Me.uxfltAccionFormativaSophia.CheckBox.Size = New System.Drawing.Size(57, 17)
        Me.uxfltAccionFormativaSophia.CheckBox.TabIndex = 0
        Me.uxfltAccionFormativaSophia.CheckBox.Text = "Acción"
        Me.uxfltAccionFormativaSophia.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltAccionFormativaSophia.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltAccionFormativaSophia.ControlEnlazado = Nothing
        Me.uxfltAccionFormativaSophia.DataTable = Nothing
        Me.uxfltAccionFormativaSophia.Estilo = Recursos.FiltroBase.EstiloControl.Extendido
        Me.uxfltAccionFormativaSophia.IgnorarAcentos = False
        Me.uxfltAccionFormativaSophia.LanzarClickBotonF4 = False
        Me.uxfltAccionFormativaSophia.Location = New System.Drawing.Point(401, 48)
        Me.uxfltAccionFormativaSophia.MargenPanelControles = -40
        Me.uxfltAccionFormativaSophia.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltAccionFormativaSophia.MiembroFiltrar = Nothing
        Me.uxfltAccionFormativaSophia.MiembroMostrar = "NombreLargo"
        Me.uxfltAccionFormativaSophia.MiembroValor = "IdAccionFormativa"
        Me.uxfltAccionFormativaSophia.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltAccionFormativaSophia.Name = "uxfltAccionFormativaSophia"
        Me.uxfltAccionFormativaSophia.NombreParametro = "@IdAccionFormativaSophia"
        Me.uxfltAccionFormativaSophia.NombreParametroFiltrado = "@NombreLargo"
        Me.uxfltAccionFormativaSophia.ProcSelect = "up_fe_AccionesFormativas_Select"
        Me.uxfltAccionFormativaSophia.Size = New System.Drawing.Size(520, 47)
        Me.uxfltAccionFormativaSophia.TabIndex = 17
        Me.uxfltAccionFormativaSophia.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltAccionFormativaSophia.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Ninguno
        '
        'uxfltConsultorSophia
        '
        Me.uxfltConsultorSophia.AnchoListBox = 0
        Me.uxfltConsultorSophia.AutoCargarDatos = True
        Me.uxfltConsultorSophia.BackColor = System.Drawing.Color.Transparent
        Me.uxfltConsultorSophia.Buscador = True
        Me.uxfltConsultorSophia.CargadoDatos = Recursos.FiltroBuscar.TipoCargadoDatos.Parcial
        Me.uxfltConsultorSophia.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltConsultorSophia.CheckBox.AutoSize = True
        Me.uxfltConsultorSophia.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltConsultorSophia.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltConsultorSophia.CheckBox.Name = "uxchkFiltro"
        Me.uxfltConsultorSophia.CheckBox.Size = New System.Drawing.Size(72, 17)
        Me.uxfltConsultorSophia.CheckBox.TabIndex = 0
        Me.uxfltConsultorSophia.CheckBox.Text = "Consultor"
        Me.uxfltConsultorSophia.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltConsultorSophia.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltConsultorSophia.ControlEnlazado = Nothing
        Me.uxfltConsultorSophia.DataTable = Nothing
        Me.uxfltConsultorSophia.Estilo = Recursos.FiltroBase.EstiloControl.Extendido
        Me.uxfltConsultorSophia.IgnorarAcentos = False
        Me.uxfltConsultorSophia.LanzarClickBotonF4 = False
        Me.uxfltConsultorSophia.Location = New System.Drawing.Point(401, 3)
        Me.uxfltConsultorSophia.MargenPanelControles = -40
        Me.uxfltConsultorSophia.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltConsultorSophia.MiembroFiltrar = Nothing
        Me.uxfltConsultorSophia.MiembroMostrar = "Nombre"
        Me.uxfltConsultorSophia.MiembroValor = "IdConsultor"
        Me.uxfltConsultorSophia.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltConsultorSophia.Name = "uxfltConsultorSophia"
        Me.uxfltConsultorSophia.NombreParametro = "@IdConsultorSophia"
        Me.uxfltConsultorSophia.NombreParametroFiltrado = "@Nombre"
        Me.uxfltConsultorSophia.ProcSelect = "up_fe_Consultores_Select"
        Me.uxfltConsultorSophia.Size = New System.Drawing.Size(520, 45)
        Me.uxfltConsultorSophia.TabIndex = 16
        Me.uxfltConsultorSophia.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltConsultorSophia.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Ninguno
        '
        'uxfltAgrupacionSophia
        '
        Me.uxfltAgrupacionSophia.AutoCargarDatos = True
        Me.uxfltAgrupacionSophia.BackColor = System.Drawing.Color.Transparent
        Me.uxfltAgrupacionSophia.CheckBox.AutoSize = True
        Me.uxfltAgrupacionSophia.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltAgrupacionSophia.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltAgrupacionSophia.CheckBox.Name = "uxchkFiltro"
        Me.uxfltAgrupacionSophia.CheckBox.Size = New System.Drawing.Size(80, 17)
        Me.uxfltAgrupacionSophia.CheckBox.TabIndex = 0
        Me.uxfltAgrupacionSophia.CheckBox.Text = "Agrupación"
        Me.uxfltAgrupacionSophia.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltAgrupacionSophia.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltAgrupacionSophia.Estilo = Recursos.FiltroBase.EstiloControl.Extendido
        Me.uxfltAgrupacionSophia.Location = New System.Drawing.Point(106, 3)
        Me.uxfltAgrupacionSophia.MargenPanelControles = 0
        Me.uxfltAgrupacionSophia.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltAgrupacionSophia.MiembroMostrar = "Nombre"
        Me.uxfltAgrupacionSophia.MiembroValor = "IdConvenioAgrupacion"
        Me.uxfltAgrupacionSophia.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltAgrupacionSophia.Name = "uxfltAgrupacionSophia"
        Me.uxfltAgrupacionSophia.NombreParametro = "@CadenaIdsAgrupacionSophia"
        Me.uxfltAgrupacionSophia.ProcSelect = "up_fe_ConveniosAgrupacion_Select"
        Me.uxfltAgrupacionSophia.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxfltAgrupacionSophia.Size = New System.Drawing.Size(290, 128)
        Me.uxfltAgrupacionSophia.TabIndex = 15
        '
        'uxfltModalidadSophia
        '
        Me.uxfltModalidadSophia.AutoCargarDatos = True
        Me.uxfltModalidadSophia.BackColor = System.Drawing.Color.Transparent
        Me.uxfltModalidadSophia.CheckBox.AutoSize = True
        Me.uxfltModalidadSophia.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltModalidadSophia.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltModalidadSophia.CheckBox.Name = "uxchkFiltro"
        Me.uxfltModalidadSophia.CheckBox.Size = New System.Drawing.Size(74, 17)
        Me.uxfltModalidadSophia.CheckBox.TabIndex = 0
        Me.uxfltModalidadSophia.CheckBox.Text = "Modalidad"
        Me.uxfltModalidadSophia.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltModalidadSophia.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltModalidadSophia.Estilo = Recursos.FiltroBase.EstiloControl.Extendido
        Me.uxfltModalidadSophia.Location = New System.Drawing.Point(3, 67)
        Me.uxfltModalidadSophia.MargenPanelControles = -40
        Me.uxfltModalidadSophia.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltModalidadSophia.MiembroMostrar = "Nombre"
        Me.uxfltModalidadSophia.MiembroValor = "IdTipo"
        Me.uxfltModalidadSophia.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltModalidadSophia.Name = "uxfltModalidadSophia"
        Me.uxfltModalidadSophia.NombreParametro = "@CadenaIdsModalidadSophia"
        Me.uxfltModalidadSophia.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "4"))
        Me.uxfltModalidadSophia.ProcSelect = "up_fe_Tipos_Select"
        Me.uxfltModalidadSophia.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxfltModalidadSophia.Size = New System.Drawing.Size(100, 64)
        Me.uxfltModalidadSophia.TabIndex = 14
        '
        'uxfltAñoSophia
        '
        Me.uxfltAñoSophia.AutoCargarDatos = True
        Me.uxfltAñoSophia.BackColor = System.Drawing.Color.Transparent
        Me.uxfltAñoSophia.CheckBox.AutoSize = True
        Me.uxfltAñoSophia.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltAñoSophia.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltAñoSophia.CheckBox.Name = "uxchkFiltro"
        Me.uxfltAñoSophia.CheckBox.Size = New System.Drawing.Size(45, 17)
        Me.uxfltAñoSophia.CheckBox.TabIndex = 0
        Me.uxfltAñoSophia.CheckBox.Text = "Año"
        Me.uxfltAñoSophia.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltAñoSophia.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltAñoSophia.Estilo = Recursos.FiltroBase.EstiloControl.Extendido
        Me.uxfltAñoSophia.Location = New System.Drawing.Point(3, 3)
        Me.uxfltAñoSophia.MargenPanelControles = 0
        Me.uxfltAñoSophia.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltAñoSophia.MiembroMostrar = "Año"
        Me.uxfltAñoSophia.MiembroValor = "Año"
        Me.uxfltAñoSophia.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltAñoSophia.Name = "uxfltAñoSophia"
        Me.uxfltAñoSophia.NombreParametro = "@CadenaIdsAñoSophia"
        Me.uxfltAñoSophia.ProcSelect = "up_fe_Años_Select"
        Me.uxfltAñoSophia.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxfltAñoSophia.Size = New System.Drawing.Size(100, 64)
        Me.uxfltAñoSophia.TabIndex = 1
        '
        'uxbtnBuscar
        '
        Me.uxbtnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscar.Location = New System.Drawing.Point(943, 115)
        Me.uxbtnBuscar.Name = "uxbtnBuscar"
        Me.uxbtnBuscar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uxbtnBuscar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscar.TabIndex = 3
        Me.uxbtnBuscar.Tag = "Buscar"
        Me.uxbtnBuscar.Text = "Buscar"
        Me.uxbtnBuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.uxbtnBuscar.UseVisualStyleBackColor = True
        '
        'uxgrd
        '
        Me.uxgrd.AllowUserToAddRows = False
        Me.uxgrd.AllowUserToDeleteRows = False
        Me.uxgrd.AllowUserToResizeRows = False
        Me.uxgrd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxgrd.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdEncuesta, Me.uxColumnNombre, Me.uxColumnNumeroPaginas, Me.uxColumnAsociado, Me.uxColumnRealizadoPor, Me.uxColumnModalidades, Me.uxColumnAnonimo, Me.uxColumnVigenteInternet, Me.uxColumnObsoleta})
        Me.uxgrd.ContextMenuStrip = Me.uxMenuGrid
        Me.uxgrd.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrd.Location = New System.Drawing.Point(3, 174)
        Me.uxgrd.Name = "uxgrd"
        Me.uxgrd.ReadOnly = True
        Me.uxgrd.RowHeadersWidth = 22
        Me.uxgrd.Size = New System.Drawing.Size(1006, 502)
        Me.uxgrd.TabIndex = 1
        '
        'uxColumnIdEncuesta
        '
        Me.uxColumnIdEncuesta.DataPropertyName = "idencuesta"
        Me.uxColumnIdEncuesta.HeaderText = "IdEncuesta"
        Me.uxColumnIdEncuesta.Name = "uxColumnIdEncuesta"
        Me.uxColumnIdEncuesta.ReadOnly = True
        Me.uxColumnIdEncuesta.Visible = False
        '
        'uxColumnNombre
        '
        Me.uxColumnNombre.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnNombre.DataPropertyName = "nombre"
        Me.uxColumnNombre.HeaderText = "Nombre"
        Me.uxColumnNombre.Name = "uxColumnNombre"
        Me.uxColumnNombre.ReadOnly = True
        Me.uxColumnNombre.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.uxColumnNombre.Width = 200
        '
        'uxColumnNumeroPaginas
        '
        Me.uxColumnNumeroPaginas.DataPropertyName = "paginas"
        Me.uxColumnNumeroPaginas.HeaderText = "Nº Páginas"
        Me.uxColumnNumeroPaginas.Name = "uxColumnNumeroPaginas"
        Me.uxColumnNumeroPaginas.ReadOnly = True
        '
        'uxColumnAsociado
        '
        Me.uxColumnAsociado.DataPropertyName = "AsociadoATexto"
        Me.uxColumnAsociado.HeaderText = "Asociado a"
        Me.uxColumnAsociado.Name = "uxColumnAsociado"
        Me.uxColumnAsociado.ReadOnly = True
        '
        'uxColumnRealizadoPor
        '
        Me.uxColumnRealizadoPor.DataPropertyName = "RealizadoPorTexto"
        Me.uxColumnRealizadoPor.HeaderText = "Realizado por"
        Me.uxColumnRealizadoPor.Name = "uxColumnRealizadoPor"
        Me.uxColumnRealizadoPor.ReadOnly = True
        '
        'uxColumnModalidades
        '
        Me.uxColumnModalidades.DataPropertyName = "Modalidades"
        Me.uxColumnModalidades.HeaderText = "Modalidades"
        Me.uxColumnModalidades.Name = "uxColumnModalidades"
        Me.uxColumnModalidades.ReadOnly = True
        '
        'uxColumnAnonimo
        '
        Me.uxColumnAnonimo.DataPropertyName = "AnonimoTexto"
        Me.uxColumnAnonimo.HeaderText = "Anónimo"
        Me.uxColumnAnonimo.Name = "uxColumnAnonimo"
        Me.uxColumnAnonimo.ReadOnly = True
        '
        'uxColumnVigenteInternet
        '
        Me.uxColumnVigenteInternet.DataPropertyName = "InternetTexto"
        Me.uxColumnVigenteInternet.HeaderText = "Vigente en internet"
        Me.uxColumnVigenteInternet.Name = "uxColumnVigenteInternet"
        Me.uxColumnVigenteInternet.ReadOnly = True
        '
        'uxColumnObsoleta
        '
        Me.uxColumnObsoleta.DataPropertyName = "ECDLObsoletaTexto"
        Me.uxColumnObsoleta.HeaderText = "Obsoleta"
        Me.uxColumnObsoleta.Name = "uxColumnObsoleta"
        Me.uxColumnObsoleta.ReadOnly = True
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.DataTableTodo = Nothing
        Me.uxMenuGrid.Grid = Me.uxgrd
        Me.uxMenuGrid.IntegrarMenuAcciones = True
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
        '
        'uxToolStripGeneral
        '
        Me.uxToolStripGeneral.BackgroundImage = CType(resources.GetObject("uxToolStripGeneral.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripGeneral.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripGeneral.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripGeneral.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripGeneral.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonNuevo, Me.uxToolStripButtonVer, Me.uxToolStripButtonModificar, Me.uxToolStripButtonEliminar, Me.uxToolStripSeparator, Me.uxToolStripButtonSalir})
        Me.uxToolStripGeneral.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.uxToolStripGeneral.Location = New System.Drawing.Point(3, 0)
        Me.uxToolStripGeneral.Name = "uxToolStripGeneral"
        Me.uxToolStripGeneral.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripGeneral.Size = New System.Drawing.Size(128, 27)
        Me.uxToolStripGeneral.TabIndex = 0
        Me.uxToolStripGeneral.Text = "General"
        '
        'uxToolStripButtonNuevo
        '
        Me.uxToolStripButtonNuevo.AutoSize = False
        Me.uxToolStripButtonNuevo.AutoToolTip = False
        Me.uxToolStripButtonNuevo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonNuevo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonNuevo.Name = "uxToolStripButtonNuevo"
        Me.uxToolStripButtonNuevo.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonNuevo.Text = "Nuevo16"
        Me.uxToolStripButtonNuevo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonNuevo.ToolTipText = "Nuevo"
        '
        'uxToolStripButtonVer
        '
        Me.uxToolStripButtonVer.AutoSize = False
        Me.uxToolStripButtonVer.AutoToolTip = False
        Me.uxToolStripButtonVer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVer.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.uxToolStripButtonVer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonVer.Name = "uxToolStripButtonVer"
        Me.uxToolStripButtonVer.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonVer.Text = "Ver16"
        Me.uxToolStripButtonVer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonVer.ToolTipText = "Ver"
        '
        'uxToolStripButtonModificar
        '
        Me.uxToolStripButtonModificar.AutoSize = False
        Me.uxToolStripButtonModificar.AutoToolTip = False
        Me.uxToolStripButtonModificar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonModificar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonModificar.Name = "uxToolStripButtonModificar"
        Me.uxToolStripButtonModificar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonModificar.Text = "Modificar16"
        Me.uxToolStripButtonModificar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonModificar.ToolTipText = "Modificar"
        '
        'uxToolStripButtonEliminar
        '
        Me.uxToolStripButtonEliminar.AutoSize = False
        Me.uxToolStripButtonEliminar.AutoToolTip = False
        Me.uxToolStripButtonEliminar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonEliminar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonEliminar.Name = "uxToolStripButtonEliminar"
        Me.uxToolStripButtonEliminar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonEliminar.Text = "CheckNo16"
        Me.uxToolStripButtonEliminar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonEliminar.ToolTipText = "Eliminar"
        '
        'uxToolStripSeparator
        '
        Me.uxToolStripSeparator.AutoSize = False
        Me.uxToolStripSeparator.Name = "uxToolStripSeparator"
        Me.uxToolStripSeparator.Size = New System.Drawing.Size(6, 24)
        '
        'uxToolStripButtonSalir
        '
        Me.uxToolStripButtonSalir.AutoSize = False
        Me.uxToolStripButtonSalir.AutoToolTip = False
        Me.uxToolStripButtonSalir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonSalir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonSalir.Name = "uxToolStripButtonSalir"
        Me.uxToolStripButtonSalir.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonSalir.Text = "Salir16"
        Me.uxToolStripButtonSalir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonSalir.ToolTipText = "Salir"
        '
        'uxToolStripDatos
        '
        Me.uxToolStripDatos.BackgroundImage = CType(resources.GetObject("uxToolStripDatos.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripDatos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripDatos.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripDatos.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripDatos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonFiltrar, Me.uxToolStripButtonBuscar})
        Me.uxToolStripDatos.Location = New System.Drawing.Point(131, 0)
        Me.uxToolStripDatos.Name = "uxToolStripDatos"
        Me.uxToolStripDatos.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripDatos.Size = New System.Drawing.Size(51, 27)
        Me.uxToolStripDatos.TabIndex = 1
        Me.uxToolStripDatos.Text = "Datos"
        '
        'uxToolStripButtonFiltrar
        '
        Me.uxToolStripButtonFiltrar.AutoSize = False
        Me.uxToolStripButtonFiltrar.AutoToolTip = False
        Me.uxToolStripButtonFiltrar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonFiltrar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonFiltrar.Name = "uxToolStripButtonFiltrar"
        Me.uxToolStripButtonFiltrar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonFiltrar.Text = "CheckSi16"
        Me.uxToolStripButtonFiltrar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonFiltrar.ToolTipText = "Mostrar/Ocultar Filtros"
        '
        'uxToolStripButtonBuscar
        '
        Me.uxToolStripButtonBuscar.AutoSize = False
        Me.uxToolStripButtonBuscar.AutoToolTip = False
        Me.uxToolStripButtonBuscar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonBuscar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonBuscar.Name = "uxToolStripButtonBuscar"
        Me.uxToolStripButtonBuscar.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonBuscar.Text = "Buscar16"
        Me.uxToolStripButtonBuscar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonBuscar.ToolTipText = "Buscar"
        '
        'uxToolStripOtros
        '
        Me.uxToolStripOtros.BackgroundImage = CType(resources.GetObject("uxToolStripOtros.BackgroundImage"), System.Drawing.Image)
        Me.uxToolStripOtros.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripOtros.Dock = System.Windows.Forms.DockStyle.None
        Me.uxToolStripOtros.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxToolStripOtros.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonAsignarEncuestasEnSophia})
        Me.uxToolStripOtros.Location = New System.Drawing.Point(217, 0)
        Me.uxToolStripOtros.Name = "uxToolStripOtros"
        Me.uxToolStripOtros.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripOtros.Size = New System.Drawing.Size(27, 27)
        Me.uxToolStripOtros.TabIndex = 2
        Me.uxToolStripOtros.Text = "Otros"
        '
        'uxToolStripButtonAsignarEncuestasEnSophia
        '
        Me.uxToolStripButtonAsignarEncuestasEnSophia.AutoSize = False
        Me.uxToolStripButtonAsignarEncuestasEnSophia.AutoToolTip = False
        Me.uxToolStripButtonAsignarEncuestasEnSophia.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonAsignarEncuestasEnSophia.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonAsignarEncuestasEnSophia.Name = "uxToolStripButtonAsignarEncuestasEnSophia"
        Me.uxToolStripButtonAsignarEncuestasEnSophia.Size = New System.Drawing.Size(24, 24)
        Me.uxToolStripButtonAsignarEncuestasEnSophia.Text = "CheckBoxesAzul16"
        Me.uxToolStripButtonAsignarEncuestasEnSophia.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonAsignarEncuestasEnSophia.ToolTipText = "Asignar encuentas en Sophia"
        '
        'EncuestasForm
        '
        Me.Alto = 300
        Me.AltoGrid = 502
        Me.Ancho = 300
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonBuscar = Me.uxbtnBuscar
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxToolStripContainer)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridPrincipal = Me.uxgrd
        Me.GroupBoxFiltros = Me.uxgbxFiltros
        Me.InformacionNotificaciones.CampoDescripcionRegistro = Nothing
        Me.InformacionNotificaciones.CampoIdIdentidad = Nothing
        Me.InformacionNotificaciones.CampoIdRegistro = Nothing
        Me.InformacionNotificaciones.CampoIdSociedad = Nothing
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(480, 320)
        Me.Name = "EncuestasForm"
        Me.NombreId = "@IdEncuesta"
        Me.NombreIdRegistro = "idencuesta"
        Me.Posicion = New System.Drawing.Point(15, 15)
        Me.ProcDelete = "up_fx_Prueba_Delete"
        Me.ProcInsert = "up_fx_Prueba_Insert"
        Me.ProcSelect = "up_en_Encuestas_Select"
        Me.ProcUpdate = "up_fx_Prueba_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "MarcarPortapapeles16"
        Me.Text = "Encuestas"
        Me.ToolStripContainer = Me.uxToolStripContainer
        Me.ToolStripProgressBar = Me.uxToolStripProgressBar
        Me.ToolStripStatusLabelFiltro = Me.uxToolStripStatusLabelFiltro
        Me.ToolStripStatusLabelRegistros = Me.uxToolStripStatusLabelRegistros
        Me.uxToolStripContainer.BottomToolStripPanel.ResumeLayout(False)
        Me.uxToolStripContainer.BottomToolStripPanel.PerformLayout()
        Me.uxToolStripContainer.ContentPanel.ResumeLayout(False)
        Me.uxToolStripContainer.TopToolStripPanel.ResumeLayout(False)
        Me.uxToolStripContainer.TopToolStripPanel.PerformLayout()
        Me.uxToolStripContainer.ResumeLayout(False)
        Me.uxToolStripContainer.PerformLayout()
        Me.uxStatusStrip.ResumeLayout(False)
        Me.uxStatusStrip.PerformLayout()
        Me.uxgbxFiltros.ResumeLayout(False)
        Me.uxTabFiltros.ResumeLayout(False)
        Me.uxTabPageGeneral.ResumeLayout(False)
        Me.uxTabPageGeneral.PerformLayout()
        Me.uxTabPageGesfemxa.ResumeLayout(False)
        Me.uxTabPageSophia.ResumeLayout(False)
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxToolStripGeneral.ResumeLayout(False)
        Me.uxToolStripGeneral.PerformLayout()
        Me.uxToolStripDatos.ResumeLayout(False)
        Me.uxToolStripDatos.PerformLayout()
        Me.uxToolStripOtros.ResumeLayout(False)
        Me.uxToolStripOtros.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxStatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents uxToolStripStatusLabelFiltro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxToolStripStatusLabelRegistros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxToolStripProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents uxfltNombre As Recursos.FiltroText
    Friend WithEvents uxgbxFiltros As System.Windows.Forms.GroupBox
    Friend WithEvents uxToolStripGeneral As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripButtonNuevo As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonModificar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents uxToolStripButtonSalir As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripDatos As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripButtonFiltrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonBuscar As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonVer As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxbtnBuscar As System.Windows.Forms.Button
    Friend WithEvents uxToolStripContainer As System.Windows.Forms.ToolStripContainer
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxgrd As System.Windows.Forms.DataGridView
    Friend WithEvents uxfltPreguntasErroneas As Recursos.CheckBoxI
    Friend WithEvents uxfltVigenteInternet As Recursos.FiltroCombo
    Friend WithEvents uxfltAnonimo As Recursos.FiltroCombo
    Friend WithEvents uxfltRealizadaPor As Recursos.FiltroCombo
    Friend WithEvents uxfltAsociado As Recursos.FiltroCombo
    Friend WithEvents uxToolStripOtros As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripButtonAsignarEncuestasEnSophia As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxColumnIdEncuesta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumeroPaginas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnAsociado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnRealizadoPor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnModalidades As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnAnonimo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnVigenteInternet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnObsoleta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxTabFiltros As System.Windows.Forms.TabControl
    Friend WithEvents uxTabPageGeneral As System.Windows.Forms.TabPage
    Friend WithEvents uxTabPageSophia As System.Windows.Forms.TabPage
    Friend WithEvents uxTabPageGesfemxa As System.Windows.Forms.TabPage
    Friend WithEvents uxfltPlanes As RecursosFG.FiltroPlanes
    Friend WithEvents uxfltModalidad As Recursos.FiltroList
    Friend WithEvents uxfltModalidadSophia As Recursos.FiltroList
    Friend WithEvents uxfltAñoSophia As Recursos.FiltroList
    Friend WithEvents uxfltAgrupacionSophia As Recursos.FiltroList
    Friend WithEvents uxfltAccionFormativaSophia As Recursos.FiltroBuscar
    Friend WithEvents uxfltConsultorSophia As Recursos.FiltroBuscar
End Class
