''' <summary>
''' Edits a contact classification's name and description. On load, the form fetches the record for
''' Id into myDataTable and copies its first row into the two text boxes. On save, it asks for
''' confirmation, checks that the name is not blank and passes the trimmed values and the insert and
''' update procedure names to a GestorEnlaces over that same table. It then reads Id back from the
''' first row before calling OnFinGuardado and closing. Each handler logs exceptions instead of
''' raising them.
''' </summary>
Public Class ClasificacionContactosModiForm

#Region "Cargar datos"

    ''' <summary>
    ''' Shared by load and save, so load must run before the save handler binds to it.
    ''' </summary>
    Private myDataTable As DataTable

    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Recursos.Comun.ControlUX.CargaIconos(Me)
            myDataTable = Recursos.Comun.Datos.Select(Me.ProcSelect, Me.NombreId, CStr(Id))
            ' With no matching row, the text boxes keep whatever they already hold.
            If myDataTable.Rows.Count > 0 Then
                With myDataTable.Rows(0)
                    Recursos.Comun.ControlUX.PonerValor(.Item("NombreClasificacion"), uxtxtNombre)
                    Recursos.Comun.ControlUX.PonerValor(.Item("Descripcion"), uxtxtDescripcion)
                End With
            End If
        Catch ex As System.Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region

#Region "Comprobaciones"

    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click
        Dim enlaces As New Recursos.Comun.Datos.GestorEnlaces(myDataTable)
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Any answer but Yes cancels. The cursor is reset by hand on each early exit because
            ' there is no Finally block.
            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            If Not Validacion() Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            With enlaces
                .ProcedimientoInsert = ProcInsert
                .ProcedimientoUpdate = ProcUpdate
                .RellenarPrimerRegistro = True
                .Add(NombreIdRegistro, NombreId, True)
                .Add("NombreClasificacion", "@NombreClasificacion").Valor = uxtxtNombre.Text.Trim
                .Add("Descripcion", "@Descripcion").Valor = uxtxtDescripcion.Text.Trim
                .Actualiza()
            End With
            Id = CInt(myDataTable.Rows(0).Item(NombreIdRegistro))
            Me.OnFinGuardado()
            Me.Close()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Function Validacion() As Boolean
        Try
            Validacion = True
            ' A name of only spaces counts as empty, in line with the trimmed value that gets
            ' saved. Clearing the error once the name is valid removes any earlier marker.
            If String.IsNullOrEmpty(uxtxtNombre.Text.Trim) Then
                uxErrorProvider.SetError(uxtxtNombre, "Por favor, introduzca un nombre.")
                Return False
            Else
                uxErrorProvider.SetError(uxtxtNombre, String.Empty)
            End If
        Catch ex As System.Exception
            ' A failure during the check blocks the save.
            Validacion = False
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Function

#End Region

End Class
