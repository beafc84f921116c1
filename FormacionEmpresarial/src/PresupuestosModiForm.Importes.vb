' Handles the budget form's client, product and finder events and computes its amount fields.
' Choosing a client loads that client's data and its private contribution percentage for the year
' of uxpckFecha, and choosing a product type decides which panels and combos are shown. Each
' calculation routine writes one formatted amount into a text box, and several read the result of
' another: ImporteTotalCatalogo feeds PrecioFinalCatalogo, and ImporteTotalGestionBonificacion
' feeds PrecioCursoGestionBonificacion, which in turn feeds PorcentajeCostesGB, so they must run
' in that order to stay current. Shared fields such as bCargado, bPermitirModificarConsultor,
' iIdNivelAccionFormativa and the cached data tables live in the rest of the partial class. Each
' routine catches its own exceptions, and a failure leaves the target field as it was.
Imports System.Data.SqlClient
Imports Recursos
Imports Recursos.Comun
Imports RecursosFE.ComunFE.Datos

Partial Public Class PresupuestosModiForm
    Inherits Comun.ControlUX.GalvaraFormModi

#Region "Acciones"

    ''' <summary>
    ''' A positive finder id loads the client row and copies its fields into the form, and an id of
    ''' zero or less clears them.
    ''' </summary>
    Private Sub uxfndClientes_IdSeleccionadoCambiado(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndClientes.IdSeleccionadoCambiado

        Try

            If uxfndClientes.Valor > 0 Then

                ' The fetched table is kept on the finder itself, so other code reading
                ' uxfndClientes.DataTable sees the selected client's row.
                uxfndClientes.DataTable = Datos.Select("up_fe_Clientes_Select", _
                                                                "@IdCliente", uxfndClientes.Valor)

                If uxfndClientes.DataTable.Rows.Count > 0 Then
                    Dim dRow As DataRow
                    dRow = uxfndClientes.DataTable.Rows(0)

                    ' Each text box names its own column through NombreCampo, so the procedure's
                    ' result columns must match those names.
                    ControlUX.PonerValor(dRow.Item(uxtxtNombreComercial.NombreCampo), uxtxtNombreComercial)
                    ControlUX.PonerValor(dRow.Item(uxtxtRazonSocial.NombreCampo), uxtxtRazonSocial)
                    ControlUX.PonerValor(dRow.Item(uxtxtCIF.NombreCampo), uxtxtCIF)
                    ControlUX.PonerValor(dRow.Item(uxtxtDireccion.NombreCampo), uxtxtDireccion)
                    ControlUX.PonerValor(dRow.Item(uxtxtPoblacion.NombreCampo), uxtxtPoblacion)
                    ControlUX.PonerValor(dRow.Item(uxtxtNombreProvincia.NombreCampo), uxtxtNombreProvincia)
                    ControlUX.PonerValor(dRow.Item(uxtxtCP.NombreCampo), uxtxtCP)
                    ControlUX.PonerValor(dRow.Item(uxtxtPais.NombreCampo), uxtxtPais)
                    ControlUX.PonerValor(dRow.Item(uxtxtEmail.NombreCampo), uxtxtEmail)
                    ControlUX.PonerValor(dRow.Item(uxtxtTelefono.NombreCampo), uxtxtTelefono)

                    'Si viene delegacion en la busqueda ya no lo cargo.
                    If (dRow.Item("IdDelegacion") Is DBNull.Value OrElse _
                       dRow.Item("IdConsultor") Is DBNull.Value) Then
                        ' Missing either the delegation or the consultant leaves both selectors
                        ' editable and records that the client supplied no consultant.
                        uxcmbDelegacion.Enabled = True
                        uxfndConsultor.Enabled = True
                        bTieneConsultor = False
                    Else
                        ' When the client has both values they are always loaded, and
                        ' bPermitirModificarConsultor decides only whether the user may still
                        ' change them or they are locked.
                        If (bPermitirModificarConsultor) Then
                            ControlUX.PonerValor(dRow.Item("IdDelegacion"), uxcmbDelegacion)
                            ' Passes both the consultant id and the Consultor column text to the
                            ' finder.
                            ControlUX.PonerValor(dRow.Item("IdConsultor"),
                                                 dRow.Item("Consultor"), _
                                                 uxfndConsultor)
                            uxcmbDelegacion.Enabled = True
                            uxfndConsultor.Enabled = True
                            bTieneConsultor = True
                        Else
                            ControlUX.PonerValor(dRow.Item("IdDelegacion"), uxcmbDelegacion)
                            ControlUX.PonerValor(dRow.Item("IdConsultor"),
                                                 dRow.Item("Consultor"), _
                                                 uxfndConsultor)
                            uxcmbDelegacion.Enabled = False
                            uxfndConsultor.Enabled = False
                            bTieneConsultor = True
                        End If
                    End If

                    dRow = Nothing
                End If

                ' The percentage depends on the client and the year of uxpckFecha; the first row's
                ' PorcentajeAportPriv is used, a null gives 0 and no row gives "0".
                myDataTableAportacionPrivada = Datos.Select("up_fe_BonificacionEmpresa_Select", _
                                                            "@IdCliente", uxfndClientes.Valor, _
                                                            "@Ano", uxpckFecha.Value.Year)

                If myDataTableAportacionPrivada.Rows.Count > 0 Then
                    uxtxtPorcentajeAportacionPrivada.Valor = Datos.IsNull(myDataTableAportacionPrivada.Rows(0).Item("PorcentajeAportPriv"), 0)
                Else
                    uxtxtPorcentajeAportacionPrivada.Valor = "0"
                End If

                ' Once the form is loaded, PorcentajeAportacionPrivada repeats this query and also
                ' fills the theoretical percentage; during loading only the real percentage is set
                ' here.
                If bCargado Then
                    PorcentajeAportacionPrivada()
                End If
            Else
                ' Clearing the client leaves the delegation, consultant and bTieneConsultor as
                ' they were.
                uxfndClientes.DataTable = Nothing

                ControlUX.PonerValor(String.Empty, uxtxtNombreComercial)
                ControlUX.PonerValor(String.Empty, uxtxtRazonSocial)
                ControlUX.PonerValor(String.Empty, uxtxtCIF)
                ControlUX.PonerValor(String.Empty, uxtxtDireccion)
                ControlUX.PonerValor(String.Empty, uxtxtPoblacion)
                ControlUX.PonerValor(String.Empty, uxtxtNombreProvincia)
                ControlUX.PonerValor(String.Empty, uxtxtCP)
                ControlUX.PonerValor(String.Empty, uxtxtPais)
                ControlUX.PonerValor(String.Empty, uxtxtEmail)
                ControlUX.PonerValor(String.Empty, uxtxtTelefono)

                uxtxtPorcentajeAportacionPrivada.Valor = "0"
            End If

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' The web-data form opens as a child of this form's MDI parent through Show, so this form
    ''' stays usable.
    ''' </summary>
    Private Sub uxbtnWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnWeb.Click

        Dim oClientesDatosFTFEWebForm As New ClientesDatosFTFEWebForm

        Try
            oClientesDatosFTFEWebForm.MdiParent = Me.MdiParent
            oClientesDatosFTFEWebForm.Show()
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try

    End Sub

    Private Sub uxcmbTipoProducto_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxcmbTipoProducto.SelectedIndexChanged
        Try

            ' For a Dinamización product on a Servicio budget, the budget type handler runs first,
            ' so its settings are in place before the visibility rules below.
            If (uxcmbTipoProducto.SelectedValue = TiposProducto.Dinamización And uxcmbTipoPresupuesto.SelectedValue = TiposPresupuesto.Servicio) Then
                uxcmbTipoPresupuesto_SelectedIndexChanged(sender, e)
            End If

            ' Layout of the contribution panel is suspended while visibility changes and resumed
            ' at the end.
            uxpnlAportacionPrivada.SuspendLayout()

            ' With no product selected the panel keeps its current visibility, but the FGC and
            ' service rules below still run.
            If uxcmbTipoProducto.SelectedIndex <> -1 Then
                ' These five product types hide the private contribution panel, and every other
                ' type shows it.
                If (uxcmbTipoProducto.SelectedValue = TiposProducto.Teleformación_On_Line Or uxcmbTipoProducto.SelectedValue = TiposProducto.Consultoría_MF0601_Dinamización_a_la_carta _
                    Or uxcmbTipoProducto.SelectedValue = TiposProducto.TIC_Contable_Netsuitte_Access_ERP_Competitiv_ _
                    Or uxcmbTipoProducto.SelectedValue = TiposProducto.Master_Internacional_en_Gestión_Empresarial _
                    Or uxcmbTipoProducto.SelectedValue = TiposProducto.Dinamización) Then
                    uxpnlAportacionPrivada.Visible = False
                Else
                    uxpnlAportacionPrivada.Visible = True
                End If
            End If

            ' tipo producto MASTER
            If uxcmbTipoProducto.SelectedValue = TiposProducto.Master_Internacional_en_Gestión_Empresarial Then
                uxcmbRecibidoFichaFGC.Visible = True
            Else
                uxcmbRecibidoFichaFGC.Visible = False
            End If

            ' tipo producto Dinamizacion
            If uxcmbTipoProducto.SelectedValue = TiposProducto.Dinamización Then
                ' Dinamización fixes the service type and disables the catalog price, because
                ' ImporteTotalCatalogo derives that price from tariffs for this product.
                uxcmbTipoServicio.Visible = True
                uxnumPrecioAlumnoCatalogo.Enabled = False
                uxcmbTipoServicio.Valor = TiposCondicionesEconomicas.Dinamización
                uxcmbTipoServicio.Enabled = False

                uxcmbIvaMatriculacionDinamizacion.Visible = True
            Else
                uxcmbTipoServicio.Visible = False
                uxnumPrecioAlumnoCatalogo.Enabled = True
                uxcmbIvaMatriculacionDinamizacion.Visible = False
            End If

            uxpnlAportacionPrivada.ResumeLayout()

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the action selection form for the finder, with the default filter matching the
    ''' budget type; other budget types leave AccionFormativa unset.
    ''' </summary>
    Private Sub uxfndAccionFormativa_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndAccionFormativa.ClickBoton
        Dim oAccionesFormativasForm As New AccionesFormativasForm

        Try
            oAccionesFormativasForm = New AccionesFormativasForm
            Select Case uxcmbTipoPresupuesto.SelectedValue
                Case TiposPresupuesto.Grupo
                    oAccionesFormativasForm.AccionFormativa = AccionesFormativasForm.PorDefecto.Grupo
                Case TiposPresupuesto.Servicio
                    oAccionesFormativasForm.AccionFormativa = AccionesFormativasForm.PorDefecto.Servicio
                Case TiposPresupuesto.Material_Didáctico
                    oAccionesFormativasForm.AccionFormativa = AccionesFormativasForm.PorDefecto.MaterialDidactico
            End Select
            uxfndAccionFormativa.ControlEnlazado = oAccionesFormativasForm
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' With a delegation chosen (not null and not 0), the consultant picker receives its id;
    ''' otherwise IdDelegacion is left unset.
    ''' </summary>
    Private Sub uxfndConsultor_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndConsultor.ClickBoton
        Dim oConsultoresForm As New ConsultoresForm

        Try
            If Datos.IsNullOrNothing(uxcmbDelegacion.SelectedValue, 0) <> 0 Then
                oConsultoresForm.IdDelegacion = uxcmbDelegacion.SelectedValue
            End If
            uxfndConsultor.ControlEnlazado = oConsultoresForm
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The catalog total is the per-student catalog price times the number of students; for
    ''' Dinamización the price is first rebuilt from tariffs.
    ''' </summary>
    Private Sub ImporteTotalCatalogo()
        Try
            Dim dRowMatriculacion As DataRow
            Dim dRowDinamizacion As DataRow

            Dim PrecioCatalogo As Decimal = 0

            If uxcmbTipoProducto.SelectedIndex <> -1 Then

                If uxcmbTipoProducto.SelectedValue = TiposProducto.Dinamización Then
                    If (uxcmbTipoServicio.Valor = TiposCondicionesEconomicas.Servicio_para_Dinamización) Then
                        ' Servicio_para_Dinamización uses the matriculation tariff alone, read
                        ' from the single row SelectRegistro returns.
                        dRowMatriculacion = Datos.SelectRegistro("up_fe_TarifasMatriculacion_Select")
                        PrecioCatalogo = CType(dRowMatriculacion.Item("Precio"), Decimal)
                    ElseIf (uxcmbTipoServicio.Valor = TiposCondicionesEconomicas.Servicio_de_Dinamización) Then
                        ' The dinamización tariff is looked up by total hours; empty or
                        ' non-integer hours text throws, and the error is logged with the price
                        ' and total unchanged.
                        dRowDinamizacion = Datos.SelectRegistro("up_fe_TarifasDinamizacion_Select", _
                                                               "@Horas", CType(uxtxtHorasTotales.TextBox.Text, Integer))
                        PrecioCatalogo = dRowDinamizacion.Item("Precio")
                    Else
                        ' Any other service value adds both tariffs, e.g. a matriculation tariff
                        ' of 50 plus a dinamización tariff of 200 gives 250 per student.
                        dRowMatriculacion = Datos.SelectRegistro("up_fe_TarifasMatriculacion_Select")
                        dRowDinamizacion = Datos.SelectRegistro("up_fe_TarifasDinamizacion_Select", _
                                                               "@Horas", CType(uxtxtHorasTotales.TextBox.Text, Integer))
                        PrecioCatalogo = CType(dRowMatriculacion.Item("Precio"), Decimal) + CType(dRowDinamizacion.Item("Precio"), Decimal)
                    End If

                    uxnumPrecioAlumnoCatalogo.Value = PrecioCatalogo
                End If

            End If

            ' Runs for every product type with whatever price is in the box, e.g. 250 times 4
            ' students gives "1000.00".
            uxtxtImporteTotalCatalogo.Text = Format(uxnumPrecioAlumnoCatalogo.Value * uxnumNumeroAlumnos.Valor, "0.00")
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the discount percentage to the catalog total text written by ImporteTotalCatalogo,
    ''' e.g. 1000.00 with 15 gives 1000 - 150 = "850.00".
    ''' </summary>
    Private Sub PrecioFinalCatalogo()
        Try
            uxtxtPrecioFinalCatalogo.Text = Format((CDec(uxtxtImporteTotalCatalogo.Text) - ((CDec(uxtxtImporteTotalCatalogo.Text) * uxnumPorcentajeDescuento.Value) / 100)), "0.00")

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Number of students times the management and bonus price per student, e.g. 4 times 30 gives
    ''' "120.00".
    ''' </summary>
    Private Sub ImporteTotalGestionBonificacion()
        Try
            uxtxtImporteTotalGestionBonificacion.Text = _
                Format((uxnumNumeroAlumnos.Valor * uxnumPrecioAlumnoGestionBonificacion.Value), _
                                     "0.00")
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the teaching price to the total from ImporteTotalGestionBonificacion, e.g. 120 + 380
    ''' gives "500.00".
    ''' </summary>
    Private Sub PrecioCursoGestionBonificacion()
        Try

            uxtxtPrecioFinalGB.Text = Format(((CDec(uxtxtImporteTotalGestionBonificacion.Text) + uxnumPrecioImparticion.Value)), _
                                    "0.00")

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub ImportePartida()

        Try

            ' A non-numeric quantity text throws, and the error is logged with the previous amount
            ' kept.
            uxtxtImporte.Text = Format((uxnumPrecio.Value * CDec(uxtxtCantidad.Text)), "0.00")

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Expresses the management and bonus total as a share of the final GB price, e.g. 120 * 100 /
    ''' 500 gives "24.00".
    ''' </summary>
    Private Sub PorcentajeCostesGB()

        Try

            If Not String.IsNullOrEmpty(uxtxtPrecioFinalGB.Text) AndAlso _
                CDec(uxtxtPrecioFinalGB.Text) <> 0 Then

                uxtxtPorcentajeCostesGB.Text = Format(((CType(uxtxtImporteTotalGestionBonificacion.Text, Decimal) * 100) / CType(uxtxtPrecioFinalGB.Text, Decimal)), "0.00")
            Else
                ' An empty or zero final price writes 0 here instead of dividing, and this value
                ' is not formatted with two decimals.
                uxtxtPorcentajeCostesGB.Text = 0
            End If

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Sums the Importe of the line items, then applies the margin percentage.
    ''' </summary>
    Private Sub TotalImportePartidas()

        Try
            Dim dRow As DataRow

            ' The running sum is kept in the text box itself and reformatted after each row.
            uxtxtTotalImportePartidas.Text = "0.00"

            For Each dRow In myDataTablePartidas.Rows
                ' Deleted rows are skipped, since their current values cannot be read, and rows
                ' with a non-numeric Importe add nothing.
                If dRow.RowState <> DataRowState.Deleted Then
                    If IsNumeric(dRow.Item("Importe")) Then
                        uxtxtTotalImportePartidas.Text = Format(CType(uxtxtTotalImportePartidas.Text, Decimal) + CType(dRow.Item("Importe"), Decimal), "0.00")
                    End If
                End If
            Next

            ' Applies the margin to the sum, e.g. 200.00 with a margin of 10 gives 200 * 1.10 =
            ' "220.00".
            uxtxtTotalImportePartidas.Text = Format(CDec(uxtxtTotalImportePartidas.Text) * (1 + uxnumPorcentajeMargen.Value / 100), "0.00")
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Sets both the real and the theoretical percentage from the client's row for the year of
    ''' uxpckFecha, or "0" for both when there is no client or no row.
    ''' </summary>
    Private Sub PorcentajeAportacionPrivada()

        Try
            If uxfndClientes.Valor > 0 Then

                myDataTableAportacionPrivada = Datos.Select("up_fe_BonificacionEmpresa_Select", _
                                                                "@IdCliente", uxfndClientes.Valor, _
                                                                "@Ano", uxpckFecha.Value.Year)

                If myDataTableAportacionPrivada.Rows.Count > 0 Then
                    uxtxtPorcentajeAportacionPrivada.Valor = Datos.IsNull(myDataTableAportacionPrivada.Rows(0).Item("PorcentajeAportPriv"), 0)
                    uxtxtPorcentajeAportacionPrivadaTeorica.Valor = Datos.IsNull(myDataTableAportacionPrivada.Rows(0).Item("PorcentajeAportPriv"), 0)
                Else
                    uxtxtPorcentajeAportacionPrivada.Valor = "0"
                    uxtxtPorcentajeAportacionPrivadaTeorica.Valor = "0"
                End If
            Else
                uxtxtPorcentajeAportacionPrivada.Valor = "0"
                uxtxtPorcentajeAportacionPrivadaTeorica.Valor = "0"
            End If


        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Gives the standard economic module per hour as the hours of each mode priced at that year's
    ''' rates, divided by the total hours.
    ''' </summary>
    Private Sub ModuloEconomicoEstandar()
        Dim ValorModuloEconomico As Double
        Try

            ' With no training action, the module is "0" and no query runs.
            If CInt(Datos.IsNullOrNothing(uxfndAccionFormativa.Valor, 0)) = 0 Then
                uxtxtModuloEconomicoEstandar.Valor = "0"
                Exit Sub
                ' Si la acción formativa no tiene Montaje(Horas) no pongo precio a las horas
            ElseIf uxtxtHorasTotales.Valor = "0" Then
                uxtxtModuloEconomicoEstandar.Valor = "0"
                Exit Sub
            Else
                ' The rates come from the first row for the year; no row leaves the module at "0".
                myDataTableModuloEconomico = Datos.Select("up_fe_ModulosEconomicos_Select", _
                                                      "@Ano", uxpckFecha.Value.Year)
            End If

            If myDataTableModuloEconomico Is Nothing OrElse myDataTableModuloEconomico.Rows.Count = 0 Then
                uxtxtModuloEconomicoEstandar.Valor = "0"
                Exit Sub
            Else
                ' Presencial hours use the basic or medium-superior rate by level, and any other
                ' level prices them at 0, though distance and teleformation hours still count.
                Select Case iIdNivelAccionFormativa
                    Case Niveles.Básico
                        ValorModuloEconomico = CDbl(uxtxtHorasPresenciales.Valor) * CDbl(Datos.IsNull(myDataTableModuloEconomico.Rows(0).Item("PresencialBasico"), 0))
                    Case Niveles.Medio_Superior
                        ValorModuloEconomico = CDbl(uxtxtHorasPresenciales.Valor) * CDbl(Datos.IsNull(myDataTableModuloEconomico.Rows(0).Item("PresencialMedioSuperior"), 0))
                    Case Else
                        ValorModuloEconomico = 0
                End Select

                ValorModuloEconomico = ValorModuloEconomico + (CDbl(uxtxtHorasDistancia.Valor) * CDbl(Datos.IsNull(myDataTableModuloEconomico.Rows(0).Item("Distancia"), 0)))
                ValorModuloEconomico = ValorModuloEconomico + (CDbl(uxtxtHorasTeleformacion.Valor) * CDbl(Datos.IsNull(myDataTableModuloEconomico.Rows(0).Item("Teleformacion"), 0)))
                ' Example: 10 presencial hours at 12 plus 20 distance hours at 5 gives 220, and
                ' 220 / 30 total hours gives about 7.33, unrounded; the divisor is HorasTotales,
                ' not the sum of the three hour fields.
                uxtxtModuloEconomicoEstandar.Valor = ValorModuloEconomico / CDbl(uxtxtHorasTotales.Valor)
            End If

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try

    End Sub

    Private Sub TotalFacturas()

        Try
            ' Adds the teaching and organisation invoice amounts, and a non-numeric value throws
            ' and is logged with the previous total kept.
            uxtxtTotalFacturas.Valor = CDec(uxtxtFacturaImparticion.Valor) + CDec(uxtxtFacturaOrganizacion.Valor)
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try

    End Sub

#End Region

End Class
