''' <summary>
''' Lista de las convocatorias web.
''' </summary>
Public Class ConvocatoriasWebForm

    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As TipoAccionEstandarFormulario) As GalvaraFormModi20
        Return New ConvocatoriasWebModiForm
    End Function

End Class
