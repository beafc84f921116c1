''' <summary>Consulta del histórico de modificaciones y borrados (up_fe_Historico) de unos módulos.</summary>
Public Class HistoricosModificacionesForm
    Inherits MantenimientoForm

    ''' <summary>
    ''' The procedure and key are set directly instead of through Entidad, so only the select
    ''' procedure is set, and SoloConsulta then removes the editing buttons.
    ''' </summary>
    Public Sub New()
        Text = "Históricos de modificaciones"
        Tag = "Historial16"
        ProcSelect = "up_fe_Historico_Select"
        NombreId = "@IdHistorico"
        NombreIdRegistro = "IdHistorico"
        SoloConsulta()
        Columna("IdHistorico", "IdHistorico", False)
        Columna("Fecha", "Fecha")
        Columna("Registro", "IdRegistro")
        Columna("Descripción", "Descripcion")
        Columna("Operación", "Operacion")
        Columna("Campo", "Campo")
        Columna("Valor anterior", "ValorAnterior")
        Columna("Valor nuevo", "ValorNuevo")
        Columna("Usuario", "Usuario")
        Filtro(Of Recursos.FiltroText)("Descripción", "@Descripcion")
        ' The date range has no single parameter (Nothing) and fills @FechaDesde and @FechaHasta
        ' instead. At width 330 it still fits after the 230-wide text filter: 242 + 330 = 572,
        ' below the Buscar limit of 714.
        With Filtro(Of Recursos.FiltroDateDesdeHasta)("Fecha", Nothing, 330)
            .NombreParametroDesde = "@FechaDesde"
            .NombreParametroHasta = "@FechaHasta"
            .FormatDesde = DateTimePickerFormat.Short
            .FormatHasta = DateTimePickerFormat.Short
        End With
    End Sub

    ''' <summary>Módulos (@IdModulo) del histórico a consultar, separados por comas.</summary>
    Public WriteOnly Property IdsHistoricoAplicacionTabla As String
        Set(ByVal value As String)
            ' Stored among the fixed search parameters, so it is sent with every later search.
            ParametrosBusqueda("@IdsModulo") = value
        End Set
    End Property

End Class
