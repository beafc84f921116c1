Imports System.Resources
Imports Recursos.Comun.Conexion
Imports Recursos.Comun.ControlUX

Namespace Recursos

    ''' <summary>
    ''' Estado compartido de la aplicación (GLOBAL_*), fijado en el acceso.
    ''' </summary>
    Public Module Declaraciones

#Region " Enumerados "
        ''' <summary>
        ''' Tipos de propietario de los archivos adjuntos.
        ''' </summary>
        Public Enum TiposPropietarios
            ''' <summary>
            ''' The values are fixed explicitly rather than by order, so reordering or adding
            ''' members does not change them.
            ''' </summary>
            AlumnoCurso = 9
            CursoGrupoPrevencion = 2
        End Enum
#End Region

#Region " Aplicación "
        ''' <summary>
        ''' Public module fields are shared by all code in the process and hold their type's default
        ''' (0, False or Nothing) until something assigns them.
        ''' </summary>
        Public GLOBAL_IdAplicacion As Integer
        Public GLOBAL_IdAplicacionDistribucion As Integer
        Public GLOBAL_NombreAplicacion As String
        ''' <summary>Carpeta de instalación: la del ejecutable.</summary>
        Public GLOBAL_Ruta As String = Application.StartupPath
        ''' <summary>Imágenes comunes del marco, buscadas por nombre.</summary>
        Public GLOBAL_ResourceManager As New ResourceManager("Recursos.Imagenes", GetType(Declaraciones).Assembly)
        ''' <summary>True mientras el control lo aloja el diseñador.</summary>
        Public GLOBAL_TiempoDiseno As Boolean
        ''' <summary>
        ''' Nothing until a connection is assigned, so data access before that has no connection.
        ''' </summary>
        Public GLOBAL_Conexion As ConexionSQL
        Public GLOBAL_OdbcTemporalAplicacion As String
        Public GLOBAL_ArchivosModuloActivo As Boolean
        Public GLOBAL_ExigirPrivilegiosAdministrador As Boolean
        Public GLOBAL_ComprobarInstalacionActualizador As Boolean
        Public GLOBAL_VersionInstaladorActualizador As Integer
#End Region

#Region " Usuario "
        ''' <summary>
        ''' The user fields stay 0 or Nothing until they are set.
        ''' </summary>
        Public GLOBAL_IdIdentidad As Integer
        Public GLOBAL_IdUsuario As Integer
        Public GLOBAL_IdTipoUsuario As Integer
        Public GLOBAL_UsuarioNombre As String
#End Region

#Region " Presentación "
        ''' <summary>Ventana principal (MDI) de la aplicación.</summary>
        Public GLOBAL_FormularioPrincipalInstancia As Form
        ''' <summary>
        ''' Paired with GLOBAL_MostrarContenedorHerramientas, the flag that follows it.
        ''' </summary>
        Public GLOBAL_ContenedorHerramientas As ContenedorHerramientas
        Public GLOBAL_MostrarContenedorHerramientas As Boolean
        Public GLOBAL_OcultarBarraVentanasAbiertasCuandoEstaVacia As Boolean
        Public GLOBAL_EstiloBarrasFormulario As EstiloBarrasFormulario
        Public GLOBAL_OpcionSeguridadFormulario As ComprobarSeguridadFormulario
        Public GLOBAL_TipoAccesoDatosFormulario As TipoAccesoDatosFormulario
        Public GLOBAL_TipoAyudaOnline As TipoAyudaOnline
        Public GLOBAL_FondoLoginPorDefecto As String
        Public GLOBAL_FondoPantallaPorDefecto As String
        Public GLOBAL_CarpetaFondosLogin As String
        Public GLOBAL_CarpetaFondosPantalla As String
        Public GLOBAL_NombreProcMenuGridInsert As String
        Public GLOBAL_NombreProcMenuGridSelect As String
#End Region

    End Module

End Namespace
