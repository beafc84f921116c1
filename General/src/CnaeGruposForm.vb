''' <summary>Grupos de CNAE.</summary>
Public Class CnaeGruposForm
    Inherits MantenimientoForm

    Public Sub New()
        ' The groups kept here fill CnaeForm's group field through up_fx_CnaesGrupos_Select.
        Entidad("Grupos de CNAE", "Grupos16", "up_fx_CnaesGrupos", "IdCnaeGrupo")
        Columna("Código", "Codigo")
        Columna("Nombre", "Nombre")
        Filtro(Of Recursos.FiltroText)("Nombre", "@Nombre")
        Campo("Código", "Codigo").Obligatorio = True
        Campo("Nombre", "Nombre").Obligatorio = True
    End Sub

End Class
