''' <summary>Aplicaciones web, desde su menú.</summary>
<TestFixture>
Public Class AplicacionesWebTests
    Inherits PruebaPrograma

    <Test>
    Public Sub AplicacionNuevaSeGuardaConSuAccionYSuFechaDeInicio()
        Dim ficha As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuAplicacionesWeb"), "uxToolStripButtonNuevo")
        CType(Ayuda.Buscar(ficha, "uxtxtNombre"), LabelText).Valor = "Campus de prueba"
        CType(Ayuda.Buscar(ficha, "uxtxtUrl"), LabelText).Valor = "http://campus.example"
        Ayuda.ElegirEnBuscador(ficha, "uxfndAccionFormativa", "IdAccionFormativa", 1)
        For Each combo As String In {"uxcmbActiva", "uxcmbRecomendada", "uxcmbOferta", "uxcmbGestionBonificacionEspecifica"}
            ' Activa gets 1, and every other combo in the list gets 0.
            CType(Ayuda.Buscar(ficha, combo), LabelCombo).Valor = If(combo = "uxcmbActiva", 1, 0)
        Next
        CType(Ayuda.Buscar(ficha, "uxnudPrecio"), LabelNumeric).Valor = 120D
        ' The action is added first, because the start date below is attached to the grid row it
        ' creates.
        CType(Ayuda.Buscar(ficha, "uxbtnAñadirAccion"), Button).PerformClick()
        Dim acciones As DataGridView = CType(Ayuda.Buscar(ficha, "uxgrdAccionesFormativas"), DataGridView)
        acciones.CurrentCell = acciones.Rows(0).Cells("uxColumnFechasInicio")
        ' The CellClick handler is called directly on the start-dates column of row 0, which makes
        ' that action's dates editable before a date is added.
        Ayuda.Llamar(ficha, "uxgrdAccionesFormativas_CellClick", acciones, New DataGridViewCellEventArgs(acciones.CurrentCell.ColumnIndex, 0))
        CType(Ayuda.Buscar(ficha, "uxpckFechaInicio"), LabelDate).Valor = New Date(2026, 4, 6)
        CType(Ayuda.Buscar(ficha, "uxbtnAñadirFechaInicio"), Button).PerformClick()
        Ayuda.Guardar(ficha)

        Dim id As Object = Ayuda.Consulta("up_fe_AplicacionesWeb_Select", "@Nombre", "Campus de prueba").Rows(0)("IdAplicacionWeb")
        Dim accion As DataRow = Ayuda.Consulta("up_fe_AplicacionesWeb_AccionesFormativas_Select", "@IdAplicacionWeb", id).Rows.Cast(Of DataRow)().Single()
        ' New Object() keeps the boxed values, so id 1, active 1 and price 120D must match in both
        ' value and type.
        Assert.That({accion("IdAccionFormativa"), accion("Activo"), accion("Precio")}, [Is].EqualTo(New Object() {1, 1, 120D}))
        Dim fechas As DataTable = Ayuda.Consulta("up_fe_AplicacionesWeb_AccionesFormativasFechasInicio_Select", "@IdAplicacionWeb", id)
        ' Exactly one start date must be saved, equal to the one entered.
        Assert.That(fechas.Rows.Cast(Of DataRow)().Select(Function(f) f("FechaInicio")), [Is].EqualTo({New Date(2026, 4, 6)}))
    End Sub

    <Test>
    Public Sub AplicacionSinAccionesNiFechasNoGuardaLineasVacias()
        Dim ficha As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuAplicacionesWeb"), "uxToolStripButtonNuevo")
        CType(Ayuda.Buscar(ficha, "uxtxtNombre"), LabelText).Valor = "Campus sin acciones"
        ' Only the name is filled in before saving.
        Ayuda.Guardar(ficha)
        Dim id As Object = Ayuda.Consulta("up_fe_AplicacionesWeb_Select", "@Nombre", "Campus sin acciones").Rows(0)("IdAplicacionWeb")
        ' Neither child table may hold a row for this application, not even an empty one.
        Assert.That(Ayuda.Consulta("up_fe_AplicacionesWeb_AccionesFormativas_Select", "@IdAplicacionWeb", id).Rows, [Is].Empty)
        Assert.That(Ayuda.Consulta("up_fe_AplicacionesWeb_AccionesFormativasFechasInicio_Select", "@IdAplicacionWeb", id).Rows, [Is].Empty)
    End Sub

End Class
