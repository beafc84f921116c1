''' <summary>Bonos de cursos CLUB, desde su menú.</summary>
<TestFixture>
Public Class GestionBonosTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' The test expects no bonos yet: the new form proposes code "1", and the lookup for the
    ''' current year must return exactly one row, since Single throws on zero or several.
    ''' </summary>
    <Test>
    Public Sub BonoNuevoTomaElSiguienteCodigoEnlazaClienteYCursosYSeListaPorAnualidad()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuGestionBonos")
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        Assert.That(CType(Ayuda.Buscar(ficha, "uxtxtCodigoBono"), LabelText).Valor, [Is].EqualTo("1"))
        ' Each pair names a finder control and its key column, and the value 1 is chosen in all
        ' three, which is why the stored client and both enrolments are checked against 1.
        For Each buscador As String() In {({"uxfndCliente", "IdCliente"}), ({"uxfndCursoAlumnoBonificado", "IdCursoAlumno"}), ({"uxfndCursoAlumnoRegalo", "IdCursoAlumno"})}
            Ayuda.ElegirEnBuscador(ficha, buscador(0), buscador(1), 1)
        Next
        Ayuda.Guardar(ficha)
        Dim bono As DataRow = Ayuda.Consulta("up_fe_Bonos_Select", "@Anualidad", Today.Year).Rows.Cast(Of DataRow)().Single()
        Assert.That({bono("Codigo"), bono("IdCliente"), bono("IdCursoAlumnoBonificado"), bono("IdCursoAlumnoRegalo")}, [Is].EqualTo({"1", 1, 1, 1}))
        ' Ticking the anualidad filter leaves this year's single bono, and moving it to last year
        ' must empty the list.
        Dim anualidad As FiltroNumeric = CType(Ayuda.Buscar(lista, "uxfltAnualidad"), FiltroNumeric)
        anualidad.Checked = True
        Assert.That(Ayuda.Busca(lista).Rows, Has.Count.EqualTo(1))
        anualidad.Valor = Today.Year - 1
        Assert.That(Ayuda.Busca(lista).Rows, Has.Count.EqualTo(0))
    End Sub

End Class
