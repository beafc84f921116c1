''' <summary>
''' Lista del registro de cambios de las versiones del programa. No hay procedimiento de borrado.
''' </summary>
Public Class ControlVersionesForm

    Public Overrides Function CogeFormularioModi(ByVal fila As DataRow) As GalvaraFormModi
        Return New ControlVersionesModiForm
    End Function

End Class
