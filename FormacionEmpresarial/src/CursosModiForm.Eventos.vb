' These handlers drive a course edit form. They show or hide the schedule pickers, the subsidy
' date, the document filters and a hint about Latam sessions as checkboxes, combos and the start
' date change. When the user commits a training action or grouping on a new course (Id = 0), the
' platform course, material, document, documentation and diploma grids are replaced with defaults
' read from stored procedures for that action and grouping. Several handlers check the shared
' flags bCargando and bCargandoTiposProducto, so programmatic filling does not trigger them. The
' product type combo rebuilds the action list, so it has to be settled before the action combo is
' read.
Imports Recursos
Imports Recursos.Comun

Partial Public Class CursosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

#Region " Propiedades "

#End Region


#Region " Horarios "


    ''' <summary>
    ''' The three morning controls follow the checkbox only outside loading. While bCargando is
    ''' True, their visibility is whatever the loading code sets.
    ''' </summary>
    Private Sub uxchkMananaTE_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxchkMananaTE.CheckedChanged
        If Not bCargando Then
            Me.uxpckMananaTE.Visible = Me.uxchkMananaTE.Checked
            Me.uxlblMananaATE.Visible = Me.uxchkMananaTE.Checked
            Me.uxpckMananaATE.Visible = Me.uxchkMananaTE.Checked
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the morning handler, applied to the afternoon start and end pickers and the
    ''' label between them.
    ''' </summary>
    Private Sub uxchkTardeTE_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxchkTardeTE.CheckedChanged
        If Not bCargando Then
            Me.uxpckTardeTE.Visible = Me.uxchkTardeTE.Checked
            Me.uxlblTardeATE.Visible = Me.uxchkTardeTE.Checked
            Me.uxpckTardeATE.Visible = Me.uxchkTardeTE.Checked
        End If
    End Sub

