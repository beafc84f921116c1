Imports Recursos.Comun

Namespace Recursos

    ''' <summary>
    ''' Filtro de texto: envía lo escrito.
    ''' </summary>
    Public Class FiltroText
        Inherits FiltroBase

        ''' <summary>
        ''' The text box whose content is the filter; WithEvents so its TextChanged is handled at
        ''' the end of the class.
        ''' </summary>
        Private WithEvents uxtxtFiltro As New TextBoxI() With {.Name = "uxtxtFiltro"}

        Public Sub New()
            AnadeControl(uxtxtFiltro)
        End Sub

#Region "Propiedades"
        Public Property TipoComparacion As ControlUX.CadenaArgs

        ''' <summary>
        ''' Hands out the inner text box itself, so callers can change it beyond the properties
        ''' wrapped here.
        ''' </summary>
        Public ReadOnly Property TextBox As TextBoxI
            Get
                Return uxtxtFiltro
            End Get
        End Property

        Public Property Valor As String
            Get
                Return uxtxtFiltro.Text
            End Get
            Set(value As String)
                ' Assigning Nothing clears the box, because If turns it into an empty string.
                uxtxtFiltro.Text = If(value, "")
            End Set
        End Property

        Public Property MaxLength As Integer
            Get
                Return uxtxtFiltro.MaxLength
            End Get
            Set(value As Integer)
                uxtxtFiltro.MaxLength = value
            End Set
        End Property

        Public Property CharacterCasing As CharacterCasing
            Get
                Return uxtxtFiltro.CharacterCasing
            End Get
            Set(value As CharacterCasing)
                uxtxtFiltro.CharacterCasing = value
            End Set
        End Property

        Public Property TextAlign As HorizontalAlignment
            Get
                Return uxtxtFiltro.TextAlign
            End Get
            Set(value As HorizontalAlignment)
                uxtxtFiltro.TextAlign = value
            End Set
        End Property

        ''' <summary>
        ''' The validation type is forwarded to the inner box; this filter does no checking of its
        ''' own.
        ''' </summary>
        Public Property TipoDatosValidacion As TextBoxI.TipoDatos
            Get
                Return uxtxtFiltro.TipoDatosValidacion
            End Get
            Set(value As TextBoxI.TipoDatos)
                uxtxtFiltro.TipoDatosValidacion = value
            End Set
        End Property
#End Region

        Protected Overrides Function ValorFiltro() As Object
            ' Sends the text exactly as typed, with no trimming or conversion.
            Return Valor
        End Function

        Private Sub uxtxtFiltro_TextChanged(sender As Object, e As EventArgs) Handles uxtxtFiltro.TextChanged
            ' Reports every text change, whether typed or set through Valor, to the base through
            ' ValorCambiado.
            ValorCambiado(sender, e)
        End Sub

    End Class

End Namespace
