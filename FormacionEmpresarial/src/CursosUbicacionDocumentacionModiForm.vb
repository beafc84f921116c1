''' <summary>
''' Overrides the base modification form's hooks with almost no behavior: it loads an empty table,
''' loads no controls, passes validation with True, and saves nothing through either save method.
''' </summary>
Public Class CursosUbicacionDocumentacionModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

    Public Overrides Function CargarDatos() As System.Data.DataTable

        Return New DataTable()

    End Function

    Public Overrides Sub CargarControles()

    End Sub

    Public Overrides Sub PostInicializacion()
    End Sub

    Public Overrides Function ValidarDatos() As Boolean
        Try
            Return True
        Catch ex As Exception
            ' Logs the exception with this form passed in, then reports the data as invalid.
            Recursos.Comun.ControlErrores.Log(ex, Me)
            Return False
        End Try
    End Function

    Public Overrides Sub GuardarDatos(ByRef enlaces As Recursos.Comun.Datos.GestorEnlaces)
    End Sub

    Public Overrides Sub GuardarOtrosDatos()
    End Sub
End Class
