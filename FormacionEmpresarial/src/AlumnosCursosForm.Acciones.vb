' Gives a search form over students' course enrolments its actions. Busqueda turns the checked
' filter controls into named parameters and a readable filter description, then starts
' myThreadConsulta; the FinBusqueda handler takes the thread's DataTable into myDataTable and
' fills uxgrd. The other handlers read the grid's current row and either open related forms as MDI
' children of the main form or call platform enrolment and drop routines. ActualizaGrid re-reads a
' single enrolment after a change, so myDataTable and the grid stay in step without running the
' whole search again.
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.Datos
Imports Recursos.Comun.Threads
Imports Recursos.Declaraciones
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports CompartidoFormacionEmpresarial.Modulo
Imports RecursosFE.ComunFE
Partial Public Class AlumnosCursosForm
    Inherits GalvaraFormBusqueda
    Implements IFormularioBusquedaRefrescable

#Region "Declaraciones"

#End Region

    ''' <summary>
    ''' Filters are rebuilt only while the query thread is idle. When it is busy, the parameters
    ''' from the earlier call stay in place. When myThreadConsulta is Nothing, nothing happens at
    ''' all.
    ''' </summary>
    Private Sub Busqueda()
        Dim Filtros As New GestorParametros
        Try
            If Not myThreadConsulta Is Nothing Then
                If myThreadConsulta.Estado = ThreadConsulta.EstadoThread.NoEjecutandose Then
                    Filtros = New GestorParametros

                    ' The progress bar is given a starting value of 10 before the filters are
                    ' collected.
                    uxToolStripProgressBar.Value = 10
                    ' The filter description must be reset before CogeInformacionFiltros and each
                    ' CreaCadenaFiltro call add to uxToolStripStatusLabelFiltro.Text. Without the
                    ' reset, the label would pile up text from earlier searches.
                    InicializaCadenaFiltro(uxToolStripStatusLabelFiltro.Text)
                    CogeInformacionFiltros(Me.GroupBoxFiltros, Filtros, uxToolStripStatusLabelFiltro.Text)
                    With Me.uxFiltroCursos
                        ' A non-zero iIdCursoAlumno narrows the search to one enrolment.
                        ' DatosAlumnos sets it on a docked copy of this form. The year box is
                        ' unchecked here, before the @Año test further down, so a year filter can
                        ' never hide that enrolment.
                        If iIdCursoAlumno <> 0 Then
                            Filtros.Add("@IdCursoAlumno", iIdCursoAlumno)
                            .CheckBoxAño.Checked = False
                        End If
                        If .CheckBoxCodigoAccion.Checked Then
                            Filtros.Add("@CodigoAccion", .TextBoxCodigoAccion.Text)
                            CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxCodigoAccion, .TextBoxCodigoAccion, CadenaArgs.Ninguno)
                        End If
                        If .CheckBoxCodigoCurso.Checked Then
                            Filtros.Add("@Codigo", .TextBoxCodigoCurso.Text)
                            CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxCodigoCurso, .TextBoxCodigoCurso, CadenaArgs.Ninguno)
                        End If
                        ' The year goes to the query as raw text. CadenaArgs.Numerico only affects
                        ' how it is written in the filter description.
                        If .CheckBoxAño.Checked Then
                            Filtros.Add("@Año", .TextBoxAño.Text)
                            CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxAño, .TextBoxAño, CadenaArgs.Numerico)
                        End If
                        If .CheckBoxDenominacion.Checked Then
                            Filtros.Add("@Denominacion", .TextBoxDenominacion.Text)
                            CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxDenominacion, .TextBoxDenominacion, CadenaArgs.Ninguno)
                        End If
                        ' Each date filter sends both bounds together, taken from the two pickers'
                        ' Value. For example, ticking FechaInicio with pickers set to 1 March and
                        ' 31 March adds @FechaInicioDesde and @FechaInicioHasta with those two
                        ' dates.
                        If .CheckBoxFechaInicio.Checked Then
                            Filtros.Add("@FechaInicioDesde", .DateTimePickerFechaInicioDesde.Value)
                            Filtros.Add("@FechaInicioHasta", .DateTimePickerFechaInicioHasta.Value)
                            CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxFechaInicio, .DateTimePickerFechaInicioDesde, .DateTimePickerFechaInicioHasta)
                        End If
                        If .CheckBoxFechaFin.Checked Then
                            Filtros.Add("@FechaFinDesde", .DateTimePickerFechaFinDesde.Value)
                            Filtros.Add("@FechaFinHasta", .DateTimePickerFechaFinHasta.Value)
                            CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxFechaFin, .DateTimePickerFechaFinDesde, .DateTimePickerFechaFinHasta)
                        End If
                        If .CheckBoxFechaComunicacionFTFE.Checked Then
                            Filtros.Add("@FechaComunicacionFTFEDesde", .DateTimePickerFechaComunicacionFTFEDesde.Value)
                            Filtros.Add("@FechaComunicacionFTFEHasta", .DateTimePickerFechaComunicacionFTFEHasta.Value)
                            CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxFechaComunicacionFTFE, .DateTimePickerFechaComunicacionFTFEDesde, .DateTimePickerFechaComunicacionFTFEHasta)
                        End If
                        ' Combo-based filters send SelectedValue, the bound key, rather than the
                        ' text shown to the user.
                        If .CheckBoxBonificado.Checked Then
                            Filtros.Add("@IdTipoBonificacion", .ComboBoxBonificado.SelectedValue)
                            CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxBonificado, .ComboBoxBonificado)
                        End If
                        If .CheckBoxFechaBonificado.Checked Then
                            Filtros.Add("@FechaBonificadoDesde", .DateTimePickerFechaBonificadoDesde.Value)
                            Filtros.Add("@FechaBonificadoHasta", .DateTimePickerFechaBonificadoHasta.Value)
                            CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxFechaBonificado, .DateTimePickerFechaBonificadoDesde, .DateTimePickerFechaBonificadoHasta)
                        End If
                        If .CheckBoxDelegacion.Checked Then
                            Filtros.Add("@IdDelegacion", .ComboBoxDelegacion.SelectedValue)
                            CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxDelegacion, .ComboBoxDelegacion)
                        End If
                        If .CheckBoxEntidadImpartidora.Checked Then
                            Filtros.Add("@IdEntidadImpartidora", .ComboBoxEntidadImpartidora.SelectedValue)
                            CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxEntidadImpartidora, .ComboBoxEntidadImpartidora)
                        End If
                        If .CheckBoxTipoProducto.Checked Then
                            ' Multi-select list filters are sent as one comma-separated string
                            ' built by CreaListaEnteros, under a plural parameter name such as
                            ' @IdsTipoProducto.
                            Filtros.Add("@IdsTipoProducto", CreaListaEnteros(.ListBoxTipoProducto, ","))
                            CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxTipoProducto, .ListBoxTipoProducto)
                        End If
                        If .CheckBoxEstado.Checked Then
                            Filtros.Add("@IdsTipoEstado", CreaListaEnteros(.ListBoxEstado, ","))
                            CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxEstado, .ListBoxEstado)
                        End If
                        If .CheckBoxModalidad.Checked Then
                            Filtros.Add("@IdsTipoModalidad", CreaListaEnteros(.ListBoxModalidad, ","))
                            CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxModalidad, .ListBoxModalidad)
                        End If
                        If .CheckBoxAgrupacion.Checked Then
                            Filtros.Add("@IdAgrupacion", .ComboBoxAgrupacion.SelectedValue)
                            CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxAgrupacion, .ComboBoxAgrupacion)
                        End If
                    End With
                    ' The parameter set is handed to the thread only after every filter has been
                    ' added, and the description is closed off right after.
                    myThreadConsulta.GestorParametros = Filtros
                    FinalizaCadenaFiltro(uxToolStripStatusLabelFiltro.Text)
                End If
                ' Ejecuta is called whenever the thread object exists, whether or not new
                ' parameters were set above.
                myThreadConsulta.Ejecuta()
            End If
        Catch ex As Exception
            ' Exceptions are logged and not rethrown, so a failed search leaves the grid as it
            ' was.
            Log(ex, Me)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the course documentation form for the selected enrolment. The enrolment id is read
    ''' from the column named by NombreIdRegistro.
    ''' </summary>
    Private Sub VerDocumentacion(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Row As DataRow

        Try
            Row = CogeRegistroActual(uxgrd)
            If Row Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Ver documentación")
            Else
                ' myModiForm is a shared field, so it always points at the most recently opened
                ' documentation form.
                myModiForm = New CursosAlumnosDocentesForm
                myModiForm.IdCurso = Row("IdCurso")
                myModiForm.IdCursoAlumno = Row(NombreIdRegistro)
                myModiForm.Modo = CursosAlumnosDocentesForm.ModoFormulario.Documentacion
                myModiForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
                ' The enrolment id is added to ColeccionIds before the form is shown.
                ColeccionIds.Add(myModiForm.IdCursoAlumno)
                myModiForm.Show()
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub
    Private Sub Salir(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub Filtrar(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Toggles the filter group box against the grid.
        AlternarFiltros(uxGroupBoxFiltros, uxgrd, Nothing)
    End Sub
    Private Sub Buscar(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Busqueda()
        ' TypeName gives the runtime class name of the sender. So only a search started from a
        ' toolbar button hides a visible filter panel afterwards; searches started from menus or
        ' from code leave it open.
        If uxGroupBoxFiltros.Visible And TypeName(sender) = "ToolStripButton" Then
            Filtrar(Me, New System.EventArgs)
        End If
    End Sub
    ''' <summary>
    ''' Builds the companion forms and hands them to DatosAlumnosModiForm, which owns showing them.
    ''' Only DatosAlumnosModiForm is shown here.
    ''' </summary>
    Private Sub DatosAlumnos(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim DatosAlumnosModiForm As New CompartidoFormacionEmpresarial.DatosAlumnosModiForm
        Dim DocumentacionCursoModiForm As New CursosAlumnosDocentesForm
        Dim DocumentacionAlumnoForm As New AlumnosCursosForm
        Dim LlamadasModiForm As New LlamadasModiForm
        Dim Row As DataRow
        Try
            Row = CogeRegistroActual(uxgrd)
            If Row Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Datos de alumnos")
            Else
                DocumentacionCursoModiForm.Modo = CursosAlumnosDocentesForm.ModoFormulario.Documentacion
                DocumentacionCursoModiForm.IdCurso = Row("IdCurso")
                DocumentacionCursoModiForm.IdCursoAlumno = Row("IdCursoAlumno")
                ' The nested AlumnosCursosForm gets the enrolment id, so its own Busqueda
                ' restricts the results to this one enrolment.
                DocumentacionAlumnoForm.iIdCursoAlumno = Row("IdCursoAlumno")
                DocumentacionAlumnoForm.FormularioAcoplado = True
                DatosAlumnosModiForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
                DatosAlumnosModiForm.Id = Row("IdAlumno")
                DatosAlumnosModiForm.IdCurso = Row("IdCurso")
                DatosAlumnosModiForm.IdCursoAlumno = Row("IdCursoAlumno")
                DatosAlumnosModiForm.IdAlumnoPlataforma = Row("IdAlumnoPlataforma")
                DatosAlumnosModiForm.DocumentacionCursoForm = DocumentacionCursoModiForm
                DatosAlumnosModiForm.LlamadasModiForm = LlamadasModiForm
                DatosAlumnosModiForm.DocumentacionAlumnoForm = DocumentacionAlumnoForm
                DatosAlumnosModiForm.Show()
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub
    Private Sub MatricularAlumno(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Row As DataRow
        ' The current row only decides whether the call goes ahead. The id list sent to
        ' MatriculaAlumnosPlataforma is built by CreaListaEnteros from the grid's IdCursoAlumno
        ' column. This handler has no Try block, so exceptions pass to the caller.
        Row = CogeRegistroActual(Me.uxgrd)
        If Not Row Is Nothing Then
            MatriculaAlumnosPlataforma(CreaListaEnteros(Me.uxgrd, "IdCursoAlumno", ","))
        Else
            MsgBox("Por favor, seleccione un registro", MsgBoxStyle.Information, "Atención")
        End If
    End Sub
    Private Sub DesmatricularAlumno(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Row As DataRow
        Row = CogeRegistroActual(Me.uxgrd)
        If Not Row Is Nothing Then
            ' Only the current row's IdCursoAlumno is dropped from the platform. BajaAlumno also
            ' calls this handler.
            DesmatriculaAlumnosPlataforma(Row("IdCursoAlumno"))
        Else
            MsgBox("Por favor, seleccione un registro", MsgBoxStyle.Information, "Atención")
        End If
    End Sub
    Private Sub CambiarContrasenaAlumno(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Row As DataRow
        Dim frm As CambiarContrasenaPlataformaForm

        Row = CogeRegistroActual(Me.uxgrd)
        If Not Row Is Nothing Then
            ' A null IdVirtualiaAlumno is treated as the student not being on the platform, so
            ' there is no platform password to change.
            If Row.IsNull("IdVirtualiaAlumno") Then
                MsgBox("El alumno seleccionado no está introducido en la plataforma.", MsgBoxStyle.Information, "Atención")
            Else
                frm = New CambiarContrasenaPlataformaForm
                frm.IdAlumno = Row("IdAlumno")
                frm.IdVirtualiaAlumno = Row("IdVirtualiaAlumno")
                ' The dialog is modal, so this form waits until the password dialog is closed.
                frm.ShowDialog()
            End If
        Else
            MsgBox("Por favor seleccione un alumno.", MsgBoxStyle.Information, "Atención")
        End If
    End Sub
    Private Sub CambiarEstado(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub AltaDocente(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub VerIncidencias(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Método disparado por el menú contextual para lanzar la ventana de Incidencias 
        'referente al alumno del curso seleccionado

        Dim Row As DataRow
        Dim IncidenciasForm As New IncidenciasForm
        Try
            Row = CogeRegistroActual(Me.uxgrd)
            If Row Is Nothing Then
                MsgBox("Por favor seleccione un registro.", MsgBoxStyle.Information, "Ver incidencias")
            Else
                IncidenciasForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
                IncidenciasForm.Text = "Incidencias de alumnos de cursos"
                ' Incidents are opened with relation type AlumnoPlataforma, keyed by the enrolment
                ' id in the NombreIdRegistro column.
                IncidenciasForm.IdTipoRelacion = TiposRelacion.AlumnoPlataforma
                IncidenciasForm.IdCursoAlumno = Row(NombreIdRegistro)
                IncidenciasForm.Show()
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub
    Private Sub BajaAlumno(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Row As DataRow
        Try
            Row = CogeRegistroActual(Me.uxgrd)
            If Row Is Nothing Then
                MsgBox("Por favor seleccione un registro.", MsgBoxStyle.Information, "Baja de alumno")
            Else
                ' BajaAlumno is called first. If it returns True, the code goes straight to the
                ' grid refresh. If it returns False, the user is asked to confirm a drop from the
                ' platform, and then BajaAlumno is called once more. A second False shows a
                ' warning and leaves without refreshing the grid.
                Dim bYaBaja As Boolean = RecursosFE.ComunFE.Datos.BajaAlumno(Row("IdCursoAlumno"))
                If Not bYaBaja Then
                    'aun esta matriculado en la plataforma
                    If MsgBox("Se va a desmatricular al alumno, ¿desea continuar?", MsgBoxStyle.YesNo, "Baja de alumno") = MsgBoxResult.Yes Then
                        ' The same sender and arguments are passed on, so DesmatricularAlumno
                        ' reads the grid's current row again and acts on its IdCursoAlumno.
                        DesmatricularAlumno(sender, e)
                        'Volvemos a ejecutar la funcion para marcarlo como baja
                        If Not RecursosFE.ComunFE.Datos.BajaAlumno(Row("IdCursoAlumno")) Then
                            MsgBox("No se ha podido dar de baja al alumno.", MsgBoxStyle.Exclamation, "Baja de alumno")
                            Exit Sub
                        End If
                    Else
                        ' Declining the confirmation ends the handler with no changes and no grid
                        ' refresh.
                        Exit Sub
                    End If
                End If
                ' The row is already in myDataTable, so ActualizaGrid takes its update branch and
                ' overwrites the row with fresh data.
                ActualizaGrid(Row("IdCursoAlumno"))
                MsgBox("Se ha dado de baja al alumno.", MsgBoxStyle.Information, "Atención")

            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub
    ''' <summary>
    ''' Works like VerIncidencias but opens the alerts form, with the same relation type and the
    ''' same enrolment key.
    ''' </summary>
    Private Sub VerAlertas(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Row As DataRow
        Dim AlertasForm As New AlertasForm

        Try
            Row = CogeRegistroActual(Me.uxgrd)
            If Row Is Nothing Then
                MsgBox("Por favor seleccione un registro.", MsgBoxStyle.Information, "Ver alertas")
            Else
                AlertasForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
                AlertasForm.Text = "Alertas de alumnos de cursos"
                AlertasForm.IdTipoRelacion = TiposRelacion.AlumnoPlataforma
                AlertasForm.IdCursoAlumno = Row(NombreIdRegistro)
                AlertasForm.Show()
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub
    ''' <summary>
    ''' Opens the calls list for the selected enrolment, keyed by the IdCursoAlumno column.
    ''' </summary>
    Private Sub Llamadas(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Row As DataRow
        Dim LlamadasForm As New LlamadasForm

        Try
            Row = CogeRegistroActual(Me.uxgrd)
            If Row Is Nothing Then
                MsgBox("Por favor seleccione un registro.", MsgBoxStyle.Information, "Llamadas")
            Else
                LlamadasForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
                LlamadasForm.IdCursoAlumno = Row("IdCursoAlumno")
                LlamadasForm.Show()
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub
    ''' <summary>
    ''' Looks up id in myDataTable's NombreIdRegistro column. A missing row is fetched through
    ''' ProcSelect and added; a present row is re-read and overwritten in place. In both branches
    ''' ProcSelect must return at least one row, because Rows(0) is read without a check.
    ''' </summary>
    Public Overrides Sub ActualizaGrid(ByRef id As Integer)
        Dim ModiRow As DataRow
        Dim NewDataTable As DataTable
        ModiRow = CompruebaValorRegistro(myDataTable, NombreIdRegistro, id)
        If ModiRow Is Nothing Then 'El registro ha sido añadido
            Me.Cursor = Cursors.WaitCursor
            NewDataTable = [Select](ProcSelect, NombreId, CStr(id))
            ' With an empty table, the fetched table replaces myDataTable and is bound to uxgrd
            ' through CargaGrid. Otherwise only the first fetched row is copied in, and the
            ' existing binding is kept.
            If myDataTable.Rows.Count = 0 Then
                myDataTable = NewDataTable
                CargaGrid(myDataTable, Me.uxgrd)
            Else
                myDataTable.ImportRow(NewDataTable.Rows(0))
            End If
            ActualizaContador()
            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = Cursors.WaitCursor
            NewDataTable = [Select](ProcSelect, NombreId, CStr(ModiRow(NombreIdRegistro)))
            ' The fresh table is formatted like the grid's data before its values are copied.
            ' Assigning ItemArray keeps the same DataRow object, so the row stays where it is in
            ' the grid. The copy needs both tables to have the same columns in the same order.
            FormateaDataTable(NewDataTable, Me.uxgrd)
            ModiRow.ItemArray = NewDataTable.Rows(0).ItemArray
            Me.Cursor = Cursors.Default
        End If
    End Sub
    Public Overrides Sub ActualizaContador()
        ' With 25 rows in myDataTable, for example, the label reads "Mostrando 25 registro(s)".
        uxToolStripStatusLabelRegistros.Text = "Mostrando " & myDataTable.Rows.Count & " registro(s)"
    End Sub
    ''' <summary>
    ''' Runs when myThreadConsulta raises FinBusqueda. The thread's DataTable becomes myDataTable,
    ''' which ActualizaGrid and ActualizaContador later work on.
    ''' </summary>
    Public Overrides Sub ThreadConsulta_FinBusqueda(ByVal sender As Object, ByVal e As System.EventArgs) Handles myThreadConsulta.FinBusqueda
        myDataTable = myThreadConsulta.DataTable
        CargarPivotAlumnos()
        ' Formatting runs after CargarPivotAlumnos, so columns are sized to fit every cell and
        ' sort automatically in whatever that call left in uxgrd.
        FormatoRapidoGrid(uxgrd, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.Automatic)
    End Sub

End Class
