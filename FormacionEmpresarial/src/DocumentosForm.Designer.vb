<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentosForm
    Inherits PlantillaBusquedaForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdDocumento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnNombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnArchivo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnVersion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTipoExtension = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltNombre = New Recursos.FiltroText()
        Me.uxfltTipoDocumento = New Recursos.FiltroCombo()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdDocumento, Me.uxColumnNombre, Me.uxColumnArchivo, Me.uxColumnVersion, Me.uxColumnTipoExtension, Me.uxColumnFecha})
        Me.uxColumnIdDocumento.DataPropertyName = "IdDocumento"
        Me.uxColumnIdDocumento.HeaderText = "IdDocumento"
        Me.uxColumnIdDocumento.Name = "uxColumnIdDocumento"
        Me.uxColumnIdDocumento.Visible = False
        Me.uxColumnNombre.DataPropertyName = "Nombre"
        Me.uxColumnNombre.HeaderText = "Nombre"
        Me.uxColumnNombre.Name = "uxColumnNombre"
        Me.uxColumnArchivo.DataPropertyName = "Archivo"
        Me.uxColumnArchivo.HeaderText = "Archivo"
        Me.uxColumnArchivo.Name = "uxColumnArchivo"
        Me.uxColumnVersion.DataPropertyName = "Version"
        Me.uxColumnVersion.HeaderText = "Versión"
        Me.uxColumnVersion.Name = "uxColumnVersion"
        Me.uxColumnTipoExtension.DataPropertyName = "TipoExtension"
        Me.uxColumnTipoExtension.HeaderText = "Extensión"
        Me.uxColumnTipoExtension.Name = "uxColumnTipoExtension"
        Me.uxColumnFecha.DataPropertyName = "Fecha"
        Me.uxColumnFecha.HeaderText = "Fecha"
        Me.uxColumnFecha.Name = "uxColumnFecha"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Controls.Add(Me.uxfltNombre)
        Me.Marco.Filtros.Controls.Add(Me.uxfltTipoDocumento)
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
        'uxfltTipoDocumento
        '
        Me.uxfltTipoDocumento.CheckBox.Text = "Tipo"
        Me.uxfltTipoDocumento.Location = New System.Drawing.Point(7, 43)
        Me.uxfltTipoDocumento.AutoCargarDatos = True
        Me.uxfltTipoDocumento.MiembroMostrar = "Nombre"
        Me.uxfltTipoDocumento.MiembroValor = "IdTipo"
        Me.uxfltTipoDocumento.NombreParametro = "@IdTipoDocumento"
        Me.uxfltTipoDocumento.ParametrosSelect.Add(New System.Data.SqlClient.SqlParameter("@IdTipoDefinicion", "42"))
        Me.uxfltTipoDocumento.ProcSelect = "up_fe_Tipos_Select"
        Me.uxfltTipoDocumento.Name = "uxfltTipoDocumento"
        Me.uxfltTipoDocumento.Size = New System.Drawing.Size(420, 24)
        Me.uxfltTipoDocumento.TabIndex = 1
        '
        'DocumentosForm
        '
        Me.Name = "DocumentosForm"
        Me.NombreId = "@IdDocumento"
        Me.NombreIdRegistro = "IdDocumento"
        Me.ProcDelete = "up_fe_Documentos_Delete"
        Me.ProcInsert = "up_fe_Documentos_Insert"
        Me.ProcSelect = "up_fe_Documentos_Select"
        Me.ProcUpdate = "up_fe_Documentos_Update"
        Me.Tag = "CarpetaAzul16"
        Me.Text = "Documentos"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdDocumento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnArchivo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnVersion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoExtension As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltNombre As Recursos.FiltroText
    Friend WithEvents uxfltTipoDocumento As Recursos.FiltroCombo

End Class
