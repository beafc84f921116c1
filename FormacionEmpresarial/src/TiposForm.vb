Imports RecursosFE.ComunFE.Datos

''' <summary>
''' Lista de los tipos de una definición (IdTipoDefinicion, puesta antes de mostrarla), que
''' TiposModiForm edita con la misma definición y, con MostrarNumeric, con nombre numérico.
''' </summary>
Public Class TiposForm

#Region " Propiedades "

    Public Property IdTipoDefinicion() As TipoDefinicion
    Public Property MostrarNumeric() As Boolean

#End Region

    Public Overrides Sub CogeParametros(ByVal parametros As Recursos.Comun.Datos.GestorParametros)
        parametros.Add("@IdTipoDefinicion", CInt(IdTipoDefinicion))
    End Sub

    Public Overrides Function CogeFormularioModi(ByVal fila As DataRow) As GalvaraFormModi
        Return New TiposModiForm With {.IdTipoDefinicion = IdTipoDefinicion, .MostrarNumeric = MostrarNumeric}
    End Function

End Class
