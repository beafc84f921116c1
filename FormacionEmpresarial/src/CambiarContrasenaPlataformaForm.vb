Imports Recursos.Comun
Public Class CambiarContrasenaPlataformaForm
    Inherits Recursos.Comun.ControlUX.GalvaraForm

    ''' <summary>
    ''' Local student id, passed to the stored procedure that stores the web password; callers set
    ''' IdAlumno before Guardar is clicked.
    ''' </summary>
    Private iIdAlumno As Integer

    ''' <summary>
    ''' Student id on the platform side, used for the remote password change; callers set
    ''' IdVirtualiaAlumno beforehand.
    ''' </summary>
    Private iIdVirtualiaAlumno As Integer


    Public Property IdAlumno() As Integer
        Get
            Return iIdAlumno
        End Get
        Set(ByVal value As Integer)
            iIdAlumno = value
        End Set
    End Property

    Public Property IdVirtualiaAlumno() As Integer
        Get
            Return iIdVirtualiaAlumno
        End Get
        Set(ByVal value As Integer)
            iIdVirtualiaAlumno = value
        End Set
    End Property

    Private Sub CambiarContrasenaPlataformaForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Comun.ControlUX.CargaIconos(Me)

        ' Both boxes are masked so neither entry is shown as typed.
        Me.uxtxtContrasena.TextBox.PasswordChar = "*"
        Me.uxtxtConfirmarContrasena.TextBox.PasswordChar = "*"
    End Sub

    Private Sub uxbtnGuardar_Click(sender As Object, e As EventArgs) Handles uxbtnGuardar.Click
        ' The two entries must match exactly; otherwise only a notice appears and the form stays
        ' open.
        If Me.uxtxtContrasena.Valor = Me.uxtxtConfirmarContrasena.Valor Then
            ' The platform change runs first, and the local record is updated only when it returns
            ' True; a False result leaves the form open with no message.
            If RecursosFE.ComunFE.Datos.CambiarContrasenaAlumnoPlataforma(iIdVirtualiaAlumno, Me.uxtxtContrasena.Valor) Then
                Datos.Execute("up_fx_Alumnos_Update_ClaveWeb", "@IdAlumno", iIdAlumno, "@ClaveWeb", Me.uxtxtContrasena.Valor)
                MsgBox("Se ha modificado la contraseña.", MsgBoxStyle.Information, "Atención")

                Me.Close()
            End If
        Else
            MsgBox("La contraseña debe coincidir en los dos sitios", MsgBoxStyle.Information, "Atención")
        End If

    End Sub

    Private Sub uxbtnSalir_Click(sender As Object, e As EventArgs) Handles uxbtnSalir.Click
        Me.Close()
    End Sub

End Class
