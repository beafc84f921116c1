' Designer half of a search form built on GalvaraFormBusqueda. It declares a set of grid text
' columns and a toolbar with two Excel buttons, plus a data table and fields for the form mode and
' two ids. The constructor runs InitializeComponent, and Dispose frees the designer's container
' before the base form cleans up.
Option Strict On
Imports Recursos
Imports Recursos.Comun.Threads

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CursosForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

#Region " Código generado por el Diseñador de Windows Forms "

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these column and toolbar fields.
    ''' </summary>
    Friend WithEvents uxColumnBonificado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaBonificacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEntidadImpartidora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDocumentacionPendiente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnUbicacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnAlumnosCurso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumeroMaterialesEnviados As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnMaterialesEntregados As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaUltimoEnvioMaterial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumeroDocumentosEnviados As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDocumentosEntregados As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaUltimoEnvioDocumento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumeroDiplomasEnviados As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDiplomasEntregados As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFechaUltimoEnvioDiploma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnConIncidencias As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDireccionURLCampusValidadaTexto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPersonalTecnicoGestion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxToolStripImportaciones As System.Windows.Forms.ToolStrip
    Friend WithEvents uxToolStripButtonImportarArchivosExcelAlumnos As System.Windows.Forms.ToolStripButton
    Friend WithEvents uxToolStripButtonVerArchivosExcelAlumnos As System.Windows.Forms.ToolStripButton
#End Region

    ''' <summary>
    ''' Created together with the form, so it starts empty rather than Nothing.
    ''' </summary>
    Private myDataTable As New DataTable
    ''' <summary>
    ''' Starts in Normal mode until another mode is set.
    ''' </summary>
    Private iModo As ModoFormulario = ModoFormulario.Normal
    ''' <summary>
    ''' Both ids stay 0 until something assigns them.
    ''' </summary>
    Private iIdCurso As Integer
    Private iIdCliente As Integer

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents controls exist before anything uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The debugger steps over this method instead of stopping inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, so managed components are
            ' left alone, and components is Nothing when no designer component was added.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base Dispose run even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
