' A course list for picking a course, filtered by formative action and product type, from which
' the user can create, view or assign a course. On Load, the form either shows a table the caller
' already supplied through DataTableCursos, or starts a query on ThreadConsulta; when that query
' finishes, FinBusqueda takes its table and colours the grid. AsignarCurso stores the chosen row's
' IdCurso and closes the form, so the caller reads IdCurso after the form closes. ActualizaGrid
' refreshes or adds one row by id, without running the whole query again.
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.Threads
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.Datos
Imports Recursos.Comun
Public Class CursosPresupuestosForm

#Region " Atributos "

    Enum ModoFormulario
        Normal = 0
        Documentacion = 1
        ImpresionDocumentos = 2
        ImpresionDiplomas = 3
    End Enum

    ''' <summary>
    ''' Backing table for DataTableCursos. If the caller fills it before Load, no query runs. After
    ''' a query finishes, it is replaced by the thread's result table.
    ''' </summary>
    Private myDataTable As New DataTable
    ''' <summary>
    ''' Declared WithEvents so that ThreadConsulta_FinBusqueda can handle its FinBusqueda event.
    ''' </summary>
    Private WithEvents myThreadConsulta As ThreadConsulta
    Private WithEvents myModiForm As CursosModiForm

    ''' <summary>
    ''' Set only by AsignarCurso. If the form closes another way, it keeps whatever value it had
    ''' before (0 unless the caller set it).
    ''' </summary>
    Private iIdCurso As Integer
    Private iIdAccionFormativa As Integer
    Private iIdCliente As Integer
    Private iIdTipoProducto As Integer
    Private _IdPersonalTecnicoGestion As Integer

#End Region

#Region " Propiedades "

    Public Property IdCurso() As Integer
        Get
            Return iIdCurso
        End Get
        Set(ByVal Value As Integer)
            iIdCurso = Value
        End Set
    End Property

    Public Property IdAccionFormativa() As Integer
        Get
            Return iIdAccionFormativa
        End Get
        Set(ByVal Value As Integer)
            iIdAccionFormativa = Value
        End Set
    End Property

    Public Property IdCliente() As Integer
        Get
            Return iIdCliente
        End Get
        Set(ByVal Value As Integer)
            iIdCliente = Value
        End Set
    End Property

    Public Property IdTipoProducto() As Integer
        Get
            Return iIdTipoProducto
        End Get
        Set(ByVal Value As Integer)
            iIdTipoProducto = Value
        End Set
    End Property
    Public Property IdPersonalTecnicoGestion() As Integer
        Get
            Return _IdPersonalTecnicoGestion
        End Get
        Set(ByVal Value As Integer)
            _IdPersonalTecnicoGestion = Value
        End Set
    End Property
    ''' <summary>
    ''' Filling this before the form is shown makes Load display the rows directly instead of
    ''' querying.
    ''' </summary>
    Public Property DataTableCursos() As DataTable
        Get
            Return myDataTable
        End Get
        Set(ByVal value As DataTable)
            myDataTable = value
        End Set
    End Property
#End Region

#Region " Métodos para eventos "

    ''' <summary>
    ''' Opens the edit form for a new record, so Id is 0. Both handlers are attached before
    ''' ShowDialog because the dialog is modal and its events fire before ShowDialog returns.
    ''' </summary>
    Private Sub Nuevo(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)

        Try
            myModiForm = New CursosModiForm
            AddHandler myModiForm.FinGuardado, AddressOf ModiForm_FinGuardado_Nuevo

            AddHandler myModiForm.FormClosed, AddressOf ModiForm_FormClosed
            myModiForm.Id = 0
            myModiForm.IdTipoProducto = iIdTipoProducto
            myModiForm.IdAccionFormativa = iIdAccionFormativa
            myModiForm.IdPersonalTecnicoGestion = Me.IdPersonalTecnicoGestion
            ' Marks the edit form as opened from this list.
            myModiForm.LlamadoDesdePresupuestos = True
            myModiForm.ShowDialog()
        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the edit form read-only for the selected row, using the id found in the
    ''' NombreIdRegistro column.
    ''' </summary>
    Private Sub Ver(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)

        Dim row As DataRow
        Try
            row = CogeRegistroActual(uxgrd)

            If row Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Ver")
                Exit Sub
            End If

            myModiForm = New CursosModiForm
            AddHandler myModiForm.FormClosed, AddressOf ModiForm_FormClosed
            myModiForm.Id = row.Item(NombreIdRegistro)
            myModiForm.ModoVer = True
            ColeccionIds.Add(myModiForm.Id)
            myModiForm.ShowDialog()
        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    Private Sub Salir(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)

        Me.Close()

    End Sub
    ''' <summary>
    ''' El método dará por asignado el curso seleccionado.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub AsignarCurso(ByVal sender As Object, ByVal e As EventArgs)

        Try

            ' With no current row, a message is shown and nothing is assigned, so IdCurso keeps
            ' its previous value.
            Dim r As DataRow = CogeRegistroActual(uxgrd)

            If r Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Asignar sector")
                Exit Sub
            End If

            ' Reads the column named IdCurso directly, not through NombreIdRegistro as Ver does.
            iIdCurso = r("IdCurso")

            ' Closes the form once the id is stored, so the caller can read IdCurso afterwards.
            Salir(Me, EventArgs.Empty)

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

#End Region

#Region " Métodos comunes a todos los formularios "

    Private Sub PlantillaForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Try

            ' The query thread writes into myDataTable and reports progress and the record count
            ' through the controls assigned below.
            myThreadConsulta = New ThreadConsulta(Me, ProcSelect, myDataTable)

            myThreadConsulta.DataGridView = uxgrd
            myThreadConsulta.ToolStripProgressBar = uxToolStripProgressBar
            myThreadConsulta.ToolStripStatusLabel = uxToolStripStatusLabelRegistros
            myThreadConsulta.FormatearColumnas = True


            AddHandler uxToolStripButtonNuevo.Click, AddressOf Nuevo
            AddHandler uxToolStripButtonVer.Click, AddressOf Ver
            AddHandler uxToolStripButtonSalir.Click, AddressOf Salir
            AddHandler uxToolStripButtonAsignar.Click, AddressOf AsignarCurso
            uxToolStripButtonNuevo.Tag = New EventHandler(AddressOf Nuevo)
            uxToolStripButtonVer.Tag = New EventHandler(AddressOf Ver)
            uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
            uxToolStripButtonAsignar.Tag = New EventHandler(AddressOf AsignarCurso)

            ' A preloaded table is bound and coloured here, because no query runs on this path and
            ' FinBusqueda never fires to call PintarGrid.
            If myDataTable.Rows.Count > 0 Then
                CargaGrid(myDataTable, uxgrd)
                FormatoRapidoGrid(uxgrd)
                PintarGrid()
            Else
                Busqueda()
            End If

            InicializaFormulario(Me)

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Runs the list query on the background thread. Its result arrives later through
    ''' ThreadConsulta_FinBusqueda.
    ''' </summary>
    Private Sub Busqueda()

        Dim gp As New GestorParametros

        Try

            ' Parameters are rebuilt only when the thread is ready to run. In any other state,
            ' Ejecuta is called with the parameters it already holds.
            If myThreadConsulta.Estado = ThreadConsulta.EstadoThread.PreparadoParaEjecutar Then

                gp = New GestorParametros

                uxToolStripProgressBar.Value = 10
                InicializaCadenaFiltro(uxToolStripStatusLabelFiltro.Text)
                gp.Add("@IdAccionFormativa", iIdAccionFormativa)
                gp.Add("@IdTipoProducto", iIdTipoProducto)
                ' Start-date range from 1 January 1900 to now. Day and month are both 01, so the
                ' string parses the same under either day-month order.
                gp.Add("@FechaInicioDesde", CDate("01/01/1900"))
                gp.Add("@FechaInicioHasta", Date.Now)
                myThreadConsulta.GestorParametros = gp
                FinalizaCadenaFiltro(uxToolStripStatusLabelFiltro.Text)
            End If

            myThreadConsulta.Ejecuta()

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Refreshes one record after an edit. If the id is not in the table, the row is fetched and
    ''' appended; for example, with 10 rows loaded, the counter becomes "Mostrando 11 registro(s)".
    ''' If the table is empty, the fetched table replaces it and is bound to the grid.
    ''' </summary>
    Public Overrides Sub ActualizaGrid(ByRef id As Integer)

        Try

            Dim row As DataRow = CompruebaValorRegistro(myDataTable, NombreIdRegistro, CStr(id))
            Dim dt As DataTable

            If row Is Nothing Then

                Cursor = Cursors.WaitCursor

                dt = [Select](ProcSelect, NombreId, CStr(id))

                If myDataTable.Rows.Count = 0 Then
                    myDataTable = dt
                    CargaGrid(myDataTable, uxgrd)
                Else
                    myDataTable.ImportRow(dt.Rows(0))
                End If

                ActualizaContador()

                Cursor = Cursors.Default

            Else

                Cursor = Cursors.WaitCursor

                dt = [Select](ProcSelect, NombreId, CStr(row(NombreIdRegistro)))

                ' The fetched table is formatted like the grid before its values are copied over
                ' the existing row in place.
                FormateaDataTable(dt, uxgrd)

                row.ItemArray = dt.Rows(0).ItemArray

                Cursor = Cursors.Default

            End If

        Catch
            Cursor = Cursors.Default
        End Try

    End Sub

    Public Overrides Sub ActualizaContador()

        uxToolStripStatusLabelRegistros.Text = "Mostrando " & _
        myDataTable.Rows.Count & " registro(s)"

    End Sub

    ''' <summary>
    ''' Se lanza al finalizar la búsqueda de datos en Grid al objeto 
    ''' <see cref="myThreadConsulta">myThreadConsulta</see> 
    ''' que se instancia durante la carga de los controles.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>Permisos de acceso: 
    ''' Cualquier persona con acceso a la funcionalidad.
    ''' Después llama a PintarGrid que pinta los estados de las filas con
    ''' documentación o no</remarks>
    Public Overrides Sub ThreadConsulta_FinBusqueda(ByVal sender As Object, ByVal e As System.EventArgs) Handles myThreadConsulta.FinBusqueda

        ' Keeps the form's table reference pointing at the table the query produced, so later
        ' ActualizaGrid and ActualizaContador calls use the current data.
        myDataTable = myThreadConsulta.DataTable
        FormatoRapidoGrid(uxgrd)
        PintarGrid()

    End Sub

    ''' <summary>
    ''' Colours each row's pending-documentation cell by its exact text: "No" becomes light green
    ''' and "Sí" becomes light salmon. A null value is read as an empty string, so null cells and
    ''' any other text keep their existing colour.
    ''' </summary>
    Public Sub PintarGrid()

        Dim row As DataGridViewRow

        Try

            ' Layout is suspended so the grid is not laid out again for every cell whose colour
            ' changes; ResumeLayout runs once after the loop.
            uxgrd.SuspendLayout()

            For Each row In uxgrd.Rows
                If IsNull(row.Cells("uxColumnDocumentacionPendiente").Value, String.Empty) = "No" Then
                    row.Cells("uxColumnDocumentacionPendiente").Style.BackColor = Color.LightGreen
                ElseIf IsNull(row.Cells("uxColumnDocumentacionPendiente").Value, String.Empty) = "Sí" Then
                    row.Cells("uxColumnDocumentacionPendiente").Style.BackColor = Color.LightSalmon
                End If
            Next

            uxgrd.ResumeLayout()

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

#End Region

End Class
