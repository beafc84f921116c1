Namespace Recursos

    ''' <summary>
    ''' Selector numérico con color de foco.
    ''' </summary>
    Public Class NumericUpDownI
        Inherits NumericUpDown

        Public Sub New()
            EnlazaColorFoco(Me, Function() ColorFoco)
            ' En Mono el texto, acoplado antes que los botones, los tiene encima: alineado a la derecha no se ve.
            Controls.OfType(Of TextBox)().Single().BringToFront()
        End Sub

        Public Property ColorFoco As Color

        ''' <summary>
        ''' Mono deja ChangingText puesto cuando el texto no cambia y toma la primera tecla del usuario por un
        ''' cambio propio: Value no recoge un número de una cifra tecleado.
        ''' </summary>
        Protected Overrides Sub UpdateEditText()
            MyBase.UpdateEditText()
            ChangingText = False
        End Sub

    End Class

End Namespace
