<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlEncuestasDetalleCursosForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ControlEncuestasDetalleCursosForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.uxToolStripContainer = New System.Windows.Forms.ToolStripContainer()
        Me.uxStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.uxToolStripStatusLabelFiltro = New System.Windows.Forms.ToolStripStatusLabel()
        Me.uxToolStripStatusLabelRegistros = New System.Windows.Forms.ToolStripStatusLabel()
        Me.uxToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.uxgrd = New System.Windows.Forms.DataGridView()
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxgbxFiltros = New System.Windows.Forms.GroupBox()
        Me.uxTabControl = New System.Windows.Forms.TabControl()
        Me.uxTabPageGesfemxa = New System.Windows.Forms.TabPage()
        Me.uxfltEncuestas = New Recursos.FiltroList()
        Me.uxFiltroCursos = New RecursosFG.FiltroCursos()
        Me.uxFiltroPA = New RecursosFG.FiltroPlanesAcciones()
        Me.uxTabPageFormacionEmpresarial = New System.Windows.Forms.TabPage()
        Me.uxfltEncuestasFE = New Recursos.FiltroList()
        Me.uxbtnBuscar = New System.Windows.Forms.Button()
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
        Me.uxFiltroCursosFE = New RecursosFE.FiltroCursos()
        Me.uxColumnIdEncuestaCurso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdEncuesta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnAño = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoPlan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoPlan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoAccion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoCurso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDenominacionAccion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnModalidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnHoras = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEstadoCurso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaInicio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaFin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEncuesta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnRealizadoPorTexto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnAsociadoATexto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEncuestado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaRealizacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxToolStripContainer.BottomToolStripPanel.SuspendLayout()
        Me.uxToolStripContainer.ContentPanel.SuspendLayout()
        Me.uxToolStripContainer.TopToolStripPanel.SuspendLayout()
        Me.uxToolStripContainer.SuspendLayout()
        Me.uxStatusStrip.SuspendLayout()
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbxFiltros.SuspendLayout()
        Me.uxTabControl.SuspendLayout()
        Me.uxTabPageGesfemxa.SuspendLayout()
        Me.uxTabPageFormacionEmpresarial.SuspendLayout()
        Me.uxToolStripGeneral.SuspendLayout()
        Me.uxToolStripDatos.SuspendLayout()
        Me.SuspendLayout()
        '
        'myInformacionInformes
        '
        Me.myInformacionInformes.CampoEmail = ""
        Me.myInformacionInformes.CampoIdentificador = "IdEncuestaCurso"
        Me.myInformacionInformes.IdOrigenImpresion = 117
        Me.myInformacionInformes.ModuloInformesActivo = True
        Me.myInformacionInformes.MostrarRegistroAvisos = True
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
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxgrd)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxgbxFiltros)
        Me.uxToolStripContainer.ContentPanel.Size = New System.Drawing.Size(1016, 683)
        Me.uxToolStripContainer.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'uxToolStripContainer.LeftToolStripPanel
        '
        Me.uxToolStripContainer.LeftToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uxToolStripContainer.LeftToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripContainer.LeftToolStripPanelVisible = False
        Me.uxToolStripContainer.Location = New System.Drawing.Point(0, 0)
        Me.uxToolStripContainer.Name = "uxToolStripContainer"
        '
        'uxToolStripContainer.RightToolStripPanel
        '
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
        Me.uxToolStripStatusLabelFiltro.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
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
        Me.uxToolStripStatusLabelRegistros.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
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
        'uxgrd
        '
        Me.uxgrd.AllowUserToAddRows = False
        Me.uxgrd.AllowUserToDeleteRows = False
        Me.uxgrd.AllowUserToResizeRows = False
        Me.uxgrd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxgrd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxgrd.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdEncuestaCurso, Me.uxColumnIdEncuesta, Me.uxColumnAño, Me.uxColumnTipoPlan, Me.uxColumnCodigoPlan, Me.uxColumnCodigoAccion, Me.uxColumnCodigoCurso, Me.uxColumnDenominacionAccion, Me.uxColumnModalidad, Me.uxColumnHoras, Me.uxColumnEstadoCurso, Me.uxColumnFechaInicio, Me.uxColumnFechaFin, Me.uxColumnEncuesta, Me.uxColumnRealizadoPorTexto, Me.uxColumnAsociadoATexto, Me.uxColumnEncuestado, Me.uxColumnFechaRealizacion})
        Me.uxgrd.ContextMenuStrip = Me.uxMenuGrid
        Me.uxgrd.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrd.Location = New System.Drawing.Point(3, 240)
        Me.uxgrd.Name = "uxgrd"
        Me.uxgrd.ReadOnly = True
        Me.uxgrd.Size = New System.Drawing.Size(1006, 436)
        Me.uxgrd.TabIndex = 1
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.Grid = Me.uxgrd
        Me.uxMenuGrid.IntegrarMenuAcciones = True
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(186, 230)
        '
        'uxgbxFiltros
        '
        Me.uxgbxFiltros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxFiltros.BackColor = System.Drawing.SystemColors.Control
        Me.uxgbxFiltros.Controls.Add(Me.uxTabControl)
        Me.uxgbxFiltros.Controls.Add(Me.uxbtnBuscar)
        Me.uxgbxFiltros.Location = New System.Drawing.Point(3, -3)
        Me.uxgbxFiltros.Name = "uxgbxFiltros"
        Me.uxgbxFiltros.Size = New System.Drawing.Size(1006, 240)
        Me.uxgbxFiltros.TabIndex = 0
        Me.uxgbxFiltros.TabStop = False
        '
        'uxTabControl
        '
        Me.uxTabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxTabControl.Controls.Add(Me.uxTabPageGesfemxa)
        Me.uxTabControl.Controls.Add(Me.uxTabPageFormacionEmpresarial)
        Me.uxTabControl.Location = New System.Drawing.Point(2, 12)
        Me.uxTabControl.Name = "uxTabControl"
        Me.uxTabControl.SelectedIndex = 0
        Me.uxTabControl.Size = New System.Drawing.Size(934, 225)
        Me.uxTabControl.TabIndex = 4
        '
        'uxTabPageGesfemxa
        '
        Me.uxTabPageGesfemxa.Controls.Add(Me.uxfltEncuestas)
        Me.uxTabPageGesfemxa.Controls.Add(Me.uxFiltroCursos)
        Me.uxTabPageGesfemxa.Controls.Add(Me.uxFiltroPA)
        Me.uxTabPageGesfemxa.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageGesfemxa.Name = "uxTabPageGesfemxa"
        Me.uxTabPageGesfemxa.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageGesfemxa.Size = New System.Drawing.Size(926, 199)
        Me.uxTabPageGesfemxa.TabIndex = 0
        Me.uxTabPageGesfemxa.Text = "Gesfemxa"
        Me.uxTabPageGesfemxa.UseVisualStyleBackColor = True
        '
        'uxfltEncuestas
        '
        Me.uxfltEncuestas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfltEncuestas.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEncuestas.CheckBox.AutoSize = True
        Me.uxfltEncuestas.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEncuestas.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltEncuestas.CheckBox.Name = "uxchkFiltro"
        Me.uxfltEncuestas.CheckBox.Size = New System.Drawing.Size(75, 17)
        Me.uxfltEncuestas.CheckBox.TabIndex = 0
        Me.uxfltEncuestas.CheckBox.Text = "Encuestas"
        Me.uxfltEncuestas.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltEncuestas.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltEncuestas.Estilo = Recursos.FiltroBase.EstiloControl.FiltroList
        Me.uxfltEncuestas.Location = New System.Drawing.Point(483, 70)
        Me.uxfltEncuestas.MargenPanelControles = 0
        Me.uxfltEncuestas.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltEncuestas.MiembroMostrar = Nothing
        Me.uxfltEncuestas.MiembroValor = Nothing
        Me.uxfltEncuestas.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltEncuestas.Name = "uxfltEncuestas"
        Me.uxfltEncuestas.NombreParametro = "@CadenaIdsEncuestas"
        Me.uxfltEncuestas.ProcSelect = Nothing
        Me.uxfltEncuestas.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxfltEncuestas.Size = New System.Drawing.Size(437, 70)
        Me.uxfltEncuestas.TabIndex = 3
        '
        'uxFiltroCursos
        '
        Me.uxFiltroCursos.BackColor = System.Drawing.Color.Transparent
        Me.uxFiltroCursos.DelimitadorCadenasIds = Global.Microsoft.VisualBasic.ChrW(44)
        Me.uxFiltroCursos.Location = New System.Drawing.Point(1, 70)
        Me.uxFiltroCursos.MinimumSize = New System.Drawing.Size(465, 130)
        Me.uxFiltroCursos.Name = "uxFiltroCursos"
        Me.uxFiltroCursos.ProcedimientoCentros = "up_fx_Academias_Select_Corto"
        Me.uxFiltroCursos.ProcedimientoEstados = "up_fx_EstadosCursos_Select"
        Me.uxFiltroCursos.ProcedimientoLugares = "up_fx_Lugares_Select_Corto"
        Me.uxFiltroCursos.QuitarDelimitadorFinalCadenasIds = True
        Me.uxFiltroCursos.Size = New System.Drawing.Size(465, 130)
        Me.uxFiltroCursos.TabIndex = 1
        '
        'uxFiltroPA
        '
        Me.uxFiltroPA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxFiltroPA.BackColor = System.Drawing.Color.Transparent
        Me.uxFiltroPA.DelimitadorCadenasIds = Global.Microsoft.VisualBasic.ChrW(44)
        Me.uxFiltroPA.Location = New System.Drawing.Point(1, -3)
        Me.uxFiltroPA.MostrarFiltrosAvanzados = True
        Me.uxFiltroPA.Name = "uxFiltroPA"
        Me.uxFiltroPA.ProcedimientoAcciones = "up_fx_AccionesFormativas_Select"
        Me.uxFiltroPA.ProcedimientoAnos = "up_fx_Anos_Select"
        Me.uxFiltroPA.ProcedimientoModalidades = "up_fx_Modalidades_Select"
        Me.uxFiltroPA.ProcedimientoPlanes = "up_fx_PlanesFormativos_Select"
        Me.uxFiltroPA.ProcedimientoTiposPlan = "up_fx_TiposPlanes_Select"
        Me.uxFiltroPA.QuitarDelimitadorFinalCadenasIds = True
        Me.uxFiltroPA.Size = New System.Drawing.Size(919, 80)
        Me.uxFiltroPA.TabIndex = 0
        '
        'uxTabPageFormacionEmpresarial
        '
        Me.uxTabPageFormacionEmpresarial.Controls.Add(Me.uxfltEncuestasFE)
        Me.uxTabPageFormacionEmpresarial.Controls.Add(Me.uxFiltroCursosFE)
        Me.uxTabPageFormacionEmpresarial.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageFormacionEmpresarial.Name = "uxTabPageFormacionEmpresarial"
        Me.uxTabPageFormacionEmpresarial.Padding = New System.Windows.Forms.Padding(3)
        Me.uxTabPageFormacionEmpresarial.Size = New System.Drawing.Size(926, 199)
        Me.uxTabPageFormacionEmpresarial.TabIndex = 1
        Me.uxTabPageFormacionEmpresarial.Text = "Sophia"
        Me.uxTabPageFormacionEmpresarial.UseVisualStyleBackColor = True
        '
        'uxfltEncuestasFE
        '
        Me.uxfltEncuestasFE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxfltEncuestasFE.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEncuestasFE.CheckBox.AutoSize = True
        Me.uxfltEncuestasFE.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltEncuestasFE.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltEncuestasFE.CheckBox.Name = "uxchkFiltro"
        Me.uxfltEncuestasFE.CheckBox.Size = New System.Drawing.Size(75, 17)
        Me.uxfltEncuestasFE.CheckBox.TabIndex = 0
        Me.uxfltEncuestasFE.CheckBox.Text = "Encuestas"
        Me.uxfltEncuestasFE.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltEncuestasFE.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltEncuestasFE.Estilo = Recursos.FiltroBase.EstiloControl.FiltroList
        Me.uxfltEncuestasFE.Location = New System.Drawing.Point(6, 120)
        Me.uxfltEncuestasFE.MargenPanelControles = 0
        Me.uxfltEncuestasFE.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltEncuestasFE.MiembroMostrar = Nothing
        Me.uxfltEncuestasFE.MiembroValor = Nothing
        Me.uxfltEncuestasFE.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltEncuestasFE.Name = "uxfltEncuestasFE"
        Me.uxfltEncuestasFE.NombreParametro = "@CadenaIdsEncuestas"
        Me.uxfltEncuestasFE.ProcSelect = Nothing
        Me.uxfltEncuestasFE.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxfltEncuestasFE.Size = New System.Drawing.Size(915, 70)
        Me.uxfltEncuestasFE.TabIndex = 4
        '
        'uxbtnBuscar
        '
        Me.uxbtnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscar.Location = New System.Drawing.Point(939, 179)
        Me.uxbtnBuscar.Name = "uxbtnBuscar"
        Me.uxbtnBuscar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uxbtnBuscar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscar.TabIndex = 2
        Me.uxbtnBuscar.Tag = "Buscar"
        Me.uxbtnBuscar.Text = "Buscar"
        Me.uxbtnBuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.uxbtnBuscar.UseVisualStyleBackColor = True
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
        Me.uxToolStripDatos.Location = New System.Drawing.Point(162, 0)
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
        Me.uxToolStripOtros.Location = New System.Drawing.Point(472, 0)
        Me.uxToolStripOtros.Name = "uxToolStripOtros"
        Me.uxToolStripOtros.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripOtros.Size = New System.Drawing.Size(102, 25)
        Me.uxToolStripOtros.TabIndex = 2
        Me.uxToolStripOtros.Text = "Otros"
        '
        'uxFiltroCursosFE
        '
        Me.uxFiltroCursosFE.BackColor = System.Drawing.Color.Transparent
        Me.uxFiltroCursosFE.Location = New System.Drawing.Point(6, 4)
        Me.uxFiltroCursosFE.Name = "uxFiltroCursosFE"
        Me.uxFiltroCursosFE.Size = New System.Drawing.Size(915, 113)
        Me.uxFiltroCursosFE.TabIndex = 1
        '
        'uxColumnIdEncuestaCurso
        '
        Me.uxColumnIdEncuestaCurso.DataPropertyName = "IdEncuestaCurso"
        Me.uxColumnIdEncuestaCurso.HeaderText = "IdEncuestaCurso"
        Me.uxColumnIdEncuestaCurso.Name = "uxColumnIdEncuestaCurso"
        Me.uxColumnIdEncuestaCurso.ReadOnly = True
        Me.uxColumnIdEncuestaCurso.Visible = False
        '
        'uxColumnIdEncuesta
        '
        Me.uxColumnIdEncuesta.DataPropertyName = "IdEncuesta"
        Me.uxColumnIdEncuesta.HeaderText = "IdEncuesta"
        Me.uxColumnIdEncuesta.Name = "uxColumnIdEncuesta"
        Me.uxColumnIdEncuesta.ReadOnly = True
        Me.uxColumnIdEncuesta.Visible = False
        '
        'uxColumnAño
        '
        Me.uxColumnAño.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnAño.DataPropertyName = "Año"
        Me.uxColumnAño.HeaderText = "Año"
        Me.uxColumnAño.Name = "uxColumnAño"
        Me.uxColumnAño.ReadOnly = True
        Me.uxColumnAño.Width = 35
        '
        'uxColumnTipoPlan
        '
        Me.uxColumnTipoPlan.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnTipoPlan.DataPropertyName = "TipoPlan"
        Me.uxColumnTipoPlan.HeaderText = "T. Plan"
        Me.uxColumnTipoPlan.Name = "uxColumnTipoPlan"
        Me.uxColumnTipoPlan.ReadOnly = True
        Me.uxColumnTipoPlan.Width = 60
        '
        'uxColumnCodigoPlan
        '
        Me.uxColumnCodigoPlan.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnCodigoPlan.DataPropertyName = "CodigoPlan"
        Me.uxColumnCodigoPlan.HeaderText = "C. P."
        Me.uxColumnCodigoPlan.Name = "uxColumnCodigoPlan"
        Me.uxColumnCodigoPlan.ReadOnly = True
        Me.uxColumnCodigoPlan.Width = 40
        '
        'uxColumnCodigoAccion
        '
        Me.uxColumnCodigoAccion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnCodigoAccion.DataPropertyName = "CodigoAccion"
        Me.uxColumnCodigoAccion.HeaderText = "C. A."
        Me.uxColumnCodigoAccion.Name = "uxColumnCodigoAccion"
        Me.uxColumnCodigoAccion.ReadOnly = True
        Me.uxColumnCodigoAccion.Width = 40
        '
        'uxColumnCodigoCurso
        '
        Me.uxColumnCodigoCurso.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnCodigoCurso.DataPropertyName = "CodigoCurso"
        Me.uxColumnCodigoCurso.HeaderText = "C. C."
        Me.uxColumnCodigoCurso.Name = "uxColumnCodigoCurso"
        Me.uxColumnCodigoCurso.ReadOnly = True
        Me.uxColumnCodigoCurso.Width = 40
        '
        'uxColumnDenominacionAccion
        '
        Me.uxColumnDenominacionAccion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnDenominacionAccion.DataPropertyName = "DenominacionAccion"
        Me.uxColumnDenominacionAccion.HeaderText = "Denominación"
        Me.uxColumnDenominacionAccion.Name = "uxColumnDenominacionAccion"
        Me.uxColumnDenominacionAccion.ReadOnly = True
        Me.uxColumnDenominacionAccion.Width = 200
        '
        'uxColumnModalidad
        '
        Me.uxColumnModalidad.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnModalidad.DataPropertyName = "Modalidad"
        Me.uxColumnModalidad.HeaderText = "Modalidad"
        Me.uxColumnModalidad.Name = "uxColumnModalidad"
        Me.uxColumnModalidad.ReadOnly = True
        Me.uxColumnModalidad.Width = 70
        '
        'uxColumnHoras
        '
        Me.uxColumnHoras.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnHoras.DataPropertyName = "Horas"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.uxColumnHoras.DefaultCellStyle = DataGridViewCellStyle1
        Me.uxColumnHoras.HeaderText = "H."
        Me.uxColumnHoras.Name = "uxColumnHoras"
        Me.uxColumnHoras.ReadOnly = True
        Me.uxColumnHoras.Width = 30
        '
        'uxColumnEstadoCurso
        '
        Me.uxColumnEstadoCurso.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnEstadoCurso.DataPropertyName = "EstadoCurso"
        Me.uxColumnEstadoCurso.HeaderText = "Estado"
        Me.uxColumnEstadoCurso.Name = "uxColumnEstadoCurso"
        Me.uxColumnEstadoCurso.ReadOnly = True
        Me.uxColumnEstadoCurso.Width = 70
        '
        'uxColumnFechaInicio
        '
        Me.uxColumnFechaInicio.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFechaInicio.DataPropertyName = "FechaInicio"
        Me.uxColumnFechaInicio.HeaderText = "F. inicio"
        Me.uxColumnFechaInicio.Name = "uxColumnFechaInicio"
        Me.uxColumnFechaInicio.ReadOnly = True
        Me.uxColumnFechaInicio.Width = 70
        '
        'uxColumnFechaFin
        '
        Me.uxColumnFechaFin.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFechaFin.DataPropertyName = "FechaFin"
        Me.uxColumnFechaFin.HeaderText = "F. fin"
        Me.uxColumnFechaFin.Name = "uxColumnFechaFin"
        Me.uxColumnFechaFin.ReadOnly = True
        Me.uxColumnFechaFin.Width = 70
        '
        'uxColumnEncuesta
        '
        Me.uxColumnEncuesta.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnEncuesta.DataPropertyName = "Encuesta"
        Me.uxColumnEncuesta.HeaderText = "Encuesta"
        Me.uxColumnEncuesta.Name = "uxColumnEncuesta"
        Me.uxColumnEncuesta.ReadOnly = True
        Me.uxColumnEncuesta.Width = 180
        '
        'uxColumnRealizadoPorTexto
        '
        Me.uxColumnRealizadoPorTexto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnRealizadoPorTexto.DataPropertyName = "RealizadoPorTexto"
        Me.uxColumnRealizadoPorTexto.HeaderText = "Realizada por"
        Me.uxColumnRealizadoPorTexto.Name = "uxColumnRealizadoPorTexto"
        Me.uxColumnRealizadoPorTexto.ReadOnly = True
        '
        'uxColumnAsociadoATexto
        '
        Me.uxColumnAsociadoATexto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnAsociadoATexto.DataPropertyName = "AsociadoATexto"
        Me.uxColumnAsociadoATexto.HeaderText = "Asociada a"
        Me.uxColumnAsociadoATexto.Name = "uxColumnAsociadoATexto"
        Me.uxColumnAsociadoATexto.ReadOnly = True
        '
        'uxColumnEncuestado
        '
        Me.uxColumnEncuestado.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnEncuestado.DataPropertyName = "Encuestado"
        Me.uxColumnEncuestado.HeaderText = "Encuestado"
        Me.uxColumnEncuestado.Name = "uxColumnEncuestado"
        Me.uxColumnEncuestado.ReadOnly = True
        Me.uxColumnEncuestado.Width = 200
        '
        'uxColumnFechaRealizacion
        '
        Me.uxColumnFechaRealizacion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uxColumnFechaRealizacion.DataPropertyName = "FechaRealizacion"
        Me.uxColumnFechaRealizacion.HeaderText = "F. Realización"
        Me.uxColumnFechaRealizacion.Name = "uxColumnFechaRealizacion"
        Me.uxColumnFechaRealizacion.ReadOnly = True
        '
        'ControlEncuestasDetalleCursosForm
        '
        Me.Alto = 300
        Me.Ancho = 300
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonBuscar = Me.uxbtnBuscar
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxToolStripContainer)
        Me.DarFormatoAlGrid = False
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridModoSeleccion = Me.uxgrd
        Me.GridPrincipal = Me.uxgrd
        Me.GroupBoxFiltros = Me.uxgbxFiltros
        Me.InformacionNotificaciones.CampoDescripcionRegistro = Nothing
        Me.InformacionNotificaciones.CampoIdIdentidad = Nothing
        Me.InformacionNotificaciones.CampoIdRegistro = Nothing
        Me.InformacionNotificaciones.CampoIdSociedad = Nothing
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(480, 320)
        Me.Name = "ControlEncuestasDetalleCursosForm"
        Me.NombreId = "@IdEncuestaCurso"
        Me.NombreIdRegistro = "IdEncuestaCurso"
        Me.NombreMostrarModoSeleccion = "nombrecurso"
        Me.NombreValorModoSeleccion = "idcurso"
        Me.Posicion = New System.Drawing.Point(15, 15)
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_en_EncuestasCurso_Select"
        Me.ProcUpdate = ""
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "CheckBoxes16"
        Me.Text = "Detalles de encuestas de cursos"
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
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbxFiltros.ResumeLayout(False)
        Me.uxTabControl.ResumeLayout(False)
        Me.uxTabPageGesfemxa.ResumeLayout(False)
        Me.uxTabPageFormacionEmpresarial.ResumeLayout(False)
        Me.uxToolStripGeneral.ResumeLayout(False)
        Me.uxToolStripGeneral.PerformLayout()
        Me.uxToolStripDatos.ResumeLayout(False)
        Me.uxToolStripDatos.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxStatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents uxToolStripStatusLabelFiltro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxToolStripStatusLabelRegistros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents uxToolStripProgressBar As System.Windows.Forms.ToolStripProgressBar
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
    Friend WithEvents uxFiltroCursos As RecursosFG.FiltroCursos
    Friend WithEvents uxFiltroPA As RecursosFG.FiltroPlanesAcciones
    Friend WithEvents uxToolStripOtros As System.Windows.Forms.ToolStrip
    Friend WithEvents uxfltEncuestas As Recursos.FiltroList
    Friend WithEvents uxTabControl As System.Windows.Forms.TabControl
    Friend WithEvents uxTabPageGesfemxa As System.Windows.Forms.TabPage
    Friend WithEvents uxTabPageFormacionEmpresarial As System.Windows.Forms.TabPage
    Friend WithEvents uxfltEncuestasFE As Recursos.FiltroList
    Friend WithEvents uxFiltroCursosFE As RecursosFE.FiltroCursos
    Friend WithEvents uxColumnIdEncuestaCurso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdEncuesta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnAño As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoPlan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoPlan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoAccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoCurso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDenominacionAccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnModalidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHoras As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEstadoCurso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaInicio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaFin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEncuesta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnRealizadoPorTexto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnAsociadoATexto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEncuestado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaRealizacion As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
