' Stand-in (stubs/CrystalReports): visor de informes en lugar del de Crystal Reports. Muestra el título
' y los registros seleccionados de un ReportDocument del motor simulado, y los imprime.

Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    ''' <summary>
    ''' Visor de un informe (ReportSource, un ReportDocument).
    ''' </summary>
    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly uxlblTitulo As New Label With {.Dock = DockStyle.Top, .Height = 28, .TextAlign = ContentAlignment.MiddleLeft}
        Private ReadOnly uxgrd As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
            .RowHeadersVisible = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells}
        Private oInforme As ReportDocument

        Public Sub New()
            uxlblTitulo.Font = New Font(uxlblTitulo.Font, FontStyle.Bold)
            Controls.Add(uxgrd)
            Controls.Add(uxlblTitulo)
        End Sub

        Public Property ReportSource As Object
            Get
                Return oInforme
            End Get
            Set(value As Object)
                oInforme = CType(value, ReportDocument)
                uxlblTitulo.Text = oInforme.Titulo
                uxgrd.DataSource = oInforme.Resultado()
            End Set
        End Property

        ''' <summary>Imprime el informe que se ve, eligiendo la impresora.</summary>
        Public Sub PrintReport()
            oInforme.Imprime(True, 1, CType(uxgrd.DataSource, DataTable))
        End Sub

    End Class

End Namespace
