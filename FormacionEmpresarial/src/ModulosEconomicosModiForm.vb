' Edits one yearly record of economic module amounts, with a grid of per-worker-range increments
' that belongs to it. On load the record is read by Id, and its year and four amounts fill the
' controls. On save the user confirms and Validacion runs. The header row is then written through
' GestorEnlaces, and the Id it returns is handed to the grid so its rows are saved under that
' record. Id is the shared state: the code treats zero as a new record.
Imports System.Data.SqlClient
Imports Recursos
Imports Recursos.Comun
Imports Recursos.Comun.ControlUX
Public Class ModulosEconomicosModiForm

    ' Tabla con los datos de los módulos
    Dim myDataTable As DataTable
    Dim myDataTableIncrementos As DataTable

    ' Carga del formulario
    Private Sub PlantillaModiForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try

            ' Carga del icono del formulario
            CargaIconos(Me)

            uxpckAño.DateTimePicker.CustomFormat = "yyyy"
            uxpckAño.DateTimePicker.ShowUpDown = True
            ' Saved records keep their year fixed; the year can only be chosen while Id is zero,
            ' the same case in which Validacion checks for a duplicate year.
            If Id <> 0 Then
                uxpckAño.Enabled = False
            End If

            ' The grid parameter is set before any data is read, so the grid is tied to this
            ' record's Id, or to "0" for a new one.
            uxgrdModuloEconomicoIncremento.ParametrosSelect.Parametros("@IdModuloEconomico").Value = CStr(Id)
            myDataTable = Datos.Select(ProcSelect, NombreId, CStr(Id))

            ' With no row returned, the controls keep their initial values.
            If myDataTable.Rows.Count > 0 Then
                With myDataTable.Rows(0)
                    ' Only the year is stored, so the first of January is added to build a full
                    ' date the picker can show.
                    Dim sDate As String = "1/1/" & CStr(.Item(uxpckAño.NombreCampo))
                    ' For example, a stored year of 2015 gives "1/1/2015". Day and month are both
                    ' 1, so the culture's day/month order cannot change the result.
                    uxpckAño.DateTimePicker.Value = CDate(sDate)
                    ControlUX.PonerValor(.Item(uxnumPresencialBasico.NombreCampo), uxnumPresencialBasico)
                    ControlUX.PonerValor(.Item(uxnumPresencialMedioSuperior.NombreCampo), uxnumPresencialMedioSuperior)
                    ControlUX.PonerValor(.Item(uxnumDistancia.NombreCampo), uxnumDistancia)
                    ControlUX.PonerValor(.Item(uxnumTeleformacion.NombreCampo), uxnumTeleformacion)
                End With
            End If

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ' Guardar cambios
    Private Sub uxbtnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click

        ' The manager wraps myDataTable, so after Actualiza the table's first row holds the saved
        ' record, including its key.
        Dim GestorDatos As New Datos.GestorEnlaces(myDataTable)

        Try

            Me.Cursor = Cursors.WaitCursor

            ' Verificamos que nos confirma la operación
            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes Then
                ' The cursor is reset on every way out of the method, including the exception
                ' path.
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ' Validación de datos
            If Not Validacion() Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            With GestorDatos
                .ProcedimientoInsert = ProcInsert
                .ProcedimientoUpdate = ProcUpdate
                .RellenarPrimerRegistro = True
                .Add(NombreIdRegistro, NombreId, True)
                ' Only the year part of the picker is stored, which is why the load rebuilds the
                ' date as the first of January.
                .Add(uxpckAño.NombreCampo, uxpckAño.NombreParametro).Valor = Me.uxpckAño.DateTimePicker.Value.Year
                .Add(uxnumPresencialBasico.NombreCampo, uxnumPresencialBasico.NombreParametro).Valor = uxnumPresencialBasico.Valor
                .Add(uxnumPresencialMedioSuperior.NombreCampo, uxnumPresencialMedioSuperior.NombreParametro).Valor = uxnumPresencialMedioSuperior.Valor
                .Add(uxnumDistancia.NombreCampo, uxnumDistancia.NombreParametro).Valor = uxnumDistancia.Valor
                .Add(uxnumTeleformacion.NombreCampo, uxnumTeleformacion.NombreParametro).Valor = uxnumTeleformacion.Valor
                .Actualiza()
            End With

            ' Reading the key back after Actualiza gives a newly inserted record its real Id
            ' before the grid rows are saved.
            Id = CInt(myDataTable.Rows(0).Item(NombreIdRegistro))

            ' This must run after the header save, because the grid rows take the header Id as
            ' their default @IdModuloEconomico.
            uxgrdModuloEconomicoIncremento.ParametrosGuardar.Parametros("@IdModuloEconomico").ValorPorDefecto = CStr(Id)
            uxgrdModuloEconomicoIncremento.GuardaDatos()

            ' OnFinGuardado is raised before the form closes. A failure in either save skips both
            ' the event and the close.
            Me.OnFinGuardado()

            ' Cerramos el formulario
            Me.Close()

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ControlErrores.Log(ex, Me)

        End Try

    End Sub

    Private Function Validacion() As Boolean

        Dim lIncrementoAnterior As Integer
        Dim lHastaAnterior As Integer
        Dim dtrRangos As DataRow

        Try

            ' The result starts True, and any failed check sets it False. The duplicate-year check
            ' does not stop the method, so range errors can show alongside it.
            Validacion = True

            ' Comprobamos que no te metas dos registros con el mismo año
            If Id = 0 Then
                ' Any row returned for this year means it is already used, so the new record is
                ' refused.
                Dim dtUnMovParametro As DataTable = Datos.Select("up_fe_ModulosEconomicos_Select", "@Ano", uxpckAño.DateTimePicker.Value.Year)
                If dtUnMovParametro.Rows.Count > 0 Then
                    uxErrorProvider.SetError(uxpckAño, "Por favor, cambie el año debido a que ya hay un registro con ese año.")
                    Validacion = False
                Else
                    uxErrorProvider.SetError(uxpckAño, String.Empty)
                End If
            End If

            ' Comprobamos el correcto dimensionado de los rangos
            myDataTableIncrementos = uxgrdModuloEconomicoIncremento.DataSource
            ' Range checks run only when the grid has a DataTable source and more than one row.
            ' Otherwise the grid's previous error text is left as it was.
            If Not myDataTableIncrementos Is Nothing AndAlso uxgrdModuloEconomicoIncremento.RowCount > 1 Then
                uxErrorProvider.SetError(uxgrdModuloEconomicoIncremento, String.Empty)
                For Each dtrRangos In myDataTableIncrementos.Rows
                    ' lHastaAnterior starts at 0, so the first row is not checked for continuity.
                    ' For example, rows 1–10 then 11–50 pass, while 1–10 then 12–50 fail.
                    If lHastaAnterior > 0 Then
                        ' Empty cells are read through Datos.IsNull with 0 as the fallback. Rows
                        ' are checked in DataTable order, not display order.
                        If CInt(Datos.IsNull(dtrRangos.Item("Minimo"), 0)) <> lHastaAnterior + 1 Then
                            uxErrorProvider.SetError(uxgrdModuloEconomicoIncremento, "Los rangos no son correlativos, por favor reviselos.")
                            Validacion = False
                            Exit For
                        End If
                    End If
                    If CInt(Datos.IsNull(dtrRangos.Item("Minimo"), 0)) < 0 Or CInt(Datos.IsNull(dtrRangos.Item("Maximo"), 0)) < 0 Then
                        uxErrorProvider.SetError(uxgrdModuloEconomicoIncremento, "El valor de ""De trabajadores"" y el de ""A trabajadores"" no puede ser inferior a ""0"".")
                        Validacion = False
                        Exit For
                    End If
                    ' A maximum of 0 is refused, so after the first row lHastaAnterior is always
                    ' above 0 and every later row is checked for continuity.
                    If CInt(Datos.IsNull(dtrRangos.Item("Maximo"), 0)) = 0 Then
                        uxErrorProvider.SetError(uxgrdModuloEconomicoIncremento, "El valor ""A trabajadores"" no puede ser igual a ""0"".")
                        Validacion = False
                        Exit For
                    End If
                    If CInt(Datos.IsNull(dtrRangos.Item("Minimo"), 0)) > CInt(Datos.IsNull(dtrRangos.Item("Maximo"), 0)) Then
                        uxErrorProvider.SetError(uxgrdModuloEconomicoIncremento, "El valor ""A trabajadores"" no puede ser inferior al de ""De trabajadores"".")
                        Validacion = False
                        Exit For
                    End If
                    lIncrementoAnterior = CInt(Datos.IsNull(dtrRangos.Item("Minimo"), 0))
                    lHastaAnterior = CInt(Datos.IsNull(dtrRangos.Item("Maximo"), 0))
                Next
            End If

        Catch ex As Exception
            ' An exception during validation counts as a failure, so the save is abandoned.
            Validacion = False
            ControlErrores.Log(ex, Me)
        End Try

    End Function
End Class
