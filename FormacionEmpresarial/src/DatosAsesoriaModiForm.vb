''' <summary>
''' Fills in the overrides of the inherited modification form with no real work: loading gives an
''' empty table, validation returns True, and the load, initialization and save steps do nothing.
''' </summary>
Public Class DatosAsesoriaModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

#Region "GalvaraFormModi"

    Public Overrides Function CargarDatos() As DataTable

        Return New DataTable
    End Function

    Public Overrides Sub CargarControles()


    End Sub


    Public Overrides Sub PostInicializacion()


    End Sub

    Public Overrides Function ValidarDatos() As Boolean

        Try

            Return True
        Catch ex As Exception
            ' An exception here is logged with this form as context and reported as a failed
            ' validation instead of being rethrown.
            Recursos.Comun.ControlErrores.Log(ex, Me)
            Return False
        End Try
    End Function

    Public Overrides Sub GuardarDatos(ByRef enlaces As Recursos.Comun.Datos.GestorEnlaces)

    End Sub

    Public Overrides Sub GuardarOtrosDatos()

    End Sub

#End Region


End Class
