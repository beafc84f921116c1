''' <summary>
''' Lista de las convocatorias Latam.
''' </summary>
Public Class ConvocatoriasLatamForm

    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As TipoAccionEstandarFormulario) As GalvaraFormModi20
        Return New ConvocatoriasLatamModiForm
    End Function

End Class
