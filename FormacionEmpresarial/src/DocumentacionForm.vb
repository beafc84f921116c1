''' <summary>
''' Lista de la documentación que se pide en los cursos.
''' </summary>
Public Class DocumentacionForm

    Public Overrides Function CogeFormularioModi(ByVal fila As DataRow) As GalvaraFormModi
        Return New DocumentacionModiForm
    End Function

End Class
