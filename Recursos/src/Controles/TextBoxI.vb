Namespace Recursos

    ''' <summary>
    ''' Caja de texto que admite solo los caracteres de su tipo de datos y da formato a los importes.
    ''' </summary>
    Public Class TextBoxI
        Inherits TextBox

#Region "Declaraciones"
        ''' <summary>
        ''' Clase de datos que admite la caja.
        ''' </summary>
        Public Enum TipoDatos
            ''' <summary>
            ''' Only Entero, Numerico, Numero, Numérico, NuméricoDecimal, Decimales, Moneda and
            ''' Telefono change behaviour. Any other member accepts every key and leaves the text
            ''' untouched on leaving.
            ''' </summary>
            Alfanumerico
            Cadena
            Carácter
            Cualquiera
            Decimales
            Entero
            Literal
            Moneda
            Mostrar
            Ninguno
            Nombre
            Normal
            Numerico
            Numero
            Numérico
            NuméricoDecimal
            Otro
            Otros
            SinValidar
            Sin_Validacion
            Telefono
            Texto
            TextoLibre
            Textos
            Todos
        End Enum
#End Region

        Public Sub New()
            ' A function is passed so ColorFoco is read on each Enter and Leave, and later changes
            ' take effect. An empty colour leaves BackColor alone.
            EnlazaColorFoco(Me, Function() ColorFoco)
        End Sub

#Region "Propiedades"
        Public Property ColorFoco As Color
        Public Property TipoDatosValidacion As TipoDatos
        ''' <summary>
        ''' Decimal places used by OnValidated for Decimales and Moneda, as the format "F" plus this
        ''' number.
        ''' </summary>
        Public Property Decimales As Integer = 2
        Public Property ForzarCero As Boolean
        ''' <summary>
        ''' Clamping applies only when ValorMaximo is greater than ValorMinimo, so both left at 0
        ''' means no limits. A negative ValorMinimo also allows the minus sign on integer types.
        ''' </summary>
        Public Property ValorMaximo As Integer
        Public Property ValorMinimo As Integer

        ''' <summary>
        ''' Solo lectura.
        ''' </summary>
        Public Property Bloqueado As Boolean
            Get
                Return [ReadOnly]
            End Get
            Set(value As Boolean)
                [ReadOnly] = value
            End Set
        End Property
#End Region

#Region "Métodos"
        ''' <summary>
        ''' Caracteres admitidos además de las cifras; Nothing cuando se admite cualquiera.
        ''' </summary>
        Private Function CaracteresAdmitidos() As String
            Select Case TipoDatosValidacion
                Case TipoDatos.Entero, TipoDatos.Numerico, TipoDatos.Numero, TipoDatos.Numérico, TipoDatos.NuméricoDecimal
                    ' Integer types accept a minus sign only when negatives are allowed. The empty
                    ' string still lets digits through.
                    Return If(ValorMinimo < 0, "-", "")
                Case TipoDatos.Decimales, TipoDatos.Moneda
                    ' The separator comes from the current culture, matching what Decimal.TryParse
                    ' expects in OnValidated.
                    Return "-" & Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator
                Case TipoDatos.Telefono
                    Return " +"
                Case Else
                    ' Nothing turns off key filtering. This differs from "", which allows digits
                    ' only.
                    Return Nothing
            End Select
        End Function

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            Dim admitidos As String = CaracteresAdmitidos()
            ' Control keys such as backspace and digits always pass. Setting Handled drops any
            ' other key not in the allowed set.
            If admitidos IsNot Nothing AndAlso Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) AndAlso admitidos.IndexOf(e.KeyChar) < 0 Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        ''' <summary>
        ''' Al salir: cero en los números vacíos (ForzarCero), límites ValorMinimo/ValorMaximo y
        ''' los decimales de los importes.
        ''' </summary>
        Protected Overrides Sub OnValidated(e As EventArgs)
            Dim numero As Decimal
            Dim esImporte As Boolean = TipoDatosValidacion = TipoDatos.Decimales OrElse TipoDatosValidacion = TipoDatos.Moneda
            ' Telephone numbers are filtered while typing but are not parsed or reformatted here.
            If CaracteresAdmitidos() IsNot Nothing AndAlso TipoDatosValidacion <> TipoDatos.Telefono Then
                If Text.Trim() = "" Then
                    ' Example: Moneda with Decimales = 2 and ForzarCero on turns a blank box into
                    ' 0 with two decimals, such as "0.00" in the current culture.
                    If ForzarCero Then Text = If(esImporte, 0D.ToString("F" & Decimales), "0")
                ElseIf Decimal.TryParse(Text, numero) Then
                    If ValorMaximo > ValorMinimo AndAlso (numero < ValorMinimo OrElse numero > ValorMaximo) Then
                        ' Example: with ValorMinimo 1 and ValorMaximo 10, typing 15 leaves 10.
                        numero = Math.Min(Math.Max(numero, ValorMinimo), ValorMaximo)
                        Text = numero.ToString()
                    End If
                    ' Example: Moneda with Decimales = 2 turns 3.5 into "3.50", written with the
                    ' culture's separator.
                    If esImporte Then Text = numero.ToString("F" & Decimales)
                End If
            End If
            MyBase.OnValidated(e)
        End Sub
#End Region

    End Class

End Namespace
