Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Windows.Forms

Namespace Recursos.Comun

    Partial Public Module ControlUX

        ''' <summary>
        ''' Visor de documentos. Un informe (.rpt) se abre con su fórmula de selección (Filtro) y la
        ''' conexión de GLOBAL_Conexion y se muestra o, con Imprimir, se imprime: sin diálogo, directo a
        ''' la impresora predeterminada; con ImprimirCuadroDialogo o ImprimirTelrivelModoNormalAntiguo,
        ''' desde el visor, eligiendo la impresora. Otro archivo se abre (o imprime) con su programa.
        ''' </summary>
        Public Class VisualizadorForm
            Inherits Form

            Private ReadOnly uxVisor As New CrystalReportViewer With {.Dock = DockStyle.Fill}
            Private oInforme As ReportDocument

            Public Property Ruta As String
            ''' <summary>Fórmula de selección de registros del informe.</summary>
            Public Property Filtro As String
            Public Property Imprimir As Boolean
            Public Property ImprimirCuadroDialogo As Boolean = True
            ''' <summary>Imprime como la impresión normal de antes: desde el visor.</summary>
            Public Property ImprimirTelrivelModoNormalAntiguo As Boolean

            Public Sub New()
                Controls.Add(uxVisor)
                ClientSize = New Size(800, 550)
            End Sub

            Private Sub VisualizadorForm_Load(sender As Object, e As EventArgs) Handles Me.Load
                Try
                    Text = Path.GetFileNameWithoutExtension(Ruta)
                    If Not Path.GetExtension(Ruta).Equals(".rpt", StringComparison.OrdinalIgnoreCase) Then
                        Process.Start(New ProcessStartInfo(Ruta) With {.Verb = If(Imprimir, "print", "open")})
                        Close()
                        Exit Sub
                    End If

                    oInforme = New ReportDocument
                    oInforme.Load(Ruta)
                    oInforme.SetDatabaseLogon(GLOBAL_Conexion.Usuario, GLOBAL_Conexion.Contrasena, GLOBAL_Conexion.Servidor, GLOBAL_Conexion.BaseDatos)
                    oInforme.RecordSelectionFormula = If(Filtro, String.Empty)
                    If Imprimir AndAlso Not ImprimirCuadroDialogo AndAlso Not ImprimirTelrivelModoNormalAntiguo Then
                        oInforme.PrintToPrinter(1, False, 0, 0)
                        Close()
                    Else
                        uxVisor.ReportSource = oInforme
                        If Imprimir Then uxVisor.PrintReport()
                    End If
                Catch ex As Exception
                    ControlErrores.Log(ex, Me)
                End Try
            End Sub

            Private Sub VisualizadorForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
                If oInforme IsNot Nothing Then oInforme.Dispose()
            End Sub

        End Class

    End Module

End Namespace
