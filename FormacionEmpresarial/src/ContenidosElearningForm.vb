' Search form for e-learning content that can hide entries whose ids the caller has already
' chosen. PreInicializacion takes four buttons off the toolbar, EstablecerManejadoresAcciones
' binds handlers to the toolbar buttons through their Tag, and CogeInformacionFiltros turns the
' exclusion property into a query parameter. Loading and deletion hooks are left as stubs.
#Region " Imports "

Imports Recursos
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.Datos
Imports System.Data.SqlClient

#End Region

Public Class ContenidosElearningForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda20

#Region " Variables miembro "

    ''' <summary>
    ''' Backing field for CadenaIdsContenidosElearningNotIn; it is never parsed here, only passed on
    ''' as one string.
    ''' </summary>
    Private sCadenaIdsContenidosElearningNotIn As String

#End Region

#Region " Propiedades "

    ''' <summary>
    ''' Set this before filtering runs; left at Nothing or empty, no exclusion parameter is added.
    ''' </summary>
    Public Property CadenaIdsContenidosElearningNotIn() As String
        Get
            Return sCadenaIdsContenidosElearningNotIn
        End Get

        Set(ByVal Value As String)
            sCadenaIdsContenidosElearningNotIn = Value
        End Set
    End Property

#End Region

#Region " Metodos generador "

#Region " Sobrecargas "

    ''' <summary>
    ''' Salir, Filtrar and Buscar stay on the toolbar; an exception is logged and not rethrown, so
    ''' the form still opens.
    ''' </summary>
    Public Overrides Sub PreInicializacion()

        Try

            EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonNuevo)
            EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonVer)
            EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonModificar)
            EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonEliminar)

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' The base setup runs first, so these Tag assignments are the ones left in place for these
    ''' seven buttons.
    ''' </summary>
    Public Overrides Sub EstablecerManejadoresAcciones()
        MyBase.EstablecerManejadoresAcciones()

        Me.uxToolStripButtonNuevo.Tag = New System.EventHandler(AddressOf Nuevo)
        Me.uxToolStripButtonVer.Tag = New System.EventHandler(AddressOf Ver)
        Me.uxToolStripButtonModificar.Tag = New System.EventHandler(AddressOf Modificar)
        Me.uxToolStripButtonEliminar.Tag = New System.EventHandler(AddressOf Eliminar)
        Me.uxToolStripButtonSalir.Tag = New System.EventHandler(AddressOf Salir)
        Me.uxToolStripButtonFiltrar.Tag = New System.EventHandler(AddressOf Filtrar)
        Me.uxToolStripButtonBuscar.Tag = New System.EventHandler(AddressOf Buscar)
    End Sub

    ''' <summary>
    ''' Every action type gets a new plain GalvaraFormModi20; tipoAccion is not read.
    ''' </summary>
    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As Recursos.Comun.ControlUX.TipoAccionEstandarFormulario) As Recursos.Comun.ControlUX.GalvaraFormModi20

        Dim UxFormPedidos As Recursos.Comun.ControlUX.GalvaraFormModi20 = New Recursos.Comun.ControlUX.GalvaraFormModi20

        Return UxFormPedidos

    End Function

    ''' <summary>
    ''' cadenaFiltrado is not changed. A value such as "3,7" is added unchanged under the one
    ''' parameter name.
    ''' </summary>
    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As GestorParametros, ByRef cadenaFiltrado As String)

        Try
            ' Nueva funcionalidad que excluye del combo a los contenidos elearning que ya estan incluidos en el array de unidades que el seleccione
            If Not String.IsNullOrEmpty(Me.sCadenaIdsContenidosElearningNotIn) Then
                parametros.Add("@CadenaIdsContenidosElearningNotIn", Me.sCadenaIdsContenidosElearningNotIn)
            End If

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Returns Nothing, so no record data is loaded for an id.
    ''' </summary>
    Public Overrides Function CargarDatos(ByVal id As Object) As Object

        Return Nothing

    End Function

    Public Overrides Sub DespuesCargarDatos()

    End Sub

    ''' <summary>
    ''' Always returns True, and EliminarPersonalizado has an empty body.
    ''' </summary>
    Public Overrides Function ComprobacionEliminar() As Boolean

        Return True

    End Function

    Public Overrides Sub EliminarPersonalizado(ByVal id As Integer)

    End Sub

#End Region

#End Region

End Class
