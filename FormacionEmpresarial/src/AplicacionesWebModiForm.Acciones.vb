' Edits a web-application record along with its grid of linked training actions and their start
' dates. PostInicializacion loads the logo and both child tables into the fields
' myDataTableAplicacionesAcciones and myDataTableAplicacionesAccionesFechasInicio. The add, modify
' and delete buttons change only those in-memory tables, through ValidacionLinea and
' GuardarDatosLinea. ValidarDatos, GuardarDatos and GuardarOtrosDatos override base-form hooks.
' GuardarOtrosDatos writes both child tables through stored procedures, using the id it reads from
' the first row of myDataTable, so that row must already hold the main record's id.
Imports Recursos
Imports Recursos.Comun
Imports Recursos.Comun.ControlUX
Imports Recursos.Declaraciones
Imports System.Data.SqlClient
Imports Recursos.Comun.Datos
Imports System.IO
Imports System.Drawing.Imaging

Partial Public Class AplicacionesWebModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

    ''' <summary>
    ''' Chooses which duplicate check ValidacionLinea runs and whether GuardarDatosLinea builds a
    ''' new row or edits the row selected in the grid.
    ''' </summary>
    Enum TipoAccionLinea
        Nuevo
        Modificar
        Eliminar
    End Enum

#Region " Métodos sobrescritos. "

    ''' <summary>
    ''' Runs once the base form has loaded the main record into myDataTable, and fills the logo and
    ''' the two child tables from it.
    ''' </summary>
    Public Overrides Sub PostInicializacion()
        Try
            ' Una aplicación nueva aún no tiene registro ni logo.
            If myDataTable.Rows.Count > 0 Then PonerValor(myDataTable.Rows(0)("Logo"), Me.uxPictureBoxLogo)

            ' Both child queries are keyed by the form's NombreId/Id pair, so a new application
            ' starts with whatever rows the procedure returns for that id.
            Me.myDataTableAplicacionesAcciones = Recursos.Comun.Datos.Select("up_fe_AplicacionesWeb_AccionesFormativas_Select", Me.NombreId, Me.Id)
            CargaGrid(Me.myDataTableAplicacionesAcciones, Me.uxgrdAccionesFormativas)
            ' Calls the grid's click handler directly so the line-editing controls are synced with
            ' the grid's current row at startup, just as after a user click.
            Call uxgrdAccionesFormativas_Click(Me, New EventArgs)

            ' The start-date table is loaded but not bound to a grid here; it is only written back
            ' by the second GestorEnlaces in GuardarOtrosDatos.
            Me.myDataTableAplicacionesAccionesFechasInicio = Recursos.Comun.Datos.Select("up_fe_AplicacionesWeb_AccionesFormativasFechasInicio_Select", Me.NombreId, Me.Id)

            Me.uxColumnFechasInicio.Image = GLOBAL_ResourceManager.GetObject("Lupa16")

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Every check runs even after an earlier one fails, so all error icons are refreshed in a
    ''' single pass; the result starts from CambioRegistroGrid(False) and any failed check forces it
    ''' to False.
    ''' </summary>
    Public Overrides Function ValidarDatos() As Boolean
        Try
            ValidarDatos = CambioRegistroGrid(False)

            If String.IsNullOrEmpty(Me.uxtxtNombre.Valor) Then
                Me.uxErrorProvider.SetError(Me.uxtxtNombre, "Por favor, introduzca un nombre.")
                ValidarDatos = False
            Else
                Me.uxErrorProvider.SetError(Me.uxtxtNombre, String.Empty)
            End If

            ' The URL is required only while a debugger is attached; otherwise its error icon is
            ' just cleared.
            If Debugger.IsAttached AndAlso String.IsNullOrEmpty(Me.uxtxtUrl.Valor) Then
                Me.uxErrorProvider.SetError(Me.uxtxtUrl, "Por favor, introduzca una url.")
                ValidarDatos = False
            Else
                Me.uxErrorProvider.SetError(Me.uxtxtUrl, String.Empty)
            End If

            If Me.uxPictureBoxLogo.Image IsNot Nothing Then
                ' The limit is inclusive, so a 150x81 image passes and a 151x81 or 150x82 image
                ' fails; the browse button shows oversized images, and this check is what blocks
                ' saving them.
                If Me.uxPictureBoxLogo.Image.Width > 150 OrElse Me.uxPictureBoxLogo.Image.Height > 81 Then
                    Me.uxErrorProvider.SetError(Me.uxPictureBoxLogo, "La imagen no debe ser mayor de 150x81 píxeles.")
                    ValidarDatos = False
                Else
                    Me.uxErrorProvider.SetError(Me.uxPictureBoxLogo, String.Empty)
                End If
            Else
                Me.uxErrorProvider.SetError(Me.uxPictureBoxLogo, String.Empty)
            End If

            If Not String.IsNullOrEmpty(Me.uxtxtEmailContacto.Valor.Trim) AndAlso Not Datos.RegExp.ValidarExpresion(Me.uxtxtEmailContacto.Valor, "^[\w._%-]+@(?:[\w_-]+\.)+[\w_%-]{2,7}$") Then
                Me.uxErrorProvider.SetError(Me.uxtxtEmailContacto, "El email introducido no es válido.")
                ValidarDatos = False
            Else
                Me.uxErrorProvider.SetError(Me.uxtxtEmailContacto, String.Empty)
            End If

        Catch ex As Exception
            ' Any exception during validation counts as failure, so the record is not saved.
            ValidarDatos = False
            ControlErrores.Log(ex, Me)
        End Try
    End Function

    ''' <summary>
    ''' Adds the extra parameters that the enlaces object carries for the main record: the logo as
    ''' bytes and the current identity.
    ''' </summary>
    Public Overrides Sub GuardarDatos(ByRef enlaces As Datos.GestorEnlaces)
        Dim myMemoryStream As New MemoryStream

        Try
            If Me.uxPictureBoxLogo.Image IsNot Nothing Then
                myMemoryStream = New MemoryStream
                ' The image is always re-encoded as JPEG, whatever format the control holds, and
                ' the resulting byte array is sent as VarBinary.
                Me.uxPictureBoxLogo.Image.Save(myMemoryStream, ImageFormat.Jpeg)
                enlaces.ParametrosExtra.Add("@Logo", myMemoryStream.ToArray, SqlDbType.VarBinary)
            Else
                ' With no image the column is sent as DBNull, so removing the logo clears it in
                ' the database.
                enlaces.ParametrosExtra.Add("@Logo", DBNull.Value, SqlDbType.VarBinary)
            End If

            enlaces.ParametrosExtra.Add("@IdIdentidad", GLOBAL_IdIdentidad)

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Writes both child tables after the main record, each through its own GestorEnlaces that maps
    ''' DataTable columns to procedure parameters; unlike the other overrides, failures are rethrown
    ''' so the caller sees them.
    ''' </summary>
    Public Overrides Sub GuardarOtrosDatos()
        Dim myEnlaces As Datos.GestorEnlaces

        Try
            myEnlaces = New Datos.GestorEnlaces
            With myEnlaces
                .ProcedimientoInsert = "up_fe_AplicacionesWeb_AccionesFormativas_Insert"
                .ProcedimientoUpdate = "up_fe_AplicacionesWeb_AccionesFormativas_Update"
                .ProcedimientoDelete = "up_fe_AplicacionesWeb_AccionesFormativas_Delete"

                ' The True third argument is passed only for each table's identifier column, the
                ' row-id column of the grid.
                .Add(Me.uxColumnIdAplicacionWebAccionFormativa.DataPropertyName, "@IdAplicacionWebAccionFormativa", True)
                .Add(Me.uxColumnIdAccionFormativa.DataPropertyName, "@IdAccionFormativa")
                .Add(Me.uxColumnActivo.DataPropertyName, "@Activo")
                .Add(Me.uxColumnRecomendado.DataPropertyName, "@Recomendado")
                .Add(Me.uxColumnOferta.DataPropertyName, "@Oferta")
                .Add(Me.uxColumnPrecio.DataPropertyName, "@Precio")
                .Add(Me.uxColumnPrecioOferta.DataPropertyName, "@PrecioOferta")
                .Add(Me.uxColumnUrlPlataforma.DataPropertyName, "@UrlPlataforma")
                .Add(Me.uxColumnGestionBonificacionEspecifica.DataPropertyName, "@GestionBonificacionEspecifica")
                .Add(Me.uxColumnImporteIncrementoGestionBonificacion.DataPropertyName, "@ImporteIncrementoGestionBonificacion")
                .Add(Me.uxColumnIdTipoIncrementoGestionBonificacion.DataPropertyName, "@IdTipoIncrementoGestionBonificacion")

                ' Both writes read the application id from the first row of myDataTable using
                ' NombreIdRegistro; CInt fails if that row or value is missing.
                .ParametrosExtra.Add("@IdAplicacionWeb", CInt(myDataTable.Rows(0)(Me.NombreIdRegistro)))
                .ParametrosExtra.Add("@IdIdentidad", GLOBAL_IdIdentidad)

                .DataSource = Me.myDataTableAplicacionesAcciones
                .Actualiza()
            End With

            ' Second writer, for start dates: it sets insert and delete procedures only, with no
            ' update procedure.
            myEnlaces = New Datos.GestorEnlaces
            With myEnlaces
                .ProcedimientoInsert = "up_fe_AplicacionesWeb_AccionesFormativasFechasInicio_Insert"
                .ProcedimientoDelete = "up_fe_AplicacionesWeb_AccionesFormativasFechasInicio_Delete"

                .Add(Me.uxColumnFIIdAplicacionWebAccionFormativaFechaInicio.DataPropertyName, "@IdAplicacionWebAccionFormativaFechaInicio", True)
                .Add(Me.uxColumnFIIdAccionFormativa.DataPropertyName, "@IdAccionFormativa")
                .Add(Me.uxColumnFIFechaInicio.DataPropertyName, "@FechaInicio")

                .ParametrosExtra.Add("@IdAplicacionWeb", CInt(myDataTable.Rows(0)(Me.NombreIdRegistro)))
                .ParametrosExtra.Add("@IdIdentidad", GLOBAL_IdIdentidad)

                .DataSource = Me.myDataTableAplicacionesAccionesFechasInicio
                .Actualiza()
            End With

        Catch ex As Exception
            ' Rethrow keeps the original stack trace and passes the failure up instead of logging
            ' it here.
            Throw
        End Try
    End Sub

