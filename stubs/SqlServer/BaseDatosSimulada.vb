' Stand-in (stubs/SqlServer): almacén del SQL Server simulado. Carga las tablas del archivo de datos
' (esquema y filas), convierte y compara valores y guarda cada escritura en la copia de trabajo.

''' <summary>
''' Tablas de la base de datos simulada y reglas con que se ejecuta cada procedimiento.
''' </summary>
Partial Friend Module BaseDatosSimulada

    Private Const ARCHIVO_SEMILLA As String = "forcem2001.txt"

    Private ReadOnly oBloqueo As New Object
    Private dsDatos As DataSet
    Private dicAlias As Dictionary(Of String, String)
    Private dicVistas As Dictionary(Of String, String)
    Private sComentario As String

    ''' <summary>
    ''' Condición de una consulta: columna, operador ("=", "&lt;&gt;", "&gt;=", "&lt;=", "en", "fuera") y valor.
    ''' </summary>
    Private Class Filtro
        Public Columna As String
        Public Operador As String
        Public Valor As Object
        Public Exacto As Boolean
        Public Parametro As String
    End Class

#Region "Carga y guardado"

    ''' <summary>
    ''' Olvida los datos cargados: la próxima llamada los lee de ProveedorSimulado.RutaDatos.
    ''' </summary>
    Friend Sub Descargar()
        SyncLock oBloqueo
            dsDatos = Nothing
        End SyncLock
    End Sub

    ''' <summary>
    ''' Lee la copia de trabajo (creándola desde la semilla si falta). Formato, línea a línea: "'" comentario;
    ''' "[Tabla]=Otra" alias; "[Vista]=Tabla(Condición) Col=Origen…" vista (ver ActualizarVistas); "[Tabla] Col
    ''' Col…" cabecera (la primera columna es la clave, ver CrearTabla; "[Tabla:N]", N la última clave dada, ver
    ''' NuevaClave); las demás, una fila con los valores separados por "|" en el orden de las columnas no calculadas.
    ''' </summary>
    Private Sub Cargar()
        Dim ruta As String = ProveedorSimulado.RutaDatos
        If Not File.Exists(ruta) Then
            Directory.CreateDirectory(Path.GetDirectoryName(ruta))
            File.Copy(Path.Combine(Path.GetDirectoryName(GetType(ProveedorSimulado).Assembly.Location), ARCHIVO_SEMILLA), ruta)
        End If

        dsDatos = New DataSet("forcem2001") With {.Locale = CultureInfo.InvariantCulture}
        dicAlias = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        dicVistas = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        sComentario = String.Empty
        Dim tabla As DataTable = Nothing

        For Each linea As String In File.ReadAllLines(ruta)
            If linea.Trim() = String.Empty Then Continue For
            If linea.StartsWith("'") Then
                If dsDatos.Tables.Count = 0 AndAlso dicAlias.Count = 0 Then sComentario &= linea & Environment.NewLine
            ElseIf linea.StartsWith("[") Then
                Dim iFin As Integer = linea.IndexOf("]"c)
                Dim sTabla As String = linea.Substring(1, iFin - 1)
                Dim resto As String = linea.Substring(iFin + 1).Trim()
                If resto.StartsWith("=") AndAlso resto.Contains("(") Then
                    dicVistas(sTabla) = resto.Substring(1).Trim()
                ElseIf resto.StartsWith("=") Then
                    dicAlias(sTabla) = resto.Substring(1).Trim()
                Else
                    Dim partes As String() = sTabla.Split(":"c)
                    tabla = CrearTabla(partes(0), Regex.Matches(resto, "(?:'[^']*'|\S)+").Cast(Of Match)().Select(Function(m) m.Value))
                    If partes.Length > 1 Then tabla.ExtendedProperties("Identidad") = CInt(partes(1))
                End If
            Else
                Dim columnas As List(Of DataColumn) = ColumnasDatos(tabla)
                Dim campos As List(Of String) = SepararCampos(linea)
                Dim fila As DataRow = tabla.NewRow()
                For i As Integer = 0 To Math.Min(campos.Count, columnas.Count) - 1
                    If campos(i) <> String.Empty Then fila(columnas(i)) = DesdeTexto(campos(i), columnas(i).DataType)
                Next
                tabla.Rows.Add(fila)
            End If
        Next
        ActualizarVistas()
        Relacionar()
    End Sub

    ''' <summary>
    ''' Crea una tabla con sus columnas. Cada una es "Nombre[:T[:V]][!][&gt;[Tabla]][=Expresión]": T fuerza el
    ''' tipo (I entero, D fecha, M decimal, B binario; si falta lo decide el nombre), V es el valor por defecto
    ''' de una fila nueva (ver Escribir), "!" compara el texto entero, "&gt;" enlaza con la tabla cuya clave es esa columna, "&gt;Tabla" crea la relación con la
    ''' clave de Tabla que usa Parent(Columna) en las expresiones, y "=" calcula la columna (DataColumn.Expression
    ''' o, las funciones de fecha DAY, YEAR y DATENAME, CalcularFunciones).
    ''' </summary>
    Private Function CrearTabla(sTabla As String, columnas As IEnumerable(Of String)) As DataTable
        Dim tabla As DataTable = dsDatos.Tables.Add(sTabla)
        tabla.ExtendedProperties("Cabecera") = String.Join(" ", columnas)
        For Each definicion As String In columnas.ToList()
            Dim partes As String() = definicion.Split({"="c}, 2)
            Dim enlace As String() = partes(0).Split(">"c)
            Dim nombreTipo As String() = enlace(0).TrimEnd("!"c).Split(":"c)
            Dim columna As DataColumn = tabla.Columns.Add(nombreTipo(0), TipoColumna(nombreTipo(0), If(nombreTipo.Length > 1, nombreTipo(1), String.Empty)))
            columna.ExtendedProperties("Exacta") = enlace(0).EndsWith("!")
            columna.ExtendedProperties("Enlace") = enlace.Length > 1 AndAlso enlace(1) = String.Empty
            If enlace.Length > 1 AndAlso enlace(1) <> String.Empty Then columna.ExtendedProperties("Destino") = enlace(1)
            If partes.Length > 1 Then columna.ExtendedProperties("Expresion") = partes(1)
            If nombreTipo.Length > 2 Then columna.DefaultValue = DesdeTexto(nombreTipo(2), columna.DataType)
            If partes.Length > 1 AndAlso Regex.IsMatch(partes(1), "^(DAY|YEAR|DATENAME)\(", RegexOptions.IgnoreCase) Then columna.ExtendedProperties("Funcion") = partes(1)
        Next
        Return tabla
    End Function

    ''' <summary>
    ''' Tras cargar todas las tablas: relaciones de las columnas "&gt;Tabla" y columnas calculadas.
    ''' </summary>
    Private Sub Relacionar()
        Dim columnas As List(Of DataColumn) = dsDatos.Tables.Cast(Of DataTable)().SelectMany(Function(t) t.Columns.Cast(Of DataColumn)()).ToList()
        For Each columna As DataColumn In columnas.Where(Function(c) c.ExtendedProperties.ContainsKey("Destino"))
            dsDatos.Relations.Add(columna.Table.TableName & "_" & columna.ColumnName, BuscarTabla(CStr(columna.ExtendedProperties("Destino"))).Columns(0), columna, False)
        Next
        For Each columna As DataColumn In columnas.Where(Function(c) c.ExtendedProperties.ContainsKey("Expresion") AndAlso Not c.ExtendedProperties.ContainsKey("Funcion"))
            columna.Expression = CStr(columna.ExtendedProperties("Expresion")).Replace("Parent(", "Parent(" & columna.Table.TableName & "_")
        Next
    End Sub

    ''' <summary>
    ''' Escribe todas las tablas en la copia de trabajo (las columnas calculadas y las filas de las vistas no se
    ''' guardan).
    ''' </summary>
    Private Sub Guardar()
        Dim texto As New Text.StringBuilder(sComentario)
        For Each par As KeyValuePair(Of String, String) In dicAlias
            texto.AppendLine("[" & par.Key & "]=" & par.Value)
        Next
        For Each par As KeyValuePair(Of String, String) In dicVistas
            texto.AppendLine("[" & par.Key & "]=" & par.Value)
        Next
        For Each tabla As DataTable In dsDatos.Tables
            If Not tabla.ExtendedProperties.ContainsKey("Cabecera") Then Continue For
            texto.AppendLine("[" & tabla.TableName & If(tabla.ExtendedProperties.ContainsKey("Identidad"), ":" & CStr(tabla.ExtendedProperties("Identidad")), "") & "] " & CStr(tabla.ExtendedProperties("Cabecera")))
            Dim columnas As List(Of DataColumn) = ColumnasDatos(tabla)
            For Each fila As DataRow In tabla.Rows
                Dim valores As List(Of String) = columnas.Select(Function(c) ATexto(fila(c))).ToList()
                While valores.Count > 0 AndAlso valores(valores.Count - 1) = String.Empty
                    valores.RemoveAt(valores.Count - 1)
                End While
                texto.AppendLine(String.Join("|", valores))
            Next
        Next
        File.WriteAllText(ProveedorSimulado.RutaDatos, texto.ToString())
    End Sub

    Private Function ColumnasDatos(tabla As DataTable) As List(Of DataColumn)
        Return tabla.Columns.Cast(Of DataColumn)().Where(Function(c) Not c.ExtendedProperties.ContainsKey("Expresion")).ToList()
    End Function

    ''' <summary>
    ''' Separa los campos de una fila por "|" ("\|" es una barra, "\n" un salto de línea, "\\" una contrabarra).
    ''' </summary>
    Private Function SepararCampos(linea As String) As List(Of String)
        Dim lista As New List(Of String)
        Dim actual As New Text.StringBuilder()
        Dim i As Integer = 0
        While i < linea.Length
            Dim c As Char = linea(i)
            If c = "\"c AndAlso i + 1 < linea.Length Then
                i += 1
                actual.Append(If(linea(i) = "n"c, vbLf, If(linea(i) = "r"c, vbCr, linea(i).ToString())))
            ElseIf c = "|"c Then
                lista.Add(actual.ToString())
                actual.Clear()
            Else
                actual.Append(c)
            End If
            i += 1
        End While
        lista.Add(actual.ToString())
        Return lista
    End Function

    Private Function ATexto(valor As Object) As String
        If IsDBNull(valor) Then Return String.Empty
        If TypeOf valor Is Byte() Then Return Convert.ToBase64String(CType(valor, Byte()))
        If TypeOf valor Is Date Then Return CDate(valor).ToString(If(CDate(valor).TimeOfDay.Ticks = 0, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"), CultureInfo.InvariantCulture)
        Return Convert.ToString(valor, CultureInfo.InvariantCulture).Replace("\", "\\").Replace("|", "\|").Replace(vbCr, "\r").Replace(vbLf, "\n")
    End Function

    Private Function DesdeTexto(texto As String, tipo As Type) As Object
        If tipo Is GetType(Byte()) Then Return Convert.FromBase64String(texto)
        Return Convert.ChangeType(texto, tipo, CultureInfo.InvariantCulture)
    End Function

#End Region

#Region "Vistas y funciones de fecha"

    ''' <summary>
    ''' Rehace las vistas ("[Vista]=Tabla(Condición) Col=Origen…"): las filas de Tabla que cumplen la condición
    ''' (expresión de DataTable.Select; vacía, todas) con esas columnas, cada una la columna Origen de Tabla o,
    ''' si Tabla no la tiene, ese valor fijo. La primera es la clave. Sus filas no se guardan: se rehacen al cargar
    ''' y tras cada escritura.
    ''' </summary>
    Private Sub ActualizarVistas()
        For Each par As KeyValuePair(Of String, String) In dicVistas
            Dim m As Match = Regex.Match(par.Value, "^(\w+)\((.*?)\)\s+(.+)$")
            Dim origen As DataTable = BuscarTabla(m.Groups(1).Value)
            Dim columnas As List(Of String()) = m.Groups(3).Value.Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(c) c.Split("="c)).ToList()
            Dim vista As DataTable = If(dsDatos.Tables(par.Key), dsDatos.Tables.Add(par.Key))
            If vista.Columns.Count = 0 Then
                columnas.ForEach(Sub(c) vista.Columns.Add(c(0), If(origen.Columns.Contains(c(1)), origen.Columns(c(1)).DataType, TipoColumna(c(0), String.Empty))))
            End If
            vista.Rows.Clear()
            For Each fila As DataRow In origen.Select(m.Groups(2).Value)
                vista.Rows.Add(columnas.Select(Function(c) If(origen.Columns.Contains(c(1)), fila(c(1)), Convertir(c(1), vista.Columns(c(0)).DataType))).ToArray())
            Next
        Next
    End Sub

    ''' <summary>
    ''' Columnas calculadas con las funciones de fecha de SQL Server que DataColumn.Expression no tiene:
    ''' DAY(Col), el día de la fecha Col, YEAR(Col), su año, y DATENAME(month,Col), el nombre de su mes en español.
    ''' </summary>
    Private Sub CalcularFunciones(resultado As DataTable, tabla As DataTable)
        For Each columna As DataColumn In tabla.Columns.Cast(Of DataColumn)().Where(Function(c) c.ExtendedProperties.ContainsKey("Funcion"))
            Dim m As Match = Regex.Match(CStr(columna.ExtendedProperties("Funcion")), "^(\w+)\((?:month,)?(\w+)\)$", RegexOptions.IgnoreCase)
            For Each fila As DataRow In resultado.Rows.Cast(Of DataRow)().Where(Function(r) Not IsDBNull(r(m.Groups(2).Value)))
                Dim fecha As Date = CDate(fila(m.Groups(2).Value))
                fila(columna.ColumnName) = Convertir(If(m.Groups(1).Value.Equals("DAY", StringComparison.OrdinalIgnoreCase), CObj(fecha.Day),
                                                        If(m.Groups(1).Value.Equals("YEAR", StringComparison.OrdinalIgnoreCase), CObj(fecha.Year),
                                                        CultureInfo.GetCultureInfo("es-ES").DateTimeFormat.GetMonthName(fecha.Month))), columna.DataType)
            Next
        Next
    End Sub

#End Region

#Region "Tipos y valores"

    ''' <summary>
    ''' Tipo de una columna: el indicado o, por el nombre, Id* entero, Fecha* fecha, Importe*/Precio*/Coste*/
    ''' Porcentaje*/Horas* decimal, Logo* binario y texto lo demás.
    ''' </summary>
    Private Function TipoColumna(nombre As String, tipo As String) As Type
        Select Case tipo
            Case "I" : Return GetType(Integer)
            Case "D" : Return GetType(Date)
            Case "M" : Return GetType(Decimal)
            Case "B" : Return GetType(Byte())
        End Select
        Dim n As String = nombre.ToLowerInvariant()
        If n.StartsWith("id") AndAlso Not n.StartsWith("identificador") Then Return GetType(Integer)
        If n.StartsWith("fecha") Then Return GetType(Date)
        If {"importe", "precio", "coste", "porcentaje", "horas"}.Any(Function(p) n.StartsWith(p)) Then Return GetType(Decimal)
        If n.StartsWith("logo") Then Return GetType(Byte())
        Return GetType(String)
    End Function

    ''' <summary>
    ''' Convierte un valor recibido al tipo de una columna (DBNull si no se puede). Un lógico vale 1 o 0.
    ''' </summary>
    Private Function Convertir(valor As Object, tipo As Type) As Object
        If valor Is Nothing OrElse IsDBNull(valor) Then Return DBNull.Value
        Try
            If TypeOf valor Is Boolean Then valor = If(CBool(valor), 1, 0)
            If tipo Is GetType(String) Then Return CStr(valor)
            If TypeOf valor Is String AndAlso CStr(valor).Trim() = String.Empty Then Return DBNull.Value
            If tipo Is GetType(Byte()) Then Return CType(valor, Byte())
            Return CTypeDynamic(valor, tipo)
        Catch
            Return DBNull.Value
        End Try
    End Function

    Private Function Nombre(parametro As DbParameter) As String
        Return parametro.ParameterName.TrimStart("@"c)
    End Function

    Private Function Valor(parametro As DbParameter) As Object
        If parametro.Direction = ParameterDirection.Output OrElse parametro.Value Is Nothing OrElse IsDBNull(parametro.Value) Then Return Nothing
        Return parametro.Value
    End Function

    ''' <summary>
    ''' Valor del parámetro de ese nombre (Nothing si no se envía o es nulo).
    ''' </summary>
    Private Function ValorParametro(parametros As List(Of DbParameter), sNombre As String) As Object
        Dim parametro As DbParameter = parametros.FirstOrDefault(Function(p) String.Equals(Nombre(p), sNombre, StringComparison.OrdinalIgnoreCase))
        Return If(parametro Is Nothing, Nothing, Valor(parametro))
    End Function

    ''' <summary>
    ''' Nombre comparable: sin la "s" ni la "e" finales de cada palabra (Manuales, Clientes, Cursos…).
    ''' </summary>
    Private Function Singular(texto As String) As String
        Return String.Concat(Regex.Split(texto, "(?=[A-Z])").Select(Function(p) p.TrimEnd("s"c).TrimEnd("e"c))).ToLowerInvariant()
    End Function

    Private Function Iguales(a As Object, b As Object) As Boolean
        Return Not IsDBNull(a) AndAlso Not IsDBNull(b) AndAlso String.Equals(CStr(a), CStr(b), StringComparison.OrdinalIgnoreCase)
    End Function

#End Region

#Region "Filtros"

    ''' <summary>
    ''' Condiciones de los parámetros enviados que nombran una columna de la tabla. Nulos y desconocidos no
    ''' filtran. Sufijos: Desde (&gt;=), Hasta (&lt;=), DistintoDe (&lt;&gt;), Igual (texto entero). @Ids…/@CadenaIds…
    ''' son listas con comas de la columna Id… (…NotIn/…Excluir, fuera de la lista). Un parámetro que es la
    ''' clave de otra tabla filtra por las columnas enlazadas (&gt;) que esa fila tiene.
    ''' </summary>
    Private Function Filtros(tabla As DataTable, parametros As List(Of DbParameter), Optional exacto As Boolean = False) As List(Of Filtro)
        Dim lista As New List(Of Filtro)
        For Each parametro As DbParameter In parametros
            Dim v As Object = Valor(parametro)
            Dim n As String = Nombre(parametro)
            ' @FE_… (filtros de los cursos de Formación Empresarial) nombra la columna sin el prefijo.
            If n.StartsWith("FE_", StringComparison.OrdinalIgnoreCase) Then n = n.Substring(3)
            ' @Año nombra la columna Ano.
            If Not tabla.Columns.Contains(n) AndAlso tabla.Columns.Contains(n.Replace("ñ", "n")) Then n = n.Replace("ñ", "n")
            If v Is Nothing Then Continue For
            Dim filtro As New Filtro With {.Valor = v, .Operador = "=", .Exacto = exacto, .Parametro = n}
            Dim mLista As Match = Regex.Match(n, "^(?:Cadena)?Ids(\w+?)(NotIn|Excluir)?$", RegexOptions.IgnoreCase)
            Dim mSufijo As Match = Regex.Match(n, "^(\w+?)(Desde|Hasta|DistintoDe|Igual)$")
            If tabla.Columns.Contains(n) Then
                filtro.Columna = n
                filtro.Exacto = exacto OrElse CBool(If(tabla.Columns(n).ExtendedProperties("Exacta"), False))
            ElseIf mLista.Success Then
                If CStr(v).Trim() = String.Empty Then Continue For
                filtro.Operador = If(mLista.Groups(2).Success, "fuera", "en")
                Dim raiz As String = Singular("Id" & mLista.Groups(1).Value)
                Dim columna As DataColumn = tabla.Columns.Cast(Of DataColumn)().FirstOrDefault(Function(c) Singular(c.ColumnName) = raiz)
                If columna Is Nothing Then columna = tabla.Columns.Cast(Of DataColumn)().FirstOrDefault(Function(c) Singular(c.ColumnName).StartsWith(raiz))
                If columna Is Nothing Then Continue For
                filtro.Columna = columna.ColumnName
                filtro.Valor = CStr(v).Split(","c).Select(Function(s) s.Trim()).ToList()
            ElseIf mSufijo.Success AndAlso tabla.Columns.Contains(mSufijo.Groups(1).Value) Then
                filtro.Columna = mSufijo.Groups(1).Value
                filtro.Operador = If(mSufijo.Groups(2).Value = "Desde", ">=", If(mSufijo.Groups(2).Value = "Hasta", "<=", If(mSufijo.Groups(2).Value = "Igual", "=", "<>")))
                filtro.Exacto = True
            Else
                lista.AddRange(FiltrosEnlazados(tabla, n, v).Concat(FiltrosPropios(tabla, n, v)))
                Continue For
            End If
            lista.Add(filtro)
        Next
        Return lista
    End Function

    ''' <summary>
    ''' Si n es la clave de otra tabla, condiciones sobre las columnas enlazadas de la tabla que esa fila tiene.
    ''' </summary>
    Private Function FiltrosEnlazados(tabla As DataTable, n As String, v As Object) As List(Of Filtro)
        Dim lista As New List(Of Filtro)
        Dim otra As DataTable = TablaPorClave(n)
        If otra Is Nothing OrElse otra Is tabla Then Return lista
        Dim fila As DataRow = otra.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Iguales(r(0), v))
        For Each columna As DataColumn In tabla.Columns
            If Enlazada(columna) AndAlso otra.Columns.Contains(columna.ColumnName) Then
                lista.Add(New Filtro With {.Columna = columna.ColumnName, .Operador = "=", .Parametro = n,
                                           .Valor = If(fila Is Nothing, DBNull.Value, fila(columna.ColumnName))})
            End If
        Next
        Return lista
    End Function

    ''' <summary>
    ''' Indica si la fila cumple todas las condiciones. El texto se busca como contenido salvo en
    ''' columnas exactas (!) o condiciones exactas; las mayúsculas no cuentan.
    ''' </summary>
    Private Function Cumple(fila As DataRow, filtros As List(Of Filtro)) As Boolean
        For Each filtro As Filtro In filtros
            Dim valorFila As Object = fila(filtro.Columna)
            If filtro.Operador = "en" OrElse filtro.Operador = "fuera" Then
                Dim dentro As Boolean = Not IsDBNull(valorFila) AndAlso CType(filtro.Valor, List(Of String)).Contains(CStr(valorFila))
                If dentro = (filtro.Operador = "fuera") Then Return False
                Continue For
            End If
            Dim columna As DataColumn = fila.Table.Columns(filtro.Columna)
            Dim v As Object = Convertir(filtro.Valor, columna.DataType)
            ' Un lógico (1 o 0) frente a un texto Sí/No: 1 es Sí.
            If {"Sí", "No"}.Contains(Convert.ToString(valorFila)) AndAlso {"1", "0"}.Contains(Convert.ToString(v)) Then v = If(CStr(v) = "1", "Sí", "No")
            If IsDBNull(valorFila) OrElse IsDBNull(v) Then Return False
            ' Hasta una fecha llega al final de ese día: la hora guardada no cuenta.
            If filtro.Operador = "<=" AndAlso TypeOf valorFila Is Date Then valorFila = CDate(valorFila).Date
            Dim iComparacion As Integer
            If TypeOf valorFila Is String Then
                If filtro.Operador = "=" AndAlso Not filtro.Exacto Then
                    If CStr(valorFila).IndexOf(CStr(v), StringComparison.OrdinalIgnoreCase) < 0 Then Return False
                    Continue For
                End If
                iComparacion = String.Compare(CStr(valorFila), CStr(v), StringComparison.OrdinalIgnoreCase)
            Else
                iComparacion = Comparer.Default.Compare(valorFila, v)
            End If
            Select Case filtro.Operador
                Case "=" : If iComparacion <> 0 Then Return False
                Case "<>" : If iComparacion = 0 Then Return False
                Case ">=" : If iComparacion < 0 Then Return False
                Case "<=" : If iComparacion > 0 Then Return False
            End Select
        Next
        Return True
    End Function

    Private Function Enlazada(columna As DataColumn) As Boolean
        Return CBool(If(columna.ExtendedProperties("Enlace"), False))
    End Function

    ''' <summary>
    ''' Tabla cuya clave (primera columna) se llama así.
    ''' </summary>
    Private Function TablaPorClave(clave As String) As DataTable
        Return dsDatos.Tables.Cast(Of DataTable)().FirstOrDefault(Function(t) t.Columns.Count > 0 AndAlso String.Equals(t.Columns(0).ColumnName, clave, StringComparison.OrdinalIgnoreCase))
    End Function

#End Region

End Module
