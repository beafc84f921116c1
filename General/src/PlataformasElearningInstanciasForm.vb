''' <summary>Instancias de las plataformas e-learning y su empresa.</summary>
Public Class PlataformasElearningInstanciasForm
    Inherits MantenimientoForm

    Public Sub New()
        Entidad("Instancias de plataformas e-learning", "Internet16", "up_PlataformasElearningInstancias", "IdPlataformaElearningInstancia")
        Columna("Plataforma", "Plataforma")
        Columna("Nombre", "Nombre")
        Columna("Url", "Url")
        Columna("Empresa", "Empresa")
        Filtro(Of Recursos.FiltroText)("Nombre", "@Nombre")
        Campo("Plataforma", "IdPlataformaElearning", "up_PlataformasElearning_Select", "Nombre").Obligatorio = True
        Campo("Nombre", "Nombre").Obligatorio = True
        Campo("Url", "Url")
        Campo("Empresa", "IdEmpresa", "up_Empresas_Select", "RazonSocial")
    End Sub

    Public Sub New(ByVal idTipoDefinicion As Integer, ByVal idTipoRelacion As Integer)
        Me.New()
        PlataformasElearningForm.Relaciona(Me, idTipoDefinicion, idTipoRelacion)
    End Sub

End Class