#End Region

#Region " Capturar eventos causados por clases compartidas. "

    ''' <summary>
    ''' Each click hands the finder a fresh AgrupacionesForm as its linked form; the other finder
    ''' handlers below follow the same pattern with their own form types.
    ''' </summary>
    Private Sub uxfndIdAgrupacion_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndIdAgrupacion.ClickBoton
        Try
            Dim myAgrupacionesForm As New AgrupacionesForm
            Me.uxfndIdAgrupacion.ControlEnlazado = myAgrupacionesForm
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxfndIdEntidadColaboradora_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndIdEntidadColaboradora.ClickBoton
        Try
            Dim myClientesForm As New ClientesForm
            Me.uxfndIdEntidadColaboradora.ControlEnlazado = myClientesForm
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxfndIdEntidadImpartidora_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndIdEntidadImpartidora.ClickBoton
        Try
            Dim myEntidadesImpartidorasForm As New EntidadesImpartidorasForm
            Me.uxfndIdEntidadImpartidora.ControlEnlazado = myEntidadesImpartidorasForm
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxbtnBuscarLogoCabecera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarLogo.Click
        ' Only the file extension is checked here; the 150x81 size limit is enforced later in
        ' ValidarDatos.
        Dim ofdAbrir As New OpenFileDialog

        Try
            ofdAbrir.Filter = "Archivos de imagen (*.jpeg, *.jpg)|*.jpg; *.jpeg"
            ofdAbrir.FilterIndex = 0
            ofdAbrir.Title = "Buscar imagen"
            ofdAbrir.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop

            ' The extension is checked again because the user can type any file name in the
            ' dialog. A copy of the file's image is shown, so the file is not kept open.
            If ofdAbrir.ShowDialog = DialogResult.OK Then
                'Comprobamos que la extensión de la imagen es jpg o jpeg.
                If Not ofdAbrir.FileNames(0).ToLower.EndsWith("jpeg") And Not ofdAbrir.FileNames(0).ToLower.EndsWith("jpg") Then
                    'El archivo elegido como imagen no es correcto
                    Me.uxErrorProvider.SetError(Me.uxbtnBuscarLogo, "La extensión del archivo no es válida")
                Else
                    ' Quitamos el error si lo hubiera.
                    Me.uxErrorProvider.SetError(Me.uxbtnBuscarLogo, String.Empty)

                    ' Mostramos la imagen en el control.
                    Me.uxPictureBoxLogo.Image = ControlUX.ImagenDeArchivo(ofdAbrir.FileName)
                End If
            End If

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxbtnQuitarLogoCabecera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnQuitarLogo.Click
        Try
            If Me.uxPictureBoxLogo.Image IsNot Nothing Then
                Me.uxPictureBoxLogo.Image = Nothing
            End If

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxfndAccionFormativa_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndAccionFormativa.ClickBoton
        Dim fOtroForm As AccionesFormativasForm

        Try
            fOtroForm = New AccionesFormativasForm()
            Me.uxfndAccionFormativa.ControlEnlazado = fOtroForm

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxcmbGestionBonificacionEspecifica_SelectedValueChanged(sender As Object, e As EventArgs) Handles uxcmbGestionBonificacionEspecifica.SelectedValueChanged
        Dim idGestionBonificacion As Integer

        Try
            ' An empty or null value becomes 0. Only the value 1 enables the increment amount and
            ' type controls; for example, choosing 0 or leaving the combo empty disables both.
            idGestionBonificacion = IsNullOrNothingOrEmpty(Me.uxcmbGestionBonificacionEspecifica.Valor, 0)

            If idGestionBonificacion = 1 Then
                Me.uxnudImporteIncrementoGestionBonificacionAccion.Enabled = True
                Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.Enabled = True
            Else
                Me.uxnudImporteIncrementoGestionBonificacionAccion.Enabled = False
                Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.Enabled = False
            End If

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Validates the edited line as new and appends it to the in-memory table; nothing reaches the
    ''' database until GuardarOtrosDatos.
    ''' </summary>
    Private Sub uxbtnAñadirAccion_Click(sender As Object, e As EventArgs) Handles uxbtnAñadirAccion.Click
        Try
            If Not ValidacionLinea(TipoAccionLinea.Nuevo) Then
                ' Restores the default cursor before leaving when validation fails.
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            Call Me.GuardarDatosLinea(TipoAccionLinea.Nuevo)
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as adding, but validation excludes the selected row from the duplicate check, and
    ''' the save edits that row in place.
    ''' </summary>
    Private Sub uxbtnModificarAccion_Click(sender As Object, e As EventArgs) Handles uxbtnModificarAccion.Click
        Try
            If Not ValidacionLinea(TipoAccionLinea.Modificar) Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            Call Me.GuardarDatosLinea(TipoAccionLinea.Modificar)
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Removal goes through EliminarRegistro on the grid only after a selected row is found and the
    ''' user confirms with Yes.
    ''' </summary>
    Private Sub uxbtnEliminarAccion_Click(sender As Object, e As EventArgs) Handles uxbtnEliminarAccion.Click
        Dim myRegistro As DataRow

        Try
            myRegistro = CogeRegistroActual(Me.uxgrdAccionesFormativas)

            If myRegistro Is Nothing Then
                Me.uxErrorProvider.SetError(Me.uxbtnEliminarAccion, "Por favor, seleccione un registro.")
                Exit Sub
            End If

            If MsgBox("¿Confirma la eliminación del registro seleccionado?", vbYesNo + vbQuestion, "Confirmación") = MsgBoxResult.Yes Then

                Call EliminarRegistro(Me.uxgrdAccionesFormativas)

            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region

