Imports System.Drawing.Drawing2D

Imports Recursos
Imports Recursos.Comun
Imports Recursos.Comun.Datos
Imports Recursos.Comun.CadenasTexto
Imports Recursos.Comun.ControlUX
Imports Recursos.Imagenes.Comun
Imports Recursos.Imagenes.Comun.Recursos
Imports System.Data.SqlClient
Imports RecursosFE.ComunFE.Datos

Partial Public Class CursosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    ''' <summary>
    ''' Comprobaremos que el estado escogido no afecta al resto de tablas. Por ejemplo: un curso no puede estar
    ''' activo si un profesor que tenga asignado no está activo. Si alguna de esas circunstancias se da, no dejará
    ''' al usuario guardar y le mostrará el formulario para ver los elementos afectados por el cambio.
    ''' </summary>
    ''' <returns>True o false según este todo bien o no</returns>
    Private Function Validacion() As Boolean
        Try
            Validacion = True
            uxErrorProviderSugerencias.Tag = 0

            ' When called from presupuestos, both the LATAM action check and the LATAM
            ' product-type check are skipped.
            If Not bLlamadoDesdePresupuestos Then

                ' Si la acción formativa viene de windynamics, debe ser una LATAM.
                Dim dtAccion As DataTable = Datos.Select("up_fe_AccionesFormativas_Select_Corto", _
                                                        "@IdAccionFormativa", _
                                                        uxcmbAccionFormativa.SelectedValue)

                If dtAccion IsNot Nothing AndAlso dtAccion.Rows.Count > 0 Then

                    ' The LATAM check runs for a new course. For an existing course it runs only
                    ' when the initial action is non-zero and differs from the one now selected.
                    ' An existing course with an initial action of 0 is never checked.
                    If Id = 0 OrElse (Id <> 0 And iIdAccionInicial <> 0 And iIdAccionInicial <> CInt(uxcmbAccionFormativa.SelectedValue)) Then

                        If CInt(dtAccion.Rows(0).Item("Latam")) = 0 Then
                            uxErrorProvider.SetError(uxcmbAccionFormativa, "La acción seleccionada no es de LATAM. No puede crear un nuevo curso con la acción seleccionada.")
                            Validacion = False
                        End If
                    End If
                End If

                ' Si se ha seleccionado un curso de tipo LATAM, obligamos a seleccionar una acción formativa de LATAM.
                If Id = 0 Then
                    ' A new course opened outside presupuestos must have the LATAM product type.
                    ' No other type passes.
                    If CInt(uxcmbTipoProducto.SelectedValue) <> eTipoProducto.Producto_Latam Then
                        uxErrorProvider.SetError(uxcmbTipoProducto, String.Concat("No se puede seleccionar el tipo de producto '", uxcmbTipoProducto.Text, "'. Por favor, seleccione el tipo 'LATAM'."))
                        Validacion = False
                    End If
                End If
            End If

            ' 28/04/2010. Si el tipo de producto es bonificado, no puede tener tipo de bonificación nula (No_Corresponde).
            If ((CInt(uxcmbTipoProducto.SelectedValue) = eTipoProducto.Producto_Bonificado) _
            Or (CInt(uxcmbTipoProducto.SelectedValue) = eTipoProducto.Producto_LatamBonificado) _
            Or (CInt(uxcmbTipoProducto.SelectedValue) = eTipoProducto.Fundae)) _
            AndAlso CInt(uxcmbBonificacion.SelectedValue) = eTipoBonificacion.No_corresponde Then

                uxErrorProvider.SetError(uxcmbBonificacion, "No se puede seleccionar el tipo de bonificación 'No corresponde' cuando el tipo de producto es bonificado.")
                Validacion = False
            Else : uxErrorProvider.SetError(uxcmbBonificacion, String.Empty)
            End If

            If Not uxpckFechaIntroduccionCalendario.Checked Then
                uxErrorProvider.SetError(uxpckFechaIntroduccionCalendario, "Por favor introduzca la fecha de introducción del calendario.")
                Validacion = False
            Else : uxErrorProvider.SetError(uxpckFechaIntroduccionCalendario, String.Empty)
            End If

            ' 02/06/2010. Si la fecha de fin es anterior a la de inicio, dará un error.
            If uxpckFechaInicio.Checked AndAlso uxpckFechaFin.Checked Then
                If uxpckFechaFin.Value < uxpckFechaInicio.Value Then
                    uxErrorProvider.SetError(uxbtnGuardar, "La fecha de fin no puede ser anterior a la de inicio.")
                    Validacion = False
                Else
                    uxErrorProvider.SetError(uxbtnGuardar, String.Empty)
                End If
            Else : uxErrorProvider.SetError(uxbtnGuardar, String.Empty)
            End If

            If Not uxpckFechaInicio.Checked Then
                uxErrorProvider.SetError(uxpckFechaInicio, "Por favor introduzca la fecha de inicio del calendario.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxpckFechaInicio, String.Empty)

                ' 08/09/2010. Si mes y año existen en la tabla de convocatorias para la acción seleccionada, la fecha de inicio
                ' debe coincidir con la de la convocatoria. En otro caso, pediremos confirmación antes de guardar.
                If Id = 0 Then

                    ' 18/02/2011. Solo obligaremos a escoger una fecha de convocatoria en las acciones de LATAM.
                    ' 21/09/2012. Las convocatorias no han de estar bloqueadas para elegir una.
                    If CInt(uxcmbTipoProducto.SelectedValue) = eTipoProducto.Producto_Latam Then
                        Dim dtConvocatorias As DataTable = Datos.Select("up_fe_ConvocatoriasLatam_Select", _
                                                                        "@Mes", uxpckFechaInicio.Value.Month, _
                                                                        "@Año", uxpckFechaInicio.Value.Year)
                        If Not dtConvocatorias Is Nothing AndAlso dtConvocatorias.Rows.Count > 0 Then

                            Dim bmesfechacorrecto As Boolean = False
                            ' The suggestion is cleared before matching, so a previous "no
                            ' intakes" warning disappears once intakes exist for the chosen month.
                            uxErrorProviderSugerencias.SetError(uxpckFechaInicio, String.Empty)
                            For Each r As DataRow In dtConvocatorias.Rows
                                ' Only the day is compared because the query already returns just
                                ' the intakes for the start date's month and year. For example, a
                                ' start of 15 March matches if any March intake of that year falls
                                ' on day 15.
                                If CDate(r.Item("Fecha")).Day = uxpckFechaInicio.Value.Day Then
                                    bmesfechacorrecto = True
                                End If
                            Next
                            If Not bmesfechacorrecto Then
                                uxErrorProvider.SetError(uxpckFechaInicio, "La fecha de inicio debe coincidir con la de una convocatoria del mismo mes y año.")
                                Validacion = False
                            Else
                                uxErrorProvider.SetError(uxpckFechaInicio, String.Empty)
                            End If
                        Else
                            uxErrorProviderSugerencias.SetError(uxpckFechaInicio, "No existen convocatorias para el mes y el año seleccionados.")
                            ' This is a warning only: Validacion stays True and the save is not
                            ' blocked. The Tag of 1 records that the warning was given.
                            uxErrorProviderSugerencias.Tag = 1
                        End If
                    End If
                End If

            End If

            ' An end date is required unless the status is Inactive. CargarDatosModalidad unchecks
            ' and hides the end date for that status.
            If CInt(uxcmbEstado.SelectedValue) <> eEstado.Inactivo Then
                If Not uxpckFechaFin.Checked Then
                    uxErrorProvider.SetError(uxpckFechaFin, "Por favor introduzca la fecha de fin del calendario.")
                    Validacion = False
                Else
                    uxErrorProvider.SetError(uxpckFechaFin, String.Empty)
                End If
            End If

            ' 06/09/2011. Esta pantalla no es tan compleja como cursos de pago y presupuestos, así que puedo tirar con la lógica 
            ' anterior del formulario de sesiones en la validación. Si el curso se puede modificar en la agrupación, si existe 
            ' una distinta a la que tiene asignada por parte de un alumno, damos un mensaje de error y no dejamos seguir.
            If Id > 0 AndAlso uxcmbAgrupacion.Enabled Then

                ' A grouping change is only blocked when students are enrolled. A null student
                ' count counts as 0.
                If CInt(IsNullOrNothing(myDataTable.Rows(0).Item("AlumnosCurso"), 0)) > 0 Then

                    If ((myDataTable.Rows(0).Item("IdAgrupacion") Is DBNull.Value) <> (uxcmbAgrupacion.SelectedValue Is Nothing OrElse uxcmbAgrupacion.SelectedValue Is DBNull.Value)) _
                    OrElse (myDataTable.Rows(0).Item("IdAgrupacion") IsNot DBNull.Value AndAlso CInt(myDataTable.Rows(0).Item("IdAgrupacion")) <> CInt(uxcmbAgrupacion.SelectedValue)) Then

                        uxErrorProvider.SetError(uxcmbAgrupacion, "No puede modificar la agrupación del curso debido a que hay alumnos matriculados y tienen asignada otra agrupación.")
                        Validacion = False

                    Else
                        uxErrorProvider.SetError(uxcmbAgrupacion, String.Empty)
                    End If

                Else : uxErrorProvider.SetError(uxcmbAgrupacion, String.Empty)
                End If

            End If

        Catch ex As Exception
            ' Any exception during validation fails it and is logged, so the form refuses to save
            ' instead of raising the error.
            Validacion = False
            ControlErrores.Log(ex, Me)
        End Try
    End Function

    ''' <summary>
    ''' El proveedor puede mantener relaciones con varios convenios de una agrupación, por lo que en el momento de 
    ''' crear el curso se carga una agrupación de las existentes para ese proveedor y accion (en caso que lo seleccionado
    ''' en 'sin asignación').
    ''' 24/08/2010
    ''' </summary>
    Private Sub CargarAgrupacion()
        Dim gpParametros As New Datos.GestorParametros
        gpParametros.Add("@IdAccionFormativa", uxcmbAccionFormativa.SelectedValue)
        ' The client filter is only sent when there is a client. Otherwise the groupings are
        ' looked up by action alone.
        If iIdCliente <> 0 Then gpParametros.Add("@IdCliente", iIdCliente)

        ' The combo's source is replaced with every call, so any earlier grouping selection is
        ' lost.
        myDataTableAgrupaciones = Datos.Select("up_fe_Cursos_CargarAgrupacion_Select", gpParametros)
        uxcmbAgrupacion.DataSource = myDataTableAgrupaciones
        uxcmbAgrupacion.ValueMember = "IdConvenioAgrupacion"
        uxcmbAgrupacion.DisplayMember = "NombreLargo"
    End Sub

    ''' <summary>
    ''' Si la modalidad no es de BC2 o BOU no obligamos a que se seleccione una agrupación para el curso.
    ''' La selección se hará en el momento de querer comunicar activaciones, de otra forma se 
    ''' pide información innecesaria en el momento de la creación del curso. 25/08/2010
    ''' 12/02/2013. No se obliga a escoger agrupación en los tipos de modalidad FORCEM, FSE, INEM, 
    ''' AUTOCONTRATACIÓN DESEMPLEADO y AULAS RED.
    ''' </summary>
    Private Sub AlternaVisibilidadAgrupacion()
        ' For these product types the grouping is cleared and locked. Validacion then skips its
        ' grouping check because the combo is disabled.
        If CInt(uxcmbTipoProducto.SelectedValue) = eTipoProducto.Bonificado _
        OrElse CInt(uxcmbTipoProducto.SelectedValue) = eTipoProducto.Producto_Latam _
        OrElse CInt(uxcmbTipoProducto.SelectedValue) = 236 _
        OrElse CInt(uxcmbTipoProducto.SelectedValue) = eTipoProducto.FSE _
        OrElse CInt(uxcmbTipoProducto.SelectedValue) = 241 Then

            uxcmbAgrupacion.SelectedIndex = -1
            uxcmbAgrupacion.Enabled = False
        Else
            ' For existing courses of the other types, the enabled state is left as it is. Only
            ' new courses get the first grouping preselected and enabled.
            If Id = 0 Then
                If uxcmbAgrupacion.Items.Count > 0 Then uxcmbAgrupacion.SelectedIndex = 0
                uxcmbAgrupacion.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Si el estado es 'inactivo' ocultamos los controles que no interesan y ponemos
    ''' a blanco las dos fechas. e intrepreta que la fecha fin es opcional. Así la fecha 
    ''' de baja puede ser anterior a la de fin. 04/11/2010. Incidencia.
    ''' 09/05/2013. Incidencia con la calificación: Se salta el cargar datos si se quiere hacer una carga de horario.
    ''' </summary>
    Private Sub CargarDatosModalidad()

        ' The whole method does nothing while the form is loading.
        If Not bCargando Then
            Dim dr As DataRow = CogeRegistroActual(uxcmbAccionFormativa)
            If Not dr Is Nothing Then
                uxtxtCodigoAccion.Text = CogeTextoSinNulos(dr.Item("Codigo"))
                uxtxtModalidad.Text = CogeTextoSinNulos(dr.Item("Modalidad"))
                ' The modality id kept in this Tag drives the Select Case below. The document,
                ' documentation and diploma searches also send it as @IdTipoModalidad.
                uxtxtModalidad.Tag = CInt(dr.Item("IdTipoModalidad"))
                uxtxtHorasTotales.Text = CogeTextoSinNulos(dr.Item("HorasTotales"))

                ' Cargamos el valor de la entidad impartidora sólo cuando estemos en modo alta sobre un curso. 
                ' Para la modificación no lo puede realizar, ésto es así para evitar que en las baja por fin de convención
                ' de alguna acción formativa se produzca una actualización de la entidad impartidora.
                If Id = 0 Then uxcmbEntidadImpartidora.SelectedValue = CInt(dr.Item("IdEntidadImpartidora"))

            End If

            ' Layout is suspended while many controls change visibility at once, then resumed once
            ' at the end.
            Me.SuspendLayout()
            ' An inactive course hides every schedule group and the end date. Because the end date
            ' is unchecked, the date-order and end-date checks in Validacion are skipped.
            If CInt(uxcmbEstado.SelectedValue) = eEstado.Inactivo Then
                uxpckFechaFin.Checked = False
                uxpckFechaFin.Visible = False
                uxlblFechaFin.Visible = False
                uxgbxPresencial.Visible = False
                uxgbxTeleformacion.Visible = False
                uxgbxADistancia.Visible = False
                uxchkMananaTE.Checked = False
                uxchkTardeTE.Checked = False
                uxchkMananaAD.Checked = False
                uxchkTardeAD.Checked = False
                uxchkMananaPR.Checked = False
                uxchkTardePR.Checked = False
            Else
                uxpckFechaFin.Visible = True
                uxlblFechaFin.Visible = True

                ' Unchecking a schedule box here also fires its CheckedChanged handler when the
                ' form is not loading. That hides the matching time pickers.
                Select Case CInt(uxtxtModalidad.Tag)
                    ' Presencial
                    Case eTipoModalidad.Presencial

                        uxgbxPresencial.Visible = True
                        uxgbxTeleformacion.Visible = False
                        uxgbxADistancia.Visible = False
                        uxchkMananaTE.Checked = False
                        uxchkTardeTE.Checked = False
                        uxchkMananaAD.Checked = False
                        uxchkTardeAD.Checked = False
                        ' bCargarHorario is a one-shot flag. The hours are copied from the action
                        ' once and the flag is then reset, so later calls keep the hours the user
                        ' typed. A null hours value becomes 0.
                        If bCargarHorario Then
                            uxNumericUpDownHorasPR.Value = IsNull(dr.Item("HorasPresenciales"), 0)
                            bCargarHorario = False
                        End If

                        ' Only teleformación and mixta keep a campus URL. Presencial and a
                        ' distancia empty it and lock the field.
                        uxtxtDireccionUrlCampus.Valor = String.Empty
                        uxtxtDireccionUrlCampus.Enabled = False
                        uxcmbDireccionUrlCampusValidada.Enabled = False

                    Case eTipoModalidad.Teleformacion
                        uxgbxPresencial.Visible = False
                        uxgbxTeleformacion.Visible = True
                        uxgbxADistancia.Visible = False
                        uxchkMananaAD.Checked = False
                        uxchkTardeAD.Checked = False
                        uxchkMananaPR.Checked = False
                        uxchkTardePR.Checked = False
                        If bCargarHorario Then
                            uxNumericUpDownHorasTE.Value = IsNull(dr.Item("HorasTeleformacion"), 0)
                            bCargarHorario = False
                        End If

                        uxtxtDireccionUrlCampus.Enabled = True
                        uxcmbDireccionUrlCampusValidada.Enabled = True

                    ' Mixta shows all three groups, so no schedule box is unchecked.
                    Case eTipoModalidad.Mixta
                        uxgbxPresencial.Visible = True
                        uxgbxTeleformacion.Visible = True
                        uxgbxADistancia.Visible = True

                        If bCargarHorario Then
                            uxNumericUpDownHorasPR.Value = IsNull(dr.Item("HorasPresenciales"), 0)
                            uxNumericUpDownHorasAD.Value = IsNull(dr.Item("HorasDistancia"), 0)
                            uxNumericUpDownHorasTE.Value = IsNull(dr.Item("HorasTeleformacion"), 0)
                            bCargarHorario = False
                        End If

                        uxtxtDireccionUrlCampus.Enabled = True
                        uxcmbDireccionUrlCampusValidada.Enabled = True

                    Case eTipoModalidad.ADistancia
                        uxgbxPresencial.Visible = False
                        uxgbxTeleformacion.Visible = False
                        uxgbxADistancia.Visible = True
                        uxchkMananaTE.Checked = False
                        uxchkTardeTE.Checked = False
                        uxchkMananaPR.Checked = False
                        uxchkTardePR.Checked = False
                        If bCargarHorario Then
                            uxNumericUpDownHorasAD.Value = IsNull(dr.Item("HorasDistancia"), 0)
                            bCargarHorario = False
                        End If

                        uxtxtDireccionUrlCampus.Valor = String.Empty
                        uxtxtDireccionUrlCampus.Enabled = False
                        uxcmbDireccionUrlCampusValidada.Enabled = False

                End Select

            End If
            Me.ResumeLayout()
        End If
    End Sub

    Private Sub CargarDatosCampus()
        Dim oDr As DataRow
        Try
            oDr = CogeRegistroActual(uxcmbAccionFormativa)
            If Not oDr Is Nothing Then
                ' A null or empty campus id becomes 0. The id must be set before
                ' CargaDataTableCombo so the combo loads for that campus.
                uxCursosPlataformaSelf.IdCampusPlataformaSelf = IsNullOrNothingOrEmpty(oDr.Item("IdCampus"), 0)
                uxCursosPlataformaSelf.CargaDataTableCombo()
            End If
        Catch ex As Exception
            ' Errors are logged and not raised, so the form stays open without campus data.
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Visibilidad del group box y de todos sus controles hijos
    ''' </summary>
    Private Sub AlternaVisibilidadControles(ByVal controlPadre As Control, ByVal visible As Boolean)
        Me.SuspendLayout()
        ' Visible al padre.
        controlPadre.Visible = visible
        Dim controlHijo As Control
        ' A todos los hijos de la pantalla en primera instancia.
        For Each controlHijo In controlPadre.Controls
            controlHijo.Visible = visible
        Next
        ' 28/10/2010. Empezamos a poner las modalidades por defecto. Las horas que tienen origen
        ' en el perfil se dejan, sino las borramos. La hora marcada de forma independiente se quedará.
        If visible Then
            ' The groups are matched by control name, so renaming a group box silently skips its
            ' reset.
            If controlPadre.Name = "uxgbxPresencial" Then
                uxchkMananaPR.Checked = False
                uxpckMananaPR.Visible = False
                uxlblMananaAPR.Visible = False
                uxpckMananaAPR.Visible = False
                uxchkTardePR.Checked = False
                uxpckTardePR.Visible = False
                uxlblTardeAPR.Visible = False
                uxpckTardeAPR.Visible = False
            End If
            If controlPadre.Name = "uxgbxTeleformacion" Then
                uxchkMananaTE.Checked = False
                uxpckMananaTE.Visible = False
                uxlblMananaATE.Visible = False
                uxpckMananaATE.Visible = False
                uxchkTardeTE.Checked = False
                uxpckTardeTE.Visible = False
                uxlblTardeATE.Visible = False
                uxpckTardeATE.Visible = False
            End If
            ' For a distancia only the "until" labels and pickers are hidden. Its checkboxes and
            ' start pickers are not reset here.
            If controlPadre.Name = "uxgbxADistancia" Then
                uxlblMananaAAD.Visible = False
                uxpckMananaAAD.Visible = False
                uxlblTardeAAD.Visible = False
                uxpckTardeAAD.Visible = False
            End If
        End If
        Me.ResumeLayout()
    End Sub

