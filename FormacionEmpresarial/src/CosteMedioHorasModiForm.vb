' Edits one average-hourly-cost value. On load it fetches the record for Id through ProcSelect and
' shows its field in uxnumCosteMedioHora. Saving asks for confirmation and runs Validacion. It
' then hands the same data table to GestorEnlaces with the insert and update procedures, reads the
' key back into Id, raises OnFinGuardado and closes.
Imports Recursos
Imports Recursos.Comun
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.Datos
Imports Recursos.Comun.ControlUX

Public Class CosteMedioHorasModiForm

    ''' <summary>
    ''' Filled in Load and reused by the save handler, which writes through it and reads the
    ''' resulting key from its first row.
    ''' </summary>
    Private myDataTable As System.Data.DataTable

    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            CargaIconos(Me)

            myDataTable = Datos.Select(ProcSelect, NombreId, Id)

            ' With no matching row, the control keeps its default value.
            If myDataTable.Rows.Count > 0 Then
                Dim myRow As DataRow = myDataTable.Rows(0)
                PonerValor(myRow.Item(uxnumCosteMedioHora.NombreCampo), uxnumCosteMedioHora)
                myRow = Nothing
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click
        Dim myGestor As New GestorEnlaces(myDataTable)

        Try
            Me.Cursor = Cursors.WaitCursor

            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Confirmación") <> MsgBoxResult.Yes Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            If Not Validacion() Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            With myGestor
                .ProcedimientoInsert = ProcInsert
                .ProcedimientoUpdate = ProcUpdate
                .RellenarPrimerRegistro = True
                .Add(NombreIdRegistro, NombreId, True)
                .Add(uxnumCosteMedioHora.NombreCampo, uxnumCosteMedioHora.NombreParametro).Valor = uxnumCosteMedioHora.Valor

                .Actualiza()
            End With

            Id = myDataTable.Rows(0).Item(NombreIdRegistro)

            OnFinGuardado()

            Me.Close()
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Log(ex, Me)
        End Try
    End Sub

    Private Function Validacion() As Boolean
        Try
            ' Returns True in every case, so a confirmed save always reaches GestorEnlaces.
            Return True

        Catch ex As Exception
            Validacion = False
            Log(ex, Me)
        End Try
    End Function
End Class
