''' <summary>Catálogo y preinscriptores de Latam, desde sus menús.</summary>
<TestFixture>
Public Class LatamTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' Runs once with a code that has no LA at all and once with one where LA appears only after
    ''' its first letter. Both must be refused.
    ''' </summary>
    <TestCase("X003")>
    <TestCase("XLA003")>
    Public Sub CatalogoListaSoloAccionesLatamYExigeElPrefijoLA(codigoNuevo As String)
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuCatalogo")
        ' The Latam filter is disabled, so the catalogue cannot be widened, and LA003 is the only
        ' action shown.
        Assert.That(Ayuda.Buscar(lista, "uxfltLatam").Enabled, [Is].False)
        Dim acciones As DataGridView = Ayuda.Busca(lista)
        Assert.That(acciones.Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView)("Codigo")), [Is].EqualTo({"LA003"}))
        ' Id 3 is the LA003 row. It is selected so the edit button opens that action.
        ControlUX.SeleccionaRegistro(acciones, "uxColumnIdAccionFormativa", 3)
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
        Dim codigo As LabelText = CType(Ayuda.Buscar(ficha, "uxtxtCodigo"), LabelText)
        codigo.Valor = codigoNuevo
        Ayuda.Guardar(ficha)
        ' The refused save leaves its message on the code field, and the stored code stays LA003.
        Assert.That(CType(Ayuda.Miembro(ficha, "uxErrorProvider"), ErrorProvider).GetError(codigo), [Is].EqualTo("El código debe empezar con el prefijo LA."))
        Assert.That(Ayuda.Consulta("up_fe_AccionesFormativas_Select", "@IdAccionFormativa", 3).Rows(0)("Codigo"), [Is].EqualTo("LA003"))
    End Sub

    <Test>
    Public Sub PreinscriptoresListaSoloLosDeLatamYSeEligenEnLasMatriculas()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuPreinscriptoresLatam")
        ' The Latam preinscribers list shows exactly one name.
        Assert.That(Ayuda.Busca(lista).Rows.Cast(Of DataGridViewRow)().Select(Function(f) f.Cells("uxColumnNombre").Value), [Is].EqualTo({"Preinscriptor Latam"}))
        Dim matriculas As Form = Ayuda.AbrirMenu("uxMenuAlumnosCursos")
        Dim preinscriptor As FiltroBuscar = CType(Ayuda.Buscar(matriculas, "uxfltIdPreinscriptorLatam"), FiltroBuscar)
        Dim elegibles As Integer
        ' Clicking the filter's search button opens a dialog. The callback counts its rows before
        ' choosing id 2, so the test can check both that there was a single candidate and that the
        ' filter took its value.
        Ayuda.Contestar(DialogResult.OK, Sub() CType(Ayuda.Buscar(preinscriptor, "uxbtnBuscar"), Button).PerformClick(),
                        Sub(dialogo)
                            elegibles = Ayuda.Busca(dialogo).Rows.Count
                            Ayuda.Elegir(dialogo, "IdConsultor", 2)
                        End Sub)
        Assert.That({elegibles, preinscriptor.Valor}, [Is].EqualTo({1, 2}))
    End Sub

End Class
