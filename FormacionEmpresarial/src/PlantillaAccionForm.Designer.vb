<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlantillaAccionForm
    Inherits CompartidoFormacionEmpresarial.PlantillaBusqueda20Form

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdPlantillaAccion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnIdModalidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDenominacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnHorasPresenciales = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnHorasDistancia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnHorasTeleformacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltDenominacion = New Recursos.FiltroText()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdPlantillaAccion, Me.uxColumnIdModalidad, Me.uxColumnDenominacion, Me.uxColumnHorasPresenciales, Me.uxColumnHorasDistancia, Me.uxColumnHorasTeleformacion})
        Me.uxColumnIdPlantillaAccion.DataPropertyName = "IdPlantillaAccion"
        Me.uxColumnIdPlantillaAccion.HeaderText = "IdPlantillaAccion"
        Me.uxColumnIdPlantillaAccion.Name = "uxColumnIdPlantillaAccion"
        Me.uxColumnIdPlantillaAccion.Visible = False
        Me.uxColumnIdModalidad.DataPropertyName = "IdModalidad"
        Me.uxColumnIdModalidad.HeaderText = "IdModalidad"
        Me.uxColumnIdModalidad.Name = "uxColumnIdModalidad"
        Me.uxColumnIdModalidad.Visible = False
        Me.uxColumnDenominacion.DataPropertyName = "Denominacion"
        Me.uxColumnDenominacion.HeaderText = "Denominación"
        Me.uxColumnDenominacion.Name = "uxColumnDenominacion"
        Me.uxColumnHorasPresenciales.DataPropertyName = "HorasPresenciales"
        Me.uxColumnHorasPresenciales.HeaderText = "Horas presenciales"
        Me.uxColumnHorasPresenciales.Name = "uxColumnHorasPresenciales"
        Me.uxColumnHorasDistancia.DataPropertyName = "HorasDistancia"
        Me.uxColumnHorasDistancia.HeaderText = "Horas a distancia"
        Me.uxColumnHorasDistancia.Name = "uxColumnHorasDistancia"
        Me.uxColumnHorasTeleformacion.DataPropertyName = "HorasTeleformacion"
        Me.uxColumnHorasTeleformacion.HeaderText = "Horas de teleformación"
        Me.uxColumnHorasTeleformacion.Name = "uxColumnHorasTeleformacion"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Controls.Add(Me.uxfltDenominacion)
        Me.Marco.Filtros.Height = 72
        '
        'uxfltDenominacion
        '
        Me.uxfltDenominacion.CheckBox.Text = "Denominación"
        Me.uxfltDenominacion.Location = New System.Drawing.Point(7, 17)
        Me.uxfltDenominacion.NombreParametro = "@Denominacion"
        Me.uxfltDenominacion.Name = "uxfltDenominacion"
        Me.uxfltDenominacion.Size = New System.Drawing.Size(420, 24)
        Me.uxfltDenominacion.TabIndex = 0
        '
        'PlantillaAccionForm
        '
        Me.Name = "PlantillaAccionForm"
        Me.NombreId = "@IdPlantillaAccion"
        Me.NombreIdRegistro = "IdPlantillaAccion"
        Me.NombreMostrarModoSeleccion = "Denominacion"
        Me.NombreValorModoSeleccion = "IdPlantillaAccion"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_PlantillaAccion_Select"
        Me.ProcUpdate = ""
        Me.Tag = "Proyecto16"
        Me.Text = "Plantillas de acciones formativas"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdPlantillaAccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdModalidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDenominacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHorasPresenciales As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHorasDistancia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHorasTeleformacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltDenominacion As Recursos.FiltroText

End Class
