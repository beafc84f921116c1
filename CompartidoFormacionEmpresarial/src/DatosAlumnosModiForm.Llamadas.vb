' Handles the calls grid on the student edit form: adding, modifying and deleting calls linked to
' the selected course. Add and modify are passed to myLlamadasModiForm with the call and
' course-student ids, and the calls grid is refreshed through up_fe_Llamadas_Select when a nonzero
' id comes back. Delete runs up_fe_Llamadas_Delete and then drops the row from
' myDataTableLlamadas.
Imports Recursos.Comun
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.ControlErrores

Partial Public Class DatosAlumnosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

#Region "Enumeraciones"
    ''' <summary>
    ''' TelrivelGestion takes the value 2 by the implicit increment after FormacionEmpresarial.
    ''' </summary>
    Private Enum AplicacionDatos
        FormacionEmpresarial = 1
        TelrivelGestion
    End Enum
#End Region

#Region " Atributos "
#End Region

#Region " Controles "
#End Region

#Region " Metodos "

#Region "Funciones privadas de apoyo"
    ''' <summary>
    ''' Splits seconds into hours, minutes and whole seconds by flooring each remainder, e.g. 3725.7
    ''' gives Horas 1, minutos 2, segs 5, so "1:02:05". Hours are not zero-padded and may pass 24.
    ''' </summary>
    Private Function DameHorasMinutosSegundos(ByVal segundos As Double) As String
        Try
            Dim Horas As Integer = Math.Floor(segundos / 3600)
            Dim minutos As Integer = Math.Floor((segundos - Horas * 3600) / 60)
            Dim segs As Integer = Math.Floor(segundos - Horas * 3600 - minutos * 60)
            Dim sResul As String = Horas & ":" & Format(minutos, "00") & ":" & Format(segs, "00")

            Return sResul
        Catch ex As Exception
            Log(ex, Me)
            ' Any failure is logged and yields an empty string instead of a time.
            Return String.Empty
        End Try
    End Function
#End Region

#End Region

#Region " Eventos "
    Private Sub uxbtnAñadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnAñadir.Click
        Try
            Dim myRow As DataRow = CogeRegistroActual(Me.uxgrdCursosFEMP)
            If Not myRow Is Nothing Then
                ' Only application value 0 is handled; for any other value the click does nothing.
                If uxcmbDatosAplicacion.Valor = 0 Then
                    'Añadir llamadas cursos
                    If Not myLlamadasModiForm Is Nothing Then
                        ' An id of 0 marks a new call for the selected course-student row; a
                        ' nonzero returned id means a call was saved.
                        myLlamadasModiForm.ActualizaValorId(0, myRow("IdCursoAlumno"))
                        iIdLlamada = myLlamadasModiForm.DevuelveValorId()
                        If iIdLlamada <> 0 Then
                            ActualizaGridVariosRegistros(Me.uxgrdLlamadas, "up_fe_Llamadas_Select", "IdLlamada", "@IdLlamada", iIdLlamada)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub uxbtnModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnModificar.Click
        Try
            Dim myRowLlamada As DataRow = CogeRegistroActual(Me.uxgrdLlamadas)
            If myRowLlamada Is Nothing Then
                MsgBox("Seleccione una llamada.", MsgBoxStyle.Information, "Modificación")
                Exit Sub
            End If
            If uxcmbDatosAplicacion.Valor = 0 Then
                Dim myRowCurso As DataRow = CogeRegistroActual(Me.uxgrdCursosFEMP)
                If myRowCurso Is Nothing Then
                    MsgBox("Seleccione un curso.", MsgBoxStyle.Information, "Modificación")
                    Exit Sub
                End If

                'Modificamos llamada cursos
                If Not myLlamadasModiForm Is Nothing Then
                    ' Passes the existing call id so the edit form works on that call rather than
                    ' creating one.
                    myLlamadasModiForm.ActualizaValorId(myRowLlamada("IdLlamada"), myRowCurso("IdCursoAlumno"))
                    iIdLlamada = myLlamadasModiForm.DevuelveValorId()
                    If iIdLlamada <> 0 Then
                        ' Refreshes by the selected row's id, not by the id returned from the edit
                        ' form.
                        ActualizaGridVariosRegistros(Me.uxgrdLlamadas, "up_fe_Llamadas_Select", "IdLlamada", "@IdLlamada", myRowLlamada("IdLlamada"))
                    End If
                End If
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub uxbtnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnEliminar.Click
        Try
            Dim myRowLlamadas As DataRow = CogeRegistroActual(Me.uxgrdLlamadas)
            If myRowLlamadas Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Eliminar")
                Exit Sub
            End If
            If MsgBox("¿Confirma la eliminación del registro?", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, "Confirmación") = MsgBoxResult.Yes Then
                Me.Cursor = Cursors.WaitCursor
                ' Deletes in the database first, so the grid row is removed only if the procedure
                ' does not throw.
                Datos.Execute("up_fe_Llamadas_Delete", "@IdLlamada", CStr(myRowLlamadas("IdLlamada")))
                myRowLlamadas.Delete()
                ' Accepting changes removes the deleted row outright, so it is not left as a
                ' pending deletion.
                myDataTableLlamadas.AcceptChanges()
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            ' Restores the cursor so an exception does not leave the wait cursor showing.
            Me.Cursor = Cursors.Default
            Log(ex, Me)
        End Try
    End Sub
#End Region


End Class
