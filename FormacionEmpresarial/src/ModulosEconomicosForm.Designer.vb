<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModulosEconomicosForm
    Inherits PlantillaBusquedaForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdModuloEconomico = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnAno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPresencialBasico = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPresencialMedioSuperior = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDistancia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTeleformacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltAno = New Recursos.FiltroText()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdModuloEconomico, Me.uxColumnAno, Me.uxColumnPresencialBasico, Me.uxColumnPresencialMedioSuperior, Me.uxColumnDistancia, Me.uxColumnTeleformacion})
        Me.uxColumnIdModuloEconomico.DataPropertyName = "IdModuloEconomico"
        Me.uxColumnIdModuloEconomico.HeaderText = "IdModuloEconomico"
        Me.uxColumnIdModuloEconomico.Name = "uxColumnIdModuloEconomico"
        Me.uxColumnIdModuloEconomico.Visible = False
        Me.uxColumnAno.DataPropertyName = "Ano"
        Me.uxColumnAno.HeaderText = "Año"
        Me.uxColumnAno.Name = "uxColumnAno"
        Me.uxColumnPresencialBasico.DataPropertyName = "PresencialBasico"
        Me.uxColumnPresencialBasico.HeaderText = "Presencial básico"
        Me.uxColumnPresencialBasico.Name = "uxColumnPresencialBasico"
        Me.uxColumnPresencialMedioSuperior.DataPropertyName = "PresencialMedioSuperior"
        Me.uxColumnPresencialMedioSuperior.HeaderText = "Presencial medio/superior"
        Me.uxColumnPresencialMedioSuperior.Name = "uxColumnPresencialMedioSuperior"
        Me.uxColumnDistancia.DataPropertyName = "Distancia"
        Me.uxColumnDistancia.HeaderText = "Distancia"
        Me.uxColumnDistancia.Name = "uxColumnDistancia"
        Me.uxColumnTeleformacion.DataPropertyName = "Teleformacion"
        Me.uxColumnTeleformacion.HeaderText = "Teleformación"
        Me.uxColumnTeleformacion.Name = "uxColumnTeleformacion"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Controls.Add(Me.uxfltAno)
        Me.Marco.Filtros.Height = 72
        '
        'uxfltAno
        '
        Me.uxfltAno.CheckBox.Text = "Año"
        Me.uxfltAno.Location = New System.Drawing.Point(7, 17)
        Me.uxfltAno.NombreParametro = "@Ano"
        Me.uxfltAno.Name = "uxfltAno"
        Me.uxfltAno.Size = New System.Drawing.Size(420, 24)
        Me.uxfltAno.TabIndex = 0
        '
        'ModulosEconomicosForm
        '
        Me.Name = "ModulosEconomicosForm"
        Me.NombreId = "@IdModuloEconomico"
        Me.NombreIdRegistro = "IdModuloEconomico"
        Me.ProcDelete = "up_fe_ModulosEconomicos_Delete"
        Me.ProcInsert = "up_fe_ModulosEconomicos_Insert"
        Me.ProcSelect = "up_fe_ModulosEconomicos_Select"
        Me.ProcUpdate = "up_fe_ModulosEconomicos_Update"
        Me.Tag = "Billetes16"
        Me.Text = "Módulos económicos"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdModuloEconomico As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnAno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPresencialBasico As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPresencialMedioSuperior As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDistancia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTeleformacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltAno As Recursos.FiltroText

End Class
