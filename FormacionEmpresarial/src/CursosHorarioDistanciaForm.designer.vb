<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CursosHorarioDistanciaForm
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim ToolTipRow1 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ToolTipRow2 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Dim ToolTipRow3 As Recursos.Comun.ControlUX.ToolTipRow = New Recursos.Comun.ControlUX.ToolTipRow
        Me.uxbtnGuardar = New System.Windows.Forms.Button
        Me.uxbtnSalir = New System.Windows.Forms.Button
        Me.uxbtnCopiarHorario = New System.Windows.Forms.Button
        Me.uxgbx = New System.Windows.Forms.GroupBox
        Me.uxpckModificarHoras = New System.Windows.Forms.DateTimePicker
        Me.uxgrdHorario = New System.Windows.Forms.DataGridView
        Me.uxErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.uxMenuGrid = New Recursos.MenuGrid(Me.components)
        Me.uxgbxHorarioSinGuardar = New System.Windows.Forms.GroupBox
        Me.uxlblHorarioSinGuardar = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.uxlblHorarioDefecto = New System.Windows.Forms.Label
        Me.uxlblFinCurso = New System.Windows.Forms.Label
        Me.uxlblIncioCurso = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.uxcmbCursosAlumnos = New Recursos.LabelCombo
        Me.uxtxtDiasCurso = New System.Windows.Forms.TextBox
        Me.uxlblDiasCurso = New System.Windows.Forms.Label
        Me.uxtxtHorasAccion = New System.Windows.Forms.TextBox
        Me.uxlblHorasAccion = New System.Windows.Forms.Label
        Me.uxlblHorasCurso = New System.Windows.Forms.Label
        Me.uxtxtHorasCurso = New System.Windows.Forms.TextBox
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbx.SuspendLayout()
        CType(Me.uxgrdHorario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxgbxHorarioSinGuardar.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxbtnGuardar
        '
        Me.uxbtnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnGuardar.Location = New System.Drawing.Point(885, 676)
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
        Me.uxbtnSalir.Location = New System.Drawing.Point(951, 676)
        Me.uxbtnSalir.Name = "uxbtnSalir"
        Me.uxbtnSalir.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnSalir.TabIndex = 2
        Me.uxbtnSalir.Tag = "Salir"
        Me.uxbtnSalir.Text = "Salir"
        Me.uxbtnSalir.UseVisualStyleBackColor = True
        '
        'uxbtnCopiarHorario
        '
        Me.uxbtnCopiarHorario.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnCopiarHorario.Location = New System.Drawing.Point(216, 39)
        Me.uxbtnCopiarHorario.Name = "uxbtnCopiarHorario"
        Me.uxbtnCopiarHorario.Size = New System.Drawing.Size(23, 24)
        Me.uxbtnCopiarHorario.TabIndex = 25
        Me.uxbtnCopiarHorario.Tag = "Duplicar16"
        Me.uxbtnCopiarHorario.UseVisualStyleBackColor = True
        '
        'uxgbx
        '
        Me.uxgbx.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbx.Controls.Add(Me.uxpckModificarHoras)
        Me.uxgbx.Controls.Add(Me.uxgrdHorario)
        Me.uxgbx.Location = New System.Drawing.Point(6, 6)
        Me.uxgbx.Name = "uxgbx"
        Me.uxgbx.Size = New System.Drawing.Size(1005, 576)
        Me.uxgbx.TabIndex = 0
        Me.uxgbx.TabStop = False
        Me.uxgbx.Text = "Horario"
        '
        'uxpckModificarHoras
        '
        Me.uxpckModificarHoras.CustomFormat = "HH:mm"
        Me.uxpckModificarHoras.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.uxpckModificarHoras.Location = New System.Drawing.Point(476, 307)
        Me.uxpckModificarHoras.Name = "uxpckModificarHoras"
        Me.uxpckModificarHoras.ShowUpDown = True
        Me.uxpckModificarHoras.Size = New System.Drawing.Size(53, 21)
        Me.uxpckModificarHoras.TabIndex = 2
        Me.uxpckModificarHoras.Visible = False
        '
        'uxgrdHorario
        '
        Me.uxgrdHorario.AllowUserToAddRows = False
        Me.uxgrdHorario.AllowUserToDeleteRows = False
        Me.uxgrdHorario.AllowUserToResizeColumns = False
        Me.uxgrdHorario.AllowUserToResizeRows = False
        Me.uxgrdHorario.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgrdHorario.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.uxgrdHorario.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.uxgrdHorario.GridColor = System.Drawing.Color.LightSkyBlue
        Me.uxgrdHorario.Location = New System.Drawing.Point(7, 16)
        Me.uxgrdHorario.Name = "uxgrdHorario"
        Me.uxgrdHorario.ReadOnly = True
        Me.uxgrdHorario.RowHeadersWidth = 250
        Me.uxgrdHorario.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.uxgrdHorario.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.uxgrdHorario.Size = New System.Drawing.Size(992, 554)
        Me.uxgrdHorario.TabIndex = 1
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
        Me.uxgbxHorarioSinGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxgbxHorarioSinGuardar.Controls.Add(Me.uxlblHorarioSinGuardar)
        Me.uxgbxHorarioSinGuardar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxgbxHorarioSinGuardar.Location = New System.Drawing.Point(630, 588)
        Me.uxgbxHorarioSinGuardar.Name = "uxgbxHorarioSinGuardar"
        Me.uxgbxHorarioSinGuardar.Size = New System.Drawing.Size(231, 81)
        Me.uxgbxHorarioSinGuardar.TabIndex = 5
        Me.uxgbxHorarioSinGuardar.TabStop = False
        Me.uxgbxHorarioSinGuardar.Text = "Horario sin guardar"
        Me.uxgbxHorarioSinGuardar.Visible = False
        '
        'uxlblHorarioSinGuardar
        '
        Me.uxlblHorarioSinGuardar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxlblHorarioSinGuardar.ForeColor = System.Drawing.Color.DarkRed
        Me.uxlblHorarioSinGuardar.Location = New System.Drawing.Point(8, 22)
        Me.uxlblHorarioSinGuardar.Name = "uxlblHorarioSinGuardar"
        Me.uxlblHorarioSinGuardar.Size = New System.Drawing.Size(217, 56)
        Me.uxlblHorarioSinGuardar.TabIndex = 4
        Me.uxlblHorarioSinGuardar.Text = "Atención, el horario marcado es el que tiene el curso por defecto, acuerdese de g" & _
            "uardarlo antes de cerrar la ventana."
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.uxlblHorarioDefecto)
        Me.GroupBox1.Controls.Add(Me.uxlblFinCurso)
        Me.GroupBox1.Controls.Add(Me.uxlblIncioCurso)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 588)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(365, 81)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'uxlblHorarioDefecto
        '
        Me.uxlblHorarioDefecto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxlblHorarioDefecto.Location = New System.Drawing.Point(6, 38)
        Me.uxlblHorarioDefecto.Name = "uxlblHorarioDefecto"
        Me.uxlblHorarioDefecto.Size = New System.Drawing.Size(351, 39)
        Me.uxlblHorarioDefecto.TabIndex = 12
        Me.uxlblHorarioDefecto.Text = "Horario:"
        '
        'uxlblFinCurso
        '
        Me.uxlblFinCurso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxlblFinCurso.AutoSize = True
        Me.uxlblFinCurso.Location = New System.Drawing.Point(188, 16)
        Me.uxlblFinCurso.Name = "uxlblFinCurso"
        Me.uxlblFinCurso.Size = New System.Drawing.Size(74, 13)
        Me.uxlblFinCurso.TabIndex = 11
        Me.uxlblFinCurso.Text = "Fin del curso: "
        '
        'uxlblIncioCurso
        '
        Me.uxlblIncioCurso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uxlblIncioCurso.AutoSize = True
        Me.uxlblIncioCurso.Location = New System.Drawing.Point(6, 16)
        Me.uxlblIncioCurso.Name = "uxlblIncioCurso"
        Me.uxlblIncioCurso.Size = New System.Drawing.Size(83, 13)
        Me.uxlblIncioCurso.TabIndex = 10
        Me.uxlblIncioCurso.Text = "Inicio de curso: "
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.uxbtnCopiarHorario)
        Me.GroupBox2.Controls.Add(Me.uxcmbCursosAlumnos)
        Me.GroupBox2.Location = New System.Drawing.Point(377, 588)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(247, 81)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        '
        'uxcmbCursosAlumnos
        '
        Me.uxcmbCursosAlumnos.AutoCubrir = False
        Me.uxcmbCursosAlumnos.AutoGuardar = False
        Me.uxcmbCursosAlumnos.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbCursosAlumnos.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxcmbCursosAlumnos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.uxcmbCursosAlumnos.Estilo = Recursos.LabelBase.EstiloControl.Horizontal
        Me.uxcmbCursosAlumnos.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxcmbCursosAlumnos.Label.AutoSize = True
        Me.uxcmbCursosAlumnos.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxcmbCursosAlumnos.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxcmbCursosAlumnos.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxcmbCursosAlumnos.Label.Name = "uxlblEtiqueta"
        Me.uxcmbCursosAlumnos.Label.Size = New System.Drawing.Size(204, 13)
        Me.uxcmbCursosAlumnos.Label.TabIndex = 0
        Me.uxcmbCursosAlumnos.Label.Text = "Copiar horario del alumno seleccionado a:"
        Me.uxcmbCursosAlumnos.Location = New System.Drawing.Point(9, 23)
        Me.uxcmbCursosAlumnos.MargenPanelControles = 0
        Me.uxcmbCursosAlumnos.Margin = New System.Windows.Forms.Padding(0)
        Me.uxcmbCursosAlumnos.MiembroMostrar = "NombreCompletoAlumno"
        Me.uxcmbCursosAlumnos.MiembroValor = "IdCursoAlumno"
        Me.uxcmbCursosAlumnos.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxcmbCursosAlumnos.ModoSeleccionLista = Recursos.Comun.ControlUX.ModoSeleccionLista.Nada
        Me.uxcmbCursosAlumnos.Name = "uxcmbCursosAlumnos"
        Me.uxcmbCursosAlumnos.NombreCampo = ""
        Me.uxcmbCursosAlumnos.NombreParametro = ""
        Me.uxcmbCursosAlumnos.ProcSelect = "up_fe_CursosAlumnos_Select_Corto"
        Me.uxcmbCursosAlumnos.Size = New System.Drawing.Size(204, 39)
        Me.uxcmbCursosAlumnos.TabIndex = 24
        Me.uxcmbCursosAlumnos.UsarComboEscribe = True
        '
        'uxtxtDiasCurso
        '
        Me.uxtxtDiasCurso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtDiasCurso.Location = New System.Drawing.Point(961, 643)
        Me.uxtxtDiasCurso.Name = "uxtxtDiasCurso"
        Me.uxtxtDiasCurso.Size = New System.Drawing.Size(50, 21)
        Me.uxtxtDiasCurso.TabIndex = 23
        '
        'uxlblDiasCurso
        '
        Me.uxlblDiasCurso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlblDiasCurso.AutoSize = True
        Me.uxlblDiasCurso.Location = New System.Drawing.Point(867, 646)
        Me.uxlblDiasCurso.Name = "uxlblDiasCurso"
        Me.uxlblDiasCurso.Size = New System.Drawing.Size(73, 13)
        Me.uxlblDiasCurso.TabIndex = 22
        Me.uxlblDiasCurso.Text = "Días del curso"
        '
        'uxtxtHorasAccion
        '
        Me.uxtxtHorasAccion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtHorasAccion.Location = New System.Drawing.Point(961, 621)
        Me.uxtxtHorasAccion.Name = "uxtxtHorasAccion"
        Me.uxtxtHorasAccion.Size = New System.Drawing.Size(50, 21)
        Me.uxtxtHorasAccion.TabIndex = 21
        '
        'uxlblHorasAccion
        '
        Me.uxlblHorasAccion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlblHorasAccion.AutoSize = True
        Me.uxlblHorasAccion.Location = New System.Drawing.Point(867, 624)
        Me.uxlblHorasAccion.Name = "uxlblHorasAccion"
        Me.uxlblHorasAccion.Size = New System.Drawing.Size(94, 13)
        Me.uxlblHorasAccion.TabIndex = 20
        Me.uxlblHorasAccion.Text = "Horas de la acción"
        '
        'uxlblHorasCurso
        '
        Me.uxlblHorasCurso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlblHorasCurso.AutoSize = True
        Me.uxlblHorasCurso.Location = New System.Drawing.Point(867, 602)
        Me.uxlblHorasCurso.Name = "uxlblHorasCurso"
        Me.uxlblHorasCurso.Size = New System.Drawing.Size(81, 13)
        Me.uxlblHorasCurso.TabIndex = 18
        Me.uxlblHorasCurso.Text = "Horas del curso"
        '
        'uxtxtHorasCurso
        '
        Me.uxtxtHorasCurso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxtxtHorasCurso.Location = New System.Drawing.Point(961, 599)
        Me.uxtxtHorasCurso.Name = "uxtxtHorasCurso"
        Me.uxtxtHorasCurso.Size = New System.Drawing.Size(50, 21)
        Me.uxtxtHorasCurso.TabIndex = 19
        '
        'CursosHorarioDistanciaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonGuardar = Me.uxbtnGuardar
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxtxtDiasCurso)
        Me.Controls.Add(Me.uxlblDiasCurso)
        Me.Controls.Add(Me.uxtxtHorasAccion)
        Me.Controls.Add(Me.uxlblHorasAccion)
        Me.Controls.Add(Me.uxlblHorasCurso)
        Me.Controls.Add(Me.uxtxtHorasCurso)
        Me.Controls.Add(Me.uxgbx)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.uxgbxHorarioSinGuardar)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "CursosHorarioDistanciaForm"
        Me.NombreId = "@IdCurso"
        Me.NombreIdRegistro = "IdCurso"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_Cursos_Select"
        Me.ProcUpdate = ""
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "HistorialVerde16"
        Me.Text = "Modificar horario de distancia "
        Me.TipoAccesoDatos = Recursos.Comun.ControlUX.TipoAccesoDatosFormulario.CargarDatos
        ToolTipRow1.Control = Me.uxbtnGuardar
        ToolTipRow1.Texto = "Guarda los cambios realizados."
        ToolTipRow2.Control = Me.uxbtnSalir
        ToolTipRow2.Texto = "Cierra el formulario actual."
        ToolTipRow3.Control = Me.uxbtnCopiarHorario
        ToolTipRow3.Texto = "Copiar horario"
        Me.ToolTipColeccion.Add(ToolTipRow1)
        Me.ToolTipColeccion.Add(ToolTipRow2)
        Me.ToolTipColeccion.Add(ToolTipRow3)
        CType(Me.myPictureBoxOpciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbx.ResumeLayout(False)
        CType(Me.uxgrdHorario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbxHorarioSinGuardar.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxgbx As System.Windows.Forms.GroupBox
    Friend WithEvents uxgbxHorarioSinGuardar As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents uxlblHorarioDefecto As System.Windows.Forms.Label
    Friend WithEvents uxlblFinCurso As System.Windows.Forms.Label
    Friend WithEvents uxlblIncioCurso As System.Windows.Forms.Label
    Friend WithEvents uxlblHorarioSinGuardar As System.Windows.Forms.Label
    Friend WithEvents uxgrdHorario As System.Windows.Forms.DataGridView
    Friend WithEvents uxpckModificarHoras As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents uxcmbCursosAlumnos As Recursos.LabelCombo
    Friend WithEvents uxbtnCopiarHorario As System.Windows.Forms.Button
    Friend WithEvents uxtxtDiasCurso As System.Windows.Forms.TextBox
    Friend WithEvents uxlblDiasCurso As System.Windows.Forms.Label
    Friend WithEvents uxtxtHorasAccion As System.Windows.Forms.TextBox
    Friend WithEvents uxlblHorasAccion As System.Windows.Forms.Label
    Friend WithEvents uxlblHorasCurso As System.Windows.Forms.Label
    Friend WithEvents uxtxtHorasCurso As System.Windows.Forms.TextBox
End Class
