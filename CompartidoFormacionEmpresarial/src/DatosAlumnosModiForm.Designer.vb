Partial Class DatosAlumnosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CustomTableRow1 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Dim CustomTableRow2 As Recursos.ComboBoxI.CustomTableRow = New Recursos.ComboBoxI.CustomTableRow()
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxgbx = New System.Windows.Forms.GroupBox()
        Me.uxtxtAlumno = New Recursos.LabelText()
        Me.uxtxtDNI = New Recursos.LabelText()
        Me.uxtxtNUSS = New Recursos.LabelText()
        Me.uxpckFechaNacimiento = New Recursos.LabelDate()
        Me.uxtxtSexo = New Recursos.LabelText()
        Me.uxtxtTelefono = New Recursos.LabelText()
        Me.uxtxtMovil = New Recursos.LabelText()
        Me.uxtxtEmail = New Recursos.LabelText()
        Me.uxcmbDatosAplicacion = New Recursos.LabelCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.uxgrdCursosFEMP = New System.Windows.Forms.DataGridView()
        Me.uxColumnIdCursoAlumnoFEMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdCursoFEMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdAlumnoFEMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnAnoFEMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ucColumnCodigoAccionFEMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ucColumnDenominacionFEMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoCursoFEMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaInicioFEMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaFinFEMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ucColumnHorasTotalesFEMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTelefonoAlumnoFEMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTelefonoMovilAlumnoFEMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTelefonoCentroTrabajoFEMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxgrdCursosFG = New System.Windows.Forms.DataGridView()
        Me.uxColumnIdAlumnoCursoFG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdCursoFG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdAlumnoFG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdVirtualiaAluFG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdQuavoviaAluFG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreAño = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoPlan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoAccion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoPlanFG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoPlanFormativo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDenominacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoCursoFG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaInicioFG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaFin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnHorasTotalesFG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTelefonoAlumnoCursoFG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnMovilAlumnoCursoFG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTelefonoCentroTrabajoFG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxgrdConexiones = New System.Windows.Forms.DataGridView()
        Me.uxColumnIdPlataformaConexion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNumeroConexion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnSegundosConexion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTiempoConexion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaConexion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaDesconexion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxgrdExamenes = New System.Windows.Forms.DataGridView()
        Me.uxColumnIdPlataformaExamen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNumeroExamen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreExamen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNotaExamen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNotaCorteExamen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnAprobado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaRealizacionExamen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnExamenScorm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxgrdLlamadas = New System.Windows.Forms.DataGridView()
        Me.uxColumnIdLlamadaElearning = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdLlamada = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNumero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnHora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdTipoLlamada = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoLlamada = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdEstadoLlamada = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEstadoLlamada = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaRellamada = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnObservaciones = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxgrdForos = New System.Windows.Forms.DataGridView()
        Me.uxColumnIdForoPlataforma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdCursoPlataforma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdAlumnoPlataforma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdForoMensaje = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTituloForo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTituloMensaje = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaParticipacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxgrdLecciones = New System.Windows.Forms.DataGridView()
        Me.uxColumnIdPlataformaLeccion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTituloLeccion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdleccionVirtualia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdleccionQuavovia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxgrdEncuestas = New System.Windows.Forms.DataGridView()
        Me.uxColumnIdEncuestaCurso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreAñoEncuesta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoPlanEncuesta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoAccionEncuesta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoCursoEncuesta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdEncuesta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEncuesta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxTabControlDatosCurso = New System.Windows.Forms.TabControl()
        Me.uxTabPageConexionesLlamadasExamenes = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.uxtxtNumeroConexiones = New Recursos.LabelText()
        Me.uxtxtTotalConexion = New Recursos.LabelText()
        Me.uxtxtTiempoMedioConexion = New Recursos.LabelText()
        Me.uxtxtTotalExamenesCurso = New Recursos.LabelText()
        Me.uxtxtTotalExamenesScorm = New Recursos.LabelText()
        Me.uxtxtTotalExamenesNoScorm = New Recursos.LabelText()
        Me.uxtxtPorcentajeExamenesScorm = New Recursos.LabelText()
        Me.uxtxtPorcentajeExamenesNoScorm = New Recursos.LabelText()
        Me.uxtxtNotaMediaCurso = New Recursos.LabelText()
        Me.uxbtnAñadir = New System.Windows.Forms.Button()
        Me.uxbtnModificar = New System.Windows.Forms.Button()
        Me.uxbtnEliminar = New System.Windows.Forms.Button()
        Me.uxPanelLlamadas = New Recursos.PanelLlamadas()
        Me.uxTabPageForosCronograma = New System.Windows.Forms.TabPage()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.uxTabPageEncuestas = New System.Windows.Forms.TabPage()
        Me.uxTabPageDocumentacionCurso = New System.Windows.Forms.TabPage()
        Me.uxTabPageDocumentacionAlumno = New System.Windows.Forms.TabPage()
        Me.uxMenuGridCursosFEMP = New Recursos.MenuGrid(Me.components)
        Me.uxMenuGridCursosFG = New Recursos.MenuGrid(Me.components)
        Me.MenuGriduConexiones = New Recursos.MenuGrid(Me.components)
        Me.uxMenuGridExamenes = New Recursos.MenuGrid(Me.components)
        Me.uxMenuGridLlamadas = New Recursos.MenuGrid(Me.components)
        Me.uxMenuGridForos = New Recursos.MenuGrid(Me.components)
        Me.uxMenuGridLecciones = New Recursos.MenuGrid(Me.components)
        Me.uxMenuGridEncuestas = New Recursos.MenuGrid(Me.components)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbx.SuspendLayout()
        CType(Me.uxgrdCursosFEMP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrdCursosFG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrdConexiones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrdExamenes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrdLlamadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrdForos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrdLecciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrdEncuestas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxTabControlDatosCurso.SuspendLayout()
        Me.uxTabPageConexionesLlamadasExamenes.SuspendLayout()
        Me.uxTabPageForosCronograma.SuspendLayout()
        Me.uxTabPageEncuestas.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.ContainerControl = Me
        '
        'uxgbx
        '
        Me.uxgbx.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxgbx.Controls.Add(Me.uxtxtAlumno)
        Me.uxgbx.Controls.Add(Me.uxtxtDNI)
        Me.uxgbx.Controls.Add(Me.uxtxtNUSS)
        Me.uxgbx.Controls.Add(Me.uxpckFechaNacimiento)
        Me.uxgbx.Controls.Add(Me.uxtxtSexo)
        Me.uxgbx.Controls.Add(Me.uxtxtTelefono)
        Me.uxgbx.Controls.Add(Me.uxtxtMovil)
        Me.uxgbx.Controls.Add(Me.uxtxtEmail)
        Me.uxgbx.Controls.Add(Me.uxcmbDatosAplicacion)
        Me.uxgbx.Location = New System.Drawing.Point(6, 6)
        Me.uxgbx.Name = "uxgbx"
        Me.uxgbx.Size = New System.Drawing.Size(988, 100)
        Me.uxgbx.TabIndex = 0
        Me.uxgbx.TabStop = False
        Me.uxgbx.Text = "Datos del alumno"
        '
        'uxtxtAlumno
        '
        Me.uxtxtAlumno.Label.Text = "Alumno"
        Me.uxtxtAlumno.Location = New System.Drawing.Point(6, 18)
        Me.uxtxtAlumno.Name = "uxtxtAlumno"
        Me.uxtxtAlumno.NombreCampo = "NombreCompletoAlumno"
        Me.uxtxtAlumno.Size = New System.Drawing.Size(480, 24)
        Me.uxtxtAlumno.TabIndex = 0
        '
        'uxtxtDNI
        '
        Me.uxtxtDNI.Label.Text = "DNI"
        Me.uxtxtDNI.Location = New System.Drawing.Point(492, 18)
        Me.uxtxtDNI.Name = "uxtxtDNI"
        Me.uxtxtDNI.NombreCampo = "Documento"
        Me.uxtxtDNI.Size = New System.Drawing.Size(240, 24)
        Me.uxtxtDNI.TabIndex = 1
        '
        'uxtxtNUSS
        '
        Me.uxtxtNUSS.Label.Text = "NUSS"
        Me.uxtxtNUSS.Location = New System.Drawing.Point(738, 18)
        Me.uxtxtNUSS.Name = "uxtxtNUSS"
        Me.uxtxtNUSS.NombreCampo = "Nuss"
        Me.uxtxtNUSS.Size = New System.Drawing.Size(240, 24)
        Me.uxtxtNUSS.TabIndex = 2
        '
        'uxpckFechaNacimiento
        '
        Me.uxpckFechaNacimiento.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.uxpckFechaNacimiento.Label.Text = "F. nacimiento"
        Me.uxpckFechaNacimiento.Location = New System.Drawing.Point(6, 44)
        Me.uxpckFechaNacimiento.Name = "uxpckFechaNacimiento"
        Me.uxpckFechaNacimiento.NombreCampo = "FechaNacimiento"
        Me.uxpckFechaNacimiento.Size = New System.Drawing.Size(240, 24)
        Me.uxpckFechaNacimiento.TabIndex = 3
        '
        'uxtxtSexo
        '
        Me.uxtxtSexo.Label.Text = "Sexo"
        Me.uxtxtSexo.Location = New System.Drawing.Point(252, 44)
        Me.uxtxtSexo.Name = "uxtxtSexo"
        Me.uxtxtSexo.NombreCampo = "Sexo"
        Me.uxtxtSexo.Size = New System.Drawing.Size(234, 24)
        Me.uxtxtSexo.TabIndex = 4
        '
        'uxtxtTelefono
        '
        Me.uxtxtTelefono.Label.Text = "Teléfono"
        Me.uxtxtTelefono.Location = New System.Drawing.Point(492, 44)
        Me.uxtxtTelefono.Name = "uxtxtTelefono"
        Me.uxtxtTelefono.NombreCampo = "Telefono"
        Me.uxtxtTelefono.Size = New System.Drawing.Size(240, 24)
        Me.uxtxtTelefono.TabIndex = 5
        '
        'uxtxtMovil
        '
        Me.uxtxtMovil.Label.Text = "Móvil"
        Me.uxtxtMovil.Location = New System.Drawing.Point(738, 44)
        Me.uxtxtMovil.Name = "uxtxtMovil"
        Me.uxtxtMovil.NombreCampo = "TelefonoMovil"
        Me.uxtxtMovil.Size = New System.Drawing.Size(240, 24)
        Me.uxtxtMovil.TabIndex = 6
        '
        'uxtxtEmail
        '
        Me.uxtxtEmail.Label.Text = "Email"
        Me.uxtxtEmail.Location = New System.Drawing.Point(6, 70)
        Me.uxtxtEmail.Name = "uxtxtEmail"
        Me.uxtxtEmail.NombreCampo = "Email"
        Me.uxtxtEmail.Size = New System.Drawing.Size(480, 24)
        Me.uxtxtEmail.TabIndex = 7
        '
        'uxcmbDatosAplicacion
        '
        CustomTableRow1.Nombre = "Formación Empresarial"
        CustomTableRow1.Valor = 0
        CustomTableRow2.Nombre = "Telrivel Gestión"
        CustomTableRow2.Valor = 1
        Me.uxcmbDatosAplicacion.CustomTable.Add(CustomTableRow1)
        Me.uxcmbDatosAplicacion.CustomTable.Add(CustomTableRow2)
        Me.uxcmbDatosAplicacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxcmbDatosAplicacion.Label.Text = "Datos de"
        Me.uxcmbDatosAplicacion.Location = New System.Drawing.Point(492, 70)
        Me.uxcmbDatosAplicacion.Name = "uxcmbDatosAplicacion"
        Me.uxcmbDatosAplicacion.SeleccionarSiempre = True
        Me.uxcmbDatosAplicacion.Size = New System.Drawing.Size(486, 24)
        Me.uxcmbDatosAplicacion.TabIndex = 8
        Me.uxcmbDatosAplicacion.UsarCustomTable = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Cursos"
        '
        'uxgrdCursosFEMP
        '
        Me.uxgrdCursosFEMP.AllowUserToAddRows = False
        Me.uxgrdCursosFEMP.AllowUserToDeleteRows = False
        Me.uxgrdCursosFEMP.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxgrdCursosFEMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdCursosFEMP.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdCursoAlumnoFEMP, Me.uxColumnIdCursoFEMP, Me.uxColumnIdAlumnoFEMP, Me.uxColumnAnoFEMP, Me.ucColumnCodigoAccionFEMP, Me.ucColumnDenominacionFEMP, Me.uxColumnCodigoCursoFEMP, Me.uxColumnFechaInicioFEMP, Me.uxColumnFechaFinFEMP, Me.ucColumnHorasTotalesFEMP, Me.uxColumnTelefonoAlumnoFEMP, Me.uxColumnTelefonoMovilAlumnoFEMP, Me.uxColumnTelefonoCentroTrabajoFEMP})
        Me.uxgrdCursosFEMP.ContextMenuStrip = Me.uxMenuGridCursosFEMP
        Me.uxgrdCursosFEMP.Location = New System.Drawing.Point(6, 128)
        Me.uxgrdCursosFEMP.Name = "uxgrdCursosFEMP"
        Me.uxgrdCursosFEMP.ReadOnly = True
        Me.uxgrdCursosFEMP.Size = New System.Drawing.Size(988, 150)
        Me.uxgrdCursosFEMP.TabIndex = 2
        '
        'uxColumnIdCursoAlumnoFEMP
        '
        Me.uxColumnIdCursoAlumnoFEMP.DataPropertyName = "IdCursoAlumno"
        Me.uxColumnIdCursoAlumnoFEMP.Name = "uxColumnIdCursoAlumnoFEMP"
        Me.uxColumnIdCursoAlumnoFEMP.Visible = False
        '
        'uxColumnIdCursoFEMP
        '
        Me.uxColumnIdCursoFEMP.DataPropertyName = "IdCurso"
        Me.uxColumnIdCursoFEMP.Name = "uxColumnIdCursoFEMP"
        Me.uxColumnIdCursoFEMP.Visible = False
        '
        'uxColumnIdAlumnoFEMP
        '
        Me.uxColumnIdAlumnoFEMP.DataPropertyName = "IdAlumno"
        Me.uxColumnIdAlumnoFEMP.Name = "uxColumnIdAlumnoFEMP"
        Me.uxColumnIdAlumnoFEMP.Visible = False
        '
        'uxColumnAnoFEMP
        '
        Me.uxColumnAnoFEMP.DataPropertyName = "Ano"
        Me.uxColumnAnoFEMP.HeaderText = "Año"
        Me.uxColumnAnoFEMP.Name = "uxColumnAnoFEMP"
        '
        'ucColumnCodigoAccionFEMP
        '
        Me.ucColumnCodigoAccionFEMP.DataPropertyName = "CodigoAccion"
        Me.ucColumnCodigoAccionFEMP.HeaderText = "Cód. acción"
        Me.ucColumnCodigoAccionFEMP.Name = "ucColumnCodigoAccionFEMP"
        '
        'ucColumnDenominacionFEMP
        '
        Me.ucColumnDenominacionFEMP.DataPropertyName = "Denominacion"
        Me.ucColumnDenominacionFEMP.HeaderText = "Denominación"
        Me.ucColumnDenominacionFEMP.Name = "ucColumnDenominacionFEMP"
        '
        'uxColumnCodigoCursoFEMP
        '
        Me.uxColumnCodigoCursoFEMP.DataPropertyName = "CodigoCurso"
        Me.uxColumnCodigoCursoFEMP.HeaderText = "Cód. curso"
        Me.uxColumnCodigoCursoFEMP.Name = "uxColumnCodigoCursoFEMP"
        '
        'uxColumnFechaInicioFEMP
        '
        Me.uxColumnFechaInicioFEMP.DataPropertyName = "FechaInicio"
        Me.uxColumnFechaInicioFEMP.HeaderText = "F. inicio"
        Me.uxColumnFechaInicioFEMP.Name = "uxColumnFechaInicioFEMP"
        '
        'uxColumnFechaFinFEMP
        '
        Me.uxColumnFechaFinFEMP.DataPropertyName = "FechaFin"
        Me.uxColumnFechaFinFEMP.HeaderText = "F. fin"
        Me.uxColumnFechaFinFEMP.Name = "uxColumnFechaFinFEMP"
        '
        'ucColumnHorasTotalesFEMP
        '
        Me.ucColumnHorasTotalesFEMP.DataPropertyName = "HorasTotales"
        Me.ucColumnHorasTotalesFEMP.HeaderText = "Horas"
        Me.ucColumnHorasTotalesFEMP.Name = "ucColumnHorasTotalesFEMP"
        '
        'uxColumnTelefonoAlumnoFEMP
        '
        Me.uxColumnTelefonoAlumnoFEMP.DataPropertyName = "TelefonoAlumno"
        Me.uxColumnTelefonoAlumnoFEMP.HeaderText = "Teléfono"
        Me.uxColumnTelefonoAlumnoFEMP.Name = "uxColumnTelefonoAlumnoFEMP"
        '
        'uxColumnTelefonoMovilAlumnoFEMP
        '
        Me.uxColumnTelefonoMovilAlumnoFEMP.DataPropertyName = "TelefonoMovilAlumno"
        Me.uxColumnTelefonoMovilAlumnoFEMP.HeaderText = "Móvil"
        Me.uxColumnTelefonoMovilAlumnoFEMP.Name = "uxColumnTelefonoMovilAlumnoFEMP"
        '
        'uxColumnTelefonoCentroTrabajoFEMP
        '
        Me.uxColumnTelefonoCentroTrabajoFEMP.DataPropertyName = "TelefonoCentroTrabajo"
        Me.uxColumnTelefonoCentroTrabajoFEMP.HeaderText = "Teléfono centro trabajo"
        Me.uxColumnTelefonoCentroTrabajoFEMP.Name = "uxColumnTelefonoCentroTrabajoFEMP"
        '
        'uxgrdCursosFG
        '
        Me.uxgrdCursosFG.AllowUserToAddRows = False
        Me.uxgrdCursosFG.AllowUserToDeleteRows = False
        Me.uxgrdCursosFG.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxgrdCursosFG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdCursosFG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdAlumnoCursoFG, Me.uxColumnIdCursoFG, Me.uxColumnIdAlumnoFG, Me.uxColumnIdVirtualiaAluFG, Me.uxColumnIdQuavoviaAluFG, Me.uxColumnNombreAño, Me.uxColumnCodigoPlan, Me.uxColumnCodigoAccion, Me.uxColumnTipoPlanFG, Me.uxColumnTipoPlanFormativo, Me.uxColumnDenominacion, Me.uxColumnCodigoCursoFG, Me.uxColumnFechaInicioFG, Me.uxColumnFechaFin, Me.uxColumnHorasTotalesFG, Me.uxColumnTelefonoAlumnoCursoFG, Me.uxColumnMovilAlumnoCursoFG, Me.uxColumnTelefonoCentroTrabajoFG})
        Me.uxgrdCursosFG.ContextMenuStrip = Me.uxMenuGridCursosFG
        Me.uxgrdCursosFG.Location = New System.Drawing.Point(6, 128)
        Me.uxgrdCursosFG.Name = "uxgrdCursosFG"
        Me.uxgrdCursosFG.ReadOnly = True
        Me.uxgrdCursosFG.Size = New System.Drawing.Size(988, 150)
        Me.uxgrdCursosFG.TabIndex = 3
        Me.uxgrdCursosFG.Visible = False
        '
        'uxColumnIdAlumnoCursoFG
        '
        Me.uxColumnIdAlumnoCursoFG.DataPropertyName = "idalumnocurso"
        Me.uxColumnIdAlumnoCursoFG.Name = "uxColumnIdAlumnoCursoFG"
        Me.uxColumnIdAlumnoCursoFG.Visible = False
        '
        'uxColumnIdCursoFG
        '
        Me.uxColumnIdCursoFG.DataPropertyName = "IdCurso"
        Me.uxColumnIdCursoFG.Name = "uxColumnIdCursoFG"
        Me.uxColumnIdCursoFG.Visible = False
        '
        'uxColumnIdAlumnoFG
        '
        Me.uxColumnIdAlumnoFG.DataPropertyName = "IdAlumno"
        Me.uxColumnIdAlumnoFG.Name = "uxColumnIdAlumnoFG"
        Me.uxColumnIdAlumnoFG.Visible = False
        '
        'uxColumnIdVirtualiaAluFG
        '
        Me.uxColumnIdVirtualiaAluFG.DataPropertyName = "IdVirtualiaAlu"
        Me.uxColumnIdVirtualiaAluFG.Name = "uxColumnIdVirtualiaAluFG"
        Me.uxColumnIdVirtualiaAluFG.Visible = False
        '
        'uxColumnIdQuavoviaAluFG
        '
        Me.uxColumnIdQuavoviaAluFG.DataPropertyName = "IdQuavoviaAlu"
        Me.uxColumnIdQuavoviaAluFG.Name = "uxColumnIdQuavoviaAluFG"
        Me.uxColumnIdQuavoviaAluFG.Visible = False
        '
        'uxColumnNombreAño
        '
        Me.uxColumnNombreAño.DataPropertyName = "NombreAño"
        Me.uxColumnNombreAño.HeaderText = "Año"
        Me.uxColumnNombreAño.Name = "uxColumnNombreAño"
        '
        'uxColumnCodigoPlan
        '
        Me.uxColumnCodigoPlan.DataPropertyName = "CodigoPlan"
        Me.uxColumnCodigoPlan.HeaderText = "Cód. plan"
        Me.uxColumnCodigoPlan.Name = "uxColumnCodigoPlan"
        '
        'uxColumnCodigoAccion
        '
        Me.uxColumnCodigoAccion.DataPropertyName = "CodigoAccion"
        Me.uxColumnCodigoAccion.HeaderText = "Cód. acción"
        Me.uxColumnCodigoAccion.Name = "uxColumnCodigoAccion"
        '
        'uxColumnTipoPlanFG
        '
        Me.uxColumnTipoPlanFG.DataPropertyName = "TipoPlan"
        Me.uxColumnTipoPlanFG.HeaderText = "Tipo plan"
        Me.uxColumnTipoPlanFG.Name = "uxColumnTipoPlanFG"
        '
        'uxColumnTipoPlanFormativo
        '
        Me.uxColumnTipoPlanFormativo.DataPropertyName = "TipoPlanFormativo"
        Me.uxColumnTipoPlanFormativo.HeaderText = "Plan formativo"
        Me.uxColumnTipoPlanFormativo.Name = "uxColumnTipoPlanFormativo"
        '
        'uxColumnDenominacion
        '
        Me.uxColumnDenominacion.DataPropertyName = "Denominacion"
        Me.uxColumnDenominacion.HeaderText = "Denominación"
        Me.uxColumnDenominacion.Name = "uxColumnDenominacion"
        '
        'uxColumnCodigoCursoFG
        '
        Me.uxColumnCodigoCursoFG.DataPropertyName = "CodigoCurso"
        Me.uxColumnCodigoCursoFG.HeaderText = "Cód. curso"
        Me.uxColumnCodigoCursoFG.Name = "uxColumnCodigoCursoFG"
        '
        'uxColumnFechaInicioFG
        '
        Me.uxColumnFechaInicioFG.DataPropertyName = "FechaInicio"
        Me.uxColumnFechaInicioFG.HeaderText = "F. inicio"
        Me.uxColumnFechaInicioFG.Name = "uxColumnFechaInicioFG"
        '
        'uxColumnFechaFin
        '
        Me.uxColumnFechaFin.DataPropertyName = "FechaFin"
        Me.uxColumnFechaFin.HeaderText = "F. fin"
        Me.uxColumnFechaFin.Name = "uxColumnFechaFin"
        '
        'uxColumnHorasTotalesFG
        '
        Me.uxColumnHorasTotalesFG.DataPropertyName = "HorasTotales"
        Me.uxColumnHorasTotalesFG.HeaderText = "Horas"
        Me.uxColumnHorasTotalesFG.Name = "uxColumnHorasTotalesFG"
        '
        'uxColumnTelefonoAlumnoCursoFG
        '
        Me.uxColumnTelefonoAlumnoCursoFG.DataPropertyName = "TelefonoAlumno"
        Me.uxColumnTelefonoAlumnoCursoFG.HeaderText = "Teléfono"
        Me.uxColumnTelefonoAlumnoCursoFG.Name = "uxColumnTelefonoAlumnoCursoFG"
        '
        'uxColumnMovilAlumnoCursoFG
        '
        Me.uxColumnMovilAlumnoCursoFG.DataPropertyName = "TelefonoMovilAlumno"
        Me.uxColumnMovilAlumnoCursoFG.HeaderText = "Móvil"
        Me.uxColumnMovilAlumnoCursoFG.Name = "uxColumnMovilAlumnoCursoFG"
        '
        'uxColumnTelefonoCentroTrabajoFG
        '
        Me.uxColumnTelefonoCentroTrabajoFG.DataPropertyName = "TelefonoCentroTrabajo"
        Me.uxColumnTelefonoCentroTrabajoFG.HeaderText = "Teléfono centro trabajo"
        Me.uxColumnTelefonoCentroTrabajoFG.Name = "uxColumnTelefonoCentroTrabajoFG"
        '
        'uxgrdConexiones
        '
        Me.uxgrdConexiones.AllowUserToAddRows = False
        Me.uxgrdConexiones.AllowUserToDeleteRows = False
        Me.uxgrdConexiones.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.uxgrdConexiones.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdConexiones.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdPlataformaConexion, Me.uxColumnNumeroConexion, Me.uxColumnSegundosConexion, Me.uxColumnTiempoConexion, Me.uxColumnFechaConexion, Me.uxColumnFechaDesconexion})
        Me.uxgrdConexiones.ContextMenuStrip = Me.MenuGriduConexiones
        Me.uxgrdConexiones.Location = New System.Drawing.Point(6, 22)
        Me.uxgrdConexiones.Name = "uxgrdConexiones"
        Me.uxgrdConexiones.ReadOnly = True
        Me.uxgrdConexiones.Size = New System.Drawing.Size(480, 150)
        Me.uxgrdConexiones.TabIndex = 1
        '
        'uxColumnIdPlataformaConexion
        '
        Me.uxColumnIdPlataformaConexion.DataPropertyName = "IdPlataformaConexion"
        Me.uxColumnIdPlataformaConexion.Name = "uxColumnIdPlataformaConexion"
        Me.uxColumnIdPlataformaConexion.Visible = False
        '
        'uxColumnNumeroConexion
        '
        Me.uxColumnNumeroConexion.DataPropertyName = "NumeroConexion"
        Me.uxColumnNumeroConexion.HeaderText = "Nº"
        Me.uxColumnNumeroConexion.Name = "uxColumnNumeroConexion"
        '
        'uxColumnSegundosConexion
        '
        Me.uxColumnSegundosConexion.DataPropertyName = "SegundosConexion"
        Me.uxColumnSegundosConexion.Name = "uxColumnSegundosConexion"
        Me.uxColumnSegundosConexion.Visible = False
        '
        'uxColumnTiempoConexion
        '
        Me.uxColumnTiempoConexion.DataPropertyName = "TiempoConexion"
        Me.uxColumnTiempoConexion.HeaderText = "Tiempo"
        Me.uxColumnTiempoConexion.Name = "uxColumnTiempoConexion"
        '
        'uxColumnFechaConexion
        '
        Me.uxColumnFechaConexion.DataPropertyName = "FechaConexion"
        Me.uxColumnFechaConexion.HeaderText = "Conexión"
        Me.uxColumnFechaConexion.Name = "uxColumnFechaConexion"
        '
        'uxColumnFechaDesconexion
        '
        Me.uxColumnFechaDesconexion.DataPropertyName = "FechaDesconexion"
        Me.uxColumnFechaDesconexion.HeaderText = "Desconexión"
        Me.uxColumnFechaDesconexion.Name = "uxColumnFechaDesconexion"
        '
        'uxgrdExamenes
        '
        Me.uxgrdExamenes.AllowUserToAddRows = False
        Me.uxgrdExamenes.AllowUserToDeleteRows = False
        Me.uxgrdExamenes.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxgrdExamenes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdExamenes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdPlataformaExamen, Me.uxColumnNumeroExamen, Me.uxColumnNombreExamen, Me.uxColumnNotaExamen, Me.uxColumnNotaCorteExamen, Me.uxColumnAprobado, Me.uxColumnFechaRealizacionExamen, Me.uxColumnExamenScorm})
        Me.uxgrdExamenes.ContextMenuStrip = Me.uxMenuGridExamenes
        Me.uxgrdExamenes.Location = New System.Drawing.Point(492, 22)
        Me.uxgrdExamenes.Name = "uxgrdExamenes"
        Me.uxgrdExamenes.ReadOnly = True
        Me.uxgrdExamenes.Size = New System.Drawing.Size(480, 150)
        Me.uxgrdExamenes.TabIndex = 6
        '
        'uxColumnIdPlataformaExamen
        '
        Me.uxColumnIdPlataformaExamen.DataPropertyName = "IdPlataformaExamen"
        Me.uxColumnIdPlataformaExamen.Name = "uxColumnIdPlataformaExamen"
        Me.uxColumnIdPlataformaExamen.Visible = False
        '
        'uxColumnNumeroExamen
        '
        Me.uxColumnNumeroExamen.DataPropertyName = "NumeroExamen"
        Me.uxColumnNumeroExamen.HeaderText = "Nº"
        Me.uxColumnNumeroExamen.Name = "uxColumnNumeroExamen"
        '
        'uxColumnNombreExamen
        '
        Me.uxColumnNombreExamen.DataPropertyName = "NombreExamen"
        Me.uxColumnNombreExamen.HeaderText = "Examen"
        Me.uxColumnNombreExamen.Name = "uxColumnNombreExamen"
        '
        'uxColumnNotaExamen
        '
        Me.uxColumnNotaExamen.DataPropertyName = "NotaExamen"
        Me.uxColumnNotaExamen.HeaderText = "Nota"
        Me.uxColumnNotaExamen.Name = "uxColumnNotaExamen"
        '
        'uxColumnNotaCorteExamen
        '
        Me.uxColumnNotaCorteExamen.DataPropertyName = "NotaCorteExamen"
        Me.uxColumnNotaCorteExamen.HeaderText = "Nota de corte"
        Me.uxColumnNotaCorteExamen.Name = "uxColumnNotaCorteExamen"
        '
        'uxColumnAprobado
        '
        Me.uxColumnAprobado.DataPropertyName = "Aprobado"
        Me.uxColumnAprobado.HeaderText = "Aprobado"
        Me.uxColumnAprobado.Name = "uxColumnAprobado"
        '
        'uxColumnFechaRealizacionExamen
        '
        Me.uxColumnFechaRealizacionExamen.DataPropertyName = "FechaRealizacionExamen"
        Me.uxColumnFechaRealizacionExamen.HeaderText = "F. realización"
        Me.uxColumnFechaRealizacionExamen.Name = "uxColumnFechaRealizacionExamen"
        '
        'uxColumnExamenScorm
        '
        Me.uxColumnExamenScorm.DataPropertyName = "ExamenScorm"
        Me.uxColumnExamenScorm.HeaderText = "SCORM"
        Me.uxColumnExamenScorm.Name = "uxColumnExamenScorm"
        '
        'uxgrdLlamadas
        '
        Me.uxgrdLlamadas.AllowUserToAddRows = False
        Me.uxgrdLlamadas.AllowUserToDeleteRows = False
        Me.uxgrdLlamadas.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxgrdLlamadas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdLlamadas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdLlamadaElearning, Me.uxColumnIdLlamada, Me.uxColumnNumero, Me.uxColumnFecha, Me.uxColumnHora, Me.uxColumnIdTipoLlamada, Me.uxColumnTipoLlamada, Me.uxColumnIdEstadoLlamada, Me.uxColumnEstadoLlamada, Me.uxColumnFechaRellamada, Me.uxColumnObservaciones})
        Me.uxgrdLlamadas.ContextMenuStrip = Me.uxMenuGridLlamadas
        Me.uxgrdLlamadas.Location = New System.Drawing.Point(6, 258)
        Me.uxgrdLlamadas.Name = "uxgrdLlamadas"
        Me.uxgrdLlamadas.ReadOnly = True
        Me.uxgrdLlamadas.Size = New System.Drawing.Size(900, 120)
        Me.uxgrdLlamadas.TabIndex = 13
        '
        'uxColumnIdLlamadaElearning
        '
        Me.uxColumnIdLlamadaElearning.DataPropertyName = "IdLlamadaElearning"
        Me.uxColumnIdLlamadaElearning.Name = "uxColumnIdLlamadaElearning"
        Me.uxColumnIdLlamadaElearning.Visible = False
        '
        'uxColumnIdLlamada
        '
        Me.uxColumnIdLlamada.DataPropertyName = "IdLlamada"
        Me.uxColumnIdLlamada.Name = "uxColumnIdLlamada"
        Me.uxColumnIdLlamada.Visible = False
        '
        'uxColumnNumero
        '
        Me.uxColumnNumero.DataPropertyName = "Numero"
        Me.uxColumnNumero.HeaderText = "Número"
        Me.uxColumnNumero.Name = "uxColumnNumero"
        '
        'uxColumnFecha
        '
        Me.uxColumnFecha.DataPropertyName = "Fecha"
        Me.uxColumnFecha.HeaderText = "Fecha"
        Me.uxColumnFecha.Name = "uxColumnFecha"
        '
        'uxColumnHora
        '
        Me.uxColumnHora.DataPropertyName = "Hora"
        Me.uxColumnHora.HeaderText = "Hora"
        Me.uxColumnHora.Name = "uxColumnHora"
        '
        'uxColumnIdTipoLlamada
        '
        Me.uxColumnIdTipoLlamada.DataPropertyName = "IdTipoLlamada"
        Me.uxColumnIdTipoLlamada.Name = "uxColumnIdTipoLlamada"
        Me.uxColumnIdTipoLlamada.Visible = False
        '
        'uxColumnTipoLlamada
        '
        Me.uxColumnTipoLlamada.DataPropertyName = "TipoLlamada"
        Me.uxColumnTipoLlamada.HeaderText = "Tipo"
        Me.uxColumnTipoLlamada.Name = "uxColumnTipoLlamada"
        '
        'uxColumnIdEstadoLlamada
        '
        Me.uxColumnIdEstadoLlamada.DataPropertyName = "IdEstadoLlamada"
        Me.uxColumnIdEstadoLlamada.Name = "uxColumnIdEstadoLlamada"
        Me.uxColumnIdEstadoLlamada.Visible = False
        '
        'uxColumnEstadoLlamada
        '
        Me.uxColumnEstadoLlamada.DataPropertyName = "EstadoLlamada"
        Me.uxColumnEstadoLlamada.HeaderText = "Estado"
        Me.uxColumnEstadoLlamada.Name = "uxColumnEstadoLlamada"
        '
        'uxColumnFechaRellamada
        '
        Me.uxColumnFechaRellamada.DataPropertyName = "FechaRellamada"
        Me.uxColumnFechaRellamada.HeaderText = "F. rellamada"
        Me.uxColumnFechaRellamada.Name = "uxColumnFechaRellamada"
        '
        'uxColumnObservaciones
        '
        Me.uxColumnObservaciones.DataPropertyName = "Observaciones"
        Me.uxColumnObservaciones.HeaderText = "Observaciones"
        Me.uxColumnObservaciones.Name = "uxColumnObservaciones"
        '
        'uxgrdForos
        '
        Me.uxgrdForos.AllowUserToAddRows = False
        Me.uxgrdForos.AllowUserToDeleteRows = False
        Me.uxgrdForos.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxgrdForos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdForos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdForoPlataforma, Me.uxColumnIdCursoPlataforma, Me.uxColumnIdAlumnoPlataforma, Me.uxColumnIdForoMensaje, Me.uxColumnTituloForo, Me.uxColumnTituloMensaje, Me.uxColumnFechaParticipacion})
        Me.uxgrdForos.ContextMenuStrip = Me.uxMenuGridForos
        Me.uxgrdForos.Location = New System.Drawing.Point(6, 22)
        Me.uxgrdForos.Name = "uxgrdForos"
        Me.uxgrdForos.ReadOnly = True
        Me.uxgrdForos.Size = New System.Drawing.Size(968, 170)
        Me.uxgrdForos.TabIndex = 1
        '
        'uxColumnIdForoPlataforma
        '
        Me.uxColumnIdForoPlataforma.DataPropertyName = "IdForoPlataforma"
        Me.uxColumnIdForoPlataforma.Name = "uxColumnIdForoPlataforma"
        Me.uxColumnIdForoPlataforma.Visible = False
        '
        'uxColumnIdCursoPlataforma
        '
        Me.uxColumnIdCursoPlataforma.DataPropertyName = "IdCursoPlataforma"
        Me.uxColumnIdCursoPlataforma.Name = "uxColumnIdCursoPlataforma"
        Me.uxColumnIdCursoPlataforma.Visible = False
        '
        'uxColumnIdAlumnoPlataforma
        '
        Me.uxColumnIdAlumnoPlataforma.DataPropertyName = "IdAlumnoPlataforma"
        Me.uxColumnIdAlumnoPlataforma.Name = "uxColumnIdAlumnoPlataforma"
        Me.uxColumnIdAlumnoPlataforma.Visible = False
        '
        'uxColumnIdForoMensaje
        '
        Me.uxColumnIdForoMensaje.DataPropertyName = "IdForoMensaje"
        Me.uxColumnIdForoMensaje.Name = "uxColumnIdForoMensaje"
        Me.uxColumnIdForoMensaje.Visible = False
        '
        'uxColumnTituloForo
        '
        Me.uxColumnTituloForo.DataPropertyName = "TituloForo"
        Me.uxColumnTituloForo.HeaderText = "Foro"
        Me.uxColumnTituloForo.Name = "uxColumnTituloForo"
        '
        'uxColumnTituloMensaje
        '
        Me.uxColumnTituloMensaje.DataPropertyName = "TituloMensaje"
        Me.uxColumnTituloMensaje.HeaderText = "Mensaje"
        Me.uxColumnTituloMensaje.Name = "uxColumnTituloMensaje"
        '
        'uxColumnFechaParticipacion
        '
        Me.uxColumnFechaParticipacion.DataPropertyName = "FechaParticipacion"
        Me.uxColumnFechaParticipacion.HeaderText = "F. participación"
        Me.uxColumnFechaParticipacion.Name = "uxColumnFechaParticipacion"
        '
        'uxgrdLecciones
        '
        Me.uxgrdLecciones.AllowUserToAddRows = False
        Me.uxgrdLecciones.AllowUserToDeleteRows = False
        Me.uxgrdLecciones.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxgrdLecciones.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdLecciones.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdPlataformaLeccion, Me.uxColumnTituloLeccion, Me.uxColumnIdleccionVirtualia, Me.uxColumnIdleccionQuavovia})
        Me.uxgrdLecciones.ContextMenuStrip = Me.uxMenuGridLecciones
        Me.uxgrdLecciones.Location = New System.Drawing.Point(6, 214)
        Me.uxgrdLecciones.Name = "uxgrdLecciones"
        Me.uxgrdLecciones.ReadOnly = True
        Me.uxgrdLecciones.Size = New System.Drawing.Size(968, 164)
        Me.uxgrdLecciones.TabIndex = 3
        '
        'uxColumnIdPlataformaLeccion
        '
        Me.uxColumnIdPlataformaLeccion.DataPropertyName = "IdPlataformaLeccion"
        Me.uxColumnIdPlataformaLeccion.Name = "uxColumnIdPlataformaLeccion"
        Me.uxColumnIdPlataformaLeccion.Visible = False
        '
        'uxColumnTituloLeccion
        '
        Me.uxColumnTituloLeccion.DataPropertyName = "TituloLeccion"
        Me.uxColumnTituloLeccion.HeaderText = "Lección"
        Me.uxColumnTituloLeccion.Name = "uxColumnTituloLeccion"
        '
        'uxColumnIdleccionVirtualia
        '
        Me.uxColumnIdleccionVirtualia.DataPropertyName = "IdLeccionVirtualia"
        Me.uxColumnIdleccionVirtualia.Name = "uxColumnIdleccionVirtualia"
        Me.uxColumnIdleccionVirtualia.Visible = False
        '
        'uxColumnIdleccionQuavovia
        '
        Me.uxColumnIdleccionQuavovia.DataPropertyName = "IdLeccionQuavovia"
        Me.uxColumnIdleccionQuavovia.Name = "uxColumnIdleccionQuavovia"
        Me.uxColumnIdleccionQuavovia.Visible = False
        '
        'uxgrdEncuestas
        '
        Me.uxgrdEncuestas.AllowUserToAddRows = False
        Me.uxgrdEncuestas.AllowUserToDeleteRows = False
        Me.uxgrdEncuestas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdEncuestas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdEncuestaCurso, Me.uxColumnNombreAñoEncuesta, Me.uxColumnCodigoPlanEncuesta, Me.uxColumnCodigoAccionEncuesta, Me.uxColumnCodigoCursoEncuesta, Me.uxColumnIdEncuesta, Me.uxColumnEncuesta})
        Me.uxgrdEncuestas.ContextMenuStrip = Me.uxMenuGridEncuestas
        Me.uxgrdEncuestas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxgrdEncuestas.Name = "uxgrdEncuestas"
        Me.uxgrdEncuestas.ReadOnly = True
        Me.uxgrdEncuestas.TabIndex = 0
        '
        'uxColumnIdEncuestaCurso
        '
        Me.uxColumnIdEncuestaCurso.DataPropertyName = "IdEncuestaCurso"
        Me.uxColumnIdEncuestaCurso.Name = "uxColumnIdEncuestaCurso"
        Me.uxColumnIdEncuestaCurso.Visible = False
        '
        'uxColumnNombreAñoEncuesta
        '
        Me.uxColumnNombreAñoEncuesta.DataPropertyName = "NombreAño"
        Me.uxColumnNombreAñoEncuesta.HeaderText = "Año"
        Me.uxColumnNombreAñoEncuesta.Name = "uxColumnNombreAñoEncuesta"
        '
        'uxColumnCodigoPlanEncuesta
        '
        Me.uxColumnCodigoPlanEncuesta.DataPropertyName = "CodigoPlan"
        Me.uxColumnCodigoPlanEncuesta.HeaderText = "Cód. plan"
        Me.uxColumnCodigoPlanEncuesta.Name = "uxColumnCodigoPlanEncuesta"
        '
        'uxColumnCodigoAccionEncuesta
        '
        Me.uxColumnCodigoAccionEncuesta.DataPropertyName = "CodigoAccion"
        Me.uxColumnCodigoAccionEncuesta.HeaderText = "Cód. acción"
        Me.uxColumnCodigoAccionEncuesta.Name = "uxColumnCodigoAccionEncuesta"
        '
        'uxColumnCodigoCursoEncuesta
        '
        Me.uxColumnCodigoCursoEncuesta.DataPropertyName = "CodigoCurso"
        Me.uxColumnCodigoCursoEncuesta.HeaderText = "Cód. curso"
        Me.uxColumnCodigoCursoEncuesta.Name = "uxColumnCodigoCursoEncuesta"
        '
        'uxColumnIdEncuesta
        '
        Me.uxColumnIdEncuesta.DataPropertyName = "IdEncuesta"
        Me.uxColumnIdEncuesta.Name = "uxColumnIdEncuesta"
        Me.uxColumnIdEncuesta.Visible = False
        '
        'uxColumnEncuesta
        '
        Me.uxColumnEncuesta.DataPropertyName = "Encuesta"
        Me.uxColumnEncuesta.HeaderText = "Encuesta"
        Me.uxColumnEncuesta.Name = "uxColumnEncuesta"
        '
        'uxTabControlDatosCurso
        '
        Me.uxTabControlDatosCurso.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxTabControlDatosCurso.Controls.Add(Me.uxTabPageConexionesLlamadasExamenes)
        Me.uxTabControlDatosCurso.Controls.Add(Me.uxTabPageForosCronograma)
        Me.uxTabControlDatosCurso.Controls.Add(Me.uxTabPageEncuestas)
        Me.uxTabControlDatosCurso.Controls.Add(Me.uxTabPageDocumentacionCurso)
        Me.uxTabControlDatosCurso.Controls.Add(Me.uxTabPageDocumentacionAlumno)
        Me.uxTabControlDatosCurso.Location = New System.Drawing.Point(6, 284)
        Me.uxTabControlDatosCurso.Name = "uxTabControlDatosCurso"
        Me.uxTabControlDatosCurso.SelectedIndex = 0
        Me.uxTabControlDatosCurso.Size = New System.Drawing.Size(988, 410)
        Me.uxTabControlDatosCurso.TabIndex = 4
        '
        'uxTabPageConexionesLlamadasExamenes
        '
        Me.uxTabPageConexionesLlamadasExamenes.Controls.Add(Me.Label4)
        Me.uxTabPageConexionesLlamadasExamenes.Controls.Add(Me.uxgrdConexiones)
        Me.uxTabPageConexionesLlamadasExamenes.Controls.Add(Me.uxtxtNumeroConexiones)
        Me.uxTabPageConexionesLlamadasExamenes.Controls.Add(Me.uxtxtTotalConexion)
        Me.uxTabPageConexionesLlamadasExamenes.Controls.Add(Me.uxtxtTiempoMedioConexion)
        Me.uxTabPageConexionesLlamadasExamenes.Controls.Add(Me.Label5)
        Me.uxTabPageConexionesLlamadasExamenes.Controls.Add(Me.uxgrdExamenes)
        Me.uxTabPageConexionesLlamadasExamenes.Controls.Add(Me.uxtxtTotalExamenesCurso)
        Me.uxTabPageConexionesLlamadasExamenes.Controls.Add(Me.uxtxtTotalExamenesScorm)
        Me.uxTabPageConexionesLlamadasExamenes.Controls.Add(Me.uxtxtTotalExamenesNoScorm)
        Me.uxTabPageConexionesLlamadasExamenes.Controls.Add(Me.uxtxtPorcentajeExamenesScorm)
        Me.uxTabPageConexionesLlamadasExamenes.Controls.Add(Me.uxtxtPorcentajeExamenesNoScorm)
        Me.uxTabPageConexionesLlamadasExamenes.Controls.Add(Me.uxtxtNotaMediaCurso)
        Me.uxTabPageConexionesLlamadasExamenes.Controls.Add(Me.uxgrdLlamadas)
        Me.uxTabPageConexionesLlamadasExamenes.Controls.Add(Me.uxbtnAñadir)
        Me.uxTabPageConexionesLlamadasExamenes.Controls.Add(Me.uxbtnModificar)
        Me.uxTabPageConexionesLlamadasExamenes.Controls.Add(Me.uxbtnEliminar)
        Me.uxTabPageConexionesLlamadasExamenes.Controls.Add(Me.uxPanelLlamadas)
        Me.uxTabPageConexionesLlamadasExamenes.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageConexionesLlamadasExamenes.Name = "uxTabPageConexionesLlamadasExamenes"
        Me.uxTabPageConexionesLlamadasExamenes.Size = New System.Drawing.Size(980, 384)
        Me.uxTabPageConexionesLlamadasExamenes.TabIndex = 0
        Me.uxTabPageConexionesLlamadasExamenes.Text = "Conexiones, exámenes y llamadas"
        Me.uxTabPageConexionesLlamadasExamenes.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Conexiones"
        '
        'uxtxtNumeroConexiones
        '
        Me.uxtxtNumeroConexiones.Bloqueado = True
        Me.uxtxtNumeroConexiones.Label.Text = "Nº conexiones"
        Me.uxtxtNumeroConexiones.Location = New System.Drawing.Point(6, 176)
        Me.uxtxtNumeroConexiones.Name = "uxtxtNumeroConexiones"
        Me.uxtxtNumeroConexiones.Size = New System.Drawing.Size(240, 24)
        Me.uxtxtNumeroConexiones.TabIndex = 2
        Me.uxtxtNumeroConexiones.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxtxtTotalConexion
        '
        Me.uxtxtTotalConexion.Bloqueado = True
        Me.uxtxtTotalConexion.Label.Text = "Tiempo total"
        Me.uxtxtTotalConexion.Location = New System.Drawing.Point(6, 202)
        Me.uxtxtTotalConexion.Name = "uxtxtTotalConexion"
        Me.uxtxtTotalConexion.Size = New System.Drawing.Size(240, 24)
        Me.uxtxtTotalConexion.TabIndex = 3
        Me.uxtxtTotalConexion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxtxtTiempoMedioConexion
        '
        Me.uxtxtTiempoMedioConexion.Bloqueado = True
        Me.uxtxtTiempoMedioConexion.Label.Text = "Tiempo medio"
        Me.uxtxtTiempoMedioConexion.Location = New System.Drawing.Point(6, 228)
        Me.uxtxtTiempoMedioConexion.Name = "uxtxtTiempoMedioConexion"
        Me.uxtxtTiempoMedioConexion.Size = New System.Drawing.Size(240, 24)
        Me.uxtxtTiempoMedioConexion.TabIndex = 4
        Me.uxtxtTiempoMedioConexion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(492, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Exámenes"
        '
        'uxtxtTotalExamenesCurso
        '
        Me.uxtxtTotalExamenesCurso.Bloqueado = True
        Me.uxtxtTotalExamenesCurso.Label.Text = "Total exámenes"
        Me.uxtxtTotalExamenesCurso.Location = New System.Drawing.Point(492, 176)
        Me.uxtxtTotalExamenesCurso.Name = "uxtxtTotalExamenesCurso"
        Me.uxtxtTotalExamenesCurso.Size = New System.Drawing.Size(240, 24)
        Me.uxtxtTotalExamenesCurso.TabIndex = 7
        Me.uxtxtTotalExamenesCurso.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxtxtTotalExamenesScorm
        '
        Me.uxtxtTotalExamenesScorm.Bloqueado = True
        Me.uxtxtTotalExamenesScorm.Label.Text = "Exámenes SCORM"
        Me.uxtxtTotalExamenesScorm.Location = New System.Drawing.Point(492, 202)
        Me.uxtxtTotalExamenesScorm.Name = "uxtxtTotalExamenesScorm"
        Me.uxtxtTotalExamenesScorm.Size = New System.Drawing.Size(240, 24)
        Me.uxtxtTotalExamenesScorm.TabIndex = 8
        Me.uxtxtTotalExamenesScorm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxtxtTotalExamenesNoScorm
        '
        Me.uxtxtTotalExamenesNoScorm.Bloqueado = True
        Me.uxtxtTotalExamenesNoScorm.Label.Text = "Exámenes no SCORM"
        Me.uxtxtTotalExamenesNoScorm.Location = New System.Drawing.Point(492, 228)
        Me.uxtxtTotalExamenesNoScorm.Name = "uxtxtTotalExamenesNoScorm"
        Me.uxtxtTotalExamenesNoScorm.Size = New System.Drawing.Size(240, 24)
        Me.uxtxtTotalExamenesNoScorm.TabIndex = 9
        Me.uxtxtTotalExamenesNoScorm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxtxtPorcentajeExamenesScorm
        '
        Me.uxtxtPorcentajeExamenesScorm.Bloqueado = True
        Me.uxtxtPorcentajeExamenesScorm.Label.Text = "% SCORM"
        Me.uxtxtPorcentajeExamenesScorm.Location = New System.Drawing.Point(738, 176)
        Me.uxtxtPorcentajeExamenesScorm.Name = "uxtxtPorcentajeExamenesScorm"
        Me.uxtxtPorcentajeExamenesScorm.Size = New System.Drawing.Size(234, 24)
        Me.uxtxtPorcentajeExamenesScorm.TabIndex = 10
        Me.uxtxtPorcentajeExamenesScorm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxtxtPorcentajeExamenesNoScorm
        '
        Me.uxtxtPorcentajeExamenesNoScorm.Bloqueado = True
        Me.uxtxtPorcentajeExamenesNoScorm.Label.Text = "% no SCORM"
        Me.uxtxtPorcentajeExamenesNoScorm.Location = New System.Drawing.Point(738, 202)
        Me.uxtxtPorcentajeExamenesNoScorm.Name = "uxtxtPorcentajeExamenesNoScorm"
        Me.uxtxtPorcentajeExamenesNoScorm.Size = New System.Drawing.Size(234, 24)
        Me.uxtxtPorcentajeExamenesNoScorm.TabIndex = 11
        Me.uxtxtPorcentajeExamenesNoScorm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxtxtNotaMediaCurso
        '
        Me.uxtxtNotaMediaCurso.Bloqueado = True
        Me.uxtxtNotaMediaCurso.Label.Text = "Nota media"
        Me.uxtxtNotaMediaCurso.Location = New System.Drawing.Point(738, 228)
        Me.uxtxtNotaMediaCurso.Name = "uxtxtNotaMediaCurso"
        Me.uxtxtNotaMediaCurso.Size = New System.Drawing.Size(234, 24)
        Me.uxtxtNotaMediaCurso.TabIndex = 12
        Me.uxtxtNotaMediaCurso.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'uxbtnAñadir
        '
        Me.uxbtnAñadir.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxbtnAñadir.Location = New System.Drawing.Point(912, 258)
        Me.uxbtnAñadir.Name = "uxbtnAñadir"
        Me.uxbtnAñadir.Size = New System.Drawing.Size(62, 34)
        Me.uxbtnAñadir.TabIndex = 14
        Me.uxbtnAñadir.Text = "Añadir"
        Me.uxbtnAñadir.UseVisualStyleBackColor = True
        '
        'uxbtnModificar
        '
        Me.uxbtnModificar.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxbtnModificar.Location = New System.Drawing.Point(912, 298)
        Me.uxbtnModificar.Name = "uxbtnModificar"
        Me.uxbtnModificar.Size = New System.Drawing.Size(62, 34)
        Me.uxbtnModificar.TabIndex = 15
        Me.uxbtnModificar.Text = "Modificar"
        Me.uxbtnModificar.UseVisualStyleBackColor = True
        '
        'uxbtnEliminar
        '
        Me.uxbtnEliminar.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxbtnEliminar.Location = New System.Drawing.Point(912, 338)
        Me.uxbtnEliminar.Name = "uxbtnEliminar"
        Me.uxbtnEliminar.Size = New System.Drawing.Size(62, 34)
        Me.uxbtnEliminar.TabIndex = 16
        Me.uxbtnEliminar.Text = "Eliminar"
        Me.uxbtnEliminar.UseVisualStyleBackColor = True
        '
        'uxPanelLlamadas
        '
        Me.uxPanelLlamadas.Location = New System.Drawing.Point(912, 378)
        Me.uxPanelLlamadas.Name = "uxPanelLlamadas"
        Me.uxPanelLlamadas.Size = New System.Drawing.Size(62, 4)
        Me.uxPanelLlamadas.TabIndex = 17
        Me.uxPanelLlamadas.Visible = False
        '
        'uxTabPageForosCronograma
        '
        Me.uxTabPageForosCronograma.Controls.Add(Me.Label7)
        Me.uxTabPageForosCronograma.Controls.Add(Me.uxgrdForos)
        Me.uxTabPageForosCronograma.Controls.Add(Me.Label8)
        Me.uxTabPageForosCronograma.Controls.Add(Me.uxgrdLecciones)
        Me.uxTabPageForosCronograma.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageForosCronograma.Name = "uxTabPageForosCronograma"
        Me.uxTabPageForosCronograma.Size = New System.Drawing.Size(980, 384)
        Me.uxTabPageForosCronograma.TabIndex = 1
        Me.uxTabPageForosCronograma.Text = "Foros y cronograma"
        Me.uxTabPageForosCronograma.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Foros"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 198)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Lecciones"
        '
        'uxTabPageEncuestas
        '
        Me.uxTabPageEncuestas.Controls.Add(Me.uxgrdEncuestas)
        Me.uxTabPageEncuestas.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageEncuestas.Name = "uxTabPageEncuestas"
        Me.uxTabPageEncuestas.Size = New System.Drawing.Size(980, 384)
        Me.uxTabPageEncuestas.TabIndex = 2
        Me.uxTabPageEncuestas.Text = "Encuestas"
        Me.uxTabPageEncuestas.UseVisualStyleBackColor = True
        '
        'uxTabPageDocumentacionCurso
        '
        Me.uxTabPageDocumentacionCurso.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageDocumentacionCurso.Name = "uxTabPageDocumentacionCurso"
        Me.uxTabPageDocumentacionCurso.Size = New System.Drawing.Size(980, 384)
        Me.uxTabPageDocumentacionCurso.TabIndex = 3
        Me.uxTabPageDocumentacionCurso.Text = "Documentación del curso"
        Me.uxTabPageDocumentacionCurso.UseVisualStyleBackColor = True
        '
        'uxTabPageDocumentacionAlumno
        '
        Me.uxTabPageDocumentacionAlumno.Location = New System.Drawing.Point(4, 22)
        Me.uxTabPageDocumentacionAlumno.Name = "uxTabPageDocumentacionAlumno"
        Me.uxTabPageDocumentacionAlumno.Size = New System.Drawing.Size(980, 384)
        Me.uxTabPageDocumentacionAlumno.TabIndex = 4
        Me.uxTabPageDocumentacionAlumno.Text = "Documentación del alumno"
        Me.uxTabPageDocumentacionAlumno.UseVisualStyleBackColor = True
        '
        'uxMenuGridCursosFEMP
        '
        Me.uxMenuGridCursosFEMP.Grid = Me.uxgrdCursosFEMP
        Me.uxMenuGridCursosFEMP.Name = "uxMenuGridCursosFEMP"
        '
        'uxMenuGridCursosFG
        '
        Me.uxMenuGridCursosFG.Grid = Me.uxgrdCursosFG
        Me.uxMenuGridCursosFG.Name = "uxMenuGridCursosFG"
        '
        'MenuGriduConexiones
        '
        Me.MenuGriduConexiones.Grid = Me.uxgrdConexiones
        Me.MenuGriduConexiones.Name = "MenuGriduConexiones"
        '
        'uxMenuGridExamenes
        '
        Me.uxMenuGridExamenes.Grid = Me.uxgrdExamenes
        Me.uxMenuGridExamenes.Name = "uxMenuGridExamenes"
        '
        'uxMenuGridLlamadas
        '
        Me.uxMenuGridLlamadas.Grid = Me.uxgrdLlamadas
        Me.uxMenuGridLlamadas.Name = "uxMenuGridLlamadas"
        '
        'uxMenuGridForos
        '
        Me.uxMenuGridForos.Grid = Me.uxgrdForos
        Me.uxMenuGridForos.Name = "uxMenuGridForos"
        '
        'uxMenuGridLecciones
        '
        Me.uxMenuGridLecciones.Grid = Me.uxgrdLecciones
        Me.uxMenuGridLecciones.Name = "uxMenuGridLecciones"
        '
        'uxMenuGridEncuestas
        '
        Me.uxMenuGridEncuestas.Grid = Me.uxgrdEncuestas
        Me.uxMenuGridEncuestas.Name = "uxMenuGridEncuestas"
        '
        'DatosAlumnosModiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.uxgbx)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.uxgrdCursosFEMP)
        Me.Controls.Add(Me.uxgrdCursosFG)
        Me.Controls.Add(Me.uxTabControlDatosCurso)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "DatosAlumnosModiForm"
        Me.NombreId = "@IdAlumno"
        Me.NombreIdRegistro = "IdAlumno"
        Me.ProcSelect = "up_fe_Alumnos_Select"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Persona16"
        Me.Text = "Datos de alumnos"
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbx.ResumeLayout(False)
        CType(Me.uxgrdCursosFEMP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrdCursosFG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrdConexiones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrdExamenes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrdLlamadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrdForos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrdLecciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrdEncuestas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxTabPageConexionesLlamadasExamenes.ResumeLayout(False)
        Me.uxTabPageConexionesLlamadasExamenes.PerformLayout()
        Me.uxTabPageForosCronograma.ResumeLayout(False)
        Me.uxTabPageForosCronograma.PerformLayout()
        Me.uxTabPageEncuestas.ResumeLayout(False)
        Me.uxTabControlDatosCurso.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxgbx As System.Windows.Forms.GroupBox
    Friend WithEvents uxpckFechaNacimiento As Recursos.LabelDate
    Friend WithEvents uxtxtNUSS As Recursos.LabelText
    Friend WithEvents uxtxtDNI As Recursos.LabelText
    Friend WithEvents uxtxtAlumno As Recursos.LabelText
    Friend WithEvents uxtxtTelefono As Recursos.LabelText
    Friend WithEvents uxtxtEmail As Recursos.LabelText
    Friend WithEvents uxtxtSexo As Recursos.LabelText
    Friend WithEvents uxgrdCursosFEMP As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents uxgrdExamenes As System.Windows.Forms.DataGridView
    Friend WithEvents uxgrdConexiones As System.Windows.Forms.DataGridView
    Friend WithEvents uxgrdLlamadas As System.Windows.Forms.DataGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents uxbtnEliminar As System.Windows.Forms.Button
    Friend WithEvents uxbtnModificar As System.Windows.Forms.Button
    Friend WithEvents uxbtnAñadir As System.Windows.Forms.Button
    Friend WithEvents uxTabControlDatosCurso As System.Windows.Forms.TabControl
    Friend WithEvents uxTabPageConexionesLlamadasExamenes As System.Windows.Forms.TabPage
    Friend WithEvents uxTabPageDocumentacionCurso As System.Windows.Forms.TabPage
    Friend WithEvents uxtxtTiempoMedioConexion As Recursos.LabelText
    Friend WithEvents uxtxtTotalConexion As Recursos.LabelText
    Friend WithEvents uxtxtNotaMediaCurso As Recursos.LabelText
    Friend WithEvents uxtxtTotalExamenesNoScorm As Recursos.LabelText
    Friend WithEvents uxtxtTotalExamenesScorm As Recursos.LabelText
    Friend WithEvents uxtxtTotalExamenesCurso As Recursos.LabelText
    Friend WithEvents uxtxtPorcentajeExamenesNoScorm As Recursos.LabelText
    Friend WithEvents uxtxtPorcentajeExamenesScorm As Recursos.LabelText
    Friend WithEvents uxTabPageForosCronograma As System.Windows.Forms.TabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents uxgrdLecciones As System.Windows.Forms.DataGridView
    Friend WithEvents uxgrdForos As System.Windows.Forms.DataGridView
    Friend WithEvents uxgrdCursosFG As System.Windows.Forms.DataGridView
    Friend WithEvents uxTabPageEncuestas As System.Windows.Forms.TabPage
    Friend WithEvents uxgrdEncuestas As System.Windows.Forms.DataGridView
    Friend WithEvents uxcmbDatosAplicacion As Recursos.LabelCombo
    Friend WithEvents uxColumnIdPlataformaExamen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumeroExamen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreExamen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNotaExamen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNotaCorteExamen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnAprobado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaRealizacionExamen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnExamenScorm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdEncuestaCurso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreAñoEncuesta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoPlanEncuesta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoAccionEncuesta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoCursoEncuesta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdEncuesta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEncuesta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdForoPlataforma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCursoPlataforma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdAlumnoPlataforma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdForoMensaje As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTituloForo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTituloMensaje As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaParticipacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdPlataformaLeccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTituloLeccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdleccionVirtualia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxtxtMovil As Recursos.LabelText
    Friend WithEvents uxTabPageDocumentacionAlumno As System.Windows.Forms.TabPage
    Friend WithEvents uxColumnIdPlataformaConexion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumeroConexion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnSegundosConexion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTiempoConexion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaConexion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaDesconexion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdAlumnoCursoFG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCursoFG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdAlumnoFG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdVirtualiaAluFG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreAño As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoPlan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoAccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoPlanFG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoPlanFormativo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDenominacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoCursoFG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaInicioFG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaFin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHorasTotalesFG As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
