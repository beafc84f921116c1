' Stand-in (stubs/Office): ventana con que Excel y Word simulados enseñan un archivo que muestran.

''' <summary>
''' Muestra el texto de un archivo guardado, con su ruta en el título.
''' </summary>
Friend Module Ventana

    Friend Sub Muestra(ruta As String, texto As String)
        Dim ventana As New Form With {.Text = ruta, .Size = New Size(760, 520), .StartPosition = FormStartPosition.CenterScreen}
        ventana.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False,
                                               .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9), .Text = String.Join(vbCrLf, texto.Split({vbCrLf, vbLf}, StringSplitOptions.None))})
        ventana.Show()
    End Sub

End Module
