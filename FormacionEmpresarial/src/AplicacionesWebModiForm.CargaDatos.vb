' Overrides the base form's data loading with an empty new table, and its control setup with no
' action.
Partial Public Class AplicacionesWebModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

    Private WithEvents uxgrdDetalles As Object

    Public Overrides Function CargarDatos() As System.Data.DataTable
        Return New System.Data.DataTable
    End Function

    Public Overrides Sub CargarControles()
    End Sub
End Class
