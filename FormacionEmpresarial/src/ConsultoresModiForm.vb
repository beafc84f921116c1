''' <summary>
''' Edits a consultant record: it fills the identification document, address and delegation controls
''' from the loaded row, manages the province and catalogue assignment panels, and can link the
''' consultant to a collaborator client found by document type and number. When the collaborator box
''' is checked and the document is valid, CargarDatosColaborador copies the collaborator's data into
''' the fields and those fields are locked; unchecking unlocks them. bCargando stays True until
''' PostInicializacion, so lookups raised by events while controls are being filled are skipped.
''' ValidarDatos splits blocking errors from suggestions, and the save methods send the field
''' values, the collaborator link and the panel assignments.
''' </summary>
Public Class ConsultoresModiForm

    ''' <summary>
    ''' Client id of the linked collaborator, with 0 meaning no match. It is set from the loaded row
    ''' in CargarControles and from the lookup in CargarDatosColaborador. ValidarDatos compares it
    ''' with the checkbox, and GuardarDatos sends it only while the box is checked.
    ''' </summary>
    Private iIdClienteColaboradorTelrivel As Integer
    ''' <summary>
    ''' CargarDatosColaborador does nothing while this is True. That stops checkbox or document
    ''' events raised during loading from running a lookup and overwriting the loaded values. It
    ''' becomes False only at the end of PostInicializacion.
    ''' </summary>
    Private bCargando As Boolean = True
    ''' <summary>
    ''' Set only after the default catalogue has actually been moved to the assigned list. This
    ''' makes the automatic assignment happen at most once per form instance, even if the checkbox
    ''' is toggled repeatedly.
    ''' </summary>
    Private bYaSeAsignoCatalogoAutomaticamente As Boolean = False

#Region " Eventos del formulario "

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' Sets the Latam title and loads both catalogue lists. Any exception is logged rather than
    ''' raised.
    ''' </summary>
    Public Overrides Sub PreInicializacion()
        Try
            If Latam Then Me.Text = "Preinscriptores Latam"

            ' For a new consultant (Id 0) whose collaborator box is already checked, this also
            ' assigns the default catalogue.
            CargarCatalogos()
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me, True, "[PreInicializacion]")
        End Try
    End Sub

    ''' <summary>
    ''' Only for an existing record (Id not 0): copies the first row of myDataTable into the
    ''' document, address and delegation controls. A new record leaves these controls untouched.
    ''' </summary>
    Public Overrides Sub CargarControles()

        Dim dtCombo As DataTable

        Try
            ' This is the combo's own bound table, so a row added to it shows up in the list.
            dtCombo = DirectCast(Me.uxcmbDelegacion.ComboBox.DataSource, DataTable)

            Me.uxErrorProviderSugerencias.Icon = Recursos.Comun.ControlUX.ConvierteBitmapAIcono(DirectCast(Recursos.Declaraciones.GLOBAL_ResourceManager.GetObject("Bombilla16"), Bitmap))

            If Not Me.Id = 0 Then
                'Añadimos un fila al combo, si no existe ya, con la agencia actual del cliente.
                If Recursos.Comun.Datos.CompruebaValorRegistro(dtCombo, "IdDelegacion", CStr(Me.myDataTable.Rows(0)("IdDelegacion"))) Is Nothing Then
                    ' The record's delegation is missing from the combo rows, so a row with its id
                    ' and name is appended. This lets PonerValor below select it.
                    dtCombo.Rows.Add(dtCombo.NewRow)
                    dtCombo.Rows(dtCombo.Rows.Count - 1)("IdDelegacion") = Me.myDataTable.Rows(0)("IdDelegacion")
                    dtCombo.Rows(dtCombo.Rows.Count - 1)("Nombre") = Me.myDataTable.Rows(0)("Delegacion")
                    Me.uxcmbDelegacion.ComboBox.DataSource = dtCombo
                End If

                Recursos.Comun.ControlUX.PonerValor(Me.myDataTable.Rows(0)("IdDelegacion"), Me.uxcmbDelegacion)
                Recursos.Comun.ControlUX.PonerValor(Me.myDataTable.Rows(0)("IdTipoDocumentoIdentificacion"), Me.uxpnlDocumentoIdentificacion.ComboBoxTipoDocumento)
                Recursos.Comun.ControlUX.PonerValor(Me.myDataTable.Rows(0)("DocumentoIdentificacion"), Me.uxpnlDocumentoIdentificacion.TextBoxDocumento)
                Recursos.Comun.ControlUX.PonerValor(Me.myDataTable.Rows(0)("Direccion"), Me.uxpnlDireccion.TextBoxDireccion)
                Recursos.Comun.ControlUX.PonerValor(Me.myDataTable.Rows(0)("Poblacion"), Me.uxpnlDireccion.TextBoxPoblacion)
                Recursos.Comun.ControlUX.PonerValor(Me.myDataTable.Rows(0)("CodigoPostal"), Me.uxpnlDireccion.TextBoxCodigoPostal)
                Recursos.Comun.ControlUX.PonerValor(Me.myDataTable.Rows(0)("IdPais"), Me.uxpnlDireccion.ComboBoxPais)
                Recursos.Comun.ControlUX.PonerValor(Me.myDataTable.Rows(0)("IdProvincia"), Me.uxpnlDireccion.ComboBoxProvincia)

                ' DBNull becomes 0, meaning not linked. A positive id checks the box, which raises
                ' CheckedChanged. While bCargando is still True the lookup inside it is skipped,
                ' but the id is already set here, so the collaborator fields still get disabled.
                Me.iIdClienteColaboradorTelrivel = CInt(Recursos.Comun.Datos.IsNullOrNothing(Me.DataTable.Rows(0)("IdClienteColaboradorTelrivel"), 0))
                If iIdClienteColaboradorTelrivel > 0 Then uxchkConsultorTipoColaborador.Checked = True
            End If

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me, True, "[CargarControles]")
        End Try

    End Sub

    ''' <summary>
    ''' In Latam mode the province panel is hidden and the observations box is widened to 746.
    ''' </summary>
    Public Overrides Sub PostInicializacion()
        Try
            If Latam Then
                Me.uxpnlProvincias.Visible = False
                Me.uxtxtObservaciones.Width = 746
            End If
            ' From here on, changes to the document or the checkbox trigger collaborator lookups.
            bCargando = False
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me, True, "[PostInicializacion]")
        End Try
    End Sub

    ''' <summary>
    ''' Blocking problems go to uxErrorProvider and make the result False. Mere suggestions go to
    ''' uxErrorProviderSugerencias, whose Tag is reset to 0 and set to 1 by any suggestion. If
    ''' nothing blocks but a suggestion exists, the user must confirm with Yes, otherwise the save
    ''' is cancelled. An exception also returns False.
    ''' </summary>
    Public Overrides Function ValidarDatos() As Boolean

        Try
            ValidarDatos = True

            Me.uxErrorProvider.Clear()
            Me.uxErrorProviderSugerencias.Tag = 0
            Me.uxErrorProviderSugerencias.Clear()

            If String.IsNullOrEmpty(Me.uxtxtNombre.Valor) Then
                Me.uxErrorProvider.SetError(Me.uxtxtNombre, "Por favor, introduzca un nombre.")
                ValidarDatos = False
            End If

            If Not String.IsNullOrEmpty(Me.uxpnlDocumentoIdentificacion.TextBoxDocumento.Text) Then

                ' Invalid document with the box checked: blocking. Invalid document without it:
                ' suggestion only. Valid document, box checked, no linked id: blocking. Valid
                ' document, box unchecked, linked id present: suggestion to re-check the box. The
                ' fourth case arises after the user unchecks a linked consultant, because
                ' unchecking keeps the id.
                If DocumentoCorrecto() = False Then

                    If uxchkConsultorTipoColaborador.Checked Then
                        uxErrorProvider.SetError(uxpnlDocumentoIdentificacion, "El " & uxpnlDocumentoIdentificacion.ComboBoxTipoDocumento.Text & " introducido no es válido. Desmarque la opción ""Consultor de tipo colaborador"" para guardar así.")
                        ValidarDatos = False
                    Else
                        uxErrorProviderSugerencias.SetError(uxpnlDocumentoIdentificacion, "El " & uxpnlDocumentoIdentificacion.ComboBoxTipoDocumento.Text & " introducido no es válido.")
                        uxErrorProviderSugerencias.Tag = 1
                    End If

                ElseIf uxchkConsultorTipoColaborador.Checked AndAlso Me.iIdClienteColaboradorTelrivel = 0 Then

                    uxErrorProvider.SetError(uxpnlDocumentoIdentificacion, "El " & uxpnlDocumentoIdentificacion.ComboBoxTipoDocumento.Text & " introducido no se corresponde con el de ningún colaborador en Telrivel Gestión.")
                    ValidarDatos = False

                ElseIf Not uxchkConsultorTipoColaborador.Checked AndAlso Me.iIdClienteColaboradorTelrivel > 0 Then

                    uxErrorProviderSugerencias.SetError(uxchkConsultorTipoColaborador, "El " & uxpnlDocumentoIdentificacion.ComboBoxTipoDocumento.Text & " introducido se corresponde con el de un colaborador en Telrivel Gestión." & vbCrLf & _
                     "Puede marcar esta casilla y mantener así la relación entre ambos.")
                    uxErrorProviderSugerencias.Tag = 1

                End If

            End If

            ' Exactly 8 or 9 digits. For example "912345678" passes, while "91 234 56 78" fails
            ' because of the spaces. A failure is only a suggestion.
            If Not String.IsNullOrEmpty(uxtxtTelefono.Valor) AndAlso Not Recursos.Comun.Datos.RegExp.ValidarExpresion(uxtxtTelefono.Valor, "^\d{8,9}$") Then
                uxErrorProviderSugerencias.SetError(uxtxtTelefono, "El teléfono introducido parece incorrecto.")
                uxErrorProviderSugerencias.Tag = 1
            End If

            If Not String.IsNullOrEmpty(uxtxtFax.Valor) AndAlso Not Recursos.Comun.Datos.RegExp.ValidarExpresion(uxtxtFax.Valor, "^\d{8,9}$") Then
                uxErrorProviderSugerencias.SetError(uxtxtFax, "El fax introducido parece incorrecto.")
                uxErrorProviderSugerencias.Tag = 1
            End If

            If Not String.IsNullOrEmpty(uxtxtEmail.Valor) AndAlso Not Recursos.Comun.Datos.RegExp.ValidarExpresion(uxtxtEmail.Valor, "^[\w._%-]+@(?:[\w_-]+\.)+[\w_%-]{2,7}$") Then
                uxErrorProviderSugerencias.SetError(uxtxtEmail, "El email introducido parece incorrecto.")
                uxErrorProviderSugerencias.Tag = 1
            End If

            ' Only for an existing consultant with a chosen parent. The parent's id is searched
            ' among the rows this consultant's descendants query returns. A match would create a
            ' cycle in the hierarchy, so it blocks the save.
            If Me.Id > 0 AndAlso Me.uxfndConsultorPadre.Valor > 0 Then
                Dim dtConsultores As DataTable = Recursos.Comun.Datos.Select("up_fe_Consultores_Select_Descendientes", "@IdConsultor", Me.Id)
                If dtConsultores.Select("IdConsultor=" & CStr(Me.uxfndConsultorPadre.Valor)).Length > 0 Then
                    Me.uxErrorProvider.SetError(Me.uxfndConsultorPadre, "El consultor padre no puede ser el propio consultor o alguno de sus descendientes.")
                    ValidarDatos = False
                End If
            End If

            ' A collaborator needs at least one assigned catalogue, but only while a default
            ' catalogue exists in the database. If none is flagged as default, an empty list is
            ' accepted.
            If uxchkConsultorTipoColaborador.Checked Then
                Dim drCatalogoPorDefecto As DataRow = Recursos.Comun.Datos.SelectRegistro("up_fe_Catalogos_Select", "@PorDefecto", 1)
                If drCatalogoPorDefecto IsNot Nothing AndAlso uxpnlCatalogos.GridAsignados.RowCount = 0 Then
                    uxErrorProvider.SetError(uxpnlCatalogos, "Debe asignar al menos un catálogo al consultor (porque está marcado como colaborador).")
                    ValidarDatos = False
                End If
            End If

            ' The Tag is read with a default of 0, so an unset Tag counts as no suggestions.
            If ValidarDatos AndAlso CInt(Recursos.Comun.Datos.IsNullOrNothing(uxErrorProviderSugerencias.Tag, 0)) = 1 Then
                If MsgBox("Hay datos que podrían ser incorrectos. ¿Desea guardar de todas formas?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Sugerencia") = MsgBoxResult.No Then
                    ValidarDatos = False
                End If
            End If

        Catch ex As Exception
            ValidarDatos = False
            Recursos.Comun.ControlErrores.Log(ex, Me, True, "[ValidarDatos]")
        End Try

    End Function

    ''' <summary>
    ''' Each Add pairs a column name with a stored-procedure parameter and sets its value. Texts are
    ''' trimmed before sending.
    ''' </summary>
    Public Overrides Sub GuardarDatos(ByRef enlaces As Recursos.Comun.Datos.GestorEnlaces)

        Try
            'Rellenamos la colección con todos los elementos con los que interactuará el procedimiento de guardado.

            enlaces.Add("IdTipoDocumentoIdentificacion", "@IdTipoDocumentoIdentificacion").Valor = Me.uxpnlDocumentoIdentificacion.ComboBoxTipoDocumento.SelectedValue
            enlaces.Add("DocumentoIdentificacion", "@DocumentoIdentificacion").Valor = Me.uxpnlDocumentoIdentificacion.TextBoxDocumento.Text.Trim
            enlaces.Add("Direccion", "@Direccion").Valor = Me.uxpnlDireccion.TextBoxDireccion.Text.Trim
            enlaces.Add("Poblacion", "@Poblacion").Valor = Me.uxpnlDireccion.TextBoxPoblacion.Text.Trim
            enlaces.Add("CodigoPostal", "@CodigoPostal").Valor = Me.uxpnlDireccion.TextBoxCodigoPostal.Text.Trim
            enlaces.Add("IdPais", "@IdPais").Valor = Me.uxpnlDireccion.ComboBoxPais.SelectedValue
            enlaces.Add("IdProvincia", "@IdProvincia").Valor = Me.uxpnlDireccion.ComboBoxProvincia.SelectedValue
            enlaces.Add("Latam", "@Latam").Valor = Me.Latam
            ' The collaborator id is sent only while the box is checked; otherwise DBNull is sent,
            ' even if a match was found earlier.
            enlaces.ParametrosExtra.Add("@IdClienteColaboradorTelrivel", IIf(uxchkConsultorTipoColaborador.Checked, iIdClienteColaboradorTelrivel, DBNull.Value))
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me, True, "[GuardarDatos]")
        End Try

    End Sub

    Public Overrides Sub GuardarOtrosDatos()

        Try
            Me.uxpnlProvincias.ParametrosGuardar.Parametros("@IdConsultor").ValorPorDefecto = Me.Id.ToString
            Me.uxpnlProvincias.GuardaDatosAsignados()

            Me.uxpnlCatalogos.ParametrosGuardar.Parametros("@IdConsultor").ValorPorDefecto = Me.Id.ToString
            Me.uxpnlCatalogos.ParametrosGuardar.Parametros("@IdIdentidad").ValorPorDefecto = CStr(Recursos.Declaraciones.GLOBAL_IdIdentidad)
            Me.uxpnlCatalogos.GuardaDatosAsignados()

            ' Only for a new consultant marked as collaborator: the collaborator client's
            ' contracts for product 120 are queried. If any are returned, notice 92 is sent with
            ' this consultant's id.
            If Me.TipoApertura = Recursos.Comun.ControlUX.TipoAperturaFormularioModificacion.Alta AndAlso uxchkConsultorTipoColaborador.Checked Then
                Using Consulta As New Recursos.Comun.Datos.GestorParametros
                    Consulta.Add("@IdCliente", Me.iIdClienteColaboradorTelrivel)
                    Consulta.Add("@IdProducto", 120) 'El producto de preinscripción
                    Consulta.Add("@FachadaPersonalizada", 1)
                    ' The Using blocks dispose the parameter set and the result table. A Nothing
                    ' or empty result sends no notice.
                    Using dtProvinciaOcupada As DataTable = Recursos.Comun.Datos.Select("up_fx_Contratos_Select", Consulta)
                        If dtProvinciaOcupada IsNot Nothing AndAlso dtProvinciaOcupada.Rows.Count > 0 Then
                            Recursos.Comun.Datos.Execute("up_EnvioAvisoPorEvento", "@IdAviso", 92, "@IdAuxiliar", Me.Id)
                        End If
                    End Using
                End Using
            End If

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me, True, "[GuardarOtrosDatos]")
        End Try

    End Sub
