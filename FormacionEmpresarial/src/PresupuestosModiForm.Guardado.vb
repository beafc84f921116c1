' Saves a budget from this edit form and keeps the form's controls in step with the combos the
' user changes. The save handler asks for confirmation, runs Validacion, and maps each field to a
' stored-procedure parameter on a GestorEnlaces built over myDataTable. It then reads the saved Id
' back from that table and uses it to save or delete the budget's partidas. It writes history when
' a course is linked, raises OnFinGuardado and closes the form. Validacion marks each failing
' control on the error provider, and the selection handlers reconfigure the partida editor, the
' consultor finder and the price groups.
Option Strict Off
Option Explicit On 

Imports System.Data.SqlClient
Imports Recursos
Imports Recursos.Comun
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.Datos
Imports Recursos.Comun.ControlErrores
Imports SistFormacion
Imports RecursosFE
Imports RecursosFE.ComunFE
Imports RecursosFE.ComunFE.Datos

Partial Public Class PresupuestosModiForm
    Inherits GalvaraFormModi

    ''' <summary>
    ''' Each step depends on the one before it. The budget row must be saved first so its Id can be
    ''' stamped on the partidas, and the history is written only after both saves succeed.
    ''' </summary>
    Private Sub uxbtnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click
        Dim dtResultado As DataTable
        Dim gestor As New GestorEnlaces(myDataTable)

        Try
            Cursor = Cursors.WaitCursor

            ' Both early exits reset the cursor themselves, because the reset at the end of the
            ' Try is skipped by Return and there is no Finally.
            If Not MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirmación") = MsgBoxResult.Yes Then
                Cursor = Cursors.Default
                Return
            End If

            'Validamos
            If Not Validacion() Then
                Cursor = Cursors.Default
                Return
            End If

            'Grabación del presupuesto
            With gestor
                .ProcedimientoInsert = ProcInsert
                .ProcedimientoUpdate = ProcUpdate

                ' This is left False here and on the partidas gestor. myDataTable and
                ' myDataTablePartidas are both read again after Actualiza, for the Id and for
                ' HistoricoGuardar.
                .LlamarAcceptChanges = False

                .RellenarPrimerRegistro = True


                ' The record's id column is mapped with the extra True argument, the same way
                ' IdPresupuestoPartida is mapped for the partidas below.
                .Add(NombreIdRegistro, NombreId, True)

                ' Id 0 is taken as a new budget. Its number comes from the first row's Numero
                ' column of that procedure and overwrites whatever the textbox held, so the value
                ' mapped to @Numero below is the fetched one.
                If Id = 0 Then
                    dtResultado = [Select]("up_fe_Presupuestos_Select_SiguienteNumero")
                    PonerValor(CStr(dtResultado.Rows(0).Item("Numero")), uxtxtNumeroPresupuesto)
                End If

                .Add(uxfndClientes.NombreCampo, uxfndClientes.NombreParametro).Valor = uxfndClientes.Valor

                .Add("Numero", "@Numero").Valor = uxtxtNumeroPresupuesto.Text.Trim
                .Add("Fecha", "@Fecha").Valor = uxpckFecha.Value
                .Add("IdTipoPresupuesto", "@IdTipoPresupuesto").Valor = uxcmbTipoPresupuesto.SelectedValue
                .Add("IdTipoProducto", "@IdTipoProducto").Valor = uxcmbTipoProducto.SelectedValue
                .Add("IdDelegacion", "@IdDelegacion").Valor = uxcmbDelegacion.SelectedValue
                .Add("IdConsultor", "@IdConsultor").Valor = uxfndConsultor.Valor
                .Add("IdTipoEstadoPresupuesto", "@IdTipoEstadoPresupuesto").Valor = uxcmbTipoEstadoPresupuesto.SelectedValue
                .Add("FechaEstado", "@FechaEstado").Valor = uxpckFechaEstado.Value
                .Add("IdAccionFormativa", "@IdAccionFormativa").Valor = uxfndAccionFormativa.Valor
                ' The same field is the limit checked in Validacion for the management percentage,
                ' so the limit that was checked is also stored with the budget.
                .Add("PorcentajeMaximoGestion", "@PorcentajeMaximoGestion").Valor = dbPorcentajeMaximoGestion

                .Add("Observaciones", "@Observaciones").Valor = uxtxtObservaciones.Valor

                'grabar Crédito disponible
                If uxchkCreditoDisponible.Checked Then
                    .Add("FechaCreditoDisponible", "@FechaCreditoDisponible").Valor = uxpckCreditoDisponible.Value
                    .Add("CreditoDisponible", "@CreditoDisponible").Valor = uxnumCreditoDisponible.Value
                Else
                    .Add("FechaCreditoDisponible", "@FechaCreditoDisponible").Valor = DBNull.Value
                    .Add("CreditoDisponible", "@CreditoDisponible").Valor = DBNull.Value
                End If

                'Nuevos campos Añadidos 04/12/2008
                .Add(uxtxtFacturaImparticion.NombreCampo, uxtxtFacturaImparticion.NombreParametro).Valor = uxtxtFacturaImparticion.Valor
                .Add(uxtxtFacturaOrganizacion.NombreCampo, uxtxtFacturaOrganizacion.NombreParametro).Valor = uxtxtFacturaOrganizacion.Valor
                .Add(uxnumHorasJornadaLaboral.NombreCampo, uxnumHorasJornadaLaboral.NombreParametro).Valor = uxnumHorasJornadaLaboral.Valor
                .Add(uxnumNumeroAlumnos.NombreCampo, uxnumNumeroAlumnos.NombreParametro).Valor = uxnumNumeroAlumnos.Valor
                ' The typed text of the combo is sent rather than its selected value, so a cost
                ' the user enters by hand is saved. Validacion only lets it through when that text
                ' is numeric.
                .Add(uxcmbCosteMedioHora.NombreCampo, uxcmbCosteMedioHora.NombreParametro).Valor = uxcmbCosteMedioHora.ComboBox.Text

                .Add(uxtxtLugarImparticion.NombreCampo, uxtxtLugarImparticion.NombreParametro).Valor = uxtxtLugarImparticion.Valor

                'grabar Número de jornadas
                .Add("NumeroJornadas", "@NumeroJornadas").Valor = uxnumNumeroJornadas.Value

                'grabar Tipo de forma de pago
                .Add(uxcmbTipoFormaPago.NombreCampo, uxcmbTipoFormaPago.NombreParametro).Valor = uxcmbTipoFormaPago.Valor

                '20090630
                'Nuevos Campos Añadidos 30/06/09
                .Add(uxcmbComunidad.NombreCampo, uxcmbComunidad.NombreParametro).Valor = uxcmbComunidad.Valor

                ' Unlike its neighbours, this one uses a literal parameter name instead of the
                ' control's NombreParametro, and the value is trimmed.
                .Add(uxtxtCodigoInterno.NombreCampo, "@CodigoInterno").Valor = uxtxtCodigoInterno.Valor.Trim

                .Add(uxcmbTipoServicio.NombreCampo, uxcmbTipoServicio.NombreParametro).Valor = uxcmbTipoServicio.Valor
                .Add(uxcmbTipoEnvioClaves.NombreCampo, uxcmbTipoEnvioClaves.NombreParametro).Valor = uxcmbTipoEnvioClaves.Valor
                .Add(uxtxtCodigoGrupoCliente.NombreCampo, uxtxtCodigoGrupoCliente.NombreParametro).Valor = uxtxtCodigoGrupoCliente.Valor.Trim
                .Add(uxtxtNotas.NombreCampo, uxtxtNotas.NombreParametro).Valor = uxtxtNotas.Valor.Trim
                .Add(uxcmbEnviarInformeConexionesCliente.NombreCampo, uxcmbEnviarInformeConexionesCliente.NombreParametro).Valor = uxcmbEnviarInformeConexionesCliente.Valor
                .Add(uxcmbEnviarEmailConexionAlumnos.NombreCampo, uxcmbEnviarEmailConexionAlumnos.NombreParametro).Valor = uxcmbEnviarEmailConexionAlumnos.Valor

                .Add(uxcmbPersonalTecnicoGestion.NombreCampo, uxcmbPersonalTecnicoGestion.NombreParametro).Valor = uxcmbPersonalTecnicoGestion.Valor


                '20090831
                .Add(uxcmbFacturable.NombreCampo, uxcmbFacturable.NombreParametro).Valor = uxcmbFacturable.Valor

                ' When the combo is hidden, no mapping is added at all, so this parameter is not
                ' sent rather than being sent empty.
                If uxcmbRecibidoFichaFGC.Visible Then
                    .Add(uxcmbRecibidoFichaFGC.NombreCampo, uxcmbRecibidoFichaFGC.NombreParametro).Valor = uxcmbRecibidoFichaFGC.Valor
                End If


                ' The VAT for registration and facilitation is only sent for the mixed tailored
                ' classroom product type.
                If CInt(uxcmbTipoProducto.SelectedValue) = TipoProductoCurso.AccionFormativaMixtaMedidaAula Then
                    .Add(uxcmbIvaMatriculacionDinamizacion.NombreCampo, uxcmbIvaMatriculacionDinamizacion.NombreParametro).Valor = uxcmbIvaMatriculacionDinamizacion.Valor
                End If


                'Grabamos los precios/importes en función del tipo de presupuesto
                Select Case CInt(uxcmbTipoPresupuesto.SelectedValue)
                    Case TipoPresupuesto.Catalogo
                        .Add("PrecioAlumno", "@PrecioAlumno").Valor = uxnumPrecioAlumnoCatalogo.Value
                        .Add("PorcentajeDescuento", "@PorcentajeDescuento").Valor = uxnumPorcentajeDescuento.Value

                    Case TipoPresupuesto.AccionAMedida
                        .Add("PorcentajeMargen", "@PorcentajeMargen").Valor = uxnumPorcentajeMargen.Value

                        'Añadido 03/06/2008 > Se graba lo mismo que en el presupuesto
                        .Add(uxnumDescuento.NombreCampo, uxnumDescuento.NombreParametro).Valor = uxnumDescuento.Valor
                        .Add(uxtxtPrecioFinalMedida.NombreCampo, uxtxtPrecioFinalMedida.NombreParametro).Valor = uxtxtPrecioFinalMedida.Valor

                    Case TipoPresupuesto.GastionBonificacion
                        .Add("PrecioAlumno", "@PrecioAlumno").Valor = uxnumPrecioAlumnoGestionBonificacion.Value
                        .Add("PrecioImparticion", "@PrecioImparticion").Valor = uxnumPrecioImparticion.Value
                        .Add(uxcmbIva.NombreCampo, uxcmbIva.NombreParametro).Valor = uxcmbIva.Valor
                End Select


                ' For these four tailored or agreement product types, the bonifiable and
                ' non-recoverable amounts are saved as 0 whatever the textboxes show. All other
                ' products send the textbox values.
                If (CInt(uxcmbTipoProducto.SelectedValue) = TipoProductoCurso.AccionFormativaMedidaAula Or _
                       CInt(uxcmbTipoProducto.SelectedValue) = TipoProductoCurso.AccionFormativaMedidaEmpresa Or _
                        CInt(uxcmbTipoProducto.SelectedValue) = TipoProductoCurso.Garrotia_ConvenioColaboracion2017 Or _
                        CInt(uxcmbTipoProducto.SelectedValue) = TipoProductoCurso.AccionFormativaMixtaMedidaAula) Then
                    .Add(uxtxtImporteBonificable.NombreCampo, uxtxtImporteBonificable.NombreParametro).Valor = 0
                    .Add(uxtxtImporteNoRecuperable.NombreCampo, uxtxtImporteNoRecuperable.NombreParametro).Valor = 0
                Else
                    .Add(uxtxtImporteBonificable.NombreCampo, uxtxtImporteBonificable.NombreParametro).Valor = uxtxtImporteBonificable.Valor
                    .Add(uxtxtImporteNoRecuperable.NombreCampo, uxtxtImporteNoRecuperable.NombreParametro).Valor = uxtxtImporteNoRecuperable.Valor
                End If

                ' Actualiza sends the mappings collected above through the insert or update
                ' procedure configured at the start of this block.
                .Actualiza()
            End With

            ' The Id is read from the first row after saving, so the partidas and history steps
            ' below use the key that row holds once Actualiza returns.
            Id = myDataTable.Rows(0).Item(NombreIdRegistro)

            ' A fresh gestor is created so none of the budget's column mappings or procedures
            ' carry over to the partidas save.
            gestor = New GestorEnlaces

            'Grabación de las partidas si es Acción Formativa a medida
            ActualizaValorRegistro(myDataTablePartidas, "IdPresupuesto", Id)

            ' Only tailored budgets keep partidas. They are saved row by row through the update,
            ' delete and insert procedures. Any other type deletes all partidas stored for this
            ' Id, so switching a budget away from AccionAMedida drops its line items.
            If CInt(uxcmbTipoPresupuesto.SelectedValue) = TipoPresupuesto.AccionAMedida Then
                With gestor
                    .ProcedimientoUpdate = "up_fe_Presupuestos_Partidas_Update"
                    .ProcedimientoDelete = "up_fe_Presupuestos_Partidas_Delete"
                    .ProcedimientoInsert = "up_fe_Presupuestos_Partidas_Insert"

                    .LlamarAcceptChanges = False

                    .Add("IdPresupuestoPartida", "@IdPresupuestoPartida", True)
                    .Add("IdPresupuesto", "@IdPresupuesto")
                    .Add("IdTipoPartida", "@IdTipoPartida")
                    .Add("IdManual", "@IdManual")
                    .Add("IdPartida", "@IdPartida")
                    .Add("Descripcion", "@Descripcion")
                    .Add("Precio", "@Precio")
                    .Add("IdTipoTarifa", "@IdTipoTarifa")
                    .Add("Cantidad", "@Cantidad")
                    ' @IdIdentidad is not a column of the partidas table. It is passed alongside
                    ' the column mappings from the global identity value.
                    .ParametrosExtra.Add("@IdIdentidad", GLOBAL_IdIdentidad)
                    .DataSource = myDataTablePartidas

                    .Actualiza()
                End With
            Else
                Execute("up_fe_Presupuestos_Partidas_Delete_IdPresupuesto", "IdPresupuesto", Id)
            End If

            'Guardamos histórico si hay curso asociado
            If bCursoAsociado Then
                HistoricoGuardar(ModuloHistoricoFE.PRESUPUESTO, Id, myDataTable, GLOBAL_IdUsuario, GLOBAL_IdTipoUsuario, uxtxtNumeroPresupuesto.Text)

                If CInt(uxcmbTipoPresupuesto.SelectedValue) = TipoPresupuesto.AccionAMedida AndAlso myDataTablePartidas.Rows.Count > 0 Then
                    HistoricoGuardar(ModuloHistoricoFE.PRESUPUESTO_PARTIDAS, Id, myDataTablePartidas, GLOBAL_IdUsuario, GLOBAL_IdTipoUsuario, uxtxtNumeroPresupuesto.Text)
                End If
            End If

            ' Close runs inside the Try, so the cursor reset after it only happens when closing
            ' succeeds. The catch below resets the cursor otherwise.
            OnFinGuardado()
            Close()

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The result starts True and each failed check sets it False without stopping, so every
    ''' invalid control is flagged in one pass and controls that became valid have their error
    ''' cleared. Any exception makes the result False.
    ''' </summary>
    Private Function Validacion() As Boolean
        Try
            Validacion = True

            If uxfndClientes.Valor = 0 Then
                uxErrorProvider.SetError(uxfndClientes, "Por favor, introduzca una entidad impartidora.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxfndClientes, String.Empty)
            End If

            If String.IsNullOrEmpty(uxtxtNumeroPresupuesto.Text) Then
                uxErrorProvider.SetError(uxtxtNumeroPresupuesto, "Por favor, introduzca un número de presupuesto.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxtxtNumeroPresupuesto, String.Empty)
            End If

            If uxcmbTipoPresupuesto.SelectedIndex = -1 Then
                uxErrorProvider.SetError(uxcmbTipoPresupuesto, "Por favor, introduzca un tipo de presupuesto.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxcmbTipoPresupuesto, String.Empty)
            End If

            If uxcmbTipoProducto.SelectedIndex = -1 Then
                uxErrorProvider.SetError(uxcmbTipoProducto, "Por favor, introduzca un tipo de producto.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxcmbTipoProducto, String.Empty)

                ' Outside GastionBonificacion budgets, the GestionBonificacion product is
                ' rejected. That product is only valid when the budget type selects it, which the
                ' type handler below does automatically.
                If CInt(uxcmbTipoPresupuesto.SelectedValue) <> TipoPresupuesto.GastionBonificacion Then
                    If CInt(uxcmbTipoProducto.SelectedValue) = TipoProductoCurso.GestionBonificacion Then
                        uxErrorProvider.SetError(uxcmbTipoProducto, "Por favor, introduzca un tipo de producto válido para el presupuesto.")
                        Validacion = False
                    Else
                        uxErrorProvider.SetError(uxcmbTipoProducto, String.Empty)
                    End If
                End If
            End If

            If uxcmbDelegacion.SelectedIndex = -1 Then
                uxErrorProvider.SetError(uxcmbDelegacion, "Por favor, introduzca una delegación.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxcmbDelegacion, String.Empty)
            End If

            ' The consultor is required, and an empty finder value counts as 0 and fails.
            If CInt(IsNullOrNothing(uxfndConsultor.Valor, 0)) = 0 Then
                uxErrorProvider.SetError(uxfndConsultor, "Por favor, introduzca un consultor.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxfndConsultor, String.Empty)
            End If

            If uxcmbComunidad.ComboBox.SelectedIndex = -1 Then
                uxErrorProvider.SetError(uxcmbComunidad, "Por favor, introduzca una comunidad.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxcmbComunidad, String.Empty)
            End If

            If uxcmbTipoEstadoPresupuesto.SelectedIndex = -1 Then
                uxErrorProvider.SetError(uxcmbTipoEstadoPresupuesto, "Por favor, introduzca un estado del presupuesto.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxcmbTipoEstadoPresupuesto, String.Empty)
            End If

            If CInt(IsNullOrNothing(uxfndAccionFormativa.Valor, 0)) = 0 Then
                uxErrorProvider.SetError(uxfndAccionFormativa, "Por favor, introduzca una acción.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxfndAccionFormativa, String.Empty)
            End If

            If uxcmbTipoFormaPago.ComboBox.SelectedIndex = -1 Then
                uxErrorProvider.SetError(uxcmbTipoFormaPago, "Por favor, introduzca una forma de pago.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxcmbTipoFormaPago, String.Empty)
            End If

            ' For bonification budgets, a zero course price is rejected first. This also keeps the
            ' percentage below from dividing by zero. With Option Strict Off, the textbox texts
            ' are converted implicitly for the arithmetic.
            If CInt(uxcmbTipoPresupuesto.SelectedValue) = TipoPresupuesto.GastionBonificacion Then
                'Importe curso a 0
                If uxtxtPrecioFinalGB.Text = 0 Then
                    uxErrorProvider.SetError(uxlblPrecioCurso, "El precio del curso no puede ser igual a 0.")
                    Validacion = False

                Else
                    uxErrorProvider.SetError(uxlblPrecioCurso, String.Empty)


                    'Porcentaje de coste Gestion
                    If uxtxtImporteTotalGestionBonificacion.Text / uxtxtPrecioFinalGB.Text * 100 > dbPorcentajeMaximoGestion Then
                        uxErrorProvider.SetError(uxlblPorcentajeCostes, "El % gestión no debe ser superior a un " & dbPorcentajeMaximoGestion & "%.")
                        Validacion = False
                    Else
                        uxErrorProvider.SetError(uxlblPorcentajeCostes, String.Empty)
                    End If
                End If
            End If

            ' This is the last check. Exit Function returns the False already set, and no later
            ' check is skipped. The text must convert as a number for the save handler to send it.
            If Not IsNumeric(uxcmbCosteMedioHora.ComboBox.Text) OrElse uxcmbCosteMedioHora.ComboBox.Text = String.Empty Then
                uxErrorProvider.SetError(uxcmbCosteMedioHora, "Por favor, introduzca el coste medio de la hora.")
                Validacion = False
                Exit Function
            Else
                uxErrorProvider.SetError(uxcmbCosteMedioHora, String.Empty)
            End If

        Catch ex As Exception
            Validacion = False
            Log(ex, Me)
        End Try
    End Function

    Private Sub uxcmbTipo_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxcmbTipo.SelectedValueChanged
        Try
            ' The old list is detached before either branch reloads the combo with a different
            ' procedure and columns.
            uxcmbTiposPartida.DataSource = Nothing

            If CInt(uxcmbTipo.Valor) = 0 Then
                uxlblTiposPartida.Text = "Tipo partida"
                uxnumPrecio.Enabled = True

                uxfndDescripcion.BotonBuscarVisible = True
                uxfndDescripcion.EscrituraLibre = True
                uxfndDescripcion.NombreParametroFiltrado = "@Descripcion"
                uxfndDescripcion.MiembroMostrar = "Descripcion"
                uxfndDescripcion.MiembroValor = "IdPartida"
                uxfndDescripcion.ProcSelect = "up_fe_Partidas_Select"

                CargaCombo(uxcmbTiposPartida, "up_fe_Tipos_Select", "Nombre", "IdTipo", "IdTipoDefinicion", ComunFE.Datos.TipoDefinicion.TiposAFTipoPartida)

            Else
                uxcmbTipoTarifa.SelectedIndex = 0

                uxlblTiposPartida.Text = "Tipo material"
                uxnumPrecio.Enabled = False

                uxfndDescripcion.BotonBuscarVisible = False
                uxfndDescripcion.EscrituraLibre = False
                uxfndDescripcion.NombreParametroFiltrado = "@Nombre"
                uxfndDescripcion.MiembroMostrar = "Nombre"
                uxfndDescripcion.MiembroValor = "IdManual"
                uxfndDescripcion.ProcSelect = "up_fe_Manuales_Select"

                CargaCombo(uxcmbTiposPartida, "up_fe_TiposMateriales_Select", "Nombre", "IdTipoMaterial")

            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted is only raised by a user selection, so loading a budget
    ''' programmatically does not wipe its consultor.
    ''' </summary>
    Private Sub uxcmbDelegacion_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxcmbDelegacion.SelectionChangeCommitted
        Try
            ' The chosen consultor is cleared because it may not belong to the new delegation.
            PonerValor(0, "", uxfndConsultor)

            ' From now on, the consultor finder only lists active consultors of the selected
            ' delegation.
            uxfndConsultor.ParametrosSelect.Parametros.Clear()
            uxfndConsultor.ParametrosSelect.Parametros.Add("@Activo", 1)
            uxfndConsultor.ParametrosSelect.Parametros.Add("@IdDelegacion", uxcmbDelegacion.SelectedValue)
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Only the price group for the current budget type is shown, and the formative-action finder
    ''' is filtered to match that type.
    ''' </summary>
    Private Sub uxcmbTipoPresupuesto_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxcmbTipoPresupuesto.SelectedIndexChanged
        Try
            uxgrpAccionCatalogo.SuspendLayout()
            uxgrpAccionAMedida.SuspendLayout()
            uxgrpGestionBonificacion.SuspendLayout()

            ' The mixed tailored classroom product forces the catalogue group even for a tailored
            ' budget, because this test is evaluated before the AccionAMedida branch.
            If CInt(uxcmbTipoPresupuesto.SelectedValue) = TipoPresupuesto.Catalogo Or CInt(uxcmbTipoProducto.SelectedValue) = TipoProductoCurso.AccionFormativaMixtaMedidaAula Then
                uxgrpAccionCatalogo.Visible = True
                uxgrpAccionAMedida.Visible = False
                uxgrpGestionBonificacion.Visible = False

                uxcmbTipoProducto.Enabled = True

                uxfndAccionFormativa.ParametrosSelect.Parametros.Clear()
                uxfndAccionFormativa.ParametrosSelect.Parametros.Add("@IdTipoAccionFormativa", TipoAccionFormativa.Catalogo)

            ElseIf CInt(uxcmbTipoPresupuesto.SelectedValue) = TipoPresupuesto.AccionAMedida Then
                uxgrpAccionCatalogo.Visible = False
                uxgrpAccionAMedida.Visible = True
                uxgrpGestionBonificacion.Visible = False
                uxcmbTipoProducto.Enabled = True

                uxfndAccionFormativa.ParametrosSelect.Parametros.Clear()
                uxfndAccionFormativa.ParametrosSelect.Parametros.Add("@IdTipoAccionFormativa", TipoAccionFormativa.AMedida)

            ElseIf CInt(uxcmbTipoPresupuesto.SelectedValue) = TipoPresupuesto.GastionBonificacion Then
                uxgrpAccionCatalogo.Visible = False
                uxgrpAccionAMedida.Visible = False
                uxgrpGestionBonificacion.Visible = True

                ' The product combo is locked to GestionBonificacion, which keeps the product
                ' check in Validacion satisfied. This branch leaves the formative-action filter as
                ' it was set by the previous type.
                uxcmbTipoProducto.Enabled = False
                uxcmbTipoProducto.SelectedValue = TipoProductoCurso.GestionBonificacion
            End If

            ' The imparting invoice is only recalculated once bCargado is set, so selection
            ' changes made while the form is still loading do not trigger it.
            If bCargado Then CalculaFacturaImparticion()

            uxgrpAccionCatalogo.ResumeLayout()
            uxgrpAccionAMedida.ResumeLayout()
            uxgrpGestionBonificacion.ResumeLayout()
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

End Class
