Imports System.Configuration
Imports System.Net.Sockets
Imports System.Threading

<Assembly: Apartment(ApartmentState.STA)>

''' <summary>
''' Arranque común de las pruebas: datos simulados nuevos, servidores simulados en marcha (servicios web
''' en el puerto de la configuración; FTP y descargas HTTP de Debian si sus puertos están libres) y acceso
''' del usuario de demostración por la ventana de acceso del programa, que deja abierta la principal.
''' </summary>
<SetUpFixture>
Public Class Entorno

    Public Shared Property Principal As PrincipalForm

    ''' <summary>Carpeta raíz del servidor FTP y de descargas de las pruebas.</summary>
    Public Shared Property CarpetaServidor As String

    Private ReadOnly myProcesos As New List(Of Process)

    <OneTimeSetUp>
    Public Sub Iniciar()
        AplicaAjustes()
        Dim carpeta As String = Ayuda.CarpetaNueva("pruebasFE")
        CarpetaServidor = Path.Combine(carpeta, "ServidorArchivos")
        Directory.CreateDirectory(CarpetaServidor)
        SqlServerSimulado.ProveedorSimulado.RutaDatos = Path.Combine(carpeta, "forcem2001.txt")
        Servicios.ServidorServicios.Iniciar(PuertoServicios(), SqlServerSimulado.ProveedorSimulado.RutaDatos)
        Inicia(2121, "-m pyftpdlib -i 127.0.0.1 -p 2121 -w -u formacion -P formacion -d """ & CarpetaServidor & """")
        Inicia(8081, "-m http.server 8081 --bind 127.0.0.1 --directory """ & CarpetaServidor & """")
        Ayuda.Vigilar()
        ' El programa se hizo para Windows en español: fechas y números con la cultura es-ES.
        Globalization.CultureInfo.DefaultThreadCurrentCulture = New Globalization.CultureInfo("es-ES")
        Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.DefaultThreadCurrentCulture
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
        For Each proceso As Process In myProcesos
            If Not proceso.HasExited Then proceso.Kill()
        Next
    End Sub

    ''' <summary>
    ''' Mono lee los ajustes de las partes (My.Settings: direcciones de los servicios web) solo de la
    ''' configuración del programa de entrada, que en las pruebas no hay: se les ponen los de
    ''' applicationSettings de la configuración de las pruebas.
    ''' </summary>
    Private Shared Sub AplicaAjustes()
        For Each tipo As Type In {GetType(PrincipalForm), GetType(RecursosFE.ComunFE.Datos)}.Select(Function(t) t.Assembly.GetType(t.Assembly.GetName().Name & ".My.MySettings"))
            Dim seccion As ClientSettingsSection = CType(ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None).GetSection("applicationSettings/" & tipo.FullName), ClientSettingsSection)
            Dim ajustes As SettingsBase = CType(tipo.GetProperty("Default").GetValue(Nothing), SettingsBase)
            For Each ajuste As SettingElement In seccion.Settings
                ajustes(ajuste.Name) = ajuste.Value.ValueXml.InnerText
            Next
        Next
    End Sub

    ''' <summary>Puerto de los servicios web según la configuración del programa.</summary>
    Private Shared Function PuertoServicios() As Integer
        Dim seccion As ClientSettingsSection = CType(ConfigurationManager.GetSection("applicationSettings/FormacionEmpresarial.My.MySettings"), ClientSettingsSection)
        Return New Uri(seccion.Settings.Get("FEmp_com_zalmevia_tecnodistribucion_DistribucionSrv").Value.ValueXml.InnerText).Port
    End Function

    ''' <summary>Arranca un servidor de python3 si su puerto está libre.</summary>
    Private Sub Inicia(puerto As Integer, argumentos As String)
        Try
            Using cliente As New TcpClient("127.0.0.1", puerto)
            End Using
            Exit Sub
        Catch ex As SocketException
        End Try
        myProcesos.Add(Process.Start(New ProcessStartInfo("/usr/bin/python3", argumentos) With {.UseShellExecute = False}))
        For intento As Integer = 1 To 50
            Try
                Using cliente As New TcpClient("127.0.0.1", puerto)
                End Using
                Exit Sub
            Catch ex As SocketException
                Thread.Sleep(100)
            End Try
        Next
    End Sub

End Class
