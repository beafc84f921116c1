' Handles the budget form's line-item editor, where each line is either a catalogue item (partida)
' or a material, chosen by uxcmbTipo being 0 or 1. Grid clicks copy a row of myDataTablePartidas
' into the editor controls; the Add and Modify buttons validate those controls and write them back
' as a new or existing row. After every add, change or delete the editor is reset and
' TotalImportePartidas recalculates the total. Changes to the training action, the
' available-credit checkbox and the tariff type refresh related fields, and the cost routines run
' only once bCargado is set.
Imports Recursos
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun

Partial Public Class PresupuestosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

#Region " Declaraciones "

#End Region

#Region " Eventos Controles "

    ''' <summary>
    ''' Fills the read-only course details from the first row that the stored procedure returns for
    ''' the selected training action.
    ''' </summary>
    Private Sub uxfndAccionFormativa_IdSeleccionadoCambiado(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndAccionFormativa.IdSeleccionadoCambiado
        Try
            ' CInt is used as a condition here, so a zero id skips the lookup and any nonzero id
            ' counts as True (for example 12 becomes 12, which is True).
            If CInt(IsNullOrNothing(uxfndAccionFormativa.Valor, 0)) Then
                Dim dt As DataTable = Datos.Select("up_fe_AccionesFormativas_Select", "@IdAccionFormativa", uxfndAccionFormativa.Valor)
                If Not IsNothing(dt) AndAlso dt.Rows.Count > 0 Then
                    With dt.Rows(0)
                        PonerValor(.Item("RazonSocial"), uxtxtEntidadImpartidora)
                        PonerValor(.Item("Modalidad"), uxtxtModalidad)
                        ' The level id is kept in a form field rather than shown in a control.
                        iIdNivelAccionFormativa = .Item("IdTipoNivel")
                        PonerValor(.Item("Nivel"), uxtxtNivel)
                        PonerValor(.Item("HorasTotales"), uxtxtHorasTotales)
                        PonerValor(.Item("HorasPresenciales"), uxtxtHorasPresenciales)
                        PonerValor(.Item("HorasDistancia"), uxtxtHorasDistancia)
                        PonerValor(.Item("HorasTeleformacion"), uxtxtHorasTeleformacion)
                        ' Total hours go into two controls: the editable hours field and the one
                        ' in the information panel.
                        PonerValor(.Item("HorasTotales"), uxtxtHorasTotalesInfo)


                        ' Field changes made while bCargado is False fill the controls without
                        ' running the economic recalculation.
                        If bCargado Then ModuloEconomicoEstandar()

                    End With

                End If
            End If

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Enables the credit picker and its amount together with the checkbox, then recomputes the
    ''' maximum subsidised cost once the form is loaded.
    ''' </summary>
    Private Sub uxchkCreditoDisponibleMedida_CheckedChanged(sender As Object, e As EventArgs) Handles uxchkCreditoDisponible.CheckedChanged
        uxpckCreditoDisponible.Enabled = uxchkCreditoDisponible.Checked
        uxnumCreditoDisponible.Enabled = uxchkCreditoDisponible.Checked

        If bCargado Then CosteMaximoBonificable()
    End Sub

    Private Sub uxcmbTiposPartida_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxcmbTiposPartida.SelectedIndexChanged
        Try
            ' A SelectedIndex of -1 means no category is selected, and the finder is left as it
            ' was.
            If uxcmbTiposPartida.SelectedIndex <> -1 Then
                PonerValor(0, String.Empty, uxfndDescripcion)
                uxfndDescripcion.DataTable = Nothing
                If CInt(uxcmbTipo.Valor) = 0 Then 'carga partida 
                    ' The parameters are cleared before adding, so parameters from the other mode
                    ' or an earlier category do not accumulate.
                    uxfndDescripcion.ParametrosSelect.Parametros.Clear()
                    uxfndDescripcion.ParametrosSelect.Parametros.Add("@IdTipoPartida", uxcmbTiposPartida.SelectedValue)
                Else  'selecciona materiales
                    uxfndDescripcion.ParametrosSelect.Parametros.Clear()
                    uxfndDescripcion.ParametrosSelect.Parametros.Add("@Activo", 1)
                    uxfndDescripcion.ParametrosSelect.Parametros.Add("@IdTipoManual", uxcmbTiposPartida.SelectedValue)
                End If
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the clicked grid row into the editor. A row with IdTipoPartida is loaded as a
    ''' partida, and otherwise a row with IdTipoManual is loaded as a material. A row with neither
    ''' is ignored.
    ''' </summary>
    Private Sub uxgrdPartida_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles uxgrdPartida.CellMouseClick
        Try
            Dim myDataRowPartida As DataRow = CogeRegistroActual(uxgrdPartida)

            If Not myDataRowPartida Is Nothing Then
                If Not IsDBNull(myDataRowPartida("IdTipoPartida")) Then
                    ' The type is set before the category because the category change handler
                    ' reads uxcmbTipo to build the finder query and clears the description, so the
                    ' description must be written after it.
                    uxcmbTipo.Valor = 0
                    uxcmbTiposPartida.SelectedValue = myDataRowPartida("IdTipoPartida")
                    uxcmbTiposPartida.Text = myDataRowPartida("TipoPartida")
                    PonerValor(myDataRowPartida("IdPartida"), myDataRowPartida("Descripcion"), uxfndDescripcion)
                    uxnumPrecio.Value = myDataRowPartida("Precio")
                    uxcmbTipoTarifa.SelectedValue = myDataRowPartida("IdTipoTarifa")
                    uxcmbTipoTarifa.Text = myDataRowPartida("TipoTarifa")
                    ' Quantity is written after the tariff type, because changing the tariff runs
                    ' CantidadPartida, which overwrites the quantity. This order keeps the stored
                    ' value.
                    uxtxtCantidad.Text = myDataRowPartida("Cantidad")
                    uxtxtImporte.Text = myDataRowPartida("Importe")
                ElseIf Not IsDBNull(myDataRowPartida("IdTipoManual")) Then
                    uxcmbTipo.ComboBox.SelectedValue = 1
                    uxcmbTiposPartida.SelectedValue = myDataRowPartida("IdTipoManual")
                    uxcmbTiposPartida.Text = myDataRowPartida("TipoPartida")

                    PonerValor(myDataRowPartida("IdManual"), myDataRowPartida("Descripcion"), uxfndDescripcion)

                    ' Price is written after the description, so the stored price stays even if
                    ' the description change sets the material price again.
                    uxnumPrecio.Value = myDataRowPartida("Precio")
                    uxcmbTipoTarifa.SelectedValue = myDataRowPartida("IdTipoTarifa")
                    uxcmbTipoTarifa.Text = myDataRowPartida("TipoTarifa")
                    uxtxtCantidad.Text = myDataRowPartida("Cantidad")
                    uxtxtImporte.Text = myDataRowPartida("Importe")
                End If
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Only in partida mode does the finder button link a new PartidasForm to the finder; in
    ''' material mode the finder keeps its current linked control.
    ''' </summary>
    Private Sub uxfndDescripcion_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndDescripcion.ClickBoton
        Try
            If CInt(uxcmbTipo.Valor) = 0 Then ' es la tabla de partidas
                Dim form As New PartidasForm

                uxfndDescripcion.ControlEnlazado = form
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' In material mode the price follows the chosen material: the price is reset to 0, then filled
    ''' with PrecioUnitarioManual from the finder's row whose IdManual matches the selected id.
    ''' </summary>
    Private Sub uxfndDescripcion_IdSeleccionadoCambiado(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndDescripcion.IdSeleccionadoCambiado
        Try
            If CInt(uxcmbTipo.Valor) = 1 Then 'Precio de los materiales manuales
                ' Resetting first means a material that is not in the finder's rows ends with
                ' price 0, not the previous material's price.
                uxnumPrecio.Value = 0

                If Not uxfndDescripcion.DataTable Is Nothing Then
                    Dim myrowComboA As DataRow = Datos.CompruebaValorRegistro(uxfndDescripcion.DataTable, "IdManual", uxfndDescripcion.Valor)
                    If Not myrowComboA Is Nothing Then
                        uxnumPrecio.Value = myrowComboA("PrecioUnitarioManual")
                    End If
                End If
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Appends the editor contents to myDataTablePartidas as a partida or material row. When the
    ''' table is Nothing, nothing is added.
    ''' </summary>
    Private Sub uxbtnAñadir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxbtnAñadir.Click
        Dim res As Boolean = False

        Try
            If Not myDataTablePartidas Is Nothing Then
                If CInt(uxcmbTipo.Valor) = 0 Then 'Nueva partida
                    ' The validators return True when something is missing, so True stops the add.
                    If ValidarPartida() Then Exit Sub

                    Dim cantidad As Integer = CInt(uxtxtCantidad.Text)

                    ' The new row joins the table before its fields are filled; Rows.Count - 1
                    ' then indexes that appended row.
                    myDataTablePartidas.Rows.Add(myDataTablePartidas.NewRow)
                    Dim filaNumero As Integer = myDataTablePartidas.Rows.Count - 1
                    Dim fila As DataRow
                    fila = myDataTablePartidas.Rows(filaNumero)
                    fila.Item("IdTipoPartida") = uxcmbTiposPartida.SelectedValue
                    fila.Item("TipoPartida") = uxcmbTiposPartida.Text
                    ' A description with no catalogue id (Valor 0) is stored as free text with a
                    ' null IdPartida.
                    If uxfndDescripcion.Valor > 0 Then
                        fila.Item("IdPartida") = uxfndDescripcion.Valor
                    Else
                        fila.Item("IdPartida") = DBNull.Value
                    End If


                    fila.Item("Descripcion") = uxfndDescripcion.TextoTextBox
                    fila.Item("Precio") = uxnumPrecio.Value
                    fila.Item("IdTipoTarifa") = uxcmbTipoTarifa.SelectedValue
                    fila.Item("TipoTarifa") = uxcmbTipoTarifa.Text
                    ' Cantidad must parse as an integer. It is parsed before the row is added, so
                    ' an invalid value is logged and no row is added.
                    fila.Item("Cantidad") = cantidad
                    fila.Item("Importe") = uxtxtImporte.Text

                    'Reinicio de los datos de partida
                    ReiniciaDatosPartida()
                    ' The editor is cleared and the total recalculated only after the row is
                    ' complete.
                    TotalImportePartidas()
                Else
                    If ValidarManual() Then Exit Sub

                    Dim cantidad As Integer = CInt(uxtxtCantidad.Text)

                    myDataTablePartidas.Rows.Add(myDataTablePartidas.NewRow)
                    Dim filaNumero As Integer = myDataTablePartidas.Rows.Count - 1
                    Dim fila As DataRow
                    fila = myDataTablePartidas.Rows(filaNumero)
                    fila.Item("IdTipoManual") = uxcmbTiposPartida.SelectedValue
                    fila.Item("TipoPartida") = uxcmbTiposPartida.Text
                    ' In material mode the manual id is stored as is, with no zero check.
                    fila.Item("IdManual") = uxfndDescripcion.Valor
                    fila.Item("Descripcion") = uxfndDescripcion.TextoTextBox
                    fila.Item("Precio") = uxnumPrecio.Value
                    fila.Item("IdTipoTarifa") = uxcmbTipoTarifa.SelectedValue
                    fila.Item("TipoTarifa") = uxcmbTipoTarifa.Text
                    fila.Item("Cantidad") = cantidad
                    fila.Item("Importe") = uxtxtImporte.Text

                    'Reinicio de los datos de partida
                    ReiniciaDatosPartida()
                    TotalImportePartidas()
                End If
            End If

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Overwrites the grid's current row with the editor contents. When no row is current, nothing
    ''' changes.
    ''' </summary>
    Private Sub uxbtnModificar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxbtnModificar.Click
        Try
            Dim myDataRowPartida As DataRow = CogeRegistroActual(uxgrdPartida)

            If Not myDataRowPartida Is Nothing Then
                If CInt(uxcmbTipo.Valor) = 0 Then 'partida
                    If ValidarPartida() Then Exit Sub

                    ' Quantity is converted before any column is written, so an invalid quantity
                    ' is logged and leaves the row unchanged.
                    Dim cantidad As Integer = CInt(uxtxtCantidad.Text)

                    myDataRowPartida("IdTipoPartida") = uxcmbTiposPartida.SelectedValue
                    ' The material ids are nulled so the row carries only one kind of id; the grid
                    ' click checks IdTipoPartida first to decide the row type.
                    myDataRowPartida("IdTipoManual") = System.DBNull.Value
                    myDataRowPartida("TipoPartida") = uxcmbTiposPartida.Text
                    myDataRowPartida("IdManual") = System.DBNull.Value
                    If uxfndDescripcion.Valor > 0 Then
                        myDataRowPartida("IdPartida") = uxfndDescripcion.Valor
                    Else
                        myDataRowPartida("IdPartida") = DBNull.Value
                    End If

                    myDataRowPartida("Descripcion") = uxfndDescripcion.TextoTextBox
                    myDataRowPartida("Precio") = uxnumPrecio.Value
                    myDataRowPartida("IdTipoTarifa") = uxcmbTipoTarifa.SelectedValue
                    myDataRowPartida("TipoTarifa") = uxcmbTipoTarifa.Text
                    myDataRowPartida("Cantidad") = cantidad
                    myDataRowPartida("Importe") = uxtxtImporte.Text

                Else 'material
                    If ValidarManual() Then Exit Sub

                    Dim cantidad As Integer = CInt(uxtxtCantidad.Text)

                    ' The partida ids are nulled when a row becomes a material, so the grid click
                    ' then loads it through the IdTipoManual branch.
                    myDataRowPartida("IdTipoPartida") = System.DBNull.Value
                    myDataRowPartida("IdTipoManual") = uxcmbTiposPartida.SelectedValue
                    myDataRowPartida("TipoPartida") = uxcmbTiposPartida.Text
                    myDataRowPartida("IdManual") = uxfndDescripcion.Valor
                    myDataRowPartida("IdPartida") = System.DBNull.Value
                    myDataRowPartida("Descripcion") = uxfndDescripcion.TextoTextBox
                    myDataRowPartida("Precio") = uxnumPrecio.Value
                    myDataRowPartida("IdTipoTarifa") = uxcmbTipoTarifa.SelectedValue
                    myDataRowPartida("TipoTarifa") = uxcmbTipoTarifa.Text
                    myDataRowPartida("Cantidad") = cantidad
                    myDataRowPartida("Importe") = uxtxtImporte.Text
                End If

                ReiniciaDatosPartida()
                TotalImportePartidas()
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Removes the grid's current record, then clears the editor and recalculates the total.
    ''' </summary>
    Private Sub uxbtnEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxbtnEliminar.Click
        Try
            EliminarRegistro(uxgrdPartida)

            ReiniciaDatosPartida()
            TotalImportePartidas()

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True when the partida is invalid. All three checks always run, so every empty field
    ''' gets its error marker at once and valid fields have old markers cleared. An exception also
    ''' returns True, which blocks the add or change.
    ''' </summary>
    Private Function ValidarPartida() As Boolean
        Try
            Dim res As Boolean = False

            'Comprobamos que el tipo de Partida no esta vacio
            If uxcmbTiposPartida.SelectedIndex = -1 Then
                uxErrorProvider.SetError(uxcmbTiposPartida, "Por favor, introduzca un tipo de partida.")
                res = True
            Else
                uxErrorProvider.SetError(uxcmbTiposPartida, String.Empty)
            End If

            If String.IsNullOrEmpty(uxfndDescripcion.TextoTextBox) Then
                uxErrorProvider.SetError(uxfndDescripcion, "Por favor, introduzca una descripción.")
                res = True
            Else
                uxErrorProvider.SetError(uxfndDescripcion, String.Empty)
            End If

            If uxcmbTipoTarifa.SelectedIndex = -1 Then
                uxErrorProvider.SetError(uxcmbTipoTarifa, "Por favor, introduzca un tipo de tarifa.")
                res = True
            Else
                uxErrorProvider.SetError(uxcmbTipoTarifa, String.Empty)
            End If
            Return res

        Catch ex As Exception
            Log(ex, Me)
            Return True
        End Try

    End Function

    ''' <summary>
    ''' Same as the partida check but without the tariff type requirement. True means invalid, and
    ''' an exception counts as invalid.
    ''' </summary>
    Private Function ValidarManual() As Boolean
        Try
            Dim res As Boolean = False

            'Comprobamos que el tipo de material no esta vacio
            If uxcmbTiposPartida.SelectedIndex = -1 Then
                uxErrorProvider.SetError(uxcmbTiposPartida, "Por favor, introduzca un material.")
                res = True
            Else
                uxErrorProvider.SetError(uxcmbTiposPartida, String.Empty)
            End If

            If String.IsNullOrEmpty(uxfndDescripcion.TextoTextBox) Then
                uxErrorProvider.SetError(uxfndDescripcion, "Por favor, introduzca una descripción.")
                res = True
            Else
                uxErrorProvider.SetError(uxfndDescripcion, String.Empty)
            End If
            Return res
        Catch ex As Exception
            Log(ex, Me)
            Return True
        End Try

    End Function

    ''' <summary>
    ''' Returns the editor to defaults after each add, change or delete.
    ''' </summary>
    Private Sub ReiniciaDatosPartida()
        Try
            ' Selecting index 0 can run the category change handler, which clears the description
            ' finder. On an empty list this throws, so it is logged and the later fields are not
            ' reset.
            uxcmbTiposPartida.SelectedIndex = 0
            uxfndDescripcion.TextoTextBox = String.Empty
            uxnumPrecio.Value = "0,00"
            uxcmbTipoTarifa.SelectedIndex = 0
            ' Quantity is set after the tariff index, so it ends as "1" even if the tariff change
            ' set a different quantity.
            uxtxtCantidad.Text = "1"
            uxtxtImporte.Text = "0.00"


        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Picks the quantity source from the tariff type. For example, tariff 79 with 3 days sets
    ''' Cantidad to "3", and tariff 77 sets it to "1". Any other value, including Nothing (which
    ''' CInt turns into 0), leaves the quantity untouched.
    ''' </summary>
    Private Sub CantidadPartida(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxcmbTipoTarifa.SelectedIndexChanged
        Try
            Select Case CInt(uxcmbTipoTarifa.SelectedValue)
                Case 78 '"Alumno"
                    uxtxtCantidad.Text = uxnumNumeroAlumnos.Valor
                Case 79 '"Jornada"
                    uxtxtCantidad.Text = uxnumNumeroJornadas.Value
                Case 77 '"Grupo"
                    uxtxtCantidad.Text = "1"
                Case 142 '"Horas"
                    uxtxtCantidad.Text = uxtxtHorasTotales.Valor
            End Select

        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub uxNumericUpDownNumeroJornadas_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxnumNumeroJornadas.ValueChanged
        Try
            ' Keeps the quantity in step with the number of days only while the day tariff is
            ' selected.
            If CInt(uxcmbTipoTarifa.SelectedValue) = 79 Then
                uxtxtCantidad.Text = uxnumNumeroJornadas.Value
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Each click links a new ClientesForm to the client finder.
    ''' </summary>
    Private Sub uxfndCliente_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndClientes.ClickBoton
        Dim form As New ClientesForm()
        Try
            uxfndClientes.ControlEnlazado = form
        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

#End Region

End Class
