Imports System.IO

Namespace Recursos

    ''' <summary>
    ''' Módulo de archivos: archivos asociados a registros (propietarios), guardados en la base de
    ''' datos o como ruta de un archivo del disco.
    ''' </summary>
    Public Module ModuloArchivos

        ''' <summary>
        ''' Dónde queda el archivo. GuardaNombreArchivo (acceso directo) y Carpeta (copia en la
        ''' carpeta de destino configurada) guardan su ruta; los demás, su contenido en la tabla
        ''' ArchivosContenido.
        ''' </summary>
        Public Enum TipoModoGuardado
            TablaArchivosContenido = 0
            ConexionBD = 1
            enBDTablaTamanoFijo = 2
            Archivos = 3
            GuardaNombreArchivo = 4
            Carpeta = 5
        End Enum

        ''' <summary>
        ''' Datos de un archivo que se sube al módulo.
        ''' </summary>
        Public Class Archivo
            ''' <summary>Identificador; 0 hasta que se crea.</summary>
            Public Property IdArchivo As Integer
            Public Property IdArchivoTipo As Integer
            Public Property IdTipoPropietario As Integer
            Public Property IdPropietario As Integer
            Public Property Nombre As String
            ''' <summary>Nombre del archivo con su extensión.</summary>
            Public Property Documento As String
            ''' <summary>Ruta local del archivo que se sube.</summary>
            Public Property RutaOrigenAlSubir As String
            Public Property Tamano As Long
            Public Property FechaCreacionArchivo As Date
            Public Property FechaModificacionArchivo As Date
            Public Property VersionPrincipal As Integer
            Public Property VersionSecundaria As Integer
            Public Property ModoGuardado As TipoModoGuardado

            ''' <summary>Archivo del disco que se sube: nombre y documento, ruta, tamaño, fechas y versión 1.</summary>
            Public Shared Function DesdeRuta(ruta As String) As Archivo
                Dim datosArchivo As New FileInfo(ruta)
                Return New Archivo With {.Nombre = datosArchivo.Name, .Documento = datosArchivo.Name, .RutaOrigenAlSubir = ruta, .Tamano = datosArchivo.Length,
                                         .FechaCreacionArchivo = datosArchivo.CreationTime, .FechaModificacionArchivo = datosArchivo.LastWriteTime, .VersionPrincipal = 1}
            End Function
        End Class

        ''' <summary>
        ''' Alta de archivos en el módulo.
        ''' </summary>
        Public Class GestorArchivos2

            ''' <summary>Asigna el archivo a un propietario (up_ArchivosPropietarios_Insert).</summary>
            Public Sub AsignaPropietario(idArchivo As Integer, idTipoPropietario As Integer, idPropietario As Integer)
                Comun.Datos.Execute("up_ArchivosPropietarios_Insert", "@IdArchivo", idArchivo, "@IdTipoPropietario", idTipoPropietario, "@IdPropietario", idPropietario)
            End Sub

            ''' <summary>
            ''' Crea el archivo (up_Archivos_Insert), lo asigna a su propietario y, salvo en los modos
            ''' que guardan la ruta, guarda su contenido. En modo Carpeta lo copia antes en la carpeta de
            ''' destino de su tipo de propietario o, si no la tiene, en la general (creándola si aún no
            ''' está), con un nombre libre en ella (nombre (2).ext… si otro archivo ya tiene el suyo), y
            ''' guarda esa ruta.
            ''' Deja el identificador nuevo en archivo.IdArchivo. Con mostrarMensaje avisa al terminar,
            ''' sobre la ventana propietario.
            ''' </summary>
            Public Sub CrearArchivo(archivo As Archivo, Optional propietario As IWin32Window = Nothing, Optional mostrarMensaje As Boolean = False)
                Dim guardaRuta As Boolean = archivo.ModoGuardado = TipoModoGuardado.GuardaNombreArchivo OrElse archivo.ModoGuardado = TipoModoGuardado.Carpeta
                If archivo.ModoGuardado = TipoModoGuardado.Carpeta Then
                    Dim destino As String = Comun.Datos.CogeTextoSinNulos(Comun.Datos.SelectRegistro("up_ArchivosTiposPropietariosConfiguracion_Select", "@IdTipoPropietario", archivo.IdTipoPropietario)?("RutaDestino"))
                    If destino = String.Empty Then destino = CStr(Comun.Datos.SelectRegistro("up_ArchivosConfiguracion_Select")("RutaDestino"))
                    Directory.CreateDirectory(destino)
                    Dim ruta As String = Path.Combine(destino, archivo.Documento)
                    Dim i As Integer = 1
                    While File.Exists(ruta)
                        i += 1
                        ruta = Path.Combine(destino, Path.GetFileNameWithoutExtension(archivo.Documento) & " (" & i & ")" & Path.GetExtension(archivo.Documento))
                    End While
                    File.Copy(archivo.RutaOrigenAlSubir, ruta)
                    archivo.RutaOrigenAlSubir = ruta
                End If
                Dim parametros As New Comun.Datos.GestorParametros
                Dim id As Data.SqlClient.SqlParameter = parametros.Add("@IdArchivo", 0, ParameterDirection.Output)
                With archivo
                    parametros.Add("@IdArchivoTipo", .IdArchivoTipo)
                    parametros.Add("@IdTipoPropietario", .IdTipoPropietario)
                    parametros.Add("@IdPropietario", .IdPropietario)
                    parametros.Add("@Nombre", .Nombre)
                    parametros.Add("@Documento", .Documento)
                    parametros.Add("@Ruta", If(guardaRuta, .RutaOrigenAlSubir, Nothing))
                    parametros.Add("@Tamano", .Tamano)
                    parametros.Add("@FechaCreacionArchivo", .FechaCreacionArchivo)
                    parametros.Add("@FechaModificacionArchivo", .FechaModificacionArchivo)
                    parametros.Add("@Version", .VersionPrincipal)
                    parametros.Add("@VersionSecundaria", .VersionSecundaria)
                    parametros.Add("@ModoGuardado", .ModoGuardado)
                    parametros.Add("@UsuarioModificacion", GLOBAL_UsuarioNombre)
                End With
                Comun.Datos.Execute("up_Archivos_Insert", parametros)
                archivo.IdArchivo = CInt(id.Value)

                AsignaPropietario(archivo.IdArchivo, archivo.IdTipoPropietario, archivo.IdPropietario)
                If Not guardaRuta Then
                    Comun.Datos.Execute("up_ArchivosContenido_Insert", "@IdArchivo", archivo.IdArchivo, "@Contenido", File.ReadAllBytes(archivo.RutaOrigenAlSubir))
                End If
                If mostrarMensaje Then MessageBox.Show(propietario, "Se ha guardado el archivo """ & archivo.Nombre & """.", "Archivos", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Sub

        End Class

    End Module

End Namespace
