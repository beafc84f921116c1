<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CursosHorarioForm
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxgbxHorario = New System.Windows.Forms.GroupBox
        Me.uxlblHorarioDefecto = New System.Windows.Forms.Label
        Me.uxpckModificarHorasDocentes = New System.Windows.Forms.DateTimePicker
        Me.uxgbxAlumno = New System.Windows.Forms.GroupBox
        Me.uxlblNoPresentado = New System.Windows.Forms.Label
        Me.uxlblFaltaJustificada = New System.Windows.Forms.Label
        Me.uxlblFaltaNoJustificada = New System.Windows.Forms.Label
        Me.uxlblAsistencia = New System.Windows.Forms.Label
        Me.uxlblFinCurso = New System.Windows.Forms.Label
        Me.uxlblIncioCurso = New System.Windows.Forms.Label
        Me.uxpckModificarHoras = New System.Windows.Forms.DateTimePicker
        Me.uxtxtObservaciones = New System.Windows.Forms.TextBox
        Me.uxtxtDiasCurso = New System.Windows.Forms.TextBox
        Me.uxlblDiasCurso = New System.Windows.Forms.Label
        Me.uxtxtHorasAccion = New System.Windows.Forms.TextBox
        Me.uxlblHorasAccion = New System.Windows.Forms.Label
        Me.uxgrdHorario = New System.Windows.Forms.DataGridView
        Me.uxlblDocentes = New System.Windows.Forms.Label
        Me.uxlblHorasCurso = New System.Windows.Forms.Label
        Me.uxlblAlumnos = New System.Windows.Forms.Label
        Me.uxtxtHorasCurso = New System.Windows.Forms.TextBox
        Me.uxgrdAlumnos = New System.Windows.Forms.DataGridView
        Me.uxgrdDocentes = New System.Windows.Forms.DataGridView
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxgbxHorarioSinGuardar = New System.Windows.Forms.GroupBox
        Me.uxlblHorarioSinGuardar = New System.Windows.Forms.Label
        Me.uxgbxHorario.SuspendLayout()
        Me.uxgbxAlumno.SuspendLayout()
        CType(Me.uxgrdHorario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrdAlumnos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxgrdDocentes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbxHorarioSinGuardar.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(886, 668)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(952, 668)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxgbxHorario
        '
        Me.uxgbxHorario.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxHorario.Controls.Add(Me.uxlblHorarioDefecto)
        Me.uxgbxHorario.Controls.Add(Me.uxpckModificarHorasDocentes)
        Me.uxgbxHorario.Controls.Add(Me.uxgbxAlumno)
        Me.uxgbxHorario.Controls.Add(Me.uxlblFinCurso)
        Me.uxgbxHorario.Controls.Add(Me.uxlblIncioCurso)
        Me.uxgbxHorario.Controls.Add(Me.uxpckModificarHoras)
        Me.uxgbxHorario.Controls.Add(Me.uxtxtObservaciones)
        Me.uxgbxHorario.Controls.Add(Me.uxtxtDiasCurso)
        Me.uxgbxHorario.Controls.Add(Me.uxlblDiasCurso)
        Me.uxgbxHorario.Controls.Add(Me.uxtxtHorasAccion)
        Me.uxgbxHorario.Controls.Add(Me.uxlblHorasAccion)
        Me.uxgbxHorario.Controls.Add(Me.uxgrdHorario)
        Me.uxgbxHorario.Controls.Add(Me.uxlblDocentes)
        Me.uxgbxHorario.Controls.Add(Me.uxlblHorasCurso)
        Me.uxgbxHorario.Controls.Add(Me.uxlblAlumnos)
        Me.uxgbxHorario.Controls.Add(Me.uxtxtHorasCurso)
        Me.uxgbxHorario.Controls.Add(Me.uxgrdAlumnos)
        Me.uxgbxHorario.Controls.Add(Me.uxgrdDocentes)
        Me.uxgbxHorario.Location = New System.Drawing.Point(5, 2)
        Me.uxgbxHorario.Name = "uxgbxHorario"
        Me.uxgbxHorario.Size = New System.Drawing.Size(1007, 660)
        Me.uxgbxHorario.TabIndex = 0
        Me.uxgbxHorario.TabStop = False
        Me.uxgbxHorario.Text = "Horario"
        '
        'uxlblHorarioDefecto
        '
        Me.uxlblHorarioDefecto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxlblHorarioDefecto.AutoSize = True
        Me.uxlblHorarioDefecto.Location = New System.Drawing.Point(6, 613)
        Me.uxlblHorarioDefecto.Name = "uxlblHorarioDefecto"
        Me.uxlblHorarioDefecto.Size = New System.Drawing.Size(46, 13)
        Me.uxlblHorarioDefecto.TabIndex = 9
        Me.uxlblHorarioDefecto.Text = "Horario:"
        '
        'uxpckModificarHorasDocentes
        '
        Me.uxpckModificarHorasDocentes.CustomFormat = "HH:mm"
        Me.uxpckModificarHorasDocentes.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.uxpckModificarHorasDocentes.Location = New System.Drawing.Point(760, 497)
        Me.uxpckModificarHorasDocentes.Name = "uxpckModificarHorasDocentes"
        Me.uxpckModificarHorasDocentes.ShowUpDown = True
        Me.uxpckModificarHorasDocentes.Size = New System.Drawing.Size(53, 21)
        Me.uxpckModificarHorasDocentes.TabIndex = 6
        Me.uxpckModificarHorasDocentes.Visible = False
        '
        'uxgbxAlumno
        '
        Me.uxgbxAlumno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxgbxAlumno.Controls.Add(Me.uxlblNoPresentado)
        Me.uxgbxAlumno.Controls.Add(Me.uxlblFaltaJustificada)
        Me.uxgbxAlumno.Controls.Add(Me.uxlblFaltaNoJustificada)
        Me.uxgbxAlumno.Controls.Add(Me.uxlblAsistencia)
        Me.uxgbxAlumno.Location = New System.Drawing.Point(347, 568)
        Me.uxgbxAlumno.Name = "uxgbxAlumno"
        Me.uxgbxAlumno.Size = New System.Drawing.Size(277, 85)
        Me.uxgbxAlumno.TabIndex = 10
        Me.uxgbxAlumno.TabStop = False
        Me.uxgbxAlumno.Tag = "Historial16"
        Me.uxgbxAlumno.Text = "Asistencia del alumno"
        '
        'uxlblNoPresentado
        '
        Me.uxlblNoPresentado.AutoSize = True
        Me.uxlblNoPresentado.Location = New System.Drawing.Point(147, 44)
        Me.uxlblNoPresentado.Name = "uxlblNoPresentado"
        Me.uxlblNoPresentado.Size = New System.Drawing.Size(109, 13)
        Me.uxlblNoPresentado.TabIndex = 3
        Me.uxlblNoPresentado.Text = "NP -> No presentado"
        '
        'uxlblFaltaJustificada
        '
        Me.uxlblFaltaJustificada.AutoSize = True
        Me.uxlblFaltaJustificada.Location = New System.Drawing.Point(147, 24)
        Me.uxlblFaltaJustificada.Name = "uxlblFaltaJustificada"
        Me.uxlblFaltaJustificada.Size = New System.Drawing.Size(121, 13)
        Me.uxlblFaltaJustificada.TabIndex = 1
        Me.uxlblFaltaJustificada.Text = "J -> Falta justificada"
        '
        'uxlblFaltaNoJustificada
        '
        Me.uxlblFaltaNoJustificada.AutoSize = True
        Me.uxlblFaltaNoJustificada.Location = New System.Drawing.Point(8, 44)
        Me.uxlblFaltaNoJustificada.Name = "uxlblFaltaNoJustificada"
        Me.uxlblFaltaNoJustificada.Size = New System.Drawing.Size(122, 13)
        Me.uxlblFaltaNoJustificada.TabIndex = 2
        Me.uxlblFaltaNoJustificada.Text = "F -> Falta no justificada"
        '
        'uxlblAsistencia
        '
        Me.uxlblAsistencia.AutoSize = True
        Me.uxlblAsistencia.Location = New System.Drawing.Point(8, 24)
        Me.uxlblAsistencia.Name = "uxlblAsistencia"
        Me.uxlblAsistencia.Size = New System.Drawing.Size(80, 13)
        Me.uxlblAsistencia.TabIndex = 0
        Me.uxlblAsistencia.Text = "A -> Asistencia"
        '
        'uxlblFinCurso
        '
        Me.uxlblFinCurso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxlblFinCurso.AutoSize = True
        Me.uxlblFinCurso.Location = New System.Drawing.Point(5, 594)
        Me.uxlblFinCurso.Name = "uxlblFinCurso"
        Me.uxlblFinCurso.Size = New System.Drawing.Size(74, 13)
        Me.uxlblFinCurso.TabIndex = 8
        Me.uxlblFinCurso.Text = "Fin del curso: "
        '
        'uxlblIncioCurso
        '
        Me.uxlblIncioCurso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxlblIncioCurso.AutoSize = True
        Me.uxlblIncioCurso.Location = New System.Drawing.Point(5, 574)
        Me.uxlblIncioCurso.Name = "uxlblIncioCurso"
        Me.uxlblIncioCurso.Size = New System.Drawing.Size(83, 13)
        Me.uxlblIncioCurso.TabIndex = 7
        Me.uxlblIncioCurso.Text = "Inicio de curso: "
        '
        'uxpckModificarHoras
        '
        Me.uxpckModificarHoras.CustomFormat = "HH:mm"
        Me.uxpckModificarHoras.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.uxpckModificarHoras.Location = New System.Drawing.Point(760, 118)
        Me.uxpckModificarHoras.Name = "uxpckModificarHoras"
        Me.uxpckModificarHoras.ShowUpDown = True
        Me.uxpckModificarHoras.Size = New System.Drawing.Size(53, 21)
        Me.uxpckModificarHoras.TabIndex = 1
        Me.uxpckModificarHoras.Visible = False
        '
        'uxtxtObservaciones
        '
        Me.uxtxtObservaciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtObservaciones.Location = New System.Drawing.Point(630, 568)
        Me.uxtxtObservaciones.Multiline = True
        Me.uxtxtObservaciones.Name = "uxtxtObservaciones"
        Me.uxtxtObservaciones.Size = New System.Drawing.Size(217, 87)
        Me.uxtxtObservaciones.TabIndex = 11
        '
        'uxtxtDiasCurso
        '
        Me.uxtxtDiasCurso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtDiasCurso.Location = New System.Drawing.Point(947, 627)
        Me.uxtxtDiasCurso.Name = "uxtxtDiasCurso"
        Me.uxtxtDiasCurso.Size = New System.Drawing.Size(50, 21)
        Me.uxtxtDiasCurso.TabIndex = 17
        '
        'uxlblDiasCurso
        '
        Me.uxlblDiasCurso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlblDiasCurso.AutoSize = True
        Me.uxlblDiasCurso.Location = New System.Drawing.Point(853, 630)
        Me.uxlblDiasCurso.Name = "uxlblDiasCurso"
        Me.uxlblDiasCurso.Size = New System.Drawing.Size(73, 13)
        Me.uxlblDiasCurso.TabIndex = 16
        Me.uxlblDiasCurso.Text = "Días del curso"
        '
        'uxtxtHorasAccion
        '
        Me.uxtxtHorasAccion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtHorasAccion.Location = New System.Drawing.Point(947, 598)
        Me.uxtxtHorasAccion.Name = "uxtxtHorasAccion"
        Me.uxtxtHorasAccion.Size = New System.Drawing.Size(50, 21)
        Me.uxtxtHorasAccion.TabIndex = 15
        '
        'uxlblHorasAccion
        '
        Me.uxlblHorasAccion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlblHorasAccion.AutoSize = True
        Me.uxlblHorasAccion.Location = New System.Drawing.Point(853, 601)
        Me.uxlblHorasAccion.Name = "uxlblHorasAccion"
        Me.uxlblHorasAccion.Size = New System.Drawing.Size(94, 13)
        Me.uxlblHorasAccion.TabIndex = 14
        Me.uxlblHorasAccion.Text = "Horas de la acción"
        '
        'uxgrdHorario
        '
        Me.uxgrdHorario.AllowUserToAddRows = False
        Me.uxgrdHorario.AllowUserToDeleteRows = False
        Me.uxgrdHorario.AllowUserToResizeColumns = False
        Me.uxgrdHorario.AllowUserToResizeRows = False
        Me.uxgrdHorario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdHorario.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrdHorario.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.uxgrdHorario.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrdHorario.Location = New System.Drawing.Point(9, 20)
        Me.uxgrdHorario.Name = "uxgrdHorario"
        Me.uxgrdHorario.ReadOnly = True
        Me.uxgrdHorario.RowHeadersWidth = 250
        Me.uxgrdHorario.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.uxgrdHorario.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.uxgrdHorario.Size = New System.Drawing.Size(992, 212)
        Me.uxgrdHorario.TabIndex = 0
        '
        'uxlblDocentes
        '
        Me.uxlblDocentes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxlblDocentes.AutoSize = True
        Me.uxlblDocentes.Location = New System.Drawing.Point(6, 415)
        Me.uxlblDocentes.Name = "uxlblDocentes"
        Me.uxlblDocentes.Size = New System.Drawing.Size(52, 13)
        Me.uxlblDocentes.TabIndex = 4
        Me.uxlblDocentes.Text = "Docentes"
        '
        'uxlblHorasCurso
        '
        Me.uxlblHorasCurso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlblHorasCurso.AutoSize = True
        Me.uxlblHorasCurso.Location = New System.Drawing.Point(853, 572)
        Me.uxlblHorasCurso.Name = "uxlblHorasCurso"
        Me.uxlblHorasCurso.Size = New System.Drawing.Size(81, 13)
        Me.uxlblHorasCurso.TabIndex = 12
        Me.uxlblHorasCurso.Text = "Horas del curso"
        '
        'uxlblAlumnos
        '
        Me.uxlblAlumnos.AutoSize = True
        Me.uxlblAlumnos.Location = New System.Drawing.Point(6, 240)
        Me.uxlblAlumnos.Name = "uxlblAlumnos"
        Me.uxlblAlumnos.Size = New System.Drawing.Size(47, 13)
        Me.uxlblAlumnos.TabIndex = 2
        Me.uxlblAlumnos.Text = "Alumnos"
        '
        'uxtxtHorasCurso
        '
        Me.uxtxtHorasCurso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtHorasCurso.Location = New System.Drawing.Point(947, 569)
        Me.uxtxtHorasCurso.Name = "uxtxtHorasCurso"
        Me.uxtxtHorasCurso.Size = New System.Drawing.Size(50, 21)
        Me.uxtxtHorasCurso.TabIndex = 13
        '
        'uxgrdAlumnos
        '
        Me.uxgrdAlumnos.AllowUserToAddRows = False
        Me.uxgrdAlumnos.AllowUserToDeleteRows = False
        Me.uxgrdAlumnos.AllowUserToResizeColumns = False
        Me.uxgrdAlumnos.AllowUserToResizeRows = False
        Me.uxgrdAlumnos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdAlumnos.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrdAlumnos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.uxgrdAlumnos.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrdAlumnos.Location = New System.Drawing.Point(9, 256)
        Me.uxgrdAlumnos.Name = "uxgrdAlumnos"
        Me.uxgrdAlumnos.ReadOnly = True
        Me.uxgrdAlumnos.RowHeadersWidth = 250
        Me.uxgrdAlumnos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.uxgrdAlumnos.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.uxgrdAlumnos.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.uxgrdAlumnos.Size = New System.Drawing.Size(992, 151)
        Me.uxgrdAlumnos.TabIndex = 3
        '
        'uxgrdDocentes
        '
        Me.uxgrdDocentes.AllowUserToAddRows = False
        Me.uxgrdDocentes.AllowUserToDeleteRows = False
        Me.uxgrdDocentes.AllowUserToResizeColumns = False
        Me.uxgrdDocentes.AllowUserToResizeRows = False
        Me.uxgrdDocentes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdDocentes.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrdDocentes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.uxgrdDocentes.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrdDocentes.Location = New System.Drawing.Point(9, 431)
        Me.uxgrdDocentes.Name = "uxgrdDocentes"
        Me.uxgrdDocentes.ReadOnly = True
        Me.uxgrdDocentes.RowHeadersWidth = 250
        Me.uxgrdDocentes.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.uxgrdDocentes.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.uxgrdDocentes.Size = New System.Drawing.Size(992, 125)
        Me.uxgrdDocentes.TabIndex = 5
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
        Me.uxMenuGrid.Size = New System.Drawing.Size(198, 308)
        '
        'uxgbxHorarioSinGuardar
        '
        Me.uxgbxHorarioSinGuardar.Controls.Add(Me.uxlblHorarioSinGuardar)
        Me.uxgbxHorarioSinGuardar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxgbxHorarioSinGuardar.Location = New System.Drawing.Point(352, 668)
        Me.uxgbxHorarioSinGuardar.Name = "uxgbxHorarioSinGuardar"
        Me.uxgbxHorarioSinGuardar.Size = New System.Drawing.Size(500, 55)
        Me.uxgbxHorarioSinGuardar.TabIndex = 4
        Me.uxgbxHorarioSinGuardar.TabStop = False
        Me.uxgbxHorarioSinGuardar.Text = "Horario sin guardar"
        Me.uxgbxHorarioSinGuardar.Visible = False
        '
        'uxlblHorarioSinGuardar
        '
        Me.uxlblHorarioSinGuardar.AutoSize = True
        Me.uxlblHorarioSinGuardar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxlblHorarioSinGuardar.ForeColor = System.Drawing.Color.DarkRed
        Me.uxlblHorarioSinGuardar.Location = New System.Drawing.Point(47, 17)
        Me.uxlblHorarioSinGuardar.Name = "uxlblHorarioSinGuardar"
        Me.uxlblHorarioSinGuardar.Size = New System.Drawing.Size(373, 26)
        Me.uxlblHorarioSinGuardar.TabIndex = 3
        Me.uxlblHorarioSinGuardar.Text = "Atención, el horario marcado es el que tiene el curso por defecto," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " acuerd" & _
            "ese de guardarlo antes de cerrar la ventana."
        '
        'CursosHorarioForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxgbxHorario)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxgbxHorarioSinGuardar)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "CursosHorarioForm"
        Me.NombreId = "@IdCursoHorario"
        Me.NombreIdRegistro = "IdCursoHorario"
        Me.ProcDelete = "up_fe_CursosHorarios_Delete"
        Me.ProcInsert = "up_fe_CursosHorarios_Insert"
        Me.ProcSelect = "up_fe_CursosHorarios_Select"
        Me.ProcUpdate = "up_fe_CursosHorarios_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Historial16"
        Me.Text = "Modificar horario de curso"
        Me.uxgbxHorario.ResumeLayout(False)
        Me.uxgbxHorario.PerformLayout()
        Me.uxgbxAlumno.ResumeLayout(False)
        Me.uxgbxAlumno.PerformLayout()
        CType(Me.uxgrdHorario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrdAlumnos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrdDocentes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbxHorarioSinGuardar.ResumeLayout(False)
        Me.uxgbxHorarioSinGuardar.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxgbxHorario As System.Windows.Forms.GroupBox
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxgrdHorario As System.Windows.Forms.DataGridView
    Friend WithEvents uxlblDocentes As System.Windows.Forms.Label
    Friend WithEvents uxlblAlumnos As System.Windows.Forms.Label
    Friend WithEvents uxgrdAlumnos As System.Windows.Forms.DataGridView
    Friend WithEvents uxgrdDocentes As System.Windows.Forms.DataGridView
    Friend WithEvents uxlblHorasCurso As System.Windows.Forms.Label
    Friend WithEvents uxtxtHorasCurso As System.Windows.Forms.TextBox
    Friend WithEvents uxtxtDiasCurso As System.Windows.Forms.TextBox
    Friend WithEvents uxlblDiasCurso As System.Windows.Forms.Label
    Friend WithEvents uxtxtHorasAccion As System.Windows.Forms.TextBox
    Friend WithEvents uxlblHorasAccion As System.Windows.Forms.Label
    Friend WithEvents uxtxtObservaciones As System.Windows.Forms.TextBox
    Friend WithEvents uxpckModificarHoras As System.Windows.Forms.DateTimePicker
    Friend WithEvents uxlblFinCurso As System.Windows.Forms.Label
    Friend WithEvents uxlblIncioCurso As System.Windows.Forms.Label
    Friend WithEvents uxgbxAlumno As System.Windows.Forms.GroupBox
    Friend WithEvents uxlblAsistencia As System.Windows.Forms.Label
    Friend WithEvents uxlblNoPresentado As System.Windows.Forms.Label
    Friend WithEvents uxlblFaltaJustificada As System.Windows.Forms.Label
    Friend WithEvents uxlblFaltaNoJustificada As System.Windows.Forms.Label
    Friend WithEvents uxpckModificarHorasDocentes As System.Windows.Forms.DateTimePicker
    Friend WithEvents uxlblHorarioDefecto As System.Windows.Forms.Label
    Friend WithEvents uxgbxHorarioSinGuardar As System.Windows.Forms.GroupBox
    Friend WithEvents uxlblHorarioSinGuardar As System.Windows.Forms.Label

End Class
