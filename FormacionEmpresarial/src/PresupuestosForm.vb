' Declares the designer half of a search form that builds on GalvaraFormBusqueda. The constructor
' builds the controls. Dispose releases the designer's component container and then the base form.
' The form also keeps a set of grid text columns, a DataTable and an integer field for its own
' code to fill.
Imports Recursos.VentasReportes
Imports Recursos.Comun
Imports Recursos.VentanasForm.Mensaje
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PresupuestosForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda

    ''' <summary>
    ''' Builds the designer controls first, so the form is never used before its controls exist.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar reemplazos de formulario para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container stays Nothing if nothing was ever added to it, and this check avoids
            ' dereferencing it then.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, base disposal still runs if releasing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets these columns be wired to handlers with Handles clauses.
    ''' </summary>
    Friend WithEvents uxColumnIdComunidad As DataGridViewTextBoxColumn
    Friend WithEvents uxColumnComunidad As DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCurso As DataGridViewTextBoxColumn
    Friend WithEvents uxColumnLigadoCurso As DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoCurso As DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFacturado As DataGridViewTextBoxColumn
    Friend WithEvents uxColumnRecibidoFichaFGC As DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEnvioClaves As DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdPersonalTecnicoGestion As DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPersonalTecnicoGestion As DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFacturable As DataGridViewTextBoxColumn

    ' Implementación de la consulta
    Private myDataTable As New DataTable

    ''' <summary>
    ''' Defaults to 0 until assigned.
    ''' </summary>
    Private iIdCliente As Integer
End Class
