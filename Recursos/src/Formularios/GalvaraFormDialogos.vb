Namespace Recursos.Comun

    Partial Public Module ControlUX

        ''' <summary>
        ''' Servidor y base de datos de la conexión: se guardan en la configuración local, los usa el
        ''' siguiente acceso y, si ya hay conexión, pasan a GLOBAL_Conexion.
        ''' </summary>
        Public Class GalvaraFormConexion
            Inherits GalvaraForm

            ''' <summary>
            ''' Sits at x=100, to the right of the labels that Etiqueta places at x=12; the tops 12
            ''' and 42 pair with label tops 15 and 45, so each label sits 3 pixels lower to line up
            ''' with its box's text.
            ''' </summary>
            Private ReadOnly uxtxtServidor As New TextBox() With {.Name = "uxtxtServidor", .Location = New Point(100, 12), .Width = 200}
            Private ReadOnly uxtxtBaseDatos As New TextBox() With {.Name = "uxtxtBaseDatos", .Location = New Point(100, 42), .Width = 200}
            ''' <summary>
            ''' Only Aceptar is WithEvents, because only it runs code on Click; Cancelar closes the
            ''' dialog through its own DialogResult.
            ''' </summary>
            Private WithEvents uxbtnAceptar As New Button() With {.Name = "uxbtnAceptar", .Text = "Aceptar", .Location = New Point(144, 78)}

            Public Sub New()
                ' Cancelar stays local since nothing handles its Click: its DialogResult of
                ' Cancel, and its role as CancelButton (Esc), close the dialog without saving.
                Dim uxbtnCancelar As New Button() With {.Name = "uxbtnCancelar", .Text = "Cancelar", .Location = New Point(225, 78), .DialogResult = DialogResult.Cancel}
                PreparaDialogo(Me, "Configurar conexión", New Size(312, 112), uxbtnAceptar, uxbtnCancelar)
                Controls.AddRange({Etiqueta("Servidor", 15), uxtxtServidor, Etiqueta("Base de datos", 45), uxtxtBaseDatos, uxbtnAceptar, uxbtnCancelar})
            End Sub

            Friend Overrides Sub Inicializar()
                ' A saved local value wins over the current connection, and an empty one falls
                ' back to GLOBAL_Conexion, then to "". Because VB compares a Nothing string as
                ' equal to "", a key that ValorLocal returns as Nothing also falls back.
                Dim servidor As String = ValorLocal("Servidor")
                Dim baseDatos As String = ValorLocal("BaseDatos")
                uxtxtServidor.Text = If(servidor <> "", servidor, If(GLOBAL_Conexion?.Servidor, ""))
                uxtxtBaseDatos.Text = If(baseDatos <> "", baseDatos, If(GLOBAL_Conexion?.BaseDatos, ""))
            End Sub

            Private Sub uxbtnAceptar_Click(sender As Object, e As EventArgs) Handles uxbtnAceptar.Click
                Try
                    ' The local settings are saved even with no connection open, so the next
                    ' access uses them; both targets get the same trimmed text.
                    GuardaValorLocal("Servidor", uxtxtServidor.Text.Trim())
                    GuardaValorLocal("BaseDatos", uxtxtBaseDatos.Text.Trim())
                    If GLOBAL_Conexion IsNot Nothing Then
                        GLOBAL_Conexion.Servidor = uxtxtServidor.Text.Trim()
                        GLOBAL_Conexion.BaseDatos = uxtxtBaseDatos.Text.Trim()
                    End If
                    ' Setting DialogResult closes the modal dialog with OK. If a save throws, the
                    ' error is only logged and the dialog stays open.
                    DialogResult = DialogResult.OK
                Catch ex As Exception
                    ControlErrores.Log(ex, Me)
                End Try
            End Sub
        End Class

        ''' <summary>
        ''' Acerca de: aplicación, versión, usuario y servidor.
        ''' </summary>
        Public Class GalvaraFormAbout
            Inherits GalvaraForm

            ''' <summary>
            ''' Sized for the five lines that Inicializar writes.
            ''' </summary>
            Private ReadOnly uxlblDatos As New Label() With {.Name = "uxlblDatos", .Location = New Point(12, 12), .Size = New Size(288, 90)}

            Public Sub New()
                Dim uxbtnAceptar As New Button() With {.Name = "uxbtnAceptar", .Text = "Aceptar", .Location = New Point(225, 108), .DialogResult = DialogResult.OK}
                ' The same button is passed as both accept and cancel, so Enter and Esc both close
                ' the dialog with OK.
                PreparaDialogo(Me, "Acerca de", New Size(312, 142), uxbtnAceptar, uxbtnAceptar)
                Controls.AddRange({uxlblDatos, uxbtnAceptar})
            End Sub

            Friend Overrides Sub Inicializar()
                ' Without a connection the last line reads "Servidor:  - ", with both parts empty.
                uxlblDatos.Text = String.Join(Environment.NewLine, {GLOBAL_NombreAplicacion, "Versión " & Application.ProductVersion, "",
                                              "Usuario: " & GLOBAL_UsuarioNombre, "Servidor: " & If(GLOBAL_Conexion?.Servidor, "") & " - " & If(GLOBAL_Conexion?.BaseDatos, "")})
            End Sub
        End Class

        ''' <summary>
        ''' Cambio de la contraseña del usuario (SeguridadUnificada_Identidad_Update), escrita dos veces.
        ''' </summary>
        Public Class GalvaraFormCambiarContrasena
            Inherits GalvaraForm

            Private WithEvents myBotonAceptar As Button
            Private WithEvents myBotonCancelar As Button

            ''' <summary>
            ''' The subform's designer assigns both boxes; the Accept handler reads them on every
            ''' click.
            ''' </summary>
            Public Property TextBoxContrasena As TextBox
            Public Property TextBoxConfirmar As TextBox

            ''' <summary>
            ''' Despite its name it holds the Accept button; assigning it to the WithEvents field
            ''' moves the Click handler from the old button to the new one.
            ''' </summary>
            Public Property TextBoxAceptar As Button
                Get
                    Return myBotonAceptar
                End Get
                Set(value As Button)
                    myBotonAceptar = value
                End Set
            End Property

            Public Property TextBoxCancelar As Button
                Get
                    Return myBotonCancelar
                End Get
                Set(value As Button)
                    myBotonCancelar = value
                End Set
            End Property

            Private Sub myBotonAceptar_Click(sender As Object, e As EventArgs) Handles myBotonAceptar.Click
                Try
                    ' The checks run in order: empty first, then mismatch. Only text that passes
                    ' both reaches the database; the comparison is exact and untrimmed, so "abc "
                    ' and "abc" do not match.
                    If TextBoxContrasena.Text = "" Then
                        MsgBox("Introduzca la contraseña nueva.", MsgBoxStyle.Information, Text)
                    ElseIf TextBoxContrasena.Text <> TextBoxConfirmar.Text Then
                        MsgBox("La confirmación no coincide con la contraseña.", MsgBoxStyle.Information, Text)
                    Else
                        ' The success message and closing come only if Execute does not throw;
                        ' otherwise the error is logged and the form stays open with the text
                        ' kept.
                        Datos.Execute("SeguridadUnificada_Identidad_Update", "@IdIdentidad", GLOBAL_IdIdentidad, "@Contrasena", TextBoxContrasena.Text)
                        MsgBox("La contraseña se ha cambiado.", MsgBoxStyle.Information, Text)
                        DialogResult = DialogResult.OK
                        ' Setting DialogResult already closes a modal form; Close also covers a
                        ' form shown without ShowDialog.
                        Close()
                    End If
                Catch ex As Exception
                    ControlErrores.Log(ex, Me)
                End Try
            End Sub

            Private Sub myBotonCancelar_Click(sender As Object, e As EventArgs) Handles myBotonCancelar.Click
                ' No DialogResult is set, so a form shown with ShowDialog returns Cancel and the
                ' password is unchanged.
                Close()
            End Sub
        End Class

        ''' <summary>
        ''' Aviso de que el programa se cerrará para actualizarlo; el subformulario lleva la cuenta atrás.
        ''' </summary>
        Public Class GalvaraFormAvisoActualizacionRemoto
            Inherits GalvaraForm
        End Class

        ''' <summary>
        ''' Aspecto común de los diálogos creados por código.
        ''' </summary>
        Private Sub PreparaDialogo(dialogo As Form, titulo As String, tamano As Size, aceptar As Button, cancelar As Button)
            ' Gives the dialog a fixed border with no maximize or minimize box, keeps it off the
            ' taskbar and centres it on its owner; AcceptButton and CancelButton map Enter and Esc
            ' to the two buttons.
            dialogo.Text = titulo
            dialogo.ClientSize = tamano
            dialogo.FormBorderStyle = FormBorderStyle.FixedDialog
            dialogo.MaximizeBox = False
            dialogo.MinimizeBox = False
            dialogo.ShowInTaskbar = False
            dialogo.StartPosition = FormStartPosition.CenterParent
            dialogo.AcceptButton = aceptar
            dialogo.CancelButton = cancelar
        End Sub

        Private Function Etiqueta(texto As String, arriba As Integer) As Label
            ' AutoSize lets each label grow to fit its text; all labels share x=12, and the caller
            ' chooses the top.
            Return New Label() With {.Text = texto, .Location = New Point(12, arriba), .AutoSize = True}
        End Function

    End Module

End Namespace
