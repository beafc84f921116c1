''' <summary>
''' Loads, edits and saves one client contact record, and can also save a planned follow-up contact
''' in the same step. On load, the form reads the record by Id into myDataTable and copies its
''' columns into the controls. If no row comes back, it prepares a new contact with defaults, the
''' current user as staff where that applies, and an optional preset client. Guardar asks for
''' confirmation, runs Validacion, and writes the controls back through GestorEnlaces over that same
''' table. When the follow-up group is enabled and set to yes, it then inserts a second, planned
''' contact. bCargando keeps the Realizado handler idle until loading ends, after which the handler
''' runs once to set the proposal finder's state.
''' </summary>
Public Class ContactosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

#Region " Declaraciones "
    ''' <summary>
    ''' Holds the row loaded by Id. Guardar builds its GestorEnlaces on this same table and reads
    ''' the saved Id back from its first row, so Load must fill it before a save.
    ''' </summary>
    Private myDataTable As DataTable

    ''' <summary>
    ''' Stays True until Load finishes, so uxoptRealizado_CheckedChanged ignores the option changes
    ''' made while controls are being filled.
    ''' </summary>
    Private bCargando As Boolean = True

    ''' <summary>
    ''' Client to preselect when the form opens with no existing record; 0 means no preset client.
    ''' </summary>
    Private iIdCliente As Integer
    Public Property IdCliente() As Integer
        Get
            Return iIdCliente
        End Get
        Set(ByVal value As Integer)
            iIdCliente = value
        End Set
    End Property

#End Region 'Declaraciones

#Region " Eventos del Formulario "

    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim dtCombo As New DataTable
        Dim gParametros As New Recursos.Comun.Datos.GestorParametros

        Try
            Recursos.Comun.ControlUX.CargaIconos(Me)

            uxpckFechaContacto.Value = Date.Today
            ' Builds a string with the fixed date 01/01/1753 and the current clock time, then
            ' parses it, so only the time part carries meaning. 1753 is the earliest date a
            ' DateTimePicker accepts.
            uxpckHora.Value = CDate(Format(System.DateTime.Now, "01/01/1753 HH:mm:ss"))
            uxpckFechaRecontacto.Value = Date.Today
            uxpckHoraRecontacto.Value = CDate(Format(System.DateTime.Now, "01/01/1753 HH:mm:ss"))

            uxcmbRecontacto.Text = "No"

            ' Id 0 is a new contact. A user of type 1 gets their own staff entry prefilled, and
            ' the staff finder is limited with @Obsoleto = 0. Existing records pass DBNull
            ' instead.
            If Id = 0 Then
                If Recursos.Declaraciones.GLOBAL_IdTipoUsuario = 1 Then
                    gParametros.Add("@IdPersonal", Recursos.Declaraciones.GLOBAL_IdUsuario)
                    dtCombo = Recursos.Comun.Datos.Select("up_fx_Personal_Select", gParametros)
                    If dtCombo.Rows.Count > 0 Then
                        With dtCombo.Rows(0)
                            Recursos.Comun.ControlUX.PonerValor(Recursos.Declaraciones.GLOBAL_IdUsuario, .Item("Nombre"), uxfndPersonal)
                        End With
                    End If
                End If

                uxfndPersonal.ParametrosSelect.Parametros("@Obsoleto").Value = 0
            Else
                uxfndPersonal.ParametrosSelect.Parametros("@Obsoleto").Value = System.DBNull.Value
            End If

            ' Runs for new contacts too. With Id 0 an empty table is expected, which leads to the
            ' ElseIf branch below.
            myDataTable = Recursos.Comun.Datos.Select(ProcSelect, NombreId, CStr(Id))

            If myDataTable.Rows.Count > 0 Then
                With myDataTable.Rows(0)
                    Recursos.Comun.ControlUX.PonerValor(.Item("IdCliente"), .Item("Cliente"), uxfndClientes)

                    Recursos.Comun.ControlUX.PonerValor(.Item("Fecha"), uxpckFechaContacto)
                    ' Keeps the stored clock time and only moves the year forward by the current
                    ' year's number. For example, a year-1 time read in 2024 lands in 2025, which
                    ' keeps the value inside the picker's range.
                    Recursos.Comun.ControlUX.PonerValor(DateAdd(DateInterval.Year, Date.Today.Year, CDate(.Item("Hora"))), uxpckHora)
                    Recursos.Comun.ControlUX.PonerValor(.Item("PersonaContactada"), uxtxtPersonaContacto)
                    Recursos.Comun.ControlUX.PonerValor(.Item("IdPersonal"), .Item("NombrePersonal"), uxfndPersonal)
                    Recursos.Comun.ControlUX.PonerValor(.Item("TipoContacto"), uxcmbTipoContacto)
                    Recursos.Comun.ControlUX.PonerValor(.Item("Observaciones"), uxtxtObservaciones)

                    ' PlanificadoRealizado 1 means done and anything else means planned, matching
                    ' the 0/1 written back in Guardar.
                    If CInt(.Item("PlanificadoRealizado")) = 1 Then
                        Recursos.Comun.ControlUX.PonerValor(1, uxoptRealizado)
                        Recursos.Comun.ControlUX.PonerValor(0, uxoptPlanificado)
                    Else
                        Recursos.Comun.ControlUX.PonerValor(0, uxoptRealizado)
                        Recursos.Comun.ControlUX.PonerValor(1, uxoptPlanificado)
                    End If

                    Recursos.Comun.ControlUX.PonerValor(.Item("Rellamada"), uxcmbRecontacto)
                    Recursos.Comun.ControlUX.PonerValor(.Item("IdPropuesta"), .Item("Propuesta"), uxfndPropuesta)
                    Recursos.Comun.ControlUX.PonerValor(.Item("IdClasificacionContacto"), uxcmbClasificado)

                End With
                ' Must come after the Rellamada value is set above. Setting it can fire the
                ' Recontacto handler and enable the group, so an existing contact ends up with
                ' follow-up entry disabled.
                uxGroupBoxRecontacto.Enabled = False
            ElseIf iIdCliente <> 0 Then 'Es una Nuevo Contacto
                dtCombo = Recursos.Comun.Datos.Select("up_fe_Clientes_Select", "@IdCliente", iIdCliente)
                If (Not dtCombo Is Nothing) AndAlso dtCombo.Rows.Count <> 0 Then _
                    Recursos.Comun.ControlUX.PonerValor(iIdCliente, Recursos.Comun.Datos.CogeTextoSinNulos(dtCombo.Rows(0)("RazonSocial")), uxfndClientes)
            End If

            bCargando = False
            ' Called by hand once loading is done, so the proposal finder's enabled state matches
            ' whatever option was loaded.
            uxoptRealizado_CheckedChanged(Me, System.EventArgs.Empty)
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region 'Eventos del Formulario

#Region " Eventos de botones de formulario "

    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click

        Dim gEnlaces As New Recursos.Comun.Datos.GestorEnlaces(myDataTable)
        Dim gParametros As New Recursos.Comun.Datos.GestorParametros
        Dim GuardarRecontacto As Boolean = False

        Try
            Cursor = Cursors.WaitCursor

            ' Each early exit puts the cursor back, since the Catch block is not reached on these
            ' paths.
            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes Then
                Cursor = Cursors.Default
                Exit Sub
            End If

            If Not Validacion() Then
                Cursor = Cursors.Default
                Exit Sub
            End If

            ' Maps each table column to a stored-procedure parameter and takes its value from a
            ' control. Actualiza then runs ProcInsert or ProcUpdate against the first row.
            With gEnlaces
                .ProcedimientoInsert = ProcInsert
                .ProcedimientoUpdate = ProcUpdate

                .RellenarPrimerRegistro = True

                .Add(NombreIdRegistro, NombreId, True)
                .Add("IdCliente", "@IdCliente").Valor = uxfndClientes.Valor
                .Add("Fecha", "@Fecha").Valor = uxpckFechaContacto.Value
                .Add("Hora", "@Hora").Valor = Format(uxpckHora.Value, "HH:mm:ss")
                .Add("Observaciones", "@Observaciones").Valor = uxtxtObservaciones.Text
                ' A planned contact is saved as 0 and a done one as 1.
                .Add("PlanificadoRealizado", "@PlanificadoRealizado").Valor = IIf(uxoptPlanificado.Checked, 0, 1)
                .Add("PersonaContactada", "@PersonaContactada").Valor = uxtxtPersonaContacto.Text
                .Add("IdPersonal", "@IdPersonal").Valor = uxfndPersonal.Valor
                .Add("TipoContacto", "@TipoContacto").Valor = uxcmbTipoContacto.SelectedValue
                .Add("Rellamada", "@Rellamada").Valor = uxcmbRecontacto.SelectedValue
                If CInt(uxcmbRecontacto.SelectedValue) = 1 Then GuardarRecontacto = True
                ' A proposal value of 0, set whenever Planificado is chosen, is sent as DBNull,
                ' not 0.
                .Add("Propuesta", "@IdPropuesta").Valor = IIf(uxfndPropuesta.Valor = 0, DBNull.Value, uxfndPropuesta.Valor)
                .Add("IdClasificacionContacto", "@IdClasificacionContacto").Valor = uxcmbClasificado.SelectedValue

                .Actualiza()
            End With
            ' Reads the key back from the first row after saving, so OnFinGuardado and the caller
            ' see the saved record's Id.
            Id = CInt(myDataTable.Rows(0).Item(NombreIdRegistro))

            ' The group is only enabled for contacts with no stored row, so editing an existing
            ' contact never adds a follow-up.
            If GuardarRecontacto And uxGroupBoxRecontacto.Enabled Then
                With gParametros
                    ' The follow-up goes through the same insert procedure. The id parameter
                    ' starts at 0 as InputOutput, and the row is always saved as planned with no
                    ' further follow-up.
                    .Add("@IdContactoCliente", 0, ParameterDirection.InputOutput)
                    .Add("@IdCliente", uxfndClientes.Valor)
                    .Add("@Fecha", uxpckFechaRecontacto.Value)
                    .Add("@Hora", Format(uxpckHoraRecontacto.Value, "HH:mm:ss"))
                    .Add("@Observaciones", uxtxtObservacionesRecontacto.Text)
                    .Add("@PlanificadoRealizado", 0)
                    .Add("@PersonaContactada", uxtxtPersonaContactoRecontacto.Text)
                    .Add("@IdPersonal", uxfndPersonalTelrivelRecontacto.Valor)
                    .Add("@TipoContacto", uxcmbTipoRecontacto.SelectedValue)
                    .Add("@Rellamada", 0)
                    .Add("@IdClasificacionContacto", uxcmbClasificadoRecontacto.SelectedValue)
                End With
                Recursos.Comun.Datos.Execute(ProcInsert, gParametros)
            End If

            OnFinGuardado()
            Close()
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Runs every check instead of stopping at the first failure, so all errors show at once. Each
    ''' passing check clears its control's error so stale marks disappear. Returns False if any
    ''' check fails or an exception occurs.
    ''' </summary>
    Private Function Validacion() As Boolean
        Try
            Validacion = True

            If String.IsNullOrEmpty(uxpckFechaContacto.Text) Then
                uxErrorProvider.SetError(uxpckFechaContacto, "Por favor, introduzca una fecha.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxpckFechaContacto, String.Empty)
            End If

            If String.IsNullOrEmpty(uxfndClientes.TextBox.Text) Then
                uxErrorProvider.SetError(uxfndClientes, "Por favor, introduzca un cliente.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxfndClientes, String.Empty)
            End If

            If String.IsNullOrEmpty(uxcmbTipoContacto.Text) Then
                uxErrorProvider.SetError(uxcmbTipoContacto, "Por favor, introduzca el tipo del contacto.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxcmbTipoContacto, String.Empty)
            End If

            If String.IsNullOrEmpty(uxfndPersonal.TextBox.Text) Then
                uxErrorProvider.SetError(uxfndPersonal, "Por favor, introduzca un componente del personal de Telrivel.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxfndPersonal, String.Empty)
            End If


            If String.IsNullOrEmpty(uxcmbClasificado.Text) Then
                uxErrorProvider.SetError(uxcmbClasificado, "Por favor, introduzca la clasificación del recontacto.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxcmbClasificado, String.Empty)
            End If

            ' The follow-up fields are checked only when follow-up is yes and the group is
            ' enabled, the same condition Guardar uses to insert the follow-up.
            If CInt(uxcmbRecontacto.SelectedValue) = 1 And uxGroupBoxRecontacto.Enabled Then
                If String.IsNullOrEmpty(uxpckFechaRecontacto.Text) Then
                    uxErrorProvider.SetError(uxpckFechaRecontacto, "Por favor, introduzca una fecha para el recontacto.")
                    Validacion = False
                Else
                    uxErrorProvider.SetError(uxpckFechaRecontacto, String.Empty)
                End If

                If String.IsNullOrEmpty(uxcmbTipoRecontacto.Text) Then
                    uxErrorProvider.SetError(uxcmbTipoRecontacto, "Por favor, introduzca el tipo del Recontacto.")
                    Validacion = False
                Else
                    uxErrorProvider.SetError(uxcmbTipoRecontacto, String.Empty)
                End If

                If String.IsNullOrEmpty(uxfndPersonalTelrivelRecontacto.TextBox.Text) Then
                    uxErrorProvider.SetError(uxfndPersonalTelrivelRecontacto, "Por favor, introduzca un componente del personal de Telrivel para el Recontacto.")
                    Validacion = False
                Else
                    uxErrorProvider.SetError(uxfndPersonalTelrivelRecontacto, String.Empty)
                End If

                If String.IsNullOrEmpty(uxcmbClasificadoRecontacto.Text) Then
                    uxErrorProvider.SetError(uxcmbClasificadoRecontacto, "Por favor, introduzca la clasificacion del recontacto.")
                    Validacion = False
                Else
                    uxErrorProvider.SetError(uxcmbClasificadoRecontacto, String.Empty)
                End If
            End If

        Catch ex As Exception
            Validacion = False
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Function

#End Region 'Eventos de botones de formulario

#Region " Evento del combo "

    ''' <summary>
    ''' Each button click hands the client finder a new ClientesForm instance as its linked control.
    ''' </summary>
    Private Sub uxfndClientes_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndClientes.ClickBoton
        Dim gForm As New ClientesForm()
        uxfndClientes.ControlEnlazado = gForm
    End Sub

    Private Sub uxoptRealizado_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxoptRealizado.CheckedChanged
        If bCargando Then Exit Sub

        ' Clearing both the value and the text when Planificado is chosen makes Guardar send
        ' DBNull for the proposal. For example, a proposal of 15 becomes 0 and then DBNull.
        If uxoptRealizado.Checked Then
            uxfndPropuesta.Enabled = True
        Else
            uxfndPropuesta.Valor = 0
            uxfndPropuesta.TextBox.Text = ""
            uxfndPropuesta.Enabled = False
        End If

    End Sub

    Private Sub uxcmbRecontacto_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxcmbRecontacto.SelectedIndexChanged
        ' A value of 1 means yes and enables the follow-up group. A missing SelectedValue converts
        ' to 0 and disables it.
        If CInt(uxcmbRecontacto.SelectedValue) = 1 Then
            uxGroupBoxRecontacto.Enabled = True
        Else
            uxGroupBoxRecontacto.Enabled = False
        End If
    End Sub
#End Region ' Evento del Combo

End Class
