' Lets a user edit a course's day-by-day calendar in three grids that share one column per date:
' uxgrdHorario marks the days taught with their times and totals, uxgrdAlumnos holds each
' student's attendance code and uxgrdDocentes each teacher's hours. Loading reads the course
' defaults, builds the same date columns in all three grids and fills them from the stored rows.
' Column and cell Tags keep the database ids of rows that already exist. Saving compares each
' day's mark with its column Tag to choose insert, update or deactivation, then writes that day's
' students and teachers.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports Recursos
Imports Recursos.Comun

Public Class CursosHorarioForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    ''' <summary>
    ''' Reused by Load for the course row, then by CargaAlumnos for the student list and by
    ''' CargaDocentes for the teacher list. After loading it holds the teacher list, so reading it
    ''' elsewhere gets that last result.
    ''' </summary>
    Private myDataTable As DataTable
    ''' <summary>
    ''' Stored schedule days of the course as returned by ProcSelect. CargaHorario reads row 0 of it
    ''' to decide whether the first column must start before the course start date.
    ''' </summary>
    Private myDataTableHorario As DataTable
    ''' <summary>
    ''' Attendance rows of the student currently being loaded; CargaAlumnos replaces it for each
    ''' student.
    ''' </summary>
    Private myDataTableAlumnos As DataTable
    ''' <summary>
    ''' Hour rows of the teacher currently being loaded, replaced for each teacher in CargaDocentes;
    ''' their HorasAsistencia is a count of minutes.
    ''' </summary>
    Private myDataTableDocentes As DataTable
    ''' <summary>
    ''' First date shown. Every loop over the day columns runs from 0 to the day difference between
    ''' this and dtFechaFinCurso, so it must not change once the grids are built. CargaHorario may
    ''' move it earlier, but only before any column exists.
    ''' </summary>
    Private dtFechaInicioCurso As Date
    ''' <summary>
    ''' Last date shown. With a start on the 3rd and an end on the 7th of a month, each grid gets
    ''' five columns, indexes 0 to 4.
    ''' </summary>
    Private dtFechaFinCurso As Date
    ''' <summary>
    ''' Default calendar of the course for its modality, filled once in Load. Marking a day copies
    ''' its times into that day's column. When no schedule is stored, its weekday flags choose which
    ''' days start out marked.
    ''' </summary>
    Private myDatosCalendario As New DatosCalendario
    Private iIdCursoHorario As Int32
    ''' <summary>
    ''' Parameter set for the next stored procedure call, created anew before each call.
    ''' InsertaHorario reads the output id back from it after Execute, so nothing may replace it
    ''' between those two statements.
    ''' </summary>
    Private myGestorParametros As Datos.GestorParametros

    ''' <summary>
    ''' Fixed row indexes of uxgrdHorario; CargaHorario adds exactly eight rows, 0 to 7, to match
    ''' them. Row 0 holds the weekday name, and the double-click handler ignores it because it only
    ''' acts on rows 1 and above.
    ''' </summary>
    Public Enum RegistrosHorario
        DiaSemana = 0
        ''' <summary>
        ''' Holds "X" when the day is taught. The save and most handlers test this cell before they
        ''' act on a column.
        ''' </summary>
        Dia = 1
        HoraInicioManana = 2
        HoraFinManana = 3
        HoraInicioTarde = 4
        HoraFinTarde = 5
        ''' <summary>
        ''' Day total as hh:mm text. CalcularHorasTotales writes it and CalcularHorasTotalesCurso
        ''' sums it; Validacion and the teacher picker also read it.
        ''' </summary>
        HorasToTales = 6
        Realizado = 7
    End Enum

    ''' <summary>
    ''' Default times and weekdays for one modality. A time equal to Date.MinValue means there is
    ''' none and is shown as empty text.
    ''' </summary>
    Private Structure DatosCalendario
        Dim HoraMananaDe As Date
        Dim HoraMananaA As Date
        Dim HoraTardeDe As Date
        Dim HoraTardeA As Date
        ''' <summary>
        ''' A weekday belongs to the default calendar only when its field equals 1; any other value
        ''' leaves it out.
        ''' </summary>
        Dim Lunes As Integer
        Dim Martes As Integer
        Dim Miercoles As Integer
        Dim Jueves As Integer
        Dim Viernes As Integer
        Dim Sabado As Integer
        Dim Domingo As Integer
    End Structure

#Region " Métodos para validación de los datos "

    ''' <summary>
    ''' Runs once when the form opens. It reads the course row, fills the default calendar from the
    ''' column set of the course's modality, writes the labels and text boxes, and then builds and
    ''' fills the grids in a fixed order. Any exception is logged and the rest of loading is
    ''' skipped, so the form shows whatever had been built up to that point.
    ''' </summary>
    Private Sub PlantillaModiForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The same KeyDown handler from Comun.Eventos is attached to the four text boxes.
            ' uxtxtDiasCurso and uxtxtHorasCurso are then kept up to date by code as days are
            ' marked and times change.
            AddHandler uxtxtDiasCurso.KeyDown, AddressOf Comun.Eventos.CancelaEscrituraKeyDown
            AddHandler uxtxtHorasCurso.KeyDown, AddressOf Comun.Eventos.CancelaEscrituraKeyDown
            AddHandler uxtxtHorasAccion.KeyDown, AddressOf Comun.Eventos.CancelaEscrituraKeyDown
            AddHandler uxtxtObservaciones.KeyDown, AddressOf Comun.Eventos.CancelaEscrituraKeyDown
            'Formateamos el date time picker para que aparezca en formato 24 horas (Covertimos la hora al año, a esta fecha le eliminamos el año) 
            uxpckModificarHoras.Value = Date.MinValue.AddYears(Date.Today.Year)
            CargaIconos(Me)
            ' The course row supplies the start and end dates, the modality, and a set of default
            ' calendar columns for each modality, with the suffixes PR, AD and TE.
            myDataTable = Datos.Select("up_fe_Cursos_Select", "@IdCurso", Id)

            ' With no course row, both dates keep the default Date value and no defaults are read,
            ' so every default time stays Date.MinValue and every weekday flag stays 0.
            If myDataTable.Rows.Count > 0 Then
                With myDataTable.Rows(0)
                    dtFechaInicioCurso = .Item("FechaInicio")
                    dtFechaFinCurso = .Item("FechaFin")
                    ' The dates are appended to the labels' existing captions.
                    uxlblIncioCurso.Text = uxlblIncioCurso.Text & " " & dtFechaInicioCurso
                    uxlblFinCurso.Text = uxlblFinCurso.Text & " " & dtFechaFinCurso

                    ' The day counter must hold a number before CargaHorario runs, because every
                    ' mark or unmark adds one to, or subtracts one from, CInt of this text.
                    uxtxtDiasCurso.Text = 0

                    'Cargamos los calendarios
                    Select Case CInt(.Item("IdTipoModalidad"))
                        ' Each modality reads its own set of default columns. A null time becomes
                        ' Date.MinValue, which later prints as empty text. A present time has the
                        ' current year's number added to its year, and afterwards only its hour
                        ' and minute are used.
                        Case RecursosFE.ComunFE.Datos.eTipoModalidad.Presencial
                            If .Item("HoraMananaDePR") Is DBNull.Value Then myDatosCalendario.HoraMananaDe = Date.MinValue Else myDatosCalendario.HoraMananaDe = CDate(.Item("HoraMananaDePR")).AddYears(Date.Today.Year)
                            If .Item("HoraMananaAPR") Is DBNull.Value Then myDatosCalendario.HoraMananaA = Date.MinValue Else myDatosCalendario.HoraMananaA = CDate(.Item("HoraMananaAPR")).AddYears(Date.Today.Year)
                            If .Item("HoraTardeDePR") Is DBNull.Value Then myDatosCalendario.HoraTardeDe = Date.MinValue Else myDatosCalendario.HoraTardeDe = CDate(.Item("HoraTardeDePR")).AddYears(Date.Today.Year)
                            If .Item("HoraTardeAPR") Is DBNull.Value Then myDatosCalendario.HoraTardeA = Date.MinValue Else myDatosCalendario.HoraTardeA = CDate(.Item("HoraTardeAPR")).AddYears(Date.Today.Year)
                            myDatosCalendario.Lunes = Datos.IsNull(.Item("LunesPR"), 0)
                            myDatosCalendario.Martes = Datos.IsNull(.Item("MartesPR"), 0)
                            myDatosCalendario.Miercoles = Datos.IsNull(.Item("MiercolesPR"), 0)
                            myDatosCalendario.Jueves = Datos.IsNull(.Item("JuevesPR"), 0)
                            myDatosCalendario.Viernes = Datos.IsNull(.Item("ViernesPR"), 0)
                            myDatosCalendario.Sabado = Datos.IsNull(.Item("SabadoPR"), 0)
                            myDatosCalendario.Domingo = Datos.IsNull(.Item("DomingoPR"), 0)
                        ' The distance modality reads the AD columns.
                        Case RecursosFE.ComunFE.Datos.eTipoModalidad.ADistancia
                            If .Item("HoraMananaDeAD") Is DBNull.Value Then myDatosCalendario.HoraMananaDe = Date.MinValue Else myDatosCalendario.HoraMananaDe = CDate(.Item("HoraMananaDeAD")).AddYears(Date.Today.Year)
                            If .Item("HoraMananaAAD") Is DBNull.Value Then myDatosCalendario.HoraMananaA = Date.MinValue Else myDatosCalendario.HoraMananaA = CDate(.Item("HoraMananaAAD")).AddYears(Date.Today.Year)
                            If .Item("HoraTardeDeAD") Is DBNull.Value Then myDatosCalendario.HoraTardeDe = Date.MinValue Else myDatosCalendario.HoraTardeDe = CDate(.Item("HoraTardeDeAD")).AddYears(Date.Today.Year)
                            If .Item("HoraTardeAAD") Is DBNull.Value Then myDatosCalendario.HoraTardeA = Date.MinValue Else myDatosCalendario.HoraTardeA = CDate(.Item("HoraTardeAAD")).AddYears(Date.Today.Year)
                            myDatosCalendario.Lunes = Datos.IsNull(.Item("LunesAD"), 0)
                            myDatosCalendario.Martes = Datos.IsNull(.Item("MartesAD"), 0)
                            myDatosCalendario.Miercoles = Datos.IsNull(.Item("MiercolesAD"), 0)
                            myDatosCalendario.Jueves = Datos.IsNull(.Item("JuevesAD"), 0)
                            myDatosCalendario.Viernes = Datos.IsNull(.Item("ViernesAD"), 0)
                            myDatosCalendario.Sabado = Datos.IsNull(.Item("SabadoAD"), 0)
                            myDatosCalendario.Domingo = Datos.IsNull(.Item("DomingoAD"), 0)
                        ' Mixta reads the same PR columns as Presencial, so both modalities give
                        ' the same defaults.
                        Case RecursosFE.ComunFE.Datos.eTipoModalidad.Mixta
                            If .Item("HoraMananaDePR") Is DBNull.Value Then myDatosCalendario.HoraMananaDe = Date.MinValue Else myDatosCalendario.HoraMananaDe = CDate(.Item("HoraMananaDePR")).AddYears(Date.Today.Year)
                            If .Item("HoraMananaAPR") Is DBNull.Value Then myDatosCalendario.HoraMananaA = Date.MinValue Else myDatosCalendario.HoraMananaA = CDate(.Item("HoraMananaAPR")).AddYears(Date.Today.Year)
                            If .Item("HoraTardeDePR") Is DBNull.Value Then myDatosCalendario.HoraTardeDe = Date.MinValue Else myDatosCalendario.HoraTardeDe = CDate(.Item("HoraTardeDePR")).AddYears(Date.Today.Year)
                            If .Item("HoraTardeAPR") Is DBNull.Value Then myDatosCalendario.HoraTardeA = Date.MinValue Else myDatosCalendario.HoraTardeA = CDate(.Item("HoraTardeAPR")).AddYears(Date.Today.Year)
                            myDatosCalendario.Lunes = Datos.IsNull(.Item("LunesPR"), 0)
                            myDatosCalendario.Martes = Datos.IsNull(.Item("MartesPR"), 0)
                            myDatosCalendario.Miercoles = Datos.IsNull(.Item("MiercolesPR"), 0)
                            myDatosCalendario.Jueves = Datos.IsNull(.Item("JuevesPR"), 0)
                            myDatosCalendario.Viernes = Datos.IsNull(.Item("ViernesPR"), 0)
                            myDatosCalendario.Sabado = Datos.IsNull(.Item("SabadoPR"), 0)
                            myDatosCalendario.Domingo = Datos.IsNull(.Item("DomingoPR"), 0)
                        ' Teleformacion reads the TE columns. An IdTipoModalidad outside the four
                        ' cases leaves every default time empty and every weekday flag at 0.
                        Case RecursosFE.ComunFE.Datos.eTipoModalidad.Teleformacion
                            If .Item("HoraMananaDeTE") Is DBNull.Value Then myDatosCalendario.HoraMananaDe = Date.MinValue Else myDatosCalendario.HoraMananaDe = CDate(.Item("HoraMananaDeTE")).AddYears(Date.Today.Year)
                            If .Item("HoraMananaATE") Is DBNull.Value Then myDatosCalendario.HoraMananaA = Date.MinValue Else myDatosCalendario.HoraMananaA = CDate(.Item("HoraMananaATE")).AddYears(Date.Today.Year)
                            If .Item("HoraTardeDeTE") Is DBNull.Value Then myDatosCalendario.HoraTardeDe = Date.MinValue Else myDatosCalendario.HoraTardeDe = CDate(.Item("HoraTardeDeTE")).AddYears(Date.Today.Year)
                            If .Item("HoraTardeATE") Is DBNull.Value Then myDatosCalendario.HoraTardeA = Date.MinValue Else myDatosCalendario.HoraTardeA = CDate(.Item("HoraTardeATE")).AddYears(Date.Today.Year)
                            myDatosCalendario.Lunes = Datos.IsNull(.Item("LunesTE"), 0)
                            myDatosCalendario.Martes = Datos.IsNull(.Item("MartesTE"), 0)
                            myDatosCalendario.Miercoles = Datos.IsNull(.Item("MiercolesTE"), 0)
                            myDatosCalendario.Jueves = Datos.IsNull(.Item("JuevesTE"), 0)
                            myDatosCalendario.Viernes = Datos.IsNull(.Item("ViernesTE"), 0)
                            myDatosCalendario.Sabado = Datos.IsNull(.Item("SabadoTE"), 0)
                            myDatosCalendario.Domingo = Datos.IsNull(.Item("DomingoTE"), 0)
                    End Select


                    uxtxtObservaciones.Text = Datos.IsNull(.Item("Observaciones"), String.Empty)
                    ' Starts at "0"; each day marked during loading rebuilds it from the day
                    ' totals.
                    uxtxtHorasCurso.Text = "0"
                    ' Shows the course's own total from the HorasTotales column, apart from
                    ' uxtxtHorasCurso, which is computed from the grid.
                    uxtxtHorasAccion.Text = Datos.IsNull(.Item("HorasTotales"), 0)

                    ' Builds the default calendar caption: the names of the flagged weekdays
                    ' joined with commas, then a new line with the times. For example, with Lunes
                    ' and Jueves flagged and times 09:00, 14:00, 16:00 and 19:00, it reads "Lunes,
                    ' Jueves" and then " 09:00- 14:00/ 16:00- 19:00".
                    uxlblHorarioDefecto.Text = IIf(myDatosCalendario.Lunes = 1, "Lunes", "")
                    uxlblHorarioDefecto.Text = uxlblHorarioDefecto.Text & IIf(myDatosCalendario.Martes = 1, ", Martes", "")
                    uxlblHorarioDefecto.Text = uxlblHorarioDefecto.Text & IIf(myDatosCalendario.Miercoles = 1, ", Miercoles", "")
                    uxlblHorarioDefecto.Text = uxlblHorarioDefecto.Text & IIf(myDatosCalendario.Jueves = 1, ", Jueves", "")
                    uxlblHorarioDefecto.Text = uxlblHorarioDefecto.Text & IIf(myDatosCalendario.Viernes = 1, ", Viernes", "")
                    uxlblHorarioDefecto.Text = uxlblHorarioDefecto.Text & IIf(myDatosCalendario.Sabado = 1, ", Sabado", "")
                    uxlblHorarioDefecto.Text = uxlblHorarioDefecto.Text & IIf(myDatosCalendario.Domingo = 1, ", Domingo", "")
                    ' Chr(13) plus a line feed starts the second line. A time that is
                    ' Date.MinValue adds nothing, so a calendar with only a morning slot shows "
                    ' 09:00- 14:00/".
                    uxlblHorarioDefecto.Text = uxlblHorarioDefecto.Text & Chr(13) & ControlChars.Lf & IIf(myDatosCalendario.HoraMananaDe = Date.MinValue, "", " " & Format(myDatosCalendario.HoraMananaDe, "HH:mm") & "-")
                    uxlblHorarioDefecto.Text = uxlblHorarioDefecto.Text & IIf(myDatosCalendario.HoraMananaA = Date.MinValue, "", " " & Format(myDatosCalendario.HoraMananaA, "HH:mm") & "/")
                    uxlblHorarioDefecto.Text = uxlblHorarioDefecto.Text & IIf(myDatosCalendario.HoraTardeDe = Date.MinValue, "", " " & Format(myDatosCalendario.HoraTardeDe, "HH:mm") & "-")
                    uxlblHorarioDefecto.Text = uxlblHorarioDefecto.Text & IIf(myDatosCalendario.HoraTardeA = Date.MinValue, "", " " & Format(myDatosCalendario.HoraTardeA, "HH:mm"))

                End With
            End If

            ' Order matters. CargaHorario may change dtFechaInicioCurso before the other grids add
            ' their columns. PintarColumnasDomingos needs all three grids filled.
            ' CalcularHorasTotalesCurso sums the day totals of all columns.
            CargaHorario()
            CargaAlumnos()
            CargaDocentes()
            PintarColumnasDomingos()
            CalcularHorasTotalesCurso()
        Catch ex As Exception
            ' A failure while loading is logged with the form as context, and the form stays open
            ' with whatever had been built.
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the grids after confirmation and validation. For each date column it combines the day
    ''' mark with the column Tag: marked with a Tag updates the day, marked without a Tag inserts
    ''' it, unmarked with a Tag deactivates it and removes its student and teacher rows, and
    ''' unmarked without a Tag is skipped.
    ''' </summary>
    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Any answer but Yes restores the cursor and leaves without writing anything.
            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            '---------------------------------------------------
            'Validamos
            If Not Validacion() Then
                ' Validacion has already reported the problem, either by message or through the
                ' error log, so the user can correct the grid and save again.
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            '---------------------------------------------------
            'Recorremos la cabecera del grid que contiene los dias del curso 
            For i As Int32 = 0 To DateDiff(DateInterval.Day, dtFechaInicioCurso, dtFechaFinCurso)
                'Diferenciamos si se modifica, inserta o elimina un dia del curso
                If (Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.Dia).Cells(i).Value, String.Empty) = "X" And Datos.IsNullOrNothing(uxgrdHorario.Columns(i).Tag, String.Empty) <> String.Empty) Then 'Modificar
                    ' Existing day: the schedule row is updated first, then every student row and
                    ' every teacher cell of this column.
                    ModificaHorario(i)
                    'Recorremos el número alumnos
                    For j As Int32 = 0 To uxgrdAlumnos.Rows.Count - 1
                        ' A student cell with a Tag already has a stored row, so it is updated.
                        ' Without a Tag a row is inserted, even when the cell is empty, which
                        ' stores Asistencia 0.
                        If Datos.IsNullOrNothing(uxgrdAlumnos.Rows(j).Cells(i).Tag, String.Empty) <> String.Empty Then
                            ModificaAlumno(i, j)
                        Else
                            InsertaAlumno(i, j)
                        End If
                    Next
                    'Recorremos el número de docentes
                    For j As Int32 = 0 To uxgrdDocentes.Rows.Count - 1
                        ' Teacher cells follow a three-way rule. A value with a Tag updates, a
                        ' value without a Tag inserts, and an empty cell with a Tag deletes its
                        ' stored hours. An empty cell without a Tag writes nothing.
                        If Datos.IsNullOrNothing(uxgrdDocentes.Rows(j).Cells(i).Value, String.Empty) <> String.Empty Then
                            If Datos.IsNullOrNothing(uxgrdDocentes.Rows(j).Cells(i).Tag, String.Empty) <> String.Empty Then
                                ModificaDocente(i, j)
                            Else
                                InsertaDocente(i, j)
                            End If
                        Else
                            If Datos.IsNullOrNothing(uxgrdDocentes.Rows(j).Cells(i).Tag, String.Empty) <> String.Empty Then
                                'Eliminarmos las horas
                                Datos.Execute("up_fe_CursosDocentesHorarios_Delete", "@IdCursoDocenteHorario", uxgrdDocentes.Rows(j).Cells(i).Tag)
                            End If
                        End If
                    Next
                ElseIf (Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.Dia).Cells(i).Value, String.Empty) = "X" And Datos.IsNullOrNothing(uxgrdHorario.Columns(i).Tag, String.Empty) = String.Empty) Then ' Añadir
                    ' New day: InsertaHorario must run first, because it stores the new
                    ' IdCursoHorario in the column Tag that InsertaAlumno and InsertaDocente then
                    ' send as @IdCursoHorario.
                    InsertaHorario(i)
                    'Recorremos el número alumnos
                    For j As Int32 = 0 To uxgrdAlumnos.Rows.Count - 1
                        ' Every student gets a row for the new day, blank cells included.
                        InsertaAlumno(i, j)
                    Next
                    'Recorremos el número de docentes
                    For j As Int32 = 0 To uxgrdDocentes.Rows.Count - 1
                        If Datos.IsNullOrNothing(uxgrdDocentes.Rows(j).Cells(i).Value, String.Empty) <> String.Empty Then 'Si existe la hora, la insertamos
                            InsertaDocente(i, j)
                        End If
                    Next
                ElseIf (Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.Dia).Cells(i).Value, String.Empty) <> "X" And Datos.IsNullOrNothing(uxgrdHorario.Columns(i).Tag, String.Empty) <> String.Empty) Then 'Eliminar
                    'Eliminamos los registros de horario de los alumnos
                    For j As Int32 = 0 To uxgrdAlumnos.Rows.Count - 1
                        ' Unmarking a day in the grid leaves the cell Tags in place, and that is
                        ' what lets this branch find and delete the stored student and teacher
                        ' rows.
                        If Datos.IsNullOrNothing(uxgrdAlumnos.Rows(j).Cells(i).Tag, String.Empty) <> String.Empty Then
                            Datos.Execute("up_fe_CursosAlumnosHorarios_Delete", "@IdCursoAlumnoHorario", uxgrdAlumnos.Rows(j).Cells(i).Tag)
                        End If
                    Next
                    'Eliminamos los registros de horario de los docentes
                    For j As Int32 = 0 To uxgrdDocentes.Rows.Count - 1
                        If Datos.IsNullOrNothing(uxgrdDocentes.Rows(j).Cells(i).Tag, String.Empty) <> String.Empty Then
                            Datos.Execute("up_fe_CursosDocentesHorarios_Delete", "@IdCursoDocenteHorario", uxgrdDocentes.Rows(j).Cells(i).Tag)
                        End If
                    Next
                    '------------------------------------------------
                    'Se inserta todos los dias del horario por que sino guardamos un día, al cambiar de ventada salta un error
                    'Eliminamos el día en horario 
                    myGestorParametros = New Datos.GestorParametros
                    ' The day row itself is not deleted: it is updated with empty times, @Activo 0
                    ' and @Realizado 0. On the next load CargaHorario leaves such a day unmarked
                    ' but still sets its column Tag, so a later save sends it through this branch
                    ' again.
                    With myGestorParametros
                        .Add("@IdCursoHorario", uxgrdHorario.Columns(i).Tag)
                        .Add("@IdCurso", Id)
                        ' @Dia is the column's DataPropertyName, the date text written by
                        ' AnadeColumnasGrid.
                        .Add("@Dia", uxgrdHorario.Columns(i).DataPropertyName)
                        .Add("@HoraInicioManana", String.Empty)
                        .Add("@HoraFinManana", String.Empty)
                        .Add("@HoraInicioTarde", String.Empty)
                        .Add("@HoraFinTarde", String.Empty)
                        .Add("@Activo", 0)
                        .Add("@Realizado", 0)
                    End With
                    Datos.Execute("up_fe_CursosHorarios_Update", myGestorParametros)

                End If
            Next

            ' The form closes only after the last column is done; an exception anywhere above
            ' jumps to the Catch, so the form stays open.
            Me.Close()

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Checks that, on every marked day, no teacher's hours exceed the day total. Both values are
    ''' hh:mm text turned into minutes. For example, a total of "05:00" is 300 and a teacher cell of
    ''' "06:00" is 360, so that cell turns light salmon and the result is False. Equal values pass.
    ''' Every cell is checked before the single message is shown.
    ''' </summary>
    Private Function Validacion() As Boolean
        Try
            Dim bValidacion As Boolean = True
            Dim lHorasMinutosDocentes As Int64
            Dim lHorasMinutosTotales As Int64

            ' Looping over the teacher grid's columns also works for the schedule grid, because
            ' all three grids were built with the same date columns.
            For i As Int32 = 0 To uxgrdDocentes.Columns.Count - 1
                If uxgrdHorario.Rows(RegistrosHorario.Dia).Cells(i).Value = "X" Then
                    'Verificamos que la hora diaria realizada por cada docente sea menor o igual que las horas totales del día.
                    For j As Int32 = 0 To uxgrdDocentes.Rows.Count - 1
                        ' Empty teacher cells are skipped. A marked day always has a total, at
                        ' least "00:00", because marking it runs CalcularHorasTotales.
                        If Datos.IsNullOrNothing(uxgrdDocentes.Rows(j).Cells(i).Value, String.Empty) <> String.Empty Then
                            lHorasMinutosTotales = ConvierteHorasAMinutos(uxgrdHorario.Rows(RegistrosHorario.HorasToTales).Cells(i).Value)
                            lHorasMinutosDocentes = ConvierteHorasAMinutos(uxgrdDocentes.Rows(j).Cells(i).Value)
                            If lHorasMinutosTotales < lHorasMinutosDocentes Then
                                uxgrdDocentes.Rows(j).Cells(i).Style.BackColor = Color.LightSalmon
                                bValidacion = False
                            Else
                                ' A cell that now passes is repainted white, which clears the
                                ' salmon left by an earlier failed attempt.
                                uxgrdDocentes.Rows(j).Cells(i).Style.BackColor = Color.White
                            End If
                        End If
                    Next
                End If
            Next

            If Not bValidacion Then
                MsgBox("Las horas diarias realizadas por cada docente deben ser menores a las horas totales del mismo dia del curso.", MsgBoxStyle.Information, "Atención")
            End If

            Return bValidacion
        Catch ex As Exception
            ' An exception counts as failed validation, so the save stops.
            Validacion = False
            ControlErrores.Log(ex, Me)
        End Try
    End Function

#End Region

#Region " Métodos generales "

    ''' <summary>
    ''' Adds one column per date, in order, from fechaInicio to fechaFin inclusive, so column i is
    ''' the same date in every grid built from the same two dates. The count is the day difference
    ''' to the day after fechaFin: a start on the 3rd and an end on the 5th gives 3 columns. A
    ''' column whose name already exists is kept, and only its settings are applied again.
    ''' </summary>
    Private Sub AnadeColumnasGrid(ByVal fechaInicio As Date, ByVal fechaFin As Date, ByRef grid As DataGridView)
        Dim dFechaAuxiliar As Date
        Dim strColumnName As String
        'Añadimos las columnas de los días en función del número de días(columnas) a tener en cuenta
        dFechaAuxiliar = fechaInicio
        For i As Int32 = 1 To DateDiff(DateInterval.Day, fechaInicio, fechaFin.AddDays(1))
            ' The column name, header text and DataPropertyName all come from the Date turned into
            ' text by the current culture. CargaHorario reads the header back as a date, and the
            ' loaders compare the DataPropertyName with dd/MM/yyyy text.
            strColumnName = "uxColumn" & dFechaAuxiliar
            If Not grid.Columns.Contains(strColumnName) Then
                grid.Columns.Add(strColumnName, dFechaAuxiliar)
            End If
            grid.Columns(strColumnName).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            ' The grids are unbound, so DataPropertyName serves only as the date key: the loaders
            ' match stored rows against it and the save sends it as @Dia.
            grid.Columns(strColumnName).DataPropertyName = dFechaAuxiliar
            grid.Columns(strColumnName).Width = 65
            ' Sorting would reorder rows, and the code addresses rows by fixed index: the
            ' RegistrosHorario values in the schedule grid, and the order of the data table rows
            ' in the other two grids.
            grid.Columns(strColumnName).SortMode = DataGridViewColumnSortMode.NotSortable
            dFechaAuxiliar = DateAdd(DateInterval.Day, 1, dFechaAuxiliar)
        Next
    End Sub

    ''' <summary>
    ''' Builds the schedule grid. It first lets a stored day earlier than the course start widen the
    ''' range, then adds the date columns and the eight rows, and writes each weekday name. It then
    ''' either replays the stored days or, when none are stored, marks the default weekdays. Marking
    ''' goes through uxgrdHorario_CellDoubleClick, so the day counter and the totals change exactly
    ''' as they do when a user double-clicks.
    ''' </summary>
    Private Sub CargaHorario()
        myDataTableHorario = Datos.Select(ProcSelect, "@IdCurso", Id)
        Dim strDiaSemena As String
        If myDataTableHorario.Rows.Count > 0 Then
            ' Only row 0 is compared, so the range widens only when the stored rows come back with
            ' the earliest day first.
            If CDate(myDataTableHorario.Rows(0).Item("Dia")) < dtFechaInicioCurso Then
                dtFechaInicioCurso = CDate(myDataTableHorario.Rows(0).Item("Dia"))
            End If
        End If

        ' Must come after the start date is settled; CargaAlumnos and CargaDocentes build their
        ' columns from the same two fields afterwards.
        AnadeColumnasGrid(dtFechaInicioCurso, dtFechaFinCurso, uxgrdHorario)
        'Introducimos el número de filas que contendra el grid
        For i As Int32 = 0 To 7
            ' Eight rows, one for each RegistrosHorario value.
            uxgrdHorario.Rows.Add()
        Next
        'Ahora introducimos las filas, que valdra el nombre del día
        'y rellenamos el resto de estas filas con información de la base de datos
        For i As Int32 = 0 To DateDiff(DateInterval.Day, dtFechaInicioCurso, dtFechaFinCurso)
            ' Weekday counts from Monday (Monday = 1, Sunday = 7), and WeekdayName reads that
            ' number counting from Monday as well. The names therefore come out right whatever the
            ' system's first day of the week. PintarColumnasDomingos depends on the
            ' Sunday name being "Domingo".
            strDiaSemena = Datos.PrimeraLetraMayuscula(WeekdayName(Weekday(uxgrdHorario.Columns(i).HeaderText, FirstDayOfWeek.Monday), False, FirstDayOfWeek.Monday))
            uxgrdHorario.Rows(RegistrosHorario.DiaSemana).Cells(i).Value = strDiaSemena
            uxgrdHorario.Rows(RegistrosHorario.DiaSemana).Cells(i).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            If myDataTableHorario.Rows.Count > 0 Then
                For j As Int32 = 0 To myDataTableHorario.Rows.Count - 1
                    ' Stored days are matched by text, comparing the column's DataPropertyName
                    ' with the stored Dia formatted as dd/MM/yyyy. Every matching row, active or
                    ' not, gives its IdCursoHorario to the column Tag, which the save reads to
                    ' tell stored days from new ones. A column with no matching row stays unmarked
                    ' and untagged.
                    If uxgrdHorario.Columns(i).DataPropertyName = Format(myDataTableHorario.Rows(j).Item("Dia"), "dd/MM/yyyy") Then
                        ' Only active days are marked. The simulated double-click fills in the
                        ' default times and adds one to the day counter, and the stored times then
                        ' replace those defaults.
                        If CInt(myDataTableHorario.Rows(j).Item("Activo")) = 1 Then
                            uxgrdHorario_CellDoubleClick(Me, New DataGridViewCellEventArgs(i, RegistrosHorario.Dia))
                            uxgrdHorario.Rows(RegistrosHorario.HoraInicioManana).Cells(i).Value = myDataTableHorario.Rows(j).Item("HoraInicioManana")
                            uxgrdHorario.Rows(RegistrosHorario.HoraFinManana).Cells(i).Value = myDataTableHorario.Rows(j).Item("HoraFinManana")
                            uxgrdHorario.Rows(RegistrosHorario.HoraInicioTarde).Cells(i).Value = myDataTableHorario.Rows(j).Item("HoraInicioTarde")
                            uxgrdHorario.Rows(RegistrosHorario.HoraFinTarde).Cells(i).Value = myDataTableHorario.Rows(j).Item("HoraFinTarde")
                            uxgrdHorario.Rows(RegistrosHorario.HoraInicioManana).Cells(i).Value = myDataTableHorario.Rows(j).Item("HoraInicioManana")
                            ' Realizado is set through the same handler, which only accepts it
                            ' because the day was marked just above.
                            If CInt(myDataTableHorario.Rows(j).Item("Realizado")) = 1 Then
                                uxgrdHorario_CellDoubleClick(Me, New DataGridViewCellEventArgs(i, RegistrosHorario.Realizado))
                            End If
                            ' CalcularHorasTotales sums the course hours again over all columns, so
                            ' running it a second time for this day does not count the day twice.
                            CalcularHorasTotales(i)
                        End If
                        'Asignamos el identificador del dato en la base datos al valor Tag de la columna
                        uxgrdHorario.Columns(i).Tag = CInt(myDataTableHorario.Rows(j).Item("IdCursoHorario"))
                    End If
                Next
            Else
                'Mostramos un texto indicativo que el horario no se ha guardado y que se está mostrando el horario por defecto del curso.
                uxgbxHorarioSinGuardar.Visible = True
                'Trazamos el horario por defecto.

                Select Case Weekday(uxgrdHorario.Columns(i).HeaderText, FirstDayOfWeek.Monday)
                    ' With no stored schedule, each weekday whose default flag is 1 is marked with
                    ' the default times. Weekday counts from Monday, so 1 is Monday and 7 is
                    ' Sunday.
                    Case 1 ' "Lunes"
                        If myDatosCalendario.Lunes = 1 Then
                            uxgrdHorario_CellDoubleClick(Me, New DataGridViewCellEventArgs(i, RegistrosHorario.Dia))
                        End If
                    Case 2 ' "Martes"
                        If myDatosCalendario.Martes = 1 Then
                            uxgrdHorario_CellDoubleClick(Me, New DataGridViewCellEventArgs(i, RegistrosHorario.Dia))
                        End If
                    Case 3 ' "Miercoles"
                        If myDatosCalendario.Miercoles = 1 Then
                            uxgrdHorario_CellDoubleClick(Me, New DataGridViewCellEventArgs(i, RegistrosHorario.Dia))
                        End If
                    Case 4 ' "Jueves"
                        If myDatosCalendario.Jueves = 1 Then
                            uxgrdHorario_CellDoubleClick(Me, New DataGridViewCellEventArgs(i, RegistrosHorario.Dia))
                        End If
                    Case 5 ' "Viernes"
                        If myDatosCalendario.Viernes = 1 Then
                            uxgrdHorario_CellDoubleClick(Me, New DataGridViewCellEventArgs(i, RegistrosHorario.Dia))
                        End If
                    Case 6 ' "Sabado"
                        If myDatosCalendario.Sabado = 1 Then
                            uxgrdHorario_CellDoubleClick(Me, New DataGridViewCellEventArgs(i, RegistrosHorario.Dia))
                        End If
                    Case 7 ' "Domingo"
                        If myDatosCalendario.Domingo = 1 Then
                            uxgrdHorario_CellDoubleClick(Me, New DataGridViewCellEventArgs(i, RegistrosHorario.Dia))
                        End If
                End Select
            End If
        Next
        'Estableciemos la cabeceras del grid
        With uxgrdHorario
            ' Row 0, which holds the weekday names, gets no header text.
            .Rows(RegistrosHorario.Dia).HeaderCell.Value = "Día"
            .Rows(RegistrosHorario.HoraInicioManana).HeaderCell.Value = "Hora inicio mañana"
            .Rows(RegistrosHorario.HoraFinManana).HeaderCell.Value = "Hora fin mañana"
            .Rows(RegistrosHorario.HoraInicioTarde).HeaderCell.Value = "Hora inicio tarde"
            .Rows(RegistrosHorario.HoraFinTarde).HeaderCell.Value = "Hora fin tarde"
            .Rows(RegistrosHorario.HorasToTales).HeaderCell.Value = "Horas totales"
            .Rows(RegistrosHorario.Realizado).HeaderCell.Value = "Realizado"
        End With
    End Sub

    ''' <summary>
    ''' Adds the date columns and one row per student, in the order returned, with the student's
    ''' name as the row header and IdCursoAlumno as the row Tag. Each student's stored attendance
    ''' then fills the cell of the matching date, and the cell Tag takes IdCursoAlumnoHorario so
    ''' that the save updates that row instead of inserting a new one.
    ''' </summary>
    Private Sub CargaAlumnos()
        Dim iAsistencia As Int32
        Dim strNombreColumna As String
        AnadeColumnasGrid(dtFechaInicioCurso, dtFechaFinCurso, uxgrdAlumnos)

        myDataTable = New DataTable
        myDataTable = Datos.Select("up_fe_CursosAlumnos_Select", "@IdCurso", Id)

        ' With no students, the grid keeps its columns and has no rows.
        If myDataTable.Rows.Count > 0 Then
            'Añadimos el número de alumnos que tiene el curso
            For i As Int32 = 0 To myDataTable.Rows.Count - 1
                uxgrdAlumnos.Rows.Add()
            Next
            'Cargamos el nombre y segundo apellido en las cabeceras de las filas del grid
            'En los tag añadimos el identificador del alumno del curso, de curso alumno
            For i As Int32 = 0 To myDataTable.Rows.Count - 1
                With myDataTable.Rows(i)
                    uxgrdAlumnos.Rows(i).HeaderCell.Value = .Item("NombreCompletoAlumno")
                    uxgrdAlumnos.Rows(i).Tag = .Item("IdCursoAlumno")
                    'Ahora cargamos las asistencias para las fechas del curso.
                    myDataTableAlumnos = New DataTable
                    myGestorParametros = New Datos.GestorParametros
                    myGestorParametros.Add("@IdCursoAlumno", CInt(.Item("IdCursoAlumno")))
                    myGestorParametros.Add("@IdCurso", Id)
                    ' One query per student, with @IdCursoAlumno and @IdCurso.
                    myDataTableAlumnos = Datos.Select("up_fe_CursosAlumnosHorarios_Select", myGestorParametros)
                    If myDataTableAlumnos.Rows.Count > 0 Then
                        For j As Int32 = 0 To myDataTableAlumnos.Rows.Count - 1
                            ' The column loop uses the possibly widened start date, the same range
                            ' the columns were built from, so z always points at an existing
                            ' column.
                            For z As Int32 = 0 To DateDiff(DateInterval.Day, dtFechaInicioCurso, dtFechaFinCurso)
                                strNombreColumna = uxgrdAlumnos.Columns(z).DataPropertyName
                                ' Uses the same dd/MM/yyyy text match as CargaHorario; a stored
                                ' day outside the column range finds no column and is not shown.
                                If strNombreColumna = Format(myDataTableAlumnos.Rows(j).Item("Dia"), "dd/MM/yyyy") Then
                                    iAsistencia = CInt(myDataTableAlumnos.Rows(j).Item("Asistencia"))
                                    ' Asistencia codes map to cell letters as follows: 1 A, 2 F, 3
                                    ' J, 4 NP and 0 empty. InsertaAlumno and ModificaAlumno use
                                    ' the reverse mapping, so both places must be changed
                                    ' together. Any other code leaves the cell blank and without a
                                    ' Tag.
                                    Select Case iAsistencia
                                        Case 1 'Asistencia
                                            uxgrdAlumnos.Rows(i).Cells(z).Value = "A"
                                            uxgrdAlumnos.Rows(i).Cells(z).Tag = myDataTableAlumnos.Rows(j).Item("IdCursoAlumnoHorario")
                                        Case 2 'Falta no justrificada
                                            uxgrdAlumnos.Rows(i).Cells(z).Value = "F"
                                            uxgrdAlumnos.Rows(i).Cells(z).Tag = myDataTableAlumnos.Rows(j).Item("IdCursoAlumnoHorario")
                                        Case 3 'Falta justificada.
                                            uxgrdAlumnos.Rows(i).Cells(z).Value = "J"
                                            uxgrdAlumnos.Rows(i).Cells(z).Tag = myDataTableAlumnos.Rows(j).Item("IdCursoAlumnoHorario")
                                        Case 4 'No presentado
                                            uxgrdAlumnos.Rows(i).Cells(z).Value = "NP"
                                            uxgrdAlumnos.Rows(i).Cells(z).Tag = myDataTableAlumnos.Rows(j).Item("IdCursoAlumnoHorario")
                                        ' Code 0 still sets the Tag, so an empty cell can stand
                                        ' for a stored row.
                                        Case 0 'Ningun pulso
                                            uxgrdAlumnos.Rows(i).Cells(z).Value = String.Empty
                                            uxgrdAlumnos.Rows(i).Cells(z).Tag = myDataTableAlumnos.Rows(j).Item("IdCursoAlumnoHorario")
                                    End Select
                                End If
                            Next
                        Next
                    End If
                End With
            Next
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as CargaAlumnos, for teachers. Each teacher gets one row, with
    ''' NombreCompleto as the header and IdCursoDocente as the row Tag. Each stored day's
    ''' HorasAsistencia, held in minutes, is then shown as hh:mm in the matching date column, with
    ''' IdCursoDocenteHorario as the cell Tag.
    ''' </summary>
    Private Sub CargaDocentes()
        Dim strNombreColumna As String
        AnadeColumnasGrid(dtFechaInicioCurso, dtFechaFinCurso, uxgrdDocentes)
        'Sacamos los docentes del curso y el tag lo inicializaremos con el IdCursoDocente
        myDataTable = Datos.Select("up_fe_CursosDocentes_Select", "@IdCurso", Id)
        If myDataTable.Rows.Count > 0 Then
            'Añadimos el número de docentes que tiene el curso
            For i As Int32 = 0 To myDataTable.Rows.Count - 1
                uxgrdDocentes.Rows.Add()
            Next
            For i As Int32 = 0 To myDataTable.Rows.Count - 1
                With myDataTable.Rows(i)
                    uxgrdDocentes.Rows(i).HeaderCell.Value = .Item("NombreCompleto")
                    uxgrdDocentes.Rows(i).Tag = .Item("IdCursoDocente")
                    myDataTableAlumnos = New DataTable
                    myGestorParametros = New Datos.GestorParametros
                    myGestorParametros.Add("@IdCursoDocente", CInt(.Item("IdCursoDocente")))
                    myGestorParametros.Add("@IdCurso", Id)
                    ' One query per teacher, with @IdCursoDocente and @IdCurso.
                    myDataTableDocentes = Datos.Select("up_fe_CursosDocentesHorarios_Select", myGestorParametros)
                    If myDataTableDocentes.Rows.Count > 0 Then
                        For j As Int32 = 0 To myDataTableDocentes.Rows.Count - 1
                            For iDiferenciaFechas As Int32 = 0 To DateDiff(DateInterval.Day, dtFechaInicioCurso, dtFechaFinCurso)
                                strNombreColumna = uxgrdDocentes.Columns(iDiferenciaFechas).DataPropertyName
                                If strNombreColumna = Format(myDataTableDocentes.Rows(j).Item("Dia"), "dd/MM/yyyy") Then
                                    ' Minutes become hh:mm text, so 150 becomes "02:30".
                                    ' InsertaDocente and ModificaDocente turn it back into 150
                                    ' with ConvierteHorasAMinutos.
                                    uxgrdDocentes.Rows(i).Cells(iDiferenciaFechas).Value = DarFormatoMinutos(myDataTableDocentes.Rows(j).Item("HorasAsistencia"))
                                    uxgrdDocentes.Rows(i).Cells(iDiferenciaFechas).Tag = myDataTableDocentes.Rows(j).Item("IdCursoDocenteHorario")
                                End If
                            Next
                        Next
                    End If
                End With
            Next
        End If

    End Sub

    ''' <summary>
    ''' Handles real double-clicks and the simulated ones sent by CargaHorario. Row 1 toggles a day,
    ''' rows 2 to 5 open the time picker over the clicked cell, and row 7 toggles Realizado. Row 0
    ''' and the row headers fall outside the index check and are ignored.
    ''' </summary>
    Private Sub uxgrdHorario_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles uxgrdHorario.CellDoubleClick
        If e.ColumnIndex >= 0 And e.RowIndex >= 1 Then
            Dim dtFechaCalendarioDe As Date
            Dim dtFechaCalendarioA As Date
            Dim iFila As Int32
            Dim puntoDt As Point
            ' The cell rectangle is relative to the grid, so the grid's Location is added when the
            ' picker is positioned over the cell.
            Dim dtRectangle As Rectangle = uxgrdHorario.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
            puntoDt = dtRectangle.Location
            Select Case e.RowIndex

                ' Toggles the day. Unmarking clears the column's student and teacher values but
                ' leaves their Tags, which the save uses to delete the stored rows. Marking fills
                ' in the default times and computes the day total. uxtxtDiasCurso moves by one
                ' either way.
                Case RegistrosHorario.Dia
                    ' Unmarking blanks the day's total and then sums the course hours again.
                    If Datos.IsNullOrNothing(uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Value, String.Empty) = "X" Then
                        'Eliminamos el día Y sus horas de las otras filas
                        uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = String.Empty
                        uxgrdHorario.Rows(RegistrosHorario.HoraInicioManana).Cells(e.ColumnIndex).Value = String.Empty
                        uxgrdHorario.Rows(RegistrosHorario.HoraFinManana).Cells(e.ColumnIndex).Value = String.Empty
                        uxgrdHorario.Rows(RegistrosHorario.HoraInicioTarde).Cells(e.ColumnIndex).Value = String.Empty
                        uxgrdHorario.Rows(RegistrosHorario.HoraFinTarde).Cells(e.ColumnIndex).Value = String.Empty
                        uxgrdHorario.Rows(RegistrosHorario.HorasToTales).Cells(e.ColumnIndex).Value = String.Empty
                        uxgrdHorario.Rows(RegistrosHorario.Realizado).Cells(e.ColumnIndex).Value = String.Empty
                        CalcularHorasTotalesCurso()

                        'Eliminamos la hora del alumno
                        For iFila = 0 To uxgrdAlumnos.Rows.Count - 1
                            uxgrdAlumnos.Rows(iFila).Cells(e.ColumnIndex).Value = String.Empty
                        Next
                        'Eliminamos la hora del docente
                        For iFila = 0 To uxgrdDocentes.Rows.Count - 1
                            uxgrdDocentes.Rows(iFila).Cells(e.ColumnIndex).Value = String.Empty
                        Next
                        uxtxtDiasCurso.Text = CInt(uxtxtDiasCurso.Text) - 1
                    Else
                        ' When a day is marked, each default time equal to Date.MinValue becomes
                        ' empty text. A calendar without an afternoon slot therefore gives an
                        ' empty afternoon and a total that covers the morning only.
                        uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "X"
                        uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Drawing.Color.Red
                        'Establecemos los dato del calendario, por defecto, de este día
                        uxgrdHorario.Rows(RegistrosHorario.HoraInicioManana).Cells(e.ColumnIndex).Value = IIf(myDatosCalendario.HoraMananaDe = Date.MinValue, "", Format(myDatosCalendario.HoraMananaDe, "HH:mm"))
                        uxgrdHorario.Rows(RegistrosHorario.HoraFinManana).Cells(e.ColumnIndex).Value = IIf(myDatosCalendario.HoraMananaA = Date.MinValue, "", Format(myDatosCalendario.HoraMananaA, "HH:mm"))
                        uxgrdHorario.Rows(RegistrosHorario.HoraInicioTarde).Cells(e.ColumnIndex).Value = IIf(myDatosCalendario.HoraTardeDe = Date.MinValue, "", Format(myDatosCalendario.HoraTardeDe, "HH:mm"))
                        uxgrdHorario.Rows(RegistrosHorario.HoraFinTarde).Cells(e.ColumnIndex).Value = IIf(myDatosCalendario.HoraTardeA = Date.MinValue, "", Format(myDatosCalendario.HoraTardeA, "HH:mm"))
                        CalcularHorasTotales(e.ColumnIndex)
                        uxtxtDiasCurso.Text = CInt(uxtxtDiasCurso.Text) + 1
                    End If

                ' Picker for a morning start, only on marked days. The picker starts at the cell's
                ' time, or at 09:00 when the cell is empty. An empty morning end is set to 14:00
                ' at once, so the slot has both ends when the picker writes back and
                ' CalcularHorasTotales can count it.
                Case RegistrosHorario.HoraInicioManana
                    If Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.Dia).Cells(e.ColumnIndex).Value, String.Empty) <> "X" Then Exit Select
                    'Colocamos el componente en la posición correspondiente del grid
                    uxpckModificarHoras.Location = New Point(puntoDt.X + uxgrdHorario.Location.X, puntoDt.Y + uxgrdHorario.Location.Y)
                    'le damos el tamaño de la celda para que aparece ajustado.
                    uxpckModificarHoras.Size = uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Size
                    'Hacemos visible el control.
                    uxpckModificarHoras.Visible = True
                    ' An empty cell gives Date.MinValue; otherwise the hh:mm text is converted to
                    ' a Date whose day part does not matter.
                    dtFechaCalendarioDe = IIf(Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraInicioManana).Cells(e.ColumnIndex).Value, Date.MinValue) = String.Empty, Date.MinValue, Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraInicioManana).Cells(e.ColumnIndex).Value, Date.MinValue))
                    uxpckModificarHoras.Value = IIf(dtFechaCalendarioDe = Date.MinValue, CDate("09:00").AddYears(Date.Today.Year), dtFechaCalendarioDe.AddYears(Date.Today.Year))
                    dtFechaCalendarioA = IIf(Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraFinManana).Cells(e.ColumnIndex).Value, Date.MinValue) = String.Empty, Date.MinValue, Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraFinManana).Cells(e.ColumnIndex).Value, Date.MinValue))
                    uxgrdHorario.Rows(RegistrosHorario.HoraFinManana).Cells(e.ColumnIndex).Value = IIf(dtFechaCalendarioA = Date.MinValue, "14:00", uxgrdHorario.Rows(RegistrosHorario.HoraFinManana).Cells(e.ColumnIndex).Value)

                    uxpckModificarHoras.Focus()

                ' Morning end: the picker starts at the cell's time or at 14:00, and an empty
                ' morning start is filled with 09:00.
                Case RegistrosHorario.HoraFinManana
                    If Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.Dia).Cells(e.ColumnIndex).Value, String.Empty) <> "X" Then Exit Select
                    'Colocamos el componente en la posición correspondiente del grid
                    uxpckModificarHoras.Location = New Point(puntoDt.X + uxgrdHorario.Location.X, puntoDt.Y + uxgrdHorario.Location.Y)
                    'le damos el tamaño de la celda para que aparece ajustado.
                    uxpckModificarHoras.Size = uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Size
                    'Hacemos visible el control.
                    uxpckModificarHoras.Visible = True
                    dtFechaCalendarioDe = IIf(Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraFinManana).Cells(e.ColumnIndex).Value, Date.MinValue) = String.Empty, Date.MinValue, Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraFinManana).Cells(e.ColumnIndex).Value, Date.MinValue))
                    uxpckModificarHoras.Value = IIf(dtFechaCalendarioDe = Date.MinValue, CDate("14:00").AddYears(Date.Today.Year), dtFechaCalendarioDe.AddYears(Date.Today.Year))
                    dtFechaCalendarioA = IIf(Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraInicioManana).Cells(e.ColumnIndex).Value, Date.MinValue) = String.Empty, Date.MinValue, Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraInicioManana).Cells(e.ColumnIndex).Value, Date.MinValue))
                    uxgrdHorario.Rows(RegistrosHorario.HoraInicioManana).Cells(e.ColumnIndex).Value = IIf(dtFechaCalendarioA = Date.MinValue, "09:00", uxgrdHorario.Rows(RegistrosHorario.HoraInicioManana).Cells(e.ColumnIndex).Value)
                    uxpckModificarHoras.Focus()

                ' Afternoon start: the picker starts at the cell's time or at 16:00, and an empty
                ' afternoon end is filled with 19:00.
                Case RegistrosHorario.HoraInicioTarde
                    If Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.Dia).Cells(e.ColumnIndex).Value, String.Empty) <> "X" Then Exit Select
                    'Colocamos el componente en la posición correspondiente del grid
                    uxpckModificarHoras.Location = New Point(puntoDt.X + uxgrdHorario.Location.X, puntoDt.Y + uxgrdHorario.Location.Y)
                    'le damos el tamaño de la celda para que aparece ajustado.
                    uxpckModificarHoras.Size = uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Size
                    'Hacemos visible el control.
                    uxpckModificarHoras.Visible = True
                    dtFechaCalendarioDe = IIf(Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraInicioTarde).Cells(e.ColumnIndex).Value, Date.MinValue) = String.Empty, _
                                                Date.MinValue, Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraInicioTarde).Cells(e.ColumnIndex).Value, Date.MinValue))
                    uxpckModificarHoras.Value = IIf(dtFechaCalendarioDe = Date.MinValue, CDate("16:00").AddYears(Date.Today.Year), dtFechaCalendarioDe.AddYears(Date.Today.Year))
                    dtFechaCalendarioA = IIf(Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraFinTarde).Cells(e.ColumnIndex).Value, Date.MinValue) = String.Empty, _
                                            Date.MinValue, Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraFinTarde).Cells(e.ColumnIndex).Value, Date.MinValue))
                    uxgrdHorario.Rows(RegistrosHorario.HoraFinTarde).Cells(e.ColumnIndex).Value = IIf(dtFechaCalendarioA = Date.MinValue, "19:00", uxgrdHorario.Rows(RegistrosHorario.HoraFinTarde).Cells(e.ColumnIndex).Value)

                    uxpckModificarHoras.Focus()

                ' Afternoon end: the picker starts at the cell's time or at 19:00, and an empty
                ' afternoon start is filled with 16:00.
                Case RegistrosHorario.HoraFinTarde
                    If Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.Dia).Cells(e.ColumnIndex).Value, String.Empty) <> "X" Then Exit Select
                    'Colocamos el componente en la posición correspondiente del grid
                    uxpckModificarHoras.Location = New Point(puntoDt.X + uxgrdHorario.Location.X, puntoDt.Y + uxgrdHorario.Location.Y)
                    'le damos el tamaño de la celda para que aparece ajustado.
                    uxpckModificarHoras.Size = uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Size
                    'Hacemos visible el control.
                    uxpckModificarHoras.Visible = True
                    dtFechaCalendarioDe = IIf(Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraFinTarde).Cells(e.ColumnIndex).Value, Date.MinValue) = String.Empty, Date.MinValue, Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraFinTarde).Cells(e.ColumnIndex).Value, Date.MinValue))
                    uxpckModificarHoras.Value = IIf(dtFechaCalendarioDe = Date.MinValue, CDate("19:00").AddYears(Date.Today.Year), dtFechaCalendarioDe.AddYears(Date.Today.Year))
                    dtFechaCalendarioA = IIf(Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraInicioTarde).Cells(e.ColumnIndex).Value, Date.MinValue) = String.Empty, Date.MinValue, Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraInicioTarde).Cells(e.ColumnIndex).Value, Date.MinValue))
                    uxgrdHorario.Rows(RegistrosHorario.HoraInicioTarde).Cells(e.ColumnIndex).Value = IIf(dtFechaCalendarioA = Date.MinValue, "16:00", uxgrdHorario.Rows(RegistrosHorario.HoraInicioTarde).Cells(e.ColumnIndex).Value)

                    uxpckModificarHoras.Focus()

                ' Realizado toggles only on marked days; unmarking a day clears it as well.
                Case RegistrosHorario.Realizado
                    If Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.Dia).Cells(e.ColumnIndex).Value, String.Empty) = "X" Then
                        If Datos.IsNullOrNothing(uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Value, String.Empty) = "X" Then
                            uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = String.Empty
                        Else
                            uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "X"
                            uxgrdHorario.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Drawing.Color.Green
                        End If
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cycles a student's cell through A, J, F, NP and empty, on marked days only. A double-click
    ''' on an empty cell gives A, and five double-clicks bring the cell back to where it started.
    ''' </summary>
    Private Sub uxgrdAlumnos_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles uxgrdAlumnos.CellDoubleClick
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            If Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.Dia).Cells(e.ColumnIndex).Value, String.Empty) = "X" Then
                Dim celAlumno As DataGridViewCell = uxgrdAlumnos.Rows(e.RowIndex).Cells(e.ColumnIndex)
                Dim strValorCelda As String = Datos.IsNullOrNothing(uxgrdAlumnos.Rows(e.RowIndex).Cells(e.ColumnIndex).Value, String.Empty)
                Select Case strValorCelda
                    Case "A"
                        celAlumno.Value = "J"

                    Case "J"
                        celAlumno.Value = "F"

                    Case "F"
                        celAlumno.Value = "NP"

                    Case "NP"
                        celAlumno.Value = String.Empty

                    Case String.Empty
                        celAlumno.Value = "A"

                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the teacher picker over the cell, on marked days only. It starts at the cell's hh:mm,
    ''' or at the day total when the cell is empty, so a teacher is offered the whole day: for a
    ''' total of "08:00" the picker shows 08:00. The picker's hour and minute are used as a
    ''' duration.
    ''' </summary>
    Private Sub uxgrdDocentes_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles uxgrdDocentes.CellDoubleClick
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            If Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.Dia).Cells(e.ColumnIndex).Value, String.Empty) = "X" Then
                Dim dtFechaManual As Date
                Dim puntoDt As Point
                Dim dtRectangle As Rectangle = uxgrdDocentes.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
                puntoDt = dtRectangle.Location
                'Colocamos el componente en la posición correspondiente del grid de docentes
                uxpckModificarHorasDocentes.Location = New Point(puntoDt.X + uxgrdDocentes.Location.X, puntoDt.Y + uxgrdDocentes.Location.Y)
                'le damos el tamaño de la celda para que aparece ajustado.
                uxpckModificarHorasDocentes.Size = uxgrdDocentes.Rows(e.RowIndex).Cells(e.ColumnIndex).Size
                'Hacemos visible el control.
                uxpckModificarHorasDocentes.Visible = True
                ' An empty or Nothing cell compares equal to String.Empty and gives Date.MinValue.
                dtFechaManual = IIf(uxgrdDocentes.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = String.Empty, Date.MinValue, Datos.IsNullOrNothing(uxgrdDocentes.Rows(e.RowIndex).Cells(e.ColumnIndex).Value, Date.MinValue))
                ' A marked day always has a total, at least "00:00", so CDate always has text to
                ' convert.
                uxpckModificarHorasDocentes.Value = IIf(dtFechaManual = Date.MinValue, CDate(uxgrdHorario.Rows(RegistrosHorario.HorasToTales).Cells(e.ColumnIndex).Value).AddYears(Date.Today.Year), dtFechaManual.AddYears(Date.Today.Year))
                uxpckModificarHorasDocentes.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Delete on a time cell clears the whole slot, both start and end, and then recomputes the day
    ''' and course totals. With both ends empty, the slot counts as zero. Other rows ignore the key.
    ''' </summary>
    Private Sub uxgrdHorario_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles uxgrdHorario.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' Acts on the first selected cell: its row picks the slot and its column is the one
            ' recomputed.
            Dim celHorario As DataGridViewCell = uxgrdHorario.SelectedCells(0)
            Select Case uxgrdHorario.SelectedCells(0).RowIndex
                Case RegistrosHorario.HoraInicioManana
                    uxgrdHorario.SelectedCells(0).Value = ""
                    'Se realiza esta sentencia por un bug del datagridview. Quizá tenga que ver, se mete el valor en la otra fila.
                    uxgrdHorario.Rows(RegistrosHorario.HoraFinManana).Cells(celHorario.ColumnIndex).Value = ""
                    CalcularHorasTotales(celHorario.ColumnIndex)
                    'Se realiza esta sentencia por un bug del datagridview. Quizá tenga que ver, se mete el valor en la otra fila.

                Case RegistrosHorario.HoraFinManana
                    uxgrdHorario.SelectedCells(0).Value = ""
                    'Se realiza esta sentencia por un bug del datagridview. Quizá tenga que ver, se mete el valor en la otra fila.
                    uxgrdHorario.Rows(RegistrosHorario.HoraInicioManana).Cells(celHorario.ColumnIndex).Value = ""
                    CalcularHorasTotales(celHorario.ColumnIndex)
                    'Se realiza esta sentencia por un bug del datagridview. Quizá tenga que ver, se mete el valor en la otra fila.

                Case RegistrosHorario.HoraInicioTarde
                    uxgrdHorario.SelectedCells(0).Value = ""
                    'Se realiza esta sentencia por un bug del datagridview. Quizá tenga que ver, se mete el valor en la otra fila.
                    uxgrdHorario.Rows(RegistrosHorario.HoraFinTarde).Cells(celHorario.ColumnIndex).Value = ""
                    CalcularHorasTotales(celHorario.ColumnIndex)
                    'Se realiza esta sentencia por un bug del datagridview. Quizá tenga que ver, se mete el valor en la otra fila.

                Case RegistrosHorario.HoraFinTarde
                    uxgrdHorario.SelectedCells(0).Value = ""
                    'Se realiza esta sentencia por un bug del datagridview. Quizá tenga que ver, se mete el valor en la otra fila.
                    uxgrdHorario.Rows(RegistrosHorario.HoraInicioTarde).Cells(celHorario.ColumnIndex).Value = ""
                    CalcularHorasTotales(celHorario.ColumnIndex)
                    'Se realiza esta sentencia por un bug del datagridview. Quizá tenga que ver, se mete el valor en la otra fila.
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Delete empties the selected teacher cell. On save, an empty cell with a Tag deletes its
    ''' stored hours, and one without a Tag writes nothing.
    ''' </summary>
    Private Sub uxgrdDocentes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles uxgrdDocentes.KeyDown
        If e.KeyCode = Keys.Delete Then
            Dim celDocente As DataGridViewCell = uxgrdDocentes.SelectedCells(0)
            uxgrdDocentes.SelectedCells(0).Value = ""
            'Se realiza esta sentencia por un bug del datagridview. Quizá tenga que ver, se mete el valor en la otra fila.
            uxgrdDocentes.Rows(celDocente.RowIndex).Cells(celDocente.ColumnIndex).Value = ""
            'Se realiza esta sentencia por un bug del datagridview. Quizá tenga que ver, se mete el valor en la otra fila.
        End If
    End Sub

    ''' <summary>
    ''' Keys A, F, J and N set the codes A, F, J and NP directly in the selected student cell, on
    ''' marked days only; other keys change nothing here.
    ''' </summary>
    Private Sub uxgrdAlumnos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles uxgrdAlumnos.KeyDown
        If Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.Dia).Cells(uxgrdAlumnos.SelectedCells(0).ColumnIndex).Value, String.Empty) = "X" Then
            Select Case e.KeyCode
                Case Keys.A
                    uxgrdAlumnos.Rows(uxgrdAlumnos.SelectedCells(0).RowIndex).Cells(uxgrdAlumnos.SelectedCells(0).ColumnIndex).Value = "A"
                Case Keys.F
                    uxgrdAlumnos.Rows(uxgrdAlumnos.SelectedCells(0).RowIndex).Cells(uxgrdAlumnos.SelectedCells(0).ColumnIndex).Value = "F"
                Case Keys.J
                    uxgrdAlumnos.Rows(uxgrdAlumnos.SelectedCells(0).RowIndex).Cells(uxgrdAlumnos.SelectedCells(0).ColumnIndex).Value = "J"
                Case Keys.N
                    uxgrdAlumnos.Rows(uxgrdAlumnos.SelectedCells(0).RowIndex).Cells(uxgrdAlumnos.SelectedCells(0).ColumnIndex).Value = "NP"
            End Select
        End If
    End Sub


    ''' <summary>
    ''' Copies the horizontal offset to the other two grids so that column i shows the same date in
    ''' all three. The same pixel offset shows the same columns because AnadeColumnasGrid gives
    ''' every date column a width of 65.
    ''' </summary>
    Private Sub uxgrdHorario_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uxgrdHorario.Scroll
        'Sincronizamos los scroll de las grids para que se vean las mismas fechas al mismo tiempo.
        uxgrdAlumnos.HorizontalScrollingOffset = uxgrdHorario.HorizontalScrollingOffset
        uxgrdDocentes.HorizontalScrollingOffset = uxgrdHorario.HorizontalScrollingOffset
        uxgrdAlumnos.Invalidate()
        uxgrdDocentes.Invalidate()
    End Sub

    ''' <summary>
    ''' Same synchronisation, starting from the student grid.
    ''' </summary>
    Private Sub uxgrdAlumnos_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uxgrdAlumnos.Scroll
        'Sincronizamos los scroll de las grids para que se vean las mismas fechas al mismo tiempo.
        uxgrdHorario.HorizontalScrollingOffset = uxgrdAlumnos.HorizontalScrollingOffset
        uxgrdDocentes.HorizontalScrollingOffset = uxgrdAlumnos.HorizontalScrollingOffset
        uxgrdAlumnos.Invalidate()
        uxgrdDocentes.Invalidate()
    End Sub

    ''' <summary>
    ''' Same synchronisation, starting from the teacher grid.
    ''' </summary>
    Private Sub uxgrdDocentes_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uxgrdDocentes.Scroll
        'Sincronizamos los scroll de las grids para que se vean las mismas fechas al mismo tiempo.
        uxgrdHorario.HorizontalScrollingOffset = uxgrdDocentes.HorizontalScrollingOffset
        uxgrdAlumnos.HorizontalScrollingOffset = uxgrdDocentes.HorizontalScrollingOffset
        uxgrdAlumnos.Invalidate()
        uxgrdDocentes.Invalidate()
    End Sub

    ''' <summary>
    ''' Enter commits the picker at once by running the same code as losing focus.
    ''' </summary>
    Private Sub uxpckModificarHoras_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles uxpckModificarHoras.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            uxpckModificarHoras_LostFocus(sender, New EventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Writes the picked time into the selected cell, hides the picker and recomputes that column's
    ''' total. The selected cell must still be the one that opened the picker.
    ''' </summary>
    Private Sub uxpckModificarHoras_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpckModificarHoras.LostFocus
        CopiarEnCeldaContenidoDatapicker(uxgrdHorario, uxpckModificarHoras)
        CalcularHorasTotales(uxgrdHorario.SelectedCells(0).ColumnIndex)
    End Sub

    ''' <summary>
    ''' Enter commits the teacher picker the same way losing focus does.
    ''' </summary>
    Private Sub uxpckModificarHorasDocentes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles uxpckModificarHorasDocentes.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            uxpckModificarHorasDocentes_LostFocus(sender, New EventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Writes the teacher's hours into the selected cell. No total is recomputed, because teacher
    ''' hours do not feed the day or course totals.
    ''' </summary>
    Private Sub uxpckModificarHorasDocentes_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpckModificarHorasDocentes.LostFocus
        CopiarEnCeldaContenidoDatapicker(uxgrdDocentes, uxpckModificarHorasDocentes)
    End Sub

    ''' <summary>
    ''' Writes the picker's time as zero-padded hh:mm into the grid's first selected cell and hides
    ''' the picker. For example, 9:05 becomes "09:05"; ConvierteHorasAMinutos relies on this fixed
    ''' five-character shape.
    ''' </summary>
    Private Sub CopiarEnCeldaContenidoDatapicker(ByRef grid As DataGridView, ByRef pckHoras As DateTimePicker)
        Dim strHora As String
        Dim strMinuto As String
        If CStr(Hour(pckHoras.Value)).Length = 1 Then
            strHora = "0" & Hour(pckHoras.Value)
        Else
            strHora = Hour(pckHoras.Value)
        End If
        If CStr(Minute(pckHoras.Value)).Length = 1 Then
            strMinuto = "0" & Minute(pckHoras.Value)
        Else
            strMinuto = Minute(pckHoras.Value)
        End If
        grid.SelectedCells(0).Value = strHora & ":" & strMinuto
        'Ocultamos el data time picker
        pckHoras.Visible = False
    End Sub
    'Devuelve las horras que le pasemos en minutos en formato hh:mm 
    Private Function DarFormatoMinutos(ByVal minutos As Int64) As String
        ' Turns a count of minutes into hh:mm text, padding single digits with a zero. 480 gives
        ' "08:00", 75 gives "01:15", and 1500 gives "25:00", because hours are not wrapped at 24.
        Dim strHoras As String
        Dim strMinutos As String
        strHoras = Math.Floor(CDbl(minutos / 60))
        strMinutos = CStr(CInt(minutos Mod 60))

        Return IIf(Len(strHoras) = 1, "0" & strHoras, strHoras) & ":" & IIf(Len(strMinutos) = 1, "0" & strMinutos, strMinutos)
    End Function

    ''' <summary>
    ''' Reads the hours from the first two characters and the minutes from the fourth and fifth
    ''' characters of hh:mm text, so "08:30" gives 8 * 60 + 30 = 510. Text shorter than five
    ''' characters makes Substring throw, and the character at index 2 is never checked.
    ''' </summary>
    Private Function ConvierteHorasAMinutos(ByVal horas As String) As Int64
        Dim strHoras As String
        Dim strMinutos As String

        strHoras = horas.Substring(0, 2)
        strMinutos = horas.Substring(3, 2)
        Return (CLng(strHoras) * 60) + CLng(strMinutos)

    End Function

    ''' <summary>
    ''' Paints every cell of the Sunday columns yellow in all three grids. It reads the weekday
    ''' names in row 0, so CargaHorario must already have written them and the other grids must
    ''' already have their rows; this is why Load calls it after all three loaders.
    ''' </summary>
    Private Sub PintarColumnasDomingos()
        'Recorremos la cabecera del grid que contiene los dias del curso 
        For i As Int32 = 0 To DateDiff(DateInterval.Day, dtFechaInicioCurso, dtFechaFinCurso)
            'Para los domingos pintamos la columna de color amarillo.
            If Trim(uxgrdHorario.Rows(0).Cells(i).Value) = "Domingo" Then
                For j As Int32 = 0 To uxgrdHorario.Rows.Count - 1
                    uxgrdHorario.Rows(j).Cells(i).Style.BackColor = Drawing.Color.Yellow
                Next
                For j As Int32 = 0 To uxgrdAlumnos.Rows.Count - 1
                    uxgrdAlumnos.Rows(j).Cells(i).Style.BackColor = Drawing.Color.Yellow
                Next
                For j As Int32 = 0 To uxgrdDocentes.Rows.Count - 1
                    uxgrdDocentes.Rows(j).Cells(i).Style.BackColor = Drawing.Color.Yellow
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Recomputes one day's total and then the course hours. For example, 09:00–14:00 and
    ''' 16:00–19:00 give 300 + 180 = 480 minutes, shown as "08:00".
    ''' </summary>
    Private Sub CalcularHorasTotales(ByVal iColumna As Int32)
        Dim dtHoraInicioManana As Date
        Dim dtHoraFinManana As Date
        Dim dtHoraInicioTarde As Date
        Dim dtHoraFinTarde As Date

        ' An empty cell gives Date.MinValue, meaning no time. A time cell is converted to a Date,
        ' and DateDiff then works only on its time.
        dtHoraInicioManana = IIf(Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraInicioManana).Cells(iColumna).Value, Date.MinValue) = String.Empty, Date.MinValue, Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraInicioManana).Cells(iColumna).Value, Date.MinValue))
        dtHoraFinManana = IIf(Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraFinManana).Cells(iColumna).Value, Date.MinValue) = String.Empty, Date.MinValue, Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraFinManana).Cells(iColumna).Value, Date.MinValue))
        dtHoraInicioTarde = IIf(Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraInicioTarde).Cells(iColumna).Value, Date.MinValue) = String.Empty, Date.MinValue, Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraInicioTarde).Cells(iColumna).Value, Date.MinValue))
        dtHoraFinTarde = IIf(Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraFinTarde).Cells(iColumna).Value, Date.MinValue) = String.Empty, Date.MinValue, Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HoraFinTarde).Cells(iColumna).Value, Date.MinValue))

        'Si no existe ninguna fecha de inico o final de alguna franja, no calculamos y ponemos 00:00
        If (dtHoraInicioManana <> Date.MinValue) And (dtHoraFinManana <> Date.MinValue) Then
            ' Morning slot only: 09:00 to 13:30 gives 270 minutes, shown as "04:30".
            uxgrdHorario.Rows(RegistrosHorario.HorasToTales).Cells(iColumna).Value = DarFormatoMinutos(DateDiff(DateInterval.Minute, dtHoraInicioManana, dtHoraFinManana))

            'Verificamos si hay horas de la tarde para calcular horas totales
            If (dtHoraInicioTarde <> Date.MinValue) And (dtHoraFinTarde <> Date.MinValue) Then
                ' Both slots complete: the two durations are added together before formatting.
                uxgrdHorario.Rows(RegistrosHorario.HorasToTales).Cells(iColumna).Value = DarFormatoMinutos(DateDiff(DateInterval.Minute, dtHoraInicioManana, dtHoraFinManana) + DateDiff(DateInterval.Minute, dtHoraInicioTarde, dtHoraFinTarde))
            End If

        ElseIf (dtHoraInicioTarde <> Date.MinValue) And (dtHoraFinTarde <> Date.MinValue) Then
            ' Afternoon only, reached when the morning lacks either end: 16:00 to 19:00 gives
            ' "03:00".
            uxgrdHorario.Rows(RegistrosHorario.HorasToTales).Cells(iColumna).Value = DarFormatoMinutos(DateDiff(DateInterval.Minute, dtHoraInicioTarde, dtHoraFinTarde))
        Else
            ' Neither slot is complete, as after Delete clears a slot or when a day has no default
            ' times.
            uxgrdHorario.Rows(RegistrosHorario.HorasToTales).Cells(iColumna).Value = "00:00"
        End If

        'Añadimos las horas al total de horas del curso.
        CalcularHorasTotalesCurso()

    End Sub

    ''' <summary>
    ''' Rebuilds the course hours from scratch as the sum of every day total, in minutes, so the
    ''' two-decimal text is written once and its rounding does not add up.
    ''' </summary>
    Private Sub CalcularHorasTotalesCurso()
        ' Columns with an empty total, which are the unmarked days, add nothing. For example,
        ' totals "08:00" and "03:30" give 480 + 210 = 690 minutes, and 690 / 60 = 11.5 is written
        ' to uxtxtHorasCurso.
        Dim lMinutosTotales As Int64 = 0

        'Recorremos el grid para calcular las horas totales del curso.
        For i As Int32 = 0 To uxgrdHorario.Columns.Count - 1
            'Si contiene algún valor en la celda, total horas, se suman al total del curso
            If Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.HorasToTales).Cells(i).Value, "") <> "" Then
                Dim lMinutos As Int64 = ConvierteHorasAMinutos(uxgrdHorario.Rows(RegistrosHorario.HorasToTales).Cells(i).Value)
                lMinutosTotales += lMinutos
            End If
        Next
        ' The division is floating point, so the text holds a fraction until
        ' uxtxtHorasCurso_TextChanged formats it.
        uxtxtHorasCurso.Text = lMinutosTotales / 60
    End Sub

    Private Sub InsertaAlumno(ByVal iColumna As Int32, ByVal iFila As Int32)
        myGestorParametros = New Datos.GestorParametros
        With myGestorParametros
            .Add("@IdCursoAlumnoHorario", 0)
            .Add("@IdCursoHorario", uxgrdHorario.Columns(iColumna).Tag)
            .Add("@IdCursoAlumno", uxgrdAlumnos.Rows(iFila).Tag)
            ' CStr of an empty or Nothing cell gives "", which is stored as Asistencia 0. The
            ' letters use the reverse of the mapping in CargaAlumnos.
            Select Case CStr(uxgrdAlumnos.Rows(iFila).Cells(iColumna).Value)
                Case "A"
                    .Add("@Asistencia", 1)
                Case "F"
                    .Add("@Asistencia", 2)
                Case "J"
                    .Add("@Asistencia", 3)
                Case "NP"
                    .Add("@Asistencia", 4)
                Case ""
                    .Add("@Asistencia", 0)
            End Select
        End With
        Datos.Execute("up_fe_CursosAlumnosHorarios_Insert", myGestorParametros)
    End Sub

    ''' <summary>
    ''' Updates the stored attendance row named by the cell Tag with the cell's current code, using
    ''' the same letter-to-code mapping as InsertaAlumno.
    ''' </summary>
    Private Sub ModificaAlumno(ByVal iColumna As Int32, ByVal iFila As Int32)
        myGestorParametros = New Datos.GestorParametros
        With myGestorParametros
            .Add("@IdCursoAlumnoHorario", uxgrdAlumnos.Rows(iFila).Cells(iColumna).Tag)
            .Add("@IdCursoHorario", uxgrdHorario.Columns(iColumna).Tag)
            .Add("@IdCursoAlumno", uxgrdAlumnos.Rows(iFila).Tag)
            Select Case Datos.IsNullOrNothing(uxgrdAlumnos.Rows(iFila).Cells(iColumna).Value, String.Empty)
                Case "A"
                    .Add("@Asistencia", 1)
                Case "F"
                    .Add("@Asistencia", 2)
                Case "J"
                    .Add("@Asistencia", 3)
                Case "NP"
                    .Add("@Asistencia", 4)
                Case ""
                    .Add("@Asistencia", 0)
            End Select
        End With
        Datos.Execute("up_fe_CursosAlumnosHorarios_Update", myGestorParametros)
    End Sub

    ''' <summary>
    ''' Inserts a teacher's hours for one day, converting the hh:mm cell to minutes, so "02:30" is
    ''' stored as 150. The save calls it only for non-empty cells, since empty text would make
    ''' ConvierteHorasAMinutos throw.
    ''' </summary>
    Private Sub InsertaDocente(ByVal iColumna As Int32, ByVal iFila As Int32)
        myGestorParametros = New Datos.GestorParametros
        With myGestorParametros
            .Add("@IdCursoDocenteHorario", 0)
            .Add("@IdCursoHorario", uxgrdHorario.Columns(iColumna).Tag)
            .Add("@IdCursoDocente", uxgrdDocentes.Rows(iFila).Tag)
            .Add("@HorasAsistencia", ConvierteHorasAMinutos(uxgrdDocentes.Rows(iFila).Cells(iColumna).Value))
        End With
        Datos.Execute("up_fe_CursosDocentesHorarios_Insert", myGestorParametros)
    End Sub


    ''' <summary>
    ''' Updates the stored teacher-hours row named by the cell Tag with the cell's value in minutes.
    ''' </summary>
    Private Sub ModificaDocente(ByVal iColumna As Int32, ByVal iFila As Int32)
        myGestorParametros = New Datos.GestorParametros
        With myGestorParametros
            .Add("@IdCursoDocenteHorario", uxgrdDocentes.Rows(iFila).Cells(iColumna).Tag)
            .Add("@IdCursoHorario", uxgrdHorario.Columns(iColumna).Tag)
            .Add("@IdCursoDocente", uxgrdDocentes.Rows(iFila).Tag)
            .Add("@HorasAsistencia", ConvierteHorasAMinutos(uxgrdDocentes.Rows(iFila).Cells(iColumna).Value))
        End With
        Datos.Execute("up_fe_CursosDocentesHorarios_Update", myGestorParametros)
    End Sub

    Private Sub InsertaHorario(ByVal iColumna As Int32)
        myGestorParametros = New Datos.GestorParametros
        With myGestorParametros
            .Add("@IdCursoHorario", 0, ParameterDirection.InputOutput)
            .Add("@IdCurso", Id)
            .Add("@Dia", uxgrdHorario.Columns(iColumna).DataPropertyName)
            .Add("@HoraInicioManana", uxgrdHorario.Rows(RegistrosHorario.HoraInicioManana).Cells(iColumna).Value)
            .Add("@HoraFinManana", uxgrdHorario.Rows(RegistrosHorario.HoraFinManana).Cells(iColumna).Value)
            .Add("@HoraInicioTarde", uxgrdHorario.Rows(RegistrosHorario.HoraInicioTarde).Cells(iColumna).Value)
            .Add("@HoraFinTarde", uxgrdHorario.Rows(RegistrosHorario.HoraFinTarde).Cells(iColumna).Value)
            .Add("@Activo", 1)
            .Add("@Realizado", IIf(Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.Realizado).Cells(iColumna).Value, String.Empty) = "X", 1, 0))
        End With
        Datos.Execute("up_fe_CursosHorarios_Insert", myGestorParametros)
        ' Read from the same myGestorParametros instance that was passed to Execute; creating a
        ' new one in between would lose the id.
        uxgrdHorario.Columns(iColumna).Tag = myGestorParametros("@IdCursoHorario").Value
    End Sub

    Private Sub ModificaHorario(ByVal iColumna As Int32)
        myGestorParametros = New Datos.GestorParametros
        With myGestorParametros
            .Add("@IdCursoHorario", uxgrdHorario.Columns(iColumna).Tag)
            .Add("@IdCurso", Id)
            .Add("@Dia", uxgrdHorario.Columns(iColumna).DataPropertyName)
            .Add("@HoraInicioManana", uxgrdHorario.Rows(RegistrosHorario.HoraInicioManana).Cells(iColumna).Value)
            .Add("@HoraFinManana", uxgrdHorario.Rows(RegistrosHorario.HoraFinManana).Cells(iColumna).Value)
            .Add("@HoraInicioTarde", uxgrdHorario.Rows(RegistrosHorario.HoraInicioTarde).Cells(iColumna).Value)
            .Add("@HoraFinTarde", uxgrdHorario.Rows(RegistrosHorario.HoraFinTarde).Cells(iColumna).Value)
            .Add("@Activo", 1)
            .Add("@Realizado", IIf(Datos.IsNullOrNothing(uxgrdHorario.Rows(RegistrosHorario.Realizado).Cells(iColumna).Value, String.Empty) = "X", 1, 0))
        End With
        Datos.Execute("up_fe_CursosHorarios_Update", myGestorParametros)
    End Sub

    ''' <summary>
    ''' Reformats the course hours to two decimals, so a value of 11.5 is shown as 11.50 with the
    ''' current culture's decimal separator. Text equal to zero is left alone, so a course with no
    ''' hours shows "0".
    ''' </summary>
    Private Sub uxtxtHorasCurso_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxtxtHorasCurso.TextChanged
        If Datos.IsNullOrNothing(uxtxtHorasCurso.Text, "") <> "" And uxtxtHorasCurso.Text <> 0 Then
            uxtxtHorasCurso.Text = Format(CDbl(uxtxtHorasCurso.Text), "#####0.00")
        End If
    End Sub


#End Region

End Class
