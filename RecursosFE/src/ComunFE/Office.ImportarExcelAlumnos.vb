' Imports a workbook of students into one course in two passes over the same rows. First an OLE DB
' query counts the filled rows of sheet Hoja1. Excel automation then reads each row's cells by the
' column numbers in ColumnasExcelAlumnos. The first pass checks every row against the sheet and
' the database (client, course, grouping, existing students, e-mails, repeated documents) and
' gathers every problem into one message. Only when that message is empty does the second pass
' send each row to the insert procedure; otherwise the user sees the whole list and nothing is
' inserted. The Excel instance created at the start is quit on the early exit, at the normal end
' and in the error handler.
Imports RecursosFE.Datos
Imports RecursosFE.ComunFE.ConstantesFE
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.Datos
Imports Recursos.Comun.EnviarMensaje
Imports Recursos.Comun.Impresiones
Namespace ComunFE
Partial Public Class Office

    ''' <summary>
    ''' gestorDocumentos supplies Ruta, the workbook path read by both OLE DB and Excel, and Id, the
    ''' course the students are added to. Errors are logged through LogModulo and are not rethrown,
    ''' so the caller gets no signal of failure beyond the message boxes shown here.
    ''' </summary>
    Public Shared Sub ImportarExcelAlumnos(ByRef gestorDocumentos As GestorDocumentos)
        ' Late-bound Excel COM object, created before the Try. Every path after the Try begins
        ' must call Quit on it, or an Excel process is left running.
        Dim aplicacionExcel As Object
        aplicacionExcel = CreateObject("Excel.Application")
        ' RowIni is the first data row in worksheet coordinates, as used by Cells(row, column),
        ' and is independent of the rows the OLE DB query returns.
        Dim RowIni As Integer = 3
        ' numFilas is how many student rows the loops visit, starting at RowIni. It stays 0 if the
        ' query never completes, but in that case an exception has already moved control to the
        ' outer Catch.
        Dim numFilas As Integer
        Dim c As Integer
        Dim dtCursoAlumnosExp As DataTable
        Dim idAlumno As Integer

        Try
            ' ACE OLEDB opens the workbook as a data source. HDR=YES treats the first sheet row as
            ' column names, and IMEX=1 makes the provider read mixed-type columns as text, so
            ' counting rows does not depend on cell formats.
            Dim connectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & gestorDocumentos.Ruta & ";Extended Properties='Excel 12.0;HDR=YES;IMEX=1'"
            Using connection As New System.Data.OleDb.OleDbConnection(connectionString)
                Try
                    connection.Open()

                    Dim dtGestor As New DataTable()
                    Dim commandGestor As New System.Data.OleDb.OleDbCommand
                    commandGestor.Connection = connection
                    ' Only rows whose F2 column has a non-empty value are returned. A row with an
                    ' empty cell there is not counted, so a blank line inside the data shortens
                    ' the range the loops cover.
                    commandGestor.CommandText = "SELECT * FROM [Hoja1$] WHERE LEN([F2]) > 0"
                    dtGestor.Load(commandGestor.ExecuteReader)
                    ' One returned row is subtracted from the count. Example: 5 rows returned
                    ' gives numFilas = 4, so the loops read sheet rows 3 to 6 (RowIni to numFilas
                    ' + RowIni - 1).
                    numFilas = dtGestor.Rows.Count - 1

                Catch ex As Exception
                    ' Only the message is kept. The outer Catch then logs it and quits Excel, so a
                    ' file that cannot be opened or queried ends the import with nothing inserted.
                    Throw New Exception(ex.Message)
                Finally
                    ' Closes the connection before Excel opens the same file further down. The
                    ' Using block also disposes it, so this matters only for a connection left
                    ' open.
                    If connection IsNot Nothing AndAlso connection.State <> ConnectionState.Closed Then connection.Close()
                End Try
            End Using

            'si hay alumnos
            If numFilas <= 0 Then
                ' Reached when the query returned one row or fewer. Excel is quit here, because
                ' the final Quit call below is never reached after Exit Sub.
                MsgBox("El numero de alumnos debe ser mayor que 0.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Atención")
                aplicacionExcel.Quit()
                Exit Sub
            End If

            'Abrimos el libro excel a importar
            aplicacionExcel.SheetsInNewWorkbook = 1
            ' The same file is now opened through Excel. Cells are read from the first worksheet
            ' while the count came from the sheet named Hoja1, so the counted rows and the rows
            ' read match only when Hoja1 is the first sheet.
            aplicacionExcel.Workbooks.Open(gestorDocumentos.Ruta)

            Dim hojaExcel
            hojaExcel = aplicacionExcel.Workbooks(1).Worksheets(1)

            Dim dtCurso As DataTable
            Dim dtClientes As DataTable

            Dim gp As GestorParametros
            ' dtAlumnos is reused within each row, first for the lookup by document and then for
            ' the lookup by e-mail.
            Dim dtAlumnos As DataTable
            Dim alumnoYaExiste As Boolean
            ' Holds every student document already seen in this file. HashSet.Add returns False
            ' for a value already present, and that is how in-file repeats are found.
            Dim documentosAlumnos As New System.Collections.Generic.HashSet(Of String)

            'Iniciamos las cadenas
            Dim mensaje As String = String.Empty

            ' Document type of the company (client), recomputed for each row from the company type
            ' column and used only in the client lookup.
            Dim idTipoDocumento As Integer

            ' The course row provides IdTipoBonificacion, IdAgrupacion and IdTipoModalidad. Only
            ' its first row is read.
            dtCurso = [Select]("up_fe_Cursos_Select", "@IdCurso", gestorDocumentos.Id)

            'Se comprueba si el curso es bonificable:
            If dtCurso.Rows(0)("IdTipoBonificacion") = Datos.TipoBonificacionCurso.Bonificado Then
                ' Added once, before any row is checked. This alone makes mensaje non-empty, so a
                ' course of this bonification type never reaches the insert pass, whatever the
                ' rows contain.
                mensaje &= " - No se pueden introducir alumnos en el curso porque está bonificado." & vbNewLine
            End If

            'RECORREMOS TODOS LOS ELEMENTOS
            For c = RowIni To numFilas + RowIni - 1

                ' A type other than the four listed sets idTipoDocumento to 0. An empty type is
                ' also reported further down.
                Select Case hojaExcel.Cells(c, ColumnasExcelAlumnos.TipoDocumentoEmpresa).Value
                    Case "DNI"
                        idTipoDocumento = 9
                    Case "Pasaporte"
                        idTipoDocumento = 11
                    Case "NIE"
                        idTipoDocumento = 12
                    Case "CIF"
                        idTipoDocumento = 10
                    Case Else
                        idTipoDocumento = 0
                End Select

                gp = New GestorParametros
                gp.Add("@IdTipoDocumentoIdentificacion", idTipoDocumento)
                gp.Add("@Cif", hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoEmpresa).Value)
                ' The client is looked up by company document type and document. A type outside
                ' the four listed reaches this query as 0.
                dtClientes = [Select]("up_fe_Clientes_Select", gp)

                ' When no client matches, the course and grouping checks for this row are skipped,
                ' because they need an IdCliente.
                If dtClientes.Rows.Count = 0 Then
                    mensaje += " - No existe ningún presupuesto asignado a la empresa (cliente) con el documento " & hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoEmpresa).Value & "." & vbNewLine
                Else
                    'Comprobar que el cliente esta asignado al curso y dentro de la agrupacion del curso
                    gp = New GestorParametros
                    ' @Resultado starts at 0 as an InputOutput parameter, so after Execute a value
                    ' of 0 means the procedure reported the client as not valid for this course.
                    gp.Add("@Resultado", 0, ParameterDirection.InputOutput)
                    gp.Add("@IdCurso", gestorDocumentos.Id)
                    gp.Add("@IdCliente", dtClientes.Rows(0)("IdCliente"))
                    Execute("up_fe_CursosAlumnos_ComprobarCliente", gp)

                    If CInt(gp("@Resultado").Value) = 0 Then
                        mensaje += " - No existe ningún presupuesto asignado a la empresa (cliente) con el documento " & hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoEmpresa).Value & "." & vbNewLine
                    End If

                    ' The grouping check runs only when the course has an IdAgrupacion. Here any
                    ' result other than 1 is a failure, while the previous check fails only on 0.
                    If Not dtCurso.Rows(0).IsNull("IdAgrupacion") Then
                        gp = New GestorParametros
                        gp.Add("@IdCliente", dtClientes.Rows(0)("IdCliente"))
                        gp.Add("@IdAgrupacion", dtCurso.Rows(0)("IdAgrupacion"))
                        gp.Add("@Resultado", 0, ParameterDirection.InputOutput)

                        Execute("up_fe_Clientes_CompruebaAgrupacion", gp)
                        If CInt(gp("@Resultado").Value) <> 1 Then
                            mensaje += " - La empresa con el documento " & hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoEmpresa).Value & " no pertenece a la agrupación del curso." & vbNewLine
                        End If
                    End If
                End If

                ' Each missing required field adds its own line, so one row can add several
                ' messages and the user sees them all at once.
                If IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.TipoDocumentoAlumno).Value) Then
                    mensaje += " - No ha introducido el tipo de documento de identidad del alumno." & vbNewLine
                End If

                If IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoAlumno).Value) Then
                    mensaje += " - No ha introducido el número de documento de identidad del alumno." & vbNewLine
                End If

                ' Only DNI and NIE student documents are checked for format, and only when the
                ' number is present. Other types such as Pasaporte pass with any non-empty value.
                If hojaExcel.Cells(c, ColumnasExcelAlumnos.TipoDocumentoAlumno).Value = "DNI" Then
                    If Not IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoAlumno).Value) Then
                        If Not RegExp.ValidarDocumentoIdentificacion(hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoAlumno).Value, RegExp.TipoDocumentoIdentificacion.DNI) Then
                            mensaje += " - El DNI '" & hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoAlumno).Value & "' es incorrecto." & vbNewLine
                        End If
                    End If
                End If

                If hojaExcel.Cells(c, ColumnasExcelAlumnos.TipoDocumentoAlumno).Value = "NIE" Then
                    If Not IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoAlumno).Value) Then
                        If Not RegExp.ValidarDocumentoIdentificacion(hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoAlumno).Value, RegExp.TipoDocumentoIdentificacion.NIE) Then
                            mensaje += " - El NIE '" & hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoAlumno).Value & "' es incorrecto." & vbNewLine
                        End If
                    End If
                End If

                If IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.NombreAlumno).Value) Then
                    mensaje += " - No ha introducido el nombre del alumno." & vbNewLine
                End If
                If IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.PrimerApellidoAlumno).Value) Then
                    mensaje += " - No ha introducido el primer apellido del alumno." & vbNewLine
                End If
                If IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.FechaNacimientoAlumno).Value) Then
                    mensaje += " - No ha introducido la fecha de nacimiento del alumno." & vbNewLine
                Else
                    ' IsDate decides whether the text can be read as a date. The value is still
                    ' passed to the insert as VarChar, so the database converts it.
                    If Not IsDate(hojaExcel.Cells(c, ColumnasExcelAlumnos.FechaNacimientoAlumno).Value) Then
                        mensaje += " - La fecha de nacimiento del alumno es incorrecta." & vbNewLine
                    End If
                End If
                If IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.SexoAlumno).Value) Then
                    mensaje += " - No ha introducido el sexo del alumno." & vbNewLine
                End If
                If IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.EstudiosAlumnoCurso).Value) Then
                    mensaje += " - No ha introducido los estudios del alumno." & vbNewLine
                End If
                If IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.CategoriaProfesionalAlumnoCurso).Value) Then
                    mensaje += " - No ha introducido la categoría profesional del alumno." & vbNewLine
                End If

                If IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.AreaFuncionalAlumnoCurso).Value) Then
                    mensaje += " - No ha introducido el área funcional del alumno." & vbNewLine
                End If

                If IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.GrupoCotizacionAlumnoCurso).Value) Then
                    mensaje += " - No ha introducido el grupo de cotización del alumno." & vbNewLine
                End If

                'Obtener si el empleado ya está dado de alta, por el DNI del alumno
                If IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoAlumno).Value) Then
                    dtAlumnos = New DataTable
                Else
                    ' The student is looked up by document as text. The same text is then added to
                    ' the set of documents seen; an empty document gives an empty table, so such
                    ' rows count as new students and skip the repeat check.
                    dtAlumnos = [Select]("up_fe_Alumnos_Select", "@Documento", hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoAlumno).Value.ToString)
                    ' Exact string comparison: if rows 3 and 7 both hold "ABC", row 7 is reported
                    ' as repeated, but "abc" and "ABC" are treated as different.
                    If Not documentosAlumnos.Add(hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoAlumno).Value.ToString) Then
                        mensaje += " - El alumno con documento '" & hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoAlumno).Value.ToString & "' está repetido en el fichero." & vbNewLine
                    End If
                End If
                If dtAlumnos.Rows.Count > 0 Then
                    ' The first match is taken as the existing student. idAlumno is reset for each
                    ' row, so one row's value does not carry into the next.
                    idAlumno = dtAlumnos.Rows(0)("IdAlumno")
                Else
                    idAlumno = 0
                End If

                'Si el alumno ya existe en la base de datos
                If idAlumno <> 0 Then
                    'Si ya está introducido en este curso
                    dtCursoAlumnosExp = [Select]("up_fe_CursosAlumnos_Select", "@IdAlumno", idAlumno, "@IdCurso", gestorDocumentos.Id)
                    ' Only enrolments already in the database are found here. A document repeated
                    ' within the file is reported above, because nothing is inserted until every
                    ' row has been checked.
                    If dtCursoAlumnosExp IsNot Nothing AndAlso dtCursoAlumnosExp.Rows.Count > 0 Then
                        mensaje += " - El alumno con documento '" & hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoAlumno).Value.ToString & "' ya fue introducido en el curso." & vbNewLine
                    End If
                End If

                ' The e-mail is optional. When present it must match the pattern, which needs text
                ' before an @, one or more dot-separated labels and a final part of 2 to 7
                ' characters.
                If IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.EmailAlumnoCurso).Value) = False Then
                    If RegExp.ValidarExpresion(hojaExcel.Cells(c, ColumnasExcelAlumnos.EmailAlumnoCurso).Value, "^[\w._%-]+@(?:[\w_-]+\.)+[\w_%-]{2,7}$") = False Then
                        mensaje += " - El e-mail '" & hojaExcel.Cells(c, ColumnasExcelAlumnos.EmailAlumnoCurso).Value & "' es incorrecto." & vbNewLine
                    Else
                        ' Only new students (idAlumno = 0) are checked for an e-mail already held
                        ' by another student. An existing student keeps whatever e-mail the row
                        ' gives without this lookup.
                        If idAlumno = 0 Then 'Nuevo alumno
                            'Obtener si el email esta asignado a otro alumno
                            dtAlumnos = [Select]("up_fe_Alumnos_Select", "@Email", hojaExcel.Cells(c, ColumnasExcelAlumnos.EmailAlumnoCurso).Value)
                            ' alumnoYaExiste is true when any student already has this e-mail.
                            alumnoYaExiste = dtAlumnos.Rows.Count > 0
                            If alumnoYaExiste Then
                                mensaje += " - El e-mail '" & hojaExcel.Cells(c, ColumnasExcelAlumnos.EmailAlumnoCurso).Value & "' ya está asignado a otro alumno." & vbNewLine
                            End If
                        End If
                    End If
                Else
                    If dtCurso.Rows(0)("IdTipoModalidad") <> 8 Then
                        If dtCurso.Rows(0)("IdTipoModalidad") <> 9 Then
                        End If
                    End If
                End If

                ' Company checks follow the same pattern as the student checks: presence first,
                ' then format only for DNI, NIE and CIF with a non-empty number.
                If IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.TipoDocumentoEmpresa).Value) Then
                    mensaje += " - No ha introducido el tipo de documento de identificación de la empresa." & vbNewLine
                End If
                If IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoEmpresa).Value) Then
                    mensaje += " - No ha introducido el documento de identificación de la empresa." & vbNewLine
                End If
                If hojaExcel.Cells(c, ColumnasExcelAlumnos.TipoDocumentoEmpresa).Value = "DNI" Then
                    If Not IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoEmpresa).Value) Then
                        If Not RegExp.ValidarDocumentoIdentificacion(hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoEmpresa).Value, RegExp.TipoDocumentoIdentificacion.DNI) Then
                            mensaje += " - El DNI '" & hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoEmpresa).Value & "' es incorrecto." & vbNewLine
                        End If
                    End If
                End If

                If hojaExcel.Cells(c, ColumnasExcelAlumnos.TipoDocumentoEmpresa).Value = "NIE" Then
                    If Not IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoEmpresa).Value) Then
                        If Not RegExp.ValidarDocumentoIdentificacion(hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoEmpresa).Value, RegExp.TipoDocumentoIdentificacion.NIE) Then
                            mensaje += " - El NIE '" & hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoEmpresa).Value & "' es incorrecto." & vbNewLine
                        End If
                    End If
                End If

                ' CIF applies only to the company document; the student checks above never
                ' validate a CIF.
                If hojaExcel.Cells(c, ColumnasExcelAlumnos.TipoDocumentoEmpresa).Value = "CIF" Then
                    If Not IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoEmpresa).Value) Then
                        If Not RegExp.ValidarDocumentoIdentificacion(hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoEmpresa).Value, RegExp.TipoDocumentoIdentificacion.CIF) Then
                            mensaje += " - El CIF '" & hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoEmpresa).Value & "' es incorrecto." & vbNewLine
                        End If
                    End If
                End If

                If IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.RazonSocialEmpresa).Value) Then
                    mensaje += " - No ha introducido la razón social de la empresa." & vbNewLine
                End If

                ' The hours are optional. A non-empty cell must pass IsNumeric, so the Decimal
                ' parameter in the insert pass receives either an empty value or a number.
                If Not IsNullOrNothingOrEmpty(hojaExcel.Cells(c, ColumnasExcelAlumnos.HorasAportacionPrivada).Value) AndAlso Not IsNumeric(hojaExcel.Cells(c, ColumnasExcelAlumnos.HorasAportacionPrivada).Value) Then
                    mensaje += " - Las horas de aportación privada del alumno son incorrectas." & vbNewLine
                End If

            Next

            ' Insert pass. It runs only when no row produced any message. It reads the same sheet
            ' rows again rather than values stored during validation, so the workbook must not
            ' change between the passes.
            If mensaje = String.Empty Then

                For c = RowIni To numFilas + RowIni - 1
                    gp = New GestorParametros
                    ' IdCursoAlumno is sent as 0 for every row. The procedure receives the
                    ' student, company and work centre data together and decides on its own what
                    ' to create for each row.
                    gp.Add("@@IdCursoAlumno", 0)
                    gp.Add("@@IdCurso", gestorDocumentos.Id)
                    gp.Add("@@TipoDocumentoAlumno", hojaExcel.Cells(c, ColumnasExcelAlumnos.TipoDocumentoAlumno).Value, SqlDbType.VarChar)
                    ' ToString is safe here because the first pass rejected an empty student
                    ' document before this pass could run.
                    gp.Add("@@DocumentoAlumno", hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoAlumno).Value.ToString, SqlDbType.VarChar)
                    gp.Add("@@NombreAlumno", hojaExcel.Cells(c, ColumnasExcelAlumnos.NombreAlumno).Value, SqlDbType.VarChar)
                    gp.Add("@@PrimerApellidoAlumno", hojaExcel.Cells(c, ColumnasExcelAlumnos.PrimerApellidoAlumno).Value, SqlDbType.VarChar)
                    gp.Add("@@SegundoApellidoAlumno", hojaExcel.Cells(c, ColumnasExcelAlumnos.SegundoApellidoAlumno).Value, SqlDbType.VarChar)
                    ' The birth date goes to the database as text, in whatever form the cell value
                    ' converts to.
                    gp.Add("@@FechaNacimientoAlumno", hojaExcel.Cells(c, ColumnasExcelAlumnos.FechaNacimientoAlumno).Value, SqlDbType.VarChar)
                    ' Only the exact text "Hombre" maps to "V"; any other value, including a
                    ' different case or spelling, becomes "M". Example: "hombre" is sent as "M".
                    gp.Add("@@SexoAlumno", IIf(hojaExcel.Cells(c, ColumnasExcelAlumnos.SexoAlumno).Value = "Hombre", "V", "M"), SqlDbType.VarChar)
                    gp.Add("@@NussAlumno", hojaExcel.Cells(c, ColumnasExcelAlumnos.NussAlumno).Value, SqlDbType.VarChar)
                    gp.Add("@@DireccionAlumnoCurso", hojaExcel.Cells(c, ColumnasExcelAlumnos.DireccionAlumnoCurso).Value, SqlDbType.VarChar)
                    gp.Add("@@CodigoPostalAlumnoCurso", hojaExcel.Cells(c, ColumnasExcelAlumnos.CodigoPostalAlumnoCurso).Value, SqlDbType.VarChar)
                    gp.Add("@@ProvinciaAlumnoCurso", hojaExcel.Cells(c, ColumnasExcelAlumnos.ProvinciaAlumnoCurso).Value, SqlDbType.VarChar)
                    gp.Add("@@PoblacionAlumnoCurso", hojaExcel.Cells(c, ColumnasExcelAlumnos.PoblacionAlumnoCurso).Value, SqlDbType.VarChar)
                    gp.Add("@@EstudiosAlumnoCurso", hojaExcel.Cells(c, ColumnasExcelAlumnos.EstudiosAlumnoCurso).Value, SqlDbType.VarChar)
                    gp.Add("@@CategoriaProfesionalAlumnoCurso", hojaExcel.Cells(c, ColumnasExcelAlumnos.CategoriaProfesionalAlumnoCurso).Value, SqlDbType.VarChar)
                    gp.Add("@@AreaFuncionalAlumnoCurso", hojaExcel.Cells(c, ColumnasExcelAlumnos.AreaFuncionalAlumnoCurso).Value, SqlDbType.VarChar)
                    gp.Add("@@GrupoCotizacionAlumnoCurso", hojaExcel.Cells(c, ColumnasExcelAlumnos.GrupoCotizacionAlumnoCurso).Value, SqlDbType.VarChar)
                    gp.Add("@@BonificableAlumnoCurso", hojaExcel.Cells(c, ColumnasExcelAlumnos.BonificableAlumnoCurso).Value, SqlDbType.VarChar)
                    gp.Add("@@Mayor45AlumnoCurso", hojaExcel.Cells(c, ColumnasExcelAlumnos.Mayor45AlumnoCurso).Value, SqlDbType.VarChar)
                    gp.Add("@@DiscapacitadoAlumnoCurso", hojaExcel.Cells(c, ColumnasExcelAlumnos.DiscapacitadoAlumnoCurso).Value, SqlDbType.VarChar)
                    gp.Add("@@AfectadoTerrorismoAlumnoCurso", hojaExcel.Cells(c, ColumnasExcelAlumnos.AfectadoTerrorismoAlumnoCurso).Value, SqlDbType.VarChar)
                    gp.Add("@@AfectadoViolenciaGeneroAlumnoCurso", hojaExcel.Cells(c, ColumnasExcelAlumnos.AfectadoViolenciaGeneroAlumnoCurso).Value, SqlDbType.VarChar)
                    gp.Add("@@TelefonoAlumnoCurso", hojaExcel.Cells(c, ColumnasExcelAlumnos.TelefonoAlumnoCurso).Value, SqlDbType.VarChar)
                    gp.Add("@@TelefonoMovilAlumnoCurso", hojaExcel.Cells(c, ColumnasExcelAlumnos.TelefonoMovilAlumnoCurso).Value, SqlDbType.VarChar)
                    ' The e-mail can be empty here, because the first pass only validated it when
                    ' present.
                    gp.Add("@@EmailAlumnoCurso", hojaExcel.Cells(c, ColumnasExcelAlumnos.EmailAlumnoCurso).Value, SqlDbType.VarChar)
                    ' The only numeric parameter. The first pass checks that a non-empty cell
                    ' here is numeric.
                    gp.Add("@@HorasAportacionPrivada", hojaExcel.Cells(c, ColumnasExcelAlumnos.HorasAportacionPrivada).Value, SqlDbType.Decimal)
                    gp.Add("@@TipoDocumentoEmpresa", hojaExcel.Cells(c, ColumnasExcelAlumnos.TipoDocumentoEmpresa).Value, SqlDbType.VarChar)
                    gp.Add("@@DocumentoEmpresa", hojaExcel.Cells(c, ColumnasExcelAlumnos.DocumentoEmpresa).Value, SqlDbType.VarChar)
                    gp.Add("@@RazonSocialEmpresa", hojaExcel.Cells(c, ColumnasExcelAlumnos.RazonSocialEmpresa).Value, SqlDbType.VarChar)
                    gp.Add("@@NussEmpresa", hojaExcel.Cells(c, ColumnasExcelAlumnos.NussEmpresa).Value, SqlDbType.VarChar)
                    gp.Add("@@TelefonoEmpresa", hojaExcel.Cells(c, ColumnasExcelAlumnos.TelefonoEmpresa).Value, SqlDbType.VarChar)
                    gp.Add("@@DireccionEmpresa", hojaExcel.Cells(c, ColumnasExcelAlumnos.DireccionEmpresa).Value, SqlDbType.VarChar)
                    gp.Add("@@CodigoPostalEmpresa", hojaExcel.Cells(c, ColumnasExcelAlumnos.CodigoPostalEmpresa).Value, SqlDbType.VarChar)
                    gp.Add("@@ProvinciaEmpresa", hojaExcel.Cells(c, ColumnasExcelAlumnos.ProvinciaEmpresa).Value, SqlDbType.VarChar)
                    gp.Add("@@PoblacionEmpresa", hojaExcel.Cells(c, ColumnasExcelAlumnos.PoblacionEmpresa).Value, SqlDbType.VarChar)
                    gp.Add("@@PymeEmpresa", hojaExcel.Cells(c, ColumnasExcelAlumnos.PymeEmpresa).Value, SqlDbType.VarChar)
                    gp.Add("@@RazonSocialCentroTrabajo", hojaExcel.Cells(c, ColumnasExcelAlumnos.RazonSocialCentroTrabajo).Value, SqlDbType.VarChar)
                    gp.Add("@@NussCentroTrabajo", hojaExcel.Cells(c, ColumnasExcelAlumnos.NussCentroTrabajo).Value, SqlDbType.VarChar)
                    gp.Add("@@SectorCentroTrabajo", hojaExcel.Cells(c, ColumnasExcelAlumnos.SectorCentroTrabajo).Value, SqlDbType.VarChar)
                    gp.Add("@@TelefonoCentroTrabajo", hojaExcel.Cells(c, ColumnasExcelAlumnos.TelefonoCentroTrabajo).Value, SqlDbType.VarChar)
                    gp.Add("@@FaxCentroTrabajo", hojaExcel.Cells(c, ColumnasExcelAlumnos.FaxCentroTrabajo).Value, SqlDbType.VarChar)
                    gp.Add("@@DireccionCentroTrabajo", hojaExcel.Cells(c, ColumnasExcelAlumnos.DireccionCentroTrabajo).Value, SqlDbType.VarChar)
                    gp.Add("@@CodigoPostalCentroTrabajo", hojaExcel.Cells(c, ColumnasExcelAlumnos.CodigoPostalCentroTrabajo).Value, SqlDbType.VarChar)
                    gp.Add("@@ProvinciaCentroTrabajo", hojaExcel.Cells(c, ColumnasExcelAlumnos.ProvinciaCentroTrabajo).Value, SqlDbType.VarChar)
                    gp.Add("@@PoblacionCentroTrabajo", hojaExcel.Cells(c, ColumnasExcelAlumnos.PoblacionCentroTrabajo).Value, SqlDbType.VarChar)
                    gp.Add("@@DireccionEnvioMaterial", hojaExcel.Cells(c, ColumnasExcelAlumnos.DireccionEnvioMaterial).Value, SqlDbType.VarChar)

                    'Insertar nuevo alumno.
                    Execute("up_fe_CursosAlumnos_Insert_Exportacion", gp)

                Next

            Else
                ' Every collected problem is shown in one box, each on its own line starting with
                ' " - ". No row is inserted in this case.
                MsgBox("Se han producido las siguientes incidencias:" & vbNewLine & mensaje & vbNewLine & "Se ha cancelado la exportación.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Atención")
            End If

            ' Reached after either the insert pass or the problem message. The workbook is not
            ' saved, so quitting leaves the file unchanged.
            aplicacionExcel.Quit()

        Catch ex As Exception
            ' Any failure in either pass ends up here. Rows already inserted by earlier calls in
            ' the insert pass are not removed by this method.
            LogModulo(ex)
            Try
                ' Quit is wrapped so that a failure while closing Excel is swallowed and does not
                ' replace the error already logged.
                aplicacionExcel.Quit()
            Catch
            End Try
        End Try

    End Sub 'ImportarExcelAlumnos

End Class
End Namespace
