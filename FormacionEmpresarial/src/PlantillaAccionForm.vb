''' <summary>
''' Buscador de las plantillas de acciones formativas: con Asignar se abre para elegir una, que
''' queda en Seleccion (Nothing si no se elige).
''' </summary>
Public Class PlantillaAccionForm

    Public WriteOnly Property Asignar() As Boolean
        Set(ByVal value As Boolean)
            ModoSeleccion = value
        End Set
    End Property

    Public ReadOnly Property Seleccion() As DataRow
        Get
            Return RegistroSeleccionado
        End Get
    End Property

End Class