#Region " Botones buscar de selección de asignados "

    Private Sub uxpnlMateriales_PreCargaAsignados(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlMateriales.PreCargaAsignados
        ' A course not yet saved (Id 0) sends DBNull rather than 0 as the course id.
        uxpnlMateriales.ParametrosSelectAsignados.Parametros("@IdCurso").Value = IIf(Id = 0, DBNull.Value, Id)
    End Sub
    Private Sub uxpnlDocumentos_PreCargaAsignados(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlDocumentos.PreCargaAsignados
        uxpnlDocumentos.ParametrosSelectAsignados.Parametros("@IdCurso").Value = IIf(Id = 0, DBNull.Value, Id)
    End Sub
    Private Sub uxpnlDocumentacion_PreCargaAsignados(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlDocumentacion.PreCargaAsignados
        uxpnlDocumentacion.ParametrosSelectAsignados.Parametros("@IdCurso").Value = IIf(Id = 0, DBNull.Value, Id)
    End Sub
    Private Sub uxpnlDiplomas_PreCargaAsignados(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlDiplomas.PreCargaAsignados
        uxpnlDiplomas.ParametrosSelectAsignados.Parametros("@IdCurso").Value = IIf(Id = 0, DBNull.Value, Id)
    End Sub

#End Region

#Region " Botones buscar de selección de disponibles "

    Private Sub uxbtnBuscarMateriales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarMateriales.Click
        ' The parameters are cleared first so filters from a previous search do not carry over.
        uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Clear()
        ' Items already in the assigned grid are excluded from the available list. The parameter
        ' is omitted when the grid is empty.
        Dim sLista As String = CreaListaEnteros(uxpnlMateriales.GridAsignados, "IdManual", ",", False, FormaSeleccion.Todos)
        If sLista <> String.Empty Then
            uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Add("@IdsManualExcluir", sLista)
        End If
        If uxfltNombreMaterial.Checked Then _
            uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Add("@Nombre", uxfltNombreMaterial.Valor)
        If uxfltActivo.Checked Then _
            uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Add("@Activo", uxfltActivo.Valor)
        If uxfltTipoManual.Checked Then
            ' If the type filter is checked but no type is selected, DBNull is sent instead of an
            ' empty list.
            Dim sListBoxTipo As String = CreaListaEnteros(uxfltTipoManual.ListBox, ",")
            uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Add _
                ("@IdsTipoManual", IIf(sListBoxTipo = String.Empty, DBNull.Value, sListBoxTipo))
        End If
        If uxfltNumeroMaterial.Checked Then _
            uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Add("@IdManual", uxfltNumeroMaterial.Valor)

        uxpnlMateriales.CargaDatosDisponibles()
    End Sub

    Private Sub uxbtnBuscarDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarDocumentos.Click
        uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Clear()
        uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Add("@IdTipoModalidad", uxtxtModalidad.Tag)
        ' Documents and diplomas share the same id column and exclusion parameter. Only
        ' @EsDiploma, 0 here and 1 for diplomas, separates them.
        uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Add("@EsDiploma", 0)
        Dim sLista As String = CreaListaEnteros(uxpnlDocumentos.GridAsignados, "IdDocumento", ",", False, FormaSeleccion.Todos)
        If sLista <> String.Empty Then
            uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Add("@IdsDocumentoExcluir", sLista)
        End If
        If uxchkNombreDocumento.Checked Then _
            uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Add("@Nombre", uxtxtNombreDocumento.Text)
        If uxchkTipoDocumento.Checked Then
            Dim sListBoxTipo As String = CreaListaEnteros(uxlstTipoDocumento, ",")
            uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Add _
                ("@IdsTipoDocumento", IIf(sListBoxTipo = String.Empty, DBNull.Value, sListBoxTipo))
        End If
        uxpnlDocumentos.CargaDatosDisponibles()
    End Sub

    Private Sub uxbtnBuscarDocumentacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarDocumentacion.Click
        uxpnlDocumentacion.ParametrosSelectDisponibles.Parametros.Clear()
        uxpnlDocumentacion.ParametrosSelectDisponibles.Parametros.Add("@IdTipoModalidad", uxtxtModalidad.Tag)
        Dim sLista As String = CreaListaEnteros(uxpnlDocumentacion.GridAsignados, "IdDocumentacion", ",", False, FormaSeleccion.Todos)
        If sLista <> String.Empty Then
            uxpnlDocumentacion.ParametrosSelectDisponibles.Parametros.Add("@IdsDocumentacionExcluir", sLista)
        End If
        If uxchkNombreDocumentacion.Checked Then _
            uxpnlDocumentacion.ParametrosSelectDisponibles.Parametros.Add("@Nombre", uxtxtNombreDocumentacion.Text)
        If uxchkTipoDocumentacion.Checked Then
            Dim sListBoxTipo As String = CreaListaEnteros(uxlstTipoDocumentacion, ",")
            uxpnlDocumentacion.ParametrosSelectDisponibles.Parametros.Add _
                ("@IdsTipoDocumentacion", IIf(sListBoxTipo = String.Empty, DBNull.Value, sListBoxTipo))
        End If
        uxpnlDocumentacion.CargaDatosDisponibles()
    End Sub

    Private Sub uxbtnBuscarDiplomas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarDiplomas.Click
        uxpnlDiplomas.ParametrosSelectDisponibles.Parametros.Clear()
        uxpnlDiplomas.ParametrosSelectDisponibles.Parametros.Add("@IdTipoModalidad", uxtxtModalidad.Tag)
        ' Diplomas are the same documents with @EsDiploma 1. Their exclusion list is also taken
        ' from the IdDocumento column.
        uxpnlDiplomas.ParametrosSelectDisponibles.Parametros.Add("@EsDiploma", 1)
        Dim sLista As String = CreaListaEnteros(uxpnlDiplomas.GridAsignados, "IdDocumento", ",", False, FormaSeleccion.Todos)
        If sLista <> String.Empty Then
            uxpnlDiplomas.ParametrosSelectDisponibles.Parametros.Add("@IdsDocumentoExcluir", sLista)
        End If
        If uxchkNombreDiploma.Checked Then _
            uxpnlDiplomas.ParametrosSelectDisponibles.Parametros.Add("@Nombre", uxtxtNombreDiploma.Text)
        If uxchkTipoDiploma.Checked Then
            Dim sListBoxTipo As String = CreaListaEnteros(uxlstTipoDiploma, ",")
            uxpnlDiplomas.ParametrosSelectDisponibles.Parametros.Add _
                ("@IdsTipoDocumento", IIf(sListBoxTipo = String.Empty, DBNull.Value, sListBoxTipo))
        End If
        uxpnlDiplomas.CargaDatosDisponibles()
    End Sub

#End Region
    Private Sub uxchkMananaPR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxchkMananaPR.CheckedChanged
        ' While loading, the pickers keep whatever visibility was set. Afterwards, a picker and
        ' its "until" label show only while the box is checked.
        If Not bCargando Then
            uxpckMananaPR.Visible = uxchkMananaPR.Checked
            uxlblMananaAPR.Visible = uxchkMananaPR.Checked
            uxpckMananaAPR.Visible = uxchkMananaPR.Checked
        End If
    End Sub
    Private Sub uxchkTardePR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxchkTardePR.CheckedChanged
        If Not bCargando Then
            uxpckTardePR.Visible = uxchkTardePR.Checked
            uxlblTardeAPR.Visible = uxchkTardePR.Checked
            uxpckTardeAPR.Visible = uxchkTardePR.Checked
        End If
    End Sub
    Private Sub uxchkMananaAD_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxchkMananaAD.CheckedChanged
        If Not bCargando Then
            uxpckMananaAD.Visible = uxchkMananaAD.Checked
            uxlblMananaAAD.Visible = uxchkMananaAD.Checked
            uxpckMananaAAD.Visible = uxchkMananaAD.Checked
        End If
    End Sub
    Private Sub uxchkTardeAD_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxchkTardeAD.CheckedChanged
        If Not bCargando Then
            uxpckTardeAD.Visible = uxchkTardeAD.Checked
            uxlblTardeAAD.Visible = uxchkTardeAD.Checked
            uxpckTardeAAD.Visible = uxchkTardeAD.Checked
        End If
    End Sub

End Class
