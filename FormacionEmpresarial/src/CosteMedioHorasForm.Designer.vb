<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CosteMedioHorasForm
    Inherits PlantillaBusquedaForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdCosteHoraMedio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCosteHoraMedio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdCosteHoraMedio, Me.uxColumnCosteHoraMedio})
        Me.uxColumnIdCosteHoraMedio.DataPropertyName = "IdCosteHoraMedio"
        Me.uxColumnIdCosteHoraMedio.HeaderText = "IdCosteHoraMedio"
        Me.uxColumnIdCosteHoraMedio.Name = "uxColumnIdCosteHoraMedio"
        Me.uxColumnIdCosteHoraMedio.Visible = False
        Me.uxColumnCosteHoraMedio.DataPropertyName = "CosteHoraMedio"
        Me.uxColumnCosteHoraMedio.HeaderText = "Coste medio de la hora"
        Me.uxColumnCosteHoraMedio.Name = "uxColumnCosteHoraMedio"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Height = 72
        '
        'CosteMedioHorasForm
        '
        Me.Name = "CosteMedioHorasForm"
        Me.NombreId = "@IdCosteHoraMedio"
        Me.NombreIdRegistro = "IdCosteHoraMedio"
        Me.ProcDelete = "up_fe_CostesHorasMedios_Delete"
        Me.ProcInsert = "up_fe_CostesHorasMedios_Insert"
        Me.ProcSelect = "up_fe_CostesHorasMedios_Select"
        Me.ProcUpdate = "up_fe_CostesHorasMedios_Update"
        Me.Tag = "Billetes16"
        Me.Text = "Coste medio de la hora"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdCosteHoraMedio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCosteHoraMedio As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