#End Region

#Region " Eventos producidos por algún control contenido en el formulario "

    ''' <summary>
    ''' Each button click gives the finder a new instance of the list form to work with; the
    ''' agreement and CNAE finders below do the same.
    ''' </summary>
    Private Sub uxfndConsultorPadre_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndConsultorPadre.ClickBoton
        uxfndConsultorPadre.ControlEnlazado = New ConsultoresForm
    End Sub


    Private Sub uxfndIdConvenio_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndIdConvenio.ClickBoton
        Me.uxfndIdConvenio.ControlEnlazado = New General.ConveniosForm
    End Sub

    Private Sub uxfndIdCnae_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndIdCnae.ClickBoton
        Me.uxfndIdCnae.ControlEnlazado = New General.CnaeForm
    End Sub

    ''' <summary>
    ''' Both province lists are filtered by the current consultant's id, which is 0 for a new
    ''' record.
    ''' </summary>
    Private Sub uxpnlProvincias_PreCargaAsignados(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlProvincias.PreCargaAsignados
        Try
            Me.uxpnlProvincias.ParametrosSelectAsignados.Parametros.Add("@IdConsultor", Me.Id)
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me, True, "[uxpnlProvincias_PreCargaAsignados]")
        End Try

    End Sub

    Private Sub uxpnlProvincias_PreCargaDisponibles(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlProvincias.PreCargaDisponibles
        Try
            Me.uxpnlProvincias.ParametrosSelectDisponibles.Parametros.Add("@IdConsultor", Me.Id)
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me, True, "[uxpnlProvincias_PreCargaDisponibles]")
        End Try
    End Sub

