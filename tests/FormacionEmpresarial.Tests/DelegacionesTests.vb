''' <summary>Delegaciones, desde su menú.</summary>
<TestFixture>
Public Class DelegacionesTests
    Inherits PruebaPrograma

    <Test>
    Public Sub NuevaDelegacionSeGuardaYSeLista()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuDelegaciones")
        Assert.That(lista, [Is].InstanceOf(Of DelegacionesForm))
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of DelegacionesModiForm))
        CType(Ayuda.Buscar(ficha, "uxtxtNombre"), TextBox).Text = "Delegación de prueba"
        ' The country is set before the province.
        CType(Ayuda.Buscar(ficha, "uxcmbPais"), ComboBox).SelectedValue = 60
        ' Index 0 picks the first province listed for that country.
        CType(Ayuda.Buscar(ficha, "uxcmbProvincia"), ComboBox).SelectedIndex = 0
        Ayuda.Guardar(ficha)
        ' Exactly one delegación with this name must be saved.
        Assert.That(Ayuda.Consulta("up_fe_Delegaciones_Select", "@Nombre", "Delegación de prueba").Rows, Has.Count.EqualTo(1))
        ' Espera lets the list finish reloading before its grid is read.
        Ayuda.Espera(lista)
        Dim grid As DataGridView = CType(Ayuda.Miembro(lista, "GridPrincipal"), DataGridView)
        Assert.That(grid.Rows.Cast(Of DataGridViewRow)().Any(Function(f) CStr(f.Cells("uxColumnNombre").Value) = "Delegación de prueba"))
    End Sub

End Class
