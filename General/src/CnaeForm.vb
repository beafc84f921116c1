''' <summary>
''' Catálogo de CNAE (códigos de actividad). Es también el buscador de CNAE de las fichas de
''' clientes, agrupaciones, consultores y matrículas, que leen IdCnae, Codigo, Nombre, AñoCnae,
''' CodCenae, NombreCnae y NombreCod del registro elegido.
''' </summary>
Public Class CnaeForm
    Inherits MantenimientoForm

    Public Sub New()
        Entidad("CNAE", "Empresa16", "up_fx_Cnaes", "IdCnae")
        NombreValorModoSeleccion = "IdCnae"
        NombreMostrarModoSeleccion = "NombreCod"
        Columna("Código", "Codigo")
        Columna("Nombre", "Nombre")
        Columna("Año", "AñoCnae")
        Columna("Grupo", "NombreCnaeGrupo")
        Filtro(Of Recursos.FiltroText)("Código o nombre", "@NombreCod")
        Filtro(Of Recursos.FiltroText)("Año", "@AñoCnae")
        Campo("Código", "Codigo").Obligatorio = True
        Campo("Nombre", "Nombre").Obligatorio = True
        Campo("Año", "AñoCnae", "up_fx_CnaesAños_Select", "AñoCnae")
        Campo("Grupo", "IdCnaeGrupo", "up_fx_CnaesGrupos_Select", "Nombre")
    End Sub

End Class
