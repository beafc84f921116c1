' Edits one record of an entity table, either a new one or an existing one looked up by Id, along
' with three child grids for landline phones, fax numbers and emails. On load, the form fills the
' combos, copies the record's columns into the controls and points each grid's select parameters
' at the record. On save, it asks for confirmation and validates. It then writes the header
' through GestorEnlaces, reads back the resulting Id and only then saves the grids, so the child
' rows always carry the parent's key. The country combo decides whether a province can be entered.
Imports Recursos.Comun
Imports Recursos.Comun.Datos
Imports Recursos.Comun.Eventos
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.ControlErrores
Imports Recursos.Declaraciones

Public Class EntidadesImpartidorasModiForm

    ''' <summary>
    ''' Holds the record loaded on open, or no rows for a new record. GestorEnlaces writes through
    ''' this same table on save, and row 0 is where the saved Id is read back.
    ''' </summary>
    Private myDataTable As DataTable

    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            'Cargamos los iconos del formulario
            CargaIconos(Me)
            'Seleccionar el valor correcto del combo
            AddHandler uxcmbPais.KeyPress, AddressOf Recursos.Comun.Eventos.ComboEscribe
            AddHandler uxcmbProvincia.KeyPress, AddressOf Recursos.Comun.Eventos.ComboEscribe

            'Cargamos los combos del formulario 
            CargaCombo(uxcmbTipoDocumento, "up_fx_Tipos_Select", "Nombre", "IdTipo", "@IdTipoDefinicion", 4)
            RecursosFE.ComunFE.Datos.CargaPaises(uxcmbPais)
            RecursosFE.ComunFE.Datos.CargaProvincias(uxcmbProvincia)
            ' Leaves the province empty, so a new record with no rows starts with no province
            ' selected.
            uxcmbProvincia.SelectedValue = DBNull.Value
            'Cargamos los datos actuales 
            myDataTable = [Select](ProcSelect, NombreId, CStr(Id))
            If myDataTable.Rows.Count > 0 Then
                With myDataTable.Rows(0)
                    PonerValor(.Item("IdTipoDocumento"), uxcmbTipoDocumento)
                    PonerValor(.Item("NumeroDocumento"), uxtxtNumeroDocumento)
                    PonerValor(.Item("RazonSocial"), uxtxtRazonSocial)
                    PonerValor(.Item("Direccion"), uxtxtDireccion)
                    PonerValor(.Item("CodigoPostal"), uxtxtCodigoPostal)
                    PonerValor(.Item("Poblacion"), uxtxtPoblacion)
                    ' The country is assigned before the province. If this assignment fires the
                    ' country handler, that handler's reset of the province happens first, and the
                    ' stored IdProvincia then overwrites it.
                    PonerValor(.Item("IdPais"), uxcmbPais)
                    PonerValor(.Item("IdProvincia"), uxcmbProvincia)
                    PonerValor(.Item("PersonaContacto"), uxtxtPersonaContacto)
                End With
            End If

            ' The grids must know the owning record's Id and owner type before they query. For a
            ' new record, they query with whatever Id holds at this point.
            uxgrdTelefonoFijo.ParametrosSelect.Parametros("@IdPropietario").Value = Id
            uxgrdFax.ParametrosSelect.Parametros("@IdPropietario").Value = Id
            uxgrdEmail.ParametrosSelect.Parametros("@IdPropietario").Value = Id

            uxgrdTelefonoFijo.ParametrosSelect.Parametros("@IdTipoPropietario").Value = RecursosFE.ComunFE.Datos.TipoPropietario.EntidadesImpartidoras
            uxgrdFax.ParametrosSelect.Parametros("@IdTipoPropietario").Value = RecursosFE.ComunFE.Datos.TipoPropietario.EntidadesImpartidoras
            uxgrdEmail.ParametrosSelect.Parametros("@IdTipoPropietario").Value = RecursosFE.ComunFE.Datos.TipoPropietario.EntidadesImpartidoras

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click
        ' The manager wraps myDataTable, so Actualiza acts on the same row that was loaded, or on
        ' a new first row when there was none.
        Dim myGestor As New GestorEnlaces(myDataTable)
        Try
            Cursor = Cursors.WaitCursor

            'Preguntamos si desea guardar los cambios.
            If MsgBox("¿Confirma que desea guardar los datos?", _
                      MsgBoxStyle.Question + _
                       MsgBoxStyle.YesNo, _
                       "Confirmación") <> MsgBoxResult.Yes Then

                Cursor = Cursors.Default
                Exit Sub

            End If
            'Añadimos las validaciones necesarias.
            If Not Validacion() Then
                Cursor = Cursors.Default
                Exit Sub
            End If


            'Añadimos las condiciones del GestorEnlaces.
            'Crea o cambia un registro de la tabla (por ejemplo tFe)
            myGestor.ProcedimientoInsert = ProcInsert
            myGestor.ProcedimientoUpdate = ProcUpdate

            'Creamos un nuevo registro.
            myGestor.RellenarPrimerRegistro = True

            'Añadimos los valores de los controles.
            myGestor.Add(NombreIdRegistro, NombreId, True)
            myGestor.Add("IdTipoDocumento", "@IdTipoDocumento").Valor = uxcmbTipoDocumento.SelectedValue
            myGestor.Add("NumeroDocumento", "@NumeroDocumento").Valor = uxtxtNumeroDocumento.Text
            myGestor.Add("RazonSocial", "@RazonSocial").Valor = uxtxtRazonSocial.Text
            myGestor.Add("Direccion", "@Direccion").Valor = uxtxtDireccion.Text
            myGestor.Add("CodigoPostal", "@CodigoPostal").Valor = uxtxtCodigoPostal.Text
            myGestor.Add("Poblacion", "@Poblacion").Valor = uxtxtPoblacion.Text
            myGestor.Add("IdPais", "@IdPais").Valor = uxcmbPais.SelectedValue
            ' A disabled province combo, which means a country other than Spain, is sent as a
            ' database null and not as the last selected value.
            myGestor.Add("IdProvincia", "@IdProvincia").Valor = IIf(uxcmbProvincia.Enabled, uxcmbProvincia.SelectedValue, DBNull.Value)
            myGestor.Add("PersonaContacto", "@PersonaContacto").Valor = uxtxtPersonaContacto.Text


            myGestor.Add("IdIdentidad", "@IdIdentidad").Valor = GLOBAL_IdIdentidad
            'Ejecutamos el Guardar.
            myGestor.Actualiza()
            ' Read only after Actualiza, because for a new record the key exists only once it has
            ' been inserted. The grids below depend on it.
            Id = myDataTable.Rows(0).Item(NombreIdRegistro)

            ' These are defaults for the grids' save parameters, so every new phone, fax or email
            ' row is linked to this record, its owner type and the current identity.
            uxgrdTelefonoFijo.ParametrosGuardar.Parametros("@IdPropietario").ValorPorDefecto = Id
            uxgrdFax.ParametrosGuardar.Parametros("@IdPropietario").ValorPorDefecto = Id
            uxgrdEmail.ParametrosGuardar.Parametros("@IdPropietario").ValorPorDefecto = Id

            uxgrdTelefonoFijo.ParametrosGuardar.Parametros("@IdTipoPropietario").ValorPorDefecto = RecursosFE.ComunFE.Datos.TipoPropietario.EntidadesImpartidoras
            uxgrdFax.ParametrosGuardar.Parametros("@IdTipoPropietario").ValorPorDefecto = RecursosFE.ComunFE.Datos.TipoPropietario.EntidadesImpartidoras
            uxgrdEmail.ParametrosGuardar.Parametros("@IdTipoPropietario").ValorPorDefecto = RecursosFE.ComunFE.Datos.TipoPropietario.EntidadesImpartidoras

            uxgrdTelefonoFijo.ParametrosGuardar.Parametros("@IdIdentidad").ValorPorDefecto = GLOBAL_IdIdentidad
            uxgrdFax.ParametrosGuardar.Parametros("@IdIdentidad").ValorPorDefecto = GLOBAL_IdIdentidad
            uxgrdEmail.ParametrosGuardar.Parametros("@IdIdentidad").ValorPorDefecto = GLOBAL_IdIdentidad

            ' The grids are saved after the header, because their rows reference the Id obtained
            ' above. If a grid fails, the exception is logged and the form stays open.
            uxgrdTelefonoFijo.GuardaDatos()
            uxgrdFax.GuardaDatos()
            uxgrdEmail.GuardaDatos()

            ' Notifies listeners and closes only after the header and all three grids have saved
            ' without an exception.
            OnFinGuardado()
            Close()

            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Checks every required field instead of stopping at the first failure, so all the error marks
    ''' appear together. A valid field has its mark cleared. A text of only spaces passes the
    ''' company name check. Any exception counts as invalid.
    ''' </summary>
    Private Function Validacion() As Boolean
        Try
            Validacion = True

            'El campo ‘Razón social’ es obligatorio. 
            If String.IsNullOrEmpty(uxtxtRazonSocial.Text) Then
                uxErrorProvider.SetError(uxtxtRazonSocial, "Por favor, introduzca la razón social.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxtxtRazonSocial, "")
            End If

            'El campo ‘Tipo de documento de identificación’ es obligatorio. 
            If CogeRegistroActual(uxcmbTipoDocumento) Is Nothing Then
                uxErrorProvider.SetError(uxcmbTipoDocumento, "Por favor, seleccione el tipo de documento de identificación.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxcmbTipoDocumento, "")
            End If
            'El campo ‘Pais’ es obligatorio. 
            If CogeRegistroActual(uxcmbPais) Is Nothing Then
                uxErrorProvider.SetError(uxcmbPais, "Por favor, seleccione el país.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxcmbPais, "")
            End If
        Catch ex As Exception
            Validacion = False
            Log(ex, Me)
        End Try

    End Function


    Private Sub uxcmbPais_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxcmbPais.SelectedIndexChanged

        ' Runs whenever the country selection changes, including changes made by code while the
        ' form loads.
        Dim drActual As DataRow = CogeRegistroActual(uxcmbPais)

        ' A null IdPais counts as 0. The province is enabled only when the id equals the Spain
        ' value. For example, choosing any other country disables it and sets its index to -1,
        ' which makes the save send null.
        If drActual IsNot Nothing AndAlso CInt(IsNull(drActual.Item("IdPais"), 0)) = RecursosFE.ComunFE.Datos.Paises.Espana Then
            uxlblProvincia.Enabled = True
            uxcmbProvincia.Enabled = True
            If uxcmbProvincia.Items.Count > 0 Then
                ' Selects the first province by default so the enabled combo is never left empty.
                uxcmbProvincia.SelectedIndex = 0
            End If
        Else
            uxlblProvincia.Enabled = False
            uxcmbProvincia.Enabled = False
            uxcmbProvincia.SelectedIndex = -1
        End If


    End Sub
End Class
