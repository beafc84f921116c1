''' <summary>
''' Lista de las aplicaciones web. No hay procedimiento de borrado.
''' </summary>
Public Class AplicacionesWebForm

    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As TipoAccionEstandarFormulario) As GalvaraFormModi20
        Return New AplicacionesWebModiForm
    End Function

End Class
