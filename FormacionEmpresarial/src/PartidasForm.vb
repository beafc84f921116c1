''' <summary>
''' Lista de partidas de presupuestos y buscador de las partidas de PresupuestosModiForm.
''' </summary>
Public Class PartidasForm

    Public Overrides Function CogeFormularioModi(ByVal fila As DataRow) As GalvaraFormModi
        Return New PartidasModiForm
    End Function

End Class
