''' <summary>Acceso al programa.</summary>
<TestFixture>
Public Class AccesoTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' This test does nothing before asserting, so it relies on the state PruebaPrograma leaves
    ''' before each test: main window shown, identity 1, user "control".
    ''' </summary>
    <Test>
    Public Sub AccesoValidoAbreLaVentanaPrincipalConServidorYUsuario()
        Assert.That(Entorno.Principal.Visible, [Is].True)
        Assert.That(Declaraciones.GLOBAL_IdIdentidad, [Is].EqualTo(1))
        Assert.That(Entorno.Principal.StatusLabelUsuario.Text, Does.Contain("control"))
    End Sub

    <Test>
    Public Sub ContrasenaIncorrectaSeRechaza()
        Dim mensajes As New List(Of String)
        ' Counting open main windows first lets the check below prove the failed login opened no
        ' new one.
        Dim principales As Integer = Application.OpenForms.OfType(Of PrincipalForm)().Count()
        Ayuda.Acceder("control", "mala", mensajes)
        Assert.That(mensajes, Has.Count.EqualTo(1))
        Assert.That(Application.OpenForms.OfType(Of PrincipalForm)().Count(), [Is].EqualTo(principales))
    End Sub

End Class
