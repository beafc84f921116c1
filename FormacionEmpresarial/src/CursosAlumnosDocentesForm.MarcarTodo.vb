' Lets the user set three-state marks ("No", "Sí", "N.r.") in the course, student, teacher and
' company grids of the form, and reloads those grids for a given course. In every grid, only
' columns whose Tag is numeric count as mark columns. A double-click advances one cell through the
' cycle, recolours it and raises bCambiosRealizados. The bulk MarcarTodo* handlers write one value
' into every mark cell of a grid and then call that grid's Pintar* method to recolour it.
' Refrescar stores the ids, loads the course grid directly, and starts the three background
' queries with fresh parameter sets, but only once bCargado is set.
Imports CompartidoFormacionEmpresarial.Modulo
Imports Recursos.Comun

Partial Public Class CursosAlumnosDocentesForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda
    Implements IFormularioRefrescable

    ''' <summary>
    ''' Normal is given the value 0, which is also the default of an unassigned variable of this
    ''' enum type, so an uninitialised mode reads as Normal.
    ''' </summary>
    Public Enum ModoFormulario
        Normal = 0
        Documentacion = 1
    End Enum
#Region " Eventos "


    ''' <summary>
    ''' Cycles a course-grid mark cell on each double-click. Any state set here is later read back
    ''' by its text, so the three literals must match exactly, accent included.
    ''' </summary>
    Private Sub uxgrdCurso_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles uxgrdCurso.CellDoubleClick
        ' Index -1 is the row header (column) or the column header (row), so header clicks are
        ' ignored. A Tag of Nothing or non-numeric text fails IsNumeric, so only mark columns
        ' react.
        If e.ColumnIndex <> -1 AndAlso e.RowIndex <> -1 AndAlso IsNumeric(uxgrdCurso.Columns(e.ColumnIndex).Tag) Then
            Dim sValor As String
            sValor = Datos.CogeTextoSinNulos(uxgrdCurso.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
            ' Trace from "No": the first double-click gives "Sí" (green), the second "N.r." (still
            ' green), and the third returns to "No" (salmon). Any other text matches no case and
            ' is left unchanged.
            Select Case sValor
                Case "No"
                    uxgrdCurso.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "Sí"
                    uxgrdCurso.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.LightGreen
                Case "Sí"
                    uxgrdCurso.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "N.r."
                    uxgrdCurso.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.LightGreen
                Case "N.r."
                    uxgrdCurso.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "No"
                    uxgrdCurso.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.LightSalmon
            End Select
            ' Set even when no case matched, so double-clicking an empty or unrecognised mark cell
            ' still flags the form as changed.
            bCambiosRealizados = True
        End If
    End Sub
   

    ''' <summary>
    ''' Same three-state cycle and colours as the course grid, applied to the student grid.
    ''' </summary>
    Private Sub uxgrdAlumnos_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles uxgrdAlumnos.CellDoubleClick

        If e.ColumnIndex <> -1 AndAlso e.RowIndex <> -1 AndAlso IsNumeric(uxgrdAlumnos.Columns(e.ColumnIndex).Tag) Then

            Dim sValor As String
            sValor = Datos.CogeTextoSinNulos(uxgrdAlumnos.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
            Select Case sValor
                Case "No"
                    uxgrdAlumnos.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "Sí"
                    uxgrdAlumnos.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.LightGreen
                Case "Sí"
                    uxgrdAlumnos.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "N.r."
                    uxgrdAlumnos.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.LightGreen
                Case "N.r."
                    uxgrdAlumnos.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "No"
                    uxgrdAlumnos.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.LightSalmon
            End Select
            bCambiosRealizados = True
        End If
    End Sub

    ''' <summary>
    ''' Same three-state cycle and colours, applied to the teacher grid.
    ''' </summary>
    Private Sub uxgrdDocentes_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles uxgrdDocentes.CellDoubleClick
        If e.ColumnIndex <> -1 AndAlso e.RowIndex <> -1 AndAlso IsNumeric(uxgrdDocentes.Columns(e.ColumnIndex).Tag) Then
            Dim sValor As String
            sValor = Datos.CogeTextoSinNulos(uxgrdDocentes.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
            Select Case sValor
                Case "No"
                    uxgrdDocentes.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "Sí"
                    uxgrdDocentes.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.LightGreen
                Case "Sí"
                    uxgrdDocentes.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "N.r."
                    uxgrdDocentes.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.LightGreen
                Case "N.r."
                    uxgrdDocentes.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "No"
                    uxgrdDocentes.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.LightSalmon
            End Select
            bCambiosRealizados = True
        End If
    End Sub
  
    ''' <summary>
    ''' Same three-state cycle and colours, applied to the company grid.
    ''' </summary>
    Private Sub uxgrdEmpresas_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles uxgrdEmpresas.CellDoubleClick
        If e.ColumnIndex <> -1 AndAlso e.RowIndex <> -1 AndAlso IsNumeric(uxgrdEmpresas.Columns(e.ColumnIndex).Tag) Then
            Dim sValor As String
            sValor = Datos.CogeTextoSinNulos(uxgrdEmpresas.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
            Select Case sValor
                Case "No"
                    uxgrdEmpresas.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "Sí"
                    uxgrdEmpresas.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.LightGreen
                Case "Sí"
                    uxgrdEmpresas.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "N.r."
                    uxgrdEmpresas.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.LightGreen
                Case "N.r."
                    uxgrdEmpresas.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "No"
                    uxgrdEmpresas.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.LightSalmon
            End Select
            bCambiosRealizados = True
        End If
    End Sub
   
    ''' <summary>
    ''' Reloads every grid for a course and, optionally, one enrolment. The ids are stored before
    ''' the bCargado check, so they are kept even when no reload happens.
    ''' </summary>
    Public Sub Refrescar(ByVal valorIdCurso As Integer, ByVal valorIdCursoAlumno As Integer) Implements IFormularioRefrescable.Refrescar
        Try
            iIdCurso = valorIdCurso
            iIdCursoAlumno = valorIdCursoAlumno
            'Ponemos el control de cargado para evitar varias llamadas en concurrencia (Ej: Desde dos acciones de FE distintas)
            If bCargado Then
                ' The course data is fetched and bound synchronously. The pivot step and the three
                ' background queries are started only after that.
                myDataTableCurso = Datos.Select(ProcSelect, NombreId, iIdCurso)
                ControlUX.CargaGrid(myDataTableCurso, uxgrdCurso)
                CargarPivotCursos()

                ' Each query gets a new GestorParametros instead of reusing the old one. Example:
                ' if the previous call passed @IdCursoAlumno and this call passes 0, the new
                ' collection simply lacks that parameter and no stale value survives.
                myThreadConsultaAlumnos.GestorParametros = New Datos.GestorParametros
                myThreadConsultaAlumnos.GestorParametros.Add("@IdCurso", iIdCurso)
                ' An enrolment id of 0 means the parameter is omitted, so the student query is
                ' filtered by course alone.
                If iIdCursoAlumno <> 0 Then
                    myThreadConsultaAlumnos.GestorParametros.Add("@IdCursoAlumno", iIdCursoAlumno)
                End If
                myThreadConsultaAlumnos.Ejecuta()


                ' The teacher query is always filtered only by course; the enrolment id never
                ' reaches it.
                myThreadConsultaDocentes.GestorParametros = New Datos.GestorParametros
                myThreadConsultaDocentes.GestorParametros.Add("@IdCurso", iIdCurso)
                myThreadConsultaDocentes.Ejecuta()

                ' Same optional enrolment filter as the student query: @IdCurso always,
                ' @IdCursoAlumno only when it is non-zero.
                myThreadConsultaEmpresas.GestorParametros = New Datos.GestorParametros
                myThreadConsultaEmpresas.GestorParametros.Add("@IdCurso", iIdCurso)
                If iIdCursoAlumno <> 0 Then
                    myThreadConsultaEmpresas.GestorParametros.Add("@IdCursoAlumno", iIdCursoAlumno)
                End If
                myThreadConsultaEmpresas.Ejecuta()

            End If
        Catch ex As Exception
            ' Any failure is logged and swallowed. Steps after the failing one are skipped, so,
            ' for example, an error starting the teacher query leaves the company query
            ' unlaunched.
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Removes from the grid the columns that were added for each column of dataTable2, named
    ''' "uxColumn" plus the data column name, while keeping the join field. Example: table columns
    ''' IdCurso and Nota with join field IdCurso remove only "uxColumnNota".
    ''' </summary>
    Private Sub DesUnirColumnasTablas(ByVal dataTable2 As DataTable, ByVal dataGridView As DataGridView, ByVal campoUnionTable2 As String)
        Try
            For Each columnaTabla2 As DataColumn In dataTable2.Columns
                ' The Contains check skips names that are not in the grid, so a column never
                ' added, or a repeated call, causes no exception.
                If columnaTabla2.ColumnName <> campoUnionTable2 AndAlso dataGridView.Columns.Contains("uxColumn" & columnaTabla2.ColumnName) Then
                    dataGridView.Columns.Remove("uxColumn" & columnaTabla2.ColumnName)
                End If
            Next columnaTabla2
        Catch ex As Exception
            ' A failure partway through is logged, which can leave some of the columns removed and
            ' others still present.
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Has the signature of an EventHandler, so it can be wired to a menu or button event with
    ''' AddHandler. Writes "Sí" into every mark cell of the course grid.
    ''' </summary>
    Private Sub MarcarTodoCursoSi(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim dgRow As DataGridViewRow
            Dim dgColumn As DataGridViewColumn
            For Each dgRow In uxgrdCurso.Rows
                For Each dgColumn In uxgrdCurso.Columns
                    ' Uses the same numeric-Tag test as the double-click handlers, so the bulk
                    ' action touches exactly the cells a double-click can cycle.
                    If IsNumeric(dgColumn.Tag) Then
                        dgRow.Cells(dgColumn.Name).Value = "Sí"
                    End If
                Next dgColumn
            Next dgRow
            ' Values are written without any colour change, so repainting afterwards is what
            ' brings the BackColor in line with the new text.
            PintarGridCursos()
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the "Sí" variant for the course grid, but writes "No".
    ''' </summary>
    Private Sub MarcarTodoCursoNo(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim dgRow As DataGridViewRow
            Dim dgColumn As DataGridViewColumn
            For Each dgRow In uxgrdCurso.Rows
                For Each dgColumn In uxgrdCurso.Columns
                    If IsNumeric(dgColumn.Tag) Then
                        dgRow.Cells(dgColumn.Name).Value = "No"
                    End If
                Next dgColumn
            Next dgRow
            PintarGridCursos()
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the "Sí" variant for the course grid, but writes "N.r.".
    ''' </summary>
    Private Sub MarcarTodoCursoNr(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim dgRow As DataGridViewRow
            Dim dgColumn As DataGridViewColumn
            For Each dgRow In uxgrdCurso.Rows
                For Each dgColumn In uxgrdCurso.Columns
                    If IsNumeric(dgColumn.Tag) Then
                        dgRow.Cells(dgColumn.Name).Value = "N.r."
                    End If
                Next dgColumn
            Next dgRow
            PintarGridCursos()
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Writes "Sí" into every numeric-Tag cell of the student grid, then repaints it.
    ''' </summary>
    Private Sub MarcarTodoAlumnoSi(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim dgRow As DataGridViewRow
            Dim dgColumn As DataGridViewColumn
            For Each dgRow In uxgrdAlumnos.Rows
                For Each dgColumn In uxgrdAlumnos.Columns
                    If IsNumeric(dgColumn.Tag) Then
                        dgRow.Cells(dgColumn.Name).Value = "Sí"
                    End If
                Next dgColumn
            Next dgRow
            ' Colours are derived from the values by PintarGridAlumnos rather than set per cell
            ' here.
            PintarGridAlumnos()
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Student grid, every mark cell set to "No", then repainted.
    ''' </summary>
    Private Sub MarcarTodoAlumnoNo(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim dgRow As DataGridViewRow
            Dim dgColumn As DataGridViewColumn
            For Each dgRow In uxgrdAlumnos.Rows
                For Each dgColumn In uxgrdAlumnos.Columns
                    If IsNumeric(dgColumn.Tag) Then
                        dgRow.Cells(dgColumn.Name).Value = "No"
                    End If
                Next dgColumn
            Next dgRow
            PintarGridAlumnos()
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Student grid, every mark cell set to "N.r.", then repainted.
    ''' </summary>
    Private Sub MarcarTodoAlumnoNr(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim dgRow As DataGridViewRow
            Dim dgColumn As DataGridViewColumn
            For Each dgRow In uxgrdAlumnos.Rows
                For Each dgColumn In uxgrdAlumnos.Columns
                    If IsNumeric(dgColumn.Tag) Then
                        dgRow.Cells(dgColumn.Name).Value = "N.r."
                    End If
                Next dgColumn
            Next dgRow
            PintarGridAlumnos()
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub


    ''' <summary>
    ''' Writes "Sí" into every numeric-Tag cell of the teacher grid, then repaints it.
    ''' </summary>
    Private Sub MarcarTodoDocenteSi(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim dgRow As DataGridViewRow
            Dim dgColumn As DataGridViewColumn
            For Each dgRow In uxgrdDocentes.Rows
                For Each dgColumn In uxgrdDocentes.Columns
                    If IsNumeric(dgColumn.Tag) Then
                        dgRow.Cells(dgColumn.Name).Value = "Sí"
                    End If
                Next dgColumn
            Next dgRow
            PintarGridDocentes()
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Teacher grid, every mark cell set to "No", then repainted.
    ''' </summary>
    Private Sub MarcarTodoDocenteNo(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim dgRow As DataGridViewRow
            Dim dgColumn As DataGridViewColumn
            For Each dgRow In uxgrdDocentes.Rows
                For Each dgColumn In uxgrdDocentes.Columns
                    If IsNumeric(dgColumn.Tag) Then
                        dgRow.Cells(dgColumn.Name).Value = "No"
                    End If
                Next dgColumn
            Next dgRow
            PintarGridDocentes()
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Teacher grid, every mark cell set to "N.r.", then repainted.
    ''' </summary>
    Private Sub MarcarTodoDocenteNr(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim dgRow As DataGridViewRow
            Dim dgColumn As DataGridViewColumn
            For Each dgRow In uxgrdDocentes.Rows
                For Each dgColumn In uxgrdDocentes.Columns
                    If IsNumeric(dgColumn.Tag) Then
                        dgRow.Cells(dgColumn.Name).Value = "N.r."
                    End If
                Next dgColumn
            Next dgRow
            PintarGridDocentes()
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Writes "Sí" into every numeric-Tag cell of the company grid, then repaints it.
    ''' </summary>
    Private Sub MarcarTodoEmpresaSi(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim dgRow As DataGridViewRow
            Dim dgColumn As DataGridViewColumn
            For Each dgRow In uxgrdEmpresas.Rows
                For Each dgColumn In uxgrdEmpresas.Columns
                    If IsNumeric(dgColumn.Tag) Then
                        dgRow.Cells(dgColumn.Name).Value = "Sí"
                    End If
                Next dgColumn
            Next dgRow
            PintarGridEmpresas()
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Company grid, every mark cell set to "No", then repainted.
    ''' </summary>
    Private Sub MarcarTodoEmpresaNo(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim dgRow As DataGridViewRow
            Dim dgColumn As DataGridViewColumn
            For Each dgRow In uxgrdEmpresas.Rows
                For Each dgColumn In uxgrdEmpresas.Columns
                    If IsNumeric(dgColumn.Tag) Then
                        dgRow.Cells(dgColumn.Name).Value = "No"
                    End If
                Next dgColumn
            Next dgRow
            PintarGridEmpresas()
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Company grid, every mark cell set to "N.r.", then repainted.
    ''' </summary>
    Private Sub MarcarTodoEmpresaNr(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim dgRow As DataGridViewRow
            Dim dgColumn As DataGridViewColumn
            For Each dgRow In uxgrdEmpresas.Rows
                For Each dgColumn In uxgrdEmpresas.Columns
                    If IsNumeric(dgColumn.Tag) Then
                        dgRow.Cells(dgColumn.Name).Value = "N.r."
                    End If
                Next dgColumn
            Next dgRow
            PintarGridEmpresas()
        Catch ex As Exception
            ' As in every bulk handler, an exception is logged. Rows already written keep their
            ' new value, and the repaint step is skipped.
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region

End Class
