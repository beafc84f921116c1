<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AgrupacionesForm
    Inherits PlantillaBusquedaForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdConvenioAgrupacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreLargo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaCreacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreClienteEntidadOrganizadora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreClientePrescriptor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltCodigo = New Recursos.FiltroText()
        Me.uxfltNombre = New Recursos.FiltroText()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdConvenioAgrupacion, Me.uxColumnCodigo, Me.uxColumnNombre, Me.uxColumnNombreLargo, Me.uxColumnFechaCreacion, Me.uxColumnNombreClienteEntidadOrganizadora, Me.uxColumnNombreClientePrescriptor})
        Me.uxColumnIdConvenioAgrupacion.DataPropertyName = "IdConvenioAgrupacion"
        Me.uxColumnIdConvenioAgrupacion.HeaderText = "IdConvenioAgrupacion"
        Me.uxColumnIdConvenioAgrupacion.Name = "uxColumnIdConvenioAgrupacion"
        Me.uxColumnIdConvenioAgrupacion.Visible = False
        Me.uxColumnCodigo.DataPropertyName = "Codigo"
        Me.uxColumnCodigo.HeaderText = "Código"
        Me.uxColumnCodigo.Name = "uxColumnCodigo"
        Me.uxColumnNombre.DataPropertyName = "Nombre"
        Me.uxColumnNombre.HeaderText = "Nombre"
        Me.uxColumnNombre.Name = "uxColumnNombre"
        Me.uxColumnNombreLargo.DataPropertyName = "NombreLargo"
        Me.uxColumnNombreLargo.HeaderText = "Nombre largo"
        Me.uxColumnNombreLargo.Name = "uxColumnNombreLargo"
        Me.uxColumnFechaCreacion.DataPropertyName = "FechaCreacion"
        Me.uxColumnFechaCreacion.HeaderText = "Fecha de creación"
        Me.uxColumnFechaCreacion.Name = "uxColumnFechaCreacion"
        Me.uxColumnNombreClienteEntidadOrganizadora.DataPropertyName = "NombreClienteEntidadOrganizadora"
        Me.uxColumnNombreClienteEntidadOrganizadora.HeaderText = "Entidad organizadora"
        Me.uxColumnNombreClienteEntidadOrganizadora.Name = "uxColumnNombreClienteEntidadOrganizadora"
        Me.uxColumnNombreClientePrescriptor.DataPropertyName = "NombreClientePrescriptor"
        Me.uxColumnNombreClientePrescriptor.HeaderText = "Prescriptor"
        Me.uxColumnNombreClientePrescriptor.Name = "uxColumnNombreClientePrescriptor"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Controls.Add(Me.uxfltCodigo)
        Me.Marco.Filtros.Controls.Add(Me.uxfltNombre)
        Me.Marco.Filtros.Height = 75
        '
        'uxfltCodigo
        '
        Me.uxfltCodigo.CheckBox.Text = "Código"
        Me.uxfltCodigo.Location = New System.Drawing.Point(7, 17)
        Me.uxfltCodigo.NombreParametro = "@Codigo"
        Me.uxfltCodigo.Name = "uxfltCodigo"
        Me.uxfltCodigo.Size = New System.Drawing.Size(420, 24)
        Me.uxfltCodigo.TabIndex = 0
        '
        'uxfltNombre
        '
        Me.uxfltNombre.CheckBox.Text = "Nombre"
        Me.uxfltNombre.Location = New System.Drawing.Point(7, 43)
        Me.uxfltNombre.NombreParametro = "@Nombre"
        Me.uxfltNombre.Name = "uxfltNombre"
        Me.uxfltNombre.Size = New System.Drawing.Size(420, 24)
        Me.uxfltNombre.TabIndex = 1
        '
        'AgrupacionesForm
        '
        Me.Name = "AgrupacionesForm"
        Me.NombreId = "@IdConvenioAgrupacion"
        Me.NombreIdRegistro = "IdConvenioAgrupacion"
        Me.NombreMostrarModoSeleccion = "NombreLargo"
        Me.NombreValorModoSeleccion = "IdConvenioAgrupacion"
        Me.ProcDelete = "up_fe_ConveniosAgrupacion_Delete"
        Me.ProcInsert = "up_fe_ConveniosAgrupacion_Insert"
        Me.ProcSelect = "up_fe_ConveniosAgrupacion_Select"
        Me.ProcUpdate = "up_fe_ConveniosAgrupacion_Update"
        Me.Tag = "Proyecto16"
        Me.Text = "Agrupaciones"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdConvenioAgrupacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreLargo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaCreacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreClienteEntidadOrganizadora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreClientePrescriptor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltCodigo As Recursos.FiltroText
    Friend WithEvents uxfltNombre As Recursos.FiltroText

End Class
