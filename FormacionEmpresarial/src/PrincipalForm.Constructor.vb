Partial Public Class PrincipalForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormPrincipal

    ''' <summary>
    ''' Creates the form and sets up its controls through InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
