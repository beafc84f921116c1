' Edits the training actions of a web application in a grid, with a pop-up group box listing each
' action's start dates. CambioRegistroGrid runs when the action grid's selection changes. If the
' previous row's values in the edit controls differ from its stored values, it asks for
' confirmation, and either re-selects that row or loads the new row into the controls. The
' start-date box shares iIdAccionSeleccionada and a RowFilter on
' myDataTableAplicacionesAccionesFechasInicio. CellClick sets both, validation and saving read
' them, and hiding the box clears them.
Option Explicit On
Option Strict On

Partial Public Class AplicacionesWebModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

#Region "Funciones"

''' <summary>
''' Returns False when the same row is picked again or the user keeps the old row, and True
''' otherwise. While bSeleccionandoRegistroAnterior is set, the body is skipped and True is
''' returned, so the re-selection below does not prompt again.
''' </summary>
Private Function CambioRegistroGrid(Optional ByVal comprobarSiHuboCambioDeRegistro As Boolean = True) As Boolean

Try
Dim blRetorno As Boolean = True

If Not bSeleccionandoRegistroAnterior Then

	Dim myDataRowActual As DataRow = Recursos.Comun.ControlUX.CogeRegistroActual(uxgrdAccionesFormativas)

	If comprobarSiHuboCambioDeRegistro Then
		' Compares references, not values, so only re-selecting the very same DataRow counts as
		' "no change of record".
		If Not myDataRowAccionSeleccionada Is Nothing AndAlso myDataRowAccionSeleccionada Is myDataRowActual Then
			Return False
		End If
	End If

	' Rows marked Deleted are skipped, because reading their fields throws.
	If Not myDataRowAccionSeleccionada Is Nothing AndAlso myDataRowAccionSeleccionada.RowState <> DataRowState.Deleted Then
		' A failed conversion here, such as DBNull in a column, is swallowed and leaves blRetorno
		' True, so the new row is loaded without prompting.
		Try
			If CInt(myDataRowAccionSeleccionada(uxColumnIdAccionFormativa.DataPropertyName)) = uxfndAccionFormativa.Valor Then
				If CInt(myDataRowAccionSeleccionada(uxColumnActivo.DataPropertyName)) = CInt(uxcmbActiva.Valor) Then
					If CInt(myDataRowAccionSeleccionada(uxColumnRecomendado.DataPropertyName)) = CInt(uxcmbRecomendada.Valor) Then
						If CInt(myDataRowAccionSeleccionada(uxColumnOferta.DataPropertyName)) = CInt(uxcmbOferta.Valor) Then
							If CDec(myDataRowAccionSeleccionada(uxColumnPrecio.DataPropertyName)) = uxnudPrecio.Valor Then
								If CDec(myDataRowAccionSeleccionada(uxColumnPrecioOferta.DataPropertyName)) = uxnudPrecioOferta.Valor Then
									If CInt(myDataRowAccionSeleccionada(uxColumnGestionBonificacionEspecifica.DataPropertyName)) = CInt(uxcmbGestionBonificacionEspecifica.Valor) Then
										If CDec(myDataRowAccionSeleccionada(uxColumnImporteIncrementoGestionBonificacion.DataPropertyName)) = uxnudImporteIncrementoGestionBonificacionAccion.Valor Then
											' A null or empty type on either side counts as 0, so
											' null in the row and no selection in the combo count
											' as equal.
											If CInt(Recursos.Comun.Datos.IsNullOrNothingOrEmpty(myDataRowAccionSeleccionada(uxColumnIdTipoIncrementoGestionBonificacion.DataPropertyName), 0)) = CInt(Recursos.Comun.Datos.IsNullOrNothingOrEmpty(uxcmbIdTipoIncrementoGestionBonificacionAccion.Valor, 0)) Then
												'No hay cambios: no pedir confirmación...
												GoTo NoPedirConfirmacion
												'NO hacer "Return False", porque hay que reseleccionar el registro, para que se sigan los cambios en "myDataRowAccionSeleccionada" respecto al último guardado...
											End If
										End If
									End If
								End If
							End If
						End If
					End If
				End If
			End If

			'HAY CAMBIOS: pedir confirmación...
			If MsgBox("Ha realizado cambios en la acción seleccionada anteriormente (" & CStr(myDataRowAccionSeleccionada(uxColumnNombreAccionFormativa.DataPropertyName)) & "). ¿Desea continuar con la acción actual sin guardar los cambios en dicha acción?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Atención") = MsgBoxResult.No Then
				blRetorno = False
			End If
NoPedirConfirmacion:
		Catch ex As Exception
			'NO hacer nada: seguir...
		End Try
	End If

	' The user chose to stay on the previous row.
	If Not blRetorno Then

		' The flag is raised around SeleccionaRegistro because moving the grid selection can call
		' this method again. It must be lowered afterwards or later selection changes would be
		' ignored.
		bSeleccionandoRegistroAnterior = True
		'Seleccionamos (y mantenemos) el mismo "registro grid" que estaba seleccionado...
		Recursos.Comun.ControlUX.SeleccionaRegistro(uxgrdAccionesFormativas, uxColumnIdAccionFormativa.Name, CInt(myDataRowAccionSeleccionada(uxColumnIdAccionFormativa.DataPropertyName)))
		bSeleccionandoRegistroAnterior = False

	Else
		'En esta parte del código se modifica la variable de grupo - así deja de entrar cuando no hay cambios
		myDataRowAccionSeleccionada = myDataRowActual

		' With no current grid row, the edit controls keep their old values. Only the reference is
		' cleared.
		If Not myDataRowAccionSeleccionada Is Nothing Then

			'Seleccionar los valores del registro seleccionado
			Recursos.Comun.ControlUX.PonerValor(CInt(myDataRowAccionSeleccionada(uxColumnIdAccionFormativa.DataPropertyName)), CStr(myDataRowAccionSeleccionada(uxColumnNombreLargoAccionFormativa.DataPropertyName)), uxfndAccionFormativa)
			Recursos.Comun.ControlUX.PonerValor(CInt(myDataRowAccionSeleccionada(uxColumnActivo.DataPropertyName)), uxcmbActiva)
			Recursos.Comun.ControlUX.PonerValor(CInt(myDataRowAccionSeleccionada(uxColumnRecomendado.DataPropertyName)), uxcmbRecomendada)
			Recursos.Comun.ControlUX.PonerValor(CInt(myDataRowAccionSeleccionada(uxColumnOferta.DataPropertyName)), uxcmbOferta)
			Recursos.Comun.ControlUX.PonerValor(CDec(myDataRowAccionSeleccionada(uxColumnPrecio.DataPropertyName)), uxnudPrecio)
			Recursos.Comun.ControlUX.PonerValor(CDec(myDataRowAccionSeleccionada(uxColumnPrecioOferta.DataPropertyName)), uxnudPrecioOferta)
			Recursos.Comun.ControlUX.PonerValor(myDataRowAccionSeleccionada(uxColumnUrlPlataforma.DataPropertyName), uxtxtUrlPlataformaPorAccion)
			Recursos.Comun.ControlUX.PonerValor(CInt(myDataRowAccionSeleccionada(uxColumnGestionBonificacionEspecifica.DataPropertyName)), uxcmbGestionBonificacionEspecifica)
			Recursos.Comun.ControlUX.PonerValor(CDec(myDataRowAccionSeleccionada(uxColumnImporteIncrementoGestionBonificacion.DataPropertyName)), uxnudImporteIncrementoGestionBonificacionAccion)
			Recursos.Comun.ControlUX.PonerValor(myDataRowAccionSeleccionada(uxColumnIdTipoIncrementoGestionBonificacion.DataPropertyName), uxcmbIdTipoIncrementoGestionBonificacionAccion)

		End If

		' Validation marks from the previous row no longer apply to the values just loaded.
		uxErrorProvider.Clear()

	End If

End If

Return blRetorno

Catch ex As Exception
' On failure the guard flag is reset and True returned, so the grid is never left locked on a row.
Recursos.Comun.ControlErrores.Log(ex, Me)
bSeleccionandoRegistroAnterior = False
Return True
End Try
End Function

#End Region

#Region "Eventos"

''' <summary>
''' Opens the start-date box only for clicks in the start-date column on a real row. Any other click
''' clears the selected action and removes the date filter.
''' </summary>
Private Sub uxgrdAccionesFormativas_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles uxgrdAccionesFormativas.CellClick
Dim myDataRowActual As DataRow = Recursos.Comun.ControlUX.CogeRegistroActual(uxgrdAccionesFormativas)
If e.ColumnIndex = uxColumnFechasInicio.Index AndAlso Not myDataRowActual Is Nothing Then
iIdAccionSeleccionada = CInt(myDataRowActual("IdAccionFormativa"))
CargarGridFechasInicio()
' Places the box to the left of the clicked cell and lower by half its own height. For a cell at
' (400, 120) and a 200×100 box, the location is (200, 170).
uxgbxFechasInicio.Location = New Point(uxgrdAccionesFormativas.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True).Location.X - uxgbxFechasInicio.Width, uxgrdAccionesFormativas.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True).Location.Y + CInt(uxgbxFechasInicio.Height / 2))
uxgbxFechasInicio.Visible = True
uxgbxFechasInicio.Focus()
Else
iIdAccionSeleccionada = 0
myDataTableAplicacionesAccionesFechasInicio.DefaultView.RowFilter = String.Empty
End If
End Sub

Private Sub uxbtnAñadirFechaInicio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnAñadirFechaInicio.Click
        Try
            ' Validation must pass before anything is written. It checks that an action is
            ' selected and that the date is not already listed.
            If Not ValidacionFechaInicio(TipoAccionLinea.Nuevo) Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            GuardarDatosFechaInicio(TipoAccionLinea.Nuevo)
            ' Re-applies the filter and binding so the new row shows at once.
            CargarGridFechasInicio()
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

Private Sub uxbtnEliminarFechaInicio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxbtnEliminarFechaInicio.Click
Try
Dim myDataRow As DataRow = Recursos.Comun.ControlUX.CogeRegistroActual(uxgrdFechasInicio)
If myDataRow Is Nothing Then
	uxErrorProvider.SetError(uxbtnEliminarFechaInicio, "Por favor, seleccione un registro.")
	Exit Sub
End If
If MsgBox("¿Confirma la eliminación del registro seleccionado?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Confirmación") = MsgBoxResult.Yes Then
	' Deletes through the grid's bound DataRowView. For rows already stored, DataRow.Delete only
	' marks them Deleted, which validation then ignores.
	CType(uxgrdFechasInicio.CurrentRow.DataBoundItem, DataRowView).Row.Delete()
End If
Catch ex As Exception
Recursos.Comun.ControlErrores.Log(ex, Me)
End Try
End Sub

Private Sub CargarGridFechasInicio()
Try
' Shows only the dates of the selected action, for example "IdAccionFormativa = 7". With 0, only
' rows whose id is 0 are shown.
myDataTableAplicacionesAccionesFechasInicio.DefaultView.RowFilter = "IdAccionFormativa = " & iIdAccionSeleccionada
uxgrdFechasInicio.AutoGenerateColumns = False
uxgrdFechasInicio.DataSource = myDataTableAplicacionesAccionesFechasInicio.DefaultView
uxgrdFechasInicio.BorderStyle = BorderStyle.FixedSingle
Catch ex As Exception
Recursos.Comun.ControlErrores.Log(ex, Me)
End Try
End Sub

''' <summary>
''' Hides the box and resets the shared selection and filter, which CellClick sets up again the next
''' time it opens.
''' </summary>
Private Sub OcultarGroupBoxFechasInicio()
Try
uxgbxFechasInicio.Visible = False
iIdAccionSeleccionada = 0
myDataTableAplicacionesAccionesFechasInicio.DefaultView.RowFilter = String.Empty
Catch ex As Exception
Recursos.Comun.ControlErrores.Log(ex, Me)
End Try
End Sub

Private Function ValidacionFechaInicio(ByVal myTipoAccionLinea As TipoAccionLinea) As Boolean
Dim blRetorno As Boolean = False
Dim blYaIntroducido As Boolean = False
Try
blRetorno = True
' Both error marks are always set or cleared, so marks from an earlier attempt do not remain.
If iIdAccionSeleccionada = 0 Then
        uxErrorProvider.SetError(uxgrdAccionesFormativas, "Por favor, selecciona una acción formativa.")
        blRetorno = False
Else
	uxErrorProvider.SetError(uxgrdAccionesFormativas, String.Empty)
End If
For Each myDataRowFechaInicio As DataRow In myDataTableAplicacionesAccionesFechasInicio.Rows
	' Scans the whole table, not the filtered view, matching on the selected action and skipping
	' Deleted rows.
	If myDataRowFechaInicio.RowState <> DataRowState.Deleted AndAlso CInt(Recursos.Comun.Datos.IsNull(myDataRowFechaInicio("IdAccionFormativa"), 0)) = iIdAccionSeleccionada Then
		' The duplicate check compares the stored date's string form with the picker's short date
		' string, so only the date part is compared.
		If CStr(Recursos.Comun.Datos.IsNull(myDataRowFechaInicio("FechaInicio"), "")) = uxpckFechaInicio.Valor.ToShortDateString Then
			blYaIntroducido = True
			Exit For
		End If
	End If
Next myDataRowFechaInicio
        If blYaIntroducido Then
	uxErrorProvider.SetError(uxgrdFechasInicio, "Esta fecha de inicio ya está en la lista. No puede añadirla de nuevo.")
	blRetorno = False
	' Exit Function returns the function's default value, False, not blRetorno.
	Exit Function
Else
	uxErrorProvider.SetError(uxgrdFechasInicio, String.Empty)
End If
Catch ex As Exception
blRetorno = False
Recursos.Comun.ControlErrores.Log(ex, Me, True, "[ValidacionFechaInicio]")
End Try
Return blRetorno
End Function

''' <summary>
''' For Nuevo, a fresh row is filled and then added to the table. Otherwise, the current row of the
''' date grid is edited in place. If no row is current, the assignment throws and the error is
''' logged.
''' </summary>
Private Sub GuardarDatosFechaInicio(ByVal myTipoAccionLinea As TipoAccionLinea)
Dim myDataRowFechaInicio As DataRow

