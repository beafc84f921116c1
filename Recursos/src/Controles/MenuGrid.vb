Imports System.ComponentModel
Imports Recursos.Comun

Namespace Recursos

    ''' <summary>
    ''' Menú contextual de una rejilla: copiar, ordenar y filtrar por la columna pulsada, mostrar u
    ''' ocultar columnas, guardar la disposición de las columnas del usuario
    ''' (GLOBAL_NombreProcMenuGridInsert, leída al enlazar con GLOBAL_NombreProcMenuGridSelect) y,
    ''' con IntegrarMenuAcciones, los botones de las barras del formulario.
    ''' </summary>
    Public Class MenuGrid
        Inherits ContextMenuStrip

#Region "Declaraciones"
        ''' <summary>
        ''' The grid the menu serves. It is changed only through Grid, which moves the event
        ''' handlers with it.
        ''' </summary>
        Private oGrid As DataGridView
        ''' <summary>
        ''' Set by Grid_CellMouseDown and read later by the sort and filter items. A row-header
        ''' press (column -1) clears it.
        ''' </summary>
        Private oColumna As DataGridViewColumn
        ''' <summary>
        ''' The value of the cell pressed. A column-header press (row -1) leaves it Nothing, so
        ''' filtering then gives IS NULL.
        ''' </summary>
        Private oValor As Object
        ''' <summary>
        ''' Kept here so the setting can be made before a grid exists. Grid applies it on
        ''' assignment.
        ''' </summary>
        Private bColumnasOrdenables As Boolean = True
        ''' <summary>
        ''' Set on the first DataBindingComplete that passes its checks, so the saved layout is read
        ''' at most once per MenuGrid, even after rebinding or a new grid.
        ''' </summary>
        Private bConfiguracionLeida As Boolean
#End Region

        Public Sub New()
        End Sub

        Public Sub New(contenedor As IContainer)
            MyBase.New(contenedor)
        End Sub

