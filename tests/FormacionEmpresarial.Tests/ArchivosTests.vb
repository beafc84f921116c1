''' <summary>
''' Trabajos 95 a 97, módulo de archivos: repositorio general (versiones), configuración y
''' documentación general de la red de agencias (archivos del convenio al abrir, subida).
''' </summary>
<TestFixture>
Public Class ArchivosTests
    Inherits PruebaPrograma

    Private Function Nombres(lista As Form) As List(Of String)
        Return CType(Ayuda.Miembro(lista, "uxgrd"), DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(f) CStr(CType(f.DataBoundItem, DataRowView)("Nombre"))).ToList()
    End Function

    ''' <summary>Rellena la ficha de un archivo nuevo con un archivo de texto y el tipo, y la guarda.</summary>
    Private Sub SubeArchivo(ficha As Form, nombre As String, tipo As Integer)
        Dim ruta As String = Path.Combine(Declaraciones.GLOBAL_Ruta, nombre & ".txt")
        File.WriteAllText(ruta, nombre)
        CType(Ayuda.Miembro(ficha, "uxtxtRuta"), LabelText).Valor = ruta
        CType(Ayuda.Miembro(ficha, "uxtxtNombre"), LabelText).Valor = nombre
        CType(Ayuda.Miembro(ficha, "uxcmbTipo"), LabelCombo).Valor = tipo
        CType(Ayuda.Miembro(ficha, "uxbtnGuardar"), Button).PerformClick()
    End Sub

    <Test>
    Public Sub DocumentacionDeLaRedCargaSusArchivosYSubeOtro()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuDocumentacionGeneralRedDeAgencias")
        Ayuda.Espera(lista)
        Assert.That(Nombres(lista), [Is].EqualTo({"Normas de la red de agencias"}))
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of General.ArchivosModiForm))
        Ayuda.Contestar(DialogResult.Yes, Sub() SubeArchivo(ficha, "Calendario de la red", 5))
        Ayuda.Espera(lista)
        Assert.That(Nombres(lista), [Is].EquivalentTo({"Normas de la red de agencias", "Calendario de la red"}))
        Dim archivo As DataRow = Ayuda.Consulta("up_Archivos_Select", "@Nombre", "Calendario de la red").Rows.Cast(Of DataRow)().Single()
        Assert.That({archivo("IdTipoPropietario"), archivo("IdPropietario"), archivo("Documento")}, [Is].EqualTo({10, 1, "Calendario de la red.txt"}))
        Assert.That(Ayuda.Consulta("up_ArchivosContenido_Select", "@IdArchivo", archivo("IdArchivo")).Rows(0)("Contenido"), [Is].EqualTo(Text.Encoding.UTF8.GetBytes("Calendario de la red")))
    End Sub

    <Test>
    Public Sub RepositorioListaLosArchivosYSubeUnaVersionNueva()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuArchivos1")
        Ayuda.Busca(lista)
        Assert.That(Nombres(lista), Has.Member("Normas de la red de agencias"))
        Dim normas As DataRowView = CType(Ayuda.Miembro(lista, "uxgrd"), DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView)).First(Function(f) CStr(f("Nombre")) = "Normas de la red de agencias")
        Assert.That({normas("NombrePropietario"), normas("Version")}, [Is].EqualTo({"1-Red de agencias", 1}))
        Ayuda.Seleccionar(lista, "Nombre", "Normas de la red de agencias")
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(lista, "uxToolStripButtonNuevaVersionConArchivo"), Sub(ficha) SubeArchivo(ficha, "Normas de la red 2026", 5))
        Dim version As DataRow = Ayuda.Consulta("up_Archivos_Select", "@Nombre", "Normas de la red 2026").Rows.Cast(Of DataRow)().Single()
        Assert.That({version("Version"), version("IdArchivoPadre"), version("IdPropietario")}, [Is].EqualTo({2, 1, 1}))
        Ayuda.Espera(lista)
        ' «Solo la última versión» (marcada al abrir) deja la versión 2 en lugar de la 1; sin marcar salen las dos.
        Assert.That(Nombres(lista), Has.Member("Normas de la red 2026").And.No.Member("Normas de la red de agencias"))
        CType(Ayuda.Miembro(lista, "uxchkMostrarUltimaVersion"), CheckBox).Checked = False
        Ayuda.Busca(lista)
        Assert.That(Nombres(lista), Has.Member("Normas de la red 2026").And.Member("Normas de la red de agencias"))
    End Sub

    ''' <summary>Pone los valores (campo, valor…) en una ficha de mantenimiento y la guarda.</summary>
    Private Sub GuardaFicha(ficha As Form, ParamArray campoValor As Object())
        Ayuda.RellenaFicha(ficha, campoValor)
        Ayuda.Guardar(ficha)
    End Sub

    <Test>
    Public Sub ConfiguracionGuardaTiposRutaYAjustesPorPropietario()
        Dim tipos As Form = Ayuda.AbrirMenu("uxMenuTiposArchivo")
        GuardaFicha(Ayuda.Pulsar(tipos, "uxToolStripButtonNuevo"), "Nombre", "Acta de reunión", "IdTipoPropietario", 10)
        Dim tipo As DataRow = Ayuda.Consulta("up_ArchivosTipos_Select", "@Nombre", "Acta de reunión").Rows.Cast(Of DataRow)().Single()
        Assert.That({tipo("IdTipoPropietario"), tipo("IdCampoEspecificoTipoPropietario")}, [Is].EqualTo({10, 6}))
        Assert.That(Ayuda.Busca(tipos).Rows.Cast(Of DataGridViewRow)().Select(Function(f) f.Cells("uxColumnNombre").Value), Has.Member("Acta de reunión").And.Member("Documentación general"))

        Dim general As Form = Ayuda.AbrirMenu("ConfiguraciónGeneralToolStripMenuItem")
        GuardaFicha(general, "RutaDestino", "ArchivosFE")
        Assert.That(Ayuda.Consulta("up_ArchivosConfiguracion_Select").Rows(0)("RutaDestino"), [Is].EqualTo("ArchivosFE"))
        Datos.Execute("up_ArchivosConfiguracion_Update", "@IdArchivosConfiguracion", 1, "@RutaDestino", "Archivos")

        Dim propietarios As Form = Ayuda.AbrirMenu("uxMenuConfiguracionTipoPropietario")
        GuardaFicha(Ayuda.Pulsar(propietarios, "uxToolStripButtonNuevo"), "IdTipoPropietario", 10, "ModoGuardado", "0", "RutaDestino", "Convenios", "TamanoMaximo", "1048576")
        Dim ajuste As DataRow = Ayuda.Consulta("up_ArchivosTiposPropietariosConfiguracion_Select", "@IdTipoPropietario", 10).Rows.Cast(Of DataRow)().Single()
        Assert.That({ajuste("TipoPropietario"), ajuste("RutaDestino"), ajuste("TamanoMaximo")}, [Is].EqualTo({"Convenios de agrupación", "Convenios", 1048576}))
    End Sub

    ''' <summary>Archivos, tipos de archivo y configuración por tipo de propietario: la rejilla, los filtros y su «Buscar» caben en su ventana.</summary>
    <Test>
    Public Sub VentanasDeArchivosCabenEnSuVentana()
        For Each menu As String In {"uxMenuArchivos1", "uxMenuTiposArchivo", "uxMenuConfiguracionTipoPropietario"}
            Dim ventana As Form = Ayuda.AbrirMenu(menu)
            Dim filtros As GroupBox = CType(Ayuda.Miembro(ventana, "GroupBoxFiltros"), GroupBox)
            If Not filtros.Visible Then Ayuda.Pulsar(ventana, "uxToolStripButtonFiltrar")
            Dim area As Rectangle = ventana.RectangleToScreen(ventana.ClientRectangle)
            For Each control As Control In {CType(Ayuda.Miembro(ventana, "GridPrincipal"), Control), filtros, CType(Ayuda.Miembro(ventana, "BotonBuscar"), Control)}
                Assert.That(control.Visible AndAlso area.Contains(control.Parent.RectangleToScreen(control.Bounds)), [Is].True, ventana.Text & ": " & control.GetType().Name & " no cabe en la ventana")
            Next
        Next
    End Sub

End Class
