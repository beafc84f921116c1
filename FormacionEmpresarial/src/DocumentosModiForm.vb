' Edits one document record. The load handler fills the controls from the first row of the
' inherited select procedure. The save handler confirms and validates the input, writes the row
' through GestorEnlaces, saves the modality assignments, links or unlinks a documentation record,
' and then uploads any newly chosen file through an external program. The file chooser stores the
' chosen name without its extension and without its version in fields that validation, saving and
' uploading all read later, and bCambioArchivo tells those steps that a new file was chosen.
Imports RecursosFE.ComunFE
Imports Recursos

Public Class DocumentosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    ''' <summary>
    ''' Normal saves the record with EsDiploma = 0 and Diplomas saves it with EsDiploma = 1.
    ''' </summary>
    Public Enum ModoFormulario
        Normal
        Diplomas
    End Enum

    ''' <summary>
    ''' Holds the row loaded by the form. The same table is handed to GestorEnlaces on save, and its
    ''' first row is read again afterwards for the key and for the previously linked
    ''' IdDocumentacion.
    ''' </summary>
    Private myDataTable As DataTable
    ''' <summary>
    ''' Name of the chosen file with its extension removed, for example "Manual_12" for
    ''' "Manual_12.pdf". It is empty until a file is picked.
    ''' </summary>
    Private sArchivo As String
    ''' <summary>
    ''' Chosen name up to and including its last underscore, for example "Manual_". It is used for
    ''' the duplicate check, for the upload name and for the names of old versions to delete.
    ''' </summary>
    Private sArchivoSinVersion As String
    ''' <summary>
    ''' Set only after a file passes ComprobarNombreArchivo. While it is False, the save keeps the
    ''' file fields that were loaded, and nothing is checked for repeats or uploaded.
    ''' </summary>
    Private bCambioArchivo As Boolean
    Private iModo As ModoFormulario = ModoFormulario.Normal


#Region " Propiedades "

    Public Property Modo() As ModoFormulario
        Get
            Return iModo
        End Get
        Set(ByVal value As ModoFormulario)
            iModo = value
        End Set
    End Property

#End Region


#Region " Eventos Formulario "

    ''' <summary>
    ''' Runs once on load. When the select returns no rows, the controls keep their defaults and the
    ''' documentation options stay untouched.
    ''' </summary>
    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Activa el gestor de iconos.
            Recursos.Comun.ControlUX.CargaIconos(Me)
            ' Obtenemos los datos desde el SP de selección.
            myDataTable = Recursos.Comun.Datos.Select(ProcSelect, NombreId, CStr(Id))
            If myDataTable.Rows.Count > 0 Then
                With myDataTable.Rows(0)
                    ' Campos normales.
                    Recursos.Comun.ControlUX.PonerValor(.Item(uxcmbTipo.NombreCampo), uxcmbTipo)
                    Recursos.Comun.ControlUX.PonerValor(.Item(uxtxtNombre.NombreCampo), uxtxtNombre)
                    Recursos.Comun.ControlUX.PonerValor(.Item(uxtxtObservaciones.NombreCampo), uxtxtObservaciones)
                    Recursos.Comun.ControlUX.PonerValor(.Item(uxcmbAmbito.NombreCampo), uxcmbAmbito)
                    Recursos.Comun.ControlUX.PonerValor(.Item(uxtxtArchivo.NombreCampo), uxtxtArchivo)
                    Recursos.Comun.ControlUX.PonerValor(.Item(uxcmbExtension.NombreCampo), uxcmbExtension)
                    Recursos.Comun.ControlUX.PonerValor(.Item(uxpckFecha.NombreCampo), uxpckFecha)
                    Recursos.Comun.ControlUX.PonerValor(.Item(uxcmbTipoDatos.NombreCampo), uxcmbTipoDatos)
                    Recursos.Comun.ControlUX.PonerValor(.Item(uxtxtVersion.NombreCampo), uxtxtVersion)

                    ' The checkbox is set first because its CheckedChanged handler enables both
                    ' options and selects the new-documentation option. The existing option is
                    ' selected afterwards so that it is the one left set.
                    If .Item("IdDocumentacion") IsNot DBNull.Value Then
                        uxchkGeneraDocumentacion.Checked = True
                        uxoptExistente.Checked = True
                        Recursos.Comun.ControlUX.PonerValor(.Item("IdDocumentacion"), uxcmbDocumentacion)
                    End If
                End With
            End If
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region


