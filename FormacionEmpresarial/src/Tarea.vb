''' <summary>
''' Public class with no members; instances have only the behavior inherited from Object.
''' </summary>
Public Class Tarea

End Class
