Namespace Recursos

    ''' <summary>
    ''' Panel de llamadas del alumno (solo se declara en su formulario).
    ''' </summary>
    Public Class PanelLlamadas
        Inherits UserControl
    End Class

End Namespace
