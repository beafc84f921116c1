<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CatalogosForm
    Inherits CompartidoFormacionEmpresarial.PlantillaBusqueda20Form

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdCatalogo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPorDefecto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltNombre = New Recursos.FiltroText()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdCatalogo, Me.uxColumnNombre, Me.uxColumnPorDefecto})
        Me.uxColumnIdCatalogo.DataPropertyName = "IdCatalogo"
        Me.uxColumnIdCatalogo.HeaderText = "IdCatalogo"
        Me.uxColumnIdCatalogo.Name = "uxColumnIdCatalogo"
        Me.uxColumnIdCatalogo.Visible = False
        Me.uxColumnNombre.DataPropertyName = "Nombre"
        Me.uxColumnNombre.HeaderText = "Nombre"
        Me.uxColumnNombre.Name = "uxColumnNombre"
        Me.uxColumnPorDefecto.DataPropertyName = "PorDefecto"
        Me.uxColumnPorDefecto.HeaderText = "Por defecto"
        Me.uxColumnPorDefecto.Name = "uxColumnPorDefecto"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Controls.Add(Me.uxfltNombre)
        Me.Marco.Filtros.Height = 72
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
        'CatalogosForm
        '
        Me.Name = "CatalogosForm"
        Me.NombreId = "@IdCatalogo"
        Me.NombreIdRegistro = "IdCatalogo"
        Me.ProcDelete = "up_fe_Catalogos_Delete"
        Me.ProcInsert = "up_fe_Catalogos_Insert"
        Me.ProcSelect = "up_fe_Catalogos_Select"
        Me.ProcUpdate = "up_fe_Catalogos_Update"
        Me.Tag = "Convocatoria16"
        Me.Text = "Catálogos"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdCatalogo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPorDefecto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltNombre As Recursos.FiltroText

End Class
