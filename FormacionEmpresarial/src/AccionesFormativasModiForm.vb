Imports Recursos.Galvara.Presentacion.Datos
Imports Recursos.Galvara.Presentacion.Validaciones
Imports Recursos.Galvara.Presentacion.Controles
Imports Recursos.Galvara.Presentacion.Filtros
Imports Recursos.Galvara.Presentacion.IU

Imports Recursos.Errores
Imports Recursos.Galvara
Imports Recursos
Imports CompartidoFormacionEmpresarial
Imports System.Web


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AccionesFormativasModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents uxbtnBuscarEncuestas As System.Windows.Forms.Button
    Friend WithEvents uxfltEncuestasAsociadoA As Recursos.FiltroCombo
    Friend WithEvents uxfltEncuestasRealizadaPor As Recursos.FiltroCombo
    Friend WithEvents uxpnlEncuestas As Recursos.PanelAsignacion
    Friend WithEvents uxColumnEncRealizadoPorTextoAsignados As System.Windows.Forms.DataGridViewColumn

    ''' <summary>
    ''' The fields below are not initialised here. The DataTable fields start as Nothing and the
    ''' Boolean flags start as False until some code assigns them.
    ''' </summary>
    Private myDataTable As DataTable
    Private myDataTableSector As DataTable
    Private myDataTableParticipantes As DataTable
    Private bMostrarTabPlataforma As Boolean
    Private bCargado As Boolean
    Private bCodigoModificado As Boolean
    ''' <summary>
    ''' sCodigo starts as Nothing rather than an empty string. The Visual Basic = operator treats
    ''' Nothing and "" as equal, but calling a String instance method on it throws
    ''' NullReferenceException until a value is assigned.
    ''' </summary>
    Private sCodigo As String
    Private myDataTableContenidosElearning As DataTable
    ''' <summary>
    ''' This field is Nothing until a grid is assigned, and Handles clauses on it receive no events
    ''' before then. Replacing the grid moves those handlers to the new instance and detaches them
    ''' from the old one.
    ''' </summary>
    Friend WithEvents myDataGridViewPlataforma As DataGridView
    Private bLatam As Boolean
    Private bArchivoModificado As Boolean

    Public Sub New()
        InitializeComponent()
        ' Before the platform control loads its courses, so their rows reach the handlers.
        myDataGridViewPlataforma = uxCursosPlataformaSelf.Grid
    End Sub

    ''' <summary>
    ''' Set by AccionesFormativasForm before Load: ValidarDatos then checks the code for the Latam prefix LA.
    ''' </summary>
    Public WriteOnly Property Latam() As Boolean
        Set(ByVal value As Boolean)
            bLatam = value
        End Set
    End Property

End Class
