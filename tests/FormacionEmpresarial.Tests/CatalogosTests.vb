''' <summary>Catálogos Pack Pro, desde la lista de acciones formativas.</summary>
<TestFixture>
Public Class CatalogosTests
    Inherits PruebaPrograma

    Private Shared Function AbreCatalogos() As Form
        ' Opens the catalogue list from the training-actions list's toolbar and not from a menu of
        ' its own, so each test exercises the same entry point a user would take.
        Dim catalogos As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuAccionesFormativas"), "uxToolStripButtonCatalogo")
        Assert.That(catalogos, [Is].InstanceOf(Of CatalogosForm))
        ' The result of Busca is discarded here, while elsewhere the same helper's result is read
        ' as the list's DataGridView.
        Ayuda.Busca(catalogos)
        Return catalogos
    End Function

    <Test>
    Public Sub CatalogoNuevoSeGuardaYSeOfreceALasAcciones()
        ' The catalogue list stays open through the whole test so the grid can be checked after
        ' the new record is saved.
        Dim catalogos As Form = AbreCatalogos()
        Dim ficha As Form = Ayuda.Pulsar(catalogos, "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of CatalogosModiForm))
        CType(Ayuda.Buscar(ficha, "uxtxtNombre"), LabelText).Valor = "Catálogo de prueba"
        Ayuda.Guardar(ficha)
        ' The stored procedure filtered by name must return exactly one row, which proves the save
        ' wrote a single record and did not duplicate it.
        Assert.That(Ayuda.Consulta("up_fe_Catalogos_Select", "@Nombre", "Catálogo de prueba").Rows, Has.Count.EqualTo(1))
        ' After the helper waits on the list, its private GridPrincipal is read through reflection
        ' and must contain a row whose uxColumnNombre equals the saved name.
        Ayuda.Espera(catalogos)
        Assert.That(CType(Ayuda.Miembro(catalogos, "GridPrincipal"), DataGridView).Rows.Cast(Of DataGridViewRow)().Any(Function(f) CStr(f.Cells("uxColumnNombre").Value) = "Catálogo de prueba"))

        ' A fresh training action is opened from the menu so its catalogue assignment panel is
        ' built after the new catalogue exists.
        Dim accion As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuAccionesFormativas"), "uxToolStripButtonNuevo")
        Dim disponibles As DataTable = CType(Ayuda.Buscar(accion, "uxpnlCatalogos"), PanelAsignacion).DataTableDisponibles
        ' The panel's available-items table is projected to its Catalogo column, and the new name
        ' must be one of its members.
        Assert.That(disponibles.Rows.Cast(Of DataRow)().Select(Function(f) f("Catalogo")), Has.Member("Catálogo de prueba"))
    End Sub

    <Test>
    Public Sub CatalogoPorDefectoSoloSeDesmarcaAlMarcarOtro()
        Dim catalogos As Form = AbreCatalogos()
        ' Seleccionar must return a value above zero, otherwise there is no "Catálogo general" row
        ' to modify and the rest of the test is meaningless.
        Assert.That(Ayuda.Seleccionar(catalogos, "Nombre", "Catálogo general"), [Is].GreaterThan(0))
        Dim ficha As Form = Ayuda.Pulsar(catalogos, "uxToolStripButtonModificar")
        ' Unchecking the default flag on the current default is the case that must be refused on
        ' its own.
        CType(Ayuda.Buscar(ficha, "uxchkPorDefecto"), CheckBox).Checked = False
        Ayuda.Guardar(ficha)
        ' The edit form is still alive after saving, so the save did not complete and close it.
        Assert.That(ficha.IsDisposed, [Is].False)
        ' The database still has PorDefecto = 1 for "Catálogo general", confirming the refused
        ' save left it untouched.
        Assert.That(Ayuda.Consulta("up_fe_Catalogos_Select", "@Nombre", "Catálogo general").Rows(0)("PorDefecto"), [Is].EqualTo(1))

        Dim nuevo As Form = Ayuda.Pulsar(catalogos, "uxToolStripButtonNuevo")
        CType(Ayuda.Buscar(nuevo, "uxtxtNombre"), LabelText).Valor = "Catálogo Pack Pro"
        CType(Ayuda.Buscar(nuevo, "uxchkPorDefecto"), CheckBox).Checked = True
        ' Guardar returns the messages shown while saving, and the first one must warn that
        ' "Catálogo general" will be unchecked, which means the swap is announced before it
        ' happens.
        Assert.That(Ayuda.Guardar(nuevo).First(), Does.StartWith("Si continúa, se desmarcará ""Catálogo general"""))
        ' Both names are queried in order and compared to {0, 1}: the old default lost the flag
        ' and the new catalogue gained it, so exactly one of the two ends up as default.
        Assert.That({"Catálogo general", "Catálogo Pack Pro"}.Select(Function(n) Ayuda.Consulta("up_fe_Catalogos_Select", "@Nombre", n).Rows(0)("PorDefecto")), [Is].EqualTo({0, 1}))
    End Sub

    <Test>
    Public Sub CatalogoQueSeDesmarcaTrasNoGuardarseNoQuitaElPorDefecto()
        Dim catalogos As Form = AbreCatalogos()
        ' The current default's name is captured before any change, so the final check does not
        ' depend on which seed catalogue is the default; Rows(0) requires at least one catalogue
        ' flagged as default.
        Dim porDefecto As Object = Ayuda.Consulta("up_fe_Catalogos_Select", "@PorDefecto", 1).Rows(0)("Nombre")
        Dim nuevo As Form = Ayuda.Pulsar(catalogos, "uxToolStripButtonNuevo")
        CType(Ayuda.Buscar(nuevo, "uxchkPorDefecto"), CheckBox).Checked = True
        ' Sin nombre no se guarda, aunque se acepte desmarcar el otro.
        Ayuda.Guardar(nuevo)
        ' The same unsaved form is reused: it is given a name and the default flag is cleared
        ' before the second save.
        CType(Ayuda.Buscar(nuevo, "uxtxtNombre"), LabelText).Valor = "Catálogo secundario"
        CType(Ayuda.Buscar(nuevo, "uxchkPorDefecto"), CheckBox).Checked = False
        Ayuda.Guardar(nuevo)
        Assert.That(Ayuda.Consulta("up_fe_Catalogos_Select", "@Nombre", "Catálogo secundario").Rows(0)("PorDefecto"), [Is].EqualTo(0))
        ' Even though the first save accepted unchecking the other catalogue, that save failed, so
        ' the original default must still hold PorDefecto = 1.
        Assert.That(Ayuda.Consulta("up_fe_Catalogos_Select", "@Nombre", porDefecto).Rows(0)("PorDefecto"), [Is].EqualTo(1))
    End Sub

End Class
