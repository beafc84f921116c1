Imports System.ComponentModel

Namespace Recursos

    ''' <summary>
    ''' Etiqueta y caja de texto.
    ''' </summary>
    Public Class LabelText
        Inherits LabelBase

        ''' <summary>
        ''' The inner TextBoxI holds the text. Almost every property below reads and writes it
        ''' directly.
        ''' </summary>
        Private WithEvents uxtxtTexto As New TextBoxI() With {.Name = "uxtxtTexto"}

        ''' <summary>
        ''' El texto de la caja ha cambiado.
        ''' </summary>
        Public Event TextChangedTextBox As EventHandler

        Public Sub New()
            AnadeControl(uxtxtTexto)
        End Sub

#Region "Propiedades"
        ''' <summary>
        ''' The inner box itself is exposed, so changes made through it skip Valor and its
        ''' ForzarCero handling.
        ''' </summary>
        Public ReadOnly Property TextBox As TextBoxI
            Get
                Return uxtxtTexto
            End Get
        End Property

        ''' <summary>
        ''' Texto de la caja; con ForzarCero, "0" mientras está vacía.
        ''' </summary>
        Public Property Valor As String
            Get
                ' Trim is used only for the emptiness test. With ForzarCero and the box holding "
                ' ", the result is "0". Without ForzarCero, "  " comes back unchanged, and
                ' non-blank text always comes back untrimmed.
                Return If(ForzarCero AndAlso uxtxtTexto.Text.Trim() = "", "0", uxtxtTexto.Text)
            End Get
            Set(value As String)
                ' Nothing becomes "", so the box never receives a null text.
                uxtxtTexto.Text = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' El texto del control es el de su caja.
        ''' </summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Overrides Property Text As String
            Get
                ' Text goes through Valor, so reading it can return "0" while the box is empty.
                ' Browsable(False) and Hidden keep the designer from showing or saving it.
                Return Valor
            End Get
            Set(value As String)
                ' Setting Text writes the box through Valor, including the Nothing-to-""
                ' conversion.
                Valor = value
            End Set
        End Property

        ''' <summary>
        ''' Formato and UtilizarCorrectorOrtografico are plain stored values. Unlike the properties
        ''' below, they are not passed to the inner box.
        ''' </summary>
        Public Property Formato As String
        Public Property UtilizarCorrectorOrtografico As Boolean

        Public Property AcceptsReturn As Boolean
            Get
                Return uxtxtTexto.AcceptsReturn
            End Get
            Set(value As Boolean)
                ' TextBox only keeps Enter as a new line when Multiline is also set.
                uxtxtTexto.AcceptsReturn = value
            End Set
        End Property

        Public Property Multiline As Boolean
            Get
                Return uxtxtTexto.Multiline
            End Get
            Set(value As Boolean)
                uxtxtTexto.Multiline = value
            End Set
        End Property

        Public Property MaxLength As Integer
            Get
                Return uxtxtTexto.MaxLength
            End Get
            Set(value As Integer)
                uxtxtTexto.MaxLength = value
            End Set
        End Property

        Public Property CharacterCasing As CharacterCasing
            Get
                Return uxtxtTexto.CharacterCasing
            End Get
            Set(value As CharacterCasing)
                uxtxtTexto.CharacterCasing = value
            End Set
        End Property

        Public Property TextAlign As HorizontalAlignment
            Get
                Return uxtxtTexto.TextAlign
            End Get
            Set(value As HorizontalAlignment)
                uxtxtTexto.TextAlign = value
            End Set
        End Property

        ''' <summary>
        ''' Validation type, Decimales, ForzarCero and Bloqueado live in TextBoxI. This class only
        ''' forwards them.
        ''' </summary>
        Public Property TipoDatosValidacion As TextBoxI.TipoDatos
            Get
                Return uxtxtTexto.TipoDatosValidacion
            End Get
            Set(value As TextBoxI.TipoDatos)
                uxtxtTexto.TipoDatosValidacion = value
            End Set
        End Property

        Public Property Decimales As Integer
            Get
                Return uxtxtTexto.Decimales
            End Get
            Set(value As Integer)
                uxtxtTexto.Decimales = value
            End Set
        End Property

        Public Property ForzarCero As Boolean
            Get
                ' This is the same flag that Valor's getter reads, so it changes both what the box
                ' does and what Valor returns.
                Return uxtxtTexto.ForzarCero
            End Get
            Set(value As Boolean)
                uxtxtTexto.ForzarCero = value
            End Set
        End Property

        Public Property Bloqueado As Boolean
            Get
                Return uxtxtTexto.Bloqueado
            End Get
            Set(value As Boolean)
                uxtxtTexto.Bloqueado = value
            End Set
        End Property
#End Region

        Private Sub uxtxtTexto_TextChanged(sender As Object, e As EventArgs) Handles uxtxtTexto.TextChanged
            ' The event fires for user typing and for any Valor or Text assignment, with this
            ' control as the sender.
            RaiseEvent TextChangedTextBox(Me, e)
        End Sub

    End Class

End Namespace
