' Declares the field-and-lifetime part of a search form that derives from GalvaraFormBusqueda and
' implements IFormularioBusquedaRefrescable. It declares the grid column controls and the private
' state shared by the other parts of the partial class. The constructor builds the controls
' through InitializeComponent, so everything that touches them must run after it. Dispose releases
' the components container first and then always hands off to the base form.
Imports System.Data.SqlClient
Imports Recursos.BaseDatos
Imports Recursos.Comun.BaseDatos
Imports Recursos.Comun.Utilidades
Imports Recursos.Comun.Threads

Imports CompartidoFormacionEmpresarial.Modulo
Imports CompartidoFormacionEmpresarial.Modulo.Utilidades

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AlumnosCursosForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda
    Implements IFormularioBusquedaRefrescable

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each column is declared WithEvents so that Handles clauses elsewhere in the class can attach
    ''' to it. The columns stay Nothing until InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents uxColumnIdVirtualiaAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEmailAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTelefonoMovilAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDireccionAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoPostalAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnProvinciaAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPoblacionAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDocentesCurso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDeseaPublicidadTexto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnEmpresaAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombrePreinscriptorLatam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnBonificadoAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTiempoTotalConexion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNumeroTotalConexiones As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPorcentajeNoScorm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPorcentajeScorm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDocumentacionPendiente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdTipoEstadoAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdTipoEstadoPlataforma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPendienteMatricular As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoEstadoAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoEstadoPlataforma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnConIncidencias As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnDireccionUrlCampus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPersonalTecnicoGestion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoAccesoEncuestas As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' This field is initialized where it is declared, so it already holds an empty table, not
    ''' Nothing, as soon as the form is constructed.
    ''' </summary>
    Private myDataTable As DataTable = New DataTable

    ''' <summary>
    ''' Until other code assigns them, these fields keep the language defaults: 0 for the integers,
    ''' Nothing for the DataTable and the string, and False for the boolean.
    ''' </summary>
    Private iIdCliente As Integer
    Private iIdCursoAlumno As Integer
    Private myDataTableDocumentacionAlumnos As DataTable
    Private bFormularioAcoplado As Boolean
    Private sCadenaIdsTipoProducto As String

    ''' <summary>
    ''' Any initialization added here must come after InitializeComponent, because the controls do
    ''' not exist before that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Dispose runs even if disposing the components
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose (disposing is True) and only
            ' if the designer created it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