#Region " Métodos botones "

    ''' <summary>
    ''' On any exception the cursor is reset and the error is logged, and the form stays open. Steps
    ''' that already ran against the database are not undone.
    ''' </summary>
    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click
        Dim enlaces As Recursos.Comun.Datos.GestorEnlaces = New Recursos.Comun.Datos.GestorEnlaces(myDataTable)
        Dim GestorParam As Recursos.Comun.Datos.GestorParametros = New Recursos.Comun.Datos.GestorParametros

        Try
            ' Estado del cursor a la espera.
            Cursor = Cursors.WaitCursor

            ' Both early exits put back the wait cursor that was set just above.
            If MsgBox("¿Confirma que desea guardar los datos?", vbQuestion + vbYesNo, "Confirmación") <> MsgBoxResult.Yes Then
                Cursor = Cursors.Default
                Exit Sub
            End If

            If Not Validacion() Then
                Cursor = Cursors.Default
                Exit Sub
            End If

            With enlaces
                ' Añade los nombres de procedimientos.
                .ProcedimientoInsert = ProcInsert
                .ProcedimientoUpdate = ProcUpdate
                ' Rellena el primer registro.
                .RellenarPrimerRegistro = True
                ' Añade los campos de la tabla origen.
                .Add(NombreIdRegistro, NombreId, True)
                .Add(uxcmbTipo.NombreCampo, uxcmbTipo.NombreParametro).Valor = uxcmbTipo.Valor
                .Add(uxtxtNombre.NombreCampo, uxtxtNombre.NombreParametro).Valor = uxtxtNombre.Valor
                .Add(uxtxtObservaciones.NombreCampo, uxtxtObservaciones.NombreParametro).Valor = uxtxtObservaciones.Valor
                .Add(uxcmbAmbito.NombreCampo, uxcmbAmbito.NombreParametro).Valor = uxcmbAmbito.Valor

                ' When a new file was picked, the name without extension is stored instead of the
                ' control's text, which then holds the full path. When nothing new was picked, the
                ' loaded value is sent back. The DBNull branch applies only when bCambioArchivo is
                ' True and sArchivo is empty.
                .Add(uxtxtArchivo.NombreCampo, uxtxtArchivo.NombreParametro).Valor = _
                                IIf(sArchivo = String.Empty And bCambioArchivo, DBNull.Value, IIf(bCambioArchivo, sArchivo, uxtxtArchivo.Valor))
                ' The extension, date, data type and version repeat the same null condition as the
                ' file name, so those fields are cleared together with it.
                .Add(uxcmbExtension.NombreCampo, uxcmbExtension.NombreParametro).Valor = _
                                IIf(sArchivo = String.Empty And bCambioArchivo, DBNull.Value, uxcmbExtension.Valor)
                .Add(uxpckFecha.NombreCampo, uxpckFecha.NombreParametro).Valor = _
                                IIf(sArchivo = String.Empty And bCambioArchivo, DBNull.Value, uxpckFecha.Valor)
                .Add(uxcmbTipoDatos.NombreCampo, uxcmbTipoDatos.NombreParametro).Valor = _
                                IIf(sArchivo = String.Empty And bCambioArchivo, DBNull.Value, uxcmbTipoDatos.Valor)
                .Add(uxtxtVersion.NombreCampo, uxtxtVersion.NombreParametro).Valor = _
                                IIf(sArchivo = String.Empty And bCambioArchivo, DBNull.Value, uxtxtVersion.Valor)

                Select Case iModo
                    Case ModoFormulario.Normal
                        .Add("EsDiploma", "@EsDiploma").Valor = 0
                    Case ModoFormulario.Diplomas
                        .Add("EsDiploma", "@EsDiploma").Valor = 1
                End Select

                ' The comparison ignores case, so "Control" or "CONTROL" also sends @Control = 1.
                If GLOBAL_UsuarioNombre.ToLower = "control" Then
                    .ParametrosExtra.Add("@Control", 1)
                Else
                    .ParametrosExtra.Add("@Control", 0)
                End If

                ' Actualiza los datos.
                .Actualiza()
            End With
            ' Después de guardar hay que asignar el identificador del elemento para poder realizar el guardado 
            ' de los datos asignados
            Id = CInt(myDataTable.Rows(0).Item(NombreIdRegistro))
            ' The assignment panel saves its rows under the key read back from the row after
            ' Actualiza, so a new record gets its assignments linked to the id it was just given.
            uxPanelAsignacionModalidades.ParametrosGuardar.Parametros("@IdDocumento").ValorPorDefecto = CStr(Id)
            uxPanelAsignacionModalidades.GuardaDatosAsignados()

            ' Actualiza la documentación.
            If uxchkGeneraDocumentacion.Checked Then
                ' Genera una documentación.
                If uxoptNuevaDocumentacion.Checked Then
                    ' Una documentación nueva.
                    If myDataTable.Rows(0).Item("IdDocumentacion") IsNot DBNull.Value Then
                        ' A documentation record that was linked before is detached by setting its
                        ' IdDocumento to null, before a new one is created for this document.
                        GestorParam = New Recursos.Comun.Datos.GestorParametros
                        GestorParam.Add("@IdDocumentacion", myDataTable.Rows(0).Item("IdDocumentacion"))
                        GestorParam.Add("@IdDocumento", DBNull.Value)
                        Recursos.Comun.Datos.Execute("up_fe_Documentacion_Update_IdDocumento", GestorParam)
                    End If
                    ' Crea un registro de documentación.
                    GestorParam = New Recursos.Comun.Datos.GestorParametros
                    ' @IdDocumentacion is passed as InputOutput starting at 0. The value it
                    ' returns is not read here.
                    GestorParam.Add("@IdDocumentacion", 0, ParameterDirection.InputOutput)
                    GestorParam.Add("@IdTipoDocumentacion", uxcmbTipoDocumentacion.SelectedValue)
                    GestorParam.Add("@Nombre", uxtxtNombre.Valor)
                    GestorParam.Add("@IdDocumento", Id)
                    Recursos.Comun.Datos.Execute("up_fe_Documentacion_Insert", GestorParam)
                Else
                    ' Una documentación existente.
                    If myDataTable.Rows(0).Item("IdDocumentacion") IsNot DBNull.Value AndAlso _
                        CInt(myDataTable.Rows(0).Item("IdDocumentacion")) <> CInt(uxcmbDocumentacion.SelectedValue) Then
                        ' The old documentation is detached only when it differs from the chosen
                        ' one. Choosing the same record skips this step and simply links it again
                        ' below.
                        GestorParam = New Recursos.Comun.Datos.GestorParametros
                        GestorParam.Add("@IdDocumentacion", myDataTable.Rows(0).Item("IdDocumentacion"))
                        GestorParam.Add("@IdDocumento", DBNull.Value)
                        Recursos.Comun.Datos.Execute("up_fe_Documentacion_Update_IdDocumento", GestorParam)
                    End If

                    GestorParam = New Recursos.Comun.Datos.GestorParametros
                    GestorParam.Add("@IdDocumentacion", uxcmbDocumentacion.SelectedValue)
                    GestorParam.Add("@IdDocumento", Id)
                    Recursos.Comun.Datos.Execute("up_fe_Documentacion_Update_IdDocumento", GestorParam)
                End If
            Else
                ' No genera documentación.
                If myDataTable.Rows(0).Item("IdDocumentacion") IsNot DBNull.Value Then
                    ' Clearing the checkbox detaches whatever documentation the record had when it
                    ' was loaded.
                    GestorParam = New Recursos.Comun.Datos.GestorParametros
                    GestorParam.Add("@IdDocumentacion", myDataTable.Rows(0).Item("IdDocumentacion"))
                    GestorParam.Add("@IdDocumento", DBNull.Value)
                    Recursos.Comun.Datos.Execute("up_fe_Documentacion_Update_IdDocumento", GestorParam)
                End If
            End If

            ' Realiza la copia de archivos.
            OperacionDocumentos()
            ' Ejecuta el método de finalizado de guardado satisfactorio.
            OnFinGuardado()
            ' Cerramos el formulario.
            Me.Close()
            ' Estado del cursor por defecto.
            Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset here as well because the normal reset sits after Me.Close and is
            ' skipped on failure.
            Cursor = Cursors.Default
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False when the name is empty, when the repeat check finds a row, or when an
    ''' exception occurs. Each control's error marker is set or cleared so that stale messages
    ''' disappear.
    ''' </summary>
    Private Function Validacion() As Boolean
        Try
            Validacion = True

            If String.IsNullOrEmpty(uxtxtNombre.Valor) Then
                uxErrorProvider.SetError(uxtxtNombre, "Por favor, introduzca un nombre.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxtxtNombre, String.Empty)
            End If

            Dim gParam As New Recursos.Comun.Datos.GestorParametros
            ' @IdDocumento is sent only for a record that already has a key. A new record passes
            ' no id.
            If Id > 0 Then
                gParam.Add("@IdDocumento", CStr(Id))
            End If

            ' The repeat check runs only for a newly chosen file. It passes the versionless
            ' prefix, for example "Manual_", and any returned row fails validation.
            If bCambioArchivo AndAlso Not String.IsNullOrEmpty(uxtxtArchivo.Valor) Then
                gParam.Add("@Archivo", sArchivoSinVersion)
                Dim myDT As DataTable = Recursos.Comun.Datos.Select("up_fe_Documentos_Select_CompruebaSiRepetido", gParam)
                If myDT.Rows.Count > 0 Then
                    uxErrorProvider.SetError(uxbtnSeleccionarArchivo, "Ya existe un documento con ese nombre subido a otro registro.")
                    Validacion = False
                Else
                    uxErrorProvider.SetError(uxbtnSeleccionarArchivo, String.Empty)
                End If
            End If
        Catch ex As Exception
            Validacion = False
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Function

    ''' <summary>
    ''' Opens the type editor modally. The type combo is then reloaded so that types added there can
    ''' be chosen immediately, and the form is disposed afterwards.
    ''' </summary>
    Private Sub uxbtnNuevoTipo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxbtnNuevoTipo.Click
        With New TiposForm
            .Text = "Tipos de documentos"
            .IdTipoDefinicion = RecursosFE.ComunFE.Datos.TipoDefinicion.Documentos
            .Tag = Me.Tag
            .ShowDialog()
            Me.uxcmbTipo.CargaDatos()
            .Dispose()
        End With
    End Sub
#End Region

    ''' <summary>
    ''' Both PreCarga handlers give the panel the current Id before it loads its available and
    ''' assigned lists.
    ''' </summary>
    Private Sub uxPanelAsignacionModalidades_PreCargaDisponibles(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxPanelAsignacionModalidades.PreCargaDisponibles
        uxPanelAsignacionModalidades.ParametrosSelectDisponibles.Parametros("@IdDocumento").Value = Id
    End Sub

    Private Sub uxPanelAsignacionModalidades_PreCargaAsignados(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxPanelAsignacionModalidades.PreCargaAsignados
        uxPanelAsignacionModalidades.ParametrosSelectAsignados.Parametros("@IdDocumento").Value = Id
    End Sub

    ''' <summary>
    ''' Any dialog result other than Cancel carries on. A name rejected by ComprobarNombreArchivo
    ''' leaves the earlier selection state as it was.
    ''' </summary>
    Private Sub uxbtnSeleccionarArchivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnSeleccionarArchivo.Click
        Dim ficheroInformacion As IO.FileInfo
        Dim dlg As New Windows.Forms.OpenFileDialog
        With dlg
            .Title = "Seleccione el documento que desee subir al servidor"
            .CheckFileExists = True
            .Multiselect = False
            .AddExtension = True

            Dim g As DialogResult = dlg.ShowDialog()
            If g = DialogResult.Cancel Then
                Exit Sub
            End If

            ficheroInformacion = New IO.FileInfo(dlg.FileName)
            If ComprobarNombreArchivo(ficheroInformacion) = False Then
                Exit Sub
            End If

            uxtxtArchivo.Valor = dlg.FileName

            ' The extension is cut off by length. For "Manual_12.pdf" the extension ".pdf" has
            ' length 4, so 13 - 4 = 9 characters are kept, giving "Manual_12".
            sArchivo = ficheroInformacion.Name.Substring(0, ficheroInformacion.Name.Length - ficheroInformacion.Extension.Length)
            sArchivoSinVersion = sArchivo.Substring(0, sArchivo.LastIndexOf("_") + 1)
            ' The extension text includes the dot, for example ".pdf", matching the values
            ' ComprobarNombreArchivo looked up.
            uxcmbExtension.ComboBox.Text = ficheroInformacion.Extension

            ' comprobamos si los últimos dígitos son un número y los tomamos como versión
            If IsNumeric(sArchivo.Substring(sArchivoSinVersion.Length)) Then
                ' All characters after the last underscore are read as the version, so
                ' "Manual_123" yields 123 and "Manual_3" yields 3.
                uxtxtVersion.Valor = sArchivo.Substring(sArchivoSinVersion.Length)
            ElseIf IsNumeric(sArchivo.Substring(sArchivo.Length - 1)) Then
                uxtxtVersion.Valor = sArchivo.Substring(sArchivo.Length - 1)
            End If

            ' Set last, so that an exit through Cancel or a failed name check does not mark the
            ' file as changed.
            bCambioArchivo = True
        End With

    End Sub

    ''' <summary>
    ''' Runs after the database writes. It takes the server address, user and password from the
    ''' directory row whose Principal column is "1".
    ''' </summary>
    Private Sub OperacionDocumentos()

        Dim drDocumentacion As DataRow
        Dim dt As DataTable = RecursosFE.ComunFE.Datos.CogeDirectorios()
        drDocumentacion = Recursos.Comun.Datos.CompruebaValorRegistro(dt, "Principal", "1")

        ' Uploading requires a newly chosen file, a non-empty path and a non-empty version.
        If bCambioArchivo AndAlso Not String.IsNullOrEmpty(uxtxtArchivo.Valor) AndAlso _
                     Not String.IsNullOrEmpty(uxtxtVersion.Valor) Then

            Dim myProcess As New Process

            myProcess.StartInfo.FileName = GLOBAL_Ruta & "\SubirFTP\SubirFTP.exe"
            ' Every switch and its value are wrapped together in double quotes, for example "/a
            ' C:\x\Manual_12.pdf", so paths that contain spaces stay in one argument.
            myProcess.StartInfo.Arguments = Chr(34) & "/a " & uxtxtArchivo.Valor & Chr(34) & " "
            myProcess.StartInfo.Arguments &= Chr(34) & "/s " & CStr(drDocumentacion.Item("Direccion")) & Chr(34) & " "
            myProcess.StartInfo.Arguments &= Chr(34) & "/u " & CStr(drDocumentacion.Item("Usuario")) & Chr(34) & " "
            myProcess.StartInfo.Arguments &= Chr(34) & "/c " & CStr(drDocumentacion.Item("Contrasena")) & Chr(34)

            ' The call waits for the program to exit before the same Process object is started
            ' again with the longer argument list.
            myProcess.Start()
            myProcess.WaitForExit()

            myProcess.StartInfo.Arguments = Chr(34) & "/a " & uxtxtArchivo.Valor & Chr(34) & " "
            myProcess.StartInfo.Arguments &= Chr(34) & "/s " & CStr(drDocumentacion.Item("Direccion")) & Chr(34) & " "
            myProcess.StartInfo.Arguments &= Chr(34) & "/u " & CStr(drDocumentacion.Item("Usuario")) & Chr(34) & " "
            myProcess.StartInfo.Arguments &= Chr(34) & "/c " & CStr(drDocumentacion.Item("Contrasena")) & Chr(34) & " "
            ' The second run adds /t 1, a target name /n, the folder /d Documentos and an /f
            ' block. The /f value is multi-line text carrying Path, Overwrite=1 and Silent=1
            ' separated by CR LF.
            myProcess.StartInfo.Arguments &= Chr(34) & "/t " & 1 & Chr(34) & " "
            ' The upload name rebuilds prefix plus version, for example "Manual_" & "12" gives
            ' "Manual_12".
            myProcess.StartInfo.Arguments &= Chr(34) & "/n " & sArchivoSinVersion & uxtxtVersion.Valor & Chr(34) & " "
            myProcess.StartInfo.Arguments &= Chr(34) & "/d Documentos" & Chr(34) & " "
            myProcess.StartInfo.Arguments &= Chr(34) & "/f Path=Ejemplo Software S.L\Formación Empresarial" & vbCrLf & _
                                "Overwrite=1" & vbCrLf & _
                                "Silent=1" & Chr(34)

            myProcess.Start()
            myProcess.WaitForExit()
            myProcess.Dispose()

            ' Eliminamos las versiones anteriores a la -2
            If CInt(uxtxtVersion.Valor) >= 2 Then

                ' Removes the .exe and .rpt copies two versions back, keeping the current and the
                ' previous versions. For version 12 it deletes "Manual_10.exe" and
                ' "Manual_10.rpt". The user and password go into the userinfo part of the ftp URL.
                Recursos.Comun.Actualizacion.EliminaArchivo("ftp://" & CStr(drDocumentacion.Item("Usuario")) & ":" & _
                        CStr(drDocumentacion.Item("Contrasena")) & "@" & _
                        CStr(drDocumentacion.Item("Direccion")) & "/" & sArchivoSinVersion & CStr(CInt(uxtxtVersion.Valor) - 2) & ".exe")
                Recursos.Comun.Actualizacion.EliminaArchivo("ftp://" & CStr(drDocumentacion.Item("Usuario")) & ":" & _
                        CStr(drDocumentacion.Item("Contrasena")) & "@" & _
                        CStr(drDocumentacion.Item("Direccion")) & "/" & sArchivoSinVersion & CStr(CInt(uxtxtVersion.Valor) - 2) & ".rpt")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ticking the box enables both options and defaults to new documentation.
    ''' </summary>
    Private Sub uxchkGeneraDocumentacion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkGeneraDocumentacion.CheckedChanged
        If uxchkGeneraDocumentacion.Checked Then
            uxoptExistente.Enabled = True
            uxoptNuevaDocumentacion.Enabled = True
            uxoptNuevaDocumentacion.Checked = True
        Else
            uxoptExistente.Enabled = False
            uxoptExistente.Checked = False

            uxoptNuevaDocumentacion.Enabled = False
            uxoptNuevaDocumentacion.Checked = False

            ' Unchecking the options above fires their CheckedChanged handlers, whose Else
            ' branches make a combo visible. Both combos are therefore hidden here, after those
            ' handlers have run.
            uxcmbTipoDocumentacion.Visible = False
            uxcmbDocumentacion.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The documentation combo is filled lazily, the first time it is shown while it still has no
    ''' items.
    ''' </summary>
    Private Sub uxoptExistente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxoptExistente.CheckedChanged
        If uxoptExistente.Checked Then
            uxcmbDocumentacion.Visible = True
            uxcmbTipoDocumentacion.Visible = False

            ' Cargamos el combo.
            If uxcmbDocumentacion.Items.Count = 0 Then
                uxcmbDocumentacion.AutoCargarDatos = True
                uxcmbDocumentacion.CargaDatos()
            End If
        Else
            uxcmbTipoDocumentacion.Visible = True
            uxcmbDocumentacion.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the existing-option handler, showing the documentation type combo and filling it
    ''' lazily the first time it is empty.
    ''' </summary>
    Private Sub uxoptNuevaDocumentacion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxoptNuevaDocumentacion.CheckedChanged
        If uxoptNuevaDocumentacion.Checked Then
            uxcmbTipoDocumentacion.Visible = True
            uxcmbDocumentacion.Visible = False

            ' Cargamos el combo.
            If uxcmbTipoDocumentacion.Items.Count = 0 Then
                uxcmbTipoDocumentacion.AutoCargarDatos = True
                uxcmbTipoDocumentacion.CargaDatos()
            End If
        Else
            uxcmbDocumentacion.Visible = True
            uxcmbTipoDocumentacion.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Each failure shows a message, clears the file text box and returns False. Callers rely on
    ''' this to leave sArchivo, sArchivoSinVersion and bCambioArchivo unchanged.
    ''' </summary>
    Private Function ComprobarNombreArchivo(ByVal fileInfo As System.IO.FileInfo) As Boolean
        Dim myDT As DataTable
        Dim sNombreSinExt As String
        Dim iPosNum As Integer
        Dim sTrozoExtension As String

        ' Comprobamos que la extensión del fichero existe como tipo.
        myDT = CType(uxcmbExtension.ComboBox.DataSource, DataTable)
        ' The extension, dot included, must match a row in the Nombre column of the extension
        ' combo's DataSource table.
        If Recursos.Comun.Datos.CompruebaValorRegistro(myDT, "Nombre", fileInfo.Extension) Is Nothing Then
            MsgBox("El archivo no tiene una extensión válida.", vbExclamation, "Atención")
            uxtxtArchivo.Valor = String.Empty
            Return False
        End If

        ' Comprobamos que el fichero contiene la versión al final con un nombre de separador '_'.
        sNombreSinExt = fileInfo.Name.Replace(fileInfo.Extension, String.Empty)
        ' Replace removes every occurrence of the extension text in the name, not only the
        ' trailing one. The last underscore is then located, and it must exist and must not be the
        ' final character.
        iPosNum = sNombreSinExt.LastIndexOf("_"c)
        If iPosNum = -1 Or iPosNum = sNombreSinExt.Length - 1 Then
            MsgBox("El archivo no tiene la versión especificada correctamente. El formato debe ser: (NombreArchivo)_(NumeroVersion).(Extension) .", vbExclamation, "Atención")
            uxtxtArchivo.Valor = String.Empty
            Return False
        End If

        ' The text after the last underscore is the version. In "Plan_3" the underscore is at 4,
        ' so the substring starts at 5 and has length 6 - 5 = 1, giving "3", which IsNumeric
        ' accepts.
        sTrozoExtension = sNombreSinExt.Substring(iPosNum + 1, sNombreSinExt.Length - (iPosNum + 1))
        If Not IsNumeric(sTrozoExtension) Then
            MsgBox("El archivo no tiene la versión especificada correctamente. El formato debe ser: (NombreArchivo)_(NumeroVersion).(Extension) .", vbExclamation, "Atención")
            uxtxtArchivo.Valor = String.Empty
            Return False
        End If

        Return True
    End Function

End Class