#Region "Propiedades"
        Public Property InsertarElementosOrdenacion As Boolean = True
        Public Property MostrarOpcionesFiltrado As Boolean = True
        Public Property PermitirConfiguracion As Boolean = True
        Public Property IntegrarMenuAcciones As Boolean
        Public Property ModificandoDataSource As Boolean
        Public Property DataTableTodo As DataTable

        ''' <summary>
        ''' El usuario puede mover las columnas.
        ''' </summary>
        Public Property ColumnasOrdenables As Boolean
            Get
                Return bColumnasOrdenables
            End Get
            Set(value As Boolean)
                bColumnasOrdenables = value
                ' Applied at once only when a grid is attached. Otherwise the Grid setter applies
                ' it.
                If oGrid IsNot Nothing Then oGrid.AllowUserToOrderColumns = value
            End Set
        End Property

        Public Property Grid As DataGridView
            Get
                Return oGrid
            End Get
            Set(value As DataGridView)
                ' The previous grid's handlers are removed so its presses and bindings no longer
                ' reach this menu.
                If oGrid IsNot Nothing Then
                    RemoveHandler oGrid.CellMouseDown, AddressOf Grid_CellMouseDown
                    RemoveHandler oGrid.DataBindingComplete, AddressOf Grid_DataBindingComplete
                End If
                oGrid = value
                ' Assigning Nothing only detaches the handlers.
                If oGrid Is Nothing Then Return
                oGrid.ContextMenuStrip = Me
                oGrid.AllowUserToOrderColumns = bColumnasOrdenables
                AddHandler oGrid.CellMouseDown, AddressOf Grid_CellMouseDown
                AddHandler oGrid.DataBindingComplete, AddressOf Grid_DataBindingComplete
            End Set
        End Property

        Private ReadOnly Property Vista As DataView
            Get
                ' VistaDe works from the grid's DataSource. OnOpening checks the result for
                ' Nothing before offering sort or filter items.
                Return VistaDe(oGrid.DataSource)
            End Get
        End Property
#End Region

#Region "Métodos"
        ''' <summary>
        ''' Rehace las opciones según la columna pulsada.
        ''' </summary>
        Protected Overrides Sub OnOpening(e As CancelEventArgs)
            MyBase.OnOpening(e)
            ' The items are rebuilt on every opening, so they match the last column pressed and
            ' the current column visibility.
            Items.Clear()
            If oGrid Is Nothing Then Return
            Items.Add("Copiar", Nothing, Sub() If oGrid.GetCellCount(DataGridViewElementStates.Selected) > 0 Then Clipboard.SetDataObject(oGrid.GetClipboardContent()))
            ' Sorting and filtering need a view and a bound column. Unbound columns (empty
            ' DataPropertyName) and presses outside any column leave both item groups out.
            Dim ordenable As Boolean = Vista IsNot Nothing AndAlso oColumna IsNot Nothing AndAlso oColumna.DataPropertyName <> ""
            If InsertarElementosOrdenacion AndAlso ordenable Then
                ' Brackets let DataView.Sort accept column names with spaces.
                Items.Add("Orden ascendente", Nothing, Sub() Vista.Sort = "[" & oColumna.DataPropertyName & "] ASC")
                Items.Add("Orden descendente", Nothing, Sub() Vista.Sort = "[" & oColumna.DataPropertyName & "] DESC")
            End If
            If MostrarOpcionesFiltrado AndAlso ordenable Then
                Items.Add("Filtrar por este valor", Nothing, Sub() Vista.RowFilter = Filtro(oColumna.DataPropertyName, oValor))
                Items.Add("Quitar filtro", Nothing, Sub() Vista.RowFilter = "")
            End If
            Dim uxmnuColumnas As New ToolStripMenuItem("Columnas")
            For Each columna As DataGridViewColumn In oGrid.Columns
                ' Columns with empty header text get no entry, so they cannot be shown or hidden
                ' from this menu.
                If columna.HeaderText = "" Then Continue For
                Dim elemento As New ToolStripMenuItem(columna.HeaderText) With {.Checked = columna.Visible, .CheckOnClick = True}
                ' In VB each For Each pass gives the lambda its own columna and elemento, so every
                ' item toggles its own column.
                AddHandler elemento.CheckedChanged, Sub() columna.Visible = elemento.Checked
                uxmnuColumnas.DropDownItems.Add(elemento)
            Next
            Items.Add(uxmnuColumnas)
            If PermitirConfiguracion AndAlso Not String.IsNullOrEmpty(GLOBAL_NombreProcMenuGridInsert) Then Items.Add("Guardar configuración", Nothing, Sub() GuardaConfiguracion())
            ' Toolbar buttons go after the grid items, and each non-empty toolbar gets its own
            ' separator.
            If IntegrarMenuAcciones Then AnadeAcciones(oGrid.FindForm())
        End Sub

        ''' <summary>
        ''' Worked examples: Nothing or DBNull gives "[Col] IS NULL". 12.5 gives "[Col] = 12.5" with
        ''' an invariant point. A Date gives "[Col] = #MM/dd/yyyy HH:mm:ss#". O'Neil gives "[Col] =
        ''' 'O''Neil'". The string "12" is quoted, not treated as a number.
        ''' </summary>
        Private Shared Function Filtro(columna As String, valor As Object) As String
            If valor Is Nothing OrElse IsDBNull(valor) Then Return "[" & columna & "] IS NULL"
            If IsNumeric(valor) AndAlso Not TypeOf valor Is String Then Return "[" & columna & "] = " & Convert.ToString(valor, Globalization.CultureInfo.InvariantCulture)
            If TypeOf valor Is Date Then Return "[" & columna & "] = #" & CDate(valor).ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "#"
            Return "[" & columna & "] = '" & Convert.ToString(valor).Replace("'", "''") & "'"
        End Function

        ''' <summary>
        ''' Añade los botones visibles de las barras de herramientas del formulario.
        ''' </summary>
        Private Sub AnadeAcciones(formulario As Form)
            If formulario Is Nothing Then Return
            ' Status and menu strips are skipped, leaving only ordinary toolbars.
            For Each barra As ToolStrip In ControlesDe(Of ToolStrip)(formulario).Where(Function(b) Not TypeOf b Is StatusStrip AndAlso Not TypeOf b Is MenuStrip)
                ' Only plain ToolStripButtons count, and only those that are available, enabled
                ' and have text.
                Dim botones = barra.Items.OfType(Of ToolStripButton)().Where(Function(b) b.Available AndAlso b.Enabled AndAlso b.Text <> "").ToList()
                If botones.Count > 0 Then Items.Add(New ToolStripSeparator())
                ' PerformClick runs the button's own Click handlers, as if it had been pressed on
                ' the toolbar.
                botones.ForEach(Sub(boton) Items.Add(boton.Text, boton.Image, Sub() boton.PerformClick()))
            Next
        End Sub

        Private Sub Grid_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs)
            ' Header areas give index -1. In that case the column or value is cleared instead of
            ' indexing out of range.
            oColumna = If(e.ColumnIndex >= 0, oGrid.Columns(e.ColumnIndex), Nothing)
            oValor = If(e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0, oGrid(e.ColumnIndex, e.RowIndex).Value, Nothing)
        End Sub

        ''' <summary>
        ''' Clave de la disposición guardada: formulario y rejilla.
        ''' </summary>
        Private Function Clave() As Object()
            Dim formulario As Form = oGrid.FindForm()
            ' The array alternates parameter names and values. The key is the identity, the form
            ' name ("" without a form) and the grid name.
            Return {"@IdIdentidad", GLOBAL_IdIdentidad, "@NombreFormulario", If(formulario Is Nothing, "", formulario.Name), "@NombreGrid", oGrid.Name}
        End Function

        ''' <summary>
        ''' Guarda nombre:posición:ancho:visible de cada columna.
        ''' </summary>
        Private Sub GuardaConfiguracion()
            Try
                ' Each column gives name:DisplayIndex:Width:Visible. For example, "Nombre" at
                ' position 2, 120 wide and visible gives "Nombre:2:120:True". The columns are
                ' joined with ";".
                Dim configuracion As String = String.Join(";", oGrid.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) String.Join(":", c.Name, c.DisplayIndex, c.Width, c.Visible)))
                Datos.Execute(GLOBAL_NombreProcMenuGridInsert, Clave().Concat({"@Configuracion", configuracion}).ToArray())
            Catch ex As Exception
                ' Errors are logged and not thrown, so the caller of the menu item sees no
                ' failure.
                ControlErrores.Log(ex, Me)
            End Try
        End Sub

        ''' <summary>
        ''' La primera vez que se enlaza la rejilla aplica la última disposición guardada.
        ''' </summary>
        Private Sub Grid_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs)
            If bConfiguracionLeida OrElse Not PermitirConfiguracion OrElse String.IsNullOrEmpty(GLOBAL_NombreProcMenuGridSelect) Then Return
            ' The flag is set before querying, so a failed read is not retried on later bindings.
            bConfiguracionLeida = True
            Try
                Dim tabla As DataTable = Datos.Select(GLOBAL_NombreProcMenuGridSelect, Clave())
                ' With no saved row, the grid keeps its current layout.
                If tabla.Rows.Count = 0 Then Return
                ' If there are several rows, the last one wins. Entries without four parts, or
                ' naming columns the grid lacks, are skipped. The rest are applied from the lowest
                ' saved position up.
                Dim columnas = Convert.ToString(tabla.Rows(tabla.Rows.Count - 1)("Configuracion")).Split(";"c).Select(Function(c) c.Split(":"c)).Where(Function(c) c.Length = 4 AndAlso oGrid.Columns.Contains(c(0))).OrderBy(Function(c) CInt(c(1)))
                For Each columna As String() In columnas
                    With oGrid.Columns(columna(0))
                        ' A DisplayIndex past the last column would throw, so it is capped. A
                        ' saved 9 on a five-column grid becomes 4.
                        .DisplayIndex = Math.Min(CInt(columna(1)), oGrid.Columns.Count - 1)
                        .Width = CInt(columna(2))
                        ' CBool reads the "True" or "False" that GuardaConfiguracion wrote.
                        .Visible = CBool(columna(3))
                    End With
                Next
            Catch ex As Exception
                ' A failure part-way keeps the columns already changed. The error is logged, not
                ' thrown.
                ControlErrores.Log(ex, Me, False)
            End Try
        End Sub
#End Region

    End Class

End Namespace
