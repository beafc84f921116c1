<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientesAgrupacionForm
    Inherits PlantillaBusquedaForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdEmpresaConvenio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNumDocumento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnRazonSocial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreConvenioAgrupacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPoblacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTelefonoFijo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEmail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltRazonSocial = New Recursos.FiltroText()
        Me.uxfltConvenioAgrupacion = New Recursos.FiltroCombo()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdEmpresaConvenio, Me.uxColumnNumDocumento, Me.uxColumnRazonSocial, Me.uxColumnNombreConvenioAgrupacion, Me.uxColumnPoblacion, Me.uxColumnTelefonoFijo, Me.uxColumnEmail})
        Me.uxColumnIdEmpresaConvenio.DataPropertyName = "IdEmpresaConvenio"
        Me.uxColumnIdEmpresaConvenio.HeaderText = "IdEmpresaConvenio"
        Me.uxColumnIdEmpresaConvenio.Name = "uxColumnIdEmpresaConvenio"
        Me.uxColumnIdEmpresaConvenio.Visible = False
        Me.uxColumnNumDocumento.DataPropertyName = "NumDocumento"
        Me.uxColumnNumDocumento.HeaderText = "Documento"
        Me.uxColumnNumDocumento.Name = "uxColumnNumDocumento"
        Me.uxColumnRazonSocial.DataPropertyName = "RazonSocial"
        Me.uxColumnRazonSocial.HeaderText = "Razón social"
        Me.uxColumnRazonSocial.Name = "uxColumnRazonSocial"
        Me.uxColumnNombreConvenioAgrupacion.DataPropertyName = "NombreConvenioAgrupacion"
        Me.uxColumnNombreConvenioAgrupacion.HeaderText = "Agrupación"
        Me.uxColumnNombreConvenioAgrupacion.Name = "uxColumnNombreConvenioAgrupacion"
        Me.uxColumnPoblacion.DataPropertyName = "Poblacion"
        Me.uxColumnPoblacion.HeaderText = "Población"
        Me.uxColumnPoblacion.Name = "uxColumnPoblacion"
        Me.uxColumnTelefonoFijo.DataPropertyName = "TelefonoFijo"
        Me.uxColumnTelefonoFijo.HeaderText = "Teléfono"
        Me.uxColumnTelefonoFijo.Name = "uxColumnTelefonoFijo"
        Me.uxColumnEmail.DataPropertyName = "Email"
        Me.uxColumnEmail.HeaderText = "E-mail"
        Me.uxColumnEmail.Name = "uxColumnEmail"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Controls.Add(Me.uxfltRazonSocial)
        Me.Marco.Filtros.Controls.Add(Me.uxfltConvenioAgrupacion)
        Me.Marco.Filtros.Height = 75
        '
        'uxfltRazonSocial
        '
        Me.uxfltRazonSocial.CheckBox.Text = "Razón social"
        Me.uxfltRazonSocial.Location = New System.Drawing.Point(7, 17)
        Me.uxfltRazonSocial.NombreParametro = "@RazonSocial"
        Me.uxfltRazonSocial.Name = "uxfltRazonSocial"
        Me.uxfltRazonSocial.Size = New System.Drawing.Size(420, 24)
        Me.uxfltRazonSocial.TabIndex = 0
        '
        'uxfltConvenioAgrupacion
        '
        Me.uxfltConvenioAgrupacion.CheckBox.Text = "Agrupación"
        Me.uxfltConvenioAgrupacion.Location = New System.Drawing.Point(7, 43)
        Me.uxfltConvenioAgrupacion.AutoCargarDatos = True
        Me.uxfltConvenioAgrupacion.MiembroMostrar = "Nombre"
        Me.uxfltConvenioAgrupacion.MiembroValor = "IdConvenioAgrupacion"
        Me.uxfltConvenioAgrupacion.NombreParametro = "@IdConvenioAgrupacion"
        Me.uxfltConvenioAgrupacion.ProcSelect = "up_fe_ConveniosAgrupacion_Select"
        Me.uxfltConvenioAgrupacion.Name = "uxfltConvenioAgrupacion"
        Me.uxfltConvenioAgrupacion.Size = New System.Drawing.Size(420, 24)
        Me.uxfltConvenioAgrupacion.TabIndex = 1
        '
        'ClientesAgrupacionForm
        '
        Me.Name = "ClientesAgrupacionForm"
        Me.NombreId = "@IdEmpresaConvenio"
        Me.NombreIdRegistro = "IdEmpresaConvenio"
        Me.NombreMostrarModoSeleccion = "RazonSocial"
        Me.NombreValorModoSeleccion = "IdEmpresaConvenio"
        Me.ProcDelete = ""
        Me.ProcInsert = "up_fe_EmpresasConvenio_Insert"
        Me.ProcSelect = "up_fe_EmpresasConvenio_Select"
        Me.ProcUpdate = "up_fe_EmpresasConvenio_Update"
        Me.Tag = "Grupos16"
        Me.Text = "Clientes adheridos a las agrupaciones"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdEmpresaConvenio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumDocumento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnRazonSocial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreConvenioAgrupacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPoblacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTelefonoFijo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEmail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltRazonSocial As Recursos.FiltroText
    Friend WithEvents uxfltConvenioAgrupacion As Recursos.FiltroCombo

End Class
