''' <summary>
''' Lista de lugares de impartición.
''' </summary>
Public Class LugaresImparticionForm

    Public Overrides Function CogeFormularioModi(ByVal fila As DataRow) As GalvaraFormModi
        Return New LugaresImparticionModiForm
    End Function

End Class
