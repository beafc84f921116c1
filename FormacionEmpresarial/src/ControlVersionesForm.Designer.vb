<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlVersionesForm
    Inherits PlantillaBusquedaForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxColumnIdRegistroCambios = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnVersionPrincipal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnVersionSecundaria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaInicioDesarrollo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnPublicado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnFechaPublicacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxColumnTexto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uxfltModulo = New Recursos.FiltroCombo()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Grid
        '
        Me.Marco.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.uxColumnIdRegistroCambios, Me.uxColumnVersionPrincipal, Me.uxColumnVersionSecundaria, Me.uxColumnFechaInicioDesarrollo, Me.uxColumnPublicado, Me.uxColumnFechaPublicacion, Me.uxColumnTexto})
        Me.uxColumnIdRegistroCambios.DataPropertyName = "IdRegistroCambios"
        Me.uxColumnIdRegistroCambios.HeaderText = "IdRegistroCambios"
        Me.uxColumnIdRegistroCambios.Name = "uxColumnIdRegistroCambios"
        Me.uxColumnIdRegistroCambios.Visible = False
        Me.uxColumnVersionPrincipal.DataPropertyName = "VersionPrincipal"
        Me.uxColumnVersionPrincipal.HeaderText = "Versión principal"
        Me.uxColumnVersionPrincipal.Name = "uxColumnVersionPrincipal"
        Me.uxColumnVersionSecundaria.DataPropertyName = "VersionSecundaria"
        Me.uxColumnVersionSecundaria.HeaderText = "Versión secundaria"
        Me.uxColumnVersionSecundaria.Name = "uxColumnVersionSecundaria"
        Me.uxColumnFechaInicioDesarrollo.DataPropertyName = "FechaInicioDesarrollo"
        Me.uxColumnFechaInicioDesarrollo.HeaderText = "Inicio del desarrollo"
        Me.uxColumnFechaInicioDesarrollo.Name = "uxColumnFechaInicioDesarrollo"
        Me.uxColumnPublicado.DataPropertyName = "Publicado"
        Me.uxColumnPublicado.HeaderText = "Publicado"
        Me.uxColumnPublicado.Name = "uxColumnPublicado"
        Me.uxColumnFechaPublicacion.DataPropertyName = "FechaPublicacion"
        Me.uxColumnFechaPublicacion.HeaderText = "Fecha de publicación"
        Me.uxColumnFechaPublicacion.Name = "uxColumnFechaPublicacion"
        Me.uxColumnTexto.DataPropertyName = "Texto"
        Me.uxColumnTexto.HeaderText = "Texto"
        Me.uxColumnTexto.Name = "uxColumnTexto"
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Controls.Add(Me.uxfltModulo)
        Me.Marco.Filtros.Height = 72
        '
        'uxfltModulo
        '
        Me.uxfltModulo.CheckBox.Text = "Módulo"
        Me.uxfltModulo.Location = New System.Drawing.Point(7, 17)
        Me.uxfltModulo.AutoCargarDatos = True
        Me.uxfltModulo.MiembroMostrar = "Nombre"
        Me.uxfltModulo.MiembroValor = "IdModulo"
        Me.uxfltModulo.NombreParametro = "@IdModulo"
        Me.uxfltModulo.ProcSelect = "up_ac_Modulo_Select"
        Me.uxfltModulo.Name = "uxfltModulo"
        Me.uxfltModulo.Size = New System.Drawing.Size(420, 24)
        Me.uxfltModulo.TabIndex = 0
        '
        'ControlVersionesForm
        '
        Me.Name = "ControlVersionesForm"
        Me.NombreId = "@IdRegistroCambios"
        Me.NombreIdRegistro = "IdRegistroCambios"
        Me.ProcDelete = ""
        Me.ProcInsert = "up_ac_RegistroCambios_Insert"
        Me.ProcSelect = "up_ac_RegistroCambios_Select"
        Me.ProcUpdate = "up_ac_RegistroCambios_Update"
        Me.Tag = "Proyecto16"
        Me.Text = "Control de versiones"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxColumnIdRegistroCambios As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnVersionPrincipal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnVersionSecundaria As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaInicioDesarrollo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPublicado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaPublicacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTexto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxfltModulo As Recursos.FiltroCombo

End Class
