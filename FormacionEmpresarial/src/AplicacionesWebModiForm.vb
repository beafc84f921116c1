' Declares the controls and per-instance state of an editing form derived from
' Recursos.Comun.ControlUX.GalvaraFormModi20. The form covers a web application's general data,
' logo, contact details and bonus-management increments, plus a grid of training actions with
' their own prices and flags and a second grid of start dates. The constructor builds the controls
' through InitializeComponent before anything else can use these fields. Dispose releases the
' designer's component container and then passes control to the base form. The five private fields
' at the end start as Nothing, False or 0 and keep no value until other code assigns them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AplicacionesWebModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

    ''' <summary>
    ''' The WithEvents fields are declared without New, so they stay Nothing until
    ''' InitializeComponent assigns them. Any code that reads a control before this call would hit a
    ''' null reference.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even when disposing the container throws,
        ' so the form's own resources are still released.
        Try
            ' When disposing is False the call comes from the finalizer, and managed objects may
            ' already be finalized, so the container is only touched on an explicit Dispose. It
            ' can also be Nothing when the form has no non-visual components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets Handles clauses attach to them, and assigning a new
    ''' object to one of these fields moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxgbxDatosAcciones As System.Windows.Forms.GroupBox
    Friend WithEvents uxbtnEliminarAccion As System.Windows.Forms.Button
    Friend WithEvents uxbtnModificarAccion As System.Windows.Forms.Button
    Friend WithEvents uxbtnAñadirAccion As System.Windows.Forms.Button
    Friend WithEvents uxnudPrecioOferta As Recursos.LabelNumeric
    Friend WithEvents uxnudPrecio As Recursos.LabelNumeric
    Friend WithEvents uxcmbOferta As Recursos.LabelCombo
    Friend WithEvents uxcmbRecomendada As Recursos.LabelCombo
    Friend WithEvents uxcmbActiva As Recursos.LabelCombo
    ''' <summary>
    ''' This grid's columns are the uxColumn fields without the FI prefix. Most of its flags appear
    ''' twice, once as a value column and once as a matching Texto column.
    ''' </summary>
    Friend WithEvents uxgrdAccionesFormativas As System.Windows.Forms.DataGridView
    Friend WithEvents uxgbxDatosAplicacionWeb As System.Windows.Forms.GroupBox
    Friend WithEvents uxtxtUrl As Recursos.LabelText
    Friend WithEvents uxtxtNombre As Recursos.LabelText
    Friend WithEvents uxfndAccionFormativa As Recursos.LabelBuscar
    Friend WithEvents uxtxtUrlPlataforma As Recursos.LabelText
    Friend WithEvents uxtxtUrlPlataformaPorAccion As Recursos.LabelText
    Friend WithEvents uxfndIdAgrupacion As Recursos.LabelBuscar
    Friend WithEvents uxfndIdEntidadColaboradora As Recursos.LabelBuscar
    Friend WithEvents uxgbxLogo As System.Windows.Forms.GroupBox
    Friend WithEvents uxPictureBoxLogo As Recursos.PictureBoxI
    Friend WithEvents uxbtnQuitarLogo As System.Windows.Forms.Button
    Friend WithEvents uxbtnBuscarLogo As System.Windows.Forms.Button
    Friend WithEvents uxtxtTelefonoContacto As Recursos.LabelText
    Friend WithEvents uxtxtEmailContacto As Recursos.LabelText
    Friend WithEvents uxfndIdEntidadImpartidora As Recursos.LabelBuscar
    Friend WithEvents uxgbxGestionBonificacion As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents uxcmbIdTipoIncrementoGestionBonificacion As Recursos.LabelCombo
    Friend WithEvents uxnudImporteIncrementoGestionBonificacion As Recursos.LabelNumeric
    Friend WithEvents uxgbxGestionBonificacionAcciones As System.Windows.Forms.GroupBox
    Friend WithEvents uxcmbIdTipoIncrementoGestionBonificacionAccion As Recursos.LabelCombo
    Friend WithEvents uxcmbGestionBonificacionEspecifica As Recursos.LabelCombo
    Friend WithEvents uxnudImporteIncrementoGestionBonificacionAccion As Recursos.LabelNumeric
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The columns whose names start with uxColumnFI belong with this grid.
    ''' </summary>
    Friend WithEvents uxgrdFechasInicio As System.Windows.Forms.DataGridView
    Friend WithEvents uxgbxFechasInicio As System.Windows.Forms.GroupBox
    Friend WithEvents uxbtnEliminarFechaInicio As System.Windows.Forms.Button
    Friend WithEvents uxbtnAñadirFechaInicio As System.Windows.Forms.Button
    Friend WithEvents uxpckFechaInicio As Recursos.LabelDate
    ''' <summary>
    ''' Like the other columns, these are text columns, so each cell is displayed as text whatever
    ''' type the bound value has.
    ''' </summary>
    Friend WithEvents uxColumnFIIdAplicacionWebAccionFormativaFechaInicio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFIIdAplicacionWebAccionFormativa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFIIdAccionFormativa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnFIFechaInicio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdAplicacionWebAccionFormativa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdAccionFormativa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreLargoAccionFormativa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnAccionConPlanFormativo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnConvocatoria As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoPlanFormativo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnCodigoAccionFormativa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnNombreAccionFormativa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnModalidadAccionFormativa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnActivo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnActivoTexto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnRecomendado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnRecomendadoTexto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnOferta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnOfertaTexto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPrecio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnPrecioOferta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnGestionBonificacionEspecifica As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnGestionBonificacionEspecificaTexto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnImporteIncrementoGestionBonificacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnIdTipoIncrementoGestionBonificacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnTipoIncrementoGestionBonificacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxColumnUrlPlataforma As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This is the only image column among the grid columns, so its cells show a picture instead of
    ''' text.
    ''' </summary>
    Friend WithEvents uxColumnFechasInicio As System.Windows.Forms.DataGridViewImageColumn

    ''' <summary>
    ''' None of these fields is initialised here: the DataTable and DataRow fields are Nothing until
    ''' assigned.
    ''' </summary>
    Private myDataTableAplicacionesAcciones As DataTable
    Private myDataRowAccionSeleccionada As DataRow
    ''' <summary>
    ''' This Boolean defaults to False.
    ''' </summary>
    Private bSeleccionandoRegistroAnterior As Boolean
    ''' <summary>
    ''' This Integer defaults to 0 until assigned, so a 0 cannot by itself be told apart from "not
    ''' yet set".
    ''' </summary>
    Private iIdAccionSeleccionada As Integer
    Private myDataTableAplicacionesAccionesFechasInicio As DataTable
End Class
