Public Class EditorSeguridadForm
    Inherits Form
End Class
