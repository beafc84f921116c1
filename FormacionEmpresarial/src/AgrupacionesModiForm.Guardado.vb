' The form loads an agrupación row into its controls and, in the same partial class, validates and
' saves it together with the items assigned in five panels. The load reads myDataTable through
' ProcSelect using the form's Id. The save wraps that same table in a GestorEnlaces, writes it,
' and reads the record key back from its first row. That key is then handed to each panel before
' it saves its assigned rows, so the main record must be written before any panel. Each search
' button rebuilds one panel's query for available items, excluding the ones already assigned.
Imports Recursos
Imports Recursos.Consultas
Imports Recursos.Comun.Datos
Imports Recursos.Comun.Validaciones
Imports Recursos.Comun.ControlUX
Imports Recursos.Declaraciones
Imports System.Drawing.Imaging
Imports Recursos.Comun

Partial Public Class AgrupacionesModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    ''' <summary>
    ''' Handles MyBase.Load. Controls first get defaults for a new record; if ProcSelect returns a
    ''' row for Id, the stored values replace them.
    ''' </summary>
    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Comun.ControlUX.CargaIconos(Me)

            uxpckFecha.Value = Date.Today

            AddHandler uxtxtNumero.KeyPress, AddressOf Comun.Eventos.FiltraSoloNumeros

            uxtxtNumero.Text = DameSiguienteNumeroAgruapcion()

            ' Si el formulario es llamado en modo modificación
            ' se rellenan los datos del formulario
            ' la propiedad Id del formulario almacena el identificador del registro
            myDataTable = Comun.Datos.Select(ProcSelect, NombreId, CStr(Id))
            ' Zero rows means the form is creating a record. The controls keep their defaults, and
            ' the empty myDataTable is still the table that uxbtnGuardar_Click binds and writes.
            If myDataTable.Rows.Count > 0 Then
                With myDataTable.Rows(0)
                    PonerValor(.Item("Codigo"), uxtxtNumero)
                    PonerValor(.Item("FechaCreacion"), uxpckFecha)
                    PonerValor(.Item("Nombre"), uxtxtNombre)
                    ' This overload takes both the id and the display name, so the finder shows
                    ' the client name without another lookup.
                    PonerValor(.Item("IdClienteEntidadOrganizadora"), .Item("NombreClienteEntidadOrganizadora"), uxfndEntidadOrganizadora)
                    PonerValor(.Item("IdClientePrescriptor"), .Item("NombreClientePrescriptor"), uxfndPrescriptor)
                    PonerValor(.Item("DireccionURLCampus"), uxtxtDireccionURLCampus)
                    PonerValor(.Item("LogoCabecera"), Me.uxPictureBoxLogoCabecera)
                    PonerValor(.Item("LogoPie"), Me.uxPictureBoxLogoPie)
                    PonerValor(.Item("LogoCabeceraPrescriptor"), Me.uxPictureBoxLogoCabeceraPrescriptor)
                    PonerValor(.Item("LogoPiePrescriptor"), Me.uxPictureBoxLogoPiePrescriptor)
                End With
            End If

            ' Runs the prescriptor change handler directly with Nothing for sender and arguments.
            ' That way its effects apply once to the value loaded at 34, or to the empty finder on
            ' a new record.
            uxfndPrescriptor_IdSeleccionadoCambiado(Nothing, Nothing)

            ' Loaded after the record fields are filled.
            CargarEncuestas()

        Catch ex As Exception
            ' Any failure is logged and the form stays open with whatever fields were already
            ' filled.
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Order of the save: confirm, validate, re-mark rows for a new record, write the main record,
    ''' then save each panel with the new key, then report and close. If a panel save throws, the
    ''' main record is already written and Me.Id already holds its key, so a later save takes the Id
    ''' &lt;&gt; 0 path.
    ''' </summary>
    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click

        ' Binds to the table filled at load, so an existing record is written back through its own
        ' row.
        Dim myDatosEnlazados As New Comun.Datos.GestorEnlaces(myDataTable)
        ' Both streams are replaced by fresh ones before each logo is encoded, so the images never
        ' share buffers.
        Dim mmsImagen As New IO.MemoryStream()
        Dim mmsImagenPie As New IO.MemoryStream()

        Try
            ' The cursor is reset on every exit: both early returns, the success path and the
            ' Catch.
            Me.Cursor = Cursors.WaitCursor

            ' Se valida formulario
            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Confirmación") <> MsgBoxResult.Yes Then
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                If Not Validacion() Then
                    Me.Cursor = Cursors.Default
                    Exit Sub
                Else
                    ' Only for a new record, and only in the documentation and documents panels.
                    ' AcceptChanges first returns each row to Unchanged, which DataRow.SetAdded
                    ' requires. Every assigned row then ends up as Added, whatever state it had
                    ' before.
                    If Id = 0 Then
                        ' Se acepta el cambio para todas las filas para que 
                        ' los datos conserven sus valores originales
                        ' y no sean marcados con el estado Added
                        ' esto facilita tratar de forma independiente datos diferentes del mismo grid
                        If uxpnlDocumentacion.DataTableAsignados IsNot Nothing Then
                            For Each fila As DataRow In uxpnlDocumentacion.DataTableAsignados.Rows
                                fila.AcceptChanges()
                                fila.SetAdded()
                            Next
                        End If

                        If uxpnlDocumentos.DataTableAsignados IsNot Nothing Then
                            For Each fila As DataRow In uxpnlDocumentos.DataTableAsignados.Rows
                                fila.AcceptChanges()
                                fila.SetAdded()
                            Next
                        End If

                    End If

                End If
            End If

            ' Si todos los datos son correctos, se añade o modifica el registro, 
            ' según se haya llamado al formulario en modo inserción o modificación
            With myDatosEnlazados
                .ProcedimientoInsert = ProcInsert
                .ProcedimientoUpdate = ProcUpdate
                .RellenarPrimerRegistro = True

                .Add(NombreIdRegistro, NombreId, True)

                .Add("Codigo", "@Codigo").Valor() = uxtxtNumero.Text.Trim()
                .Add("Nombre", "@Nombre").Valor() = uxtxtNombre.Text.Trim()
                .Add("FechaCreacion", "@FechaCreacion").Valor() = uxpckFecha.Value
                ' The client keys are bound only when greater than zero, so an empty finder sends
                ' no value. Validacion already rejects a zero entidad organizadora, but an empty
                ' prescriptor is allowed.
                If Me.uxfndEntidadOrganizadora.Valor > 0 Then
                    .Add("IdClienteEntidadOrganizadora", "@IdClienteEntidadOrganizadora").Valor() = uxfndEntidadOrganizadora.Valor
                End If
                If Me.uxfndPrescriptor.Valor > 0 Then
                    .Add("IdClientePrescriptor", "@IdClientePrescriptor").Valor() = uxfndPrescriptor.Valor
                End If
                .Add("DireccionURLCampus", "@DireccionURLCampus").Valor() = uxtxtDireccionURLCampus.Valor
                ' Each logo is re-encoded as JPEG bytes whatever its source format. An empty
                ' picture box sends DBNull, so removing a logo clears its column on update.
                If uxPictureBoxLogoCabecera.Image IsNot Nothing Then
                    mmsImagen = New IO.MemoryStream()
                    uxPictureBoxLogoCabecera.Image.Save(mmsImagen, ImageFormat.Jpeg)
                    .Add("LogoCabecera", "@LogoCabecera", SqlDbType.Image).Valor() = mmsImagen.ToArray()
                Else
                    .Add("LogoCabecera", "@LogoCabecera", SqlDbType.Image).Valor() = DBNull.Value
                End If
                If uxPictureBoxLogoPie.Image IsNot Nothing Then
                    mmsImagenPie = New IO.MemoryStream()
                    uxPictureBoxLogoPie.Image.Save(mmsImagenPie, ImageFormat.Jpeg)
                    .Add("LogoPie", "@LogoPie", SqlDbType.Image).Valor() = mmsImagenPie.ToArray()
                Else
                    .Add("LogoPie", "@LogoPie", SqlDbType.Image).Valor() = DBNull.Value
                End If
                If uxPictureBoxLogoCabeceraPrescriptor.Image IsNot Nothing Then
                    ' Reuses the header stream variable, but as a new MemoryStream, so these bytes
                    ' do not include the first header logo.
                    mmsImagen = New IO.MemoryStream()
                    uxPictureBoxLogoCabeceraPrescriptor.Image.Save(mmsImagen, ImageFormat.Jpeg)
                    .Add("LogoCabeceraPrescriptor", "@LogoCabeceraPrescriptor", SqlDbType.Image).Valor() = mmsImagen.ToArray()
                Else
                    .Add("LogoCabeceraPrescriptor", "@LogoCabeceraPrescriptor", SqlDbType.Image).Valor() = DBNull.Value
                End If
                If uxPictureBoxLogoPiePrescriptor.Image IsNot Nothing Then
                    mmsImagenPie = New IO.MemoryStream()
                    uxPictureBoxLogoPiePrescriptor.Image.Save(mmsImagenPie, ImageFormat.Jpeg)
                    .Add("LogoPiePrescriptor", "@LogoPiePrescriptor", SqlDbType.Image).Valor() = mmsImagenPie.ToArray()
                Else
                    .Add("LogoPiePrescriptor", "@LogoPiePrescriptor", SqlDbType.Image).Valor() = DBNull.Value
                End If
                ' Runs ProcInsert or ProcUpdate with the values bound above.
                .Actualiza()
            End With

            ' Refreshes Id from the saved row. For a new record this is the key the database
            ' assigned, and every panel below needs it.
            Me.Id = CInt(myDataTable.Rows(0).Item(NombreIdRegistro))

            ' Se graba la documentacion asignada
            uxpnlDocumentacion.ParametrosGuardar.Parametros("@IdConvenioAgrupacion").ValorPorDefecto = CStr(Me.Id)
            uxpnlDocumentacion.GuardaDatosAsignados()

            uxpnlDocumentos.ParametrosGuardar.Parametros("@IdConvenioAgrupacion").ValorPorDefecto = CStr(Me.Id)
            uxpnlDocumentos.GuardaDatosAsignados()

            uxpnlDiplomas.ParametrosGuardar.Parametros("@IdConvenioAgrupacion").ValorPorDefecto = CStr(Me.Id)
            uxpnlDiplomas.GuardaDatosAsignados()

            uxpnlMateriales.ParametrosGuardar.Parametros("@IdConvenioAgrupacion").ValorPorDefecto = CStr(Me.Id)
            uxpnlMateriales.GuardaDatosAsignados()

            uxpnlEncuestas.ParametrosGuardar.Parametros("@IdAgrupacion").ValorPorDefecto = CStr(Me.Id)
            uxpnlEncuestas.ParametrosGuardar.Parametros("@IdIdentidad").ValorPorDefecto = CStr(GLOBAL_IdIdentidad)
            uxpnlEncuestas.GuardaDatosAsignados()

            ' Devuelve valor DialogResult.OK al formulario 
            ' que realiza la llamada en modo Modal
            OnFinGuardado()

            ' Cierra formulario
            Me.Close()

            ' Reached after Close; it resets the cursor on the success path.
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            ' The form stays open after an error so the user can retry.
            Me.Cursor = Cursors.Default
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Checks every rule without stopping at the first failure, so all faulty controls are marked
    ''' together; the result is False if any rule fails. Example: an empty code gets the message
    ''' from 187, then IsNumeric("") is False and 195 overwrites it, so only "incorrecto" remains.
    ''' </summary>
    Private Function Validacion() As Boolean
        Dim myDataTable As DataTable
        Dim myParam As New Comun.Datos.GestorParametros

        Try
            ' Starts True; every failed rule below only ever sets it to False.
            Validacion = True

            ' Código
            If String.IsNullOrEmpty(uxtxtNumero.Text) Then
                uxErrorProvider.SetError(uxtxtNumero, "Por favor, introduzca el código.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxtxtNumero, "")
            End If

            ' El código tiene que ser numérico
            If Not IsNumeric(uxtxtNumero.Text) Then
                uxErrorProvider.SetError(uxtxtNumero, "El código introducido es incorrecto.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxtxtNumero, "")
            End If

            ' Codigo único
            myParam.Add("@Codigo", uxtxtNumero.Text)
            ' Looks up any agrupación already using this code; only the first returned row is
            ' compared.
            myDataTable = Recursos.Comun.Datos.Select("up_fe_ConveniosAgrupacion_Select", myParam)

            If myDataTable IsNot Nothing AndAlso myDataTable.Rows.Count > 0 Then
                ' For a new record Id is 0, so any match is a duplicate. When editing, a match
                ' with the record's own key is accepted.
                If CInt(myDataTable.Rows(0).Item("IdConvenioAgrupacion")) <> Id Then
                    uxErrorProvider.SetError(uxtxtNumero, "El código introducido ya está asignado a otra agrupación.")
                    Validacion = False
                Else
                    uxErrorProvider.SetError(uxtxtNumero, "")
                End If
            End If

            ' Nombre
            If String.IsNullOrEmpty(uxtxtNombre.Text) Then
                uxErrorProvider.SetError(uxtxtNombre, "Por favor, introduzca un nombre.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxtxtNombre, "")
            End If

            ' Entidad organizadora
            If uxfndEntidadOrganizadora.Valor = 0 Then
                uxErrorProvider.SetError(uxfndEntidadOrganizadora, "Por favor, seleccione la entidad organizadora.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxfndEntidadOrganizadora, "")
            End If

            ' Prescriptor
            If uxfndPrescriptor.Valor = 0 And uxfndPrescriptor.TextoTextBox <> "" Then
                uxErrorProvider.SetError(uxfndPrescriptor, "El prescriptor seleccionado no es válido.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxfndPrescriptor, "")
            End If

            ' Mensaje de incorrección general
            If Not Validacion Then
                uxErrorProvider.SetError(uxbtnGuardar, "Existe incorrección en los datos. Por favor, revíselos antes de guardar")
            Else
                uxErrorProvider.SetError(uxbtnGuardar, String.Empty)
            End If

        Catch ex As Exception
            ' An exception counts as failed validation, so the save is cancelled.
            Validacion = False
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds the documentation panel's query for available items and reloads it.
    ''' </summary>
    Private Sub uxbtnBuscarDocumentacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarDocumentacion.Click
        Dim myIds As String
        Dim myIdsTipoDocumentacion As String

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Se filtra por los datos que ya contiene el grid de asignados
            uxpnlDocumentacion.ParametrosSelectDisponibles.Parametros.Clear()

            ' Joins the ids of all assigned rows with commas so the search can leave out items
            ' already assigned.
            myIds = CreaListaEnteros(uxpnlDocumentacion.GridAsignados, "IdDocumentacion", ",", True, Comun.ControlUX.FormaSeleccion.Todas)
            ' Sends DBNull instead of an empty string when nothing is assigned.
            uxpnlDocumentacion.ParametrosSelectDisponibles.Parametros.Add("@IdsDocumentacion", IIf(String.IsNullOrEmpty(myIds), DBNull.Value, myIds))

            ' The name and type filters are added only when their check boxes are ticked; unticked
            ' filters send no parameter.
            If uxchkNombreDocumentacion.Checked Then uxpnlDocumentacion.ParametrosSelectDisponibles.Parametros.Add("@Nombre", uxtxtNombreDocumentacion.Text)

            If uxchkTipoDocumentacion.Checked Then
                myIdsTipoDocumentacion = CreaListaEnteros(uxlstTipoDocumentacion, ",", True, False)
                uxpnlDocumentacion.ParametrosSelectDisponibles.Parametros.Add("@IdsTipoDocumentacion", myIdsTipoDocumentacion)
            End If

            uxpnlDocumentacion.CargaDatosDisponibles()

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the documentation search, applied to the documents panel.
    ''' </summary>
    Private Sub uxbtnBuscarDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarDocumentos.Click
        Dim myIds As String
        Dim myIdsTipoDocumentos As String

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Se filtra por los datos que ya contiene el grid de asignados
            uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Clear()

            myIds = CreaListaEnteros(uxpnlDocumentos.GridAsignados, "IdDocumento", ",", True, Comun.ControlUX.FormaSeleccion.Todas)
            uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Add("@IdsDocumentos", IIf(String.IsNullOrEmpty(myIds), DBNull.Value, myIds))

            If uxchkNombreDocumento.Checked Then uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Add("@Nombre", uxtxtNombreDocumento.Text)

            If uxchkTipoDocumento.Checked Then
                myIdsTipoDocumentos = CreaListaEnteros(uxlstTipoDocumento, ",", True, False)
                uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Add("@IdsTipoDocumentos", myIdsTipoDocumentos)
            End If

            ' Documents and diplomas share the IdDocumento column and the @IdsDocumentos
            ' parameter; this flag, 0 here and 1 at 361, keeps diplomas out of this list.
            uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Add("@EsDiploma", 0)

            uxpnlDocumentos.CargaDatosDisponibles()

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for materials. Its filters are checkable controls that supply their own Valor
    ''' and ListBox.
    ''' </summary>
    Private Sub uxbtnBuscarMateriales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarMateriales.Click
        Dim myIds As String
        Dim myIdsTiposManual As String

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Se filtra por los datos que ya contiene el grid de asignados
            uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Clear()

            myIds = CreaListaEnteros(uxpnlMateriales.GridAsignados, "IdManual", ",", True, Comun.ControlUX.FormaSeleccion.Todas)
            uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Add("@IdsManuales", IIf(String.IsNullOrEmpty(myIds), DBNull.Value, myIds))

            With uxpnlMateriales
                If uxfltNombreMaterial.Checked Then .ParametrosSelectDisponibles.Parametros.Add("@Nombre", uxfltNombreMaterial.Valor)
                ' @Activo is sent only when its filter is ticked, so an unticked filter searches
                ' active and inactive materials alike.
                If uxfltActivo.Checked Then .ParametrosSelectDisponibles.Parametros.Add("@Activo", uxfltActivo.Valor)
                If uxfltTipoManual.Checked Then
                    myIdsTiposManual = Comun.ControlUX.CreaListaEnteros(uxfltTipoManual.ListBox, ",", True, False)
                    .ParametrosSelectDisponibles.Parametros.Add("@IdsTipoManual", myIdsTiposManual)
                End If

                .CargaDatosDisponibles()
            End With

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxbtnBuscarDiplomas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarDiplomas.Click
        Dim myIds As String
        Dim myIdsTipoDiplomas As String

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Cleared before the Adds below for the same reason as at 259.
            uxpnlDiplomas.ParametrosSelectDisponibles.Parametros.Clear()

            ' Diplomas use the same IdDocumento key as documents, so both panels exclude assigned
            ' items through @IdsDocumentos.
            myIds = CreaListaEnteros(uxpnlDiplomas.GridAsignados, "IdDocumento", ",", True, Comun.ControlUX.FormaSeleccion.Todas)
            uxpnlDiplomas.ParametrosSelectDisponibles.Parametros.Add("@IdsDocumentos", IIf(String.IsNullOrEmpty(myIds), DBNull.Value, myIds))

            With uxpnlDiplomas
                If uxfltNombreDiploma.Checked Then .ParametrosSelectDisponibles.Parametros.Add("@Nombre", uxfltNombreDiploma.Valor)
                If uxfltTipoDiploma.Checked Then
                    myIdsTipoDiplomas = Comun.ControlUX.CreaListaEnteros(uxfltTipoDiploma.ListBox, ",", True, False)
                    .ParametrosSelectDisponibles.Parametros.Add("@IdsTipoDocumentos", myIdsTipoDiplomas)
                End If

                .ParametrosSelectDisponibles.Parametros.Add("@EsDiploma", 1)

                .CargaDatosDisponibles()
            End With

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

End Class
