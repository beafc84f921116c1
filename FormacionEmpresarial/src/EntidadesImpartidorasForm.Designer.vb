<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EntidadesImpartidorasForm
    Inherits PlantillaBusquedaForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdEntidadImpartidora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNumeroDocumento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnRazonSocial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPoblacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPersonaContacto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltRazonSocial = New Recursos.FiltroText()
        Me.uxfltNumeroDocumento = New Recursos.FiltroText()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdEntidadImpartidora, Me.uxColumnNumeroDocumento, Me.uxColumnRazonSocial, Me.uxColumnPoblacion, Me.uxColumnPersonaContacto})
        Me.uxColumnIdEntidadImpartidora.DataPropertyName = "IdEntidadImpartidora"
        Me.uxColumnIdEntidadImpartidora.HeaderText = "IdEntidadImpartidora"
        Me.uxColumnIdEntidadImpartidora.Name = "uxColumnIdEntidadImpartidora"
        Me.uxColumnIdEntidadImpartidora.Visible = False
        Me.uxColumnNumeroDocumento.DataPropertyName = "NumeroDocumento"
        Me.uxColumnNumeroDocumento.HeaderText = "Documento"
        Me.uxColumnNumeroDocumento.Name = "uxColumnNumeroDocumento"
        Me.uxColumnRazonSocial.DataPropertyName = "RazonSocial"
        Me.uxColumnRazonSocial.HeaderText = "Razón social"
        Me.uxColumnRazonSocial.Name = "uxColumnRazonSocial"
        Me.uxColumnPoblacion.DataPropertyName = "Poblacion"
        Me.uxColumnPoblacion.HeaderText = "Población"
        Me.uxColumnPoblacion.Name = "uxColumnPoblacion"
        Me.uxColumnPersonaContacto.DataPropertyName = "PersonaContacto"
        Me.uxColumnPersonaContacto.HeaderText = "Persona de contacto"
        Me.uxColumnPersonaContacto.Name = "uxColumnPersonaContacto"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Controls.Add(Me.uxfltRazonSocial)
        Me.Marco.Filtros.Controls.Add(Me.uxfltNumeroDocumento)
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
        'uxfltNumeroDocumento
        '
        Me.uxfltNumeroDocumento.CheckBox.Text = "Documento"
        Me.uxfltNumeroDocumento.Location = New System.Drawing.Point(7, 43)
        Me.uxfltNumeroDocumento.NombreParametro = "@NumeroDocumento"
        Me.uxfltNumeroDocumento.Name = "uxfltNumeroDocumento"
        Me.uxfltNumeroDocumento.Size = New System.Drawing.Size(420, 24)
        Me.uxfltNumeroDocumento.TabIndex = 1
        '
        'EntidadesImpartidorasForm
        '
        Me.Name = "EntidadesImpartidorasForm"
        Me.NombreId = "@IdEntidadImpartidora"
        Me.NombreIdRegistro = "IdEntidadImpartidora"
        Me.NombreMostrarModoSeleccion = "RazonSocial"
        Me.NombreValorModoSeleccion = "IdEntidadImpartidora"
        Me.ProcDelete = "up_fe_EntidadesImpartidoras_Delete"
        Me.ProcInsert = "up_fe_EntidadesImpartidoras_Insert"
        Me.ProcSelect = "up_fe_EntidadesImpartidoras_Select"
        Me.ProcUpdate = "up_fe_EntidadesImpartidoras_Update"
        Me.Tag = "Empresa16"
        Me.Text = "Entidades impartidoras"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdEntidadImpartidora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumeroDocumento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnRazonSocial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPoblacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPersonaContacto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltRazonSocial As Recursos.FiltroText
    Friend WithEvents uxfltNumeroDocumento As Recursos.FiltroText

End Class
