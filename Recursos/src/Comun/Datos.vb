Imports System.Configuration
Imports System.Data.Common
Imports System.Data.SqlClient

Namespace Recursos.Comun

    ''' <summary>
    ''' Acceso a la base de datos por procedimientos almacenados y utilidades sobre DataTable.
    ''' </summary>
    Partial Public Module Datos

        Public Enum TipoBooleano
            No = 0
            Si = 1
        End Enum

#Region " Procedimientos almacenados "

        ''' <summary>
        ''' Ejecuta un procedimiento de consulta con pares nombre, valor y devuelve su tabla.
        ''' </summary>
        Public Function [Select](procedimiento As String, ParamArray nombreValor() As Object) As DataTable
            Return [Select](procedimiento, CreaGestorParametros(nombreValor))
        End Function

        Public Function [Select](procedimiento As String, parametros As GestorParametros) As DataTable
            Return [Select](procedimiento, parametros, 0)
        End Function

        ''' <summary>
        ''' Consulta con un tiempo de espera del comando en segundos (0 = el del proveedor).
        ''' </summary>
        Friend Function [Select](procedimiento As String, parametros As GestorParametros, tiempoEspera As Integer) As DataTable
            Return EjecutaProcedimiento(procedimiento, parametros, tiempoEspera,
                                        Function(comando)
                                            Using lector As DbDataReader = comando.ExecuteReader()
                                                Return CargaTabla(lector)
                                            End Using
                                        End Function)
        End Function

        ''' <summary>
        ''' Primer registro de la consulta, o Nothing si no devuelve ninguno.
        ''' </summary>
        Public Function SelectRegistro(procedimiento As String, ParamArray nombreValor() As Object) As DataRow
            Return SelectRegistro(procedimiento, CreaGestorParametros(nombreValor))
        End Function

        Public Function SelectRegistro(procedimiento As String, parametros As GestorParametros) As DataRow
            Dim tabla As DataTable = [Select](procedimiento, parametros)
            Return If(tabla.Rows.Count > 0, tabla.Rows(0), Nothing)
        End Function

        ''' <summary>
        ''' Ejecuta un procedimiento que devuelve varias tablas.
        ''' </summary>
        Public Function SelectDataSet(procedimiento As String, ParamArray nombreValor() As Object) As DataSet
            Return EjecutaProcedimiento(procedimiento, CreaGestorParametros(nombreValor), 0,
                                        Function(comando)
                                            Dim resultado As New DataSet
                                            Dim lector As DbDataReader = comando.ExecuteReader()
                                            ' Cada Load pasa al siguiente resultado y cierra el lector tras el último.
                                            Do While Not lector.IsClosed
                                                resultado.Tables.Add(CargaTabla(lector))
                                            Loop
                                            Return resultado
                                        End Function)
        End Function

        ''' <summary>
        ''' Ejecuta un procedimiento sin resultado; los parámetros de salida quedan en el gestor.
        ''' </summary>
        Public Sub Execute(procedimiento As String, parametros As GestorParametros)
            EjecutaProcedimiento(procedimiento, parametros, 0, Function(comando) comando.ExecuteNonQuery())
        End Sub

        Public Sub Execute(procedimiento As String, ParamArray nombreValor() As Object)
            Execute(procedimiento, CreaGestorParametros(nombreValor))
        End Sub

        ''' <summary>
        ''' Escribe en el histórico el borrado de un registro.
        ''' </summary>
        Public Sub HistoricoDelete(idModulo As Integer, id As Object, idUsuario As Object, idTipoUsuario As Object, descripcion As Object)
            Execute("up_fe_Historico_Insert", "@IdModulo", idModulo, "@IdRegistro", id, "@IdUsuario", idUsuario,
                    "@IdTipoUsuario", idTipoUsuario, "@Descripcion", descripcion, "@Operacion", "Delete")
        End Sub

        Private myProveedor As DbProviderFactory

        ''' <summary>
        ''' Único punto de acceso a la base de datos: proveedor de appSettings("ProveedorDatos"),
        ''' conexión de GLOBAL_Conexion, procedimiento almacenado con una copia de cada SqlParameter;
        ''' al terminar devuelve a los SqlParameter los valores de salida.
        ''' </summary>
        Private Function EjecutaProcedimiento(Of T)(procedimiento As String, parametros As GestorParametros, tiempoEspera As Integer, accion As Func(Of DbCommand, T)) As T
            ' El proveedor se lee una vez: los hilos de consulta usan el mismo.
            If myProveedor Is Nothing Then myProveedor = DbProviderFactories.GetFactory(If(ConfigurationManager.AppSettings("ProveedorDatos"), "System.Data.SqlClient"))
            Dim proveedor As DbProviderFactory = myProveedor
            Dim lista As New List(Of SqlParameter)
            If parametros IsNot Nothing Then lista.AddRange(parametros)

            Using conexion As DbConnection = proveedor.CreateConnection()
                conexion.ConnectionString = GLOBAL_Conexion.CadenaConexion
                conexion.Open()
                Using comando As DbCommand = conexion.CreateCommand()
                    comando.CommandType = CommandType.StoredProcedure
                    comando.CommandText = procedimiento
                    If tiempoEspera > 0 Then comando.CommandTimeout = tiempoEspera
                    For Each parametro As SqlParameter In lista
                        Dim copia As DbParameter = proveedor.CreateParameter()
                        copia.ParameterName = parametro.ParameterName
                        copia.DbType = parametro.DbType
                        copia.Direction = parametro.Direction
                        copia.Size = parametro.Size
                        copia.Value = If(parametro.Value, DBNull.Value)
                        comando.Parameters.Add(copia)
                    Next

                    Dim resultado As T = accion(comando)
                    For i As Integer = 0 To lista.Count - 1
                        If lista(i).Direction <> ParameterDirection.Input Then lista(i).Value = comando.Parameters(i).Value
                    Next
                    Return resultado
                End Using
            End Using
        End Function

        Private Function CreaGestorParametros(nombreValor() As Object) As GestorParametros
            Dim parametros As New GestorParametros
            For i As Integer = 0 To nombreValor.Length - 2 Step 2
                parametros.Add(CStr(nombreValor(i)), nombreValor(i + 1))
            Next
            Return parametros
        End Function

        ''' <summary>
        ''' Carga el resultado actual del lector. DataTable.Load copia del esquema las claves,
        ''' columnas de solo lectura y no nulas; se quitan para poder editar y añadir registros.
        ''' </summary>
        Private Function CargaTabla(lector As DbDataReader) As DataTable
            Dim tabla As New DataTable
            tabla.Load(lector)
            tabla.Constraints.Clear()
            For Each columna As DataColumn In tabla.Columns
                columna.ReadOnly = False
                columna.AllowDBNull = True
                columna.AutoIncrement = False
            Next
            Return tabla
        End Function

