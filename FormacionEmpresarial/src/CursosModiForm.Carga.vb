' Fills the course edit form when it opens, either as a blank new course when Id is 0 or with the
' stored course when Id is not 0. It first prepares controls: icons, lookup combos, shared key and
' focus handlers, and default times on the twelve schedule pickers. It then reads the course with
' ProcSelect and copies row 0 into the controls through PonerValor. After that it lowers bCargando
' and calls the dependent handlers and loaders directly, so controls that depend on the loaded
' values are brought into line. The order matters: lists must be filled before values are
' selected, and uxcmbAgrupacion's EnabledChanged handler is attached only at the very end.
Imports System.Data.SqlClient
Imports Recursos.Declaraciones
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.Datos

Partial Public Class CursosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim dt As DataTable
        Dim sPrimerIdPresupuesto As String
        Dim drPresupuesto As DataRow
        Dim dtPersonalTec As DataTable
        Dim drPersonalTec As DataRow

        Try

            Recursos.Comun.ControlUX.CargaIconos(Me)
            ' The bulb bitmap from the global resource manager is converted to an icon because an
            ' error provider shows an Icon, not a Bitmap.
            uxErrorProviderSugerencias.Icon = Recursos.Comun.ControlUX.ConvierteBitmapAIcono(GLOBAL_ResourceManager.GetObject("Bombilla16"))
            ' Default for new courses; overwritten at the PonerValor below when a stored course is
            ' loaded.
            uxcmbDireccionUrlCampusValidada.Valor = 0
            Recursos.Comun.ControlUX.CargaCombo(uxcmbEntidadImpartidora, "up_fe_EntidadesImpartidoras_Select", "RazonSocial", "IdEntidadImpartidora", True, False)
            RecursosFE.ComunFE.Datos.CargaTipos(uxcmbTipoProducto, RecursosFE.ComunFE.Datos.TipoDefinicion.TipoProducto)
            ' The product-type flag is cleared once its list is filled; it is raised again only
            ' around the PonerValor that restores a stored product type.
            bCargandoTiposProducto = False
            RecursosFE.ComunFE.Datos.CargaTipos(uxcmbEstado, RecursosFE.ComunFE.Datos.TipoDefinicion.TipoEstado)
            RecursosFE.ComunFE.Datos.CargaTipos(uxcmbBonificacion, RecursosFE.ComunFE.Datos.TipoDefinicion.TipoBonificacion)
            ' A caller that presets iIdTipoProducto fixes the product type, so the combo is set
            ' and locked before any record value is applied.
            If Not iIdTipoProducto = 0 Then
                uxcmbTipoProducto.SelectedValue = iIdTipoProducto
                uxcmbTipoProducto.Enabled = False
            End If
            AddHandler uxcmbAccionFormativa.KeyPress, AddressOf Recursos.Comun.Eventos.ComboEscribe
            ' For a new course the grouping list is loaded now; for an existing one it is loaded
            ' further down, after product type and training action have been restored.
            If Id = 0 Then
                CargarAgrupacion()
            End If
            AddHandler uxcmbAgrupacion.LostFocus, AddressOf Recursos.Comun.Eventos.ComboSeleccionaSiempre
            AddHandler uxcmbAccionFormativa.LostFocus, AddressOf Recursos.Comun.Eventos.ComboSeleccionaSiempre
            AddHandler uxcmbTipoProducto.KeyPress, AddressOf Recursos.Comun.Eventos.ComboEscribe
            AddHandler uxcmbEstado.KeyPress, AddressOf Recursos.Comun.Eventos.ComboEscribe
            AddHandler uxcmbBonificacion.KeyPress, AddressOf Recursos.Comun.Eventos.ComboEscribe

            ' MinValue is year 1, so adding Today.Year lands on midnight of 1 January of the year
            ' after the current one. The same base value is given to all four morning and
            ' afternoon from/to pickers of the PR, AD and TE schedules.
            uxpckMananaPR.Value = Date.MinValue.AddYears(Date.Today.Year)
            uxpckMananaAPR.Value = Date.MinValue.AddYears(Date.Today.Year)
            uxpckTardePR.Value = Date.MinValue.AddYears(Date.Today.Year)
            uxpckTardeAPR.Value = Date.MinValue.AddYears(Date.Today.Year)

            uxpckMananaAD.Value = Date.MinValue.AddYears(Date.Today.Year)
            uxpckMananaAAD.Value = Date.MinValue.AddYears(Date.Today.Year)
            uxpckTardeAD.Value = Date.MinValue.AddYears(Date.Today.Year)
            uxpckTardeAAD.Value = Date.MinValue.AddYears(Date.Today.Year)

            uxpckMananaTE.Value = Date.MinValue.AddYears(Date.Today.Year)
            uxpckMananaATE.Value = Date.MinValue.AddYears(Date.Today.Year)
            uxpckTardeTE.Value = Date.MinValue.AddYears(Date.Today.Year)
            uxpckTardeATE.Value = Date.MinValue.AddYears(Date.Today.Year)

            'Si en vez de tratarse de un alta, se trata de una modificación
            'obtenemos los datos necesarios para completar el formulario
            'leyenod primero todo el grid de datos
            myDataTable = Recursos.Comun.Datos.Select(ProcSelect, NombreId, CStr(Id))

            ' The campus-platform sub-grid is filtered by this course id, which is "0" for a new
            ' course.
            uxCursosPlataformaSelf.ParametrosSelect.Parametros("IdCurso").Value = CStr(Id)
            uxCursosPlataformaSelf.CargaDatos()

            If Id = 0 Then
                ' A new course opened from budgets with a comma-separated list of budget ids only
                ' uses the first one, e.g. "12,15" gives "12", to prefill the client action code
                ' from that budget's CodigoInterno. A non-numeric id makes CInt throw, which the
                ' Catch at the end logs.
                If bLlamadoDesdePresupuestos AndAlso Not String.IsNullOrEmpty(sIdsPresupuesto) Then
                    If sIdsPresupuesto.Contains(",") Then sPrimerIdPresupuesto = sIdsPresupuesto.Split(","c)(0) Else sPrimerIdPresupuesto = sIdsPresupuesto
                    If Not sPrimerIdPresupuesto.Equals(String.Empty) Then
                        drPresupuesto = Recursos.Comun.Datos.SelectRegistro("up_fe_Presupuestos_Select", "@IdPresupuesto", CInt(sPrimerIdPresupuesto))
                        If drPresupuesto IsNot Nothing Then uxtxtCodigoAccionCliente.Valor = Recursos.Comun.Datos.CogeTextoSinNulos(drPresupuesto("CodigoInterno"))
                    End If
                End If
            End If

            'Y a continuación al objeto que corresponda,
            'en este caso, al TabPage de datos generales
            If myDataTable.Rows.Count > 0 Then
                With myDataTable.Rows(0)
                    ' The flag is raised only while the stored product type is placed in the combo
                    ' and is lowered before the change handler is invoked directly, so the
                    ' product-type logic runs here with the loaded value.
                    bCargandoTiposProducto = True
                    PonerValor(.Item("IdTipoProducto"), uxcmbTipoProducto)
                    bCargandoTiposProducto = False
                    uxcmbTipoProducto_SelectedValueChanged(Me, New EventArgs)
                    ' The original training action is kept in iIdAccionInicial before the combo is
                    ' touched.
                    iIdAccionInicial = .Item("IdAccionFormativa")
                    PonerValor(.Item("IdAccionFormativa"), uxcmbAccionFormativa)
                    ' If the stored action is not in the combo's current list, SelectedValue stays
                    ' empty and compares as 0. Example: stored 17 is missing, so 0 <> 17; the
                    ' short row for 17 is fetched, imported into the combo's DataTable and
                    ' selected again.
                    If Not CInt(IsNullOrNothing(uxcmbAccionFormativa.SelectedValue, 0)) = CInt(IsNull(.Item("IdAccionFormativa"), 0)) Then
                        dt = Recursos.Comun.Datos.Select("up_fe_AccionesFormativas_Select_Corto", "@IdAccionFormativa", .Item("IdAccionFormativa"))
                        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                            DirectCast(uxcmbAccionFormativa.DataSource, DataTable).ImportRow(dt.Rows(0))
                        End If
                        PonerValor(.Item("IdAccionFormativa"), uxcmbAccionFormativa)
                    End If
                    ' The grouping list is reloaded once product type and action are in place,
                    ' then the stored grouping is selected and its commit handler is run, still
                    ' while bCargando is set.
                    CargarAgrupacion()
                    PonerValor(.Item("IdAgrupacion"), uxcmbAgrupacion)
                    uxcmbAgrupacion_SelectionChangeCommitted(Me, EventArgs.Empty)
                    PonerValor(.Item("CodigoAccion"), uxtxtCodigoAccion)
                    PonerValor(.Item("Codigo"), uxtxtCodigo)
                    PonerValor(.Item("Modalidad"), uxtxtModalidad)
                    ' The textbox shows the modality text, so its numeric type id is kept in Tag.
                    uxtxtModalidad.Tag = CInt(.Item("IdTipoModalidad"))
                    PonerValor(.Item("HorasTotales"), uxtxtHorasTotales)
                    PonerValor(.Item("IdEntidadImpartidora"), uxcmbEntidadImpartidora)
                    PonerValor(.Item("IdTipoEstado"), uxcmbEstado)
                    PonerValor(.Item("IdTipoBonificacion"), uxcmbBonificacion)
                    PonerValor(.Item("FechaBonificacion"), uxpckFechaBonificacion)
                    PonerValor(.Item("FechaComunicacionFTFE"), uxpckFechaComunicacionFTFE)
                    PonerValor(.Item("FechaIntroduccionCalendario"), uxpckFechaIntroduccionCalendario)
                    PonerValor(.Item("FechaInicio"), uxpckFechaInicio)
                    PonerValor(.Item("FechaFin"), uxpckFechaFin)
                    PonerValor(.Item("Observaciones"), uxtxtObservaciones)

                    PonerValor(.Item("HoraMananaDePR"), uxpckMananaPR)
                    PonerValor(.Item("HoraMananaAPR"), uxpckMananaAPR)
                    PonerValor(.Item("HoraTardeDePR"), uxpckTardePR)
                    PonerValor(.Item("HoraTardeAPR"), uxpckTardeAPR)
                    PonerValor(.Item("LunesPR"), uxchkLunesPR)
                    PonerValor(.Item("MartesPR"), uxchkMartesPR)
                    PonerValor(.Item("MiercolesPR"), uxchkMiercolesPR)
                    PonerValor(.Item("JuevesPR"), uxchkJuevesPR)
                    PonerValor(.Item("ViernesPR"), uxchkViernesPR)
                    PonerValor(.Item("SabadoPR"), uxchkSabadoPR)
                    PonerValor(.Item("DomingoPR"), uxchkDomingoPR)
                    PonerValor(.Item("HorasPR"), uxNumericUpDownHorasPR)

                    PonerValor(.Item("HoraMananaDeAD"), uxpckMananaAD)
                    PonerValor(.Item("HoraMananaAAD"), uxpckMananaAAD)
                    PonerValor(.Item("HoraTardeDeAD"), uxpckTardeAD)
                    PonerValor(.Item("HoraTardeAAD"), uxpckTardeAAD)
                    PonerValor(.Item("LunesAD"), uxchkLunesAD)
                    PonerValor(.Item("MartesAD"), uxchkMartesAD)
                    PonerValor(.Item("MiercolesAD"), uxchkMiercolesAD)
                    PonerValor(.Item("JuevesAD"), uxchkJuevesAD)
                    PonerValor(.Item("ViernesAD"), uxchkViernesAD)
                    PonerValor(.Item("SabadoAD"), uxchkSabadoAD)
                    PonerValor(.Item("DomingoAD"), uxchkDomingoAD)
                    PonerValor(.Item("HorasAD"), uxNumericUpDownHorasAD)

                    PonerValor(.Item("HoraMananaDeTE"), uxpckMananaTE)
                    PonerValor(.Item("HoraMananaATE"), uxpckMananaATE)
                    PonerValor(.Item("HoraTardeDeTE"), uxpckTardeTE)
                    PonerValor(.Item("HoraTardeATE"), uxpckTardeATE)
                    PonerValor(.Item("LunesTE"), uxchkLunesTE)
                    PonerValor(.Item("MartesTE"), uxchkMartesTE)
                    PonerValor(.Item("MiercolesTE"), uxchkMiercolesTE)
                    PonerValor(.Item("JuevesTE"), uxchkJuevesTE)
                    PonerValor(.Item("ViernesTE"), uxchkViernesTE)
                    PonerValor(.Item("SabadoTE"), uxchkSabadoTE)
                    PonerValor(.Item("DomingoTE"), uxchkDomingoTE)
                    PonerValor(.Item("HorasTE"), uxNumericUpDownHorasTE)

                    PonerValor(.Item("IdTipoLugarImparticion"), uxcmbLugarImparticion)
                    PonerValor(.Item("IdTipoDocumentoLugarImparticion"), uxpnlDocumentoLugarImparticion.ComboBoxTipoDocumento)
                    PonerValor(.Item("DocumentoLugarImparticion"), uxpnlDocumentoLugarImparticion.TextBoxDocumento)
                    PonerValor(.Item("NombreLugarImparticion"), uxtxtNombreLugarImparticion)
                    PonerValor(.Item("DireccionLugarImparticion"), uxpnlDireccionLugarImparticion.TextBoxDireccion)
                    PonerValor(.Item("PoblacionLugarImparticion"), uxpnlDireccionLugarImparticion.TextBoxPoblacion)
                    PonerValor(.Item("CodigoPostalLugarImparticion"), uxpnlDireccionLugarImparticion.TextBoxCodigoPostal)
                    PonerValor(.Item("IdPaisLugarImparticion"), uxpnlDireccionLugarImparticion.ComboBoxPais)
                    PonerValor(.Item("IdProvinciaLugarImparticion"), uxpnlDireccionLugarImparticion.ComboBoxProvincia)
                    PonerValor(.Item("TelefonoLugarImparticion"), uxtxtTelefonoLugarImparticion)
                    ' The locality finder takes both the id and the display text.
                    PonerValor(.Item("IdLocalidad"), .Item("Localidad"), uxfndLocalidad)
                    PonerValor(.Item("NombreResponsable"), uxtxtNombreResponsable)
                    PonerValor(.Item("PrimerApellidoResponsable"), uxtxtPrimerApellidoResponsable)
                    PonerValor(.Item("SegundoApellidoResponsable"), uxtxtSegundoApellidoResponsable)
                    PonerValor(.Item("TelefonoContacto"), uxtxtTelefonoContacto)
                    ' The campus URL is only written when the stored value is non-empty, so an
                    ' empty column does not replace what the control already holds.
                    If Not CogeTextoSinNulos(.Item(uxtxtDireccionUrlCampus.NombreCampo)) = String.Empty Then PonerValor(.Item(uxtxtDireccionUrlCampus.NombreCampo), uxtxtDireccionUrlCampus)
                    PonerValor(.Item(uxcmbDireccionUrlCampusValidada.NombreCampo), uxcmbDireccionUrlCampusValidada)
                    PonerValor(.Item(uxtxtCodigoAccionCliente.NombreCampo), uxtxtCodigoAccionCliente)
                    PonerValor(.Item(uxtxtCodigoGrupoCliente.NombreCampo), uxtxtCodigoGrupoCliente)

                    dtPersonalTec = uxcmbPersonalTecnicoGestion.ComboBox.DataSource
                    ' If the stored managing staff member is missing from the combo's list, a row
                    ' with that id and name is added so the value can still be selected. The
                    ' filter string looks like "IdPersonal = 5".
                    If dtPersonalTec IsNot Nothing AndAlso Not myDataTable.Rows(0).IsNull("IdPersonalTecnicoGestion") AndAlso dtPersonalTec.Select("IdPersonal = " & CStr(myDataTable.Rows(0).Item("IdPersonalTecnicoGestion"))).Length = 0 Then
                        drPersonalTec = dtPersonalTec.NewRow()
                        drPersonalTec("IdPersonal") = CInt(myDataTable.Rows(0).Item("IdPersonalTecnicoGestion"))
                        drPersonalTec("Nombre") = CogeTextoSinNulos(myDataTable.Rows(0).Item("PersonalTecnicoGestion"))
                        dtPersonalTec.Rows.Add(drPersonalTec)
                    End If
                    PonerValor(.Item(uxcmbPersonalTecnicoGestion.NombreCampo), uxcmbPersonalTecnicoGestion)

                    ' Each morning or afternoon checkbox is ticked when the matching start time is
                    ' not null; the end times are not checked.
                    If Not .Item("HoraMananaDePR") Is DBNull.Value Then
                        uxchkMananaPR.Checked = True
                    End If
                    If Not .Item("HoraTardeDePR") Is DBNull.Value Then
                        uxchkTardePR.Checked = True
                    End If
                    If Not .Item("HoraMananaDeAD") Is DBNull.Value Then
                        uxchkMananaAD.Checked = True
                    End If
                    If Not .Item("HoraTardeDeAD") Is DBNull.Value Then
                        uxchkTardeAD.Checked = True
                    End If
                    If Not .Item("HoraMananaDeTE") Is DBNull.Value Then
                        uxchkMananaTE.Checked = True
                    End If
                    If Not .Item("HoraTardeDeTE") Is DBNull.Value Then
                        uxchkTardeTE.Checked = True
                    End If

                    ' Once a stored course is loaded, training action and product type can no
                    ' longer be changed.
                    uxcmbAccionFormativa.Enabled = False
                    uxcmbTipoProducto.Enabled = False

                    ' The start date stays editable only when the loaded state id is 53 or 54.
                    If Not CInt(uxcmbEstado.SelectedValue) = 53 AndAlso Not CInt(uxcmbEstado.SelectedValue) = 54 Then uxpckFechaInicio.Enabled = False
                End With
            End If
            ' A positive IdPersonalTecnicoGestion overrides whatever the record held, and it also
            ' applies to new courses.
            If IdPersonalTecnicoGestion > 0 Then
                uxcmbPersonalTecnicoGestion.Valor = IdPersonalTecnicoGestion
            End If


            ' bCargando is lowered before the dependent handlers below are called, so they run as
            ' normal changes rather than as part of loading.
            bCargando = False

            AlternaVisibilidadAgrupacion()
            CargarDatosModalidad()
            CargarDatosCampus()
            ' A stored course already ran this handler while loading; a new course runs it here,
            ' after the flag is lowered.
            If Id = 0 Then uxcmbAgrupacion_SelectionChangeCommitted(Me, EventArgs.Empty)
            ' The six checkbox handlers are called directly so the schedule controls follow the
            ' checkbox state even when no Checked value changed, as in a new course where all stay
            ' unchecked.
            uxchkMananaPR_CheckedChanged(Me, New EventArgs)
            uxchkTardePR_CheckedChanged(Me, New EventArgs)
            uxchkMananaAD_CheckedChanged(Me, New EventArgs)
            uxchkTardeAD_CheckedChanged(Me, New EventArgs)
            uxchkMananaTE_CheckedChanged(Me, New EventArgs)
            uxchkTardeTE_CheckedChanged(Me, New EventArgs)

            ' Each of the four panels gets its pre-load step, but only a stored course goes on to
            ' load the items assigned to it.
            uxpnlMateriales_PreCargaAsignados(Me, New EventArgs)
            uxpnlDocumentos_PreCargaAsignados(Me, New EventArgs)
            uxpnlDocumentacion_PreCargaAsignados(Me, New EventArgs)
            uxpnlDiplomas_PreCargaAsignados(Me, New EventArgs)

            If Id <> 0 Then

                uxpnlMateriales.CargaDatosAsignados()
                uxpnlDocumentos.CargaDatosAsignados()
                uxpnlDocumentacion.CargaDatosAsignados()
                uxpnlDiplomas.CargaDatosAsignados()

                ' The inspections form is embedded in its tab and its course filter is fixed to
                ' this course: ticked, disabled, and showing the course name and id.
                myInspeccionesCursosForm = New CursosInspeccionesForm
                AcoplarFormularioAControl(uxTabPageInspecciones, myInspeccionesCursosForm)
                myInspeccionesCursosForm.IdCurso = Id
                myInspeccionesCursosForm.uxfltCurso.Checked = True
                myInspeccionesCursosForm.uxfltCurso.Enabled = False
                myInspeccionesCursosForm.uxfltCurso.TextoTextBox = CogeTextoSinNulos(myDataTable.Rows(0)("Nombre"))
                myInspeccionesCursosForm.uxfltCurso.Valor = Id
            Else
                ' A new course gets the default configuration once and has no inspections tab.
                AsignarConfiguracionPorDefecto(Me, EventArgs.Empty)
                uxTab.TabPages.Remove(uxTabPageInspecciones)
            End If

            ' Attached last, so Enabled changes on uxcmbAgrupacion made during loading do not
            ' trigger the default configuration.
            AddHandler uxcmbAgrupacion.EnabledChanged, AddressOf AsignarConfiguracionPorDefecto

        Catch ex As Exception
            ' Any failure during loading is logged against this form and not rethrown, so the form
            ' stays open with whatever had been filled so far.
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try

    End Sub

End Class
