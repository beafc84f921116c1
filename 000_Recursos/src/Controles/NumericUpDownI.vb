Namespace Recursos

    ''' <summary>
    ''' Selector numérico con color de foco.
    ''' </summary>
    Public Class NumericUpDownI
        Inherits NumericUpDown

        Public Sub New()
            EnlazaColorFoco(Me, Function() ColorFoco)
        End Sub

        Public Property ColorFoco As Color

    End Class

End Namespace
