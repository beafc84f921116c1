''' <summary>Tipos de archivo del módulo de archivos, de un campo específico por tipo de propietario.</summary>
Public Class ArchivosTiposForm
    Inherits MantenimientoForm

    Public Sub New()
        Entidad("Tipos de archivo", "CarpetaAmarilla16", "up_ArchivosTipos", "IdArchivoTipo")
        Columna("Nombre", "Nombre")
        Columna("Tipo de propietario", "TipoPropietario")
        Filtro(Of Recursos.FiltroText)("Nombre", "@Nombre")
        Campo("Nombre", "Nombre").Obligatorio = True
        Campo("Tipo de propietario", "IdTipoPropietario", "up_TiposPropietarios_Select", "Nombre")
    End Sub

    ''' <summary>Campo específico cuyos tipos se listan y al que pertenecen los tipos nuevos.</summary>
    Public WriteOnly Property IdCampoEspecificoTipoPropietario As Integer
        Set(ByVal value As Integer)
            ParametrosBusqueda("@IdCampoEspecificoTipoPropietario") = value
            ParametrosFicha("@IdCampoEspecificoTipoPropietario") = value
        End Set
    End Property

End Class
