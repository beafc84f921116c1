Namespace Recursos

    ''' <summary>
    ''' Botón que abre el texto de su LabelText en una ventana grande para editarlo.
    ''' </summary>
    Public Class BotonAmpliarTexto
        Inherits Button

        Public Sub New()
            ' The button shows an ellipsis as its caption.
            Text = "…"
        End Sub

        Public Property ControlAsociado As LabelText
        Public Property Texto As String

        ''' <summary>
        ''' Título de la ventana (sin él, el de la etiqueta del control).
        ''' </summary>
        Public Property Titulo As String

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            ' With no associated control there is no text to open, so the click does nothing
            ' beyond the base handling.
            If ControlAsociado Is Nothing Then Return
            ' Using disposes the dialog and its controls once ShowDialog returns. The title falls
            ' back to the label's text when Titulo is null or empty.
            Using uxfrmTexto As New Form() With {.Text = If(String.IsNullOrEmpty(Titulo), ControlAsociado.Label.Text, Titulo), .Size = New Size(640, 480),
                                                  .StartPosition = FormStartPosition.CenterParent, .MinimizeBox = False, .ShowInTaskbar = False}
                ' The text is read-only when the associated control is Bloqueado or disabled. In
                ' that case the dialog only lets the user read it.
                Dim uxtxtTexto As New TextBox() With {.Multiline = True, .AcceptsReturn = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill,
                                                      .Text = ControlAsociado.Valor, .ReadOnly = ControlAsociado.Bloqueado OrElse Not ControlAsociado.Enabled}
                Dim uxbtnAceptar As New Button() With {.Text = "Aceptar", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.OK}
                uxfrmTexto.Controls.AddRange({uxtxtTexto, uxbtnAceptar})
                ' The text is written back only on OK and only when it was editable. Closing the
                ' window any other way returns a different result and discards the edits.
                If uxfrmTexto.ShowDialog(FindForm()) = DialogResult.OK AndAlso Not uxtxtTexto.ReadOnly Then ControlAsociado.Valor = uxtxtTexto.Text
            End Using
        End Sub

    End Class

End Namespace
