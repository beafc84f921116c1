Imports Recursos.Comun

Namespace Recursos

    ''' <summary>
    ''' Comportamiento común de los controles: color de foco y carga y selección de listas.
    ''' </summary>
    Friend Module UtilidadesControles

        ''' <summary>
        ''' Pinta el control con el color de foco mientras lo tiene (un color vacío no cambia nada).
        ''' </summary>
        Friend Sub EnlazaColorFoco(control As Control, colorFoco As Func(Of Color))
            Dim colorOriginal As Color
            AddHandler control.Enter, Sub()
                                          colorOriginal = control.BackColor
                                          If Not colorFoco().IsEmpty Then control.BackColor = colorFoco()
                                      End Sub
            AddHandler control.Leave, Sub()
                                          If Not colorFoco().IsEmpty Then control.BackColor = colorOriginal
                                      End Sub
        End Sub

        ''' <summary>
        ''' Llena un combo o una lista: con Sí/No, con sus filas fijas o con el procedimiento y sus
        ''' parámetros. Conserva el valor seleccionado si sigue en la lista.
        ''' </summary>
        Friend Sub CargaLista(lista As ListControl, proc As String, parametros As MultiDataParametrosSelect, mostrar As String, valor As String,
                              filas As IEnumerable(Of ComboBoxI.CustomTableRow), siNo As Boolean, sinAsignar As Boolean,
                              Optional seleccionarSiempre As Boolean = False, Optional mantenerValor As Boolean = True)
            Dim tabla As DataTable
            Dim anterior As Object = If(mantenerValor, lista.SelectedValue, Nothing)

            mostrar = If(String.IsNullOrEmpty(mostrar), "Nombre", mostrar)
            valor = If(String.IsNullOrEmpty(valor), "Valor", valor)
            If siNo OrElse filas IsNot Nothing Then
                tabla = New DataTable()
                tabla.Columns.Add(mostrar, GetType(String))
                tabla.Columns.Add(valor, GetType(Object))
                If siNo Then
                    tabla.Rows.Add("Sí", 1)
                    tabla.Rows.Add("No", 0)
                Else
                    For Each fila As ComboBoxI.CustomTableRow In filas
                        tabla.Rows.Add(fila.Nombre, fila.Valor)
                    Next
                End If
            Else
                tabla = Datos.Select(proc, parametros.Parametros)
            End If
            ' Las columnas ya admiten nulos: las de Datos.Select (CargaTabla) y las de la tabla nueva.
            If sinAsignar Then InsertaFilaSinAsignar(tabla, mostrar)

            EnlazaLista(lista, tabla, mostrar, valor, False)
            If anterior IsNot Nothing Then SeleccionaValor(lista, anterior) Else lista.SelectedIndex = -1
            If seleccionarSiempre AndAlso lista.SelectedIndex < 0 AndAlso tabla.Rows.Count > 0 Then lista.SelectedIndex = 0
        End Sub

        ''' <summary>
        ''' Lanza la carga inicial de un control la primera vez que la aplicación queda libre con su
        ''' formulario ya abierto (tras su Load), aunque el control esté en una pestaña sin mostrar.
        ''' </summary>
        Friend Sub CargaAlAbrirFormulario(control As Control, carga As Action)
            Dim espera As EventHandler = Nothing
            espera = Sub()
                         Dim formulario As Form = control.FindForm()
                         If Not control.IsDisposed AndAlso (formulario Is Nothing OrElse Not formulario.IsHandleCreated) Then Return
                         RemoveHandler Application.Idle, espera
                         If control.IsDisposed Then Return
                         Try
                             carga()
                         Catch ex As Exception
                             ControlErrores.Log(ex, control)
                         End Try
                     End Sub
            AddHandler Application.Idle, espera
        End Sub

        ''' <summary>
        ''' La primera vez, un combo o una lista se llena sola si tiene filas fijas, Sí/No o
        ''' AutoCargarDatos con procedimiento.
        ''' </summary>
        Friend Sub AutoCargaLista(control As Control, cargado As Boolean, usarCustomTable As Boolean, siNo As Boolean, autoCargar As Boolean, proc As String, carga As Action)
            Try
                If Not cargado AndAlso (usarCustomTable OrElse siNo OrElse (autoCargar AndAlso Not String.IsNullOrEmpty(proc))) Then carga()
            Catch ex As Exception
                ControlErrores.Log(ex, control)
            End Try
        End Sub

        ''' <summary>
        ''' Completa lo que se escribe en el combo con sus elementos.
        ''' </summary>
        Friend Sub EscribeEnCombo(combo As ComboBox)
            combo.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            combo.AutoCompleteSource = AutoCompleteSource.ListItems
        End Sub

        ''' <summary>
        ''' Selecciona el elemento cuyo valor coincide (un número con el mismo número, el resto por
        ''' su texto); sin coincidencia no queda nada seleccionado.
        ''' </summary>
        Friend Sub SeleccionaValor(lista As ListControl, valor As Object)
            Dim vista As DataView = VistaDe(lista.DataSource)
            If vista Is Nothing OrElse String.IsNullOrEmpty(lista.ValueMember) Then
                lista.SelectedValue = valor
                Return
            End If
            For i As Integer = 0 To vista.Count - 1
                If MismoValor(vista(i)(lista.ValueMember), valor) Then
                    lista.SelectedIndex = i
                    Return
                End If
            Next
            lista.SelectedIndex = -1
        End Sub

        Friend Function EnteroNulable(valor As Object) As Integer?
            Return If(valor Is Nothing OrElse IsDBNull(valor), CType(Nothing, Integer?), CInt(valor))
        End Function

        ''' <summary>
        ''' Valores de los elementos seleccionados de una lista, separados por comas ("1,2,3").
        ''' </summary>
        Friend Function ValoresSeleccionados(lista As ListBox) As String
            Dim valores As New List(Of String)
            For Each elemento As Object In lista.SelectedItems
                valores.Add(Convert.ToString(If(TypeOf elemento Is DataRowView, CType(elemento, DataRowView)(lista.ValueMember), elemento)))
            Next
            Return String.Join(",", valores)
        End Function

        ''' <summary>
        ''' Marca en una lista los elementos cuyos valores vienen en "1,2,3".
        ''' </summary>
        Friend Sub SeleccionaValores(lista As ListBox, valores As String)
            Dim vista As DataView = VistaDe(lista.DataSource)
            lista.ClearSelected()
            If vista Is Nothing OrElse String.IsNullOrEmpty(valores) Then Return
            Dim partes() As String = valores.Split(","c)
            For i As Integer = 0 To vista.Count - 1
                For Each valor As String In partes
                    If MismoValor(vista(i)(lista.ValueMember), valor.Trim()) Then lista.SetSelected(i, True)
                Next
            Next
        End Sub

        ''' <summary>
        ''' Vista del origen de datos de una lista o una rejilla (la de su tabla o la vista misma), o Nothing.
        ''' </summary>
        Friend Function VistaDe(origen As Object) As DataView
            If TypeOf origen Is DataTable Then Return CType(origen, DataTable).DefaultView
            Return TryCast(origen, DataView)
        End Function

        Friend Function MismoValor(a As Object, b As Object) As Boolean
            If IsNumeric(a) AndAlso IsNumeric(b) Then Return CDec(a) = CDec(b)
            Return String.Equals(Convert.ToString(a), Convert.ToString(b))
        End Function

        ''' <summary>
        ''' Coloca los controles de dos en dos, en dos columnas; el que va seguido de Nothing ocupa
        ''' las dos.
        ''' </summary>
        Friend Sub ColocaEnDosColumnas(contenedor As Control, ParamArray controles() As Control)
            Dim tabla As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .ColumnCount = 2, .RowCount = controles.Length \ 2}
            tabla.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50))
            tabla.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50))
            For i As Integer = 0 To controles.Length - 1 Step 2
                tabla.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F / tabla.RowCount))
                For j As Integer = 0 To 1
                    If controles(i + j) Is Nothing Then
                        tabla.SetColumnSpan(controles(i), 2)
                    Else
                        controles(i + j).Dock = DockStyle.Fill
                        controles(i + j).Margin = Padding.Empty
                        controles(i + j).MinimumSize = Size.Empty
                        tabla.Controls.Add(controles(i + j), j, i \ 2)
                    End If
                Next
            Next
            contenedor.Controls.Add(tabla)
        End Sub

        ''' <summary>
        ''' Copia en la fila destino las columnas que tengan el mismo nombre en la de origen.
        ''' </summary>
        Friend Sub CopiaColumnas(origen As DataRow, destino As DataRow)
            For Each columna As DataColumn In destino.Table.Columns
                If origen.Table.Columns.Contains(columna.ColumnName) AndAlso Not columna.ReadOnly Then destino(columna) = origen(columna.ColumnName)
            Next
        End Sub

        ''' <summary>
        ''' Parámetros de guardado de una fila: el valor por defecto si lo tiene (no vacío) o su columna.
        ''' </summary>
        Friend Function ParametrosFila(fila As DataRow, parametros As MultiDataParametrosGuardar) As Datos.GestorParametros
            Dim gestor As New Datos.GestorParametros()
            For Each parametro As Datos.ParametroGuardar In parametros
                Dim valor As Object = parametro.ValorPorDefecto
                If valor Is Nothing OrElse String.Empty.Equals(valor) Then valor = If(fila.Table.Columns.Contains(parametro.NombreColumna), fila(parametro.NombreColumna), DBNull.Value)
                gestor.Add(parametro.NombreParametro, valor, parametro.TipoDato)
            Next
            Return gestor
        End Function

        ''' <summary>
        ''' Guarda los cambios de una tabla fila a fila: las altas con procInsert (con idEnInsert,
        ''' el id sale por parametroId y se anota en la fila), las modificaciones con procUpdate y
        ''' las bajas con procDelete y el id original.
        ''' </summary>
        Friend Sub GuardaFilas(tabla As DataTable, parametros As MultiDataParametrosGuardar, campoId As String, parametroId As String,
                               procInsert As String, procUpdate As String, procDelete As String, idEnInsert As Boolean)
            For Each fila As DataRow In tabla.Rows.Cast(Of DataRow)().ToList()
                Dim gestor As Datos.GestorParametros
                Select Case fila.RowState
                    Case DataRowState.Deleted
                        Datos.Execute(procDelete, parametroId, fila(campoId, DataRowVersion.Original))
                    Case DataRowState.Added
                        gestor = ParametrosFila(fila, parametros)
                        If idEnInsert Then gestor.Add(parametroId, DBNull.Value, ParameterDirection.InputOutput).SqlDbType = SqlDbType.Int
                        Datos.Execute(procInsert, gestor)
                        If idEnInsert Then
                            tabla.Columns(campoId).ReadOnly = False
                            fila(campoId) = gestor(parametroId).Value
                        End If
                    Case DataRowState.Modified
                        gestor = ParametrosFila(fila, parametros)
                        gestor.Add(parametroId, fila(campoId))
                        Datos.Execute(procUpdate, gestor)
                End Select
            Next
            tabla.AcceptChanges()
        End Sub

    End Module

End Namespace
