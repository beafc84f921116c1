' Edits one record that links an existing client company to a grouping agreement. The record is
' read through the inherited ProcSelect, NombreId and Id, and written through GestorEnlaces with
' ProcInsert and ProcUpdate. Load fills the combos and then shows either the stored row or
' defaults for a new record. In a new record, entering a document number or changing its type runs
' a client lookup that fills the form and sets iIdEmpresa. Saving asks for confirmation and runs
' Validacion, which sets blocking errors on uxErrorProvider and non-blocking hints on
' uxErrorProviderSugerencias. Each control is then mapped to a column and a parameter, with the
' shared myDataTable as the table written back.
Option Explicit On

Public Class ClientesAgrupacionModiForm
    Inherits Recursos.Comun.ControlUX.IntecoFormModi

    ''' <summary>
    ''' Row set loaded in Load and reused by the save handler as the table GestorEnlaces writes;
    ''' Validacion declares its own local table of the same name, so its duplicate query does not
    ''' replace this one.
    ''' </summary>
    Dim myDataTable As DataTable
    ''' <summary>
    ''' Company key of the client; it is set from the stored row in edit mode or by the document
    ''' lookup in new mode, and Validacion refuses to save while it is 0.
    ''' </summary>
    Dim iIdEmpresa As Integer
    ''' <summary>
    ''' Filled only by the document lookup, which also resets it to 0 before each search.
    ''' </summary>
    Dim iIdCliente As Integer
    '*************************************************************************************************************************************
    'Procedimiento que inicia el formulario
    '*************************************************************************************************************************************
    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' Fills the combos and the dates first, so that PonerValor below has lists to select
            ' from and any field missing in the row keeps today's date.
            Recursos.Comun.ControlUX.CargaIconos(Me)
            uxErrorProviderSugerencias.Icon = Recursos.Comun.ControlUX.ConvierteBitmapAIcono(CType(Recursos.Declaraciones.GLOBAL_ResourceManager.GetObject("Bombilla16"), System.Drawing.Bitmap))

            Recursos.Comun.ControlUX.CargaCombo(Me.uxcmbTipoDocumento, "up_fx_Tipos_Select", "Nombre", "IdTipo", "@IdTipoDefinicion", RecursosFE.ComunFE.Datos.TipoDefinicionTelrivel.TipoDocumentoIdentificacion)
            AddHandler Me.uxcmbTipoDocumento.KeyPress, AddressOf Recursos.Comun.Eventos.ComboEscribe
            Recursos.Comun.ControlUX.CargaCombo(Me.uxcmbTipoDocumentoRep, "up_fx_Tipos_Select", "Nombre", "IdTipo", "@IdTipoDefinicion", RecursosFE.ComunFE.Datos.TipoDefinicionTelrivel.TipoDocumentoIdentificacion)
            AddHandler Me.uxcmbTipoDocumentoRep.KeyPress, AddressOf Recursos.Comun.Eventos.ComboEscribe
            Recursos.Comun.ControlUX.CargaCombo(Me.uxcmbAgrupacion, "up_fe_ConveniosAgrupacion_Select", "Nombre", "IdConvenioAgrupacion")
            AddHandler Me.uxcmbAgrupacion.KeyPress, AddressOf Recursos.Comun.Eventos.ComboEscribe
            Recursos.Comun.ControlUX.CargaCombo(Me.uxcmbProvincia, "up_fx_Provincias_Select", "NombrePro", "IdProvincia", True, False)

            AddHandler uxtxtNumCentros.KeyPress, AddressOf Recursos.Comun.Eventos.FiltraSoloNumeros
            AddHandler uxtxtPlantillaMedia.KeyPress, AddressOf Recursos.Comun.Eventos.FiltraSoloNumeros
            AddHandler uxtxtNumTrabajadores.KeyPress, AddressOf Recursos.Comun.Eventos.FiltraSoloNumeros

            Me.uxpckFechaCreacion.Value = Date.Today
            Me.uxpckFechaAdhesion.Value = Date.Today
            Me.uxpckFechaBaja.Value = Date.Today
            ' Unchecking the leaving date makes the save handler send DBNull for it unless the
            ' user ticks it.
            Me.uxpckFechaBaja.Checked = False
            Me.uxNumericUpDownAñoCreacion.Value = Today.Year

            ' With a new record the query returns no rows, and the Else branch below only sets
            ' defaults.
            myDataTable = Recursos.Comun.Datos.Select(ProcSelect, NombreId, CStr(Id))

            Dim iRow As DataRow
            If myDataTable.Rows.Count > 0 Then
                iRow = myDataTable.Rows(0)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("IdTipoDocumentoIdentificacion"), Me.uxcmbTipoDocumento)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("NumDocumento"), Me.uxtxtNumDocumento)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("IdConvenioAgrupacion"), Me.uxcmbAgrupacion)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("RazonSocial"), Me.uxtxtRazonSocial)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("Direccion"), Me.uxtxtDireccion)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("CP"), Me.uxtxtCP)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("Poblacion"), Me.uxtxtPoblacion)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("IdProvincia"), Me.uxcmbProvincia)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("TelefonoFijo"), Me.uxtxtTelefono)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("Fax"), Me.uxtxtFax)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("TelefonoMovil"), Me.uxtxtMovil)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("Email"), Me.uxtxtEmail)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("Nuss"), Me.uxtxtNuss)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("Rlt"), uxcmbRlt, Recursos.Comun.ControlUX.ModoSeleccionLista.SegunOrigen)
                ' The Tag holds the agreement key and the text only shows its code; Validacion and
                ' the save both read the Tag.
                Me.uxtxtCodConvenio.Tag = iRow.Item("IdConvenio")
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("CodigoConvenio"), Me.uxtxtCodConvenio)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("NombreConvenio"), Me.uxtxtNombreConvenio)
                Me.uxtxtCodCnae.Tag = iRow.Item("IdCnae")
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("CodigoCnae"), Me.uxtxtCodCnae)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("NombreCnae"), Me.uxtxtNombreCnae)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("Pyme"), uxcmbPyme, Recursos.Comun.ControlUX.ModoSeleccionLista.SegunOrigen)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("NuevaCreacion"), uxcmbNuevaCreacion, Recursos.Comun.ControlUX.ModoSeleccionLista.SegunOrigen)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("AñoCreacion"), uxNumericUpDownAñoCreacion)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("FechaCreacion"), uxpckFechaCreacion)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("FechaFormalizacion"), uxpckFechaAdhesion)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("FechaBaja"), uxpckFechaBaja)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("NumCentros"), Me.uxtxtNumCentros)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("PlantillaMedia"), Me.uxtxtPlantillaMedia)
                ' A null current headcount is shown as 0 so the numeric-only text box never shows
                ' an empty value that came from the database.
                Recursos.Comun.ControlUX.PonerValor(Recursos.Comun.Datos.IsNullOrNothing(iRow.Item("PlantillaActual"), 0), Me.uxtxtNumTrabajadores)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("RLTFirmado"), Me.uxchkRLTFirmado)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("DocumentoAdhesionOriginal"), Me.uxchkDocumentoAdhesionOriginal)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("Observaciones"), Me.uxtxtObservaciones)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("RecibidoFichaFGC"), Me.uxcmbRecibidoFichaFGC)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("IdTipoDocumentoIdentificacionRepresentante"), Me.uxcmbTipoDocumentoRep)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("NumDocumentoRepresentante"), Me.uxtxtNumDocumentoRep)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("NombreRepresentante"), Me.uxtxtNombreRepresentante)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("Apellido1Representante"), Me.uxtxtApellido1Representante)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("Apellido2Representante"), Me.uxtxtApellido2Representante)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("RecibidoDNIRep"), Me.uxcmbRecibidoDNIRep)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("Delegacion"), Me.uxtxtDelegacion)
                Recursos.Comun.ControlUX.PonerValor(iRow.Item("Consultor"), Me.uxtxtConsultor)

                ' iIdEmpresa is assigned after every PonerValor call. If setting the document type
                ' fires its SelectedIndexChanged handler, that lookup zeroes iIdEmpresa, and this
                ' line restores it.
                iIdEmpresa = CInt(iRow.Item("IdEmpresa"))

                ' In edit mode the document type, number and grouping are locked. The stored
                ' company and grouping cannot change, and the lookup that would overwrite
                ' iIdEmpresa cannot be triggered from these fields.
                uxcmbTipoDocumento.Enabled = False
                uxtxtNumDocumento.Enabled = False
                uxcmbAgrupacion.Enabled = False

                iRow = Nothing
            Else
                ' A new record starts with both "received" combos at 0 so their Valor is defined
                ' when saved.
                Recursos.Comun.ControlUX.PonerValor(0, Me.uxcmbRecibidoFichaFGC)
                Recursos.Comun.ControlUX.PonerValor(0, Me.uxcmbRecibidoDNIRep)

            End If

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try

    End Sub


    '*************************************************************************************************************************************
    'Procedimiento que guarda los datos
    '*************************************************************************************************************************************
    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click

        ' The binder wraps the table loaded in Load, so an existing row is updated and an empty
        ' table leads to an insert through ProcInsert.
        Dim gestorEnlaces As New Recursos.Comun.Datos.GestorEnlaces(myDataTable)

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Any answer other than Yes leaves the form open with nothing saved; each early exit
            ' restores the cursor because the Catch is the only other place that does.
            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If


            If Not Validacion() Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ' Validacion resets this Tag to 0 and sets it to 1 when any non-blocking hint was
            ' shown, so the user gets a second prompt only when hints exist.
            If Not uxErrorProviderSugerencias.Tag Is Nothing AndAlso CInt(uxErrorProviderSugerencias.Tag) = 1 Then
                If MsgBox("Hay datos que podrían no ser correctos. ¿Desea guardar de todas formas?", MsgBoxStyle.YesNo, "Sugerencia") = MsgBoxResult.No Then
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
            End If

            With gestorEnlaces
                .ProcedimientoInsert = ProcInsert
                .ProcedimientoUpdate = ProcUpdate
                ' The first row of myDataTable is the one filled and saved.
                .RellenarPrimerRegistro = True

                .Add(NombreIdRegistro, NombreId, True)
                ' iIdEmpresa comes from the stored row or from the document lookup, never from a
                ' visible control.
                .Add("IdEmpresa", "@IdEmpresa").Valor = iIdEmpresa
                .Add("IdConvenioAgrupacion", "@IdConvenioAgrupacion").Valor = uxcmbAgrupacion.SelectedValue
                .Add("NumDocumento", "@NumDocumento").Valor = uxtxtNumDocumento.Text
                .Add("RazonSocial", "@RazonSocial").Valor = uxtxtRazonSocial.Text
                .Add("Direccion", "@Direccion").Valor = uxtxtDireccion.Text
                .Add("CP", "@CP").Valor = uxtxtCP.Text
                .Add("Poblacion", "@Poblacion").Valor = uxtxtPoblacion.Text
                .Add("IdProvincia", "@IdProvincia").Valor = uxcmbProvincia.SelectedValue
                .Add("Email", "@Email").Valor = uxtxtEmail.Text
                .Add("TelefonoFijo", "@TelefonoFijo").Valor = uxtxtTelefono.Text
                .Add("Fax", "@Fax").Valor = uxtxtFax.Text
                .Add("TelefonoMovil", "@TelefonoMovil").Valor = uxtxtMovil.Text
                .Add("Nuss", "@Nuss").Valor = uxtxtNuss.Text
                .Add("Rlt", "@Rlt").Valor = uxcmbRlt.SelectedValue
                ' The agreement and CNAE keys come from the text boxes' Tag values, filled by
                ' Load, by the lookup or by the selection buttons, not from the visible codes.
                .Add("IdConvenio", "@IdConvenio").Valor = uxtxtCodConvenio.Tag
                .Add("IdCnae", "@IdCnae").Valor = uxtxtCodCnae.Tag
                .Add("Pyme", "@Pyme").Valor = uxcmbPyme.SelectedValue
                .Add("NuevaCreacion", "@NuevaCreacion").Valor = uxcmbNuevaCreacion.SelectedValue
                .Add("AñoCreacion", "@AñoCreacion").Valor = uxNumericUpDownAñoCreacion.Value
                ' An unchecked date picker is saved as DBNull; when checked, its value is saved,
                ' for example the 1 January date set by the year control.
                .Add("FechaCreacion", "@FechaCreacion").Valor = IIf(uxpckFechaCreacion.Checked, uxpckFechaCreacion.Value, DBNull.Value)
                .Add("FechaFormalizacion", "@FechaFormalizacion").Valor = IIf(uxpckFechaAdhesion.Checked, uxpckFechaAdhesion.Value, DBNull.Value)
                .Add("FechaBaja", "@FechaBaja").Valor = IIf(uxpckFechaBaja.Checked, uxpckFechaBaja.Value, DBNull.Value)
                .Add("NumCentros", "@NumCentros").Valor = uxtxtNumCentros.Text
                .Add("PlantillaMedia", "@PlantillaMedia").Valor = uxtxtPlantillaMedia.Text
                ' An empty headcount box is saved as 0 instead of an empty string; any other text
                ' is passed as typed, and the KeyPress filter limits it to digits.
                .Add("PlantillaActual", "@PlantillaActual").Valor = IIf(uxtxtNumTrabajadores.Text = "", 0, uxtxtNumTrabajadores.Text)
                .Add("RLTFirmado", "@RLTFirmado").Valor = uxchkRLTFirmado.Checked
                .Add("DocumentoAdhesionOriginal", "@DocumentoAdhesionOriginal").Valor = uxchkDocumentoAdhesionOriginal.Checked
                .Add("IdTipoDocumentoIdentificacionRepresentante", "@IdTipoDocumentoIdentificacionRepresentante").Valor = uxcmbTipoDocumentoRep.SelectedValue
                .Add("NumDocumentoRepresentante", "@NumDocumentoRepresentante").Valor = uxtxtNumDocumentoRep.Text
                .Add("NombreRepresentante", "@NombreRepresentante").Valor = uxtxtNombreRepresentante.Text
                .Add("Apellido1Representante", "@Apellido1Representante").Valor = uxtxtApellido1Representante.Text
                .Add("Apellido2Representante", "@Apellido2Representante").Valor = uxtxtApellido2Representante.Text
                .Add("Observaciones", "@Observaciones").Valor = uxtxtObservaciones.Text
                .Add("RecibidoFichaFGC", "@RecibidoFichaFGC").Valor = uxcmbRecibidoFichaFGC.Valor
                .Add("RecibidoDNIRep", "@RecibidoDNIRep").Valor = uxcmbRecibidoDNIRep.Valor

                .Actualiza()
            End With

            ' The key is read back from the first row's NombreIdRegistro column after Actualiza,
            ' so Id holds the saved record's key when OnFinGuardado runs.
            Id = CInt(myDataTable.Rows(0).Item(NombreIdRegistro))

            OnFinGuardado()
            ' The form closes only after a successful save; if an exception is logged the form
            ' stays open with the user's input.
            Me.Close()

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try

    End Sub

    '*************************************************************************************************************************************
    'Procedimiento que valida los datos del formulario
    '*************************************************************************************************************************************
    Private Function Validacion() As Boolean
        ' Every check runs even after one fails, and Validacion is only ever lowered to False. All
        ' errors therefore appear at once rather than one per click.
        Dim gestorParametros As New Recursos.Comun.Datos.GestorParametros
        Dim myDataTable As DataTable
        Dim tipoNUSS As Recursos.Comun.Datos.RegExp.PropietarioNUSS
        Dim TipoDni As Recursos.Comun.Datos.RegExp.TipoDocumentoIdentificacion

        Try


            Validacion = True

            '''''''''''''''''''''''''''''''''''''''''''''''
            '''''''''''''''''''''''' DATOS EMPRESA
            uxErrorProviderSugerencias.Clear()
            ' The Tag of the hints provider is the flag the save handler reads; hints never change
            ' the return value.
            uxErrorProviderSugerencias.Tag = 0

            'Tipo de documento
            If uxcmbTipoDocumento.SelectedValue Is Nothing Then
                Me.uxErrorProvider.SetError(uxcmbTipoDocumento, "Debe indicar el tipo de documento")
                Validacion = False
            ElseIf CInt(uxcmbTipoDocumento.SelectedValue) = 11 Then
                Me.uxErrorProvider.SetError(uxcmbTipoDocumento, "El tipo de documento seleccionado no es válido.")
                Validacion = False
            Else
                Me.uxErrorProvider.SetError(uxcmbTipoDocumento, String.Empty)

                ' Types 10, 9 and 12 select the CIF, NIF and NIE pattern respectively for
                ' ValidarDocumentoIdentificacion.
                If CInt(uxcmbTipoDocumento.SelectedValue) <> 11 And CInt(uxcmbTipoDocumento.SelectedValue) <> 24 Then 'Pasaporte o pais

                    ' Type 10 is checked as CIF, 9 as NIF and 12 as NIE.
                    Select Case CInt(uxcmbTipoDocumento.SelectedValue)
                        Case 10
                            TipoDni = Recursos.Comun.Datos.RegExp.TipoDocumentoIdentificacion.CIF
                        Case 9
                            TipoDni = Recursos.Comun.Datos.RegExp.TipoDocumentoIdentificacion.NIF
                        Case 12
                            TipoDni = Recursos.Comun.Datos.RegExp.TipoDocumentoIdentificacion.NIE
                    End Select

                    If Not Recursos.Comun.Datos.RegExp.ValidarDocumentoIdentificacion(uxtxtNumDocumento.Text, TipoDni) Then
                        Me.uxErrorProvider.SetError(uxtxtNumDocumento, "El " & uxcmbTipoDocumento.Text & " no es válido.")
                        Validacion = False
                    Else
                        Me.uxErrorProvider.SetError(uxtxtNumDocumento, String.Empty)
                    End If
                ElseIf CInt(uxcmbTipoDocumento.SelectedValue) = 11 Then 'Pasaporte
                    If uxtxtNumDocumento.Text = String.Empty Then
                        Me.uxErrorProvider.SetError(uxtxtNumDocumento, "Debe introducir el pasaporte")
                        Validacion = False
                    Else
                        Me.uxErrorProvider.SetError(uxtxtNumDocumento, String.Empty)
                    End If
                ElseIf CInt(uxcmbTipoDocumento.SelectedValue) = 24 Then 'Pais
                    If uxtxtNumDocumento.Text = String.Empty Then
                        Me.uxErrorProvider.SetError(uxtxtNumDocumento, "Debe introducir el documento de identificación.")
                        Validacion = False
                    Else
                        Me.uxErrorProvider.SetError(uxtxtNumDocumento, String.Empty)
                    End If
                End If
            End If

            ' This and the next check also write to uxtxtNumDocumento, so the last SetError call
            ' on that box decides which message it shows.
            If uxtxtNumDocumento.Text = String.Empty Then
                Me.uxErrorProvider.SetError(uxtxtNumDocumento, "Debe introducir el documento de identificación.")
                Validacion = False
            Else
                Me.uxErrorProvider.SetError(uxtxtNumDocumento, "")
            End If

            'Id empresa
            If iIdEmpresa = 0 Then
                Me.uxErrorProvider.SetError(uxtxtNumDocumento, "El cliente introducido no existe. Debe crearlo previamente para poder introducirlo en la agrupación.")
                Validacion = False
            Else
                Me.uxErrorProvider.SetError(uxtxtNumDocumento, "")
            End If

            'Agrupacion
            If uxcmbAgrupacion.SelectedValue Is Nothing Then
                Me.uxErrorProvider.SetError(uxcmbAgrupacion, "Debe indicar la agrupación.")
                Validacion = False
            Else
                Me.uxErrorProvider.SetError(uxcmbAgrupacion, "")
            End If

            'Razon Social
            If uxtxtRazonSocial.Text = String.Empty Then
                Me.uxErrorProvider.SetError(uxtxtRazonSocial, "Por favor, introduzca la razón social.")
                Validacion = False
            Else
                Me.uxErrorProvider.SetError(uxtxtRazonSocial, "")
            End If

            'Nombre via
            If uxtxtDireccion.Text = String.Empty Then
                Me.uxErrorProvider.SetError(uxtxtDireccion, "Por favor, introduzca la dirección.")
                Validacion = False
            Else
                Me.uxErrorProvider.SetError(uxtxtDireccion, "")
            End If

            'CP
            If String.IsNullOrEmpty(uxtxtCP.Text) Then
                Me.uxErrorProvider.SetError(uxtxtCP, "Por favor, introduzca el código postal.")
                Validacion = False
            Else
                ' The province is only required once a postal code exists. The code is then
                ' checked against the province through up_fx_Provincias_Select and its Codigo
                ' column.
                Me.uxErrorProvider.SetError(uxtxtCP, "")
                If uxcmbProvincia.SelectedValue Is Nothing Then
                    Me.uxErrorProvider.SetError(uxcmbProvincia, "Por favor, seleccione la provincia.")
                    Validacion = False
                Else
                    Me.uxErrorProvider.SetError(uxcmbProvincia, "")
                    If Not Recursos.Comun.Datos.RegExp.ValidarCodigoPostalPorProvincia(uxtxtCP.Text, CInt(uxcmbProvincia.SelectedValue), "up_fx_Provincias_Select", "@IdProvincia", "Codigo") Then
                        Me.uxErrorProvider.SetError(uxtxtCP, "El código postal no es válido o no concuerda con la provincia")
                        Validacion = False
                    Else
                        Me.uxErrorProvider.SetError(uxtxtCP, String.Empty)
                    End If
                End If
            End If

            'Poblacion
            If uxtxtPoblacion.Text = String.Empty Then
                Me.uxErrorProvider.SetError(uxtxtPoblacion, "Por favor, introduzca la población.")
                Validacion = False
            Else
                Me.uxErrorProvider.SetError(uxtxtPoblacion, "")
            End If

            'Telefono Fijo
            If uxtxtTelefono.Text.Trim.Length > 0 Then
                If Not IsNumeric(uxtxtTelefono.Text.Trim) Then
                    Me.uxErrorProvider.SetError(uxtxtTelefono, "El teléfono no es válido")
                    Validacion = False
                Else
                    Me.uxErrorProvider.SetError(uxtxtTelefono, String.Empty)
                    ' Eight or nine digits pass; a numeric value such as 12345 is accepted by
                    ' IsNumeric but raises the hint.
                    If Not System.Text.RegularExpressions.Regex.IsMatch(uxtxtTelefono.Text.Trim, "^\d{8,9}$") Then
                        Me.uxErrorProviderSugerencias.SetError(uxtxtTelefono, "El teléfono fijo no parece correcto")
                        uxErrorProviderSugerencias.Tag = 1
                    Else
                        Me.uxErrorProviderSugerencias.SetError(uxtxtTelefono, String.Empty)
                    End If
                End If
            End If

            'Telefono Movil
            If uxtxtMovil.Text.Trim.Length > 0 Then
                If Not IsNumeric(uxtxtMovil.Text.Trim) Then
                    Me.uxErrorProvider.SetError(uxtxtMovil, "El móvil no es válido")
                    Validacion = False
                Else
                    Me.uxErrorProvider.SetError(uxtxtMovil, String.Empty)
                    ' The mobile must be nine digits starting with 6 or 7; a number such as
                    ' 612345678 passes, while 512345678 only raises a hint.
                    If Not System.Text.RegularExpressions.Regex.IsMatch(uxtxtMovil.Text.Trim, "^[6-7]\d{8}$") Then
                        Me.uxErrorProviderSugerencias.SetError(uxtxtMovil, "El teléfono móvil no parece correcto")
                        uxErrorProviderSugerencias.Tag = 1
                    Else
                        Me.uxErrorProviderSugerencias.SetError(uxtxtMovil, String.Empty)
                    End If
                End If
            End If

            'Fax
            If uxtxtFax.Text.Trim.Length > 0 Then
                If Not IsNumeric(uxtxtFax.Text.Trim) Then
                    Me.uxErrorProvider.SetError(uxtxtFax, "El fax no es válido")
                    Validacion = False
                Else
                    Me.uxErrorProvider.SetError(uxtxtFax, String.Empty)

                    If Not System.Text.RegularExpressions.Regex.IsMatch(uxtxtFax.Text.Trim, "^\d{8,9}$") Then
                        Me.uxErrorProviderSugerencias.SetError(uxtxtFax, "El fax no parece correcto")
                        uxErrorProviderSugerencias.Tag = 1
                    Else
                        Me.uxErrorProviderSugerencias.SetError(uxtxtFax, String.Empty)
                    End If
                End If
            End If

            'Email
            If uxtxtEmail.Text.Trim.Length > 0 And Not System.Text.RegularExpressions.Regex.IsMatch(uxtxtEmail.Text.Trim, "^[\w._%-]+@(?:[\w_-]+\.)+[\w_%-]{2,7}$") Then
                Me.uxErrorProvider.SetError(uxtxtEmail, "El correo electrónico no es correcto.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxtxtEmail, String.Empty)
            End If

            'NUSS
            If uxtxtNuss.Text.Trim = String.Empty Then
                Me.uxErrorProvider.SetError(uxtxtNuss, "Debe introducir el número de la seguridad social")
                Validacion = False
            Else
                Me.uxErrorProvider.SetError(uxtxtNuss, String.Empty)

                Dim validarNUSS As Boolean = True

                Select Case CInt(uxcmbTipoDocumento.SelectedValue)
                    Case 10
                        tipoNUSS = Recursos.Comun.Datos.RegExp.PropietarioNUSS.Pais
                    Case 9
                        tipoNUSS = Recursos.Comun.Datos.RegExp.PropietarioNUSS.ESP
                    Case Else
                        validarNUSS = False
                End Select

                If validarNUSS Then
                    If Not Recursos.Comun.Datos.RegExp.ValidarNUSSConDC(uxtxtNuss.Text, tipoNUSS) Then
                        Me.uxErrorProviderSugerencias.SetError(uxtxtNuss, "El dígito de control del número de la seguridad social no es correcto")
                        uxErrorProviderSugerencias.Tag = 1
                    Else
                        Me.uxErrorProviderSugerencias.SetError(uxtxtNuss, String.Empty)
                    End If
                End If
            End If


            'Rlt
            If uxcmbRlt.SelectedValue Is Nothing Then
                Me.uxErrorProvider.SetError(uxcmbRlt, "Por favor, seleccione el valor de RLT.")
                Validacion = False
            Else
                Me.uxErrorProvider.SetError(uxcmbRlt, "")
            End If

            'Convenio
            If CInt(Recursos.Comun.Datos.IsNullOrNothing(uxtxtCodConvenio.Tag, 0)) = 0 Then
                Me.uxErrorProvider.SetError(uxtxtCodConvenio, "Por favor, seleccione un convenio.")
                Validacion = False
            Else
                Me.uxErrorProvider.SetError(uxtxtCodConvenio, "")
            End If

            'CNAE
            If CInt(Recursos.Comun.Datos.IsNullOrNothing(uxtxtCodCnae.Tag, 0)) = 0 Then
                Me.uxErrorProvider.SetError(uxtxtCodCnae, "Por favor, seleccione el CNAE.")
                Validacion = False
            Else
                Me.uxErrorProvider.SetError(uxtxtCodCnae, "")
            End If

            'Pyme
            If uxcmbPyme.SelectedValue Is Nothing Then
                Me.uxErrorProvider.SetError(uxcmbPyme, "Por favor, seleccione el valor de Pyme.")
                Validacion = False
            Else
                Me.uxErrorProvider.SetError(uxcmbPyme, "")
            End If

            'Nueva Creacion
            If uxcmbNuevaCreacion.SelectedValue Is Nothing Then
                Me.uxErrorProvider.SetError(uxcmbNuevaCreacion, "Por favor, seleccione el valor de Nueva creación.")
                Validacion = False
            Else
                Me.uxErrorProvider.SetError(uxcmbNuevaCreacion, "")
            End If

            'Año de creación y fecha creación
            If CDbl(Recursos.Comun.Datos.IsEmpty(uxNumericUpDownAñoCreacion.Text, 0)) = Date.Now.Year Or CDbl(Recursos.Comun.Datos.IsEmpty(uxNumericUpDownAñoCreacion.Text, 0)) = (Date.Now.Year - 1) Then
                If Not uxpckFechaCreacion.Checked Then
                    Me.uxErrorProvider.SetError(uxpckFechaCreacion, "Por favor, introduzca la fecha de creación.")
                    Validacion = False
                Else
                    Me.uxErrorProvider.SetError(uxpckFechaCreacion, "")
                End If
            End If

            'Tipo de documento rep.
            If uxcmbTipoDocumentoRep.SelectedValue Is Nothing Then
                Me.uxErrorProvider.SetError(uxcmbTipoDocumentoRep, "Debe indicar el tipo de documento del representante.")
                Validacion = False
            Else
                Me.uxErrorProvider.SetError(uxcmbTipoDocumentoRep, String.Empty)

                ' The representative's document uses the same type rules as the company document,
                ' but an empty number for types other than 11 and 24 is only caught by the pattern
                ' check.
                If CInt(uxcmbTipoDocumentoRep.SelectedValue) <> 11 And CInt(uxcmbTipoDocumentoRep.SelectedValue) <> 24 Then 'Pasaporte o pais

                    Select Case CInt(uxcmbTipoDocumentoRep.SelectedValue)
                        Case 10
                            TipoDni = Recursos.Comun.Datos.RegExp.TipoDocumentoIdentificacion.CIF
                        Case 9
                            TipoDni = Recursos.Comun.Datos.RegExp.TipoDocumentoIdentificacion.NIF
                        Case 12
                            TipoDni = Recursos.Comun.Datos.RegExp.TipoDocumentoIdentificacion.NIE
                    End Select

                    If Not Recursos.Comun.Datos.RegExp.ValidarDocumentoIdentificacion(uxtxtNumDocumentoRep.Text, TipoDni) Then
                        Me.uxErrorProvider.SetError(uxtxtNumDocumentoRep, "El " & uxcmbTipoDocumentoRep.Text & " no es válido.")
                        Validacion = False
                    Else
                        Me.uxErrorProvider.SetError(uxtxtNumDocumentoRep, String.Empty)
                    End If
                ElseIf CInt(uxcmbTipoDocumentoRep.SelectedValue) = 11 Then 'Pasaporte
                    If uxtxtNumDocumentoRep.Text = String.Empty Then
                        Me.uxErrorProvider.SetError(uxtxtNumDocumentoRep, "Debe introducir el pasaporte")
                        Validacion = False
                    Else
                        Me.uxErrorProvider.SetError(uxtxtNumDocumentoRep, String.Empty)
                    End If
                ElseIf CInt(uxcmbTipoDocumentoRep.SelectedValue) = 24 Then 'Pais
                    If uxtxtNumDocumentoRep.Text = String.Empty Then
                        Me.uxErrorProvider.SetError(uxtxtNumDocumentoRep, "Debe introducir el documento de identificación.")
                        Validacion = False
                    Else
                        Me.uxErrorProvider.SetError(uxtxtNumDocumentoRep, String.Empty)
                    End If
                End If
            End If

            'Nombre del representante
            If uxtxtNombreRepresentante.Text = String.Empty Then
                Me.uxErrorProvider.SetError(uxtxtNombreRepresentante, "Por favor, introduzca el nombre del representante.")
                Validacion = False
            Else
                Me.uxErrorProvider.SetError(uxtxtNombreRepresentante, "")
            End If

            'Primer apellido del representante
            If uxtxtApellido1Representante.Text = String.Empty Then
                Me.uxErrorProvider.SetError(uxtxtApellido1Representante, "Por favor, introduzca el primer apellido del representante.")
                Validacion = False
            Else
                Me.uxErrorProvider.SetError(uxtxtApellido1Representante, "")
            End If

            'No exista ya el cliente de esa agrupacion
            If Id = 0 And iIdEmpresa > 0 Then


                gestorParametros.Add("@IdEmpresa", iIdEmpresa)
                gestorParametros.Add("@IdConvenioAgrupacion", uxcmbAgrupacion.SelectedValue)

                myDataTable = Recursos.Comun.Datos.Select("up_fe_EmpresasConvenio_Select", gestorParametros)

                If myDataTable.Rows.Count > 0 Then
                    Me.uxErrorProvider.SetError(uxtxtNumDocumento, "El cliente seleccionado ya está en la agrupación.")
                    Validacion = False
                Else
                    Me.uxErrorProvider.SetError(uxtxtNumDocumento, "")
                End If


            End If


        Catch ex As Exception
            ' Any exception counts as failed validation, so the save handler exits without
            ' writing.
            Validacion = False
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try

    End Function

    '*************************************************************************************************************************************
    'Procedimiento que asigna un cnae
    '*************************************************************************************************************************************
    Private Sub uxbtnAsignarCnae_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxbtnAsignarCnae.Click
        Dim Form As New General.CnaeForm
        Dim iRow As DataRow

        Try
            ' The CNAE list opens modally in selection mode. If RegistroSeleccionado is Nothing
            ' afterwards, the code, name and key keep their previous values.
            Form.ModoSeleccion = True
            Form.ShowDialog()
            iRow = Form.RegistroSeleccionado
            If Not iRow Is Nothing Then
                Me.uxtxtCodCnae.Text = Recursos.Comun.Datos.CogeTextoSinNulos(iRow.Item("Codcenae"))
                Me.uxtxtNombreCnae.Text = Recursos.Comun.Datos.CogeTextoSinNulos(iRow.Item("Nombrecnae"))
                ' A null key becomes 0, which Validacion treats as no CNAE chosen.
                Me.uxtxtCodCnae.Tag = Recursos.Comun.Datos.IsNull(iRow.Item("IdCnae"), 0)
            End If

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        Finally
            ' The dialog is disposed in Finally so it is released even when reading the chosen row
            ' fails.
            Form.Dispose()
        End Try

    End Sub
    '*************************************************************************************************************************************
    'Procedimiento que asigna un convenio
    '*************************************************************************************************************************************
    Private Sub uxbtnAsignarConvenio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxbtnAsignarConvenio.Click
        Dim Form As New General.ConveniosForm
        Dim iRow As DataRow

        Try

            Form.ModoSeleccion = True
            Form.ShowDialog()
            iRow = Form.RegistroSeleccionado
            If Not iRow Is Nothing Then
                Me.uxtxtCodConvenio.Text = Recursos.Comun.Datos.CogeTextoSinNulos(iRow.Item("Codigo"))
                Me.uxtxtNombreConvenio.Text = Recursos.Comun.Datos.CogeTextoSinNulos(iRow.Item("Convenio"))
                ' A null agreement key becomes 0, which Validacion treats as no agreement chosen.
                Me.uxtxtCodConvenio.Tag = Recursos.Comun.Datos.IsNull(iRow.Item("IdConvenio"), 0)
            End If

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        Finally
            Form.Dispose()
        End Try
    End Sub

    Private Sub uxNumericUpDownAñoCreacion_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxNumericUpDownAñoCreacion.ValueChanged
        ' Choosing a year N moves the creation date to 01/01/N, so the date always matches the
        ' year; this also runs when Load sets the year to today's year.
        uxpckFechaCreacion.Value = CDate("01/01/" & CStr(uxNumericUpDownAñoCreacion.Value))
    End Sub

    Private Sub uxtxtNumDocumento_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxtxtNumDocumento.LostFocus

        Dim gestorParametros As New Recursos.Comun.Datos.GestorParametros
        Dim myDataTable As New DataTable
        Dim iRow As DataRow

        Try
            ' Both keys are cleared before the search, so an empty number, a failed query or no
            ' match leaves iIdEmpresa at 0 and Validacion then blocks the save.
            Me.iIdCliente = 0
            Me.iIdEmpresa = 0
            If uxtxtNumDocumento.Text.Trim <> "" Then
                gestorParametros.Add("@ClienteFormacionEmpresarial", System.DBNull.Value)
                gestorParametros.Add("@CIF", uxtxtNumDocumento.Text.Trim)
                gestorParametros.Add("@IdTipoDocumentoIdentificacion", uxcmbTipoDocumento.SelectedValue)
                ' The client is searched by trimmed number and the selected document type; only
                ' the first returned row is used.
                myDataTable = Recursos.Comun.Datos.Select("up_fe_Clientes_Select", gestorParametros)
                If myDataTable.Rows.Count > 0 Then
                    iRow = myDataTable.Rows(0)
                    Recursos.Comun.ControlUX.PonerValor(iRow.Item("IdTipoDocumentoIdentificacion"), Me.uxcmbTipoDocumento)
                    Recursos.Comun.ControlUX.PonerValor(iRow.Item("CIF"), Me.uxtxtNumDocumento)
                    Recursos.Comun.ControlUX.PonerValor(iRow.Item("RazonSocial"), Me.uxtxtRazonSocial)
                    Recursos.Comun.ControlUX.PonerValor(iRow.Item("Direccion"), Me.uxtxtDireccion)
                    Recursos.Comun.ControlUX.PonerValor(iRow.Item("CP"), Me.uxtxtCP)
                    Recursos.Comun.ControlUX.PonerValor(iRow.Item("Poblacion"), Me.uxtxtPoblacion)
                    Recursos.Comun.ControlUX.PonerValor(iRow.Item("IdProvincia"), Me.uxcmbProvincia)
                    Recursos.Comun.ControlUX.PonerValor(iRow.Item("Telefono"), Me.uxtxtTelefono)
                    Recursos.Comun.ControlUX.PonerValor(iRow.Item("Fax"), Me.uxtxtFax)
                    Recursos.Comun.ControlUX.PonerValor(iRow.Item("Email"), Me.uxtxtEmail)
                    Recursos.Comun.ControlUX.PonerValor(iRow.Item("CodCenae"), Me.uxtxtCodCnae)
                    Me.uxtxtCodCnae.Tag = iRow.Item("IdCnae")
                    Recursos.Comun.ControlUX.PonerValor(iRow.Item("NombreCnae"), Me.uxtxtNombreCnae)
                    Recursos.Comun.ControlUX.PonerValor(iRow.Item("CodigoConvenio"), Me.uxtxtCodConvenio)
                    Me.uxtxtCodConvenio.Tag = iRow.Item("IdConvenio")
                    Recursos.Comun.ControlUX.PonerValor(iRow.Item("NombreConvenio"), Me.uxtxtNombreConvenio)
                    Recursos.Comun.ControlUX.PonerValor(iRow.Item("Delegacion"), Me.uxtxtDelegacion)
                    Recursos.Comun.ControlUX.PonerValor(iRow.Item("Consultor"), Me.uxtxtConsultor)

                    ' A client without a company gets key 0 and is treated as not found by
                    ' Validacion.
                    iIdEmpresa = CInt(Recursos.Comun.Datos.IsNull(iRow.Item("IdEmpresa"), 0))
                    iIdCliente = CInt(iRow.Item("IdCliente"))

                    iRow = Nothing
                End If
            End If

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try

    End Sub

    Private Sub uxtxtNumDocumento_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles uxtxtNumDocumento.KeyPress
        ' Enter runs the same lookup as leaving the box, so the form fills without moving focus.
        If e.KeyChar = Chr(13) Then 'Enter
            uxtxtNumDocumento_LostFocus(sender, New System.EventArgs)
        End If
    End Sub

    Private Sub uxcmbTipoDocumento_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxcmbTipoDocumento.SelectedIndexChanged
        ' The document type is part of the lookup, so changing it repeats the search with the
        ' current number.
        uxtxtNumDocumento_LostFocus(sender, New System.EventArgs)
    End Sub

    Private Sub uxtxtCP_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxtxtCP.Validated
        Try
            If uxtxtCP.Text <> "" Then
                ' The first two digits of the postal code select the province with that key; for
                ' example 28001 selects province 28. A code shorter than two characters makes
                ' Substring throw, and the error is logged without changing the province.
                If IsNumeric(uxtxtCP.Text.Substring(0, 2)) Then
                    uxcmbProvincia.SelectedValue = CInt(uxtxtCP.Text.Substring(0, 2))
                End If
            End If
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

End Class
