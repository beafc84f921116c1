''' <summary>
''' Buscador de consultores de EncuestasForm, solo de consulta (la lista completa está en
''' FormacionEmpresarial, que esta parte no ve).
''' </summary>
Public Class ConsultoresForm
End Class
