Imports Recursos.Comun

Namespace Recursos

    ''' <summary>
    ''' Filtro numérico: envía el número.
    ''' </summary>
    Public Class FiltroNumeric
        Inherits FiltroBase

        ''' <summary>
        ''' The numeric box whose value is the filter; WithEvents so its ValueChanged is handled at
        ''' the end of the class.
        ''' </summary>
        Private WithEvents uxnumFiltro As New NumericUpDownI() With {.Name = "uxnumFiltro"}

        Public Sub New()
            AnadeControl(uxnumFiltro)
        End Sub

#Region "Propiedades"
        Public Property TipoComparacion As ControlUX.CadenaArgs

        ''' <summary>
        ''' Reads and writes the inner control directly. This filter keeps no copy of the value, so
        ''' the inner control's own range and rounding rules apply.
        ''' </summary>
        Public Property Valor As Decimal
            Get
                Return uxnumFiltro.Value
            End Get
            Set(value As Decimal)
                uxnumFiltro.Value = value
            End Set
        End Property

        ''' <summary>
        ''' This property and the ones that follow are forwarded unchanged to the inner control;
        ''' none of them is stored here.
        ''' </summary>
        Public Property DecimalPlaces As Integer
            Get
                Return uxnumFiltro.DecimalPlaces
            End Get
            Set(value As Integer)
                uxnumFiltro.DecimalPlaces = value
            End Set
        End Property

        Public Property Increment As Decimal
            Get
                Return uxnumFiltro.Increment
            End Get
            Set(value As Decimal)
                uxnumFiltro.Increment = value
            End Set
        End Property

        ''' <summary>
        ''' Maximum and Minimum are set on the inner control one at a time, so each assignment is
        ''' checked against the bound that is already there.
        ''' </summary>
        Public Property Maximum As Decimal
            Get
                Return uxnumFiltro.Maximum
            End Get
            Set(value As Decimal)
                uxnumFiltro.Maximum = value
            End Set
        End Property

        Public Property Minimum As Decimal
            Get
                Return uxnumFiltro.Minimum
            End Get
            Set(value As Decimal)
                uxnumFiltro.Minimum = value
            End Set
        End Property

        Public Property ThousandsSeparator As Boolean
            Get
                Return uxnumFiltro.ThousandsSeparator
            End Get
            Set(value As Boolean)
                uxnumFiltro.ThousandsSeparator = value
            End Set
        End Property

        Public Property UpDownAlign As LeftRightAlignment
            Get
                Return uxnumFiltro.UpDownAlign
            End Get
            Set(value As LeftRightAlignment)
                uxnumFiltro.UpDownAlign = value
            End Set
        End Property

        Public Property TextAlign As HorizontalAlignment
            Get
                Return uxnumFiltro.TextAlign
            End Get
            Set(value As HorizontalAlignment)
                uxnumFiltro.TextAlign = value
            End Set
        End Property
#End Region

        Protected Overrides Function ValorFiltro() As Object
            ' Sends a boxed Decimal even when DecimalPlaces is 0, so a value of 5 reaches
            ' receivers as 5D, not as an Integer.
            Return Valor
        End Function

        Private Sub uxnumFiltro_ValueChanged(sender As Object, e As EventArgs) Handles uxnumFiltro.ValueChanged
            ' Every ValueChanged from the numeric box is passed to the base through ValorCambiado.
            ValorCambiado(sender, e)
        End Sub

    End Class

End Namespace
