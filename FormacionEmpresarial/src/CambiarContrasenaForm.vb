''' <summary>
''' Password-change form that adds no members of its own; all behaviour comes from its base form.
''' </summary>
Public Class CambiarContrasenaForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormCambiarContrasena

End Class
