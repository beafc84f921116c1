''' <summary>
''' Declares an empty public class that adds no fields, properties or methods.
''' </summary>
Public Class PruebaForm

End Class
