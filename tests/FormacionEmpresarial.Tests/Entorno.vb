Imports System.IO
Imports System.Threading

<Assembly: Apartment(ApartmentState.STA)>

''' <summary>
''' Arranque común de las pruebas: datos simulados nuevos, servicios simulados en marcha y acceso del
''' usuario de demostración por la ventana de acceso del programa, que deja abierta la principal.
''' </summary>
<SetUpFixture>
Public Class Entorno

    Public Shared Property Principal As PrincipalForm

    <OneTimeSetUp>
    Public Sub Iniciar()
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "pruebasFE" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        SqlServerSimulado.ProveedorSimulado.RutaDatos = Path.Combine(carpeta, "forcem2001.txt")
        Servicios.ServidorServicios.Iniciar(8090)
        Ayuda.Vigilar()
        Declaraciones.GLOBAL_Ruta = TestContext.CurrentContext.TestDirectory
        Principal = Ayuda.Acceder("control", "control")
        Assert.That(Principal, [Is].Not.Null, "El usuario de demostración no entra.")
    End Sub

    <OneTimeTearDown>
    Public Sub Terminar()
        For Each formulario As Form In Application.OpenForms.Cast(Of Form)().ToList()
            formulario.Dispose()
        Next
        Servicios.ServidorServicios.Detener()
    End Sub

End Class
