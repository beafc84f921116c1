' Imports the students of a course from the first worksheet of an Excel workbook, driven through
' late-bound COM, in two passes over the same rows. The first pass checks every row and appends
' one line per problem to a single text report. It checks the company's existence, its budget in
' the course and its group membership, the identity documents, the required personal fields, the
' email format and uniqueness, and duplicates within the file or already in the course. Only if
' that report stays empty does the second pass send each row to an insert procedure, one call per
' row; otherwise the report is shown and nothing is written. On any exception Excel is quit and
' the error rethrown; on normal completion it is left open and visible.
Namespace ComunFE
    Partial Public Class Office

        ''' <summary>
        ''' Reads numeroAlumnos rows starting at row 3, so the caller passes the count of filled
        ''' rows; blank rows inside that range are checked and reported as missing data. For
        ''' numeroAlumnos = 4 the rows read are 3, 4, 5 and 6. ruta is handed to Workbooks.Open
        ''' unchanged.
        ''' </summary>
        Public Shared Sub ImportarExcelAlumnos(ByVal idCurso As Integer, ByVal ruta As String, ByVal numeroAlumnos As Integer)
            Dim idTipoDocumentoIdentificacion As Integer
            Dim fila As Integer
            ' Excel is started before any argument check, which is why the early exit below has to
            ' call Quit before leaving.
            Dim objExcel = CreateObject("Excel.Application")
            Dim dtCliente As DataTable
            Dim oParametros As Recursos.Comun.Datos.GestorParametros
            Dim dtExistePersona As DataTable
            Dim idAlumno As Integer
            Dim dtCurso As DataTable
            Dim dtIntroducido As DataTable
            ' Collects every validation message from the course check and all rows; whether it is
            ' still empty after the first pass is the only thing that decides if any row is
            ' inserted.
            Dim det As String = String.Empty
            Dim hoja As Object
            ' Student documents already seen in this file; HashSet.Add returns False for a value
            ' already present, which is how in-file repeats are caught. The default comparer is
            ' ordinal, so '12345678A' and '12345678a' count as different.
            Dim documentosAlumnos As New System.Collections.Generic.HashSet(Of String)

            ' First data row of the sheet; rows 1 and 2 are never read.
            Dim filaIniAlumnos As Integer = 3

            ' A zero or negative count stops the import here, after Excel has already been
            ' created, hence the Quit.
            If numeroAlumnos <= 0 Then
                MsgBox("El numero de alumnos debe ser mayor que 0.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Atención")
                objExcel.Quit()
                Exit Sub
            End If

            Try
                'Abrimos el fichero.
                With objExcel
                    ' The data is read from Worksheets(1) of Workbooks(1), the workbook just
                    ' opened in this new Excel instance.
                    .SheetsInNewWorkbook = 1
                    .Workbooks.Open(ruta)

                    hoja = .Workbooks(1).Worksheets(1)

                    ' The course row is read once and reused for the bonus, group and modality
                    ' checks; an empty result makes Rows(0) throw, which the Catch turns into Quit
                    ' plus rethrow.
                    dtCurso = Recursos.Comun.Datos.Select("up_fe_Cursos_Select", "@IdCurso", idCurso)
                    'Comprobamos que el curso no se esté bonificando.
                    If dtCurso.Rows(0)("IdTipoBonificacion") = Datos.TipoBonificacionCurso.Bonificado Then
                        ' Added once, before the row loop, so for a course of this bonus type the
                        ' report can never end empty and nothing is inserted; the rows are still
                        ' checked so the report lists every problem.
                        det &= " - No se pueden introducir alumnos en el curso porque está bonificado." & vbNewLine
                    End If

                    'Comprobamos que los datos introducidos sean correctos
                    For fila = filaIniAlumnos To numeroAlumnos + filaIniAlumnos - 1
                        'Tipo documento identificación 
                        Select Case hoja.Cells(fila, Office.ColumnasExcelAlumnos.TipoDocumentoEmpresa).Value
                            ' Maps the company document type text to the id sent to the client
                            ' lookup; any other text, including an empty cell, gives 0 and the
                            ' lookup still runs with that id.
                            Case "DNI"
                                idTipoDocumentoIdentificacion = 9
                            Case "Pasaporte"
                                idTipoDocumentoIdentificacion = 11
                            Case "NIE"
                                idTipoDocumentoIdentificacion = 12
                            Case "CIF"
                                idTipoDocumentoIdentificacion = 10
                            Case Else
                                idTipoDocumentoIdentificacion = 0
                        End Select
                        'Comprobamos que la empresa exista
                        oParametros = New Recursos.Comun.Datos.GestorParametros
                        ' The client is looked up by type id and the company document cell; with
                        ' no match the budget and group checks are skipped for this row.
                        oParametros.Add("@IdTipoDocumentoIdentificacion", idTipoDocumentoIdentificacion)
                        oParametros.Add("@Cif", hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoEmpresa).Value)
                        ' Only the first returned client row is used by the checks below.
                        dtCliente = Recursos.Comun.Datos.Select("up_fe_Clientes_Select", oParametros)
                        If dtCliente.Rows.Count = 0 Then
                            det &= " - No existe ningún presupuesto asignado a la empresa (cliente) con el documento " & hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoEmpresa).Value & "." & vbNewLine
                        Else
                            'Comprobamos que la empresa tenga presupuesto en el curso
                            oParametros = New Recursos.Comun.Datos.GestorParametros
                            ' @Resultado goes in as 0 and is read back after Execute; a value of 0
                            ' means the client has no budget in this course.
                            oParametros.Add("@Resultado", 0, ParameterDirection.InputOutput)
                            oParametros.Add("@IdCurso", idCurso)
                            oParametros.Add("@IdCliente", dtCliente.Rows(0)("IdCliente"))
                            Recursos.Comun.Datos.Execute("up_fe_CursosAlumnos_ComprobarCliente", oParametros)
                            If CInt(oParametros("@Resultado").Value) = 0 Then
                                det &= " - No existe ningún presupuesto asignado a la empresa (cliente) con el documento " & hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoEmpresa).Value & "." & vbNewLine
                            End If
                            'Comprobamos si la empresa pertenece a la agrupación
                            If Not dtCurso.Rows(0).IsNull("IdAgrupacion") Then
                                ' Runs only when the course has an IdAgrupacion; any result other
                                ' than exactly 1 is reported as not belonging to the group.
                                oParametros = New Recursos.Comun.Datos.GestorParametros
                                oParametros.Add("@IdCliente", dtCliente.Rows(0)("IdCliente"))
                                oParametros.Add("@IdAgrupacion", dtCurso.Rows(0)("IdAgrupacion"))
                                oParametros.Add("@Resultado", 0, ParameterDirection.InputOutput)
                                Recursos.Comun.Datos.Execute("up_fe_Clientes_CompruebaAgrupacion", oParametros)
                                If CInt(oParametros("@Resultado").Value) <> 1 Then
                                    det &= " - La empresa con el documento " & hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoEmpresa).Value & " no pertenece a la agrupación del curso." & vbNewLine
                                End If
                            End If
                        End If

                        ' Missing document type and missing number are reported separately; the
                        ' format checks below only run on a non-empty number.
                        If Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.TipoDocumentoAlumno).Value) Then
                            det &= " - No ha introducido el tipo de documento de identidad del alumno." & vbNewLine
                        End If
                        If Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoAlumno).Value) Then
                            det &= " - No ha introducido el número de documento de identidad del alumno." & vbNewLine
                        End If

                        ' A DNI with a number is validated and then jumps past the NIE block to
                        ' the shared field checks. Through late binding an empty cell compares
                        ' unequal to 'DNI', so it takes neither block.
                        If hoja.Cells(fila, Office.ColumnasExcelAlumnos.TipoDocumentoAlumno).Value = "DNI" Then
                            If Not Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoAlumno).Value) Then
                                If Not Recursos.Comun.Datos.RegExp.ValidarDocumentoIdentificacion(hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoAlumno).Value, Recursos.Comun.Datos.RegExp.TipoDocumentoIdentificacion.DNI) Then
                                    det &= " - El DNI '" & hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoAlumno).Value & "' es incorrecto." & vbNewLine
                                End If
                                GoTo DatosAlumnoCorrectos
                            End If
                        End If

                        ' NIE numbers use the NIE pattern; any other student type, such as
                        ' Pasaporte, gets no format check and reaches the label directly.
                        If hoja.Cells(fila, Office.ColumnasExcelAlumnos.TipoDocumentoAlumno).Value = "NIE" Then
                            If Not Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoAlumno).Value) Then
                                If Not Recursos.Comun.Datos.RegExp.ValidarDocumentoIdentificacion(hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoAlumno).Value, Recursos.Comun.Datos.RegExp.TipoDocumentoIdentificacion.Nie) Then
                                    det &= " - El NIE '" & hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoAlumno).Value & "' es incorrecto." & vbNewLine
                                    GoTo DatosAlumnoCorrectos
                                End If
                            End If
                        End If

    DatosAlumnoCorrectos:
                        ' Every row reaches these required-field checks whatever document path it
                        ' took; each missing field adds its own line.
                        If Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.NombreAlumno).Value) Then
                            det &= " - No ha introducido el nombre del alumno." & vbNewLine
                        End If
                        If Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.PrimerApellidoAlumno).Value) Then
                            det &= " - No ha introducido el primer apellido del alumno." & vbNewLine
                        End If
                        If Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.FechaNacimientoAlumno).Value) Then
                            det &= " - No ha introducido la fecha de nacimiento del alumno." & vbNewLine
                        Else
                            ' IsDate is True for a Date value from a date-formatted cell and for
                            ' text that parses as a date in the current culture.
                            If Not IsDate(hoja.Cells(fila, Office.ColumnasExcelAlumnos.FechaNacimientoAlumno).Value) Then
                                det &= " - La fecha de nacimiento del alumno es incorrecta." & vbNewLine
                            End If
                        End If
                        If Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.SexoAlumno).Value) Then
                            det &= " - No ha introducido el sexo del alumno." & vbNewLine
                        End If
                        If Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.EstudiosAlumnoCurso).Value) Then
                            det &= " - No ha introducido los estudios del alumno." & vbNewLine
                        End If
                        If Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.CategoriaProfesionalAlumnoCurso).Value) Then
                            det &= " - No ha introducido la categoría profesional del alumno." & vbNewLine
                        End If
                        If Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.AreaFuncionalAlumnoCurso).Value) Then
                            det &= " - No ha introducido el área funcional del alumno." & vbNewLine
                        End If
                        If Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.GrupoCotizacionAlumnoCurso).Value) Then
                            det &= " - No ha introducido el grupo de cotización del alumno." & vbNewLine
                        End If

                        ' Comprobamos si existe el alumno
                        dtExistePersona = Recursos.Comun.Datos.Select("up_fe_Alumnos_Select", "@Documento", Convert.ToString(hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoAlumno).Value))
                        ' The student is looked up by document, converted with Convert.ToString so
                        ' an empty cell becomes an empty string; if found, the first row's
                        ' IdAlumno is kept.
                        If dtExistePersona.Rows.Count > 0 Then
                            idAlumno = dtExistePersona.Rows(0)("IdAlumno")
                        Else
                            ' 0 marks a new student: it skips the enrolment check and turns on the
                            ' email uniqueness check further down.
                            idAlumno = 0
                        End If

                        ' Si existe comprobamos si ya está metido en el curso
                        If idAlumno <> 0 Then
                            ' An existing student already enrolled in this course is reported, so
                            ' importing the same file twice yields one message per row rather than
                            ' a second enrolment.
                            dtIntroducido = Recursos.Comun.Datos.Select("up_fe_CursosAlumnos_Select", "@IdAlumno", idAlumno, "@IdCurso", idCurso)
                            If Not dtIntroducido Is Nothing AndAlso dtIntroducido.Rows.Count > 0 Then
                                det &= " - El alumno con documento '" & Convert.ToString(hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoAlumno).Value) & "' ya fue introducido en el curso." & vbNewLine
                            End If
                        End If
                        ' Empty documents are skipped because they were already reported. If rows
                        ' 3 and 7 hold the same document, the message is added only when row 7 is
                        ' reached.
                        If Not Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoAlumno).Value) AndAlso Not documentosAlumnos.Add(hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoAlumno).Value.ToString) Then
                            det &= " - El alumno con documento '" & hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoAlumno).Value.ToString & "' está repetido en el fichero." & vbNewLine
                        End If

                        If Not Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.EmailAlumnoCurso).Value) Then
                            ' The pattern needs word characters, dots, percent signs or hyphens
                            ' before the @, one or more labels each ending in a dot, and a final
                            ' part of 2 to 7 characters; an empty email is not checked.
                            If Not Recursos.Comun.Datos.RegExp.ValidarExpresion(hoja.Cells(fila, Office.ColumnasExcelAlumnos.EmailAlumnoCurso).Value, "^[\w._%-]+@(?:[\w_-]+\.)+[\w_%-]{2,7}$") Then
                                det &= " - El e-mail '" & hoja.Cells(fila, Office.ColumnasExcelAlumnos.EmailAlumnoCurso).Value & "' es incorrecto." & vbNewLine
                            Else
                                ' Solo comprobamos la existencia del e-mail si el alumno no existe
                                If idAlumno = 0 Then
                                    ' Uniqueness is checked only for new students, so an existing
                                    ' student's own email is never flagged as taken.
                                    dtExistePersona = Recursos.Comun.Datos.Select("up_fe_Alumnos_Select", "@Email", hoja.Cells(fila, Office.ColumnasExcelAlumnos.EmailAlumnoCurso).Value)
                                    If dtExistePersona.Rows.Count > 0 Then
                                        det &= " - El e-mail '" & hoja.Cells(fila, Office.ColumnasExcelAlumnos.EmailAlumnoCurso).Value & "' ya está asignado a otro alumno." & vbNewLine
                                    End If
                                End If

                            End If
                        Else
                            If dtCurso.Rows(0)("IdTipoModalidad") <> 8 Then
                                If dtCurso.Rows(0)("IdTipoModalidad") <> 9 Then
                                End If
                            End If
                        End If

                        ' 2. Empresa
                        If Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.TipoDocumentoEmpresa).Value) Then
                            ' Presence of the company type and document is checked here; the
                            ' client lookup at the top of the loop has already run with whatever
                            ' these cells held.
                            det &= " - No ha introducido el tipo de documento de identificación de la empresa." & vbNewLine
                        End If
                        If Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoEmpresa).Value) Then
                            det &= " - No ha introducido el documento de identificación de la empresa." & vbNewLine
                        End If
                        ' A DNI company document with a value is validated with the DNI pattern
                        ' and then jumps straight to the label, skipping the NIE and CIF blocks.
                        If hoja.Cells(fila, Office.ColumnasExcelAlumnos.TipoDocumentoEmpresa).Value = "DNI" Then
                            If Not Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoEmpresa).Value) Then
                                If Not Recursos.Comun.Datos.RegExp.ValidarDocumentoIdentificacion(hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoEmpresa).Value, Recursos.Comun.Datos.RegExp.TipoDocumentoIdentificacion.DNI) Then
                                    det &= " - El DNI '" & hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoEmpresa).Value & "' es incorrecto." & vbNewLine
                                End If
                                GoTo DatosEmpresaCorrectos
                            End If
                        End If

                        ' Same pattern for NIE: after validation the CIF block is skipped.
                        If hoja.Cells(fila, Office.ColumnasExcelAlumnos.TipoDocumentoEmpresa).Value = "NIE" Then
                            If Not Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoEmpresa).Value) Then
                                If Not Recursos.Comun.Datos.RegExp.ValidarDocumentoIdentificacion(hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoEmpresa).Value, Recursos.Comun.Datos.RegExp.TipoDocumentoIdentificacion.Nie) Then
                                    det &= " - El NIE '" & hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoEmpresa).Value & "' es incorrecto." & vbNewLine
                                End If
                                GoTo DatosEmpresaCorrectos
                            End If
                        End If

                        ' A CIF uses the CIF pattern; Pasaporte or an unrecognised type gets no
                        ' format check.
                        If hoja.Cells(fila, Office.ColumnasExcelAlumnos.TipoDocumentoEmpresa).Value = "CIF" Then
                            If Not Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoEmpresa).Value) Then
                                If Not Recursos.Comun.Datos.RegExp.ValidarDocumentoIdentificacion(hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoEmpresa).Value, Recursos.Comun.Datos.RegExp.TipoDocumentoIdentificacion.CIF) Then
                                    det &= " - El CIF '" & hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoEmpresa).Value & "' es incorrecto." & vbNewLine
                                    GoTo DatosEmpresaCorrectos
                                End If
                            End If
                        End If
    DatosEmpresaCorrectos:

                        ' The trading name is required; private-contribution hours are optional,
                        ' but when present they must be numeric because they are later sent as a
                        ' Decimal parameter.
                        If Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.RazonSocialEmpresa).Value) Then
                            det &= " - No ha introducido la razón social de la empresa." & vbNewLine
                        End If
                        If Not Recursos.Comun.Datos.IsNullOrNothingOrEmpty(hoja.Cells(fila, Office.ColumnasExcelAlumnos.HorasAportacionPrivada).Value) AndAlso Not IsNumeric(hoja.Cells(fila, Office.ColumnasExcelAlumnos.HorasAportacionPrivada).Value) Then
                            det &= " - Las horas de aportación privada del alumno son incorrectas." & vbNewLine
                        End If
                    Next

                    ' The insert pass re-reads the same cells; it runs only when the first pass
                    ' produced no message at all, so a single bad row blocks the whole import.
                    If det = String.Empty Then
                        ' Si el detalle está vacío, empezamos a insertar alumnos
                        For fila = filaIniAlumnos To numeroAlumnos + filaIniAlumnos - 1
                            ' 1. Alumno
                            oParametros = New Recursos.Comun.Datos.GestorParametros
                            ' Each row becomes one parameter set with @@IdCursoAlumno set to 0 and
                            ' the course id; the cells are passed as read, most of them typed
                            ' VarChar, including the birth date.
                            oParametros.Add("@@IdCursoAlumno", 0)
                            oParametros.Add("@@IdCurso", idCurso)
                            oParametros.Add("@@TipoDocumentoAlumno", hoja.Cells(fila, Office.ColumnasExcelAlumnos.TipoDocumentoAlumno).Value, SqlDbType.VarChar)
                            ' The document is non-empty here because validation rejected empty
                            ' ones, so ToString has a value and matches the form stored in the
                            ' duplicate set.
                            oParametros.Add("@@DocumentoAlumno", hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoAlumno).Value.ToString, SqlDbType.VarChar) ' Documento del alumno
                            oParametros.Add("@@NombreAlumno", hoja.Cells(fila, Office.ColumnasExcelAlumnos.NombreAlumno).Value, SqlDbType.VarChar)
                            oParametros.Add("@@PrimerApellidoAlumno", hoja.Cells(fila, Office.ColumnasExcelAlumnos.PrimerApellidoAlumno).Value, SqlDbType.VarChar)
                            oParametros.Add("@@SegundoApellidoAlumno", hoja.Cells(fila, Office.ColumnasExcelAlumnos.SegundoApellidoAlumno).Value, SqlDbType.VarChar)
                            oParametros.Add("@@FechaNacimientoAlumno", hoja.Cells(fila, Office.ColumnasExcelAlumnos.FechaNacimientoAlumno).Value, SqlDbType.VarChar)
                            ' Only the exact text 'Hombre' maps to 'V'; any other value, such as
                            ' 'Mujer', maps to 'M'.
                            oParametros.Add("@@SexoAlumno", IIf(hoja.Cells(fila, Office.ColumnasExcelAlumnos.SexoAlumno).Value = "Hombre", "V", "M"), SqlDbType.VarChar)
                            oParametros.Add("@@NussAlumno", hoja.Cells(fila, Office.ColumnasExcelAlumnos.NussAlumno).Value, SqlDbType.VarChar)
                            oParametros.Add("@@DireccionAlumnoCurso", hoja.Cells(fila, Office.ColumnasExcelAlumnos.DireccionAlumnoCurso).Value, SqlDbType.VarChar)
                            oParametros.Add("@@CodigoPostalAlumnoCurso", hoja.Cells(fila, Office.ColumnasExcelAlumnos.CodigoPostalAlumnoCurso).Value, SqlDbType.VarChar)
                            oParametros.Add("@@ProvinciaAlumnoCurso", hoja.Cells(fila, Office.ColumnasExcelAlumnos.ProvinciaAlumnoCurso).Value, SqlDbType.VarChar)
                            oParametros.Add("@@PoblacionAlumnoCurso", hoja.Cells(fila, Office.ColumnasExcelAlumnos.PoblacionAlumnoCurso).Value, SqlDbType.VarChar)
                            oParametros.Add("@@EstudiosAlumnoCurso", hoja.Cells(fila, Office.ColumnasExcelAlumnos.EstudiosAlumnoCurso).Value, SqlDbType.VarChar)
                            oParametros.Add("@@CategoriaProfesionalAlumnoCurso", hoja.Cells(fila, Office.ColumnasExcelAlumnos.CategoriaProfesionalAlumnoCurso).Value, SqlDbType.VarChar)
                            oParametros.Add("@@AreaFuncionalAlumnoCurso", hoja.Cells(fila, Office.ColumnasExcelAlumnos.AreaFuncionalAlumnoCurso).Value, SqlDbType.VarChar)
                            oParametros.Add("@@GrupoCotizacionAlumnoCurso", hoja.Cells(fila, Office.ColumnasExcelAlumnos.GrupoCotizacionAlumnoCurso).Value, SqlDbType.VarChar)
                            oParametros.Add("@@BonificableAlumnoCurso", hoja.Cells(fila, Office.ColumnasExcelAlumnos.BonificableAlumnoCurso).Value, SqlDbType.VarChar)
                            oParametros.Add("@@Mayor45AlumnoCurso", hoja.Cells(fila, Office.ColumnasExcelAlumnos.Mayor45AlumnoCurso).Value, SqlDbType.VarChar)
                            oParametros.Add("@@DiscapacitadoAlumnoCurso", hoja.Cells(fila, Office.ColumnasExcelAlumnos.DiscapacitadoAlumnoCurso).Value, SqlDbType.VarChar)
                            oParametros.Add("@@AfectadoTerrorismoAlumnoCurso", hoja.Cells(fila, Office.ColumnasExcelAlumnos.AfectadoTerrorismoAlumnoCurso).Value, SqlDbType.VarChar)
                            oParametros.Add("@@AfectadoViolenciaGeneroAlumnoCurso", hoja.Cells(fila, Office.ColumnasExcelAlumnos.AfectadoViolenciaGeneroAlumnoCurso).Value, SqlDbType.VarChar)
                            oParametros.Add("@@TelefonoAlumnoCurso", hoja.Cells(fila, Office.ColumnasExcelAlumnos.TelefonoAlumnoCurso).Value, SqlDbType.VarChar)
                            oParametros.Add("@@TelefonoMovilAlumnoCurso", hoja.Cells(fila, Office.ColumnasExcelAlumnos.TelefonoMovilAlumnoCurso).Value, SqlDbType.VarChar)
                            oParametros.Add("@@EmailAlumnoCurso", hoja.Cells(fila, Office.ColumnasExcelAlumnos.EmailAlumnoCurso).Value, SqlDbType.VarChar)
                            ' Typed Decimal; validation guaranteed the value is numeric whenever
                            ' the cell is filled.
                            oParametros.Add("@@HorasAportacionPrivada", hoja.Cells(fila, Office.ColumnasExcelAlumnos.HorasAportacionPrivada).Value, SqlDbType.Decimal)

                            ' 2. Empresa
                            oParametros.Add("@@TipoDocumentoEmpresa", hoja.Cells(fila, Office.ColumnasExcelAlumnos.TipoDocumentoEmpresa).Value, SqlDbType.VarChar)
                            ' Company and work-centre columns go into the same parameter set, so
                            ' one procedure call receives the student, company and centre data
                            ' together.
                            oParametros.Add("@@DocumentoEmpresa", hoja.Cells(fila, Office.ColumnasExcelAlumnos.DocumentoEmpresa).Value, SqlDbType.VarChar)
                            oParametros.Add("@@RazonSocialEmpresa", hoja.Cells(fila, Office.ColumnasExcelAlumnos.RazonSocialEmpresa).Value, SqlDbType.VarChar)
                            oParametros.Add("@@NussEmpresa", hoja.Cells(fila, Office.ColumnasExcelAlumnos.NussEmpresa).Value, SqlDbType.VarChar)
                            oParametros.Add("@@TelefonoEmpresa", hoja.Cells(fila, Office.ColumnasExcelAlumnos.TelefonoEmpresa).Value, SqlDbType.VarChar)
                            oParametros.Add("@@DireccionEmpresa", hoja.Cells(fila, Office.ColumnasExcelAlumnos.DireccionEmpresa).Value, SqlDbType.VarChar)
                            oParametros.Add("@@CodigoPostalEmpresa", hoja.Cells(fila, Office.ColumnasExcelAlumnos.CodigoPostalEmpresa).Value, SqlDbType.VarChar)
                            oParametros.Add("@@ProvinciaEmpresa", hoja.Cells(fila, Office.ColumnasExcelAlumnos.ProvinciaEmpresa).Value, SqlDbType.VarChar)
                            oParametros.Add("@@PoblacionEmpresa", hoja.Cells(fila, Office.ColumnasExcelAlumnos.PoblacionEmpresa).Value, SqlDbType.VarChar)
                            oParametros.Add("@@PymeEmpresa", hoja.Cells(fila, Office.ColumnasExcelAlumnos.PymeEmpresa).Value, SqlDbType.VarChar)
                            oParametros.Add("@@RazonSocialCentroTrabajo", hoja.Cells(fila, Office.ColumnasExcelAlumnos.RazonSocialCentroTrabajo).Value, SqlDbType.VarChar)
                            oParametros.Add("@@NussCentroTrabajo", hoja.Cells(fila, Office.ColumnasExcelAlumnos.NussCentroTrabajo).Value, SqlDbType.VarChar)
                            oParametros.Add("@@SectorCentroTrabajo", hoja.Cells(fila, Office.ColumnasExcelAlumnos.SectorCentroTrabajo).Value, SqlDbType.VarChar)
                            oParametros.Add("@@TelefonoCentroTrabajo", hoja.Cells(fila, Office.ColumnasExcelAlumnos.TelefonoCentroTrabajo).Value, SqlDbType.VarChar)
                            oParametros.Add("@@FaxCentroTrabajo", hoja.Cells(fila, Office.ColumnasExcelAlumnos.FaxCentroTrabajo).Value, SqlDbType.VarChar)
                            oParametros.Add("@@DireccionCentroTrabajo", hoja.Cells(fila, Office.ColumnasExcelAlumnos.DireccionCentroTrabajo).Value, SqlDbType.VarChar)
                            oParametros.Add("@@CodigoPostalCentroTrabajo", hoja.Cells(fila, Office.ColumnasExcelAlumnos.CodigoPostalCentroTrabajo).Value, SqlDbType.VarChar)
                            oParametros.Add("@@ProvinciaCentroTrabajo", hoja.Cells(fila, Office.ColumnasExcelAlumnos.ProvinciaCentroTrabajo).Value, SqlDbType.VarChar)
                            oParametros.Add("@@PoblacionCentroTrabajo", hoja.Cells(fila, Office.ColumnasExcelAlumnos.PoblacionCentroTrabajo).Value, SqlDbType.VarChar)
                            oParametros.Add("@@DireccionEnvioMaterial", hoja.Cells(fila, Office.ColumnasExcelAlumnos.DireccionEnvioMaterial).Value, SqlDbType.VarChar)

                            ' One call per row; an exception on any row stops the loop and goes to
                            ' the Catch, which quits Excel and rethrows.
                            Recursos.Comun.Datos.Execute("up_fe_CursosAlumnos_Insert_Exportacion", oParametros)

                        Next
                    Else
                        ' All collected messages are shown in one dialog, and no row has been
                        ' written.
                        MsgBox("Se han producido las siguientes incidencias:" & vbNewLine & det & vbNewLine & "Se ha cancelado la exportación.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Atención")
                    End If

                    ' Runs after either branch, leaving the workbook open and visible in Excel
                    ' instead of quitting it.
                    .Visible = True

                End With
            Catch
                ' Quitting before the bare Throw keeps a failed query or bad cell from leaving a
                ' hidden Excel process running; Throw rethrows the original exception with its
                ' stack.
                objExcel.Quit()
                Throw
            End Try

            ' Only the local references are cleared; Excel itself stays running and visible for
            ' the user.
            objExcel = Nothing
            hoja = Nothing

        End Sub


    End Class
End Namespace
