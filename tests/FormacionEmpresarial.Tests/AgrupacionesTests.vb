''' <summary>Agrupaciones (convenios), desde su menú.</summary>
<TestFixture>
Public Class AgrupacionesTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' Expects the grouping's number field to show a code greater than 1, and the saved row to keep
    ''' that same code, organizing entity 1 and exactly one linked material.
    ''' </summary>
    <Test>
    Public Sub NuevaAgrupacionSeGuardaConSiguienteCodigoEntidadYMateriales()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuAgrupaciones")
        Dim ficha As Form = NuevaAgrupacion(lista, "Agrupación de prueba")
        Dim codigo As String = Ayuda.Buscar(ficha, "uxtxtNumero").Text
        ' The code is read before saving, so the assertion at the end checks that saving keeps the
        ' number the form proposed; CInt fails the test if the field is not numeric.
        Assert.That(CInt(codigo), [Is].GreaterThan(1))
        ' The materials tab is selected before its search button is pressed. The steps run in
        ' order: search, select the first available row, then Asignar moves it to the assigned
        ' side.
        CType(Ayuda.Buscar(ficha, "uxTabControl"), TabControl).SelectedTab = CType(Ayuda.Buscar(ficha, "uxTabPageMateriales"), TabPage)
        Ayuda.Pulsar(ficha, "uxbtnBuscarMateriales")
        Dim materiales As PanelAsignacion = CType(Ayuda.Buscar(ficha, "uxpnlMateriales"), PanelAsignacion)
        ' Rows(0) needs the search to have returned at least one available material; an empty grid
        ' throws here.
        materiales.GridDisponibles.Rows(0).Selected = True
        materiales.Asignar()
        Ayuda.Guardar(ficha)

        ' The grouping is found by its unique test name; Rows(0) throws if nothing was saved.
        Dim agrupacion As DataRow = Ayuda.Consulta("up_fe_ConveniosAgrupacion_Select", "@Nombre", "Agrupación de prueba").Rows(0)
        Assert.That(CStr(agrupacion("Codigo")), [Is].EqualTo(codigo))
        Assert.That(agrupacion("IdClienteEntidadOrganizadora"), [Is].EqualTo(1))
        ' A count of 1 ties the single material assigned above to the saved grouping's id.
        Assert.That(Ayuda.Consulta("up_fe_ConveniosAgrupacion_Manuales_Select", "@IdConvenioAgrupacion", agrupacion("IdConvenioAgrupacion")).Rows, Has.Count.EqualTo(1))
    End Sub

    <Test>
    Public Sub CodigoDeOtraAgrupacionSeRechaza()
        Dim ficha As Form = NuevaAgrupacion(Ayuda.AbrirMenu("uxMenuAgrupaciones"), "Agrupación repetida")
        ' Code 1 belongs to an existing grouping, which is why the first test expects new codes
        ' above 1.
        Ayuda.Buscar(ficha, "uxtxtNumero").Text = "1"
        Ayuda.Guardar(ficha)
        ' Read with Ayuda.Miembro rather than Ayuda.Buscar because an ErrorProvider is a
        ' component, not a control on the form.
        Dim errores As ErrorProvider = CType(Ayuda.Miembro(ficha, "uxErrorProvider"), ErrorProvider)
        Assert.That(errores.GetError(Ayuda.Buscar(ficha, "uxtxtNumero")), Does.Contain("ya está asignado"))
        ' The rejection must also stop the save, so no row exists under this name.
        Assert.That(Ayuda.Consulta("up_fe_ConveniosAgrupacion_Select", "@Nombre", "Agrupación repetida").Rows, [Is].Empty)
    End Sub

    ''' <summary>Abre una agrupación nueva con su nombre y la entidad organizadora elegida en su buscador.</summary>
    Private Shared Function NuevaAgrupacion(lista As Form, nombre As String) As Form
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of AgrupacionesModiForm))
        Ayuda.Buscar(ficha, "uxtxtNombre").Text = nombre
        ' Entity IdCliente 1 is the value the first test expects in IdClienteEntidadOrganizadora.
        Ayuda.ElegirEnBuscador(ficha, "uxfndEntidadOrganizadora", "IdCliente", 1)
        Return ficha
    End Function

End Class
