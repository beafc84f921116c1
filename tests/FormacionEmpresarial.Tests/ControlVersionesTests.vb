''' <summary>Publicación de versiones del programa (Ayuda > Control de versiones).</summary>
<TestFixture>
Public Class ControlVersionesTests
    Inherits PruebaPrograma

    ''' <summary>El primer módulo vuelve a la versión del programa (1.0) para las demás pruebas.</summary>
    <TearDown>
    Public Sub DevuelveModulo()
        ' TearDown runs after every test, pass or fail. It forces module 1 back to 1.0 and its
        ' package, so the publication below does not change the module for later tests.
        Datos.Execute("up_ac_Modulo_FuerzaVersion", "@IdModulo", 1, "@VersionPrincipal", 1, "@VersionSecundaria", 0, "@ArchivoRAR", "acFormacionEmpresarial1_0.rar")
    End Sub

    <Test>
    Public Sub VersionPublicadaSubeElArchivoBorraLasAntiguasYFuerzaElModulo()
        ' The package name carries major_minor, matching the version 1.3 entered in the form. It
        ' is written under GLOBAL_Ruta so the file dialog can return it.
        Dim rar As String = Path.Combine(Declaraciones.GLOBAL_Ruta, "acFormacionEmpresarial1_3.rar")
        File.WriteAllText(rar, "paquete de la versión 1.3")
        ' Two older packages are uploaded to the FTP first so that publishing has something to
        ' clean up. The assertions show 1.1 is removed and 1.2 is kept.
        For Each antigua As String In {"acFormacionEmpresarial1_1.rar", "acFormacionEmpresarial1_2.rar"}
            Ayuda.SubeAlFtp(antigua, New Byte() {1})
        Next

        Dim ficha As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuControlVersiones"), "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of ControlVersionesModiForm))
        CType(Ayuda.Buscar(ficha, "uxComboBoxModulo"), ComboBox).SelectedValue = 1
        Ayuda.Buscar(ficha, "uxTextBoxVersionPrincipal").Text = "1"
        Ayuda.Buscar(ficha, "uxTextBoxVersionSecundaria").Text = "3"
        Ayuda.Buscar(ficha, "uxTextBoxTexto").Text = "Cambios de la versión 1.3"
        ' Saving asks a question answered Yes. The form's Id is positive only after a successful
        ' save, and that Id is used later to check the Publicado flag.
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(ficha, "uxButtonGuardar"))
        Dim id As Integer = CType(ficha, ControlVersionesModiForm).Id
        Assert.That(id, [Is].GreaterThan(0))
        ' The OK-answered file dialog receives the path from EligeArchivo, and the form then shows
        ' it in the file box.
        Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(ficha, "uxButtonSeleccionarArchivo"), Ayuda.EligeArchivo(rar))
        Assert.That(Ayuda.Buscar(ficha, "uxTextBoxArchivo").Text, [Is].EqualTo(rar))

        ' The uploader is read from the form's private field so that the wait below can poll
        ' EstaTrabajando. EsperaA keeps waiting, with the limit 30, until the upload stops
        ' working.
        Dim subida As Actualizacion.UploaderAsync = CType(Ayuda.Miembro(ficha, "myUploader"), Actualizacion.UploaderAsync)
        Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.Yes,
            Sub()
                Ayuda.Pulsar(ficha, "uxButtonPublicar")
                Ayuda.EsperaA(Function() Not subida.EstaTrabajando, 30)
            End Sub)
        ' Contestar returns every message shown while the lambda runs: the upload confirmation, a
        ' message naming the deleted 1.1 package, and the final completion notice.
        Assert.That(mensajes, Has.Some.StartsWith("El archivo fue subido correctamente").And.Some.Contains("acFormacionEmpresarial1_1.rar").And.Some.EqualTo("Operación completada."))
        Assert.That(Ayuda.ArchivosFtp(), Has.Member("acFormacionEmpresarial1_3.rar").And.Member("acFormacionEmpresarial1_2.rar").And.No.Member("acFormacionEmpresarial1_1.rar"))
        Dim modulo As DataRow = Ayuda.Consulta("up_ac_Modulo_Select", "@IdModulo", 1).Rows(0)
        ' Publishing must force the module row itself to 1.3 and its new package.
        Assert.That({modulo("VersionPrincipal"), modulo("VersionSecundaria"), modulo("ArchivoRAR")}, [Is].EqualTo({1, 3, "acFormacionEmpresarial1_3.rar"}))
        Assert.That(Ayuda.Consulta("up_ac_RegistroCambios_Select", "@IdRegistroCambios", id).Rows(0)("Publicado"), [Is].EqualTo(1))
        ' El acceso siguiente la recibe del servicio de distribución como actualización.
        Using acceso As New LoginForm()
            ' CargarModulos on a new login form returns the versions as strings, hence "1" and "3"
            ' rather than the integers stored in the module row.
            Dim publicado As DataRow = acceso.CargarModulos().Rows(0)
            Assert.That({publicado("VersionPrincipal"), publicado("VersionSecundaria"), publicado("ArchivoRAR")}, [Is].EqualTo({"1", "3", "acFormacionEmpresarial1_3.rar"}))
        End Using
    End Sub

    <Test>
    Public Sub VersionCambiadaALaDeOtroRegistroDelModuloSeRechaza()
        ' Dos registros del segundo módulo, de las versiones 1.1 y 1.2; la 1.2 se cambia a la 1.1.
        For Each secundaria As Integer In {1, 2}
            ' Two unpublished registrations for module 2 are inserted directly, so the test does
            ' not depend on seed data for that module.
            Datos.Execute("up_ac_RegistroCambios_Insert", "@IdModulo", 2, "@FechaInicioDesarrollo", Date.Today, "@VersionPrincipal", 1, "@VersionSecundaria", secundaria, "@Texto", "Cambios de la versión 1." & secundaria, "@Publicado", 0)
        Next
        ' All ids of module 2 are kept so that both registrations can be deleted at the end.
        Dim ids As Object() = Ayuda.Consulta("up_ac_RegistroCambios_Select", "@IdModulo", 2).Rows.Cast(Of DataRow)().Select(Function(f) f("IdRegistroCambios")).ToArray()
        Dim id As Object = Ayuda.Consulta("up_ac_RegistroCambios_Select", "@IdModulo", 2, "@VersionSecundaria", 2).Rows(0)("IdRegistroCambios")
        ' AbrirEnFila opens the list already positioned on the 1.2 registration, so Modificar
        ' edits that one.
        Dim ficha As Form = Ayuda.Pulsar(Ayuda.AbrirEnFila("uxMenuControlVersiones", "IdRegistroCambios", id), "uxToolStripButtonModificar")
        ' Changing the minor version to 1 collides with the other registration of the same module,
        ' which must produce the duplicate-version message.
        Ayuda.Buscar(ficha, "uxTextBoxVersionSecundaria").Text = "1"
        Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(ficha, "uxButtonGuardar"))
        Assert.That(mensajes, Has.Member("La versión que ha introducido ya existe."))
        ' The stored minor version stays 2, so the rejected save wrote nothing.
        Assert.That(Ayuda.Consulta("up_ac_RegistroCambios_Select", "@IdRegistroCambios", id).Rows(0)("VersionSecundaria"), [Is].EqualTo(2))
        ficha.Close()
        ' The form is closed and both inserted registrations are deleted, leaving module 2 without
        ' them for the next tests.
        For Each idRegistro As Object In ids
            Datos.Execute("up_ac_RegistroCambios_Delete", "@IdRegistroCambios", idRegistro)
        Next
    End Sub

End Class
