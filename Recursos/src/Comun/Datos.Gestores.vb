Imports System.Collections.ObjectModel
Imports System.Data.SqlClient

Namespace Recursos.Comun

    Partial Public Module Datos

#Region " GestorParametros "

        ''' <summary>
        ''' Parámetros de un procedimiento almacenado.
        ''' </summary>
        Public Class GestorParametros
            Inherits Collection(Of SqlParameter)
            Implements IDisposable

            Public Overloads Function Add(nombre As String, valor As Object) As SqlParameter
                Dim parametro As New SqlParameter(nombre, valor)
                Add(parametro)
                Return parametro
            End Function

            Public Overloads Function Add(nombre As String, valor As Object, tipo As SqlDbType) As SqlParameter
                Dim parametro As SqlParameter = Add(nombre, valor)
                parametro.SqlDbType = tipo
                Return parametro
            End Function

            Public Overloads Function Add(nombre As String, valor As Object, direccion As ParameterDirection) As SqlParameter
                Dim parametro As SqlParameter = Add(nombre, valor)
                parametro.Direction = direccion
                Return parametro
            End Function

            ''' <summary>Parámetro por su nombre (sin distinguir mayúsculas), o Nothing.</summary>
            Default Public Overloads ReadOnly Property Item(nombre As String) As SqlParameter
                Get
                    Return Me.FirstOrDefault(Function(p) String.Equals(p.ParameterName, nombre, StringComparison.OrdinalIgnoreCase))
                End Get
            End Property

            ''' <summary>Copia con parámetros nuevos de los mismos nombres, valores y tipos.</summary>
            Public Function Clonar() As GestorParametros
                Dim copia As New GestorParametros
                For Each parametro As SqlParameter In Me
                    copia.Add(CType(CType(parametro, ICloneable).Clone(), SqlParameter))
                Next
                Return copia
            End Function

            Public Sub Dispose() Implements IDisposable.Dispose
                Clear()
            End Sub
        End Class

#End Region

#Region " GestorEnlaces "

        ''' <summary>
        ''' Enlace de una columna de la tabla con un parámetro de los procedimientos de guardado.
        ''' </summary>
        Public Class Enlace
            Friend ReadOnly Columna As String
            Friend ReadOnly Parametro As String
            Friend ReadOnly EsClave As Boolean
            Friend ReadOnly Tipo As SqlDbType?
            Friend ValorAsignado As Boolean
            Private myValor As Object

            Friend Sub New(columna As String, parametro As String, esClave As Boolean, tipo As SqlDbType?)
                Me.Columna = columna
                Me.Parametro = parametro
                Me.EsClave = esClave
                Me.Tipo = tipo
            End Sub

            ''' <summary>Valor que se envía en lugar del de la columna.</summary>
            Public Property Valor As Object
                Get
                    Return myValor
                End Get
                Set(value As Object)
                    myValor = value
                    ValorAsignado = True
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Guarda los registros de una tabla con sus procedimientos Insert, Update y Delete,
        ''' enlazando columnas con parámetros.
        ''' </summary>
        Public Class GestorEnlaces
            Private ReadOnly myEnlaces As New List(Of Enlace)

            Public Property DataSource As DataTable
            ''' <summary>Parámetros que van en todas las llamadas sin estar enlazados a columnas.</summary>
            Public ReadOnly Property ParametrosExtra As New GestorParametros
            Public Property ProcedimientoInsert As String
            Public Property ProcedimientoUpdate As String
            Public Property ProcedimientoDelete As String
            ''' <summary>Escribe los valores asignados en el primer registro (lo crea si no hay) antes de guardar.</summary>
            Public Property RellenarPrimerRegistro As Boolean
            ''' <summary>Acepta los cambios de la tabla después de guardar.</summary>
            Public Property LlamarAcceptChanges As Boolean = True

            Public Sub New()
            End Sub

            Public Sub New(tabla As DataTable)
                DataSource = tabla
            End Sub

            ''' <summary>Enlaza la columna con el parámetro; esClave la marca como clave del registro.</summary>
            Public Function Add(columna As String, parametro As String, Optional esClave As Boolean = False) As Enlace
                Return Agrega(New Enlace(columna, parametro, esClave, Nothing))
            End Function

            Public Function Add(columna As String, parametro As String, tipo As SqlDbType) As Enlace
                Return Agrega(New Enlace(columna, parametro, False, tipo))
            End Function

            ''' <summary>Un parámetro ya enlazado se sustituye por el nuevo enlace: cada parámetro va una vez.</summary>
            Private Function Agrega(enlace As Enlace) As Enlace
                Dim i As Integer = myEnlaces.FindIndex(Function(e) String.Equals(e.Parametro.TrimStart("@"c), enlace.Parametro.TrimStart("@"c), StringComparison.OrdinalIgnoreCase))
                If i >= 0 Then myEnlaces(i) = enlace Else myEnlaces.Add(enlace)
                Return enlace
            End Function

            ''' <summary>
            ''' Guarda cada registro añadido, modificado o borrado de la tabla: Insert si es nuevo o su
            ''' clave está vacía (la clave vuelve del parámetro de entrada/salida a su columna), Update si
            ''' no, Delete con la clave para los borrados. Sin tabla, o sin registros, hace una sola llamada
            ''' con los valores asignados, si los hay.
            ''' </summary>
            Public Sub Actualiza()
                Dim tabla As DataTable = DataSource
                If RellenarPrimerRegistro AndAlso tabla IsNot Nothing Then
                    Dim primera As DataRow = CogeDataRowParaInsertUpdate(tabla)
                    For Each enlace As Enlace In myEnlaces.Where(Function(e) e.ValorAsignado AndAlso tabla.Columns.Contains(e.Columna))
                        Try
                            primera(enlace.Columna) = If(enlace.Valor, DBNull.Value)
                        Catch ex As ArgumentException
                            ' La columna no admite el valor: se envía igualmente en el parámetro.
                        End Try
                    Next
                End If

                If tabla Is Nothing OrElse tabla.Rows.Count = 0 Then
                    If myEnlaces.Any(Function(e) e.ValorAsignado) Then Guarda(Nothing)
                    Exit Sub
                End If
                For Each fila As DataRow In tabla.Rows.Cast(Of DataRow)().ToList()
                    If fila.RowState <> DataRowState.Unchanged Then Guarda(fila)
                Next
                If LlamarAcceptChanges Then tabla.AcceptChanges()
            End Sub

            Private Sub Guarda(fila As DataRow)
                Dim borrada As Boolean = fila IsNot Nothing AndAlso fila.RowState = DataRowState.Deleted
                Dim version As DataRowVersion = If(borrada, DataRowVersion.Original, DataRowVersion.Current)
                Dim clave As Enlace = myEnlaces.FirstOrDefault(Function(e) e.EsClave)
                Dim claveVacia As Boolean = clave IsNot Nothing AndAlso
                    {"", "0"}.Contains(CogeTextoSinNulos(ValorEnlace(clave, fila, version)).Trim)
                Dim nueva As Boolean = Not borrada AndAlso (claveVacia OrElse (fila IsNot Nothing AndAlso fila.RowState = DataRowState.Added))
                Dim procedimiento As String = If(borrada, ProcedimientoDelete, If(nueva, ProcedimientoInsert, ProcedimientoUpdate))
                If String.IsNullOrEmpty(procedimiento) Then Exit Sub

                Dim parametros As New GestorParametros
                Dim parametroClave As SqlParameter = Nothing
                ' Un borrado solo lleva la clave (si la hay) y los parámetros extra.
                For Each enlace As Enlace In myEnlaces.Where(Function(e) Not borrada OrElse clave Is Nothing OrElse e Is clave)
                    Dim parametro As SqlParameter = parametros.Add(enlace.Parametro, ValorEnlace(enlace, fila, version))
                    If enlace.Tipo.HasValue Then parametro.SqlDbType = enlace.Tipo.Value
                    If enlace Is clave Then
                        parametroClave = parametro
                        parametro.Direction = ParameterDirection.InputOutput
                        If Not enlace.Tipo.HasValue Then parametro.SqlDbType = SqlDbType.Int
                    End If
                Next
                For Each parametro As SqlParameter In ParametrosExtra
                    parametros.Add(parametro)
                Next

                Execute(procedimiento, parametros)

                If nueva AndAlso parametroClave IsNot Nothing AndAlso fila IsNot Nothing AndAlso fila.Table.Columns.Contains(clave.Columna) Then
                    fila(clave.Columna) = If(parametroClave.Value, DBNull.Value)
                End If
            End Sub

            ''' <summary>Valor asignado al enlace o, si no tiene, el de su columna en el registro.</summary>
            Private Function ValorEnlace(enlace As Enlace, fila As DataRow, version As DataRowVersion) As Object
                If enlace.ValorAsignado Then Return enlace.Valor
                If fila IsNot Nothing AndAlso fila.Table.Columns.Contains(enlace.Columna) Then Return fila(enlace.Columna, version)
                Return DBNull.Value
            End Function
        End Class

#End Region

    End Module

End Namespace
