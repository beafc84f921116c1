''' <summary>
''' Lista de clientes y buscador de clientes de otros formularios. No hay procedimiento de borrado
''' de clientes.
''' </summary>
Public Class ClientesForm

    Public Overrides Function CogeFormularioModi(ByVal fila As DataRow) As GalvaraFormModi
        Return New ClientesModiForm
    End Function

End Class
