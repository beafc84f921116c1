''' <summary>
''' Lista de los costes medios de la hora.
''' </summary>
Public Class CosteMedioHorasForm

    Public Overrides Function CogeFormularioModi(ByVal fila As DataRow) As GalvaraFormModi
        Return New CosteMedioHorasModiForm
    End Function

End Class
