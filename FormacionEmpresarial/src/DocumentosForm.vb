''' <summary>
''' Lista de las plantillas de documentos o, en modo Diplomas, de las de diplomas; el modo se
''' pasa a DocumentosModiForm, que guarda EsDiploma según él.
''' </summary>
Public Class DocumentosForm

    Public Enum ModoFormulario
        Normal
        Diplomas
    End Enum

    Public Property Modo() As ModoFormulario = ModoFormulario.Normal

    Public Overrides Sub CogeParametros(ByVal parametros As Recursos.Comun.Datos.GestorParametros)
        parametros.Add("@EsDiploma", If(Modo = ModoFormulario.Diplomas, 1, 0))
    End Sub

    Public Overrides Function CogeFormularioModi(ByVal fila As DataRow) As GalvaraFormModi
        Dim modoModi As DocumentosModiForm.ModoFormulario = DocumentosModiForm.ModoFormulario.Normal
        If Modo = ModoFormulario.Diplomas Then modoModi = DocumentosModiForm.ModoFormulario.Diplomas
        Return New DocumentosModiForm With {.Modo = modoModi}
    End Function

End Class
