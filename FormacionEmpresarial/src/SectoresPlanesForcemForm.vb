''' <summary>
''' Buscador de los sectores de los planes: con ModoSeleccion se elige uno (RegistroSeleccionado) y
''' con Asignar varios (Seleccion), sin los de CadenaIds, que ya están asignados.
''' </summary>
Public Class SectoresPlanesForcemForm

    Public WriteOnly Property Asignar() As Boolean
        Set(ByVal value As Boolean)
            ModoSeleccion = value
        End Set
    End Property

    ''' <summary>
    ''' Ids separados por comas que no se listan.
    ''' </summary>
    Public Property CadenaIds() As String

    ''' <summary>
    ''' Filas elegidas, o Nothing si no se elige ninguna.
    ''' </summary>
    Public ReadOnly Property Seleccion() As List(Of DataRow)
        Get
            If RegistrosSeleccionadosDataTable Is Nothing OrElse RegistrosSeleccionadosDataTable.Rows.Count = 0 Then Return Nothing
            Return RegistrosSeleccionadosDataTable.Rows.Cast(Of DataRow)().ToList()
        End Get
    End Property

    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As Recursos.Comun.Datos.GestorParametros, ByRef cadenaFiltrado As String)
        If Not String.IsNullOrEmpty(CadenaIds) Then parametros.Add("@CadenaIdsSectorPlanForcemNotIn", CadenaIds)
    End Sub

End Class
