<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientesForm
    Inherits PlantillaBusquedaForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCIF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnRazonSocial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreComercial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPoblacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombreProvincia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTelefono = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnEmail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltRazonSocial = New Recursos.FiltroText()
        Me.uxfltNombreComercial = New Recursos.FiltroText()
        Me.uxfltCIF = New Recursos.FiltroText()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdCliente, Me.uxColumnCIF, Me.uxColumnRazonSocial, Me.uxColumnNombreComercial, Me.uxColumnPoblacion, Me.uxColumnNombreProvincia, Me.uxColumnTelefono, Me.uxColumnEmail})
        Me.uxColumnIdCliente.DataPropertyName = "IdCliente"
        Me.uxColumnIdCliente.HeaderText = "IdCliente"
        Me.uxColumnIdCliente.Name = "uxColumnIdCliente"
        Me.uxColumnIdCliente.Visible = False
        Me.uxColumnCIF.DataPropertyName = "CIF"
        Me.uxColumnCIF.HeaderText = "CIF"
        Me.uxColumnCIF.Name = "uxColumnCIF"
        Me.uxColumnRazonSocial.DataPropertyName = "RazonSocial"
        Me.uxColumnRazonSocial.HeaderText = "Razón social"
        Me.uxColumnRazonSocial.Name = "uxColumnRazonSocial"
        Me.uxColumnNombreComercial.DataPropertyName = "NombreComercial"
        Me.uxColumnNombreComercial.HeaderText = "Nombre comercial"
        Me.uxColumnNombreComercial.Name = "uxColumnNombreComercial"
        Me.uxColumnPoblacion.DataPropertyName = "Poblacion"
        Me.uxColumnPoblacion.HeaderText = "Población"
        Me.uxColumnPoblacion.Name = "uxColumnPoblacion"
        Me.uxColumnNombreProvincia.DataPropertyName = "NombreProvincia"
        Me.uxColumnNombreProvincia.HeaderText = "Provincia"
        Me.uxColumnNombreProvincia.Name = "uxColumnNombreProvincia"
        Me.uxColumnTelefono.DataPropertyName = "Telefono"
        Me.uxColumnTelefono.HeaderText = "Teléfono"
        Me.uxColumnTelefono.Name = "uxColumnTelefono"
        Me.uxColumnEmail.DataPropertyName = "Email"
        Me.uxColumnEmail.HeaderText = "E-mail"
        Me.uxColumnEmail.Name = "uxColumnEmail"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Controls.Add(Me.uxfltRazonSocial)
        Me.Marco.Filtros.Controls.Add(Me.uxfltNombreComercial)
        Me.Marco.Filtros.Controls.Add(Me.uxfltCIF)
        Me.Marco.Filtros.Height = 101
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
        'uxfltNombreComercial
        '
        Me.uxfltNombreComercial.CheckBox.Text = "Nombre comercial"
        Me.uxfltNombreComercial.Location = New System.Drawing.Point(7, 43)
        Me.uxfltNombreComercial.NombreParametro = "@NombreComercial"
        Me.uxfltNombreComercial.Name = "uxfltNombreComercial"
        Me.uxfltNombreComercial.Size = New System.Drawing.Size(420, 24)
        Me.uxfltNombreComercial.TabIndex = 1
        '
        'uxfltCIF
        '
        Me.uxfltCIF.CheckBox.Text = "CIF"
        Me.uxfltCIF.Location = New System.Drawing.Point(7, 69)
        Me.uxfltCIF.NombreParametro = "@CIF"
        Me.uxfltCIF.Name = "uxfltCIF"
        Me.uxfltCIF.Size = New System.Drawing.Size(420, 24)
        Me.uxfltCIF.TabIndex = 2
        '
        'ClientesForm
        '
        Me.Name = "ClientesForm"
        Me.NombreId = "@IdCliente"
        Me.NombreIdRegistro = "IdCliente"
        Me.NombreMostrarModoSeleccion = "RazonSocial"
        Me.NombreValorModoSeleccion = "IdCliente"
        Me.ProcDelete = ""
        Me.ProcInsert = "up_fe_Clientes_Insert"
        Me.ProcSelect = "up_fe_Clientes_Select"
        Me.ProcUpdate = "up_fe_Clientes_Update"
        Me.Tag = "Empresa16"
        Me.Text = "Clientes"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCIF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnRazonSocial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreComercial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPoblacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreProvincia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTelefono As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEmail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltRazonSocial As Recursos.FiltroText
    Friend WithEvents uxfltNombreComercial As Recursos.FiltroText
    Friend WithEvents uxfltCIF As Recursos.FiltroText

End Class
