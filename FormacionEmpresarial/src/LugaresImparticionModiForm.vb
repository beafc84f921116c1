' Loads one record into the form's controls, saves it, and then saves its landline, fax and email
' contact grids. The Load handler fills the combos and reads the record by Id into myDataTable.
' The same table is later handed to GestorEnlaces when Save is clicked. The save runs in this
' order: confirm, validate, write the main record, read its Id back, give that Id to the three
' grids, save the grids, raise OnFinGuardado, then close. The grids must be saved after the main
' record because a new record has no Id until it is written.
Imports Recursos
Imports Recursos.Comun.Datos
Imports Recursos.Comun.Validaciones
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.Eventos
Public Class LugaresImparticionModiForm
    Inherits GalvaraFormModi

#Region "Atributos de módulo"
    ''' <summary>
    ''' Filled only by the Load handler. uxbtnGuardar_Click builds GestorEnlaces on it and reads the
    ''' saved Id from its first row, so Load must have run before a save.
    ''' </summary>
    Private myDataTable As DataTable
    ''' <summary>
    ''' Zero means no preset entity. A non-zero value must be set before the form loads; Load then
    ''' preselects that entity and locks its combo.
    ''' </summary>
    Private iIdEntidadImpartidora As Integer
#End Region
    Public Property IdEntidadImpartidora() As Integer
        Get
            Return iIdEntidadImpartidora
        End Get
        Set(ByVal value As Integer)
            iIdEntidadImpartidora = value
        End Set
    End Property
