' Writes course or proposal links for the rows of a given DataTable through stored procedures, one
' row at a time, then reloads the affected rows of the uxgrd grid. Both update helpers take the
' grid's IdPresupuesto list before writing, so the refresh covers the rows the grid held when the
' call began. The event handlers wire the search filters. The consultant and delegation filters
' show their "active" checkbox only while checked, and that checkbox reloads the filter with or
' without an @Activo parameter. Errors are logged, not rethrown.
Imports Recursos
Imports Recursos.Comun
Partial Public Class PresupuestosForm
    Inherits ControlUX.GalvaraFormBusqueda

#Region "METODOS RELACIONADO"

    ''' <summary>
    ''' An IdCurso of 0 means unlink, so the row's IdCurso becomes DBNull and the stored procedure
    ''' receives that null. Each row is changed both in the DataTable and in the database.
    ''' </summary>
    Private Sub ActualizarGridCurso(ByVal myDataTableActualizar As DataTable, ByVal IdCurso As Integer)
        Try
            Dim ListaIdsPresupuestos$ = ControlUX.CreaListaEnteros(uxgrd, "IdPresupuesto", ",", True)

            For Each myDataRow As DataRow In myDataTableActualizar.Rows
                If IdCurso <> 0 Then
                    myDataRow("IdCurso") = IdCurso
                Else
                    myDataRow("IdCurso") = DBNull.Value
                End If
                Datos.Execute("up_fe_Presupuestos_Update_IdCurso", _
                                "@IdPresupuesto", myDataRow("IdPresupuesto"), _
                                "@IdCurso", myDataRow("IdCurso"))
            Next

            ' An empty list means the grid had no IdPresupuesto values, so no reload is issued.
            If Not String.IsNullOrEmpty(ListaIdsPresupuestos) Then
                ControlUX.ActualizaGridVariosRegistros(uxgrd, ProcSelect, NombreIdRegistro, "@IdsPresupuestos", ListaIdsPresupuestos)
            End If

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Enlazar alone decides whether to link or unlink. When it is False, the IdPropuesta argument
    ''' is ignored and the column is set to DBNull.
    ''' </summary>
    Private Sub ActualizarGridPropuesta(ByVal myDataTable As DataTable, ByVal Enlazar As Boolean, ByVal IdPropuesta As Integer)
        Try
            Dim ListaIdsPresupuestos$ = ControlUX.CreaListaEnteros(uxgrd, "IdPresupuesto", ",", True)
            Dim GestorEnlaces As Datos.GestorEnlaces
            For Each myDataRow As DataRow In myDataTable.Rows
                If Enlazar Then
                    myDataRow("IdPropuesta") = IdPropuesta
                Else
                    myDataRow("IdPropuesta") = DBNull.Value
                End If

                ' A new GestorEnlaces is built for each row and holds only that row's key and
                ' value, so each Actualiza call updates one row.
                GestorEnlaces = New Datos.GestorEnlaces
                With GestorEnlaces
                    .ProcedimientoUpdate = "up_fe_Presupuestos_Update_IdPropuesta"
                    .Add("IdPresupuesto", "@IdPresupuesto").Valor = myDataRow.Item("IdPresupuesto")
                    .Add("IdPropuesta", "@IdPropuesta").Valor = myDataRow.Item("IdPropuesta")
                    .DataSource = myDataTable
                    .Actualiza()
                End With

            Next

            If Not String.IsNullOrEmpty(ListaIdsPresupuestos) Then
                ControlUX.ActualizaGridVariosRegistros(uxgrd, ProcSelect, NombreIdRegistro, "@IdsPresupuestos", ListaIdsPresupuestos)
            End If

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region

#Region "EVENTOS RELACIONADOS"

    Private Sub uxfltCliente_ClickBoton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxfltCliente.ClickBoton
        Dim myClientesForm As New ClientesForm
        uxfltCliente.ControlEnlazado = CType(myClientesForm, ControlUX.IRegistroSeleccionable)
    End Sub

    ''' <summary>
    ''' Returns True only when every row has the same IdCliente as the first row. For example,
    ''' clients 5, 5, 7 return False at the third row. An empty table or a null IdCliente raises an
    ''' exception, which is logged and yields False.
    ''' </summary>
    Private Function ValidarPropuesta(ByVal myDataTable As DataTable) As Boolean
        Try
            Dim IdCliente As Integer = myDataTable.Rows(0).Item("IdCliente")
            For Each myDataRow As DataRow In myDataTable.Rows
                If IdCliente <> CInt(myDataRow.Item("IdCliente")) Then
                    Return False
                End If
            Next
            Return True
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
            Return False
        End Try
    End Function

    Private Sub uxfltConsultor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxfltConsultor.CheckedChanged
        uxchkConsultorActivo.Visible = uxfltConsultor.Checked
    End Sub

    Private Sub uxchkConsultorActivo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkConsultorActivo.CheckedChanged
        Try
            ' Clear removes every parameter. Unchecking therefore reloads the consultant filter
            ' with no parameters at all.
            uxfltConsultor.ParametrosSelect.Parametros.Clear()
            If uxchkConsultorActivo.Checked Then
                uxfltConsultor.ParametrosSelect.Parametros.Add("@Activo", 1)
            End If

            uxfltConsultor.CargaDatos()
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxchkDelegacionActivo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkDelegacionActivo.CheckedChanged
        Try
            ' Works the same way as the consultant checkbox: Clear empties the parameters, and
            ' @Activo = 1 is added back only while the box is checked.
            uxfltDelegacion.ParametrosSelect.Parametros.Clear()
            If uxchkDelegacionActivo.Checked Then
                uxfltDelegacion.ParametrosSelect.Parametros.Add("@Activo", 1)
            End If

            uxfltDelegacion.CargaDatos()
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxfltDelegacion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxfltDelegacion.CheckedChanged
        ' Keeps the active-only checkbox visible only while the delegation filter is checked.
        uxchkDelegacionActivo.Visible = uxfltDelegacion.Checked
    End Sub

#End Region

End Class
