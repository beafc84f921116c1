' Handles the web-sheet part of the training-action edit form. The campus combo is enabled only
' while the platform-courses table has no current rows. The catalog and survey panels load using
' the form's Id. The user picks a local file, which is sent by FTP through an asynchronous
' uploader. Server, user and password come from the first row returned for a fixed IdFTP. The
' uploader's start, progress and end events drive the progress group, and the end event always
' hides it and closes the form.
Imports Recursos
Imports Recursos.Comun.Actualizacion
Imports Recursos.Comun

Partial Public Class AccionesFormativasModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

#Region " Atributos "
    'Para la subida del archivo
    Private WithEvents myUploader As New UploaderAsync
#End Region

#Region " Metodos y Datos "
    Private Sub myDataGridViewPlataforma_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles myDataGridViewPlataforma.RowsAdded
        ' Deleted rows are excluded by CurrentRows, so the campus can be changed only when no
        ' course rows remain; for example, adding a first row disables the combo.
        Dim objdv As New DataView(Me.uxCursosPlataformaSelf.DataTable)
        objdv.RowStateFilter = DataViewRowState.CurrentRows
        Me.uxcmbCampus.Enabled = (objdv.Count = 0)
        objdv.RowStateFilter = DataViewRowState.None
    End Sub

    Private Sub myDataGridViewPlataforma_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles myDataGridViewPlataforma.RowsRemoved
        ' Same count after a removal, so deleting the last current course row re-enables the
        ' campus combo.
        Dim objdv As New DataView(Me.uxCursosPlataformaSelf.DataTable)
        objdv.RowStateFilter = DataViewRowState.CurrentRows
        Me.uxcmbCampus.Enabled = (objdv.Count = 0)
        objdv.RowStateFilter = DataViewRowState.None
    End Sub

    Private Sub CargarComboCursosCampus()
        Try

            'Si el código del campus es diferente de nulo
            If Not Comun.Datos.IsNullOrNothingOrEmpty(uxcmbCampus.Valor) Then
                ' The campus id is assigned before CargaDataTableCombo and Filtrar run, so they
                ' work on the selected campus; with no campus selected the course list is left as
                ' it was.
                Me.uxCursosPlataformaSelf.IdCampusPlataformaSelf = uxcmbCampus.Valor
                Me.uxCursosPlataformaSelf.CargaDataTableCombo()
                Me.uxCursosPlataformaSelf.Filtrar(Me, EventArgs.Empty)
            End If
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub CargarCatalogos()
        Try
            ' The assigned-list parameters are cleared and re-added so repeated loads do not stack
            ' duplicate @IdAccionFormativa entries. The available-list parameter is only
            ' reassigned by name, so it must already exist; otherwise the lookup throws and the
            ' error is logged.
            uxpnlCatalogos.ParametrosSelectAsignados.Parametros.Clear()
            uxpnlCatalogos.ParametrosSelectAsignados.Parametros.Add("@IdAccionFormativa", Id)
            uxpnlCatalogos.CargaDatosAsignados()
            uxpnlCatalogos.ParametrosSelectDisponibles.Parametros("@IdAccionFormativa").Value = Id
            uxpnlCatalogos.CargaDatosDisponibles()

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub CargarEncuestas()
        Try
            uxpnlEncuestas.ParametrosSelectAsignados.Parametros.Clear()
            ' Surveys load only the assigned list, keyed by @IdAccion rather than
            ' @IdAccionFormativa.
            uxpnlEncuestas.ParametrosSelectAsignados.Parametros.Add("@IdAccion", Id)
            uxpnlEncuestas.CargaDatosAsignados()

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxbtnArchivoExaminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxbtnArchivoExaminar.Click
        Dim ofdArchivo As New OpenFileDialog
        Try
            ofdArchivo.Title = "Seleccione una imagen"
            ofdArchivo.CheckFileExists = True

            If ofdArchivo.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The full local path is kept in the text box, and the flag records that the file
                ' changed.
                uxtxtNombreArchivoFichaAccionWeb.Valor = ofdArchivo.FileName
                bArchivoModificado = True
            End If
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Function DevuelveNombre(ByVal ruta As String) As String
        'Esta funcion me saca el nombre del archivo quitando el path
        Dim intPosicion As Integer
        Dim sText As String
        Dim sResto As String
        Dim sNombre As String

        Try
            ' Slashes are unified and the string reversed, so the first backslash marks the last
            ' separator. For example, "C:/docs/a.png" becomes "gnp.a\scod\:C", InStr gives 6, Mid
            ' takes "gnp.a", and reversing yields "a.png". A path without separators is returned
            ' unchanged, and an error returns "".
            sText = StrReverse(Replace(ruta, "/", "\"))
            intPosicion = InStr(sText, "\")
            If intPosicion <> 0 Then
                sResto = Mid(sText, 1, intPosicion - 1)
                sNombre = StrReverse(sResto)
            Else
                sNombre = ruta
            End If
            DevuelveNombre = sNombre
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
            Return ""
        End Try
    End Function

    Private Sub SubirArchivoFtp()
        Dim dtFtp As DataTable
        Dim ex As Exception

        Try
            'Cargamos los datos del servidor FTP y los datos que nos 
            'conectan con el servidor
            dtFtp = Comun.Datos.Select("up_fx_FTP_Select", "@IdFTP", 13) 'Fijamos el IdFTP
            ' If no FTP row is found, nothing is uploaded and no uploader event fires, so the form
            ' stays open.
            If Not dtFtp Is Nothing AndAlso dtFtp.Rows.Count > 0 Then
                With dtFtp.Rows(0)
                    myUploader.Archivo = CType(uxtxtNombreArchivoFichaAccionWeb.Valor, String)
                    myUploader.Servidor = Comun.Datos.IsNullOrNothing(.Item("Direccion"), "")
                    myUploader.Usuario = Comun.Datos.IsNullOrNothing(.Item("Usuario"), "")
                    myUploader.Contrasena = Comun.Datos.IsNullOrNothing(.Item("Pswd"), "")
                End With
                ' Iniciar returns at once; progress and completion arrive through the handlers
                ' below.
                myUploader.Iniciar()
            End If

        Catch ex
            Comun.ControlErrores.Log(ex, Me)
            Return
        End Try
    End Sub

    Private Sub myUploader_InicioSubida(ByVal sender As Object, ByVal e As System.EventArgs) Handles myUploader.InicioSubida
        Try
            Me.uxlblPorcentaje.Text = "0 %"
            Me.uxProgressBar.Value = 0
            Me.uxgbxBarraProgreso.Visible = True
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub myUploader_ProgresoRealizado(ByVal sender As Object, ByVal e As System.EventArgs) Handles myUploader.ProgresoRealizado
        Try
            Me.uxlblPorcentaje.Text = myUploader.PorcentajeCompletado & " %"
            ' The completed percentage is written straight into the progress bar's Value, so a
            ' value outside the bar's range throws and is logged.
            Me.uxProgressBar.Value = myUploader.PorcentajeCompletado
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub myUploader_FinSubida(ByVal sender As Object, ByVal e As System.EventArgs) Handles myUploader.FinSubida
        Try
            If myUploader.Excepcion IsNot Nothing Then
                ' Rethrowing the stored upload error routes it to the same log call and skips the
                ' success message.
                Throw myUploader.Excepcion
            End If
            MsgBox("El archivo (" + myUploader.Archivo + ") fue subido correctamente al FTP.", MsgBoxStyle.Information, "Completado")

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
        ' This runs whether or not the upload failed, so the form closes in both cases.
        Me.uxgbxBarraProgreso.Visible = False

        'Cerramos el formulario
        CerrarFormulario()
    End Sub
#End Region

End Class
