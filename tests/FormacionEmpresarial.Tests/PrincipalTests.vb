Imports System.Reflection

''' <summary>
''' La ventana principal: conexión, contraseña, actualización, acerca de, ayuda,
''' manuales, ventanas y fondo, salir y el panel Tareas; y los módulos que carga el acceso.
''' </summary>
<TestFixture>
Public Class PrincipalTests
    Inherits PruebaPrograma

    ' Un segundo acceso cambia la ventana principal global y el contenedor de herramientas, y las
    ' pruebas cambian la configuración local (servidor, fondo): todo se devuelve tras cada prueba.
    Private ReadOnly myConfiguracionLocal As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData),
                                                                   Path.GetFileNameWithoutExtension(Application.ExecutablePath), "ConfiguracionLocal.xml")
    ''' <summary>
    ''' Holds the bytes of the local configuration file as they were before the test, or Nothing
    ''' when the file did not exist, so teardown can tell whether to restore the file or delete it.
    ''' </summary>
    Private myConfiguracion As Byte()
    ''' <summary>
    ''' Holds the global main window and tool container as they were at setup; a second login inside
    ''' a test replaces both globals, and teardown puts these back.
    ''' </summary>
    Private myPrincipal As Form
    Private myContenedor As ContenedorHerramientas
    ''' <summary>
    ''' Holds the status bar text of the original main window, which the connection test overwrites.
    ''' </summary>
    Private myServidor As String

    ''' <summary>
    ''' NUnit runs the base class setup first, so the base snapshot of open forms is taken before
    ''' this state is saved.
    ''' </summary>
    <SetUp>
    Public Sub GuardaEstado()
        ' Reading the whole file as raw bytes lets teardown write it back unchanged, whatever its
        ' encoding or layout.
        myConfiguracion = If(File.Exists(myConfiguracionLocal), File.ReadAllBytes(myConfiguracionLocal), Nothing)
        myPrincipal = Declaraciones.GLOBAL_FormularioPrincipalInstancia
        myContenedor = Declaraciones.GLOBAL_ContenedorHerramientas
        myServidor = Entorno.Principal.StatusLabelServidor.Text
    End Sub

    <TearDown>
    Public Sub DevuelveEstado()
        ' If the file did not exist before the test, deleting it removes any file the test
        ' created. Otherwise the saved bytes overwrite whatever the test wrote, such as a new
        ' server or background path.
        If myConfiguracion Is Nothing Then File.Delete(myConfiguracionLocal) Else File.WriteAllBytes(myConfiguracionLocal, myConfiguracion)
        Declaraciones.GLOBAL_FormularioPrincipalInstancia = myPrincipal
        Declaraciones.GLOBAL_ContenedorHerramientas = myContenedor
        Declaraciones.GLOBAL_Conexion.Servidor = ""
        Entorno.Principal.StatusLabelServidor.Text = myServidor
    End Sub

    ''' <summary>Otro acceso del usuario de demostración; Nothing si no entra.</summary>
    Private Function EntraOtraVez(Optional contrasena As String = "control") As PrincipalForm
        ' A failed login leaves the existing main window as the result. Comparing by reference
        ' with Entorno.Principal reports that case as Nothing, so callers can assert Null for a
        ' refused password.
        Dim principal As PrincipalForm = Ayuda.Acceder("control", contrasena)
        Return If(principal Is Entorno.Principal, Nothing, principal)
    End Function

    <Test>
    Public Sub AccesoCargaLosModulosDeLaAplicacionDelServicioDeDistribucion()
        ' A successful second login must come first, because the module table read below is filled
        ' in during login.
        Assert.That(EntraOtraVez(), [Is].Not.Null)
        ' The property is static and non-public, so it is read through reflection, with Nothing as
        ' the target instance.
        Dim modulos As DataTable = CType(GetType(GalvaraFormLogin).GetProperty("ModulosAplicacion", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing), DataTable)
        ' Is.EqualTo compares sequences element by element, so both modules must come back in
        ' exactly this order.
        Assert.That(modulos.Rows.Cast(Of DataRow)().Select(Function(f) f("Nombre")), [Is].EqualTo({"Formación Empresarial", "Recursos"}))
    End Sub

    <Test>
    Public Sub ConexionElegidaSeMuestraYLaUsaElSiguienteAcceso()
        ' The dialog opened by the menu item is handed to the lambda, which types a server name
        ' and accepts.
        Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.AbrirMenu("uxMenuConfigurarConexion"),
                        Sub(dialogo)
                            Assert.That(dialogo, [Is].InstanceOf(Of ConexionForm))
                            Ayuda.Buscar(dialogo, "uxtxtServidor").Text = "servidor-pruebas"
                            Ayuda.Pulsar(dialogo, "uxbtnAceptar")
                        End Sub)
        ' The label joins the chosen server with the rest of the connection text, giving
        ' "servidor-pruebas - forcem2001".
        Assert.That(Entorno.Principal.StatusLabelServidor.Text, [Is].EqualTo("servidor-pruebas - forcem2001"))
        ' A fresh login must show the same server. This proves the choice was stored in the local
        ' configuration, which teardown restores afterwards.
        Dim siguiente As PrincipalForm = EntraOtraVez()
        Assert.That(siguiente.StatusLabelServidor.Text, [Is].EqualTo("servidor-pruebas - forcem2001"))
    End Sub

    <Test>
    Public Sub ContrasenaCambiadaEsLaQuePideElSiguienteAcceso()
        Try
            ' When both fields match, the only message is the confirmation of the change.
            Assert.That(CambiaContrasena("nueva", "nueva"), [Is].EqualTo({"La contraseña se ha cambiado."}))
            ' The old password must now be refused. EntraOtraVez returns Nothing when no new main
            ' window opens.
            Assert.That(EntraOtraVez("control"), [Is].Null)
            Assert.That(EntraOtraVez("nueva"), [Is].Not.Null)
        Finally
            ' The Finally block resets identity 1 to the demo password even when an assertion
            ' fails, so every later login in the run still works.
            Datos.Execute("SeguridadUnificada_Identidad_Update", "@IdIdentidad", 1, "@Contrasena", "control")
        End Try
    End Sub

    <Test>
    Public Sub ContrasenaSinConfirmarNoSeCambia()
        ' When the two fields differ, the program shows only the mismatch message.
        Assert.That(CambiaContrasena("nueva", "otra"), [Is].EqualTo({"La confirmación no coincide con la contraseña."}))
        ' The demo user still matches with the old password, which proves nothing was written.
        Assert.That(Ayuda.Consulta("SeguridadUnificada_Identidad_Select", "@Usuario", "control", "@Contrasena", "control").Rows, Has.Count.EqualTo(1))
    End Sub

    ''' <summary>Archivo > Cambiar contraseña con la contraseña y su confirmación; devuelve los mensajes.</summary>
    Private Function CambiaContrasena(contrasena As String, confirmacion As String) As List(Of String)
        ' Collects the texts of the message boxes shown while the dialog is accepted.
        Dim mensajes As New List(Of String)
        Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.AbrirMenu("uxMenuCambiarContrasena"),
                        Sub(dialogo)
                            Ayuda.Buscar(dialogo, "uxtxtContrasena").Text = contrasena
                            Ayuda.Buscar(dialogo, "uxtxtConfirmar").Text = confirmacion
                            ' The nested Contestar answers, with OK, each message box raised by
                            ' Aceptar and returns their texts.
                            mensajes.AddRange(Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(dialogo, "uxbtnAceptar")))
                            ' If Aceptar left the dialog open, as after a validation message, it
                            ' is closed here so that the outer Contestar can return.
                            If dialogo.Visible Then dialogo.Close()
                        End Sub)
        Return mensajes
    End Function

    <Test>
    Public Sub ActualizarConLaVersionPublicadaDiceQueEstaActualizado()
        ' A fresh main window is used so that the update check runs against the versions loaded at
        ' this login.
        Dim principal As PrincipalForm = EntraOtraVez()
        ' When the published version equals the running one, only the up-to-date message appears
        ' and the window stays open.
        Assert.That(Ayuda.Contestar(DialogResult.OK, Sub() principal.MenuActualizarPrograma.PerformClick()), [Is].EqualTo({"El programa está actualizado (versión 1.0)."}))
        Assert.That(principal.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub ActualizarConVersionNuevaPublicadaAvisaPasaAlActualizadorYCierraElPrograma()
        ' La base de datos publica la 1.1 del primer módulo, como Control de versiones, antes del acceso.
        Datos.Execute("up_ac_Modulo_FuerzaVersion", "@IdModulo", 1, "@VersionPrincipal", 1, "@VersionSecundaria", 1, "@ArchivoRAR", "acFormacionEmpresarial1_1.rar")
        Dim principal As PrincipalForm
        ' The login runs while version 1.1 is published, so the new main window sees an update.
        ' The Finally block restores 1.0 in the database right away, whatever the login result, so
        ' no later login sees the newer version.
        Try
            principal = EntraOtraVez()
        Finally
            Datos.Execute("up_ac_Modulo_FuerzaVersion", "@IdModulo", 1, "@VersionPrincipal", 1, "@VersionSecundaria", 0, "@ArchivoRAR", "acFormacionEmpresarial1_0.rar")
        End Try
        ' The login form opened by this second login is the last LoginForm in OpenForms. The
        ' update must close it as well.
        Dim acceso As Form = Application.OpenForms.OfType(Of LoginForm)().Last()
        Dim pedidas As String = Path.Combine(Declaraciones.GLOBAL_Ruta, "Actualizador", "Actualizaciones.txt")
        ' Deleting the request file first ensures that the file checked later was written by this
        ' update.
        File.Delete(pedidas)
        Dim aviso As Form = Nothing
        Ayuda.Contestar(DialogResult.OK, Sub() principal.MenuActualizarPrograma.PerformClick(),
                        Sub(dialogo)
                            ' Keeps a reference to the notice so its type and visibility can be
                            ' checked after Contestar returns.
                            aviso = dialogo
                            ' 30 segundos de cuenta atrás: el aviso se cierra solo en el tic 31.
                            For segundo As Integer = 1 To 31
                                ' The timer handler is called directly by name, so the whole
                                ' countdown runs at once instead of waiting for real seconds.
                                Ayuda.Llamar(dialogo, "myTimer_Tick", Nothing, EventArgs.Empty)
                            Next
                        End Sub)
        Assert.That(aviso, [Is].InstanceOf(Of AvisoActualizacionRemotoForm))
        Assert.That(aviso.Visible, [Is].False)
        ' Closing the program must remove both the new main window and its login form from
        ' OpenForms.
        Assert.That(Application.OpenForms.Cast(Of Form)(), Has.No.Member(principal).And.No.Member(acceso))
        ' The request file may appear only after the handover to the updater, so the test polls
        ' for it with a limit of 10 before reading it.
        Ayuda.EsperaA(Function() File.Exists(pedidas), 10)
        ' The content must be exactly one line naming the application and version 1.1, ended with
        ' the platform newline.
        Assert.That(File.ReadAllText(pedidas), [Is].EqualTo("Aplicación 8: versión 1.1" & Environment.NewLine))
    End Sub

    <Test>
    Public Sub AcercaDeMuestraVersionUsuarioYServidor()
        Dim texto As String = Nothing
        Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.AbrirMenu("uxMenuAcercaDe"),
                        Sub(dialogo)
                            Assert.That(dialogo, [Is].InstanceOf(Of AboutForm))
                            texto = Ayuda.Buscar(dialogo, "uxlblDatos").Text
                            ' The About dialog is closed inside the lambda, after its text is
                            ' read, so that Contestar can return.
                            dialogo.Close()
                        End Sub)
        ' The chained And requires all four fragments to appear in the same label text.
        Assert.That(texto, Does.Contain("Formación Empresarial").And.Contain("Versión ").And.Contain("Usuario: control").And.Contain("forcem2001"))
    End Sub

    <Test>
    Public Sub AyudaDelProgramaEncuentraSuPagina()
        ' Collects every message raised by the help menu; a missing page would show the "No se
        ' encuentra la ayuda" text checked below.
        Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.AbrirMenu("uxMenuAyuda1"))
        Assert.That(File.Exists(Path.Combine(Declaraciones.GLOBAL_Ruta, "Ayuda", "Ayuda.htm")))
        Assert.That(mensajes, Has.None.Contains("No se encuentra la ayuda"))
    End Sub

    <Test>
    Public Sub ManualesListanElDeEstaAplicacionYSeAbren()
        ' AbrirMenu returns the form that the menu item opened, here the list of manuals.
        Dim manuales As Form = Ayuda.AbrirMenu("uxMenuManualesAplicacion")
        Dim informes As DataGridView = CType(Ayuda.Miembro(manuales, "uxgrdInformes"), DataGridView)
        ' The grid must list exactly one manual, read from its first column.
        Assert.That(informes.Rows.Cast(Of DataGridViewRow)().Select(Function(f) f.Cells(0).Value), [Is].EqualTo({"Manual de Formación Empresarial"}))
        ' The Ver button lives in the only ToolStrip in Panel2 of the split container. Single
        ' fails if there are none or several.
        Dim barra As ToolStrip = CType(Ayuda.Miembro(manuales, "uxSplitContainer"), SplitContainer).Panel2.Controls.OfType(Of ToolStrip)().Single()
        ' Snapshot of open forms, so the viewer opened by Ver can be found as the one new form.
        Dim antes As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        barra.Items.Cast(Of ToolStripItem)().Single(Function(b) b.Text = "Ver").PerformClick()
        ' Single fails if Ver opened no form or more than one.
        Dim visor As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) Not antes.Contains(f))
        Dim informe As Control = CType(Ayuda.Miembro(visor, "uxVisor"), Control)
        Assert.That(CType(Ayuda.Miembro(informe, "uxlblTitulo"), Label).Text, [Is].EqualTo("Manual de Formación Empresarial"))
        ' A non-empty report grid shows that the manual's content was loaded, not just its title.
        Assert.That(CType(Ayuda.Miembro(informe, "uxgrd"), DataGridView).Rows.Count, [Is].GreaterThan(0))
    End Sub

    <Test>
    Public Sub VentanasSeOrdenanEnCascadaYMosaico()
        ' Two child windows are needed so that tiling and cascading can place them relative to
        ' each other.
        Dim primera As Form = Ayuda.AbrirMenu("uxMenuTiposClientes")
        Dim segunda As Form = Ayuda.AbrirMenu("uxMenuTiposPartidas")
        ' Vertical tiling puts the windows side by side, with the same top and height but
        ' different left edges.
        Ayuda.AbrirMenu("uxMenuMosaicoVertical")
        Assert.That({segunda.Top, segunda.Height}, [Is].EqualTo({primera.Top, primera.Height}))
        Assert.That(segunda.Left, [Is].Not.EqualTo(primera.Left))
        ' Cascading offsets each window down from the previous one, so their tops now differ.
        Ayuda.AbrirMenu("uxMenuCascada")
        Assert.That(segunda.Top, [Is].Not.EqualTo(primera.Top))
    End Sub

    <Test>
    Public Sub FondoElegidoSeMuestraYSeGuardaParaElSiguienteAcceso()
        Dim imagen As String = Path.Combine(Declaraciones.GLOBAL_Ruta, "FondoPruebas.png")
        ' An odd size such as 37×23 is unlikely to match any other background, so checking the
        ' size identifies this image.
        Using mapa As New Bitmap(37, 23)
            mapa.Save(imagen, Imaging.ImageFormat.Png)
        End Using
        ' EligeArchivo answers the file dialog with the path of the new image.
        Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.AbrirMenu("uxMenuCambiarFondo"), Ayuda.EligeArchivo(imagen))
        Assert.That(FondoDe(Entorno.Principal).Size, [Is].EqualTo(New Size(37, 23)))
        ' A new main window reads its background from the saved local configuration, which
        ' teardown then restores.
        Assert.That(FondoDe(EntraOtraVez()).Size, [Is].EqualTo(New Size(37, 23)))
    End Sub

    <Test>
    Public Sub FondoQueNoEsImagenAvisaYNoSeGuarda()
        Dim archivo As String = Path.Combine(Declaraciones.GLOBAL_Ruta, "NoEsImagen.jpg")
        ' Plain text under a .jpg name, so loading it as an image must fail.
        File.WriteAllText(archivo, "texto")
        ' A separate login form is opened because its own background menu must reject the file
        ' too.
        Dim acceso As New LoginForm()
        acceso.Show()
        Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.OK, Sub() acceso.MenuCambiarImagenFondo.PerformClick(), Ayuda.EligeArchivo(archivo))
        mensajes.AddRange(Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.AbrirMenu("uxMenuCambiarFondo"), Ayuda.EligeArchivo(archivo)))
        ' Each of the two menus must show exactly one warning, two in total.
        Assert.That(mensajes, Has.Count.EqualTo(2))
        ' The rejected path must never reach the local configuration; AndAlso also covers the case
        ' where the file does not exist.
        Assert.That(File.Exists(myConfiguracionLocal) AndAlso File.ReadAllText(myConfiguracionLocal).Contains(archivo), [Is].False)
        ' The warning must not close the main window.
        Assert.That(Entorno.Principal.Visible, [Is].True)
    End Sub

    Private Function FondoDe(principal As Form) As Image
        ' The background is set on the form's single MdiClient, the area that holds the child
        ' windows, and not on the form itself.
        Return principal.Controls.OfType(Of MdiClient)().Single().BackgroundImage
    End Function

    <Test>
    Public Sub SalirCierraElPrograma()
        ' Exit is tested on a second main window, so the main window shared by the other tests
        ' stays open.
        Dim principal As PrincipalForm = EntraOtraVez()
        Dim acceso As Form = Application.OpenForms.OfType(Of LoginForm)().Last()
        principal.MenuSalir.PerformClick()
        ' Pending window messages are processed so that the closes finish before the check.
        Ayuda.Procesa()
        Assert.That(Application.OpenForms.Cast(Of Form)(), Has.No.Member(principal).And.No.Member(acceso))
    End Sub

    <Test>
    Public Sub EtiquetaTareasAbreElPanelConSuTarea()
        ' The Tareas label sits in the tool container's only FlowLayoutPanel; Single fails if
        ' there are several.
        Dim etiqueta As Label = Declaraciones.GLOBAL_ContenedorHerramientas.Controls.OfType(Of FlowLayoutPanel)().Single().Controls.OfType(Of Label)().Single(Function(e) e.Text = "Tareas")
        ' OnClick is protected, so it is called through Ayuda.Llamar to raise Click as a user
        ' click would.
        Ayuda.Llamar(etiqueta, "OnClick", EventArgs.Empty)
        ' The tasks form is hosted in the one visible Panel that is not the flow panel of labels.
        Dim tareas As TareasForm = Declaraciones.GLOBAL_ContenedorHerramientas.Controls.OfType(Of Panel)().Single(Function(p) p.Visible AndAlso Not TypeOf p Is FlowLayoutPanel).Controls.OfType(Of TareasForm)().Single()
        Assert.That(tareas.Visible, [Is].True)
        ' Label2 shows the date of the task stored in the test data.
        Assert.That(Ayuda.Buscar(tareas, "Label2").Text, [Is].EqualTo("03/04/2009"))
        ' A second click on the same label toggles the panel, hiding it again.
        Ayuda.Llamar(etiqueta, "OnClick", EventArgs.Empty)
        Assert.That(tareas.Parent.Visible, [Is].False)
    End Sub

End Class
