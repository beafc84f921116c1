' Manages the course form's grids for the course itself, its students (alumnos), its teachers
' (docentes) and their companies (empresas). Background query threads fill the student and teacher
' tables, and each FinBusqueda handler stores the result table and calls the matching CargarPivot
' method. In ModoFormulario.Documentacion, the pivot loaders fetch documentation columns through
' stored procedures, join them onto the grid table and colour the cells with the PintarGrid
' methods. When an edit form finishes saving, ActualizaGridAlumnos or ActualizaGridDocentes
' refreshes one row instead of re-running the whole query. All of these share the myDataTable*
' fields, iModo and the course ids held by the form.
Imports Recursos.Comun
Imports System.Threading
Imports CompartidoFormacionEmpresarial.Modulo
Imports Recursos.Comun.Datos

Imports System.Data.SqlClient

Partial Public Class CursosAlumnosDocentesForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda
    Implements CompartidoFormacionEmpresarial.Modulo.IFormularioRefrescable

    ''' <summary>
    ''' Needs a selected row in uxgrdCurso; without one it only shows a message. It then opens the
    ''' file form with one owner entry for every student in uxgrdAlumnos.
    ''' </summary>
    Private Sub NuevoArchivoCursoAlumno(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ArchivosModiform As New General.ArchivosModiForm
        Try
            Dim drCurso As DataRow = ControlUX.CogeRegistroActual(uxgrdCurso)
            If drCurso Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information)
            Else
                ' Files are stored in folder mode, and the size limits and auto-reduce are fixed
                ' here rather than taken from any setting.
                ArchivosModiform.ModoGuardado = Recursos.ModuloArchivos.TipoModoGuardado.Carpeta
                ArchivosModiform.AltoMaximo = 0
                ArchivosModiform.AnchoMaximo = 0
                ArchivosModiform.AutoReducir = False
                ArchivosModiform.TamanoMaximo = 0
                ArchivosModiform.IdTipoPropietario = 9
                ' Creamos la lista de ids y nombres
                ArchivosModiform.CadenaIdsPropietario = ControlUX.CreaListaEnteros(uxgrdAlumnos, uxColumnIdCursoAlumno.DataPropertyName, ",", True)
                ' The same list builder is run on the name column, and each comma becomes a line
                ' break plus a dash. For example, "Ana,Luis" turns into "- Ana", a CRLF, then "-
                ' Luis".
                ArchivosModiform.CadenaNombresPropietario = "- " & Replace(ControlUX.CreaListaEnteros(uxgrdAlumnos, uxColumnNombreCompletoAlumno.DataPropertyName, ",", True), ",", vbCrLf & "- ")
                ArchivosModiform.VerModoCopiadoArchivo = True
                ArchivosModiform.VerModoAccesoDirecto = False
                ArchivosModiform.VerModoCarpetaTrabajo = False
                ' The form opens as a non-modal MDI child of the main window, so this method
                ' returns straight away and the user works in the file form separately.
                ArchivosModiform.MdiParent = Recursos.Declaraciones.GLOBAL_FormularioPrincipalInstancia
                ArchivosModiform.Show()
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub
    ''' <summary>
    ''' The parameters are only rebuilt while the thread is Inactivo; if it is busy, Ejecuta is
    ''' called with the parameters it already has. The course id wins over the course-student id,
    ''' and if both are 0 no parameter is added at all.
    ''' </summary>
    Private Sub BusquedaAlumnos()
        Dim gParam As New GestorParametros
        Try
            If myThreadConsultaAlumnos.Estado = Threads.ThreadConsulta.EstadoThread.Inactivo Then
                gParam = New GestorParametros
                If iIdCurso <> 0 Then
                    gParam.Add("@IdCurso", iIdCurso)
                ElseIf iIdCursoAlumno <> 0 Then
                    gParam.Add("@IdCursoAlumno", iIdCursoAlumno)
                End If
                myThreadConsultaAlumnos.GestorParametros = gParam
            End If
            myThreadConsultaAlumnos.Ejecuta()
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub
    ''' <summary>
    ''' Same parameter rule as BusquedaAlumnos, aimed at the teachers' query thread.
    ''' </summary>
    Private Sub BusquedaDocentes()
        Dim gParam As New GestorParametros
        Try
            If myThreadConsultaDocentes.Estado = Threads.ThreadConsulta.EstadoThread.Inactivo Then
                gParam = New GestorParametros
                If iIdCurso <> 0 Then
                    gParam.Add("@IdCurso", iIdCurso)
                ElseIf iIdCursoAlumno <> 0 Then
                    gParam.Add("@IdCursoAlumno", iIdCursoAlumno)
                End If
                myThreadConsultaDocentes.GestorParametros = gParam
            End If
            myThreadConsultaDocentes.Ejecuta()
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

