' Stand-in (stubs/SubirFTP): la herramienta de subida de documentos que DocumentosModiForm arranca desde
' <programa>\SubirFTP\SubirFTP.exe. Cada argumento va entre comillas. "/a archivo" "/s servidor"
' "/u usuario" "/c contraseña" sube el archivo a la carpeta raíz del FTP. Con "/t 1" "/n nombre"
' "/d carpeta" "/f opciones" sube en su lugar el paquete de instalación nombre.exe: un zip con el
' archivo como carpeta/nombre<extensión>, que el programa instala en su carpeta al descargarlo
' (Actualizacion.ActualizarDocumento). Las opciones /f (Path, Overwrite, Silent) son las de ese
' instalador, que siempre instala en la carpeta del programa, sobrescribiendo y en silencio.

Module SubirFTP

    Sub Main(argumentos As String())
        Dim opciones As Dictionary(Of String, String) = argumentos.Where(Function(a) a.StartsWith("/") AndAlso a.Length > 2).ToDictionary(Function(a) a.Substring(1, 1).ToLowerInvariant(), Function(a) a.Substring(3))
        Dim archivo As String = opciones("a")
        If opciones.ContainsKey("t") Then
            archivo = Path.Combine(Path.GetTempPath(), opciones("n") & ".exe")
            File.Delete(archivo)
            Using paquete As ZipArchive = ZipFile.Open(archivo, ZipArchiveMode.Create)
                paquete.CreateEntryFromFile(opciones("a"), opciones("d") & "/" & opciones("n") & Path.GetExtension(opciones("a")))
            End Using
        End If
        Using cliente As New WebClient With {.Credentials = New NetworkCredential(opciones("u"), opciones("c"))}
            cliente.UploadFile(New Uri("ftp://" & opciones("s").TrimEnd("/"c) & "/" & Path.GetFileName(archivo)), WebRequestMethods.Ftp.UploadFile, archivo)
        End Using
    End Sub

End Module
