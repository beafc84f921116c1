''' <summary>
''' Lista de los tipos de avisos por correo, solo de consulta, y buscador del tipo de aviso de
''' ProgramacionAvisosModiForm.
''' </summary>
Public Class ProgramacionAvisosTiposForm
End Class
