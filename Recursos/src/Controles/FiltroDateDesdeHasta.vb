Imports Recursos.Comun

Namespace Recursos

    ''' <summary>
    ''' Filtro de fechas desde/hasta: envía las dos fechas en sus parámetros.
    ''' </summary>
    Public Class FiltroDateDesdeHasta
        Inherits FiltroBase

        ''' <summary>
        ''' Both pickers share one ValueChanged handler at the end of the class.
        ''' </summary>
        Private WithEvents uxpckDesde As New DateTimePickerI() With {.Name = "uxpckDesde"}
        Private WithEvents uxpckHasta As New DateTimePickerI() With {.Name = "uxpckHasta"}

        Public Sub New()
            ' Hasta is added first and docked Fill, Desde second and docked Left. The focus
            ' colours are passed as lambdas, so each call reads the current ColorFocoHasta or
            ' ColorFocoDesde rather than its value at construction time.
            AnadeControl(uxpckHasta, DockStyle.Fill, Function() ColorFocoHasta)
            AnadeControl(uxpckDesde, DockStyle.Left, Function() ColorFocoDesde)
            ' Keeps Desde at half the panel width using integer division. For example, a 301-pixel
            ' panel gives Desde 150 pixels and leaves Hasta to fill the remaining 151.
            AddHandler PanelControles.Resize, Sub() uxpckDesde.Width = PanelControles.Width \ 2
        End Sub

#Region "Propiedades"
        Public Property ColorFocoDesde As Color
        Public Property ColorFocoHasta As Color
        ''' <summary>
        ''' If a parameter name is empty or Nothing, AnadeFecha leaves that date out of the
        ''' parameters.
        ''' </summary>
        Public Property NombreParametroDesde As String
        Public Property NombreParametroHasta As String

        Public ReadOnly Property DateTimePickerDesde As DateTimePickerI
            Get
                Return uxpckDesde
            End Get
        End Property

        Public ReadOnly Property DateTimePickerHasta As DateTimePickerI
            Get
                Return uxpckHasta
            End Get
        End Property

        Public Property DiaInicialDesde As DateTimePickerI.TipoDiaInicial
            Get
                Return uxpckDesde.DiaInicial
            End Get
            Set(value As DateTimePickerI.TipoDiaInicial)
                uxpckDesde.DiaInicial = value
            End Set
        End Property

        Public Property DiaInicialHasta As DateTimePickerI.TipoDiaInicial
            Get
                Return uxpckHasta.DiaInicial
            End Get
            Set(value As DateTimePickerI.TipoDiaInicial)
                uxpckHasta.DiaInicial = value
            End Set
        End Property

        Public Property FormatDesde As DateTimePickerFormat
            Get
                Return uxpckDesde.Format
            End Get
            Set(value As DateTimePickerFormat)
                uxpckDesde.Format = value
            End Set
        End Property

        Public Property FormatHasta As DateTimePickerFormat
            Get
                Return uxpckHasta.Format
            End Get
            Set(value As DateTimePickerFormat)
                uxpckHasta.Format = value
            End Set
        End Property

        Public Property ShowCheckBoxDesde As Boolean
            Get
                Return uxpckDesde.ShowCheckBox
            End Get
            Set(value As Boolean)
                uxpckDesde.ShowCheckBox = value
            End Set
        End Property

        Public Property ShowCheckBoxHasta As Boolean
            Get
                Return uxpckHasta.ShowCheckBox
            End Get
            Set(value As Boolean)
                uxpckHasta.ShowCheckBox = value
            End Set
        End Property
#End Region

#Region "Métodos"
        ''' <summary>
        ''' Añade la fecha desde y la fecha hasta (la que tenga casilla, solo si está marcada).
        ''' </summary>
        Protected Overrides Sub AnadeParametros(parametros As Datos.GestorParametros)
            ' Desde is added before Hasta; each date is checked on its own, so either one can be
            ' sent without the other.
            AnadeFecha(parametros, NombreParametroDesde, uxpckDesde)
            AnadeFecha(parametros, NombreParametroHasta, uxpckHasta)
        End Sub

        ''' <summary>
        ''' Adds a date only when its name is set and the picker either has no checkbox or has it
        ''' ticked. For example, ShowCheckBox True with the box unticked skips the date. Only the
        ''' date part of Value is sent, so the time of day is dropped.
        ''' </summary>
        Private Shared Sub AnadeFecha(parametros As Datos.GestorParametros, nombre As String, selector As DateTimePickerI)
            If Not String.IsNullOrEmpty(nombre) AndAlso (selector.Checked OrElse Not selector.ShowCheckBox) Then parametros.Add(nombre, selector.Value.Date)
        End Sub

        ''' <summary>
        ''' Only the Desde date is the filter's single value; Hasta reaches the query only as a
        ''' parameter in AnadeParametros.
        ''' </summary>
        Protected Overrides Function ValorFiltro() As Object
            Return uxpckDesde.Value.Date
        End Function

        Protected Overrides Function TextoFiltro() As String
            ' Joins the texts of both pickers with " - " and does not look at their checkboxes.
            Return TextoControl(uxpckDesde) & " - " & TextoControl(uxpckHasta)
        End Function

        Private Sub uxpck_ValueChanged(sender As Object, e As EventArgs) Handles uxpckDesde.ValueChanged, uxpckHasta.ValueChanged
            ' A change in either picker is reported through ValorCambiado, with that picker as
            ' sender.
            ValorCambiado(sender, e)
        End Sub
#End Region

    End Class

End Namespace
