''' <summary>Clasificaciones de los contactos de clientes.</summary>
Public Class ContactosClasificacionesForm
    Inherits MantenimientoForm

    Public Sub New()
        Entidad("Clasificación de contactos", "Contacto16", "up_fe_ClasificacionContactos", "IdClasificacionContacto")
        Columna("Clasificación", "NombreClasificacion")
        Columna("Descripción", "Descripcion")
        Filtro(Of Recursos.FiltroText)("Clasificación", "@NombreClasificacion")
        Campo("Clasificación", "NombreClasificacion").Obligatorio = True
        Campo("Descripción", "Descripcion")
    End Sub

End Class
