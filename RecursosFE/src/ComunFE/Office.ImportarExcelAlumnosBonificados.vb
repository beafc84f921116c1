' Imports a student list from an Excel sheet into a course, checking every row before any data is
' written. The sheet is read through the ACE OLE DB provider into a DataTable, and the course
' record is fetched once for the checks that depend on it. A first pass looks each row up in the
' database and checks its required fields and formats, adding a line to one shared text of
' incidences for each problem. A second pass runs only if that text is still empty, sending each
' row to an insert procedure. If any incidence was found, nothing is inserted and the user sees
' the whole list at once.
Imports RecursosFE.ComunFE
Imports RecursosFE.ComunFE.Datos
Imports Recursos.Comun
Imports Recursos.Comun.Datos


Namespace ComunFE
    Partial Public Class Office

#Region "Importar Excel de Alumnos Bonificación"

        ''' <summary>
        ''' Numbers the 45 sheet columns in layout order, starting at 1 for the student's document
        ''' type and ending at 45 for the material delivery address.
        ''' </summary>
        Private Enum ColumnasExcelAlumnos As Integer
            TipoDocumentoAlumno = 1
            DocumentoAlumno = 2
            NombreAlumno = 3
            PrimerApellidoAlumno = 4
            SegundoApellidoAlumno = 5
            FechaNacimientoAlumno = 6
            SexoAlumno = 7
            NussAlumno = 8
            DireccionAlumnoCurso = 9
            CodigoPostalAlumnoCurso = 10
            ProvinciaAlumnoCurso = 11
            PoblacionAlumnoCurso = 12
            EstudiosAlumnoCurso = 13
            CategoriaProfesionalAlumnoCurso = 14
            AreaFuncionalAlumnoCurso = 15
            GrupoCotizacionAlumnoCurso = 16
            BonificableAlumnoCurso = 17
            Mayor45AlumnoCurso = 18
            DiscapacitadoAlumnoCurso = 19
            AfectadoTerrorismoAlumnoCurso = 20
            AfectadoViolenciaGeneroAlumnoCurso = 21
            TelefonoAlumnoCurso = 22
            TelefonoMovilAlumnoCurso = 23
            EmailAlumnoCurso = 24
            HorasAportacionPrivada = 25
            TipoDocumentoEmpresa = 26
            DocumentoEmpresa = 27
            RazonSocialEmpresa = 28
            NussEmpresa = 29
            TelefonoEmpresa = 30
            DireccionEmpresa = 31
            CodigoPostalEmpresa = 32
            ProvinciaEmpresa = 33
            PoblacionEmpresa = 34
            PymeEmpresa = 35
            RazonSocialCentroTrabajo = 36
            NussCentroTrabajo = 37
            SectorCentroTrabajo = 38
            TelefonoCentroTrabajo = 39
            FaxCentroTrabajo = 40
            DireccionCentroTrabajo = 41
            CodigoPostalCentroTrabajo = 42
            ProvinciaCentroTrabajo = 43
            PoblacionCentroTrabajo = 44
            DireccionEnvioMaterial = 45
        End Enum

        ''' <summary>
        ''' Uses gestorDocumentos.Ruta as the path of the workbook to read and gestorDocumentos.Id
        ''' as the course the students are added to.
        ''' </summary>
        Public Shared Sub ImportarExcelAlumnosBonificados(ByRef gestorDocumentos As Impresiones.GestorDocumentos)
            Dim tabla As New DataTable()
            Dim Params As GestorParametros
            Dim incidencias As String = String.Empty

            Try
                ' HDR=YES makes the first sheet row supply the column names used below, and IMEX=1
                ' makes the provider read columns of mixed types as text.
                Using cn As New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & gestorDocumentos.Ruta & ";Extended Properties='Excel 12.0;HDR=YES;IMEX=1'")
                    Try
                        cn.Open()

                        Dim cmd As New OleDb.OleDbCommand
                        cmd.Connection = cn
                        ' Reads only the sheet named Hoja1, and only rows whose Documento cell has
                        ' some content, so blank trailing rows are not imported.
                        cmd.CommandText = "SELECT * FROM [Hoja1$] WHERE LEN(Documento) > 0"
                        tabla.Load(cmd.ExecuteReader)
                    Catch ex As Exception
                        ' The rethrown exception reaches the outer Catch, where it is logged and
                        ' shown to the user.
                        Throw New Exception(ex.Message)
                    Finally
                        ' Closes the connection as soon as reading ends, whether or not it failed;
                        ' the Using block then disposes it.
                        If Not cn Is Nothing AndAlso Not cn.State = ConnectionState.Closed Then cn.Close()
                    End Try
                End Using

                ' A sheet with no rows, or with no row that has a Documento, ends the import here
                ' with an information message.
                If tabla Is Nothing OrElse tabla.Rows.Count = 0 Then
                    MsgBox("El archivo seleccionado no contiene alumnos.", MsgBoxStyle.Information, "Atención")
                    Exit Sub
                End If

                ' The course row is read once and reused for the bonification check and for the
                ' grouping check made on each row.
                Dim oCurso As DataRow = SelectRegistro("up_fe_Cursos_Select", "@IdCurso", gestorDocumentos.Id)
                ' A bonified course adds a single incidence rather than stopping, so the row
                ' checks still run and the user sees every problem in one message.
                If oCurso("IdTipoBonificacion") = Datos.TipoBonificacionCurso.Bonificado Then
                    incidencias &= " - No se pueden introducir alumnos en el curso porque está bonificado." & vbNewLine
                End If

                ' Both sets compare case-insensitively on trimmed text, so "12345678Z" and "
                ' 12345678z" count as the same document.
                Dim documentosLeidos As New System.Collections.Generic.HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
                Dim emailsNuevos As New System.Collections.Generic.HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

                For Each row As DataRow In tabla.Rows
                    Dim ParamsCliente As New GestorParametros()
                    ' The company is looked up by its document; when it is missing, the budget
                    ' message is added and the client and grouping checks below are skipped for
                    ' this row.
                    ParamsCliente.Add("@Cif", row("Cif"))
                    Dim oCliente As DataRow = SelectRegistro("up_fe_Clientes_Select", ParamsCliente)
                    If oCliente Is Nothing Then
                        incidencias += " - No existe ningún presupuesto asignado a la empresa (cliente) con el documento " & row("Cif") & "." & vbNewLine
                    Else
                        Dim ParamsClientes As New GestorParametros
                        ' @Resultado goes in as zero and is read back after the call; a value of
                        ' zero afterwards means the company has no budget for this course.
                        ParamsClientes.Add("@Resultado", 0, ParameterDirection.InputOutput)
                        ParamsClientes.Add("@IdCurso", gestorDocumentos.Id)
                        ParamsClientes.Add("@IdCliente", oCliente("IdCliente"))
                        Execute("up_fe_CursosAlumnos_ComprobarCliente", ParamsClientes)

                        If CInt(ParamsClientes("@Resultado").Value) = False Then
                            incidencias += " - No existe ningún presupuesto asignado a la empresa (cliente) con el documento " & row("Cif") & "." & vbNewLine
                        End If

                        ' The grouping check applies only to courses with an IdAgrupacion; any
                        ' result other than 1 is reported.
                        If Not oCurso.IsNull("IdAgrupacion") Then
                            Params = New GestorParametros
                            Params.Add("@IdCliente", oCliente("IdCliente"))
                            Params.Add("@IdAgrupacion", oCurso("IdAgrupacion"))
                            Params.Add("@Resultado", 0, ParameterDirection.InputOutput)
                            Execute("up_fe_Clientes_CompruebaAgrupacion", Params)

                            If CInt(Params("@Resultado").Value) <> 1 Then
                                incidencias &= " - La empresa con el documento " & row("Cif") & " no pertenece a la agrupación del curso." & vbNewLine
                            End If
                        End If
                    End If

                    If IsNullOrNothingOrEmpty(row("Documento")) Then
                        incidencias &= " - No ha introducido el número de documento de identidad del alumno." & vbNewLine
                    ElseIf Not RegExp.ValidarDocumentoIdentificacion(row("Documento"), RegExp.TipoDocumentoIdentificacion.NIF) AndAlso Not RegExp.ValidarDocumentoIdentificacion(row("Documento"), RegExp.TipoDocumentoIdentificacion.NIE) AndAlso Not RegExp.ValidarDocumentoIdentificacion(row("Documento"), RegExp.TipoDocumentoIdentificacion.NIF_Extranjero) Then
                        incidencias &= " - El Documento '" & row("Documento") & "' es incorrecto." & vbNewLine
                    End If
                    If IsNullOrNothingOrEmpty(row("Nombre")) Then
                        incidencias += " - No ha introducido el nombre del alumno." & vbNewLine
                    End If
                    If IsNullOrNothingOrEmpty(row("Primer apellido")) Then
                        incidencias += " - No ha introducido el primer apellido del alumno." & vbNewLine
                    End If
                    If IsNullOrNothingOrEmpty(row("F# nacimiento")) Then
                        incidencias &= " - No ha introducido la fecha de nacimiento del alumno." & vbNewLine
                    ElseIf Not IsDate(row("F# nacimiento")) Then
                        incidencias &= " - La fecha de nacimiento del alumno es incorrecta." & vbNewLine
                    End If
                    If IsNullOrNothingOrEmpty(row("Sexo")) Then
                        incidencias += " - No ha introducido el sexo del alumno." & vbNewLine
                    End If
                    If IsNullOrNothingOrEmpty(row("Estudios")) Then
                        incidencias += " - No ha introducido los estudios del alumno." & vbNewLine
                    End If
                    If IsNullOrNothingOrEmpty(row("Categoría profesional")) Then
                        incidencias += " - No ha introducido la categoría profesional del alumno." & vbNewLine
                    End If
                    If IsNullOrNothingOrEmpty(row("Área funcional")) Then
                        incidencias += " - No ha introducido el área funcional del alumno." & vbNewLine
                    End If
                    If IsNullOrNothingOrEmpty(row("Grupo de cotización")) Then
                        incidencias += " - No ha introducido el grupo de cotización del alumno." & vbNewLine
                    End If

                    ' An existing student found by document supplies IdAlumno; zero marks a
                    ' student not yet in the database.
                    Dim oAlumno As DataRow = SelectRegistro("up_fe_Alumnos_Select", "@Documento", row("Documento"))
                    Dim IdAlumno As Integer
                    If Not oAlumno Is Nothing Then
                        IdAlumno = oAlumno("IdAlumno")
                    Else
                        IdAlumno = 0
                    End If

                    ' Duplicates are checked against students already recorded in this course
                    ' and against other rows of the same sheet.
                    If IdAlumno <> 0 Then
                        ' Only a known student can already be enrolled, so this lookup runs only
                        ' when IdAlumno is not zero.
                        Dim orowCursoAlumnos As DataRow = SelectRegistro("up_fe_CursosAlumnos_Select", "@IdAlumno", IdAlumno, "@IdCurso", gestorDocumentos.Id)
                        If Not orowCursoAlumnos Is Nothing Then
                            incidencias += " - El alumno con documento '" & row("Documento") & "' ya fue introducido en el curso." & vbNewLine
                        End If
                    End If
                    ' Add returns False when the document is already in the set, so with three
                    ' rows sharing one document the first passes and the other two are each
                    ' reported as repeated.
                    If Not IsNullOrNothingOrEmpty(row("Documento")) AndAlso Not documentosLeidos.Add(CStr(row("Documento")).Trim()) Then
                        incidencias += " - El alumno con documento '" & row("Documento") & "' está repetido en el archivo." & vbNewLine
                    End If

                    ' The e-mail is optional. When one is given, it must match the pattern: at
                    ' least one dot-separated label after the @, then a final part of 2 to 7
                    ' characters.
                    If Not IsNullOrNothingOrEmpty(row("E-mail (no pres# o dis#)")) Then
                        If Not RegExp.ValidarExpresion(row("E-mail (no pres# o dis#)"), "^[\w._%-]+@(?:[\w_-]+\.)+[\w_%-]{2,7}$") Then
                            incidencias += " - El e-mail '" & row("E-mail (no pres# o dis#)") & "' es incorrecto." & vbNewLine
                        ElseIf IdAlumno = 0 Then
                            Dim oAlumnoEmail As DataRow = SelectRegistro("up_fe_Alumnos_Select", "@Email", row("E-mail (no pres# o dis#)"))
                            If Not oAlumnoEmail Is Nothing Then
                                incidencias += " - El e-mail '" & row("E-mail (no pres# o dis#)") & "' ya está asignado a otro alumno." & vbNewLine
                            ElseIf Not emailsNuevos.Add(CStr(row("E-mail (no pres# o dis#)")).Trim()) Then
                                incidencias += " - El e-mail '" & row("E-mail (no pres# o dis#)") & "' está repetido en el archivo." & vbNewLine
                            End If
                        End If
                    End If

                    If IsNullOrNothingOrEmpty(row("CIF")) Then
                        incidencias += " - No ha introducido el documento de identificación de la empresa." & vbNewLine
                    ElseIf Not RegExp.ValidarDocumentoIdentificacion(row("CIF"), RegExp.TipoDocumentoIdentificacion.NIF) AndAlso Not RegExp.ValidarDocumentoIdentificacion(row("CIF"), RegExp.TipoDocumentoIdentificacion.NIE) AndAlso Not RegExp.ValidarDocumentoIdentificacion(row("CIF"), RegExp.TipoDocumentoIdentificacion.NIF_Extranjero) Then
                        incidencias += " - El Documento '" & row("CIF") & "' es incorrecto." & vbNewLine
                    End If

                    If IsNullOrNothingOrEmpty(row("Razón social")) Then
                        incidencias += " - No ha introducido la razón social de la empresa." & vbNewLine
                    End If

                    ' Private contribution hours may be left empty; a value, when present, must be
                    ' numeric.
                    If Not IsNullOrNothingOrEmpty(row("Horas aport# privada")) AndAlso Not IsNumeric(row("Horas aport# privada")) Then
                        incidencias += " - Las horas de aportación privada del alumno son incorrectas." & vbNewLine
                    End If
                Next

                ' Nothing is inserted unless every row passed, so a sheet with even one incidence
                ' adds no students.
                If incidencias = String.Empty Then
                    For Each row As DataRow In tabla.Rows
                        Params = New GestorParametros()
                        ' Zero is passed as the course-student id, and each row is sent in its own
                        ' call to the insert procedure.
                        Params.Add("@@IdCursoAlumno", 0)
                        Params.Add("@@IdCurso", gestorDocumentos.Id)
                        Params.Add("@@DocumentoAlumno", row("Documento"), SqlDbType.VarChar)
                        Params.Add("@@NombreAlumno", row("Nombre"), SqlDbType.VarChar)
                        Params.Add("@@PrimerApellidoAlumno", row("Primer apellido"), SqlDbType.VarChar)
                        Params.Add("@@SegundoApellidoAlumno", row("Segundo apellido"), SqlDbType.VarChar)
                        ' The birth date is passed as the cell text, not as a date value; the
                        ' first pass has already checked it with IsDate.
                        Params.Add("@@FechaNacimientoAlumno", row("F# nacimiento"), SqlDbType.VarChar)
                        ' Only the exact text "Hombre" maps to "V"; any other value maps to "M".
                        ' Sexo was already checked to be non-empty.
                        Params.Add("@@SexoAlumno", IIf(row("Sexo") = "Hombre", "V", "M"), SqlDbType.VarChar)
                        Params.Add("@@NussAlumno", row("NUSS"), SqlDbType.VarChar)
                        Params.Add("@@DireccionAlumnoCurso", row("Dirección"), SqlDbType.VarChar)
                        Params.Add("@@CodigoPostalAlumnoCurso", row("C# postal"), SqlDbType.VarChar)
                        Params.Add("@@ProvinciaAlumnoCurso", row("Provincia"), SqlDbType.VarChar)
                        Params.Add("@@PoblacionAlumnoCurso", row("Población"), SqlDbType.VarChar)
                        Params.Add("@@EstudiosAlumnoCurso", row("Estudios"), SqlDbType.VarChar)
                        Params.Add("@@CategoriaProfesionalAlumnoCurso", row("Categoría profesional"), SqlDbType.VarChar)
                        Params.Add("@@AreaFuncionalAlumnoCurso", row("Área funcional"), SqlDbType.VarChar)
                        Params.Add("@@GrupoCotizacionAlumnoCurso", row("Grupo de cotización"), SqlDbType.VarChar)
                        ' The Bonificable through "Af# violencia género" columns are passed as
                        ' they are in the sheet, with no check in the first pass.
                        Params.Add("@@BonificableAlumnoCurso", row("Bonificable"), SqlDbType.VarChar)
                        Params.Add("@@Mayor45AlumnoCurso", row("Mayor de 45"), SqlDbType.VarChar)
                        Params.Add("@@DiscapacitadoAlumnoCurso", row("Discapacitado"), SqlDbType.VarChar)
                        Params.Add("@@AfectadoTerrorismoAlumnoCurso", row("Af# terrorismo"), SqlDbType.VarChar)
                        Params.Add("@@AfectadoViolenciaGeneroAlumnoCurso", row("Af# violencia género"), SqlDbType.VarChar)
                        Params.Add("@@TelefonoAlumnoCurso", row("Teléfono"), SqlDbType.VarChar)
                        Params.Add("@@TelefonoMovilAlumnoCurso", row("Tlf# Móvil"), SqlDbType.VarChar)
                        Params.Add("@@EmailAlumnoCurso", row("E-mail (no pres# o dis#)"), SqlDbType.VarChar)
                        ' Hours are the only field sent as Decimal; the first pass checks that a
                        ' non-empty cell here is numeric.
                        Params.Add("@@HorasAportacionPrivada", row("Horas aport# privada"), SqlDbType.Decimal)
                        Params.Add("@@DocumentoEmpresa", row("CIF"), SqlDbType.VarChar)
                        Params.Add("@@RazonSocialEmpresa", row("Razón social"), SqlDbType.VarChar)
                        Params.Add("@@NussEmpresa", row("NUSS Empresa"), SqlDbType.VarChar)
                        Params.Add("@@PymeEmpresa", row("PYME"), SqlDbType.VarChar)
                        Params.Add("@@DireccionEnvioMaterial", row("Envio del material"), SqlDbType.VarChar)

                        Execute("up_fe_CursosAlumnos_Insert_Exportacion", Params)
                    Next
                Else
                    ' Lists every incidence from all rows together, in sheet order, and tells the
                    ' user that no student was imported.
                    MsgBox("Se han producido las siguientes incidencias:" & vbNewLine & incidencias & vbNewLine & "Se ha cancelado la exportación.", MsgBoxStyle.Information, "Atención")
                End If
            Catch ex As Exception
                ' Any failure, including one partway through the inserts, is logged and shown.
                ' Rows inserted before the failure stay recorded.
                LogModulo(ex)
            End Try
        End Sub

#End Region

    End Class
End Namespace