#End Region


    ''' <summary>
    ''' Unlike the schedule handlers, this one has no bCargando guard, so a value set during loading
    ''' also updates the subsidy date controls.
    ''' </summary>
    Private Sub uxcmbBonificacion_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxcmbBonificacion.SelectedValueChanged
        ' Only TipoBonificacionCurso.Bonificado shows the subsidy date. Any other value, including a missing one that CInt
        ' turns into 0, hides it.
        If CInt(Me.uxcmbBonificacion.SelectedValue) = RecursosFE.ComunFE.Datos.TipoBonificacionCurso.Bonificado Then
            Me.uxlblFechaBonificacion.Visible = True
            Me.uxpckFechaBonificacion.Visible = True
        Else
            Me.uxlblFechaBonificacion.Visible = False
            Me.uxpckFechaBonificacion.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' bCargarHorario is set before CargarDatosModalidad runs, so the modality load that follows
    ''' can see it. Default grids are not loaded here; that happens in
    ''' AsignarConfiguracionPorDefecto on SelectionChangeCommitted, which WinForms raises only for
    ''' user picks.
    ''' </summary>
    Private Sub uxcmbAccionFormativa_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxcmbAccionFormativa.SelectedValueChanged
        If Not bCargando Then
            bCargarHorario = True
            CargarDatosModalidad()
            CargarDatosCampus()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the training action list on every product type change, unless
    ''' bCargandoTiposProducto says the type combo is itself being filled. Exceptions are logged
    ''' through ControlErrores.Log and not raised further.
    ''' </summary>
    Private Sub uxcmbTipoProducto_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxcmbTipoProducto.SelectedValueChanged
        Try
            If Not bCargandoTiposProducto Then
                ' IsNullOrNothing turns a missing selection into 0 before CInt, so an empty combo
                ' loads the unfiltered list. Only eTipoProducto.Producto_Latam adds @Latam = 1.
                If CInt(Datos.IsNullOrNothing(uxcmbTipoProducto.SelectedValue, 0)) = RecursosFE.ComunFE.Datos.eTipoProducto.Producto_Latam Then
                    ControlUX.CargaCombo(uxcmbAccionFormativa, "up_fe_AccionesFormativas_Select_Corto", "NombreLargo", "IdAccionFormativa", "@Latam", 1)
                Else
                    ControlUX.CargaCombo(uxcmbAccionFormativa, "up_fe_AccionesFormativas_Select_Corto", "NombreLargo", "IdAccionFormativa")
                End If
                ' Rebuilding the list would lose a fixed action, so a nonzero iIdAccionFormativa
                ' is reselected and the combo is locked. With iIdAccionFormativa = 0 the combo
                ' stays free and unselected by this code.
                If iIdAccionFormativa <> 0 Then
                    uxcmbAccionFormativa.SelectedValue = iIdAccionFormativa
                    uxcmbAccionFormativa.Enabled = False
                End If
            End If
            ' The grouping visibility update depends only on bCargando, so it still runs when
            ' bCargandoTiposProducto skipped the rebuild.
            If Not bCargando Then
                AlternaVisibilidadAgrupacion()
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The name filter textbox mirrors the checkbox and has no loading guard.
    ''' </summary>
    Private Sub uxchkNombreDocumento_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxchkNombreDocumento.CheckedChanged
        Me.uxtxtNombreDocumento.Visible = Me.uxchkNombreDocumento.Checked
    End Sub

    ''' <summary>
    ''' The type list is filled lazily, on the first change while it is still empty. Later toggles
    ''' only show or hide it, so earlier selections in it are kept.
    ''' </summary>
    Private Sub uxchkTipoDocumento_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxchkTipoDocumento.CheckedChanged
        If Me.uxlstTipoDocumento.Items.Count = 0 Then
            RecursosFE.ComunFE.Datos.CargaTipos(Me.uxlstTipoDocumento, RecursosFE.ComunFE.Datos.TipoDefinicion.TipoDocumentoCurso)
        End If
        Me.uxlstTipoDocumento.Visible = Me.uxchkTipoDocumento.Checked
    End Sub

    Private Sub uxchkNombreDocumentacion_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxchkNombreDocumentacion.CheckedChanged
        Me.uxtxtNombreDocumentacion.Visible = Me.uxchkNombreDocumentacion.Checked
    End Sub

    ''' <summary>
    ''' Same lazy fill as the document type list, using the TipoDocumentacionCurso definitions.
    ''' </summary>
    Private Sub uxchkTipoDocumentacion_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxchkTipoDocumentacion.CheckedChanged
        If Me.uxlstTipoDocumentacion.Items.Count = 0 Then
            RecursosFE.ComunFE.Datos.CargaTipos(Me.uxlstTipoDocumentacion, RecursosFE.ComunFE.Datos.TipoDefinicion.TipoDocumentacionCurso)
        End If
        Me.uxlstTipoDocumentacion.Visible = Me.uxchkTipoDocumentacion.Checked
    End Sub

    Private Sub uxchkNombreDiploma_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxchkNombreDiploma.CheckedChanged
        Me.uxtxtNombreDiploma.Visible = Me.uxchkNombreDiploma.Checked
    End Sub

    ''' <summary>
    ''' The diploma list is loaded from TipoDefinicion.TipoDocumentoCurso, the same definition the
    ''' document type list uses.
    ''' </summary>
    Private Sub uxchkTipoDiploma_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxchkTipoDiploma.CheckedChanged
        If Me.uxlstTipoDiploma.Items.Count = 0 Then
            RecursosFE.ComunFE.Datos.CargaTipos(Me.uxlstTipoDiploma, RecursosFE.ComunFE.Datos.TipoDefinicion.TipoDocumentoCurso)
        End If
        Me.uxlstTipoDiploma.Visible = Me.uxchkTipoDiploma.Checked
    End Sub

#Region "Lugar de impartición"

    ''' <summary>
    ''' Only a Valor of 125 enables the document, name, address and phone controls. Any other value
    ''' disables them but leaves their contents in place.
    ''' </summary>
    Private Sub uxcmbLugarImparticion_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxcmbLugarImparticion.SelectedValueChanged
        If (CInt(uxcmbLugarImparticion.Valor) = 125) Then
            uxpnlDocumentoLugarImparticion.Enabled = True
            uxtxtNombreLugarImparticion.Enabled = True
            uxpnlDireccionLugarImparticion.Enabled = True
            uxtxtTelefonoLugarImparticion.Enabled = True
            ' Each selection of 125 resets the address country to IdPaisEspana, replacing any
            ' country picked before.
            uxpnlDireccionLugarImparticion.ComboBoxPais.SelectedValue = uxpnlDireccionLugarImparticion.IdPaisEspana
        Else
            uxpnlDocumentoLugarImparticion.Enabled = False
            uxtxtNombreLugarImparticion.Enabled = False
            uxpnlDireccionLugarImparticion.Enabled = False
            uxtxtTelefonoLugarImparticion.Enabled = False
        End If
    End Sub

#End Region

#Region "Configuración por defecto"

    ''' <summary>
    ''' Loads the platform courses linked to the selected training action into
    ''' uxCursosPlataformaSelf, dropping whatever the grid held.
    ''' </summary>
    Private Sub AnadirCursosPlataformaPorDefecto()
        Dim dTable As DataTable
        Dim gParam As Datos.GestorParametros = New Datos.GestorParametros
        Dim dRow As DataRow

        ' If the action combo has never been filled, the product type handler is called directly
        ' to fill it, so the SelectedValue read next comes from a populated list. That call does
        ' nothing while bCargandoTiposProducto is set.
        If Me.uxcmbAccionFormativa.Items.Count = 0 Then
            Me.uxcmbTipoProducto_SelectedValueChanged(Me, New EventArgs)
        End If

        gParam.Add("@IdAccionFormativa", Me.uxcmbAccionFormativa.SelectedValue)

        dTable = Datos.Select("up_fe_Cursos_CursosPlataforma_Select_PorIdAccionFormativa", gParam)

        ' The table is cleared before the new one is assigned, so the control receives two
        ' separate assignments rather than one.
        Me.uxCursosPlataformaSelf.DataTable = Nothing
        Me.uxCursosPlataformaSelf.DataTable = dTable

        Recursos.Comun.ControlUX.CargaGrid(Me.uxCursosPlataformaSelf.DataTable, Me.uxCursosPlataformaSelf.Grid)

        ' SetAdded requires a row in the Unchanged state, so AcceptChanges comes first. Afterwards
        ' each default row counts as Added, which lets saving treat it as a new record for this
        ' course.
        For Each dRow In dTable.Rows
            dRow.AcceptChanges()
            dRow.SetAdded()
        Next
    End Sub

    Private Sub AnadirMaterialesPorDefecto()
        Dim dTable As DataTable
        Dim gParam As Datos.GestorParametros = New Datos.GestorParametros
        Dim dRow As DataRow

        If (Me.Id = 0 AndAlso Not Me.sIdsPresupuesto = String.Empty) Then
            gParam.Add("@IdsPresupuesto", Me.sIdsPresupuesto)
        End If
        ' A disabled grouping combo means no @IdAgrupacion is sent at all, rather than its current
        ' selection.
        If Me.uxcmbAgrupacion.Enabled Then
            gParam.Add("@IdAgrupacion", Me.uxcmbAgrupacion.SelectedValue)
        End If
        gParam.Add("@IdAccionFormativa", Me.uxcmbAccionFormativa.SelectedValue)

        dTable = Datos.Select("up_fe_Cursos_Manuales_Select_PorDefecto", gParam)

        Me.uxpnlMateriales.DataTableAsignados = Nothing
        Me.uxpnlMateriales.DataTableAsignados = dTable

        Recursos.Comun.ControlUX.CargaGrid(Me.uxpnlMateriales.DataTableAsignados, Me.uxpnlMateriales.GridAsignados)

        For Each dRow In dTable.Rows
            dRow.AcceptChanges()
            dRow.SetAdded()
        Next
    End Sub

    ''' <summary>
    ''' Same steps as the materials load, without the budget filter, filling the assigned documents
    ''' grid.
    ''' </summary>
    Private Sub AnadirDocumentosPorDefecto()
        Dim dTable As DataTable
        Dim gParam As Datos.GestorParametros = New Datos.GestorParametros
        Dim dRow As DataRow

        If Me.uxcmbAgrupacion.Enabled Then
            gParam.Add("@IdAgrupacion", Me.uxcmbAgrupacion.SelectedValue)
        End If
        gParam.Add("@IdAccionFormativa", Me.uxcmbAccionFormativa.SelectedValue)

        dTable = Datos.Select("up_fe_Cursos_Documentos_Select_PorDefecto", gParam)

        Me.uxpnlDocumentos.DataTableAsignados = Nothing
        Me.uxpnlDocumentos.DataTableAsignados = dTable

        Recursos.Comun.ControlUX.CargaGrid(Me.uxpnlDocumentos.DataTableAsignados, Me.uxpnlDocumentos.GridAsignados)

        For Each dRow In dTable.Rows
            dRow.AcceptChanges()
            dRow.SetAdded()
        Next
    End Sub

    ''' <summary>
    ''' Same steps as the document load, using the documentation procedure and its assigned grid.
    ''' </summary>
    Private Sub AnadirDocumentacionPorDefecto()
        Dim dTable As DataTable
        Dim gParam As Datos.GestorParametros = New Datos.GestorParametros
        Dim dRow As DataRow

        If Me.uxcmbAgrupacion.Enabled Then
            gParam.Add("@IdAgrupacion", Me.uxcmbAgrupacion.SelectedValue)
        End If
        gParam.Add("@IdAccionFormativa", Me.uxcmbAccionFormativa.SelectedValue)

        dTable = Datos.Select("up_fe_Cursos_Documentacion_Select_PorDefecto", gParam)

        Me.uxpnlDocumentacion.DataTableAsignados = Nothing
        Me.uxpnlDocumentacion.DataTableAsignados = dTable

        Recursos.Comun.ControlUX.CargaGrid(Me.uxpnlDocumentacion.DataTableAsignados, Me.uxpnlDocumentacion.GridAsignados)

        For Each dRow In dTable.Rows
            dRow.AcceptChanges()
            dRow.SetAdded()
        Next
    End Sub

    Private Sub AnadirDiplomasPorDefecto()
        Dim dTable As DataTable
        Dim gParam As Datos.GestorParametros = New Datos.GestorParametros
        Dim dRow As DataRow

        If Me.uxcmbAgrupacion.Enabled Then
            gParam.Add("@IdAgrupacion", Me.uxcmbAgrupacion.SelectedValue)
        End If
        gParam.Add("@IdAccionFormativa", Me.uxcmbAccionFormativa.SelectedValue)
        gParam.Add("@EsDiploma", 1)

        dTable = Datos.Select("up_fe_Cursos_Documentos_Select_PorDefecto", gParam)

        Me.uxpnlDiplomas.DataTableAsignados = Nothing
        Me.uxpnlDiplomas.DataTableAsignados = dTable

        Recursos.Comun.ControlUX.CargaGrid(Me.uxpnlDiplomas.DataTableAsignados, Me.uxpnlDiplomas.GridAsignados)

        For Each dRow In dTable.Rows
            dRow.AcceptChanges()
            dRow.SetAdded()
        Next
    End Sub

    ''' <summary>
    ''' Bound to user commits on both the action and grouping combos, so changing either one
    ''' rebuilds all five default grids and discards any rows the user had changed in them. Platform
    ''' courses load first, and through its empty-combo check that step can fill the action list
    ''' before the later steps read SelectedValue.
    ''' </summary>
    Public Sub AsignarConfiguracionPorDefecto(ByVal sender As Object, ByVal e As EventArgs) Handles uxcmbAccionFormativa.SelectionChangeCommitted, uxcmbAgrupacion.SelectionChangeCommitted
        'Solo cuando es un curso nuevo y ya se ha seleccionado la acción formativa (ya que depende de ello)
        If Me.Id = 0 Then
            AnadirCursosPlataformaPorDefecto()
            AnadirMaterialesPorDefecto()
            AnadirDocumentosPorDefecto()
            AnadirDocumentacionPorDefecto()
            AnadirDiplomasPorDefecto()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' A state change requests a schedule reload and reloads modality data. It has no bCargando
    ''' guard, and unlike the action handler it does not reload campus data.
    ''' </summary>
    Private Sub uxcmbEstado_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxcmbEstado.SelectedIndexChanged
        bCargarHorario = True
        CargarDatosModalidad()
    End Sub

    Private Sub uxcmbAgrupacion_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxcmbAgrupacion.SelectionChangeCommitted
        ' The campus URL is copied from the grouping row only when all of these hold: the modality
        ' tag is set, the modality is neither Presencial nor ADistancia, the grouping combo is
        ' enabled and it has a selection. In every other case the URL controls are left as they
        ' were, not disabled.
        If Me.uxtxtModalidad.Tag IsNot Nothing AndAlso CInt(Me.uxtxtModalidad.Tag) <> RecursosFE.ComunFE.Datos.eTipoModalidad.Presencial AndAlso CInt(Me.uxtxtModalidad.Tag) <> RecursosFE.ComunFE.Datos.eTipoModalidad.ADistancia AndAlso uxcmbAgrupacion.Enabled AndAlso uxcmbAgrupacion.SelectedIndex <> -1 Then
            Dim dRow As DataRow
            dRow = ControlUX.CogeRegistroActual(Me.uxcmbAgrupacion)
            Me.uxtxtDireccionUrlCampus.Valor = Datos.CogeTextoSinNulos(dRow("DireccionUrlCampus"))
            Me.uxtxtDireccionUrlCampus.Enabled = True
            Me.uxcmbDireccionUrlCampusValidada.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Save is enabled only while the tab named "uxTabPageDatos" is selected, matched by name. In
    ''' ModoVer the button is not touched here.
    ''' </summary>
    Private Sub uxTab_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles uxTab.Selected
        If Not ModoVer Then
            If Me.uxTab.SelectedTab.Name = "uxTabPageDatos" Then
                Me.uxbtnGuardar.Enabled = True
            Else
                Me.uxbtnGuardar.Enabled = False
            End If
        End If
    End Sub

    Private Sub uxpckFechaInicio_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpckFechaInicio.Enter
        Try
            ' The session hint appears on entry only for a new course with the date checked and
            ' product type eTipoProducto.Producto_Latam. Otherwise it stays as it was.
            If Not bCargando AndAlso Me.Id = 0 AndAlso Me.uxpckFechaInicio.Checked AndAlso CInt(Datos.IsNullOrNothing(uxcmbTipoProducto.SelectedValue, 0)) = RecursosFE.ComunFE.Datos.eTipoProducto.Producto_Latam Then
                uxlblConvocatoriasLatam.Visible = True
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' For a new Latam course, rebuilds the hint from the session dates returned for the picked
    ''' month and year. Unchecking the date hides the hint and returns before any query.
    ''' </summary>
    Private Sub uxpckFechaInicio_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpckFechaInicio.ValueChanged
        Try
            If Not bCargando AndAlso Me.Id = 0 AndAlso CInt(Datos.IsNullOrNothing(uxcmbTipoProducto.SelectedValue, 0)) = RecursosFE.ComunFE.Datos.eTipoProducto.Producto_Latam Then
                If uxpckFechaInicio.Checked Then
                    uxlblConvocatoriasLatam.Visible = True
                Else
                    uxlblConvocatoriasLatam.Visible = False
                    ' This exit happens before WaitCursor is set, so skipping the reset below
                    ' leaves the cursor unchanged.
                    Exit Sub
                End If

                Me.Cursor = Cursors.WaitCursor

                Dim dTable As DataTable
                ' The prefix is rewritten on every change, so repeated date changes do not pile up
                ' text.
                uxlblConvocatoriasLatam.Text = "Convocatorias: "

                dTable = Datos.Select("up_fe_ConvocatoriasLatam_Select", "@Mes", uxpckFechaInicio.Value.Month, "@Año", uxpckFechaInicio.Value.Year)
                If dTable Is Nothing OrElse dTable.Rows.Count = 0 Then
                    uxlblConvocatoriasLatam.Text &= "no se han encontrado."
                ElseIf dTable.Rows.Count = 1 Then
                    uxlblConvocatoriasLatam.Text &= "día " & CDate(dTable.Rows(0)("Fecha")).Day & "."
                Else
                    uxlblConvocatoriasLatam.Text &= "días "
                    ' With days 5, 12 and 19, the loop appends "5, 12, ". Left then drops the
                    ' final ", ", and " y 19." is added, giving "Convocatorias: días 5, 12 y 19.".
                    ' Two rows give "días 5 y 12.". Days appear in the order the procedure returns
                    ' them.
                    For x As Integer = 0 To dTable.Rows.Count - 2
                        uxlblConvocatoriasLatam.Text &= CDate(dTable.Rows(x)("Fecha")).Day & ", "
                    Next
                    uxlblConvocatoriasLatam.Text = Strings.Left(uxlblConvocatoriasLatam.Text, uxlblConvocatoriasLatam.Text.Length - 2) & " y " & CDate(dTable.Rows(dTable.Rows.Count - 1)("Fecha")).Day & "."
                End If

            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' On an error the cursor is also reset, so a failed query does not leave the wait
            ' cursor showing.
            ControlErrores.Log(ex, Me)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the picker hides the hint unconditionally, whatever entry or a value change had set.
    ''' </summary>
    Private Sub uxpckFechaInicio_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpckFechaInicio.Leave
        uxlblConvocatoriasLatam.Visible = False
    End Sub

End Class
