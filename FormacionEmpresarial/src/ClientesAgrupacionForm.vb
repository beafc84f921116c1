''' <summary>
''' Lista de las empresas adheridas a las agrupaciones y buscador de ComprasPorInternetForm. No hay
''' procedimiento de borrado.
''' </summary>
Public Class ClientesAgrupacionForm

    Public Overrides Function CogeFormularioModi(ByVal fila As DataRow) As GalvaraFormModi
        Return New ClientesAgrupacionModiForm
    End Function

End Class
