' Declares the designer-side half of an edit form derived from GalvaraFormModi: buttons, three
' group boxes of text boxes, combos and the shared address, document and personal-data panels,
' plus two error providers. The constructor runs InitializeComponent, which creates and arranges
' these controls. The form also keeps record ids, an hours total and three DataTables as private
' state. Dispose releases the designer container before handing off to the base form.
Imports System.Data
Imports Recursos
Imports System.Data.SqlClient
Imports Recursos.Tools


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CursosAlumnosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control is declared WithEvents, so assigning a control to one of these fields attaches
    ''' any Handles-clause handlers for it, and assigning another control detaches them from the old
    ''' one.
    ''' </summary>
    Friend WithEvents uxbtnSalir As System.Windows.Forms.Button
    Friend WithEvents uxbtnGuardar As System.Windows.Forms.Button
    Friend WithEvents uxgbxDatosAlumno As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' This is one of two separate ErrorProvider instances. Each keeps its own set of icons and
    ''' messages, so clearing or setting one does not affect the other.
    ''' </summary>
    Friend WithEvents uxErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxMenuGrid As Recursos.MenuGrid
    Friend WithEvents uxlblBonificadoA As System.Windows.Forms.Label
    Friend WithEvents uxlblMayor45A As System.Windows.Forms.Label
    Friend WithEvents uxlblTelefonoA As System.Windows.Forms.Label
    Friend WithEvents uxtxtTelefonoA As System.Windows.Forms.TextBox
    Friend WithEvents uxtxtEmailA As System.Windows.Forms.TextBox
    Friend WithEvents uxlblEmailA As System.Windows.Forms.Label
    Friend WithEvents uxlblDiscapacitadoA As System.Windows.Forms.Label
    Friend WithEvents uxlblTelefonoMovilA As System.Windows.Forms.Label
    Friend WithEvents uxtxtTelefonoMovilA As System.Windows.Forms.TextBox
    Friend WithEvents uxcmbBonificadoA As Recursos.ComboBoxI
    Friend WithEvents uxcmbDiscapacitadoA As Recursos.ComboBoxI
    Friend WithEvents uxcmbMayor45A As Recursos.ComboBoxI
    Friend WithEvents uxgbxDatosCentroTrabajo As System.Windows.Forms.GroupBox
    Friend WithEvents uxgbxDatosEmpresa As System.Windows.Forms.GroupBox
    Friend WithEvents uxlblPymeE As System.Windows.Forms.Label
    Friend WithEvents uxlblActividadE As System.Windows.Forms.Label
    Friend WithEvents uxlblSectorE As System.Windows.Forms.Label
    Friend WithEvents uxlblTelefonoE As System.Windows.Forms.Label
    Friend WithEvents uxtxtTelefonoE As System.Windows.Forms.TextBox
    Friend WithEvents uxlblNussE As System.Windows.Forms.Label
    Friend WithEvents uxtxtNussE As System.Windows.Forms.TextBox
    Friend WithEvents uxlblRazonSocialE As System.Windows.Forms.Label
    Friend WithEvents uxtxtRazonSocialE As System.Windows.Forms.TextBox
    Friend WithEvents uxtxtActividadE As System.Windows.Forms.TextBox
    Friend WithEvents uxtxtSectorE As System.Windows.Forms.TextBox
    Friend WithEvents uxlblFaxC As System.Windows.Forms.Label
    Friend WithEvents uxtxtFaxC As System.Windows.Forms.TextBox
    Friend WithEvents uxtxtSectorC As System.Windows.Forms.TextBox
    Friend WithEvents uxlblSectorC As System.Windows.Forms.Label
    Friend WithEvents uxlblTelefonoC As System.Windows.Forms.Label
    Friend WithEvents uxtxtTelefonoC As System.Windows.Forms.TextBox
    Friend WithEvents uxlblNussC As System.Windows.Forms.Label
    Friend WithEvents uxtxtNussC As System.Windows.Forms.TextBox
    Friend WithEvents uxlblRazonSocialC As System.Windows.Forms.Label
    Friend WithEvents uxtxtRazonSocialC As System.Windows.Forms.TextBox
    Friend WithEvents uxPanelDireccionA As Recursos.PanelDireccion
    Friend WithEvents uxPanelDocumentoA As Recursos.PanelDocumento
    Friend WithEvents uxPanelDatosPersonalesA As Recursos.PanelDatosPersonales
    Friend WithEvents uxPanelDocumentoE As Recursos.PanelDocumento
    Friend WithEvents uxPanelDireccionE As Recursos.PanelDireccion
    Friend WithEvents uxPanelDireccionC As Recursos.PanelDireccion
    Friend WithEvents uxcmbPymeE As Recursos.ComboBoxI
    Friend WithEvents uxcmbCategoriaProfesional As Recursos.LabelCombo
    Friend WithEvents uxcmbEstudios As Recursos.LabelCombo
    Friend WithEvents uxcmbGrupoCotizacion As Recursos.LabelCombo
    Friend WithEvents uxcmbAreaFuncional As Recursos.LabelCombo
    Friend WithEvents uxfndConvenio As Recursos.LabelBuscar
    Friend WithEvents uxbtnCopiar As System.Windows.Forms.Button
    Friend WithEvents uxErrorProviderSugerencias As System.Windows.Forms.ErrorProvider
    Friend WithEvents uxfndCnae As Recursos.LabelBuscar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents uxcmbDireccionEnvioMaterial As Recursos.LabelCombo
    Friend WithEvents uxnudHorasAportacionPrivada As Recursos.LabelNumeric
    Friend WithEvents uxchkIntroducirDatosEmpresa As System.Windows.Forms.CheckBox
    Friend WithEvents uxgbxPreinscriptorLatam As System.Windows.Forms.GroupBox
    Friend WithEvents uxfndIdPreinscriptorLatam As Recursos.LabelBuscar
    Friend WithEvents uxchkAfectadoViolenciaGenero As System.Windows.Forms.CheckBox
    Friend WithEvents uxchkAfectadoTerrorismo As System.Windows.Forms.CheckBox
    Friend WithEvents uxtxtCodigoBono As Recursos.LabelText

    ''' <summary>
    ''' Starts as True when the instance is created. Any code that reads it sees True until some
    ''' other code assigns False.
    ''' </summary>
    Private bCargando As Boolean = True
    ''' <summary>
    ''' All four ids are Integer fields, so each holds 0 until a value is assigned.
    ''' </summary>
    Private iIdCurso, iIdAlumno, iIdCliente, iIdAgrupacion As Integer
    ''' <summary>
    ''' A Decimal field that holds 0 until assigned. Keeping it Decimal avoids floating-point
    ''' rounding on fractional hour values.
    ''' </summary>
    Private dHorasTotalesAccionFormativa As Decimal
    ''' <summary>
    ''' All three table references are Nothing until assigned. Reading rows from any of them before
    ''' that would throw a NullReferenceException.
    ''' </summary>
    Private myDataTableCursosAlumnos, myDataTableAlumnos, myDataTableEmpresas As DataTable

    Private iIdTipoProducto As Integer

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control field is Nothing until
    ''' it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The attribute makes the debugger step over this method instead of into it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The check skips the container when it was never created. It also skips it when
            ' disposing is False, meaning the call came from the finalizer, where other managed
            ' objects must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally means the base form still releases its own resources even if
            ' components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