#End Region

    Private Sub CargarCatalogos()
        Try
            Me.uxpnlCatalogos.ParametrosSelectAsignados.Parametros.Clear()
            Me.uxpnlCatalogos.ParametrosSelectAsignados.Parametros.Add("@IdConsultor", Me.Id)
            Me.uxpnlCatalogos.CargaDatosAsignados()

            Me.uxpnlCatalogos.ParametrosSelectDisponibles.Parametros("@IdConsultor").Value = Me.Id
            Me.uxpnlCatalogos.CargaDatosDisponibles()

            'Sólo si se acaba de pinchar el checkbox ó si el formulario acaba de ser cargado (y está marcado el checkbox) mostramos el pack
            If Me.Id = 0 AndAlso Me.uxchkConsultorTipoColaborador.Checked Then
                AsignarCatalogoPorDefecto()
            End If

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me, True, "[CargarCatalogos]")
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the catalogue flagged as default and selects its row in the available grid by
    ''' IdCatalogo. If that row is found, it is moved to the assigned list and the flag is set. If
    ''' no default exists or the row isn't shown, the flag stays False, so a later call can try
    ''' again.
    ''' </summary>
    Private Sub AsignarCatalogoPorDefecto()
        Dim drRegistroEncontrado As DataRow
        Try
            If Not bYaSeAsignoCatalogoAutomaticamente Then
                drRegistroEncontrado = Recursos.Comun.Datos.SelectRegistro("up_fe_Catalogos_Select", "@PorDefecto", 1)
                If drRegistroEncontrado IsNot Nothing Then
                    If Recursos.Comun.ControlUX.SeleccionaRegistro(Me.uxpnlCatalogos.GridDisponibles, Me.uxColumnIdCatalogoDisponible.Name, CInt(drRegistroEncontrado("IdCatalogo"))) Then
                        Me.uxpnlCatalogos.Asignar()
                        bYaSeAsignoCatalogoAutomaticamente = True
                    End If
                End If
            End If
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the document box loses focus or the document type changes. A lookup happens only
    ''' with the box checked, a non-empty number and a valid document. A successful match locks the
    ''' copied fields, including the document panel itself.
    ''' </summary>
    Private Sub uxpnlDocumentoIdentificacion_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlDocumentoIdentificacion.LostFocusTextBoxDocumento, uxpnlDocumentoIdentificacion.SelectedValueChangedComboBoxTipoDocumento
        Try
            If uxchkConsultorTipoColaborador.Checked AndAlso Not String.IsNullOrEmpty(uxpnlDocumentoIdentificacion.TextBoxDocumento.Text) AndAlso DocumentoCorrecto() Then
                CargarDatosColaborador()
                If Me.iIdClienteColaboradorTelrivel > 0 Then DeshabilitarControlesColaborador()
            End If
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me, True, "[uxpnlDocumentoIdentificacion_LostFocus]")
        End Try
    End Sub

    ''' <summary>
    ''' Checking the box runs the lookup when a valid document is present, and assigns the default
    ''' catalogue to a new consultant that has none. Unchecking only unlocks the fields:
    ''' iIdClienteColaboradorTelrivel is kept, which is what lets ValidarDatos suggest re-checking.
    ''' </summary>
    Private Sub uxchkConsultorTipoColaborador_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkConsultorTipoColaborador.CheckedChanged
        Try
            If uxchkConsultorTipoColaborador.Checked Then

                If uxpnlDocumentoIdentificacion.TextBoxDocumento.Text <> String.Empty AndAlso DocumentoCorrecto() Then
                    Me.CargarDatosColaborador()
                    If Me.iIdClienteColaboradorTelrivel > 0 Then Me.DeshabilitarControlesColaborador()
                End If

                If Me.Id = 0 AndAlso uxpnlCatalogos.GridAsignados.RowCount = 0 Then
                    AsignarCatalogoPorDefecto()
                End If
            Else
                Me.HabilitarControlesColaborador()
            End If
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me, True, "[uxchkConsultorTipoColaborador_CheckedChanged]")
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors DeshabilitarControlesColaborador; a control added to one list must be added to the
    ''' other, or it stays locked or unlocked after toggling.
    ''' </summary>
    Private Sub HabilitarControlesColaborador()
        Try
            Me.uxpnlDocumentoIdentificacion.Enabled = True
            Me.uxtxtNombre.Enabled = True
            Me.uxpnlDireccion.Enabled = True
            Me.uxtxtTelefono.Enabled = True
            Me.uxtxtFax.Enabled = True
            Me.uxtxtEmail.Enabled = True
            Me.uxtxtPersonaContacto.Enabled = True
            Me.uxfndIdConvenio.Enabled = True
            Me.uxfndIdCnae.Enabled = True
            Me.uxcmbDelegacion.Enabled = True
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me, True, "[HabilitarControlesColaborador]")
        End Try
    End Sub

    Private Sub DeshabilitarControlesColaborador()
        Try
            Me.uxpnlDocumentoIdentificacion.Enabled = False
            Me.uxtxtNombre.Enabled = False
            Me.uxpnlDireccion.Enabled = False
            Me.uxtxtTelefono.Enabled = False
            Me.uxtxtFax.Enabled = False
            Me.uxtxtEmail.Enabled = False
            Me.uxtxtPersonaContacto.Enabled = False
            Me.uxfndIdConvenio.Enabled = False
            Me.uxfndIdCnae.Enabled = False
            Me.uxcmbDelegacion.Enabled = False
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me, True, "[DeshabilitarControlesColaborador]")
        End Try
    End Sub

    ''' <summary>
    ''' Queries collaborators by document type and number. On a match, the name uses RazonSocial, or
    ''' NombreComercial when that is null or empty. The country is matched by its trimmed text
    ''' rather than by id.
    ''' </summary>
    Private Sub CargarDatosColaborador()

        Dim dtRegistroColaborador As DataRow

        Try

            If Not bCargando AndAlso uxchkConsultorTipoColaborador.Checked Then

                dtRegistroColaborador = Recursos.Comun.Datos.SelectRegistro("up_fx_Colaboradores_Select", _
                                "@IdTipoDocumentoIdentificacion", Me.uxpnlDocumentoIdentificacion.ComboBoxTipoDocumento.SelectedValue, _
                                "@DocumentoIdentificacion", Me.uxpnlDocumentoIdentificacion.TextBoxDocumento.Text)

                If dtRegistroColaborador IsNot Nothing Then

                    Me.iIdClienteColaboradorTelrivel = CInt(Recursos.Comun.Datos.IsNullOrNothing(dtRegistroColaborador("IdCliente"), 0))
                    Recursos.Comun.ControlUX.PonerValor(Recursos.Comun.Datos.IsNullOrNothingOrEmpty(dtRegistroColaborador("RazonSocial"), dtRegistroColaborador("NombreComercial")), Me.uxtxtNombre)
                    Recursos.Comun.ControlUX.PonerValor(dtRegistroColaborador("Direccion"), Me.uxpnlDireccion.TextBoxDireccion)
                    Recursos.Comun.ControlUX.PonerValor(CStr(Recursos.Comun.Datos.IsNullOrNothing(dtRegistroColaborador("Pais"), String.Empty)).Trim, Me.uxpnlDireccion.ComboBoxPais, Recursos.Comun.ControlUX.ModoSeleccionLista.TextValue)
                    Recursos.Comun.ControlUX.PonerValor(dtRegistroColaborador("CP"), Me.uxpnlDireccion.TextBoxCodigoPostal)
                    Recursos.Comun.ControlUX.PonerValor(dtRegistroColaborador("IdProvincia"), Me.uxpnlDireccion.ComboBoxProvincia)
                    Recursos.Comun.ControlUX.PonerValor(dtRegistroColaborador("Poblacion"), Me.uxpnlDireccion.TextBoxPoblacion)
                    Recursos.Comun.ControlUX.PonerValor(dtRegistroColaborador("Telefono"), Me.uxtxtTelefono)
                    Recursos.Comun.ControlUX.PonerValor(dtRegistroColaborador("Fax"), Me.uxtxtFax)
                    Recursos.Comun.ControlUX.PonerValor(dtRegistroColaborador("Email"), Me.uxtxtEmail)
                    Recursos.Comun.ControlUX.PonerValor(dtRegistroColaborador("PersonaContactoCliente"), Me.uxtxtPersonaContacto)
                    Recursos.Comun.ControlUX.PonerValor(dtRegistroColaborador("IdConvenioCliente"), dtRegistroColaborador("NombreCodConvenioCliente"), Me.uxfndIdConvenio)
                    Recursos.Comun.ControlUX.PonerValor(dtRegistroColaborador("IdCnaeCliente"), dtRegistroColaborador("NombreCodCnaeCliente"), Me.uxfndIdCnae)

                    'Delegación Madrid Telrivel
                    Recursos.Comun.ControlUX.PonerValor(29, Me.uxcmbDelegacion)


                Else
                    ' No collaborator was found, so the link and the copied fields are cleared. The
                    ' document type, number and delegation keep their current values.
                    Me.iIdClienteColaboradorTelrivel = 0
                    ' The agreement and CNAE finders are reset further down with id 0 and empty
                    ' text instead of DBNull.
                    Recursos.Comun.ControlUX.PonerValor(DBNull.Value, Me.uxtxtNombre)
                    Recursos.Comun.ControlUX.PonerValor(DBNull.Value, Me.uxpnlDireccion.TextBoxDireccion)
                    Recursos.Comun.ControlUX.PonerValor(DBNull.Value, Me.uxpnlDireccion.ComboBoxPais)
                    Recursos.Comun.ControlUX.PonerValor(DBNull.Value, Me.uxpnlDireccion.TextBoxCodigoPostal)
                    Recursos.Comun.ControlUX.PonerValor(DBNull.Value, Me.uxpnlDireccion.ComboBoxProvincia)
                    Recursos.Comun.ControlUX.PonerValor(DBNull.Value, Me.uxpnlDireccion.TextBoxPoblacion)
                    Recursos.Comun.ControlUX.PonerValor(DBNull.Value, Me.uxtxtTelefono)
                    Recursos.Comun.ControlUX.PonerValor(DBNull.Value, Me.uxtxtFax)
                    Recursos.Comun.ControlUX.PonerValor(DBNull.Value, Me.uxtxtEmail)
                    Recursos.Comun.ControlUX.PonerValor(DBNull.Value, Me.uxtxtPersonaContacto)
                    Recursos.Comun.ControlUX.PonerValor(0, String.Empty, Me.uxfndIdConvenio)
                    Recursos.Comun.ControlUX.PonerValor(0, String.Empty, Me.uxfndIdCnae)
                End If

            End If

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me, True, "[CargarDatosColaborador]")
        End Try

    End Sub

    ''' <summary>
    ''' Maps the type id to a validator: 9 DNI, 10 CIF, 12 NIE. Type 11 and any other value reach
    ''' the end without Return, giving False, so a passport number is always reported as invalid by
    ''' ValidarDatos. An unselected type converts to 0, which also gives False.
    ''' </summary>
    Private Function DocumentoCorrecto() As Boolean
        Try
            Select Case CInt(uxpnlDocumentoIdentificacion.ComboBoxTipoDocumento.SelectedValue)
                'DNI
                Case 9
                    Return Recursos.Comun.Datos.RegExp.ValidarDNIConLetra(uxpnlDocumentoIdentificacion.TextBoxDocumento.Text)

                Case 10
                    Return Recursos.Comun.Datos.RegExp.ValidarCIFConLetraODigito(uxpnlDocumentoIdentificacion.TextBoxDocumento.Text)

                Case 11
                    'Pasaporte

                Case 12
                    Return Recursos.Comun.Datos.RegExp.ValidarNIEConLetra(uxpnlDocumentoIdentificacion.TextBoxDocumento.Text)

            End Select
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me, True, "[DocumentoCorrecto]")
        End Try
    End Function

    ''' <summary>
    ''' Read by PreInicializacion, PostInicializacion and GuardarDatos, so it must be set before
    ''' these run to affect the title, the layout and the saved value. The backing field defaults to
    ''' False.
    ''' </summary>
    Public Property Latam() As Boolean
        Get
            Return _Latam
        End Get
        Set(ByVal value As Boolean)
            _Latam = value
        End Set
    End Property
    Dim _Latam As Boolean
End Class
