' Edits a single item of the chosen type, described by a type picked from a combo and a
' description. On load it fills the combo from a stored procedure filtered to that type's
' definition, then fetches the record by Id into myDataTable. On save it asks for confirmation,
' runs Validacion, and passes the edited values through a GestorEnlaces bound to that same table.
' It then reads the key back, raises OnFinGuardado and closes.
Imports Recursos.Comun

Imports System.Data.SqlClient

Public Class PartidasModiForm

    ''' <summary>
    ''' Holds the loaded record and is shared by load and save, so the save writes back to the row
    ''' that was read.
    ''' </summary>
    Private myDataTable As DataTable

#Region " Métodos heredables "

    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ControlUX.CargaIconos(Me)
            AddHandler uxcmbTipoPartidas.KeyPress, AddressOf Eventos.ComboEscribe
            AddHandler uxcmbTipoPartidas.LostFocus, AddressOf Eventos.ComboSeleccionaSiempre
            ControlUX.CargaCombo(uxcmbTipoPartidas, "up_fe_Tipos_Select", "Nombre", "IdTipo", "@IdTipoDefinicion", RecursosFE.ComunFE.Datos.TipoDefinicion.TipoPartida)
            myDataTable = Datos.Select(ProcSelect, NombreId, CStr(Id))
            ' When the query returns no rows, both controls stay empty and the form acts as a
            ' blank entry.
            If myDataTable.Rows.Count > 0 Then
                With myDataTable.Rows(0)
                    ControlUX.PonerValor(.Item("IdTipoPartida"), uxcmbTipoPartidas)
                    ControlUX.PonerValor(.Item("Descripcion"), uxtxtDescripcion)
                End With
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try

    End Sub

    Private Sub uxbtnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click
        Dim Gestor As New Datos.GestorEnlaces(myDataTable)
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The cursor is reset on every early exit because there is no Finally block to do it.
            If MsgBox("¿Confirma que desea guardar los datos?", CType(MsgBoxStyle.YesNo + MsgBoxStyle.Question, MsgBoxStyle), "Confirmación") <> MsgBoxResult.Yes Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            If Validacion() = False Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            With Gestor
                .ProcedimientoInsert = ProcInsert
                .ProcedimientoUpdate = ProcUpdate
                .RellenarPrimerRegistro = True
                .Add(NombreIdRegistro, NombreId, True)
                .Add("IdTipoPartida", "@IdTipoPartida").Valor = uxcmbTipoPartidas.SelectedValue
                .Add("Descripcion", "@Descripcion").Valor = uxtxtDescripcion.Text
                .ParametrosExtra.Add("@IdIdentidad", Recursos.Declaraciones.GLOBAL_IdIdentidad)
                .Actualiza()
            End With
            ' Reads the key from the table the Gestor was built on, after Actualiza has written to
            ' its first row.
            Id = CType(myDataTable.Rows(0).Item(NombreIdRegistro), Integer)
            OnFinGuardado()
            Me.Close()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The combo check does not return early, so both error marks can show at once; any exception
    ''' also yields False.
    ''' </summary>
    Private Function Validacion() As Boolean
        Try
            Validacion = True

            ' -1 means no item in the list is selected.
            If uxcmbTipoPartidas.SelectedIndex = -1 Then
                uxErrorProvider.SetError(uxcmbTipoPartidas, "Por favor, introduzca un tipo de partida.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxcmbTipoPartidas, String.Empty)
            End If

            If String.IsNullOrEmpty(uxtxtDescripcion.Text) Then
                uxErrorProvider.SetError(uxtxtDescripcion, "Por favor, introduzca una descripción")
                Validacion = False
                Return False
            Else
                uxErrorProvider.SetError(uxtxtDescripcion, String.Empty)
            End If

        Catch ex As Exception
            Validacion = False
            ControlErrores.Log(ex, Me)
        End Try
    End Function

#End Region


End Class
