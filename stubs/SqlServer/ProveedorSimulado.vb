' Stand-in (stubs/SqlServer): proveedor ADO.NET que sustituye a SQL Server en esta máquina. Ejecuta
' los procedimientos almacenados del programa por su nombre sobre las tablas de forcem2001.txt.

''' <summary>
''' Fábrica del proveedor, registrada en la configuración con el nombre invariante "SqlServerSimulado".
''' </summary>
Public NotInheritable Class ProveedorSimulado
    Inherits DbProviderFactory

    Public Shared ReadOnly Instance As New ProveedorSimulado()

    Private Shared sRutaDatos As String

#Region "Propiedades"

    ''' <summary>
    ''' Copia de trabajo de los datos. Por defecto el appSetting "DatosSimulados", relativo a la carpeta
    ''' del programa (Datos\forcem2001.txt si falta). Si no existe se crea desde la semilla que acompaña
    ''' al ensamblado. Al cambiarla se cargan los datos de la nueva ruta.
    ''' </summary>
    Public Shared Property RutaDatos As String
        Get
            If sRutaDatos Is Nothing Then
                Dim ruta As String = ConfigurationManager.AppSettings("DatosSimulados")
                If String.IsNullOrEmpty(ruta) Then ruta = "Datos\forcem2001.txt"
                sRutaDatos = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ruta.Replace("\"c, Path.DirectorySeparatorChar))
            End If
            Return sRutaDatos
        End Get
        Set(value As String)
            sRutaDatos = value
            BaseDatosSimulada.Descargar()
        End Set
    End Property

#End Region

#Region "Fábrica"

    Public Overrides Function CreateConnection() As DbConnection
        Return New ConexionSimulada()
    End Function

    Public Overrides Function CreateCommand() As DbCommand
        Return New ComandoSimulado()
    End Function

    Public Overrides Function CreateParameter() As DbParameter
        Return New ParametroSimulado()
    End Function

#End Region

End Class
