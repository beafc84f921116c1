<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EnviosMaterialForm
    Inherits PlantillaBusquedaForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdEnvioMaterial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdCursoFormacionEmpresarial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaEnvio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCantidadEnviada = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltCurso = New Recursos.FiltroBuscar()
        Me.uxfltFechaEnvio = New Recursos.FiltroDateDesdeHasta()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdEnvioMaterial, Me.uxColumnIdCursoFormacionEmpresarial, Me.uxColumnFechaEnvio, Me.uxColumnCantidadEnviada})
        Me.uxColumnIdEnvioMaterial.DataPropertyName = "IdEnvioMaterial"
        Me.uxColumnIdEnvioMaterial.HeaderText = "IdEnvioMaterial"
        Me.uxColumnIdEnvioMaterial.Name = "uxColumnIdEnvioMaterial"
        Me.uxColumnIdEnvioMaterial.Visible = False
        Me.uxColumnIdCursoFormacionEmpresarial.DataPropertyName = "IdCursoFormacionEmpresarial"
        Me.uxColumnIdCursoFormacionEmpresarial.HeaderText = "IdCursoFormacionEmpresarial"
        Me.uxColumnIdCursoFormacionEmpresarial.Name = "uxColumnIdCursoFormacionEmpresarial"
        Me.uxColumnIdCursoFormacionEmpresarial.Visible = False
        Me.uxColumnFechaEnvio.DataPropertyName = "FechaEnvio"
        Me.uxColumnFechaEnvio.HeaderText = "Fecha de envío"
        Me.uxColumnFechaEnvio.Name = "uxColumnFechaEnvio"
        Me.uxColumnCantidadEnviada.DataPropertyName = "CantidadEnviada"
        Me.uxColumnCantidadEnviada.HeaderText = "Cantidad enviada"
        Me.uxColumnCantidadEnviada.Name = "uxColumnCantidadEnviada"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Controls.Add(Me.uxfltCurso)
        Me.Marco.Filtros.Controls.Add(Me.uxfltFechaEnvio)
        Me.Marco.Filtros.Height = 75
        '
        'uxfltCurso
        '
        Me.uxfltCurso.CheckBox.Text = "Curso"
        Me.uxfltCurso.Location = New System.Drawing.Point(7, 17)
        Me.uxfltCurso.MiembroMostrar = "Nombre"
        Me.uxfltCurso.MiembroValor = "IdCurso"
        Me.uxfltCurso.NombreParametro = "@IdCursoFormacionEmpresarial"
        Me.uxfltCurso.NombreParametroFiltrado = "Nombre"
        Me.uxfltCurso.ProcSelect = "up_fe_Cursos_Select"
        Me.uxfltCurso.Name = "uxfltCurso"
        Me.uxfltCurso.Size = New System.Drawing.Size(420, 24)
        Me.uxfltCurso.TabIndex = 0
        '
        'uxfltFechaEnvio
        '
        Me.uxfltFechaEnvio.CheckBox.Text = "Fecha de envío"
        Me.uxfltFechaEnvio.Location = New System.Drawing.Point(7, 43)
        Me.uxfltFechaEnvio.NombreParametroDesde = "@FechaEnvioDesde"
        Me.uxfltFechaEnvio.NombreParametroHasta = "@FechaEnvioHasta"
        Me.uxfltFechaEnvio.Name = "uxfltFechaEnvio"
        Me.uxfltFechaEnvio.Size = New System.Drawing.Size(325, 24)
        Me.uxfltFechaEnvio.TabIndex = 1
        '
        'EnviosMaterialForm
        '
        Me.Name = "EnviosMaterialForm"
        Me.NombreId = "@IdEnvioMaterial"
        Me.NombreIdRegistro = "IdEnvioMaterial"
        Me.ProcDelete = ""
        Me.ProcInsert = "up_fe_EnviosMaterial_Insert"
        Me.ProcSelect = "up_fe_EnviosMaterial_Select"
        Me.ProcUpdate = "up_fe_EnviosMaterial_Update"
        Me.Tag = "Material16"
        Me.Text = "Envíos de material"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdEnvioMaterial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCursoFormacionEmpresarial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaEnvio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCantidadEnviada As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltCurso As Recursos.FiltroBuscar
    Friend WithEvents uxfltFechaEnvio As Recursos.FiltroDateDesdeHasta

End Class
