Imports Recursos.Comun.Datos

Namespace Recursos.Comun

    ''' <summary>
    ''' Utilidades de presentación: valores en los controles, rejillas, listas, iconos, filtros y
    ''' las clases base de los formularios.
    ''' </summary>
    Partial Public Module ControlUX

#Region " Valores en los controles "

        ''' <summary>
        ''' Pone un valor de la base de datos en el control; DBNull o Nothing lo dejan vacío.
        ''' </summary>
        Public Sub PonerValor(valor As Object, control As Control)
            Dim nulo As Boolean = valor Is Nothing OrElse IsDBNull(valor)
            If TypeOf control Is LabelText Then
                CType(control, LabelText).Valor = If(nulo, "", valor.ToString())
            ElseIf TypeOf control Is PanelIban Then
                CType(control, PanelIban).Valor = If(nulo, "", valor.ToString())
            ElseIf TypeOf control Is LabelBuscar Then
                CType(control, LabelBuscar).Valor = If(nulo, 0, CInt(valor))
            ElseIf TypeOf control Is LabelCombo Then
                CType(control, LabelCombo).Valor = If(nulo, DBNull.Value, valor)
            ElseIf TypeOf control Is LabelNumeric Then
                CType(control, LabelNumeric).Valor = If(nulo, 0D, CDec(valor))
            ElseIf TypeOf control Is LabelDate Then
                PonerValor(valor, CType(control, LabelDate).DateTimePicker)
            ElseIf TypeOf control Is LabelList Then
                SeleccionaValores(CType(control, LabelList).ListBox, If(nulo, "", valor.ToString()))
            ElseIf TypeOf control Is DateTimePicker Then
                Dim selector As DateTimePicker = CType(control, DateTimePicker)
                If Not nulo Then selector.Value = CDate(valor)
                If selector.ShowCheckBox OrElse Not nulo Then selector.Checked = Not nulo
            ElseIf TypeOf control Is CheckBox Then
                CType(control, CheckBox).Checked = Not nulo AndAlso CBool(valor)
            ElseIf TypeOf control Is RadioButton Then
                CType(control, RadioButton).Checked = Not nulo AndAlso CBool(valor)
            ElseIf TypeOf control Is NumericUpDown Then
                CType(control, NumericUpDown).Value = If(nulo, 0D, CDec(valor))
            ElseIf TypeOf control Is ListControl Then
                If nulo Then CType(control, ListControl).SelectedIndex = -1 Else SeleccionaValor(CType(control, ListControl), valor)
            Else
                control.Text = If(nulo, "", valor.ToString())
            End If
        End Sub

        ''' <summary>
        ''' En una lista, Texto y TextValue eligen el elemento por el texto que muestra; los demás
        ''' modos, por su valor (TextoExacto, por el valor tal cual: el id).
        ''' </summary>
        Public Sub PonerValor(valor As Object, control As Control, modo As ModoSeleccionLista)
            Dim lista As ListControl = If(TypeOf control Is LabelCombo, CType(control, LabelCombo).ComboBox, TryCast(control, ListControl))
            If lista Is Nothing OrElse Not {ModoSeleccionLista.Texto, ModoSeleccionLista.TextValue}.Contains(modo) Then
                PonerValor(valor, control)
                Exit Sub
            End If
            Dim texto As String = CogeTextoSinNulos(valor)
            Dim elementos As IList = If(TypeOf lista Is ComboBox, CType(CType(lista, ComboBox).Items, IList), CType(CType(lista, ListBox).Items, IList))
            lista.SelectedIndex = -1
            For i As Integer = 0 To elementos.Count - 1
                If String.Compare(lista.GetItemText(elementos(i)), texto, True) = 0 Then
                    lista.SelectedIndex = i
                    Exit For
                End If
            Next
        End Sub

        ''' <summary>
        ''' Pone en el buscador el id y el texto que muestra.
        ''' </summary>
        Public Sub PonerValor(id As Object, texto As Object, buscador As LabelBuscar)
            PonerValor(id, CType(buscador, Control))
            buscador.TextoTextBox = CogeTextoSinNulos(texto)
        End Sub

        ''' <summary>
        ''' Valor del control para guardarlo: DBNull sin fecha marcada, sin id o sin selección.
        ''' </summary>
        Friend Function ValorControl(control As LabelBase) As Object
            If TypeOf control Is LabelText Then Return CType(control, LabelText).Valor
            If TypeOf control Is LabelNumeric Then Return CType(control, LabelNumeric).Valor
            If TypeOf control Is LabelCombo Then Return CType(control, LabelCombo).Valor
            If TypeOf control Is LabelList Then Return ValoresSeleccionados(CType(control, LabelList).ListBox)
            If TypeOf control Is LabelBuscar Then
                Dim buscador As LabelBuscar = CType(control, LabelBuscar)
                Return If(buscador.Valor = 0, DBNull.Value, CObj(buscador.Valor))
            End If
            Dim fecha As LabelDate = CType(control, LabelDate)
            Return If(fecha.DateChecked, CObj(fecha.Valor), DBNull.Value)
        End Function

#End Region

#Region " Registros de rejillas y combos "

        ''' <summary>
        ''' Registro de la fila actual de la rejilla, o Nothing.
        ''' </summary>
        Public Function CogeRegistroActual(grid As DataGridView) As DataRow
            If grid.CurrentRow Is Nothing Then Return Nothing
            Return FilaDatos(grid.CurrentRow)
        End Function

        ''' <summary>
        ''' Registro del elemento elegido en el combo, o Nothing.
        ''' </summary>
        Public Function CogeRegistroActual(combo As ComboBox) As DataRow
            Dim vista As DataRowView = TryCast(combo.SelectedItem, DataRowView)
            Return If(vista Is Nothing, Nothing, vista.Row)
        End Function

        Public Function CogeRegistroActual(combo As LabelCombo) As DataRow
            Return CogeRegistroActual(combo.ComboBox)
        End Function

        Public Function CogeListaRegistrosSeleccionados(grid As DataGridView) As List(Of DataRow)
            Return FilasSeleccionadas(grid).Select(AddressOf FilaDatos).Where(Function(fila) fila IsNot Nothing).ToList()
        End Function

        ''' <summary>
        ''' Copia de los registros seleccionados en una tabla con las columnas de la rejilla, o
        ''' Nothing si no hay ninguno.
        ''' </summary>
        Public Function CogeDataTableRegistrosSeleccionados(grid As DataGridView) As DataTable
            Dim tabla As DataTable = TablaGrid(grid)
            Dim filas As List(Of DataRow) = CogeListaRegistrosSeleccionados(grid)
            If tabla Is Nothing OrElse filas.Count = 0 Then Return Nothing
            Dim seleccion As DataTable = tabla.Clone()
            For Each fila As DataRow In filas
                seleccion.ImportRow(fila)
            Next
            Return seleccion
        End Function

        ''' <summary>
        ''' Hace actual la fila cuya celda de la columna (por nombre) vale id.
        ''' </summary>
        Public Function SeleccionaRegistro(grid As DataGridView, columna As String, id As Integer) As Boolean
            For Each fila As DataGridViewRow In grid.Rows
                If fila.Visible AndAlso MismoValor(fila.Cells(columna).Value, id) Then
                    grid.CurrentCell = fila.Cells.Cast(Of DataGridViewCell)().First(Function(celda) celda.Visible)
                    fila.Selected = True
                    Return True
                End If
            Next
            Return False
        End Function

        ''' <summary>
        ''' Marca como borrado el registro de la fila actual.
        ''' </summary>
        Public Sub EliminarRegistro(grid As DataGridView)
            Dim fila As DataRow = CogeRegistroActual(grid)
            If fila IsNot Nothing Then fila.Delete()
        End Sub

        ''' <summary>
        ''' Valores de la columna en las filas seleccionadas (o en todas, según la forma), "1,2,3".
        ''' SeleccionVaciaEliminaLista toma todas las filas cuando no hay ninguna seleccionada.
        ''' </summary>
        Public Function CreaListaEnteros(grid As DataGridView, columna As String, Optional separador As String = ",", Optional sinRepetidos As Boolean = False, Optional forma As FormaSeleccion = FormaSeleccion.SoloSeleccionado) As String
            Dim filas As IEnumerable(Of DataGridViewRow) = FilasSeleccionadas(grid)
            If forma = FormaSeleccion.Todas OrElse forma = FormaSeleccion.Todos OrElse forma = FormaSeleccion.AsignadosDesasignados OrElse
               (forma = FormaSeleccion.SeleccionVaciaEliminaLista AndAlso Not filas.Any()) Then
                filas = grid.Rows.Cast(Of DataGridViewRow)()
            End If
            Return UneValores(filas.Where(Function(fila) Not fila.IsNewRow).Select(Function(fila) ValorColumna(fila, columna)), separador, sinRepetidos)
        End Function

        ''' <summary>
        ''' Valores de los elementos (seleccionados o todos) de una lista.
        ''' </summary>
        Public Function CreaListaEnteros(lista As ListBox, Optional separador As String = ",", Optional soloSeleccionados As Boolean = True, Optional sinRepetidos As Boolean = False) As String
            Dim elementos As IEnumerable = If(soloSeleccionados, CType(lista.SelectedItems, IEnumerable), lista.Items)
            Return UneValores(elementos.Cast(Of Object)().Select(Function(elemento) If(TypeOf elemento Is DataRowView, CType(elemento, DataRowView)(lista.ValueMember), elemento)), separador, sinRepetidos)
        End Function

        Public Function CreaListaEnterosVisibles(grid As DataGridView, columna As String, separador As String) As String
            Return UneValores(grid.Rows.Cast(Of DataGridViewRow)().Where(Function(fila) fila.Visible AndAlso Not fila.IsNewRow).Select(Function(fila) ValorColumna(fila, columna)), separador, False)
        End Function

        Private Function UneValores(valores As IEnumerable(Of Object), separador As String, sinRepetidos As Boolean) As String
            Dim textos As IEnumerable(Of String) = valores.Where(Function(valor) Not IsNullOrNothing(valor)).Select(Function(valor) valor.ToString())
            Return String.Join(separador, If(sinRepetidos, textos.Distinct(), textos))
        End Function

        ''' <summary>
        ''' Valor de la columna de la tabla (o de la rejilla, si no está en la tabla) en la fila.
        ''' </summary>
        Private Function ValorColumna(fila As DataGridViewRow, columna As String) As Object
            Dim registro As DataRow = FilaDatos(fila)
            If registro IsNot Nothing AndAlso registro.Table.Columns.Contains(columna) Then Return registro(columna)
            Return If(fila.DataGridView.Columns.Contains(columna), fila.Cells(columna).Value, Nothing)
        End Function

        ''' <summary>
        ''' Filas con la fila o alguna celda seleccionada, en su orden.
        ''' </summary>
        Friend Function FilasSeleccionadas(grid As DataGridView) As List(Of DataGridViewRow)
            Return grid.SelectedCells.Cast(Of DataGridViewCell)().Select(Function(celda) celda.OwningRow).
                Union(grid.SelectedRows.Cast(Of DataGridViewRow)()).Distinct().OrderBy(Function(fila) fila.Index).ToList()
        End Function

        Private Function FilaDatos(fila As DataGridViewRow) As DataRow
            Dim vista As DataRowView = TryCast(fila.DataBoundItem, DataRowView)
            Return If(vista Is Nothing, Nothing, vista.Row)
        End Function

        ''' <summary>
        ''' Tabla enlazada a la rejilla (directa, por su vista o por un BindingSource).
        ''' </summary>
        Friend Function TablaGrid(grid As DataGridView) As DataTable
            Dim origen As Object = grid.DataSource
            Do While TypeOf origen Is BindingSource
                origen = CType(origen, BindingSource).DataSource
            Loop
            If TypeOf origen Is DataView Then Return CType(origen, DataView).Table
            Return TryCast(origen, DataTable)
        End Function

#End Region

#Region " Rejillas "

        ''' <summary>
        ''' Enlaza la tabla a la rejilla. Una rejilla con columnas diseñadas solo muestra esas.
        ''' </summary>
        Public Sub CargaGrid(tabla As DataTable, grid As DataGridView, Optional formatear As Boolean = True, Optional metodo As MetodoFormato = MetodoFormato.FormatoSencillo)
            If grid.Columns.Count > 0 Then grid.AutoGenerateColumns = False
            grid.DataSource = tabla
            If formatear AndAlso tabla IsNot Nothing Then FormateaDataTable(tabla, grid)
            Select Case metodo
                Case MetodoFormato.CeldaALaColumna
                    grid.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
                Case MetodoFormato.Menos5
                    grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            End Select
        End Sub

        ''' <summary>
        ''' Formato de las columnas según el tipo de su columna en la tabla: fechas cortas, importes
        ''' con dos decimales y números a la derecha.
        ''' </summary>
        Public Sub FormateaDataTable(tabla As DataTable, grid As DataGridView)
            For Each columna As DataGridViewColumn In grid.Columns
                If String.IsNullOrEmpty(columna.DataPropertyName) OrElse Not tabla.Columns.Contains(columna.DataPropertyName) Then Continue For
                Dim tipo As Type = tabla.Columns(columna.DataPropertyName).DataType
                Dim estilo As DataGridViewCellStyle = columna.DefaultCellStyle
                If tipo Is GetType(Date) AndAlso String.IsNullOrEmpty(estilo.Format) Then estilo.Format = "d"
                If {GetType(Decimal), GetType(Double), GetType(Single)}.Contains(tipo) AndAlso String.IsNullOrEmpty(estilo.Format) Then estilo.Format = "N2"
                If {GetType(Decimal), GetType(Double), GetType(Single), GetType(Integer), GetType(Long), GetType(Short)}.Contains(tipo) AndAlso
                   estilo.Alignment = DataGridViewContentAlignment.NotSet Then estilo.Alignment = DataGridViewContentAlignment.MiddleRight
            Next
        End Sub

        ''' <summary>Columna desde la que Mono pinta la rejilla desplazada (en Windows no está).</summary>
        Private ReadOnly myPrimeraColumnaMono As Reflection.FieldInfo = GetType(DataGridView).GetField("first_col_index", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)

        ''' <summary>
        ''' Mono pinta la rejilla desde la columna en la que cae la posición de su barra horizontal, pero la
        ''' busca sumando también el ancho de las columnas ocultas, que la barra no cuenta: con ocultas delante
        ''' (los Id) ni la barra ni las flechas llegaban a las últimas columnas. Aquí, al empezar, tras cada
        ''' desplazamiento y al pintar, la primera es la visible que empieza en la posición de la barra o tras
        ''' ella (el final de la barra enseña entera la última). En Mono FirstDisplayedScrollingColumnIndex no
        ''' la cambia.
        ''' </summary>
        Friend Sub DesplazamientoSinOcultas(grid As DataGridView)
            If myPrimeraColumnaMono Is Nothing Then Return
            Dim barra As HScrollBar = grid.Controls.OfType(Of HScrollBar)().First()
            Dim Ajusta As Action = Sub()
                                       Dim visibles As List(Of DataGridViewColumn) = grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
                                       ' Con Fin, Mono deja la barra más allá de su recorrido: Inicio y ← no volverían atrás.
                                       Dim recorrido As Integer = barra.Maximum - barra.LargeChange + 1
                                       If barra.Visible AndAlso barra.Value > recorrido Then barra.Value = recorrido
                                       Dim resto As Integer = If(barra.Visible, Math.Min(grid.HorizontalScrollingOffset, recorrido), 0)
                                       Dim primera As Integer = 0
                                       While resto > 0 AndAlso primera < visibles.Count - 1
                                           resto -= visibles(primera).Width
                                           primera += 1
                                       End While
                                       If visibles.Count = 0 OrElse CInt(myPrimeraColumnaMono.GetValue(grid)) = visibles(primera).DisplayIndex Then Return
                                       myPrimeraColumnaMono.SetValue(grid, visibles(primera).DisplayIndex)
                                       grid.Invalidate()
                                   End Sub
            Ajusta()
            AddHandler barra.Scroll, Sub() Ajusta()
            AddHandler grid.Scroll, Sub() Ajusta()
            AddHandler grid.Paint, Sub() Ajusta()
            ' Mono no la vuelve a la primera al quitar columnas, y pintaría desde una que ya no está.
            AddHandler grid.ColumnRemoved, Sub() myPrimeraColumnaMono.SetValue(grid, 0)
        End Sub

        Public Sub FormatoRapidoGrid(grid As DataGridView, Optional modoAncho As DataGridViewAutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells, Optional orden As DataGridViewColumnSortMode = DataGridViewColumnSortMode.Automatic, Optional anchoMinimo As Integer = 0)
            grid.AutoSizeColumnsMode = modoAncho
            For Each columna As DataGridViewColumn In grid.Columns
                columna.SortMode = orden
                If anchoMinimo > 0 Then columna.MinimumWidth = anchoMinimo
            Next
        End Sub

        ''' <summary>
        ''' Vuelve a consultar los registros (un id o una lista de ids en el parámetro) y los
        ''' actualiza o añade en la tabla de la rejilla.
        ''' </summary>
        Public Sub ActualizaGridVariosRegistros(grid As DataGridView, proc As String, columnaId As String, nombreParametro As String, valor As Object)
            Dim nuevas As DataTable = Datos.Select(proc, nombreParametro, valor)
            Dim tabla As DataTable = TablaGrid(grid)
            If tabla Is Nothing Then
                CargaGrid(nuevas, grid)
            Else
                ActualizaFilas(tabla, nuevas, columnaId)
            End If
        End Sub

        ''' <summary>
        ''' Copia cada fila nueva sobre la de la tabla con el mismo id, o la añade.
        ''' </summary>
        Friend Sub ActualizaFilas(tabla As DataTable, nuevas As DataTable, columnaId As String)
            For Each nueva As DataRow In nuevas.Rows
                Dim fila As DataRow = CompruebaValorRegistro(tabla, columnaId, nueva(columnaId))
                If fila Is Nothing Then
                    tabla.ImportRow(nueva)
                Else
                    CopiaColumnas(nueva, fila)
                    fila.AcceptChanges()
                End If
            Next
        End Sub

        ''' <summary>
        ''' Añade a la primera tabla las columnas de la segunda (unidas por sus campos; sin fila
        ''' unida, el valor por defecto) y a la rejilla una columna "uxColumn" de cada una, con el
        ''' valor de la fila de cabeceras de la segunda (campo de unión 0), si la hay, en su Tag.
        ''' </summary>
        Public Sub UnirColumnasTablas(tabla1 As DataTable, tabla2 As DataTable, grid As DataGridView, campoUnion1 As String, campoUnion2 As String, valorPorDefecto As String, ancho As Integer)
            Dim cabeceras As DataRow = CompruebaValorRegistro(tabla2, campoUnion2, 0)
            For Each columna As DataColumn In tabla2.Columns
                If columna.ColumnName = campoUnion2 Then Continue For
                If Not tabla1.Columns.Contains(columna.ColumnName) Then tabla1.Columns.Add(columna.ColumnName, columna.DataType)
                For Each fila As DataRow In tabla1.Rows
                    Dim unida As DataRow = CompruebaValorRegistro(tabla2, campoUnion2, fila(campoUnion1))
                    fila(columna.ColumnName) = If(unida Is Nothing OrElse IsDBNull(unida(columna)), CObj(valorPorDefecto), unida(columna))
                Next
                If Not grid.Columns.Contains("uxColumn" & columna.ColumnName) Then
                    Dim columnaGrid As New DataGridViewTextBoxColumn With {.Name = "uxColumn" & columna.ColumnName, .DataPropertyName = columna.ColumnName,
                                                                          .HeaderText = columna.ColumnName, .Width = ancho, .Tag = If(cabeceras Is Nothing, Nothing, cabeceras(columna))}
                    grid.Columns.Add(columnaGrid)
                End If
            Next
        End Sub

        Public Sub PintarFilaGrid(fila As DataGridViewRow, desde As Integer, hasta As Integer, color As Color, tipo As TipoColor)
            For i As Integer = desde To hasta
                fila.Cells(i).Style.BackColor = color
            Next
        End Sub

#End Region

#Region " Combos y listas "

        ''' <summary>
        ''' Llena el combo con el procedimiento y sus pares nombre, valor.
        ''' </summary>
        Public Function CargaCombo(combo As ComboBox, proc As String, mostrar As String, valor As String, ParamArray nombreValor() As Object) As DataTable
            Return EnlazaLista(combo, Datos.Select(proc, nombreValor), mostrar, valor, False)
        End Function

        ''' <summary>
        ''' sinSeleccion deja el combo sin elemento elegido; sinAsignar añade el elemento vacío.
        ''' </summary>
        Public Function CargaCombo(combo As ComboBox, proc As String, mostrar As String, valor As String, sinSeleccion As Boolean, sinAsignar As Boolean, ParamArray nombreValor() As Object) As DataTable
            Return CargaCombo(combo, Datos.Select(proc, nombreValor), mostrar, valor, sinSeleccion, sinAsignar)
        End Function

        Public Function CargaCombo(combo As ComboBox, proc As String, mostrar As String, valor As String, sinSeleccion As Boolean, sinAsignar As Boolean, parametros As GestorParametros) As DataTable
            Return CargaCombo(combo, Datos.Select(proc, parametros), mostrar, valor, sinSeleccion, sinAsignar)
        End Function

        Public Function CargaCombo(combo As ComboBox, tabla As DataTable, mostrar As String, valor As String, Optional sinSeleccion As Boolean = False, Optional sinAsignar As Boolean = False) As DataTable
            EnlazaLista(combo, tabla, mostrar, valor, sinSeleccion)
            If sinAsignar Then AñadeElementoSinAsignar(combo)
            Return tabla
        End Function

        ''' <summary>
        ''' Añade al principio de la tabla del combo el elemento "(Sin asignar)", sin valor; un combo sin
        ''' elemento elegido sigue sin él (la fila insertada movía la selección).
        ''' </summary>
        Public Sub AñadeElementoSinAsignar(combo As ComboBox)
            Dim tabla As DataTable = TryCast(combo.DataSource, DataTable)
            Dim sinSeleccion As Boolean = combo.SelectedIndex = -1
            If tabla IsNot Nothing Then InsertaFilaSinAsignar(tabla, combo.DisplayMember)
            If sinSeleccion Then combo.SelectedIndex = -1
        End Sub

        ''' <summary>
        ''' Inserta al principio de la tabla una fila sin valor con el texto "(Sin asignar)" en la columna mostrada.
        ''' </summary>
        Friend Sub InsertaFilaSinAsignar(tabla As DataTable, mostrar As String)
            Dim fila As DataRow = tabla.NewRow()
            If tabla.Columns.Contains(mostrar) AndAlso tabla.Columns(mostrar).DataType Is GetType(String) Then fila(mostrar) = "(Sin asignar)"
            tabla.Rows.InsertAt(fila, 0)
        End Sub

        ''' <summary>
        ''' Llena la lista del filtro y la activa solo mientras su casilla está marcada.
        ''' </summary>
        Public Sub CargaFiltro(casilla As CheckBox, lista As ListControl, proc As String, mostrar As String, valor As String, parametros As GestorParametros, Optional sinSeleccion As Boolean = False)
            EnlazaLista(lista, Datos.Select(proc, parametros), mostrar, valor, sinSeleccion)
            CargaFiltro(casilla, lista)
        End Sub

        Public Sub CargaFiltro(casilla As CheckBox, lista As ListControl, proc As String, mostrar As String, valor As String, sinSeleccion As Boolean)
            CargaFiltro(casilla, lista, proc, mostrar, valor, New GestorParametros, sinSeleccion)
        End Sub

        Public Sub CargaFiltro(casilla As CheckBox, control As Control)
            control.Enabled = casilla.Checked
            AddHandler casilla.CheckedChanged, Sub() control.Enabled = casilla.Checked
        End Sub

        Public Sub CargaListBox(lista As ListBox, proc As String, mostrar As String, valor As String, sinSeleccion As Boolean, parametros As GestorParametros)
            EnlazaLista(lista, Datos.Select(proc, parametros), mostrar, valor, sinSeleccion)
        End Sub

        ''' <summary>Enlaza la tabla a la lista con sus miembros mostrado y valor; sinSeleccion la deja sin elemento elegido.</summary>
        Public Function EnlazaLista(lista As ListControl, tabla As DataTable, mostrar As String, valor As String, sinSeleccion As Boolean) As DataTable
            lista.DataSource = Nothing
            lista.DisplayMember = mostrar
            lista.ValueMember = valor
            lista.DataSource = tabla
            If sinSeleccion Then
                lista.SelectedIndex = -1
                If TypeOf lista Is ListBox Then CType(lista, ListBox).ClearSelected()
            End If
            Return tabla
        End Function

#End Region

#Region " Filtros "

        Public Sub InicializaCadenaFiltro(ByRef cadena As String)
            cadena = ""
        End Sub

        ''' <summary>
        ''' Cierra la descripción del filtrado: "Sin filtro" si no hay ningún criterio.
        ''' </summary>
        Public Sub FinalizaCadenaFiltro(ByRef cadena As String)
            cadena = If(cadena, "").Trim().TrimEnd(";"c)
            If cadena = "" Then cadena = "Sin filtro"
        End Sub

        ''' <summary>
        ''' Añade un criterio a la descripción del filtrado ("texto; ").
        ''' </summary>
        Public Sub CreaCadenaFiltro(ByRef cadena As String, texto As String)
            cadena &= texto & "; "
        End Sub

        ''' <summary>
        ''' Añade "casilla: valor; " con el valor que muestra el control.
        ''' </summary>
        Public Sub CreaCadenaFiltro(ByRef cadena As String, casilla As CheckBox, control As Control)
            CreaCadenaFiltro(cadena, casilla.Text & ": " & TextoControl(control))
        End Sub

        Public Sub CreaCadenaFiltro(ByRef cadena As String, casilla As CheckBox, desde As Control, hasta As Control)
            CreaCadenaFiltro(cadena, casilla.Text & ": " & TextoControl(desde) & " - " & TextoControl(hasta))
        End Sub

        ''' <summary>
        ''' Añade el criterio con su forma de comparar ("casilla (contiene): valor; ").
        ''' </summary>
        Public Sub CreaCadenaFiltro(ByRef cadena As String, casilla As CheckBox, control As Control, comparacion As CadenaArgs)
            Dim forma As String = ""
            Select Case comparacion
                Case CadenaArgs.Contiene, CadenaArgs.Contenga, CadenaArgs.Contenido, CadenaArgs.ContieneTexto, CadenaArgs.ContieneTodoIgual
                    forma = " (contiene)"
                Case CadenaArgs.I_Comienza_Por, CadenaArgs.Inicio, CadenaArgs.StartWith
                    forma = " (comienza por)"
                Case CadenaArgs.Igual, CadenaArgs.I_Es_Igual_a
                    forma = " (igual a)"
            End Select
            CreaCadenaFiltro(cadena, casilla.Text & forma & ": " & TextoControl(control))
        End Sub

        Friend Function TextoControl(control As Control) As String
            If TypeOf control Is DateTimePicker Then Return CType(control, DateTimePicker).Value.ToShortDateString()
            If TypeOf control Is ListBox Then
                Dim lista As ListBox = CType(control, ListBox)
                Return String.Join(", ", lista.SelectedItems.Cast(Of Object)().Select(Function(elemento) lista.GetItemText(elemento)))
            End If
            Return control.Text
        End Function

        ''' <summary>
        ''' Parámetros y descripción de todos los filtros (FiltroBase) del grupo, a cualquier nivel.
        ''' </summary>
        Public Sub CogeInformacionFiltros(grupo As GroupBox, ByRef parametros As GestorParametros, ByRef cadena As String)
            For Each filtro As FiltroBase In ControlesDe(Of FiltroBase)(grupo)
                filtro.CogeInformacionFiltro(parametros, cadena)
            Next
        End Sub

        ''' <summary>
        ''' Controles del tipo dentro del contenedor, a cualquier nivel (sin entrar en ellos).
        ''' </summary>
        Friend Function ControlesDe(Of T As Control)(contenedor As Control) As List(Of T)
            Dim encontrados As New List(Of T)
            For Each control As Control In contenedor.Controls
                If TypeOf control Is T Then encontrados.Add(CType(control, T)) Else encontrados.AddRange(ControlesDe(Of T)(control))
            Next
            Return encontrados
        End Function

#End Region

#Region " Iconos y barras "

        ''' <summary>
        ''' Imagen común por su nombre, o Nothing.
        ''' </summary>
        Friend Function CogeImagen(nombre As String) As Image
            If String.IsNullOrEmpty(nombre) Then Return Nothing
            Return TryCast(GLOBAL_ResourceManager.GetObject(nombre), Image)
        End Function

        ''' <summary>
        ''' Pone las imágenes comunes: el icono del formulario por su Tag, la de cada botón por su
        ''' Tag y la de cada elemento de barra o menú por su Tag o, si solo muestra imagen, por su
        ''' texto. No cambia las imágenes ya puestas.
        ''' </summary>
        Public Sub CargaIconos(contenedor As Control)
            Dim icono As Image = CogeImagen(TryCast(contenedor.Tag, String))
            If TypeOf contenedor Is Form AndAlso icono IsNot Nothing Then CType(contenedor, Form).Icon = ConvierteBitmapAIcono(icono)
            For Each control As Control In contenedor.Controls
                If TypeOf control Is Button AndAlso CType(control, Button).Image Is Nothing Then CType(control, Button).Image = CogeImagen(TryCast(control.Tag, String))
                If TypeOf control Is ToolStrip Then CargaIconosElementos(CType(control, ToolStrip).Items)
                If Not TypeOf control Is Form Then CargaIconos(control)
            Next
        End Sub

        Private Sub CargaIconosElementos(elementos As ToolStripItemCollection)
            For Each elemento As ToolStripItem In elementos
                If elemento.Image Is Nothing Then
                    elemento.Image = CogeImagen(If(TryCast(elemento.Tag, String), If(elemento.DisplayStyle = ToolStripItemDisplayStyle.Image, elemento.Text, Nothing)))
                End If
                If TypeOf elemento Is ToolStripDropDownItem Then CargaIconosElementos(CType(elemento, ToolStripDropDownItem).DropDownItems)
            Next
        End Sub

        Public Function ConvierteBitmapAIcono(imagen As Image) As Icon
            If imagen Is Nothing Then Return Nothing
            Using mapa As New Bitmap(imagen)
                Return Icon.FromHandle(mapa.GetHicon())
            End Using
        End Function

        ''' <summary>
        ''' Quita el botón de la barra.
        ''' </summary>
        Public Sub EliminaBotonBarra(barra As ToolStrip, boton As ToolStripItem)
            barra.Items.Remove(boton)
        End Sub

        ''' <summary>
        ''' Oculta la barra entera.
        ''' </summary>
        Public Sub EliminaBarra(barra As ToolStrip)
            barra.Visible = False
        End Sub

#End Region

#Region " Formularios dentro de controles "

        ''' <summary>
        ''' Muestra el formulario dentro del control, ocupándolo entero.
        ''' </summary>
        Public Sub AcoplarFormularioAControl(contenedor As Control, formulario As Form)
            formulario.TopLevel = False
            formulario.FormBorderStyle = FormBorderStyle.None
            formulario.Dock = DockStyle.Fill
            contenedor.Controls.Add(formulario)
            formulario.Show()
        End Sub

        Public Sub DesacoplarFormularioDeControl(contenedor As Control, formulario As Form)
            contenedor.Controls.Remove(formulario)
        End Sub

#End Region

    End Module

End Namespace
