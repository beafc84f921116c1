''' <summary>
''' Clasificaciones de contactos, desde su menú, y contactos con clientes, desde su menú y
''' desde el nombre de formulario que abre la ventana principal (accesos directos).
''' </summary>
<TestFixture>
Public Class ContactosTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' A classification created from its own menu must appear in the combo of a contact form opened
    ''' afterwards, which shows that the combo is loaded from the database when that form opens.
    ''' </summary>
    <Test>
    Public Sub NuevaClasificacionSeOfreceEnElContacto()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuClasificacionContactos")
        Assert.That(lista, [Is].InstanceOf(Of ClasificacionContactosForm))
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of ClasificacionContactosModiForm))
        Ayuda.Buscar(ficha, "uxtxtNombre").Text = "Postventa"
        Ayuda.Guardar(ficha)
        Assert.That(Ayuda.Consulta("up_fe_ClasificacionContactos_Select", "@NombreClasificacion", "Postventa").Rows, Has.Count.EqualTo(1))

        ' AbrirPorNombre opens the list by form name, as the main window's shortcuts do, instead
        ' of through a menu item.
        Dim contacto As Form = Ayuda.Pulsar(Ayuda.AbrirPorNombre("ContactosForm"), "uxToolStripButtonNuevo")
        Dim clasificado As ComboBox = CType(Ayuda.Buscar(contacto, "uxcmbClasificado"), ComboBox)
        ' GetItemText is used because the combo is data-bound: Items holds data objects, not the
        ' displayed strings.
        Assert.That(clasificado.Items.Cast(Of Object)().Select(Function(i) clasificado.GetItemText(i)), Has.Member("Postventa"))
    End Sub

    <Test>
    Public Sub ContactoSeGuardaConSuClienteYSuRecontacto()
        Dim lista As Form = Ayuda.AbrirPorNombre("ContactosForm")
        Assert.That(lista, [Is].InstanceOf(Of ContactosForm))
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of ContactosModiForm))
        Ayuda.ElegirEnBuscador(ficha, "uxfndClientes", "RazonSocial", "Cliente de Ejemplo S.L.")
        Ayuda.Buscar(ficha, "uxtxtPersonaContacto").Text = "Marta Ruiz"
        CType(Ayuda.Buscar(ficha, "uxoptRealizado"), RadioButton).Checked = True
        CType(Ayuda.Buscar(ficha, "uxcmbTipoContacto"), ComboBox).SelectedIndex = 0
        CType(Ayuda.Buscar(ficha, "uxcmbClasificado"), ComboBox).SelectedValue = 1
        CType(Ayuda.Buscar(ficha, "uxcmbRecontacto"), ComboBox).SelectedValue = 1
        CType(Ayuda.Buscar(ficha, "uxpckFechaRecontacto"), DateTimePicker).Value = Date.Today.AddDays(7)
        CType(Ayuda.Buscar(ficha, "uxcmbTipoRecontacto"), ComboBox).SelectedIndex = 0
        CType(Ayuda.Buscar(ficha, "uxcmbClasificadoRecontacto"), ComboBox).SelectedValue = 1
        ' The staff finder is driven through its inner search box. The text is typed and OnKeyDown
        ' with Enter is invoked on it, as a user pressing Enter would do, so the finder resolves
        ' the person before saving.
        Dim personal As Control = Ayuda.Buscar(Ayuda.Buscar(ficha, "uxfndPersonalTelrivelRecontacto"), "uxtxtBuscar")
        personal.Text = "Control"
        Ayuda.Llamar(personal, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Ayuda.Guardar(ficha)

        Dim contactos As DataTable = Ayuda.Consulta("up_fe_ContactosCliente_Select", "@IdCliente", 1)
        ' Saving a contact that has a follow-up stores two rows for client 1: the contact itself,
        ' whose person name is followed by Rellamada 1, and the follow-up, which concatenates to
        ' just "0".
        Assert.That(contactos.Rows.Cast(Of DataRow)().Select(Function(f) CStr(f("PersonaContactada")) & f("Rellamada").ToString()), [Is].EquivalentTo({"Marta Ruiz1", "0"}))
        ' DataTable.Select with a filter finds the follow-up row. Its date and staff id must match
        ' the date picker and the person found by the finder.
        Dim recontacto As DataRow = contactos.Select("Rellamada = 0")(0)
        Assert.That(recontacto("Fecha"), [Is].EqualTo(Date.Today.AddDays(7)))
        Assert.That(recontacto("IdPersonal"), [Is].EqualTo(1))
        ' Espera is called before the grid is read, and the list is expected to show one row
        ' although two were stored for the client.
        Ayuda.Espera(lista)
        Assert.That(CType(Ayuda.Miembro(lista, "GridPrincipal"), DataGridView).Rows, Has.Count.EqualTo(1))

        ' Abierto otra vez, sigue realizado.
        ficha = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
        ' Reopening the saved contact must show both radio labels and keep Realizado checked.
        ' Saving again must leave PlanificadoRealizado at 1.
        Dim realizado As RadioButton = CType(Ayuda.Buscar(ficha, "uxoptRealizado"), RadioButton)
        Assert.That({realizado.Text, realizado.Checked, Ayuda.Buscar(ficha, "uxoptPlanificado").Text}, [Is].EqualTo({"Realizado", True, "Planificado"}))
        Ayuda.Guardar(ficha)
        Assert.That(Ayuda.Consulta("up_fe_ContactosCliente_Select", "@IdCliente", 1).Select("PersonaContactada = 'Marta Ruiz'")(0)("PlanificadoRealizado"), [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub MenuDeContactosGuardaElContactoDelPropietarioConSuTipo()
        ' This menu opens the general contacts form, a different class from the client contacts
        ' list used above.
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuContactos")
        Assert.That(lista, [Is].InstanceOf(Of General.ContactosForm))
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        ' RellenaFicha takes field-name and value pairs, here the owner, the contact type and the
        ' name.
        Ayuda.RellenaFicha(ficha, "IdPropietario", 1, "IdContactoTipo", 1, "Nombre", "Luis Gil")
        Ayuda.Guardar(ficha)
        Ayuda.Pulsar(lista, "uxToolStripButtonBuscar")
        Ayuda.Espera(lista)
        ' Each grid row is flattened into its formatted cell values joined with "|". The expected
        ' string therefore fixes the column order and the empty columns between the name and the
        ' type.
        Assert.That(Ayuda.Busca(lista).Rows.Cast(Of DataGridViewRow)().Select(Function(f) String.Join("|", f.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.FormattedValue))),
                    Has.Member("1|Cliente de Ejemplo S.L.|Luis Gil||||Comercial"))
    End Sub

End Class
