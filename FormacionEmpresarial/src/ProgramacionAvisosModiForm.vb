' Edit form for a scheduled notice. CargarControles fills the weekday and visibility checkboxes
' from the first row of myDataTable. The uxcmbModoEnvio and uxcmbTipoEjecucion change handlers
' switch labels, parameter names, visibility and enabled state. ValidarDatos checks the fields
' each mode needs and clears the fields that mode does not use. GuardarDatos adds the checkbox
' flags and one recipient list to enlaces.ParametrosExtra, and copies a recipient text into the
' row's ListaDestinatarios column. The list parameter name is whatever
' uxcmbModoEnvio_SelectedValueChanged last assigned, so the selected send mode decides under which
' name the list is saved.
Imports Recursos
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.Datos
Imports Recursos.Comun.Extension
Imports Recursos.Comun.License
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun
Imports CompartidoFormacionEmpresarial.Certificados
Imports CompartidoFormacionEmpresarial


Public Class ProgramacionAvisosModiForm

#Region "Métodos genericos"

    ''' <summary>
    ''' Cargamos los datos del formulario
    ''' </summary>
    ''' <returns>Tabla cargada</returns>
    Public Overrides Function CargarDatos() As DataTable

        ' Returns a new table with no columns and no rows, so nothing is queried here.
        Return New DataTable

    End Function

    ''' <summary>
    ''' Cargamos los controles del formulario
    ''' </summary>
    Public Overrides Sub CargarControles()
        Try

            ' Both scrollbars go on the multi-line mail and recipient text boxes so long bodies
            ' and SQL text can be scrolled either way.
            Me.uxtxtIntroduccionTextoMail.TextBox.ScrollBars = ScrollBars.Both
            Me.uxtxtTextoMail.TextBox.ScrollBars = ScrollBars.Both
            Me.uxtxtConsultaTextoMail.TextBox.ScrollBars = ScrollBars.Both
            Me.uxtxtConclusionTextoMail.TextBox.ScrollBars = ScrollBars.Both

            Me.uxtxtListaCorreosTelefonos.TextBox.ScrollBars = ScrollBars.Both
            Me.uxtxtConsultaListaCorreosTelefonos.TextBox.ScrollBars = ScrollBars.Both


            ' Aplicamos las valoraciones del modo de edición
            If Not Debugger.IsAttached Then
                ' Outside a debugger the visibility checkbox, the SQL query boxes and the
                ' special-case and table-type combos are hidden, and the companion boxes get a
                ' fixed width of 977.
                uxchkVisible.Visible = False
                uxtxtDescripcionCorta.Width = 977
                uxtxtConsultaAsuntoMail.Visible = False
                uxtxtAsuntoMail.Width = 977
                uxtxtConsultaTextoMail.Visible = False
                uxtxtTextoMail.Width = 977
                uxtxtConsultaListaCorreosTelefonos.Visible = False
                uxtxtListaCorreosTelefonos.Width = 977

                uxcmbCasoEspecial.Visible = False
                uxcmbTipoTabla.Visible = False

                uxtxtDescripcionLarga.Width = 977

            End If

            ' Aplicamos las valoraciones del modo de edición
            If myDataTable.Rows.Count > 0 Then
                ' Only the first row is read. Visible is checked when its text is "1", and each
                ' weekday when its text is "x". A DBNull column makes CStr throw, so the Catch
                ' logs it and the later checkboxes keep their current state.
                uxchkVisible.Checked = CStr(myDataTable.Rows(0)("Visible")) = "1"
                uxchkLunes.Checked = CStr(myDataTable.Rows(0)("Lunes")) = "x"
                uxchkMartes.Checked = CStr(myDataTable.Rows(0)("Martes")) = "x"
                uxchkMiercoles.Checked = CStr(myDataTable.Rows(0)("Miercoles")) = "x"
                uxchkJueves.Checked = CStr(myDataTable.Rows(0)("Jueves")) = "x"
                uxchkViernes.Checked = CStr(myDataTable.Rows(0)("Viernes")) = "x"
                uxchkSabado.Checked = CStr(myDataTable.Rows(0)("Sabado")) = "x"
                uxchkDomingo.Checked = CStr(myDataTable.Rows(0)("Domingo")) = "x"
            End If

        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Posibilidad de hacer acciones despues de cargar el formulario
    ''' </summary>
    Public Overrides Sub PostInicializacion()
    End Sub

    ''' <summary>
    ''' Funcion que valida los datos del formulario
    ''' </summary>
    ''' <returns>Valida los datos de los controles</returns>
    Public Overrides Function ValidarDatos() As Boolean
        Try
            ' Inicializamos la variable de resultado
            ValidarDatos = True

            ' Validamos los distintos valores de cada control 
            If String.IsNullOrEmpty(uxfndTipoAviso.Valor) Then
                ' Each rule either sets a message or calls SetError with String.Empty, which
                ' clears any icon left from an earlier failed validation.
                uxErrorProvider.SetError(uxfndTipoAviso, "Por favor, introduzca un tipo de aviso.")
                ValidarDatos = False
            Else
                uxErrorProvider.SetError(uxfndTipoAviso, String.Empty)
            End If


            If String.IsNullOrEmpty(uxtxtDescripcionCorta.Valor) Then
                uxErrorProvider.SetError(uxtxtDescripcionCorta, "Por favor, introduzca una descripción corta.")
                ValidarDatos = False
            Else
                uxErrorProvider.SetError(uxtxtDescripcionCorta, String.Empty)
            End If

            ' Modes below 3 need a subject, a body and a recipient list. Each one is given either
            ' as plain text or as an SQL query.
            If CInt(uxcmbModoEnvio.Valor) < 3 Then

                ' The Xor is True only when exactly one of the pair is filled. Both empty gives
                ' False Xor False, which is an error and asks for the plain field. Both filled
                ' gives True Xor True, which is also an error and reports that both are filled.
                If (String.IsNullOrEmpty(uxtxtAsuntoMail.Valor) Xor String.IsNullOrEmpty(uxtxtConsultaAsuntoMail.Valor)) = False Then
                    If String.IsNullOrEmpty(uxtxtAsuntoMail.Valor) Then
                        uxErrorProvider.SetError(uxtxtAsuntoMail, "Por favor, introduzca un asunto del aviso.")
                    Else
                        uxErrorProvider.SetError(uxtxtAsuntoMail, "Por favor, no se puede rellenar asunto del aviso y asunto del aviso sql a la vez.")
                    End If

                    ValidarDatos = False
                Else
                    uxErrorProvider.SetError(uxtxtAsuntoMail, String.Empty)
                End If

                If (String.IsNullOrEmpty(uxtxtTextoMail.Valor) Xor String.IsNullOrEmpty(uxtxtConsultaTextoMail.Valor)) = False Then
                    If String.IsNullOrEmpty(uxtxtTextoMail.Valor) Then
                        uxErrorProvider.SetError(uxtxtTextoMail, "Por favor, introduzca un texto del aviso.")
                    Else
                        uxErrorProvider.SetError(uxtxtTextoMail, "Por favor, no se puede rellenar texto del aviso y texto del aviso sql a la vez.")
                    End If

                    ValidarDatos = False
                Else
                    uxErrorProvider.SetError(uxtxtTextoMail, String.Empty)
                End If

                If (String.IsNullOrEmpty(uxtxtListaCorreosTelefonos.Valor) Xor String.IsNullOrEmpty(uxtxtConsultaListaCorreosTelefonos.Valor)) = False Then
                    If String.IsNullOrEmpty(uxtxtListaCorreosTelefonos.Valor) Then
                        uxErrorProvider.SetError(uxtxtListaCorreosTelefonos, "Por favor, introduzca una lista de destinatarios.")
                    Else
                        uxErrorProvider.SetError(uxtxtListaCorreosTelefonos, "Por favor, no se puede rellenar lista de destinatarios y lista de destinatarios sql a la vez.")
                    End If

                    ValidarDatos = False
                Else
                    uxErrorProvider.SetError(uxtxtListaCorreosTelefonos, String.Empty)
                End If

            Else 'si se trata de un aviso de tipo alerta

                ' Alert modes need only the SQL body query, but any error icon is placed on the
                ' plain body box.
                If String.IsNullOrEmpty(uxtxtConsultaTextoMail.Valor) Then
                    uxErrorProvider.SetError(uxtxtTextoMail, "Por favor, introduzca un texto del aviso.")
                    ValidarDatos = False
                Else
                    uxErrorProvider.SetError(uxtxtTextoMail, String.Empty)


                    ' Once the query is present, every mail-only field is emptied, so no subject,
                    ' list, introduction, conclusion or observations text remains for an alert.
                    uxtxtAsuntoMail.Valor = ""
                    uxtxtConsultaAsuntoMail.Valor = ""
                    uxtxtTextoMail.Valor = ""
                    uxtxtListaCorreosTelefonos.Valor = ""
                    uxtxtConsultaListaCorreosTelefonos.Valor = ""
                    uxtxtIntroduccionTextoMail.Valor = ""
                    uxtxtConclusionTextoMail.Valor = ""
                    uxtxtObservacionesListaDestinatarios.Valor = ""

                End If
            End If


            ' Type 1 needs at least one weekday. Any other type needs an event text. The branch
            ' not in use is cleared, so a saved notice never keeps both.
            If CInt(uxcmbTipoEjecucion.Valor) = 1 Then

                If uxchkLunes.Checked = False AndAlso uxchkMartes.Checked = False AndAlso uxchkMiercoles.Checked = False AndAlso _
            uxchkJueves.Checked = False AndAlso uxchkViernes.Checked = False AndAlso uxchkSabado.Checked = False AndAlso uxchkDomingo.Checked = False Then
                    ' The message goes on the Sunday checkbox, which stands for the whole group of
                    ' weekdays.
                    uxErrorProvider.SetError(uxchkDomingo, "Por favor, escoja un día de ejecución.")
                    ValidarDatos = False
                Else
                    uxErrorProvider.SetError(uxchkDomingo, String.Empty)

                    ' With at least one day chosen, any event text left from the other execution
                    ' type is discarded.
                    uxtxtEventoEjecucion.Valor = ""

                End If

            Else
                If String.IsNullOrEmpty(uxtxtEventoEjecucion.Valor) Then
                    uxErrorProvider.SetError(uxtxtEventoEjecucion, "Por favor, introduzca un evento.")
                    ValidarDatos = False
                Else
                    uxErrorProvider.SetError(uxtxtEventoEjecucion, String.Empty)


                    ' With an event given, all seven day flags are reset, so GuardarDatos sends 0
                    ' for each day.
                    uxchkLunes.Checked = False
                    uxchkMartes.Checked = False
                    uxchkMiercoles.Checked = False
                    uxchkJueves.Checked = False
                    uxchkViernes.Checked = False
                    uxchkSabado.Checked = False
                    uxchkDomingo.Checked = False
                End If
            End If

            ' The owner type is required only when a special case above 0 is chosen on a visible
            ' combo. Outside a debugger the combo is hidden, so this rule never fails.
            If CInt(uxcmbCasoEspecial.Valor) > 0 AndAlso uxcmbCasoEspecial.Visible AndAlso Len(IsNullOrNothing(uxcmbTipoTabla.Valor, "")) = 0 Then
                uxErrorProvider.SetError(uxcmbTipoTabla, "Por favor, introduzca un tipo de propietario.")
                ValidarDatos = False
            Else
                uxErrorProvider.SetError(uxcmbTipoTabla, String.Empty)
            End If
            
        Catch ex As Exception
            ' Any exception, such as CInt on an empty combo value, makes validation fail and is
            ' logged rather than raised.
            ValidarDatos = False
            Log(ex, Me)
        End Try
    End Function

    ''' <summary>
    ''' Creamos y guardamos los datos del formulario
    ''' </summary>
    ''' <param name="enlaces">Lista de ligazones de los datos</param>
    Public Overrides Sub GuardarDatos(ByRef enlaces As GestorEnlaces)
        Try
            ' Checkbox states are sent as integer 1 or 0 through ParametrosExtra.
            enlaces.ParametrosExtra.Add("@Visible", IIf(uxchkVisible.Checked, 1, 0))
            enlaces.ParametrosExtra.Add("@Lunes", IIf(uxchkLunes.Checked, 1, 0))
            enlaces.ParametrosExtra.Add("@Martes", IIf(uxchkMartes.Checked, 1, 0))
            enlaces.ParametrosExtra.Add("@Miercoles", IIf(uxchkMiercoles.Checked, 1, 0))
            enlaces.ParametrosExtra.Add("@Jueves", IIf(uxchkJueves.Checked, 1, 0))
            enlaces.ParametrosExtra.Add("@Viernes", IIf(uxchkViernes.Checked, 1, 0))
            enlaces.ParametrosExtra.Add("@Sabado", IIf(uxchkSabado.Checked, 1, 0))
            enlaces.ParametrosExtra.Add("@Domingo", IIf(uxchkDomingo.Checked, 1, 0))
            ' This parameter is always sent with the fixed value 0, whatever the form shows.
            enlaces.ParametrosExtra.Add("@Telrivel", 0)
          
            ' Only one recipient list is sent. The plain list wins when it has text; otherwise the
            ' SQL list is sent, even when it is empty.
            If Not String.IsNullOrEmpty(uxtxtListaCorreosTelefonos.Valor) Then
                enlaces.ParametrosExtra.Add(uxtxtListaCorreosTelefonos.NombreParametro, uxtxtListaCorreosTelefonos.Valor)

                ' The in-memory row's ListaDestinatarios receives the plain list, or, in the SQL
                ' case, the observations text.
                If myDataTable.Rows.Count > 0 Then myDataTable.Rows(0)("ListaDestinatarios") = uxtxtListaCorreosTelefonos.Valor
            Else
                enlaces.ParametrosExtra.Add(uxtxtConsultaListaCorreosTelefonos.NombreParametro, uxtxtConsultaListaCorreosTelefonos.Valor)

                If myDataTable.Rows.Count > 0 Then myDataTable.Rows(0)("ListaDestinatarios") = uxtxtObservacionesListaDestinatarios.Valor
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Realiza tareas sobre los datos del formulario cargado
    ''' </summary>
    Public Overrides Sub GuardarOtrosDatos()
    End Sub

#End Region

    ''' <summary>
    ''' Mostramos el desplegable de fechas o campo texto de fecha según el modo de ejecución escogido
    ''' </summary>
    Private Sub uxcboTipoEjecucion_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxcmbTipoEjecucion.SelectedValueChanged
        Try
            ' The days checkboxes and the event box are shown as alternatives, matching the branch
            ' that ValidarDatos checks for the same value.
            If CInt(uxcmbTipoEjecucion.Valor) = 1 Then 'Periódicamente
                uxtxtEventoEjecucion.Visible = False

                LabelDias.Visible = True
                uxchkLunes.Visible = True
                uxchkMartes.Visible = True
                uxchkMiercoles.Visible = True
                uxchkJueves.Visible = True
                uxchkViernes.Visible = True
                uxchkSabado.Visible = True
                uxchkDomingo.Visible = True

            Else
                uxtxtEventoEjecucion.Visible = True

                LabelDias.Visible = False
                uxchkLunes.Visible = False
                uxchkMartes.Visible = False
                uxchkMiercoles.Visible = False
                uxchkJueves.Visible = False
                uxchkViernes.Visible = False
                uxchkSabado.Visible = False
                uxchkDomingo.Visible = False

            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Mostramos el cuadro de busqueda en el campo tipo de aviso
    ''' </summary>
    Private Sub uxfndTipoAviso_ClickBoton(ByVal sender As Object, ByVal e As EventArgs) Handles uxfndTipoAviso.ClickBoton
        ' A new ProgramacionAvisosTiposForm is created on each click and handed to the finder as
        ' its linked control.
        Dim uxForm As New ProgramacionAvisosTiposForm
        Try
            uxfndTipoAviso.ControlEnlazado = uxForm
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Cambiamos las etiquetas 'Lista de correos' y 'Lista de correos SQL' 
    ''' por 'Lista de teléfonos' y 'Lista de teléfonos SQL' respectivamente
    ''' si se selecciona un SMS como modo de envío y previene el añadir del asunto en caso de alerta
    ''' </summary>
    Private Sub uxcmbModoEnvio_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles uxcmbModoEnvio.SelectedValueChanged
        Try
            ' Mode 0 keeps the mail labels and the @ListaCorreos and @ConsultaListaCorreos names.
            ' Any higher mode switches both boxes to phone wording and the @ListaTelefonos and
            ' @ConsultaListaTelefonos names, which GuardarDatos later uses as parameter keys.
            If CInt(uxcmbModoEnvio.Valor) > 0 Then
                uxtxtListaCorreosTelefonos.Texto = "Lista de teléfonos"
                uxtxtConsultaListaCorreosTelefonos.Texto = "Lista de teléfonos SQL"

                uxtxtListaCorreosTelefonos.NombreParametro = "@ListaTelefonos"
                uxtxtConsultaListaCorreosTelefonos.NombreParametro = "@ConsultaListaTelefonos"

            Else
                uxtxtListaCorreosTelefonos.NombreParametro = "@ListaCorreos"
                uxtxtConsultaListaCorreosTelefonos.NombreParametro = "@ConsultaListaCorreos"

                uxtxtListaCorreosTelefonos.Texto = "Lista de correos"
                uxtxtConsultaListaCorreosTelefonos.Texto = "Lista de correos SQL"

            End If


            'si el modo de envío es menor que alerta 
            If CInt(uxcmbModoEnvio.Valor) < 3 Then

                'Permitimos los controles en caso de que no estén rellenados los controles de la consulta
                If Not Debugger.IsAttached Then
                    ' Outside a debugger a plain field is editable only while its SQL counterpart
                    ' is empty. This mirrors the either-or rule in ValidarDatos, and the state is
                    ' refreshed only when the send mode changes.
                    uxtxtAsuntoMail.Enabled = (uxtxtConsultaAsuntoMail.Valor = "")
                    uxtxtTextoMail.Enabled = (uxtxtConsultaTextoMail.Valor = "")
                    uxtxtListaCorreosTelefonos.Enabled = (uxtxtConsultaListaCorreosTelefonos.Valor = "")
                Else
                    uxtxtAsuntoMail.Enabled = True
                    uxtxtTextoMail.Enabled = True
                    uxtxtListaCorreosTelefonos.Enabled = True
                End If
                uxtxtIntroduccionTextoMail.Enabled = True
                uxtxtConclusionTextoMail.Enabled = True

                uxtxtObservacionesListaDestinatarios.Enabled = True


                ' The SQL subject and list boxes stay editable in every mode below 3, and this
                ' handler leaves the SQL body box untouched in both branches.
                uxtxtConsultaAsuntoMail.Enabled = True
                uxtxtConsultaListaCorreosTelefonos.Enabled = True
            Else 'si el modo de envío es alerta o superior
                ' Every mail field is disabled, including the SQL subject and list, because
                ' ValidarDatos empties them for alerts anyway.
                uxtxtAsuntoMail.Enabled = False
                uxtxtConsultaAsuntoMail.Enabled = False
                uxtxtTextoMail.Enabled = False
                uxtxtListaCorreosTelefonos.Enabled = False
                uxtxtConsultaListaCorreosTelefonos.Enabled = False
                uxtxtIntroduccionTextoMail.Enabled = False
                uxtxtConclusionTextoMail.Enabled = False

                uxtxtObservacionesListaDestinatarios.Enabled = False
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

End Class
