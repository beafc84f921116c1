' Saves a course record from the edit form when the save button is clicked. The handler asks for
' confirmation, runs Validacion, and gives a second prompt if the suggestions provider is flagged.
' It then loads every form value into a GestorEnlaces bound to the form's myDataTable and calls
' Actualiza. It reads the record's id back from that table's first row and passes it to the
' materials, documents, documentation, diplomas and platform panels before each saves its own
' data. Only when all of that succeeds does it raise OnFinGuardado and close the form.
#Region "Imports"

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.[Shared]

Imports Recursos
Imports Recursos.Comun
Imports Recursos.Comun.Datos
Imports Recursos.Comun.ControlUX
Imports Recursos.ControlUX
Imports Recursos.Fechas
Imports Recursos.Textos

Imports FormacionEmpresarial.Comun
Imports FormacionEmpresarial.Comun.PanelesEstandar
Imports FormacionEmpresarial.Comun.Seguridad
Imports FormacionEmpresarial.Comun.ControlUX
Imports FormacionEmpresarial.Comun.ControlUX.ComponentesJT
Imports FormacionEmpresarial.Comun.Enums

Imports Recursos.Enumerados.Identidades

#End Region

Partial Public Class CursosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi


#Region "Atributos|Propiedades"




#End Region
#Region "Métodos Públicos"

#End Region
#Region "Métodos Privados"


#End Region
#Region "Métodos protegidos"

#End Region
#Region "Métodos friend"

#End Region
#Region "Métodos Compartidos"

#End Region

#Region "Eventos"


#End Region

