' Stand-in (stubs/SqlServer): conexión del SQL Server simulado. No hay servidor: abrir y cerrar sólo
' cambian el estado.

Public Class ConexionSimulada
    Inherits DbConnection

    Private eEstado As ConnectionState = ConnectionState.Closed

    Public Overrides Property ConnectionString As String = String.Empty

    Public Overrides ReadOnly Property Database As String
        Get
            Return Valor("Initial Catalog")
        End Get
    End Property

    Public Overrides ReadOnly Property DataSource As String
        Get
            Return Valor("Data Source")
        End Get
    End Property

    Public Overrides ReadOnly Property ServerVersion As String
        Get
            Return "SqlServerSimulado"
        End Get
    End Property

    Public Overrides ReadOnly Property State As ConnectionState
        Get
            Return eEstado
        End Get
    End Property

    Public Overrides Sub Open()
        eEstado = ConnectionState.Open
    End Sub

    Public Overrides Sub Close()
        eEstado = ConnectionState.Closed
    End Sub

    ''' <summary>
    ''' Empty body: Database still reads Initial Catalog afterwards, whereas SqlConnection switches
    ''' to the named database.
    ''' </summary>
    Public Overrides Sub ChangeDatabase(databaseName As String)
    End Sub

    Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
        ' SqlConnection supports transactions; this stub throws for every BeginTransaction call.
        Throw New NotSupportedException("El SQL Server simulado no admite transacciones.")
    End Function

    Protected Overrides Function CreateDbCommand() As DbCommand
        Return New ComandoSimulado With {.Connection = Me}
    End Function

    ''' <summary>
    ''' Valor de una clave de la cadena de conexión ("" si no está).
    ''' </summary>
    Private Function Valor(clave As String) As String
        Dim constructor As New DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
        Return If(constructor.ContainsKey(clave), CStr(constructor(clave)), String.Empty)
    End Function

End Class
