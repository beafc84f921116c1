''' <summary>
''' Lista de los contactos con clientes.
''' </summary>
Public Class ContactosForm

    Public Overrides Function CogeFormularioModi(ByVal fila As DataRow) As GalvaraFormModi
        Return New ContactosModiForm
    End Function

End Class
