' Stand-in (stubs/SqlServer): reglas del SQL Server simulado para lo que los procedimientos de cursos
' calculan de otras tablas: el código y el año de un curso nuevo, el número de una incidencia, los recuentos
' del curso, el material de un envío, los clientes de un curso, el propietario de un archivo, los archivos
' de cada propietario y los propietarios de un tipo.

Partial Friend Module BaseDatosSimulada

#Region "Altas numeradas"

    ''' <summary>
    ''' Lo que el procedimiento de alta asigna a la fila nueva: a un curso, el código siguiente entre los de su
    ''' acción formativa (con tres cifras) y el año de su inicio; a una incidencia, el número siguiente.
    ''' </summary>
    Private Sub Numerar(fila As DataRow)
        Dim tabla As DataTable = fila.Table
        Select Case tabla.TableName.ToLowerInvariant()
            Case "fe_cursos"
                Dim accion As New List(Of DbParameter) From {New ParametroSimulado With {.ParameterName = "@IdAccionFormativa", .Value = fila("IdAccionFormativa")}}
                fila("Codigo") = CInt(Siguiente(tabla, "Codigo", accion).Rows(0)(0)).ToString("000")
                fila("Ano") = If(IsDBNull(fila("FechaInicio")), DBNull.Value, CObj(CDate(fila("FechaInicio")).Year))
            Case "fe_incidencias"
                fila("Numero") = Siguiente(tabla, "Numero", New List(Of DbParameter)).Rows(0)(0)
        End Select
    End Sub

#End Region

