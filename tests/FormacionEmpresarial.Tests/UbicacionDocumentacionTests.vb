''' <summary>Dónde se guarda la documentación de un curso, desde la lista de cursos.</summary>
<TestFixture>
Public Class UbicacionDocumentacionTests
    Inherits PruebaPrograma

    <Test>
    Public Sub UbicacionSeGuardaYSeVeEnLaLista()
        Dim cursos As Form = Ayuda.AbrirCursos(1)
        ' Pressing this toolbar button must open the location edit form, as checked by type on the
        ' next line.
        Dim ficha As Form = Ayuda.Pulsar(cursos, "uxToolStripButtonUbicacionDocumentacion")
        Assert.That(ficha, [Is].InstanceOf(Of CursosUbicacionDocumentacionModiForm))
        CType(Ayuda.Buscar(ficha, "uxtxtEstanteria"), Control).Text = "E1"
        CType(Ayuda.Buscar(ficha, "uxtxtBalda"), Control).Text = "B2"
        CType(Ayuda.Buscar(ficha, "uxtxtCarpeta"), Control).Text = "C3"
        Ayuda.Guardar(ficha)
        ' The stored location for course 1 must be the three fields joined with slashes, here
        ' "E1/B2/C3".
        Assert.That(Ayuda.Consulta("up_fe_Cursos_Select", "@IdCurso", 1).Rows(0)("Ubicacion"), [Is].EqualTo("E1/B2/C3"))
        ' The list's current row must show that same joined value after saving, without reopening
        ' the list.
        Assert.That(CType(Ayuda.Miembro(cursos, "uxgrd"), DataGridView).CurrentRow.Cells("uxColumnUbicacion").Value, [Is].EqualTo("E1/B2/C3"))
    End Sub

End Class
