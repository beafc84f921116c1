Imports Recursos.Comun

Namespace Recursos

    ''' <summary>
    ''' IBAN, comprobado con sus dígitos de control (resto 1 al dividir entre 97).
    ''' </summary>
    Public Class PanelIban
        Inherits UserControl

        Private ReadOnly uxtxtIban As New LabelText() With {.Texto = "IBAN", .Dock = DockStyle.Fill, .CharacterCasing = CharacterCasing.Upper, .MaxLength = 34}

        Public Sub New()
            Controls.Add(uxtxtIban)
        End Sub

        ''' <summary>
        ''' IBAN sin espacios.
        ''' </summary>
        Public Property Valor As String
            Get
                Return uxtxtIban.Valor.Replace(" ", "")
            End Get
            Set(value As String)
                uxtxtIban.Valor = value
            End Set
        End Property

        ''' <summary>
        ''' Comprueba el IBAN; vacío vale si se permite. Si no vale y se pide, lo avisa.
        ''' </summary>
        Public Function Validar(mostrarMensaje As Boolean, permitirVacio As Boolean) As Boolean
            Dim iban As String = Valor
            Dim valido As Boolean
            If iban = "" Then
                valido = permitirVacio
            ElseIf iban.Length >= 15 AndAlso iban.All(Function(c) Char.IsLetterOrDigit(c)) Then
                Dim cifras As String = String.Concat((iban.Substring(4) & iban.Substring(0, 4)).Select(Function(c) If(Char.IsDigit(c), c.ToString(), (AscW(c) - 55).ToString())))
                valido = Datos.RegExp.RestoIban(cifras) = 1
            End If
            If Not valido AndAlso mostrarMensaje Then MsgBox("El IBAN no es correcto.", MsgBoxStyle.Exclamation)
            Return valido
        End Function

    End Class

End Namespace
