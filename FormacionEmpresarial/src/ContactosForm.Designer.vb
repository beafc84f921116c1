<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContactosForm
    Inherits PlantillaBusquedaForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdContactoCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPersonaContactada = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoContacto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombrePersonal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnObservaciones = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltCliente = New Recursos.FiltroText()
        Me.uxfltPersonaContactada = New Recursos.FiltroText()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdContactoCliente, Me.uxColumnCliente, Me.uxColumnFecha, Me.uxColumnPersonaContactada, Me.uxColumnTipoContacto, Me.uxColumnNombrePersonal, Me.uxColumnObservaciones})
        Me.uxColumnIdContactoCliente.DataPropertyName = "IdContactoCliente"
        Me.uxColumnIdContactoCliente.HeaderText = "IdContactoCliente"
        Me.uxColumnIdContactoCliente.Name = "uxColumnIdContactoCliente"
        Me.uxColumnIdContactoCliente.Visible = False
        Me.uxColumnCliente.DataPropertyName = "Cliente"
        Me.uxColumnCliente.HeaderText = "Cliente"
        Me.uxColumnCliente.Name = "uxColumnCliente"
        Me.uxColumnFecha.DataPropertyName = "Fecha"
        Me.uxColumnFecha.HeaderText = "Fecha"
        Me.uxColumnFecha.Name = "uxColumnFecha"
        Me.uxColumnPersonaContactada.DataPropertyName = "PersonaContactada"
        Me.uxColumnPersonaContactada.HeaderText = "Persona contactada"
        Me.uxColumnPersonaContactada.Name = "uxColumnPersonaContactada"
        Me.uxColumnTipoContacto.DataPropertyName = "TipoContacto"
        Me.uxColumnTipoContacto.HeaderText = "Tipo"
        Me.uxColumnTipoContacto.Name = "uxColumnTipoContacto"
        Me.uxColumnNombrePersonal.DataPropertyName = "NombrePersonal"
        Me.uxColumnNombrePersonal.HeaderText = "Personal"
        Me.uxColumnNombrePersonal.Name = "uxColumnNombrePersonal"
        Me.uxColumnObservaciones.DataPropertyName = "Observaciones"
        Me.uxColumnObservaciones.HeaderText = "Observaciones"
        Me.uxColumnObservaciones.Name = "uxColumnObservaciones"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Controls.Add(Me.uxfltCliente)
        Me.Marco.Filtros.Controls.Add(Me.uxfltPersonaContactada)
        Me.Marco.Filtros.Height = 72
        '
        'uxfltCliente
        '
        Me.uxfltCliente.CheckBox.Text = "Cliente"
        Me.uxfltCliente.Location = New System.Drawing.Point(7, 17)
        Me.uxfltCliente.NombreParametro = "@Cliente"
        Me.uxfltCliente.Name = "uxfltCliente"
        Me.uxfltCliente.Size = New System.Drawing.Size(420, 24)
        Me.uxfltCliente.TabIndex = 0
        '
        'uxfltPersonaContactada
        '
        Me.uxfltPersonaContactada.CheckBox.Text = "Persona contactada"
        Me.uxfltPersonaContactada.Location = New System.Drawing.Point(7, 43)
        Me.uxfltPersonaContactada.NombreParametro = "@PersonaContactada"
        Me.uxfltPersonaContactada.Name = "uxfltPersonaContactada"
        Me.uxfltPersonaContactada.Size = New System.Drawing.Size(420, 24)
        Me.uxfltPersonaContactada.TabIndex = 1
        '
        'ContactosForm
        '
        Me.Name = "ContactosForm"
        Me.NombreId = "@IdContactoCliente"
        Me.NombreIdRegistro = "IdContactoCliente"
        Me.ProcDelete = "up_fe_ContactosCliente_Delete"
        Me.ProcInsert = "up_fe_ContactosCliente_Insert"
        Me.ProcSelect = "up_fe_ContactosCliente_Select"
        Me.ProcUpdate = "up_fe_ContactosCliente_Update"
        Me.Tag = "Contacto16"
        Me.Text = "Contactos"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdContactoCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPersonaContactada As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoContacto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombrePersonal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnObservaciones As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltCliente As Recursos.FiltroText
    Friend WithEvents uxfltPersonaContactada As Recursos.FiltroText

End Class