#Region " Funciones del Formulario. "

    ''' <summary>
    ''' Returns True only if every check passes. All checks run so each control's error icon is set
    ''' or cleared, and any exception yields False.
    ''' </summary>
    Private Function ValidacionLinea(ByVal myTipoAccionLinea As TipoAccionLinea) As Boolean
        Dim myRegistro As DataRow
        Dim myDataTableBusqueda As DataTable

        Try
            ValidacionLinea = True

            ' A null or zero action id fails, because the nullable comparison is not True.
            If Me.uxfndAccionFormativa.ValorNullableOfInteger > 0 Then
                Me.uxErrorProvider.SetError(Me.uxfndAccionFormativa, String.Empty)
            Else
                Me.uxErrorProvider.SetError(Me.uxfndAccionFormativa, "Por favor, selecciona una acción formativa.")
                ValidacionLinea = False
            End If

            ' The increment type is required only when the bonus-management combo holds 1,
            ' matching when its controls are enabled.
            If CInt(Me.uxcmbGestionBonificacionEspecifica.Valor) = 1 Then
                If Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.ValorNullableOfInteger > 0 Then
                    Me.uxErrorProvider.SetError(Me.uxcmbIdTipoIncrementoGestionBonificacionAccion, String.Empty)
                Else
                    Me.uxErrorProvider.SetError(Me.uxcmbIdTipoIncrementoGestionBonificacionAccion, "Por favor, selecciona el tipo de gestión de la bonificación.")
                    ValidacionLinea = False
                End If
            Else
                Me.uxErrorProvider.SetError(Me.uxcmbIdTipoIncrementoGestionBonificacionAccion, String.Empty)
            End If

            'Control de duplicados en base de datos.
            If myTipoAccionLinea = TipoAccionLinea.Nuevo Then
                ' For a new line, any existing row with the same action id rejects it, including
                ' rows added earlier in this session and not yet saved.
                If CompruebaValorRegistro(Me.myDataTableAplicacionesAcciones, Me.uxColumnIdAccionFormativa.DataPropertyName, Me.uxfndAccionFormativa.Valor) IsNot Nothing Then
                    Me.uxErrorProvider.SetError(Me.uxfndAccionFormativa, "Esta acción formativa ya está en la lista. No puede añadirla de nuevo.")
                    ValidacionLinea = False
                Else
                    Me.uxErrorProvider.SetError(Me.uxfndAccionFormativa, String.Empty)
                End If
            ElseIf myTipoAccionLinea = TipoAccionLinea.Modificar Then
                myRegistro = ControlUX.CogeRegistroActual(Me.uxgrdAccionesFormativas)
                If myRegistro Is Nothing Then
                    Me.uxErrorProvider.SetError(Me.uxgrdAccionesFormativas, "Por favor, seleccione un registro.")
                    ValidacionLinea = False
                Else
                    Me.uxErrorProvider.SetError(Me.uxgrdAccionesFormativas, String.Empty)
                End If

                ' Hides the selected row from the search by its row id. For example, with rows id
                ' 5 (action 10) and id 6 (action 11), modifying row 5 and keeping action 10
                ' passes, but switching it to action 11 fails because row 6 still holds it.
                Me.myDataTableAplicacionesAcciones.DefaultView.RowFilter = Me.uxColumnIdAplicacionWebAccionFormativa.DataPropertyName & " <> " & IsNull(myRegistro(Me.uxColumnIdAplicacionWebAccionFormativa.DataPropertyName), 0)
                ' ToTable copies the filtered rows, so the search runs on a snapshot rather than
                ' the live view.
                myDataTableBusqueda = Me.myDataTableAplicacionesAcciones.DefaultView.ToTable

                If CompruebaValorRegistro(myDataTableBusqueda, Me.uxColumnIdAccionFormativa.DataPropertyName, Me.uxfndAccionFormativa.Valor) IsNot Nothing Then
                    Me.uxErrorProvider.SetError(Me.uxfndAccionFormativa, "Esta acción formativa ya está en la lista. No puede añadirla de nuevo.")
                    ValidacionLinea = False
                Else
                    Me.uxErrorProvider.SetError(Me.uxfndAccionFormativa, String.Empty)
                End If
            End If

            ' The filter is set on the table's shared DefaultView, so it is cleared once the
            ' search is done.
            Me.myDataTableAplicacionesAcciones.DefaultView.RowFilter = String.Empty

        Catch ex As Exception
            ValidacionLinea = False
            ControlErrores.Log(ex, Me, True, "[ValidacionLinea]")
        End Try
    End Function

    ''' <summary>
    ''' Copies the editor controls into a row. A new row is appended at the end; for Modificar, the
    ''' grid's current row is edited in place.
    ''' </summary>
    Private Sub GuardarDatosLinea(ByVal myTipoAccionLinea As TipoAccionLinea)
        Dim myRegistro As DataRow
        Dim myRegistroAccionFormativa As DataRow

        Try
            If myTipoAccionLinea = TipoAccionLinea.Nuevo Then
                'EN CASO DE QUE SEA NUEVO REGISTRO
                myRegistro = Me.myDataTableAplicacionesAcciones.NewRow
            Else
                'EN CASO DE QUE SEA MODIFICAR REGISTRO
                myRegistro = ControlUX.CogeRegistroActual(Me.uxgrdAccionesFormativas)
            End If

            ' Reads the chosen action from the database to fill the descriptive columns the grid
            ' shows, so they match the stored action rather than the finder's text.
            myRegistroAccionFormativa = Recursos.Comun.Datos.SelectRegistro("up_fe_AccionesFormativas_Select", "@IdAccionFormativa", Me.uxfndAccionFormativa.Valor)

            myRegistro(Me.uxColumnConvocatoria.DataPropertyName) = myRegistroAccionFormativa("Convocatoria")
            myRegistro(Me.uxColumnCodigoPlanFormativo.DataPropertyName) = myRegistroAccionFormativa("CodigoPlanFormativo")
            myRegistro(Me.uxColumnCodigoAccionFormativa.DataPropertyName) = myRegistroAccionFormativa("Codigo")
            myRegistro(Me.uxColumnNombreAccionFormativa.DataPropertyName) = myRegistroAccionFormativa("Nombre")
            myRegistro(Me.uxColumnModalidadAccionFormativa.DataPropertyName) = myRegistroAccionFormativa("TipoModalidad")
            ' Stores 1 when the action has a plan id and 0 when it has none; a null or empty id
            ' counts as 0.
            myRegistro(Me.uxColumnAccionConPlanFormativo.DataPropertyName) = IIf(IsNullOrNothingOrEmpty(myRegistroAccionFormativa("IdPlanFormativo"), 0) = 0, 0, 1)

            myRegistro(Me.uxColumnIdAccionFormativa.DataPropertyName) = Me.uxfndAccionFormativa.Valor
            myRegistro(Me.uxColumnNombreLargoAccionFormativa.DataPropertyName) = Me.uxfndAccionFormativa.TextoTextBox
            myRegistro(Me.uxColumnActivo.DataPropertyName) = Me.uxcmbActiva.Valor
            ' Each flag column is stored with its combo's display text, so the grid can show
            ' labels without reloading.
            myRegistro(Me.uxColumnActivoTexto.DataPropertyName) = Me.uxcmbActiva.ComboBox.Text
            myRegistro(Me.uxColumnRecomendado.DataPropertyName) = Me.uxcmbRecomendada.Valor
            myRegistro(Me.uxColumnRecomendadoTexto.DataPropertyName) = Me.uxcmbRecomendada.ComboBox.Text
            myRegistro(Me.uxColumnOferta.DataPropertyName) = Me.uxcmbOferta.Valor
            myRegistro(Me.uxColumnOfertaTexto.DataPropertyName) = Me.uxcmbOferta.ComboBox.Text
            ' "N2" formats with the current culture and two decimals; for example, 12.5 under a
            ' Spanish culture becomes "12,50" before being put into the column.
            myRegistro(Me.uxColumnPrecio.DataPropertyName) = Me.uxnudPrecio.Valor.ToString("N2")
            myRegistro(Me.uxColumnPrecioOferta.DataPropertyName) = Me.uxnudPrecioOferta.Valor.ToString("N2")
            myRegistro(Me.uxColumnUrlPlataforma.DataPropertyName) = Me.uxtxtUrlPlataformaPorAccion.Valor
            myRegistro(Me.uxColumnGestionBonificacionEspecifica.DataPropertyName) = Me.uxcmbGestionBonificacionEspecifica.Valor
            myRegistro(Me.uxColumnGestionBonificacionEspecificaTexto.DataPropertyName) = Me.uxcmbGestionBonificacionEspecifica.ComboBox.Text

            ' When the combo holds 0, the increment amount is forced to 0 and its type to null.
            ' Any other value, including 1, takes the values from the increment controls.
            If CInt(Me.uxcmbGestionBonificacionEspecifica.Valor) = 0 Then
                myRegistro(Me.uxColumnImporteIncrementoGestionBonificacion.DataPropertyName) = 0
                myRegistro(Me.uxColumnIdTipoIncrementoGestionBonificacion.DataPropertyName) = DBNull.Value
                myRegistro(Me.uxColumnTipoIncrementoGestionBonificacion.DataPropertyName) = DBNull.Value
            Else
                myRegistro(Me.uxColumnImporteIncrementoGestionBonificacion.DataPropertyName) = Me.uxnudImporteIncrementoGestionBonificacionAccion.Valor
                myRegistro(Me.uxColumnIdTipoIncrementoGestionBonificacion.DataPropertyName) = Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.Valor
                myRegistro(Me.uxColumnTipoIncrementoGestionBonificacion.DataPropertyName) = Me.uxcmbIdTipoIncrementoGestionBonificacionAccion.ComboBox.Text.ToString
            End If

            ' Only new rows need adding; an edited row already belongs to the table.
            If myTipoAccionLinea = TipoAccionLinea.Nuevo Then
                'EN CASO DE QUE SEA NUEVO REGISTRO
                Me.myDataTableAplicacionesAcciones.Rows.Add(myRegistro)
            End If

        Catch ex As Exception
            ControlErrores.Log(ex, Me, True, "[GuardarDatosLinea]")
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Delegates to CambioRegistroGrid(True); ValidarDatos calls the same routine with False.
    ''' </summary>
    Private Sub uxgrdAccionesFormativas_Click(sender As Object, e As EventArgs) Handles uxgrdAccionesFormativas.Click
        Call CambioRegistroGrid(True)
    End Sub

End Class
