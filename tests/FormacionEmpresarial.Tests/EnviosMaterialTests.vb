''' <summary>Envíos de material de un curso y listado de envíos de los cursos elegidos.</summary>
<TestFixture>
Public Class EnviosMaterialTests
    Inherits PruebaPrograma

    <Test>
    Public Sub EnvioNuevoSeGuardaSoloConFecha()
        Dim envios As Form = Ayuda.Pulsar(Ayuda.AbrirCursos(1), "uxToolStripButtonVerEnviosMaterial")
        Assert.That(envios, [Is].InstanceOf(Of EnviosMaterialForm))
        Dim antes As Integer = Ayuda.Busca(envios).Rows.Count
        Dim ficha As Form = Ayuda.Pulsar(envios, "uxToolStripButtonNuevo")
        Dim detalle As DataGridView = CType(Ayuda.Buscar(ficha, "uxgrd"), DataGridView)
        Assert.That(detalle.Rows(0).Cells("uxColumnNombreMaterial").Value, [Is].EqualTo("Manual de prevención"))
        Assert.That(detalle.Rows(0).Cells("uxColumnCantidad").Value, [Is].EqualTo(0))
        detalle.Rows(0).Cells("uxColumnCantidad").Value = 5
        ' Sin fecha de envío no se guarda.
        Ayuda.Guardar(ficha)
        Assert.That(Ayuda.Consulta("up_fe_EnviosMaterial_Select", "@IdCursoFormacionEmpresarial", 1).Rows, Has.Count.EqualTo(antes))
        ' La fecha tecleada vale aunque el selector no tenga casilla.
        Ayuda.TecleaFecha(CType(Ayuda.Buscar(ficha, "uxpckFechaEnvio"), LabelDate).DateTimePicker, #2026-02-03#)
        Ayuda.Guardar(ficha)
        Dim guardados As DataTable = Ayuda.Consulta("up_fe_EnviosMaterial_Select", "@IdCursoFormacionEmpresarial", 1)
        Assert.That(guardados.Select("CantidadEnviada = 5 AND FechaEnvio = #2026-02-03#"), Has.Length.EqualTo(1))
        ' El envío (varias filas, sin un Id que leer) vuelve a buscar la lista.
        Ayuda.Espera(envios)
        Assert.That(CType(Ayuda.Miembro(envios, "GridPrincipal"), DataGridView).Rows, Has.Count.EqualTo(guardados.Rows.Count))
        ' Modificar lee el material guardado y el curso cuenta lo enviado.
        Ayuda.Seleccionar(envios, "CantidadEnviada", 5)
        detalle = CType(Ayuda.Buscar(Ayuda.Pulsar(envios, "uxToolStripButtonModificar"), "uxgrd"), DataGridView)
        Assert.That({detalle.Rows(0).Cells("uxColumnNombreMaterial").Value, detalle.Rows(0).Cells("uxColumnTipoMaterial").Value, detalle.Rows(0).Cells("uxColumnCantidad").Value}, [Is].EqualTo({"Manual de prevención", "Manual", 5}))
        Dim curso As DataRow = Ayuda.Consulta("up_fe_Cursos_Select", "@IdCurso", 1).Rows(0)
        Assert.That({curso("NumeroMaterialesEnviados"), curso("FechaUltimoEnvioMaterial")}, [Is].EqualTo({15, #2026-02-03#}))
    End Sub

    <Test>
    Public Sub ListadoDeEnviosCubreLosCursosElegidos()
        Dim visor As VisualizadorForm = CType(Ayuda.Pulsar(Ayuda.AbrirCursos(1, 2), "uxToolStripButtonVerListadoEnvios"), VisualizadorForm)
        Assert.That(visor.Filtro, [Is].EqualTo("{vw_fe_ListadoEnviosCurso.IdCurso} IN [1,2]"))
        Dim filas As DataTable = Ayuda.FilasVisor(visor)
        Dim envios As Integer = Ayuda.Consulta("up_fe_EnviosMaterial_Select", "@IdsCurso", "1,2").Rows.Count
        Assert.That(filas.Rows, Has.Count.EqualTo(envios).And.Count.GreaterThan(0))
    End Sub

End Class
