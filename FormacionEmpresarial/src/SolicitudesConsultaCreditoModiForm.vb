' Attaches a file chosen from disk to the record open in this modification form and then triggers
' a notice. CargarControles fills the file-type combo for the logged identity and the
' SolicitudEjecucionProyecto owner type, and it forces the send date to be checked. The browse
' button puts a path into the file box. ValidarDatos then requires that path. On saving,
' GuardarDatos adds the identity parameter, and GuardarOtrosDatos builds an Archivo from that
' file, stores it and runs up_EnvioAvisoPorEvento with the form's Id.
Imports Recursos
Imports Recursos.Comun
Imports RecursosFE
Imports Recursos.Comun.Datos
Imports Recursos.ModuloArchivos

Public Class SolicitudesConsultaCreditoModiForm
    Inherits Recursos.Comun.ControlUX.IntecoFormModi20

#Region " IntecoModi "

#Region " Codigo al cargar los Datos (CargarDatos) "
    Public Overrides Function CargarDatos() As System.Data.DataTable
        ' Returns a table with no rows or columns, so this method loads no record data.
        Return New DataTable
    End Function
#End Region

#Region " Codigo al cambiar el Id Actual (CargarControles) "
    Public Overrides Sub CargarControles()
        Try
            'Cargamos el combo.
            uxcmbTipoArchivo.AutoCargarDatos = True
            ' Both select parameters must be set before CargaDatos runs. That way the combo lists
            ' only the file types for this identity and owner type.
            uxcmbTipoArchivo.ParametrosSelect.Parametros("@IdIdentidadConAcceso").Value = GLOBAL_IdIdentidad
            uxcmbTipoArchivo.ParametrosSelect.Parametros("@IdTipoPropietario").Value = ComunFE.Datos.TiposPropietariosArchivos.SolicitudEjecucionProyecto
            uxcmbTipoArchivo.CargaDatos()

            'Fecha envío consulta obligatoriamente con fecha.
            If uxpckFechaEnvioConsulta.DateChecked = False Then
                ' A checked picker always carries a date, so the send date is never left empty.
                uxpckFechaEnvioConsulta.DateChecked = True
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub
#End Region

#Region " Codigo tras la Inicializacion  (PostInicializacion) "
    Public Overrides Sub PostInicializacion()
        Try
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub
#End Region

#Region " Codigo de Validacion (ValidarDatos) "

    Public Overrides Function ValidarDatos() As Boolean
        Try
            ' Starts as valid, and only an empty file path turns it invalid.
            ValidarDatos = True

            'Validamos que haya seleccionado un archivo.
            If Me.uxtxtArchivo.Valor = String.Empty Then
                uxErrorProvider.SetError(uxtxtArchivo, "Por favor, seleccione un archivo.")
                ValidarDatos = False
                Exit Function
            Else
                ' Clears any error left over from an earlier attempt once a path exists.
                uxErrorProvider.SetError(uxtxtArchivo, String.Empty)
            End If
        Catch ex As Exception
            ' Any exception while validating counts as a failed validation.
            ValidarDatos = False
            ControlErrores.Log(ex, Me)
        End Try
    End Function

#End Region

#Region " Codigo al Guardar (GuardarDatos) "

    Public Overrides Sub GuardarDatos(ByRef enlaces As Recursos.Comun.Datos.GestorEnlaces)
        'Añadimos el identificador de identidad logeado en el sistema.
        enlaces.ParametrosExtra.Add("@IdIdentidad", GLOBAL_IdIdentidad)
    End Sub

    Public Overrides Sub GuardarOtrosDatos()
        Dim gestorArchivos As New GestorArchivos2
        Dim archivo As New Archivo
        Dim fic As IO.FileInfo
        Dim gestorParametros As New GestorParametros

        Try

            ' FileInfo supplies the name, size and timestamps. If the file no longer exists,
            ' reading Length throws, the Catch logs it, and neither the file nor the notice is
            ' saved.
            fic = New IO.FileInfo(uxtxtArchivo.Valor)

            archivo.IdArchivo = 0

            archivo.IdArchivoTipo = Recursos.Comun.Datos.IsNullOrNothing(uxcmbTipoArchivo.Valor, 0)

            archivo.ModoGuardado = TipoModoGuardado.enBDTablaTamanoFijo

            archivo.RutaOrigenAlSubir = uxtxtArchivo.Valor
            archivo.Nombre = fic.Name
            archivo.Documento = fic.Name

            ' Links the stored file to the form's current record, using the same owner type that
            ' filters the combo.
            archivo.IdPropietario = MyBase.Id
            archivo.IdTipoPropietario = ComunFE.Datos.TiposPropietariosArchivos.SolicitudEjecucionProyecto

            archivo.Tamano = fic.Length

            archivo.VersionPrincipal = 1
            archivo.VersionSecundaria = 0

            archivo.FechaCreacionArchivo = fic.CreationTime
            archivo.FechaModificacionArchivo = fic.LastWriteTime


            ' The notice below runs only if CrearArchivo did not throw.
            gestorArchivos.CrearArchivo(archivo, Nothing, True)

            gestorParametros = New GestorParametros()

            gestorParametros.Add("@IdAviso", 102)
            gestorParametros.Add("@IdAuxiliar2", MyBase.Id)
            Recursos.Comun.Datos.Execute("up_EnvioAvisoPorEvento", gestorParametros)

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region

#End Region

    Private Sub uxbtnExaminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnExaminar.Click
        Try
            ' Cancelling keeps whatever path was already in the box.
            If uxOpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
            If uxOpenFileDialog.FileName = String.Empty Then
                ' An empty path here is later rejected by ValidarDatos.
                uxtxtArchivo.Valor = ""
            Else
                uxtxtArchivo.Valor = uxOpenFileDialog.FileName
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub
End Class
