<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConvocatoriasLatamForm
    Inherits CompartidoFormacionEmpresarial.PlantillaBusqueda20Form

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdConvocatoriaLatam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltFecha = New Recursos.FiltroDateDesdeHasta()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdConvocatoriaLatam, Me.uxColumnFecha})
        Me.uxColumnIdConvocatoriaLatam.DataPropertyName = "IdConvocatoriaLatam"
        Me.uxColumnIdConvocatoriaLatam.HeaderText = "IdConvocatoriaLatam"
        Me.uxColumnIdConvocatoriaLatam.Name = "uxColumnIdConvocatoriaLatam"
        Me.uxColumnIdConvocatoriaLatam.Visible = False
        Me.uxColumnFecha.DataPropertyName = "Fecha"
        Me.uxColumnFecha.HeaderText = "Fecha"
        Me.uxColumnFecha.Name = "uxColumnFecha"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Controls.Add(Me.uxfltFecha)
        Me.Marco.Filtros.Height = 72
        '
        'uxfltFecha
        '
        Me.uxfltFecha.CheckBox.Text = "Fecha"
        Me.uxfltFecha.Location = New System.Drawing.Point(7, 17)
        Me.uxfltFecha.NombreParametroDesde = "@FechaDesde"
        Me.uxfltFecha.NombreParametroHasta = "@FechaHasta"
        Me.uxfltFecha.Name = "uxfltFecha"
        Me.uxfltFecha.Size = New System.Drawing.Size(325, 24)
        Me.uxfltFecha.TabIndex = 0
        '
        'ConvocatoriasLatamForm
        '
        Me.Name = "ConvocatoriasLatamForm"
        Me.NombreId = "@IdConvocatoriaLatam"
        Me.NombreIdRegistro = "IdConvocatoriaLatam"
        Me.ProcDelete = "up_fe_ConvocatoriasLatam_Delete"
        Me.ProcInsert = "up_fe_ConvocatoriasLatam_Insert"
        Me.ProcSelect = "up_fe_ConvocatoriasLatam_Select"
        Me.ProcUpdate = "up_fe_ConvocatoriasLatam_Update"
        Me.Tag = "Calendario16"
        Me.Text = "Convocatorias Latam"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdConvocatoriaLatam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltFecha As Recursos.FiltroDateDesdeHasta

End Class
