' Loads and shows a student's course activity for one of two platforms, chosen in
' uxcmbDatosAplicacion. ActualizaCursosFEMP and ActualizaCursosFG each fetch that platform's
' course list for the student. When the FEMP list finishes loading, its handler re-selects the
' previous course and calls ActualizaDatos. ActualizaDatos reads the current course row into
' iIdCurso and iIdCursoAlumno, then starts one ThreadConsulta query per detail grid, picking the
' up_fx_ or up_fe_ stored procedure by platform. Each query's FinBusqueda handler keeps the
' returned DataTable in its field and formats its grid; the exam summary boxes are filled
' synchronously instead.
#Region " Imports "

Imports Recursos
Imports System.Data.SqlClient
Imports Recursos.Recursos_FG
Imports Recursos.Declaraciones.FuncionesAuxiliares
Imports Recursos.Recursos_SSIS
Imports RecursosFE
Imports Recursos.RecursosStrings

#End Region

Partial Public Class DatosAlumnosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

#Region " Métodos "

    ''' <summary>
    ''' Refreshes every detail grid and the exam summary for the course selected in the visible
    ''' course grid. The course ids are taken from that row before any query starts, because each
    ''' query builds its parameters from iIdCurso, iIdCursoAlumno and iIdAlumnoPlataforma at that
    ''' moment. Errors are logged, not raised.
    ''' </summary>
    Private Sub ActualizaDatos()
        Try
            Me.Cursor = Cursors.WaitCursor

            'Pones el porcentaje de exámenes realizados no SCORM a 0 por si hiciera una búsqueda y resultara vacío, que no aparezca el valor que había anteriormente
            Comun.ControlUX.PonerValor(0, uxtxtPorcentajeExamenesNoScorm)
            'Pones el porcentaje de exámenes realizados SCORM a 0 por si hiciera una búsqueda y resultara vacío, que no aparezca el valor que había anteriormente
            Comun.ControlUX.PonerValor(0, uxtxtPorcentajeExamenesScorm)
            'Pones el total de exámenes realizados a 0 por si hiciera una búsqueda y resultara vacío, que no aparezca el valor que había anteriormente
            Comun.ControlUX.PonerValor(0, uxtxtTotalExamenesCurso)
            'Pones el total de exámenes realizados SCORM a 0 por si hiciera una búsqueda y resultara vacío, que no aparezca el valor que había anteriormente
            Comun.ControlUX.PonerValor(0, uxtxtTotalExamenesScorm)
            'Pones el total de exámenes realizados no SCORM a 0 por si hiciera una búsqueda y resultara vacío, que no aparezca el valor que había anteriormente
            Comun.ControlUX.PonerValor(0, uxtxtTotalExamenesNoScorm)
            'Pones la nota media del curso a 0 por si hiciera una búsqueda y resultara vacío, que no aparezca el valor que había anteriormente
            Comun.ControlUX.PonerValor(0, uxtxtNotaMediaCurso)

            Dim registroActual As DataRow

            'uxgrdCursosFEMP
            If uxcmbDatosAplicacion.Valor = 0 Then
                ' Valor 0 selects FormacionEmpresarial and any other value selects
                ' TelrivelGestion. Only that platform's course grid is shown, because the current
                ' row below is read from it.
                uxgrdCursosFEMP.Visible = True
                uxgrdCursosFG.Visible = False
                ' The documentation forms are docked into their tabs only when they exist. The
                ' other branch undocks them, so these tabs show content only for
                ' FormacionEmpresarial.
                If myDocumentacionCursoForm IsNot Nothing Then
                    Comun.ControlUX.AcoplarFormularioAControl(uxTabPageDocumentacionCurso, myDocumentacionCursoForm)
                End If

                If myDocumentacionAlumnoForm IsNot Nothing Then
                    Comun.ControlUX.AcoplarFormularioAControl(uxTabPageDocumentacionAlumno, myDocumentacionAlumnoForm)
                End If

                ' CogeRegistroActual gives Nothing when the grid has no current row, for instance
                ' when the student has no courses on this platform.
                registroActual = Comun.ControlUX.CogeRegistroActual(uxgrdCursosFEMP)
                If registroActual Is Nothing Then
                    ' With no course selected, every detail grid is unbound and its cached table
                    ' dropped, so rows from the previous course or student don't stay on screen.
                    uxgrdConexiones.DataSource = Nothing
                    uxgrdExamenes.DataSource = Nothing
                    uxgrdLlamadas.DataSource = Nothing
                    uxgrdEncuestas.DataSource = Nothing
                    uxgrdForos.DataSource = Nothing
                    uxgrdLecciones.DataSource = Nothing

                    myDataTableConexiones = Nothing
                    myDataTableExamenes = Nothing
                    myDataTableLlamadas = Nothing
                    myDataTableEncuestas = Nothing
                    myDataTableForos = Nothing
                    myDataTableLecciones = Nothing
                Else

                    ' Calls and surveys are cleared before the reload. Surveys are only queried
                    ' for TelrivelGestion, so for this platform their grid stays empty.
                    Me.myDataTableLlamadas = Nothing
                    Me.myDataTableEncuestas = Nothing

                    uxgrdLlamadas.DataSource = Nothing
                    uxgrdEncuestas.DataSource = Nothing

                    ' These ids must be set before the Actualiza calls below, which read them when
                    ' building their parameters.
                    iIdCurso = registroActual.Item("IdCurso")
                    iIdCursoAlumno = registroActual.Item("IdCursoAlumno")

                    ActualizaConexiones(AplicacionDatos.FormacionEmpresarial)

                    ActualizaExamenes(AplicacionDatos.FormacionEmpresarial)

                    'Nos traemos los datos de los exámenes
                    ActualizarResultadoExamenes(AplicacionDatos.FormacionEmpresarial)

                    ActualizaLlamadas(AplicacionDatos.FormacionEmpresarial)

                    Me.myDataTableEncuestas = Nothing

                    ActualizaForos(AplicacionDatos.FormacionEmpresarial)

                    ActualizaLecciones(AplicacionDatos.FormacionEmpresarial)
                End If
            Else
                uxgrdCursosFEMP.Visible = False
                uxgrdCursosFG.Visible = True

                ' For TelrivelGestion the documentation forms are taken out of their tabs, since
                ' they are only docked while FormacionEmpresarial is selected.
                Comun.ControlUX.DesacoplarFormularioDeControl(uxTabPageDocumentacionCurso, myDocumentacionCursoForm)
                Comun.ControlUX.DesacoplarFormularioDeControl(uxTabPageDocumentacionAlumno, myDocumentacionAlumnoForm)

                registroActual = Comun.ControlUX.CogeRegistroActual(uxgrdCursosFG)
                ' Same clearing as the other branch when this grid has no current row.
                If registroActual Is Nothing Then
                    uxgrdConexiones.DataSource = Nothing
                    uxgrdExamenes.DataSource = Nothing
                    uxgrdLlamadas.DataSource = Nothing
                    uxgrdEncuestas.DataSource = Nothing
                    uxgrdForos.DataSource = Nothing
                    uxgrdLecciones.DataSource = Nothing

                    myDataTableConexiones = Nothing
                    myDataTableExamenes = Nothing
                    myDataTableLlamadas = Nothing
                    myDataTableEncuestas = Nothing
                    myDataTableForos = Nothing
                    myDataTableLecciones = Nothing
                Else

                    iIdCurso = registroActual.Item("IdCurso")
                    ' The FG course grid names the enrolment column idalumnocurso rather than
                    ' IdCursoAlumno; both end up in iIdCursoAlumno for the queries below.
                    iIdCursoAlumno = registroActual.Item("idalumnocurso")

                    ActualizaConexiones(AplicacionDatos.TelrivelGestion)

                    ActualizaExamenes(AplicacionDatos.TelrivelGestion)

                    'Nos traemos los datos de los exámenes
                    ActualizarResultadoExamenes(AplicacionDatos.TelrivelGestion)

                    ActualizaLlamadas(AplicacionDatos.TelrivelGestion)

                    ' Surveys are loaded only in this branch. ActualizaEncuestas takes no platform
                    ' argument and uses an up_fx_ procedure.
                    ActualizaEncuestas()

                    ActualizaForos(AplicacionDatos.TelrivelGestion)

                    ActualizaLecciones(AplicacionDatos.TelrivelGestion)
                End If
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Starts the FormacionEmpresarial course list query for the student in Me.Id, bound to
    ''' uxgrdCursosFEMP. The result is handled in ThreadCursosFEMP_FinBusqueda, which then refreshes
    ''' the detail grids.
    ''' </summary>
    Private Sub ActualizaCursosFEMP()
        Try
            Me.myThreadCursosFEMP = New Comun.Threads.ThreadConsulta(Me, "up_fe_CursosAlumnos_Select", Me.myDataTableCursosFEMP)
            Me.myThreadCursosFEMP.DataGridView = uxgrdCursosFEMP
            Me.myThreadCursosFEMP.FormatearColumnas = True

            ' Parameters are attached only while the worker reports Libre; Ejecuta is called
            ' either way.
            If Me.myThreadCursosFEMP.Estado = Comun.Threads.ThreadConsulta.EstadoThread.Libre Then
                With Me.myThreadCursosFEMP
                    Dim gParam As New Recursos.Comun.Datos.GestorParametros
                    gParam.Add("@IdAlumno", Me.Id)
                    .GestorParametros = gParam
                End With
            End If

            Me.myThreadCursosFEMP.Ejecuta()
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Works like ActualizaCursosFEMP but for TelrivelGestion, with the up_fx_ procedure and
    ''' uxgrdCursosFG. Its completion handler only stores and formats the list.
    ''' </summary>
    Private Sub ActualizaCursosFG()
        Try
            Me.myThreadCursosFG = New Comun.Threads.ThreadConsulta(Me, "up_fx_AlumnosCurso_Select", Me.myDataTableCursosFG)
            Me.myThreadCursosFG.DataGridView = uxgrdCursosFG
            Me.myThreadCursosFG.FormatearColumnas = True

            If Me.myThreadCursosFG.Estado = Comun.Threads.ThreadConsulta.EstadoThread.Libre Then
                With Me.myThreadCursosFG
                    Dim gParam As New Recursos.Comun.Datos.GestorParametros
                    gParam.Add("@IdAlumno", Me.Id)
                    .GestorParametros = gParam
                End With
            End If

            Me.myThreadCursosFG.Ejecuta()
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub ActualizaConexiones(origenDatos As AplicacionDatos)
        Try
            If origenDatos = AplicacionDatos.TelrivelGestion Then
                myThreadConexiones = New Comun.Threads.ThreadConsulta(Me, "up_fx_PlataformaConexiones_Select", myDataTableConexiones)
            Else
                myThreadConexiones = New Comun.Threads.ThreadConsulta(Me, "up_fe_PlataformaConexiones_Select", myDataTableConexiones)
            End If

            myThreadConexiones.DataGridView = uxgrdConexiones
            myThreadConexiones.FormatearColumnas = True

            If myThreadConexiones.Estado = Comun.Threads.ThreadConsulta.EstadoThread.Libre Then
                With myThreadConexiones
                    Dim gParam As New Comun.Datos.GestorParametros
                    gParam.Add("@IdCurso", iIdCurso)
                    gParam.Add("@IdAlumnoPlataforma", iIdAlumnoPlataforma)
                    .GestorParametros = gParam
                End With
            End If

            myThreadConexiones.Ejecuta()
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Loads forum connections for the current course and platform student, with the same two
    ''' parameters as ActualizaConexiones.
    ''' </summary>
    Private Sub ActualizaForos(origenDatos As AplicacionDatos)
        Try
            If origenDatos = AplicacionDatos.TelrivelGestion Then
                myThreadForos = New Comun.Threads.ThreadConsulta(Me, "up_fx_PlataformaForosConexiones_Select", myDataTableForos)
            Else
                myThreadForos = New Comun.Threads.ThreadConsulta(Me, "up_fe_PlataformaForosConexiones_Select", myDataTableForos)
            End If

            myThreadForos.DataGridView = uxgrdForos
            myThreadForos.FormatearColumnas = True

            If myThreadForos.Estado = Comun.Threads.ThreadConsulta.EstadoThread.Libre Then
                With myThreadForos
                    Dim gParam As New Comun.Datos.GestorParametros
                    gParam.Add("@IdCurso", iIdCurso)
                    gParam.Add("@IdAlumnoPlataforma", iIdAlumnoPlataforma)
                    .GestorParametros = gParam
                End With
            End If

            myThreadForos.Ejecuta()
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Loads surveys for the selected enrolment, keyed by iIdCursoAlumno.
    ''' </summary>
    Private Sub ActualizaEncuestas()
        Try
            myThreadEncuestas = New Comun.Threads.ThreadConsulta(Me, "up_fx_EncuestasCursos_Select", myDataTableEncuestas)
            myThreadEncuestas.DataGridView = uxgrdEncuestas
            myThreadEncuestas.FormatearColumnas = True

            If myThreadEncuestas.Estado = Comun.Threads.ThreadConsulta.EstadoThread.Libre Then
                With myThreadEncuestas
                    Dim gParam As New Comun.Datos.GestorParametros
                    ' For user type 3 the current user's id is also sent as @IdSolicitante; any
                    ' other type leaves that parameter out.
                    If GLOBAL_IdTipoUsuario = 3 Then gParam.Add("@IdSolicitante", GLOBAL_IdUsuario)
                    gParam.Add("@IdAlumnoCurso", iIdCursoAlumno)

                    .GestorParametros = gParam
                End With
            End If

            myThreadEncuestas.Ejecuta()
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub ActualizaLecciones(origenDatos As AplicacionDatos)
        Try
            If origenDatos = AplicacionDatos.TelrivelGestion Then
                myThreadLecciones = New Comun.Threads.ThreadConsulta(Me, "up_fx_PlataformaLecciones_Select", myDataTableLecciones)
            Else
                myThreadLecciones = New Comun.Threads.ThreadConsulta(Me, "up_fe_PlataformaLecciones_Select", myDataTableLecciones)
            End If

            myThreadLecciones.DataGridView = uxgrdLecciones
            myThreadLecciones.FormatearColumnas = True

            If myThreadLecciones.Estado = Comun.Threads.ThreadConsulta.EstadoThread.Libre Then
                With myThreadLecciones
                    Dim gParam As New Comun.Datos.GestorParametros
                    gParam.Add("@IdCurso", iIdCurso)

                    .GestorParametros = gParam
                End With
            End If

            myThreadLecciones.Ejecuta()
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the calls for the selected enrolment into uxgrdLlamadas.
    ''' </summary>
    Private Sub ActualizaLlamadas(origenDatos As AplicacionDatos)
        Try
            If origenDatos = AplicacionDatos.TelrivelGestion Then
                Me.myThreadLlamadas = New Comun.Threads.ThreadConsulta(Me, "up_fx_LlamadasElearning_Select", Me.myDataTableLlamadas)
            Else
                Me.myThreadLlamadas = New Comun.Threads.ThreadConsulta(Me, "up_fe_Llamadas_Select", Me.myDataTableLlamadas)
            End If
            Me.myThreadLlamadas.DataGridView = uxgrdLlamadas
            Me.myThreadLlamadas.FormatearColumnas = True

            If Me.myThreadLlamadas.Estado = Comun.Threads.ThreadConsulta.EstadoThread.Libre Then
                With Me.myThreadLlamadas
                    Dim gParam As New Comun.Datos.GestorParametros
                    ' The two procedures name the enrolment parameter differently: @IdAlumnoCurso
                    ' for up_fx_ and @IdCursoAlumno for up_fe_. Both carry iIdCursoAlumno.
                    If (origenDatos = AplicacionDatos.TelrivelGestion) Then
                        gParam.Add("@IdAlumnoCurso", Me.iIdCursoAlumno) ' FG
                    Else
                        gParam.Add("@IdCursoAlumno", Me.iIdCursoAlumno) ' FE
                    End If

                    .GestorParametros = gParam
                End With
            End If

            Me.myThreadLlamadas.Ejecuta()
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the exam list into uxgrdExamenes. The summary figures come separately from
    ''' ActualizarResultadoExamenes, which ActualizaDatos calls right after this.
    ''' </summary>
    Private Sub ActualizaExamenes(origenDatos As AplicacionDatos)
        Try
            If origenDatos = AplicacionDatos.TelrivelGestion Then
                myThreadExamenes = New Comun.Threads.ThreadConsulta(Me, "up_fx_PlataformaExamenes_Select", myDataTableExamenes)
            Else
                myThreadExamenes = New Comun.Threads.ThreadConsulta(Me, "up_fe_PlataformaExamenes_Select", myDataTableExamenes)
            End If

            myThreadExamenes.DataGridView = uxgrdExamenes
            myThreadExamenes.FormatearColumnas = True
            If myThreadExamenes.Estado = Comun.Threads.ThreadConsulta.EstadoThread.Libre Then
                With myThreadExamenes
                    Dim gParam As New Comun.Datos.GestorParametros
                    gParam.Add("@IdCurso", iIdCurso)
                    gParam.Add("@IdAlumnoPlataforma", iIdAlumnoPlataforma)
                    .GestorParametros = gParam
                End With
            End If

            myThreadExamenes.Ejecuta()
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub ActualizarResultadoExamenes(origenDatos As AplicacionDatos)
        Try
            Dim myGestorParametros As New Comun.Datos.GestorParametros
            myGestorParametros.Add("@IdCurso", iIdCurso)
            myGestorParametros.Add("@IdAlumnoPlataforma", iIdAlumnoPlataforma)

            If origenDatos = AplicacionDatos.TelrivelGestion Then
                myDataTableResultadoExamenes = Recursos.Comun.Datos.Select("up_fx_PlataformaExamenes_Select_AlumnoPlataformaResultado", myGestorParametros)
            Else
                myDataTableResultadoExamenes = Recursos.Comun.Datos.Select("up_fe_PlataformaExamenes_Select_AlumnoPlataformaResultado", myGestorParametros)
            End If

            ' With no rows the boxes keep the zeros that ActualizaDatos set before calling here,
            ' so an empty result shows 0 rather than the previous course's figures.
            If myDataTableResultadoExamenes.Rows.Count > 0 Then
                With myDataTableResultadoExamenes.Rows(0)
                    Comun.ControlUX.PonerValor(.Item("PorcentajeExamenesRealizadosNoScorm"), uxtxtPorcentajeExamenesNoScorm)
                    Comun.ControlUX.PonerValor(.Item("PorcentajeExamenesRealizadosScorm"), uxtxtPorcentajeExamenesScorm)
                    Comun.ControlUX.PonerValor(.Item("TotalExamenes"), uxtxtTotalExamenesCurso)
                    Comun.ControlUX.PonerValor(.Item("TotalExamenesScorm"), uxtxtTotalExamenesScorm)
                    Comun.ControlUX.PonerValor(.Item("TotalExamenesNoScorm"), uxtxtTotalExamenesNoScorm)
                    'MediaNotasCurso
                    Comun.ControlUX.PonerValor(.Item("MediaNotasCurso"), uxtxtNotaMediaCurso)
                End With
            End If
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region

#Region " Eventos de los Hilos "

    ''' <summary>
    ''' Completion handler for the FEMP course list. It keeps the table, then restores the selection
    ''' and reloads the details.
    ''' </summary>
    Public Sub ThreadCursosFEMP_FinBusqueda(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myThreadCursosFEMP.FinBusqueda
        Try
            Me.myDataTableCursosFEMP = Me.myThreadCursosFEMP.DataTable

            Comun.ControlUX.FormatoRapidoGrid(uxgrdCursosFEMP, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.Automatic)

            ' Re-selects the row whose enrolment id matches the last iIdCursoAlumno, so a reload
            ' keeps the same course selected. This must happen before the current row is read
            ' below.
            Comun.ControlUX.SeleccionaRegistro(uxgrdCursosFEMP, "uxColumnIdCursoAlumnoFEMP", iIdCursoAlumno)

            Dim registroActual As DataRow = Comun.ControlUX.CogeRegistroActual(uxgrdCursosFEMP)
            If registroActual IsNot Nothing Then
                iIdCurso = registroActual.Item("IdCurso")
                iIdCursoAlumno = registroActual.Item("IdCursoAlumno")
                If myDocumentacionCursoForm IsNot Nothing Then
                    ' The documentation form is refreshed here with the ids of the re-selected
                    ' row.
                    myDocumentacionCursoForm.Refrescar(iIdCurso, iIdCursoAlumno)
                End If
            End If

            ' ActualizaDatos runs even when no row is current; in that case it clears the detail
            ' grids.
            ActualizaDatos()
        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Stores and formats the TelrivelGestion course list. Unlike the FEMP handler, it doesn't
    ''' re-select a row or call ActualizaDatos.
    ''' </summary>
    Public Sub ThreadCursosFG_FinBusqueda(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myThreadCursosFG.FinBusqueda
        Me.myDataTableCursosFG = Me.myThreadCursosFG.DataTable
        Comun.ControlUX.FormatoRapidoGrid(uxgrdCursosFG, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.Automatic)
    End Sub

    ''' <summary>
    ''' Fills the connection count, total time and mean time from the finished query.
    ''' </summary>
    Public Sub ThreadConexiones_FinBusqueda(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myThreadConexiones.FinBusqueda
        Dim sumSegundos As Double
        Dim mediaSegundos As Double
        Try
            Me.myDataTableConexiones = Me.myThreadConexiones.DataTable

            Comun.ControlUX.FormatoRapidoGrid(uxgrdConexiones, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.Automatic)

            ' The count is the grid's row count, which is also the divisor for the mean below.
            uxtxtNumeroConexiones.Valor = CStr(uxgrdConexiones.RowCount)

            Dim row As DataRow

            For Each row In Me.myDataTableConexiones.Rows
                ' Values that aren't numeric, such as DBNull, are left out of the sum, but their
                ' rows still count in the mean. For example, 120, 300 and a null give a sum of 420
                ' over 3 rows, so the mean is 140 seconds.
                If IsNumeric(row.Item("SegundosConexion")) Then
                    sumSegundos = sumSegundos + CDbl(row.Item("SegundosConexion"))
                End If
            Next

            uxtxtTotalConexion.Valor = DameHorasMinutosSegundos(sumSegundos)

            ' With no connections this guard avoids dividing by zero, and the mean is shown as a
            ' fixed zero time.
            If uxgrdConexiones.RowCount > 0 Then
                mediaSegundos = sumSegundos / uxgrdConexiones.RowCount
                uxtxtTiempoMedioConexion.Valor = DameHorasMinutosSegundos(mediaSegundos)
            Else
                uxtxtTiempoMedioConexion.Valor = "0:00:00"
            End If

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the finished forum table and sizes the grid columns to all cells, with automatic
    ''' sorting.
    ''' </summary>
    Public Sub ThreadForos_FinBusqueda(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myThreadForos.FinBusqueda
        Me.myDataTableForos = Me.myThreadForos.DataTable
        Comun.ControlUX.FormatoRapidoGrid(uxgrdForos, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.Automatic)
    End Sub

    ''' <summary>
    ''' Keeps the finished survey table and formats its grid in the same way.
    ''' </summary>
    Public Sub ThreadEncuestas_FinBusqueda(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myThreadEncuestas.FinBusqueda
        Me.myDataTableEncuestas = Me.myThreadEncuestas.DataTable
        Comun.ControlUX.FormatoRapidoGrid(uxgrdEncuestas, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.Automatic)
    End Sub

    ''' <summary>
    ''' Keeps the finished lesson table and formats its grid in the same way.
    ''' </summary>
    Public Sub ThreadLecciones_FinBusqueda(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myThreadLecciones.FinBusqueda
        Me.myDataTableLecciones = Me.myThreadLecciones.DataTable
        Comun.ControlUX.FormatoRapidoGrid(uxgrdLecciones, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.Automatic)
    End Sub

    ''' <summary>
    ''' Keeps the finished call table and formats its grid in the same way.
    ''' </summary>
    Public Sub ThreadLlamadas_FinBusqueda(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myThreadLlamadas.FinBusqueda
        Me.myDataTableLlamadas = Me.myThreadLlamadas.DataTable
        Comun.ControlUX.FormatoRapidoGrid(uxgrdLlamadas, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.Automatic)
    End Sub

    ''' <summary>
    ''' Keeps the finished exam list and formats its grid. The summary boxes are filled separately,
    ''' by ActualizarResultadoExamenes.
    ''' </summary>
    Public Sub ThreadExamenes_FinBusqueda(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myThreadExamenes.FinBusqueda
        Me.myDataTableExamenes = Me.myThreadExamenes.DataTable
        Comun.ControlUX.FormatoRapidoGrid(uxgrdExamenes, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.Automatic)
    End Sub

#End Region

End Class
