''' <summary>
''' Lista de las clasificaciones de los contactos con clientes.
''' </summary>
Public Class ClasificacionContactosForm

    Public Overrides Function CogeFormularioModi(ByVal fila As DataRow) As GalvaraFormModi
        Return New ClasificacionContactosModiForm
    End Function

End Class
