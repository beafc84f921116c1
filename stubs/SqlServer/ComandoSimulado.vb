' Stand-in (stubs/SqlServer): comando del SQL Server simulado. CommandText es el nombre del
' procedimiento almacenado; BaseDatosSimulada lo ejecuta sobre las tablas del archivo de datos.

Public Class ComandoSimulado
    Inherits DbCommand

    Private ReadOnly mParametros As New ParametrosSimulados()

#Region "Propiedades"

    Public Overrides Property CommandText As String = String.Empty
    Public Overrides Property CommandTimeout As Integer = 30
    Public Overrides Property CommandType As CommandType = CommandType.StoredProcedure
    Public Overrides Property DesignTimeVisible As Boolean
    Public Overrides Property UpdatedRowSource As UpdateRowSource
    Protected Overrides Property DbConnection As DbConnection
    Protected Overrides Property DbTransaction As DbTransaction

    Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
        Get
            Return mParametros
        End Get
    End Property

#End Region

#Region "Ejecución"

    ''' <summary>
    ''' Devuelve los conjuntos de resultados del procedimiento (uno o varios).
    ''' </summary>
    Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
        Return New DataTableReader(BaseDatosSimulada.Ejecutar(CommandText, mParametros.Lista, 0))
    End Function

    ''' <summary>
    ''' Devuelve las filas afectadas (-1 en una consulta).
    ''' </summary>
    Public Overrides Function ExecuteNonQuery() As Integer
        Dim iAfectadas As Integer = -1
        BaseDatosSimulada.Ejecutar(CommandText, mParametros.Lista, iAfectadas)
        Return iAfectadas
    End Function

    Public Overrides Function ExecuteScalar() As Object
        Dim tabla As DataTable = BaseDatosSimulada.Ejecutar(CommandText, mParametros.Lista, 0)(0)
        Return If(tabla.Rows.Count > 0 AndAlso tabla.Columns.Count > 0, tabla.Rows(0)(0), Nothing)
    End Function

    Public Overrides Sub Cancel()
    End Sub

    Public Overrides Sub Prepare()
    End Sub

    Protected Overrides Function CreateDbParameter() As DbParameter
        Return New ParametroSimulado()
    End Function

#End Region

End Class
