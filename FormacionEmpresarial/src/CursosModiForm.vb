' Declares this course-editing form's controls and private state, as one part of a
' designer-generated partial class that inherits GalvaraFormModi. Controls are held in WithEvents
' fields so that Handles clauses elsewhere in the class can attach to their events. Two buttons
' and an error provider use Shadows to replace base-class members of the same name. The private
' fields hold tables, identifiers and flags. Option Strict On applies to this file, so every
' narrowing conversion must be written out as an explicit cast.
Option Explicit On 
Option Strict On

Imports Recursos
Imports Recursos.Ficheros
Imports CompartidoFormacionEmpresarial


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CursosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

#Region " IDs "

    ''' <summary>
    ''' Shadows hides the base member of the same name, so code that reaches the form through the
    ''' base type still gets the base button, not this one.
    ''' </summary>
    Shadows WithEvents uxbtnSalir As System.Windows.Forms.Button
    Shadows WithEvents uxbtnGuardar As System.Windows.Forms.Button

#End Region

#Region " Atributos Básicos "

    ''' <summary>
    ''' Designer container for non-visual components, declared in the usual designer pattern.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#End Region

#Region " Declaraciones Particulares de esta Ventana "

    ''' <summary>
    ''' Shadowed like the buttons, so the base class and this form each refer to their own error
    ''' provider.
    ''' </summary>
    Shadows WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider

    ''' <summary>
    ''' Each field starts at its default until assigned: Nothing for the tables and the string, 0
    ''' for the integers and False for the flags.
    ''' </summary>
    Private myDataTable As DataTable
    Private myDataTableAgrupaciones As DataTable
    Private bCargando As Boolean
    Private sIdsPresupuesto As String
    Private iIdTipoProducto As Integer
    Private iIdAccionFormativa As Integer
    Private iIdCliente As Integer
    Private bCargarHorario As Boolean
    Private iIdAccionInicial As Integer
    Private bLlamadoDesdePresupuestos As Boolean
    Private bCargandoTiposProducto As Boolean

    ''' <summary>
    ''' Stays Nothing until a CursosInspeccionesForm instance is assigned, so any use must allow for
    ''' that.
    ''' </summary>
    Private myInspeccionesCursosForm As CursosInspeccionesForm

#End Region

#Region " Propiedades "

#End Region

    ''' <summary>
    ''' Friend makes these controls reachable from anywhere in the assembly. Because they are
    ''' WithEvents, assigning a new instance moves any Handles-bound handlers to that new control.
    ''' </summary>
    Friend WithEvents uxpnlDireccionLugarImparticion As Recursos.PanelDireccion
    Friend WithEvents uxtxtNombreLugarImparticion As Recursos.LabelText
    Friend WithEvents uxtxtTelefonoLugarImparticion As Recursos.LabelText
    Friend WithEvents uxTabPageMateriales As System.Windows.Forms.TabPage
    Friend WithEvents uxpnlMateriales As Recursos.PanelAsignacion
    Friend WithEvents uxbtnBuscarMateriales As System.Windows.Forms.Button
    Friend WithEvents uxgbxMateriales As System.Windows.Forms.GroupBox
    Friend WithEvents uxfltTipoManual As Recursos.FiltroList
    Friend WithEvents uxfltActivo As Recursos.FiltroCombo
    Friend WithEvents uxfltNombreMaterial As Recursos.FiltroText
    ''' <summary>
    ''' Columns are typed as the base DataGridViewColumn. Under Option Strict On, members of a more
    ''' specific column type need an explicit cast.
    ''' </summary>
    Friend WithEvents uxColumnIdCursoManualA As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdCursoA4 As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdManualA As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnNombreA As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnActivoA As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdCursoManualD As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdCursoD5 As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnIdManualD As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnNombreD As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnActivoD As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnNumeroIsbnA As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoMaterialA As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnNumeroIsbnD As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoMaterialD As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoDocumentoA As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoDocumentoD As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoDocumentacionA As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoDocumentacionD As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoDocumentoA3 As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoDocumentoD3 As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoDatosA3 As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoDatosD3 As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoDatosA As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxColumnTipoDatosD As System.Windows.Forms.DataGridViewColumn
    Friend WithEvents uxTabPagePlataforma As System.Windows.Forms.TabPage
    Friend WithEvents uxCursosPlataformaSelf As CompartidoFormacionEmpresarial.CursosPlataformaSelf
    Friend WithEvents uxColumnIdCursoCursoPlataforma As DataGridViewColumn
    Friend WithEvents uxColumnIdCurso As DataGridViewColumn

    ''' <summary>
    ''' TabPage, GroupBox and ErrorProvider are unqualified, so they resolve through imports at the
    ''' project level, since this file does not import System.Windows.Forms.
    ''' </summary>
    Friend WithEvents uxTabPageInspecciones As TabPage
    Friend WithEvents uxfltNumeroMaterial As FiltroText
    Friend WithEvents uxgbxResponsable As GroupBox
    Friend WithEvents uxtxtSegundoApellidoResponsable As LabelText
    Friend WithEvents uxtxtPrimerApellidoResponsable As LabelText
    Friend WithEvents uxtxtTelefonoContacto As LabelText
    Friend WithEvents uxtxtNombreResponsable As LabelText
    Friend WithEvents uxtxtDireccionUrlCampus As LabelText
    Friend WithEvents uxcmbDireccionUrlCampusValidada As LabelCombo
    Friend WithEvents uxtxtCodigoAccionCliente As LabelText
    ''' <summary>
    ''' A second ErrorProvider, separate from uxErrorProvider, so the errors it shows can be set and
    ''' cleared independently of the other.
    ''' </summary>
    Friend WithEvents uxErrorProviderSugerencias As ErrorProvider
    Friend WithEvents uxlblConvocatoriasLatam As Label
    ''' <summary>
    ''' Private integer placed among the control fields; it starts at 0.
    ''' </summary>
    Private _IdPersonalTecnicoGestion As Integer
    Friend WithEvents uxfndLocalidad As LabelBuscar
    Friend WithEvents uxcmbPersonalTecnicoGestion As LabelCombo
    Friend WithEvents uxtxtCodigoGrupoCliente As LabelText
End Class
