''' <summary>
''' Lista de agrupaciones (convenios) y buscador de AplicacionesWebModiForm.
''' </summary>
Public Class AgrupacionesForm

    Public Overrides Function CogeFormularioModi(ByVal fila As DataRow) As GalvaraFormModi
        Return New AgrupacionesModiForm
    End Function

End Class
