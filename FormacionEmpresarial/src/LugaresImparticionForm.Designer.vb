<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LugaresImparticionForm
    Inherits PlantillaBusquedaForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdLugarImparticion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNumeroDocumento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnRazonSocial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPoblacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPersonaContacto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltRazonSocial = New Recursos.FiltroText()
        Me.uxfltEntidadImpartidora = New Recursos.FiltroCombo()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdLugarImparticion, Me.uxColumnNumeroDocumento, Me.uxColumnRazonSocial, Me.uxColumnPoblacion, Me.uxColumnPersonaContacto})
        Me.uxColumnIdLugarImparticion.DataPropertyName = "IdLugarImparticion"
        Me.uxColumnIdLugarImparticion.HeaderText = "IdLugarImparticion"
        Me.uxColumnIdLugarImparticion.Name = "uxColumnIdLugarImparticion"
        Me.uxColumnIdLugarImparticion.Visible = False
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
        Me.Marco.Filtros.Controls.Add(Me.uxfltEntidadImpartidora)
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
        'uxfltEntidadImpartidora
        '
        Me.uxfltEntidadImpartidora.CheckBox.Text = "Entidad impartidora"
        Me.uxfltEntidadImpartidora.Location = New System.Drawing.Point(7, 43)
        Me.uxfltEntidadImpartidora.AutoCargarDatos = True
        Me.uxfltEntidadImpartidora.MiembroMostrar = "RazonSocial"
        Me.uxfltEntidadImpartidora.MiembroValor = "IdEntidadImpartidora"
        Me.uxfltEntidadImpartidora.NombreParametro = "@IdEntidadImpartidora"
        Me.uxfltEntidadImpartidora.ProcSelect = "up_fe_EntidadesImpartidoras_Select"
        Me.uxfltEntidadImpartidora.Name = "uxfltEntidadImpartidora"
        Me.uxfltEntidadImpartidora.Size = New System.Drawing.Size(420, 24)
        Me.uxfltEntidadImpartidora.TabIndex = 1
        '
        'LugaresImparticionForm
        '
        Me.Name = "LugaresImparticionForm"
        Me.NombreId = "@IdLugarImparticion"
        Me.NombreIdRegistro = "IdLugarImparticion"
        Me.ProcDelete = "up_fe_LugaresImparticion_Delete"
        Me.ProcInsert = "up_fe_LugaresImparticion_Insert"
        Me.ProcSelect = "up_fe_LugaresImparticion_Select"
        Me.ProcUpdate = "up_fe_LugaresImparticion_Update"
        Me.Tag = "Lugar16"
        Me.Text = "Lugares de impartición"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdLugarImparticion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumeroDocumento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnRazonSocial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPoblacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPersonaContacto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltRazonSocial As Recursos.FiltroText
    Friend WithEvents uxfltEntidadImpartidora As Recursos.FiltroCombo

End Class
