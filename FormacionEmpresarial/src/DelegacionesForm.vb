''' <summary>
''' Lista de delegaciones.
''' </summary>
Public Class DelegacionesForm

    Public Overrides Function CogeFormularioModi(ByVal fila As DataRow) As GalvaraFormModi
        Return New DelegacionesModiForm
    End Function

End Class
