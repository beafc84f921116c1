' Edits one client's payment method and its list of bank accounts. On load it reads the client
' record through the Select helper with ProcSelect and NombreId, shows the payment method, fills
' the accounts grid from a second query, and hooks the four account text boxes to EscribirIban.
' Adding, modifying and deleting accounts only change the in-memory table myDataTableCuentas.
' Nothing reaches the database until Guardar, which saves the client row, then sends the pending
' account changes to the insert, update and delete procedures, then marks the default accounts.
Imports Recursos.Comun.ControlErrores
Imports RecursosFE
Imports Recursos.Comun.Datos
Imports Recursos.Comun.ControlUX

Public Class ClientesBPymeModiForm

#Region "Propiedades"

    ''' <summary>
    ''' Client record returned by ProcSelect; the save button builds a GestorEnlaces over it so its
    ''' first row is written back through ProcInsert or ProcUpdate.
    ''' </summary>
    Private myDataTable As DataTable
    ''' <summary>
    ''' Client's bank accounts, shown in uxgrdCuentas; while the form is open, account and IBAN
    ''' columns hold hyphen-separated blocks, which the save strips before sending.
    ''' </summary>
    Private myDataTableCuentas As DataTable

    Private iIdClienteBasicPyme As Integer
    Public Property IdClienteBasicPyme() As Integer
        Get
            Return iIdClienteBasicPyme
        End Get
        Set(ByVal value As Integer)
            iIdClienteBasicPyme = value
        End Set
    End Property

#End Region

