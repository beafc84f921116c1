''' <summary>Configuración del módulo de archivos por tipo de propietario: modo de guardado, ruta y tamaño máximo.</summary>
Public Class ArchivosTiposPropietariosConfiguracionForm
    Inherits MantenimientoForm

    Public Sub New()
        ' The owner type and save mode are required; the destination path and maximum size can be
        ' left empty.
        Entidad("Configuración de archivos por tipo de propietario", "Configurar16", "up_ArchivosTiposPropietariosConfiguracion", "IdArchivoTipoPropietarioConfiguracion")
        Columna("Tipo de propietario", "TipoPropietario")
        Columna("Modo de guardado", "ModoGuardado")
        Columna("Ruta de destino", "RutaDestino")
        Columna("Tamaño máximo", "TamanoMaximo")
        Filtro(Of Recursos.FiltroText)("Tipo de propietario", "@TipoPropietario")
        ' The owner type is chosen from up_TiposPropietarios_Select, which shows Nombre.
        Campo("Tipo de propietario", "IdTipoPropietario", "up_TiposPropietarios_Select", "Nombre").Obligatorio = True
        Campo("Modo de guardado", "ModoGuardado").Obligatorio = True
        Campo("Ruta de destino", "RutaDestino")
        Campo("Tamaño máximo (bytes)", "TamanoMaximo")
    End Sub

End Class
