<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PartidasForm
    Inherits PlantillaBusquedaForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdPartida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDescripcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltDescripcion = New Recursos.FiltroText()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdPartida, Me.uxColumnDescripcion})
        Me.uxColumnIdPartida.DataPropertyName = "IdPartida"
        Me.uxColumnIdPartida.HeaderText = "IdPartida"
        Me.uxColumnIdPartida.Name = "uxColumnIdPartida"
        Me.uxColumnIdPartida.Visible = False
        Me.uxColumnDescripcion.DataPropertyName = "Descripcion"
        Me.uxColumnDescripcion.HeaderText = "Descripción"
        Me.uxColumnDescripcion.Name = "uxColumnDescripcion"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Controls.Add(Me.uxfltDescripcion)
        Me.Marco.Filtros.Height = 72
        '
        'uxfltDescripcion
        '
        Me.uxfltDescripcion.CheckBox.Text = "Descripción"
        Me.uxfltDescripcion.Location = New System.Drawing.Point(7, 17)
        Me.uxfltDescripcion.NombreParametro = "@Descripcion"
        Me.uxfltDescripcion.Name = "uxfltDescripcion"
        Me.uxfltDescripcion.Size = New System.Drawing.Size(420, 24)
        Me.uxfltDescripcion.TabIndex = 0
        '
        'PartidasForm
        '
        Me.Name = "PartidasForm"
        Me.NombreId = "@IdPartida"
        Me.NombreIdRegistro = "IdPartida"
        Me.NombreMostrarModoSeleccion = "Descripcion"
        Me.NombreValorModoSeleccion = "IdPartida"
        Me.ProcDelete = "up_fe_Partidas_Delete"
        Me.ProcInsert = "up_fe_Partidas_Insert"
        Me.ProcSelect = "up_fe_Partidas_Select"
        Me.ProcUpdate = "up_fe_Partidas_Update"
        Me.Tag = "Agenda16"
        Me.Text = "Partidas de presupuestos"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdPartida As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDescripcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltDescripcion As Recursos.FiltroText

End Class
