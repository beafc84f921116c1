''' <summary>Solicitudes de servicios de formación (compras por internet), desde su menú.</summary>
<TestFixture>
Public Class ComprasPorInternetTests
    Inherits PruebaPrograma

    <Test>
    Public Sub RechazarLaSolicitudCambiaSuEstadoYEncolaElAviso104()
        ' The purchase list opens positioned on purchase 1, so CurrentRow is that purchase.
        Dim lista As Form = Ayuda.AbrirEnFila("uxMenuComprasPorInternet", "IdCompra", 1)
        Dim compras As DataGridView = CType(Ayuda.Miembro(lista, "GridPrincipal"), DataGridView)
        ' A click on column 0 of the current row is raised through the private handler to load
        ' that purchase's lines, which must be exactly one.
        Ayuda.Llamar(lista, "uxgrd_CellClick", compras, New DataGridViewCellEventArgs(0, compras.CurrentRow.Index))
        Assert.That(CType(Ayuda.Buscar(lista, "uxgrdLineas"), DataGridView).Rows, Has.Count.EqualTo(1))
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonCambiarEstado")
        ' State value 1 is set on the status combo through its Valor property.
        CType(Ayuda.Buscar(ficha, "uxcmbEstado"), LabelCombo).Valor = 1
        Ayuda.Guardar(ficha)
        Assert.That(Ayuda.Consulta("up_fe_Compras_Select", "@IdCompra", 1).Rows(0)("Rechazada"), [Is].EqualTo(1))
        ' The queued event notice is matched by notice id 104 and by IdAuxiliar2 equal to the
        ' purchase id 1.
        Assert.That(Ayuda.Consulta("up_EnvioAvisoPorEvento_Select", "@IdAviso", 104, "@IdAuxiliar2", 1).Rows, Has.Count.EqualTo(1))
        Ayuda.Espera(lista)
        ' After waiting, the grid must hold exactly one row, with its status column showing "Sí".
        Assert.That(compras.Rows.Cast(Of DataGridViewRow)().Single().Cells("uxColumnEstado").Value, [Is].EqualTo("Sí"))
    End Sub

End Class
