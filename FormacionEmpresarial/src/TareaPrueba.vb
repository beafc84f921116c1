''' <summary>
''' Public class with no members; it neither inherits from nor references Tarea.
''' </summary>
Public Class TareaPrueba

End Class