Try

If myTipoAccionLinea = TipoAccionLinea.Nuevo Then
	myDataRowFechaInicio = myDataTableAplicacionesAccionesFechasInicio.NewRow
Else
	myDataRowFechaInicio = Recursos.Comun.ControlUX.CogeRegistroActual(uxgrdFechasInicio)
End If

myDataRowFechaInicio(uxColumnFIIdAccionFormativa.DataPropertyName) = iIdAccionSeleccionada
myDataRowFechaInicio(uxColumnFIFechaInicio.DataPropertyName) = uxpckFechaInicio.Valor

If myTipoAccionLinea = TipoAccionLinea.Nuevo Then
	myDataTableAplicacionesAccionesFechasInicio.Rows.Add(myDataRowFechaInicio)
End If

Catch ex As Exception
Recursos.Comun.ControlErrores.Log(ex, Me, True, "[GuardarDatosLinea]")
End Try

End Sub

Private Sub uxgbxFechasInicio_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxgbxFechasInicio.LostFocus
End Sub

''' <summary>
''' Returning to the action grid, or giving focus to the form, closes the start-date box.
''' </summary>
Private Sub uxgrdAccionesFormativas_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxgrdAccionesFormativas.GotFocus
OcultarGroupBoxFechasInicio()
End Sub

#End Region

Private Sub AplicacionesWebModiForm_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
OcultarGroupBoxFechasInicio()
End Sub

End Class
