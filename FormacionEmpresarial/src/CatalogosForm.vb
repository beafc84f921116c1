''' <summary>
''' Lista de los catálogos Pack Pro.
''' </summary>
Public Class CatalogosForm

    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As TipoAccionEstandarFormulario) As GalvaraFormModi20
        Return New CatalogosModiForm
    End Function

End Class
