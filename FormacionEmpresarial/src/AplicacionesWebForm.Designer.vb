<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AplicacionesWebForm
    Inherits CompartidoFormacionEmpresarial.PlantillaBusqueda20Form

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdAplicacionWeb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnUrl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreLargoAgrupacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreEntidadImpartidora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltNombre = New Recursos.FiltroText()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdAplicacionWeb, Me.uxColumnNombre, Me.uxColumnUrl, Me.uxColumnNombreLargoAgrupacion, Me.uxColumnNombreEntidadImpartidora})
        Me.uxColumnIdAplicacionWeb.DataPropertyName = "IdAplicacionWeb"
        Me.uxColumnIdAplicacionWeb.HeaderText = "IdAplicacionWeb"
        Me.uxColumnIdAplicacionWeb.Name = "uxColumnIdAplicacionWeb"
        Me.uxColumnIdAplicacionWeb.Visible = False
        Me.uxColumnNombre.DataPropertyName = "Nombre"
        Me.uxColumnNombre.HeaderText = "Nombre"
        Me.uxColumnNombre.Name = "uxColumnNombre"
        Me.uxColumnUrl.DataPropertyName = "Url"
        Me.uxColumnUrl.HeaderText = "Url"
        Me.uxColumnUrl.Name = "uxColumnUrl"
        Me.uxColumnNombreLargoAgrupacion.DataPropertyName = "NombreLargoAgrupacion"
        Me.uxColumnNombreLargoAgrupacion.HeaderText = "Agrupación"
        Me.uxColumnNombreLargoAgrupacion.Name = "uxColumnNombreLargoAgrupacion"
        Me.uxColumnNombreEntidadImpartidora.DataPropertyName = "NombreEntidadImpartidora"
        Me.uxColumnNombreEntidadImpartidora.HeaderText = "Entidad impartidora"
        Me.uxColumnNombreEntidadImpartidora.Name = "uxColumnNombreEntidadImpartidora"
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
        'AplicacionesWebForm
        '
        Me.Name = "AplicacionesWebForm"
        Me.NombreId = "@IdAplicacionWeb"
        Me.NombreIdRegistro = "IdAplicacionWeb"
        Me.ProcDelete = ""
        Me.ProcInsert = "up_fe_AplicacionesWeb_Insert"
        Me.ProcSelect = "up_fe_AplicacionesWeb_Select"
        Me.ProcUpdate = "up_fe_AplicacionesWeb_Update"
        Me.Tag = "Internet16"
        Me.Text = "Aplicaciones web"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdAplicacionWeb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnUrl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreLargoAgrupacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreEntidadImpartidora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltNombre As Recursos.FiltroText

End Class
