''' <summary>
''' Listas de tipos de cada definición (TiposForm y TiposModiForm), desde sus menús.
''' </summary>
<TestFixture>
Public Class TiposTests
    Inherits PruebaPrograma

    <Test>
    Public Sub TipoNuevoDeLlamadaSeOfreceEnLaFichaDeLlamadas()
        Dim tipos As Form = Ayuda.AbrirMenu("uxMenuTiposLlamadas")
        Assert.That(tipos.Text, [Is].EqualTo("Tipos de llamadas"))
        ' Pulsar returns the form opened by the button, here the edit form for a new type.
        Dim ficha As Form = Ayuda.Pulsar(tipos, "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of TiposModiForm))
        ' A new type starts with an empty name that can be edited.
        Assert.That(Ayuda.Buscar(ficha, "uxTextBoxNombre").Text, [Is].Empty)
        Assert.That(Ayuda.Buscar(ficha, "uxTextBoxNombre").Enabled, [Is].True)
        Ayuda.Buscar(ficha, "uxTextBoxNombre").Text = "Llamada de cortesía"
        ' Saving asks for confirmation, which Yes answers.
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(ficha, "uxButtonGuardar"))
        ' Busca returns the list's grid. The new name must appear there right after the save,
        ' without reopening the list.
        Assert.That(Ayuda.Busca(tipos).Rows.Cast(Of DataGridViewRow)().Select(Function(f) f.Cells("uxColumnNombre").Value), Has.Member("Llamada de cortesía"))
        ' Se vuelve a abrir sin errores y su nombre se puede cambiar.
        Assert.That(Ayuda.Seleccionar(tipos, "Nombre", "Llamada de cortesía"), [Is].EqualTo(1))
        ' A type created by the user can still be renamed, unlike the system type in
        ' TipoDelSistemaNoDejaCambiarSuNombre.
        Assert.That(Ayuda.Buscar(Ayuda.Pulsar(tipos, "uxToolStripButtonModificar"), "uxTextBoxNombre").Enabled, [Is].True)
        ' A new call form shows which call types it offers.
        Dim llamada As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuLlamadas"), "uxToolStripButtonNuevo")
        ' The real ComboBox sits inside a LabelCombo. Its items are DataRowView rows with a Nombre
        ' column.
        Dim combo As ComboBox = CType(Ayuda.Buscar(llamada, "uxcmbTipoLlamada"), LabelCombo).ComboBox
        Assert.That(combo.Items.Cast(Of DataRowView)().Select(Function(f) f("Nombre")), Has.Member("Llamada de cortesía"))
    End Sub

    ''' <summary>General > Presupuestos > Porcentaje de margen: la lista numérica abre y guarda el porcentaje.</summary>
    <Test>
    Public Sub PorcentajeDeMargenSeGuarda()
        Dim tipos As Form = Ayuda.AbrirMenu("uxMenuPorcentajeMargen")
        ' Selecting by id must match exactly one row of the numeric list.
        Assert.That(Ayuda.Seleccionar(tipos, "IdTipo", 372), [Is].EqualTo(1))
        Dim contratado As Form = Ayuda.Pulsar(tipos, "uxToolStripButtonModificar")
        ' The existing type holds 25 in the numeric field, which shows that the list opens numeric
        ' values.
        Assert.That(CType(Ayuda.Buscar(contratado, "uxnumNombre"), LabelNumeric).Valor, [Is].EqualTo(25))
        Dim ficha As Form = Ayuda.Pulsar(tipos, "uxToolStripButtonNuevo")
        ' The percentage is set through Valor, the numeric control's value, instead of through
        ' text.
        CType(Ayuda.Buscar(ficha, "uxnumNombre"), LabelNumeric).Valor = 15
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(ficha, "uxButtonGuardar"))
        ' A successful save disposes the edit form.
        Assert.That(ficha.IsDisposed, [Is].True)
        ' Nombre is stored as text, so Val converts it to a number before it is compared with 15.
        Assert.That(Ayuda.Consulta("up_fe_Tipos_Select", "@IdTipoDefinicion", CInt(RecursosFE.ComunFE.Datos.TipoDefinicion.PorcentajeMargenContratado)).Rows.Cast(Of DataRow)().Select(Function(f) Val(f("Nombre"))), Has.Member(15))
    End Sub

    <Test>
    Public Sub TiposNuevosDeClienteYDeModalidadSeOfrecenEnSusPaneles()
        ' One type is created through each menu and named after that menu, so each panel below can
        ' be checked for its own new type.
        For Each menu As String In {"uxMenuTiposClientes", "uxMenuTiposModalidades"}
            Dim ficha As Form = Ayuda.Pulsar(Ayuda.AbrirMenu(menu), "uxToolStripButtonNuevo")
            Ayuda.Buscar(ficha, "uxTextBoxNombre").Text = "Nuevo de " & menu
            Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(ficha, "uxButtonGuardar"))
        Next
        Dim cliente As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuClientes"), "uxToolStripButtonNuevo")
        Dim tiposCliente As DataTable = CType(Ayuda.Buscar(cliente, "uxpnlTiposClientes"), PanelAsignacion).DataTableDisponibles
        ' EquivalentTo ignores order. The client panel must offer exactly the existing "Empresa"
        ' and the new type.
        Assert.That(tiposCliente.Rows.Cast(Of DataRow)().Select(Function(f) f("TipoCliente")), [Is].EquivalentTo({"Empresa", "Nuevo de uxMenuTiposClientes"}))
        Dim documento As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuDocumentos"), "uxToolStripButtonNuevo")
        Dim modalidades As DataTable = CType(Ayuda.Buscar(documento, "uxPanelAsignacionModalidades"), PanelAsignacion).DataTableDisponibles
        ' The documents panel may offer other modalities, but it must include the new one and
        ' "Teleformación".
        Assert.That(modalidades.Rows.Cast(Of DataRow)().Select(Function(f) f("Modalidad")), Has.Member("Nuevo de uxMenuTiposModalidades").And.Member("Teleformación"))
    End Sub

    <Test>
    Public Sub TipoDelSistemaNoDejaCambiarSuNombre()
        Dim tipos As Form = Ayuda.AbrirMenu("uxMenuTiposLlamadas")
        ' "Saliente" is a system type, one whose name cannot be changed.
        Assert.That(Ayuda.Seleccionar(tipos, "Nombre", "Saliente"), [Is].EqualTo(1))
        Dim ficha As Form = Ayuda.Pulsar(tipos, "uxToolStripButtonModificar")
        Assert.That(Ayuda.Buscar(ficha, "uxTextBoxNombre").Text, [Is].EqualTo("Saliente"))
        ' The name is shown but locked.
        Assert.That(Ayuda.Buscar(ficha, "uxTextBoxNombre").Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub TipoConNombreDeSoloEspaciosNoSeGuarda()
        Dim ficha As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuTiposLlamadas"), "uxToolStripButtonNuevo")
        Dim nombre As Control = Ayuda.Buscar(ficha, "uxTextBoxNombre")
        ' A name of spaces only must be refused just like an empty one.
        nombre.Text = "   "
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(ficha, "uxButtonGuardar"))
        ' A refused save leaves the form open.
        Assert.That(ficha.IsDisposed, [Is].False)
        ' The refusal is reported on the name box through the ErrorProvider and not in a message
        ' box; an unexpected message box would make the base teardown fail.
        Assert.That(CType(Ayuda.Miembro(ficha, "uxErrorProvider"), ErrorProvider).GetError(nombre), [Is].Not.Empty)
    End Sub

End Class
