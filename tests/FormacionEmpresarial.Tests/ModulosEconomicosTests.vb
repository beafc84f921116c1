''' <summary>Módulos económicos y sus incrementos, desde su menú.</summary>
<TestFixture>
Public Class ModulosEconomicosTests
    Inherits PruebaPrograma

    Private Shared Function Incrementos(ficha As Form) As MultiDataGridView
        Return CType(Ayuda.Buscar(ficha, "uxgrdModuloEconomicoIncremento"), MultiDataGridView)
    End Function

    <Test>
    Public Sub ModuloSeGuardaConSusIncrementosYSeCambiaYSeBorraUnIncremento()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuModulosEconomicos")
        Assert.That(lista, [Is].InstanceOf(Of ModulosEconomicosForm))
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        CType(Ayuda.Buscar(ficha, "uxpckAño"), LabelDate).DateTimePicker.Value = New Date(2030, 1, 1)
        CType(Ayuda.Buscar(ficha, "uxnumPresencialBasico"), LabelNumeric).Valor = 10
        Dim grid As MultiDataGridView = Incrementos(ficha)
        ' Tres bandas tecleadas en la fila «*» (clic, F2, valor, Tab… Intro) son tres filas, sin otras en blanco
        ' que Validacion rechace: tampoco la que abre otro clic en «*» y se deja al pulsar Guardar.
        Ayuda.TecleaFilaNueva(grid, "1", "10", "5")
        Ayuda.TecleaFilaNueva(grid, "11", "20", "6")
        Ayuda.TecleaFilaNueva(grid, "21", "30", "7")
        grid.BeginEdit(True)
        Ayuda.Buscar(ficha, "uxbtnGuardar").Focus()
        ' Ni la que se empieza en «*» y se cancela con Escape; la rejilla sigue atendiendo teclas.
        Ayuda.Pincha(grid.Rows(grid.NewRowIndex).Cells("uxColumnMinimo"))
        Ayuda.Teclea(grid, "7")
        Ayuda.Llamar(grid, "ProcessDialogKey", Keys.Escape)
        Assert.That(grid.Focused)
        Ayuda.Guardar(ficha)
        Dim modulo As DataRow = Ayuda.Consulta("up_fe_ModulosEconomicos_Select", "@Ano", 2030).Rows(0)
        Assert.That(modulo("PresencialBasico"), [Is].EqualTo(10))
        Dim guardados As DataTable = Ayuda.Consulta("up_fe_ModulosEconomicosIncrementos_Select", "@IdModuloEconomico", modulo("IdModuloEconomico"))
        Assert.That(guardados.Rows.Cast(Of DataRow)().Select(Function(f) {f("Minimo"), f("Maximo"), f("Incremento")}), [Is].EqualTo({New Object() {1, 10, 5}, New Object() {11, 20, 6}, New Object() {21, 30, 7}}))

        ' La rejilla de incrementos guarda la fila cambiada y borra con Supr solo la fila actual; en la fila
        ' «*» en blanco Supr no borra nada.
        Ayuda.Espera(lista)
        Dim rejilla As DataGridView = CType(Ayuda.Miembro(lista, "GridPrincipal"), DataGridView)
        Assert.That(ControlUX.SeleccionaRegistro(rejilla, "uxColumnAno", 2030))
        ficha = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
        grid = Incrementos(ficha)
        grid.CurrentCell = grid.Rows(grid.Rows.Count - 1).Cells("uxColumnMinimo")
        Ayuda.Llamar(grid, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        grid.CurrentCell = grid.Rows(2).Cells("uxColumnMinimo")
        Ayuda.Llamar(grid, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        grid.CurrentCell = grid.Rows(0).Cells("uxColumnIncremento")
        grid.BeginEdit(True)
        grid.EditingControl.Text = (7.5).ToString()
        ' Un clic en «*» desde la primera fila añade una banda, sin cambiar la última.
        Ayuda.TecleaFilaNueva(grid, "21", "30", "8")
        ' La banda que se deja en blanco (F2 e Intro en «*» dejan el editor abierto) sale al dejar la rejilla,
        ' y se vuelve a ella sin errores.
        Ayuda.Pincha(grid.Rows(0).Cells("uxColumnMinimo"))
        Ayuda.TecleaFilaNueva(grid, "")
        Ayuda.Buscar(ficha, "uxnumPresencialBasico").Focus()
        Ayuda.Pincha(grid.Rows(0).Cells("uxColumnMinimo"))
        Ayuda.Guardar(ficha)
        guardados = Ayuda.Consulta("up_fe_ModulosEconomicosIncrementos_Select", "@IdModuloEconomico", modulo("IdModuloEconomico"))
        Assert.That(guardados.Rows.Cast(Of DataRow)().Select(Function(f) f("Incremento")), [Is].EqualTo({7.5, 6, 8}))
    End Sub

    <Test>
    Public Sub AnoRepetidoSeRechaza()
        Dim ficha As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuModulosEconomicos"), "uxToolStripButtonNuevo")
        CType(Ayuda.Buscar(ficha, "uxpckAño"), LabelDate).DateTimePicker.Value = New Date(2026, 1, 1)
        Ayuda.Guardar(ficha)
        Assert.That(ficha.IsDisposed, [Is].False)
        Assert.That(Ayuda.Consulta("up_fe_ModulosEconomicos_Select", "@Ano", 2026).Rows, Has.Count.EqualTo(1))
    End Sub

End Class
