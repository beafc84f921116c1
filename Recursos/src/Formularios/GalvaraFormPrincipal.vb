Imports System.IO

Namespace Recursos.Comun

    Partial Public Module ControlUX

        ''' <summary>
        ''' Ventana principal (MDI): los menús comunes (contraseña, conexión, acerca de,
        ''' actualización, ayuda, ventanas, fondo, salir), la barra de estado con el servidor y el
        ''' usuario, el contenedor de herramientas y los formularios pedidos por su nombre en la
        ''' línea de órdenes.
        ''' </summary>
        Public Class GalvaraFormPrincipal
            Inherits GalvaraForm

            ''' <summary>
            ''' Registers this instance globally as soon as it is constructed.
            ''' </summary>
            Public Sub New()
                GLOBAL_FormularioPrincipalInstancia = Me
            End Sub

#Region " Propiedades "
            ''' <summary>
            ''' Every menu and label property is optional; Enlaza and the null checks skip any that
            ''' are left Nothing.
            ''' </summary>
            Public Property MenuStrip As MenuStrip
            Public Property StatusStrip As StatusStrip
            Public Property StatusLabelAvisos As ToolStripStatusLabel
            Public Property StatusLabelUsuario As ToolStripStatusLabel
            ''' <summary>Muestra el servidor; doble clic abre la configuración de la conexión.</summary>
            Public Property StatusLabelServidor As ToolStripStatusLabel
            ''' <summary>Menú de administración: solo lo ve el usuario maestro.</summary>
            Public Property MenuInteco As ToolStripMenuItem
            Public Property MenuCambiarContrasena As ToolStripMenuItem
            Public Property MenuConfigurarConexion As ToolStripMenuItem
            Public Property MenuAcercaDe As ToolStripMenuItem
            Public Property MenuActualizarPrograma As ToolStripMenuItem
            Public Property MenuAyudaPrograma As ToolStripMenuItem
            Public Property MenuCascada As ToolStripMenuItem
            Public Property MenuMosaicoHorizontal As ToolStripMenuItem
            Public Property MenuMosaicoVertical As ToolStripMenuItem
            Public Property MenuOrdenar As ToolStripMenuItem
            Public Property MenuCambiarFondo As ToolStripMenuItem
            Public Property MenuSalir As ToolStripMenuItem
#End Region

#Region " Métodos para sobrescribir "
            ''' <summary>
            ''' Contenedor de herramientas, menú del usuario maestro, barra de estado y fondo.
            ''' </summary>
            Public Overridable Sub Inicializacion()
                ' The tool container is created only when GLOBAL_MostrarContenedorHerramientas is
                ' set, and it is given this form.
                If GLOBAL_MostrarContenedorHerramientas Then GLOBAL_ContenedorHerramientas = New ContenedorHerramientas(Me)
                ' Because the base ComprobarUsuarioMaestro returns False, the menu stays hidden
                ' unless an override recognises the user.
                If MenuInteco IsNot Nothing Then MenuInteco.Visible = ComprobarUsuarioMaestro()
                If StatusLabelUsuario IsNot Nothing Then StatusLabelUsuario.Text = GLOBAL_UsuarioNombre
                MuestraServidor()
                ' A saved RutaFondoPantalla wins; otherwise the default is built like the login
                ' one, so C:\App, Fondos and pantalla.jpg give C:\App\Fondos\pantalla.jpg, and
                ' null globals become "" so that Path.Combine does not fail.
                Dim fondo As String = ValorLocal("RutaFondoPantalla")
                PonFondo(If(fondo <> "", fondo, Path.Combine(GLOBAL_Ruta, If(GLOBAL_CarpetaFondosPantalla, ""), If(GLOBAL_FondoPantallaPorDefecto, ""))))
            End Sub

            ''' <summary>Trabajo pendiente al cerrar la ventana principal.</summary>
            Public Overridable Sub CerrarProcesos()
            End Sub

            ''' <summary>Formulario nuevo por el nombre de su clase, o Nothing.</summary>
            Public Overridable Function CogeInstanciaFormulario(typeName As String) As Form
                ' OnShown offers every command-line argument here, including AccesoDirecto, which
                ' the login also reads; any name that returns Nothing is skipped.
                Return Nothing
            End Function

            Public Overridable Function ComprobarUsuarioMaestro() As Boolean
                Return False
            End Function

            Public Overridable Function CogerFormularioAbout() As GalvaraFormAbout
                Return New GalvaraFormAbout()
            End Function

            Public Overridable Function CogerFormularioConexion() As GalvaraFormConexion
                Return New GalvaraFormConexion()
            End Function

            Public Overridable Function CogerFormularioCambiarContrasena() As GalvaraFormCambiarContrasena
                ' With Nothing, MuestraDialogo shows nothing, so the change-password menu has no
                ' effect until this is overridden.
                Return Nothing
            End Function

            Public Overridable Function CogerFormularioAvisoActualizacionRemoto() As GalvaraFormAvisoActualizacionRemoto
                ' With Nothing, ActualizaPrograma starts the updater without showing a notice
                ' first.
                Return Nothing
            End Function
#End Region

#Region " Ventana "
            Friend Overrides Sub Inicializar()
                Enlaza(MenuCambiarContrasena, Sub() MuestraDialogo(CogerFormularioCambiarContrasena()))
                Enlaza(MenuConfigurarConexion, AddressOf ConfiguraConexion)
                Enlaza(MenuAcercaDe, Sub() MuestraDialogo(CogerFormularioAbout()))
                Enlaza(MenuActualizarPrograma, AddressOf ActualizaPrograma)
                Enlaza(MenuAyudaPrograma, AddressOf MuestraAyuda)
                Enlaza(MenuCascada, Sub() LayoutMdi(MdiLayout.Cascade))
                Enlaza(MenuMosaicoHorizontal, Sub() LayoutMdi(MdiLayout.TileHorizontal))
                Enlaza(MenuMosaicoVertical, Sub() LayoutMdi(MdiLayout.TileVertical))
                Enlaza(MenuOrdenar, Sub() LayoutMdi(MdiLayout.ArrangeIcons))
                Enlaza(MenuCambiarFondo, AddressOf CambiaFondo)
                ' Closing here ends the program, because the login closes itself on this form's
                ' FormClosed.
                Enlaza(MenuSalir, AddressOf Close)
                If StatusLabelServidor IsNot Nothing Then
                    StatusLabelServidor.DoubleClickEnabled = True
                    ' A double click shows the connection dialog and then refreshes the server
                    ' text.
                    AddHandler StatusLabelServidor.DoubleClick, Sub() ConfiguraConexion()
                End If
                ' Handlers are attached first and Inicializacion runs last, so an override of it
                ' sees every menu already wired.
                Inicializacion()
            End Sub

            ''' <summary>
            ''' Wrapping the Action in a lambda lets a parameterless method fit the Click signature;
            ''' a Nothing item is skipped.
            ''' </summary>
            Private Shared Sub Enlaza(menu As ToolStripItem, accion As Action)
                If menu IsNot Nothing Then AddHandler menu.Click, Sub() accion()
            End Sub

            ''' <summary>
            ''' Abre los formularios nombrados en la línea de órdenes (accesos directos).
            ''' </summary>
            Protected Overrides Sub OnShown(e As EventArgs)
                MyBase.OnShown(e)
                ' Skip(1) drops the executable path; the forms open as MDI children in argument
                ' order.
                For Each nombre As String In Environment.GetCommandLineArgs().Skip(1)
                    Dim formulario As Form = CogeInstanciaFormulario(nombre)
                    If formulario Is Nothing Then Continue For
                    formulario.MdiParent = Me
                    formulario.Show()
                Next
            End Sub

            Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
                ' The base call raises FormClosing first, so any handler can cancel, and
                ' CerrarProcesos runs only when none did.
                MyBase.OnFormClosing(e)
                If Not e.Cancel Then CerrarProcesos()
            End Sub

            Private Sub MuestraServidor()
                ' With server S and database B the label reads "S - B"; nothing changes when the
                ' label or the connection is missing.
                If StatusLabelServidor IsNot Nothing AndAlso GLOBAL_Conexion IsNot Nothing Then StatusLabelServidor.Text = GLOBAL_Conexion.Servidor & " - " & GLOBAL_Conexion.BaseDatos
            End Sub

            Private Sub PonFondo(ruta As String)
                Dim imagen As Image = ImagenDeArchivo(ruta)
                ' A Nothing image leaves the current background unchanged.
                If imagen Is Nothing Then Exit Sub
                ' The MDI area is an MdiClient control, so the background is set there rather than
                ' on the form; a form without one gets nothing.
                For Each cliente As MdiClient In Controls.OfType(Of MdiClient)()
                    cliente.BackgroundImage = imagen
                    cliente.BackgroundImageLayout = ImageLayout.Stretch
                Next
            End Sub

            Private Sub MuestraDialogo(formulario As Form)
                If formulario Is Nothing Then Exit Sub
                ' Using disposes the dialog after it closes, so each factory call has to return a
                ' new form.
                Using formulario
                    formulario.ShowDialog(Me)
                End Using
            End Sub
#End Region

#Region " Menús "
            Private Sub ConfiguraConexion()
                MuestraDialogo(CogerFormularioConexion())
                ' The status bar is refreshed because the dialog may have changed the server or
                ' the database.
                MuestraServidor()
            End Sub

            ''' <summary>
            ''' Compara la versión del programa con la publicada de sus módulos; si hay una nueva,
            ''' avisa, pasa el relevo al actualizador (programa aparte, en la carpeta Actualizador;
            ''' con GLOBAL_ComprobarInstalacionActualizador, solo si está instalado en la versión
            ''' GLOBAL_VersionInstaladorActualizador o posterior) y cierra el programa.
            ''' </summary>
            Private Sub ActualizaPrograma()
                Try
                    ' Filled by the login's CargarModulos; it is Nothing when that call was not
                    ' overridden or failed on the first login.
                    Dim modulos As DataTable = GalvaraFormLogin.ModulosAplicacion
                    Dim actual As Version = [GetType]().Assembly.GetName().Version
                    If modulos Is Nothing OrElse Not modulos.Columns.Contains("VersionPrincipal") OrElse Not modulos.Columns.Contains("VersionSecundaria") Then
                        MsgBox("No se ha podido consultar la versión publicada.", MsgBoxStyle.Information, "Actualizar programa")
                        Exit Sub
                    End If
                    ' The published version is the highest major.minor over all rows; zero rows
                    ' give 0.0, which never counts as newer.
                    Dim publicada As Version = modulos.Rows.Cast(Of DataRow)().Select(Function(fila) New Version(CInt(fila("VersionPrincipal")), CInt(fila("VersionSecundaria")))).DefaultIfEmpty(New Version(0, 0)).Max()
                    If publicada <= New Version(actual.Major, actual.Minor) Then
                        MsgBox("El programa está actualizado (versión " & actual.Major & "." & actual.Minor & ").", MsgBoxStyle.Information, "Actualizar programa")
                        Exit Sub
                    End If
                    Dim actualizador As String = Path.Combine(GLOBAL_Ruta, "Actualizador", "Actualizador.exe")
                    ' Only the file's major part counts: with GLOBAL_VersionInstaladorActualizador
                    ' 3, an updater at 2.9 is refused and one at 3.0 is accepted.
                    If GLOBAL_ComprobarInstalacionActualizador AndAlso (Not File.Exists(actualizador) OrElse FileVersionInfo.GetVersionInfo(actualizador).FileMajorPart < GLOBAL_VersionInstaladorActualizador) Then
                        MsgBox("Hay una versión nueva (" & publicada.ToString() & "), pero no está instalado el actualizador (versión " & GLOBAL_VersionInstaladorActualizador & " o posterior).", MsgBoxStyle.Exclamation, "Actualizar programa")
                        Exit Sub
                    End If
                    MuestraDialogo(CogerFormularioAvisoActualizacionRemoto())
                    ' The updater gets the distribution id and the new version as two
                    ' space-separated arguments, for example an id followed by 2.4.
                    Process.Start(actualizador, GLOBAL_IdAplicacionDistribucion & " " & publicada.ToString())
                    ' Closing the main window also closes the login, and so ends the program.
                    Close()
                Catch ex As Exception
                    ControlErrores.Log(ex, Me)
                End Try
            End Sub

            ''' <summary>La ayuda es una sola página (TipoAyudaOnline.TodoUnNodo) en la carpeta Ayuda.</summary>
            Private Sub MuestraAyuda()
                Try
                    ' The help is looked up under GLOBAL_Ruta\Ayuda; when the file is missing,
                    ' only a message with its full path is shown.
                    Dim ayuda As String = Path.Combine(GLOBAL_Ruta, "Ayuda", "Ayuda.htm")
                    If File.Exists(ayuda) Then
                        Process.Start(ayuda)
                    Else
                        MsgBox("No se encuentra la ayuda del programa (" & ayuda & ").", MsgBoxStyle.Information, "Ayuda")
                    End If
                Catch ex As Exception
                    ControlErrores.Log(ex, Me)
                End Try
            End Sub

            Private Sub CambiaFondo()
                Try
                    Dim ruta As String = EligeImagen(Me, Path.Combine(GLOBAL_Ruta, If(GLOBAL_CarpetaFondosPantalla, "")))
                    ' An empty path means nothing was chosen; the background is applied before it
                    ' is saved, so if loading throws, the catch logs it and the path is not
                    ' stored.
                    If ruta = "" Then Exit Sub
                    PonFondo(ruta)
                    GuardaValorLocal("RutaFondoPantalla", ruta)
                Catch ex As Exception
                    ControlErrores.Log(ex, Me)
                End Try
            End Sub
#End Region

        End Class

    End Module

End Namespace
