' Shows and edits a per-student, per-date morning/afternoon schedule for one distance course,
' identified by the base form's Id. CargarControles reads the course's default calendar into
' myDatosCalendario, builds a summary label, then calls CargaDatosGrid to load a pivot table into
' uxgrdHorario. That table has five fixed columns followed by alternating morning and afternoon
' date columns, and each student has three consecutive rows: marks, start hours and end hours.
' Double-clicks and the floating time picker edit that shared table, ActualizaHorasCurso
' recomputes totals from it, and GuardarDatos walks the marks rows and sends one stored-procedure
' call per student and date.
Imports Recursos.Comun
Imports Recursos.Comun.Datos
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.ControlUX

Public Class CursosHorarioDistanciaForm
    Inherits GalvaraFormModi20

    ''' <summary>
    ''' Datos del calendario (datos de tabla SesionesConfiguraciones según el id del curso
    ''' que se le pasa al formulario)
    ''' </summary>
    ''' <remarks></remarks>
    Private Structure DatosCalendario
        ''' <summary> Hora de inicio de la mañana </summary>
        Public HoraMananaDe As String
        ''' <summary> Hora de fin de la mañana </summary>
        Public HoraMananaA As String
        ''' <summary> Hora de inicio de la tarde </summary>
        Public HoraTardeDe As String
        ''' <summary> Hora de fin de la tarde </summary>
        Public HoraTardeA As String
        ''' <summary> Determina si se imparte los lunes </summary>
        Public Lunes As Integer
        ''' <summary> Determina si se imparte los martes </summary>
        Public Martes As Integer
        ''' <summary> Determina si se imparte los miercoles </summary>
        Public Miercoles As Integer
        ''' <summary> Determina si se imparte los jueves </summary>
        Public Jueves As Integer
        ''' <summary> Determina si se imparte los viernes </summary>
        Public Viernes As Integer
        ''' <summary> Determina si se imparte los sabados </summary>
        Public Sabado As Integer
        ''' <summary> Determina si se imparte los domingos </summary>
        Public Domingo As Integer
    End Structure

    ''' <summary>
    ''' Filled in CargarControles before CargaDatosGrid runs, because both the default prefill and
    ''' the double-click defaults read it; hour fields hold "HH:mm" or empty, and day fields count
    ''' as taught only when they equal 1.
    ''' </summary>
    Private myDatosCalendario As New DatosCalendario
    ''' <summary>
    ''' Pivot table bound to uxgrdHorario; its row 0 is the inserted weekday-name row, and code
    ''' elsewhere indexes it with grid row indexes, so grid and table row order must stay the same.
    ''' </summary>
    Private myDataTableHorario As DataTable

    ''' <summary>
    ''' Ordinal of the first date column, set to 5 in CargaDatosGrid; it stays 0 until that method
    ''' has run.
    ''' </summary>
    Private iColumnaInicioFechas As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Sobrecargas de GalvaraFormModi"

    ''' <summary>
    ''' Hands the base an empty table; the real grid data is loaded by CargaDatosGrid from
    ''' CargarControles.
    ''' </summary>
    Public Overrides Function CargarDatos() As System.Data.DataTable
        Return New DataTable
    End Function


    ''' <summary>
    ''' Loads the student combo, reads the course row and derives the default calendar and summary
    ''' label from it, then builds and colours the grid. Any exception is logged and the form stays
    ''' open with whatever was loaded so far.
    ''' </summary>
    Public Overrides Sub CargarControles()

        Dim strDiasCurso As String = String.Empty
        Dim myRowDatosCurso As DataRow

        Try

            ' Restricts the combo used by the copy button to students of this course.
            uxcmbCursosAlumnos.ParametrosSelect.Parametros.Add("@IdCurso", Me.Id)
            uxcmbCursosAlumnos.CargaDatosAhora()

            'Obtenemos los datos del curso
            myRowDatosCurso = SelectRegistro(ProcSelect, NombreId, Me.Id)

            ' With no course row, the labels and defaults are skipped and myDatosCalendario keeps
            ' empty hours and zero days, so no default sessions are prefilled.
            If myRowDatosCurso IsNot Nothing Then
                uxlblIncioCurso.Text = uxlblIncioCurso.Text & " " & CStr(myRowDatosCurso("FechaInicio"))
                uxlblFinCurso.Text = uxlblFinCurso.Text & " " & CStr(myRowDatosCurso("FechaFin"))

                'Realizamos una carga del horario por defecto
                'Cogemos el primer dato del calendario
                'NECESITO HACER ESTO PARA PODER FORMATEAR, me daba error con una variable que mete de Cubrir
                'en el selecar de la parte del grid, no se si sera fruto del When Is Not o si que.
                If CStr(IsNullOrNothing(myRowDatosCurso("HoraMananaDeAD") _
                                        , String.Empty)) <> String.Empty Then
                    ' Only non-empty values are formatted; a missing hour stays as an empty
                    ' string, which later code treats as "no default for this half-day".
                    myDatosCalendario.HoraMananaDe = Format(myRowDatosCurso("HoraMananaDeAD"), _
                                                            "HH:mm")
                Else
                    myDatosCalendario.HoraMananaDe = String.Empty
                End If
                If CStr(IsNullOrNothing(myRowDatosCurso("HoraMananaAAD") _
                                        , String.Empty)) <> String.Empty Then
                    myDatosCalendario.HoraMananaA = Format(myRowDatosCurso("HoraMananaAAD"), _
                                                           "HH:mm")
                Else
                    myDatosCalendario.HoraMananaA = String.Empty
                End If
                If CStr(IsNullOrNothing(myRowDatosCurso("HoraTardeDeAD") _
                                        , String.Empty)) <> String.Empty Then
                    myDatosCalendario.HoraTardeDe = Format(myRowDatosCurso("HoraTardeDeAD"), _
                                                           "HH:mm")
                Else
                    myDatosCalendario.HoraTardeDe = String.Empty
                End If
                If CStr(IsNullOrNothing(myRowDatosCurso("HoraTardeAAD") _
                                        , String.Empty)) <> String.Empty Then
                    myDatosCalendario.HoraTardeA = Format(myRowDatosCurso("HoraTardeAAD"), _
                                                          "HH:mm")
                Else
                    myDatosCalendario.HoraTardeA = String.Empty
                End If
                ' Null flags become 0, which means the day is not taught.
                myDatosCalendario.Lunes = CInt(IsNull(myRowDatosCurso("LunesAD"), 0))
                myDatosCalendario.Martes = CInt(IsNull(myRowDatosCurso("MartesAD"), 0))
                myDatosCalendario.Miercoles = CInt(IsNull(myRowDatosCurso("MiercolesAD"), 0))
                myDatosCalendario.Jueves = CInt(IsNull(myRowDatosCurso("JuevesAD"), 0))
                myDatosCalendario.Viernes = CInt(IsNull(myRowDatosCurso("ViernesAD"), 0))
                myDatosCalendario.Sabado = CInt(IsNull(myRowDatosCurso("SabadoAD"), 0))
                myDatosCalendario.Domingo = CInt(IsNull(myRowDatosCurso("DomingoAD"), 0))

                ' Builds "Day, Day, " for each flag equal to 1; for Monday and Wednesday it gives
                ' "Lunes, Miercoles, ", and the next step cuts the final ", ".
                strDiasCurso = CStr(IIf(myDatosCalendario.Lunes = 1, "Lunes, ", ""))
                strDiasCurso = strDiasCurso & CStr(IIf(myDatosCalendario.Martes = 1, "Martes, ", ""))
                strDiasCurso = strDiasCurso & CStr(IIf(myDatosCalendario.Miercoles = 1, "Miercoles, ", ""))
                strDiasCurso = strDiasCurso & CStr(IIf(myDatosCalendario.Jueves = 1, "Jueves, ", ""))
                strDiasCurso = strDiasCurso & CStr(IIf(myDatosCalendario.Viernes = 1, "Viernes, ", ""))
                strDiasCurso = strDiasCurso & CStr(IIf(myDatosCalendario.Sabado = 1, "Sabado, ", ""))
                strDiasCurso = strDiasCurso & CStr(IIf(myDatosCalendario.Domingo = 1, "Domingo, ", ""))

                ' The guard avoids a negative Substring length when no day is taught.
                If strDiasCurso <> String.Empty Then
                    strDiasCurso = strDiasCurso.Substring(0, strDiasCurso.Length - 2)
                End If

                ' Days and hours go on separate lines of the label.
                strDiasCurso = strDiasCurso & vbCrLf

                ' A half-day range is shown only when both its start and end are present; each
                ' range ends with " / ".
                If myDatosCalendario.HoraMananaDe <> String.Empty And myDatosCalendario.HoraMananaA <> String.Empty Then
                    strDiasCurso = strDiasCurso & myDatosCalendario.HoraMananaDe & " - " & _
                                             myDatosCalendario.HoraMananaA & " / "
                End If
                If myDatosCalendario.HoraTardeDe <> String.Empty And myDatosCalendario.HoraTardeA <> String.Empty Then
                    strDiasCurso = strDiasCurso & myDatosCalendario.HoraTardeDe & " - " & _
                                              myDatosCalendario.HoraTardeA & " / "
                End If

                ' Cuts the last two characters, which removes the trailing "/ " of the last range,
                ' leaving a trailing space. When no range was added, it removes the vbCrLf
                ' instead. For example, "Lunes" + vbCrLf + "09:00 - 14:00 / " becomes "Lunes" +
                ' vbCrLf + "09:00 - 14:00 ".
                strDiasCurso = strDiasCurso.Substring(0, strDiasCurso.Length - 2)


                uxlblHorarioDefecto.Text = uxlblHorarioDefecto.Text & " " & strDiasCurso

                'Auto-rellenamos datos extras
                uxtxtHorasCurso.Text = "0"
                ' Planned total hours come from the course row; the real hours and days are set to
                ' 0 here and later replaced by ActualizaHorasCurso.
                uxtxtHorasAccion.Text = CStr(IsNull(myRowDatosCurso("HorasTotales"), 0))
                uxtxtDiasCurso.Text = "0"


            End If

            ' Loading must come before painting, because PintaGrid reads the columns and IdFila
            ' values that CargaDatosGrid creates.
            CargaDatosGrid()

            PintaGrid()

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub


    Public Overrides Sub PostInicializacion()

    End Sub

    ''' <summary>
    ''' Once the form is visible, this reapplies the row header names and colours and computes the
    ''' first hour and day totals from the loaded or prefilled grid.
    ''' </summary>
    Private Sub CursosHorarioDistanciaForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Try
            CargaValoresCabeceraFila()
            PintaGrid()
            ActualizaHorasCurso()
        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Always accepts; the form has no field-level validation before saving.
    ''' </summary>
    Public Overrides Function ValidarDatos() As Boolean
        Try
            Return True
        Catch ex As Exception
            ValidarDatos = False
            Log(ex, Me)
        End Try

    End Function

    ''' <summary>
    ''' Persists every student's schedule by reading each marks row (IdFila 1) together with the two
    ''' rows below it. It relies on each student's rows being consecutive in the grid, in the order
    ''' marks, start, end.
    ''' </summary>
    Public Overrides Sub GuardarDatos(ByRef enlaces As Datos.GestorEnlaces)

        Dim li_Columna As Integer
        Dim gpDatos As GestorParametros
        Dim strFechaSesion As String

        Try
            For Each myRow As DataGridViewRow In uxgrdHorario.Rows
                ' Rows with IdFila 2 or 3 are reached through Index + 1 and Index + 2 from here,
                ' and the weekday row (IdFila 0) is skipped.
                If CInt(myRow.Cells("IdFila").Value) = 1 Then 'Coge la fila de los dias de la semana que es la unica que hay que pasar los parametros

                    ' Morning and afternoon columns alternate, so stepping by 2 from column 5
                    ' visits each morning column, and column li_Columna + 1 is the afternoon of
                    ' the same date. For example, columns 5 and 6 give one date and columns 7 and
                    ' 8 the next.
                    For li_Columna = iColumnaInicioFechas To uxgrdHorario.Columns.Count - 1 Step 2 'Poniendo "2" sólo pasa las mañanas

                        ' Removing both prefixes from the header leaves just the date text sent as
                        ' @Dia.
                        strFechaSesion = Replace(Replace(uxgrdHorario.Columns(li_Columna).HeaderText, "Mañana ", ""), "Tarde ", "")

                        gpDatos = New GestorParametros
                        gpDatos.Add("@IdCursoAlumno", myRow.Cells("IdCursoAlumno").Value)
                        gpDatos.Add("@Dia", strFechaSesion)

                        ' Hours are sent only for marked sessions; an unmarked session sends only
                        ' its flag as 0.
                        If CStr(IsNullOrNothing(myRow.Cells(li_Columna).Value, String.Empty)) = "X" Then
                            gpDatos.Add("@ActivoMañana", 1)
                            ' Start and end hours are read from the same column in the student's
                            ' start and end rows.
                            gpDatos.Add("@HoraInicioMañana", uxgrdHorario.Rows(myRow.Index + 1).Cells(li_Columna).Value)
                            gpDatos.Add("@HoraFinMañana", uxgrdHorario.Rows(myRow.Index + 2).Cells(li_Columna).Value)
                        Else
                            gpDatos.Add("@ActivoMañana", 0)
                        End If
                        ' Uses the same marks row but the next column, which holds the afternoon
                        ' of the same date.
                        If CStr(IsNullOrNothing(uxgrdHorario.Rows(myRow.Index).Cells(li_Columna + 1).Value, String.Empty)) = "X" Then
                            gpDatos.Add("@ActivoTarde", 1)
                            gpDatos.Add("@HoraInicioTarde", uxgrdHorario.Rows(myRow.Index + 1).Cells(li_Columna + 1).Value)
                            gpDatos.Add("@HoraFinTarde", uxgrdHorario.Rows(myRow.Index + 2).Cells(li_Columna + 1).Value)
                        Else
                            gpDatos.Add("@ActivoTarde", 0)
                        End If


                        ' One call per student and date, covering both sessions. An exception is
                        ' passed on to the caller, which logs it and keeps the form open; calls
                        ' already made for earlier dates are not repeated.
                        Execute("up_fe_CursosAlumnosHorariosDistancia_InsertYUpdate", gpDatos)

                    Next

                End If
            Next

        Catch ex As Exception
            ' Rethrows without adding anything, so the caller sees the original exception and
            ' stack.
            Throw
        End Try

    End Sub

    Public Overrides Sub GuardarOtrosDatos()

    End Sub

#End Region

#Region "Métodos de carga y pintado para el grid"

    ''' <summary>
    ''' Rebuilds the grid from the pivot procedure and puts a read-only weekday row on top. When the
    ''' course has no saved schedule rows yet, it prefills each taught weekday from
    ''' myDatosCalendario. CargarControles calls it after myDatosCalendario is filled, because the
    ''' prefill depends on it.
    ''' </summary>
    Private Sub CargaDatosGrid()

        Dim myDataRow As DataRow
        Dim myDataTableNueva As DataTable
        Dim strFecha As String
        Dim strDiaSemana As String

        Try

            ' Columns 0 to 4 are IdCursoAlumno, IdCurso, IdFila, Alumno and Cliente; date columns
            ' start at ordinal 5.
            iColumnaInicioFechas = 5

            ' The pivot returns one column per date and half-day, named "Mañana <date>" or "Tarde
            ' <date>", with three rows per student keyed by IdFila 1 to 3.
            myDataTableHorario = [Select]("up_fe_CursosAlumnosHorariosDistancia_Select_Pivot", "@IdCurso", Me.Id)

            'Creamos una nueva fila para restringir el acceso al usuario, las 4 primeras son datos ligados a la Matricula
            myDataRow = myDataTableHorario.NewRow

            ' IdCursoAlumno 0 and IdFila 0 mark the weekday row; the copy button rejects Id 0, and
            ' neither the save loop nor the double-click cases act on IdFila 0.
            myDataRow("IdCursoAlumno") = 0
            myDataRow("IdCurso") = 0
            myDataRow("IdFila") = 0
            myDataRow("Alumno") = String.Empty
            myDataRow("Cliente") = String.Empty

            For Each myDataColumn As DataColumn In myDataTableHorario.Columns
                If myDataColumn.Ordinal >= iColumnaInicioFechas Then
                    strFecha = Replace(Replace(myDataColumn.ColumnName, "Mañana ", ""), "Tarde ", "")
                    ' Weekday with FirstDayOfWeek.Monday gives Monday as 1, and WeekdayName with
                    ' the same setting turns that back into the full day name for the current
                    ' culture.
                    strDiaSemana = PrimeraLetraMayuscula(WeekdayName(Weekday(CDate(strFecha), FirstDayOfWeek.Monday), False, FirstDayOfWeek.Monday))

                    myDataRow(myDataColumn.ColumnName) = strDiaSemana
                End If
            Next

            'Añadimos el registro al datatable
            myDataTableHorario.Rows.InsertAt(myDataRow, 0)

            'Cargamos los datos en el grid
            uxgrdHorario.AutoGenerateColumns = True
            ' Clearing first stops columns from a previous load from staying next to the newly
            ' generated ones.
            uxgrdHorario.Columns.Clear()

            ' The table is bound as it stands, so changes later written to myDataTableHorario are
            ' what the grid displays.
            CargaGrid(myDataTableHorario, uxgrdHorario, False, MetodoFormato.CeldaALaColumna)

            ' The key and id columns stay in the data for the save and copy code but are hidden;
            ' the student name is shown as the row header instead.
            uxgrdHorario.Columns("IdCursoAlumno").Visible = False
            uxgrdHorario.Columns("IdCurso").Visible = False
            uxgrdHorario.Columns("IdFila").Visible = False
            uxgrdHorario.Columns("Alumno").Visible = False

            uxgrdHorario.Columns("Cliente").CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            ' Columns are asked to be non-sortable, which keeps grid row indexes equal to table
            ' row indexes as the editing code expects.
            FormatoRapidoGrid(uxgrdHorario, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.NotSortable)

            'Hay que pintar el titulo de las filas (nombre del alumno)

            CargaValoresCabeceraFila()


            'Comprobar si tiene algun dato relleno
            myDataTableNueva = [Select]("up_fe_CursosAlumnosHorariosDistancia_Select", "@IdCurso", Me.Id)

            ' The non-pivot procedure shows whether anything was ever saved for this course; a
            ' null or empty result switches on the "not saved" notice and the default prefill.
            If myDataTableNueva Is Nothing OrElse myDataTableNueva.Rows.Count = 0 Then
                uxgbxHorarioSinGuardar.Visible = True
                'Sino hay que pasarle el patron de la cabecera

                For Each myRow As DataGridViewRow In uxgrdHorario.Rows
                    ' Defaults are written from each student's marks row, and CargaHorarioDefecto
                    ' fills the two rows below it.
                    If CInt(myRow.Cells("IdFila").Value) = 1 Then
                        For Each myDataGridViewColumn As DataGridViewColumn In uxgrdHorario.Columns

                            If myDataGridViewColumn.Index >= iColumnaInicioFechas Then
                                strFecha = Replace(Replace(myDataGridViewColumn.HeaderText, "Mañana ", ""), "Tarde ", "")
                                'En funcion del dia de semana que es el curso, pintara la columna o no
                                Select Case Weekday(CDate(strFecha), FirstDayOfWeek.Monday)
                                    ' Case values come from Weekday with Monday as day 1, so 7 is
                                    ' Sunday.
                                    Case 1 'Lunes
                                        If myDatosCalendario.Lunes = 1 Then
                                            CargaHorarioDefecto(myRow, myDataGridViewColumn)
                                        End If
                                    Case 2 'Martes
                                        If myDatosCalendario.Martes = 1 Then
                                            CargaHorarioDefecto(myRow, myDataGridViewColumn)
                                        End If
                                    Case 3 'Miercoles
                                        If myDatosCalendario.Miercoles = 1 Then
                                            CargaHorarioDefecto(myRow, myDataGridViewColumn)
                                        End If
                                    Case 4 'Jueves
                                        If myDatosCalendario.Jueves = 1 Then
                                            CargaHorarioDefecto(myRow, myDataGridViewColumn)
                                        End If
                                    Case 5 'Viernes
                                        If myDatosCalendario.Viernes = 1 Then
                                            CargaHorarioDefecto(myRow, myDataGridViewColumn)
                                        End If
                                    Case 6 'Sábado
                                        If myDatosCalendario.Sabado = 1 Then
                                            CargaHorarioDefecto(myRow, myDataGridViewColumn)
                                        End If
                                    Case 7 'Domingo
                                        If myDatosCalendario.Domingo = 1 Then
                                            CargaHorarioDefecto(myRow, myDataGridViewColumn)
                                        End If
                                End Select
                            End If

                        Next
                    End If
                Next
            Else
                uxgbxHorarioSinGuardar.Visible = False
            End If


        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub


    ''' <summary>
    ''' Marks one session with "X" and writes the default start and end hours into the two rows
    ''' below it, choosing morning or afternoon from the column name. Nothing is written when either
    ''' default hour for that half-day is empty, so the session stays unmarked.
    ''' </summary>
    Private Sub CargaHorarioDefecto(ByVal myDataGridViewRow As DataGridViewRow, ByVal myDataGridViewColumn As DataGridViewColumn)

        Try
            If myDataGridViewColumn.Name.Contains("Mañana") Then
                If myDatosCalendario.HoraMananaDe <> String.Empty And myDatosCalendario.HoraMananaA <> String.Empty Then
                    ' Writes to the bound table by grid row index, which relies on the grid
                    ' showing the table's rows in the same order.
                    myDataTableHorario.Rows(myDataGridViewRow.Index).Item(myDataGridViewColumn.Index) = "X"
                    myDataTableHorario.Rows(myDataGridViewRow.Index + 1).Item(myDataGridViewColumn.Index) = myDatosCalendario.HoraMananaDe
                    myDataTableHorario.Rows(myDataGridViewRow.Index + 2).Item(myDataGridViewColumn.Index) = myDatosCalendario.HoraMananaA
                End If
            ElseIf myDataGridViewColumn.Name.Contains("Tarde") Then
                If myDatosCalendario.HoraTardeDe <> String.Empty And myDatosCalendario.HoraTardeA <> String.Empty Then
                    myDataTableHorario.Rows(myDataGridViewRow.Index).Item(myDataGridViewColumn.Index) = "X"
                    myDataTableHorario.Rows(myDataGridViewRow.Index + 1).Item(myDataGridViewColumn.Index) = myDatosCalendario.HoraTardeDe
                    myDataTableHorario.Rows(myDataGridViewRow.Index + 2).Item(myDataGridViewColumn.Index) = myDatosCalendario.HoraTardeA
                End If
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Each row header shows the student name. The weekday row has an empty Alumno value, so its
    ''' header is blank.
    ''' </summary>
    Private Sub CargaValoresCabeceraFila()

        Try
            ' Widens the header area so full student names fit.
            uxgrdHorario.RowHeadersWidth = 250

            For Each myRow As DataGridViewRow In uxgrdHorario.Rows
                myRow.HeaderCell.Value = CStr(myRow.Cells("Alumno").Value)
            Next

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub


    ''' <summary>
    ''' Edits the schedule by double-click. On a marks row it toggles the session and fills or
    ''' clears its hours; on an hour row of a marked session it opens uxpckModificarHoras over the
    ''' cell. In every accepted case, the hour and day totals are recomputed at the end.
    ''' </summary>
    Private Sub uxgrdHorario_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles uxgrdHorario.CellDoubleClick

        Dim myDataRow As DataRow
        Dim myDataColumn As DataColumn
        Dim myPoint As Point
        Dim strValorHoraRemate As String
        Dim strValorHora As String

        Try
            ' The cell rectangle is relative to the grid, so the grid's own location is added
            ' below to place the picker over the cell in the parent's coordinates.
            myPoint = uxgrdHorario.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True).Location

            ' The literal 5 matches iColumnaInicioFechas, so the hidden and Cliente columns cannot
            ' be edited.
            If e.ColumnIndex >= 5 And e.RowIndex >= 0 Then 'No permite modificar las primeras columnas
                ' The table row is taken by the grid row index, which assumes the same order in
                ' both.
                myDataRow = myDataTableHorario.Rows(e.RowIndex)
                myDataColumn = myDataTableHorario.Columns(e.ColumnIndex)
                Select Case CInt(myDataRow("IdFila"))
                    Case 1 'Son los dias de la semana
                        ' Unmarking clears the mark and both hours, so a cleared session leaves no
                        ' hours behind for totals or saving.
                        If CStr(IsNullOrNothing(myDataRow(e.ColumnIndex), String.Empty)) = "X" Then
                            myDataRow(e.ColumnIndex) = ""
                            myDataTableHorario.Rows(e.RowIndex + 1)(e.ColumnIndex) = ""
                            myDataTableHorario.Rows(e.RowIndex + 2)(e.ColumnIndex) = ""
                        Else
                            'Tiene que estar marcada para todo el dia. Pasamos el valor X a la grid y a la tabla en la primera fila
                            myDataRow(e.ColumnIndex) = "X"

                            ' Marking copies the calendar's default range even when it is empty;
                            ' in that case the hours stay blank until edited with the picker.
                            If myDataColumn.ColumnName.Contains("Mañana") Then 'Si es mañana formateamos con las cadenas de las mañanas
                                myDataTableHorario.Rows(e.RowIndex + 1)(e.ColumnIndex) = myDatosCalendario.HoraMananaDe
                                myDataTableHorario.Rows(e.RowIndex + 2)(e.ColumnIndex) = myDatosCalendario.HoraMananaA
                            ElseIf myDataColumn.ColumnName.Contains("Tarde") Then
                                myDataTableHorario.Rows(e.RowIndex + 1)(e.ColumnIndex) = myDatosCalendario.HoraTardeDe
                                myDataTableHorario.Rows(e.RowIndex + 2)(e.ColumnIndex) = myDatosCalendario.HoraTardeA
                            End If
                            ' Forecolor red only affects this grid cell's style; the saved data
                            ' depends on the "X" value alone.
                            uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Color.Red
                        End If

                    ' Start-hour row: the picker opens only when the marks row above holds "X", so
                    ' hours cannot be set on an unmarked session.
                    Case 2 'Es la hora de inicio
                        If CStr(IsNullOrNothing(uxgrdHorario.Rows(e.RowIndex - 1).Cells(e.ColumnIndex).Value, String.Empty)) = "X" Then
                            uxpckModificarHoras.Location = New Point(myPoint.X + uxgrdHorario.Location.X, _
                                                                     myPoint.Y + uxgrdHorario.Location.Y)
                            uxpckModificarHoras.Size = uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Size
                            uxpckModificarHoras.Visible = True

                            'Formateo el valor que le paso al datapicker
                            If CStr(IsNullOrNothing(uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Value, String.Empty)) = String.Empty _
                            And myDataColumn.ColumnName.Contains("Mañana") Then
                                ' The picker needs some value, so an empty cell falls back to the
                                ' calendar default and then to fixed times: 09:00 for a morning
                                ' start and 16:00 for an afternoon start.
                                strValorHora = CStr(IIf(myDatosCalendario.HoraMananaDe = String.Empty, "09:00", _
                                                            myDatosCalendario.HoraMananaDe))
                            ElseIf CStr(IsNullOrNothing(uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Value, String.Empty)) = String.Empty _
                            And myDataColumn.ColumnName.Contains("Tarde") Then
                                strValorHora = CStr(IIf(myDatosCalendario.HoraTardeDe = String.Empty, "16:00", _
                                                             myDatosCalendario.HoraTardeDe))
                            Else
                                strValorHora = CStr(uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
                            End If
                            'Meto el valor en la posición del dataPicker
                            uxpckModificarHoras.Value = CDate(strValorHora).AddYears(Today.Year())

                            ' The end cell below is also filled, with 14:00 or 19:00 as the last
                            ' resort, so the session has both ends once the start is edited.
                            If CStr(IsNullOrNothing(uxgrdHorario.Rows(e.RowIndex + 1).Cells(e.ColumnIndex).Value, String.Empty)) = String.Empty _
                            And myDataColumn.ColumnName.Contains("Mañana") Then
                                strValorHoraRemate = CStr(IIf(myDatosCalendario.HoraMananaA = String.Empty, "14:00", myDatosCalendario.HoraMananaA))
                            ElseIf CStr(IsNullOrNothing(uxgrdHorario.Rows(e.RowIndex + 1).Cells(e.ColumnIndex).Value, String.Empty)) = String.Empty _
                            And myDataColumn.ColumnName.Contains("Tarde") Then
                                strValorHoraRemate = CStr(IIf(myDatosCalendario.HoraTardeA = String.Empty, "19:00", myDatosCalendario.HoraTardeA))
                            Else
                                strValorHoraRemate = CStr(uxgrdHorario.Rows(e.RowIndex + 1).Cells(e.ColumnIndex).Value)
                            End If
                            ' Writes the end hour now; the start hour reaches the cell only when
                            ' the picker commits.
                            uxgrdHorario.Rows(e.RowIndex + 1).Cells(e.ColumnIndex).Value = strValorHoraRemate
                            uxpckModificarHoras.Focus()
                        End If

                    ' End-hour row: this mirrors the start case with offsets −2 to the marks row
                    ' and −1 to the start row.
                    Case 3 'Es la hora de fin
                        If CStr(IsNullOrNothing(uxgrdHorario.Rows(e.RowIndex - 2).Cells(e.ColumnIndex).Value, String.Empty)) = "X" Then
                            uxpckModificarHoras.Location = New Point(myPoint.X + uxgrdHorario.Location.X, _
                                                                     myPoint.Y + uxgrdHorario.Location.Y)
                            uxpckModificarHoras.Size = uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Size
                            uxpckModificarHoras.Visible = True

                            'Formateo el valor que le paso al datapicker
                            If CStr(IsNullOrNothing(uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Value, String.Empty)) = String.Empty _
                             And myDataColumn.ColumnName.Contains("Mañana") Then
                                strValorHoraRemate = CStr(IIf(myDatosCalendario.HoraMananaA = String.Empty, "14:00", _
                                                              myDatosCalendario.HoraMananaA))
                            ElseIf CStr(IsNullOrNothing(uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Value, String.Empty)) = String.Empty _
                            And myDataColumn.ColumnName.Contains("Tarde") Then
                                strValorHoraRemate = CStr(IIf(myDatosCalendario.HoraTardeA = String.Empty, "19:00", _
                                                             myDatosCalendario.HoraTardeA))
                            Else
                                strValorHoraRemate = CStr(uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
                            End If

                            ' A time-only string converts to a Date in year 1, which is below the
                            ' picker's minimum date; adding the current year count moves it into a
                            ' valid year and keeps the time of day.
                            uxpckModificarHoras.Value = CDate(strValorHoraRemate).AddYears(Today.Year())

                            If CStr(IsNullOrNothing(uxgrdHorario.Rows(e.RowIndex - 1).Cells(e.ColumnIndex).Value, String.Empty)) = String.Empty _
                             And myDataColumn.ColumnName.Contains("Mañana") Then
                                strValorHora = CStr(IIf(myDatosCalendario.HoraMananaDe = String.Empty, "09:00", _
                                                        myDatosCalendario.HoraMananaDe))
                            ElseIf CStr(IsNullOrNothing(uxgrdHorario.Rows(e.RowIndex - 1).Cells(e.ColumnIndex).Value, String.Empty)) = String.Empty _
                            And myDataColumn.ColumnName.Contains("Tarde") Then
                                strValorHora = CStr(IIf(myDatosCalendario.HoraTardeDe = String.Empty, "16:00", _
                                                        myDatosCalendario.HoraTardeDe))
                            Else
                                strValorHora = CStr(uxgrdHorario.Rows(e.RowIndex - 1).Cells(e.ColumnIndex).Value)
                            End If

                            ' Fills the start hour if it was empty, so the pair is complete before
                            ' the end is edited.
                            uxgrdHorario.Rows(e.RowIndex - 1).Cells(e.ColumnIndex).Value = strValorHora
                            uxpckModificarHoras.Focus()
                        End If

                End Select

                ' Runs for every accepted double-click, including ones that changed nothing, such
                ' as those on the weekday row.
                ActualizaHorasCurso()

            End If

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Enter commits the picker the same way as leaving it.
    ''' </summary>
    Private Sub uxpckModificarHoras_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles uxpckModificarHoras.KeyPress

        Try
            If e.KeyChar = Chr(13) Then
                uxpckModificarHoras_LostFocus(sender, New EventArgs)
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the picked time into the selected grid cell, hides the picker and refreshes the
    ''' totals.
    ''' </summary>
    Private Sub uxpckModificarHoras_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpckModificarHoras.LostFocus

        Try
            CopiarEnCeldaContenidoDatapicker(uxgrdHorario, uxpckModificarHoras)
            ActualizaHorasCurso()
        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Relies on the double-clicked cell still being the grid's first selected cell, because the
    ''' value is written to SelectedCells(0) rather than a stored cell reference.
    ''' </summary>
    Private Sub CopiarEnCeldaContenidoDatapicker(ByRef grid As DataGridView, ByRef pckHoras As DateTimePicker)

        Dim strHora As String
        Dim strMinutos As String

        Try
            ' Pads to two digits; for example, 9 becomes "09", giving "09:05" for nine hours and
            ' five minutes.
            strHora = Strings.Right("00" & CStr(Hour(pckHoras.Value)), 2)
            strMinutos = Strings.Right("00" & CStr(Minute(pckHoras.Value)), 2)
            ' Writes "HH:mm", the same format CargarControles uses for the default hours.
            grid.SelectedCells(0).Value = strHora & ":" & strMinutos

            pckHoras.Visible = False

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Colours every cell of Sunday date columns yellow, then paints each marks row red over the
    ''' date column range through PintarFilaGrid.
    ''' </summary>
    Private Sub PintaGrid()

        Dim strFecha As String

        Try

            'Primera pasada, pinto de amarillo los domingos
            For Each myDataGridViewColumn As DataGridViewColumn In uxgrdHorario.Columns
                ' Only date columns have headers that parse as dates once the prefixes are
                ' removed.
                If myDataGridViewColumn.Index >= iColumnaInicioFechas Then
                    strFecha = Replace(Replace(myDataGridViewColumn.HeaderText, "Mañana ", ""), "Tarde ", "")
                    'En funcion del dia de semana que es el curso, pintara la columna o no
                    If DatePart(DateInterval.Weekday, CDate(strFecha), FirstDayOfWeek.Monday, FirstWeekOfYear.Jan1) = 7 Then
                        ' DatePart with FirstDayOfWeek.Monday returns 7 for Sunday, so the whole
                        ' column, all three student rows and the weekday row included, is painted.
                        For Each myRow As DataGridViewRow In uxgrdHorario.Rows
                            myRow.Cells(myDataGridViewColumn.Index).Style.BackColor = Color.Yellow
                        Next
                    End If
                End If
            Next
            'Segunda pasada, pinto de rojo los dias
            For Each myRow As DataGridViewRow In uxgrdHorario.Rows
                ' Only marks rows (IdFila 1) are passed to PintarFilaGrid, from the first date
                ' column to the last column.
                If CInt(myRow.Cells("IdFila").Value) = 1 Then
                    PintarFilaGrid(myRow, iColumnaInicioFechas, uxgrdHorario.Columns.Count - 1, Color.Red, TipoColor.ColorCelda)
                End If
            Next

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the whole schedule (marks, start and end rows across all date columns) from the
    ''' student of the current grid row to the student chosen in the combo, writing into the bound
    ''' table. Nothing is saved until GuardarDatos runs.
    ''' </summary>
    Private Sub uxbtnCopiarHorario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnCopiarHorario.Click

        Dim iColumna As Integer
        Dim myRowActualComentario As DataRow
        Dim myRowNuevoComentario As DataRow
        Dim myRowActualFila1 As DataRow = Nothing
        Dim myRowActualFila2 As DataRow = Nothing
        Dim myRowActualFila3 As DataRow = Nothing
        Dim myRowNuevoFila1 As DataRow = Nothing
        Dim myRowNuevoFila2 As DataRow = Nothing
        Dim myRowNuevoFila3 As DataRow = Nothing
        Dim li_IdAlumnoActual As Integer
        Dim li_IdAlumnoNuevo As Integer

        Try
            ' The source is whichever student row is current in the grid; any of the student's
            ' three rows identifies them through IdCursoAlumno.
            myRowActualComentario = CogeRegistroActual(uxgrdHorario)

            ' The target comes from the combo, which was loaded for this course in
            ' CargarControles.
            myRowNuevoComentario = CogeRegistroActual(uxcmbCursosAlumnos.ComboBox)

            ' Uses Or, so both operands are evaluated; each is only a Nothing check.
            If myRowNuevoComentario Is Nothing Or myRowActualComentario Is Nothing Then
                MsgBox("Seleccione un alumno.", MsgBoxStyle.Information, "Copiar horario")
                Exit Sub
            End If
            li_IdAlumnoActual = CInt(myRowActualComentario("IdCursoAlumno"))
            ' Takes the target id from the combo's Valor rather than from the row found above.
            li_IdAlumnoNuevo = CInt(uxcmbCursosAlumnos.Valor)

            ' Id 0 is the inserted weekday row, or an unset combo, so it is rejected as "no
            ' student".
            If li_IdAlumnoActual = 0 Or li_IdAlumnoNuevo = 0 Then
                MsgBox("Seleccione un alumno.", MsgBoxStyle.Information, "Copiar horario")
                Exit Sub
            End If

            If li_IdAlumnoActual = li_IdAlumnoNuevo Then
                MsgBox("El alumno de origen y de destino no pueden ser el mismo.", MsgBoxStyle.Information, "Copiar horario")
                Exit Sub
            End If

            ' Only Yes copies; No and Cancel both leave the schedule unchanged.
            If MsgBox("Atención se va a copiar el horario de " & CStr(myRowActualComentario("Alumno")) & " a " & _
                      uxcmbCursosAlumnos.ComboBox.Text & ". ¿Desea continuar?", MsgBoxStyle.YesNoCancel, _
                      "Copiar horario") = MsgBoxResult.Yes Then
                ' One pass over the table finds each student's three rows by IdFila; if a student
                ' has duplicate rows, the last one found wins.
                For Each myRow As DataRow In myDataTableHorario.Rows
                    If CInt(myRow("IdCursoAlumno")) = li_IdAlumnoActual Then
                        Select Case CInt(myRow("IdFila"))
                            Case 1
                                myRowActualFila1 = myRow
                            Case 2
                                myRowActualFila2 = myRow
                            Case 3
                                myRowActualFila3 = myRow
                        End Select
                    End If

                    If CInt(myRow("IdCursoAlumno")) = li_IdAlumnoNuevo Then
                        Select Case CInt(myRow("IdFila"))
                            Case 1
                                myRowNuevoFila1 = myRow
                            Case 2
                                myRowNuevoFila2 = myRow
                            Case 3
                                myRowNuevoFila3 = myRow
                        End Select
                    End If
                Next

                ' Copies only the date columns, so the identity columns 0 to 4 of the target rows
                ' keep their own values.
                For iColumna = iColumnaInicioFechas To myDataTableHorario.Columns.Count - 1
                    myRowNuevoFila1(iColumna) = myRowActualFila1(iColumna)
                    myRowNuevoFila2(iColumna) = myRowActualFila2(iColumna)
                    myRowNuevoFila3(iColumna) = myRowActualFila3(iColumna)
                Next
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

#End Region

#Region "Métodos carga horas curso"

    ''' <summary>
    ''' Calcular las horas y días reales del curso en función de horas de inicio y fin
    ''' de las sesiones marcadas
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ActualizaHorasCurso()
        ' Recomputes the real course hours and distinct days from the marks, start and end rows at
        ' grid indexes 1 to 3, the three rows directly after the weekday row, and writes them to
        ' uxtxtHorasCurso and uxtxtDiasCurso.
        Dim Horas As Double
        Dim i As Integer
        Dim dtInicio, dtFin As Date
        Dim strColAux As String
        Dim myLista As New List(Of String)

        ' Starts at column 1, but only cells holding "X" count, so the identity columns add
        ' nothing.
        For i = 1 To uxgrdHorario.Columns.Count - 1
            'Si el día está marcado (X)...
            If CogeTextoSinNulos(uxgrdHorario.Rows(1).Cells(i).Value).ToUpper = "X" Then
                'Si la hora de inicio y la de fin no están vacías sumamos las horas de la sesión
                If CogeTextoSinNulos(uxgrdHorario.Rows(2).Cells(i).Value) _
                <> String.Empty _
                AndAlso CogeTextoSinNulos(uxgrdHorario.Rows(3).Cells(i).Value) _
                <> String.Empty Then
                    ' A session is counted only when both hours are present; a marked session with
                    ' a blank hour adds no hours but still counts its date.
                    dtInicio = CDate(uxgrdHorario.Rows(2).Cells(i).Value)
                    dtFin = CDate(uxgrdHorario.Rows(3).Cells(i).Value)
                    ' Each session adds end minus start in hours; for example, 09:00 to 14:00 adds
                    ' 5, and 16:00 to 19:00 adds 3.
                    Horas = Horas + dtFin.Subtract(dtInicio).TotalHours
                End If

                'Guardamos la fecha del día para contar los días distintos
                strColAux = uxgrdHorario.Columns(i).HeaderText
                ' Morning and afternoon of the same date reduce to the same text after Trim, so
                ' the day is counted once.
                strColAux = strColAux.Replace("Mañana", String.Empty)
                strColAux = strColAux.Replace("Tarde", String.Empty)
                strColAux = strColAux.Trim

                ' The list works as a set of distinct dates; for example, two marked sessions on
                ' one date plus one on another give 2 days.
                If Not myLista.Contains(strColAux) Then
                    myLista.Add(strColAux)
                End If
            End If
        Next

        ' "N2" shows the total with two decimals in the current culture, so 8 hours shows as 8.00
        ' with that culture's decimal separator.
        uxtxtHorasCurso.Text = Format(Horas, "N2")
        uxtxtDiasCurso.Text = CStr(myLista.Count)

    End Sub

#End Region

End Class
