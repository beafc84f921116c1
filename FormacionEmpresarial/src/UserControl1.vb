''' <summary>
''' Declares the public class UserControl1, whose body declares no fields, properties or methods.
''' </summary>
Public Class UserControl1

End Class
