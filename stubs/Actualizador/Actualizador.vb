' Stand-in (stubs/Actualizador): el actualizador, programa aparte que se instala en
' <programa>\Actualizador\Actualizador.exe (versión 31 de su instalador) y al que el programa pasa el
' relevo al cerrarse cuando hay una versión publicada más nueva. Argumentos: el id de distribución
' de la aplicación y la versión pedida. No instala nada: anota lo pedido en Actualizaciones.txt, en
' su carpeta.
<Assembly: System.Reflection.AssemblyVersion("31.0.0.0")>

Module Actualizador

    Sub Main(argumentos As String())
        File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Actualizaciones.txt"), "Aplicación " & argumentos(0) & ": versión " & argumentos(1) & Environment.NewLine)
    End Sub

End Module
