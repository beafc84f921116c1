Imports System.IO

Namespace Recursos.Comun

    ''' <summary>
    ''' Registro de errores: el archivo Errores.log en la carpeta del programa (GLOBAL_Ruta) y, si se pide, un aviso al usuario.
    ''' </summary>
    Public Module ControlErrores

        ''' <summary>
        ''' Anota el error con su origen (el formulario o control que lo captura) y lo muestra salvo
        ''' que mostrar sea False.
        ''' </summary>
        Public Sub Log(ex As Exception, origen As Object, Optional mostrar As Boolean = True, Optional contexto As String = "")
            Dim nombreOrigen As String = If(origen Is Nothing, "", origen.GetType().FullName)
            Try
                File.AppendAllText(Path.Combine(GLOBAL_Ruta, "Errores.log"), String.Format("{0:yyyy-MM-dd HH:mm:ss} {1} {2}{3}{4}{3}", Now, nombreOrigen, contexto, Environment.NewLine, ex.ToString()))
            Catch exArchivo As Exception
                ' Sin archivo de registro el error se sigue mostrando.
            End Try
            If mostrar Then MessageBox.Show(ex.Message, "Error " & contexto, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub

        ''' <summary>Anota un error de código sin formulario.</summary>
        Public Sub LogModulo(ex As Exception)
            Log(ex, Nothing)
        End Sub

    End Module

End Namespace
