' Adds a per-enrolment documentation pivot to the enrolment search grid, fills its cells by
' receipt status, colours cells by value, and wires the consultant, delegation and LATAM filter
' controls. CargarPivotAlumnos first strips the pivot columns of the previous load, fetches a new
' pivot for the selected or visible enrolments, joins it to myDataTable and the grid, then
' repaints. When myModiForm closes, the edited row is refreshed, its documentation cells are
' rewritten and the grid is repainted, in that order. myDataTable, myDataTableDocumentacionAlumnos
' and iIdCursoAlumno are the state shared across these steps.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Recursos
Imports Recursos.Comun.ControlUX
Imports System.Data.SqlClient
Imports Recursos.Comun.Entorno
Imports Recursos.Comun

Partial Public Class AlumnosCursosForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda
    Implements CompartidoFormacionEmpresarial.Modulo.IFormularioBusquedaRefrescable

    'Variables generales

    Private Sub ActualizarColumnasDocumentacion(ByVal iIdCursoAlumno As Integer)
        Try
            ' Only the single row returned for this enrolment is applied, so only one
            ' documentation column of the matching record changes per call.
            Dim myDataRowDocumentoAlumno As DataRow = Datos.SelectRegistro("up_fe_DocumentacionRegistro_Select", "@IdCursoAlumno", CStr(iIdCursoAlumno))

            If Not myDataRowDocumentoAlumno Is Nothing Then
                For Each rowRecordset As DataRow In myDataTable.Rows
                    ' Every loaded record is scanned, and only the one whose id column equals the
                    ' edited enrolment is written.
                    If iIdCursoAlumno = CInt(rowRecordset.Item(NombreIdRegistro)) Then
                        For Each myDataColumn As DataColumn In myDataTable.Columns
                            If Not uxgrd.Columns("uxColumn" & myDataColumn.ColumnName) Is Nothing Then
                                ' Pivot grid columns carry their documentation id in Tag, so the
                                ' cell is matched by comparing Tag with IdDocumentacion rather
                                ' than by column name.
                                If CInt(myDataRowDocumentoAlumno.Item("IdDocumentacion")) = CInt(uxgrd.Columns("uxColumn" & myDataColumn.ColumnName).Tag) Then
                                    ' Recibido 1 gives "Sí", 2 gives "N.r.", and any other value
                                    ' gives "No"; for example, a row with IdDocumentacion 5 and
                                    ' Recibido 2 sets the column tagged 5 to "N.r.".
                                    Select Case CInt(myDataRowDocumentoAlumno.Item("Recibido"))
                                        Case 1
                                            rowRecordset.Item(myDataColumn.ColumnName) = "Sí"
                                        Case 2
                                            rowRecordset.Item(myDataColumn.ColumnName) = "N.r."
                                        Case Else
                                            rowRecordset.Item(myDataColumn.ColumnName) = "No"
                                    End Select
                                End If
                            End If
                        Next
                    End If
                Next
            End If
        Catch excepcionNoControlada As Exception
            Call ControlErrores.Log(excepcionNoControlada, Me)
        End Try
    End Sub

    Public Sub CargarPivotAlumnos()
        Try
            ' Removing the columns joined on the previous load keeps repeated searches from piling
            ' up duplicate pivot columns; the "Id" key column is excluded from removal.
            If Not myDataTableDocumentacionAlumnos Is Nothing Then
                Call DesUnirColumnasTablas(myDataTableDocumentacionAlumnos, uxgrd, "Id")
            End If

            ' When iIdCursoAlumno is 0, the ids of all visible grid rows are sent as a
            ' comma-separated list; any other value restricts the pivot to that one enrolment.
            Dim cadenaIdsCursosAlumnos As String = If(iIdCursoAlumno = 0, ControlUX.CreaListaEnterosVisibles(uxgrd, "IdCursoAlumno", ","), CStr(iIdCursoAlumno))

            ' With no visible rows the list is empty, so no query runs and the grid stays without
            ' pivot columns.
            If String.IsNullOrEmpty(cadenaIdsCursosAlumnos) = False Then
                myDataTableDocumentacionAlumnos = Datos.Select("up_fe_DocumentacionRegistro_Select_Pivot_Alumnos", "@CadenaIdsCursosAlumnos", cadenaIdsCursosAlumnos, "@ObtenerCabeceras", 1)

                If Not myDataTableDocumentacionAlumnos Is Nothing Then
                    ' Pivot rows are joined by matching the grid's IdCursoAlumno to the pivot's
                    ' Id.
                    Call ControlUX.UnirColumnasTablas(myDataTable, myDataTableDocumentacionAlumnos, uxgrd, "IdCursoAlumno", "Id", "0", 70)
                    Call PintarGrid()
                End If
            End If
        Catch excepcionNoControlada As Exception
            Call ControlErrores.Log(excepcionNoControlada, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Applies background colours by cell text; null cells compare as empty strings and keep their
    ''' current colour.
    ''' </summary>
    Private Sub PintarGrid()
        Try
            uxgrd.SuspendLayout()

            For Each grdRow As DataGridViewRow In uxgrd.Rows
                For Each grdColumn As DataGridViewColumn In uxgrd.Columns
                    ' In the pending-documentation column the meaning is inverted: "No" pending is
                    ' green, while "Sí" or "N.r." is salmon.
                    If grdColumn Is uxColumnDocumentacionPendiente Then
                        If IsNull(grdRow.Cells.Item(grdColumn.Index).Value, String.Empty) = "No" Then
                            grdRow.Cells.Item(grdColumn.Index).Style.BackColor = Color.LightGreen
                        ElseIf IsNull(grdRow.Cells.Item(grdColumn.Index).Value, String.Empty) = "Sí" Or IsNull(grdRow.Cells.Item(grdColumn.Index).Value, String.Empty) = "N.r." Then
                            grdRow.Cells.Item(grdColumn.Index).Style.BackColor = Color.LightSalmon
                        End If
                    End If

                    ' A numeric Tag marks a joined documentation column; there "No" is salmon, and
                    ' received or not-required is green.
                    If IsNumeric(grdColumn.Tag) Then
                        If IsNull(grdRow.Cells.Item(grdColumn.Index).Value, String.Empty) = "No" Then
                            grdRow.Cells.Item(grdColumn.Index).Style.BackColor = Color.LightSalmon
                        ElseIf IsNull(grdRow.Cells.Item(grdColumn.Index).Value, String.Empty) = "Sí" Or IsNull(grdRow.Cells.Item(grdColumn.Index).Value, String.Empty) = "N.r." Then
                            grdRow.Cells.Item(grdColumn.Index).Style.BackColor = Color.LightGreen
                        End If
                    End If
                Next

                ' These two cells are looked up by name, so every row is expected to have both
                ' columns.
                If IsNull(grdRow.Cells("uxColumnConIncidencias").Value, String.Empty) = "Sí" Then
                    grdRow.Cells("uxColumnConIncidencias").Style.BackColor = Color.LightCoral
                End If

                If IsNull(grdRow.Cells("uxColumnDeseaPublicidadTexto").Value, String.Empty) = "No" Then
                    grdRow.Cells("uxColumnDeseaPublicidadTexto").Style.BackColor = Color.Sienna
                End If

            Next

            uxgrd.ResumeLayout()
        Catch excepcionNoControlada As Exception
            Call ControlErrores.Log(excepcionNoControlada, Me)
        End Try
    End Sub

    Private Sub myModiForm_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles myModiForm.FormClosed
        ' The row is reloaded first, then its documentation cells are rewritten over it, and
        ' painting comes last so colours reflect the final values.
        ActualizaGrid(myModiForm.IdCursoAlumno)
        ActualizarColumnasDocumentacion(myModiForm.IdCursoAlumno)
        PintarGrid()
    End Sub

    Public Sub ActualizaValorPropiedad(ByVal valorPropiedad As Object) Implements CompartidoFormacionEmpresarial.Modulo.IFormularioBusquedaRefrescable.ActualizaValorPropiedad

        ' The stored id stays in effect for later searches, so CargarPivotAlumnos keeps
        ' restricting the pivot to it until another value arrives.
        iIdCursoAlumno = CInt(valorPropiedad)

        Me.Busqueda()

    End Sub

    ''' <summary>
    ''' Grid columns are named "uxColumn" plus the data column name, so each pivot column except the
    ''' join key maps to one grid column; names absent from the grid are skipped.
    ''' </summary>
    Private Sub DesUnirColumnasTablas(ByVal dataTable2 As DataTable, ByVal dataGridView As DataGridView, ByVal campoUnionTable2 As String)
        Try
            For Each c As DataColumn In dataTable2.Columns
                If c.ColumnName <> campoUnionTable2 Then
                    If dataGridView.Columns.Contains("uxColumn" & c.ColumnName) Then
                        dataGridView.Columns.Remove("uxColumn" & c.ColumnName)
                    End If
                End If
            Next
        Catch excepcionNoControlada As Exception
            Call ControlErrores.Log(excepcionNoControlada, Me)
        End Try
    End Sub

    Private Sub uxchkConsultorActivo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkConsultorActivo.CheckedChanged
        Try
            ' Parameters are rebuilt from scratch so that unchecking drops @Activo, and the
            ' consultant list reloads with or without the active-only restriction.
            uxfltConsultor.ParametrosSelect.Parametros.Clear()
            If uxchkConsultorActivo.Checked = True Then
                uxfltConsultor.ParametrosSelect.Parametros.Add("@Activo", 1)
            End If
            uxfltConsultor.CargaDatos()
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxfltConsultor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxfltConsultor.CheckedChanged
        ' The active-only option is shown only while the consultant filter itself is enabled.
        uxchkConsultorActivo.Visible = uxfltConsultor.Checked
    End Sub

    Private Sub uxchkDelegacionActivo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkDelegacionActivo.CheckedChanged
        Try
            ' Same rebuild-and-reload rule as the consultant filter, applied to the delegation
            ' list.
            uxfltDelegacion.ParametrosSelect.Parametros.Clear()
            If uxchkDelegacionActivo.Checked = True Then
                uxfltDelegacion.ParametrosSelect.Parametros.Add("@Activo", 1)
            End If
            uxfltDelegacion.CargaDatos()
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxfltDelegacion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxfltDelegacion.CheckedChanged
        uxchkDelegacionActivo.Visible = uxfltDelegacion.Checked
    End Sub

    Private Sub uxfltIdPreinscriptorLatam_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfltIdPreinscriptorLatam.ClickBoton

        ' Each click creates a new ConsultoresForm in LATAM mode and links it to the filter as its
        ' selection form.
        Dim consultoreForm As New ConsultoresForm

        Try
            consultoreForm.Latam = True
            uxfltIdPreinscriptorLatam.ControlEnlazado = consultoreForm
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try

    End Sub
End Class