#Region "Grids Refrescar"
    ''' <summary>
    ''' Refreshes one student row after a save without reloading the grid. If no row has this
    ''' IdCursoAlumno, the student is fetched and added. If the row exists, it is fetched again and
    ''' its values overwrite the row in place. Both branches read vdt.Rows(0), so the procedure must
    ''' return at least one row for the id.
    ''' </summary>
    Public Sub ActualizaGridAlumnos(ByRef id As Integer)
        Dim drActualizarAlumno As DataRow = Datos.CompruebaValorRegistro(myDataTableAlumnos, "IdCursoAlumno", id)
        Dim vdt As DataTable

        If drActualizarAlumno Is Nothing Then
            Cursor = Cursors.WaitCursor
            vdt = Datos.Select(StoredProcedures.CursosAlumnos.SELECT_ALUMNOS_BuscaCursoAlumno, "@IdCursoAlumno", id)
            ' An empty table is replaced by the query result and bound to the grid again, so the
            ' grid takes the result's columns. Otherwise the new row is appended with ImportRow,
            ' which keeps the existing table and binding.
            If myDataTableAlumnos.Rows.Count = 0 Then
                myDataTableAlumnos = vdt
                ControlUX.CargaGrid(myDataTableAlumnos, uxgrdAlumnos)
            Else
                myDataTableAlumnos.ImportRow(vdt.Rows(0))
            End If
            ' Only a new student changes the row count and the company list, so the counter and
            ' the companies query are refreshed here but not in the update branch.
            ActualizaContador()
            myThreadConsultaEmpresas.Ejecuta()
            Cursor = Cursors.Default
        Else
            Cursor = Cursors.WaitCursor
            vdt = Datos.Select(StoredProcedures.CursosAlumnos.SELECT_ALUMNOS_BuscaCursoAlumno, "@IdCursoAlumno", drActualizarAlumno("IdCursoAlumno"))
            ' The fresh table is shaped to the grid before copying, because ItemArray is copied by
            ' position and needs the columns in the same order as the existing row.
            ControlUX.FormateaDataTable(vdt, uxgrdAlumnos)
            drActualizarAlumno.ItemArray = vdt.Rows(0).ItemArray
            Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Same add-or-update logic as ActualizaGridAlumnos, applied to teachers keyed by
    ''' IdCursoDocente. It does not touch the counter or the companies query.
    ''' </summary>
    Private Sub ActualizaGridDocentes(ByRef id As Integer)
        Dim drActualizarDocentes As DataRow = Datos.CompruebaValorRegistro(myDataTableDocentes, "IdCursoDocente", id)
        Dim vdt As DataTable

        If drActualizarDocentes Is Nothing Then
            Cursor = Cursors.WaitCursor
            vdt = Datos.Select("up_fe_CursosDocentes_Select", "@IdCursoDocente", id)
            If myDataTableDocentes.Rows.Count = 0 Then
                myDataTableDocentes = vdt
                ControlUX.CargaGrid(myDataTableDocentes, uxgrdDocentes)
            Else
                myDataTableDocentes.ImportRow(vdt.Rows(0))
            End If
            Cursor = Cursors.Default
        Else
            Cursor = Cursors.WaitCursor
            vdt = Datos.Select("up_fe_CursosDocentes_Select", "@IdCursoDocente", CStr(drActualizarDocentes("IdCursoDocente")))
            ControlUX.FormateaDataTable(vdt, uxgrdDocentes)
            drActualizarDocentes.ItemArray = vdt.Rows(0).ItemArray
            Cursor = Cursors.Default
        End If
    End Sub
#End Region

#Region "Overrides"

    ''' <summary>
    ''' Counts only the rows of the students table, so with 12 students the label reads "Mostrando
    ''' 12 registro(s)", whatever the other grids hold.
    ''' </summary>
    Public Overrides Sub ActualizaContador()
        uxToolStripStatusLabelRegistros.Text = "Mostrando " & myDataTableAlumnos.Rows.Count & " registro(s)"
    End Sub

#End Region
  
