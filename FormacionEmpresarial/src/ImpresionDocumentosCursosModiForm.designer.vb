<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImpresionDocumentosCursosModiForm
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle9 = New System.Windows.Forms.DataGridViewCellStyle
        Dim ToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Me.uxbtnRefrescarDocumentos = New System.Windows.Forms.Button
        Me.uxToolStripContainer = New System.Windows.Forms.ToolStripContainer
        Me.uxbtnEtiquetasAlumnos = New System.Windows.Forms.Button
        Me.uxbtnImprimirConImpresoraPredeterminada = New System.Windows.Forms.Button
        Me.uxbtnDireccionesAlumnos = New System.Windows.Forms.Button
        Me.uxbtnFechaEntregaDocumentos = New System.Windows.Forms.Button
        Me.uxbtnVisualizarEnBlanco = New System.Windows.Forms.Button
        Me.uxbtnImprimir = New System.Windows.Forms.Button
        Me.uxgrpCurso = New System.Windows.Forms.GroupBox
        Me.uxtxtAno = New Recursos.LabelText
        Me.uxtxtCodigoAccionFormativa = New Recursos.LabelText
        Me.uxpckFechaFin = New Recursos.LabelDate
        Me.uxtxtEntidadImpartidora = New Recursos.LabelText
        Me.uxtxtCodigo = New Recursos.LabelText
        Me.uxpckFechaInicio = New Recursos.LabelDate
        Me.uxtxtModalidad = New Recursos.LabelText
        Me.uxtxtDenominacionAccionFormativa = New Recursos.LabelText
        Me.uxbtnTodosNoDocumentos = New System.Windows.Forms.Button
        Me.uxbtnActualizar = New System.Windows.Forms.Button
        Me.uxbtnNoDocumentos = New System.Windows.Forms.Button
        Me.uxbtnVisualizar = New System.Windows.Forms.Button
        Me.uxbtnTodosSiDocumentos = New System.Windows.Forms.Button
        Me.uxbtnTodosNoDocentes = New System.Windows.Forms.Button
        Me.uxbtnSiDocumentos = New System.Windows.Forms.Button
        Me.uxbtnNoDocentes = New System.Windows.Forms.Button
        Me.uxlblDocumentos = New System.Windows.Forms.Label
        Me.uxbtnTodosSiDocentes = New System.Windows.Forms.Button
        Me.uxgrdCursosDocumentos = New System.Windows.Forms.DataGridView
        Me.uxColumnIdCursoDocumentoDocumentos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdCursoDocumentos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdDocumentoDocumentos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDocumentoDocumentos = New System.Windows.Forms.DataGridViewLinkColumn
        Me.uxColumnExtension = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDireccionHTTP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnObservacionesDocumentos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnArchivoDocumentos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaDocumentos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdTipoDatos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnTipoDatos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnVersionDocumentos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnVersionDescargadaDocumentos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnImprimirDocumentos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxbtnSiDocentes = New System.Windows.Forms.Button
        Me.uxbtnTodosNoAlumnos = New System.Windows.Forms.Button
        Me.uxbtnNoAlumnos = New System.Windows.Forms.Button
        Me.uxbtnTodosSiAlumnos = New System.Windows.Forms.Button
        Me.uxbtnSiAlumnos = New System.Windows.Forms.Button
        Me.uxgrdCursosDocentes = New System.Windows.Forms.DataGridView
        Me.uxlblDocentes = New System.Windows.Forms.Label
        Me.uxgrdCursosAlumnos = New System.Windows.Forms.DataGridView
        Me.uxColumnIdCursoAlumnoAlumnos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdCursoAlumnos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdAlumnoAlumnos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnNombreCompletoAlumnoAlumnos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDocumentoAlumnoAlumnos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDireccionAlumnoAlumnos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnPoblacionAlumnoAlumnos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdProvinciaAlumnoAlumnos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnProvinciaAlumnos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCodigoPostalAlumnoAlumnos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaEntregaDocumentos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnFechaEntregaDiplomas = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnImprimirAlumnos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxlblAlumnos = New System.Windows.Forms.Label
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxColumnIdCursoDocenteDocentes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdDocenteDocentes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdCursoDocentes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnNombreCompletoDocentes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDocumentoDocentes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnDireccionDocentes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnPoblacionDocentes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnIdProvinciaDocentes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnProvinciaDocentes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnCodigoPostalDocentes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxColumnImprimirDocentes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uxToolStripContainer.ContentPanel.SuspendLayout()
        Me.uxToolStripContainer.SuspendLayout()
        Me.uxgrpCurso.SuspendLayout()
        CType(Me.uxgrdCursosDocumentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrdCursosDocentes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrdCursosAlumnos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxbtnRefrescarDocumentos
        '
        Me.uxbtnRefrescarDocumentos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnRefrescarDocumentos.Location = New System.Drawing.Point(949, 235)
        Me.uxbtnRefrescarDocumentos.Name = "uxbtnRefrescarDocumentos"
        Me.uxbtnRefrescarDocumentos.Size = New System.Drawing.Size(59, 36)
        Me.uxbtnRefrescarDocumentos.TabIndex = 7
        Me.uxbtnRefrescarDocumentos.Tag = "Refrescar16"
        Me.uxbtnRefrescarDocumentos.Text = "Refresca"
        Me.uxbtnRefrescarDocumentos.UseVisualStyleBackColor = True
        '
        'uxToolStripContainer
        '
        Me.uxToolStripContainer.BottomToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uxToolStripContainer.BottomToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'uxToolStripContainer.ContentPanel
        '
        Me.uxToolStripContainer.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.uxToolStripContainer.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnEtiquetasAlumnos)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnImprimirConImpresoraPredeterminada)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnDireccionesAlumnos)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnFechaEntregaDocumentos)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnRefrescarDocumentos)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnVisualizarEnBlanco)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnImprimir)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxgrpCurso)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnTodosNoDocumentos)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnActualizar)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnNoDocumentos)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnVisualizar)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnTodosSiDocumentos)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnTodosNoDocentes)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnSiDocumentos)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnNoDocentes)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxlblDocumentos)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnTodosSiDocentes)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxgrdCursosDocumentos)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnSiDocentes)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnTodosNoAlumnos)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnNoAlumnos)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnTodosSiAlumnos)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnSiAlumnos)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxgrdCursosDocentes)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxlblDocentes)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxgrdCursosAlumnos)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxlblAlumnos)
        Me.uxToolStripContainer.ContentPanel.Controls.Add(Me.uxbtnSalir)
        Me.uxToolStripContainer.ContentPanel.Size = New System.Drawing.Size(1016, 711)
        Me.uxToolStripContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxToolStripContainer.LeftToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uxToolStripContainer.LeftToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripContainer.LeftToolStripPanelVisible = False
        Me.uxToolStripContainer.Location = New System.Drawing.Point(0, 0)
        Me.uxToolStripContainer.Name = "uxToolStripContainer"
        Me.uxToolStripContainer.RightToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uxToolStripContainer.RightToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.uxToolStripContainer.RightToolStripPanelVisible = False
        Me.uxToolStripContainer.Size = New System.Drawing.Size(1016, 736)
        Me.uxToolStripContainer.TabIndex = 0
        Me.uxToolStripContainer.Text = "ToolStripContainer1"
        '
        'uxToolStripContainer.TopToolStripPanel
        '
        Me.uxToolStripContainer.TopToolStripPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uxToolStripContainer.TopToolStripPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uxToolStripContainer.TopToolStripPanel.MaximumSize = New System.Drawing.Size(0, 55)
        Me.uxToolStripContainer.TopToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'uxbtnEtiquetasAlumnos
        '
        Me.uxbtnEtiquetasAlumnos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnEtiquetasAlumnos.Location = New System.Drawing.Point(481, 649)
        Me.uxbtnEtiquetasAlumnos.Name = "uxbtnEtiquetasAlumnos"
        Me.uxbtnEtiquetasAlumnos.Size = New System.Drawing.Size(62, 55)
        Me.uxbtnEtiquetasAlumnos.TabIndex = 21
        Me.uxbtnEtiquetasAlumnos.Tag = "Imprimir"
        Me.uxbtnEtiquetasAlumnos.Text = "Eti. de alum."
        Me.uxbtnEtiquetasAlumnos.UseVisualStyleBackColor = True
        '
        'uxbtnImprimirConImpresoraPredeterminada
        '
        Me.uxbtnImprimirConImpresoraPredeterminada.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnImprimirConImpresoraPredeterminada.Location = New System.Drawing.Point(883, 649)
        Me.uxbtnImprimirConImpresoraPredeterminada.Name = "uxbtnImprimirConImpresoraPredeterminada"
        Me.uxbtnImprimirConImpresoraPredeterminada.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnImprimirConImpresoraPredeterminada.TabIndex = 27
        Me.uxbtnImprimirConImpresoraPredeterminada.Tag = "Imprimir"
        Me.uxbtnImprimirConImpresoraPredeterminada.Text = "Im. pred."
        Me.uxbtnImprimirConImpresoraPredeterminada.UseVisualStyleBackColor = True
        '
        'uxbtnDireccionesAlumnos
        '
        Me.uxbtnDireccionesAlumnos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnDireccionesAlumnos.Location = New System.Drawing.Point(549, 649)
        Me.uxbtnDireccionesAlumnos.Name = "uxbtnDireccionesAlumnos"
        Me.uxbtnDireccionesAlumnos.Size = New System.Drawing.Size(62, 55)
        Me.uxbtnDireccionesAlumnos.TabIndex = 22
        Me.uxbtnDireccionesAlumnos.Tag = "Excel"
        Me.uxbtnDireccionesAlumnos.Text = "Dir. de alum."
        Me.uxbtnDireccionesAlumnos.UseVisualStyleBackColor = True
        '
        'uxbtnFechaEntregaDocumentos
        '
        Me.uxbtnFechaEntregaDocumentos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnFechaEntregaDocumentos.Location = New System.Drawing.Point(949, 426)
        Me.uxbtnFechaEntregaDocumentos.Name = "uxbtnFechaEntregaDocumentos"
        Me.uxbtnFechaEntregaDocumentos.Size = New System.Drawing.Size(59, 52)
        Me.uxbtnFechaEntregaDocumentos.TabIndex = 14
        Me.uxbtnFechaEntregaDocumentos.Tag = "Calendario16"
        Me.uxbtnFechaEntregaDocumentos.Text = "Fecha entrega"
        Me.uxbtnFechaEntregaDocumentos.UseVisualStyleBackColor = True
        '
        'uxbtnVisualizarEnBlanco
        '
        Me.uxbtnVisualizarEnBlanco.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnVisualizarEnBlanco.Location = New System.Drawing.Point(685, 649)
        Me.uxbtnVisualizarEnBlanco.Name = "uxbtnVisualizarEnBlanco"
        Me.uxbtnVisualizarEnBlanco.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnVisualizarEnBlanco.TabIndex = 24
        Me.uxbtnVisualizarEnBlanco.Tag = "CarpetaAzul"
        Me.uxbtnVisualizarEnBlanco.Text = "Visualizar en blanco"
        Me.uxbtnVisualizarEnBlanco.UseVisualStyleBackColor = True
        '
        'uxbtnImprimir
        '
        Me.uxbtnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnImprimir.Location = New System.Drawing.Point(817, 649)
        Me.uxbtnImprimir.Name = "uxbtnImprimir"
        Me.uxbtnImprimir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnImprimir.TabIndex = 26
        Me.uxbtnImprimir.Tag = "Imprimir"
        Me.uxbtnImprimir.Text = "Imprimir"
        Me.uxbtnImprimir.UseVisualStyleBackColor = True
        '
        'uxgrpCurso
        '
        Me.uxgrpCurso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrpCurso.Controls.Add(Me.uxtxtAno)
        Me.uxgrpCurso.Controls.Add(Me.uxtxtCodigoAccionFormativa)
        Me.uxgrpCurso.Controls.Add(Me.uxpckFechaFin)
        Me.uxgrpCurso.Controls.Add(Me.uxtxtEntidadImpartidora)
        Me.uxgrpCurso.Controls.Add(Me.uxtxtCodigo)
        Me.uxgrpCurso.Controls.Add(Me.uxpckFechaInicio)
        Me.uxgrpCurso.Controls.Add(Me.uxtxtModalidad)
        Me.uxgrpCurso.Controls.Add(Me.uxtxtDenominacionAccionFormativa)
        Me.uxgrpCurso.Location = New System.Drawing.Point(10, 3)
        Me.uxgrpCurso.Name = "uxgrpCurso"
        Me.uxgrpCurso.Size = New System.Drawing.Size(992, 69)
        Me.uxgrpCurso.TabIndex = 0
        Me.uxgrpCurso.TabStop = False
        Me.uxgrpCurso.Text = "Datos del curso"
        '
        'uxtxtAno
        '
        Me.uxtxtAno.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtAno.Bloqueado = True
        Me.uxtxtAno.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtAno.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtAno.Estilo = CType(1, Recursos.LabelBase.EstiloControl)
        Me.uxtxtAno.Formato = Nothing
        Me.uxtxtAno.Label.AutoSize = True
        Me.uxtxtAno.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtAno.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtAno.Label.Name = "uxlblEtiqueta"
        Me.uxtxtAno.Label.Size = New System.Drawing.Size(26, 13)
        Me.uxtxtAno.Label.TabIndex = 0
        Me.uxtxtAno.Label.Text = "Año"
        Me.uxtxtAno.Location = New System.Drawing.Point(168, 15)
        Me.uxtxtAno.MargenPanelControles = -80
        Me.uxtxtAno.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtAno.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtAno.Multiline = False
        Me.uxtxtAno.Name = "uxtxtAno"
        Me.uxtxtAno.NombreCampo = Nothing
        Me.uxtxtAno.NombreParametro = Nothing
        Me.uxtxtAno.Size = New System.Drawing.Size(46, 39)
        Me.uxtxtAno.TabIndex = 2
        Me.uxtxtAno.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtAno.TipoDatosValidacion = CType(0, Recursos.TextBoxI.TipoDatos)
        '
        'uxtxtCodigoAccionFormativa
        '
        Me.uxtxtCodigoAccionFormativa.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoAccionFormativa.Bloqueado = True
        Me.uxtxtCodigoAccionFormativa.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCodigoAccionFormativa.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCodigoAccionFormativa.Estilo = CType(1, Recursos.LabelBase.EstiloControl)
        Me.uxtxtCodigoAccionFormativa.Formato = Nothing
        Me.uxtxtCodigoAccionFormativa.Label.AutoSize = True
        Me.uxtxtCodigoAccionFormativa.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigoAccionFormativa.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCodigoAccionFormativa.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCodigoAccionFormativa.Label.Size = New System.Drawing.Size(73, 13)
        Me.uxtxtCodigoAccionFormativa.Label.TabIndex = 0
        Me.uxtxtCodigoAccionFormativa.Label.Text = "Código acción"
        Me.uxtxtCodigoAccionFormativa.Location = New System.Drawing.Point(13, 15)
        Me.uxtxtCodigoAccionFormativa.MargenPanelControles = -40
        Me.uxtxtCodigoAccionFormativa.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCodigoAccionFormativa.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCodigoAccionFormativa.Multiline = False
        Me.uxtxtCodigoAccionFormativa.Name = "uxtxtCodigoAccionFormativa"
        Me.uxtxtCodigoAccionFormativa.NombreCampo = Nothing
        Me.uxtxtCodigoAccionFormativa.NombreParametro = Nothing
        Me.uxtxtCodigoAccionFormativa.Size = New System.Drawing.Size(72, 51)
        Me.uxtxtCodigoAccionFormativa.TabIndex = 0
        Me.uxtxtCodigoAccionFormativa.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtCodigoAccionFormativa.TipoDatosValidacion = CType(0, Recursos.TextBoxI.TipoDatos)
        '
        'uxpckFechaFin
        '
        Me.uxpckFechaFin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpckFechaFin.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaFin.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFechaFin.DiaInicial = CType(0, Recursos.DateTimePickerI.TipoDiaInicial)
        Me.uxpckFechaFin.Estilo = CType(0, Recursos.LabelBase.EstiloControl)
        Me.uxpckFechaFin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaFin.Label.AutoSize = True
        Me.uxpckFechaFin.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaFin.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckFechaFin.Label.Name = "uxlblEtiqueta"
        Me.uxpckFechaFin.Label.Size = New System.Drawing.Size(51, 13)
        Me.uxpckFechaFin.Label.TabIndex = 0
        Me.uxpckFechaFin.Label.Text = "Fecha fin"
        Me.uxpckFechaFin.Location = New System.Drawing.Point(855, 15)
        Me.uxpckFechaFin.MargenPanelControles = -60
        Me.uxpckFechaFin.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckFechaFin.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckFechaFin.Name = "uxpckFechaFin"
        Me.uxpckFechaFin.NombreCampo = Nothing
        Me.uxpckFechaFin.NombreParametro = Nothing
        Me.uxpckFechaFin.ShowCheckBox = False
        Me.uxpckFechaFin.Size = New System.Drawing.Size(134, 24)
        Me.uxpckFechaFin.TabIndex = 7
        '
        'uxtxtEntidadImpartidora
        '
        Me.uxtxtEntidadImpartidora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtEntidadImpartidora.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEntidadImpartidora.Bloqueado = True
        Me.uxtxtEntidadImpartidora.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtEntidadImpartidora.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtEntidadImpartidora.Estilo = CType(0, Recursos.LabelBase.EstiloControl)
        Me.uxtxtEntidadImpartidora.Formato = Nothing
        Me.uxtxtEntidadImpartidora.Label.AutoSize = True
        Me.uxtxtEntidadImpartidora.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtEntidadImpartidora.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtEntidadImpartidora.Label.Name = "uxlblEtiqueta"
        Me.uxtxtEntidadImpartidora.Label.TabIndex = 0
        Me.uxtxtEntidadImpartidora.Label.Text = "Entidad impartidora"
        Me.uxtxtEntidadImpartidora.Location = New System.Drawing.Point(222, 39)
        Me.uxtxtEntidadImpartidora.MargenPanelControles = 0
        Me.uxtxtEntidadImpartidora.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtEntidadImpartidora.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtEntidadImpartidora.Multiline = False
        Me.uxtxtEntidadImpartidora.Name = "uxtxtEntidadImpartidora"
        Me.uxtxtEntidadImpartidora.NombreCampo = Nothing
        Me.uxtxtEntidadImpartidora.NombreParametro = Nothing
        Me.uxtxtEntidadImpartidora.Size = New System.Drawing.Size(474, 24)
        Me.uxtxtEntidadImpartidora.TabIndex = 4
        Me.uxtxtEntidadImpartidora.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtEntidadImpartidora.TipoDatosValidacion = CType(0, Recursos.TextBoxI.TipoDatos)
        '
        'uxtxtCodigo
        '
        Me.uxtxtCodigo.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigo.Bloqueado = True
        Me.uxtxtCodigo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCodigo.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCodigo.Estilo = CType(1, Recursos.LabelBase.EstiloControl)
        Me.uxtxtCodigo.Formato = Nothing
        Me.uxtxtCodigo.Label.AutoSize = True
        Me.uxtxtCodigo.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCodigo.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCodigo.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCodigo.Label.Size = New System.Drawing.Size(69, 13)
        Me.uxtxtCodigo.Label.TabIndex = 0
        Me.uxtxtCodigo.Label.Text = "Código curso"
        Me.uxtxtCodigo.Location = New System.Drawing.Point(92, 15)
        Me.uxtxtCodigo.MargenPanelControles = -40
        Me.uxtxtCodigo.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCodigo.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCodigo.Multiline = False
        Me.uxtxtCodigo.Name = "uxtxtCodigo"
        Me.uxtxtCodigo.NombreCampo = Nothing
        Me.uxtxtCodigo.NombreParametro = Nothing
        Me.uxtxtCodigo.Size = New System.Drawing.Size(68, 39)
        Me.uxtxtCodigo.TabIndex = 1
        Me.uxtxtCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtCodigo.TipoDatosValidacion = CType(0, Recursos.TextBoxI.TipoDatos)
        '
        'uxpckFechaInicio
        '
        Me.uxpckFechaInicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxpckFechaInicio.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaInicio.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFechaInicio.DiaInicial = CType(0, Recursos.DateTimePickerI.TipoDiaInicial)
        Me.uxpckFechaInicio.Estilo = CType(0, Recursos.LabelBase.EstiloControl)
        Me.uxpckFechaInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaInicio.Label.AutoSize = True
        Me.uxpckFechaInicio.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaInicio.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckFechaInicio.Label.Name = "uxlblEtiqueta"
        Me.uxpckFechaInicio.Label.Size = New System.Drawing.Size(62, 13)
        Me.uxpckFechaInicio.Label.TabIndex = 0
        Me.uxpckFechaInicio.Label.Text = "Fecha inicio"
        Me.uxpckFechaInicio.Location = New System.Drawing.Point(703, 15)
        Me.uxpckFechaInicio.MargenPanelControles = -45
        Me.uxpckFechaInicio.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckFechaInicio.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckFechaInicio.Name = "uxpckFechaInicio"
        Me.uxpckFechaInicio.NombreCampo = Nothing
        Me.uxpckFechaInicio.NombreParametro = Nothing
        Me.uxpckFechaInicio.ShowCheckBox = False
        Me.uxpckFechaInicio.Size = New System.Drawing.Size(149, 24)
        Me.uxpckFechaInicio.TabIndex = 5
        '
        'uxtxtModalidad
        '
        Me.uxtxtModalidad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtModalidad.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtModalidad.Bloqueado = True
        Me.uxtxtModalidad.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtModalidad.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtModalidad.Estilo = CType(0, Recursos.LabelBase.EstiloControl)
        Me.uxtxtModalidad.Formato = Nothing
        Me.uxtxtModalidad.Label.AutoSize = True
        Me.uxtxtModalidad.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtModalidad.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtModalidad.Label.Name = "uxlblEtiqueta"
        Me.uxtxtModalidad.Label.Size = New System.Drawing.Size(55, 13)
        Me.uxtxtModalidad.Label.TabIndex = 0
        Me.uxtxtModalidad.Label.Text = "Modalidad"
        Me.uxtxtModalidad.Location = New System.Drawing.Point(703, 39)
        Me.uxtxtModalidad.MargenPanelControles = -45
        Me.uxtxtModalidad.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtModalidad.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtModalidad.Multiline = False
        Me.uxtxtModalidad.Name = "uxtxtModalidad"
        Me.uxtxtModalidad.NombreCampo = Nothing
        Me.uxtxtModalidad.NombreParametro = Nothing
        Me.uxtxtModalidad.Size = New System.Drawing.Size(286, 24)
        Me.uxtxtModalidad.TabIndex = 6
        Me.uxtxtModalidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtModalidad.TipoDatosValidacion = CType(0, Recursos.TextBoxI.TipoDatos)
        '
        'uxtxtDenominacionAccionFormativa
        '
        Me.uxtxtDenominacionAccionFormativa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtDenominacionAccionFormativa.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtDenominacionAccionFormativa.Bloqueado = True
        Me.uxtxtDenominacionAccionFormativa.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtDenominacionAccionFormativa.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtDenominacionAccionFormativa.Estilo = CType(0, Recursos.LabelBase.EstiloControl)
        Me.uxtxtDenominacionAccionFormativa.Formato = Nothing
        Me.uxtxtDenominacionAccionFormativa.Label.AutoSize = True
        Me.uxtxtDenominacionAccionFormativa.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtDenominacionAccionFormativa.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtDenominacionAccionFormativa.Label.Name = "uxlblEtiqueta"
        Me.uxtxtDenominacionAccionFormativa.Label.Size = New System.Drawing.Size(106, 13)
        Me.uxtxtDenominacionAccionFormativa.Label.TabIndex = 0
        Me.uxtxtDenominacionAccionFormativa.Label.Text = "Denominación acción"
        Me.uxtxtDenominacionAccionFormativa.Location = New System.Drawing.Point(222, 15)
        Me.uxtxtDenominacionAccionFormativa.MargenPanelControles = 0
        Me.uxtxtDenominacionAccionFormativa.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtDenominacionAccionFormativa.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtDenominacionAccionFormativa.Multiline = False
        Me.uxtxtDenominacionAccionFormativa.Name = "uxtxtDenominacionAccionFormativa"
        Me.uxtxtDenominacionAccionFormativa.NombreCampo = Nothing
        Me.uxtxtDenominacionAccionFormativa.NombreParametro = Nothing
        Me.uxtxtDenominacionAccionFormativa.Size = New System.Drawing.Size(474, 24)
        Me.uxtxtDenominacionAccionFormativa.TabIndex = 3
        Me.uxtxtDenominacionAccionFormativa.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtDenominacionAccionFormativa.TipoDatosValidacion = CType(0, Recursos.TextBoxI.TipoDatos)
        '
        'uxbtnTodosNoDocumentos
        '
        Me.uxbtnTodosNoDocumentos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnTodosNoDocumentos.Location = New System.Drawing.Point(949, 199)
        Me.uxbtnTodosNoDocumentos.Name = "uxbtnTodosNoDocumentos"
        Me.uxbtnTodosNoDocumentos.Size = New System.Drawing.Size(59, 36)
        Me.uxbtnTodosNoDocumentos.TabIndex = 6
        Me.uxbtnTodosNoDocumentos.Tag = "CheckNo16"
        Me.uxbtnTodosNoDocumentos.Text = "Todos no"
        Me.uxbtnTodosNoDocumentos.UseVisualStyleBackColor = True
        '
        'uxbtnActualizar
        '
        Me.uxbtnActualizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnActualizar.Location = New System.Drawing.Point(617, 649)
        Me.uxbtnActualizar.Name = "uxbtnActualizar"
        Me.uxbtnActualizar.Size = New System.Drawing.Size(62, 55)
        Me.uxbtnActualizar.TabIndex = 23
        Me.uxbtnActualizar.Tag = "Refrescar"
        Me.uxbtnActualizar.Text = "Actualizar"
        Me.uxbtnActualizar.UseVisualStyleBackColor = True
        '
        'uxbtnNoDocumentos
        '
        Me.uxbtnNoDocumentos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnNoDocumentos.Location = New System.Drawing.Point(949, 163)
        Me.uxbtnNoDocumentos.Name = "uxbtnNoDocumentos"
        Me.uxbtnNoDocumentos.Size = New System.Drawing.Size(59, 36)
        Me.uxbtnNoDocumentos.TabIndex = 5
        Me.uxbtnNoDocumentos.Tag = "CheckNo16"
        Me.uxbtnNoDocumentos.Text = "No"
        Me.uxbtnNoDocumentos.UseVisualStyleBackColor = True
        '
        'uxbtnVisualizar
        '
        Me.uxbtnVisualizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnVisualizar.Location = New System.Drawing.Point(751, 649)
        Me.uxbtnVisualizar.Name = "uxbtnVisualizar"
        Me.uxbtnVisualizar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnVisualizar.TabIndex = 25
        Me.uxbtnVisualizar.Tag = "CarpetaAzul"
        Me.uxbtnVisualizar.Text = "Visualizar"
        Me.uxbtnVisualizar.UseVisualStyleBackColor = True
        '
        'uxbtnTodosSiDocumentos
        '
        Me.uxbtnTodosSiDocumentos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnTodosSiDocumentos.Location = New System.Drawing.Point(949, 127)
        Me.uxbtnTodosSiDocumentos.Name = "uxbtnTodosSiDocumentos"
        Me.uxbtnTodosSiDocumentos.Size = New System.Drawing.Size(59, 36)
        Me.uxbtnTodosSiDocumentos.TabIndex = 4
        Me.uxbtnTodosSiDocumentos.Tag = "CheckSi16"
        Me.uxbtnTodosSiDocumentos.Text = "Todos sí"
        Me.uxbtnTodosSiDocumentos.UseVisualStyleBackColor = True
        '
        'uxbtnTodosNoDocentes
        '
        Me.uxbtnTodosNoDocentes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnTodosNoDocentes.Location = New System.Drawing.Point(949, 607)
        Me.uxbtnTodosNoDocentes.Name = "uxbtnTodosNoDocentes"
        Me.uxbtnTodosNoDocentes.Size = New System.Drawing.Size(59, 36)
        Me.uxbtnTodosNoDocentes.TabIndex = 20
        Me.uxbtnTodosNoDocentes.Tag = "CheckNo16"
        Me.uxbtnTodosNoDocentes.Text = "Todos no"
        Me.uxbtnTodosNoDocentes.UseVisualStyleBackColor = True
        '
        'uxbtnSiDocumentos
        '
        Me.uxbtnSiDocumentos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnSiDocumentos.Location = New System.Drawing.Point(949, 91)
        Me.uxbtnSiDocumentos.Name = "uxbtnSiDocumentos"
        Me.uxbtnSiDocumentos.Size = New System.Drawing.Size(59, 36)
        Me.uxbtnSiDocumentos.TabIndex = 3
        Me.uxbtnSiDocumentos.Tag = "CheckSi16"
        Me.uxbtnSiDocumentos.Text = "Sí"
        Me.uxbtnSiDocumentos.UseVisualStyleBackColor = True
        '
        'uxbtnNoDocentes
        '
        Me.uxbtnNoDocentes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnNoDocentes.Location = New System.Drawing.Point(949, 571)
        Me.uxbtnNoDocentes.Name = "uxbtnNoDocentes"
        Me.uxbtnNoDocentes.Size = New System.Drawing.Size(59, 36)
        Me.uxbtnNoDocentes.TabIndex = 19
        Me.uxbtnNoDocentes.Tag = "CheckNo16"
        Me.uxbtnNoDocentes.Text = "No"
        Me.uxbtnNoDocentes.UseVisualStyleBackColor = True
        '
        'uxlblDocumentos
        '
        Me.uxlblDocumentos.AutoSize = True
        Me.uxlblDocumentos.Location = New System.Drawing.Point(10, 75)
        Me.uxlblDocumentos.Name = "uxlblDocumentos"
        Me.uxlblDocumentos.Size = New System.Drawing.Size(112, 13)
        Me.uxlblDocumentos.TabIndex = 1
        Me.uxlblDocumentos.Text = "Documentos del curso"
        '
        'uxbtnTodosSiDocentes
        '
        Me.uxbtnTodosSiDocentes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnTodosSiDocentes.Location = New System.Drawing.Point(949, 535)
        Me.uxbtnTodosSiDocentes.Name = "uxbtnTodosSiDocentes"
        Me.uxbtnTodosSiDocentes.Size = New System.Drawing.Size(59, 36)
        Me.uxbtnTodosSiDocentes.TabIndex = 18
        Me.uxbtnTodosSiDocentes.Tag = "CheckSi16"
        Me.uxbtnTodosSiDocentes.Text = "Todos sí"
        Me.uxbtnTodosSiDocentes.UseVisualStyleBackColor = True
        '
        'uxgrdCursosDocumentos
        '
        Me.uxgrdCursosDocumentos.AllowUserToAddRows = False
        Me.uxgrdCursosDocumentos.AllowUserToDeleteRows = False
        Me.uxgrdCursosDocumentos.AllowUserToResizeRows = False
        Me.uxgrdCursosDocumentos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdCursosDocumentos.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxgrdCursosDocumentos.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrdCursosDocumentos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdCursosDocumentos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdCursoDocumentoDocumentos, Me.uxColumnIdCursoDocumentos, Me.uxColumnIdDocumentoDocumentos, Me.uxColumnDocumentoDocumentos, Me.uxColumnExtension, Me.uxColumnDireccionHTTP, Me.uxColumnObservacionesDocumentos, Me.uxColumnArchivoDocumentos, Me.uxColumnFechaDocumentos, Me.uxColumnIdTipoDatos, Me.uxColumnTipoDatos, Me.uxColumnVersionDocumentos, Me.uxColumnVersionDescargadaDocumentos, Me.uxColumnImprimirDocumentos})
        Me.uxgrdCursosDocumentos.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrdCursosDocumentos.Location = New System.Drawing.Point(10, 91)
        Me.uxgrdCursosDocumentos.Name = "uxgrdCursosDocumentos"
        Me.uxgrdCursosDocumentos.ReadOnly = True
        Me.uxgrdCursosDocumentos.Size = New System.Drawing.Size(933, 172)
        Me.uxgrdCursosDocumentos.TabIndex = 2
        '
        'uxColumnIdCursoDocumentoDocumentos
        '
        Me.uxColumnIdCursoDocumentoDocumentos.DataPropertyName = "IdCursoDocumento"
        Me.uxColumnIdCursoDocumentoDocumentos.HeaderText = "IdCursoDocumento"
        Me.uxColumnIdCursoDocumentoDocumentos.Name = "uxColumnIdCursoDocumentoDocumentos"
        Me.uxColumnIdCursoDocumentoDocumentos.ReadOnly = True
        Me.uxColumnIdCursoDocumentoDocumentos.Visible = False
        '
        'uxColumnIdCursoDocumentos
        '
        Me.uxColumnIdCursoDocumentos.DataPropertyName = "IdCurso"
        Me.uxColumnIdCursoDocumentos.HeaderText = "IdCurso"
        Me.uxColumnIdCursoDocumentos.Name = "uxColumnIdCursoDocumentos"
        Me.uxColumnIdCursoDocumentos.ReadOnly = True
        Me.uxColumnIdCursoDocumentos.Visible = False
        '
        'uxColumnIdDocumentoDocumentos
        '
        Me.uxColumnIdDocumentoDocumentos.DataPropertyName = "IdDocumento"
        Me.uxColumnIdDocumentoDocumentos.HeaderText = "IdDocumento"
        Me.uxColumnIdDocumentoDocumentos.Name = "uxColumnIdDocumentoDocumentos"
        Me.uxColumnIdDocumentoDocumentos.ReadOnly = True
        Me.uxColumnIdDocumentoDocumentos.Visible = False
        '
        'uxColumnDocumentoDocumentos
        '
        Me.uxColumnDocumentoDocumentos.DataPropertyName = "Documento"
        Me.uxColumnDocumentoDocumentos.FillWeight = 99.03461!
        Me.uxColumnDocumentoDocumentos.HeaderText = "Documento"
        Me.uxColumnDocumentoDocumentos.Name = "uxColumnDocumentoDocumentos"
        Me.uxColumnDocumentoDocumentos.ReadOnly = True
        Me.uxColumnDocumentoDocumentos.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.uxColumnDocumentoDocumentos.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.uxColumnDocumentoDocumentos.Text = "http://www.google.es"
        '
        'uxColumnExtension
        '
        Me.uxColumnExtension.DataPropertyName = "TipoExtension"
        Me.uxColumnExtension.HeaderText = "Extensión"
        Me.uxColumnExtension.Name = "uxColumnExtension"
        Me.uxColumnExtension.ReadOnly = True
        Me.uxColumnExtension.Visible = False
        '
        'uxColumnDireccionHTTP
        '
        Me.uxColumnDireccionHTTP.DataPropertyName = "DireccionHTTP"
        Me.uxColumnDireccionHTTP.HeaderText = "DireccionHTTP"
        Me.uxColumnDireccionHTTP.Name = "uxColumnDireccionHTTP"
        Me.uxColumnDireccionHTTP.ReadOnly = True
        Me.uxColumnDireccionHTTP.Visible = False
        '
        'uxColumnObservacionesDocumentos
        '
        Me.uxColumnObservacionesDocumentos.DataPropertyName = "Observaciones"
        Me.uxColumnObservacionesDocumentos.FillWeight = 57.44501!
        Me.uxColumnObservacionesDocumentos.HeaderText = "Observaciones"
        Me.uxColumnObservacionesDocumentos.Name = "uxColumnObservacionesDocumentos"
        Me.uxColumnObservacionesDocumentos.ReadOnly = True
        Me.uxColumnObservacionesDocumentos.Visible = False
        '
        'uxColumnArchivoDocumentos
        '
        Me.uxColumnArchivoDocumentos.DataPropertyName = "Archivo"
        Me.uxColumnArchivoDocumentos.FillWeight = 57.44501!
        Me.uxColumnArchivoDocumentos.HeaderText = "Archivo"
        Me.uxColumnArchivoDocumentos.Name = "uxColumnArchivoDocumentos"
        Me.uxColumnArchivoDocumentos.ReadOnly = True
        Me.uxColumnArchivoDocumentos.Visible = False
        '
        'uxColumnFechaDocumentos
        '
        Me.uxColumnFechaDocumentos.DataPropertyName = "Fecha"
        Me.uxColumnFechaDocumentos.FillWeight = 32.13845!
        Me.uxColumnFechaDocumentos.HeaderText = "Fecha"
        Me.uxColumnFechaDocumentos.Name = "uxColumnFechaDocumentos"
        Me.uxColumnFechaDocumentos.ReadOnly = True
        '
        'uxColumnIdTipoDatos
        '
        Me.uxColumnIdTipoDatos.DataPropertyName = "IdTipoDatos"
        Me.uxColumnIdTipoDatos.HeaderText = "IdTipoDatos"
        Me.uxColumnIdTipoDatos.Name = "uxColumnIdTipoDatos"
        Me.uxColumnIdTipoDatos.ReadOnly = True
        Me.uxColumnIdTipoDatos.Visible = False
        '
        'uxColumnTipoDatos
        '
        Me.uxColumnTipoDatos.DataPropertyName = "TipoDatos"
        Me.uxColumnTipoDatos.FillWeight = 30.0!
        Me.uxColumnTipoDatos.HeaderText = "Tipo datos"
        Me.uxColumnTipoDatos.Name = "uxColumnTipoDatos"
        Me.uxColumnTipoDatos.ReadOnly = True
        '
        'uxColumnVersionDocumentos
        '
        Me.uxColumnVersionDocumentos.DataPropertyName = "Version"
        Me.uxColumnVersionDocumentos.FillWeight = 20.0!
        Me.uxColumnVersionDocumentos.HeaderText = "Versión"
        Me.uxColumnVersionDocumentos.Name = "uxColumnVersionDocumentos"
        Me.uxColumnVersionDocumentos.ReadOnly = True
        '
        'uxColumnVersionDescargadaDocumentos
        '
        Me.uxColumnVersionDescargadaDocumentos.DataPropertyName = "VersionDescargada"
        Me.uxColumnVersionDescargadaDocumentos.FillWeight = 40.0!
        Me.uxColumnVersionDescargadaDocumentos.HeaderText = "Versión descargada"
        Me.uxColumnVersionDescargadaDocumentos.Name = "uxColumnVersionDescargadaDocumentos"
        Me.uxColumnVersionDescargadaDocumentos.ReadOnly = True
        '
        'uxColumnImprimirDocumentos
        '
        Me.uxColumnImprimirDocumentos.DataPropertyName = "Imprimir"
        DataGridViewCellStyle7.NullValue = "No"
        Me.uxColumnImprimirDocumentos.DefaultCellStyle = DataGridViewCellStyle7
        Me.uxColumnImprimirDocumentos.FillWeight = 15.0!
        Me.uxColumnImprimirDocumentos.HeaderText = "Imprimir"
        Me.uxColumnImprimirDocumentos.Name = "uxColumnImprimirDocumentos"
        Me.uxColumnImprimirDocumentos.ReadOnly = True
        '
        'uxbtnSiDocentes
        '
        Me.uxbtnSiDocentes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnSiDocentes.Location = New System.Drawing.Point(949, 499)
        Me.uxbtnSiDocentes.Name = "uxbtnSiDocentes"
        Me.uxbtnSiDocentes.Size = New System.Drawing.Size(59, 36)
        Me.uxbtnSiDocentes.TabIndex = 17
        Me.uxbtnSiDocentes.Tag = "CheckSi16"
        Me.uxbtnSiDocentes.Text = "Sí"
        Me.uxbtnSiDocentes.UseVisualStyleBackColor = True
        '
        'uxbtnTodosNoAlumnos
        '
        Me.uxbtnTodosNoAlumnos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnTodosNoAlumnos.Location = New System.Drawing.Point(949, 390)
        Me.uxbtnTodosNoAlumnos.Name = "uxbtnTodosNoAlumnos"
        Me.uxbtnTodosNoAlumnos.Size = New System.Drawing.Size(59, 36)
        Me.uxbtnTodosNoAlumnos.TabIndex = 13
        Me.uxbtnTodosNoAlumnos.Tag = "CheckNo16"
        Me.uxbtnTodosNoAlumnos.Text = "Todos no"
        Me.uxbtnTodosNoAlumnos.UseVisualStyleBackColor = True
        '
        'uxbtnNoAlumnos
        '
        Me.uxbtnNoAlumnos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnNoAlumnos.Location = New System.Drawing.Point(949, 354)
        Me.uxbtnNoAlumnos.Name = "uxbtnNoAlumnos"
        Me.uxbtnNoAlumnos.Size = New System.Drawing.Size(59, 36)
        Me.uxbtnNoAlumnos.TabIndex = 12
        Me.uxbtnNoAlumnos.Tag = "CheckNo16"
        Me.uxbtnNoAlumnos.Text = "No"
        Me.uxbtnNoAlumnos.UseVisualStyleBackColor = True
        '
        'uxbtnTodosSiAlumnos
        '
        Me.uxbtnTodosSiAlumnos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnTodosSiAlumnos.Location = New System.Drawing.Point(949, 318)
        Me.uxbtnTodosSiAlumnos.Name = "uxbtnTodosSiAlumnos"
        Me.uxbtnTodosSiAlumnos.Size = New System.Drawing.Size(59, 36)
        Me.uxbtnTodosSiAlumnos.TabIndex = 11
        Me.uxbtnTodosSiAlumnos.Tag = "CheckSi16"
        Me.uxbtnTodosSiAlumnos.Text = "Todos sí"
        Me.uxbtnTodosSiAlumnos.UseVisualStyleBackColor = True
        '
        'uxbtnSiAlumnos
        '
        Me.uxbtnSiAlumnos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnSiAlumnos.Location = New System.Drawing.Point(949, 282)
        Me.uxbtnSiAlumnos.Name = "uxbtnSiAlumnos"
        Me.uxbtnSiAlumnos.Size = New System.Drawing.Size(59, 36)
        Me.uxbtnSiAlumnos.TabIndex = 10
        Me.uxbtnSiAlumnos.Tag = "CheckSi16"
        Me.uxbtnSiAlumnos.Text = "Sí"
        Me.uxbtnSiAlumnos.UseVisualStyleBackColor = True
        '
        'uxgrdCursosDocentes
        '
        Me.uxgrdCursosDocentes.AllowUserToAddRows = False
        Me.uxgrdCursosDocentes.AllowUserToDeleteRows = False
        Me.uxgrdCursosDocentes.AllowUserToResizeRows = False
        Me.uxgrdCursosDocentes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdCursosDocentes.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxgrdCursosDocentes.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrdCursosDocentes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdCursosDocentes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdCursoDocenteDocentes, Me.uxColumnIdDocenteDocentes, Me.uxColumnIdCursoDocentes, Me.uxColumnNombreCompletoDocentes, Me.uxColumnDocumentoDocentes, Me.uxColumnDireccionDocentes, Me.uxColumnPoblacionDocentes, Me.uxColumnIdProvinciaDocentes, Me.uxColumnProvinciaDocentes, Me.uxColumnCodigoPostalDocentes, Me.uxColumnImprimirDocentes})
        Me.uxgrdCursosDocentes.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrdCursosDocentes.Location = New System.Drawing.Point(10, 499)
        Me.uxgrdCursosDocentes.Name = "uxgrdCursosDocentes"
        Me.uxgrdCursosDocentes.ReadOnly = True
        Me.uxgrdCursosDocentes.Size = New System.Drawing.Size(933, 144)
        Me.uxgrdCursosDocentes.TabIndex = 16
        '
        'uxlblDocentes
        '
        Me.uxlblDocentes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxlblDocentes.AutoSize = True
        Me.uxlblDocentes.Location = New System.Drawing.Point(10, 483)
        Me.uxlblDocentes.Name = "uxlblDocentes"
        Me.uxlblDocentes.Size = New System.Drawing.Size(98, 13)
        Me.uxlblDocentes.TabIndex = 15
        Me.uxlblDocentes.Text = "Docentes del curso"
        '
        'uxgrdCursosAlumnos
        '
        Me.uxgrdCursosAlumnos.AllowUserToAddRows = False
        Me.uxgrdCursosAlumnos.AllowUserToDeleteRows = False
        Me.uxgrdCursosAlumnos.AllowUserToResizeRows = False
        Me.uxgrdCursosAlumnos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdCursosAlumnos.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxgrdCursosAlumnos.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrdCursosAlumnos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxgrdCursosAlumnos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdCursoAlumnoAlumnos, Me.uxColumnIdCursoAlumnos, Me.uxColumnIdAlumnoAlumnos, Me.uxColumnNombreCompletoAlumnoAlumnos, Me.uxColumnDocumentoAlumnoAlumnos, Me.uxColumnDireccionAlumnoAlumnos, Me.uxColumnPoblacionAlumnoAlumnos, Me.uxColumnIdProvinciaAlumnoAlumnos, Me.uxColumnProvinciaAlumnos, Me.uxColumnCodigoPostalAlumnoAlumnos, Me.uxColumnFechaEntregaDocumentos, Me.uxColumnFechaEntregaDiplomas, Me.uxColumnImprimirAlumnos})
        Me.uxgrdCursosAlumnos.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrdCursosAlumnos.Location = New System.Drawing.Point(10, 282)
        Me.uxgrdCursosAlumnos.Name = "uxgrdCursosAlumnos"
        Me.uxgrdCursosAlumnos.ReadOnly = True
        Me.uxgrdCursosAlumnos.Size = New System.Drawing.Size(933, 198)
        Me.uxgrdCursosAlumnos.TabIndex = 9
        '
        'uxColumnIdCursoAlumnoAlumnos
        '
        Me.uxColumnIdCursoAlumnoAlumnos.DataPropertyName = "IdCursoAlumno"
        Me.uxColumnIdCursoAlumnoAlumnos.HeaderText = "IdCursoAlumno"
        Me.uxColumnIdCursoAlumnoAlumnos.Name = "uxColumnIdCursoAlumnoAlumnos"
        Me.uxColumnIdCursoAlumnoAlumnos.ReadOnly = True
        Me.uxColumnIdCursoAlumnoAlumnos.Visible = False
        '
        'uxColumnIdCursoAlumnos
        '
        Me.uxColumnIdCursoAlumnos.DataPropertyName = "IdCurso"
        Me.uxColumnIdCursoAlumnos.HeaderText = "IdCurso"
        Me.uxColumnIdCursoAlumnos.Name = "uxColumnIdCursoAlumnos"
        Me.uxColumnIdCursoAlumnos.ReadOnly = True
        Me.uxColumnIdCursoAlumnos.Visible = False
        '
        'uxColumnIdAlumnoAlumnos
        '
        Me.uxColumnIdAlumnoAlumnos.DataPropertyName = "IdAlumno"
        Me.uxColumnIdAlumnoAlumnos.HeaderText = "IdAlumno"
        Me.uxColumnIdAlumnoAlumnos.Name = "uxColumnIdAlumnoAlumnos"
        Me.uxColumnIdAlumnoAlumnos.ReadOnly = True
        Me.uxColumnIdAlumnoAlumnos.Visible = False
        '
        'uxColumnNombreCompletoAlumnoAlumnos
        '
        Me.uxColumnNombreCompletoAlumnoAlumnos.DataPropertyName = "NombreCompletoAlumno"
        Me.uxColumnNombreCompletoAlumnoAlumnos.FillWeight = 180.0!
        Me.uxColumnNombreCompletoAlumnoAlumnos.HeaderText = "Nombre completo"
        Me.uxColumnNombreCompletoAlumnoAlumnos.Name = "uxColumnNombreCompletoAlumnoAlumnos"
        Me.uxColumnNombreCompletoAlumnoAlumnos.ReadOnly = True
        '
        'uxColumnDocumentoAlumnoAlumnos
        '
        Me.uxColumnDocumentoAlumnoAlumnos.DataPropertyName = "DocumentoAlumno"
        Me.uxColumnDocumentoAlumnoAlumnos.FillWeight = 60.0!
        Me.uxColumnDocumentoAlumnoAlumnos.HeaderText = "Documento"
        Me.uxColumnDocumentoAlumnoAlumnos.Name = "uxColumnDocumentoAlumnoAlumnos"
        Me.uxColumnDocumentoAlumnoAlumnos.ReadOnly = True
        '
        'uxColumnDireccionAlumnoAlumnos
        '
        Me.uxColumnDireccionAlumnoAlumnos.DataPropertyName = "DireccionAlumno"
        Me.uxColumnDireccionAlumnoAlumnos.FillWeight = 120.0!
        Me.uxColumnDireccionAlumnoAlumnos.HeaderText = "Dirección"
        Me.uxColumnDireccionAlumnoAlumnos.Name = "uxColumnDireccionAlumnoAlumnos"
        Me.uxColumnDireccionAlumnoAlumnos.ReadOnly = True
        '
        'uxColumnPoblacionAlumnoAlumnos
        '
        Me.uxColumnPoblacionAlumnoAlumnos.DataPropertyName = "PoblacionAlumno"
        Me.uxColumnPoblacionAlumnoAlumnos.HeaderText = "Población"
        Me.uxColumnPoblacionAlumnoAlumnos.Name = "uxColumnPoblacionAlumnoAlumnos"
        Me.uxColumnPoblacionAlumnoAlumnos.ReadOnly = True
        '
        'uxColumnIdProvinciaAlumnoAlumnos
        '
        Me.uxColumnIdProvinciaAlumnoAlumnos.DataPropertyName = "IdProvinciaAlumno"
        Me.uxColumnIdProvinciaAlumnoAlumnos.HeaderText = "IdProvinciaAlumno"
        Me.uxColumnIdProvinciaAlumnoAlumnos.Name = "uxColumnIdProvinciaAlumnoAlumnos"
        Me.uxColumnIdProvinciaAlumnoAlumnos.ReadOnly = True
        Me.uxColumnIdProvinciaAlumnoAlumnos.Visible = False
        '
        'uxColumnProvinciaAlumnos
        '
        Me.uxColumnProvinciaAlumnos.DataPropertyName = "Provincia"
        Me.uxColumnProvinciaAlumnos.HeaderText = "Provincia"
        Me.uxColumnProvinciaAlumnos.Name = "uxColumnProvinciaAlumnos"
        Me.uxColumnProvinciaAlumnos.ReadOnly = True
        '
        'uxColumnCodigoPostalAlumnoAlumnos
        '
        Me.uxColumnCodigoPostalAlumnoAlumnos.DataPropertyName = "CodigoPostalAlumno"
        Me.uxColumnCodigoPostalAlumnoAlumnos.FillWeight = 60.0!
        Me.uxColumnCodigoPostalAlumnoAlumnos.HeaderText = "Cód. postal"
        Me.uxColumnCodigoPostalAlumnoAlumnos.Name = "uxColumnCodigoPostalAlumnoAlumnos"
        Me.uxColumnCodigoPostalAlumnoAlumnos.ReadOnly = True
        '
        'uxColumnFechaEntregaDocumentos
        '
        Me.uxColumnFechaEntregaDocumentos.DataPropertyName = "FechaEntregaDocumentos"
        Me.uxColumnFechaEntregaDocumentos.HeaderText = "F. entrega documentos"
        Me.uxColumnFechaEntregaDocumentos.Name = "uxColumnFechaEntregaDocumentos"
        Me.uxColumnFechaEntregaDocumentos.ReadOnly = True
        '
        'uxColumnFechaEntregaDiplomas
        '
        Me.uxColumnFechaEntregaDiplomas.DataPropertyName = "FechaEntregaDiplomas"
        Me.uxColumnFechaEntregaDiplomas.HeaderText = "F. entrega diplomas"
        Me.uxColumnFechaEntregaDiplomas.Name = "uxColumnFechaEntregaDiplomas"
        Me.uxColumnFechaEntregaDiplomas.ReadOnly = True
        '
        'uxColumnImprimirAlumnos
        '
        Me.uxColumnImprimirAlumnos.DataPropertyName = "Imprimir"
        DataGridViewCellStyle8.NullValue = "No"
        Me.uxColumnImprimirAlumnos.DefaultCellStyle = DataGridViewCellStyle8
        Me.uxColumnImprimirAlumnos.FillWeight = 60.0!
        Me.uxColumnImprimirAlumnos.HeaderText = "Imprimir"
        Me.uxColumnImprimirAlumnos.Name = "uxColumnImprimirAlumnos"
        Me.uxColumnImprimirAlumnos.ReadOnly = True
        '
        'uxlblAlumnos
        '
        Me.uxlblAlumnos.AutoSize = True
        Me.uxlblAlumnos.Location = New System.Drawing.Point(10, 266)
        Me.uxlblAlumnos.Name = "uxlblAlumnos"
        Me.uxlblAlumnos.Size = New System.Drawing.Size(93, 13)
        Me.uxlblAlumnos.TabIndex = 8
        Me.uxlblAlumnos.Text = "Alumnos del curso"
        '
        'uxbtnSalir
        '
        Me.uxbtnSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnSalir.Location = New System.Drawing.Point(949, 649)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 28
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxColumnIdCursoDocenteDocentes
        '
        Me.uxColumnIdCursoDocenteDocentes.DataPropertyName = "IdCursoDocente"
        Me.uxColumnIdCursoDocenteDocentes.HeaderText = "IdCursoDocente"
        Me.uxColumnIdCursoDocenteDocentes.Name = "uxColumnIdCursoDocenteDocentes"
        Me.uxColumnIdCursoDocenteDocentes.ReadOnly = True
        Me.uxColumnIdCursoDocenteDocentes.Visible = False
        '
        'uxColumnIdDocenteDocentes
        '
        Me.uxColumnIdDocenteDocentes.DataPropertyName = "IdDocente"
        Me.uxColumnIdDocenteDocentes.HeaderText = "IdDocente"
        Me.uxColumnIdDocenteDocentes.Name = "uxColumnIdDocenteDocentes"
        Me.uxColumnIdDocenteDocentes.ReadOnly = True
        Me.uxColumnIdDocenteDocentes.Visible = False
        '
        'uxColumnIdCursoDocentes
        '
        Me.uxColumnIdCursoDocentes.DataPropertyName = "IdCurso"
        Me.uxColumnIdCursoDocentes.HeaderText = "IdCurso"
        Me.uxColumnIdCursoDocentes.Name = "uxColumnIdCursoDocentes"
        Me.uxColumnIdCursoDocentes.ReadOnly = True
        Me.uxColumnIdCursoDocentes.Visible = False
        '
        'uxColumnNombreCompletoDocentes
        '
        Me.uxColumnNombreCompletoDocentes.DataPropertyName = "NombreCompleto"
        Me.uxColumnNombreCompletoDocentes.FillWeight = 180.0!
        Me.uxColumnNombreCompletoDocentes.HeaderText = "Nombre completo"
        Me.uxColumnNombreCompletoDocentes.Name = "uxColumnNombreCompletoDocentes"
        Me.uxColumnNombreCompletoDocentes.ReadOnly = True
        '
        'uxColumnDocumentoDocentes
        '
        Me.uxColumnDocumentoDocentes.DataPropertyName = "Documento"
        Me.uxColumnDocumentoDocentes.FillWeight = 80.0!
        Me.uxColumnDocumentoDocentes.HeaderText = "Documento"
        Me.uxColumnDocumentoDocentes.Name = "uxColumnDocumentoDocentes"
        Me.uxColumnDocumentoDocentes.ReadOnly = True
        '
        'uxColumnDireccionDocentes
        '
        Me.uxColumnDireccionDocentes.DataPropertyName = "Direccion"
        Me.uxColumnDireccionDocentes.FillWeight = 120.0!
        Me.uxColumnDireccionDocentes.HeaderText = "Dirección"
        Me.uxColumnDireccionDocentes.Name = "uxColumnDireccionDocentes"
        Me.uxColumnDireccionDocentes.ReadOnly = True
        '
        'uxColumnPoblacionDocentes
        '
        Me.uxColumnPoblacionDocentes.DataPropertyName = "Poblacion"
        Me.uxColumnPoblacionDocentes.HeaderText = "Población"
        Me.uxColumnPoblacionDocentes.Name = "uxColumnPoblacionDocentes"
        Me.uxColumnPoblacionDocentes.ReadOnly = True
        '
        'uxColumnIdProvinciaDocentes
        '
        Me.uxColumnIdProvinciaDocentes.DataPropertyName = "IdProvincia"
        Me.uxColumnIdProvinciaDocentes.HeaderText = "IdProvincia"
        Me.uxColumnIdProvinciaDocentes.Name = "uxColumnIdProvinciaDocentes"
        Me.uxColumnIdProvinciaDocentes.ReadOnly = True
        Me.uxColumnIdProvinciaDocentes.Visible = False
        '
        'uxColumnProvinciaDocentes
        '
        Me.uxColumnProvinciaDocentes.DataPropertyName = "Provincia"
        Me.uxColumnProvinciaDocentes.HeaderText = "Provincia"
        Me.uxColumnProvinciaDocentes.Name = "uxColumnProvinciaDocentes"
        Me.uxColumnProvinciaDocentes.ReadOnly = True
        '
        'uxColumnCodigoPostalDocentes
        '
        Me.uxColumnCodigoPostalDocentes.DataPropertyName = "Cp"
        Me.uxColumnCodigoPostalDocentes.FillWeight = 60.0!
        Me.uxColumnCodigoPostalDocentes.HeaderText = "Cód. postal"
        Me.uxColumnCodigoPostalDocentes.Name = "uxColumnCodigoPostalDocentes"
        Me.uxColumnCodigoPostalDocentes.ReadOnly = True
        '
        'uxColumnImprimirDocentes
        '
        Me.uxColumnImprimirDocentes.DataPropertyName = "Imprimir"
        DataGridViewCellStyle9.NullValue = "No"
        Me.uxColumnImprimirDocentes.DefaultCellStyle = DataGridViewCellStyle9
        Me.uxColumnImprimirDocentes.FillWeight = 60.0!
        Me.uxColumnImprimirDocentes.HeaderText = "Imprimir"
        Me.uxColumnImprimirDocentes.Name = "uxColumnImprimirDocentes"
        Me.uxColumnImprimirDocentes.ReadOnly = True
        '
        'ImpresionDocumentosCursosModiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 736)
        Me.Controls.Add(Me.uxToolStripContainer)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "ImpresionDocumentosCursosModiForm"
        Me.NombreId = "@IdCurso"
        Me.NombreIdRegistro = "IdCurso"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_Cursos_Select"
        Me.ProcUpdate = ""
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Imprimir16"
        Me.Text = "Impresión de documentos del curso"
        ToolTipRow1.Control = Me.uxbtnRefrescarDocumentos
        ToolTipRow1.Texto = "Revisa los documentos de su equipo"
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.uxToolStripContainer.ContentPanel.ResumeLayout(False)
        Me.uxToolStripContainer.ContentPanel.PerformLayout()
        Me.uxToolStripContainer.ResumeLayout(False)
        Me.uxToolStripContainer.PerformLayout()
        Me.uxgrpCurso.ResumeLayout(False)
        CType(Me.uxgrdCursosDocumentos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrdCursosDocentes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrdCursosAlumnos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxToolStripContainer As System.Windows.Forms.ToolStripContainer
    Friend WithEvents uxgrdCursosDocumentos As System.Windows.Forms.DataGridView
    Friend WithEvents uxgrdCursosDocentes As System.Windows.Forms.DataGridView
    Friend WithEvents uxlblDocentes As System.Windows.Forms.Label
    Friend WithEvents uxgrdCursosAlumnos As System.Windows.Forms.DataGridView
    Friend WithEvents uxlblAlumnos As System.Windows.Forms.Label
    Friend WithEvents uxlblDocumentos As System.Windows.Forms.Label
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnTodosNoDocumentos As System.Windows.Forms.Button
    Friend WithEvents uxbtnNoDocumentos As System.Windows.Forms.Button
    Friend WithEvents uxbtnTodosSiDocumentos As System.Windows.Forms.Button
    Friend WithEvents uxbtnSiDocumentos As System.Windows.Forms.Button
    Friend WithEvents uxbtnTodosNoDocentes As System.Windows.Forms.Button
    Friend WithEvents uxbtnNoDocentes As System.Windows.Forms.Button
    Friend WithEvents uxbtnTodosSiDocentes As System.Windows.Forms.Button
    Friend WithEvents uxbtnSiDocentes As System.Windows.Forms.Button
    Friend WithEvents uxbtnTodosNoAlumnos As System.Windows.Forms.Button
    Friend WithEvents uxbtnNoAlumnos As System.Windows.Forms.Button
    Friend WithEvents uxbtnTodosSiAlumnos As System.Windows.Forms.Button
    Friend WithEvents uxbtnSiAlumnos As System.Windows.Forms.Button
    Friend WithEvents uxbtnActualizar As System.Windows.Forms.Button
    Friend WithEvents uxbtnVisualizar As System.Windows.Forms.Button
    Friend WithEvents uxgrpCurso As System.Windows.Forms.GroupBox
    Friend WithEvents uxtxtModalidad As Recursos.LabelText
    Friend WithEvents uxtxtDenominacionAccionFormativa As Recursos.LabelText
    Friend WithEvents uxpckFechaFin As Recursos.LabelDate
    Friend WithEvents uxpckFechaInicio As Recursos.LabelDate
    Friend WithEvents uxtxtEntidadImpartidora As Recursos.LabelText
    Friend WithEvents uxtxtAno As Recursos.LabelText
    Friend WithEvents uxtxtCodigoAccionFormativa As Recursos.LabelText
    Friend WithEvents uxtxtCodigo As Recursos.LabelText
    Friend WithEvents uxbtnImprimir As System.Windows.Forms.Button
    Friend WithEvents uxbtnVisualizarEnBlanco As System.Windows.Forms.Button
    Friend WithEvents uxbtnRefrescarDocumentos As System.Windows.Forms.Button
    Friend WithEvents uxbtnFechaEntregaDocumentos As System.Windows.Forms.Button
    Friend WithEvents uxColumnIdCursoDocumentoDocumentos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCursoDocumentos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdDocumentoDocumentos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDocumentoDocumentos As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents uxColumnExtension As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDireccionHTTP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnObservacionesDocumentos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnArchivoDocumentos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaDocumentos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdTipoDatos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoDatos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnVersionDocumentos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnVersionDescargadaDocumentos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnImprimirDocumentos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxbtnDireccionesAlumnos As System.Windows.Forms.Button
    Friend WithEvents uxbtnImprimirConImpresoraPredeterminada As System.Windows.Forms.Button
    Friend WithEvents uxbtnEtiquetasAlumnos As System.Windows.Forms.Button
    Friend WithEvents uxColumnIdCursoAlumnoAlumnos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCursoAlumnos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdAlumnoAlumnos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreCompletoAlumnoAlumnos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDocumentoAlumnoAlumnos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDireccionAlumnoAlumnos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPoblacionAlumnoAlumnos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdProvinciaAlumnoAlumnos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnProvinciaAlumnos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoPostalAlumnoAlumnos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaEntregaDocumentos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaEntregaDiplomas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnImprimirAlumnos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCursoDocenteDocentes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdDocenteDocentes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCursoDocentes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreCompletoDocentes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDocumentoDocentes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDireccionDocentes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPoblacionDocentes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdProvinciaDocentes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnProvinciaDocentes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoPostalDocentes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnImprimirDocentes As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
