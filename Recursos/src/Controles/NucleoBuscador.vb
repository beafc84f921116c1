Imports System.Globalization
Imports Recursos.Comun

Namespace Recursos

    ''' <summary>
    ''' Lo que un buscador (LabelBuscar, FiltroBuscar) da a su núcleo.
    ''' </summary>
    Friend Interface IBuscador
        ReadOnly Property Buscador As Boolean
        ReadOnly Property ProcSelect As String
        ReadOnly Property ParametrosSelect As MultiDataParametrosSelect
        ReadOnly Property NombreParametroFiltrado As String
        ReadOnly Property MiembroMostrar As String
        ReadOnly Property MiembroValor As String
        ReadOnly Property MiembroFiltrar As String
        ReadOnly Property Caracteres As Integer
        ReadOnly Property IgnorarAcentos As Boolean
        ReadOnly Property AnchoListBox As Integer
        ReadOnly Property EscrituraLibre As Boolean
        ReadOnly Property ControlEnlazado As ControlUX.IRegistroSeleccionable
        Property DataTable As DataTable
    End Interface

    ''' <summary>
    ''' Caja de texto y botón "..." de un buscador. Intro busca lo escrito con ProcSelect (el texto
    ''' va en NombreParametroFiltrado o, sin él, se filtran las filas cargadas): una fila se asigna y
    ''' varias se despliegan para elegir con un clic o con las flechas e Intro. El botón o F4 lanzan
    ''' ClickBoton y, con ControlEnlazado, abren ese formulario para elegir el registro.
    ''' </summary>
    Friend Class NucleoBuscador

#Region "Declaraciones"
        Private ReadOnly oDueño As IBuscador
        Private ReadOnly uxlstResultados As New ListBox() With {.IntegralHeight = False, .BindingContext = New BindingContext()}
        Private ReadOnly uxDesplegable As New ToolStripDropDown() With {.Padding = Padding.Empty}
        ' Arriba a la izquierda: Mono coloca la lista al cambiar su tamaño según el hueco anterior (centrada, fuera de la vista).
        Private ReadOnly uxHost As New ToolStripControlHost(uxlstResultados) With {.AutoSize = False, .Margin = Padding.Empty, .ControlAlign = ContentAlignment.TopLeft}
        Private iValor As Integer
        Private bAsignando As Boolean

        Friend ReadOnly TextBox As New TextBoxI() With {.Name = "uxtxtBuscar"}
        Friend ReadOnly Boton As New Button() With {.Name = "uxbtnBuscar", .Text = "...", .Width = 24}

        Friend Event ClickBoton As EventHandler
        Friend Event DatosNecesitados As EventHandler
        Friend Event IdSeleccionadoCambiado As EventHandler
        Friend Event AsignacionCompletada As EventHandler
#End Region

        Friend Sub New(dueño As IBuscador)
            oDueño = dueño
            uxDesplegable.Items.Add(uxHost)
            AddHandler Boton.Click, Sub() Pulsa()
            AddHandler TextBox.PreviewKeyDown, Sub(sender, e) If e.KeyCode = Keys.Enter Then e.IsInputKey = True
            AddHandler TextBox.KeyDown, AddressOf TextBox_KeyDown
            AddHandler TextBox.TextChanged, Sub() If Not bAsignando Then Valor = 0
            AddHandler TextBox.Validated, AddressOf TextBox_Validated
            AddHandler uxlstResultados.Click, Sub() Elige()
            ' En Mono el desplegable se queda las teclas (flechas, Intro) salvo que se las deje a la lista.
            AddHandler uxDesplegable.PreviewKeyDown, Sub(sender, e) e.IsInputKey = e.KeyCode <> Keys.Escape
            AddHandler uxlstResultados.KeyDown, Sub(sender, e) If e.KeyCode = Keys.Enter Then Elige()
        End Sub

#Region "Propiedades"
        Friend Property LanzarClickBotonF4 As Boolean = True

        ''' <summary>
        ''' Id elegido (0 sin elegir).
        ''' </summary>
        Friend Property Valor As Integer
            Get
                Return iValor
            End Get
            Set(value As Integer)
                If value = iValor Then Return
                iValor = value
                RaiseEvent IdSeleccionadoCambiado(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>
        ''' Texto mostrado; ponerlo desde el código no borra el id.
        ''' </summary>
        Friend Property Texto As String
            Get
                Return TextBox.Text
            End Get
            Set(value As String)
                bAsignando = True
                TextBox.Text = If(value, "")
                bAsignando = False
            End Set
        End Property
#End Region

#Region "Métodos"
        ''' <summary>
        ''' Carga todas las filas del procedimiento en DataTable.
        ''' </summary>
        Friend Sub CargaDatos()
            oDueño.DataTable = Datos.Select(oDueño.ProcSelect, oDueño.ParametrosSelect.Parametros)
        End Sub

        ''' <summary>
        ''' Botón "..." o F4: ClickBoton y, con ControlEnlazado, elegir el registro en ese formulario.
        ''' </summary>
        Friend Sub Pulsa()
            Try
                RaiseEvent ClickBoton(Me, EventArgs.Empty)
                Dim enlazado As ControlUX.IRegistroSeleccionable = oDueño.ControlEnlazado
                If enlazado Is Nothing Then Return
                enlazado.ModoSeleccion = True
                CType(enlazado, Form).ShowDialog()
                If enlazado.RegistroSeleccionado IsNot Nothing Then Asigna(enlazado.RegistroSeleccionado)
            Catch ex As Exception
                ControlErrores.Log(ex, TextBox)
            End Try
        End Sub

        ''' <summary>
        ''' Filas que casan con el texto, pidiéndolas al procedimiento o filtrando las cargadas.
        ''' </summary>
        Private Function FilasEncontradas(texto As String) As List(Of DataRow)
            RaiseEvent DatosNecesitados(Me, EventArgs.Empty)
            If Not String.IsNullOrEmpty(oDueño.NombreParametroFiltrado) Then
                Dim parametros As Datos.GestorParametros = oDueño.ParametrosSelect.Parametros.Clonar()
                If parametros(oDueño.NombreParametroFiltrado) Is Nothing Then parametros.Add(oDueño.NombreParametroFiltrado, texto) Else parametros(oDueño.NombreParametroFiltrado).Value = texto
                oDueño.DataTable = Datos.Select(oDueño.ProcSelect, parametros)
                Return oDueño.DataTable.Rows.Cast(Of DataRow)().ToList()
            End If
            If oDueño.DataTable Is Nothing Then CargaDatos()
            Dim columna As String = If(String.IsNullOrEmpty(oDueño.MiembroFiltrar), oDueño.MiembroMostrar, oDueño.MiembroFiltrar)
            Dim buscado As String = Normaliza(texto)
            Return oDueño.DataTable.Rows.Cast(Of DataRow)().Where(Function(f) Normaliza(Convert.ToString(f(columna))).Contains(buscado)).ToList()
        End Function

        Private Function Normaliza(texto As String) As String
            texto = texto.ToLower()
            If Not oDueño.IgnorarAcentos Then Return texto
            Return String.Concat(texto.Normalize(Text.NormalizationForm.FormD).Where(Function(c) CharUnicodeInfo.GetUnicodeCategory(c) <> UnicodeCategory.NonSpacingMark))
        End Function

        ''' <summary>
        ''' Busca lo escrito: una fila se asigna, varias se despliegan. Sin lista, lo escrito que no
        ''' casa con una sola fila se borra salvo con EscrituraLibre.
        ''' </summary>
        Private Sub Busca(desplegar As Boolean)
            Dim texto As String = TextBox.Text.Trim()
            If Not oDueño.Buscador OrElse String.IsNullOrEmpty(oDueño.ProcSelect) OrElse texto = "" OrElse texto.Length < oDueño.Caracteres Then Return
            Dim filas As List(Of DataRow) = FilasEncontradas(texto)
            If filas.Count = 1 Then
                Asigna(filas(0))
            ElseIf desplegar AndAlso filas.Count > 1 Then
                Despliega(filas)
            ElseIf Not desplegar AndAlso Not oDueño.EscrituraLibre Then
                Texto = ""
            End If
        End Sub

        Private Sub Despliega(filas As List(Of DataRow))
            Dim tabla As DataTable = filas(0).Table.Clone()
            filas.ForEach(Sub(f) tabla.ImportRow(f))
            uxlstResultados.DataSource = Nothing
            uxlstResultados.DisplayMember = oDueño.MiembroMostrar
            uxlstResultados.DataSource = tabla
            ' La letra del campo: la del desplegable no le llega a la lista hasta mostrarla y las filas se medirían cortas.
            uxlstResultados.Font = TextBox.Font
            uxHost.Size = New Size(If(oDueño.AnchoListBox > 0, oDueño.AnchoListBox, TextBox.Width + Boton.Width), Math.Min(200, filas.Count * uxlstResultados.ItemHeight + 6))
            uxDesplegable.Show(TextBox, New Point(0, TextBox.Height))
            uxlstResultados.Focus()
        End Sub

        Private Sub Elige()
            If uxlstResultados.SelectedItem Is Nothing Then Return
            uxDesplegable.Close()
            TextBox.Focus()
            Asigna(CType(uxlstResultados.SelectedItem, DataRowView).Row)
        End Sub

        ''' <summary>
        ''' Toma el texto (MiembroMostrar) y el id (MiembroValor) de la fila elegida.
        ''' </summary>
        Private Sub Asigna(fila As DataRow)
            If Not String.IsNullOrEmpty(oDueño.MiembroMostrar) AndAlso fila.Table.Columns.Contains(oDueño.MiembroMostrar) Then Texto = Convert.ToString(fila(oDueño.MiembroMostrar))
            If Not String.IsNullOrEmpty(oDueño.MiembroValor) AndAlso fila.Table.Columns.Contains(oDueño.MiembroValor) Then Valor = CInt(Datos.IsNullOrNothing(fila(oDueño.MiembroValor), 0))
            RaiseEvent AsignacionCompletada(Me, EventArgs.Empty)
        End Sub

        Private Sub TextBox_KeyDown(sender As Object, e As KeyEventArgs)
            Try
                Select Case e.KeyCode
                    Case Keys.F4
                        If LanzarClickBotonF4 Then Pulsa()
                    Case Keys.Enter, Keys.Down
                        Busca(True)
                        e.Handled = True
                End Select
            Catch ex As Exception
                ControlErrores.Log(ex, TextBox)
            End Try
        End Sub

        Private Sub TextBox_Validated(sender As Object, e As EventArgs)
            Try
                If iValor = 0 AndAlso Not uxDesplegable.Visible Then Busca(False)
            Catch ex As Exception
                ControlErrores.Log(ex, TextBox)
            End Try
        End Sub
#End Region

    End Class

End Namespace