#Region "Thread Consultas FinBusqueda"

    ''' <summary>
    ''' The form's table reference is swapped for the thread's result before the pivot loader runs,
    ''' because CargarPivotAlumnos reads myDataTableAlumnos.
    ''' </summary>
    Public Sub ThreadConsulta_Alumnos_FinBusqueda(ByVal sender As Object, ByVal e As System.EventArgs) Handles myThreadConsultaAlumnos.FinBusqueda
        myDataTableAlumnos = myThreadConsultaAlumnos.DataTable
        CargarPivotAlumnos()
    End Sub
    Public Sub ThreadConsulta_Docentes_FinBusqueda(ByVal sender As Object, ByVal e As System.EventArgs) Handles myThreadConsultaDocentes.FinBusqueda
        myDataTableDocentes = myThreadConsultaDocentes.DataTable
        CargarPivotDocentes()
    End Sub
    Private Sub myThreadConsultaEmpresas_FinBusqueda(ByVal sender As Object, ByVal e As System.EventArgs) Handles myThreadConsultaEmpresas.FinBusqueda
        myDataTableEmpresas = myThreadConsultaEmpresas.DataTable
        CargarPivotEmpresas()
    End Sub

#End Region

#Region "FinGuardado Modi"

    ''' <summary>
    ''' A newly created record is added to ColeccionIds under the form's name only once, so repeated
    ''' saves from the same form don't add duplicates; then its row is added to the grid.
    ''' </summary>
    Private Sub ModiForm_FinGuardado_Nuevo_Alumnos(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim f As ControlUX.GalvaraFormModi = CType(sender, ControlUX.GalvaraFormModi)
        If Not ColeccionIds.Contains(f.Id, f.Name) Then
            ColeccionIds.Add(f.Id, f.Name)
        End If
        ActualizaGridAlumnos(f.Id)
    End Sub

    Private Sub ModiForm_FinGuardado_Nuevo_Docentes(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim f As ControlUX.GalvaraFormModi = CType(sender, ControlUX.GalvaraFormModi)
        If Not ColeccionIds.Contains(f.Id, f.Name) Then
            ColeccionIds.Add(f.Id, f.Name)
        End If
        ActualizaGridDocentes(f.Id)

    End Sub

    ''' <summary>
    ''' An edit targets a row that already exists, so only the row refresh is needed.
    ''' </summary>
    Private Sub ModiForm_FinGuardado_Modi_Alumnos(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim f As ControlUX.GalvaraFormModi = CType(sender, ControlUX.GalvaraFormModi)
        ActualizaGridAlumnos(f.Id)
    End Sub

    Private Sub ModiForm_FinGuardado_Modi_Docentes(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim f As ControlUX.GalvaraFormModi = CType(sender, ControlUX.GalvaraFormModi)
        ActualizaGridDocentes(f.Id)
    End Sub

#End Region

#Region "Pivots"

    ''' <summary>
    ''' The documentation columns are only built in Documentacion mode and when the course table has
    ''' rows. Old pivot columns are removed first, re-read for the course, and joined on IdCurso to
    ''' the pivot's Id. The empty Catch drops any error, so a failure leaves the grid as it is.
    ''' </summary>
    Public Sub CargarPivotCursos()
        Try

            If iModo = ModoFormulario.Documentacion AndAlso myDataTableCurso.Rows.Count <> 0 Then
                ' desunimos columnas antes de unirlas nuevamente para evitar que aparezca más de una vez
                If myDataTableDocumentacionCurso IsNot Nothing Then DesUnirColumnasTablas(myDataTableDocumentacionCurso, uxgrdCurso, "Id")
                myDataTableDocumentacionCurso = Datos.Select("up_fe_DocumentacionRegistro_Select_Pivot_Cursos", "@IdCurso", IdCurso, "@ObtenerCabeceras", 1)
                ' Si hay datos
                If myDataTableDocumentacionCurso IsNot Nothing Then
                    ControlUX.UnirColumnasTablas(myDataTableCurso, myDataTableDocumentacionCurso, uxgrdCurso, "IdCurso", "Id", "0", 70)
                    ' Colours are only applied once bCargado is set, unlike the other three pivot
                    ' loaders, which always colour.
                    If bCargado Then PintarGridCursos()
                End If
            End If

            ' The course grid is always formatted non-sortable, whatever the mode.
            ControlUX.FormatoRapidoGrid(uxgrdCurso, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.NotSortable)
        Catch
            ' Evitamos que falle si no se puede hacer alguna cosa en este punto

        End Try


    End Sub

    Public Sub CargarPivotAlumnos()
        Try

            If iModo = ModoFormulario.Documentacion AndAlso myDataTableAlumnos.Rows.Count <> 0 Then
                ' desunimos columnas antes de unirlas nuevamente para evitar que aparezca más de una vez
                If myDataTableDocumentacionAlumnos IsNot Nothing Then DesUnirColumnasTablas(myDataTableDocumentacionAlumnos, uxgrdAlumnos, "Id")
                myDataTableDocumentacionAlumnos = Datos.Select("up_fe_DocumentacionRegistro_Select_Pivot_Alumnos", "@IdCurso", IdCurso, "@ObtenerCabeceras", 1)
                ' Si hay datos
                If myDataTableDocumentacionAlumnos IsNot Nothing Then
                    ControlUX.UnirColumnasTablas(myDataTableAlumnos, myDataTableDocumentacionAlumnos, uxgrdAlumnos, "IdCursoAlumno", "Id", "0", 70)
                    PintarGridAlumnos()
                End If
            End If
            If iModo = ModoFormulario.Documentacion Then
                ControlUX.FormatoRapidoGrid(uxgrdAlumnos, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.NotSortable)
            Else
                ControlUX.FormatoRapidoGrid(uxgrdAlumnos, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.Automatic)
            End If
        Catch
            ' Evitamos que falle si no se puede hacer alguna cosa en este punto

        End Try


    End Sub
    ''' <summary>
    ''' Same flow as CargarPivotAlumnos for teachers, with the pivot's Id matched to IdCursoDocente.
    ''' </summary>
    Public Sub CargarPivotDocentes()
        Try

            If iModo = ModoFormulario.Documentacion AndAlso myDataTableDocentes.Rows.Count <> 0 Then
                ' desunimos columnas antes de unirlas nuevamente para evitar que aparezca más de una vez
                If myDataTableDocumentacionDocentes IsNot Nothing Then DesUnirColumnasTablas(myDataTableDocumentacionDocentes, uxgrdDocentes, "Id")
                myDataTableDocumentacionDocentes = Datos.Select("up_fe_DocumentacionRegistro_Select_Pivot_Docentes", "@IdCurso", IdCurso, "@ObtenerCabeceras", 1)
                ' Si hay datos
                If myDataTableDocumentacionDocentes IsNot Nothing Then
                    ControlUX.UnirColumnasTablas(myDataTableDocentes, myDataTableDocumentacionDocentes, uxgrdDocentes, "IdCursoDocente", "Id", "0", 70)
                    PintarGridDocentes()
                End If
            End If

            If iModo = ModoFormulario.Documentacion Then
                ControlUX.FormatoRapidoGrid(uxgrdDocentes, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.NotSortable)
            Else
                ControlUX.FormatoRapidoGrid(uxgrdDocentes, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.Automatic)
            End If

        Catch
            ' Evitamos que falle si no se puede hacer alguna cosa en este punto

        End Try


    End Sub
    Public Sub CargarPivotEmpresas()
        Try
            Dim cadenaEmpresas As String

            If iModo = ModoFormulario.Documentacion AndAlso myDataTableEmpresas.Rows.Count <> 0 Then
                Dim gParam As New GestorParametros
                ' desunimos columnas antes de unirlas nuevamente para evitar que aparezca más de una vez
                If myDataTableDocumentacionEmpresas IsNot Nothing Then DesUnirColumnasTablas(myDataTableDocumentacionEmpresas, uxgrdEmpresas, "Id")

                cadenaEmpresas = ControlUX.CreaListaEnteros(uxgrdEmpresas, "IdCliente", ",", True, ControlUX.FormaSeleccion.Todos)

                gParam.Add("@IdCurso", IdCurso)
                gParam.Add("@CadenaIdsClientes", cadenaEmpresas)
                gParam.Add("@ObtenerCabeceras", 1)
                myDataTableDocumentacionEmpresas = Datos.Select("up_fe_DocumentacionRegistro_Select_Pivot_Clientes", gParam)
                ' Si hay datos
                If myDataTableDocumentacionEmpresas IsNot Nothing Then
                    ControlUX.UnirColumnasTablas(myDataTableEmpresas, myDataTableDocumentacionEmpresas, uxgrdEmpresas, "IdCliente", "Id", "0", 70)
                    PintarGridEmpresas()
                End If
            End If

            If iModo = ModoFormulario.Documentacion Then
                ControlUX.FormatoRapidoGrid(uxgrdEmpresas, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.NotSortable)
            Else
                ControlUX.FormatoRapidoGrid(uxgrdEmpresas, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.Automatic)
            End If
        Catch
            ' Evitamos que falle si no se puede hacer alguna cosa en este punto

        End Try
    End Sub

#End Region

#Region "Pintar Grid"

    ''' <summary>
    ''' Only columns whose Tag is numeric are coloured. A "No" value turns LightSalmon, and "Sí" or
    ''' "N.r." turns LightGreen. Null counts as an empty string, and like any other value it keeps
    ''' its current colour. For example, "Sí" under a column with Tag "3" turns green, but the same
    ''' value under a column tagged "abc" is left alone.
    ''' </summary>
    Private Sub PintarGridCursos()
        Try
            Dim row As DataGridViewRow
            Dim col As DataGridViewColumn
            ' Layout is suspended while every cell is visited, so the grid is not laid out again
            ' after each colour change.
            uxgrdCurso.SuspendLayout()
            For Each row In uxgrdCurso.Rows
                For Each col In uxgrdCurso.Columns
                    If IsNumeric(col.Tag) Then
                        If CStr(Datos.IsNull(row.Cells(col.Index).Value, String.Empty)) = "No" Then
                            row.Cells(col.Index).Style.BackColor = Color.LightSalmon
                        ElseIf CStr(Datos.IsNull(row.Cells(col.Index).Value, String.Empty)) = "Sí" Or CStr(Datos.IsNull(row.Cells(col.Index).Value, String.Empty)) = "N.r." Then
                            row.Cells(col.Index).Style.BackColor = Color.LightGreen
                        End If
                    End If
                Next
            Next
            uxgrdCurso.ResumeLayout()

        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub
    ''' <summary>
    ''' Same colouring rule as PintarGridCursos, applied to the students grid after its pivot join.
    ''' </summary>
    Private Sub PintarGridAlumnos()
        Try
            Dim row As DataGridViewRow
            Dim col As DataGridViewColumn
            uxgrdAlumnos.SuspendLayout()
            For Each row In uxgrdAlumnos.Rows
                For Each col In uxgrdAlumnos.Columns
                    If IsNumeric(col.Tag) Then
                        If CStr(Datos.IsNull(row.Cells(col.Index).Value, String.Empty)) = "No" Then
                            row.Cells(col.Index).Style.BackColor = Color.LightSalmon
                        ElseIf CStr(Datos.IsNull(row.Cells(col.Index).Value, String.Empty)) = "Sí" Or CStr(Datos.IsNull(row.Cells(col.Index).Value, String.Empty)) = "N.r." Then
                            row.Cells(col.Index).Style.BackColor = Color.LightGreen
                        End If
                    End If
                Next
            Next
            uxgrdAlumnos.ResumeLayout()

        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub
    ''' <summary>
    ''' Same colouring rule, applied to the teachers grid.
    ''' </summary>
    Private Sub PintarGridDocentes()
        Try
            Dim row As DataGridViewRow
            Dim col As DataGridViewColumn
            uxgrdDocentes.SuspendLayout()
            For Each row In uxgrdDocentes.Rows
                For Each col In uxgrdDocentes.Columns
                    If IsNumeric(col.Tag) Then
                        If CStr(Datos.IsNull(row.Cells(col.Index).Value, String.Empty)) = "No" Then
                            row.Cells(col.Index).Style.BackColor = Color.LightSalmon
                        ElseIf CStr(Datos.IsNull(row.Cells(col.Index).Value, String.Empty)) = "Sí" Or CStr(Datos.IsNull(row.Cells(col.Index).Value, String.Empty)) = "N.r." Then
                            row.Cells(col.Index).Style.BackColor = Color.LightGreen
                        End If
                    End If
                Next
            Next
            uxgrdDocentes.ResumeLayout()

        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub
    ''' <summary>
    ''' Same colouring rule, applied to the companies grid after the client pivot has been joined.
    ''' </summary>
    Private Sub PintarGridEmpresas()
        Try
            Dim row As DataGridViewRow
            Dim col As DataGridViewColumn
            uxgrdEmpresas.SuspendLayout()
            For Each row In uxgrdEmpresas.Rows
                For Each col In uxgrdEmpresas.Columns
                    If IsNumeric(col.Tag) Then
                        If CStr(Datos.IsNull(row.Cells(col.Index).Value, String.Empty)) = "No" Then
                            row.Cells(col.Index).Style.BackColor = Color.LightSalmon
                        ElseIf CStr(Datos.IsNull(row.Cells(col.Index).Value, String.Empty)) = "Sí" Or CStr(Datos.IsNull(row.Cells(col.Index).Value, String.Empty)) = "N.r." Then
                            row.Cells(col.Index).Style.BackColor = Color.LightGreen
                        End If
                    End If
                Next
            Next
            uxgrdEmpresas.ResumeLayout()

        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

#End Region

End Class
