''' <summary>
''' Lista de las inspecciones de cursos; CursosModiForm la acopla con IdCurso y el filtro de su
''' curso fijos, y las inspecciones nuevas son entonces de ese curso.
''' </summary>
Public Class CursosInspeccionesForm

    Public Property IdCurso() As Integer

    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As TipoAccionEstandarFormulario) As GalvaraFormModi20
        Return New CursosInspeccionesModiForm With {.IdCurso = IdCurso, .NombreCurso = uxfltCurso.TextoTextBox}
    End Function

    Private Sub uxfltCurso_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfltCurso.ClickBoton
        uxfltCurso.ControlEnlazado = New CursosForm
    End Sub

End Class
