<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentacionForm
    Inherits PlantillaBusquedaForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdDocumentacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnObservaciones = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltNombre = New Recursos.FiltroText()
        Me.uxfltTipoDocumentacion = New Recursos.FiltroCombo()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdDocumentacion, Me.uxColumnNombre, Me.uxColumnObservaciones})
        Me.uxColumnIdDocumentacion.DataPropertyName = "IdDocumentacion"
        Me.uxColumnIdDocumentacion.HeaderText = "IdDocumentacion"
        Me.uxColumnIdDocumentacion.Name = "uxColumnIdDocumentacion"
        Me.uxColumnIdDocumentacion.Visible = False
        Me.uxColumnNombre.DataPropertyName = "Nombre"
        Me.uxColumnNombre.HeaderText = "Nombre"
        Me.uxColumnNombre.Name = "uxColumnNombre"
        Me.uxColumnObservaciones.DataPropertyName = "Observaciones"
        Me.uxColumnObservaciones.HeaderText = "Observaciones"
        Me.uxColumnObservaciones.Name = "uxColumnObservaciones"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Controls.Add(Me.uxfltNombre)
        Me.Marco.Filtros.Controls.Add(Me.uxfltTipoDocumentacion)
        Me.Marco.Filtros.Height = 75
        '
        'uxfltNombre
        '
        Me.uxfltNombre.CheckBox.Text = "Nombre"
        Me.uxfltNombre.Location = New System.Drawing.Point(7, 17)
        Me.uxfltNombre.NombreParametro = "@Nombre"
        Me.uxfltNombre.Name = "uxfltNombre"
        Me.uxfltNombre.Size = New System.Drawing.Size(420, 24)
        Me.uxfltNombre.TabIndex = 0
        '
        'uxfltTipoDocumentacion
        '
        Me.uxfltTipoDocumentacion.CheckBox.Text = "Tipo"
        Me.uxfltTipoDocumentacion.Location = New System.Drawing.Point(7, 43)
        Me.uxfltTipoDocumentacion.AutoCargarDatos = True
        Me.uxfltTipoDocumentacion.MiembroMostrar = "Nombre"
        Me.uxfltTipoDocumentacion.MiembroValor = "IdTipo"
        Me.uxfltTipoDocumentacion.NombreParametro = "@IdTipoDocumentacion"
        Me.uxfltTipoDocumentacion.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", "41"))
        Me.uxfltTipoDocumentacion.ProcSelect = "up_fe_Tipos_Select"
        Me.uxfltTipoDocumentacion.Name = "uxfltTipoDocumentacion"
        Me.uxfltTipoDocumentacion.Size = New System.Drawing.Size(420, 24)
        Me.uxfltTipoDocumentacion.TabIndex = 1
        '
        'DocumentacionForm
        '
        Me.Name = "DocumentacionForm"
        Me.NombreId = "@IdDocumentacion"
        Me.NombreIdRegistro = "IdDocumentacion"
        Me.ProcDelete = "up_fe_Documentacion_Delete"
        Me.ProcInsert = "up_fe_Documentacion_Insert"
        Me.ProcSelect = "up_fe_Documentacion_Select"
        Me.ProcUpdate = "up_fe_Documentacion_Update"
        Me.Tag = "CarpetaAzul16"
        Me.Text = "Documentación"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdDocumentacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnObservaciones As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltNombre As Recursos.FiltroText
    Friend WithEvents uxfltTipoDocumentacion As Recursos.FiltroCombo

End Class
