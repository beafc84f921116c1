' Creates or edits a client of the business-training program and links it to a company. On load it
' fills the lookup combos, reads the row for Id and shows it through CargaDatosCliente; when Id >
' 0 it also locks the identity fields. While the document type or number changes, uxcmbCliente is
' refilled with existing clients that match. Picking one of them copies its data in and sets
' iIdCliente, so saving updates that row instead of inserting a new one. Saving runs Validacion
' (which calls ValidarCuentaBancaria and ValidarIban), inserts or updates the client, links it to
' a company found by document number or newly created, saves the assigned client types and closes
' the form.
Imports System.Text.RegularExpressions
Imports RecursosFE
Imports Recursos.Comun
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.Datos
Imports Recursos.Declaraciones

Public Class ClientesModiForm
#Region "Declaraciones"
    ''' <summary>
    ''' Row loaded for Id when the form opens; Load reads Rows(0) from it only when Id &gt; 0.
    ''' </summary>
    Private myDataTable As DataTable
    ''' <summary>
    ''' Agreement rows for iIdEmpresa shown in uxgrd; replaced each time CargaDatosCliente runs.
    ''' </summary>
    Private myDataTableAgrupaciones As DataTable
    ''' <summary>
    ''' Scratch table for client lookups in Validacion and the save handler;
    ''' CargarCombosSeleccionClienteCenso declares a local of the same name instead of using this
    ''' field.
    ''' </summary>
    Private myDataTableCliente As DataTable
    ''' <summary>
    ''' Company of the loaded client, 0 when its IdEmpresa is null; overwritten with the new id when
    ''' the save creates a company.
    ''' </summary>
    Private iIdEmpresa As Integer
    ''' <summary>
    ''' Client row the save targets; 0 means none chosen. CargaDatosCliente and the insert's output
    ''' parameter set it, and every CargarCombosSeleccionClienteCenso call resets it to 0.
    ''' </summary>
    Private iIdCliente As Integer
#End Region


#Region "Eventos"
    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CargaIconos(Me)
            uxErrorProviderSugerencias.Icon = ConvierteBitmapAIcono(GLOBAL_ResourceManager.GetObject("Bombilla16"))
            CargaCombo(uxcmbTipoDocumento, "up_fx_Tipos_Select", "Nombre", "IdTipo", "@IdTipoDefinicion", ComunFE.Datos.TipoDefinicionTelrivel.TipoDocumento)
            AddHandler uxcmbTipoDocumento.KeyPress, AddressOf Eventos.ComboEscribe
            CargaCombo(uxcmbProvincia, "up_fx_Provincias_Select", "NombrePro", "IdProvincia", True, False)
            CargaCombo(uxcmbConsultor, "up_fe_Consultores_Select", "Nombre", "IdConsultor", True, False, "@Activo", 1)
            CargaCombo(uxcmbConsultorComision, "up_fe_Consultores_Select", "Nombre", "IdConsultor", True, True, "@Activo", 1)
            ' Datos.Select is keyed by the form's ProcSelect and NombreId; CargaDatosCliente
            ' checks the row count itself, so an empty table leaves the fields blank.
            myDataTable = Datos.Select(ProcSelect, NombreId, CStr(Id))
            'Si el cliente está registrado comprobamos si el consultor no está en el combo y lo añadimos
            If ((Id > 0) AndAlso (Not myDataTable.Rows(0).IsNull("IdConsultor"))) Then
                Dim dtConsultorCombo As DataTable = uxcmbConsultor.DataSource
                ' When the stored consultant id is not among the combo rows, that single row is
                ' fetched and imported. The DataSource is then assigned again, so the combo can
                ' select it.
                Dim dr = Datos.CompruebaValorRegistro(dtConsultorCombo, "IdConsultor", myDataTable.Rows(0).Item("IdConsultor"))
                If dr Is Nothing Then
                    Dim drNuevoConsultor As DataRow = Datos.SelectRegistro("up_fe_Consultores_Select", "IdConsultor", myDataTable.Rows(0).Item("IdConsultor"))
                    dtConsultorCombo.ImportRow(drNuevoConsultor)
                    uxcmbConsultor.DataSource = dtConsultorCombo
                End If
            End If
            'Si el cliente está registrado comprobamos si el consultor de comisión no está en el combo y lo añadimos
            If ((Id > 0) AndAlso (Not myDataTable.Rows(0).IsNull("IdConsultorComision"))) Then
                Dim dtConsultorComisionCombo As DataTable = uxcmbConsultorComision.DataSource
                ' Same step for the commission consultant, matched against the IdConsultor column
                ' of that combo's table.
                Dim dr = Datos.CompruebaValorRegistro(dtConsultorComisionCombo, "IdConsultor", myDataTable.Rows(0).Item("IdConsultorComision"))
                If dr Is Nothing Then
                    Dim drNuevoConsultor As DataRow = Datos.SelectRegistro("up_fe_Consultores_Select", "IdConsultor", myDataTable.Rows(0).Item("IdConsultorComision"))
                    dtConsultorComisionCombo.ImportRow(drNuevoConsultor)
                    uxcmbConsultorComision.DataSource = dtConsultorComisionCombo
                End If
            End If
            CargaDatosCliente(myDataTable)

            ' For an existing client the document type and number are frozen. The client combo is
            ' then refilled for that document, which resets iIdCliente to 0, and the row's
            ' IdCliente is selected in it and locked.
            If Id > 0 Then
                uxcmbTipoDocumento.Enabled = False
                uxtxtNumDocumento.Enabled = False

                CargarCombosSeleccionClienteCenso()
                PonerValor(myDataTable.Rows(0).Item("IdCliente"), uxcmbCliente.ComboBox)
                uxcmbCliente.Enabled = False
            End If

        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub CargaDatosCliente(ByVal myDataTableDatos As DataTable)
        If (myDataTableDatos.Rows.Count > 0) Then
            Dim drDatos As DataRow
            drDatos = myDataTableDatos.Rows(0)

            PonerValor(drDatos("IdTipoDocumentoIdentificacion"), uxcmbTipoDocumento)
            PonerValor(drDatos("CIF"), uxtxtNumDocumento)
            PonerValor(drDatos("RazonSocial"), uxtxtRazonSocial)
            PonerValor(drDatos("Direccion"), uxtxtDireccion)
            PonerValor(drDatos("Cp"), uxtxtCP)
            PonerValor(drDatos("Poblacion"), uxtxtPoblacion)
            PonerValor(drDatos("IdProvincia"), uxcmbProvincia, ModoSeleccionLista.TextoExacto)
            PonerValor(drDatos("Telefono"), uxtxtTelefono)
            PonerValor(drDatos("Fax"), uxtxtFax)
            PonerValor(drDatos("Email"), uxtxtEmail)
            PonerValor(drDatos("PersonaContacto"), uxtxtPersonaContacto)
            PonerValor(drDatos("AñoCnae"), uxtxtAñoCnae)
            PonerValor(drDatos("CodCenae"), uxtxtCodCnae)
            uxtxtCodCnae.Tag = drDatos("IdCnae")
            PonerValor(drDatos("NombreCnae"), uxtxtNombreCnae)
            PonerValor(drDatos("IdConsultor"), uxcmbConsultor)
            PonerValor(drDatos("Delegacion"), uxtxtDelegacion)
            PonerValor(drDatos("CodigoConvenio"), uxtxtCodConvenio)
            uxtxtCodConvenio.Tag = drDatos("IdConvenio")
            PonerValor(drDatos("NombreConvenio"), uxtxtNombreConvenio)
            PonerValor(drDatos("Observaciones"), uxtxtObservaciones)

            PonerValor(drDatos("CodigoSector"), uxtxtCodigoSector)
            uxtxtCodigoSector.Tag = drDatos("IdSector")
            PonerValor(drDatos("NombreSector"), uxtxtNombreSector)
            PonerValor(drDatos("Iban"), uxPanelIban)
            PonerValor(drDatos("CCCEntidad"), uxtxtCCCEntidad)
            PonerValor(drDatos("CCCOficina"), uxtxtCCCOficina)
            PonerValor(drDatos("CCCDC"), uxtxtCCCDC)
            PonerValor(drDatos("CCCCuenta"), uxtxtCCCCuenta)
            PonerValor(drDatos("ConsultorExterno"), uxtxtConsultorExterno)
            PonerValor(drDatos("IdConsultorComision"), uxcmbConsultorComision)
            PonerValor(drDatos("Logo"), uxPictureBoxLogo)
            ' A null company becomes 0, and the agreement grid below is then queried with
            ' @IdEmpresa 0.
            iIdEmpresa = IsNull(drDatos("IdEmpresa"), 0)
            ' Read without a null check, so the row must carry an IdCliente.
            iIdCliente = drDatos("IdCliente")
            drDatos = Nothing
            myDataTableAgrupaciones = Datos.Select("up_fe_EmpresasConvenio_Select", "@IdEmpresa", iIdEmpresa)
            CargaGrid(myDataTableAgrupaciones, uxgrd, True)
        End If
    End Sub


    ''' <summary>
    ''' Save flow: confirm, validate, ask about warnings, insert or update the client, make sure it
    ''' has a company, save the client types and close. Each early exit restores the cursor, because
    ''' the wait cursor is set before the first question.
    ''' </summary>
    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click
        Dim gParam As New Datos.GestorParametros
        Dim myCliente As Boolean
        Try
            Cursor = Cursors.WaitCursor
            If MsgBox("¿Confirma que desea guardar los datos?", vbQuestion + vbYesNo, "Confirmación") <> MsgBoxResult.Yes Then
                Cursor = Cursors.Default
                Exit Sub
            End If
            If Not Validacion() Then
                Cursor = Cursors.Default
                Exit Sub
            End If

            ' Validacion sets this Tag to 1 when a phone or fax number is numeric but has an
            ' unusual length. That is only a warning, so the user may still save.
            If ((uxErrorProviderSugerencias.Tag IsNot Nothing) AndAlso (CInt(uxErrorProviderSugerencias.Tag) = 1)) Then
                If MsgBox("Hay datos que podrían no ser correctos. ¿Desea guardar de todas formas?", vbYesNo, "Sugerencia") = MsgBoxResult.No Then
                    Cursor = Cursors.Default
                    Exit Sub
                End If
            End If

            ' Choosing the branch: Id 0 with iIdCliente 0 inserts a new client. Id 0 with
            ' iIdCliente > 0 means an existing row was picked in uxcmbCliente, and that row is
            ' updated and flagged. Id > 0 updates the edited client. Example: on a new form the
            ' user types a CIF and picks listed client 57, so iIdCliente = 57 and the update
            ' branch runs.
            If (Id = 0) And (iIdCliente = 0) Then
                ' Output parameter; the new client id is read back from it after the insert.
                gParam.Add("@IdCliente", 0, ParameterDirection.Output)

                gParam.Add("@IdTipoDocumentoIdentificacion", uxcmbTipoDocumento.SelectedValue)
                gParam.Add("@CIF", uxtxtNumDocumento.Text.Trim)
                gParam.Add("@RazonSocial", uxtxtRazonSocial.Text.Trim)
                gParam.Add("@Direccion", uxtxtDireccion.Text.Trim)
                gParam.Add("@Poblacion", uxtxtPoblacion.Text.Trim)
                gParam.Add("@Cp", uxtxtCP.Text.Trim)
                gParam.Add("@IdProvincia", uxcmbProvincia.SelectedValue)
                gParam.Add("@Telefono", uxtxtTelefono.Text.Trim)
                gParam.Add("@Fax", uxtxtFax.Text.Trim)
                gParam.Add("@Email", uxtxtEmail.Text.Trim)
                gParam.Add("@PersonaContacto", uxtxtPersonaContacto.Text.Trim)
                gParam.Add("@IdCnae", uxtxtCodCnae.Tag)
                gParam.Add("@IdConvenio", uxtxtCodConvenio.Tag)

                gParam.Add("@IdSector", uxtxtCodigoSector.Tag)
                gParam.Add("@ClienteFormacionEmpresarial", 1) 'Este cliente podrá ser visible en el programa de formación empresarial
                gParam.Add("@IdConsultorFormacionEmpresarial", uxcmbConsultor.SelectedValue)
                gParam.Add("@Observaciones", uxtxtObservaciones.Valor)
                gParam.Add("@Iban", uxPanelIban.Valor)
                gParam.Add("@CCCEntidad", uxtxtCCCEntidad.Text)
                gParam.Add("@CCCOficina", uxtxtCCCOficina.Text)
                gParam.Add("@CCCDC", uxtxtCCCDC.Text)
                gParam.Add("@CCCCuenta", uxtxtCCCCuenta.Text)
                gParam.Add("@IdConsultorComision", uxcmbConsultorComision.SelectedValue) 'Consultor que recibe la comisión, cuando hay director comercial
                gParam.Add("@ConsultorExterno", uxtxtConsultorExterno.Text) 'Nombre de la persona externa, asignado al cliente.
                ' The logo is re-encoded as JPEG bytes. With no image, no @Logo parameter is sent
                ' at all.
                If Not uxPictureBoxLogo.Image Is Nothing Then
                    Dim stream As New System.IO.MemoryStream
                    uxPictureBoxLogo.Image.Save(stream, System.Drawing.Imaging.ImageFormat.Jpeg)
                    gParam.Add("@Logo", stream.ToArray)
                End If

                Datos.Execute("up_fe_Clientes_Insert", gParam)
                ' The new id is stored so that the company link and the client-type save below use
                ' it.
                iIdCliente = gParam("@IdCliente").Value
            ElseIf (Id = 0 And iIdCliente > 0) Or (Id > 0) Then
                ' A client picked from the list may only be taken over if it is not yet flagged
                ' ClienteFormacionEmpresarial. A missing row counts as not flagged.
                If Id = 0 And (iIdCliente > 0) Then
                    '  Debemos comprobar si el cliente no es de la FTFE
                    'Si es del CRM, cargamos los datos y dejamos reemplazar añadiendo la vinculación del cliente con la Empresa y la FTFE
                    myDataTableCliente = Datos.Select("up_fe_Clientes_Select", "@IdCliente", iIdCliente)
                    If ((Not myDataTableCliente Is Nothing) AndAlso (myDataTableCliente.Rows.Count > 0)) Then
                        myCliente = myDataTableCliente.Rows(0).Item("ClienteFormacionEmpresarial")
                    Else
                        myCliente = False
                    End If
                    'Si no es un cliente de la FTFE, le marcamos como de la FTFE, sino, salimos
                    If myCliente = True Then
                        MsgBox("No se puede crear el cliente porque ya existe.", MsgBoxStyle.Information, "Error")
                        Cursor = Cursors.Default
                        Exit Sub
                    End If
                End If
                ' Same fields as the insert, but @IdCliente is an input naming the row to change.
                gParam.Add("@IdCliente", iIdCliente)
                gParam.Add("@IdTipoDocumentoIdentificacion", uxcmbTipoDocumento.SelectedValue)
                gParam.Add("@CIF", uxtxtNumDocumento.Text.Trim)
                gParam.Add("@RazonSocial", uxtxtRazonSocial.Text.Trim)
                gParam.Add("@Direccion", uxtxtDireccion.Text.Trim)
                gParam.Add("@Poblacion", uxtxtPoblacion.Text.Trim)
                gParam.Add("@Cp", uxtxtCP.Text.Trim)
                gParam.Add("@IdProvincia", uxcmbProvincia.SelectedValue)
                gParam.Add("@Telefono", uxtxtTelefono.Text.Trim)
                gParam.Add("@Fax", uxtxtFax.Text.Trim)
                gParam.Add("@Email", uxtxtEmail.Text.Trim)
                gParam.Add("@PersonaContacto", uxtxtPersonaContacto.Text.Trim)
                gParam.Add("@IdCnae", uxtxtCodCnae.Tag)
                gParam.Add("@IdConvenio", uxtxtCodConvenio.Tag)
                gParam.Add("@IdSector", uxtxtCodigoSector.Tag)
                gParam.Add("@ClienteFormacionEmpresarial", 1) 'Este cliente podrá ser visible en el programa de formación empresarial
                gParam.Add("@IdConsultorFormacionEmpresarial", uxcmbConsultor.SelectedValue)
                gParam.Add("@Observaciones", uxtxtObservaciones.Valor)
                gParam.Add("@Iban", uxPanelIban.Valor)
                gParam.Add("@CCCEntidad", uxtxtCCCEntidad.Text)
                gParam.Add("@CCCOficina", uxtxtCCCOficina.Text)
                gParam.Add("@CCCDC", uxtxtCCCDC.Text)
                gParam.Add("@CCCCuenta", uxtxtCCCCuenta.Text)
                gParam.Add("@IdConsultorComision", uxcmbConsultorComision.SelectedValue) 'Consultor que recibe la comisión, cuando hay director comercial
                gParam.Add("@ConsultorExterno", uxtxtConsultorExterno.Text) 'Nombre de la persona externa, asignado al cliente.
                If Not uxPictureBoxLogo.Image Is Nothing Then
                    Dim stream As New System.IO.MemoryStream
                    uxPictureBoxLogo.Image.Save(stream, System.Drawing.Imaging.ImageFormat.Jpeg)
                    gParam.Add("@Logo", stream.ToArray)
                End If
                Datos.Execute("up_fe_Clientes_Update", gParam)
            End If
            'Cargamos el cliente para conocer su empresa, y si es de la Formación Empresarial
            gParam = New Datos.GestorParametros
            myDataTableCliente = Nothing
            ' Reloaded after the save to see whether the client already has a company.
            myDataTableCliente = Datos.Select("up_fe_Clientes_Select", "@IdCliente", iIdCliente)
            'Comprobamos si está asociado con una empresa
            If ((Not myDataTableCliente Is Nothing) AndAlso (myDataTableCliente.Rows.Count > 0) AndAlso (myDataTableCliente.Rows(0).Item("IdEmpresa") Is DBNull.Value)) Then
                'Intentamos localizar de nuevo la empresa en la tabla
                Dim myDtEmpresa As DataTable = Datos.Select("up_fx_Empresas_Select", "@NumDocumento", uxtxtNumDocumento.Text.Trim)
                If ((myDtEmpresa IsNot Nothing) AndAlso (myDtEmpresa.Rows.Count > 0)) Then
                    gParam.Add("@IdEmpresa", myDtEmpresa.Rows(0).Item("IdEmpresa"))
                    gParam.Add("@IdCliente", iIdCliente)
                    Datos.Execute("up_fe_Clientes_Update_Empresa", gParam)
                Else
                    'No existe, insertamos
                    'Creamos la empresa
                    gParam.Add("@IdEmpresa", 0, ParameterDirection.Output)
                    gParam.Add("@IdTipoDocumentoIdentificacion", uxcmbTipoDocumento.SelectedValue)
                    gParam.Add("@NumDocumento", uxtxtNumDocumento.Text.Trim)
                    gParam.Add("@RazonSocial", uxtxtRazonSocial.Text.Trim)
                    gParam.Add("@Direccion", uxtxtDireccion.Text.Trim)
                    gParam.Add("@Poblacion", uxtxtPoblacion.Text.Trim)
                    gParam.Add("@Cp", uxtxtCP.Text.Trim)
                    gParam.Add("@IdProvincia", uxcmbProvincia.SelectedValue)
                    gParam.Add("@Telefono", uxtxtTelefono.Text.Trim)
                    gParam.Add("@Fax", uxtxtFax.Text.Trim)
                    gParam.Add("@Email", uxtxtEmail.Text.Trim)
                    gParam.Add("@PersonaContacto", uxtxtPersonaContacto.Text.Trim)
                    gParam.Add("@IdCnae", uxtxtCodCnae.Tag)
                    gParam.Add("@IdConvenio", uxtxtCodConvenio.Tag)
                    Datos.Execute("up_fx_Empresas_Insert", gParam)
                    iIdEmpresa = gParam("@IdEmpresa").Value
                    'Actualizamos el id de la empresa en el cliente
                    gParam = New Datos.GestorParametros
                    gParam.Add("@IdEmpresa", iIdEmpresa)
                    gParam.Add("@IdCliente", iIdCliente)
                    Datos.Execute("up_fe_Clientes_Update_Empresa", gParam)
                End If
            End If
            ' Id now names the saved client. The type panel's @IdCliente default is set to it
            ' before GuardaDatosAsignados, so the assigned types are stored for this client.
            Id = iIdCliente
            uxpnlTiposClientes.ParametrosGuardar.Parametros("@IdCliente").ValorPorDefecto = Id
            uxpnlTiposClientes.GuardaDatosAsignados()

            ' OnFinGuardado is called before the form closes.
            OnFinGuardado()
            Me.Close()

            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            Log(ex, Me)
        End Try
    End Sub

