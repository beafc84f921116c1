''' <summary>Acciones formativas, desde su menú y los botones de su lista.</summary>
<TestFixture>
Public Class AccionesFormativasTests
    Inherits PruebaPrograma

    ''' <summary>Rellena la ficha de una acción nueva con lo obligatorio.</summary>
    Private Shared Sub RellenaFicha(ficha As Form, codigo As String, denominacion As String)
        ' The Label* wrappers are set through Valor; plain controls are set through Text,
        ' SelectedValue or SelectedIndex, as each control type needs.
        CType(Ayuda.Buscar(ficha, "uxcmbTipoAccionFormativa"), ComboBox).SelectedValue = 40
        CType(Ayuda.Buscar(ficha, "uxtxtCodigo"), LabelText).Valor = codigo
        CType(Ayuda.Buscar(ficha, "uxcmbIdTipoEstado"), ComboBox).SelectedValue = 321
        CType(Ayuda.Buscar(ficha, "uxtxtDenominacion"), TextBox).Text = denominacion
        CType(Ayuda.Buscar(ficha, "uxcmbIdTipoModalidad"), ComboBox).SelectedValue = 8
        CType(Ayuda.Buscar(ficha, "uxcmbNivel"), LabelCombo).Valor = 319
        CType(Ayuda.Buscar(ficha, "uxnumHorasPresenciales"), LabelNumeric).Valor = 12
        CType(Ayuda.Buscar(ficha, "uxtxtContenidos"), TextBox).Text = "Contenidos"
        CType(Ayuda.Buscar(ficha, "uxtxtObjetivos"), TextBox).Text = "Objetivos"
        ' SelectedIndex 0 takes whichever entity the combo lists first, so this field does not
        ' depend on a particular id.
        CType(Ayuda.Buscar(ficha, "uxcmbIdEntidadImpartidora"), ComboBox).SelectedIndex = 0
    End Sub

    <Test>
    Public Sub AccionNuevaSeGuardaSeModificaYSeElimina()
        ' One test walks the whole life cycle of code A900: new, modify and delete. Each step
        ' depends on the row the previous step saved.
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuAccionesFormativas")
        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        Assert.That(ficha, [Is].InstanceOf(Of AccionesFormativasModiForm))
        ' El combo de nivel carga las filas de su procedimiento.
        Assert.That(CType(Ayuda.Buscar(ficha, "uxcmbNivel"), LabelCombo).ComboBox.Items.Count, [Is].EqualTo(Ayuda.Consulta("up_fe_Tipos_Select", "@IdTipoDefinicion", 3).Rows.Count))
        RellenaFicha(ficha, "A900", "Acción de prueba")
        ' Assigning the sector with IdSectorPlanForcem 1 through the dialog is what makes the
        ' sector query below return exactly one row.
        Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(ficha, "uxbtnAsignar"), Sub(d) Ayuda.Elegir(d, "IdSectorPlanForcem", 1))
        Ayuda.Guardar(ficha)
        ' Reading back through the select procedure checks what was stored, not what the form
        ' shows.
        Dim guardada As DataTable = Ayuda.Consulta("up_fe_AccionesFormativas_Select", "@Codigo", "A900")
        Assert.That(guardada.Rows, Has.Count.EqualTo(1))
        Assert.That(guardada.Rows(0)("HorasPresenciales"), [Is].EqualTo(12))
        Dim sectores As DataTable = Ayuda.Consulta("up_fe_AccionesFormativas_SectoresPlanesForcem_Select", "@IdAccionFormativa", guardada.Rows(0)("IdAccionFormativa"))
        ' Code and name are joined with one space, so "01 General" means CodigoSector "01" plus
        ' Denominacion "General".
        Assert.That(sectores.Rows.Cast(Of DataRow)().Select(Function(f) f("CodigoSector") & " " & f("Denominacion")), [Is].EqualTo({"01 General"}))
        ' Sin elegir Latam se guarda como no Latam, y la lista (filtrada así al abrirse) la muestra.
        Ayuda.Busca(lista)
        Dim grid As DataGridView = CType(Ayuda.Miembro(lista, "uxgrd"), DataGridView)
        ' Single throws if A900 is missing or listed twice, so this also proves the search found
        ' the new action exactly once.
        Dim fila As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().Single(Function(f) CStr(f.Cells("uxColumnCodigo").Value) = "A900")

        ' Making a cell of that row current selects the row the Modificar button then opens.
        grid.CurrentCell = fila.Cells("uxColumnCodigo")
        ficha = Ayuda.Pulsar(lista, "uxToolStripButtonModificar")
        Assert.That(CType(Ayuda.Buscar(ficha, "uxtxtDenominacion"), TextBox).Text, [Is].EqualTo("Acción de prueba"))
        CType(Ayuda.Buscar(ficha, "uxtxtDenominacion"), TextBox).Text = "Acción cambiada"
        Ayuda.Guardar(ficha)
        Assert.That(Ayuda.Consulta("up_fe_AccionesFormativas_Select", "@Codigo", "A900").Rows(0)("Denominacion"), [Is].EqualTo("Acción cambiada"))
        ' The same DataGridViewRow object must show the new name, so saving has to refresh the
        ' existing grid row without a new search.
        Assert.That(fila.Cells("uxColumnDenominacion").Value, [Is].EqualTo("Acción cambiada"))

        ' Yes answers the delete confirmation; afterwards the select by code must come back empty.
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(lista, "uxToolStripButtonEliminar"))
        Assert.That(Ayuda.Consulta("up_fe_AccionesFormativas_Select", "@Codigo", "A900").Rows, [Is].Empty)
    End Sub

    <Test>
    Public Sub CodigoRepetidoSeRechaza()
        ' A001 already exists in the data, so saving a new action with that code must be refused.
        Dim ficha As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuAccionesFormativas"), "uxToolStripButtonNuevo")
        RellenaFicha(ficha, "A001", "Acción con código repetido")
        Ayuda.Guardar(ficha)
        ' The form stays open, the error provider flags the code box, and A001 still has one row,
        ' so no duplicate was written.
        Assert.That(ficha.IsDisposed, [Is].False)
        Assert.That(CType(Ayuda.Miembro(ficha, "uxErrorProvider"), ErrorProvider).GetError(Ayuda.Buscar(ficha, "uxtxtCodigo")), [Is].EqualTo("El código introducido ya existe."))
        Assert.That(Ayuda.Consulta("up_fe_AccionesFormativas_Select", "@Codigo", "A001").Rows, Has.Count.EqualTo(1))
    End Sub

    <Test>
    Public Sub AccionConCursosOCerradaNoSeEliminaNiSeModifica()
        ' The list opens positioned on action 1, which has courses. The refusal must be the only
        ' message, and the row must survive.
        Dim lista As Form = Ayuda.AbrirEnFila("uxMenuAccionesFormativas", "IdAccionFormativa", 1)
        Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(lista, "uxToolStripButtonEliminar"))
        Assert.That(mensajes, [Is].EqualTo({"No se puede eliminar la acción formativa ya que tiene cursos relacionados."}))
        Assert.That(Ayuda.Consulta("up_fe_AccionesFormativas_Select", "@Codigo", "A001").Rows, Has.Count.EqualTo(1))

        ' Action 2 is closed: both Modificar and Eliminar are refused with their own message, yet
        ' the closed-action button still opens the form.
        lista = Ayuda.AbrirEnFila("uxMenuAccionesFormativas", "IdAccionFormativa", 2)
        Assert.That(Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(lista, "uxToolStripButtonModificar")), [Is].EqualTo({"No se puede modificar la acción formativa ya que está cerrada."}))
        Assert.That(Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(lista, "uxToolStripButtonEliminar")), [Is].EqualTo({"No se puede eliminar la acción formativa ya que está cerrada."}))
        Assert.That(Ayuda.Pulsar(lista, "uxToolStripButtonModificarAccionCerrada"), [Is].InstanceOf(Of AccionesFormativasModiForm))
    End Sub

    <Test>
    Public Sub FiltroApagadoNoEnviaSuParametro()
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuAccionesFormativas")
        Dim filtro As FiltroText = CType(Ayuda.Buscar(lista, "uxfltCodigo"), FiltroText)
        Dim grid As DataGridView = CType(Ayuda.Miembro(lista, "uxgrd"), DataGridView)
        ' The search thread object is fetched once; its GestorParametros is read after each search
        ' to see which parameters were sent.
        Dim hilo As Object = Ayuda.Miembro(lista, "myThreadConsulta")
        filtro.Checked = True
        filtro.Valor = "A002"
        Ayuda.Busca(lista)
        ' With the filter checked, @Codigo is sent and only A002 matches, giving one row.
        Assert.That(CType(Ayuda.Miembro(hilo, "GestorParametros"), Datos.GestorParametros)("@Codigo"), [Is].Not.Null)
        Assert.That(grid.Rows.Count, [Is].EqualTo(1))
        filtro.Checked = False
        Ayuda.Busca(lista)
        ' Unchecking removes @Codigo altogether (Null, not an empty value), so the search returns
        ' more than one row.
        Assert.That(CType(Ayuda.Miembro(hilo, "GestorParametros"), Datos.GestorParametros)("@Codigo"), [Is].Null)
        Assert.That(grid.Rows.Count, [Is].GreaterThan(1))
    End Sub

    <Test>
    Public Sub DuplicarAnadeLaCopiaALaRejilla()
        Dim lista As Form = Ayuda.AbrirEnFila("uxMenuAccionesFormativas", "IdAccionFormativa", 1)
        Dim grid As DataGridView = CType(Ayuda.Miembro(lista, "uxgrd"), DataGridView)
        ' The count taken before duplicating lets both checks require exactly one extra row, in
        ' the grid and among stored non-Latam actions.
        Dim filas As Integer = grid.Rows.Count
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(lista, "uxToolStripDuplicar"))
        Assert.That(grid.Rows.Count, [Is].EqualTo(filas + 1))
        Assert.That(Ayuda.Consulta("up_fe_AccionesFormativas_Select", "@Latam", 0).Rows, Has.Count.EqualTo(filas + 1))
    End Sub

    ''' <summary>La ficha web se descarga en la carpeta elegida; sin ficha en el FTP, avisa del error.</summary>
    <TestCase(1, "A001", True)>
    <TestCase(2, "A002", False)>
    Public Sub FichaWebSeDescargaSiEstaEnElFtp(idAccion As Integer, codigo As String, enFtp As Boolean)
        ' Only the A001 case puts FichaA001.pdf on the FTP first; the A002 case runs with no such
        ' file there.
        If enFtp Then Ayuda.SubeAlFtp("Ficha" & codigo & ".pdf", Text.Encoding.UTF8.GetBytes("Ficha de " & codigo))
        ' A fresh folder means the destination file can only exist if this download wrote it.
        Dim destino As String = Path.Combine(Ayuda.CarpetaNueva("pruebasFE"), "Ficha" & codigo & ".pdf")
        Dim lista As Form = Ayuda.AbrirEnFila("uxMenuAccionesFormativas", "IdAccionFormativa", idAccion)
        Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(lista, "uxToolStripButtonDescargarFicha"), Ayuda.EligeArchivo(destino))
        Assert.That(mensajes, Has.Count.EqualTo(1))
        ' Either case yields exactly one message. Only the FTP case gives the success text and a
        ' file holding the uploaded content "Ficha de A001".
        Assert.That(mensajes(0) = "La descarga de la ficha se ha realizado.", [Is].EqualTo(enFtp))
        Assert.That(File.Exists(destino) AndAlso File.ReadAllText(destino) = "Ficha de " & codigo, [Is].EqualTo(enFtp))
    End Sub

    ''' <summary>La columna del estado en el FTP marca cada acción listada.</summary>
    <Test>
    Public Sub EstadoDeLasFichasEnElFtpSeMarcaEnLaRejilla()
        ' Only A001's ficha is uploaded, so A001 must show "Sí" on light green and A002 must show
        ' "No" on light salmon.
        Ayuda.SubeAlFtp("FichaA001.pdf", Text.Encoding.UTF8.GetBytes("Ficha de A001"))
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuAccionesFormativas")
        Ayuda.Busca(lista)
        ' The check runs only after its confirmation is answered Yes; the status column must be
        ' visible afterwards.
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(lista, "uxToolStripButtonComprobarEstadoFichasFtp"))
        Dim grid As DataGridView = CType(Ayuda.Miembro(lista, "uxgrd"), DataGridView)
        Dim estado As Func(Of String, DataGridViewCell) = Function(codigo) grid.Rows.Cast(Of DataGridViewRow)().First(Function(f) CStr(f.Cells("uxColumnCodigo").Value) = codigo).Cells("uxColumnFichaPackProOkEnFtp")
        Assert.That(grid.Columns("uxColumnFichaPackProOkEnFtp").Visible, [Is].True)
        Assert.That({estado("A001").Value, estado("A001").Style.BackColor}, [Is].EqualTo({"Sí", Drawing.Color.LightGreen}))
        Assert.That({estado("A002").Value, estado("A002").Style.BackColor}, [Is].EqualTo({"No", Drawing.Color.LightSalmon}))
    End Sub

    ''' <summary>
    ''' La ficha elegida en Pack Pro se sube al FTP al guardar la acción; si el FTP la
    ''' rechaza, se avisa del error. En ambos casos la ficha se cierra al terminar.
    ''' </summary>
    <TestCase("formacion", True)>
    <TestCase("mala", False)>
    Public Sub FichaElegidaSeSubeAlFtpAlGuardar(contrasena As String, subida As Boolean)
        ' A GUID in the name makes each upload name unique, so a file left by an earlier run
        ' cannot satisfy the existence check.
        Dim archivo As String = Path.Combine(Ayuda.CarpetaNueva("pruebasFE"), "Subida" & Guid.NewGuid().ToString("N") & ".pdf")
        File.WriteAllText(archivo, "Ficha subida")
        Dim ficha As Form = Ayuda.Pulsar(Ayuda.AbrirMenu("uxMenuAccionesFormativas"), "uxToolStripButtonNuevo")
        ' Codes A91 and A92 keep the two cases from clashing with each other or with A001.
        RellenaFicha(ficha, "A9" & If(subida, "1", "2"), "Acción con ficha")
        CType(Ayuda.Buscar(ficha, "uxTabControl"), TabControl).SelectedTab = CType(Ayuda.Buscar(ficha, "uxTabPageRedAgencias"), TabPage)
        Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(ficha, "uxbtnArchivoExaminar"), Ayuda.EligeArchivo(archivo))
        ' The password of the FTP record with @IdFTP 13 is set to the case's value, so "mala"
        ' makes the upload fail. Finally restores "formacion" even if saving throws, so later
        ' tests still reach the FTP.
        Datos.Execute("up_fx_FTP_Update", "@IdFTP", 13, "@Pswd", contrasena)
        Dim mensajes As List(Of String)
        Try
            mensajes = Ayuda.Contestar(DialogResult.Yes, Sub()
                                                             Ayuda.Pulsar(ficha, "uxbtnGuardar")
                                                             ' The test waits, with a limit of 20, for the form
                                                             ' to be disposed, because the form closes only after
                                                             ' the upload attempt ends.
                                                             Ayuda.EsperaA(Function() ficha.IsDisposed, 20)
                                                         End Sub)
        Finally
            Datos.Execute("up_fx_FTP_Update", "@IdFTP", 13, "@Pswd", "formacion")
        End Try
        Assert.That(ficha.IsDisposed, [Is].True)
        ' Two messages are expected; the second carries the upload outcome, and only a successful
        ' upload says the file was uploaded.
        Assert.That(mensajes, Has.Count.EqualTo(2))
        Assert.That(mensajes(1).Contains("fue subido correctamente al FTP"), [Is].EqualTo(subida))
        Assert.That(Actualizacion.ExisteCarpeta(Ayuda.DireccionFtp & Path.GetFileName(archivo)), [Is].EqualTo(subida))
        ' The file name is stored in NombreArchivoFichaAccionWeb in both cases, even when the FTP
        ' rejected the upload.
        Assert.That(Ayuda.Consulta("up_fe_AccionesFormativas_Select", "@Codigo", "A9" & If(subida, "1", "2")).Rows(0)("NombreArchivoFichaAccionWeb"), [Is].EqualTo(Path.GetFileName(archivo)))
    End Sub

    ''' <summary>La pestaña Plataforma lista los cursos del campus de la acción y guarda el elegido.</summary>
    <Test>
    Public Sub PlataformaDeLaAccionGuardaUnCursoDelCampus()
        ' Closed action 2 is opened through the closed-action button, because the plain Modificar
        ' button refuses it.
        Dim ficha As Form = Ayuda.Pulsar(Ayuda.AbrirEnFila("uxMenuAccionesFormativas", "IdAccionFormativa", 2), "uxToolStripButtonModificarAccionCerrada")
        CType(Ayuda.Buscar(ficha, "uxTabControl"), TabControl).SelectedTab = CType(Ayuda.Buscar(ficha, "uxTabPagePlataforma"), TabPage)
        Dim plataforma As Control = Ayuda.Buscar(ficha, "uxCursosPlataformaSelf")
        Dim cursos As ComboBox = CType(Ayuda.Buscar(plataforma, "uxcmbCursosPlataforma"), LabelCombo).ComboBox
        ' Exactly these two campus courses, in this order. Index 0 is "1101 - Ofimática básica",
        ' which must be stored as "Ofimática básica".
        Assert.That(cursos.Items.Cast(Of DataRowView)().Select(Function(f) f("NombreCursoCompleto")), [Is].EqualTo({"1101 - Ofimática básica", "1102 - Prevención de riesgos laborales"}))
        cursos.SelectedIndex = 0
        CType(Ayuda.Buscar(plataforma, "uxbtnAnadirCursoPlataforma"), Button).PerformClick()
        Ayuda.Guardar(ficha)
        Assert.That(Ayuda.Consulta("up_fe_AccionesFormativas_CursosPlataforma_Select", "IdAccionFormativa", 2).Rows.Cast(Of DataRow)().Select(Function(f) f("NombreCursoPlataforma")), [Is].EqualTo({"Ofimática básica"}))
    End Sub

    ''' <summary>Instancias de plataforma e-learning asignadas a la acción.</summary>
    <Test>
    Public Sub InstanciaDePlataformaSeAsignaALaAccion()
        ' For action 1, the instances window title must end with that action's name.
        Dim instancias As Form = Ayuda.Pulsar(Ayuda.AbrirEnFila("uxMenuAccionesFormativas", "IdAccionFormativa", 1), "uxToolStripPlataformasInstancias")
        Assert.That(instancias, [Is].InstanceOf(Of General.PlataformasElearningInstanciasAccionesForm))
        Assert.That(instancias.Text, Does.EndWith("Prevención de riesgos laborales"))
        Dim ficha As Form = Ayuda.Pulsar(instancias, "uxToolStripButtonNuevo")
        ' Single requires exactly one LabelCombo in the group box; value 1 must be the instance
        ' the grid then shows as "Campus".
        CType(Ayuda.Miembro(ficha, "uxgbx"), GroupBox).Controls.OfType(Of LabelCombo)().Single().Valor = 1
        Ayuda.Guardar(ficha)
        Dim grid As DataGridView = Ayuda.Busca(instancias)
        Assert.That(grid.Rows.Cast(Of DataGridViewRow)().Select(Function(f) f.Cells("uxColumnInstancia").Value), [Is].EqualTo({"Campus"}))
    End Sub

    ''' <summary>Lo estándar elegido se asigna a cada acción nueva.</summary>
    <TestCase("uxToolStripDocumentacionEstandar", "uxbtnBuscarDocumentacion", "uxpnlDocumentacion", 112, "IdDocumentacion")>
    <TestCase("uxToolStripDocumentosEstandar", "uxbtnBuscarDocumentos", "uxpnlDocumentos", 111, "IdDocumento")>
    Public Sub EstandarElegidoSeAsignaALaAccionNueva(boton As String, buscar As String, panel As String, idTipo As Integer, columna As String)
        Dim lista As Form = Ayuda.AbrirMenu("uxMenuAccionesFormativas")
        Dim estandar As Form = Ayuda.Pulsar(lista, boton)
        Ayuda.Pulsar(estandar, buscar)
        Dim asignacion As PanelAsignacion = CType(Ayuda.Buscar(estandar, panel), PanelAsignacion)
        ' The id of the first available row is remembered before assigning it; afterwards it must
        ' no longer be among the available rows.
        Dim elegido As Object = asignacion.DataTableDisponibles.Rows(0)(columna)
        asignacion.GridDisponibles.Rows(0).Selected = True
        asignacion.Asignar()
        Assert.That(asignacion.DataTableDisponibles.Rows.Cast(Of DataRow)().Select(Function(f) f(columna)), Has.No.Member(elegido))
        Ayuda.Guardar(estandar)
        ' After saving, the assigned list for the case's idTipo must hold only the chosen id.
        Assert.That(Ayuda.Consulta("up_fe_DocumentosDocumentacionEstandar_Select_Asignadas", "@IdTipo", idTipo).Rows.Cast(Of DataRow)().Select(Function(f) f(columna)), [Is].EqualTo({elegido}))

        Dim ficha As Form = Ayuda.Pulsar(lista, "uxToolStripButtonNuevo")
        ' A new action form must start with that standard already assigned in the same panel.
        Assert.That(CType(Ayuda.Buscar(ficha, panel), PanelAsignacion).DataTableAsignados.Rows.Cast(Of DataRow)().Select(Function(f) f(columna)), [Is].EqualTo({elegido}))
    End Sub

End Class
