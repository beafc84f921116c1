Namespace Recursos

    ''' <summary>
    ''' Casilla de verificación del marco.
    ''' </summary>
    Public Class CheckBoxI
        Inherits CheckBox
    End Class

End Namespace
