<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FacturacionForm
    Inherits CompartidoFormacionEmpresarial.PlantillaBusqueda20Form

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Marco.Filtros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Marco.Filtros
        '
        Me.Marco.Filtros.Height = 72
        '
        'FacturacionForm
        '
        Me.Name = "FacturacionForm"
        Me.NombreId = "@IdFacturacion"
        Me.NombreIdRegistro = "IdFacturacion"
        Me.ProcDelete = ""
        Me.ProcInsert = ""
        Me.ProcSelect = "up_fe_Facturacion_Select"
        Me.ProcUpdate = ""
        Me.Tag = "Billetes16"
        Me.Text = "Facturación"
        Me.Marco.Filtros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
