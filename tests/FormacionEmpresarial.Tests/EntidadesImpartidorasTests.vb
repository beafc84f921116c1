''' <summary>
''' Entidades impartidoras, desde su menú, y lugares de impartición, desde el
''' nombre de formulario que abre la ventana principal.
''' </summary>
<TestFixture>
Public Class EntidadesImpartidorasTests
    Inherits PruebaPrograma

    <Test>
    Public Sub EntidadNuevaSeGuardaConSuTelefonoYSeOfreceEnLosLugares()
        Dim ficha As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuEntidadesImpartidoras"), "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of EntidadesImpartidorasModiForm))
        Rellena(ficha, "Centro de prueba", "910000009")
        Dim entidad As DataRow = Ayuda.Consulta("up_fe_EntidadesImpartidoras_Select", "@RazonSocial", "Centro de prueba").Rows(0)
        Assert.That(Telefonos(entidad("IdEntidadImpartidora"), RecursosFE.ComunFE.Datos.TipoPropietario.EntidadesImpartidoras), [Is].EquivalentTo({"910000009"}))

        Dim lugar As Form = Ayuda.Pulsar(Ayuda.AbrirPorNombre("LugaresImparticionForm"), "uxToolStripButtonNuevo")
        Dim entidades As ComboBox = CType(Ayuda.Buscar(lugar, "uxcmbEntidadImpartidora"), ComboBox)
        Assert.That(entidades.Items.Cast(Of Object)().Select(Function(i) entidades.GetItemText(i)), Has.Member("Centro de prueba"))
    End Sub

    <Test>
    Public Sub LugarNuevoSeGuardaConSuEntidadYSusTelefonos()
        Dim ficha As Form = Ayuda.Pulsar(Ayuda.AbrirPorNombre("LugaresImparticionForm"), "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of LugaresImparticionModiForm))
        CType(Ayuda.Buscar(ficha, "uxcmbEntidadImpartidora"), ComboBox).SelectedValue = 1
        ' Tres teléfonos tecleados en la fila «*» se guardan como tres filas, cada uno con su descripción:
        ' también el que se teclea tras un clic en el primero, que no cambia el último.
        Dim rejilla As DataGridView = CType(Ayuda.Buscar(ficha, "uxgrdTelefonoFijo"), DataGridView)
        Ayuda.TecleaFilaNueva(rejilla, "910000008", "Centralita")
        Ayuda.TecleaFilaNueva(rejilla, "910000007", "Recepción")
        Ayuda.Pincha(rejilla.Rows(0).Cells("uxColumnTelefonoFijoValor"))
        Ayuda.TecleaFilaNueva(rejilla, "910000006", "Aulas")
        Rellena(ficha, "Aula de prueba", Nothing)
        Dim lugar As DataRow = Ayuda.Consulta("up_fe_LugaresImparticion_Select", "@RazonSocial", "Aula de prueba").Rows(0)
        Assert.That(lugar("IdEntidadImpartidora"), [Is].EqualTo(1))
        Assert.That(Telefonos(lugar("IdLugarImparticion"), RecursosFE.ComunFE.Datos.TipoPropietario.LugaresImparticion), [Is].EquivalentTo({"910000008 Centralita", "910000007 Recepción", "910000006 Aulas"}))
    End Sub

    ''' <summary>Rellena nombre, documento y país, añade el teléfono (si lo hay) con la tecla Insertar y guarda.</summary>
    Private Shared Sub Rellena(ficha As Form, nombre As String, telefono As String)
        Ayuda.Buscar(ficha, "uxtxtRazonSocial").Text = nombre
        CType(Ayuda.Buscar(ficha, "uxcmbTipoDocumento"), ComboBox).SelectedIndex = 0
        CType(Ayuda.Buscar(ficha, "uxcmbPais"), ComboBox).SelectedValue = 60
        If telefono IsNot Nothing Then
            Dim telefonos As DataGridView = CType(Ayuda.Buscar(ficha, "uxgrdTelefonoFijo"), DataGridView)
            Ayuda.Llamar(telefonos, "OnKeyDown", New KeyEventArgs(Keys.Insert))
            telefonos.EditingControl.Text = telefono
        End If
        Ayuda.Guardar(ficha)
    End Sub

    Private Shared Function Telefonos(idPropietario As Object, tipoPropietario As Integer) As IEnumerable(Of Object)
        Dim datos As DataTable = Ayuda.Consulta("up_fe_DatosContacto_Select", "@IdPropietario", idPropietario, "@IdTipoPropietario", tipoPropietario, "@IdTipoDatoContacto", 31)
        Return datos.Rows.Cast(Of DataRow)().Select(Function(f) (f("Valor") & " " & Convert.ToString(f("Descripcion"))).Trim())
    End Function

End Class
