<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DelegacionesForm
    Inherits PlantillaBusquedaForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdDelegacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoCuentaContable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPoblacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnActivo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltNombre = New Recursos.FiltroText()
        Me.uxfltActivo = New Recursos.FiltroCombo()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdDelegacion, Me.uxColumnNombre, Me.uxColumnCodigoCuentaContable, Me.uxColumnPoblacion, Me.uxColumnActivo})
        Me.uxColumnIdDelegacion.DataPropertyName = "IdDelegacion"
        Me.uxColumnIdDelegacion.HeaderText = "IdDelegacion"
        Me.uxColumnIdDelegacion.Name = "uxColumnIdDelegacion"
        Me.uxColumnIdDelegacion.Visible = False
        Me.uxColumnNombre.DataPropertyName = "Nombre"
        Me.uxColumnNombre.HeaderText = "Nombre"
        Me.uxColumnNombre.Name = "uxColumnNombre"
        Me.uxColumnCodigoCuentaContable.DataPropertyName = "CodigoCuentaContable"
        Me.uxColumnCodigoCuentaContable.HeaderText = "Cuenta contable"
        Me.uxColumnCodigoCuentaContable.Name = "uxColumnCodigoCuentaContable"
        Me.uxColumnPoblacion.DataPropertyName = "Poblacion"
        Me.uxColumnPoblacion.HeaderText = "Población"
        Me.uxColumnPoblacion.Name = "uxColumnPoblacion"
        Me.uxColumnActivo.DataPropertyName = "Activo"
        Me.uxColumnActivo.HeaderText = "Activo"
        Me.uxColumnActivo.Name = "uxColumnActivo"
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
        'DelegacionesForm
        '
        Me.Name = "DelegacionesForm"
        Me.NombreId = "@IdDelegacion"
        Me.NombreIdRegistro = "IdDelegacion"
        Me.ProcDelete = "up_fe_Delegaciones_Delete"
        Me.ProcInsert = "up_fe_Delegaciones_Insert"
        Me.ProcSelect = "up_fe_Delegaciones_Select"
        Me.ProcUpdate = "up_fe_Delegaciones_Update"
        Me.Tag = "CasaVerde16"
        Me.Text = "Delegaciones"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdDelegacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoCuentaContable As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPoblacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnActivo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltNombre As Recursos.FiltroText
    Friend WithEvents uxfltActivo As Recursos.FiltroCombo

End Class
