' A Windows Forms form, derived from GalvaraFormModi20, that declares grid columns, menu grids, a
' calls panel and a label-text control as designer fields, along with private state: integer
' identifiers, a loaded flag, references to related forms held through Modulo interfaces, a query
' thread and one DataTable per data set. The constructor runs InitializeComponent to set up the
' controls. Dispose releases the designer's component container before handing off to the base
' form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DatosAlumnosModiForm : Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These columns are declared WithEvents, so any Handles clause on them binds to whatever
    ''' control the field holds. Assigning a new column to a field moves those handlers to the new
    ''' column.
    ''' </summary>
    Friend WithEvents uxColumnIdleccionQuavovia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdQuavoviaAluFG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTelefonoAlumnoCursoFG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnMovilAlumnoCursoFG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTelefonoCentroTrabajoFG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxtxtNumeroConexiones As Recursos.LabelText
    Friend WithEvents uxColumnIdCursoAlumnoFEMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCursoFEMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdAlumnoFEMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnAnoFEMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ucColumnCodigoAccionFEMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ucColumnDenominacionFEMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoCursoFEMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaInicioFEMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaFinFEMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ucColumnHorasTotalesFEMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTelefonoAlumnoFEMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTelefonoMovilAlumnoFEMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTelefonoCentroTrabajoFEMP As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The MenuGrid fields follow the same WithEvents rule as the columns. Their handlers follow
    ''' whichever instance the field currently holds.
    ''' </summary>
    Friend WithEvents uxMenuGridCursosFEMP As Recursos.MenuGrid
    Friend WithEvents uxMenuGridLlamadas As Recursos.MenuGrid
    Friend WithEvents uxMenuGridCursosFG As Recursos.MenuGrid
    Friend WithEvents MenuGriduConexiones As Recursos.MenuGrid
    Friend WithEvents uxMenuGridExamenes As Recursos.MenuGrid
    Friend WithEvents uxMenuGridForos As Recursos.MenuGrid
    Friend WithEvents uxMenuGridLecciones As Recursos.MenuGrid
    Friend WithEvents uxMenuGridEncuestas As Recursos.MenuGrid
    Friend WithEvents uxColumnIdLlamadaElearning As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdLlamada As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumero As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdTipoLlamada As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoLlamada As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdEstadoLlamada As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEstadoLlamada As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaRellamada As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnObservaciones As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxPanelLlamadas As Recursos.PanelLlamadas

    ''' <summary>
    ''' These identifiers start at 0 and bCargado starts at False until code assigns them. A value
    ''' of 0 cannot tell "not set" apart from a real id of 0.
    ''' </summary>
    Private iIdCursoAlumno As Integer
    Private iIdCurso As Integer
    Private iIdAlumnoPlataforma As Integer
    Private iIdLlamada As Integer
    Private bCargado As Boolean
    ''' <summary>
    ''' These references are typed by Modulo interfaces, so any implementing form can be stored in
    ''' them. Each one is Nothing until assigned.
    ''' </summary>
    Private myDocumentacionCursoForm As Modulo.IFormularioRefrescable
    Private myDocumentacionAlumnoForm As Modulo.IFormularioBusquedaRefrescable
    Private myLlamadasModiForm As Modulo.IFormularioModi

    ''' <summary>
    ''' Because the field is WithEvents, events raised by the ThreadConsulta instance reach Handles
    ''' methods only while that instance is the one stored here.
    ''' </summary>
    Friend WithEvents myThreadCursosFEMP As Recursos.Comun.Threads.ThreadConsulta

    ''' <summary>
    ''' The DataTables start as Nothing. They are not added to the components container, so Dispose
    ''' below does not release them.
    ''' </summary>
    Private myDataTableCursosFEMP As DataTable
    Private myDataTableCursosFG As DataTable
    Private myDataTableConexiones As DataTable
    Private myDataTableExamenes As DataTable
    Private myDataTableResultadoExamenes As DataTable
    Private myDataTableLlamadas As DataTable
    Private myDataTableEncuestas As DataTable
    Private myDataTableForos As DataTable
    Private myDataTableLecciones As DataTable

    ''' <summary>
    ''' InitializeComponent runs first so the designer-declared controls exist before construction
    ''' returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base Dispose still runs if disposing the components
        ' throws.
        Try
            ' When disposing is False (the finalizer path), managed components are left alone. The
            ' null check covers forms whose designer never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call releases the form itself, including its window handle and child
            ' controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
