''' <summary>
''' Lista de los envíos de material; con IdCurso (desde CursosForm), solo los de ese curso. Los
''' envíos nuevos son del curso del filtro.
''' </summary>
Public Class EnviosMaterialForm

    ''' <summary>
    ''' Deja fijo en el filtro el curso, que ya no se puede cambiar.
    ''' </summary>
    Public Property IdCurso() As Integer
        Get
            Return uxfltCurso.Valor
        End Get
        Set(ByVal value As Integer)
            uxfltCurso.TextoTextBox = NombreCurso(value)
            uxfltCurso.Valor = value
            uxfltCurso.Checked = True
            uxfltCurso.Enabled = False
        End Set
    End Property

    Public Overrides Function CogeFormularioModi(ByVal fila As DataRow) As GalvaraFormModi
        Dim id As Integer = If(fila Is Nothing, uxfltCurso.Valor, CInt(fila("IdCursoFormacionEmpresarial")))
        If id = 0 Then
            MsgBox("Seleccione un curso en el filtro.", MsgBoxStyle.Information, "Envíos de material")
            Return Nothing
        End If
        Return New EnviosMaterialModiForm With {.IdCurso = id, .Curso = NombreCurso(id)}
    End Function

    Private Function NombreCurso(ByVal id As Integer) As String
        Dim curso As DataRow = Recursos.Comun.Datos.SelectRegistro("up_fe_Cursos_Select", "@IdCurso", id)
        Return If(curso Is Nothing, String.Empty, Recursos.Comun.Datos.CogeTextoSinNulos(curso("Nombre")))
    End Function

    Private Sub uxfltCurso_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfltCurso.ClickBoton
        uxfltCurso.ControlEnlazado = New CursosForm
    End Sub

End Class