#Region "Controladores de eventos de controles"

    ''' <summary>
    ''' Every early exit and the error path put the cursor back to Default themselves, because
    ''' nothing resets it in a Finally block.
    ''' </summary>
    Private Sub uxbtnGuardar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles uxbtnGuardar.Click
        ' This is created before the Try, so an exception thrown by the constructor is not logged
        ' by the Catch below.
        Dim myGestor As New GestorEnlaces(myDataTable)
        Try
            Cursor = Cursors.WaitCursor

            ' Cancelling here leaves the database and myDataTable untouched.
            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes Then
                Cursor = Cursors.Default
                Exit Sub
            End If

            ' Validacion must pass before any column is added. A False result ends the save
            ' silently, and any message comes from Validacion itself.
            If Not Validacion() Then
                Cursor = Cursors.Default
                Exit Sub
            End If

            'Hay datos que podrían no ser correctos. ¿Desea guardar de todas formas?
            If Not uxErrorProviderSugerencias.Tag Is Nothing AndAlso CType(uxErrorProviderSugerencias.Tag, Integer) = 1 Then
                ' This runs only when the provider's Tag is the integer 1. Answering No cancels
                ' the save; any other Tag value skips the prompt.
                If MsgBox("Hay datos que podrían no ser correctos. ¿Desea guardar de todas formas?", MsgBoxStyle.YesNo, "Sugerencia") = MsgBoxResult.No Then
                    Cursor = Cursors.Default
                    Exit Sub
                End If
            End If

            With myGestor
                ' The procedure names come from form properties, so this handler sets no SQL of
                ' its own.
                .ProcedimientoInsert = ProcInsert
                .ProcedimientoUpdate = ProcUpdate
                ' The id is later read from myDataTable.Rows(0), so the saved record is expected
                ' to be that first row.
                .RellenarPrimerRegistro = True

                ' The id column is registered first, under the names in NombreIdRegistro and
                ' NombreId. This is the same column that is converted into Me.Id after Actualiza.
                .Add(NombreIdRegistro, NombreId, True)

                ' With no grouping selected (SelectedIndex -1) the value is NULL. IIf evaluates
                ' both branches, so SelectedValue is read even then.
                .Add("IdAgrupacion", "@IdAgrupacion").Valor = IIf(uxcmbAgrupacion.SelectedIndex = -1, DBNull.Value, uxcmbAgrupacion.SelectedValue)
                ' These combos are passed through without mapping to NULL, so Validacion is what
                ' protects them from an empty selection.
                .Add("IdAccionFormativa", "@IdAccionFormativa").Valor = uxcmbAccionFormativa.SelectedValue
                .Add("Codigo", "@Codigo").Valor = uxtxtCodigo.Text

                .Add("IdEntidadImpartidora", "@IdEntidadImpartidora").Valor = uxcmbEntidadImpartidora.SelectedValue
                .Add("IdTipoProducto", "@IdTipoProducto").Valor = uxcmbTipoProducto.SelectedValue
                .Add("IdTipoEstado", "@IdTipoEstado").Valor = uxcmbEstado.SelectedValue
                .Add("IdTipoBonificacion", "@IdTipoBonificacion").Valor = uxcmbBonificacion.SelectedValue

                ' This date depends on the picker being visible, not on its check box. A visible
                ' but unchecked picker still sends its shown date.
                .Add("FechaBonificacion", "@FechaBonificacion").Valor = IIf(uxpckFechaBonificacion.Visible, uxpckFechaBonificacion.Value, DBNull.Value)

                ' An unchecked picker sends NULL instead of the date it displays, so clearing the
                ' box erases the stored date.
                .Add("FechaComunicacionFTFE", "@FechaComunicacionFTFE").Valor = IIf(uxpckFechaComunicacionFTFE.Checked, uxpckFechaComunicacionFTFE.Value, DBNull.Value)
                .Add("FechaIntroduccionCalendario", "@FechaIntroduccionCalendario").Valor = IIf(uxpckFechaIntroduccionCalendario.Checked, uxpckFechaIntroduccionCalendario.Value, DBNull.Value)

                .Add("FechaInicio", "@FechaInicio").Valor = IIf(uxpckFechaInicio.Checked, uxpckFechaInicio.Value, DBNull.Value)
                .Add("FechaFin", "@FechaFin").Valor = IIf(uxpckFechaFin.Checked, uxpckFechaFin.Value, DBNull.Value)
                .Add("Observaciones", "@Observaciones").Valor = uxtxtObservaciones.Text

                ' The visibility of the start picker decides both values of each morning or
                ' afternoon pair. If the start picker is hidden, the end value is NULL too.
                .Add("HoraMananaDePR", "@HoraMananaDePR").Valor = IIf(uxpckMananaPR.Visible, uxpckMananaPR.Value, DBNull.Value)
                .Add("HoraMananaAPR", "@HoraMananaAPR").Valor = IIf(uxpckMananaPR.Visible, uxpckMananaAPR.Value, DBNull.Value)
                .Add("HoraTardeDePR", "@HoraTardeDePR").Valor = IIf(uxpckTardePR.Visible, uxpckTardePR.Value, DBNull.Value)
                .Add("HoraTardeAPR", "@HoraTardeAPR").Valor = IIf(uxpckTardePR.Visible, uxpckTardeAPR.Value, DBNull.Value)

                ' Each day is 1 or 0 while the classroom group is visible, and NULL when it is
                ' hidden. For example, visible with Monday checked gives 1, and hidden gives
                ' DBNull whatever the check box says.
                .Add("LunesPR", "@LunesPR").Valor = IIf(uxgbxPresencial.Visible, IIf(uxchkLunesPR.Checked, 1, 0), DBNull.Value)
                .Add("MartesPR", "@MartesPR").Valor = IIf(uxgbxPresencial.Visible, IIf(uxchkMartesPR.Checked, 1, 0), DBNull.Value)
                .Add("MiercolesPR", "@MiercolesPR").Valor = IIf(uxgbxPresencial.Visible, IIf(uxchkMiercolesPR.Checked, 1, 0), DBNull.Value)
                .Add("JuevesPR", "@JuevesPR").Valor = IIf(uxgbxPresencial.Visible, IIf(uxchkJuevesPR.Checked, 1, 0), DBNull.Value)
                .Add("ViernesPR", "@ViernesPR").Valor = IIf(uxgbxPresencial.Visible, IIf(uxchkViernesPR.Checked, 1, 0), DBNull.Value)
                .Add("SabadoPR", "@SabadoPR").Valor = IIf(uxgbxPresencial.Visible, IIf(uxchkSabadoPR.Checked, 1, 0), DBNull.Value)
                .Add("DomingoPR", "@DomingoPR").Valor = IIf(uxgbxPresencial.Visible, IIf(uxchkDomingoPR.Checked, 1, 0), DBNull.Value)
                ' The hours come from the NumericUpDown's Decimal Value, and are NULL when the
                ' group is hidden.
                .Add("HorasPR", "@HorasPR").Valor = IIf(uxgbxPresencial.Visible, uxNumericUpDownHorasPR.Value, DBNull.Value)

                ' The distance block repeats the classroom rules: visibility of the start picker
                ' for each hour pair, and group visibility for the days and hours.
                .Add("HoraMananaDeAD", "@HoraMananaDeAD").Valor = IIf(uxpckMananaAD.Visible, uxpckMananaAD.Value, DBNull.Value)
                .Add("HoraMananaAAD", "@HoraMananaAAD").Valor = IIf(uxpckMananaAD.Visible, uxpckMananaAAD.Value, DBNull.Value)
                .Add("HoraTardeDeAD", "@HoraTardeDeAD").Valor = IIf(uxpckTardeAD.Visible, uxpckTardeAD.Value, DBNull.Value)
                .Add("HoraTardeAAD", "@HoraTardeAAD").Valor = IIf(uxpckTardeAD.Visible, uxpckTardeAAD.Value, DBNull.Value)

                .Add("LunesAD", "@LunesAD").Valor = IIf(uxgbxADistancia.Visible, IIf(uxchkLunesAD.Checked, 1, 0), DBNull.Value)
                .Add("MartesAD", "@MartesAD").Valor = IIf(uxgbxADistancia.Visible, IIf(uxchkMartesAD.Checked, 1, 0), DBNull.Value)
                .Add("MiercolesAD", "@MiercolesAD").Valor = IIf(uxgbxADistancia.Visible, IIf(uxchkMiercolesAD.Checked, 1, 0), DBNull.Value)
                .Add("JuevesAD", "@JuevesAD").Valor = IIf(uxgbxADistancia.Visible, IIf(uxchkJuevesAD.Checked, 1, 0), DBNull.Value)
                .Add("ViernesAD", "@ViernesAD").Valor = IIf(uxgbxADistancia.Visible, IIf(uxchkViernesAD.Checked, 1, 0), DBNull.Value)
                .Add("SabadoAD", "@SabadoAD").Valor = IIf(uxgbxADistancia.Visible, IIf(uxchkSabadoAD.Checked, 1, 0), DBNull.Value)
                .Add("DomingoAD", "@DomingoAD").Valor = IIf(uxgbxADistancia.Visible, IIf(uxchkDomingoAD.Checked, 1, 0), DBNull.Value)
                .Add("HorasAD", "@HorasAD").Valor = IIf(uxgbxADistancia.Visible, uxNumericUpDownHorasAD.Value, DBNull.Value)

                ' The e-learning block follows the same visibility rules, using its own pickers
                ' and group.
                .Add("HoraMananaDeTE", "@HoraMananaDeTE").Valor = IIf(uxpckMananaTE.Visible, uxpckMananaTE.Value, DBNull.Value)
                .Add("HoraMananaATE", "@HoraMananaATE").Valor = IIf(uxpckMananaTE.Visible, uxpckMananaATE.Value, DBNull.Value)
                .Add("HoraTardeDeTE", "@HoraTardeDeTE").Valor = IIf(uxpckTardeTE.Visible, uxpckTardeTE.Value, DBNull.Value)
                .Add("HoraTardeATE", "@HoraTardeATE").Valor = IIf(uxpckTardeTE.Visible, uxpckTardeATE.Value, DBNull.Value)

                .Add("LunesTE", "@LunesTE").Valor = IIf(uxgbxTeleformacion.Visible, IIf(uxchkLunesTE.Checked, 1, 0), DBNull.Value)
                .Add("MartesTE", "@MartesTE").Valor = IIf(uxgbxTeleformacion.Visible, IIf(uxchkMartesTE.Checked, 1, 0), DBNull.Value)
                .Add("MiercolesTE", "@MiercolesTE").Valor = IIf(uxgbxTeleformacion.Visible, IIf(uxchkMiercolesTE.Checked, 1, 0), DBNull.Value)
                .Add("JuevesTE", "@JuevesTE").Valor = IIf(uxgbxTeleformacion.Visible, IIf(uxchkJuevesTE.Checked, 1, 0), DBNull.Value)
                .Add("ViernesTE", "@ViernesTE").Valor = IIf(uxgbxTeleformacion.Visible, IIf(uxchkViernesTE.Checked, 1, 0), DBNull.Value)
                .Add("SabadoTE", "@SabadoTE").Valor = IIf(uxgbxTeleformacion.Visible, IIf(uxchkSabadoTE.Checked, 1, 0), DBNull.Value)
                .Add("DomingoTE", "@DomingoTE").Valor = IIf(uxgbxTeleformacion.Visible, IIf(uxchkDomingoTE.Checked, 1, 0), DBNull.Value)
                .Add("HorasTE", "@HorasTE").Valor = IIf(uxgbxTeleformacion.Visible, uxNumericUpDownHorasTE.Value, DBNull.Value)

                ' The place type is always sent from the combo's Valor, whatever state the panels
                ' below are in.
                .Add("IdTipoLugarImparticion", "@IdTipoLugarImparticion").Valor = uxcmbLugarImparticion.Valor

                ' A disabled document panel sends NULL for both the type and the number. When
                ' enabled, the number is trimmed.
                .Add("IdTipoDocumentoLugarImparticion", "@IdTipoDocumentoLugarImparticion").Valor = IIf(uxpnlDocumentoLugarImparticion.Enabled, uxpnlDocumentoLugarImparticion.ComboBoxTipoDocumento.SelectedValue, DBNull.Value)
                .Add("DocumentoLugarImparticion", "@DocumentoLugarImparticion").Valor = IIf(uxpnlDocumentoLugarImparticion.Enabled, uxpnlDocumentoLugarImparticion.TextBoxDocumento.Text.Trim, DBNull.Value)

                ' The place name, address, town, postcode, country and province are NULL while
                ' their control is disabled, and trimmed text otherwise.
                .Add("NombreLugarImparticion", "@NombreLugarImparticion").Valor = IIf(uxtxtNombreLugarImparticion.Enabled, uxtxtNombreLugarImparticion.Valor.Trim, DBNull.Value)
                .Add("DireccionLugarImparticion", "@DireccionLugarImparticion").Valor = IIf(uxpnlDireccionLugarImparticion.Enabled, uxpnlDireccionLugarImparticion.TextBoxDireccion.Text.Trim, DBNull.Value)
                .Add("PoblacionLugarImparticion", "@PoblacionLugarImparticion").Valor = IIf(uxpnlDireccionLugarImparticion.Enabled, uxpnlDireccionLugarImparticion.TextBoxPoblacion.Text.Trim, DBNull.Value)
                .Add("CodigoPostalLugarImparticion", "@CodigoPostalLugarImparticion").Valor = IIf(uxpnlDireccionLugarImparticion.Enabled, uxpnlDireccionLugarImparticion.TextBoxCodigoPostal.Text.Trim, DBNull.Value)

                .Add("IdPaisLugarImparticion", "@IdPaisLugarImparticion").Valor = IIf(uxpnlDireccionLugarImparticion.Enabled, uxpnlDireccionLugarImparticion.ComboBoxPais.SelectedValue, DBNull.Value)
                .Add("IdProvinciaLugarImparticion", "@IdProvinciaLugarImparticion").Valor = IIf(uxpnlDireccionLugarImparticion.Enabled, uxpnlDireccionLugarImparticion.ComboBoxProvincia.SelectedValue, DBNull.Value)

                ' The phone goes in as Valor returns it, with no trimming, and is NULL when the
                ' box is disabled.
                .Add("TelefonoLugarImparticion", "@TelefonoLugarImparticion").Valor = IIf(uxtxtTelefonoLugarImparticion.Enabled, uxtxtTelefonoLugarImparticion.Valor, DBNull.Value)

                ' A locality of 0 means none was picked and is sent as NULL. For example, Valor 0
                ' gives DBNull and Valor 37 gives 37.
                .Add("IdLocalidad", "@IdLocalidad").Valor = IIf(uxfndLocalidad.Valor = 0, DBNull.Value, uxfndLocalidad.Valor)

                ' The responsible person and contact phone have no enabled or visible check, so
                ' they are sent even when empty.
                .Add("NombreResponsable", "@NombreResponsable").Valor = uxtxtNombreResponsable.Valor
                .Add("PrimerApellidoResponsable", "@PrimerApellidoResponsable").Valor = uxtxtPrimerApellidoResponsable.Valor
                .Add("SegundoApellidoResponsable", "@SegundoApellidoResponsable").Valor = uxtxtSegundoApellidoResponsable.Valor
                .Add("TelefonoContacto", "@TelefonoContacto").Valor = uxtxtTelefonoContacto.Valor

                ' From here on, column and parameter names come from each control's NombreCampo
                ' and NombreParametro instead of literals. Renaming them on the control changes
                ' what is written. The URL is trimmed.
                .Add(uxtxtDireccionUrlCampus.NombreCampo, uxtxtDireccionUrlCampus.NombreParametro).Valor = uxtxtDireccionUrlCampus.Valor.Trim

                .Add(uxcmbDireccionUrlCampusValidada.NombreCampo, uxcmbDireccionUrlCampusValidada.NombreParametro).Valor = uxcmbDireccionUrlCampusValidada.Valor

                .Add(uxcmbPersonalTecnicoGestion.NombreCampo, uxcmbPersonalTecnicoGestion.NombreParametro).Valor = uxcmbPersonalTecnicoGestion.Valor

                .Add(uxtxtCodigoAccionCliente.NombreCampo, uxtxtCodigoAccionCliente.NombreParametro).Valor = uxtxtCodigoAccionCliente.Valor
                .Add(uxtxtCodigoGrupoCliente.NombreCampo, uxtxtCodigoGrupoCliente.NombreParametro).Valor = uxtxtCodigoGrupoCliente.Valor

                ' Nothing is written until this call, after every column has been added. An
                ' exception here leaves the form open and the child panels unsaved.
                .Actualiza()

            End With

            ' Actualiza must leave an id in the first row. An empty table or a DBNull id makes
            ' this throw, which is caught below, and the panels are not saved.
            Me.Id = CInt(myDataTable.Rows(0).Item(NombreIdRegistro))

            ' Each panel gets the course id as the string default for @IdCurso, and this must come
            ' after Me.Id is set. A new course has no id before Actualiza, so the order matters.
            uxpnlMateriales.ParametrosGuardar.Parametros("@IdCurso").ValorPorDefecto = CStr(Me.Id)
            uxpnlMateriales.GuardaDatosAsignados()

            ' The panels save one after another. If one fails, the course and any earlier panels
            ' are already saved and the later ones are skipped.
            uxpnlDocumentos.ParametrosGuardar.Parametros("@IdCurso").ValorPorDefecto = CStr(Me.Id)
            uxpnlDocumentos.GuardaDatosAsignados()

            uxpnlDocumentacion.ParametrosGuardar.Parametros("@IdCurso").ValorPorDefecto = CStr(Me.Id)
            uxpnlDocumentacion.GuardaDatosAsignados()

            uxpnlDiplomas.ParametrosGuardar.Parametros("@IdCurso").ValorPorDefecto = CStr(Me.Id)
            uxpnlDiplomas.GuardaDatosAsignados()

            ' The platform panel saves through GuardaDatos, unlike the other panels, which use
            ' GuardaDatosAsignados.
            uxCursosPlataformaSelf.ParametrosGuardar.Parametros("@IdCurso").ValorPorDefecto = CStr(Me.Id)
            uxCursosPlataformaSelf.GuardaDatos()

            ' This is raised only after the course and all five panels have saved, and before the
            ' form closes.
            OnFinGuardado()

            Close()

            Cursor = Cursors.Default

        Catch ex As Exception
            ' Any failure is logged with this form through ControlErrores.Log and is not rethrown.
            ' Close is not reached, so the user stays on the form with its data.
            Cursor = Cursors.Default
            Call Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try


    End Sub

#End Region

End Class
