' Configures a login form by overriding base-class hooks: it fills the application-wide GLOBAL_
' settings, sets up the shared GLOBAL_Conexion in two stages, supplies the connection and main
' forms, fetches the module list from a web service and runs the identity query.
' InicializarVariablesGlobalesConexionLimitada must run before
' InicializarVariablesGlobalesConexionFinal, because only the first creates GLOBAL_Conexion and
' the second writes into it. AccesoDirecto reuses the normal accept path instead of logging in on
' its own. How the buttons are styled depends on which login background the Cargar call reports.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Windows.Forms

Imports Recursos.Comun
Imports Recursos.Comun.Datos
Imports Recursos.Declaraciones
Imports Recursos.Comun.Configuracion
Imports Recursos.Comun.Conexion
Imports Recursos.Comun.Cadena
Imports Recursos.Comun.ControlUX

Public Class LoginForm

#Region " Inicializar variables globales del sistema  "
    Public Overrides Sub InicializarVariablesGlobales()

        ' The GLOBAL_ values are assigned before the Try so that GLOBAL_FondoLoginPorDefecto is
        ' already set when the loaded background name is compared with it below.
        GLOBAL_ComprobarInstalacionActualizador = True
        GLOBAL_EstiloBarrasFormulario = Recursos.Comun.ControlUX.EstiloBarrasFormulario.EnDegradadoNaranja

        GLOBAL_FondoLoginPorDefecto = "LoginTelrivel.jpg"
        GLOBAL_FondoPantallaPorDefecto = "FondoTelrivel.jpg"
        GLOBAL_CarpetaFondosLogin = "Logins"
        GLOBAL_CarpetaFondosPantalla = "Fondos"
        GLOBAL_IdAplicacion = 10
        GLOBAL_IdAplicacionDistribucion = 8
        GLOBAL_NombreAplicacion = "Formación Empresarial"
        GLOBAL_NombreProcMenuGridInsert = "up_ConfiguracionGridsNet_Insert"
        GLOBAL_NombreProcMenuGridSelect = "up_ConfiguracionGridsNet_Select"
        GLOBAL_OpcionSeguridadFormulario = Recursos.Comun.ControlUX.ComprobarSeguridadFormulario.E
        GLOBAL_TipoAccesoDatosFormulario = Recursos.Comun.ControlUX.TipoAccesoDatosFormulario.LeerRegistroEnForzarEditar
        GLOBAL_TipoAyudaOnline = Recursos.Comun.ControlUX.TipoAyudaOnline.TodoUnNodo
        GLOBAL_VersionInstaladorActualizador = 31
        GLOBAL_MostrarContenedorHerramientas = True
        GLOBAL_OcultarBarraVentanasAbiertasCuandoEstaVacia = False
        GLOBAL_ExigirPrivilegiosAdministrador = True
        GLOBAL_OdbcTemporalAplicacion = "TemporalSophia"
        GLOBAL_ArchivosModuloActivo = True

        ' Everything that reads the loaded settings sits inside the Try, so a missing
        ' RutaFondoLogin table, an empty table or an invalid path is only logged through
        ' ControlErrores.Log, and the buttons keep their designer appearance.
        Try
            Dim dsDatos As DataSet = New DataSet
            dsDatos = Cargar()

            uxlblSophia.BackColor = Color.White

            Using dsDatos
                ' Only the file-name part of the stored value is compared, so a full path in any
                ' folder matches as long as its last segment equals GLOBAL_FondoLoginPorDefecto.
                Dim fiInfo As FileInfo = New FileInfo(dsDatos.Tables("RutaFondoLogin").Rows(0)("Valor"))

                ' With the default background, all three buttons get the same flat look: one fill
                ' colour for every state and no border, so hovering or pressing doesn't change
                ' their colour, and each gets its own resource image.
                If fiInfo.Name = GLOBAL_FondoLoginPorDefecto Then

                    uxbtnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                    uxbtnAceptar.BackColor = Color.FromArgb(201, 217, 4)
                    uxbtnAceptar.FlatAppearance.CheckedBackColor = Color.FromArgb(201, 217, 4)
                    uxbtnAceptar.FlatAppearance.BorderColor = Color.FromArgb(201, 217, 4)
                    uxbtnAceptar.FlatAppearance.MouseDownBackColor = Color.FromArgb(201, 217, 4)
                    uxbtnAceptar.FlatAppearance.MouseOverBackColor = Color.FromArgb(201, 217, 4)
                    uxbtnAceptar.FlatAppearance.BorderSize = 0
                    uxbtnAceptar.Image = My.Resources.ResourceManager.GetObject("Aceptar")

                    uxbtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                    uxbtnCancelar.BackColor = Color.FromArgb(201, 217, 4)
                    uxbtnCancelar.FlatAppearance.CheckedBackColor = Color.FromArgb(201, 217, 4)
                    uxbtnCancelar.FlatAppearance.BorderColor = Color.FromArgb(201, 217, 4)
                    uxbtnCancelar.FlatAppearance.MouseDownBackColor = Color.FromArgb(201, 217, 4)
                    uxbtnCancelar.FlatAppearance.MouseOverBackColor = Color.FromArgb(201, 217, 4)
                    uxbtnCancelar.FlatAppearance.BorderSize = 0
                    uxbtnCancelar.Image = My.Resources.ResourceManager.GetObject("Cancelar")

                    uxbtnConfigurarConexion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                    uxbtnConfigurarConexion.BackColor = Color.FromArgb(201, 217, 4)
                    uxbtnConfigurarConexion.FlatAppearance.CheckedBackColor = Color.FromArgb(201, 217, 4)
                    uxbtnConfigurarConexion.FlatAppearance.BorderColor = Color.FromArgb(201, 217, 4)
                    uxbtnConfigurarConexion.FlatAppearance.MouseDownBackColor = Color.FromArgb(201, 217, 4)
                    uxbtnConfigurarConexion.FlatAppearance.MouseOverBackColor = Color.FromArgb(201, 217, 4)
                    uxbtnConfigurarConexion.FlatAppearance.BorderSize = 0
                    uxbtnConfigurarConexion.Image = My.Resources.ResourceManager.GetObject("Conexion")

                End If
            End Using

        Catch ex As Exception
            ControlErrores.Log(ex, Me, False)
        End Try

    End Sub

