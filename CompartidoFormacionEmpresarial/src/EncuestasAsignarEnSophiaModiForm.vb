''' <summary>
''' Asigna la encuesta Id (puesta por EncuestasForm) a una acción formativa, a una agrupación o a
''' las dos, en Formación Empresarial.
''' </summary>
Public Class EncuestasAsignarEnSophiaModiForm

    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click
        Try
            ' El elemento sin asignar de cada combo deja esa asignación sin hacer.
            Dim idAccion As Integer = CInt(Datos.IsNullOrNothing(uxcmbAccionFormativa.Valor, 0))
            Dim idAgrupacion As Integer = CInt(Datos.IsNullOrNothing(uxcmbAgrupacion.Valor, 0))
            If idAccion = 0 AndAlso idAgrupacion = 0 Then
                uxErrorProvider.SetError(uxcmbAgrupacion, "Elija una acción formativa o una agrupación.")
                Exit Sub
            End If

            If idAccion <> 0 Then
                Datos.Execute("up_fe_EncuestasAcciones_Insert", "@IdAccion", idAccion, "@IdEncuesta", Id, "@IdIdentidad", Declaraciones.GLOBAL_IdIdentidad)
            End If
            If idAgrupacion <> 0 Then
                Datos.Execute("up_fe_EncuestasAgrupaciones_Insert", "@IdAgrupacion", idAgrupacion, "@IdEncuesta", Id, "@IdIdentidad", Declaraciones.GLOBAL_IdIdentidad)
            End If

            OnFinGuardado()
            Me.Close()
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

End Class
