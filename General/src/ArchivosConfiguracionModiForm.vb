''' <summary>Configuración general del módulo de archivos (registro 1): ruta de destino y tamaño máximo.</summary>
Public Class ArchivosConfiguracionModiForm
    Inherits FichaForm

    Public Sub New()
        ' Only the destination path is required; the size can be left empty.
        MyBase.New("Configuración general de archivos", _
                   {New CampoFicha With {.Titulo = "Ruta de destino", .Nombre = "RutaDestino", .Obligatorio = True}, _
                    New CampoFicha With {.Titulo = "Tamaño máximo (bytes)", .Nombre = "TamanoMaximo"}}, _
                   New Dictionary(Of String, Object))
        Tag = "Configurar16"
        ' Only select and update procedures are set, so this card reads and updates the existing
        ' configuration record.
        ProcSelect = "up_ArchivosConfiguracion_Select"
        ProcUpdate = "up_ArchivosConfiguracion_Update"
        NombreId = "@IdArchivosConfiguracion"
        NombreIdRegistro = "IdArchivosConfiguracion"
    End Sub

End Class