#End Region

#Region " Inicializar variables Globales de acceso a BBDD "
    Public Overrides Sub InicializarVariablesGlobalesConexionLimitada()
        ' Creates a new connection object, replacing any earlier one, and Servidor starts out
        ' empty here.
        GLOBAL_Conexion = New ConexionSQL
        GLOBAL_Conexion.Servidor = String.Empty
        GLOBAL_Conexion.BaseDatos = "forcem2001"
        GLOBAL_Conexion.UsuarioLimitado = "intecoflatron"
        ' The passwords come from the program's configuration (appSettings), not from the code.
        GLOBAL_Conexion.ContrasenaLimitado = System.Configuration.ConfigurationManager.AppSettings("ContrasenaLimitado")
    End Sub

    Public Overrides Sub InicializarVariablesGlobalesConexionFinal()
        ' Assumes GLOBAL_Conexion already exists from
        ' InicializarVariablesGlobalesConexionLimitada, because this method only adds the final
        ' credentials and leaves the server and database as they were set there.
        GLOBAL_Conexion.Usuario = "UsuarioPrograma"
        GLOBAL_Conexion.Contrasena = System.Configuration.ConfigurationManager.AppSettings("ContrasenaPrograma")
    End Sub
#End Region

#Region " AccesoDirecto Funciona con __ AccesoDirectoAdministrador | GrupoAdministrador "

    Public Overrides Sub AccesoDirecto()
        uxtxtUsuario.Text = "control"
        uxtxtContrasena.Text = System.Configuration.ConfigurationManager.AppSettings("ContrasenaAccesoDirecto")
        ' Hands the filled-in fields to ClickEnBotonAceptar rather than logging in directly, so
        ' whatever that method checks applies here too.
        ClickEnBotonAceptar()
    End Sub

#End Region

#Region " Cargar Modulos "

    Public Overrides Function CargarModulos() As DataTable
        Dim wsDistribucion As New com.zalmevia.tecnodistribucion.DistribucionSrv
        Dim dsModulo As DataSet
        Dim strXML As String

        dsModulo = New DataSet
        wsDistribucion.Proxy = Nothing
        Dim srt As System.IO.StringReader
        ' The id passed is the same number assigned to GLOBAL_IdAplicacionDistribucion, not
        ' GLOBAL_IdAplicacion. The call is synchronous and has no error handling, so a service
        ' failure or malformed XML reaches the caller of CargarModulos.
        strXML = wsDistribucion.CogeModulosPorIdAplicacion(8)

        srt = New System.IO.StringReader(strXML)
        dsModulo.ReadXml(srt)
        ' If the returned XML holds no table with this name, the DataTableCollection indexer
        ' returns Nothing rather than throwing.
        Return dsModulo.Tables("ModulosPorIdAplicacion")

    End Function

#End Region

#Region " CogerFormularioConexion Y CogerFormularioPrincipal "

    Public Overrides Function CogerFormularioConexion() As Recursos.Comun.ControlUX.GalvaraFormConexion
        ' Each call builds a new form instance, and none is cached.
        Return New ConexionForm
    End Function

    Public Overrides Function CogerFormularioPrincipal() As Recursos.Comun.ControlUX.GalvaraFormPrincipal
        Return New PrincipalForm
    End Function

#End Region

#Region " Calcular identidad | Verificar Acceso Aplicacion | Comprobar Identidad | Ejecutar Login "

    Public Overrides Function VerificarAccesoAplicacion() As Boolean
        ' Defers entirely to the base class, so access checking is unchanged.
        Return MyBase.VerificarAccesoAplicacion()
    End Function

#End Region

#Region " ConsultarSeguridad "

    Public Overrides Function ConsultarSeguridad(ByVal parametros As Recursos.Comun.Datos.GestorParametros) As DataTable
        ' Adds the parameter to the caller's own GestorParametros object, so the caller sees
        ' @NuevaVersion in it after this returns.
        parametros.Add("@NuevaVersion", 1)
        Return Recursos.Comun.Datos.Select("SeguridadUnificada_Identidad_Select", parametros)
    End Function

#End Region

End Class
