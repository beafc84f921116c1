''' <summary>
''' Módulo de archivos: repositorio general (versiones), configuración y
''' documentación general de la red de agencias (archivos del convenio al abrir, subida).
''' </summary>
<TestFixture>
Public Class ArchivosTests
    Inherits PruebaPrograma

    Private Function Filas(lista As Form) As IEnumerable(Of DataRowView)
        Return CType(Ayuda.Miembro(lista, "uxgrd"), DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView))
    End Function

    Private Function Nombres(lista As Form) As List(Of String)
        Return Filas(lista).Select(Function(f) CStr(f("Nombre"))).ToList()
    End Function

    ''' <summary>Rellena la ficha de un archivo nuevo con un archivo de texto (o un acceso directo a ruta) y el tipo, y la guarda.</summary>
    Private Sub SubeArchivo(ficha As Form, nombre As String, tipo As Integer, Optional ruta As String = Nothing)
        If ruta Is Nothing Then
            ruta = Path.Combine(Declaraciones.GLOBAL_Ruta, nombre & ".txt")
            File.WriteAllText(ruta, nombre)
        Else
            CType(Ayuda.Miembro(ficha, "uxrbtAccesoDirecto"), RadioButton).Checked = True
        End If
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
        Dim normas As DataRowView = Filas(lista).First(Function(f) CStr(f("Nombre")) = "Normas de la red de agencias")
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

        ' «Modificado» deja los archivos modificados entre esas fechas: en enero, el de la semilla; hoy (un solo
        ' día, a cualquier hora), los subidos ahora y no el de la semilla.
        Dim modificado As FiltroDateDesdeHasta = CType(Ayuda.Miembro(lista, "uxfltFechaModificacionArchivo"), FiltroDateDesdeHasta)
        modificado.Checked = True
        Ayuda.TecleaFecha(modificado.DateTimePickerDesde, #2026-01-01#)
        Ayuda.TecleaFecha(modificado.DateTimePickerHasta, #2026-01-31#)
        Ayuda.Busca(lista)
        Assert.That(Nombres(lista), [Is].EqualTo({"Normas de la red de agencias"}))
        Ayuda.TecleaFecha(modificado.DateTimePickerDesde, Date.Today)
        Ayuda.TecleaFecha(modificado.DateTimePickerHasta, Date.Today)
        Ayuda.Busca(lista)
        Assert.That(Nombres(lista), Has.Member("Normas de la red 2026").And.No.Member("Normas de la red de agencias"))
        modificado.Checked = False

        ' «Asignar propietario»: con el tipo «Cursos» la lista es la de los cursos; el curso elegido queda
        ' asignado y el archivo sale una vez por propietario.
        Dim propietarios As New List(Of Object)
        Ayuda.Seleccionar(lista, "Nombre", "Normas de la red 2026")
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(lista, "uxToolStripButtonAsignarPropietario"),
                        Sub(ficha)
                            Ayuda.RellenaFicha(ficha, "IdTipoPropietario", 2)
                            Dim combo As LabelCombo = CType(Ayuda.Miembro(ficha, "myControles"), Dictionary(Of General.CampoFicha, LabelBase)).Values.OfType(Of LabelCombo)().Last()
                            propietarios.AddRange(combo.ComboBox.Items.Cast(Of DataRowView)().Select(Function(f) f("Nombre")))
                            Ayuda.RellenaFicha(ficha, "IdPropietario", 2)
                            Ayuda.Pulsar(ficha, "uxbtnGuardar")
                            If ficha.DialogResult <> DialogResult.OK Then ficha.Close() ' sin propietario elegido no se guarda
                        End Sub)
        Assert.That(propietarios, Has.Member("002").And.No.Member("Cliente de Ejemplo S.L."))
        Ayuda.Espera(lista)
        Assert.That(Filas(lista).Where(Function(f) CStr(f("Nombre")) = "Normas de la red 2026").Select(Function(f) f("NombrePropietario")), [Is].EquivalentTo({"1-Red de agencias", "002"}))

        ' Miniaturas: la copia que ya no está queda sin ella, como lo que no es una imagen, y la imagen siguiente tiene la suya.
        Dim carpeta As String = Ayuda.CarpetaNueva("pruebasFE")
        For Each nombre As String In {"Foto perdida", "Foto"}
            Using imagen As New Bitmap(8, 8)
                imagen.Save(Path.Combine(carpeta, nombre & ".png"), Imaging.ImageFormat.Png)
            End Using
            Ayuda.Seleccionar(lista, "Nombre", "Normas de la red 2026")
            Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(lista, "uxToolStripButtonNuevaVersionConArchivo"), Sub(ficha) SubeArchivo(ficha, nombre, 5, Path.Combine(carpeta, nombre & ".png")))
        Next
        File.Delete(Path.Combine(carpeta, "Foto perdida.png"))
        Ayuda.Pulsar(lista, "uxToolStripButtonCambiarModo")
        Ayuda.Espera(lista)
        Dim icono As Integer = CType(Ayuda.Miembro(lista, "uxColumnIcono2"), DataGridViewColumn).Index
        Assert.That(CType(Ayuda.Miembro(lista, "uxgrd"), DataGridView).Rows.Cast(Of DataGridViewRow)().Where(Function(f) f.Cells(icono).Value IsNot Nothing).Select(Function(f) CType(f.DataBoundItem, DataRowView)("Nombre")), [Is].EqualTo({"Foto"}))
        ' «Solo la última versión» deja la más alta de cada propietario: las versiones nuevas no son del otro.
        CType(Ayuda.Miembro(lista, "uxchkMostrarUltimaVersion"), CheckBox).Checked = True
        Ayuda.Busca(lista)
        Assert.That(Filas(lista).Where(Function(f) Not IsDBNull(f("IdArchivoPadre"))).Select(Function(f) f("NombrePropietario")), [Is].EquivalentTo({"1-Red de agencias", "002"}))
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