#End Region

#Region "Métodos de esta ventana"
    ''' <summary>
    ''' Checks every field and marks each one on uxErrorProvider instead of stopping at the first
    ''' failure. Valido can only go from True to False, and an exception also returns False. Phone
    ''' and fax length problems only go to uxErrorProviderSugerencias, with its Tag flag, and do not
    ''' fail validation.
    ''' </summary>
    Private Function Validacion() As Boolean
        Dim Valido As Boolean
        Dim unTipoDocumento As Datos.RegExp.TipoDocumentoIdentificacion
        Try
            Valido = True

            ' Warnings and their flag are reset on each run, so a warning that was fixed does not
            ' still ask for confirmation.
            uxErrorProviderSugerencias.Clear()
            uxErrorProviderSugerencias.Tag = 0

            If uxcmbTipoDocumento.SelectedValue Is Nothing Then
                uxErrorProvider.SetError(uxcmbTipoDocumento, "Debe indicar el tipo de documento")
                Valido = False
            Else
                ' Type 11 is refused outright as a document type.
                If CInt(uxcmbTipoDocumento.SelectedValue) = 11 Then
                    uxErrorProvider.SetError(uxcmbTipoDocumento, "El tipo de documento seleccionado no es válido.")
                    Valido = False
                Else
                    uxErrorProvider.SetError(uxcmbTipoDocumento, String.Empty)
                    ' Values 10, 9 and 12 choose the CIF, DNI and NIE patterns. Value 24 skips the
                    ' pattern and only needs a non-empty number.
                    If (CInt(uxcmbTipoDocumento.SelectedValue) <> 11) And (CInt(uxcmbTipoDocumento.SelectedValue) <> 24) Then
                        Select Case CInt(uxcmbTipoDocumento.SelectedValue)
                            Case 10
                                unTipoDocumento = Datos.RegExp.TipoDocumentoIdentificacion.CIF
                            Case 9
                                unTipoDocumento = Datos.RegExp.TipoDocumentoIdentificacion.DNI
                            Case 12
                                unTipoDocumento = Datos.RegExp.TipoDocumentoIdentificacion.NIE
                        End Select

                        'Si hubiesemos seleccionado un tipo de documento que no es pasaporte
                        If Not Datos.RegExp.ValidarDocumentoIdentificacion(uxtxtNumDocumento.Text, unTipoDocumento) Then
                            uxErrorProvider.SetError(uxtxtNumDocumento, "El " & uxcmbTipoDocumento.Text & " no es válido.")
                            Valido = False
                        Else
                            uxErrorProvider.SetError(uxtxtNumDocumento, String.Empty)
                        End If
                    ElseIf ((CInt(uxcmbTipoDocumento.SelectedValue)) = 11) Then
                        If uxtxtNumDocumento.Text = String.Empty Then
                            uxErrorProvider.SetError(uxtxtNumDocumento, "Debe introducir el pasaporte")
                            Valido = False
                        Else
                            uxErrorProvider.SetError(uxtxtNumDocumento, String.Empty)
                        End If
                    ElseIf ((CInt(uxcmbTipoDocumento.SelectedValue)) = 24) Then
                        If uxtxtNumDocumento.Text = String.Empty Then
                            uxErrorProvider.SetError(uxtxtNumDocumento, "Debe introducir el documento de identificación.")
                            Valido = False
                        Else
                            uxErrorProvider.SetError(uxtxtNumDocumento, String.Empty)
                        End If
                    End If
                End If
            End If

            If String.IsNullOrEmpty(uxtxtRazonSocial.Text) Then
                uxErrorProvider.SetError(uxtxtRazonSocial, "Por favor, introduzca la razón social.")
                Valido = False
            Else
                uxErrorProvider.SetError(uxtxtRazonSocial, "")
            End If

            If String.IsNullOrEmpty(uxtxtPoblacion.Text) Then
                uxErrorProvider.SetError(uxtxtPoblacion, "Por favor, introduzca la población.")
                Valido = False
            Else
                uxErrorProvider.SetError(uxtxtPoblacion, "")
            End If

            If String.IsNullOrEmpty(uxtxtCP.Text) Then
                uxErrorProvider.SetError(uxtxtCP, "Por favor, introduzca el código postal.")
                Valido = False
            Else
                uxErrorProvider.SetError(uxtxtCP, "")
                ' The province is checked only when a postal code exists. The code is then
                ' validated against that province using the Codigo column returned by
                ' up_fx_Provincias_Select.
                If uxcmbProvincia.SelectedValue Is Nothing Then
                    uxErrorProvider.SetError(uxcmbProvincia, "Por favor, seleccione la provincia.")
                    Valido = False
                Else
                    uxErrorProvider.SetError(uxcmbProvincia, "")
                    If Not Datos.RegExp.ValidarCodigoPostalPorProvincia(uxtxtCP.Text, uxcmbProvincia.SelectedValue, "up_fx_Provincias_Select", "@IdProvincia", "Codigo") Then
                        uxErrorProvider.SetError(uxtxtCP, "El código postal no es válido o no concuerda con la provincia")
                        Valido = False
                    Else
                        uxErrorProvider.SetError(uxtxtCP, String.Empty)
                    End If
                End If
            End If

            ' Phone is optional. Non-numeric text is an error, while numeric text that is not 8 or
            ' 9 digits is only a warning. Example: "12345" passes IsNumeric but fails ^\d{8,9}$,
            ' so it gets a suggestion and Tag = 1.
            If uxtxtTelefono.Text.Trim.Length > 0 Then
                If Not IsNumeric(uxtxtTelefono.Text.Trim) Then
                    uxErrorProvider.SetError(uxtxtTelefono, "El teléfono no es válido")
                    Valido = False
                Else
                    uxErrorProvider.SetError(uxtxtTelefono, String.Empty)
                    'Comprobamos el formato del teléfono, en caso contrario, mostramos sugerencia
                    If Not Regex.IsMatch(uxtxtTelefono.Text.Trim, "^\d{8,9}$") Then
                        uxErrorProviderSugerencias.SetError(uxtxtTelefono, "El teléfono fijo no parece correcto")
                        uxErrorProviderSugerencias.Tag = 1
                    Else
                        uxErrorProviderSugerencias.SetError(uxtxtTelefono, String.Empty)
                    End If
                End If
            End If

            ' Fax follows the same rule as the phone: non-numeric is an error, and a length other
            ' than 8 or 9 digits is a warning.
            If uxtxtFax.Text.Trim.Length > 0 Then
                If Not IsNumeric(uxtxtFax.Text.Trim) Then
                    uxErrorProvider.SetError(uxtxtFax, "El fax no es válido.")
                    Valido = False
                Else
                    uxErrorProvider.SetError(uxtxtFax, String.Empty)
                    'Comprobamos el formato del fax, en caso contrario, mostramos sugerencia
                    If Not Regex.IsMatch(uxtxtFax.Text.Trim, "^\d{8,9}$") Then
                        uxErrorProviderSugerencias.SetError(uxtxtFax, "El fax no parece correcto.")
                        uxErrorProviderSugerencias.Tag = 1
                    Else
                        uxErrorProviderSugerencias.SetError(uxtxtFax, String.Empty)
                    End If
                End If
            End If

            If (uxtxtEmail.Text.Trim.Length > 0) And Not Regex.IsMatch(uxtxtEmail.Text.Trim, "^[\w._%-]+@(?:[\w_-]+\.)+[\w_%-]{2,7}$") Then
                uxErrorProvider.SetError(uxtxtEmail, "El correo electrónico no es correcto.")
                Valido = False
            Else
                uxErrorProvider.SetError(uxtxtEmail, String.Empty)
            End If

            If uxcmbConsultor.SelectedValue Is Nothing Then
                uxErrorProvider.SetError(uxcmbConsultor, "Por favor, seleccione el consultor.")
                Valido = False
            Else
                uxErrorProvider.SetError(uxcmbConsultor, "")
            End If

            ' At least one client type must be assigned in the panel.
            If uxpnlTiposClientes.DataTableAsignados.Rows.Count = 0 Then
                uxErrorProvider.SetError(uxpnlTiposClientes, "Por favor, seleccione algun tipo de cliente.")
                Valido = False
            Else
                uxErrorProvider.SetError(uxpnlTiposClientes, "")
            End If

            ' The marker on the save button reflects only the checks above; the bank checks below
            ' do not change it.
            If Valido = False Then
                uxErrorProvider.SetError(uxbtnGuardar, "Por favor, rellene todos los datos.")
            Else
                uxErrorProvider.SetError(uxbtnGuardar, "")
            End If

            'Validación de cuentas bancarias e IBAN
            If Not ValidarCuentaBancaria() OrElse Not ValidarIban() Then
                Valido = False
            ElseIf ((Not String.IsNullOrEmpty(uxPanelIban.Valor)) AndAlso (Not String.IsNullOrEmpty(uxtxtCCCEntidad.Text.Trim & uxtxtCCCOficina.Text.Trim & uxtxtCCCDC.Text.Trim & uxtxtCCCCuenta.Text.Trim)) AndAlso (InStr(uxPanelIban.Valor, uxtxtCCCEntidad.Text.Trim & uxtxtCCCOficina.Text.Trim & uxtxtCCCDC.Text.Trim & uxtxtCCCCuenta.Text.Trim) < 1)) Then
                uxErrorProvider.SetError(uxbtnGenerarIban, "El IBAN y la cuenta bancaria no coinciden.")
                uxErrorProvider.SetError(uxbtnGenerarCuentaBancaria, "El IBAN y la cuenta bancaria no coinciden.")
                Valido = False
            Else
                uxErrorProvider.SetError(uxbtnGenerarIban, String.Empty)
                uxErrorProvider.SetError(uxbtnGenerarCuentaBancaria, String.Empty)
            End If

            'Si es un cliente nuevo
            If Id = 0 Then
                'Comprobamos si existe un cliente formación empresarial con ese NIF
                Using gParam As New Datos.GestorParametros
                    gParam.Add("@ClienteFormacionEmpresarial", 1)
                    gParam.Add("@IdTipoDocumentoIdentificacion", uxcmbTipoDocumento.SelectedValue)
                    gParam.Add("@CIF", uxtxtNumDocumento.Text.Trim)
                    myDataTableCliente = Datos.Select("up_fe_Clientes_Select", gParam)
                    'Si ya está registrado como cliente formación empresarial, advertimos de ello.
                    If ((Not myDataTableCliente Is Nothing) AndAlso (myDataTableCliente.Rows.Count > 0)) Then
                        uxErrorProvider.SetError(uxcmbCliente, "No puede crear el cliente porque ya existe uno con ese número de documento.")
                        Valido = False
                    End If
                End Using
            End If

        Catch ex As Exception
            Valido = False
            Log(ex, Me)
        End Try
        Return Valido
    End Function

    ''' <summary>
    ''' The four account parts must be either all empty or all filled. Each filled part is checked
    ''' for length and digits, and the control digits are checked only when all four are numeric. An
    ''' exception is logged and the result reached so far is returned.
    ''' </summary>
    Private Function ValidarCuentaBancaria() As Boolean
        Dim valido As Boolean
        Try
            valido = True

            ' Comprobamos si hemos rellenado la cuenta parcialmente.
            If Not ((String.IsNullOrEmpty(uxtxtCCCEntidad.Text.Trim) AndAlso String.IsNullOrEmpty(uxtxtCCCOficina.Text.Trim) AndAlso String.IsNullOrEmpty(uxtxtCCCDC.Text.Trim) AndAlso String.IsNullOrEmpty(uxtxtCCCCuenta.Text.Trim)) OrElse _
                    (Not String.IsNullOrEmpty(uxtxtCCCEntidad.Text.Trim) AndAlso Not String.IsNullOrEmpty(uxtxtCCCOficina.Text.Trim) AndAlso Not String.IsNullOrEmpty(uxtxtCCCDC.Text.Trim) AndAlso Not String.IsNullOrEmpty(uxtxtCCCCuenta.Text.Trim))) Then
                uxErrorProvider.SetError(uxbtnGenerarIban, "Ha introducido la cuenta bancaria sólo parcialmente.")
                valido = False
            Else
                uxErrorProvider.SetError(uxbtnGenerarIban, String.Empty)
            End If

            'Validamos la parte introducida de la cuenta bancaria
            If Not String.IsNullOrEmpty(uxtxtCCCEntidad.Text.Trim) Then
                ' The entity needs at least 4 characters and must be numeric; a value of 0, such
                ' as "0000", is also refused.
                If uxtxtCCCEntidad.Text.Trim.Length < 4 Or Not IsNumeric(uxtxtCCCEntidad.Text.Trim) Then
                    uxErrorProvider.SetError(uxtxtCCCEntidad, "Debe introducir correctamente el identificador de la entidad bancaria")
                    valido = False
                Else
                    uxErrorProvider.SetError(uxtxtCCCEntidad, String.Empty)
                    If CInt(uxtxtCCCEntidad.Text.Trim) = 0 Then
                        uxErrorProvider.SetError(uxtxtCCCEntidad, "Debe introducir correctamente el identificador de la entidad bancaria")
                        valido = False
                    Else
                        uxErrorProvider.SetError(uxtxtCCCEntidad, String.Empty)
                    End If
                End If
            End If
            If Not String.IsNullOrEmpty(uxtxtCCCOficina.Text.Trim) Then
                If uxtxtCCCOficina.Text.Trim.Length < 4 Or Not IsNumeric(uxtxtCCCOficina.Text.Trim) Then
                    uxErrorProvider.SetError(uxtxtCCCOficina, "Debe introducir correctamente el identificador de la oficina")
                    valido = False
                Else
                    uxErrorProvider.SetError(uxtxtCCCOficina, String.Empty)
                End If
            End If
            ' The account error shares the uxbtnGenerarIban marker with the partial-account
            ' message. It is cleared only while valido is still True, so an earlier message there
            ' is not wiped.
            If Not String.IsNullOrEmpty(uxtxtCCCCuenta.Text.Trim) Then
                If uxtxtCCCCuenta.Text.Trim.Length < 10 Or Not IsNumeric(uxtxtCCCCuenta.Text.Trim) Then
                    uxErrorProvider.SetError(uxbtnGenerarIban, "Debe introducir correctamente el número de cuenta")
                    valido = False
                ElseIf valido Then
                    uxErrorProvider.SetError(uxbtnGenerarIban, String.Empty)
                End If
            End If

            ' IsNumeric("") is False, so a fully empty account skips the control-digit check and
            ' stays valid.
            If IsNumeric(uxtxtCCCEntidad.Text.Trim) AndAlso IsNumeric(uxtxtCCCOficina.Text.Trim) AndAlso IsNumeric(uxtxtCCCDC.Text.Trim) AndAlso IsNumeric(uxtxtCCCCuenta.Text.Trim) Then
                'Validamos los dígitos de control
                If Not Datos.RegExp.ValidarDCCuentaBancaria(uxtxtCCCEntidad.Text.Trim, uxtxtCCCOficina.Text.Trim, uxtxtCCCDC.Text.Trim, uxtxtCCCCuenta.Text.Trim) Then
                    uxErrorProvider.SetError(uxtxtCCCDC, "Los dígitos de control no son válidos para la entidad, oficina y número de cuenta introducidos.")
                    valido = False
                Else
                    uxErrorProvider.SetError(uxtxtCCCDC, String.Empty)
                    If uxtxtCCCDC.Text.Trim.Length < 2 Or Not IsNumeric(uxtxtCCCDC.Text.Trim) Then
                        uxErrorProvider.SetError(uxtxtCCCDC, "Debe introducir correctamente los dígitos de control")
                        valido = False
                    Else
                        uxErrorProvider.SetError(uxtxtCCCDC, String.Empty)
                    End If
                End If
            End If

        Catch ex As Exception
            Log(ex, Me)
        End Try
        Return valido
    End Function

    ''' <summary>
    ''' An empty IBAN is accepted. Otherwise the result of uxPanelIban.Validar(False, False)
    ''' decides, and it is shown on the uxbtnGenerarCuentaBancaria marker.
    ''' </summary>
    Private Function ValidarIban() As Boolean
        Dim valido As Boolean
        Try
            valido = True

            ' Validamos IBAN
            If ((Not String.IsNullOrEmpty(uxPanelIban.Valor)) AndAlso (Not uxPanelIban.Validar(False, False))) Then
                uxErrorProvider.SetError(uxbtnGenerarCuentaBancaria, "El IBAN introducido no es correcto.")
                valido = False
            Else
                uxErrorProvider.SetError(uxbtnGenerarCuentaBancaria, String.Empty)
            End If

        Catch ex As Exception
            Log(ex, Me)
        End Try
        Return valido
    End Function

    Private Sub uxcmbConsultor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxcmbConsultor.SelectedIndexChanged
        Try
            If uxcmbConsultor.SelectedValue IsNot Nothing Then
                ' Delegacion is read from the combo's current data row, so the consultant rows
                ' must carry that column.
                uxtxtDelegacion.Text = CogeRegistroActual(uxcmbConsultor).Item("Delegacion")
            Else
                uxtxtDelegacion.Text = ""
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub uxbtnAsignarCnae_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnAsignarCnae.Click
        Dim CnaeForm As New General.CnaeForm
        Dim dr As DataRow

        Try
            ' Selection mode: after the dialog closes, RegistroSeleccionado holds the chosen row,
            ' or Nothing when none was chosen.
            CnaeForm.ModoSeleccion = True
            CnaeForm.ShowDialog()
            dr = CnaeForm.RegistroSeleccionado
            If dr IsNot Nothing Then
                uxtxtAñoCnae.Text = "" & dr.Item("AñoCnae")
                uxtxtCodCnae.Text = "" & dr.Item("Codigo")
                uxtxtNombreCnae.Text = "" & dr.Item("Nombre")
                ' The id is stored as a string in Tag, and the save sends it as @IdCnae.
                uxtxtCodCnae.Tag = "" & CLng(dr.Item("IdCnae"))
            End If
        Catch ex As Exception
            Log(ex, Me)
        Finally
            CnaeForm.Dispose()
        End Try
    End Sub

    Private Sub uxbtnAsignarConvenio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnAsignarConvenio.Click
        Dim conveniosForm As New General.ConveniosForm
        Dim dr As DataRow

        Try
            conveniosForm.ModoSeleccion = True
            conveniosForm.ShowDialog()
            dr = conveniosForm.RegistroSeleccionado
            If dr IsNot Nothing Then
                uxtxtCodConvenio.Text = CogeTextoSinNulos(dr.Item("Codigo"))
                uxtxtNombreConvenio.Text = CogeTextoSinNulos(dr.Item("Convenio"))
                ' A null id becomes 0 in Tag, and the save sends it as @IdConvenio.
                uxtxtCodConvenio.Tag = IsNull(dr.Item("IdConvenio"), 0)
            End If
        Catch ex As Exception
            Log(ex, Me)
        Finally
            conveniosForm.Dispose()
        End Try
    End Sub

    Private Sub uxbtnAsignarSector_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnAsignarSector.Click
        Dim asignarSector As New SectoresPlanesForcemForm
        Dim dr As DataRow

        Try
            asignarSector.ModoSeleccion = True
            asignarSector.ShowDialog()
            dr = asignarSector.RegistroSeleccionado
            If dr IsNot Nothing Then
                uxtxtCodigoSector.Text = CogeTextoSinNulos(dr.Item("CodigoSector"))
                uxtxtNombreSector.Text = CogeTextoSinNulos(dr.Item("Denominacion"))
                ' The sector id from IdSectorPlanForcem is kept in Tag, with null as 0, and sent
                ' as @IdSector.
                uxtxtCodigoSector.Tag = IsNull(dr.Item("IdSectorPlanForcem"), 0)
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Asignará la provincia a partir del código postal (los dos primeros dígitos)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uxtxtCP_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxtxtCP.Validated
        Try
            ' The two-digit prefix is used directly as the IdProvincia value. Example: "08012"
            ' gives CInt("08") = 8. A non-numeric prefix or a text shorter than 2 characters
            ' leaves the province unchanged.
            If (uxtxtCP.Text <> "") AndAlso (uxtxtCP.Text.Length >= 2) Then
                If (IsNumeric(uxtxtCP.Text.Substring(0, 2))) Then
                    uxcmbProvincia.SelectedValue = CInt(uxtxtCP.Text.Substring(0, 2))
                End If
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub uxpnlTiposClientes_PreCargaAsignados(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlTiposClientes.PreCargaAsignados
        ' The assigned and available type lists are queried with the form's Id, which is 0 for a
        ' new client until it is saved.
        uxpnlTiposClientes.ParametrosSelectAsignados.Parametros.Add("@IdCliente", Id)
    End Sub

    Private Sub uxpnlTiposClientes_PreCargaDisponibles(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlTiposClientes.PreCargaDisponibles
        uxpnlTiposClientes.ParametrosSelectDisponibles.Parametros.Add("@IdCliente", Id)
    End Sub

    ''' <summary>
    ''' Generar la cuenta bancaria a partir del IBAN introducido
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uxbtnGenerarCuentaBancaria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGenerarCuentaBancaria.Click
        Try
            ' Runs only when ValidarIban passes. The Mid positions are 1-based: characters 5-8 are
            ' the entity, 9-12 the office, 13-14 the control digits and 15-24 the account number.
            If ValidarIban() Then
                PonerValor(Mid(uxPanelIban.Valor, 5, 4), uxtxtCCCEntidad)
                PonerValor(Mid(uxPanelIban.Valor, 9, 4), uxtxtCCCOficina)
                PonerValor(Mid(uxPanelIban.Valor, 13, 2), uxtxtCCCDC)
                PonerValor(Mid(uxPanelIban.Valor, 15, 10), uxtxtCCCCuenta)
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Generar el IBAN a partir de las partes correspondientes de la cuenta bancaria
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uxbtnGenerarIban_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGenerarIban.Click
        Try
            ' Runs only when ValidarCuentaBancaria passes. GenerarDCIban receives the entity, the
            ' office, the DC plus the first 2 account digits, and account characters 3-6 and 7-10.
            ' Its result is prefixed to the 20 account digits to build the IBAN.
            If ValidarCuentaBancaria() Then
                Dim dc As String = Datos.RegExp.GenerarDCIban(uxtxtCCCEntidad.Text, uxtxtCCCOficina.Text, uxtxtCCCDC.Text & Strings.Left(uxtxtCCCCuenta.Text, 2), Mid(uxtxtCCCCuenta.Text, 3, 4), Mid(uxtxtCCCCuenta.Text, 7, 4))
                Dim sIban As String = String.Concat(dc, uxtxtCCCEntidad.Text, uxtxtCCCOficina.Text, uxtxtCCCDC.Text, uxtxtCCCCuenta.Text)
                PonerValor(sIban, uxPanelIban)
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub uxtxtNumDocumento_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxtxtNumDocumento.LostFocus
        ' Leaving the number box refreshes the client combo, which also forgets any client picked
        ' before.
        CargarCombosSeleccionClienteCenso()
    End Sub

    Private Sub uxtxtNumDocumento_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles uxtxtNumDocumento.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Enter in the number box refreshes the client combo in the same way.
            CargarCombosSeleccionClienteCenso()
        End If
    End Sub

    Private Sub uxcmbTipoDocumento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxcmbTipoDocumento.SelectedIndexChanged
        ' The search uses both type and number, so changing the type also reloads the list.
        CargarCombosSeleccionClienteCenso()
    End Sub


    Private Sub uxcmbCliente_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxcmbCliente.SelectedValueChanged
        Try
            ' An empty or 0 selection is ignored, which also covers the combo being refilled.
            If CInt(IsNullOrNothing(uxcmbCliente.Valor, 0)) = 0 Then Exit Sub
            Dim myDataTableDatos As DataTable
            ' @ClienteFormacionEmpresarial is sent as DBNull, so any client can be loaded, flagged
            ' or not. CargaDatosCliente then sets iIdCliente, which sends the save to the update
            ' branch.
            myDataTableDatos = Datos.Select("up_fe_Clientes_Select", "@IdCliente", uxcmbCliente.Valor, _
                                            "@ClienteFormacionEmpresarial", System.DBNull.Value)
            CargaDatosCliente(myDataTableDatos)
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub


    Private Sub CargarCombosSeleccionClienteCenso()
        Try
            Dim gParam As Datos.GestorParametros
            Dim myDataTableCliente As DataTable
            ' Reset before the search, so the save inserts unless a client is picked again from
            ' the refreshed combo.
            iIdCliente = 0
            If uxtxtNumDocumento.Text.Trim <> "" Then
                'Comprobamos si existe un cliente normal con ese NIF
                gParam = New Datos.GestorParametros
                With gParam
                    ' The flag filter is sent as DBNull, so the list shows every client with this
                    ' document type and number. An empty number leaves the combo as it was.
                    .Add("@ClienteFormacionEmpresarial", DBNull.Value)
                    .Add("@IdTipoDocumentoIdentificacion", uxcmbTipoDocumento.SelectedValue)
                    .Add("@CIF", uxtxtNumDocumento.Text.Trim)
                End With
                myDataTableCliente = Datos.Select("up_fe_Clientes_Select", gParam)
                CargaCombo(uxcmbCliente.ComboBox, myDataTableCliente, uxcmbCliente.MiembroMostrar, uxcmbCliente.MiembroValor)
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub uxbtnBuscarLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarLogo.Click
        Dim openFileDialog1 As New OpenFileDialog
        Try
            openFileDialog1.Filter = "Archivos de imagen (*.jpeg, *.jpg)|*.jpg; *.jpeg"
            openFileDialog1.FilterIndex = 0
            openFileDialog1.Title = "Buscar imagen"
            openFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
            If (openFileDialog1.ShowDialog() = DialogResult.OK) Then
                ' The extension is checked without regard to case on the first chosen file, and a
                ' wrong one only marks the button.
                If (Not openFileDialog1.FileNames(0).ToLower.EndsWith("jpeg") And Not openFileDialog1.FileNames(0).ToLower.EndsWith("jpg")) Then
                    uxErrorProvider.SetError(uxbtnBuscarLogo, "La extensión del archivo no es válida")
                Else
                    uxErrorProvider.SetError(uxbtnBuscarLogo, String.Empty)
                    ' A copy of the file's image is shown, so the file is not kept open, and the
                    ' previous image is released.
                    Dim anterior As Image = uxPictureBoxLogo.Image
                    uxPictureBoxLogo.Image = ControlUX.ImagenDeArchivo(openFileDialog1.FileName)
                    ' The old image is disposed only after the new one is in place.
                    If anterior IsNot Nothing Then anterior.Dispose()
                End If
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub uxbtnQuitarLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnQuitarLogo.Click
        Try
            ' Clears the picture and releases its image, so the next save sends no @Logo.
            If uxPictureBoxLogo.Image IsNot Nothing Then
                Dim anterior As Image = uxPictureBoxLogo.Image
                uxPictureBoxLogo.Image = Nothing
                anterior.Dispose()
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub
#End Region

End Class
