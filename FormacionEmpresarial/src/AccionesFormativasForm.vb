' Lists training actions ("acciones formativas") in a searchable grid and opens the forms that
' create, view, edit, duplicate or delete them. It can also act as a picker that returns one
' selected row. Searches run through a ThreadConsulta that fills myDataTable, and the finished
' result is taken back in ThreadConsulta_FinBusqueda. Changes saved in the edit form come back
' through ActualizaGrid, which refreshes or adds a single row. An optional FTP check writes
' "Sí"/"No" into an extra column, which PintarGrid colours after every refresh or sort.
Imports Recursos
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.Datos
Imports Recursos.Comun.Actualizacion
Imports RecursosFE.ComunFE.Datos
Imports General.PlataformasElearning
Imports General.PlataformasElearning.TiposPropietarios

Public Class AccionesFormativasForm
    Inherits GalvaraFormBusqueda

    ''' <summary>
    ''' Runs the search off the UI thread. It is created in PlantillaForm_Load, so Busqueda and
    ''' ActualizaGrid must not run before the form has loaded.
    ''' </summary>
    Private WithEvents myThreadConsulta As Comun.Threads.ThreadConsulta
    ''' <summary>
    ''' Holds only the most recently opened edit form. Handlers are attached per instance with
    ''' AddHandler, so earlier forms still report back after this field is reassigned.
    ''' </summary>
    Private WithEvents myModiForm As AccionesFormativasModiForm

    ''' <summary>
    ''' Holds the rows shown in the grid. It is replaced by the search result in
    ''' ThreadConsulta_FinBusqueda, and it may also be replaced in ActualizaGrid when it is empty.
    ''' </summary>
    Private myDataTable As New DataTable
    Private btAsignar As Boolean = False
    ''' <summary>
    ''' Row chosen in picker mode; the caller reads it through Seleccion after the form closes.
    ''' </summary>
    Private mySeleccion As DataRow
    ''' <summary>
    ''' Stored as the Accion enum although the public property exposes it as Integer.
    ''' </summary>
    Private iAccion As Accion
    ''' <summary>
    ''' Read in PlantillaForm_Load, so it only shapes the filters if set before the form is shown;
    ''' Nuevo, Ver and the edit paths also pass it on to each edit form they open.
    ''' </summary>
    Private bLatam As Boolean

    ''' <summary>
    ''' Indica si el formulario se comportará como formulario de selección de un registro o no.
    ''' </summary>
    Public Property Asignar() As Boolean
        Get
            Return btAsignar
        End Get
        Set(ByVal value As Boolean)
            btAsignar = value
            ' In picker mode only the Asignar strip is left visible. Setting False only hides that
            ' strip and does not show the other two again.
            If btAsignar Then
                uxToolStripGeneral.Visible = False
                uxToolStripOtros.Visible = False
                uxToolStripAsignar.Visible = True
            Else
                uxToolStripAsignar.Visible = False
            End If
        End Set
    End Property

    ''' <summary>
    ''' Indica el registro
    ''' </summary>
    Public Property Seleccion() As DataRow
        Get
            Return mySeleccion
        End Get
        Set(ByVal value As DataRow)
            mySeleccion = value
        End Set
    End Property

    Public Enum Accion
        Todos
        Medida
        Catalogo
    End Enum

    ''' <summary>
    ''' Accion preset by the type of the quote that opens this form as a lookup (PresupuestosModiForm).
    ''' </summary>
    Public Enum PorDefecto
        ''' <summary>
        ''' Each default maps onto an Accion value. For example, PorDefecto.Grupo is
        ''' Accion.Catalogo, which the AccionFormativa setter turns into preset type 40.
        ''' </summary>
        Grupo = Accion.Catalogo
        Servicio = Accion.Medida
        MaterialDidactico = Accion.Todos
    End Enum

    Public Property AccionFormativa() As Integer
        Get
            Return iAccion
        End Get
        Set(ByVal value As Integer)
            iAccion = value

            If iAccion <> Accion.Todos Then
                Dim gParametros As New Comun.Datos.GestorParametros

                ' Checking the box also raises uxchkTipoAccionFormativa_CheckedChanged, which
                ' loads the same list through the same CargaFiltro call.
                uxchkTipoAccionFormativa.Checked = True
                uxchkTipoAccionFormativa.Enabled = False

                gParametros.Add("IdTipoDefinicion", TipoDefinicion.AccionesFormativasTiposAccionesFormativas)

                Comun.ControlUX.CargaFiltro(uxchkTipoAccionFormativa, uxcmbTipoAccionFormativa, "up_fe_Tipos_Select", "Nombre", "IdTipo", gParametros, True)

                ' The combo is preset by its IdTipo value: 40 for Catalogo, 39 for Medida.
                If iAccion = Accion.Catalogo Then
                    Comun.ControlUX.PonerValor(40, uxcmbTipoAccionFormativa)
                ElseIf iAccion = Accion.Medida Then
                    Comun.ControlUX.PonerValor(39, uxcmbTipoAccionFormativa)
                End If
            End If
        End Set
    End Property

    Public Property Latam() As Boolean
        Get
            Return bLatam
        End Get
        Set(ByVal value As Boolean)
            bLatam = value
        End Set
    End Property

    ''' <summary>
    ''' Each filter checkbox reloads its combo from up_fe_Tipos_Select with its own type definition;
    ''' the checkbox is passed so CargaFiltro can act on its state.
    ''' </summary>
    Private Sub uxchkTipoAccionFormativa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkTipoAccionFormativa.CheckedChanged
        Dim gParametros As New Comun.Datos.GestorParametros

        Try
            gParametros.Add("IdTipoDefinicion", TipoDefinicion.AccionesFormativasTiposAccionesFormativas)

            Comun.ControlUX.CargaFiltro(uxchkTipoAccionFormativa, uxcmbTipoAccionFormativa, "up_fe_Tipos_Select", "Nombre", "IdTipo", gParametros, True)
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxchkEstado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkEstado.CheckedChanged
        Dim gParametros As New Comun.Datos.GestorParametros

        Try
            gParametros.Add("IdTipoDefinicion", TipoDefinicion.AccionesFormativasTiposEstados)

            Comun.ControlUX.CargaFiltro(uxchkEstado, uxcmbEstado, "up_fe_Tipos_Select", "Nombre", "IdTipo", gParametros, True)
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxchkModalidad_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkModalidad.CheckedChanged
        Dim gParametros As New Comun.Datos.GestorParametros

        Try
            gParametros.Add("IdTipoDefinicion", TipoDefinicion.Modalidades)

            Comun.ControlUX.CargaFiltro(uxchkModalidad, uxcmbModalidad, "up_fe_Tipos_Select", "Nombre", "IdTipo", gParametros, True)
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The teaching-entity list comes from its own procedure, with RazonSocial shown and
    ''' IdEntidadImpartidora as the value, and it takes no type parameter.
    ''' </summary>
    Private Sub uxchkEntidadImpartidora_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles uxchkEntidadImpartidora.CheckedChanged
        Try
            Comun.ControlUX.CargaFiltro(uxchkEntidadImpartidora, uxcmbEntidadImpartidora, "up_fe_EntidadesImpartidoras_Select", "RazonSocial", "IdEntidadImpartidora", True)
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Id 0 opens the edit form for a new record. The id is not added to ColeccionIds because no
    ''' row exists yet, and FinGuardado is routed to the "new" handler rather than the "modify" one.
    ''' </summary>
    Private Sub Nuevo(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            myModiForm = New AccionesFormativasModiForm
            AddHandler myModiForm.FinGuardado, AddressOf ModiForm_FinGuardado_Nuevo
            AddHandler myModiForm.FormClosed, AddressOf ModiForm_FormClosed
            myModiForm.Id = 0
            myModiForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
            If bLatam Then myModiForm.Latam = True
            myModiForm.Show()
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Opens read-only (ModoVer), so no FinGuardado handler is attached. The id is still added to
    ''' ColeccionIds, which AvisoEnUso consults in Eliminar.
    ''' </summary>
    Private Sub Ver(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim row As DataRow

        Try
            row = Comun.ControlUX.CogeRegistroActual(uxgrd)
            If row Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Ver")
                Exit Sub
            End If

            myModiForm = New AccionesFormativasModiForm
            AddHandler myModiForm.FormClosed, AddressOf ModiForm_FormClosed
            myModiForm.Id = row.Item(NombreIdRegistro)
            myModiForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
            myModiForm.ModoVer = True
            If bLatam Then myModiForm.Latam = True
            ColeccionIds.Add(myModiForm.Id)
            myModiForm.Show()
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Closed actions (IdTipoEstado equal to TiposEstados.Cerrado) are refused here;
    ''' ModificarAccionCerrada is the path that opens them anyway.
    ''' </summary>
    Private Sub Modificar(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim row As DataRow

        Try
            row = Comun.ControlUX.CogeRegistroActual(uxgrd)
            If row Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Modificación")
                Exit Sub
            End If

            If row("IdTipoEstado") = CType(TiposEstados.Cerrado, Integer) Then
                MsgBox("No se puede modificar la acción formativa ya que está cerrada.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Información")
                Exit Sub
            End If

            myModiForm = New AccionesFormativasModiForm
            AddHandler myModiForm.FinGuardado, AddressOf ModiForm_FinGuardado_Modi
            AddHandler myModiForm.FormClosed, AddressOf ModiForm_FormClosed
            myModiForm.Id = row.Item(NombreIdRegistro)
            myModiForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
            If bLatam Then myModiForm.Latam = True
            ColeccionIds.Add(myModiForm.Id)
            myModiForm.Show()
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Checks run in this order: a row is selected, it is not open in another form, it is not
    ''' closed, and it has no courses. Only then does the user confirm and the database delete
    ''' happen.
    ''' </summary>
    Private Sub Eliminar(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim row As DataRow

        Try
            row = Comun.ControlUX.CogeRegistroActual(uxgrd)
            If row Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Eliminar")
                Exit Sub
            End If

            If AvisoEnUso("No se puede eliminar el registro seleccionado porque se está visualizando.", row) Then Exit Sub

            If row("IdTipoEstado") = CType(TiposEstados.Cerrado, Integer) Then
                MsgBox("No se puede eliminar la acción formativa ya que está cerrada.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Información")
                Exit Sub
            End If

            If [Select]("up_fe_Cursos_Select", "@IdAccionFormativa", row("IdAccionFormativa")).Rows.Count > 0 Then
                MsgBox("No se puede eliminar la acción formativa ya que tiene cursos relacionados.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Información")
                Exit Sub
            End If

            If MsgBox("¿Confirma la eliminación del registro?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "Confirmación") = MsgBoxResult.Yes Then
                Me.Cursor = Cursors.WaitCursor

                ' The database delete runs before the local row is removed. If Execute throws, the
                ' row stays in the grid and the Catch restores the cursor.
                Execute(ProcDelete, NombreId, row(NombreIdRegistro))
                ' Delete followed by AcceptChanges removes the row from myDataTable outright, so
                ' the grid and the counter drop it at once instead of keeping it as a pending
                ' deletion.
                row.Delete()
                myDataTable.AcceptChanges()
                ActualizaContador()

                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Salir(ByVal sender As Object, ByVal e As System.EventArgs)
        Close()
    End Sub

    Private Sub Filtrar(ByVal sender As Object, ByVal e As System.EventArgs)
        AlternarFiltros(uxGroupBoxFiltros, uxgrd, Nothing)
    End Sub

    ''' <summary>
    ''' After a search started from a toolbar button, an open filter panel is toggled closed; the
    ''' uxbtnBuscar button is not a ToolStripButton, so it leaves the panel open.
    ''' </summary>
    Private Sub Buscar(ByVal sender As Object, ByVal e As System.EventArgs)
        Busqueda()
        If uxGroupBoxFiltros.Visible And TypeName(sender) = "ToolStripButton" Then Filtrar(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' Duplicates the selected action in the database and adds the copy to the grid.
    ''' </summary>
    Private Sub Duplicar(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim row As DataRow
        Dim gEnlaces As New Comun.Datos.GestorEnlaces(myDataTable)
        Dim gParametros As New Comun.Datos.GestorParametros

        Try
            row = Comun.ControlUX.CogeRegistroActual(uxgrd)
            If row Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Duplicar")
                Exit Sub
            End If

            ' The wait cursor is set before the confirmation box, so the "No" branch has to
            ' restore it.
            Me.Cursor = Cursors.WaitCursor

            If MsgBox("¿Desea duplicar el registro seleccionado?", MsgBoxStyle.YesNo, "Duplicar registro") = MsgBoxResult.No Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ' The InputOutput parameter sends the selected id in and comes back holding the id of
            ' the new copy, which ActualizaGrid then fetches and appends as a new row.
            gParametros.Add(NombreId, row(NombreIdRegistro), ParameterDirection.InputOutput)
            gParametros.Add("@IdAccionFormativaOriginal", row("IdAccionFormativa"))
            gParametros.Add("@IdIdentidad", GLOBAL_IdIdentidad)

            Execute("up_fe_AccionesFormativas_Insert_Duplicar", gParametros)

            ActualizaGrid(gParametros.Item(NombreId).Value)

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Opens the e-learning platform instances of the selected action, passing the owner type and
    ''' the procedure and columns the other form uses to look the action up.
    ''' </summary>
    Public Sub PlataformasElearningInstancias(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim row As DataRow = Comun.ControlUX.CogeRegistroActual(uxgrd)
            If Not row Is Nothing Then
                row = Comun.ControlUX.CogeRegistroActual(uxgrd)

                Dim form As General.PlataformasElearningInstanciasAccionesForm = _
                    New General.PlataformasElearningInstanciasAccionesForm(row("IdAccionFormativa").ToString, TiposPropietarios.Acciones_Formativas, _
                    "up_fe_AccionesFormativas_Select_Corto", "IdAccionFormativa", "Denominacion", "@IdAccionFormativa")
                form.MdiParent = Declaraciones.GLOBAL_FormularioPrincipalInstancia
                form.Show()
            Else
                MsgBox("No hay un registro seleccionado.", MsgBoxStyle.Information, "Información")
            End If
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Picker mode: stores the selected row for the caller and closes. There is no Try, so any
    ''' error reaches the caller.
    ''' </summary>
    Private Sub AsignarAccion(ByVal sender As Object, ByVal e As EventArgs)
        Dim Row As DataRow

        Row = Comun.ControlUX.CogeRegistroActual(uxgrd)
        If Row Is Nothing Then
            MsgBox("Seleccione un registro.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Asignar acción")
            Exit Sub
        End If

        mySeleccion = Row

        Salir(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Both standard-document forms open on the same form class family and differ by
    ''' TipoOrigenDocumento. The documents variant also sets EsDiploma to 0.
    ''' </summary>
    Private Sub DocumentacionEstandar(ByVal sender As Object, ByVal e As EventArgs)
        Dim formTemp As New DocumentacionEstandarModiForm

        formTemp.Text = "Documentación estándar al crear acción formativa"
        formTemp.IdTipo = TipoOrigenDocumento.Documentacion
        formTemp.MdiParent = GLOBAL_FormularioPrincipalInstancia
        formTemp.Show()
    End Sub

    Private Sub DocumentosEstandar(ByVal sender As Object, ByVal e As EventArgs)
        Dim formTemp As New DocumentosEstandarModiForm

        formTemp.Text = "Documentos estándar al crear acción formativa"
        formTemp.EsDiploma = 0
        formTemp.IdTipo = TipoOrigenDocumento.Documento
        formTemp.MdiParent = GLOBAL_FormularioPrincipalInstancia
        formTemp.Show()
    End Sub

    ''' <summary>
    ''' Same as Modificar but without the closed-state check, so closed actions can be edited from
    ''' here.
    ''' </summary>
    Private Sub ModificarAccionCerrada(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim row As DataRow

        Try
            row = Comun.ControlUX.CogeRegistroActual(uxgrd)
            If row Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Modificación")
                Exit Sub
            End If

            myModiForm = New AccionesFormativasModiForm
            AddHandler myModiForm.FinGuardado, AddressOf ModiForm_FinGuardado_Modi
            AddHandler myModiForm.FormClosed, AddressOf ModiForm_FormClosed
            myModiForm.Id = row.Item(NombreIdRegistro)
            myModiForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
            If bLatam Then myModiForm.Latam = True
            ColeccionIds.Add(myModiForm.Id)
            myModiForm.Show()
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub Catalogos(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim formTemp As New CatalogosForm

        Try
            formTemp.MdiParent = GLOBAL_FormularioPrincipalInstancia
            formTemp.Show()
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Downloads the selected action's stored file from FTP record 13. It needs a row with a
    ''' non-empty NombreArchivoFichaAccionWeb.
    ''' </summary>
    Private Sub DescargarFicha(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim row As DataRow
        Dim tbFTP As DataTable
        Dim sfdNombreArchivo As New SaveFileDialog
        Dim acaAccionesAsync As ActualizadorAsync

        Try
            row = Comun.ControlUX.CogeRegistroActual(uxgrd)
            If row Is Nothing OrElse CStr(IsNullOrNothing(row("NombreArchivoFichaAccionWeb"), String.Empty)) = String.Empty Then
                MsgBox("Debe seleccionar una acción formativa.", MsgBoxStyle.Information, Nothing)
                Exit Sub
            End If

            tbFTP = [Select]("up_fx_FTP_Select", "@IdFTP", 13)
            If tbFTP Is Nothing OrElse tbFTP.Rows.Count <= 0 Then
                MsgBox("No existe registro en la tabla de ftps.", MsgBoxStyle.Information, Nothing)
                Exit Sub
            End If

            ' The dialog only supplies the target folder: Archivo keeps the stored name even if
            ' the user types a different one.
            sfdNombreArchivo.FileName = IsNullOrNothing(row("NombreArchivoFichaAccionWeb"), String.Empty)

            If sfdNombreArchivo.ShowDialog() = DialogResult.OK Then
                acaAccionesAsync = New ActualizadorAsync

                With tbFTP.Rows(0)
                    acaAccionesAsync.Archivo = IsNullOrNothing(row("NombreArchivoFichaAccionWeb"), String.Empty)
                    ' Strips the file name from the chosen path. For example, "C:\Docs\ficha.pdf"
                    ' (17 characters) minus "ficha.pdf" (9) gives Substring(0, 8) = "C:\Docs\".
                    acaAccionesAsync.RutaDescarga = sfdNombreArchivo.FileName.Substring(0, sfdNombreArchivo.FileName.Length - System.IO.Path.GetFileName(sfdNombreArchivo.FileName).Length)
                    acaAccionesAsync.Servidor = IsNullOrNothing(.Item("Direccion"), String.Empty)
                    acaAccionesAsync.Usuario = IsNullOrNothing(.Item("Usuario"), String.Empty)
                    acaAccionesAsync.Contrasena = IsNullOrNothing(.Item("Pswd"), String.Empty)
                    acaAccionesAsync.CopiaACarpetasLocales = False
                    acaAccionesAsync.AbrirArchivoAlFinalizar = False
                    acaAccionesAsync.BloquearHiloLlamante = True
                    acaAccionesAsync.Actualiza()
                End With

                MsgBox("La descarga de la ficha se ha realizado.", MsgBoxStyle.Information, Nothing)
            End If
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub ComprobarEstadoFichasFtp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ComprobarEstadoFichasFtp()
    End Sub

    ''' <summary>
    ''' With idAccion 0 it checks every row shown, after a confirmation; a positive idAccion checks
    ''' only that row and skips the prompt, which is how ActualizaGrid calls it.
    ''' </summary>
    Private Sub ComprobarEstadoFichasFtp(Optional ByVal idAccion As Integer = 0)
        Dim rowFTP As DataRow
        Dim sServidor As String, sUsuario As String, sContrasena As String
        Dim rowAccion As DataRow

        Try
            If idAccion > 0 OrElse (uxgrd.RowCount > 0 AndAlso MessageBox.Show("Se va a verificar que las fichas (Pack Pro) estén en el FTP para todos los registros mostrados." & Chr(13) & Chr(10) & "Esta operación podría tardar un poco. ¿Desea continuar?", "Atención", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes) Then
                Me.Cursor = Cursors.WaitCursor

                ' The status column is added to the table only once, on the first check.
                If Not myDataTable.Columns.Contains("FichaPackProOkEnFtp") Then
                    myDataTable.Columns.Add("FichaPackProOkEnFtp")
                    ' Mono's grid does not bind a column added to its table after binding, so the
                    ' table is bound again.
                    uxgrd.DataSource = Nothing
                    uxgrd.DataSource = myDataTable
                End If

                ' Reloads the affected rows before checking. The ids travel as one comma-joined
                ' string, such as "5,8,12" for three rows, or just the single idAccion.
                Comun.ControlUX.ActualizaGridVariosRegistros(uxgrd, ProcSelect, NombreIdRegistro, "@CadenaIdsAcciones", IIf(idAccion > 0, idAccion, Comun.Datos.CogeCadenaValores(myDataTable, NombreIdRegistro, ","c)))

                ' The check uses FTP record 14, not the record 13 used for downloading. If that
                ' record is missing, nothing is marked and the column stays as it was.
                rowFTP = SelectRegistro("up_fx_FTP_Select", "@IdFTP", 14)
                If Not rowFTP Is Nothing Then
                    sServidor = IsNullOrNothing(rowFTP.Item("Direccion"), String.Empty)
                    sUsuario = IsNullOrNothing(rowFTP.Item("Usuario"), String.Empty)
                    sContrasena = IsNullOrNothing(rowFTP.Item("Pswd"), String.Empty)

                    For Each rowAccion In myDataTable.Rows
                        ' In single-row mode only the row whose IdAccionFormativa equals idAccion
                        ' is touched; the others keep their earlier result.
                        If idAccion <= 0 OrElse CType(rowAccion.Item(uxColumnIdAccionFormativa.DataPropertyName), Integer) = idAccion Then
                            If IsNullOrNothingOrEmpty(rowAccion.Item(uxColumnNombreArchivoFichaAccionWeb.DataPropertyName)) Then
                                rowAccion.Item(uxColumnFichaPackProOkEnFtp.DataPropertyName) = String.Empty
                            ElseIf ExisteCarpeta("ftp://" & sUsuario & ":" & sContrasena & "@" & IIf(sServidor.EndsWith("/"), sServidor, sServidor & "/") & rowAccion.Item(uxColumnNombreArchivoFichaAccionWeb.DataPropertyName)) Then
                                rowAccion.Item(uxColumnFichaPackProOkEnFtp.DataPropertyName) = "Sí"
                            Else
                                rowAccion.Item(uxColumnFichaPackProOkEnFtp.DataPropertyName) = "No"
                            End If
                        End If
                    Next

                    ' The column is shown and scrolled into view only after all rows are marked,
                    ' and PintarGrid colours it because it only acts when the column is visible.
                    uxColumnFichaPackProOkEnFtp.Visible = True
                    uxgrd.FirstDisplayedScrollingColumnIndex = uxColumnFichaPackProOkEnFtp.Index

                    PintarGrid()
                End If
            End If

            ' Also reached when the user declines or the grid is empty, so the cursor is always
            ' reset.
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Sets up the search thread with the grid and status controls it updates, wires every toolbar
    ''' button, then applies the Latam filter.
    ''' </summary>
    Private Sub PlantillaForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            myThreadConsulta = New Comun.Threads.ThreadConsulta(Me, ProcSelect, myDataTable)
            myThreadConsulta.DataGridView = uxgrd
            myThreadConsulta.Button = uxbtnBuscar
            myThreadConsulta.ToolStripProgressBar = uxToolStripProgressBar
            myThreadConsulta.ToolStripStatusLabel = uxToolStripStatusLabelRegistros
            myThreadConsulta.FormatearColumnas = True

            ' uxbtnBuscar and the toolbar search button share Buscar, which uses the sender's type
            ' to tell them apart.
            AddHandler uxToolStripButtonNuevo.Click, AddressOf Nuevo
            AddHandler uxToolStripButtonVer.Click, AddressOf Ver
            AddHandler uxToolStripButtonModificar.Click, AddressOf Modificar
            AddHandler uxToolStripButtonEliminar.Click, AddressOf Eliminar
            AddHandler uxToolStripButtonSalir.Click, AddressOf Salir
            AddHandler uxToolStripButtonFiltrar.Click, AddressOf Filtrar
            AddHandler uxToolStripButtonBuscar.Click, AddressOf Buscar
            AddHandler uxbtnBuscar.Click, AddressOf Buscar
            AddHandler uxToolStripDuplicar.Click, AddressOf Duplicar
            AddHandler uxToolStripButtonAsignar.Click, AddressOf AsignarAccion
            AddHandler uxToolStripDocumentacionEstandar.Click, AddressOf DocumentacionEstandar
            AddHandler uxToolStripDocumentosEstandar.Click, AddressOf DocumentosEstandar
            AddHandler uxToolStripButtonModificarAccionCerrada.Click, AddressOf ModificarAccionCerrada
            AddHandler uxToolStripButtonCatalogo.Click, AddressOf Catalogos
            AddHandler uxToolStripButtonDescargarFicha.Click, AddressOf DescargarFicha
            AddHandler uxToolStripButtonComprobarEstadoFichasFtp.Click, AddressOf ComprobarEstadoFichasFtp_Click
            AddHandler uxToolStripPlataformasInstancias.Click, AddressOf PlataformasElearningInstancias

            ' Each Tag gets a delegate to the same handler as its Click, so code that invokes the
            ' Tag runs the same action.
            uxToolStripButtonNuevo.Tag = New EventHandler(AddressOf Nuevo)
            uxToolStripButtonVer.Tag = New EventHandler(AddressOf Ver)
            uxToolStripButtonModificar.Tag = New EventHandler(AddressOf Modificar)
            uxToolStripButtonEliminar.Tag = New EventHandler(AddressOf Eliminar)
            uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
            uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
            uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)
            uxToolStripDuplicar.Tag = New EventHandler(AddressOf Duplicar)
            uxToolStripButtonAsignar.Tag = New EventHandler(AddressOf AsignarAccion)
            uxToolStripDocumentacionEstandar.Tag = New EventHandler(AddressOf DocumentacionEstandar)
            uxToolStripDocumentosEstandar.Tag = New EventHandler(AddressOf DocumentosEstandar)
            uxToolStripButtonModificarAccionCerrada.Tag = New EventHandler(AddressOf ModificarAccionCerrada)
            uxToolStripButtonCatalogo.Tag = New EventHandler(AddressOf Catalogos)
            uxToolStripButtonDescargarFicha.Tag = New EventHandler(AddressOf DescargarFicha)
            uxToolStripButtonComprobarEstadoFichasFtp.Tag = New EventHandler(AddressOf ComprobarEstadoFichasFtp_Click)
            uxToolStripPlataformasInstancias.Tag = New EventHandler(AddressOf PlataformasElearningInstancias)

            InicializaFormulario(Me, VersionFormulario.Version1)

            ' In Latam mode the Latam filter is forced to 1 and locked, and the title shows
            ' "(catálogo)". Otherwise it starts at 0 and stays editable.
            If bLatam Then
                Me.Text = Me.Text & " (catálogo)"

                uxfltLatam.Checked = True
                uxfltLatam.Valor = 1
                uxfltLatam.Enabled = False

            Else
                uxfltLatam.Checked = True
                uxfltLatam.Valor = 0
            End If
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub Busqueda()
        Dim gParametros As New Comun.Datos.GestorParametros

        Try
            ' Parameters and the filter description are rebuilt only when the thread is free;
            ' Ejecuta is called in either state.
            If myThreadConsulta.Estado = Comun.Threads.ThreadConsulta.EstadoThread.Libre Then
                gParametros = New Comun.Datos.GestorParametros

                uxToolStripProgressBar.Value = 10
                InicializaCadenaFiltro(uxToolStripStatusLabelFiltro.Text)

                ' The type filter is added before the generic group-box filters and the remaining
                ' combos after them; each one adds its parameter and appends its text to the
                ' filter label.
                If uxchkTipoAccionFormativa.Checked Then
                    gParametros.Add("@IdTipoAccionFormativa", uxcmbTipoAccionFormativa.SelectedValue)
                    CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, uxchkTipoAccionFormativa, uxcmbTipoAccionFormativa)
                End If

                CogeInformacionFiltros(uxGroupBoxFiltros, gParametros, uxToolStripStatusLabelFiltro.Text)

                If uxchkEstado.Checked Then
                    gParametros.Add("@IdTipoEstado", uxcmbEstado.SelectedValue)
                    CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, uxchkEstado, uxcmbEstado)
                End If

                If uxchkModalidad.Checked Then
                    gParametros.Add("@IdTipoModalidad", uxcmbModalidad.SelectedValue)
                    CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, uxchkModalidad, uxcmbModalidad)
                End If

                If uxchkEntidadImpartidora.Checked Then
                    gParametros.Add("@IdEntidadImpartidora", uxcmbEntidadImpartidora.SelectedValue)
                    CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, uxchkEntidadImpartidora, uxcmbEntidadImpartidora)
                End If

                myThreadConsulta.GestorParametros = gParametros

                FinalizaCadenaFiltro(uxToolStripStatusLabelFiltro.Text)
            End If

            myThreadConsulta.Ejecuta()

            ' A new result set has not been checked against FTP, so the status column is hidden
            ' until ComprobarEstadoFichasFtp runs again.
            uxColumnFichaPackProOkEnFtp.Visible = False
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Called after a save or a duplicate with the affected id. It refreshes that row in place if
    ''' it is already listed, or fetches and appends it if not.
    ''' </summary>
    Public Overrides Sub ActualizaGrid(ByRef id As Integer)
        Dim row As DataRow
        Dim tbTemporal As DataTable

        row = CompruebaValorRegistro(myDataTable, NombreIdRegistro, id)
        If row Is Nothing Then
            Me.Cursor = Cursors.WaitCursor

            tbTemporal = [Select](ProcSelect, NombreId, id)
            ' An empty table may not yet have the query's columns, so it is replaced by the
            ' fetched table and rebound instead of importing a row into it.
            If myDataTable.Rows.Count = 0 Then
                myDataTable = tbTemporal
                Comun.ControlUX.CargaGrid(myDataTable, uxgrd)
            Else
                myDataTable.ImportRow(tbTemporal.Rows(0))
            End If

            ActualizaContador()

            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = Cursors.WaitCursor

            ' An existing row is refreshed by copying the values of the freshly selected,
            ' formatted row, so the grid keeps the same row object and position.
            tbTemporal = [Select](ProcSelect, NombreId, row(NombreIdRegistro))
            Comun.ControlUX.FormateaDataTable(tbTemporal, uxgrd)
            row.ItemArray = tbTemporal.Rows(0).ItemArray

            Me.Cursor = Cursors.Default
        End If

        ' If FTP results are on display, only this id is checked again, so the refreshed row gets
        ' a current status.
        If uxColumnFichaPackProOkEnFtp.Visible Then
            ComprobarEstadoFichasFtp(id)
        End If

        PintarGrid()
    End Sub

    Public Overrides Sub ActualizaContador()
        uxToolStripStatusLabelRegistros.Text = "Mostrando " & myDataTable.Rows.Count & " registro(s)"
    End Sub

    ''' <summary>
    ''' Adopts the thread's result table so that later edits, deletes and FTP checks work on the
    ''' rows the grid shows.
    ''' </summary>
    Public Overrides Sub ThreadConsulta_FinBusqueda(ByVal sender As Object, ByVal e As System.EventArgs) Handles myThreadConsulta.FinBusqueda
        myDataTable = myThreadConsulta.DataTable

        FormatoRapidoGrid(uxgrd, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.Automatic)
    End Sub

    ''' <summary>
    ''' Colours are applied again after sorting so each status cell matches its row's current value.
    ''' </summary>
    Private Sub uxgrd_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxgrd.Sorted
        PintarGrid()
    End Sub

    ''' <summary>
    ''' Colouring: a row with no file name keeps the grid's default background, "Sí" turns light
    ''' green, and anything else (including "No") turns light salmon.
    ''' </summary>
    Private Sub PintarGrid()
        Try
            If uxColumnFichaPackProOkEnFtp.Visible Then
                For Each row As DataGridViewRow In uxgrd.Rows
                    If IsNullOrNothingOrEmpty(row.Cells(uxColumnNombreArchivoFichaAccionWeb.Index).Value) Then
                        row.Cells(uxColumnFichaPackProOkEnFtp.Index).Style.BackColor = uxgrd.DefaultCellStyle.BackColor
                    ElseIf IsNullOrNothing(row.Cells(uxColumnFichaPackProOkEnFtp.Index).Value, String.Empty) = "Sí" Then
                        row.Cells(uxColumnFichaPackProOkEnFtp.Index).Style.BackColor = Color.LightGreen
                    Else
                        row.Cells(uxColumnFichaPackProOkEnFtp.Index).Style.BackColor = Color.LightSalmon
                    End If
                Next
            End If
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

End Class