#Region "Sucesos"

    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            'Muestra los iconos en los botones. 
            CargaIconos(Me)

            'Carga los datos del registro actual.
            myDataTable = [Select](ProcSelect, NombreId, CStr(iIdClienteBasicPyme))
            If myDataTable.Rows.Count > 0 Then
                Dim myDatarow As DataRow = myDataTable.Rows(0)
                ' The column is read by the combo's own NombreCampo, so the combo and the record
                ' column stay paired by that name.
                PonerValor(myDatarow(uxcmbFormaPago.NombreCampo), uxcmbFormaPago)
            End If

            'Cargamos cuentas
            myDataTableCuentas = [Select]("BasicPyme..up_bp_cuentasbancocliente_Select_Busqueda", "@Id", iIdClienteBasicPyme)
            CargaGrid(myDataTableCuentas, uxgrdCuentas)

            ' Attached after the grid is filled, so from here on any edit to entity, office, DC or
            ' account rebuilds the IBAN boxes.
            AddHandler uxtxtEntidad.TextChanged, AddressOf EscribirIban
            AddHandler uxtxtOficina.TextChanged, AddressOf EscribirIban
            AddHandler uxtxtDC.TextChanged, AddressOf EscribirIban
            AddHandler uxtxtCuenta.TextChanged, AddressOf EscribirIban

        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click
        Dim myEnlaces As New GestorEnlaces(myDataTable)
        Dim myDataRow As DataRow
        Try
            ' The wait cursor is reset on every exit path: cancel, failed validation, success and
            ' exception.
            Cursor = Cursors.WaitCursor

            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes Then
                Cursor = Cursors.Default
                Exit Sub
            Else
                If Not Validacion() Then
                    Cursor = Cursors.Default
                    Exit Sub
                End If

                With myEnlaces
                    .ProcedimientoInsert = ProcInsert
                    .ProcedimientoUpdate = ProcUpdate
                    .RellenarPrimerRegistro = True
                    ' Ties the record's Id column to the @IdCliente parameter of the client
                    ' procedures.
                    .Add("Id", "@IdCliente", True)
                    .Add(uxcmbFormaPago.NombreCampo, uxcmbFormaPago.NombreParametro).Valor = uxcmbFormaPago.Valor
                    .Actualiza()

                End With

                ' Strips hyphens so the procedures receive bare digits, e.g.
                ' "2100-0418-45-0200051332" becomes "21000418450200051332". Deleted rows are
                ' skipped because reading a deleted DataRow's current values throws.
                For Each myDataRow In myDataTableCuentas.Rows
                    If (myDataRow.RowState <> DataRowState.Deleted) Then
                        myDataRow("CuentaFormateada") = Replace(myDataRow("CuentaFormateada"), "-", "")
                        myDataRow("IbanFormateado") = Replace(myDataRow("IbanFormateado"), "-", "")
                    End If
                Next


                ' A second GestorEnlaces over the accounts table; ParametrosExtra adds the client
                ' key to every procedure call it makes.
                myEnlaces = New GestorEnlaces(myDataTableCuentas)
                With myEnlaces
                    .Add("IdCuentaBanco", "@IdCuentaBanco", True)
                    .Add("NombreCuenta", "@NombreCuenta")
                    .Add("CuentaFormateada", "@Cuenta")
                    .Add("IbanFormateado", "@Iban")
                    .ParametrosExtra.Add("@IdCliente", iIdClienteBasicPyme)
                    .ProcedimientoInsert = "BasicPyme..up_bp_cuentasbancocliente_Insert"
                    .ProcedimientoUpdate = "BasicPyme..up_bp_cuentasbancocliente_Update"
                    .ProcedimientoDelete = "BasicPyme..up_bp_cuentasbancocliente_Delete"
                    .Actualiza()
                End With

                ' After the account save, each row whose Defecto is 1 gets the predeterminado
                ' procedure, with its account id and the client Id stored in the row.
                For Each myDataRow In myDataTableCuentas.Rows
                    If CInt(myDataRow("Defecto")) = 1 Then
                        Execute("BasicPyme..up_bp_cuentasbancocliente_Update_Predeterminado", "@IdCuentaBanco", myDataRow("IdCuentaBanco"), "@Id", myDataRow("Id"))
                    End If
                Next


                ' OnFinGuardado runs before the form closes.
                OnFinGuardado()
                Me.Close()
                Cursor = Cursors.Default
            End If

        Catch ex As Exception
            Cursor = Cursors.Default
            Log(ex, Me)
        End Try
    End Sub

    Private Function Validacion() As Boolean
        Try
            ' Defaults to True; only a failed check or an exception turns it False.
            Validacion = True

            ' The error provider marker is set on failure and cleared on success, so a corrected
            ' field loses its marker on the next attempt.
            If String.IsNullOrEmpty(uxcmbFormaPago.Valor.ToString) Then
                uxErrorProvider.SetError(uxcmbFormaPago, "Por favor, introduzca una forma de pago.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxcmbFormaPago, String.Empty)
            End If

        Catch ex As Exception
            Validacion = False
            Log(ex, Me)
        End Try
    End Function


    Private Function ValidacionCuentas() As Boolean
        Try
            ' Every check runs even after an earlier one fails, so all bad fields are marked in
            ' one pass.
            ValidacionCuentas = True

            If String.IsNullOrEmpty(uxtxtNombreCuenta.Valor) Then
                uxErrorProvider.SetError(uxtxtNombreCuenta, "Por favor, introduzca un nombre.")
                ValidacionCuentas = False
            Else
                uxErrorProvider.SetError(uxtxtNombreCuenta, String.Empty)
            End If

            If uxcmbPredeterminado.ComboBox.SelectedValue Is Nothing Then
                uxErrorProvider.SetError(uxcmbPredeterminado, "Por favor, seleccione si es o no la cuenta predeterminada.")
                ValidacionCuentas = False
            Else
                uxErrorProvider.SetError(uxcmbPredeterminado, String.Empty)
            End If

            ' Lengths 4, 4, 2 and 10 make up the 20-digit Spanish account code (entity, office,
            ' control digits, account number).
            If uxtxtEntidad.Text.Length <> 4 Then
                uxErrorProvider.SetError(uxtxtEntidad, "Por favor, introduzca la entidad.")
                ValidacionCuentas = False
            Else
                uxErrorProvider.SetError(uxtxtEntidad, String.Empty)
            End If

            If uxtxtOficina.Text.Length <> 4 Then
                uxErrorProvider.SetError(uxtxtOficina, "Por favor, introduzca la oficina.")
                ValidacionCuentas = False
            Else
                uxErrorProvider.SetError(uxtxtOficina, String.Empty)
            End If

            If uxtxtDC.Text.Length <> 2 Then
                uxErrorProvider.SetError(uxtxtDC, "Por favor, introduzca el dígito de control.")
                ValidacionCuentas = False
            Else
                uxErrorProvider.SetError(uxtxtDC, String.Empty)
            End If


            If uxtxtCuenta.Text.Length <> 10 Then
                uxErrorProvider.SetError(uxtxtCuenta, "Por favor, introduzca el número de cuenta.")
                ValidacionCuentas = False
            Else
                uxErrorProvider.SetError(uxtxtCuenta, String.Empty)
            End If

            ' Runs even when a length check failed. On failure only the account box is marked. On
            ' success all four markers are cleared, including any set by the length checks above,
            ' though the result stays False.
            If Not RegExp.ValidarDCCuentaBancaria(uxtxtEntidad.Text.Trim, uxtxtOficina.Text.Trim, uxtxtDC.Text.Trim, uxtxtCuenta.Text.Trim) Then
                uxErrorProvider.SetError(uxtxtCuenta, "Por favor, introduzca un numero de cuenta válido.")
                ValidacionCuentas = False
            Else
                uxErrorProvider.SetError(uxtxtEntidad, String.Empty)
                uxErrorProvider.SetError(uxtxtOficina, String.Empty)
                uxErrorProvider.SetError(uxtxtDC, String.Empty)
                uxErrorProvider.SetError(uxtxtCuenta, String.Empty)
            End If


        Catch ex As Exception
            ValidacionCuentas = False
            Log(ex, Me)
        End Try
    End Function

    Private Sub uxbtnNuevaCuenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnNuevaCuenta.Click
        Dim myDataRow As DataRow
        Try
            If Not ValidacionCuentas() Then
                Cursor = Cursors.Default
                Exit Sub
            End If

            ' The row is only added to the in-memory table; it reaches the database on Guardar. Id
            ' is set to the client key because the default-account step reads it.
            myDataRow = myDataTableCuentas.NewRow
            myDataRow("Id") = iIdClienteBasicPyme
            myDataRow("NombreCuenta") = uxtxtNombreCuenta.Valor
            ' Stored with hyphens for readability in the grid; the save and the grid click both
            ' remove them.
            myDataRow("CuentaFormateada") = uxtxtEntidad.Text & "-" & uxtxtOficina.Text & "-" & uxtxtDC.Text & "-" & uxtxtCuenta.Text
            myDataRow("IbanFormateado") = uxtxtIban1.Text & "-" & uxtxtIban2.Text & "-" & uxtxtIban3.Text & "-" & uxtxtIban4.Text & "-" & uxtxtIban5.Text & "-" & uxtxtIban6.Text

            ' Defecto keeps the combo value, which the save compares with 1; Predeterminado keeps
            ' the combo's visible text for the grid.
            myDataRow("Defecto") = uxcmbPredeterminado.Valor
            myDataRow("Predeterminado") = uxcmbPredeterminado.ComboBox.Text
            myDataTableCuentas.Rows.Add(myDataRow)
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub uxbtnModificarCuenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnModificarCuenta.Click
        Dim myDataRow As DataRow
        Try
            If Not ValidacionCuentas() Then
                Cursor = Cursors.Default
                Exit Sub
            End If

            ' Changes the row selected in the grid. With no selected row the click does nothing,
            ' without a message.
            myDataRow = CogeRegistroActual(uxgrdCuentas)
            If Not myDataRow Is Nothing Then
                myDataRow("Id") = iIdClienteBasicPyme
                myDataRow("NombreCuenta") = uxtxtNombreCuenta.Valor
                myDataRow("CuentaFormateada") = uxtxtEntidad.Text & "-" & uxtxtOficina.Text & "-" & uxtxtDC.Text & "-" & uxtxtCuenta.Text
                myDataRow("IbanFormateado") = uxtxtIban1.Text & "-" & uxtxtIban2.Text & "-" & uxtxtIban3.Text & "-" & uxtxtIban4.Text & "-" & uxtxtIban5.Text & "-" & uxtxtIban6.Text

                myDataRow("Defecto") = uxcmbPredeterminado.Valor
                myDataRow("Predeterminado") = uxcmbPredeterminado.ComboBox.Text
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub uxbtnEliminarCuenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnEliminarCuenta.Click
        Try
            ' Removes the grid's current row through the shared helper.
            EliminarRegistro(uxgrdCuentas)
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub uxgrdCuentas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxgrdCuentas.Click
        Dim myDataRow As DataRow
        Dim myIban, myCuenta As String
        Try
            myDataRow = CogeRegistroActual(uxgrdCuentas)
            If myDataRow Is Nothing Then Exit Sub
            ' Hyphens are removed, then the digits are cut at fixed 1-based positions:
            ' "21000418450200051332" gives 2100, 0418, 45 and 0200051332.
            myCuenta = Replace(myDataRow("CuentaFormateada"), "-", "")
            myIban = Replace(myDataRow("IbanFormateado"), "-", "")

            PonerValor(myDataRow("NombreCuenta"), uxtxtNombreCuenta, "Standard")
            PonerValor(myDataRow("Defecto"), uxcmbPredeterminado)

            ' Each of these assignments fires EscribirIban, which recomputes the IBAN boxes; the
            ' assignments below then overwrite them with the stored IBAN.
            uxtxtEntidad.Text = Mid(myCuenta, 1, 4)
            uxtxtOficina.Text = Mid(myCuenta, 5, 4)
            uxtxtDC.Text = Mid(myCuenta, 9, 2)
            uxtxtCuenta.Text = Mid(myCuenta, 11, 10)

            uxtxtIban1.Text = Mid(myIban, 1, 4)
            uxtxtIban2.Text = Mid(myIban, 5, 4)
            uxtxtIban3.Text = Mid(myIban, 9, 4)
            uxtxtIban4.Text = Mid(myIban, 13, 4)
            uxtxtIban5.Text = Mid(myIban, 17, 4)
            ' The last block takes whatever remains after position 20, so its length is not fixed
            ' at four.
            uxtxtIban6.Text = Mid(myIban, 21)

        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

#End Region

#Region "Nuevo"

    ''' <summary>
    ''' Splits the IBAN across six boxes: box 1 country and check digits, box 2 entity, box 3
    ''' office, box 4 DC plus the first two account digits, boxes 5 and 6 account digits 3–6 and
    ''' 7–10. Example: 2100, 0418, 45, 0200051332 gives boxes 2100, 0418, 4502, 0005, 1332.
    ''' </summary>
    Private Sub EscribirIban(ByVal sender As System.Object, ByVal e As System.EventArgs)


        uxtxtIban2.Text = uxtxtEntidad.Text

        uxtxtIban3.Text = uxtxtOficina.Text


        uxtxtIban4.Text = uxtxtDC.Text & Mid(uxtxtCuenta.Text, 1, 2)

        uxtxtIban5.Text = Mid(uxtxtCuenta.Text, 3, 4)

        uxtxtIban6.Text = Mid(uxtxtCuenta.Text, 7, 4)

        ' Box 1 is recomputed only when all four parts have full length and a valid DC. Otherwise
        ' it keeps its previous value while boxes 2–6 follow the typing.
        If uxtxtEntidad.Text.Length = 4 AndAlso _
            uxtxtOficina.Text.Length = 4 AndAlso _
            uxtxtDC.Text.Length = 2 AndAlso _
            uxtxtCuenta.Text.Length = 10 AndAlso _
            RegExp.ValidarDCCuentaBancaria(uxtxtEntidad.Text.Trim, uxtxtOficina.Text.Trim, uxtxtDC.Text.Trim, uxtxtCuenta.Text.Trim) Then

            ' The check digits are derived from boxes 2–6, so those must be filled first, as the
            ' lines above do.
            uxtxtIban1.Text = RegExp.GenerarDCIban(uxtxtIban2.Text, uxtxtIban3.Text, uxtxtIban4.Text, uxtxtIban5.Text, uxtxtIban6.Text)


        End If
    End Sub

#End Region


End Class
