<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SectoresPlanesForcemForm
    Inherits CompartidoFormacionEmpresarial.PlantillaBusqueda20Form

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdSectorPlanForcem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnCodigoSector = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnDenominacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltCodigoSector = New Recursos.FiltroText()
        Me.uxfltDenominacion = New Recursos.FiltroText()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdSectorPlanForcem, Me.uxColumnCodigoSector, Me.uxColumnDenominacion})
        Me.uxColumnIdSectorPlanForcem.DataPropertyName = "IdSectorPlanForcem"
        Me.uxColumnIdSectorPlanForcem.HeaderText = "IdSectorPlanForcem"
        Me.uxColumnIdSectorPlanForcem.Name = "uxColumnIdSectorPlanForcem"
        Me.uxColumnIdSectorPlanForcem.Visible = False
        Me.uxColumnCodigoSector.DataPropertyName = "CodigoSector"
        Me.uxColumnCodigoSector.HeaderText = "Código"
        Me.uxColumnCodigoSector.Name = "uxColumnCodigoSector"
        Me.uxColumnDenominacion.DataPropertyName = "Denominacion"
        Me.uxColumnDenominacion.HeaderText = "Denominación"
        Me.uxColumnDenominacion.Name = "uxColumnDenominacion"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Controls.Add(Me.uxfltCodigoSector)
        Me.Marco.Filtros.Controls.Add(Me.uxfltDenominacion)
        Me.Marco.Filtros.Height = 75
        '
        'uxfltCodigoSector
        '
        Me.uxfltCodigoSector.CheckBox.Text = "Código"
        Me.uxfltCodigoSector.Location = New System.Drawing.Point(7, 17)
        Me.uxfltCodigoSector.NombreParametro = "@CodigoSector"
        Me.uxfltCodigoSector.Name = "uxfltCodigoSector"
        Me.uxfltCodigoSector.Size = New System.Drawing.Size(420, 24)
        Me.uxfltCodigoSector.TabIndex = 0
        '
        'uxfltDenominacion
        '
        Me.uxfltDenominacion.CheckBox.Text = "Denominación"
        Me.uxfltDenominacion.Location = New System.Drawing.Point(7, 43)
        Me.uxfltDenominacion.NombreParametro = "@Denominacion"
        Me.uxfltDenominacion.Name = "uxfltDenominacion"
        Me.uxfltDenominacion.Size = New System.Drawing.Size(420, 24)
        Me.uxfltDenominacion.TabIndex = 1
        '
        'SectoresPlanesForcemForm
        '
        Me.Name = "SectoresPlanesForcemForm"
        Me.NombreId = "@IdSectorPlanForcem"
        Me.NombreIdRegistro = "IdSectorPlanForcem"
        Me.NombreMostrarModoSeleccion = "Denominacion"
        Me.NombreValorModoSeleccion = "IdSectorPlanForcem"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_SectoresPlanesForcem_Select"
        Me.ProcUpdate = ""
        Me.Tag = "Proyecto16"
        Me.Text = "Sectores"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdSectorPlanForcem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoSector As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDenominacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltCodigoSector As Recursos.FiltroText
    Friend WithEvents uxfltDenominacion As Recursos.FiltroText

End Class
