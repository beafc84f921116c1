''' <summary>Trabajo 75: incidencias, desde su menú y desde la lista de cursos.</summary>
<TestFixture>
Public Class IncidenciasTests
    Inherits PruebaPrograma

    <Test>
    Public Sub IncidenciaDelCursoSeListaYElCursoQuedaConIncidencias()
        Dim cursos As Form = Ayuda.AbrirCursos(1)
        Dim lista As Form = Ayuda.Pulsar(cursos, "uxToolStripButtonVerIncidencias")
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        CType(Ayuda.Buscar(ficha, "uxtxtObservaciones"), LabelText).Valor = "Aula sin proyector"
        Ayuda.Guardar(ficha)
        Ayuda.Espera(lista)
        Assert.That(CType(Ayuda.Miembro(lista, "GridPrincipal"), DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(f) f.Cells("uxColumnObservaciones").Value), [Is].EqualTo({"Aula sin proyector"}))
        ' La incidencia tiene su número y se puede corregir.
        Ayuda.Seleccionar(lista, "Observaciones", "Aula sin proyector")
        ficha = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
        Assert.That(CType(Ayuda.Buscar(ficha, "uxtxtNumero"), LabelText).Valor, Does.Match("^[0-9]+$"))
        CType(Ayuda.Buscar(ficha, "uxtxtCorreccion"), LabelText).Valor = "Proyector nuevo"
        Ayuda.Guardar(ficha)
        Assert.That(ficha.IsDisposed, [Is].True)
        Dim fila As DataGridViewRow = Ayuda.Busca(cursos).Rows.Cast(Of DataGridViewRow)().Single(Function(f) CInt(f.Cells("uxColumnIdCurso").Value) = 1)
        Assert.That(fila.Cells("uxColumnConIncidencias").Value, [Is].EqualTo("Sí"))
        ' Sin fecha de corrección puesta, la incidencia nueva no queda corregida.
        Assert.That(Ayuda.Consulta("up_fe_Incidencias_Select", "@IdCurso", 1).Rows(0)("FechaCorreccion"), [Is].EqualTo(DBNull.Value))
    End Sub

    <Test>
    Public Sub DesdeElMenuNoSeCreanIncidencias()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuIncidenciasCursos")
        Assert.That(CType(Ayuda.Elemento(lista, "uxToolStripButtonNuevo"), ToolStripItem).Owner, [Is].Null)
    End Sub

End Class
