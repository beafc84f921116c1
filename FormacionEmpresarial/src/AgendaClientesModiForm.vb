' Edits one client contact record: on load it can lock the client finder to a client handed in by
' the caller, then reads the record with the inherited Id through ProcSelect and fills each
' control from the column named by its NombreCampo. On save it asks for confirmation, validates
' the client and name, and maps each control to a procedure parameter in a GestorEnlaces built
' over the same DataTable read at load. That manager runs the insert or update. The form then
' copies the record id back from the table, raises OnFinGuardado and closes, so the myDataTable
' field is the state that ties loading and saving together.
Imports Recursos

Public Class AgendaClientesModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

#Region "Declaraciones"
    ''' <summary>
    ''' Table filled at load with the record being edited; the save's GestorEnlaces is built over
    ''' this same table, and the saved id is read back from its first row afterwards.
    ''' </summary>
    Private myDataTable As DataTable
    ''' <summary>
    ''' Client name passed in by the opening form; prefill only happens when this is non-empty and
    ''' iIdCliente is non-zero.
    ''' </summary>
    Private sClienteRazonSocial As String
    Private iIdCliente As Integer
#End Region

#Region "Propiedades"
    ''' <summary>
    ''' Must be set before the form is shown, since the Load handler is the only place that reads
    ''' it.
    ''' </summary>
    Public Property ClienteRazonSocial() As String
        Get
            Return sClienteRazonSocial
        End Get
        Set(ByVal Value As String)
            sClienteRazonSocial = Value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with ClienteRazonSocial; a value of 0 means no client was passed, and the finder stays
    ''' editable.
    ''' </summary>
    Public Property IdCliente() As Integer
        Get
            Return iIdCliente
        End Get
        Set(ByVal Value As Integer)
            iIdCliente = Value
        End Set
    End Property
#End Region

