' Edit form that loads an empty table, accepts any data, saves nothing itself, and only runs the
' notice stored procedure for the current record when the status value is 1.
Imports Recursos.Comun.Datos
Imports Recursos.Comun.ControlErrores

Public Class ComprasPorInternetModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

    ''' <summary>
    ''' Returns a fresh table with no columns or rows.
    ''' </summary>
    Public Overrides Function CargarDatos() As System.Data.DataTable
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
            Log(ex, Me)
            Return False
        End Try
    End Function

    Public Overrides Sub GuardarDatos(ByRef enlaces As Recursos.Comun.Datos.GestorEnlaces)
    End Sub

    Public Overrides Sub GuardarOtrosDatos()
        Dim gp As New GestorParametros
        Try
            ' If the combo value can't convert, CInt throws; the catch below logs it and no notice
            ' is sent.
            If CInt(Me.uxcmbEstado.Valor) = 1 Then 'Rechazada
                gp.Add("@IdAviso", 104)
                gp.Add("@IdAuxiliar2", Me.Id)
                Execute("up_envioAvisoPorEvento", gp)
            End If
        Catch ex As Exception
            ' Errors are logged and swallowed, so a failed notice is not reported to the caller.
            Log(ex, Me)
        End Try
    End Sub
End Class
