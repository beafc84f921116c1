Imports System.Collections.ObjectModel
Imports System.Data.SqlClient
Imports Recursos.Comun

Namespace Recursos

    ''' <summary>
    ''' Parámetros con los que un control llama a su procedimiento de selección.
    ''' </summary>
    Public Class MultiDataParametrosSelect

        Public ReadOnly Property Parametros As New Datos.GestorParametros()

        ''' <summary>
        ''' Añade el parámetro escrito en el diseñador; sin valor se envía nulo.
        ''' </summary>
        Public Sub Add(parametro As SqlParameter)
            If parametro.Value Is Nothing OrElse String.Empty.Equals(parametro.Value) Then parametro.Value = DBNull.Value
            Parametros.Add(parametro)
        End Sub

    End Class

    ''' <summary>
    ''' Columnas de una fila que se envían como parámetros al guardarla.
    ''' </summary>
    Public Class MultiDataParametrosGuardar
        Inherits Collection(Of Datos.ParametroGuardar)

        ''' <summary>
        ''' Parámetro por su nombre (Nothing si no está).
        ''' </summary>
        Public ReadOnly Property Parametros(nombre As String) As Datos.ParametroGuardar
            Get
                Return Me.FirstOrDefault(Function(p) String.Equals(p.NombreParametro, nombre, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

    End Class

End Namespace
