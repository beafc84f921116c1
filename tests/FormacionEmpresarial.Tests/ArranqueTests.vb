Imports System.Windows.Forms

''' <summary>
''' Comprueba que el entorno de pruebas crea ventanas (Mono y Xvfb).
''' </summary>
<TestFixture>
Public Class ArranqueTests

    <Test>
    Public Sub CreaUnaVentana()
        Using f As New Form
            f.Show()
            Assert.That(f.Visible, [Is].True)
        End Using
    End Sub

End Class
