Namespace Recursos

    ''' <summary>
    ''' Etiqueta y selector numérico.
    ''' </summary>
    Public Class LabelNumeric
        Inherits LabelBase

        ''' <summary>
        ''' WithEvents lets uxnumValor_ValueChanged handle the selector's ValueChanged. The inner
        ''' selector holds the value and every setting exposed below.
        ''' </summary>
        Private WithEvents uxnumValor As New NumericUpDownI() With {.Name = "uxnumValor"}

        ''' <summary>
        ''' This control is raised as the sender, so handlers see the LabelNumeric rather than the
        ''' inner selector.
        ''' </summary>
        Public Event ValueChanged As EventHandler

        Public Sub New()
            AnadeControl(uxnumValor)
        End Sub

#Region "Propiedades"
        Public Property Valor As Decimal
            Get
                Return uxnumValor.Value
            End Get
            Set(value As Decimal)
                ' The value goes straight to NumericUpDown, which throws
                ' ArgumentOutOfRangeException for a value outside Minimum..Maximum. For example,
                ' 150 with Maximum 100 fails.
                uxnumValor.Value = value
            End Set
        End Property

        Public Property DecimalPlaces As Integer
            Get
                Return uxnumValor.DecimalPlaces
            End Get
            Set(value As Integer)
                ' This only changes how many digits are shown. The Decimal in Valor is still the
                ' selector's own value.
                uxnumValor.DecimalPlaces = value
            End Set
        End Property

        Public Property Increment As Decimal
            Get
                Return uxnumValor.Increment
            End Get
            Set(value As Decimal)
                uxnumValor.Increment = value
            End Set
        End Property

        Public Property Maximum As Decimal
            Get
                Return uxnumValor.Maximum
            End Get
            Set(value As Decimal)
                ' NumericUpDown pulls Value down to a new Maximum below it. With Valor 80, setting
                ' Maximum to 50 leaves Valor at 50 and raises ValueChanged.
                uxnumValor.Maximum = value
            End Set
        End Property

        Public Property Minimum As Decimal
            Get
                Return uxnumValor.Minimum
            End Get
            Set(value As Decimal)
                ' NumericUpDown pushes Value up to a new Minimum above it, and raises Maximum when
                ' Minimum passes it.
                uxnumValor.Minimum = value
            End Set
        End Property

        Public Property ThousandsSeparator As Boolean
            Get
                Return uxnumValor.ThousandsSeparator
            End Get
            Set(value As Boolean)
                uxnumValor.ThousandsSeparator = value
            End Set
        End Property

        Public Property UpDownAlign As LeftRightAlignment
            Get
                Return uxnumValor.UpDownAlign
            End Get
            Set(value As LeftRightAlignment)
                uxnumValor.UpDownAlign = value
            End Set
        End Property

        Public Property TextAlign As HorizontalAlignment
            Get
                Return uxnumValor.TextAlign
            End Get
            Set(value As HorizontalAlignment)
                uxnumValor.TextAlign = value
            End Set
        End Property
#End Region

        Private Sub uxnumValor_ValueChanged(sender As Object, e As EventArgs) Handles uxnumValor.ValueChanged
            ' The selector's own EventArgs are forwarded, with this control as the sender.
            RaiseEvent ValueChanged(Me, e)
        End Sub

    End Class

End Namespace