#End Region

#Region " Valores nulos "

        Public Function IsNull(valor As Object, valorSiNulo As Object) As Object
            Return IsNullOrNothing(valor, valorSiNulo)
        End Function

        ''' <summary>True si el valor es Nothing o DBNull.</summary>
        Public Function IsNullOrNothing(valor As Object) As Boolean
            Return valor Is Nothing OrElse IsDBNull(valor)
        End Function

        Public Function IsNullOrNothing(valor As Object, valorSiNulo As Object) As Object
            Return If(IsNullOrNothing(valor), valorSiNulo, valor)
        End Function

        Public Function IsNullOrNothing(fila As DataRow, columna As String, valorSiNulo As Object) As Object
            If fila Is Nothing OrElse Not fila.Table.Columns.Contains(columna) Then Return valorSiNulo
            Return IsNullOrNothing(fila(columna), valorSiNulo)
        End Function

        ''' <summary>True si el valor es Nothing, DBNull o texto vacío.</summary>
        Public Function IsNullOrNothingOrEmpty(valor As Object) As Boolean
            Return CogeTextoSinNulos(valor).Trim = String.Empty
        End Function

        Public Function IsNullOrNothingOrEmpty(valor As Object, valorSiVacio As Object) As Object
            Return If(IsNullOrNothingOrEmpty(valor), valorSiVacio, valor)
        End Function

        Public Function IsEmpty(texto As String, valorSiVacio As Object) As Object
            Return IsNullOrNothingOrEmpty(texto, valorSiVacio)
        End Function

        Public Function CogeTextoSinNulos(valor As Object) As String
            Return If(IsNullOrNothing(valor), String.Empty, CStr(valor))
        End Function

        Public Function PrimeraLetraMayuscula(texto As String) As String
            If String.IsNullOrEmpty(texto) Then Return texto
            Return Char.ToUpper(texto(0)) & texto.Substring(1)
        End Function

