Namespace Recursos

    ''' <summary>
    ''' Barra con un botón por cada ventana abierta del formulario principal (MDI); el botón
    ''' activa su ventana.
    ''' </summary>
    Public Class BarraVentanasAbiertas
        Inherits ToolStrip

        ''' <summary>
        ''' The form whose MdiChildActivate event the bar follows. It is kept so the handler can be
        ''' taken off the old form when the bar gets a new parent.
        ''' </summary>
        Private oFormulario As Form

        Public Sub New()
            MyBase.New()
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            ' The old form's handler is removed first, so a bar that moves between forms listens
            ' to only one of them. If FindForm returns Nothing (the bar is not yet in a form),
            ' nothing is subscribed.
            If oFormulario IsNot Nothing Then RemoveHandler oFormulario.MdiChildActivate, AddressOf Formulario_MdiChildActivate
            oFormulario = FindForm()
            If oFormulario IsNot Nothing Then AddHandler oFormulario.MdiChildActivate, AddressOf Formulario_MdiChildActivate
        End Sub

        ''' <summary>
        ''' Rehace los botones, sin la ventana que se cierra.
        ''' </summary>
        Private Sub Actualiza(Optional cerrada As Form = Nothing)
            ' All buttons are rebuilt from scratch on each activation or close, so no button is
            ' kept from an earlier pass.
            Items.Clear()
            For Each ventana As Form In oFormulario.MdiChildren
                ' The closed window is skipped even if it is still listed in MdiChildren when
                ' FormClosed fires, so it never gets a button.
                If ventana Is cerrada Then Continue For
                Dim boton As New ToolStripButton(ventana.Text) With {.Checked = ventana Is oFormulario.ActiveMdiChild}
                AddHandler boton.Click, Sub() ventana.Activate()
                Items.Add(boton)
                ' Removing before adding keeps one FormClosed subscription per window, even though
                ' Actualiza runs on every activation. Otherwise each rebuild would add another
                ' handler, and a single close would rebuild the bar many times.
                RemoveHandler ventana.FormClosed, AddressOf Ventana_FormClosed
                AddHandler ventana.FormClosed, AddressOf Ventana_FormClosed
            Next
        End Sub

        Private Sub Formulario_MdiChildActivate(sender As Object, e As EventArgs)
            Actualiza()
        End Sub

        Private Sub Ventana_FormClosed(sender As Object, e As FormClosedEventArgs)
            Actualiza(CType(sender, Form))
        End Sub

    End Class

End Namespace
