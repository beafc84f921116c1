' Fills the budget edit form when it opens. It first loads the lookup combos and sets default
' dates. It then shows the budget's lines (partidas) in the grid and reads the budget's own row,
' pushing each column into its control. Last it runs the form's calculation methods in a fixed
' order and sets bCargado. The same routine serves a new budget (Id = 0) and an existing one; the
' difference is whether the record query returns a row. The shared fields myDataTable,
' myDataTablePartidas and dbPorcentajeMaximoGestion are filled here.
Imports Recursos.Comun

Partial Public Class PresupuestosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    ''' <summary>
    ''' The combos must be filled before PonerValor selects values in them. The partidas must be
    ''' loaded before their totals are computed. The record must be read before the calculations
    ''' run. Changing this order would leave selections empty or totals computed from defaults.
    ''' </summary>
    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ControlUX.CargaIconos(Me)

            ' Both dates default to today so a new budget has valid values; for an existing budget
            ' they are overwritten from the record.
            uxpckFecha.Value = DateTime.Now
            uxpckFechaEstado.Value = DateTime.Now
            ' Every type combo uses the same procedure, filtered by a different TipoDefinicion, so
            ' the IdTipo values read from the record later can be matched in each list.
            ControlUX.CargaCombo(uxcmbTipoPresupuesto, "up_fe_Tipos_Select", "Nombre", "IdTipo", "IdTipoDefinicion", RecursosFE.ComunFE.Datos.TipoDefinicion.TC_TipoPresupuesto)
            ControlUX.CargaCombo(uxcmbTipoEstadoPresupuesto, "up_fe_Tipos_Select", "Nombre", "IdTipo", "IdTipoDefinicion", RecursosFE.ComunFE.Datos.TipoDefinicion.TC_EstadoPresupuesto)
            ControlUX.CargaCombo(uxcmbTipoProducto, "up_fe_Tipos_Select", "Nombre", "IdTipo", "IdTipoDefinicion", RecursosFE.ComunFE.Datos.TipoDefinicion.TC_TipoProducto)
            ControlUX.CargaCombo(uxcmbTipoTarifa, "up_fe_Tipos_Select", "Nombre", "IdTipo", "IdTipoDefinicion", RecursosFE.ComunFE.Datos.TipoDefinicion.TC_Tipo_Tarifa)

            Dim dt As DataTable

            ' For a new budget the displayed number is the next one proposed by the database,
            ' which is why the label later says "estimado". The code reads row 0 without checking
            ' the row count.
            If Id = 0 Then
                dt = Datos.Select("up_fe_Presupuestos_Select_SiguienteNumero")
                ControlUX.PonerValor(CStr(dt.Rows(0).Item("Numero")), uxtxtNumeroPresupuesto)
            End If

            ' The lines are kept in myDataTablePartidas and bound to the grid before
            ' TotalImportePartidas is called.
            myDataTablePartidas = Datos.Select("up_fe_Presupuestos_Partidas_Select", "@IdPresupuesto", Id)

            Call ControlUX.CargaGrid(myDataTablePartidas, uxgrdPartida, True, ControlUX.MetodoFormato.Menos5)
            Call TotalImportePartidas()

            ' The selection is cleared so a new budget does not show the first list item as
            ' chosen; an existing record sets these values later.
            CType(Me.uxcmbTipoFormaPago.ComboBox, ComboBox).SelectedIndex = -1
            CType(Me.uxcmbComunidad.ComboBox, ComboBox).SelectedIndex = -1

            If Id = 0 Then
                ' For a new budget the margin defaults to the Nombre value of the first parameter
                ' row, and only when that query returns rows.
                ControlUX.PonerValor(0, uxcmbRecibidoFichaFGC)
                uxlblNumeroPresupuesto.Text = "Nº pres. (estimado)"
                dt = Datos.Select("up_fe_Tipos_Select", "@IdTipoDefinicion", RecursosFE.ComunFE.Datos.TipoDefinicion.TC_ParametrosModuloEconomico)
                If dt.Rows.Count > 0 Then
                    ControlUX.PonerValor(dt.Rows(0).Item("Nombre"), uxnumPorcentajeMargen)
                End If
            Else
                uxlblNumeroPresupuesto.Text = "Nº presupuesto"
            End If

            If Not CType(uxcmbIva.ComboBox, ComboBox).DataSource Is Nothing Then
                ' Default VAT chosen by date thresholds, only when the VAT combo has a data
                ' source. This runs before the record is read, so it tests the date set at the
                ' start of the load. For budget type TipoPresupuesto.GastionBonificacion the stored VAT loaded further down
                ' overwrites it.
                If uxpckFecha.Value < CDate("01/07/2010") Then
                    ControlUX.PonerValor(7, uxcmbIva)
                ElseIf uxpckFecha.Value < CDate("01/09/2012") Then
                    ControlUX.PonerValor(8, uxcmbIva)
                Else
                    ControlUX.PonerValor(9, uxcmbIva)
                End If
            End If

            ' The main record is looked up by ProcSelect and NombreId, with the Id passed as text.
            ' No row sends control to the Else branch.
            myDataTable = Datos.Select(ProcSelect, NombreId, CStr(Id))

            If myDataTable.Rows.Count > 0 Then
                With myDataTable.Rows(0)

                    ' The delegation combo is loaded here rather than with the other combos
                    ' because it also receives the record's IdDelegacion (0 when null). It must
                    ' come before that value is selected.
                    ControlUX.CargaCombo(uxcmbDelegacion, "up_fe_Delegaciones_Select_Corto", "Nombre", "IdDelegacion", _
                                 "@Activo", 1, "@IdDelegacionSinFiltrar", CInt(Datos.IsNullOrNothing(myDataTable.Rows(0), "IdDelegacion", 0)))


                    ' Finder controls take both the key and the display text; NombreCampo names
                    ' the columns to read.
                    ControlUX.PonerValor(.Item(uxfndClientes.NombreCampo), .Item(uxfndClientes.NombreCampoMostrar), uxfndClientes)

                    ControlUX.PonerValor(.Item("Numero"), uxtxtNumeroPresupuesto)
                    ControlUX.PonerValor(.Item("Fecha"), uxpckFecha)
                    ControlUX.PonerValor(.Item("IdTipoPresupuesto"), uxcmbTipoPresupuesto)
                    ControlUX.PonerValor(.Item("IdTipoProducto"), uxcmbTipoProducto)
                    ControlUX.PonerValor(.Item("IdDelegacion"), uxcmbDelegacion)
                    ControlUX.PonerValor(.Item("IdConsultor"), .Item("Consultor"), uxfndConsultor)

                    ControlUX.PonerValor(.Item("IdTipoEstadoPresupuesto"), uxcmbTipoEstadoPresupuesto)
                    ControlUX.PonerValor(.Item("FechaEstado"), uxpckFechaEstado)

                    ControlUX.PonerValor(.Item("IdAccionFormativa"), .Item("NombreLargoAccion"), uxfndAccionFormativa)
                    ControlUX.PonerValor(.Item("Observaciones"), uxtxtObservaciones)
                    ' When no credit date is stored, the budget date is used instead.
                    ControlUX.PonerValor(Datos.IsNull(.Item("FechaCreditoDisponible"), .Item("Fecha")), uxpckCreditoDisponible)

                    ControlUX.PonerValor(.Item("CreditoDisponible"), uxnumCreditoDisponible)
                    ' The checkbox is ticked only when a numeric credit value is stored; DBNull
                    ' gives False.
                    uxchkCreditoDisponible.Checked = IsNumeric(.Item("CreditoDisponible"))

                    ControlUX.PonerValor(.Item(uxtxtFacturaImparticion.NombreCampo), uxtxtFacturaImparticion)
                    ControlUX.PonerValor(.Item(uxtxtFacturaOrganizacion.NombreCampo), uxtxtFacturaOrganizacion)

                    ControlUX.PonerValor(.Item("HorasJornadaLaboral"), uxnumHorasJornadaLaboral)
                    ControlUX.PonerValor(.Item("NumeroAlumnos"), uxnumNumeroAlumnos)
                    ' This combo is set through its text, not PonerValor, and shows "0" when the
                    ' column is null.
                    uxcmbCosteMedioHora.ComboBox.Text = Datos.IsNull(.Item(uxcmbCosteMedioHora.NombreCampo), "0")

                    ControlUX.PonerValor(.Item("LugarImparticion"), uxtxtLugarImparticion)
                    ControlUX.PonerValor(.Item("NumeroJornadas"), uxnumNumeroJornadas)

                    ControlUX.PonerValor(.Item(uxcmbTipoFormaPago.NombreCampo), uxcmbTipoFormaPago)
                    ControlUX.PonerValor(.Item(uxcmbComunidad.NombreCampo), uxcmbComunidad)
                    ControlUX.PonerValor(.Item(uxtxtCodigoInterno.NombreCampo), uxtxtCodigoInterno)

                    ControlUX.PonerValor(.Item(uxcmbRecibidoFichaFGC.NombreCampo), uxcmbRecibidoFichaFGC)

                    ControlUX.PonerValor(.Item(uxcmbTipoServicio.NombreCampo), uxcmbTipoServicio)

                    ControlUX.PonerValor(.Item(uxcmbTipoEnvioClaves.NombreCampo), uxcmbTipoEnvioClaves)
                    ControlUX.PonerValor(.Item(uxtxtCodigoGrupoCliente.NombreCampo), uxtxtCodigoGrupoCliente)
                    ControlUX.PonerValor(.Item(uxtxtNotas.NombreCampo), uxtxtNotas)
                    ControlUX.PonerValor(.Item(uxcmbEnviarInformeConexionesCliente.NombreCampo), uxcmbEnviarInformeConexionesCliente)
                    ControlUX.PonerValor(.Item(uxcmbEnviarEmailConexionAlumnos.NombreCampo), uxcmbEnviarEmailConexionAlumnos)

                    ' If the stored technician is missing from the combo's table, a row with its
                    ' id and name is added so the selection at the next PonerValor can succeed.
                    ' For example, stored id 15 and a list without 15 gives a new row 15.
                    Dim dtPersonalTecnico As DataTable = CType(uxcmbPersonalTecnicoGestion.ComboBox, ComboBox).DataSource
                    If dtPersonalTecnico IsNot Nothing AndAlso Not myDataTable.Rows(0).IsNull("IdPersonalTecnicoGestion") AndAlso dtPersonalTecnico.Select("IdPersonal = " & CStr(myDataTable.Rows(0).Item("IdPersonalTecnicoGestion"))).Length = 0 Then
                        Dim newrowPersonalTecnico As DataRow
                        newrowPersonalTecnico = dtPersonalTecnico.NewRow
                        newrowPersonalTecnico("IdPersonal") = CInt(myDataTable.Rows(0).Item("IdPersonalTecnicoGestion"))
                        newrowPersonalTecnico("Nombre") = Datos.CogeTextoSinNulos(myDataTable.Rows(0).Item("PersonalTecnicoGestion"))
                        dtPersonalTecnico.Rows.Add(newrowPersonalTecnico)
                    End If
                    ControlUX.PonerValor(.Item(uxcmbPersonalTecnicoGestion.NombreCampo), uxcmbPersonalTecnicoGestion)

                    ControlUX.PonerValor(.Item(uxcmbFacturable.NombreCampo), uxcmbFacturable)



                    ' This read relies on the product combo having just been set from the same
                    ' record.
                    If CInt(uxcmbTipoProducto.SelectedValue) = 241 Then
                        ControlUX.PonerValor(.Item(uxcmbIvaMatriculacionDinamizacion.NombreCampo), uxcmbIvaMatriculacionDinamizacion)
                    End If

                    ' The case is chosen from the budget type just loaded into the combo. Each
                    ' type loads only its own price fields; a type matching no case loads none of
                    ' them.
                    Select Case CInt(uxcmbTipoPresupuesto.SelectedValue)
                        Case RecursosFE.ComunFE.Datos.TipoPresupuesto.Catalogo

                            ControlUX.PonerValor(.Item("PrecioAlumno"), uxnumPrecioAlumnoCatalogo)
                            ControlUX.PonerValor(.Item("PorcentajeDescuento"), uxnumPorcentajeDescuento)

                        Case RecursosFE.ComunFE.Datos.TipoPresupuesto.AccionAMedida

                            ControlUX.PonerValor(.Item("PorcentajeMargen"), uxnumPorcentajeMargen)
                            ControlUX.PonerValor(.Item(uxnumDescuento.NombreCampo), uxnumDescuento)
                            ControlUX.PonerValor(.Item(uxtxtPrecioFinalMedida.NombreCampo), uxtxtPrecioFinalMedida)

                        Case RecursosFE.ComunFE.Datos.TipoPresupuesto.GastionBonificacion
                            ControlUX.PonerValor(.Item("PrecioAlumno"), uxnumPrecioAlumnoGestionBonificacion)

                            ControlUX.PonerValor(.Item("PrecioImparticion"), uxnumPrecioImparticion)
                            ControlUX.PonerValor(.Item(uxcmbIva.NombreCampo), uxcmbIva)

                    End Select


                    ' When the column is null the field keeps its prior value, and the fallback
                    ' further down can fill it if that value is 0.
                    If .Item("PorcentajeMaximoGestion") IsNot DBNull.Value Then
                        dbPorcentajeMaximoGestion = CDbl(.Item("PorcentajeMaximoGestion"))
                    End If

                    ' Once the budget is linked to a course, client, budget type, product type and
                    ' training action can no longer be changed.
                    If Not .IsNull("IdCurso") Then
                        uxfndClientes.Enabled = False
                        uxcmbTipoPresupuesto.Enabled = False
                        uxcmbTipoProducto.Enabled = False
                        uxfndAccionFormativa.Enabled = False
                    End If

                End With

            Else

                ' For a new budget and user type 1, the current user is preselected as technician,
                ' but only if that id is in the list.
                If Recursos.Declaraciones.GLOBAL_IdTipoUsuario = 1 Then
                    Dim dtPersonalTecnico As DataTable = CType(uxcmbPersonalTecnicoGestion.ComboBox, ComboBox).DataSource

                    If dtPersonalTecnico.Select("IdPersonal = " & Recursos.Declaraciones.GLOBAL_IdUsuario).Length > 0 Then
                        uxcmbPersonalTecnicoGestion.Valor = Recursos.Declaraciones.GLOBAL_IdUsuario
                    End If
                End If

                ' New budgets load only active delegations, with no extra delegation to include.
                ControlUX.CargaCombo(uxcmbDelegacion, "up_fe_Delegaciones_Select_Corto", "Nombre", "IdDelegacion", "@Activo", 1)

            End If

            ' The fallback parameter is used only when it is numeric. If the record's value and
            ' the parameter are both missing, the field stays 0.
            If dbPorcentajeMaximoGestion = 0 Then
                dt = Datos.Select("up_fe_Tipos_Select", "IdTipoDefinicion", RecursosFE.ComunFE.Datos.TipoDefinicion.DM_ImporteComunidadAutonomaPresupuesto)
                If dt IsNot Nothing AndAlso IsNumeric(dt.Rows(0).Item("Nombre")) Then
                    dbPorcentajeMaximoGestion = CDbl(dt.Rows(0).Item("Nombre"))
                End If
            End If

            ' Each budget type runs its own price steps before the shared chain below.
            ' AccionAMedida totals the partidas first, then the derived percentages, then the
            ' final price and teaching invoice.
            Select Case CInt(uxcmbTipoPresupuesto.SelectedValue)
                Case RecursosFE.ComunFE.Datos.TipoPresupuesto.Catalogo

                    ImporteTotalCatalogo()
                    PrecioFinalCatalogo()

                Case RecursosFE.ComunFE.Datos.TipoPresupuesto.AccionAMedida

                    Call TotalImportePartidas()
                    Call ImportePartida()
                    Call PorcentajeCostesGB()
                    Call CalculaPrecioFinal()
                    CalculaFacturaImparticion()

                Case RecursosFE.ComunFE.Datos.TipoPresupuesto.GastionBonificacion
                    ImporteTotalGestionBonificacion()
                    PrecioCursoGestionBonificacion()
                    PorcentajeCostesGB()
            End Select

            ' These shared steps run for every budget type, after the type-specific step.
            PorcentajeAportacionPrivada()
            ModuloEconomicoEstandar()

            ' For AccionAMedida this is a second call, now made after the shared steps above; both
            ' invoice amounts are computed before TotalFacturas.
            CalculaFacturaImparticion()
            CalculaFacturaOrganizacion()

            TotalFacturas()

            CosteLaboralTotal()
            CosteTotalFormacion()

            CosteMaximoBonificable()
            ImporteBonificable()
            ImporteNoRecuperable()
            PorcentajeAportacionPrivadaReal()
            CalculaDiferenciaPorcentajeAportacionPrivada()
            ' bCargado is set only when every step above completes; an exception skips this line.
            bCargado = True

        Catch ex As Exception
            ' Errors are logged with the form and not rethrown, so the form can stay open with
            ' only part of the data loaded.
            Call ControlErrores.Log(ex, Me)
        End Try

    End Sub

End Class
