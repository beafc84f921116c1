Namespace Recursos

    ''' <summary>
    ''' Etiqueta y selector de fecha.
    ''' </summary>
    Public Class LabelDate
        Inherits LabelBase

        ''' <summary>
        ''' A ReadOnly field, not WithEvents; this control declares no events of its own, so changes
        ''' are observed by subscribing through DateTimePicker.
        ''' </summary>
        Private ReadOnly uxpckFecha As New DateTimePickerI() With {.Name = "uxpckFecha"}

        Public Sub New()
            ' The picker is the only control added next to the label.
            AnadeControl(uxpckFecha)
        End Sub

#Region "Propiedades"
        ''' <summary>
        ''' Hands out the picker itself, for settings or events not wrapped here.
        ''' </summary>
        Public ReadOnly Property DateTimePicker As DateTimePickerI
            Get
                Return uxpckFecha
            End Get
        End Property

        Public Property Valor As Date
            Get
                ' Returns the picker's full Value, time of day included, while
                ' FiltroDateDesdeHasta sends only the date part.
                Return uxpckFecha.Value
            End Get
            Set(value As Date)
                uxpckFecha.Value = value
            End Set
        End Property

        ''' <summary>
        ''' Marca de la casilla del selector (con ShowCheckBox).
        ''' </summary>
        Public Property DateChecked As Boolean
            Get
                ' Valor does not look at this, so callers that show the checkbox have to check
                ' DateChecked themselves.
                Return uxpckFecha.Checked
            End Get
            Set(value As Boolean)
                uxpckFecha.Checked = value
            End Set
        End Property

        Public Property DiaInicial As DateTimePickerI.TipoDiaInicial
            Get
                Return uxpckFecha.DiaInicial
            End Get
            Set(value As DateTimePickerI.TipoDiaInicial)
                uxpckFecha.DiaInicial = value
            End Set
        End Property

        Public Property Format As DateTimePickerFormat
            Get
                Return uxpckFecha.Format
            End Get
            Set(value As DateTimePickerFormat)
                uxpckFecha.Format = value
            End Set
        End Property

        ''' <summary>
        ''' Forwarded to the picker; it decides whether DateChecked has a box to reflect.
        ''' </summary>
        Public Property ShowCheckBox As Boolean
            Get
                Return uxpckFecha.ShowCheckBox
            End Get
            Set(value As Boolean)
                uxpckFecha.ShowCheckBox = value
            End Set
        End Property
#End Region

    End Class

End Namespace