#Region "Valores derivados"

    ''' <summary>
    ''' Columnas que el procedimiento deduce de otras tablas. Cursos: sus alumnos (matrículas), la documentación
    ''' pendiente y el material enviado (unidades, si hay envíos y la fecha del último). Envíos de material: el
    ''' nombre de su tipo; las filas de un envío nuevo (sin IdEnvioMaterial) llevan el tipo del manual y empiezan
    ''' sin cantidad ni baja de stock. Archivos: el nombre del propietario, de la tabla y el campo de su tipo.
    ''' </summary>
    Private Sub Derivar(resultado As DataTable)
        Select Case resultado.TableName.ToLowerInvariant()
            ' Incidencias: el código de la acción y del curso y sus fechas, los del curso al que están ligadas.
            Case "fe_incidencias"
                For Each fila As DataRow In resultado.Rows
                    Dim curso As DataRow = CursoDe(fila)
                    If curso Is Nothing Then Continue For
                    fila("CodigoAccionFormativa") = ValorDe("fe_AccionesFormativas", "IdAccionFormativa", curso("IdAccionFormativa"), "Codigo")
                    fila("CodigoCurso") = curso("Codigo")
                    fila("FechaInicio") = curso("FechaInicio")
                    fila("FechaFin") = curso("FechaFin")
                Next
            ' Alertas: el identificador de su curso, a qué están ligadas (el nombre de su tipo de relación, en
            ' singular) y el alumno y su usuario de plataforma de su matrícula.
            Case "fe_alertas"
                For Each fila As DataRow In resultado.Rows
                    Dim curso As DataRow = CursoDe(fila)
                    Dim matricula As DataRow = FilasDe("fe_CursosAlumnos", "IdCursoAlumno", fila("IdCursoAlumno")).FirstOrDefault()
                    fila("IdentificadorCurso") = If(curso Is Nothing, DBNull.Value, curso("CodigoCompleto"))
                    fila("LigadoA") = If(IsDBNull(fila("TipoRelacion")), DBNull.Value, CObj(CStr(fila("TipoRelacion")).Split(" "c)(0).TrimEnd("s"c)))
                    If matricula Is Nothing Then Continue For
                    fila("IdAlumno") = matricula("IdAlumno")
                    fila("IdAlumnoPlataforma") = ValorDe("fe_Alumnos", "IdAlumno", matricula("IdAlumno"), "IdAlumnoPlataforma")
                Next
            ' Llamadas: el documento del alumno de su matrícula.
            Case "fe_llamadas"
                For Each fila As DataRow In resultado.Rows
                    Dim matricula As DataRow = FilasDe("fe_CursosAlumnos", "IdCursoAlumno", fila("IdCursoAlumno")).FirstOrDefault()
                    If matricula IsNot Nothing Then fila("Documento") = ValorDe("fe_Alumnos", "IdAlumno", matricula("IdAlumno"), "Documento")
                Next
            ' Presupuestos: el tipo de documento de su cliente.
            Case "fe_presupuestos"
                For Each fila As DataRow In resultado.Rows
                    fila("TipoDocumentoIdentificacion") = ValorDe("fx_Tipos", "IdTipo", ValorDe("fe_Clientes", "IdCliente", fila("IdCliente"), "IdTipoDocumentoIdentificacion"), "Nombre")
                Next
            ' Matrículas: el alumno con los códigos de la acción y del curso, que distinguen las de un mismo alumno (propietarios de archivos).
            Case "fe_cursosalumnos"
                For Each fila As DataRow In resultado.Rows
                    fila("AlumnoYCurso") = Convert.ToString(fila("NombreCompletoAlumno")) & " (" & Convert.ToString(fila("CodigoAccionFormativa")) & "/" & Convert.ToString(fila("CodigoCompleto")) & ")"
                Next
            ' Adhesiones: la delegación y el consultor del cliente de su empresa.
            Case "fe_empresasconvenio"
                For Each fila As DataRow In resultado.Rows
                    Dim cliente As DataRow = FilasDe("fe_Clientes", "IdEmpresa", fila("IdEmpresa")).FirstOrDefault()
                    If cliente Is Nothing Then Continue For
                    fila("Delegacion") = cliente("Delegacion")
                    fila("Consultor") = cliente("Consultor")
                Next
            Case "fe_cursos"
                For Each fila As DataRow In resultado.Rows
                    Dim envios As List(Of DataRow) = FilasDe("fe_EnviosMaterial", "IdCursoFormacionEmpresarial", fila("IdCurso"))
                    Dim fechas As List(Of Date) = envios.Where(Function(r) Not IsDBNull(r("FechaEnvio"))).Select(Function(r) CDate(r("FechaEnvio"))).ToList()
                    fila("AlumnosCurso") = FilasDe("fe_CursosAlumnos", "IdCurso", fila("IdCurso")).Count
                    fila("DocumentacionPendiente") = If(DocumentacionPendiente(fila("IdCurso")), "Sí", "No")
                    fila("NumeroMaterialesEnviados") = envios.Sum(Function(r) CInt(Val(Convert.ToString(r("Cantidad")))))
                    fila("MaterialesEntregadosTexto") = If(envios.Count > 0, "Sí", "No")
                    fila("FechaUltimoEnvioMaterial") = If(fechas.Count = 0, DBNull.Value, CObj(fechas.Max()))
                Next
            Case "fe_enviosmaterial"
                For Each fila As DataRow In resultado.Rows
                    If IsDBNull(fila("IdEnvioMaterial")) Then
                        fila("IdTipoMaterial") = ValorDe("fe_Manuales", "IdManual", fila("IdManual"), "IdTipoManual")
                        fila("Cantidad") = 0
                        fila("Stock") = 0
                        fila("StockTexto") = "No"
                    End If
                    fila("TipoMaterial") = ValorDe("fe_TiposMateriales", "IdTipoMaterial", fila("IdTipoMaterial"), "Nombre")
                Next
            Case "archivos"
                For Each fila As DataRow In resultado.Rows
                    Dim tipo As DataRow = FilasDe("TiposPropietarios", "IdTipoPropietario", fila("IdTipoPropietario")).FirstOrDefault()
                    Dim propietarios As DataTable = If(tipo Is Nothing, Nothing, BuscarTabla(Convert.ToString(tipo("Tabla"))))
                    If propietarios Is Nothing Then Continue For
                    Dim propietario As DataRow = Seleccionar(propietarios, New List(Of DbParameter)).Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Iguales(r(0), fila("IdPropietario")))
                    If propietario IsNot Nothing Then fila("NombrePropietario") = propietario(Convert.ToString(tipo("Campo")))
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Indica si en el registro de documentación del curso falta alguna marca (recibido o n.r.) de alguna de sus
    ''' documentaciones: la del curso, la de cada alumno, la de cada docente y la de cada cliente de sus alumnos.
    ''' </summary>
    Private Function DocumentacionPendiente(idCurso As Object) As Boolean
        Dim matriculas As List(Of DataRow) = FilasDe("fe_CursosAlumnos", "IdCurso", idCurso)
        Dim entidades As New List(Of KeyValuePair(Of String, Object)) From {New KeyValuePair(Of String, Object)("IdCurso", idCurso)}
        entidades.AddRange(matriculas.Select(Function(r) New KeyValuePair(Of String, Object)("IdCursoAlumno", r("IdCursoAlumno"))))
        entidades.AddRange(FilasDe("fe_CursosDocentes", "IdCurso", idCurso).Select(Function(r) New KeyValuePair(Of String, Object)("IdCursoDocente", r("IdCursoDocente"))))
        entidades.AddRange(matriculas.Select(Function(r) r("IdCliente")).Distinct().Select(Function(c) New KeyValuePair(Of String, Object)("IdCliente", c)))
        Dim marcas As List(Of DataRow) = BuscarTabla("fe_DocumentacionRegistro").Rows.Cast(Of DataRow)().Where(Function(r) {1, 2}.Contains(CInt(Val(Convert.ToString(r("Recibido")))))).ToList()
        Return FilasDe("fe_Cursos_Documentacion", "IdCurso", idCurso).Any(
            Function(d) entidades.Any(Function(e) Not marcas.Any(Function(r) Iguales(r("IdDocumentacion"), d("IdDocumentacion")) AndAlso Iguales(r(e.Key), e.Value) AndAlso
                                                                   (e.Key <> "IdCliente" OrElse Iguales(r("IdCursoCliente"), idCurso)))))
    End Function

    ''' <summary>
    ''' Curso (fila guardada) al que está ligada una fila: el de su IdCurso o, sin él, el de su matrícula
    ''' (IdCursoAlumno) o su docente (IdCursoDocente); Nothing si no hay.
    ''' </summary>
    Private Function CursoDe(fila As DataRow) As DataRow
        Dim idCurso As Object = fila("IdCurso")
        If IsDBNull(idCurso) Then idCurso = FilasDe("fe_CursosAlumnos", "IdCursoAlumno", fila("IdCursoAlumno")).Concat(FilasDe("fe_CursosDocentes", "IdCursoDocente", fila("IdCursoDocente"))).Select(Function(r) r("IdCurso")).DefaultIfEmpty(DBNull.Value).First()
        Return FilasDe("fe_Cursos", "IdCurso", idCurso).FirstOrDefault()
    End Function

    ''' <summary>Filas guardadas de la tabla con ese valor en la columna.</summary>
    Private Function FilasDe(sTabla As String, sColumna As String, valor As Object) As List(Of DataRow)
        Return BuscarTabla(sTabla).Rows.Cast(Of DataRow)().Where(Function(r) Iguales(r(sColumna), valor)).ToList()
    End Function

    ''' <summary>Campo de la primera fila guardada de la tabla con ese valor en la columna (DBNull si no hay).</summary>
    Private Function ValorDe(sTabla As String, sColumna As String, valor As Object, sCampo As String) As Object
        Return FilasDe(sTabla, sColumna, valor).Select(Function(r) r(sCampo)).DefaultIfEmpty(DBNull.Value).First()
    End Function

