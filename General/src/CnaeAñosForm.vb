''' <summary>Años (versiones) de la clasificación CNAE.</summary>
Public Class CnaeAñosForm
    Inherits MantenimientoForm

    Public Sub New()
        Entidad("Años de CNAE", "Calendario16", "up_fx_CnaesAños", "IdCnaeAño")
        Columna("Año", "AñoCnae")
        Columna("Descripción", "Descripcion")
        Filtro(Of Recursos.FiltroText)("Año", "@AñoCnae")
        ' The year is required. The AñoCnae column is also what CnaeForm's year field lists.
        Campo("Año", "AñoCnae").Obligatorio = True
        Campo("Descripción", "Descripcion")
    End Sub

End Class
