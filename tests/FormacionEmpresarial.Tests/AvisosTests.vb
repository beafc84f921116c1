''' <summary>
''' Avisos automáticos por correo: programación (alta, filtro y contador, ficha que
''' no se guarda sin descripción, activar y desactivar), cuenta de envío general y tipos de aviso.
''' </summary>
<TestFixture>
Public Class AvisosTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' Opens the alert scheduling list from its menu item, checks that it is a
    ''' ProgramacionAvisosForm and searches straight away, so the grid already holds rows when each
    ''' test below reads or selects them.
    ''' </summary>
    Private Function AbreLista() As Form
        Dim formulario As Form = Ayuda.AbrirMenu("uxMenuProgramacionAvisos")
        Assert.That(formulario, [Is].InstanceOf(Of ProgramacionAvisosForm))
        Ayuda.Busca(formulario)
        Return formulario
    End Function

    ''' <summary>
    ''' Returns the DataRowView behind each grid row, so assertions compare the bound column values
    ''' rather than formatted cell text; the list is built at call time, so it must be fetched again
    ''' after a new search.
    ''' </summary>
    Private Function Filas(lista As Form) As List(Of DataRowView)
        Return CType(Ayuda.Buscar(lista, "uxgrd"), DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView)).ToList()
    End Function

    ''' <summary>Pone la fila de esa descripción como actual en la rejilla de la lista.</summary>
    Private Function Elige(lista As Form, descripcion As String) As DataRowView
        Dim rejilla As DataGridView = CType(Ayuda.Buscar(lista, "uxgrd"), DataGridView)
        ' Single throws when no row, or more than one row, has that short description, so the
        ' descriptions used by the tests must be unique in the list.
        Dim fila As DataGridViewRow = rejilla.Rows.Cast(Of DataGridViewRow)().Single(Function(f) CStr(CType(f.DataBoundItem, DataRowView)("DescripcionCorta")) = descripcion)
        ' Making the first visible cell current is what moves the grid's current row, which the
        ' toolbar buttons then act on; a hidden cell cannot be made current.
        rejilla.CurrentCell = fila.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        Return CType(fila.DataBoundItem, DataRowView)
    End Function

    <Test>
    Public Sub ProgramacionNuevaSeGuardaYSeLista()
        Dim lista As Form = AbreLista()
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of ProgramacionAvisosModiForm))
        ' Alert type 1 is chosen through the finder; the check after saving expects it to read
        ' back as "Aviso general".
        Ayuda.ElegirEnBuscador(ficha, "uxfndTipoAviso", "IdTipoAvisoPorMail", 1)
        CType(Ayuda.Buscar(ficha, "uxtxtDescripcionCorta"), LabelText).Valor = "Aviso de prueba semanal"
        CType(Ayuda.Buscar(ficha, "uxcmbModoEnvio"), LabelCombo).Valor = 0
        CType(Ayuda.Buscar(ficha, "uxtxtAsuntoMail"), LabelText).Valor = "Resumen semanal"
        CType(Ayuda.Buscar(ficha, "uxtxtTextoMail"), LabelText).Valor = "Cursos de la semana."
        CType(Ayuda.Buscar(ficha, "uxtxtListaCorreosTelefonos"), LabelText).Valor = "gestion@formacion.example"
        CType(Ayuda.Buscar(ficha, "uxcmbTipoEjecucion"), LabelCombo).Valor = 1
        CType(Ayuda.Buscar(ficha, "uxchkLunes"), CheckBox).Checked = True
        Ayuda.Guardar(ficha)
        Dim aviso As DataRow = Ayuda.Consulta("up_fe_AvisosPorMail_Select", "@DescripcionCorta", "Aviso de prueba semanal").Rows.Cast(Of DataRow)().Single()
        ' Day flags are stored as "x" for a marked day and "-" for an unmarked one, so a checked
        ' Monday and an untouched Tuesday give "x" and "-".
        Assert.That({aviso("Tipo"), aviso("ListaCorreos"), aviso("TipoEjecucion"), aviso("Lunes"), aviso("Martes")}, [Is].EqualTo({"Aviso general", "gestion@formacion.example", 1, "x", "-"}))
        Ayuda.Espera(lista)
        ' Sin cuenta propia, la fila lleva la cuenta 0 y la general con "(G)".
        Dim general As Object = Ayuda.Consulta("up_fe_avisosPorMailConfiguracion_Select", "@idAvisoPorMailConfiguracion", 1).Rows(0)("IdAvisoPorMailCuenta")
        ' The expected general account is read from configuration row 1 beforehand, so the "(G)"
        ' text checked on the row does not depend on which account the seed makes general.
        Dim fila As DataRowView = Elige(lista, "Aviso de prueba semanal")
        Assert.That({fila("IdAvisoPorMailCuenta"), fila("CuentaCorreo")}, [Is].EqualTo({0, "(G) " & CStr(Ayuda.Consulta("up_avisosPorMailCuentas_Select", "@idAvisoPorMailCuenta", general).Rows(0)("cuentaCorreo"))}))
        ' Al modificarlo vuelve con su día marcado y se guarda tal cual.
        ficha = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
        ' The edit form must reload the stored days: Monday checked and Tuesday unchecked, as they
        ' were saved.
        Assert.That({CType(Ayuda.Buscar(ficha, "uxchkLunes"), CheckBox).Checked, CType(Ayuda.Buscar(ficha, "uxchkMartes"), CheckBox).Checked}, [Is].EqualTo({True, False}))
        Ayuda.Guardar(ficha)
        ' A disposed form shows that the save went through and closed it; failed validation leaves
        ' it open, as the empty-description test checks.
        Assert.That(ficha.IsDisposed, [Is].True)
        ' La configuración general se guarda con él como fila actual y la fila toma su cuenta.
        Ayuda.Espera(lista)
        ' The row is fetched again after the list has been waited on, so the later check reads the
        ' view that the list shows now.
        fila = Elige(lista, "Aviso de prueba semanal")
        Ayuda.Guardar(Ayuda.Pulsar(lista, "uxToolStripButtonConfigurarGeneral"))
        ' Saving the general configuration unchanged while this row is current must leave the row
        ' still showing the general account with its "(G) " prefix.
        Assert.That(fila("CuentaCorreo"), Does.StartWith("(G) "))
    End Sub

    <Test>
    Public Sub FiltroDescripcionDejaLasQueCoincidenYLasCuenta()
        Dim lista As Form = AbreLista()
        Dim filtro As FiltroText = CType(Ayuda.Buscar(lista, "uxfltDescripcionCorta"), FiltroText)
        filtro.Checked = True
        ' "bonos" matches a single alert, so the grid holds exactly one row, the status bar reads
        ' in the singular count form and the filter label repeats the text.
        filtro.Valor = "bonos"
        Ayuda.Busca(lista)
        Assert.That(Filas(lista).Select(Function(f) f("DescripcionCorta")), [Is].EqualTo({"Aviso de bonos caducados"}))
        Assert.That(CType(Ayuda.Elemento(lista, "uxToolStripStatusLabelRegistros"), ToolStripItem).Text, [Is].EqualTo("Mostrando 1 registro(s)"))
        Assert.That(CType(Ayuda.Elemento(lista, "uxToolStripStatusLabelFiltro"), ToolStripItem).Text, Does.Contain("bonos"))
        ' With the filter unchecked, a new search must bring back more than one row, and the
        ' record counter must match the grid's row count.
        filtro.Checked = False
        Ayuda.Busca(lista)
        Assert.That(CType(Ayuda.Elemento(lista, "uxToolStripStatusLabelRegistros"), ToolStripItem).Text, [Is].EqualTo("Mostrando " & Filas(lista).Count & " registro(s)"))
        Assert.That(Filas(lista).Count, [Is].GreaterThan(1))
    End Sub

    <Test>
    Public Sub FichaCargaElAvisoYSinDescripcionNoSeGuarda()
        Dim lista As Form = AbreLista()
        Elige(lista, "Aviso de cursos que empiezan")
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
        Dim descripcion As LabelText = CType(Ayuda.Buscar(ficha, "uxtxtDescripcionCorta"), LabelText)
        Assert.That({descripcion.Valor, CType(Ayuda.Buscar(ficha, "uxtxtEventoEjecucion"), LabelText).Valor}, [Is].EqualTo({"Aviso de cursos que empiezan", "InicioCurso"}))
        ' With an empty description the save is refused: Guardar returns no messages, the form
        ' stays visible, the error provider marks the field and stored alert 1 keeps its
        ' description.
        descripcion.Valor = ""
        Dim mensajes As List(Of String) = Ayuda.Guardar(ficha)
        Assert.That(mensajes, [Is].Empty)
        Assert.That(ficha.Visible, [Is].True)
        Assert.That(CType(Ayuda.Miembro(ficha, "uxErrorProvider"), ErrorProvider).GetError(descripcion), [Is].Not.Empty)
        Assert.That(Ayuda.Consulta("up_fe_AvisosPorMail_Select", "@IdAvisoPorMail", 1).Rows(0)("DescripcionCorta"), [Is].EqualTo("Aviso de cursos que empiezan"))
    End Sub

    <Test>
    Public Sub ActivarDesactivarCambiaActivo()
        Dim lista As Form = AbreLista()
        Dim fila As DataRowView = Elige(lista, "Aviso de bonos caducados")
        ' Queries the table on each call, so each assertion reads the value stored after that
        ' button press and not a cached one.
        Dim activo = Function() Ayuda.Consulta("up_fe_AvisosPorMail_Select", "@IdAvisoPorMail", 2).Rows(0)("Activo")
        ' The first press turns alert 2 on ("Sí" in the row, 1 in the table) and the second turns
        ' it off again ("No", 0), so both the row and the table follow each toggle.
        Ayuda.Pulsar(lista, "uxToolStripButtonActivarDesactivar")
        Assert.That({fila("ActivoSN"), activo()}, [Is].EqualTo({"Sí", 1}))
        Ayuda.Pulsar(lista, "uxToolStripButtonActivarDesactivar")
        Assert.That({fila("ActivoSN"), activo()}, [Is].EqualTo({"No", 0}))
    End Sub

    <Test>
    Public Sub ConfiguracionGeneralGuardaLaCuentaDeEnvio()
        Dim lista As Form = AbreLista()
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonConfigurarGeneral")
        Assert.That(ficha, [Is].InstanceOf(Of ProgramacionAvisosConfiguracionModiForm))
        Dim cuenta As LabelCombo = CType(Ayuda.Buscar(ficha, "uxcboCuentaCorreo"), LabelCombo)
        ' The general configuration starts with account 1 in the seed data.
        Assert.That(cuenta.Valor, [Is].EqualTo(1))
        cuenta.Valor = 2
        Ayuda.Guardar(ficha)
        Dim configuracion As DataRow = Ayuda.Consulta("up_fe_avisosPorMailConfiguracion_Select", "@idAvisoPorMailConfiguracion", 1).Rows(0)
        ' The greeting header must be unchanged, so saving the account does not overwrite the
        ' configuration's other fields.
        Assert.That({configuracion("IdAvisoPorMailCuenta"), configuracion("CabeceraTextoMail")}, [Is].EqualTo({2, "Estimado cliente:"}))
        ' Puts account 1 back directly, so the other tests start from the seed configuration.
        Datos.Execute("up_fe_avisosPorMailConfiguracion_Update", "@IdAvisoPorMailConfiguracion", 1, "@IdAvisoPorMailCuenta", 1)
    End Sub

    ''' <summary>La cuenta general nueva se ve en todas las filas sin cuenta propia, no solo en la actual, y sigue tras guardar sin cambios la de una de ellas.</summary>
    <Test>
    Public Sub ConfiguracionGeneralCambiaLaCuentaDeLasFilasSinCuentaPropia()
        ' Keeps alert 2's own account so it can be restored at the end.
        Dim propia As Object = Ayuda.Consulta("up_fe_AvisosPorMail_Select", "@IdAvisoPorMail", 2).Rows(0)("IdAvisoPorMailCuenta")
        Dim lista As Form = AbreLista()
        Dim sinCuenta As DataRowView = Elige(lista, "Aviso de bonos caducados")
        Dim seleccionado As Form = Ayuda.Pulsar(lista, "uxToolStripButtonConfigurarSeleccionado")
        ' Clearing the combo to DBNull removes alert 2's own account, making it a row that follows
        ' the general account.
        CType(Ayuda.Buscar(seleccionado, "uxcboCuentaCorreo"), LabelCombo).Valor = DBNull.Value
        Ayuda.Guardar(seleccionado)
        ' A different row is made current before the general account changes, so the test shows
        ' that the change reaches rows other than the current one.
        Elige(lista, "Aviso de cursos que empiezan")
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonConfigurarGeneral")
        CType(Ayuda.Buscar(ficha, "uxcboCuentaCorreo"), LabelCombo).Valor = 2
        Ayuda.Guardar(ficha)
        ' Read right after the general save, before alert 2's configuration is saved again.
        Dim general As Object = sinCuenta("CuentaCorreo")
        Elige(lista, "Aviso de bonos caducados")
        ' Saving alert 2's configuration with nothing changed must not replace the general account
        ' shown in its row.
        Ayuda.Guardar(Ayuda.Pulsar(lista, "uxToolStripButtonConfigurarSeleccionado"))
        ' Both restores run before the assertion, so a failing check does not leave altered data
        ' for the other tests.
        Datos.Execute("up_fe_avisosPorMailConfiguracion_Update", "@IdAvisoPorMailConfiguracion", 1, "@IdAvisoPorMailCuenta", 1)
        Datos.Execute("up_fe_avisosPorMail_Update_Cuenta", "@IdAvisoPorMail", 2, "@IdAvisoPorMailCuenta", propia)
        ' Both readings must equal "(G) " followed by account 2's address.
        Assert.That({general, sinCuenta("CuentaCorreo")}, [Is].All.EqualTo("(G) " & CStr(Ayuda.Consulta("up_avisosPorMailCuentas_Select", "@idAvisoPorMailCuenta", 2).Rows(0)("cuentaCorreo"))))
    End Sub

    ''' <summary>Configurar seleccionado: la cuenta propia del aviso elegido se guarda y se ve en su fila.</summary>
    <Test>
    Public Sub ConfiguracionDelAvisoElegidoGuardaSuCuenta()
        Dim lista As Form = AbreLista()
        Dim fila As DataRowView = Elige(lista, "Aviso de bonos caducados")
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonConfigurarSeleccionado")
        Assert.That(ficha, [Is].InstanceOf(Of ProgramacionAvisosConfiguracionModiForm))
        ' Account 2 is given to alert 2 alone; the row must then show it with the "(P) " prefix
        ' instead of "(G) ".
        CType(Ayuda.Buscar(ficha, "uxcboCuentaCorreo"), LabelCombo).Valor = 2
        Ayuda.Guardar(ficha)
        Assert.That(Ayuda.Consulta("up_fe_AvisosPorMail_Select", "@IdAvisoPorMail", 2).Rows(0)("IdAvisoPorMailCuenta"), [Is].EqualTo(2))
        Assert.That({fila("IdAvisoPorMailCuenta"), fila("CuentaCorreo")}, [Is].EqualTo({2, "(P) " & CStr(Ayuda.Consulta("up_avisosPorMailCuentas_Select", "@idAvisoPorMailCuenta", 2).Rows(0)("cuentaCorreo"))}))
    End Sub

    <Test>
    Public Sub TiposDeAvisoSeListan()
        Dim tipos As Form = Ayuda.AbrirMenu("uxMenuProgramacionAvisosTipos")
        Assert.That(tipos, [Is].InstanceOf(Of ProgramacionAvisosTiposForm))
        ' Busca returns the list's grid, whose name column must include the seed type "Aviso
        ' general".
        Dim rejilla As DataGridView = Ayuda.Busca(tipos)
        Assert.That(rejilla.Rows.Cast(Of DataGridViewRow)().Select(Function(f) f.Cells("uxColumnNombre").Value), Has.Member("Aviso general"))
    End Sub

End Class