#End Region

#Region "Filtros propios"

    ''' <summary>
    ''' Filtros que el procedimiento aplica por su propia regla: los clientes de un curso (@IdCurso) o de una
    ''' matrícula (@IdCursoAlumno) son los de sus matrículas.
    ''' </summary>
    Private Function FiltrosPropios(tabla As DataTable, n As String, v As Object) As List(Of Filtro)
        Dim lista As New List(Of Filtro)
        If tabla.TableName.Equals("fe_Clientes", CI) AndAlso {"IdCurso", "IdCursoAlumno"}.Contains(n, StringComparer.OrdinalIgnoreCase) Then
            Dim clientes As List(Of String) = FilasDe("fe_CursosAlumnos", n, v).Select(Function(r) Convert.ToString(r("IdCliente"))).ToList()
            lista.Add(New Filtro With {.Columna = "IdCliente", .Operador = "en", .Valor = clientes, .Parametro = n})
        End If
        Return lista
    End Function

#End Region

#Region "Archivos y propietarios"

    ''' <summary>
    ''' Archivos (up_Archivos_Select): una fila por asignación (ArchivosPropietarios) con su IdArchivoPropietario
    ''' y el tipo y el propietario asignados, que son los que filtran @IdTipoPropietario y @CadenaIdsPropietario;
    ''' con @MostrarNoAsignados, también los archivos sin asignar, como el que se pide por su @IdArchivo.
    ''' </summary>
    Private Function ArchivosAsignados(tabla As DataTable, parametros As List(Of DbParameter)) As DataTable
        Dim filas As DataTable = Copia(tabla, {})
        filas.Columns.Add("IdArchivoPropietario", GetType(Integer))
        Dim bSinAsignar As Boolean = CBool(If(ValorParametro(parametros, "MostrarNoAsignados"), False)) OrElse ValorParametro(parametros, "IdArchivo") IsNot Nothing
        For Each archivo As DataRow In tabla.Rows
            Dim asignaciones As List(Of DataRow) = FilasDe("ArchivosPropietarios", "IdArchivo", archivo("IdArchivo"))
            If asignaciones.Count = 0 AndAlso bSinAsignar Then filas.Rows.Add(archivo.ItemArray)
            For Each asignacion As DataRow In asignaciones
                Dim fila As DataRow = filas.Rows.Add(archivo.ItemArray)
                For Each sColumna As String In {"IdArchivoPropietario", "IdTipoPropietario", "IdPropietario"}
                    fila(sColumna) = asignacion(sColumna)
                Next
            Next
        Next
        ' Con @SoloUltimaVersion, de cada archivo (el original y las versiones que cuelgan de él por IdArchivoPadre)
        ' solo la versión más alta de cada propietario: una versión nueva es del propietario que la sube.
        If CBool(If(ValorParametro(parametros, "SoloUltimaVersion"), False)) Then
            For Each grupo As IGrouping(Of String, DataRow) In filas.Rows.Cast(Of DataRow)().GroupBy(Function(r) String.Join("|", If(IsDBNull(r("IdArchivoPadre")), r("IdArchivo"), r("IdArchivoPadre")), r("IdTipoPropietario"), r("IdPropietario"))).ToList()
                grupo.OrderByDescending(Function(r) Val(Convert.ToString(r("Version")))).ThenByDescending(Function(r) Val(Convert.ToString(r("VersionSecundaria")))).Skip(1).ToList().ForEach(Sub(r) filas.Rows.Remove(r))
            Next
        End If
        Return Seleccionar(filas, parametros)
    End Function

    ''' <summary>
    ''' Propietarios (up_Propietarios_Select) de @IdTipoPropietario: las filas de la tabla que TiposPropietarios
    ''' da a ese tipo, con su clave y su campo como Nombre; sin tabla (o sin tipo), las de la vista.
    ''' </summary>
    Private Function PropietariosDelTipo(vista As DataTable, parametros As List(Of DbParameter)) As DataTable
        Dim tipo As DataRow = FilasDe("TiposPropietarios", "IdTipoPropietario", ValorParametro(parametros, "IdTipoPropietario")).FirstOrDefault()
        Dim origen As DataTable = If(tipo Is Nothing, Nothing, BuscarTabla(Convert.ToString(tipo("Tabla"))))
        If origen Is Nothing OrElse origen Is vista Then Return Seleccionar(vista, parametros)
        Dim resultado As DataTable = Copia(vista, {})
        For Each fila As DataRow In Seleccionar(origen, New List(Of DbParameter)).Rows
            resultado.Rows.Add(fila(0), tipo(0), fila(Convert.ToString(tipo("Campo"))))
        Next
        Return resultado
    End Function

#End Region

End Module
