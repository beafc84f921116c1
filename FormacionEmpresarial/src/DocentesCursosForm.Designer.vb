<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocentesCursosForm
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DocentesCursosForm))
        Me.uxToolStripContainer = New System.Windows.Forms.ToolStripContainer
        Me.uxStatusStrip = New System.Windows.Forms.StatusStrip
        Me.uxToolStripStatusLabelFiltro = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxToolStripStatusLabelRegistros = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar
        Me.uxgrd = New System.Windows.Forms.DataGridView
        Me.uxgbxFiltros = New System.Windows.Forms.GroupBox
        Me.uxfltTipoLaboral = New Recursos.FiltroCombo
        Me.uxfltModalidadDocente = New Recursos.FiltroList
        Me.uxcmbConIncidencias = New Recursos.FiltroCombo
        Me.uxfltTipoContrato = New Recursos.FiltroCombo
        Me.uxfltFechaComunicadoAsesoria = New Recursos.FiltroDateDesdeHasta
        Me.uxtxtDocumentoDocente = New Recursos.FiltroText
        Me.uxfltNombreDocente = New Recursos.FiltroText
        Me.uxFiltroCursos = New RecursosFE.FiltroCursos
        Me.uxbtnBuscar = New System.Windows.Forms.Button
        Me.uxToolStripGeneral = New System.Windows.Forms.ToolStrip
        Me.uxToolStripButtonNuevo = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonVer = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonModificar = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonEliminar = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.uxToolStripButtonSalir = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripDatos = New System.Windows.Forms.ToolStrip
        Me.uxToolStripButtonFiltrar = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonBuscar = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripOtros = New System.Windows.Forms.ToolStrip
        Me.uxToolStripButtonVerIncidencias = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonDatosAsesoria = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonAltaDocentePlataforma = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonVerAlertas = New System.Windows.Forms.ToolStripButton
        Me.uxToolStripButtonCosteDocente = New System.Windows.Forms.ToolStripButton
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxColumnIdCurso = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdCursoDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnAno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTipoProducto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCodigoAccion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDenominacion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTipoAccion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnModalidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnHoras = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCodigoCurso = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnEstado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnProvincia = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnPoblacion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaInicio = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaFin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnNombreCompletoDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDocumentoDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnUsuarioWeb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnClaveWeb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTelefonoDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTelefonoMovilDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDireccionDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCodigoPostalDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnProvinciaDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnPoblacionDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTipoContrato = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCosteDocente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaComunicadoAsesoria = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaEnviadoContrato = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaRecibidoContrato = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTipoEstadoPlataforma = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnConIncidencias = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxToolStripContainer.BottomToolStripPanel.SuspendLayout()
        Me.uxToolStripContainer.ContentPanel.SuspendLayout()
        Me.uxToolStripContainer.TopToolStripPanel.SuspendLayout()
        Me.uxToolStripContainer.SuspendLayout()
        Me.uxStatusStrip.SuspendLayout()
        CType(Me.uxgrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbxFiltros.SuspendLayout()
        Me.uxToolStripGeneral.SuspendLayout()
        Me.uxToolStripDatos.SuspendLayout()
        Me.uxToolStripOtros.SuspendLayout()
        Me.SuspendLayout()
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
        Me.uxgrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdCurso, Me.uxColumnIdCursoDocente, Me.uxColumnIdDocente, Me.uxColumnAno, Me.uxColumnTipoProducto, Me.uxColumnCodigoAccion, Me.uxColumnDenominacion, Me.uxColumnTipoAccion, Me.uxColumnModalidad, Me.uxColumnHoras, Me.uxColumnCodigoCurso, Me.uxColumnEstado, Me.uxColumnProvincia, Me.uxColumnPoblacion, Me.uxColumnFechaInicio, Me.uxColumnFechaFin, Me.uxColumnNombreCompletoDocente, Me.uxColumnDocumentoDocente, Me.uxColumnUsuarioWeb, Me.uxColumnClaveWeb, Me.uxColumnTelefonoDocente, Me.uxColumnTelefonoMovilDocente, Me.uxColumnDireccionDocente, Me.uxColumnCodigoPostalDocente, Me.uxColumnProvinciaDocente, Me.uxColumnPoblacionDocente, Me.uxColumnTipoContrato, Me.uxColumnCosteDocente, Me.uxColumnFechaComunicadoAsesoria, Me.uxColumnFechaEnviadoContrato, Me.uxColumnFechaRecibidoContrato, Me.uxColumnTipoEstadoPlataforma, Me.uxColumnConIncidencias})
        Me.uxgrd.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrd.Location = New System.Drawing.Point(3, 218)
        Me.uxgrd.Name = "uxgrd"
        Me.uxgrd.ReadOnly = True
        Me.uxgrd.Size = New System.Drawing.Size(1006, 460)
        Me.uxgrd.TabIndex = 1
        '
        'uxgbxFiltros
        '
        Me.uxgbxFiltros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxFiltros.BackColor = System.Drawing.SystemColors.Control
        Me.uxgbxFiltros.Controls.Add(Me.uxfltTipoLaboral)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltModalidadDocente)
        Me.uxgbxFiltros.Controls.Add(Me.uxcmbConIncidencias)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltTipoContrato)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltFechaComunicadoAsesoria)
        Me.uxgbxFiltros.Controls.Add(Me.uxtxtDocumentoDocente)
        Me.uxgbxFiltros.Controls.Add(Me.uxfltNombreDocente)
        Me.uxgbxFiltros.Controls.Add(Me.uxFiltroCursos)
        Me.uxgbxFiltros.Controls.Add(Me.uxbtnBuscar)
        Me.uxgbxFiltros.Location = New System.Drawing.Point(3, 3)
        Me.uxgbxFiltros.Name = "uxgbxFiltros"
        Me.uxgbxFiltros.Size = New System.Drawing.Size(1006, 209)
        Me.uxgbxFiltros.TabIndex = 0
        Me.uxgbxFiltros.TabStop = False
        '
        'uxfltTipoLaboral
        '
        Me.uxfltTipoLaboral.AnadirElementoSinAsignar = True
        Me.uxfltTipoLaboral.AutoCargarDatos = True
        Me.uxfltTipoLaboral.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoLaboral.CheckBox.AutoSize = True
        Me.uxfltTipoLaboral.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoLaboral.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltTipoLaboral.CheckBox.Name = "uxchkFiltro"
        Me.uxfltTipoLaboral.CheckBox.Size = New System.Drawing.Size(96, 17)
        Me.uxfltTipoLaboral.CheckBox.TabIndex = 0
        Me.uxfltTipoLaboral.CheckBox.Text = "Tipo de laboral"
        Me.uxfltTipoLaboral.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltTipoLaboral.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltTipoLaboral.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltTipoLaboral.Estilo = Recursos.FiltroBase.EstiloControl.SinApariencia
        Me.uxfltTipoLaboral.Location = New System.Drawing.Point(664, 177)
        Me.uxfltTipoLaboral.MargenPanelControles = -20
        Me.uxfltTipoLaboral.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltTipoLaboral.MiembroMostrar = "Nombre"
        Me.uxfltTipoLaboral.MiembroValor = "IdTipo"
        Me.uxfltTipoLaboral.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltTipoLaboral.Name = "uxfltTipoLaboral"
        Me.uxfltTipoLaboral.NombreParametro = "@IdTipoLaboral"
        Me.uxfltTipoLaboral.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "30"))
        Me.uxfltTipoLaboral.ProcSelect = "up_fe_Tipos_Select"
        Me.uxfltTipoLaboral.Size = New System.Drawing.Size(257, 24)
        Me.uxfltTipoLaboral.TabIndex = 13
        Me.uxfltTipoLaboral.Visible = False
        '
        'uxfltModalidadDocente
        '
        Me.uxfltModalidadDocente.AutoCargarDatos = True
        Me.uxfltModalidadDocente.BackColor = System.Drawing.Color.Transparent
        Me.uxfltModalidadDocente.CheckBox.AutoSize = True
        Me.uxfltModalidadDocente.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltModalidadDocente.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltModalidadDocente.CheckBox.Name = "uxchkFiltro"
        Me.uxfltModalidadDocente.CheckBox.Size = New System.Drawing.Size(116, 17)
        Me.uxfltModalidadDocente.CheckBox.TabIndex = 0
        Me.uxfltModalidadDocente.CheckBox.Text = "Modalidad docente"
        Me.uxfltModalidadDocente.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltModalidadDocente.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltModalidadDocente.Estilo = Recursos.FiltroBase.EstiloControl.SinApariencia
        Me.uxfltModalidadDocente.Location = New System.Drawing.Point(361, 129)
        Me.uxfltModalidadDocente.MargenPanelControles = 0
        Me.uxfltModalidadDocente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltModalidadDocente.MiembroMostrar = "Nombre"
        Me.uxfltModalidadDocente.MiembroValor = "IdTipo"
        Me.uxfltModalidadDocente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltModalidadDocente.Name = "uxfltModalidadDocente"
        Me.uxfltModalidadDocente.NombreParametro = "@IdsTipoModalidadDocente"
        Me.uxfltModalidadDocente.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "@IdTipoDefinicion", System.Data.DataRowVersion.Current, "4"))
        Me.uxfltModalidadDocente.ProcSelect = "up_fe_Tipos_Select"
        Me.uxfltModalidadDocente.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.uxfltModalidadDocente.Size = New System.Drawing.Size(290, 48)
        Me.uxfltModalidadDocente.TabIndex = 12
        '
        'uxcmbConIncidencias
        '
        Me.uxcmbConIncidencias.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbConIncidencias.CargarConSiNo = True
        Me.uxcmbConIncidencias.CheckBox.AutoSize = True
        Me.uxcmbConIncidencias.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbConIncidencias.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbConIncidencias.CheckBox.Name = "uxchkFiltro"
        Me.uxcmbConIncidencias.CheckBox.Size = New System.Drawing.Size(99, 17)
        Me.uxcmbConIncidencias.CheckBox.TabIndex = 0
        Me.uxcmbConIncidencias.CheckBox.Text = "Con incidencias"
        Me.uxcmbConIncidencias.CheckBox.UseVisualStyleBackColor = False
        Me.uxcmbConIncidencias.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbConIncidencias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbConIncidencias.Estilo = Recursos.FiltroBase.EstiloControl.SinApariencia
        Me.uxcmbConIncidencias.Location = New System.Drawing.Point(664, 130)
        Me.uxcmbConIncidencias.MargenPanelControles = -18
        Me.uxcmbConIncidencias.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbConIncidencias.MiembroMostrar = ""
        Me.uxcmbConIncidencias.MiembroValor = ""
        Me.uxcmbConIncidencias.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbConIncidencias.Name = "uxcmbConIncidencias"
        Me.uxcmbConIncidencias.NombreParametro = "@ConIncidencias"
        Me.uxcmbConIncidencias.ProcSelect = Nothing
        Me.uxcmbConIncidencias.Size = New System.Drawing.Size(151, 24)
        Me.uxcmbConIncidencias.TabIndex = 11
        '
        'uxfltTipoContrato
        '
        Me.uxfltTipoContrato.AnadirElementoSinAsignar = True
        Me.uxfltTipoContrato.AutoCargarDatos = True
        Me.uxfltTipoContrato.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoContrato.CheckBox.AutoSize = True
        Me.uxfltTipoContrato.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltTipoContrato.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltTipoContrato.CheckBox.Name = "uxchkFiltro"
        Me.uxfltTipoContrato.CheckBox.Size = New System.Drawing.Size(105, 17)
        Me.uxfltTipoContrato.CheckBox.TabIndex = 0
        Me.uxfltTipoContrato.CheckBox.Text = "Tipo de contrato"
        Me.uxfltTipoContrato.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltTipoContrato.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltTipoContrato.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxfltTipoContrato.Estilo = Recursos.FiltroBase.EstiloControl.SinApariencia
        Me.uxfltTipoContrato.Location = New System.Drawing.Point(360, 177)
        Me.uxfltTipoContrato.MargenPanelControles = 0
        Me.uxfltTipoContrato.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltTipoContrato.MiembroMostrar = "Nombre"
        Me.uxfltTipoContrato.MiembroValor = "IdTipo"
        Me.uxfltTipoContrato.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltTipoContrato.Name = "uxfltTipoContrato"
        Me.uxfltTipoContrato.NombreParametro = "@IdTipoContrato"
        Me.uxfltTipoContrato.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", System.Data.SqlDbType.Int, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, "29"))
        Me.uxfltTipoContrato.ProcSelect = "up_fe_Tipos_Select"
        Me.uxfltTipoContrato.Size = New System.Drawing.Size(291, 24)
        Me.uxfltTipoContrato.TabIndex = 4
        '
        'uxfltFechaComunicadoAsesoria
        '
        Me.uxfltFechaComunicadoAsesoria.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaComunicadoAsesoria.CheckBox.AutoSize = True
        Me.uxfltFechaComunicadoAsesoria.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltFechaComunicadoAsesoria.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltFechaComunicadoAsesoria.CheckBox.Name = "uxchkFiltro"
        Me.uxfltFechaComunicadoAsesoria.CheckBox.Size = New System.Drawing.Size(105, 17)
        Me.uxfltFechaComunicadoAsesoria.CheckBox.TabIndex = 0
        Me.uxfltFechaComunicadoAsesoria.CheckBox.Text = "F. com. asesoría"
        Me.uxfltFechaComunicadoAsesoria.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltFechaComunicadoAsesoria.ColorFocoDesde = System.Drawing.Color.LightCyan
        Me.uxfltFechaComunicadoAsesoria.ColorFocoHasta = System.Drawing.Color.LightCyan
        Me.uxfltFechaComunicadoAsesoria.DiaInicialDesde = Recursos.DateTimePickerI.TipoDiaInicial.PrimerDiaTrimestre
        Me.uxfltFechaComunicadoAsesoria.DiaInicialHasta = Recursos.DateTimePickerI.TipoDiaInicial.PrimerDiaTrimestre
        Me.uxfltFechaComunicadoAsesoria.Estilo = Recursos.FiltroBase.EstiloControl.SinApariencia
        Me.uxfltFechaComunicadoAsesoria.FormatDesde = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaComunicadoAsesoria.FormatHasta = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxfltFechaComunicadoAsesoria.Location = New System.Drawing.Point(9, 177)
        Me.uxfltFechaComunicadoAsesoria.MargenPanelControles = 25
        Me.uxfltFechaComunicadoAsesoria.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltFechaComunicadoAsesoria.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltFechaComunicadoAsesoria.Name = "uxfltFechaComunicadoAsesoria"
        Me.uxfltFechaComunicadoAsesoria.NombreParametroDesde = "@FechaComunicadoAsesoriaDesde"
        Me.uxfltFechaComunicadoAsesoria.NombreParametroHasta = "@FechaComunicadoAsesoriaHasta"
        Me.uxfltFechaComunicadoAsesoria.Size = New System.Drawing.Size(342, 24)
        Me.uxfltFechaComunicadoAsesoria.TabIndex = 3
        '
        'uxtxtDocumentoDocente
        '
        Me.uxtxtDocumentoDocente.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtDocumentoDocente.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtDocumentoDocente.CheckBox.AutoSize = True
        Me.uxtxtDocumentoDocente.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtDocumentoDocente.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtDocumentoDocente.CheckBox.Name = "uxchkFiltro"
        Me.uxtxtDocumentoDocente.CheckBox.Size = New System.Drawing.Size(139, 17)
        Me.uxtxtDocumentoDocente.CheckBox.TabIndex = 0
        Me.uxtxtDocumentoDocente.CheckBox.Text = "Documento del docente"
        Me.uxtxtDocumentoDocente.CheckBox.UseVisualStyleBackColor = False
        Me.uxtxtDocumentoDocente.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtDocumentoDocente.Estilo = Recursos.FiltroBase.EstiloControl.SinApariencia
        Me.uxtxtDocumentoDocente.Location = New System.Drawing.Point(9, 153)
        Me.uxtxtDocumentoDocente.MargenPanelControles = 30
        Me.uxtxtDocumentoDocente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtDocumentoDocente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtDocumentoDocente.Name = "uxtxtDocumentoDocente"
        Me.uxtxtDocumentoDocente.NombreParametro = "@DocumentoDocente"
        Me.uxtxtDocumentoDocente.Size = New System.Drawing.Size(342, 24)
        Me.uxtxtDocumentoDocente.TabIndex = 2
        Me.uxtxtDocumentoDocente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtDocumentoDocente.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.I_Comienza_Por
        Me.uxtxtDocumentoDocente.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cadena
        '
        'uxfltNombreDocente
        '
        Me.uxfltNombreDocente.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNombreDocente.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxfltNombreDocente.CheckBox.AutoSize = True
        Me.uxfltNombreDocente.CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.uxfltNombreDocente.CheckBox.Location = New System.Drawing.Point(0, 3)
        Me.uxfltNombreDocente.CheckBox.Name = "uxchkFiltro"
        Me.uxfltNombreDocente.CheckBox.Size = New System.Drawing.Size(122, 17)
        Me.uxfltNombreDocente.CheckBox.TabIndex = 0
        Me.uxfltNombreDocente.CheckBox.Text = "Nombre del docente"
        Me.uxfltNombreDocente.CheckBox.UseVisualStyleBackColor = False
        Me.uxfltNombreDocente.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxfltNombreDocente.Estilo = Recursos.FiltroBase.EstiloControl.SinApariencia
        Me.uxfltNombreDocente.Location = New System.Drawing.Point(9, 129)
        Me.uxfltNombreDocente.MargenPanelControles = 15
        Me.uxfltNombreDocente.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltNombreDocente.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltNombreDocente.Name = "uxfltNombreDocente"
        Me.uxfltNombreDocente.NombreParametro = "@NombreDocente"
        Me.uxfltNombreDocente.Size = New System.Drawing.Size(342, 24)
        Me.uxfltNombreDocente.TabIndex = 1
        Me.uxfltNombreDocente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltNombreDocente.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.I_Comienza_Por
        Me.uxfltNombreDocente.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Cadena
        '
        'uxFiltroCursos
        '
        Me.uxFiltroCursos.BackColor = System.Drawing.Color.Transparent
        Me.uxFiltroCursos.Location = New System.Drawing.Point(8, 14)
        Me.uxFiltroCursos.Name = "uxFiltroCursos"
        Me.uxFiltroCursos.Size = New System.Drawing.Size(928, 113)
        Me.uxFiltroCursos.TabIndex = 0
        '
        'uxbtnBuscar
        '
        Me.uxbtnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnBuscar.Location = New System.Drawing.Point(939, 148)
        Me.uxbtnBuscar.Name = "uxbtnBuscar"
        Me.uxbtnBuscar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uxbtnBuscar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnBuscar.TabIndex = 5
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
        Me.uxToolStripOtros.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxToolStripButtonVerIncidencias, Me.uxToolStripButtonDatosAsesoria, Me.uxToolStripButtonAltaDocentePlataforma, Me.uxToolStripButtonVerAlertas, Me.uxToolStripButtonCosteDocente})
        Me.uxToolStripOtros.Location = New System.Drawing.Point(182, 0)
        Me.uxToolStripOtros.Name = "uxToolStripOtros"
        Me.uxToolStripOtros.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripOtros.Size = New System.Drawing.Size(118, 27)
        Me.uxToolStripOtros.TabIndex = 4
        Me.uxToolStripOtros.Text = "Otros"
        '
        'uxToolStripButtonVerIncidencias
        '
        Me.uxToolStripButtonVerIncidencias.AutoSize = False
        Me.uxToolStripButtonVerIncidencias.AutoToolTip = False
        Me.uxToolStripButtonVerIncidencias.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVerIncidencias.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonVerIncidencias.Name = "uxToolStripButtonVerIncidencias"
        Me.uxToolStripButtonVerIncidencias.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonVerIncidencias.Tag = ""
        Me.uxToolStripButtonVerIncidencias.Text = "AtencionVerde16"
        Me.uxToolStripButtonVerIncidencias.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonVerIncidencias.ToolTipText = "Ver incidencias"
        '
        'uxToolStripButtonDatosAsesoria
        '
        Me.uxToolStripButtonDatosAsesoria.AutoSize = False
        Me.uxToolStripButtonDatosAsesoria.AutoToolTip = False
        Me.uxToolStripButtonDatosAsesoria.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonDatosAsesoria.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonDatosAsesoria.Name = "uxToolStripButtonDatosAsesoria"
        Me.uxToolStripButtonDatosAsesoria.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonDatosAsesoria.Tag = ""
        Me.uxToolStripButtonDatosAsesoria.Text = "CasaVerde16"
        Me.uxToolStripButtonDatosAsesoria.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonDatosAsesoria.ToolTipText = "Datos de asesoría"
        '
        'uxToolStripButtonAltaDocentePlataforma
        '
        Me.uxToolStripButtonAltaDocentePlataforma.AutoSize = False
        Me.uxToolStripButtonAltaDocentePlataforma.AutoToolTip = False
        Me.uxToolStripButtonAltaDocentePlataforma.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonAltaDocentePlataforma.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonAltaDocentePlataforma.Name = "uxToolStripButtonAltaDocentePlataforma"
        Me.uxToolStripButtonAltaDocentePlataforma.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonAltaDocentePlataforma.Tag = ""
        Me.uxToolStripButtonAltaDocentePlataforma.Text = "PersonaAsignar16"
        Me.uxToolStripButtonAltaDocentePlataforma.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonAltaDocentePlataforma.ToolTipText = "Alta de docente en la plataforma"
        '
        'uxToolStripButtonVerAlertas
        '
        Me.uxToolStripButtonVerAlertas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonVerAlertas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonVerAlertas.Name = "uxToolStripButtonVerAlertas"
        Me.uxToolStripButtonVerAlertas.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonVerAlertas.Text = "Atencion16"
        Me.uxToolStripButtonVerAlertas.ToolTipText = "Ver alertas"
        '
        'uxToolStripButtonCosteDocente
        '
        Me.uxToolStripButtonCosteDocente.AutoSize = False
        Me.uxToolStripButtonCosteDocente.AutoToolTip = False
        Me.uxToolStripButtonCosteDocente.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.uxToolStripButtonCosteDocente.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.uxToolStripButtonCosteDocente.Name = "uxToolStripButtonCosteDocente"
        Me.uxToolStripButtonCosteDocente.Size = New System.Drawing.Size(23, 24)
        Me.uxToolStripButtonCosteDocente.Tag = ""
        Me.uxToolStripButtonCosteDocente.Text = "Dinero16"
        Me.uxToolStripButtonCosteDocente.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.uxToolStripButtonCosteDocente.ToolTipText = "Coste docente"
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.Grid = Me.uxgrd
        Me.uxMenuGrid.IntegrarMenuAcciones = True
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
        '
        'uxColumnIdCurso
        '
        Me.uxColumnIdCurso.DataPropertyName = "IdCurso"
        Me.uxColumnIdCurso.HeaderText = "IdCurso"
        Me.uxColumnIdCurso.Name = "uxColumnIdCurso"
        Me.uxColumnIdCurso.ReadOnly = True
        Me.uxColumnIdCurso.Visible = False
        '
        'uxColumnIdCursoDocente
        '
        Me.uxColumnIdCursoDocente.DataPropertyName = "IdCursoDocente"
        Me.uxColumnIdCursoDocente.HeaderText = "IdCursoDocente"
        Me.uxColumnIdCursoDocente.Name = "uxColumnIdCursoDocente"
        Me.uxColumnIdCursoDocente.ReadOnly = True
        Me.uxColumnIdCursoDocente.Visible = False
        '
        'uxColumnIdDocente
        '
        Me.uxColumnIdDocente.DataPropertyName = "IdDocente"
        Me.uxColumnIdDocente.HeaderText = "IdDocente"
        Me.uxColumnIdDocente.Name = "uxColumnIdDocente"
        Me.uxColumnIdDocente.ReadOnly = True
        Me.uxColumnIdDocente.Visible = False
        '
        'uxColumnAno
        '
        Me.uxColumnAno.DataPropertyName = "Ano"
        Me.uxColumnAno.HeaderText = "Ano"
        Me.uxColumnAno.Name = "uxColumnAno"
        Me.uxColumnAno.ReadOnly = True
        '
        'uxColumnTipoProducto
        '
        Me.uxColumnTipoProducto.DataPropertyName = "TipoProducto"
        Me.uxColumnTipoProducto.HeaderText = "Tipo producto"
        Me.uxColumnTipoProducto.Name = "uxColumnTipoProducto"
        Me.uxColumnTipoProducto.ReadOnly = True
        '
        'uxColumnCodigoAccion
        '
        Me.uxColumnCodigoAccion.DataPropertyName = "CodigoAccion"
        Me.uxColumnCodigoAccion.HeaderText = "Código acción"
        Me.uxColumnCodigoAccion.Name = "uxColumnCodigoAccion"
        Me.uxColumnCodigoAccion.ReadOnly = True
        '
        'uxColumnDenominacion
        '
        Me.uxColumnDenominacion.DataPropertyName = "Denominacion"
        Me.uxColumnDenominacion.HeaderText = "Denominación"
        Me.uxColumnDenominacion.Name = "uxColumnDenominacion"
        Me.uxColumnDenominacion.ReadOnly = True
        '
        'uxColumnTipoAccion
        '
        Me.uxColumnTipoAccion.DataPropertyName = "TipoAccion"
        Me.uxColumnTipoAccion.HeaderText = "Tipo acción"
        Me.uxColumnTipoAccion.Name = "uxColumnTipoAccion"
        Me.uxColumnTipoAccion.ReadOnly = True
        '
        'uxColumnModalidad
        '
        Me.uxColumnModalidad.DataPropertyName = "Modalidad"
        Me.uxColumnModalidad.HeaderText = "Modalidad"
        Me.uxColumnModalidad.Name = "uxColumnModalidad"
        Me.uxColumnModalidad.ReadOnly = True
        '
        'uxColumnHoras
        '
        Me.uxColumnHoras.DataPropertyName = "Horas"
        Me.uxColumnHoras.HeaderText = "Horas"
        Me.uxColumnHoras.Name = "uxColumnHoras"
        Me.uxColumnHoras.ReadOnly = True
        '
        'uxColumnCodigoCurso
        '
        Me.uxColumnCodigoCurso.DataPropertyName = "CodigoCurso"
        Me.uxColumnCodigoCurso.HeaderText = "Código curso"
        Me.uxColumnCodigoCurso.Name = "uxColumnCodigoCurso"
        Me.uxColumnCodigoCurso.ReadOnly = True
        '
        'uxColumnEstado
        '
        Me.uxColumnEstado.DataPropertyName = "Estado"
        Me.uxColumnEstado.HeaderText = "Estado"
        Me.uxColumnEstado.Name = "uxColumnEstado"
        Me.uxColumnEstado.ReadOnly = True
        '
        'uxColumnProvincia
        '
        Me.uxColumnProvincia.DataPropertyName = "Provincia"
        Me.uxColumnProvincia.HeaderText = "Provincia"
        Me.uxColumnProvincia.Name = "uxColumnProvincia"
        Me.uxColumnProvincia.ReadOnly = True
        '
        'uxColumnPoblacion
        '
        Me.uxColumnPoblacion.DataPropertyName = "Poblacion"
        Me.uxColumnPoblacion.HeaderText = "Población"
        Me.uxColumnPoblacion.Name = "uxColumnPoblacion"
        Me.uxColumnPoblacion.ReadOnly = True
        '
        'uxColumnFechaInicio
        '
        Me.uxColumnFechaInicio.DataPropertyName = "FechaInicio"
        Me.uxColumnFechaInicio.HeaderText = "Fecha inicio"
        Me.uxColumnFechaInicio.Name = "uxColumnFechaInicio"
        Me.uxColumnFechaInicio.ReadOnly = True
        '
        'uxColumnFechaFin
        '
        Me.uxColumnFechaFin.DataPropertyName = "FechaFin"
        Me.uxColumnFechaFin.HeaderText = "Fecha fin"
        Me.uxColumnFechaFin.Name = "uxColumnFechaFin"
        Me.uxColumnFechaFin.ReadOnly = True
        '
        'uxColumnNombreCompletoDocente
        '
        Me.uxColumnNombreCompletoDocente.DataPropertyName = "NombreCompletoDocente"
        Me.uxColumnNombreCompletoDocente.HeaderText = "Nombre docente"
        Me.uxColumnNombreCompletoDocente.Name = "uxColumnNombreCompletoDocente"
        Me.uxColumnNombreCompletoDocente.ReadOnly = True
        '
        'uxColumnDocumentoDocente
        '
        Me.uxColumnDocumentoDocente.DataPropertyName = "DocumentoDocente"
        Me.uxColumnDocumentoDocente.HeaderText = "Documento docente"
        Me.uxColumnDocumentoDocente.Name = "uxColumnDocumentoDocente"
        Me.uxColumnDocumentoDocente.ReadOnly = True
        '
        'uxColumnUsuarioWeb
        '
        Me.uxColumnUsuarioWeb.DataPropertyName = "UsuarioWeb"
        Me.uxColumnUsuarioWeb.HeaderText = "Usuario web"
        Me.uxColumnUsuarioWeb.Name = "uxColumnUsuarioWeb"
        Me.uxColumnUsuarioWeb.ReadOnly = True
        '
        'uxColumnClaveWeb
        '
        Me.uxColumnClaveWeb.DataPropertyName = "ClaveWeb"
        Me.uxColumnClaveWeb.HeaderText = "Clave web"
        Me.uxColumnClaveWeb.Name = "uxColumnClaveWeb"
        Me.uxColumnClaveWeb.ReadOnly = True
        '
        'uxColumnTelefonoDocente
        '
        Me.uxColumnTelefonoDocente.DataPropertyName = "TelefonoDocente"
        Me.uxColumnTelefonoDocente.HeaderText = "Télefono docente"
        Me.uxColumnTelefonoDocente.Name = "uxColumnTelefonoDocente"
        Me.uxColumnTelefonoDocente.ReadOnly = True
        '
        'uxColumnTelefonoMovilDocente
        '
        Me.uxColumnTelefonoMovilDocente.DataPropertyName = "TelefonoMovilDocente"
        Me.uxColumnTelefonoMovilDocente.HeaderText = "Móvil docente"
        Me.uxColumnTelefonoMovilDocente.Name = "uxColumnTelefonoMovilDocente"
        Me.uxColumnTelefonoMovilDocente.ReadOnly = True
        '
        'uxColumnDireccionDocente
        '
        Me.uxColumnDireccionDocente.DataPropertyName = "DireccionDocente"
        Me.uxColumnDireccionDocente.HeaderText = "Dirección docente"
        Me.uxColumnDireccionDocente.Name = "uxColumnDireccionDocente"
        Me.uxColumnDireccionDocente.ReadOnly = True
        '
        'uxColumnCodigoPostalDocente
        '
        Me.uxColumnCodigoPostalDocente.DataPropertyName = "CodigoPostalDocente"
        Me.uxColumnCodigoPostalDocente.HeaderText = "Código postal docente"
        Me.uxColumnCodigoPostalDocente.Name = "uxColumnCodigoPostalDocente"
        Me.uxColumnCodigoPostalDocente.ReadOnly = True
        '
        'uxColumnProvinciaDocente
        '
        Me.uxColumnProvinciaDocente.DataPropertyName = "ProvinciaDocente"
        Me.uxColumnProvinciaDocente.HeaderText = "Provincia docente"
        Me.uxColumnProvinciaDocente.Name = "uxColumnProvinciaDocente"
        Me.uxColumnProvinciaDocente.ReadOnly = True
        '
        'uxColumnPoblacionDocente
        '
        Me.uxColumnPoblacionDocente.DataPropertyName = "PoblacionDocente"
        Me.uxColumnPoblacionDocente.HeaderText = "Población docente"
        Me.uxColumnPoblacionDocente.Name = "uxColumnPoblacionDocente"
        Me.uxColumnPoblacionDocente.ReadOnly = True
        '
        'uxColumnTipoContrato
        '
        Me.uxColumnTipoContrato.DataPropertyName = "TipoContrato"
        Me.uxColumnTipoContrato.HeaderText = "Tipo contrato"
        Me.uxColumnTipoContrato.Name = "uxColumnTipoContrato"
        Me.uxColumnTipoContrato.ReadOnly = True
        '
        'uxColumnCosteDocente
        '
        Me.uxColumnCosteDocente.DataPropertyName = "CosteDocente"
        Me.uxColumnCosteDocente.HeaderText = "Coste docente €"
        Me.uxColumnCosteDocente.Name = "uxColumnCosteDocente"
        Me.uxColumnCosteDocente.ReadOnly = True
        '
        'uxColumnFechaComunicadoAsesoria
        '
        Me.uxColumnFechaComunicadoAsesoria.DataPropertyName = "FechaComunicadoAsesoria"
        Me.uxColumnFechaComunicadoAsesoria.HeaderText = "F. com. asesoría"
        Me.uxColumnFechaComunicadoAsesoria.Name = "uxColumnFechaComunicadoAsesoria"
        Me.uxColumnFechaComunicadoAsesoria.ReadOnly = True
        '
        'uxColumnFechaEnviadoContrato
        '
        Me.uxColumnFechaEnviadoContrato.DataPropertyName = "FechaEnviadoContrato"
        Me.uxColumnFechaEnviadoContrato.HeaderText = "F. env. contrato"
        Me.uxColumnFechaEnviadoContrato.Name = "uxColumnFechaEnviadoContrato"
        Me.uxColumnFechaEnviadoContrato.ReadOnly = True
        '
        'uxColumnFechaRecibidoContrato
        '
        Me.uxColumnFechaRecibidoContrato.DataPropertyName = "FechaRecibidoContrato"
        Me.uxColumnFechaRecibidoContrato.HeaderText = "F. rec. contrato"
        Me.uxColumnFechaRecibidoContrato.Name = "uxColumnFechaRecibidoContrato"
        Me.uxColumnFechaRecibidoContrato.ReadOnly = True
        '
        'uxColumnTipoEstadoPlataforma
        '
        Me.uxColumnTipoEstadoPlataforma.DataPropertyName = "TipoEstadoPlataforma"
        Me.uxColumnTipoEstadoPlataforma.HeaderText = "Estado plataforma"
        Me.uxColumnTipoEstadoPlataforma.Name = "uxColumnTipoEstadoPlataforma"
        Me.uxColumnTipoEstadoPlataforma.ReadOnly = True
        '
        'uxColumnConIncidencias
        '
        Me.uxColumnConIncidencias.DataPropertyName = "ConIncidencias"
        Me.uxColumnConIncidencias.HeaderText = "Con incidencias"
        Me.uxColumnConIncidencias.Name = "uxColumnConIncidencias"
        Me.uxColumnConIncidencias.ReadOnly = True
        '
        'DocentesCursosForm
        '
        Me.Alto = 300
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
        Me.Name = "DocentesCursosForm"
        Me.NombreId = "@IdCursoDocente"
        Me.NombreIdRegistro = "IdCursoDocente"
        Me.Posicion = New System.Drawing.Point(15, 15)
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_DocentesCursos_Select"
        Me.ProcUpdate = ""
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Grupos16"
        Me.Text = "Docentes de cursos"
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
    Friend WithEvents uxFiltroCursos As RecursosFE.FiltroCursos
    Friend WithEvents uxgrd As System.Windows.Forms.DataGridView
    Friend WithEvents uxtxtDocumentoDocente As Recursos.FiltroText
    Friend WithEvents uxfltNombreDocente As Recursos.FiltroText
    Friend WithEvents uxToolStripOtros As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripButtonVerIncidencias As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonDatosAsesoria As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxfltFechaComunicadoAsesoria As Recursos.FiltroDateDesdeHasta
    Friend WithEvents uxfltTipoContrato As Recursos.FiltroCombo
    Friend WithEvents uxToolStripButtonAltaDocentePlataforma As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxcmbConIncidencias As Recursos.FiltroCombo
    Friend WithEvents uxfltModalidadDocente As Recursos.FiltroList
    Friend WithEvents uxfltTipoLaboral As Recursos.FiltroCombo
    Friend WithEvents uxToolStripButtonVerAlertas As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonCosteDocente As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxColumnIdCurso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCursoDocente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdDocente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnAno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoAccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDenominacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoAccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnModalidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHoras As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoCurso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEstado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnProvincia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPoblacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaInicio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaFin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreCompletoDocente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDocumentoDocente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnUsuarioWeb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnClaveWeb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTelefonoDocente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTelefonoMovilDocente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDireccionDocente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoPostalDocente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnProvinciaDocente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPoblacionDocente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoContrato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCosteDocente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaComunicadoAsesoria As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaEnviadoContrato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaRecibidoContrato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoEstadoPlataforma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnConIncidencias As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