#Region "Load formulario"
    ''' <summary>
    ''' Any exception here is logged and the form stays open with whatever was filled so far.
    ''' </summary>
    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            'Cargo los iconos:
            CargaIconos(Me)
            'Gestion del teclado en las combos
            AddHandler uxcmbEntidadImpartidora.KeyPress, AddressOf ComboEscribe
            AddHandler uxcmbPais.KeyPress, AddressOf ComboEscribe
            AddHandler uxcmbProvincia.KeyPress, AddressOf ComboEscribe

            'Relleno los combos:
            CargaCombo(uxcmbEntidadImpartidora, "up_fe_EntidadesImpartidoras_Select", "RazonSocial", "IdEntidadImpartidora")
            CargaCombo(uxcmbTipoDocumento, "up_fx_Tipos_Select", "Nombre", "IdTipo", "@IdTipoDefinicion", 4)
            RecursosFE.ComunFE.Datos.CargaPaises(uxcmbPais)
            RecursosFE.ComunFE.Datos.CargaProvincias(uxcmbProvincia)
            ' Leaves no province selected until the record's own values are applied below.
            uxcmbProvincia.SelectedValue = DBNull.Value

            If iIdEntidadImpartidora <> 0 Then

                uxcmbEntidadImpartidora.SelectedValue = iIdEntidadImpartidora
                'Si se inserta en el contexto de una entidad no es necesario modificar la realción
                'entidad-identificador.
                uxcmbEntidadImpartidora.Enabled = False
            End If

            ' If no row comes back, the controls keep their defaults. The empty table is still
            ' kept and used by the save.
            myDataTable = [Select](ProcSelect, NombreId, CStr(Id))
            With myDataTable
                If .Rows.Count > 0 Then
                    With .Rows(0)
                        PonerValor(.Item("IdTipoDocumento"), uxcmbTipoDocumento)
                        PonerValor(.Item("NumeroDocumento"), uxtxtNumeroDocumento)
                        PonerValor(.Item("RazonSocial"), uxtxtRazonSocial)
                        PonerValor(.Item("Direccion"), uxtxtDireccion)
                        PonerValor(.Item("CodigoPostal"), uxtxtCodigoPostal)
                        PonerValor(.Item("Poblacion"), uxtxtPoblacion)
                        PonerValor(.Item("IdPais"), uxcmbPais)
                        ' The province is set after the country. If setting the country raises
                        ' uxcmbPais_SelectedIndexChanged, that handler resets the province box, so
                        ' doing these in the other order would lose the stored province.
                        PonerValor(.Item("IdProvincia"), uxcmbProvincia)
                        PonerValor(.Item("PersonaContacto"), uxtxtPersonaContacto)
                    End With
                End If
            End With
            'Establezco el propietario de los datos de contacto.
            '@IdPropietario
            uxgrdTelefonoFijo.ParametrosSelect.Parametros.Item("@IdPropietario").Value = Id
            ' Each grid reads only the contacts whose owner Id and owner type match this record.
            uxgrdFax.ParametrosSelect.Parametros.Item("@IdPropietario").Value = Id
            uxgrdEmail.ParametrosSelect.Parametros.Item("@IdPropietario").Value = Id
            '@IdTipoPropietario
            uxgrdTelefonoFijo.ParametrosSelect.Parametros.Item("@IdTipoPropietario").Value = RecursosFE.ComunFE.Datos.TipoPropietario.LugaresImparticion
            uxgrdFax.ParametrosSelect.Parametros.Item("@IdTipoPropietario").Value = RecursosFE.ComunFE.Datos.TipoPropietario.LugaresImparticion
            uxgrdEmail.ParametrosSelect.Parametros.Item("@IdTipoPropietario").Value = RecursosFE.ComunFE.Datos.TipoPropietario.LugaresImparticion

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub
#End Region

#Region "Guardado de datos"
    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click
        ' Bound to the table loaded in Load, so the write uses that table's first row.
        Dim gEnlace As New GestorEnlaces(myDataTable)
        Try
            ' The cursor is put back on each early exit below as well as after a successful save.
            Me.Cursor = Cursors.WaitCursor

            'Confirmación de guardado
            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            'Validación de datos
            If Validacion() = False Then
                'Toda validación defectuosa debe mostrar mediante el 
                'ErrorProvider el correspondiente mensaje de error,
                'y establecer un valor False a la función.
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            With gEnlace
                .ProcedimientoInsert = ProcInsert
                .ProcedimientoUpdate = ProcUpdate
                .RellenarPrimerRegistro = True

                .Add(NombreIdRegistro, NombreId, True)
                .Add("IdTipoDocumento", "@IdTipoDocumento").Valor = uxcmbTipoDocumento.SelectedValue
                .Add("NumeroDocumento", "@NumeroDocumento").Valor = uxtxtNumeroDocumento.Text
                .Add("RazonSocial", "@RazonSocial").Valor = uxtxtRazonSocial.Text
                .Add("Direccion", "@Direccion").Valor = uxtxtDireccion.Text
                .Add("CodigoPostal", "@CodigoPostal").Valor = uxtxtCodigoPostal.Text
                .Add("Poblacion", "@Poblacion").Valor = uxtxtPoblacion.Text
                .Add("IdPais", "@IdPais").Valor = uxcmbPais.SelectedValue
                ' When the province box is disabled (any country but Paises.Espana), DBNull is sent, so a
                ' province left over from an earlier choice is never stored.
                .Add("IdProvincia", "@IdProvincia").Valor = IIf(uxcmbProvincia.Enabled, uxcmbProvincia.SelectedValue, DBNull.Value)
                .Add("PersonaContacto", "@PersonaContacto").Valor = uxtxtPersonaContacto.Text
                ' Every saved record carries the global identity value, in the main record and in
                ' each contact grid.
                .Add("IdIdentidad", "@IdIdentidad").Valor = GLOBAL_IdIdentidad
                .Add("IdEntidadImpartidora", "@IdEntidadImpartidora").Valor = uxcmbEntidadImpartidora.SelectedValue
                ' Writes the main record through ProcInsert or ProcUpdate.
                .Actualiza()
            End With


            'Cojo el nuevo identificador del registro actual.
            Id = myDataTable.Rows(0).Item(NombreIdRegistro)
            ' These are defaults on the save parameters, not the select parameters, because the
            ' owner Id may have been created only moments ago.
            uxgrdTelefonoFijo.ParametrosGuardar.Parametros("@IdPropietario").ValorPorDefecto = Id
            uxgrdFax.ParametrosGuardar.Parametros("@IdPropietario").ValorPorDefecto = Id
            uxgrdEmail.ParametrosGuardar.Parametros("@IdPropietario").ValorPorDefecto = Id

            'Establezco el propietario de los datos de contacto.
            '@IdTipoPropietario
            uxgrdTelefonoFijo.ParametrosGuardar.Parametros("@IdTipoPropietario").ValorPorDefecto = RecursosFE.ComunFE.Datos.TipoPropietario.LugaresImparticion
            uxgrdFax.ParametrosGuardar.Parametros("@IdTipoPropietario").ValorPorDefecto = RecursosFE.ComunFE.Datos.TipoPropietario.LugaresImparticion
            uxgrdEmail.ParametrosGuardar.Parametros("@IdTipoPropietario").ValorPorDefecto = RecursosFE.ComunFE.Datos.TipoPropietario.LugaresImparticion

            '@IdIdentidad
            uxgrdTelefonoFijo.ParametrosGuardar.Parametros("@IdIdentidad").ValorPorDefecto = GLOBAL_IdIdentidad
            uxgrdFax.ParametrosGuardar.Parametros("@IdIdentidad").ValorPorDefecto = GLOBAL_IdIdentidad
            uxgrdEmail.ParametrosGuardar.Parametros("@IdIdentidad").ValorPorDefecto = GLOBAL_IdIdentidad

            ' Each grid is saved only after the main record exists. If one grid throws, the grids
            ' after it are not saved and the form stays open.
            uxgrdTelefonoFijo.GuardaDatos()
            uxgrdFax.GuardaDatos()
            uxgrdEmail.GuardaDatos()

            ' Raised before Close, so listeners are notified while the form is still open.
            OnFinGuardado()

            Me.Close()
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub
    ''' <summary>
    ''' Checks all four fields without stopping at the first failure, so every error appears at
    ''' once. A field that now passes has its old error message cleared. Any exception makes the
    ''' result False. The province is not checked here because its box may be disabled.
    ''' </summary>
    Private Function Validacion() As Boolean
        Validacion = True
        Try

            ' A combo with no current row, which CogeRegistroActual reports as Nothing, counts as
            ' not selected.
            If CogeRegistroActual(uxcmbEntidadImpartidora) Is Nothing Then
                uxErrorProvider.SetError(uxcmbEntidadImpartidora, "Por favor, seleccione la entidad impartidora.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxcmbEntidadImpartidora, "")
            End If

            ' Only empty text is rejected. A name made only of spaces passes.
            If String.IsNullOrEmpty(uxtxtRazonSocial.Text) Then
                uxErrorProvider.SetError(uxtxtRazonSocial, "Por favor, introduzca la razón social.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxtxtRazonSocial, "")
            End If

            'comprobación del tipo de documento
            If CogeRegistroActual(uxcmbTipoDocumento) Is Nothing Then
                uxErrorProvider.SetError(uxcmbTipoDocumento, "Por favor, seleccione el tipo de documento de identificación.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxcmbTipoDocumento, "")
            End If

            If CogeRegistroActual(uxcmbPais) Is Nothing Then
                uxErrorProvider.SetError(uxcmbPais, "Por favor, seleccione la país.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxcmbPais, "")
            End If

        Catch ex As Exception
            Validacion = False
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Function
    ''' <summary>
    ''' Runs whenever the selected country changes, including changes made from code during Load.
    ''' </summary>
    Private Sub uxcmbPais_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxcmbPais.SelectedIndexChanged
        Dim myRow As DataRow = CogeRegistroActual(uxcmbPais)
        ' Only IdPais Paises.Espana uses provinces. Any other country disables the province box and clears
        ' its selection. A missing row counts as 0.
        If myRow IsNot Nothing AndAlso IsNull(myRow.Item("IdPais"), 0) = CInt(RecursosFE.ComunFE.Datos.Paises.Espana) Then 'Si es de España.
            uxlblProvincia.Enabled = True
            uxcmbProvincia.Enabled = True
            ' Selects the first province in the list, so a Spanish record always starts with a
            ' province chosen.
            uxcmbProvincia.SelectedIndex = 0
        Else
            uxlblProvincia.Enabled = False
            uxcmbProvincia.Enabled = False
            ' An index of -1 clears the selection. For example, if the user picks Spain and then
            ' another country, the box is emptied and the save sends DBNull for the province.
            uxcmbProvincia.SelectedIndex = -1
        End If
    End Sub

#End Region

End Class
