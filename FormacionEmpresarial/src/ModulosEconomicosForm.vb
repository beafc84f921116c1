''' <summary>
''' Lista de los módulos económicos por año.
''' </summary>
Public Class ModulosEconomicosForm

    Public Overrides Function CogeFormularioModi(ByVal fila As DataRow) As GalvaraFormModi
        Return New ModulosEconomicosModiForm
    End Function

End Class
