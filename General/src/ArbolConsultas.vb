''' <summary>
''' Árbol de una consulta jerárquica: el procedimiento devuelve filas con Id, IdPadre y Nombre, y
''' las que no tienen padre (nulo o 0) son las raíces. Cada nodo guarda su fila en Tag.
''' </summary>
Public Class ArbolConsultas
    Inherits TreeView

    ''' <summary>Procedimiento de la consulta.</summary>
    Public Property ProcSelect As String

    ''' <summary>Fila del nodo seleccionado, o Nothing.</summary>
    Public ReadOnly Property RegistroSeleccionado As DataRow
        Get
            Return If(SelectedNode Is Nothing, Nothing, CType(SelectedNode.Tag, DataRow))
        End Get
    End Property

    ''' <summary>Vuelve a cargar el árbol desde el procedimiento.</summary>
    Public Sub Cargar()
        Dim filas As DataRowCollection = Recursos.Comun.Datos.Select(ProcSelect).Rows
        BeginUpdate()
        Nodes.Clear()
        AnadeHijos(Nodes, 0, filas)
        EndUpdate()
    End Sub

    Private Sub AnadeHijos(ByVal nodos As TreeNodeCollection, ByVal idPadre As Integer, ByVal filas As DataRowCollection)
        For Each fila As DataRow In filas
            If CInt(Recursos.Comun.Datos.IsNull(fila("IdPadre"), 0)) = idPadre AndAlso CInt(fila("Id")) <> idPadre Then
                Dim nodo As TreeNode = nodos.Add(CStr(fila("Nombre")))
                nodo.Tag = fila
                AnadeHijos(nodo.Nodes, CInt(fila("Id")), filas)
            End If
        Next
    End Sub

End Class

''' <summary>Árbol de consultas de la segunda versión de la ventana de archivos; se comporta como ArbolConsultas.</summary>
Public Class ArbolConsultas_v2
    Inherits ArbolConsultas
End Class
