''' <summary>
''' Importación de alumnos de un curso desde Excel. La lectura del libro por OleDb (ACE) no
''' funciona en Mono: la prueba llega hasta el archivo guardado en el curso y el aviso de esa lectura.
''' </summary>
<TestFixture>
Public Class ImportacionExcelAlumnosTests
    Inherits PruebaPrograma

    <Test>
    Public Sub ExcelSeGuardaEnElCursoYSeVeEnSusArchivos()
        Dim cursos As Form = Ayuda.AbrirCursos(1)
        Dim importacion As Form = Ayuda.Pulsar(cursos, "uxToolStripButtonImportarArchivosExcelAlumnos")
        Assert.That(importacion, [Is].InstanceOf(Of General.InformesImportacionForm))
        Dim importaciones As DataGridView = CType(Ayuda.Miembro(importacion, "uxgrd"), DataGridView)
        Assert.That(importaciones.Rows(0).Cells(0).Value, [Is].EqualTo("Alumnos del curso"))
        Dim carpeta As String = Ayuda.CarpetaNueva("ImportacionExcel")
        Dim excel As String = Path.Combine(carpeta, "AlumnosCurso.xls")
        ' The template from the Listados folder is copied into a new folder, so the import works
        ' on a throwaway copy that is deleted right after.
        File.Copy(Path.Combine(Declaraciones.GLOBAL_Ruta, "Listados", "PlantillaAlumnos.xls"), excel)
        ' The import action is reached by position: the first item of the form's first tool strip.
        Dim importar As ToolStripItem = importacion.Controls.OfType(Of ToolStrip)().First().Items(0)
        ' EligeArchivo answers the file dialog with the copied path, and OK closes each message
        ' box while its text is collected.
        Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.OK, Sub() importar.PerformClick(), Ayuda.EligeArchivo(excel))
        Directory.Delete(carpeta, True)
        Assert.That(mensajes, [Is].EqualTo({"OleDb is not implemented."}), "Solo el aviso de la lectura OleDb, que Mono no hace.")
        ' Stored files are looked up with owner type 113 and owner 1, and only the file name is
        ' compared, not the full path.
        Dim guardados As DataTable = Ayuda.Consulta("up_Archivos_Select", "@IdTipoPropietario", 113, "@IdPropietario", 1)
        Assert.That(guardados.Rows.Cast(Of DataRow)().Select(Function(f) f("Nombre")), Has.Member(Path.GetFileName(excel)))
        Dim archivos As Form = Ayuda.Pulsar(cursos, "uxToolStripButtonVerArchivosExcelAlumnos")
        Assert.That(archivos, [Is].InstanceOf(Of General.ArchivosForm))
        Ayuda.Espera(archivos)
        ' The list grid may be held under either member name, so the first one that is not Nothing
        ' is used. Any cell of any row that equals the file name passes.
        Dim lista As DataGridView = CType(If(Ayuda.Miembro(archivos, "GridPrincipal"), Ayuda.Miembro(archivos, "GridModoSeleccion")), DataGridView)
        Assert.That(lista.Rows.Cast(Of DataGridViewRow)().Any(Function(f) f.Cells.Cast(Of DataGridViewCell)().Any(Function(c) Equals(c.Value, Path.GetFileName(excel)))))
    End Sub

End Class
