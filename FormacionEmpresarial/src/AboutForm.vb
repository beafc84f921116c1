''' <summary>
''' Ventana "Acerca de" del programa.
''' </summary>
Public Class AboutForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormAbout
End Class
