' Exposes six read/write properties on the modification form through which callers pass it
' context. Each one passes values straight to and from a backing field with no validation or side
' effects, so the order of assignment does not matter and any value, including zero or Nothing, is
' stored as given.
Option Explicit On

Partial Public Class CursosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    ''' <summary>
    ''' Typed as String, unlike the Integer ids below, so nothing here checks that its content is
    ''' numeric.
    ''' </summary>
    Public Property IdsPresupuesto() As String
        Get
            Return sIdsPresupuesto
        End Get
        Set(ByVal value As String)
            sIdsPresupuesto = value
        End Set
    End Property

    Public Property IdTipoProducto() As Integer
        Get
            Return iIdTipoProducto
        End Get
        Set(ByVal value As Integer)
            iIdTipoProducto = value
        End Set
    End Property

    Public Property IdAccionFormativa() As Integer
        Get
            Return iIdAccionFormativa
        End Get
        Set(ByVal value As Integer)
            iIdAccionFormativa = value
        End Set
    End Property

    Public Property IdCliente() As Integer
        Get
            Return iIdCliente
        End Get
        Set(ByVal value As Integer)
            iIdCliente = value
        End Set
    End Property

    ''' <summary>
    ''' The flag is stored unchanged, and nothing in this setter reacts to the new value.
    ''' </summary>
    Public Property LlamadoDesdePresupuestos() As Boolean
        Get
            Return bLlamadoDesdePresupuestos
        End Get
        Set(ByVal value As Boolean)
            bLlamadoDesdePresupuestos = value
        End Set
    End Property

    Public Property IdPersonalTecnicoGestion() As Integer
        Get
            Return _IdPersonalTecnicoGestion
        End Get
        Set(ByVal value As Integer)
            _IdPersonalTecnicoGestion = value
        End Set
    End Property
End Class
