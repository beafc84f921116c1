' Declares the designer half of a search form that inherits GalvaraFormBusqueda and implements
' IFormularioRefrescable. It holds the grid columns and toolbar buttons, plus the state for one
' course and its students, teachers and companies. The constructor builds the controls, and
' Dispose frees the components container before passing control to the base form. Each group pairs
' a data table with a ThreadConsulta declared WithEvents, so handlers elsewhere in the class can
' react to those threads.
Option Explicit On
Option Strict On
Imports CrystalDecisions.CrystalReports.Engine

Imports Recursos.Informes.Instancias
Imports Recursos.Constantes

Imports Recursos.Comun.General.CadenasCaracteres
Imports Recursos.Comun.Archivos.IO
Imports Recursos.Comun.Archivos.Crystal
Imports Recursos.Comun.Archivos.Directorios

Imports Recursos.Comun.Threads
Imports Recursos.Comun.Scripts
Imports Recursos.Comun.Archivos.Informes
Imports Recursos.Comun.ControlUX

Imports Recursos.Comun.ControlUX.MessageBoxIcon
Imports Recursos.Comun.ControlUX.DataGridViewsUX
Imports Recursos.Comun.ControlUX.DataGridViewUX
Imports Recursos.Comun.Herramientas
Imports Recursos.Comun.ControlUX.Enumerados

Imports CompartidoFormacionEmpresarial.Modulo
Imports Interfaces.Instancias.Modulo
Imports System.Windows.Forms.VisualStyles

Imports Interfaces.Constantes
Imports Interfaces.Instancias

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CursosAlumnosDocentesForm
    Inherits GalvaraFormBusqueda
    Implements IFormularioRefrescable

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Both buttons are declared WithEvents, so any handler with a Handles clause binds to whatever
    ''' instance is assigned here.
    ''' </summary>
    Friend WithEvents uxToolStripButtonVerArchivosMiniaturasCurso As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonNuevoArchivoCurso As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Columns for the student grid, kept as fields so code can read cell values by column instead
    ''' of by index.
    ''' </summary>
    Friend WithEvents uxColumnIdAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdCursoAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreCompletoAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDocumentoAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnoNussAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTelefonoAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTelefonoMovilAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDireccionAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoPostalAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnProvinciaAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPoblacionAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEmpresaAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnHorasAportacionPrivada As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoEstadoAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoEstadoPlataforma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnBonificadoAlumnoTexto As System.Windows.Forms.DataGridViewTextBoxColumn

    'Variables para el curso

#Region "Atributos"
    ''' <summary>
    ''' The course, student, teacher and company tables are created here, so they are never Nothing,
    ''' while each documentation table stays Nothing until it is assigned.
    ''' </summary>
    Private myDataTableCurso As New DataTable
    Private myDataTableDocumentacionCurso As DataTable
    'Variables para Cursos Alumnos
    Private myDataTableAlumnos As New DataTable
    Private myDataTableDocumentacionAlumnos As DataTable
    'Variables para Cursos Docentes
    Private myDataTableDocentes As New DataTable
    Private myDataTableDocumentacionDocentes As DataTable
    'Variables para Cursos Empresas
    Private myDataTableEmpresas As New DataTable
    Private myDataTableDocumentacionEmpresas As DataTable
    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new ThreadConsulta detaches handlers from
    ''' the previous instance and attaches them to the new one.
    ''' </summary>
    Private WithEvents myThreadConsultaAlumnos As ThreadConsulta
    Private WithEvents myThreadConsultaDocentes As ThreadConsulta
    Private WithEvents myThreadConsultaEmpresas As ThreadConsulta
    ''' <summary>
    ''' The edit forms are also held WithEvents, so their events reach this form while the field
    ''' points at them.
    ''' </summary>
    Private WithEvents myCursosAlumnosModiForm As CursosAlumnosModiForm
    Private WithEvents myCursosDocentesModiForm As CursosDocentesModiForm
    ''' <summary>
    ''' Both identifiers stay 0 until they are set.
    ''' </summary>
    Private iIdCurso As Int32
    Private iIdCursoAlumno As Int32
    ''' <summary>
    ''' Starts in Normal mode. Both flags below start as False.
    ''' </summary>
    Private iModo As ModoFormulario = ModoFormulario.Normal
    Private bCambiosRealizados As Boolean
    Private bCargado As Boolean
#End Region

#Region "Propiedades"
#End Region

#Region "ConsultaDatos"
#End Region

    ''' <summary>
    ''' InitializeComponent must run first, or every control field above stays Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Dispose runs even if disposing the container throws.
        Try
            ' The container is touched only on an explicit dispose and only when it was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