#End Region

#Region " Registros de una tabla "

        ''' <summary>Primer registro cuya columna vale lo indicado, o Nothing.</summary>
        Public Function CompruebaValorRegistro(tabla As DataTable, columna As String, valor As Object) As DataRow
            Return CompruebaValorRegistros(tabla, columna, valor).FirstOrDefault()
        End Function

        ''' <summary>Primer registro que cumple todos los pares nombre de columna, valor.</summary>
        Public Function CompruebaValorRegistro(tabla As DataTable, condiciones As List(Of NombreValor)) As DataRow
            Return FilasVivas(tabla).FirstOrDefault(Function(fila) condiciones.All(Function(c) MismoValor(fila(c.Nombre), c.Valor)))
        End Function

        Public Function CompruebaValorRegistros(tabla As DataTable, columna As String, valor As Object) As List(Of DataRow)
            Return FilasVivas(tabla).Where(Function(fila) MismoValor(fila(columna), valor)).ToList()
        End Function

        ''' <summary>Pone el valor en la columna de todos los registros de la tabla.</summary>
        Public Sub ActualizaValorRegistro(tabla As DataTable, columna As String, valor As Object)
            ActualizaValorLista(FilasVivas(tabla).ToList(), columna, valor)
        End Sub

        Public Sub ActualizaValorLista(filas As List(Of DataRow), columna As String, valor As Object)
            For Each fila As DataRow In filas
                fila(columna) = valor
            Next
        End Sub

        ''' <summary>Valores de una columna separados, p. ej. "1,2,3".</summary>
        Public Function CreaListaValores(tabla As DataTable, columna As String, separador As Char) As String
            Return String.Join(separador, FilasVivas(tabla).Where(Function(f) Not IsNullOrNothing(f(columna))).Select(Function(f) CStr(f(columna))))
        End Function

        Public Function CogeCadenaValores(tabla As DataTable, columna As String, separador As Char) As String
            Return CreaListaValores(tabla, columna, separador)
        End Function

        ''' <summary>Registro que se va a guardar: el primero de la tabla, o uno nuevo añadido.</summary>
        Public Function CogeDataRowParaInsertUpdate(tabla As DataTable) As DataRow
            If tabla.Rows.Count > 0 Then Return tabla.Rows(0)
            Dim fila As DataRow = tabla.NewRow()
            tabla.Rows.Add(fila)
            Return fila
        End Function

        Private Function FilasVivas(tabla As DataTable) As IEnumerable(Of DataRow)
            Return tabla.Rows.Cast(Of DataRow)().Where(Function(f) f.RowState <> DataRowState.Deleted)
        End Function

        ''' <summary>Compara números como números y lo demás como texto.</summary>
        Private Function MismoValor(a As Object, b As Object) As Boolean
            If IsNullOrNothing(a) OrElse IsNullOrNothing(b) Then Return IsNullOrNothing(a) AndAlso IsNullOrNothing(b)
            If IsNumeric(a) AndAlso IsNumeric(b) Then Return Convert.ToDecimal(a) = Convert.ToDecimal(b)
            Return CStr(a) = CStr(b)
        End Function

#End Region

#Region " Clases "

        ''' <summary>Par nombre, valor.</summary>
        Public Class NombreValor
            Public Property Nombre As String
            Public Property Valor As Object

            Public Sub New(nombre As String, valor As Object)
                Me.Nombre = nombre
                Me.Valor = valor
            End Sub
        End Class

        ''' <summary>
        ''' Parámetro de guardado de una rejilla o panel: columna y parámetro, o un valor fijo.
        ''' </summary>
        Public Class ParametroGuardar
            Public Property NombreColumna As String
            Public Property NombreParametro As String
            Public Property TipoDato As SqlDbType
            Public Property ValorPorDefecto As Object
        End Class

#End Region

    End Module

End Namespace
