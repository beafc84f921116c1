<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClasificacionContactosForm
    Inherits PlantillaBusquedaForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdClasificacionContacto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreClasificacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDescripcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltNombreClasificacion = New Recursos.FiltroText()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdClasificacionContacto, Me.uxColumnNombreClasificacion, Me.uxColumnDescripcion})
        Me.uxColumnIdClasificacionContacto.DataPropertyName = "IdClasificacionContacto"
        Me.uxColumnIdClasificacionContacto.HeaderText = "IdClasificacionContacto"
        Me.uxColumnIdClasificacionContacto.Name = "uxColumnIdClasificacionContacto"
        Me.uxColumnIdClasificacionContacto.Visible = False
        Me.uxColumnNombreClasificacion.DataPropertyName = "NombreClasificacion"
        Me.uxColumnNombreClasificacion.HeaderText = "Clasificación"
        Me.uxColumnNombreClasificacion.Name = "uxColumnNombreClasificacion"
        Me.uxColumnDescripcion.DataPropertyName = "Descripcion"
        Me.uxColumnDescripcion.HeaderText = "Descripción"
        Me.uxColumnDescripcion.Name = "uxColumnDescripcion"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Controls.Add(Me.uxfltNombreClasificacion)
        Me.Marco.Filtros.Height = 72
        '
        'uxfltNombreClasificacion
        '
        Me.uxfltNombreClasificacion.CheckBox.Text = "Clasificación"
        Me.uxfltNombreClasificacion.Location = New System.Drawing.Point(7, 17)
        Me.uxfltNombreClasificacion.NombreParametro = "@NombreClasificacion"
        Me.uxfltNombreClasificacion.Name = "uxfltNombreClasificacion"
        Me.uxfltNombreClasificacion.Size = New System.Drawing.Size(420, 24)
        Me.uxfltNombreClasificacion.TabIndex = 0
        '
        'ClasificacionContactosForm
        '
        Me.Name = "ClasificacionContactosForm"
        Me.NombreId = "@IdClasificacionContacto"
        Me.NombreIdRegistro = "IdClasificacionContacto"
        Me.ProcDelete = "up_fe_ClasificacionContactos_Delete"
        Me.ProcInsert = "up_fe_ClasificacionContactos_Insert"
        Me.ProcSelect = "up_fe_ClasificacionContactos_Select"
        Me.ProcUpdate = "up_fe_ClasificacionContactos_Update"
        Me.Tag = "Contacto16"
        Me.Text = "Clasificación de contactos"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdClasificacionContacto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreClasificacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDescripcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltNombreClasificacion As Recursos.FiltroText

End Class
