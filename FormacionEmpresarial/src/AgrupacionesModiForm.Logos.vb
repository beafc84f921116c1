' Handles a grouping edit form's logo and related-record panels. The survey search sends the ids
' already in the assigned grid as an exclusion list, plus any checked filters, and then loads the
' available surveys. Four logo slots (header, footer and their prescriptor variants) are filled
' from a chosen JPEG through CargaLogo, and each has a button that clears it. Clearing the
' prescriptor finder disables its logo group and empties both prescriptor slots. The assigned-item
' panels raise PreCargaAsignados before loading, and each handler adds the form's Id (and for
' documents a diploma flag) as query parameters.
Imports Recursos
Imports RecursosFE

Partial Public Class AgrupacionesModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

#Region " Atributos "

#End Region

#Region "Métodos Privados"

#Region " Cargar Paneles "
    ''' <summary>
    ''' Rebuilds the available-survey query from scratch each time, runs it, and restores the cursor
    ''' on both the success and failure paths.
    ''' </summary>
    Private Sub uxbtnBuscarEncuestas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarEncuestas.Click
        Try
            Cursor = Cursors.WaitCursor

            ' The parameter collection persists between clicks, so clearing it stops a repeated
            ' search from adding the same parameters twice.
            uxpnlEncuestas.ParametrosSelectDisponibles.Parametros.Clear()
            ' Collects the IdEncuesta values of the surveys already assigned and joins them with
            ' commas, so the available list can exclude them.
            Dim str As String = Comun.ControlUX.CreaListaEnteros(CType(uxpnlEncuestas.GridAsignados, Windows.Forms.DataGridView), "IdEncuesta", ",", True, Comun.ControlUX.FormaSeleccion.SeleccionVaciaEliminaLista)
            ' An empty list is sent as DBNull rather than an empty string, so the procedure gets
            ' no exclusion list when nothing is assigned.
            uxpnlEncuestas.ParametrosSelectDisponibles.Parametros.Add("@CadenaIdsEncuestaNotIn", IIf(String.IsNullOrEmpty(str), DBNull.Value, str))
            ' Each optional filter is added only while its checkbox is ticked, so unticked filters
            ' are simply absent from the query.
            If uxfltEncuestasNombre.Checked Then uxpnlEncuestas.ParametrosSelectDisponibles.Parametros.Add("@Nombre", uxfltEncuestasNombre.Valor)
            If uxfltEncuestasAsociadoA.Checked Then uxpnlEncuestas.ParametrosSelectDisponibles.Parametros.Add("@AsociadoA", uxfltEncuestasAsociadoA.Valor)
            If uxfltEncuestasRealizadaPor.Checked Then uxpnlEncuestas.ParametrosSelectDisponibles.Parametros.Add("@RealizadoPor", uxfltEncuestasRealizadaPor.Valor)
            uxpnlEncuestas.CargaDatosDisponibles()

            Cursor = Cursors.Default

        Catch Ex As Exception
            Cursor = Cursors.Default
            Comun.ControlErrores.Log(Ex, Me)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Reads the Codigo column of the single row returned by the procedure. If the query or the
    ''' Integer conversion throws, the error is logged and the default 0 is returned.
    ''' </summary>
    Private Function DameSiguienteNumeroAgruapcion() As Integer
        Dim siguienteNum As Integer
        Try
            Dim row As DataRow = Comun.Datos.SelectRegistro("up_fe_ConveniosAgrupacion_Select_SiguienteCodigo")
            siguienteNum = CType(row("Codigo"), Integer)
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
        Return siguienteNum
    End Function

    ''' <summary>
    ''' The old image is captured before the new one is assigned and disposed only afterwards, so
    ''' the box never shows a disposed image. If loading the file throws, the assignment does not
    ''' happen and the old image is kept and not disposed.
    ''' </summary>
    Private Sub CargaLogo(ByVal pictureBox As PictureBox, ByVal fileName As String)
        Dim anterior As System.Drawing.Image = pictureBox.Image
        pictureBox.Image = Comun.ControlUX.ImagenDeArchivo(fileName)
        If anterior IsNot Nothing Then anterior.Dispose()
    End Sub

#End Region

#Region "Métodos Públicos"

#End Region

#Region "Eventos"

    ''' <summary>
    ''' Picks a header logo. Cancelling the dialog changes nothing, a wrong extension sets an error
    ''' on the button, and a valid file clears that error and loads the image.
    ''' </summary>
    Private Sub uxbtnBuscarLogoCabecera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarLogoCabecera.Click
        Dim openFileDialog1 As New OpenFileDialog()

        Try
            openFileDialog1.Filter = "Archivos de imagen (*.jpeg, *.jpg)|*.jpg; *.jpeg"
            openFileDialog1.FilterIndex = 0
            openFileDialog1.Title = "Buscar imagen"
            openFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
            If openFileDialog1.ShowDialog() = DialogResult.OK Then
                ' Compares the lower-cased name, so "Logo.JPG" ends with "jpg" and is accepted,
                ' while "logo.png" matches neither ending and gets the error message.
                If Not openFileDialog1.FileNames(0).ToLower.EndsWith("jpeg") And Not openFileDialog1.FileNames(0).ToLower.EndsWith("jpg") Then
                    uxErrorProvider.SetError(uxbtnBuscarLogoCabecera, "La extensión del archivo no es válida")
                Else
                    uxErrorProvider.SetError(uxbtnBuscarLogoCabecera, String.Empty)
                    ' The picture box keeps the image decoded from an in-memory copy of the file. A
                    ' file that is not a valid image throws here, and the exception is logged by
                    ' the catch below.
                    CargaLogo(uxPictureBoxLogoCabecera, openFileDialog1.FileName)
                End If
            End If
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        Finally
            ' The dialog is disposed in Finally, so it is released even when loading the image
            ' throws.
            openFileDialog1.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the header logo but targets the footer picture box and its own button for the
    ''' error mark.
    ''' </summary>
    Private Sub uxbtnBuscarLogoPie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarLogoPie.Click
        Dim openFileDialog1 As New OpenFileDialog()

        Try
            openFileDialog1.Filter = "Archivos de imagen (*.jpeg, *.jpg)|*.jpg; *.jpeg"
            openFileDialog1.FilterIndex = 0
            openFileDialog1.Title = "Buscar imagen"
            openFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
            If openFileDialog1.ShowDialog() = DialogResult.OK Then
                If Not openFileDialog1.FileNames(0).ToLower.EndsWith("jpeg") And Not openFileDialog1.FileNames(0).ToLower.EndsWith("jpg") Then
                    uxErrorProvider.SetError(uxbtnBuscarLogoPie, "La extensión del archivo no es válida")
                Else
                    uxErrorProvider.SetError(uxbtnBuscarLogoPie, String.Empty)
                    CargaLogo(uxPictureBoxLogoPie, openFileDialog1.FileName)
                End If
            End If
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        Finally
            openFileDialog1.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Removes the header logo by clearing the picture box. The prescriptor handler at 184 also
    ''' calls these remove handlers directly.
    ''' </summary>
    Private Sub uxbtnQuitarLogoCabecera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnQuitarLogoCabecera.Click
        Try
            If Not uxPictureBoxLogoCabecera.Image Is Nothing Then uxPictureBoxLogoCabecera.Image = Nothing
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxbtnQuitarLogoPie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnQuitarLogoPie.Click
        Try
            If Not uxPictureBoxLogoPie.Image Is Nothing Then uxPictureBoxLogoPie.Image = Nothing
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Same selection and validation flow as the header logo, writing to the prescriptor header
    ''' box.
    ''' </summary>
    Private Sub uxbtnBuscarLogoCabeceraPrescriptor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarLogoCabeceraPrescriptor.Click
        Dim openFileDialog1 As New OpenFileDialog()

        Try
            openFileDialog1.Filter = "Archivos de imagen (*.jpeg, *.jpg)|*.jpg; *.jpeg"
            openFileDialog1.FilterIndex = 0
            openFileDialog1.Title = "Buscar imagen"
            openFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
            If openFileDialog1.ShowDialog() = DialogResult.OK Then
                If Not openFileDialog1.FileNames(0).ToLower.EndsWith("jpeg") And Not openFileDialog1.FileNames(0).ToLower.EndsWith("jpg") Then
                    uxErrorProvider.SetError(uxbtnBuscarLogoCabeceraPrescriptor, "La extensión del archivo no es válida")
                Else
                    uxErrorProvider.SetError(uxbtnBuscarLogoCabeceraPrescriptor, String.Empty)
                    CargaLogo(uxPictureBoxLogoCabeceraPrescriptor, openFileDialog1.FileName)
                End If
            End If
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the prescriptor header logo. It runs on a button click and also when the prescriptor
    ''' is cleared.
    ''' </summary>
    Private Sub uxbtnQuitarLogoCabeceraPrescriptor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnQuitarLogoCabeceraPrescriptor.Click
        Try
            If Not uxPictureBoxLogoCabeceraPrescriptor.Image Is Nothing Then uxPictureBoxLogoCabeceraPrescriptor.Image = Nothing
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Same selection and validation flow as the header logo, writing to the prescriptor footer
    ''' box.
    ''' </summary>
    Private Sub uxbtnBuscarLogoPiePrescriptor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarLogoPiePrescriptor.Click
        Dim openFileDialog1 As New OpenFileDialog()

        Try
            openFileDialog1.Filter = "Archivos de imagen (*.jpeg, *.jpg)|*.jpg; *.jpeg"
            openFileDialog1.FilterIndex = 0
            openFileDialog1.Title = "Buscar imagen"
            openFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
            If openFileDialog1.ShowDialog() = DialogResult.OK Then
                If Not openFileDialog1.FileNames(0).ToLower.EndsWith("jpeg") And Not openFileDialog1.FileNames(0).ToLower.EndsWith("jpg") Then
                    uxErrorProvider.SetError(uxbtnBuscarLogoPiePrescriptor, "La extensión del archivo no es válida")
                Else
                    uxErrorProvider.SetError(uxbtnBuscarLogoPiePrescriptor, String.Empty)
                    CargaLogo(uxPictureBoxLogoPiePrescriptor, openFileDialog1.FileName)
                End If
            End If
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the prescriptor footer logo. It runs on a button click and also when the prescriptor
    ''' is cleared.
    ''' </summary>
    Private Sub uxbtnQuitarLogoPiePrescriptor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnQuitarLogoPiePrescriptor.Click
        Try
            If Not uxPictureBoxLogoPiePrescriptor.Image Is Nothing Then uxPictureBoxLogoPiePrescriptor.Image = Nothing
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' A value of 0 means no prescriptor is selected. The logo group is then disabled and both
    ''' prescriptor images are removed by reusing the click handlers. Any other value re-enables the
    ''' group without restoring earlier images.
    ''' </summary>
    Private Sub uxfndPrescriptor_IdSeleccionadoCambiado(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndPrescriptor.IdSeleccionadoCambiado
        If uxfndPrescriptor.Valor = 0 Then
            uxGroupBoxLogosPrescriptor.Enabled = False
            uxbtnQuitarLogoCabeceraPrescriptor_Click(sender, e)
            uxbtnQuitarLogoPiePrescriptor_Click(sender, e)
        Else
            uxGroupBoxLogosPrescriptor.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Each button click creates a new ClientesForm and links it to the finder as its control.
    ''' </summary>
    Private Sub uxfndEntidadOrganizadora_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndEntidadOrganizadora.ClickBoton
        Dim frmModi As New ClientesForm

        uxfndEntidadOrganizadora.ControlEnlazado = frmModi
    End Sub

    ''' <summary>
    ''' Same as the organizing-entity finder, but it links a new ClientesForm to the prescriptor
    ''' finder.
    ''' </summary>
    Private Sub uxfndPrescriptor_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfndPrescriptor.ClickBoton
        Dim frmModi As New ClientesForm

        uxfndPrescriptor.ControlEnlazado = frmModi
    End Sub

    ''' <summary>
    ''' Runs before the panel loads its assigned rows, so the query is limited to this form's Id.
    ''' </summary>
    Private Sub uxpnlDocumentacion_PreCargaAsignados(ByVal sender As Object, ByVal e As EventArgs) Handles uxpnlDocumentacion.PreCargaAsignados
        uxpnlDocumentacion.ParametrosSelectAsignados.Parametros.Add("@IdConvenioAgrupacion", Id)
    End Sub

    Private Sub uxpnlDocumentos_PreCargaAsignados(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlDocumentos.PreCargaAsignados
        uxpnlDocumentos.ParametrosSelectAsignados.Parametros.Add("@IdConvenioAgrupacion", Id)
        uxpnlDocumentos.ParametrosSelectAsignados.Parametros.Add("@EsDiploma", 0)
    End Sub

    Private Sub uxpnlDiplomas_PreCargaAsignados(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlDiplomas.PreCargaAsignados
        uxpnlDiplomas.ParametrosSelectAsignados.Parametros.Add("@IdConvenioAgrupacion", Id)
        uxpnlDiplomas.ParametrosSelectAsignados.Parametros.Add("@EsDiploma", 1)
    End Sub

    ''' <summary>
    ''' Adds this form's Id before the materials panel loads its assigned rows.
    ''' </summary>
    Private Sub uxpnlMateriales_PreCargaAsignados(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlMateriales.PreCargaAsignados
        uxpnlMateriales.ParametrosSelectAsignados.Parametros.Add("@IdConvenioAgrupacion", Id)
    End Sub

    ''' <summary>
    ''' Ties the document-name text filter to its checkbox through CargaFiltro.
    ''' </summary>
    Private Sub uxchkNombreDocumento_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkNombreDocumento.CheckedChanged
        Comun.ControlUX.CargaFiltro(uxchkNombreDocumento, uxtxtNombreDocumento)
    End Sub

    ''' <summary>
    ''' Fills the document-type list from up_fe_Tipos_Select, limited to the TiposDocumento
    ''' definition. Nombre is shown and IdTipo is used as the value.
    ''' </summary>
    Private Sub uxchkTipoDocumento_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkTipoDocumento.CheckedChanged
        Dim gPars As New Comun.Datos.GestorParametros
        Try
            gPars.Add("IdTipoDefinicion", ComunFE.Datos.TipoDefinicion.TiposDocumento)

            Comun.ControlUX.CargaFiltro(uxchkTipoDocumento, uxlstTipoDocumento, "up_fe_Tipos_Select", "Nombre", "IdTipo", gPars)

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Ties the documentation-name text filter to its checkbox through CargaFiltro.
    ''' </summary>
    Private Sub uxchkNombreDocumentacion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkNombreDocumentacion.CheckedChanged
        Comun.ControlUX.CargaFiltro(uxchkNombreDocumentacion, uxtxtNombreDocumentacion)
    End Sub

    ''' <summary>
    ''' Same as the document-type filter, but loads the types for the TiposDocumentacion definition.
    ''' </summary>
    Private Sub uxchkTipoDocumentacion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkTipoDocumentacion.CheckedChanged
        Dim gPars As New Comun.Datos.GestorParametros
        Try
            gPars.Add("IdTipoDefinicion", ComunFE.Datos.TipoDefinicion.TiposDocumentacion)

            Comun.ControlUX.CargaFiltro(uxchkTipoDocumentacion, uxlstTipoDocumentacion, "up_fe_Tipos_Select", "Nombre", "IdTipo", gPars)

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub CargarEncuestas()
        Try

            uxpnlEncuestas.ParametrosSelectAsignados.Parametros.Clear()
            uxpnlEncuestas.ParametrosSelectAsignados.Parametros.Add("@IdAgrupacion", Id)
            uxpnlEncuestas.CargaDatosAsignados()
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub


#End Region




End Class
