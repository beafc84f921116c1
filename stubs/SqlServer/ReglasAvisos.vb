' Stand-in (stubs/SqlServer): reglas del SQL Server simulado para lo que el procedimiento de los avisos por
' correo muestra de otra forma que lo guarda: los días elegidos y la cuenta de envío.

Partial Friend Module BaseDatosSimulada

#Region "Valores mostrados"

    ''' <summary>
    ''' Valores que el procedimiento muestra, tras filtrar por lo guardado. Avisos por correo: cada día elegido
    ''' (guardado 1) es "x" y los demás "-"; la cuenta propia va con "(P) " delante, y un aviso sin cuenta propia
    ''' muestra la cuenta 0 y el nombre de la general (la de la configuración 1) con "(G) " delante.
    ''' </summary>
    Private Sub Mostrar(resultado As DataTable)
        If Not resultado.TableName.Equals("fe_AvisosPorMail", CI) Then Return
        Dim general As Object = ValorDe("fe_avisosPorMailConfiguracion", "idAvisoPorMailConfiguracion", 1, "IdAvisoPorMailCuenta")
        For Each fila As DataRow In resultado.Rows
            For Each sDia As String In {"Lunes", "Martes", "Miercoles", "Jueves", "Viernes", "Sabado", "Domingo"}
                fila(sDia) = If(Convert.ToString(fila(sDia)) = "1", "x", "-")
            Next
            Dim bPropia As Boolean = Not IsDBNull(fila("IdAvisoPorMailCuenta"))
            Dim cuenta As Object = If(bPropia, fila("IdAvisoPorMailCuenta"), general)
            fila("CuentaCorreo") = If(bPropia, "(P) ", "(G) ") & Convert.ToString(ValorDe("avisosPorMailCuentas", "idAvisoPorMailCuenta", cuenta, "cuentaCorreo"))
            If Not bPropia Then fila("IdAvisoPorMailCuenta") = 0
        Next
    End Sub

#End Region

End Module
