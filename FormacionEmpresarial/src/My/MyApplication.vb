Namespace My

    ' El programa empieza en la ventana de acceso.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = New LoginForm
        End Sub
    End Class

End Namespace
