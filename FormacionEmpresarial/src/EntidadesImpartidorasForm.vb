''' <summary>
''' Lista de entidades impartidoras y buscador de AplicacionesWebModiForm.
''' </summary>
Public Class EntidadesImpartidorasForm

    Public Overrides Function CogeFormularioModi(ByVal fila As DataRow) As GalvaraFormModi
        Return New EntidadesImpartidorasModiForm
    End Function

End Class
