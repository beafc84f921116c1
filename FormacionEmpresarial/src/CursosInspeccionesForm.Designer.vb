<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CursosInspeccionesForm
    Inherits CompartidoFormacionEmpresarial.PlantillaBusqueda20Form

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdCursoInspeccion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCurso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnObservaciones = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltCurso = New Recursos.FiltroBuscar()
        Me.uxfltTipoEstado = New Recursos.FiltroCombo()
        Me.uxfltFecha = New Recursos.FiltroDateDesdeHasta()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdCursoInspeccion, Me.uxColumnFecha, Me.uxColumnCurso, Me.uxColumnObservaciones})
        Me.uxColumnIdCursoInspeccion.DataPropertyName = "IdCursoInspeccion"
        Me.uxColumnIdCursoInspeccion.HeaderText = "IdCursoInspeccion"
        Me.uxColumnIdCursoInspeccion.Name = "uxColumnIdCursoInspeccion"
        Me.uxColumnIdCursoInspeccion.Visible = False
        Me.uxColumnFecha.DataPropertyName = "Fecha"
        Me.uxColumnFecha.HeaderText = "Fecha"
        Me.uxColumnFecha.Name = "uxColumnFecha"
        Me.uxColumnCurso.DataPropertyName = "Curso"
        Me.uxColumnCurso.HeaderText = "Curso"
        Me.uxColumnCurso.Name = "uxColumnCurso"
        Me.uxColumnObservaciones.DataPropertyName = "Observaciones"
        Me.uxColumnObservaciones.HeaderText = "Observaciones"
        Me.uxColumnObservaciones.Name = "uxColumnObservaciones"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Controls.Add(Me.uxfltCurso)
        Me.Marco.Filtros.Controls.Add(Me.uxfltTipoEstado)
        Me.Marco.Filtros.Controls.Add(Me.uxfltFecha)
        Me.Marco.Filtros.Height = 101
        '
        'uxfltCurso
        '
        Me.uxfltCurso.CheckBox.Text = "Curso"
        Me.uxfltCurso.Location = New System.Drawing.Point(7, 17)
        Me.uxfltCurso.MiembroMostrar = "Nombre"
        Me.uxfltCurso.MiembroValor = "IdCurso"
        Me.uxfltCurso.NombreParametro = "@IdCurso"
        Me.uxfltCurso.NombreParametroFiltrado = "Nombre"
        Me.uxfltCurso.ProcSelect = "up_fe_Cursos_Select"
        Me.uxfltCurso.Name = "uxfltCurso"
        Me.uxfltCurso.Size = New System.Drawing.Size(420, 24)
        Me.uxfltCurso.TabIndex = 0
        '
        'uxfltTipoEstado
        '
        Me.uxfltTipoEstado.CheckBox.Text = "Estado"
        Me.uxfltTipoEstado.Location = New System.Drawing.Point(7, 43)
        Me.uxfltTipoEstado.AutoCargarDatos = True
        Me.uxfltTipoEstado.MiembroMostrar = "Nombre"
        Me.uxfltTipoEstado.MiembroValor = "IdTipo"
        Me.uxfltTipoEstado.NombreParametro = "@IdTipoEstado"
        Me.uxfltTipoEstado.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", "51"))
        Me.uxfltTipoEstado.ProcSelect = "up_fe_Tipos_Select"
        Me.uxfltTipoEstado.Name = "uxfltTipoEstado"
        Me.uxfltTipoEstado.Size = New System.Drawing.Size(420, 24)
        Me.uxfltTipoEstado.TabIndex = 1
        '
        'uxfltFecha
        '
        Me.uxfltFecha.CheckBox.Text = "Fecha"
        Me.uxfltFecha.Location = New System.Drawing.Point(7, 69)
        Me.uxfltFecha.NombreParametroDesde = "@FechaDesde"
        Me.uxfltFecha.NombreParametroHasta = "@FechaHasta"
        Me.uxfltFecha.Name = "uxfltFecha"
        Me.uxfltFecha.Size = New System.Drawing.Size(325, 24)
        Me.uxfltFecha.TabIndex = 2
        '
        'CursosInspeccionesForm
        '
        Me.Name = "CursosInspeccionesForm"
        Me.NombreId = "@IdCursoInspeccion"
        Me.NombreIdRegistro = "IdCursoInspeccion"
        Me.ProcDelete = "up_fe_CursosInspecciones_Delete"
        Me.ProcInsert = "up_fe_CursosInspecciones_Insert"
        Me.ProcSelect = "up_fe_CursosInspecciones_Select"
        Me.ProcUpdate = "up_fe_CursosInspecciones_Update"
        Me.Tag = "Albaran16"
        Me.Text = "Inspecciones de cursos"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdCursoInspeccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCurso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnObservaciones As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltCurso As Recursos.FiltroBuscar
    Friend WithEvents uxfltTipoEstado As Recursos.FiltroCombo
    Friend WithEvents uxfltFecha As Recursos.FiltroDateDesdeHasta

End Class
