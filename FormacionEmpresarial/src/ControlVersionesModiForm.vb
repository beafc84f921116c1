' Edits one module version record (module, development date, major and minor version, text,
' published flag and date) and publishes its file to an FTP server. Load reads the record by Id
' into the controls, and the save checks the required fields and that module plus version is
' unique before writing through the inherited insert and update procedures. Publishing needs a
' saved record and a chosen file whose name parses into a module name and two version numbers. The
' asynchronous uploader then runs, and only when its finish event reports no exception are older
' remote versions offered for deletion and the version forced in the database, followed by a save
' that skips the confirmation. The parsed file info kept in a field links file selection to these
' later steps.
Imports System.IO
Imports System.Net

Public Class ControlVersionesModiForm : Inherits Recursos.Comun.ControlUX.IntecoFormModi

    ''' <summary>
    ''' Holds the record being edited, filled in Load and reused by the save, so the row taken for
    ''' insert or update belongs to this table.
    ''' </summary>
    Private myDataTable As DataTable
    Private myDataTableModulo As DataTable
    ''' <summary>
    ''' Row of the download route with Principal = 1, read each time publishing starts; its server,
    ''' user and password are passed to the uploader.
    ''' </summary>
    Private myDataRowRuta As DataRow

    ''' <summary>
    ''' Set only by FuerzaVersion; once True, saves skip the confirmation prompt, so the automatic
    ''' save after publishing runs without asking.
    ''' </summary>
    Private bFuePublicado As Boolean

    ''' <summary>
    ''' WithEvents lets the InicioSubida, ProgresoRealizado and FinSubida handlers below update the
    ''' form while the upload runs.
    ''' </summary>
    Private WithEvents myUploader As New Recursos.Comun.Actualizacion.UploaderAsync

    ''' <summary>
    ''' Parsed name and versions of the last file picked; the old-version check and FuerzaVersion
    ''' read it after the upload finishes.
    ''' </summary>
    Private myArchivoSubirInfoActual As ArchivoSubirInfo

    ''' <summary>
    ''' 1024 × 1024, the bytes per megabyte used in the progress label.
    ''' </summary>
    Private Const iConvByteMega As Integer = 1048576

    Private Sub PlantillaModiForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            Recursos.Comun.ControlUX.CargaIconos(Me)

            AddHandler uxTextBoxVersionPrincipal.KeyPress, AddressOf Recursos.Comun.Eventos.FiltraSoloNumeros
            AddHandler uxTextBoxVersionSecundaria.KeyPress, AddressOf Recursos.Comun.Eventos.FiltraSoloNumeros

            myDataTableModulo = Recursos.Comun.ControlUX.CargaCombo(uxComboBoxModulo, "up_ac_Modulo_Select", "Nombre", "IdModulo", True, False)

            ' Clears the selection so a new record starts with no module, which Validacion rejects
            ' until one is picked.
            uxComboBoxModulo.SelectedIndex = -1
            uxDateTimePickerFechaDesarrollo.Value = Date.Today

            ' Reads the record for the current Id; when no row comes back, the controls keep the
            ' defaults set above.
            myDataTable = Recursos.Comun.Datos.Select(ProcSelect, NombreId, CStr(Id))

            If myDataTable.Rows.Count > 0 Then

                Const iId As Integer = 0

                With myDataTable.Rows(iId)

                    uxComboBoxModulo.SelectedValue = CInt(.Item("IdModulo"))
                    uxDateTimePickerFechaDesarrollo.Value = .Item("FechaInicioDesarrollo")
                    uxTextBoxVersionPrincipal.Text = .Item("VersionPrincipal")
                    uxTextBoxVersionSecundaria.Text = .Item("VersionSecundaria")
                    uxTextBoxTexto.Text = .Item("Texto")
                    uxComboBoxIPublicado.SelectedValue = CInt(.Item("Publicado"))

                    ' Publicado was set just above and its change handler may already have shown
                    ' or hidden the date controls, so here the picker's visibility follows whether
                    ' a publish date is stored.
                    If .IsNull("FechaPublicacion") Then
                        uxDateTimePickerFechaPublicacion.Visible = False
                    Else
                        uxDateTimePickerFechaPublicacion.Visible = True
                        uxDateTimePickerFechaPublicacion.Value = .Item("FechaPublicacion")
                    End If

                End With

            End If

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try

    End Sub

    Private Sub uxButtonGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxButtonGuardar.Click

        Dim myDataRow As DataRow
        Dim myGestor As New Recursos.Comun.Datos.GestorEnlaces

        Try

            Me.Cursor = Cursors.WaitCursor

            ' Manual saves ask for confirmation; the save started by FuerzaVersion after
            ' bFuePublicado is set skips it.
            If bFuePublicado = False Then
                If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes Then
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
            End If

            If Validacion() = False Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            myDataRow = Recursos.Comun.Datos.CogeDataRowParaInsertUpdate(myDataTable)

            With myDataRow
                .Item("IdModulo") = CInt(uxComboBoxModulo.SelectedValue)
                .Item("FechaInicioDesarrollo") = uxDateTimePickerFechaDesarrollo.Value
                .Item("VersionPrincipal") = uxTextBoxVersionPrincipal.Text
                .Item("VersionSecundaria") = uxTextBoxVersionSecundaria.Text
                .Item("Texto") = uxTextBoxTexto.Text
                .Item("Publicado") = uxComboBoxIPublicado.SelectedValue
                ' An unpublished version (value 0) stores no publish date, whatever the picker
                ' shows.
                If (CInt(uxComboBoxIPublicado.SelectedValue) = 0) Then
                    .Item("FechaPublicacion") = DBNull.Value
                Else
                    .Item("FechaPublicacion") = uxDateTimePickerFechaPublicacion.Value
                End If
            End With

            myGestor.ProcedimientoInsert = ProcInsert
            myGestor.ProcedimientoUpdate = ProcUpdate

            ' The Id mapping is the only one passed True, unlike the column mappings that follow.
            myGestor.Add(NombreIdRegistro, NombreId, True)
            myGestor.Add("IdModulo", "@IdModulo")
            myGestor.Add("FechaInicioDesarrollo", "@FechaInicioDesarrollo")
            myGestor.Add("VersionPrincipal", "@VersionPrincipal")
            myGestor.Add("VersionSecundaria", "@VersionSecundaria")
            myGestor.Add("Texto", "@Texto")
            myGestor.Add("Publicado", "@Publicado")
            myGestor.Add("FechaPublicacion", "@FechaPublicacion")

            myGestor.DataSource = myDataTable
            myGestor.Actualiza()

            ' Reading the Id back from the row lets the form treat the record as existing
            ' afterwards: Validacion compares against it and publishing no longer stops at Id = 0.
            Id = myDataRow(NombreIdRegistro)

            OnFinGuardado()

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
            ' The cursor is reset here too, because the early exits and the success path each
            ' reset it on their own.
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Function Validacion() As Boolean

        ' Starts True and each failed check clears it, so all three fields get their error marks
        ' in one pass instead of stopping at the first.
        Dim bCorrecto As Boolean
        Dim pParameter As Recursos.Comun.Datos.GestorParametros
        Dim myLocalDataTable As DataTable

        Try

            bCorrecto = True

            If uxComboBoxModulo.SelectedIndex = -1 Then
                uxErrorProvider.SetError(uxComboBoxModulo, "Por favor, introduzca el módulo.")
                bCorrecto = False
            Else
                uxErrorProvider.SetError(uxComboBoxModulo, "")
            End If

            If String.IsNullOrEmpty(uxTextBoxVersionPrincipal.Text) Then
                uxErrorProvider.SetError(uxTextBoxVersionPrincipal, "Por favor, introduzca la versión principal.")
                bCorrecto = False
            Else
                uxErrorProvider.SetError(uxTextBoxVersionPrincipal, "")
            End If

            If String.IsNullOrEmpty(uxTextBoxVersionSecundaria.Text) Then
                uxErrorProvider.SetError(uxTextBoxVersionSecundaria, "Por favor, introduzca la versión secundaria.")
                bCorrecto = False
            Else
                uxErrorProvider.SetError(uxTextBoxVersionSecundaria, "")
            End If

            ' The duplicate lookup runs only when the required fields are present, querying
            ' ProcSelect by module and both version numbers.
            If bCorrecto Then
                pParameter = New Recursos.Comun.Datos.GestorParametros
                pParameter.Add("@IdModulo", uxComboBoxModulo.SelectedValue)
                pParameter.Add("@VersionPrincipal", uxTextBoxVersionPrincipal.Text)
                pParameter.Add("@VersionSecundaria", uxTextBoxVersionSecundaria.Text)
                myLocalDataTable = Recursos.Comun.Datos.Select(ProcSelect, pParameter)

                If Not myLocalDataTable Is Nothing Then

                    ' A new record (Id = 0) must have no match for module, major and minor
                    ' version. An existing record finds itself, so only a match with another Id
                    ' counts as a duplicate.
                    If Id = 0 Then
                        If myLocalDataTable.Rows.Count >= 1 Then
                            MsgBox("La versión que ha introducido ya existe.", MsgBoxStyle.Information, "Atención")
                            bCorrecto = False
                        End If
                    Else
                        For Each myLocalDataRow As DataRow In myLocalDataTable.Rows
                            If CInt(myLocalDataRow(NombreIdRegistro)) <> Id Then
                                MsgBox("La versión que ha introducido ya existe.", MsgBoxStyle.Information, "Atención")
                                bCorrecto = False
                                Exit For
                            End If
                        Next
                    End If
                End If
            End If

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
            ' Any exception counts as invalid, so the save stops.
            bCorrecto = False
        End Try

        Return bCorrecto

    End Function

    Private Sub uxComboBoxIPublicado_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxComboBoxIPublicado.SelectedIndexChanged

        ' Value 1 means published; any other value, including no selection, hides the publish date
        ' controls.
        If CInt(uxComboBoxIPublicado.SelectedValue) = 1 Then
            uxLabelFechaPublicacion.Visible = True
            uxDateTimePickerFechaPublicacion.Visible = True
        Else
            uxLabelFechaPublicacion.Visible = False
            uxDateTimePickerFechaPublicacion.Visible = False
        End If

    End Sub

    Private Sub uxButtonPublicar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxButtonPublicar.Click

        ' Publishing requires a saved record, since the final save and the forced version work on
        ' an existing Id.
        If Id = 0 Then
            MsgBox("Debe guardar la información de versión antes de publicar.", MsgBoxStyle.Information, "Atención")
            Exit Sub
        End If

        ' Only one upload at a time: while the uploader reports it is working, a second start is
        ' refused.
        If myUploader.EstaTrabajando Then
            MsgBox("Ya se está publicando un archivo actualmente.", MsgBoxStyle.Information, "Atención")
            Exit Sub
        End If

        If MsgBox("Ha decidido publicar el archivo, a continuación se realizarán los siguientes pasos:" & vbNewLine & vbNewLine _
                            & "1 - Se subirá el archivo al FTP." & vbNewLine _
                            & "2 - Se le preguntará si desea eliminar versiones anteriores del módulo alojadas en el FTP." & vbNewLine _
                            & "3 - Se cambiará la versión del módulo en la BBDD, de manera que automáticamente se hará visible como actualización.", _
                      MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Atención") = MsgBoxResult.No Then
            Exit Sub
        End If

        'Subir archivo al FTP
        If Not String.IsNullOrEmpty(uxTextBoxArchivo.Text) Then

            'Cargamos la información de la ruta principal
            myDataRowRuta = Recursos.Comun.Datos.SelectRegistro("up_ac_RutasDescarga_Select", "@Principal", 1)

            ' The uploader gets the chosen path and the principal route's credentials; Iniciar
            ' starts the upload and the rest of publishing continues in myUploader_FinSubida.
            myUploader.Archivo = uxTextBoxArchivo.Text
            myUploader.Contrasena = myDataRowRuta.Item("Contrasena")
            myUploader.Servidor = myDataRowRuta.Item("Servidor")
            myUploader.Usuario = myDataRowRuta.Item("Usuario")

            myUploader.Iniciar()

        Else
            MsgBox("Seleccione un archivo a publicar.", MsgBoxStyle.Information, "Atención")
        End If

    End Sub

    Private Sub uxButtonSeleccionarArchivo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxButtonSeleccionarArchivo.Click

        Dim ofd As New OpenFileDialog
        Dim fi As FileInfo
        Dim bCancel As Boolean

        ofd.Title = "Seleccione el archivo que desee subir al servidor."
        ofd.ShowDialog()

        ' Cancelling the dialog leaves FileName empty, so the current file choice stays as it was.
        If Not String.IsNullOrEmpty(ofd.FileName) Then

            fi = New FileInfo(ofd.FileName)

            'Creamos la información y comprobamos que esté bien
            myArchivoSubirInfoActual = CreaInformacionArchivo(fi.Name)

            If myArchivoSubirInfoActual Is Nothing Then

                MsgBox("El nombre de archivo no cumple el estándar:" & vbNewLine & vbNewLine _
                       & "'ac' + NombreModulo + VersionPrincipal + '_' + VersionSecundaria", MsgBoxStyle.Exclamation, "Atención")

                bCancel = True

            Else

                'Chequear que la versión que contenga el archivo coincida con la que esté puesta ya

                If Not String.IsNullOrEmpty(uxTextBoxVersionPrincipal.Text) Then
                    ' Each version is compared only when its box is filled; for example,
                    ' "acX3_12.rar" with a major version of 4 typed is rejected.
                    If myArchivoSubirInfoActual.VersionPrincipal <> CInt(uxTextBoxVersionPrincipal.Text) Then
                        MsgBox("La versión principal no coincide con la especificada previamente.", MsgBoxStyle.Information, "Atención")
                        bCancel = True
                    End If
                End If

                If Not String.IsNullOrEmpty(uxTextBoxVersionSecundaria.Text) Then
                    If myArchivoSubirInfoActual.VersionSecundaria <> CInt(uxTextBoxVersionSecundaria.Text) Then
                        MsgBox("La versión secundaria no coincide con la especificada previamente.", MsgBoxStyle.Information, "Atención")
                        bCancel = True
                    End If
                End If

            End If

            ' A rejected file clears the path box, so publishing then asks for a file; an accepted
            ' one keeps the full path for the uploader.
            If bCancel Then
                uxTextBoxArchivo.Text = String.Empty
            Else
                uxTextBoxArchivo.Text = ofd.FileName
            End If

        End If

    End Sub

    ''' <summary>
    ''' Lists the FTP root with the uploader's server and credentials, parses each entry name, and
    ''' offers to delete entries with the same module name whose version is more than one step
    ''' behind the uploaded file.
    ''' </summary>
    Private Sub CompruebaVersionAntigua()
        Dim lista As List(Of ArchivoSubirInfo) = New List(Of ArchivoSubirInfo)
        Dim sr As StreamReader
        Dim linea As String
        Dim peticion As FtpWebRequest
        Dim sCarpetaRemota As String = "ftp://" + myUploader.Usuario + ":" + myUploader.Contrasena + "@" + myUploader.Servidor + "/"
        Dim aInfo As ArchivoSubirInfo

        Try
            peticion = WebRequest.Create(sCarpetaRemota)
            peticion.Method = WebRequestMethods.Ftp.ListDirectory
            sr = New StreamReader(peticion.GetResponse().GetResponseStream())
            linea = sr.ReadLine()

            Do Until linea Is Nothing

                Try
                    ' Names that do not parse are added as Nothing and skipped in the loop below.
                    lista.Add(CreaInformacionArchivo(linea))
                Catch
                End Try
                linea = sr.ReadLine()

            Loop

        Catch ex As Exception
            ' A listing failure is logged, and the check goes on with whatever entries were read
            ' before it.
            Recursos.Comun.ControlErrores.Log(ex, Me)
        Finally
            If Not sr Is Nothing Then
                sr.Close()
                sr.Dispose()
                sr = Nothing
            End If
            peticion = Nothing
        End Try

        For Each aInfo In lista
            ' Each entry is handled on its own; a failed delete is ignored and the loop moves on.
            Try
                If Not aInfo Is Nothing AndAlso aInfo.NombreSimple = myArchivoSubirInfoActual.NombreSimple Then

                    ' Trace with current 3_12: remote 1_20 has 1 < 2 and is offered; 3_10 passes
                    ' the major test but 10 < 11, so it is offered; 3_11 and 2_15 are kept.
                    If aInfo.VersionPrincipal < myArchivoSubirInfoActual.VersionPrincipal - 1 Then
                        EliminaVersionAntigua(aInfo.Nombre)
                    ElseIf aInfo.VersionSecundaria < myArchivoSubirInfoActual.VersionSecundaria - 1 Then
                        EliminaVersionAntigua(aInfo.Nombre)
                    End If

                End If
            Catch
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Parts of an upload file name: the full name, the part before the major digits, and the two
    ''' version numbers.
    ''' </summary>
    Private Class ArchivoSubirInfo
        Public Property Nombre As String
        Public Property NombreSimple As String
        Public Property VersionPrincipal As Integer
        Public Property VersionSecundaria As Integer
    End Class

    ''' <summary>
    ''' Splits names shaped as name + major + '_' + minor + '.' + extension. Trace
    ''' "acNominas3_12.rar": the text between the last '_' and the last '.' gives minor 12;
    ''' "acNominas3" is reversed and its leading digits (the original's trailing digits) are
    ''' collected back in order while being cut off, giving major 3 and NombreSimple "acNominas".
    ''' Only the '_', the '.' and the digits are checked. Any failure returns Nothing.
    ''' </summary>
    Private Function CreaInformacionArchivo(ByVal sCadena As String) As ArchivoSubirInfo

        Dim aInfo As ArchivoSubirInfo = New ArchivoSubirInfo
        Dim i As Integer
        Dim k As Integer
        Dim sParteNumerica As String = ""
        Dim sParteAlfanumerica As String = ""
        Dim sExtension As String
        Dim c As Char
        Dim c2 As Char

        Try
            aInfo.Nombre = sCadena

            k = sCadena.LastIndexOf("."c)
            i = sCadena.LastIndexOf("_"c)

            ' Assigning the string converts it to Integer, so a non-numeric minor part throws and
            ' the result is Nothing.
            aInfo.VersionSecundaria = sCadena.Substring(i + 1, k - i - 1)
            ' Despite its name, sExtension holds the part before the last '_'; its trailing digits
            ' are stripped below.
            sExtension = sCadena.Substring(0, i)

            For Each c In sExtension
                sParteAlfanumerica = c & sParteAlfanumerica
            Next

            For Each c2 In sParteAlfanumerica

                If Char.IsNumber(c2) Then
                    sParteNumerica = c2 & sParteNumerica
                    sExtension = sExtension.Remove(sExtension.Length - 1, 1)
                Else
                    Exit For
                End If

            Next

            ' With no digits before '_' the string is empty, the conversion throws and Nothing is
            ' returned; without any '_' the Substring above has already thrown.
            aInfo.VersionPrincipal = sParteNumerica
            aInfo.NombreSimple = sExtension

            Return aInfo

        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Records the uploaded file name as the module's current version through
    ''' up_ac_Modulo_FuerzaVersion, then marks this record published today and saves it; it depends
    ''' on myArchivoSubirInfoActual from file selection.
    ''' </summary>
    Private Sub FuerzaVersion()

        Dim pParameter As New Recursos.Comun.Datos.GestorParametros

        pParameter.Add("@IdModulo", uxComboBoxModulo.SelectedValue)
        pParameter.Add("@VersionPrincipal", uxTextBoxVersionPrincipal.Text)
        pParameter.Add("@VersionSecundaria", uxTextBoxVersionSecundaria.Text)
        pParameter.Add("@ArchivoRAR", myArchivoSubirInfoActual.Nombre)
        Recursos.Comun.Datos.Execute("up_ac_Modulo_FuerzaVersion", pParameter)

        ' Setting value 1 lets the change handler show the publish date controls, and the save
        ' below stores today's date with it.
        uxComboBoxIPublicado.SelectedValue = 1
        uxDateTimePickerFechaPublicacion.Value = Date.Today
        ' Must be set before the save call so that it runs without the confirmation prompt;
        ' Validacion still runs.
        bFuePublicado = True

        uxButtonGuardar_Click(Me, New EventArgs)

        MsgBox("Operación completada.", MsgBoxStyle.Information, "Completado")

    End Sub

    ''' <summary>
    ''' Asks for each file; on Yes it sends an FTP delete to the uploader's server with the same
    ''' credentials, and a failed request throws to the caller's per-entry Try.
    ''' </summary>
    Private Sub EliminaVersionAntigua(ByVal sArchivo As String)
        Dim peticion As FtpWebRequest
        Dim sCarpetaRemota As String = "ftp://" + myUploader.Usuario + ":" + myUploader.Contrasena + "@" + myUploader.Servidor + "/" + sArchivo

        If MsgBox("Se va a eliminar la versión antigua " + sArchivo + "., ¿desea continuar?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Atención") = MsgBoxResult.Yes Then

            peticion = WebRequest.Create(sCarpetaRemota)
            peticion.Method = WebRequestMethods.Ftp.DeleteFile
            peticion.GetResponse().Close()

        End If
    End Sub

    Private Sub myUploader_InicioSubida(sender As Object, e As EventArgs) Handles myUploader.InicioSubida
        uxLabelPorcentaje.Text = "0 %"
        uxProgressBar.Value = 0
    End Sub

    Private Sub myUploader_ProgresoRealizado(sender As Object, e As EventArgs) Handles myUploader.ProgresoRealizado
        uxLabelPorcentaje.Text = myUploader.PorcentajeCompletado & " %"
        ' The percentage goes straight into the progress bar, so it needs to stay within the bar's
        ' range.
        uxProgressBar.Value = myUploader.PorcentajeCompletado
        ' For example, 5242880 bytes sent / 1048576 shows as "5.00" MB.
        uxLabelBytes.Text = "Completados " & Format(myUploader.BytesEnviados / iConvByteMega, "N2") & " de " & Format(myUploader.BytesTotales / iConvByteMega, "N2") & " MB"
    End Sub

    Private Sub myUploader_FinSubida(sender As Object, e As EventArgs) Handles myUploader.FinSubida

        ' A failed upload ends here, so old versions stay and the database version is not changed.
        If Not myUploader.Excepcion Is Nothing Then
            MsgBox("Ha ocurrido un problema subiendo el archivo:" & vbNewLine & vbNewLine _
                   & myUploader.Excepcion.Message & vbNewLine & vbNewLine _
                   & myUploader.Excepcion.Source & vbNewLine & vbNewLine _
                   & "No se ha forzado la versión.", MsgBoxStyle.Exclamation, "Error")
        Else
            MsgBox("El archivo fue subido correctamente.", MsgBoxStyle.Information, "Completado")
            ' Old versions are checked before the version is forced, in the order the publish
            ' prompt lists.
            CompruebaVersionAntigua()
            FuerzaVersion()
        End If

    End Sub

End Class
