Imports System.ComponentModel
Imports System.IO
Imports System.IO.Compression
Imports System.Net

Namespace Recursos.Comun

    ''' <summary>
    ''' Descargas y subidas de archivos por FTP (o HTTP) y versiones de los documentos instalados.
    ''' Un servidor sin esquema ("servidor:puerto/carpeta") es FTP.
    ''' </summary>
    Public Module Actualizacion

#Region " Funciones "

        ''' <summary>
        ''' Borra un archivo del FTP ("ftp://usuario:contraseña@servidor/archivo"); si no está, no hace nada.
        ''' </summary>
        Public Sub EliminaArchivo(url As String)
            PideFtp(url, WebRequestMethods.Ftp.DeleteFile)
        End Sub

        ''' <summary>
        ''' Indica si existe en el FTP la carpeta o el archivo de la dirección.
        ''' </summary>
        Public Function ExisteCarpeta(url As String) As Boolean
            Return PideFtp(url, WebRequestMethods.Ftp.ListDirectory)
        End Function

        ''' <summary>
        ''' Pone en VersionDescargada la versión de cada documento (filas con Archivo, TipoExtension y
        ''' Version) cuyo archivo está en la carpeta ruta, y "-" en los que no están.
        ''' </summary>
        Public Sub CargaVersionDocumentos(tabla As DataTable, ruta As String)
            For Each fila As DataRow In tabla.Rows
                fila("VersionDescargada") = If(File.Exists(ruta & fila("Archivo").ToString() & fila("TipoExtension").ToString()), fila("Version"), "-")
            Next
        End Sub

        ''' <summary>
        ''' Descarga el paquete del documento (archivo & ".exe") del servidor principal de descargas
        ''' (up_ac_RutasDescarga_Select) y lo instala en la carpeta del programa. Sin actualizador
        ''' se crea uno, que queda en el del llamador.
        ''' </summary>
        Public Sub ActualizarDocumento(ByRef actualizador As ActualizadorAsync, archivo As String)
            If actualizador Is Nothing Then
                Dim servidor As DataRow = Datos.SelectRegistro("up_ac_RutasDescarga_Select", "@Principal", 1)
                actualizador = New ActualizadorAsync With {.Servidor = CStr(servidor("Servidor")), .Usuario = CStr(servidor("Usuario")),
                    .Contrasena = CStr(servidor("Contrasena")), .RutaDescarga = Path.GetTempPath(), .CopiaACarpetasLocales = True, .BloquearHiloLlamante = True}
            End If
            actualizador.Archivo = archivo & ".exe"
            actualizador.Actualiza()
        End Sub

        ''' <summary>
        ''' Petición FTP sin respuesta que leer. False si el servidor contesta que el archivo no existe.
        ''' </summary>
        Private Function PideFtp(url As String, metodo As String) As Boolean
            Dim peticion As WebRequest = WebRequest.Create(url)
            peticion.Method = metodo
            Try
                peticion.GetResponse().Close()
                Return True
            Catch ex As WebException When TypeOf ex.Response Is FtpWebResponse AndAlso CType(ex.Response, FtpWebResponse).StatusCode = FtpStatusCode.ActionNotTakenFileUnavailable
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Dirección de un archivo en el servidor.
        ''' </summary>
        Private Function Direccion(servidor As String, archivo As String) As Uri
            Return New Uri(If(servidor.Contains("://"), "", "ftp://") & servidor.TrimEnd("/"c) & "/" & archivo)
        End Function

#End Region

#Region " Clases "

        ''' <summary>
        ''' Descarga de un archivo del servidor a RutaDescarga (por defecto, la carpeta del programa).
        ''' Con CopiaACarpetasLocales el archivo es un paquete (zip) que se instala en la carpeta del
        ''' programa, sobrescribiendo.
        ''' </summary>
        Public Class ActualizadorAsync
            Public Property Servidor As String
            Public Property Usuario As String
            Public Property Contrasena As String
            ''' <summary>Archivo en el servidor.</summary>
            Public Property Archivo As String
            Public Property RutaDescarga As String
            Public Property CopiaACarpetasLocales As Boolean
            Public Property AbrirArchivoAlFinalizar As Boolean
            ''' <summary>Actualiza espera a que acabe la descarga y lanza su error.</summary>
            Public Property BloquearHiloLlamante As Boolean

            ''' <summary>
            ''' Descarga en otro hilo; sin esperar, su error se registra.
            ''' </summary>
            Public Sub Actualiza()
                Dim tarea As Task = Task.Run(AddressOf Descarga)
                If BloquearHiloLlamante Then
                    tarea.GetAwaiter().GetResult()
                Else
                    tarea.ContinueWith(Sub(t) ControlErrores.LogModulo(t.Exception.InnerException), TaskContinuationOptions.OnlyOnFaulted)
                End If
            End Sub

            Private Sub Descarga()
                Dim destino As String = Path.Combine(If(String.IsNullOrEmpty(RutaDescarga), GLOBAL_Ruta, RutaDescarga), Path.GetFileName(Archivo))
                Using cliente As New WebClient With {.Credentials = New NetworkCredential(Usuario, Contrasena)}
                    cliente.DownloadFile(Direccion(Servidor, Archivo), destino)
                End Using
                If CopiaACarpetasLocales Then
                    Using paquete As New ZipArchive(File.OpenRead(destino))
                        For Each entrada As ZipArchiveEntry In paquete.Entries
                            Dim instalado As String = Path.Combine(GLOBAL_Ruta, entrada.FullName)
                            Directory.CreateDirectory(Path.GetDirectoryName(instalado))
                            Using origen As Stream = entrada.Open(), copia As Stream = File.Create(instalado)
                                origen.CopyTo(copia)
                            End Using
                        Next
                    End Using
                End If
                If AbrirArchivoAlFinalizar Then Process.Start(destino)
            End Sub
        End Class

        ''' <summary>
        ''' Subida de un archivo a la carpeta raíz del FTP, con eventos de inicio, progreso y fin (en
        ''' el hilo que la inicia). Tras FinSubida, Excepcion tiene el error, si lo hubo.
        ''' </summary>
        Public Class UploaderAsync
            Public Event InicioSubida As EventHandler
            Public Event ProgresoRealizado As EventHandler
            Public Event FinSubida As EventHandler

            Public Property Servidor As String
            Public Property Usuario As String
            Public Property Contrasena As String
            ''' <summary>Archivo local que se sube.</summary>
            Public Property Archivo As String
            Public ReadOnly Property EstaTrabajando As Boolean
            Public ReadOnly Property BytesEnviados As Long
            Public ReadOnly Property BytesTotales As Long
            Public ReadOnly Property Excepcion As Exception

            Public ReadOnly Property PorcentajeCompletado As Integer
                Get
                    Return If(BytesTotales > 0, CInt(BytesEnviados * 100 \ BytesTotales), 0)
                End Get
            End Property

            Public Sub Iniciar()
                Dim cliente As New WebClient With {.Credentials = New NetworkCredential(Usuario, Contrasena)}
                AddHandler cliente.UploadProgressChanged, Sub(sender As Object, e As UploadProgressChangedEventArgs)
                                                              _BytesEnviados = e.BytesSent
                                                              RaiseEvent ProgresoRealizado(Me, EventArgs.Empty)
                                                          End Sub
                AddHandler cliente.UploadFileCompleted, Sub(sender As Object, e As AsyncCompletedEventArgs)
                                                            cliente.Dispose()
                                                            _Excepcion = e.Error
                                                            _EstaTrabajando = False
                                                            RaiseEvent FinSubida(Me, EventArgs.Empty)
                                                        End Sub
                _Excepcion = Nothing
                _BytesEnviados = 0
                _BytesTotales = New FileInfo(Archivo).Length
                _EstaTrabajando = True
                RaiseEvent InicioSubida(Me, EventArgs.Empty)
                cliente.UploadFileAsync(Direccion(Servidor, Path.GetFileName(Archivo)), WebRequestMethods.Ftp.UploadFile, Archivo)
            End Sub
        End Class

#End Region

    End Module

End Namespace
