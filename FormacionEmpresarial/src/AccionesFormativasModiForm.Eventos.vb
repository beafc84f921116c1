' Drives the edit form for a training action: it builds the search parameters for the assignment
' panels (diplomas, materials, surveys), fills filter lists, and shows or hides cost and hours
' fields by the selected type and modality. Modal picker forms return rows that are copied into
' the form's in-memory tables for sectors, participants and e-learning contents. Removing a row
' uses the grid's current record. Each panel raises a PreCarga event before it loads, and the
' handlers add the parameters at that moment, so what loads depends on whether Me.Id is 0. The
' fields bMostrarTabPlataforma, bCargado and bCodigoModificado carry state between handlers.
Partial Public Class AccionesFormativasModiForm
	Inherits Recursos.Comun.ControlUX.GalvaraFormModi

#Region " Eventos Formulario "

	''' <summary>
	''' Rebuilds the available-diplomas query on every click. Assigned IDs are excluded, the
	''' optional filters are added only when ticked, and the current modality and the diploma flag
	''' are always sent. The panel loads only after every parameter is in place.
	''' </summary>
	Private Sub uxbtnBuscarDiplomas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarDiplomas.Click
		Try
			Cursor = Cursors.WaitCursor

			' Clearing first makes each search start only from the parameters added below, because
			' the exclusion, modality and diploma parameters are added unconditionally on every
			' click.
			uxpnlDiplomas.ParametrosSelectDisponibles.Parametros.Clear()

			'cogemos los documentos ya asignados
			Dim IdsDiplomas As String = CreaListaEnteros(uxpnlDiplomas.GridAsignados, "IdDocumento", ",")

			'Seleccion de documentacion para el curso
			uxpnlDiplomas.ParametrosSelectDisponibles.Parametros.Add("@IdsDocumentos", IIf(String.IsNullOrEmpty(IdsDiplomas), DBNull.Value, IdsDiplomas))

			' An unticked filter adds no parameter at all, rather than an empty one.
			If uxfltNombreDiploma.Checked Then uxpnlDiplomas.ParametrosSelectDisponibles.Parametros.Add("@Nombre", uxfltNombreDiploma.Valor)

			If uxfltTipoDiploma.Checked Then
				' The ID list is built from the type filter's list box and sent as a single
				' delimited string.
				Dim listaIdsDiplomas As String = CreaListaEnteros(uxfltTipoDiploma.ListBox)

				uxpnlDiplomas.ParametrosSelectDisponibles.Parametros.Add("@IdsTipoDocumentos", listaIdsDiplomas)
			End If
			' The modality comes from the combo's current value, which may not be saved yet, so
			' the available diplomas follow whatever modality is on screen.
			uxpnlDiplomas.ParametrosSelectDisponibles.Parametros.Add("@IdTipoModalidad", uxcmbIdTipoModalidad.SelectedValue)
			' Si marks this as the diploma search. The documents panel sends No for the same flag,
			' so the two panels split one set of records.
			uxpnlDiplomas.ParametrosSelectDisponibles.Parametros.Add("@EsDiploma", RecursosFE.ComunFE.Datos.TipoBooleano.Si)

			uxpnlDiplomas.CargaDatosDisponibles()

			Cursor = Cursors.Default

		Catch ex As Exception
			' Errors are only logged. This handler shows the user no message.
			Log(ex, Me)
		End Try

	End Sub

	''' <summary>
	''' Follows the same pattern as the diploma search, but excludes the IdManual values already in
	''' the assigned grid.
	''' </summary>
	Private Sub uxbtnBuscarMateriales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarMateriales.Click
		Try
			Cursor = Cursors.WaitCursor

			uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Clear()

			'cogemos los documentos ya asignados

			Dim IdsMateriales As String = CreaListaEnteros(uxpnlMateriales.GridAsignados, "IdManual", ",")

			'Seleccion de documentacion para el material
			uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Add("@IdsManuales", IIf(String.IsNullOrEmpty(IdsMateriales), DBNull.Value, IdsMateriales))

			If uxfltNombreMaterial.Checked Then uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Add("@Nombre", uxfltNombreMaterial.Valor)
			' The number filter supplies its own parameter name instead of a literal one, unlike
			' the other filters here.
			If uxfltNumeroMaterial.Checked Then uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Add(uxfltNumeroMaterial.NombreParametro, uxfltNumeroMaterial.Valor)
			If uxfltActivo.Checked Then uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Add("@Activo", uxfltActivo.Valor)

			If uxfltTipoManual.Checked Then
				Dim listaIdsMaterial As String = CreaListaEnteros(uxfltTipoManual.ListBox)
				' The selected manual types are passed as one delimited string of integers.
				uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Add("@IdsTipoManual", listaIdsMaterial)
			End If

			uxpnlMateriales.CargaDatosDisponibles()

			Cursor = Cursors.Default

		Catch ex As Exception
			Log(ex, Me)
		End Try
	End Sub

	''' <summary>
	''' Survey search: already assigned surveys are excluded by IdEncuesta, and the name,
	''' associated-to and performed-by filters are added only when ticked.
	''' </summary>
	Private Sub uxbtnBuscarEncuestas_Click(sender As System.Object, e As System.EventArgs) Handles uxbtnBuscarEncuestas.Click
		Try
			Cursor = Cursors.WaitCursor

			uxpnlEncuestas.ParametrosSelectDisponibles.Parametros.Clear()

			Dim CadenaIdsEncuesta As String = CreaListaEnteros(uxpnlEncuestas.GridAsignados, "IdEncuesta", ",")

			' When no survey is assigned, the list is empty and DBNull is sent instead of an empty
			' string.
			uxpnlEncuestas.ParametrosSelectDisponibles.Parametros.Add("@CadenaIdsEncuestaNotIn", IIf(String.IsNullOrEmpty(CadenaIdsEncuesta), DBNull.Value, CadenaIdsEncuesta))

			If uxfltEncuestasNombre.Checked Then uxpnlEncuestas.ParametrosSelectDisponibles.Parametros.Add("@Nombre", uxfltEncuestasNombre.Valor)
			If uxfltEncuestasAsociadoA.Checked Then uxpnlEncuestas.ParametrosSelectDisponibles.Parametros.Add("@AsociadoA", uxfltEncuestasAsociadoA.Valor)
			If uxfltEncuestasRealizadaPor.Checked Then uxpnlEncuestas.ParametrosSelectDisponibles.Parametros.Add("@RealizadoPor", uxfltEncuestasRealizadaPor.Valor)

			uxpnlEncuestas.CargaDatosDisponibles()

			Cursor = Cursors.Default
		Catch ex As Exception
			Log(ex, Me)
		End Try
	End Sub

	''' <summary>
	''' Lets CargaFiltro enable or disable the name text box according to the checkbox.
	''' </summary>
	Private Sub uxchkNombreDocumento_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkNombreDocumento.CheckedChanged
		CargaFiltro(uxchkNombreDocumento, uxtxtNombreDocumento)
	End Sub

	''' <summary>
	''' Fills the document sub-type filter list from up_fe_Tipos_Select, restricted by definition
	''' type, with Nombre as the display text and IdTipo as the value.
	''' </summary>
	Private Sub uxchkTipoDocumento_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkTipoDocumento.CheckedChanged
		Dim gParam As New GestorParametros
		Try
			gParam.Add("IdTipoDefinicion", RecursosFE.ComunFE.Datos.TipoDefinicion.SubTipoDocumento)
			CargaFiltro(uxchkTipoDocumento, uxlstTipoDocumento, "up_fe_Tipos_Select", "Nombre", "IdTipo", gParam)
		Catch ex As Exception
			Log(ex, Me)
		End Try
	End Sub
	Private Sub uxchkNombreDocumentacion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkNombreDocumentacion.CheckedChanged
		CargaFiltro(uxchkNombreDocumentacion, uxtxtNombreDocumentacion)
	End Sub

	''' <summary>
	''' Does the same as the sub-type filter, but with the documentation definition type.
	''' </summary>
	Private Sub uxchkTipoDocumentacion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkTipoDocumentacion.CheckedChanged
		Dim gParam As New GestorParametros
		Try
			gParam.Add("IdTipoDefinicion", RecursosFE.ComunFE.Datos.TipoDefinicion.TipoDocumentacion)
			CargaFiltro(uxchkTipoDocumentacion, uxlstTipoDocumentacion, "up_fe_Tipos_Select", "Nombre", "IdTipo", gParam)
		Catch ex As Exception
			Log(ex, Me)
		End Try
	End Sub

	''' <summary>
	''' Chooses which cost field is visible from the training action type. AMedida shows the
	''' delivery cost and the euro label; Catalogo shows the per-student cost.
	''' </summary>
	Private Sub uxcmbTipoAccionFormativa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxcmbTipoAccionFormativa.SelectedIndexChanged
		Try

			If CInt(uxcmbTipoAccionFormativa.SelectedValue) = RecursosFE.ComunFE.Datos.TipoAccionFormativa.AMedida Then
				uxlblCostesAlumno.Visible = False
				uxnumCostesAlumno.Visible = False
				uxlblCostesImparticion.Visible = True
				uxnumCostesImparticion.Visible = True
				uxlblEuros.Visible = True

			ElseIf CInt(uxcmbTipoAccionFormativa.SelectedValue) = RecursosFE.ComunFE.Datos.TipoAccionFormativa.Catalogo Then
				uxlblCostesAlumno.Visible = True
				uxnumCostesAlumno.Visible = True
				uxlblCostesImparticion.Visible = False
				uxnumCostesImparticion.Visible = False
				uxlblEuros.Visible = False

			ElseIf CInt(uxcmbTipoAccionFormativa.SelectedValue) = 82 Then
				uxlblCostesAlumno.Visible = False
				uxnumCostesAlumno.Visible = False
				uxlblCostesImparticion.Visible = True
				uxnumCostesImparticion.Visible = True
				uxlblEuros.Visible = True
			End If

		Catch ex As Exception
			Log(ex, Me)
		End Try
	End Sub

	''' <summary>
	''' Opens the sector picker in assignment mode, passing the IDs already in myDataTableSector as
	''' a comma list. Each returned row is appended with its three columns copied.
	''' </summary>
	Private Sub uxbtnAsignar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnAsignar.Click
		Dim FormularioSectorPlanForm As SectoresPlanesForcemForm = New SectoresPlanesForcemForm
		Dim i As Integer
		Dim lColSelect As List(Of DataRow)
		Dim cadenas As String
		Try

			FormularioSectorPlanForm.Asignar = True
			cadenas = Recursos.Comun.Datos.CreaListaValores(myDataTableSector, "IdSectorPlanForcem", ","c)
			FormularioSectorPlanForm.CadenaIds = cadenas
			' ShowDialog blocks, so Seleccion is read only after the picker closes.
			FormularioSectorPlanForm.ShowDialog()
			lColSelect = FormularioSectorPlanForm.Seleccion
			' When the picker returns Nothing, the sector table is left unchanged.
			If Not IsNothing(lColSelect) Then
				For i = 0 To lColSelect.Count - 1
					' A blank row is added first and then filled through the last index. Columns
					' other than the three copied keep their defaults.
					myDataTableSector.Rows.Add(myDataTableSector.NewRow)
					myDataTableSector.Rows(myDataTableSector.Rows.Count - 1)("IdSectorPlanForcem") = lColSelect(i)("IdSectorPlanForcem")
					myDataTableSector.Rows(myDataTableSector.Rows.Count - 1)("CodigoSector") = lColSelect(i)("CodigoSector")
					myDataTableSector.Rows(myDataTableSector.Rows.Count - 1)("Denominacion") = lColSelect(i)("Denominacion")
				Next
			End If
		Catch ex As Exception
			Log(ex, Me)
		Finally
			' Runs even when an error occurred, so the picker is always disposed.
			FormularioSectorPlanForm.Dispose()
		End Try
	End Sub

	''' <summary>
	''' Removes the sector row under the grid cursor, and warns instead when no row is current.
	''' </summary>
	Private Sub uxbtnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnEliminar.Click
		Dim row As DataRow

		Try
			row = CogeRegistroActual(uxgrdSector)
			If row Is Nothing Then
				MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Eliminar sector.")
				Exit Sub
			End If
			EliminarRegistro(uxgrdSector)

		Catch ex As Exception
			Log(ex, Me)
		End Try

	End Sub

	''' <summary>
	''' Validates the company name and the participant count before adding a participant row.
	''' </summary>
	Private Sub uxbtnAñadirParticipante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnAñadirParticipante.Click
		Dim bError As Boolean = False

		Try
			'comprobar que no esta vacia la combo
			If (String.IsNullOrEmpty(uxtxtNombre.Text)) Then
				' The name error is attached to the add button, not to the text box. Both checks
				' run before the exit, so both errors can show at once.
				uxErrorProvider.SetError(uxbtnAñadirParticipante, "Por favor, introduzca un nombre a la empresa.")
				bError = True
			Else
				uxErrorProvider.SetError(uxbtnAñadirParticipante, String.Empty)
			End If

			' Checks the control's text, not its numeric value, so text that is not numeric is
			' caught here.
			If (Not IsNumeric(uxNumericUpDownParticipantes.Text)) Then
				uxErrorProvider.SetError(uxNumericUpDownParticipantes, "Por favor, introduzca el número de participantes")
				bError = True
			Else
				uxErrorProvider.SetError(uxNumericUpDownParticipantes, String.Empty)
			End If


			' On any validation error, nothing is added and the inputs keep their text.
			If bError Then Exit Sub

			myDataTableParticipantes.Rows.Add(myDataTableParticipantes.NewRow)
			' Links the new row to the current action's Id.
			myDataTableParticipantes.Rows(myDataTableParticipantes.Rows.Count - 1)("IdAccionFormativa") = Me.Id
			myDataTableParticipantes.Rows(myDataTableParticipantes.Rows.Count - 1)("Nombre") = Me.uxtxtNombre.Text.Trim
			' The count is stored as trimmed text. Converting it to the column's type is left to
			' the DataTable.
			myDataTableParticipantes.Rows(myDataTableParticipantes.Rows.Count - 1)("Participantes") = Me.uxNumericUpDownParticipantes.Text.Trim

			' Resets the inputs for the next entry, but only after a row was added.
			uxtxtNombre.Text = String.Empty
			uxNumericUpDownParticipantes.Text = "0"

		Catch ex As Exception
			Log(ex, Me)
		End Try
	End Sub

	Private Sub uxbtnEliminarParticipante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnEliminarParticipante.Click
		Dim row As DataRow
		Try
			row = CogeRegistroActual(uxgrdParticipantes)
			If row Is Nothing Then
				MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Eliminar participante.")
				Exit Sub
			End If
			EliminarRegistro(uxgrdParticipantes)

		Catch ex As Exception
			Log(ex, Me)
		End Try
	End Sub

	''' <summary>
	''' Fills the description, modality, hours, contents and objectives from a template chosen in a
	''' modal picker.
	''' </summary>
	Private Sub uxbtnPlantillaAccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnPlantillaAccion.Click
		Dim PlantillaAccion As DataRow
		Dim dtPlantillas As DataTable
		Dim frmPlantillaAccion As PlantillaAccionForm = New PlantillaAccionForm

		Try
			frmPlantillaAccion.Asignar = True
			frmPlantillaAccion.ShowDialog()
			PlantillaAccion = frmPlantillaAccion.Seleccion

			If Not IsNothing(PlantillaAccion) Then
				uxtxtDenominacion.Text = PlantillaAccion("Denominacion")
				' The template's modality ID is shifted by 8 to match the combo's values. For
				' example, IdModalidad 1 selects 9. Setting it first raises the modality handler,
				' which sets field visibility before the hours are written.
				uxcmbIdTipoModalidad.SelectedValue = CInt(PlantillaAccion("IdModalidad")) + 8
				' Each hours assignment raises ActualizaHorasTotales, so the total is recomputed
				' as the hours are filled in.
				uxnumHorasPresenciales.Valor = PlantillaAccion("HorasPresenciales")
				uxnumHorasDistancia.Valor = PlantillaAccion("HorasDistancia")
				uxnumHorasTeleformacion.Valor = PlantillaAccion("HorasTeleformacion")
				' A second query produces the contents and objectives text for the chosen
				' template.
				dtPlantillas = Recursos.Comun.Datos.Select("up_fe_PlantillaAccion_Select_GeneraTexto", _
									   "@IdPlantilla", PlantillaAccion("IdPlantillaAccion"))

				' Only the first returned row is used. When no row comes back, the two text boxes
				' are left unchanged.
				If dtPlantillas.Rows.Count > 0 Then
					uxtxtContenidos.Text = dtPlantillas.Rows(0).Item("Contenidos")
					uxtxtObjetivos.Text = dtPlantillas.Rows(0).Item("Objetivos")
				End If
			End If


		Catch ex As Exception
			Log(ex, Me)
		Finally
			frmPlantillaAccion.Dispose()
		End Try
	End Sub

    ''' <summary>
    ''' When Id is 0, the panel switches to the standard-documentation procedure, filtered by the
    ''' Documentacion origin type. Otherwise it loads by the action's Id.
    ''' </summary>
    Private Sub uxpnlDocumentacion_PreCargaAsignados(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlDocumentacion.PreCargaAsignados
        If Me.Id = 0 Then
            Me.uxpnlDocumentacion.ProcSelectAsignados = "up_fe_DocumentosDocumentacionEstandar_Select_Asignadas"
            Me.uxpnlDocumentacion.ParametrosSelectAsignados.Parametros.Add("@IdTipo", CInt(RecursosFE.ComunFE.Datos.TipoOrigenDocumento.Documentacion))
        Else
            uxpnlDocumentacion.ParametrosSelectAsignados.Parametros.Add("@IdAccionFormativa", Id)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same rule as documentation. With a non-zero Id, it also sends EsDiploma No so
    ''' that diplomas stay in their own panel.
    ''' </summary>
    Private Sub uxpnlDocumentos_PreCargaAsignados(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlDocumentos.PreCargaAsignados
        If Me.Id = 0 Then
            Me.uxpnlDocumentos.ProcSelectAsignados = "up_fe_DocumentosDocumentacionEstandar_Select_Asignadas"
            Me.uxpnlDocumentos.ParametrosSelectAsignados.Parametros.Add("@IdTipo", CInt(RecursosFE.ComunFE.Datos.TipoOrigenDocumento.Documento))
        Else
            uxpnlDocumentos.ParametrosSelectAsignados.Parametros.Add("@IdAccionFormativa", Id)
            uxpnlDocumentos.ParametrosSelectAsignados.Parametros.Add("@EsDiploma", Datos.TipoBooleano.No)
        End If
    End Sub

    ''' <summary>
    ''' Always filters by Id and EsDiploma Si, even when Id is 0.
    ''' </summary>
    Private Sub uxpnlDiplomas_PreCargaAsignados(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlDiplomas.PreCargaAsignados
        uxpnlDiplomas.ParametrosSelectAsignados.Parametros.Add("@IdAccionFormativa", Id)
        uxpnlDiplomas.ParametrosSelectAsignados.Parametros.Add("@EsDiploma", Datos.TipoBooleano.Si)
    End Sub

	''' <summary>
	''' The assigned and available agrupation lists are both scoped to the current action's Id.
	''' </summary>
	Private Sub uxpnlAgrupaciones_PreCargaAsignados(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlAgrupaciones.PreCargaAsignados
		uxpnlAgrupaciones.ParametrosSelectAsignados.Parametros.Add("@IdAccionFormativa", Me.Id)
	End Sub

	Private Sub uxpnlAgrupaciones_PreCargaDisponibles(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlAgrupaciones.PreCargaDisponibles
		uxpnlAgrupaciones.ParametrosSelectDisponibles.Parametros.Add("@IdAccionFormativa", Me.Id)
	End Sub

	''' <summary>
	''' The materials panel loads its assigned rows by the current action's Id.
	''' </summary>
	Private Sub uxpnlMateriales_PreCargaAsignados(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlMateriales.PreCargaAsignados
		uxpnlMateriales.ParametrosSelectAsignados.Parametros.Add("@IdAccionFormativa", Me.Id)
	End Sub

	''' <summary>
	''' One handler serves all three hours controls and sums them regardless of visibility. For
	''' example, 10 presential, 5 distance and 0 e-learning hours give "15".
	''' </summary>
	Private Sub ActualizaHorasTotales(ByVal sender As Object, ByVal e As System.EventArgs) _
		Handles uxnumHorasPresenciales.ValueChanged, uxnumHorasDistancia.ValueChanged, uxnumHorasTeleformacion.ValueChanged

		uxtxtHorasTotales.Valor = CStr(uxnumHorasPresenciales.Valor + uxnumHorasDistancia.Valor + uxnumHorasTeleformacion.Valor)

	End Sub

	' Controla la visualización de las horas en función del tipo de modalidad seleccionada
	Private Sub uxcmbIdTipoModalidad_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxcmbIdTipoModalidad.SelectedIndexChanged
		' Sets which hours fields are visible, the shown total, the level combo and the platform
		' tab from the selected modality.
		Dim iIdTipoModalidad As Integer
		Try
			' With no selection, only the tab line below runs, and it reuses the previous value of
			' bMostrarTabPlataforma.
			If uxcmbIdTipoModalidad.SelectedIndex <> -1 Then
				iIdTipoModalidad = CType(uxcmbIdTipoModalidad.SelectedValue, Integer)

				Select Case iIdTipoModalidad
					Case RecursosFE.ComunFE.Datos.eTipoModalidad.Presencial ' Presencial
						uxnumHorasPresenciales.Visible = True
						uxnumHorasDistancia.Visible = False
						uxnumHorasTeleformacion.Visible = False
						' For Presencial, the total shows only presential hours at first. The next
						' hours change recomputes it as the sum of all three, so 10 presential
						' with a hidden 5 distance shows 10 first and 17 after editing to 12.
						uxtxtHorasTotales.Valor = CStr(uxnumHorasPresenciales.Valor)
						bMostrarTabPlataforma = False
					Case RecursosFE.ComunFE.Datos.eTipoModalidad.ADistancia ' A distancia
						uxnumHorasPresenciales.Visible = False
						uxnumHorasDistancia.Visible = True
						uxnumHorasTeleformacion.Visible = False
						' For ADistancia, all three values are summed, hidden ones included.
						uxtxtHorasTotales.Valor = CStr(uxnumHorasDistancia.Valor + uxnumHorasPresenciales.Valor + uxnumHorasTeleformacion.Valor)
						bMostrarTabPlataforma = False
					Case RecursosFE.ComunFE.Datos.eTipoModalidad.Mixta ' Mixta
						uxnumHorasPresenciales.Visible = True
						uxnumHorasDistancia.Visible = True
						uxnumHorasTeleformacion.Visible = True
						uxtxtHorasTotales.Valor = CStr(uxnumHorasPresenciales.Valor + uxnumHorasDistancia.Valor + uxnumHorasTeleformacion.Valor)
						bMostrarTabPlataforma = True

					Case RecursosFE.ComunFE.Datos.eTipoModalidad.Teleformacion ' E-learning
						uxnumHorasPresenciales.Visible = False
						uxnumHorasDistancia.Visible = False
						uxnumHorasTeleformacion.Visible = True
						uxtxtHorasTotales.Valor = CStr(uxnumHorasTeleformacion.Valor)
						bMostrarTabPlataforma = True
				End Select


                ' The level is editable except for the distance and e-learning modalities. Those
                ' force it to NoAplica and lock it.
                If CInt(uxcmbIdTipoModalidad.SelectedValue) <> RecursosFE.ComunFE.Datos.eTipoModalidad.ADistancia And CInt(uxcmbIdTipoModalidad.SelectedValue) <> RecursosFE.ComunFE.Datos.eTipoModalidad.Teleformacion Then
                    uxcmbNivel.Enabled = True
                Else
                    uxcmbNivel.Enabled = False
                    uxcmbNivel.Valor = RecursosFE.ComunFE.Datos.TipoNivel.NoAplica

                End If

			End If

			' The flag is a field, so a modality outside the four cases keeps the tab state from
			' the previous selection.
			uxTabPagePlataforma.Enabled = bMostrarTabPlataforma

		Catch ex As Exception
			Log(ex, Me)
		End Try
	End Sub

	''' <summary>
	''' Marks the code as modified only after bCargado is set, so text written while the form loads
	''' does not count.
	''' </summary>
	Private Sub uxtxtCodigo_TextChangedTextBox(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxtxtCodigo.TextChangedTextBox
		If bCargado Then bCodigoModificado = True
	End Sub

	' uxcmbPublicarWeb cambia de valor
	Private Sub uxcmbPublicarWeb_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles uxcmbPublicarWeb.SelectedValueChanged
	End Sub

	' Añade el contenido indicado en la tabla de contenidos asociados a la acción formativa actual para poder ser guardado 
	Private Sub uxbtnAñadirContenidoElearning_Click(sender As System.Object, e As System.EventArgs) Handles uxbtnAñadirContenidoElearning.Click
		' Opens the e-learning contents picker in selection mode, excluding the contents already
		' listed. Each returned row is appended to myDataTableContenidosElearning.
		Dim frmContenidosElearning As New ContenidosElearningForm
		Try

			With frmContenidosElearning
				.ModoSeleccion = True
				' Only the IDs of visible grid rows are passed as exclusions.
				.CadenaIdsContenidosElearningNotIn = CreaListaEnterosVisibles(uxgrdContenidosElearning, uxColumnContenidosIdContenidoElearning.DataPropertyName, ",")

				.ShowDialog()

				If Not (.RegistrosSeleccionadosDataTable Is Nothing) Then
					For Each row As DataRow In .RegistrosSeleccionadosDataTable.Rows
						myDataTableContenidosElearning.Rows.Add(myDataTableContenidosElearning.NewRow)
						' Columns are addressed through each grid column's DataPropertyName, so
						' the picker's table and the local table must use the same column names.
						myDataTableContenidosElearning.Rows(myDataTableContenidosElearning.Rows.Count - 1)(uxColumnContenidosIdContenidoElearning.DataPropertyName) = row(uxColumnContenidosIdContenidoElearning.DataPropertyName)
						myDataTableContenidosElearning.Rows(myDataTableContenidosElearning.Rows.Count - 1)(uxColumnContenidosNombreContenido.DataPropertyName) = row(uxColumnContenidosNombreContenido.DataPropertyName)
						myDataTableContenidosElearning.Rows(myDataTableContenidosElearning.Rows.Count - 1)(uxColumnContenidosNombreProveedor.DataPropertyName) = row(uxColumnContenidosNombreProveedor.DataPropertyName)
					Next
				End If

			End With

		Catch ex As Exception
			Log(ex, Me)
		Finally
			' Runs in all cases, so the picker is disposed even after an error.
			frmContenidosElearning.Dispose()
		End Try

	End Sub

	' Borra el contenido indicado en la tabla de contenidos asociados a la acción formativa actual 
	Private Sub uxbtnEliminarContenidoElearning_Click(sender As System.Object, e As System.EventArgs) Handles uxbtnEliminarContenidoElearning.Click
		Dim drFilaSeleccionada As DataRow
		Try

			' Removal acts on the grid's current record. When there is none, a notice is shown and
			' nothing changes.
			drFilaSeleccionada = CogeRegistroActual(uxgrdContenidosElearning)

			If drFilaSeleccionada Is Nothing Then
				MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Atención")
				Exit Sub
			End If

			EliminarRegistro(uxgrdContenidosElearning)

		Catch ex As Exception
			Log(ex, Me)
		End Try

	End Sub

	''' <summary>
	''' Both focus-lost events reload the campus courses combo, so it may be reloaded more than once
	''' per focus change.
	''' </summary>
	Private Sub uxcmbCampus_LostFocus(sender As System.Object, e As System.EventArgs) Handles uxcmbCampus.LostFocusComboBox, uxcmbCampus.LostFocus
		CargarComboCursosCampus()
	End Sub

#End Region

End Class
