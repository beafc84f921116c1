Imports System.IO

Namespace Recursos.Comun

    Partial Public Module ControlUX

#Region " Configuración local "

        ''' <summary>
        ''' Archivo de la configuración local del usuario (fondos, servidor, base de datos): una
        ''' tabla por valor, con la columna Valor.
        ''' </summary>
        Private Function ArchivoConfiguracionLocal() As String
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData),
                                Path.GetFileNameWithoutExtension(Application.ExecutablePath), "ConfiguracionLocal.xml")
        End Function

        Friend Function LeeConfiguracionLocal() As DataSet
            Dim configuracion As New DataSet("ConfiguracionLocal")
            If File.Exists(ArchivoConfiguracionLocal()) Then configuracion.ReadXml(ArchivoConfiguracionLocal())
            Return configuracion
        End Function

        ''' <summary>Valor guardado, o "" si no lo hay.</summary>
        Friend Function ValorLocal(nombre As String) As String
            Dim configuracion As DataSet = LeeConfiguracionLocal()
            If Not configuracion.Tables.Contains(nombre) OrElse configuracion.Tables(nombre).Rows.Count = 0 Then Return ""
            Return Datos.CogeTextoSinNulos(configuracion.Tables(nombre).Rows(0)("Valor"))
        End Function

        Friend Sub GuardaValorLocal(nombre As String, valor As String)
            Dim configuracion As DataSet = LeeConfiguracionLocal()
            If configuracion.Tables.Contains(nombre) Then configuracion.Tables.Remove(nombre)
            configuracion.Tables.Add(nombre).Columns.Add("Valor", GetType(String))
            configuracion.Tables(nombre).Rows.Add(valor)
            Directory.CreateDirectory(Path.GetDirectoryName(ArchivoConfiguracionLocal()))
            configuracion.WriteXml(ArchivoConfiguracionLocal(), XmlWriteMode.WriteSchema)
        End Sub

        ''' <summary>
        ''' Imagen del archivo (sin dejarlo bloqueado), o Nothing si no existe.
        ''' </summary>
        Public Function ImagenDeArchivo(ruta As String) As Image
            If String.IsNullOrEmpty(ruta) OrElse Not File.Exists(ruta) Then Return Nothing
            Using imagen As Image = Image.FromFile(ruta)
                Return New Bitmap(imagen)
            End Using
        End Function

        ''' <summary>
        ''' Pide una imagen de la carpeta; devuelve su ruta o "" si se cancela.
        ''' </summary>
        Friend Function EligeImagen(propietario As Form, carpeta As String) As String
            Using dialogo As New OpenFileDialog() With {.InitialDirectory = carpeta, .Filter = "Imágenes|*.jpg;*.jpeg;*.png;*.bmp;*.gif|Todos los archivos|*.*"}
                Return If(dialogo.ShowDialog(propietario) = DialogResult.OK, dialogo.FileName, "")
            End Using
        End Function

#End Region

#Region " Contenedor de herramientas "

        ''' <summary>
        ''' Panel lateral de la ventana principal con etiquetas verticales; cada una muestra su
        ''' formulario dentro del panel (o como ventana hija) y, pulsada de nuevo, lo recoge.
        ''' </summary>
        Public Class ContenedorHerramientas
            Inherits Panel

            Private ReadOnly myEtiquetas As New FlowLayoutPanel() With {.Dock = DockStyle.Right, .Width = 24, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}
            Private ReadOnly myContenido As New Panel() With {.Dock = DockStyle.Fill, .Visible = False}
            Private myFormularioMostrado As Form

            Public Sub New(principal As Form)
                Dock = DockStyle.Right
                Width = myEtiquetas.Width
                Controls.Add(myContenido)
                Controls.Add(myEtiquetas)
                principal.Controls.Add(Me)
            End Sub

            ''' <summary>
            ''' Añade la etiqueta; acoplado muestra el formulario dentro del panel, si no en la
            ''' ventana principal.
            ''' </summary>
            Public Sub AnadirEtiqueta(texto As String, icono As String, color As Color, colorFondo As Color, acoplado As Boolean, formulario As Form)
                Dim etiqueta As New EtiquetaVertical() With {.Text = texto, .Image = CogeImagen(icono), .ForeColor = color, .BackColor = colorFondo, .Width = myEtiquetas.Width - 2}
                etiqueta.Height = TextRenderer.MeasureText(texto, etiqueta.Font).Width + If(etiqueta.Image Is Nothing, 8, 26)
                AddHandler etiqueta.Click, Sub() MuestraFormulario(formulario, acoplado)
                myEtiquetas.Controls.Add(etiqueta)
            End Sub

            Private Sub MuestraFormulario(formulario As Form, acoplado As Boolean)
                If Not acoplado Then
                    formulario.MdiParent = FindForm()
                    formulario.Show()
                    formulario.Activate()
                    Exit Sub
                End If
                Dim recoger As Boolean = myContenido.Visible AndAlso myFormularioMostrado Is formulario
                ' El panel toma su ancho antes de acoplar el formulario, que no debe quedar sin sitio.
                Width = myEtiquetas.Width + If(recoger, 0, Math.Max(formulario.Width, 300))
                myContenido.Visible = Not recoger
                If Not recoger AndAlso myFormularioMostrado IsNot formulario Then
                    myContenido.Controls.Clear()
                    AcoplarFormularioAControl(myContenido, formulario)
                    myFormularioMostrado = formulario
                End If
            End Sub

            ''' <summary>
            ''' Etiqueta con su icono arriba y el texto girado de arriba abajo.
            ''' </summary>
            Private Class EtiquetaVertical
                Inherits Label

                Protected Overrides Sub OnPaint(e As PaintEventArgs)
                    e.Graphics.Clear(BackColor)
                    Dim arriba As Integer = 4
                    If Image IsNot Nothing Then
                        e.Graphics.DrawImage(Image, (Width - 16) \ 2, arriba, 16, 16)
                        arriba += 20
                    End If
                    e.Graphics.TranslateTransform(Width, arriba)
                    e.Graphics.RotateTransform(90)
                    Using pincel As New SolidBrush(ForeColor)
                        e.Graphics.DrawString(Text, Font, pincel, 0, (Width - Font.Height) / 2.0F)
                    End Using
                End Sub
            End Class
        End Class

#End Region

    End Module

End Namespace
