Imports System.Data.Common

Namespace Recursos.Comun.Conexion

    ''' <summary>
    ''' Datos de conexión a la base de datos (GLOBAL_Conexion).
    ''' </summary>
    Public Class ConexionSQL

        Public Property Servidor As String
        Public Property BaseDatos As String
        ''' <summary>Usuario con todos los permisos, fijado tras el acceso.</summary>
        Public Property Usuario As String
        Public Property Contrasena As String
        ''' <summary>Usuario limitado, usado antes del acceso.</summary>
        Public Property UsuarioLimitado As String
        Public Property ContrasenaLimitado As String

        ''' <summary>
        ''' Cadena de conexión: con el usuario completo cuando está fijado, si no con el limitado.
        ''' </summary>
        Friend ReadOnly Property CadenaConexion As String
            Get
                Dim completo As Boolean = Not String.IsNullOrEmpty(Usuario)
                Dim cadena As New DbConnectionStringBuilder
                cadena("Data Source") = If(Servidor, "")
                cadena("Initial Catalog") = If(BaseDatos, "")
                cadena("User ID") = If(If(completo, Usuario, UsuarioLimitado), "")
                cadena("Password") = If(If(completo, Contrasena, ContrasenaLimitado), "")
                Return cadena.ConnectionString
            End Get
        End Property

    End Class

End Namespace
