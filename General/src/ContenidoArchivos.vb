''' <summary>Lectura de los archivos del módulo de archivos.</summary>
Friend Module ContenidoArchivos

    ''' <summary>
    ''' Ruta local del archivo de la fila: la suya, si el archivo se guarda en disco (un error que lo
    ''' dice si ya no está), o una copia en la carpeta temporal de su contenido guardado en la base de
    ''' datos.
    ''' </summary>
    Friend Function RutaLocal(ByVal fila As DataRow) As String
        Dim ruta As String = Recursos.Comun.Datos.CogeTextoSinNulos(fila("Ruta"))
        If IO.File.Exists(ruta) Then Return ruta
        If ruta <> String.Empty Then Throw New IO.FileNotFoundException("No se encuentra el archivo """ & ruta & """: se ha movido o borrado.", ruta)
        Dim contenido As DataRow = Recursos.Comun.Datos.SelectRegistro("up_ArchivosContenido_Select", "@IdArchivo", fila("IdArchivo"))
        ruta = IO.Path.Combine(IO.Path.GetTempPath(), CStr(fila("Documento")))
        IO.File.WriteAllBytes(ruta, CType(contenido("Contenido"), Byte()))
        Return ruta
    End Function

End Module
