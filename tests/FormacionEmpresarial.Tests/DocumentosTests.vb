''' <summary>Plantillas de documentos y de diplomas, desde su menú.</summary>
<TestFixture>
Public Class DocumentosTests
    Inherits PruebaPrograma

    <Test>
    Public Sub PlantillaNuevaSeRegistraSeSubeBorraLaVersionMenosDosYCreaSuDocumentacion()
        ' The Ticks value makes the name prefix new on each run, so files left on the FTP server
        ' by earlier runs never match this test's names.
        Dim raiz As String = "Plantilla" & Now.Ticks & "_"
        ' The local file ends in "_2", which is the version the form must report.
        Dim archivo As String = Path.Combine(Ayuda.CarpetaNueva("pruebasFE"), raiz & "2.pdf")
        File.WriteAllText(archivo, "plantilla")
        ' A version 0 .exe is uploaded first. Saving version 2 must remove it, because it is two
        ' versions back.
        Ayuda.SubeAlFtp(raiz & "0.exe", {1})
        Dim ficha As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuDocumentos"), "uxToolStripButtonNuevo")
        CType(Ayuda.Buscar(ficha, "uxtxtNombre"), LabelText).Valor = "Plantilla de prueba"
        CType(Ayuda.Buscar(ficha, "uxcmbTipo"), LabelCombo).Valor = 345
        ' EligeArchivo answers the file dialog with the prepared file, and OK answers any message
        ' shown.
        Ayuda.Contestar(DialogResult.OK, Sub() CType(Ayuda.Buscar(ficha, "uxbtnSeleccionarArchivo"), Button).PerformClick(), Ayuda.EligeArchivo(archivo))
        ' The version shown comes out as "2", matching the suffix of the chosen file.
        Assert.That(CType(Ayuda.Buscar(ficha, "uxtxtVersion"), LabelText).Valor, [Is].EqualTo("2"))
        ' Ticking this box makes the save also create a documentation entry with the same name.
        CType(Ayuda.Buscar(ficha, "uxchkGeneraDocumentacion"), CheckBox).Checked = True
        Ayuda.Guardar(ficha)

        Dim documento As DataRow = Ayuda.Consulta("up_fe_Documentos_Select", "@Nombre", "Plantilla de prueba").Rows.Cast(Of DataRow)().Single()
        ' Archivo is stored without its extension, which is kept apart in TipoExtension. A
        ' document created from this menu has EsDiploma 0.
        Assert.That({documento("Archivo"), documento("Version"), documento("EsDiploma"), documento("TipoExtension")}, [Is].EqualTo({raiz & "2", 2, 0, ".pdf"}))
        Assert.That(Ayuda.Consulta("up_fe_Documentacion_Select", "@IdDocumento", documento("IdDocumento")).Rows(0)("Nombre"), [Is].EqualTo("Plantilla de prueba"))
        ' The FTP server now holds both the .pdf and the .exe of version 2, and the version 0 .exe
        ' is gone.
        Assert.That(Ayuda.ArchivosFtp(), Has.Member(raiz & "2.pdf").And.Member(raiz & "2.exe").And.No.Member(raiz & "0.exe"))
    End Sub

    <Test>
    Public Sub DocumentoModificadoSinElegirArchivoConservaSuArchivo()
        ' Document 6 is opened for editing and saved without choosing a file.
        Dim ficha As Form = Ayuda.Pulsar(Ayuda.AbrirEnFila("uxMenuDocumentos", "IdDocumento", 6), "uxToolStripButtonModificar")
        Ayuda.Guardar(ficha)
        ' Its stored file name stays the same.
        Assert.That(Ayuda.Consulta("up_fe_Documentos_Select", "@IdDocumento", 6).Rows(0)("Archivo"), [Is].EqualTo("FichaCurso"))
    End Sub

    <Test>
    Public Sub DiplomasListaSoloDiplomasYGuardaLosNuevosComoDiploma()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuDiplomas")
        ' The diplomas list shows only document 2.
        Assert.That(Ayuda.Busca(lista).Rows.Cast(Of DataGridViewRow)().Select(Function(f) CInt(f.Cells("uxColumnIdDocumento").Value)), [Is].EqualTo({2}))
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        CType(Ayuda.Buscar(ficha, "uxtxtNombre"), LabelText).Valor = "Diploma de prueba"
        Ayuda.Guardar(ficha)
        ' A document created from the diplomas menu is saved with EsDiploma 1, even though nothing
        ' was set for it in the form.
        Assert.That(Ayuda.Consulta("up_fe_Documentos_Select", "@Nombre", "Diploma de prueba").Rows(0)("EsDiploma"), [Is].EqualTo(1))
    End Sub

End Class
