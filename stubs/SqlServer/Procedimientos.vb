' Stand-in (stubs/SqlServer): reglas del SQL Server simulado. Cada procedimiento se ejecuta por su
' nombre, up_<area>_<Entidad>_<Select|Insert|Update|Delete>[_<Calificador>], sobre la tabla
' <area>_<Entidad> del archivo de datos (sin distinguir mayúsculas).

Partial Friend Module BaseDatosSimulada

    Private ReadOnly VERBOS As String() = {"Select", "Insert", "Update", "Delete", "InsertYUpdate"}
    Private ReadOnly CI As StringComparison = StringComparison.OrdinalIgnoreCase
    Private ReadOnly lstEnriqueciendo As New HashSet(Of DataTable)

#Region "Ejecución"

    ''' <summary>
    ''' Ejecuta un procedimiento y devuelve sus conjuntos de resultados; iAfectadas recibe las filas escritas
    ''' (-1 en una consulta). Un nombre sin verbo es una comprobación (Comprueba*/Comprobar*), un registro
    ''' (EstablecerRegistro) o una actualización; un nombre de una sola palabra añade una fila.
    ''' </summary>
    Friend Function Ejecutar(procedimiento As String, parametros As List(Of DbParameter), ByRef iAfectadas As Integer) As DataTable()
        SyncLock oBloqueo
            If dsDatos Is Nothing Then Cargar()
            ' Como SQL Server (error 8143), un parámetro no puede llegar dos veces.
            Dim repetido As IGrouping(Of String, DbParameter) = parametros.GroupBy(AddressOf Nombre, StringComparer.OrdinalIgnoreCase).FirstOrDefault(Function(g) g.Count() > 1)
            If repetido IsNot Nothing Then Throw New ArgumentException("Parameter '@" & repetido.Key & "' was supplied multiple times.")
            Dim sNombre As String = Regex.Replace(procedimiento.Substring(procedimiento.LastIndexOf(".") + 1), "^up_", "", RegexOptions.IgnoreCase)
            Dim partes As List(Of String) = sNombre.Split("_"c).ToList()
            Dim iVerbo As Integer = partes.FindIndex(1, Function(p) VERBOS.Contains(p, StringComparer.OrdinalIgnoreCase))
            Dim sTabla As String = sNombre
            Dim sVerbo As String = "Insert"
            Dim sCalificador As String = String.Empty
            If iVerbo > 0 Then
                sTabla = String.Join("_", partes.Take(iVerbo))
                sVerbo = VERBOS.First(Function(v) v.Equals(partes(iVerbo), CI))
                sCalificador = String.Join("_", partes.Skip(iVerbo + 1))
            ElseIf partes.Count > 1 Then
                sTabla = String.Join("_", partes.Take(partes.Count - 1))
                sVerbo = String.Empty
                sCalificador = partes.Last()
            End If
            Dim q As String = sCalificador.ToLowerInvariant()
            iAfectadas = -1

            If sTabla.StartsWith("fe_Exportacion", CI) Then Return Exportacion(sTabla, parametros)
            If sNombre.StartsWith("ArbolConsulta_", CI) Then Return {Arbol(BuscarTabla(sNombre.Substring(14)))}
            Dim tabla As DataTable = If(dicAlias.ContainsKey(sTabla & "_" & sCalificador), BuscarTabla(sTabla & "_" & sCalificador), BuscarTabla(sTabla))
            If tabla Is Nothing Then
                If sVerbo <> "Insert" Then Return {TablaDeParametros(sTabla, parametros)}
                tabla = CrearTabla(sTabla, {"Id" & sTabla.Split("_"c).Last()}.Concat(parametros.Select(AddressOf Nombre)).Distinct(StringComparer.OrdinalIgnoreCase))
            End If

            If sVerbo = "Select" Then Return {Consultar(tabla, sCalificador, parametros)}
            If sVerbo = String.Empty AndAlso (q.StartsWith("comprueba") OrElse q.StartsWith("comprobar")) Then Return {Comprobar(tabla, parametros)}
            Dim resultado As DataTable = Escribir(tabla, If(q = "establecerregistro", "InsertYUpdate", sVerbo), q, parametros)
            Desmarcar(tabla, parametros)
            ActualizarVistas()
            iAfectadas = resultado.Rows.Count
            Guardar()
            Return {resultado}
        End SyncLock
    End Function

    ''' <summary>
    ''' Tabla con ese nombre o alias (Nothing si no existe).
    ''' </summary>
    Private Function BuscarTabla(sNombre As String) As DataTable
        If dicAlias.ContainsKey(sNombre) Then sNombre = dicAlias(sNombre)
        Return If(dsDatos.Tables.Contains(sNombre), dsDatos.Tables(sNombre), Nothing)
    End Function

    ''' <summary>
    ''' Resultado vacío de una tabla que no existe: una columna por parámetro.
    ''' </summary>
    Private Function TablaDeParametros(sTabla As String, parametros As List(Of DbParameter)) As DataTable
        Dim resultado As New DataTable(sTabla)
        For Each n As String In parametros.Select(AddressOf Nombre).Distinct(StringComparer.OrdinalIgnoreCase)
            resultado.Columns.Add(n, TipoColumna(n, String.Empty))
        Next
        Return resultado
    End Function

#End Region

#Region "Consultas"

    Private Function Consultar(tabla As DataTable, sCalificador As String, parametros As List(Of DbParameter)) As DataTable
        Dim q As String = sCalificador.ToLowerInvariant()
        Select Case True
            Case q.EndsWith("disponibles") : Return Candidatos(tabla, Regex.Replace(sCalificador, "Disponibles$", "", RegexOptions.IgnoreCase), parametros, True)
            Case q = "pordefecto" : Return Candidatos(tabla, String.Empty, parametros, False)
            ' _Detalle sin la clave: las líneas de un registro nuevo, los vinculados como en _PorDefecto.
            Case q = "detalle" AndAlso ValorParametro(parametros, tabla.Columns(0).ColumnName) Is Nothing : Return Candidatos(tabla, String.Empty, parametros, False)
            Case q.StartsWith("siguiente") : Return Siguiente(tabla, sCalificador.Substring(9), parametros)
            Case q.StartsWith("comprueba")
                Dim sClave As String = tabla.Columns(0).ColumnName
                Return Seleccionar(tabla, parametros, True, Sub(f) If f.Columna.Equals(sClave, CI) Then f.Operador = "<>")
            Case q = "descendientes" : Return Descendientes(tabla, parametros)
            Case tabla.TableName.Equals("Archivos", CI) : Return ArchivosAsignados(tabla, parametros)
            Case tabla.TableName.Equals("Propietarios", CI) : Return PropietariosDelTipo(tabla, parametros)
            Case q.StartsWith("pivot_") : Return PivotDocumentacion(sCalificador.Substring(6), parametros)
            Case q = "pivot" : Return PivotHorario(parametros)
            ' La clave 0 es la de un registro nuevo (las claves empiezan en 1): ninguna fila.
            Case Convert.ToString(ValorParametro(parametros, tabla.Columns(0).ColumnName)) = "0" : Return Copia(tabla, {})
            Case tabla.TableName.Equals("en_Encuestas", CI) : Return EncuestasSophia(tabla, parametros)
            Case Else : Return Seleccionar(tabla, parametros)
        End Select
    End Function

    ''' <summary>
    ''' Filas de la tabla (completadas con sus filas enlazadas) que cumplen los parámetros enviados.
    ''' </summary>
    Private Function Seleccionar(tabla As DataTable, parametros As List(Of DbParameter), Optional exacto As Boolean = False, Optional ajuste As Action(Of Filtro) = Nothing) As DataTable
        Dim resultado As DataTable = Copia(tabla, tabla.Rows.Cast(Of DataRow)())
        Enriquecer(resultado, tabla)
        Derivar(resultado)
        Dim lista As List(Of Filtro) = Filtros(tabla, parametros, exacto)
        If ajuste IsNot Nothing Then lista.ForEach(ajuste)
        For i As Integer = resultado.Rows.Count - 1 To 0 Step -1
            If Not Cumple(resultado.Rows(i), lista) Then resultado.Rows.RemoveAt(i)
        Next
        Mostrar(resultado)
        Return resultado
    End Function

    ''' <summary>
    ''' Tabla suelta (sin expresiones ni restricciones) con las columnas de la tabla y esas filas.
    ''' </summary>
    Private Function Copia(tabla As DataTable, filas As IEnumerable(Of DataRow)) As DataTable
        Dim resultado As New DataTable(tabla.TableName)
        For Each columna As DataColumn In tabla.Columns
            resultado.Columns.Add(columna.ColumnName, columna.DataType)
        Next
        For Each fila As DataRow In filas
            resultado.Rows.Add(fila.ItemArray)
        Next
        CalcularFunciones(resultado, tabla)
        Return resultado
    End Function

    ''' <summary>
    ''' Completa las columnas vacías con las del mismo nombre de la fila enlazada (columnas "&gt;": la fila de
    ''' la tabla cuya clave es esa columna, completada a su vez), como haría una vista; y las que son otro nombre de
    ''' una columna completada.
    ''' </summary>
    Private Sub Enriquecer(resultado As DataTable, tabla As DataTable)
        If Not lstEnriqueciendo.Add(tabla) Then Return
        Try
            For Each columna As DataColumn In tabla.Columns
                Dim padre As DataTable = If(Enlazada(columna), TablaPorClave(columna.ColumnName), Nothing)
                If padre Is Nothing OrElse padre Is tabla Then Continue For
                Dim filasPadre As DataTable = Seleccionar(padre, New List(Of DbParameter))
                For Each fila As DataRow In resultado.Rows
                    Dim origen As DataRow = filasPadre.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Iguales(r(0), fila(columna.ColumnName)))
                    If origen Is Nothing Then Continue For
                    For Each c As DataColumn In filasPadre.Columns
                        If resultado.Columns.Contains(c.ColumnName) AndAlso IsDBNull(fila(c.ColumnName)) Then fila(c.ColumnName) = Convertir(origen(c), resultado.Columns(c.ColumnName).DataType)
                    Next
                Next
            Next
            ' Una columna que es otro nombre de otra (Col=Otra) toma lo que esa ha recibido.
            For Each columna As DataColumn In tabla.Columns.Cast(Of DataColumn)().Where(Function(c) tabla.Columns.Contains(c.Expression))
                For Each fila As DataRow In resultado.Rows.Cast(Of DataRow)().Where(Function(r) IsDBNull(r(columna.ColumnName)))
                    fila(columna.ColumnName) = Convertir(fila(columna.Expression), resultado.Columns(columna.ColumnName).DataType)
                Next
            Next
        Finally
            lstEnriqueciendo.Remove(tabla)
        End Try
    End Sub

    ''' <summary>
    ''' Asignaciones: candidatos aún no vinculados (_Disponibles) o los vinculados por defecto (_PorDefecto).
    ''' Los candidatos son las filas de la tabla enlazada de la tabla de enlace (su columna "&gt;"; la de sRaiz si
    ''' hay varias), o la propia tabla si no enlaza. Vinculadas son las que las tablas de enlace relacionan con
    ''' los @Id… enviados; en _Disponibles la lista de ids de los candidatos excluye.
    ''' </summary>
    Private Function Candidatos(tabla As DataTable, sRaiz As String, parametros As List(Of DbParameter), excluir As Boolean) As DataTable
        Dim enlaces As List(Of DataColumn) = tabla.Columns.Cast(Of DataColumn)().Where(AddressOf Enlazada).ToList()
        Dim enlace As DataColumn = If(enlaces.FirstOrDefault(Function(c) Singular(c.ColumnName) = Singular("Id" & sRaiz)), enlaces.FirstOrDefault())
        Dim origen As DataTable = If(enlace Is Nothing, tabla, TablaPorClave(enlace.ColumnName))
        Dim sEnlace As String = If(enlace Is Nothing, tabla.Columns(0).ColumnName, enlace.ColumnName)
        If origen Is Nothing Then Return Copia(tabla, {})

        Dim vinculados As New HashSet(Of String)
        Dim usados As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each t As DataTable In dsDatos.Tables
            Dim esEnlace As Boolean = t IsNot tabla AndAlso t.Columns.Contains(sEnlace) AndAlso Enlazada(t.Columns(sEnlace))
            If Not If(excluir AndAlso origen IsNot tabla, t Is tabla, esEnlace) Then Continue For
            Dim lista As List(Of Filtro) = Filtros(t, parametros, True).Where(Function(f) f.Operador = "=" AndAlso f.Columna.StartsWith("Id", CI) AndAlso
                                                                              Not f.Columna.Equals(sEnlace, CI) AndAlso t.Columns.Contains(f.Parametro)).ToList()
            If lista.Count = 0 Then Continue For
            usados.UnionWith(lista.Select(Function(f) f.Parametro))
            vinculados.UnionWith(t.Rows.Cast(Of DataRow)().Where(Function(r) Cumple(r, lista)).Select(Function(r) Convert.ToString(r(sEnlace))))
        Next

        Dim filas As DataTable = Seleccionar(origen, parametros.Where(Function(p) Not usados.Contains(Nombre(p))).ToList(), False,
                                             Sub(f) If excluir AndAlso f.Columna.Equals(sEnlace, CI) AndAlso f.Operador = "en" Then f.Operador = "fuera")
        Dim resultado As DataTable = Copia(tabla, {})
        For Each columna As DataColumn In filas.Columns
            If Not resultado.Columns.Contains(columna.ColumnName) Then resultado.Columns.Add(columna.ColumnName, columna.DataType)
        Next
        For Each fila As DataRow In filas.Rows
            If vinculados.Contains(Convert.ToString(fila(sEnlace))) = excluir Then Continue For
            Dim nueva As DataRow = resultado.NewRow()
            For Each columna As DataColumn In filas.Columns
                nueva(columna.ColumnName) = Convertir(fila(columna), resultado.Columns(columna.ColumnName).DataType)
            Next
            For Each n As String In usados.Where(Function(u) resultado.Columns.Contains(u))
                nueva(n) = Convertir(ValorParametro(parametros, n), resultado.Columns(n).DataType)
            Next
            resultado.Rows.Add(nueva)
        Next
        Derivar(resultado)
        Return resultado
    End Function

    ''' <summary>
    ''' Una fila con el siguiente valor (máximo + 1) de la columna entre las filas de los parámetros, en la
    ''' columna y en "Siguiente" &amp; columna.
    ''' </summary>
    Private Function Siguiente(tabla As DataTable, sColumna As String, parametros As List(Of DbParameter)) As DataTable
        Dim iSiguiente As Integer = 1
        If tabla.Columns.Contains(sColumna) Then
            iSiguiente += Seleccionar(tabla, parametros, True).Rows.Cast(Of DataRow)().Select(Function(r) CInt(Val(Convert.ToString(r(sColumna))))).DefaultIfEmpty(0).Max()
        End If
        Dim resultado As New DataTable(tabla.TableName)
        resultado.Columns.Add(sColumna, GetType(Integer))
        resultado.Columns.Add("Siguiente" & sColumna, GetType(Integer))
        resultado.Rows.Add(iSiguiente, iSiguiente)
        Return resultado
    End Function

    ''' <summary>
    ''' Árbol de la tabla (up_ArbolConsulta_&lt;tabla&gt;): Id, IdPadre (columna clave &amp; "Padre") y Nombre de cada fila.
    ''' </summary>
    Private Function Arbol(tabla As DataTable) As DataTable
        Dim sClave As String = tabla.Columns(0).ColumnName
        Dim resultado As New DataTable(tabla.TableName)
        resultado.Columns.Add("Id", GetType(Integer))
        resultado.Columns.Add("IdPadre", GetType(Integer))
        resultado.Columns.Add("Nombre", GetType(String))
        For Each fila As DataRow In tabla.Rows
            resultado.Rows.Add(fila(0), fila(sClave & "Padre"), fila("Nombre"))
        Next
        Return resultado
    End Function

    ''' <summary>
    ''' La fila de la clave enviada y todas las que cuelgan de ella por la columna &lt;Clave&gt;Padre.
    ''' </summary>
    Private Function Descendientes(tabla As DataTable, parametros As List(Of DbParameter)) As DataTable
        Dim sClave As String = tabla.Columns(0).ColumnName
        Dim v As Object = ValorParametro(parametros, sClave)
        If v Is Nothing OrElse Not tabla.Columns.Contains(sClave & "Padre") Then Return Seleccionar(tabla, parametros)
        Dim ids As New HashSet(Of String) From {Convert.ToString(v)}
        Dim iAntes As Integer
        Do
            iAntes = ids.Count
            ids.UnionWith(tabla.Rows.Cast(Of DataRow)().Where(Function(r) ids.Contains(Convert.ToString(r(sClave & "Padre")))).Select(Function(r) Convert.ToString(r(0))))
        Loop While ids.Count > iAntes
        Return Copia(tabla, tabla.Rows.Cast(Of DataRow)().Where(Function(r) ids.Contains(Convert.ToString(r(0)))))
    End Function

    ''' <summary>
    ''' @Resultado = 1 si alguna fila cumple exactamente los parámetros enviados, 0 si no. También se devuelve
    ''' en una fila.
    ''' </summary>
    Private Function Comprobar(tabla As DataTable, parametros As List(Of DbParameter)) As DataTable
        Dim iResultado As Integer = If(FilasQueCumplen(tabla, Filtros(tabla, parametros, True)).Count > 0, 1, 0)
        Devolver(parametros, "Resultado", iResultado)
        Dim resultado As New DataTable("Resultado")
        resultado.Columns.Add("Resultado", GetType(Integer))
        resultado.Rows.Add(iResultado)
        Return resultado
    End Function

    ''' <summary>
    ''' Encuestas (up_en_Encuestas_Select): @IdAccionFormativaSophia y @CadenaIdsAgrupacionSophia dejan las
    ''' asignadas en Sophia a esa acción formativa (fe_EncuestasAcciones) o a alguna de esas agrupaciones
    ''' (fe_EncuestasAgrupaciones); @IdConsultorSophia, @CadenaIdsModalidadSophia y @CadenaIdsAñoSophia, las
    ''' asignadas a una acción formativa del consultor (fe_Consultores_AccionesFormativas), de esas modalidades o
    ''' con cursos de esos años; @PreguntasErroneas = 1, las que tienen alguna pregunta errónea (en_Preguntas).
    ''' </summary>
    Private Function EncuestasSophia(tabla As DataTable, parametros As List(Of DbParameter)) As DataTable
        Dim resultado As DataTable = Seleccionar(tabla, parametros)
        ' Parámetro, tabla, columna con un valor de su lista y columna de la encuesta o de la acción formativa.
        For Each filtro As String() In {({"IdAccionFormativaSophia", "fe_EncuestasAcciones", "IdAccion", "IdEncuesta"}), ({"CadenaIdsAgrupacionSophia", "fe_EncuestasAgrupaciones", "IdAgrupacion", "IdEncuesta"}),
                                        ({"IdConsultorSophia", "fe_Consultores_AccionesFormativas", "IdConsultor", "IdAccionFormativa"}), ({"CadenaIdsModalidadSophia", "fe_AccionesFormativas", "IdTipoModalidad", "IdAccionFormativa"}),
                                        ({"CadenaIdsAñoSophia", "fe_Cursos", "Ano", "IdAccionFormativa"}), ({"PreguntasErroneas", "en_Preguntas", "Erronea", "IdEncuesta"})}
            Dim v As Object = ValorParametro(parametros, filtro(0))
            If v Is Nothing Then Continue For
            Dim ids As List(Of String) = Convert.ToString(v).Split(","c).Select(Function(s) s.Trim()).ToList()
            Dim valores As IEnumerable(Of String) = BuscarTabla(filtro(1)).Rows.Cast(Of DataRow)().Where(Function(r) ids.Contains(Convert.ToString(r(filtro(2))))).Select(Function(r) Convert.ToString(r(filtro(3))))
            If filtro(3) = "IdAccionFormativa" Then
                Dim acciones As New HashSet(Of String)(valores)
                valores = BuscarTabla("fe_EncuestasAcciones").Rows.Cast(Of DataRow)().Where(Function(r) acciones.Contains(Convert.ToString(r("IdAccion")))).Select(Function(r) Convert.ToString(r("IdEncuesta")))
            End If
            Dim asignadas As New HashSet(Of String)(valores)
            For i As Integer = resultado.Rows.Count - 1 To 0 Step -1
                If Not asignadas.Contains(Convert.ToString(resultado.Rows(i)(0))) Then resultado.Rows.RemoveAt(i)
            Next
        Next
        Return resultado
    End Function

#End Region

#Region "Escrituras"

    ''' <summary>
    ''' Insert añade una fila con clave nueva (NuevaClave, devuelta en el parámetro de la clave; _Duplicar copia
    ''' la fila de @&lt;Clave&gt;Original, ver DuplicarDetalle); las columnas que quedan vacías toman su valor por
    ''' defecto. Update cambia la fila de la clave (o de la lista @Ids…); en _&lt;Marca&gt;
    ''' con una columna numérica no enviada, la marca vale 1 en esa fila y 0 en las que comparten los demás
    ''' valores enviados. Delete borra las filas que cumplen los parámetros. InsertYUpdate cambia la fila de
    ''' los @Id… y @Dia enviados o la añade.
    ''' </summary>
    Private Function Escribir(tabla As DataTable, sVerbo As String, q As String, parametros As List(Of DbParameter)) As DataTable
        Dim clave As DataColumn = tabla.Columns(0)
        Dim filas As List(Of DataRow)
        Select Case sVerbo
            Case "Insert"
                Dim fila As DataRow = tabla.NewRow()
                If q = "duplicar" Then
                    Dim original As DataRow = tabla.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Iguales(r(0), ValorParametro(parametros, clave.ColumnName & "Original")))
                    If original Is Nothing Then Return Copia(tabla, {})
                    ColumnasDatos(tabla).ForEach(Sub(c) fila(c) = original(c))
                End If
                Asignar(fila, parametros)
                ColumnasDatos(tabla).Where(Function(c) IsDBNull(fila(c)) AndAlso Not IsDBNull(c.DefaultValue)).ToList().ForEach(Sub(c) fila(c) = c.DefaultValue)
                Numerar(fila)
                fila(clave) = NuevaClave(tabla)
                tabla.Rows.Add(fila)
                If q = "duplicar" Then DuplicarDetalle(tabla, ValorParametro(parametros, clave.ColumnName & "Original"), fila)
                Devolver(parametros, clave.ColumnName, fila(clave))
                filas = New List(Of DataRow) From {fila}
            Case "Delete"
                filas = FilasQueCumplen(tabla, Filtros(tabla, parametros, True))
                Dim resultado As DataTable = Copia(tabla, filas)
                filas.ForEach(Sub(r) tabla.Rows.Remove(r))
                Return resultado
            Case "InsertYUpdate"
                filas = FilasQueCumplen(tabla, Filtros(tabla, parametros, True).Where(Function(f) f.Operador = "=" AndAlso (f.Columna.StartsWith("Id", CI) OrElse f.Columna.Equals("Dia", CI))).ToList())
                If filas.Count = 0 Then Return Escribir(tabla, "Insert", String.Empty, parametros)
                filas.ForEach(Sub(r) Asignar(r, parametros))
            Case Else
                Dim todos As List(Of Filtro) = Filtros(tabla, parametros, True)
                filas = FilasQueCumplen(tabla, todos.Where(Function(f) f.Columna.Equals(clave.ColumnName, CI)).ToList())
                filas.ForEach(Sub(r) Asignar(r, parametros))
                Dim marca As DataColumn = If(tabla.Columns.Contains(q), tabla.Columns(q), Nothing)
                If marca IsNot Nothing AndAlso marca.Expression = String.Empty AndAlso marca.DataType Is GetType(Integer) AndAlso Not parametros.Any(Function(p) Nombre(p).Equals(q, CI)) Then
                    Dim otros As List(Of Filtro) = todos.Where(Function(f) Not f.Columna.Equals(clave.ColumnName, CI)).ToList()
                    For Each fila As DataRow In tabla.Rows.Cast(Of DataRow)().Where(Function(r) filas.Contains(r) OrElse Cumple(r, otros))
                        fila(marca) = If(filas.Contains(fila), 1, 0)
                    Next
                End If
        End Select
        Return Copia(tabla, filas)
    End Function

    ''' <summary>
    ''' Clave de una fila nueva, como la identidad de SQL Server: la mayor de la última dada (guardada con la tabla)
    ''' y de las guardadas, más 1; la de una fila borrada no se da otra vez.
    ''' </summary>
    Private Function NuevaClave(tabla As DataTable) As Integer
        Dim iClave As Integer = 1 + tabla.Rows.Cast(Of DataRow)().Select(Function(r) CInt(If(IsDBNull(r(0)), 0, r(0)))).Concat({CInt(If(tabla.ExtendedProperties("Identidad"), 0))}).Max()
        tabla.ExtendedProperties("Identidad") = iClave
        Return iClave
    End Function

    ''' <summary>Filas que cumplen todos los filtros; ninguna sin filtros.</summary>
    Private Function FilasQueCumplen(tabla As DataTable, lista As List(Of Filtro)) As List(Of DataRow)
        Return tabla.Rows.Cast(Of DataRow)().Where(Function(r) lista.Count > 0 AndAlso Cumple(r, lista)).ToList()
    End Function

    ''' <summary>Devuelve el valor en los parámetros enviados con ese nombre (de salida).</summary>
    Private Sub Devolver(parametros As List(Of DbParameter), sNombre As String, valor As Object)
        For Each parametro As DbParameter In parametros.Where(Function(p) Nombre(p).Equals(sNombre, CI))
            parametro.Value = valor
        Next
    End Sub

    ''' <summary>
    ''' Pone en la fila los parámetros enviados que nombran una columna (salvo la clave y las calculadas).
    ''' </summary>
    Private Sub Asignar(fila As DataRow, parametros As List(Of DbParameter))
        For Each parametro As DbParameter In parametros
            Dim columna As DataColumn = If(fila.Table.Columns.Contains(Nombre(parametro)), fila.Table.Columns(Nombre(parametro)), Nothing)
            ' Una columna que es otro nombre de una columna de la tabla (Col=Otra) se guarda en esa.
            If columna IsNot Nothing AndAlso fila.Table.Columns.Contains(columna.Expression) Then columna = fila.Table.Columns(columna.Expression)
            If columna Is Nothing OrElse columna.Ordinal = 0 OrElse columna.Expression <> String.Empty OrElse parametro.Direction = ParameterDirection.Output Then Continue For
            fila(columna) = Convertir(parametro.Value, columna.DataType)
        Next
    End Sub

    ''' <summary>
    ''' La copia de _Duplicar toma el siguiente Numero (si la tabla lo tiene) y una copia, con su clave, de las
    ''' filas de sus tablas de detalle (las &lt;tabla&gt;_… con la columna clave) que tenía el original.
    ''' </summary>
    Private Sub DuplicarDetalle(tabla As DataTable, original As Object, copia As DataRow)
        Dim sClave As String = tabla.Columns(0).ColumnName
        If tabla.Columns.Contains("Numero") Then copia("Numero") = Siguiente(tabla, "Numero", New List(Of DbParameter)).Rows(0)(0)
        For Each detalle As DataTable In dsDatos.Tables.Cast(Of DataTable)().Where(Function(t) t.TableName.StartsWith(tabla.TableName & "_", CI) AndAlso t.Columns.Contains(sClave)).ToList()
            For Each linea As DataRow In detalle.Rows.Cast(Of DataRow)().Where(Function(r) Iguales(r(sClave), original)).ToList()
                Dim nueva As DataRow = detalle.NewRow()
                ColumnasDatos(detalle).ForEach(Sub(c) nueva(c) = linea(c))
                nueva(sClave) = copia(sClave)
                nueva(0) = NuevaClave(detalle)
                detalle.Rows.Add(nueva)
            Next
        Next
    End Sub

    ''' <summary>
    ''' @&lt;Clave&gt;Desmarcar&lt;Marca&gt; (p. ej. @IdCatalogoDesmarcarPorDefecto): la marca de la fila de esa clave vale 0.
    ''' </summary>
    Private Sub Desmarcar(tabla As DataTable, parametros As List(Of DbParameter))
        For Each parametro As DbParameter In parametros
            Dim m As Match = Regex.Match(Nombre(parametro), "^" & tabla.Columns(0).ColumnName & "Desmarcar(\w+)$", RegexOptions.IgnoreCase)
            If Not m.Success OrElse Not tabla.Columns.Contains(m.Groups(1).Value) OrElse Valor(parametro) Is Nothing Then Continue For
            For Each fila As DataRow In tabla.Rows.Cast(Of DataRow)().Where(Function(r) Iguales(r(0), Valor(parametro)))
                fila(m.Groups(1).Value) = 0
            Next
        Next
    End Sub

#End Region

#Region "Tablas dinámicas y exportaciones"

    ''' <summary>
    ''' Registro de documentación de un curso: columna Id (IdCursoAlumno, IdCursoDocente, IdCliente o IdCurso
    ''' según la entidad) y una columna por documentación del curso con "Sí", "No" o "N.r.". Con
    ''' @ObtenerCabeceras = 1 la primera fila (Id 0) lleva el IdDocumentacion de cada columna.
    ''' </summary>
    Private Function PivotDocumentacion(sEntidad As String, parametros As List(Of DbParameter)) As DataTable
        Dim sTabla As String = "fe_Cursos"
        Dim sClave As String = "IdCurso"
        Select Case sEntidad.ToLowerInvariant()
            Case "alumnos" : sTabla = "fe_CursosAlumnos" : sClave = "IdCursoAlumno"
            Case "docentes" : sTabla = "fe_CursosDocentes" : sClave = "IdCursoDocente"
            Case "clientes" : sTabla = "fe_Clientes" : sClave = "IdCliente"
        End Select
        Dim entidades As DataTable = Seleccionar(BuscarTabla(sTabla), parametros)
        Dim idCurso As Object = ValorParametro(parametros, "IdCurso")
        Dim cursos As New HashSet(Of String)
        If idCurso IsNot Nothing Then
            cursos.Add(Convert.ToString(idCurso))
        ElseIf entidades.Columns.Contains("IdCurso") Then
            cursos.UnionWith(entidades.Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToString(r("IdCurso"))))
        End If
        Dim documentos As List(Of DataRow) = Seleccionar(BuscarTabla("fe_Cursos_Documentacion"), New List(Of DbParameter)).Rows.Cast(Of DataRow)().
            Where(Function(r) cursos.Contains(Convert.ToString(r("IdCurso")))).GroupBy(Function(r) Convert.ToString(r("IdDocumentacion"))).Select(Function(g) g.First()).ToList()

        Dim resultado As New DataTable("Pivot_" & sEntidad)
        resultado.Columns.Add("Id", GetType(Integer))
        For Each documento As DataRow In documentos
            Dim sColumna As String = Convert.ToString(documento("Documentacion"))
            If sColumna = String.Empty OrElse resultado.Columns.Contains(sColumna) Then sColumna = (sColumna & " " & Convert.ToString(documento("IdDocumentacion"))).Trim()
            resultado.Columns.Add(sColumna, GetType(String))
        Next
        If Convert.ToString(ValorParametro(parametros, "ObtenerCabeceras")) = "1" Then
            resultado.Rows.Add({CObj(0)}.Concat(documentos.Select(Function(d) d("IdDocumentacion"))).ToArray())
        End If
        Dim registro As DataTable = BuscarTabla("fe_DocumentacionRegistro")
        For Each entidad As DataRow In entidades.Rows
            Dim fila As DataRow = resultado.NewRow()
            fila("Id") = entidad(sClave)
            For i As Integer = 0 To documentos.Count - 1
                Dim documento As DataRow = documentos(i)
                Dim marca As DataRow = registro.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Iguales(r("IdDocumentacion"), documento("IdDocumentacion")) AndAlso
                    Iguales(r(sClave), entidad(sClave)) AndAlso (sClave <> "IdCliente" OrElse Iguales(r("IdCursoCliente"), If(idCurso, DBNull.Value))))
                Dim iRecibido As Integer = If(marca Is Nothing, 0, CInt(Val(Convert.ToString(marca("Recibido")))))
                fila(i + 1) = If(iRecibido = 1, "Sí", If(iRecibido = 2, "N.r.", "No"))
            Next
            resultado.Rows.Add(fila)
        Next
        Return resultado
    End Function

    ''' <summary>
    ''' Horario a distancia de un curso: IdCursoAlumno, IdCurso, IdFila, Alumno, Cliente y, por cada día entre
    ''' el inicio y el fin del curso, las columnas "Mañana &lt;fecha&gt;" y "Tarde &lt;fecha&gt;". Tres filas por alumno:
    ''' 1 la marca "X", 2 la hora de inicio y 3 la de fin.
    ''' </summary>
    Private Function PivotHorario(parametros As List(Of DbParameter)) As DataTable
        Dim cursos As DataTable = Seleccionar(BuscarTabla("fe_Cursos"), parametros)
        Dim alumnos As DataTable = Seleccionar(BuscarTabla("fe_CursosAlumnos"), parametros)
        Dim horarios As DataTable = Seleccionar(BuscarTabla("fe_CursosAlumnosHorariosDistancia"), parametros)
        Dim resultado As New DataTable("Pivot")
        For Each sColumna As String In {"IdCursoAlumno", "IdCurso", "IdFila", "Alumno", "Cliente"}
            resultado.Columns.Add(sColumna, TipoColumna(sColumna, String.Empty))
        Next
        Dim dias As New List(Of Date)
        If cursos.Rows.Count > 0 AndAlso Not IsDBNull(cursos.Rows(0)("FechaInicio")) AndAlso Not IsDBNull(cursos.Rows(0)("FechaFin")) Then
            Dim dia As Date = CDate(cursos.Rows(0)("FechaInicio")).Date
            While dia <= CDate(cursos.Rows(0)("FechaFin")).Date
                dias.Add(dia)
                resultado.Columns.Add("Mañana " & dia.ToShortDateString(), GetType(String))
                resultado.Columns.Add("Tarde " & dia.ToShortDateString(), GetType(String))
                dia = dia.AddDays(1)
            End While
        End If
        For Each alumno As DataRow In alumnos.Rows
            For iFila As Integer = 1 To 3
                Dim fila As DataRow = resultado.Rows.Add(alumno("IdCursoAlumno"), alumno("IdCurso"), iFila, alumno("NombreCompletoAlumno"), alumno("Empresa"))
                For Each dia As Date In dias
                    Dim horario As DataRow = horarios.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Iguales(r("IdCursoAlumno"), alumno("IdCursoAlumno")) AndAlso
                        Not IsDBNull(r("Dia")) AndAlso CDate(r("Dia")).Date = dia)
                    If horario Is Nothing Then Continue For
                    For Each sTurno As String In {"Mañana", "Tarde"}
                        fila(sTurno & " " & dia.ToShortDateString()) = Choose(iFila, If(Convert.ToString(horario("Activo" & sTurno)) = "1", "X", String.Empty), horario("HoraInicio" & sTurno), horario("HoraFin" & sTurno))
                    Next
                Next
            Next
        Next
        Return resultado
    End Function

    ''' <summary>
    ''' Exportaciones FTFE de los cursos de @IdsCurso: un documento XML (una fila, una columna) con los cursos
    ''' (grupo) y sus alumnos (participante); la de finalización 2007 devuelve cursos, alumnos y cursos.
    ''' </summary>
    Private Function Exportacion(sTabla As String, parametros As List(Of DbParameter)) As DataTable()
        Dim grupos As DataTable = Seleccionar(BuscarTabla("fe_Cursos"), parametros)
        Dim participantes As DataTable = Seleccionar(BuscarTabla("fe_CursosAlumnos"), parametros)
        grupos.TableName = "grupo"
        participantes.TableName = "participante"
        If sTabla.EndsWith("FinalizacionGrupos2007", CI) Then
            Dim costes As DataTable = grupos.Copy()
            costes.TableName = "coste"
            Return {grupos, participantes, costes}
        End If
        Dim datos As New DataSet(sTabla.Substring(3))
        datos.Tables.Add(grupos)
        datos.Tables.Add(participantes)
        Dim resultado As New DataTable(sTabla)
        resultado.Columns.Add("Xml", GetType(String))
        If grupos.Rows.Count > 0 Then resultado.Rows.Add(datos.GetXml())
        Return {resultado}
    End Function

#End Region

End Module
