''' <summary>
''' Base de las pruebas que trabajan con el programa abierto: al terminar cada prueba cierra las
''' ventanas que abrió y falla si el programa mostró un mensaje que la prueba no esperaba.
''' </summary>
Public MustInherit Class PruebaPrograma

    Private myAbiertas As List(Of Form)

    <SetUp>
    Public Sub AntesDeLaPrueba()
        Ayuda.MensajesNoEsperados.Clear()
        myAbiertas = Application.OpenForms.Cast(Of Form)().ToList()
    End Sub

    <TearDown>
    Public Sub DespuesDeLaPrueba()
        For Each formulario As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) Not myAbiertas.Contains(f)).ToList()
            formulario.Dispose()
        Next
        Ayuda.Procesa()
        ' Las fuentes de las ventanas cerradas se liberan aquí y no en el hilo del finalizador durante la
        ' siguiente prueba: libgdiplus las libera a la vez que el programa crea otras y Mono aborta (doble free).
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Dim mensajes As List(Of String) = Ayuda.MensajesNoEsperados.ToList()
        Ayuda.MensajesNoEsperados.Clear()
        Assert.That(mensajes, [Is].Empty, "El programa mostró mensajes no esperados.")
    End Sub

End Class
