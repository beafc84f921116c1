' Stand-in (stubs/SqlServer): parámetros del SQL Server simulado. El nombre se acepta con "@", con
' "@@" o sin él.

Public Class ParametroSimulado
    Inherits DbParameter

    ''' <summary>
    ''' DbType stays Object whatever Value holds; SqlParameter infers it from Value.
    ''' </summary>
    Public Overrides Property DbType As DbType = DbType.Object
    Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
    Public Overrides Property IsNullable As Boolean = True
    Public Overrides Property ParameterName As String = String.Empty
    Public Overrides Property Size As Integer
    Public Overrides Property SourceColumn As String = String.Empty
    Public Overrides Property SourceColumnNullMapping As Boolean
    Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
    Public Overrides Property Value As Object

    Public Overrides Sub ResetDbType()
        DbType = DbType.Object
    End Sub

End Class

''' <summary>
''' Colección de parámetros de un comando.
''' </summary>
Public Class ParametrosSimulados
    Inherits DbParameterCollection

    Friend ReadOnly Lista As New List(Of DbParameter)

    Public Overrides ReadOnly Property Count As Integer
        Get
            Return Lista.Count
        End Get
    End Property

    Public Overrides ReadOnly Property SyncRoot As Object
        Get
            Return Lista
        End Get
    End Property

    Public Overrides Function Add(value As Object) As Integer
        ' Nothing is stored here without error; SqlParameterCollection throws
        ' ArgumentNullException for a null parameter.
        Lista.Add(CType(value, DbParameter))
        Return Lista.Count - 1
    End Function

    Public Overrides Sub AddRange(values As Array)
        For Each valor As Object In values
            Add(valor)
        Next
    End Sub

    Public Overrides Sub Clear()
        Lista.Clear()
    End Sub

    Public Overrides Function Contains(value As Object) As Boolean
        Return Lista.Contains(TryCast(value, DbParameter))
    End Function

    Public Overrides Function Contains(value As String) As Boolean
        Return IndexOf(value) >= 0
    End Function

    Public Overrides Sub CopyTo(array As Array, index As Integer)
        CType(Lista, ICollection).CopyTo(array, index)
    End Sub

    Public Overrides Function GetEnumerator() As IEnumerator
        Return Lista.GetEnumerator()
    End Function

    Public Overrides Function IndexOf(value As Object) As Integer
        Return Lista.IndexOf(TryCast(value, DbParameter))
    End Function

    Public Overrides Function IndexOf(parameterName As String) As Integer
        Return Lista.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Overrides Sub Insert(index As Integer, value As Object)
        Lista.Insert(index, CType(value, DbParameter))
    End Sub

    Public Overrides Sub Remove(value As Object)
        Lista.Remove(TryCast(value, DbParameter))
    End Sub

    Public Overrides Sub RemoveAt(index As Integer)
        Lista.RemoveAt(index)
    End Sub

    Public Overrides Sub RemoveAt(parameterName As String)
        ' An unknown name gives index -1, so List throws ArgumentOutOfRangeException;
        ' SqlParameterCollection throws IndexOutOfRangeException instead.
        Lista.RemoveAt(IndexOf(parameterName))
    End Sub

    Protected Overrides Function GetParameter(index As Integer) As DbParameter
        Return Lista(index)
    End Function

    Protected Overrides Function GetParameter(parameterName As String) As DbParameter
        Return Lista(IndexOf(parameterName))
    End Function

    Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
        Lista(index) = value
    End Sub

    Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
        Lista(IndexOf(parameterName)) = value
    End Sub

End Class
