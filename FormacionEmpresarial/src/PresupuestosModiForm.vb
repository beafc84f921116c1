' Declares the designer half of a partial form class derived from GalvaraFormModi: the constructor
' builds the controls, Dispose releases the designer's component container before the base form
' cleans up, and WithEvents fields expose the panel and the Recursos label, combo, search and
' expand-text controls to event handlers in the class. The DataTable fields and Boolean flags hold
' state for the rest of the class; nothing here reads or writes them.
Imports Recursos
Imports Comun.Tipos
Imports Comun
Imports Comun.Entidades
Imports Recursos.Validaciones
Imports Recursos.RepositoryHelpers
Imports FormacionEmpresarial.RepositoryHelpers.AccionFormativaRepositoryHelper
Imports FormacionEmpresarial.RepositoryHelpers.CatalogoRepositoryHelper
Imports FormacionEmpresarial.RepositoryHelpers.PresupuestoRepositoryHelper

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PresupuestosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control field stays Nothing
    ''' until it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Only an explicit Dispose (disposing True) touches managed components; on the
            ' finalizer path they are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base Dispose still runs if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls, and assigning a new instance to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents uxpnlAportacionPrivada As System.Windows.Forms.Panel
    Friend WithEvents uxnumDescuento As Recursos.LabelNumeric
    Friend WithEvents uxtxtPrecioFinalMedida As Recursos.LabelText
    Friend WithEvents uxtxtFacturaImparticion As Recursos.LabelText
    Friend WithEvents uxtxtFacturaOrganizacion As Recursos.LabelText
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents uxcmbTipoFormaPago As Recursos.LabelCombo
    Friend WithEvents uxcmbIva As Recursos.LabelCombo
    Friend WithEvents uxcmbComunidad As Recursos.LabelCombo
    Friend WithEvents uxtxtCodigoInterno As Recursos.LabelText
    Friend WithEvents uxcmbRecibidoFichaFGC As Recursos.LabelCombo
    Friend WithEvents uxfndAccionFormativa As Recursos.LabelBuscar
    Friend WithEvents uxfndConsultor As Recursos.LabelBuscar
    Friend WithEvents uxcmbTipoServicio As Recursos.LabelCombo
    Friend WithEvents uxcmbTipoEnvioClaves As Recursos.LabelCombo
    Friend WithEvents uxtxtCodigoGrupoCliente As Recursos.LabelText
    Friend WithEvents uxtxtNotas As Recursos.LabelText
    Friend WithEvents uxbtnAmpliarNotas As Recursos.BotonAmpliarTexto
    Friend WithEvents uxbtnAmpliarObservaciones As Recursos.BotonAmpliarTexto
    Friend WithEvents uxcmbEnviarInformeConexionesCliente As Recursos.LabelCombo
    Friend WithEvents uxcmbEnviarEmailConexionAlumnos As Recursos.LabelCombo
    Friend WithEvents uxcmbIvaMatriculacionDinamizacion As Recursos.LabelCombo
    Friend WithEvents uxcmbPersonalTecnicoGestion As Recursos.LabelCombo
    Friend WithEvents uxcmbFacturable As Recursos.LabelCombo

#Region "Código generado por el Diseñador de Windows Forms "

    ''' <summary>
    ''' These tables start as Nothing; nothing here fills them.
    ''' </summary>
    Private myDataTable As DataTable
    Private myDataTablePartidas As DataTable
    Private myDataTableAportacionPrivada As DataTable

#End Region

#Region "Campos"
    ''' <summary>
    ''' Until assigned, these fields hold their defaults: 0 for the numbers, False for the flags,
    ''' Nothing for the table.
    ''' </summary>
    Private dbPorcentajeMaximoGestion As Double
    Private iIdNivelAccionFormativa As Integer

    Private myDataTableModuloEconomico As DataTable

    Private bCargado As Boolean
    Private bCursoAsociado As Boolean
    Private bTieneConsultor As Boolean
    Private bPermitirModificarConsultor As Boolean

#End Region

#Region "Declaraciones"
    ''' <summary>
    ''' Nothing until assigned; this field is never set here.
    ''' </summary>
    Private myAccionesFormativasForm As AccionesFormativasForm
#End Region

End Class
