Namespace Recursos

    ''' <summary>
    ''' Lista del marco, con color de foco.
    ''' </summary>
    Public Class ListBoxI
        Inherits ListBox

        ''' <summary>
        ''' Elemento fijo de la lista.
        ''' </summary>
        Public Class CustomTableRow
            Inherits ComboBoxI.CustomTableRow
        End Class

        Public Sub New()
            EnlazaColorFoco(Me, Function() ColorFoco)
        End Sub

        Public Property ColorFoco As Color
        Public Property ProcSelect As String
        Public Property MiembroMostrar As String
        Public Property MiembroValor As String

    End Class

End Namespace
