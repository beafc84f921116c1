Partial Class PrincipalForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormPrincipal

End Class
