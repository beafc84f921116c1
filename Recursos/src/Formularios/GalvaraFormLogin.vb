Imports System.IO
Imports Recursos.Comun.Datos

Namespace Recursos.Comun

    Partial Public Module ControlUX

        ''' <summary>
        ''' Ventana de acceso. Al cargar: variables globales, conexión limitada (con el servidor y la
        ''' base de datos de la configuración local) y fondo. Aceptar consulta la identidad
        ''' (@Usuario, @Contrasena, @IdAplicacion); con ella fija los datos del usuario, pasa a la
        ''' conexión final, carga los módulos, verifica el acceso y abre la ventana principal,
        ''' cuyo cierre termina el programa. Arrancado con el argumento AccesoDirecto entra solo.
        ''' </summary>
        Public Class GalvaraFormLogin
            Inherits GalvaraForm

            ''' <summary>
            ''' Row of the identity found by the last Aceptar; it is reset to Nothing on every
            ''' failed lookup, and it is what the base VerificarAccesoAplicacion tests.
            ''' </summary>
            Private myIdentidad As DataRow

            ''' <summary>Módulos de la aplicación cargados en el último acceso.</summary>
            Friend Shared Property ModulosAplicacion As DataTable

#Region " Propiedades "
            ''' <summary>
            ''' Each control property is optional: Inicializar attaches handlers and loads the
            ''' background only for the controls set when it runs, while Aceptar reads both text
            ''' boxes directly.
            ''' </summary>
            Public Property TextBoxUsuario As TextBox
            Public Property TextBoxContrasena As TextBox
            Public Property PictureBoxFondo As PictureBox
            Public Property AplicarEstilosPersonalizados As Boolean
            Public Property BotonAceptar As Button
            Public Property BotonCancelar As Button
            Public Property BotonConfigurarConexion As Button
            Public Property MenuCambiarImagenFondo As ToolStripMenuItem
#End Region

#Region " Métodos para sobrescribir "
            ''' <summary>
            ''' The base hooks here do nothing; Inicializar calls this one before
            ''' InicializarVariablesGlobalesConexionLimitada.
            ''' </summary>
            Public Overridable Sub InicializarVariablesGlobales()
            End Sub

            ''' <summary>Crea GLOBAL_Conexion con el usuario limitado.</summary>
            Public Overridable Sub InicializarVariablesGlobalesConexionLimitada()
            End Sub

            ''' <summary>Pone en GLOBAL_Conexion el usuario del programa.</summary>
            Public Overridable Sub InicializarVariablesGlobalesConexionFinal()
            End Sub

            ''' <summary>
            ''' Empty in the base; OnShown calls it when the program was started with AccesoDirecto,
            ''' and an override can reach the normal login path through ClickEnBotonAceptar.
            ''' </summary>
            Public Overridable Sub AccesoDirecto()
            End Sub

            ''' <summary>
            ''' Aceptar reads only the first returned row; a Nothing or empty table counts as a
            ''' failed login.
            ''' </summary>
            Public Overridable Function ConsultarSeguridad(parametros As GestorParametros) As DataTable
                Return Datos.Select("SeguridadUnificada_Identidad_Select", parametros)
            End Function

            ''' <summary>
            ''' With the base Nothing, ModulosAplicacion stays Nothing, and the main window's update
            ''' check then reports that the published version can't be read.
            ''' </summary>
            Public Overridable Function CargarModulos() As DataTable
                Return Nothing
            End Function

            ''' <summary>El usuario tiene identidad en esta aplicación.</summary>
            Public Overridable Function VerificarAccesoAplicacion() As Boolean
                ' Aceptar calls this only after myIdentidad holds a row, so the base always grants
                ' access there; overrides supply any stricter check.
                Return myIdentidad IsNot Nothing
            End Function

            Public Overridable Function CogerFormularioConexion() As GalvaraFormConexion
                Return New GalvaraFormConexion()
            End Function

            ''' <summary>
            ''' Aceptar shows the returned form, and that form's FormClosed closes this login.
            ''' </summary>
            Public Overridable Function CogerFormularioPrincipal() As GalvaraFormPrincipal
                Return New GalvaraFormPrincipal()
            End Function
#End Region

#Region " Acceso "
            ''' <summary>
            ''' Configuración local con la tabla RutaFondoLogin (Valor): el fondo elegido o el de
            ''' GLOBAL_FondoLoginPorDefecto en GLOBAL_CarpetaFondosLogin.
            ''' </summary>
            Protected Function Cargar() As DataSet
                ' An existing RutaFondoLogin table is returned as it stands; only a missing table
                ' gets the default row.
                Dim configuracion As DataSet = LeeConfiguracionLocal()
                If Not configuracion.Tables.Contains("RutaFondoLogin") Then
                    configuracion.Tables.Add("RutaFondoLogin").Columns.Add("Valor", GetType(String))
                    ' Null folder or file names become "", which Path.Combine skips: GLOBAL_Ruta
                    ' C:\App, folder Fondos and file login.jpg give C:\App\Fondos\login.jpg, and
                    ' with both globals Nothing the path is just C:\App.
                    configuracion.Tables("RutaFondoLogin").Rows.Add(Path.Combine(GLOBAL_Ruta, If(GLOBAL_CarpetaFondosLogin, ""), If(GLOBAL_FondoLoginPorDefecto, "")))
                End If
                Return configuracion
            End Function

            ''' <summary>
            ''' Public entry to the same login path as BotonAceptar, for code such as an
            ''' AccesoDirecto override.
            ''' </summary>
            Public Sub ClickEnBotonAceptar()
                Aceptar()
            End Sub

            Friend Overrides Sub Inicializar()
                If BotonAceptar IsNot Nothing Then AddHandler BotonAceptar.Click, Sub() Aceptar()
                If BotonCancelar IsNot Nothing Then AddHandler BotonCancelar.Click, Sub() Close()
                If BotonConfigurarConexion IsNot Nothing Then AddHandler BotonConfigurarConexion.Click, AddressOf ConfiguraConexion
                If MenuCambiarImagenFondo IsNot Nothing Then AddHandler MenuCambiarImagenFondo.Click, AddressOf CambiaFondo
                ' Order matters: the globals come first, then the limited connection, and only
                ' then AplicaConexionLocal, which does nothing while GLOBAL_Conexion is Nothing.
                InicializarVariablesGlobales()
                InicializarVariablesGlobalesConexionLimitada()
                AplicaConexionLocal()
                If PictureBoxFondo IsNot Nothing Then PictureBoxFondo.Image = ImagenDeArchivo(CStr(Cargar().Tables("RutaFondoLogin").Rows(0)("Valor")))
            End Sub

            Protected Overrides Sub OnShown(e As EventArgs)
                MyBase.OnShown(e)
                ' Skip(1) drops the executable path, and the match ignores case; it runs after the
                ' base OnShown, with the form already visible.
                If Environment.GetCommandLineArgs().Skip(1).Any(Function(argumento) String.Equals(argumento, "AccesoDirecto", StringComparison.OrdinalIgnoreCase)) Then AccesoDirecto()
            End Sub

            ''' <summary>Servidor y base de datos guardados por el formulario de conexión.</summary>
            Private Sub AplicaConexionLocal()
                If GLOBAL_Conexion Is Nothing Then Exit Sub
                Dim servidor As String = ValorLocal("Servidor")
                Dim baseDatos As String = ValorLocal("BaseDatos")
                ' VB compares a Nothing string as equal to "", so a missing Servidor or BaseDatos
                ' keeps whatever the limited-connection hook set.
                If servidor <> "" Then GLOBAL_Conexion.Servidor = servidor
                If baseDatos <> "" Then GLOBAL_Conexion.BaseDatos = baseDatos
            End Sub

            Private Sub Aceptar()
                Try
                    Cursor = Cursors.WaitCursor
                    Dim parametros As New GestorParametros()
                    ' The user name is trimmed, but the password is sent exactly as typed, so its
                    ' spaces count.
                    parametros.Add("@Usuario", TextBoxUsuario.Text.Trim())
                    parametros.Add("@Contrasena", TextBoxContrasena.Text)
                    parametros.Add("@IdAplicacion", GLOBAL_IdAplicacion)
                    Dim identidades As DataTable = ConsultarSeguridad(parametros)
                    ' Only the first row is used; any further rows are ignored.
                    myIdentidad = If(identidades Is Nothing OrElse identidades.Rows.Count = 0, Nothing, identidades.Rows(0))
                    If myIdentidad Is Nothing Then
                        ' The wait cursor is reset before each message box, because Finally would
                        ' reset it only after the box closes.
                        Cursor = Cursors.Default
                        MessageBox.Show(Me, "El usuario o la contraseña no son correctos.", Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        TextBoxContrasena.SelectAll()
                        TextBoxContrasena.Focus()
                        Exit Sub
                    End If
                    ' The globals are filled before InicializarVariablesGlobalesConexionFinal,
                    ' CargarModulos and the access check, so overrides of those can read them.
                    GLOBAL_IdIdentidad = CInt(myIdentidad("IdIdentidad"))
                    GLOBAL_IdUsuario = CInt(IsNull(myIdentidad("IdUsuario"), 0))
                    GLOBAL_IdTipoUsuario = CInt(IsNull(myIdentidad("IdTipoUsuario"), 0))
                    GLOBAL_UsuarioNombre = CogeTextoSinNulos(myIdentidad("Usuario"))
                    InicializarVariablesGlobalesConexionFinal()
                    Try
                        ' If this throws, the assignment is skipped, so ModulosAplicacion keeps
                        ' its previous value and the login goes on.
                        ModulosAplicacion = CargarModulos()
                    Catch ex As Exception
                        ' Sin la lista de módulos solo falta la comprobación de versión.
                        ControlErrores.Log(ex, Me, False, "CargarModulos")
                    End Try
                    ' On refusal the login stays open for another attempt.
                    If Not VerificarAccesoAplicacion() Then
                        Cursor = Cursors.Default
                        MessageBox.Show(Me, "El usuario no tiene acceso a esta aplicación.", Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    End If
                    Dim principal As GalvaraFormPrincipal = CogerFormularioPrincipal()
                    ' El programa termina al cerrarse su formulario inicial, que es este.
                    AddHandler principal.FormClosed, Sub() Close()
                    principal.Show()
                    ' Hide, not Close: the login has to stay alive until the principal's
                    ' FormClosed closes it.
                    Hide()
                Catch ex As Exception
                    ' Any exception is logged and the login stays open; Finally also runs on the
                    ' Exit Sub paths above.
                    ControlErrores.Log(ex, Me)
                Finally
                    Cursor = Cursors.Default
                End Try
            End Sub

            ''' <summary>El formulario de conexión guarda y aplica él mismo lo elegido.</summary>
            Private Sub ConfiguraConexion(sender As Object, e As EventArgs)
                ' Using disposes the dialog once it closes; the result of ShowDialog is not read.
                Using formulario As GalvaraFormConexion = CogerFormularioConexion()
                    formulario.ShowDialog(Me)
                End Using
            End Sub

            Private Sub CambiaFondo(sender As Object, e As EventArgs)
                Try
                    ' An empty path means no image was chosen.
                    Dim ruta As String = EligeImagen(Me, Path.Combine(GLOBAL_Ruta, If(GLOBAL_CarpetaFondosLogin, "")))
                    If ruta = "" Then Exit Sub
                    ' The image is loaded before the path is saved, so if loading throws, the
                    ' catch logs it and the stored background stays as it was.
                    PictureBoxFondo.Image = ImagenDeArchivo(ruta)
                    GuardaValorLocal("RutaFondoLogin", ruta)
                Catch ex As Exception
                    ControlErrores.Log(ex, Me)
                End Try
            End Sub
#End Region

        End Class

    End Module

End Namespace