#Region "Eventos Form"

    ''' <summary>
    ''' Runs the prefill before the record read, so the read can still overwrite it.
    ''' </summary>
    Private Sub PlantillaModiForm_Load(sender As System.Object, e As EventArgs) Handles Me.Load

        Try

            ' ----------------------------------------------------------
            ' Carga cualquier icono existente en los botones en tiempo
            ' de ejecución.
            ' ----------------------------------------------------------
            Comun.ControlUX.CargaIconos(Me)

            ' ----------------------------------------------------------------
            ' En el caso de venir de la apertura de otro formualario, asignar
            ' los datos enviados.
            ' ----------------------------------------------------------------
            If iIdCliente <> 0 AndAlso sClienteRazonSocial <> String.Empty Then
                ' Shows the caller's client in the finder and disables it, so a contact opened
                ' from a client cannot be moved to another client.
                uxfndCliente.TextoTextBox = sClienteRazonSocial
                uxfndCliente.Valor = iIdCliente
                uxfndCliente.Enabled = False
            End If

            ' -----------------------------------------------------------
            ' Cargar el DataTable con los datos del Id del registro
            ' especificado.
            ' -----------------------------------------------------------
            myDataTable = Comun.Datos.Select(ProcSelect, NombreId, CStr(Id))
            ' With no matching row, for example a record not yet stored, the fields stay empty
            ' apart from any prefilled client. The empty table is still kept for the save.
            If myDataTable.Rows.Count > 0 Then
                ' Only the first row is used. Its column for uxfndCliente is applied last, so a
                ' stored record shows its own client even after the prefill above.
                With myDataTable.Rows(0)

                    ' ----------------------------------------------------------
                    ' Apellidos
                    ' ----------------------------------------------------------
                    Comun.ControlUX.PonerValor(.Item(uxtxtApellidos.NombreCampo), uxtxtApellidos)

                    ' ----------------------------------------------------------
                    ' Nombre
                    ' ----------------------------------------------------------
                    Comun.ControlUX.PonerValor(.Item(uxtxtNombre.NombreCampo), uxtxtNombre)

                    ' ----------------------------------------------------------
                    ' Cargo
                    ' ----------------------------------------------------------
                    Comun.ControlUX.PonerValor(.Item(uxtxtCargo.NombreCampo), uxtxtCargo)

                    ' ----------------------------------------------------------
                    ' Telefono
                    ' ----------------------------------------------------------
                    Comun.ControlUX.PonerValor(.Item(uxtxtTelefono.NombreCampo), uxtxtTelefono)

                    ' ----------------------------------------------------------
                    ' TelefonoMovil
                    ' ----------------------------------------------------------
                    Comun.ControlUX.PonerValor(.Item(uxtxtTelefonoMovil.NombreCampo), uxtxtTelefonoMovil)

                    ' ----------------------------------------------------------
                    ' Delegacion
                    ' ----------------------------------------------------------
                    Comun.ControlUX.PonerValor(.Item(uxtxtDelegacion.NombreCampo), uxtxtDelegacion)

                    ' ----------------------------------------------------------
                    ' Departamento
                    ' ----------------------------------------------------------
                    Comun.ControlUX.PonerValor(.Item(uxtxtDepartamento.NombreCampo), uxtxtDepartamento)

                    ' ----------------------------------------------------------
                    ' Observaciones
                    ' ----------------------------------------------------------
                    Comun.ControlUX.PonerValor(.Item(uxtxtObservaciones.NombreCampo), uxtxtObservaciones)

                    ' ----------------------------------------------------------
                    ' Email
                    ' ----------------------------------------------------------
                    Comun.ControlUX.PonerValor(.Item(uxtxtEmail.NombreCampo), uxtxtEmail)

                    ' ----------------------------------------------------------
                    ' Busqueda: Cliente
                    ' ----------------------------------------------------------
                    Comun.ControlUX.PonerValor(.Item(uxfndCliente.NombreCampo), .Item(uxfndCliente.NombreCampoMostrar), uxfndCliente)

                End With

            End If

        Catch ex As Exception
            ' A failure is logged and the form stays open, showing whichever fields were filled
            ' before the error.
            Comun.ControlErrores.Log(ex, Me)
        End Try

    End Sub

#End Region

#Region "Eventos Controles"

    ''' <summary>
    ''' Order: confirm, then validate, then map fields, then write, then copy the id back, notify
    ''' and close; cancelling or failing validation leaves the data untouched.
    ''' </summary>
    Private Sub uxbtnGuardar_Click(sender As Object, e As EventArgs) Handles uxbtnGuardar.Click

        ' -------------------------------------------------------------
        ' Gestor de enlaces a base de datos.
        ' -------------------------------------------------------------
        Dim myEnlaces As New Comun.Datos.GestorEnlaces(myDataTable)

        ' The Try has no Finally block, so every exit path below resets the cursor by itself.
        Try
            ' The wait cursor is shown even while the confirmation dialog is open.
            Me.Cursor = Cursors.WaitCursor

            ' -----------------------------------------------------------
            ' Confirmar que se quiere guardar el registro.
            ' -----------------------------------------------------------
            If MsgBox("¿Confirma que desea guardar los datos?", _
                      MsgBoxStyle.YesNo + MsgBoxStyle.Question, _
                      "Confirmación") <> MsgBoxResult.Yes Then
                ' The user declined, so nothing is written and the form stays open.
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ' -----------------------------------------------------------
            ' Validaciones de datos.
            ' -----------------------------------------------------------
            If Not Validacion() Then
                ' Validacion has already marked the bad fields in the error provider, so exiting
                ' here leaves those marks visible for the user to correct.
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ' ----------------------------------------------------------
            ' Guardar en el DataTable.
            ' ----------------------------------------------------------
            With myEnlaces
                ' GestorEnlaces decides whether to run the insert or the update procedure; this
                ' form only supplies both names.
                .ProcedimientoInsert = ProcInsert
                .ProcedimientoUpdate = ProcUpdate
                ' Works on the first row of myDataTable, the same row that Load filled and that
                ' the id is read from after saving.
                .RellenarPrimerRegistro = True

                ' ----------------------------------------------------------
                ' Campo IdRegistro
                ' ----------------------------------------------------------
                .Add(NombreIdRegistro, NombreId, True)

                ' ----------------------------------------------------------
                ' Apellidos
                ' ----------------------------------------------------------
                .Add(uxtxtApellidos.NombreCampo, uxtxtApellidos.NombreParametro).Valor = uxtxtApellidos.Valor

                ' ----------------------------------------------------------
                ' Nombre
                ' ----------------------------------------------------------
                .Add(uxtxtNombre.NombreCampo, uxtxtNombre.NombreParametro).Valor = uxtxtNombre.Valor

                ' ----------------------------------------------------------
                ' Cargo
                ' ----------------------------------------------------------
                .Add(uxtxtCargo.NombreCampo, uxtxtCargo.NombreParametro).Valor = uxtxtCargo.Valor

                ' ----------------------------------------------------------
                ' Telefono
                ' ----------------------------------------------------------
                .Add(uxtxtTelefono.NombreCampo, uxtxtTelefono.NombreParametro).Valor = uxtxtTelefono.Valor

                ' ----------------------------------------------------------
                ' TelefonoMovil
                ' ----------------------------------------------------------
                .Add(uxtxtTelefonoMovil.NombreCampo, uxtxtTelefonoMovil.NombreParametro).Valor = uxtxtTelefonoMovil.Valor

                ' ----------------------------------------------------------
                ' Delegacion
                ' ----------------------------------------------------------
                .Add(uxtxtDelegacion.NombreCampo, uxtxtDelegacion.NombreParametro).Valor = uxtxtDelegacion.Valor

                ' ----------------------------------------------------------
                ' Departamento
                ' ----------------------------------------------------------
                .Add(uxtxtDepartamento.NombreCampo, uxtxtDepartamento.NombreParametro).Valor = uxtxtDepartamento.Valor

                ' ----------------------------------------------------------
                ' Observaciones
                ' ----------------------------------------------------------
                .Add(uxtxtObservaciones.NombreCampo, uxtxtObservaciones.NombreParametro).Valor = uxtxtObservaciones.Valor

                ' ----------------------------------------------------------
                ' Email
                ' ----------------------------------------------------------
                .Add(uxtxtEmail.NombreCampo, uxtxtEmail.NombreParametro).Valor = uxtxtEmail.Valor

                ' ----------------------------------------------------------
                ' Busqueda: Cliente
                ' ----------------------------------------------------------
                .Add(uxfndCliente.NombreCampo, uxfndCliente.NombreParametro).Valor = uxfndCliente.Valor

                ' Runs the database write with every field added above. If it throws, the catch
                ' below logs the error, and Id, the notification and the close are all skipped.
                .Actualiza()
            End With

            ' ----------------------------------------------------------------------------------------
            ' Guardar el Id del registro en el DataTable del formulario no modal. Obtener el Id del 
            ' datatable ya que al realizar un Insert, en el Update se obtiene el max id. 
            ' ----------------------------------------------------------------------------------------
            Id = myDataTable.Rows(0).Item(NombreIdRegistro)

            ' Raised after Id is updated and before closing, so listeners see the saved record's
            ' id, including one just created by an insert.
            OnFinGuardado()
            ' Closing only happens on success; after any exception the form stays open with the
            ' user's input intact.
            Me.Close()

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' Restores the cursor before logging, so the user is not left with a wait cursor after
            ' an error.
            Me.Cursor = Cursors.Default
            Comun.ControlErrores.Log(ex, Me)

        End Try

    End Sub

#End Region

#Region "Funciones Privadas"

    ''' <summary>
    ''' Checks every field rather than stopping at the first failure, so all missing fields are
    ''' marked in one pass. For example, with no client and no name, both controls get an error and
    ''' False is returned.
    ''' </summary>
    Private Function Validacion() As Boolean
        Try
            ' Starts as valid; each failed check below only switches it to False, so one failure
            ' is enough to block the save.
            Validacion = True

            ' -----------------------------------------------------------
            ' Validar el uxfndCliente.
            ' -----------------------------------------------------------
            If uxfndCliente.Valor = Nothing Then
                ' A client is mandatory. When the finder was locked by the caller this check
                ' always passes, because the client was set at load.
                uxErrorProvider.SetError(uxfndCliente, "Por favor, introduzca un cliente.")
                Validacion = False
            Else
                ' Clears a mark left by an earlier failed attempt, so only the fields that are
                ' still wrong keep an error.
                uxErrorProvider.SetError(uxfndCliente, String.Empty)
            End If

            ' -----------------------------------------------------------
            ' Validar el uxtxtNombre.
            ' -----------------------------------------------------------
            If String.IsNullOrEmpty(uxtxtNombre.Valor) Then
                ' Empty or missing name fails; a name made only of spaces is not empty and passes.
                uxErrorProvider.SetError(uxtxtNombre, "Por favor, introduzca el nombre.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxtxtNombre, String.Empty)
            End If

        Catch ex As Exception
            ' An exception during validation counts as invalid, so the save is cancelled and not
            ' allowed to go ahead unchecked.
            Validacion = False
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Function

#End Region

End Class
