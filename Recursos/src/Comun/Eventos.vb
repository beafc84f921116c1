Namespace Recursos.Comun

    ''' <summary>
    ''' Manejadores de eventos reutilizables (AddHandler).
    ''' </summary>
    Public Module Eventos

        ''' <summary>KeyDown: no deja escribir en el control.</summary>
        Public Sub CancelaEscrituraKeyDown(sender As Object, e As KeyEventArgs)
            e.SuppressKeyPress = True
        End Sub

        ''' <summary>KeyPress de un ComboBox: completa con el primer elemento que empieza por lo escrito.</summary>
        Public Sub ComboEscribe(sender As Object, e As KeyPressEventArgs)
            Dim combo As ComboBox = CType(sender, ComboBox)
            If Char.IsControl(e.KeyChar) Then Exit Sub
            Dim texto As String = combo.Text.Substring(0, combo.SelectionStart) & e.KeyChar
            Dim indice As Integer = combo.FindString(texto)
            If indice < 0 Then Exit Sub
            combo.SelectedIndex = indice
            combo.SelectionStart = texto.Length
            combo.SelectionLength = combo.Text.Length - texto.Length
            e.Handled = True
        End Sub

        ''' <summary>LostFocus de un ComboBox: deja siempre seleccionado un elemento de la lista.</summary>
        Public Sub ComboSeleccionaSiempre(sender As Object, e As EventArgs)
            Dim combo As ComboBox = CType(sender, ComboBox)
            If combo.Items.Count = 0 Then Exit Sub
            Dim indice As Integer = combo.FindStringExact(combo.Text)
            If indice < 0 Then indice = combo.FindString(combo.Text)
            If indice < 0 Then indice = Math.Max(combo.SelectedIndex, 0)
            combo.SelectedIndex = indice
        End Sub

        ''' <summary>KeyPress: solo deja escribir cifras (y teclas de control).</summary>
        Public Sub FiltraSoloNumeros(sender As Object, e As KeyPressEventArgs)
            e.Handled = Not (Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar))
        End Sub

    End Module

End Namespace
