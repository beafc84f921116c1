Namespace PlataformasElearning

    ''' <summary>Tipos de propietario a los que se asignan instancias de plataformas e-learning.</summary>
    Public Enum TiposPropietarios
        Acciones_Formativas = 14
    End Enum

End Namespace

''' <summary>
''' Plataformas e-learning y la empresa a la que pertenecen. La aplicación da su tipo de definición
''' y su tipo de relación con la empresa; sin ellos se listan todas.
''' </summary>
Public Class PlataformasElearningForm
    Inherits MantenimientoForm

    Public Sub New()
        Entidad("Plataformas e-learning", "Internet16", "up_PlataformasElearning", "IdPlataformaElearning")
        Columna("Nombre", "Nombre")
        Columna("Url", "Url")
        Columna("Empresa", "Empresa")
        Filtro(Of Recursos.FiltroText)("Nombre", "@Nombre")
        Campo("Nombre", "Nombre").Obligatorio = True
        Campo("Url", "Url")
        Campo("Empresa", "IdEmpresa", "up_Empresas_Select", "RazonSocial")
    End Sub

    Public Sub New(ByVal idTipoDefinicion As Integer, ByVal idTipoRelacion As Integer)
        Me.New()
        Relaciona(Me, idTipoDefinicion, idTipoRelacion)
    End Sub

    ''' <summary>Limita la ventana al tipo de definición y guarda con él y con el tipo de relación con la empresa.</summary>
    Friend Shared Sub Relaciona(ByVal form As MantenimientoForm, ByVal idTipoDefinicion As Integer, ByVal idTipoRelacion As Integer)
        form.ParametrosBusqueda("@IdTipoDefinicion") = idTipoDefinicion
        form.ParametrosFicha("@IdTipoDefinicion") = idTipoDefinicion
        form.ParametrosFicha("@IdTipoRelacion") = idTipoRelacion
    End Sub

End Class
