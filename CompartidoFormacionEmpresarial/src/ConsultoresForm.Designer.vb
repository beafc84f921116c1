<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConsultoresForm
    Inherits PlantillaBusqueda20Form

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdConsultor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDelegacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnProvincia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnActivoTexto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltNombre = New Recursos.FiltroText()
        Me.uxfltActivo = New Recursos.FiltroCombo()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdConsultor, Me.uxColumnNombre, Me.uxColumnDelegacion, Me.uxColumnProvincia, Me.uxColumnActivoTexto})
        Me.uxColumnIdConsultor.DataPropertyName = "IdConsultor"
        Me.uxColumnIdConsultor.HeaderText = "IdConsultor"
        Me.uxColumnIdConsultor.Name = "uxColumnIdConsultor"
        Me.uxColumnIdConsultor.Visible = False
        Me.uxColumnNombre.DataPropertyName = "Nombre"
        Me.uxColumnNombre.HeaderText = "Nombre"
        Me.uxColumnNombre.Name = "uxColumnNombre"
        Me.uxColumnDelegacion.DataPropertyName = "Delegacion"
        Me.uxColumnDelegacion.HeaderText = "Delegación"
        Me.uxColumnDelegacion.Name = "uxColumnDelegacion"
        Me.uxColumnProvincia.DataPropertyName = "Provincia"
        Me.uxColumnProvincia.HeaderText = "Provincia"
        Me.uxColumnProvincia.Name = "uxColumnProvincia"
        Me.uxColumnActivoTexto.DataPropertyName = "ActivoTexto"
        Me.uxColumnActivoTexto.HeaderText = "Activo"
        Me.uxColumnActivoTexto.Name = "uxColumnActivoTexto"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Controls.Add(Me.uxfltNombre)
        Me.Marco.Filtros.Controls.Add(Me.uxfltActivo)
        Me.Marco.Filtros.Height = 75
        '
        'uxfltNombre
        '
        Me.uxfltNombre.CheckBox.Text = "Nombre"
        Me.uxfltNombre.Location = New System.Drawing.Point(7, 17)
        Me.uxfltNombre.NombreParametro = "@Nombre"
        Me.uxfltNombre.Name = "uxfltNombre"
        Me.uxfltNombre.Size = New System.Drawing.Size(420, 24)
        Me.uxfltNombre.TabIndex = 0
        '
        'uxfltActivo
        '
        Me.uxfltActivo.CheckBox.Text = "Activo"
        Me.uxfltActivo.Location = New System.Drawing.Point(7, 43)
        Me.uxfltActivo.CargarConSiNo = True
        Me.uxfltActivo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxfltActivo.NombreParametro = "@Activo"
        Me.uxfltActivo.Name = "uxfltActivo"
        Me.uxfltActivo.Size = New System.Drawing.Size(420, 24)
        Me.uxfltActivo.TabIndex = 1
        '
        'ConsultoresForm
        '
        Me.Name = "ConsultoresForm"
        Me.NombreId = "@IdConsultor"
        Me.NombreIdRegistro = "IdConsultor"
        Me.NombreMostrarModoSeleccion = "Nombre"
        Me.NombreValorModoSeleccion = "IdConsultor"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_Consultores_Select"
        Me.ProcUpdate = ""
        Me.Tag = "Cliente16"
        Me.Text = "Consultores"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdConsultor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDelegacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnProvincia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnActivoTexto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltNombre As Recursos.FiltroText
    Friend WithEvents uxfltActivo As Recursos.FiltroCombo

End Class
