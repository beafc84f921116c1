' Recalculates the budget's cost, invoice and subsidy figures on the form whenever one of their
' inputs changes, keeping the derived fields in step. The event handlers do nothing until bCargado
' is true; after that, each input change calls the calculation routines that depend on it. Each
' routine reads its inputs from the Valor or Text of other controls and writes its result back as
' a string, so writing a result fires that field's own change handler and the recalculation
' ripples onward: invoices feed the invoice total, which feeds total training cost, maximum
' subsidisable cost, subsidisable amount, non-recoverable amount and finally the real
' private-contribution percentage. Every routine catches and logs its own exceptions, so a
' non-numeric input leaves the target field holding its previous value instead of breaking the
' chain.
Option Strict On

Imports Recursos.Comun.ControlErrores
Imports RecursosFE.ComunFE.Datos

Partial Public Class PresupuestosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    ''' <summary>
    ''' Labour cost is working-day hours times average hourly cost times number of students, e.g. 8
    ''' × 15 × 10 = 1200. The hourly cost comes from the free text of a combo box, so IsNumeric
    ''' guards it and non-numeric text yields 0 rather than an exception.
    ''' </summary>
    Private Sub CosteLaboralTotal()
        Try
            If IsNumeric(uxcmbCosteMedioHora.ComboBox.Text) Then
                uxtxtCosteLaboralTotal.Valor = CStr(Convert.ToDouble(uxnumHorasJornadaLaboral.Valor) * CDbl(uxcmbCosteMedioHora.ComboBox.Text) * Convert.ToDouble(uxnumNumeroAlumnos.Valor))
            Else
                uxtxtCosteLaboralTotal.Valor = "0"
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Total training cost is the invoice total plus the labour cost, e.g. 1500 + 1200 = 2700; it
    ''' reads both fields as they stand, so callers run it after those fields are current.
    ''' </summary>
    Private Sub CosteTotalFormacion()
        Try
            uxtxtCosteTotalFormacion.Valor = CStr(CDbl(uxtxtTotalFacturas.Valor) + CDbl(uxtxtCosteLaboralTotal.Valor))
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Computes the capped subsidisable cost from the available credit, invoice total, hours,
    ''' standard module and student count.
    ''' </summary>
    Private Sub CosteMaximoBonificable()
        Try
            Dim dCosteMaximoBonificable As Double
            ' Without available credit nothing can be subsidised, so the field is zeroed and the
            ' caps below are skipped.
            If uxchkCreditoDisponible.Checked = False Then
                uxtxtCosteMaximoBonificable.Valor = "0"
                Exit Sub
            End If
            Dim dCreditoDisponible As Double = Convert.ToDouble(Me.uxnumCreditoDisponible.Value)
            ' The private-contribution percentage selects the multiplier: 40 uses hours × standard
            ' module × students as is, 20 raises it by 5% and 10 by 10%; e.g. 20 hours × 13 × 5
            ' students = 1300, or 1365 at 20. Any other value, including one CInt rounds to a
            ' different whole number, falls to Case Else and is capped only by the credit.
            Select Case CInt(uxtxtPorcentajeAportacionPrivada.Valor)
                Case 40
                    dCosteMaximoBonificable = CDbl(uxtxtHorasTotales.Valor) * CDbl(uxtxtModuloEconomicoEstandar.Valor) * Convert.ToDouble(uxnumNumeroAlumnos.Valor)
                Case 20
                    dCosteMaximoBonificable = CDbl(uxtxtHorasTotales.Valor) * CDbl(uxtxtModuloEconomicoEstandar.Valor) * Convert.ToDouble(uxnumNumeroAlumnos.Valor) * 1.05
                Case 10
                    dCosteMaximoBonificable = CDbl(uxtxtHorasTotales.Valor) * CDbl(uxtxtModuloEconomicoEstandar.Valor) * Convert.ToDouble(uxnumNumeroAlumnos.Valor) * 1.1
                Case Else
                    dCosteMaximoBonificable = Convert.ToDouble(Me.uxnumCreditoDisponible.Value)
            End Select
            ' The result is the smallest of available credit, invoice total and the computed cap,
            ' e.g. min(2000, 1500, 1365) = 1365.
            dCreditoDisponible = Math.Min(dCreditoDisponible, Math.Min(CDbl(uxtxtTotalFacturas.Valor), dCosteMaximoBonificable))
            uxtxtCosteMaximoBonificable.Valor = CStr(dCreditoDisponible)
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub ImporteBonificable()
        Try
            Dim dImporteBonificable As Double
            ' Compares what the company already bears (labour cost plus the part of the invoices
            ' above the cap) with the private share required of the total training cost. With
            ' labour 1200, invoices 1500, cap 1365, total 2700 and 20%: 1200 + 135 = 1335 > 540,
            ' so the whole cap is subsidisable.
            If CDbl(uxtxtCosteLaboralTotal.Valor) + (CDbl(uxtxtTotalFacturas.Valor) - CDbl(uxtxtCosteMaximoBonificable.Valor)) > (CDbl(uxtxtCosteTotalFormacion.Valor) * (CDbl(uxtxtPorcentajeAportacionPrivada.Valor) / 100)) Then
                dImporteBonificable = CDbl(uxtxtCosteMaximoBonificable.Valor)
            Else
                ' Otherwise the subsidy shrinks so the private share is still met: with labour
                ' 100, invoices 1500, cap 1365, total 1600 and 40%, the required share is 640,
                ' labour covers 100, leaving min(1365, 1500 − 540) = 960.
                dImporteBonificable = Math.Min(CDbl(uxtxtCosteMaximoBonificable.Valor), CDec(uxtxtTotalFacturas.Valor) - (CDbl(uxtxtCosteTotalFormacion.Valor) * (CDbl(uxtxtPorcentajeAportacionPrivada.Valor) / 100) - CDbl(uxtxtCosteLaboralTotal.Valor)))
            End If
            uxtxtImporteBonificable.Valor = CStr(dImporteBonificable)
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The non-recoverable amount is the part of the invoices the subsidy does not cover;
    ''' continuing the second example, 1500 − 960 = 540.
    ''' </summary>
    Private Sub ImporteNoRecuperable()
        Try
            uxtxtImporteNoRecuperable.Valor = CStr(CDbl(uxtxtTotalFacturas.Valor) - CDbl(uxtxtImporteBonificable.Valor))
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Real private contribution is the non-recoverable amount plus labour cost as a share of total
    ''' training cost; in the same example (540 + 100) / 1600 × 100 = 40.
    ''' </summary>
    Private Sub PorcentajeAportacionPrivadaReal()
        Try
            ' CInt rounds the total before the zero test, so a total that rounds to 0 takes the 0
            ' branch and the division is skipped.
            If CInt(uxtxtCosteTotalFormacion.Valor) <> 0 Then
                uxtxtPorcentajeAportacionPrivadaReal.Valor = CStr((CDbl(uxtxtImporteNoRecuperable.Valor) + CDbl(uxtxtCosteLaboralTotal.Valor)) / CDbl(uxtxtCosteTotalFormacion.Valor) * 100)
            Else
                uxtxtPorcentajeAportacionPrivadaReal.Valor = "0"
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Colours the real percentage red when the theoretical percentage exceeds it and white
    ''' otherwise, so equal values show white; both percentage handlers call this, so the colour
    ''' follows whichever side changes.
    ''' </summary>
    Private Sub CalculaDiferenciaPorcentajeAportacionPrivada()
        Try
            If CDbl(uxtxtPorcentajeAportacionPrivadaTeorica.Valor) > CDbl(uxtxtPorcentajeAportacionPrivadaReal.Valor) Then
                uxtxtPorcentajeAportacionPrivadaReal.TextBox.BackColor = Drawing.Color.Red
            Else
                uxtxtPorcentajeAportacionPrivadaReal.TextBox.BackColor = Drawing.Color.White
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The bespoke final price is the partidas total minus the discount taken as an absolute
    ''' amount, e.g. 1200 − 200 = 1000; writing it fires the handler that recalculates the teaching
    ''' invoice.
    ''' </summary>
    Private Sub CalculaPrecioFinal()
        Try
            uxtxtPrecioFinalMedida.Valor = CStr(CDec(uxtxtTotalImportePartidas.Text) - uxnumDescuento.Valor)
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Derives the teaching invoice from the final price of the selected budget type. Catalogo and
    ''' Medida take four fifths of their final price, e.g. 1000 → 800; GestionBonificacion takes
    ''' what remains of its final price after the management total.
    ''' </summary>
    Private Sub CalculaFacturaImparticion()
        Try
            Select Case CInt(uxcmbTipoPresupuesto.SelectedValue)
                Case TiposTablasMaestras.enumTipoCoste.Catalogo
                    uxtxtFacturaImparticion.Valor = CStr(CDec(uxtxtPrecioFinalCatalogo.Text) * 0.8)
                Case TiposTablasMaestras.enumTipoCoste.Medida
                    uxtxtFacturaImparticion.Valor = CStr(CDec(uxtxtPrecioFinalMedida.Valor) * 0.8)
                Case TiposTablasMaestras.enumTipoCoste.GestionBonificacion
                    uxtxtFacturaImparticion.Valor = CStr(CDec(uxtxtPrecioFinalGB.Text) - CDec(uxtxtImporteTotalGestionBonificacion.Text))
                Case Else
                    uxtxtFacturaImparticion.Valor = "0"
            End Select
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Gives the organisation invoice the remainder, so for each listed type teaching plus
    ''' organisation equals that type's final price (1000 − 800 = 200). For Catalogo and Medida it
    ''' reads FacturaImparticion, so it must run after CalculaFacturaImparticion, which the handler
    ''' on that field ensures.
    ''' </summary>
    Private Sub CalculaFacturaOrganizacion()
        Try
            Select Case CInt(uxcmbTipoPresupuesto.SelectedValue)
                Case TiposTablasMaestras.enumTipoCoste.Catalogo
                    uxtxtFacturaOrganizacion.Valor = CStr(CDec(uxtxtPrecioFinalCatalogo.Text) - CDec(uxtxtFacturaImparticion.Valor))
                Case TiposTablasMaestras.enumTipoCoste.Medida
                    uxtxtFacturaOrganizacion.Valor = CStr(CDec(uxtxtPrecioFinalMedida.Valor) - CDec(uxtxtFacturaImparticion.Valor))
                Case TiposTablasMaestras.enumTipoCoste.GestionBonificacion
                    uxtxtFacturaOrganizacion.Valor = uxtxtImporteTotalGestionBonificacion.Text
                Case Else
                    uxtxtFacturaOrganizacion.Valor = "0"
            End Select
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Handles visibility as well as selection changes, so the catalogue total is also recalculated
    ''' when the combo is shown or hidden.
    ''' </summary>
    Private Sub uxcmbTipoServicio_Changed(ByVal sender As Object, _
                                          ByVal e As System.EventArgs) Handles uxcmbTipoServicio.VisibleChanged, uxcmbTipoServicio.SelectedValueChanged
        If bCargado Then
            ImporteTotalCatalogo()
        End If
    End Sub

    Private Sub uxnumPrecioAlumnoCatalogo_ValueChanged(ByVal sender As System.Object, _
                                                       ByVal e As System.EventArgs) Handles uxnumPrecioAlumnoCatalogo.ValueChanged
        If bCargado Then
            ImporteTotalCatalogo()
        End If
    End Sub

    Private Sub uxnumPorcentajeDescuento_ValueChanged(ByVal sender As System.Object, _
                                                      ByVal e As System.EventArgs) Handles uxnumPorcentajeDescuento.ValueChanged
        If bCargado Then
            PrecioFinalCatalogo()
        End If
    End Sub

    Private Sub uxtxtImporteTotalCatalogo_TextChanged(ByVal sender As System.Object, _
                                                      ByVal e As System.EventArgs) Handles uxtxtImporteTotalCatalogo.TextChanged
        If bCargado Then
            PrecioFinalCatalogo()
        End If
    End Sub

    ''' <summary>
    ''' For GestionBonificacion the organisation invoice copies the management total, so it is
    ''' refreshed together with that total.
    ''' </summary>
    Private Sub uxnumPrecioAlumnoGestionBonificacion_ValueChanged(ByVal sender As System.Object, _
                                                                  ByVal e As System.EventArgs) Handles uxnumPrecioAlumnoGestionBonificacion.ValueChanged
        If bCargado Then
            ImporteTotalGestionBonificacion()
            CalculaFacturaOrganizacion()
        End If
    End Sub

    Private Sub uxnumPrecioImparticion_ValueChanged(ByVal sender As System.Object, _
                                                    ByVal e As System.EventArgs) Handles uxnumPrecioImparticion.ValueChanged
        If bCargado Then
            PrecioCursoGestionBonificacion()
        End If
    End Sub

    ''' <summary>
    ''' The management total changes both the course price and the cost percentages, and through
    ''' them the teaching invoice.
    ''' </summary>
    Private Sub uxtxtImporteTotalGestionBonificacion_TextChanged(ByVal sender As System.Object, _
                                                                 ByVal e As System.EventArgs) Handles uxtxtImporteTotalGestionBonificacion.TextChanged
        If bCargado Then
            PrecioCursoGestionBonificacion()
            PorcentajeCostesGB()
        End If
    End Sub

    ''' <summary>
    ''' The GestionBonificacion final price feeds both its cost percentages and the teaching
    ''' invoice, which subtracts the management total from it.
    ''' </summary>
    Private Sub uxtxtPrecioFinalGB_TextChanged(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) Handles uxtxtPrecioFinalGB.TextChanged
        If bCargado Then
            PorcentajeCostesGB()
            CalculaFacturaImparticion()
        End If
    End Sub

    Private Sub uxpckFecha_ValueChanged(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) Handles uxpckFecha.ValueChanged
        If bCargado Then
            PorcentajeAportacionPrivada()
            ModuloEconomicoEstandar()
            ' Only when Id is 0 and the combo already has a data source does the date pick one of
            ' three preset values for uxcmbIva, by which date band it falls in; otherwise the
            ' current selection is left as it is.
            If Id = 0 AndAlso uxcmbIva.ComboBox.DataSource IsNot Nothing Then
                If uxpckFecha.Value < CDate("01/07/2010") Then
                    Recursos.Comun.ControlUX.PonerValor(7, uxcmbIva)
                ElseIf uxpckFecha.Value < CDate("01/09/2012") Then
                    Recursos.Comun.ControlUX.PonerValor(8, uxcmbIva)
                Else
                    Recursos.Comun.ControlUX.PonerValor(9, uxcmbIva)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the organisation invoice first because it depends on the teaching invoice, then
    ''' TotalFacturas; the organisation change also fires its own handler, so TotalFacturas can run
    ''' twice.
    ''' </summary>
    Private Sub uxtxtFacturaImparticion_TextChangedTextBox(ByVal sender As System.Object, _
                                                           ByVal e As System.EventArgs) Handles uxtxtFacturaImparticion.TextChangedTextBox
        If bCargado Then
            CalculaFacturaOrganizacion()
            TotalFacturas()
        End If
    End Sub

    Private Sub uxtxtFacturaOrganizacion_TextChangedTextBox(ByVal sender As System.Object, _
                                                            ByVal e As System.EventArgs) Handles uxtxtFacturaOrganizacion.TextChangedTextBox
        If bCargado Then
            TotalFacturas()
        End If
    End Sub

    ''' <summary>
    ''' Student count feeds the catalogue and management totals, the labour cost and the subsidy
    ''' cap; each written result then cascades through its own handler.
    ''' </summary>
    Private Sub uxnumNumeroAlumnos_ValueChanged(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) Handles uxnumNumeroAlumnos.ValueChanged
        If bCargado Then
            ImporteTotalCatalogo()
            ImporteTotalGestionBonificacion()
            CosteLaboralTotal()
            CosteMaximoBonificable()
        End If
    End Sub

    Private Sub uxnumHorasJornadaLaboral_ValueChanged(ByVal sender As System.Object, _
                                                      ByVal e As System.EventArgs) Handles uxnumHorasJornadaLaboral.ValueChanged
        If bCargado Then
            CosteLaboralTotal()
        End If
    End Sub

    Private Sub uxcmbCosteHoraMedio_TextChangedComboBox(ByVal sender As System.Object, _
                                                        ByVal e As System.EventArgs) Handles uxcmbCosteMedioHora.TextChangedComboBox
        If bCargado Then
            CosteLaboralTotal()
        End If
    End Sub

    ''' <summary>
    ''' Order matters: each step reads fields written by the ones before, so the total cost and cap
    ''' must be current before the subsidisable and non-recoverable amounts. Those writes also fire
    ''' their own handlers, so later steps may repeat with the same inputs.
    ''' </summary>
    Private Sub uxtxtTotalFacturas_TextChangedTextBox(ByVal sender As System.Object, _
                                                      ByVal e As System.EventArgs) Handles uxtxtTotalFacturas.TextChangedTextBox
        If bCargado Then
            CosteTotalFormacion()
            CosteMaximoBonificable()
            ImporteBonificable()
            ImporteNoRecuperable()
        End If
    End Sub

    ''' <summary>
    ''' Labour cost enters the total training cost, the comparison in ImporteBonificable and the
    ''' numerator of the real percentage, so all three are refreshed.
    ''' </summary>
    Private Sub uxtxtCosteLaboralTotal_TextChangedTextBox(ByVal sender As System.Object, _
                                                          ByVal e As System.EventArgs) Handles uxtxtCosteLaboralTotal.TextChangedTextBox
        If bCargado Then
            CosteTotalFormacion()
            ImporteBonificable()
            PorcentajeAportacionPrivadaReal()
        End If
    End Sub

    Private Sub uxnumCreditoDisponible_ValueChanged(ByVal sender As System.Object, _
                                                    ByVal e As System.EventArgs) Handles uxnumCreditoDisponible.ValueChanged
        If bCargado Then
            CosteMaximoBonificable()
        End If
    End Sub

    ''' <summary>
    ''' A new percentage changes both the multiplier branch of the cap and the private share
    ''' required in ImporteBonificable.
    ''' </summary>
    Private Sub uxtxtPorcentajeAportacionPrivada_TextChangedTextBox(ByVal sender As System.Object, _
                                                                    ByVal e As System.EventArgs) Handles uxtxtPorcentajeAportacionPrivada.TextChangedTextBox
        If bCargado Then
            CosteMaximoBonificable()
            ImporteBonificable()
        End If
    End Sub

    ''' <summary>
    ''' Total hours enter both the catalogue total and the hours × module product of the subsidy
    ''' cap.
    ''' </summary>
    Private Sub uxtxtHorasTotales_TextChangedTextBox(ByVal sender As System.Object, _
                                                         ByVal e As System.EventArgs) Handles uxtxtHorasTotales.TextChangedTextBox
        If bCargado Then
            ImporteTotalCatalogo()
            CosteMaximoBonificable()
        End If
    End Sub

    Private Sub uxtxtModuloEconomicoEstandar_TextChangedTextBox(ByVal sender As System.Object, _
                                                                ByVal e As System.EventArgs) Handles uxtxtModuloEconomicoEstandar.TextChangedTextBox
        If bCargado Then
            CosteMaximoBonificable()
        End If
    End Sub

    Private Sub uxtxtCosteMaximoBonificable_TextChangedTextBox(ByVal sender As System.Object, _
                                                               ByVal e As System.EventArgs) Handles uxtxtCosteMaximoBonificable.TextChangedTextBox
        If bCargado Then
            ImporteBonificable()
        End If
    End Sub

    Private Sub uxtxtImporteBonificable_TextChangedTextBox(ByVal sender As System.Object, _
                                                           ByVal e As System.EventArgs) Handles uxtxtImporteBonificable.TextChangedTextBox
        If bCargado Then
            ImporteNoRecuperable()
        End If
    End Sub

    ''' <summary>
    ''' Total training cost is the base of both the required private share and the real percentage.
    ''' </summary>
    Private Sub uxtxtCosteTotalFormacion_TextChangedTextBox(ByVal sender As System.Object, _
                                                            ByVal e As System.EventArgs) Handles uxtxtCosteTotalFormacion.TextChangedTextBox
        If bCargado Then
            ImporteBonificable()
            PorcentajeAportacionPrivadaReal()
        End If
    End Sub

    Private Sub uxtxtImporteNoRecuperable_TextChangedTextBox(ByVal sender As System.Object, _
                                                             ByVal e As System.EventArgs) Handles uxtxtImporteNoRecuperable.TextChangedTextBox
        If bCargado Then
            PorcentajeAportacionPrivadaReal()
        End If
    End Sub

    Private Sub uxtxtPorcentajeAportacionPrivadaTeorica_TextChangedTextBox(ByVal sender As System.Object, _
                                                                           ByVal e As System.EventArgs) Handles uxtxtPorcentajeAportacionPrivadaTeorica.TextChangedTextBox
        If bCargado Then
            CalculaDiferenciaPorcentajeAportacionPrivada()
        End If
    End Sub

    Private Sub uxtxtPorcentajeAportacionPrivadaReal_TextChangedTextBox(ByVal sender As System.Object, _
                                                                        ByVal e As System.EventArgs) Handles uxtxtPorcentajeAportacionPrivadaReal.TextChangedTextBox
        If bCargado Then
            CalculaDiferenciaPorcentajeAportacionPrivada()
        End If
    End Sub

    ''' <summary>
    ''' Price and quantity are the two inputs of a single partida, so either change recalculates it.
    ''' </summary>
    Private Sub uxnumPrecio_ValueChanged(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) Handles uxnumPrecio.ValueChanged
        If bCargado Then
            ImportePartida()
        End If
    End Sub

    Private Sub uxtxtCantidad_TextChanged(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) Handles uxtxtCantidad.TextChanged
        If bCargado Then
            ImportePartida()
        End If
    End Sub

    ''' <summary>
    ''' The partidas total and the discount are the two inputs of the bespoke final price.
    ''' </summary>
    Private Sub uxtxtTotalImportePartidas_TextChanged(ByVal sender As System.Object, _
                                                      ByVal e As System.EventArgs) Handles uxtxtTotalImportePartidas.TextChanged
        If bCargado Then
            CalculaPrecioFinal()
        End If
    End Sub

    Private Sub uxnumDescuento_ValueChanged(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) Handles uxnumDescuento.ValueChanged
        If bCargado Then
            CalculaPrecioFinal()
        End If
    End Sub

    ''' <summary>
    ''' Either final price feeds the teaching invoice; CalculaFacturaImparticion chooses which one
    ''' to read from the selected budget type, so a change to the unselected price has no effect on
    ''' the invoices.
    ''' </summary>
    Private Sub uxtxtPrecioFinalMedida_TextChangedTextBox(ByVal sender As System.Object, _
                                                          ByVal e As System.EventArgs) Handles uxtxtPrecioFinalMedida.TextChangedTextBox
        If bCargado Then
            CalculaFacturaImparticion()
        End If
    End Sub

    Private Sub uxtxtPrecioFinalCatalogo_TextChanged(ByVal sender As System.Object, _
                                                     ByVal e As System.EventArgs) Handles uxtxtPrecioFinalCatalogo.TextChanged
        If bCargado Then
            CalculaFacturaImparticion()
        End If
    End Sub

End Class
