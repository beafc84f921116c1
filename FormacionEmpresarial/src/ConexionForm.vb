''' <summary>
''' Servidor y base de datos de la conexión, para el acceso y el menú Ayuda.
''' </summary>
Public Class ConexionForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormConexion
End Class
