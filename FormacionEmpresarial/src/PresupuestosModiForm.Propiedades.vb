' Exposes two Boolean flags of the form as public properties, each passing straight through to a
' backing field.
Imports System.Data.SqlClient
Imports Recursos
Imports Recursos.PresentacionBDatos
Imports FormacionEmpresarial.Enumerados
Imports General.ModCheques
Imports General.ModCBBDatos
Imports General.ModCadenas
Imports General.ModFBBDatos
Imports General.ModListas
Imports General.ModFechas
Imports General.ModConstantesSql
Imports General.ModTreeView

Partial Public Class PresupuestosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    ''' <summary>
    ''' Get and Set read and write bCursoAsociado with no validation, so the field and the property
    ''' always hold the same value.
    ''' </summary>
    Public Property CursoAsociado() As Boolean
        Get
            CursoAsociado = bCursoAsociado
        End Get
        Set(ByVal Value As Boolean)
            bCursoAsociado = Value
        End Set
    End Property

    ''' <summary>
    ''' Same pass-through over bPermitirModificarConsultor; the setter only assigns and changes no
    ''' control by itself.
    ''' </summary>
    Public Property PermitirModificarConsultor() As Boolean
        Get
            PermitirModificarConsultor = bPermitirModificarConsultor
        End Get
        Set(ByVal Value As Boolean)
            bPermitirModificarConsultor = Value
        End Set
    End Property

End Class
