Imports System.ComponentModel
Imports Recursos.Comun

Namespace Recursos

    ''' <summary>
    ''' Dos rejillas, disponibles y asignados, entre las que se pasan filas con los botones o con
    ''' doble clic. Las asignaciones se leen con ProcSelectAsignados y se guardan con
    ''' GuardaDatosAsignados: ProcInsertAsignados por cada fila nueva (con ParametrosGuardar) y
    ''' ProcDeleteAsignados por cada fila quitada (con ParametroIdAsignados).
    ''' </summary>
    Public Class PanelAsignacion
        Inherits UserControl

#Region "Declaraciones"
        ''' <summary>
        ''' Only the BotonesAsignacion setter reads these values. OcultarBotones hides all four
        ''' buttons. Quitar and SoloQuitarTodosVisible hide the two assign buttons. Asignar hides
        ''' the two remove buttons. Every other value shows all four.
        ''' </summary>
        Public Enum VisibilidadBotones
            Ambos
            Asignar
            Centro
            GuardarCancelar
            OcultarBotones
            Quitar
            SoloQuitarTodosVisible
            Todos
            VerOcultarDesasignarTodos
        End Enum

        ''' <summary>
        ''' Columnas de una rejilla del panel; las que llegan sin plantilla de celda muestran texto.
        ''' </summary>
        Public Class ColumnasRejilla
            Private ReadOnly oRejilla As DataGridView

            ''' <summary>
            ''' The panel builds one instance per grid and keeps it for its whole life, so Add
            ''' always targets the same grid.
            ''' </summary>
            Friend Sub New(rejilla As DataGridView)
                oRejilla = rejilla
            End Sub

            ''' <summary>
            ''' DataGridView refuses a column that has no CellTemplate, so a bare DataGridViewColumn
            ''' gets a text cell before it is added.
            ''' </summary>
            Public Sub Add(columna As DataGridViewColumn)
                If columna.CellTemplate Is Nothing Then columna.CellTemplate = New DataGridViewTextBoxCell()
                oRejilla.Columns.Add(columna)
            End Sub
        End Class

        Private ReadOnly uxlblDisponibles As New Label() With {.AutoSize = True, .Text = "Disponibles"}
        Private ReadOnly uxlblAsignados As New Label() With {.AutoSize = True, .Text = "Asignados"}
        ''' <summary>
        ''' These grids must be declared above ColumnasGridDisponibles and ColumnasGridAsignados,
        ''' because those initializers run in textual order and pass these fields in.
        ''' </summary>
        Private ReadOnly uxgrdDisponibles As DataGridView = NuevaRejilla("uxgrdDisponibles")
        Private ReadOnly uxgrdAsignados As DataGridView = NuevaRejilla("uxgrdAsignados")
        Private ReadOnly uxbtnAsignar As New Button() With {.Text = ">", .Width = 32}
        Private ReadOnly uxbtnAsignarTodos As New Button() With {.Text = ">>", .Width = 32}
        Private ReadOnly uxbtnQuitar As New Button() With {.Text = "<", .Width = 32}
        Private ReadOnly uxbtnQuitarTodos As New Button() With {.Text = "<<", .Width = 32}
        Private eBotonesAsignacion As VisibilidadBotones = VisibilidadBotones.Todos
        ''' <summary>
        ''' Both fields start at 0, which is DataGridViewColumnSortMode.NotSortable. They reach the
        ''' columns only when one of the sort or width setters calls AjustaColumnas.
        ''' </summary>
        Private eOrdenAsignados, eOrdenDisponibles As DataGridViewColumnSortMode
        ''' <summary>
        ''' The default of 0 is raised to 2 by AjustaColumnas whenever it is applied.
        ''' </summary>
        Private iMinimoAsignados, iMinimoDisponibles As Integer

        ''' <summary>
        ''' Antes de leer los asignados: el formulario pone sus parámetros.
        ''' </summary>
        Public Event PreCargaAsignados As EventHandler

        ''' <summary>
        ''' Antes de leer los disponibles: el formulario pone sus parámetros.
        ''' </summary>
        Public Event PreCargaDisponibles As EventHandler
#End Region

        ''' <summary>
        ''' Labels sit in an auto-sized top row and the grids fill the rest. The middle column is a
        ''' fixed 44 px, wide enough for the 32 px buttons, and the side columns split the remaining
        ''' width 50/50. Data loading is deferred through CargaAlAbrirFormulario.
        ''' </summary>
        Public Sub New()
            Dim uxtlpPanel As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .ColumnCount = 3, .RowCount = 2}
            Dim uxflpBotones As New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown}
            uxtlpPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50))
            uxtlpPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 44))
            uxtlpPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50))
            uxtlpPanel.RowStyles.Add(New RowStyle(SizeType.AutoSize))
            uxtlpPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
            ' The order of AddRange is the top-to-bottom order of the buttons.
            uxflpBotones.Controls.AddRange({uxbtnAsignar, uxbtnAsignarTodos, uxbtnQuitar, uxbtnQuitarTodos})
            uxtlpPanel.Controls.Add(uxlblDisponibles, 0, 0)
            uxtlpPanel.Controls.Add(uxlblAsignados, 2, 0)
            uxtlpPanel.Controls.Add(uxgrdDisponibles, 0, 1)
            uxtlpPanel.Controls.Add(uxflpBotones, 1, 1)
            uxtlpPanel.Controls.Add(uxgrdAsignados, 2, 1)
            Controls.Add(uxtlpPanel)

            AddHandler uxbtnAsignar.Click, Sub() Asignar()
            ' Passing the live Rows collection works because Mueve copies it into a list before
            ' removing anything.
            AddHandler uxbtnAsignarTodos.Click, Sub() Mueve(uxgrdDisponibles, uxgrdAsignados, uxgrdDisponibles.Rows)
            AddHandler uxbtnQuitar.Click, Sub() Mueve(uxgrdAsignados, uxgrdDisponibles, uxgrdAsignados.SelectedRows)
            AddHandler uxbtnQuitarTodos.Click, Sub() Mueve(uxgrdAsignados, uxgrdDisponibles, uxgrdAsignados.Rows)
            ' A double click on any cell moves every selected row, not only the clicked one.
            AddHandler uxgrdDisponibles.CellDoubleClick, Sub() Asignar()
            AddHandler uxgrdAsignados.CellDoubleClick, Sub() Mueve(uxgrdAsignados, uxgrdDisponibles, uxgrdAsignados.SelectedRows)
            ' CargaInicial is handed over so that the CargarDatosAlIniciar flags are read when the
            ' form opens, not while the designer is still setting properties.
            CargaAlAbrirFormulario(Me, AddressOf CargaInicial)
        End Sub

#Region "Propiedades"
        Public Property ProcSelectDisponibles As String
        Public Property ProcSelectAsignados As String
        Public Property ProcInsertAsignados As String
        Public Property ProcDeleteAsignados As String
        ''' <summary>
        ''' CampoIdAsignados and ParametroIdAsignados are only passed on to GuardaFilas by
        ''' GuardaDatosAsignados.
        ''' </summary>
        Public Property CampoIdAsignados As String
        Public Property ParametroIdAsignados As String
        Public Property CargarDatosAlIniciarAsignados As Boolean
        Public Property CargarDatosAlIniciarDisponibles As Boolean

        ''' <summary>
        ''' Columna que identifica lo asignado: no se asigna dos veces el mismo valor.
        ''' </summary>
        Public Property ColumnaIntegridadReferencial As String

        ''' <summary>
        ''' Botón del formulario que busca los disponibles.
        ''' </summary>
        Public Property Button As Button

        ''' <summary>
        ''' With Content serialization, the designer writes the contents of this read-only object
        ''' instead of assigning a new one. Datos.Select reads its Parametros.
        ''' </summary>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ParametrosSelectDisponibles As New MultiDataParametrosSelect()

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ParametrosSelectAsignados As New MultiDataParametrosSelect()

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ParametrosGuardar As New MultiDataParametrosGuardar()

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ColumnasGridDisponibles As New ColumnasRejilla(uxgrdDisponibles)

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ColumnasGridAsignados As New ColumnasRejilla(uxgrdAsignados)

        ''' <summary>
        ''' The raw grids are exposed so forms can tune them beyond the wrapper properties.
        ''' </summary>
        Public ReadOnly Property GridDisponibles As DataGridView
            Get
                Return uxgrdDisponibles
            End Get
        End Property

        Public ReadOnly Property GridAsignados As DataGridView
            Get
                Return uxgrdAsignados
            End Get
        End Property

        ''' <summary>
        ''' Returns Nothing whenever the grid is unbound or bound to something other than a
        ''' DataTable. Because AutoGenerateColumns is False, only columns whose DataPropertyName
        ''' matches a table column show data.
        ''' </summary>
        Public Property DataTableDisponibles As DataTable
            Get
                Return TryCast(uxgrdDisponibles.DataSource, DataTable)
            End Get
            Set(value As DataTable)
                uxgrdDisponibles.DataSource = value
            End Set
        End Property

        ''' <summary>
        ''' GuardaDatosAsignados and YaAsignada both read the asignados table through this property.
        ''' </summary>
        Public Property DataTableAsignados As DataTable
            Get
                Return TryCast(uxgrdAsignados.DataSource, DataTable)
            End Get
            Set(value As DataTable)
                uxgrdAsignados.DataSource = value
            End Set
        End Property

        Public Property LabelDisponibles As String
            Get
                Return uxlblDisponibles.Text
            End Get
            Set(value As String)
                uxlblDisponibles.Text = value
            End Set
        End Property

        Public Property LabelAsignados As String
            Get
                Return uxlblAsignados.Text
            End Get
            Set(value As String)
                uxlblAsignados.Text = value
            End Set
        End Property

        Public Property ColorFondoDisponibles As Color
            Get
                Return uxgrdDisponibles.BackgroundColor
            End Get
            Set(value As Color)
                uxgrdDisponibles.BackgroundColor = value
            End Set
        End Property

        Public Property ColorFondoAsignados As Color
            Get
                Return uxgrdAsignados.BackgroundColor
            End Get
            Set(value As Color)
                uxgrdAsignados.BackgroundColor = value
            End Set
        End Property

        Public Property GridDisponiblesAutoSizeColumnsMode As DataGridViewAutoSizeColumnsMode
            Get
                Return uxgrdDisponibles.AutoSizeColumnsMode
            End Get
            Set(value As DataGridViewAutoSizeColumnsMode)
                uxgrdDisponibles.AutoSizeColumnsMode = value
            End Set
        End Property

        Public Property GridAsignadosAutoSizeColumnsMode As DataGridViewAutoSizeColumnsMode
            Get
                Return uxgrdAsignados.AutoSizeColumnsMode
            End Get
            Set(value As DataGridViewAutoSizeColumnsMode)
                uxgrdAsignados.AutoSizeColumnsMode = value
            End Set
        End Property

        ''' <summary>
        ''' The setter reapplies the mode to the columns that exist now. Columns added afterwards
        ''' keep their own mode until a sort or width setter runs again.
        ''' </summary>
        Public Property GridDisponiblesColumnSortMode As DataGridViewColumnSortMode
            Get
                Return eOrdenDisponibles
            End Get
            Set(value As DataGridViewColumnSortMode)
                eOrdenDisponibles = value
                AjustaColumnas(uxgrdDisponibles, eOrdenDisponibles, iMinimoDisponibles)
            End Set
        End Property

        Public Property GridAsignadosColumnSortMode As DataGridViewColumnSortMode
            Get
                Return eOrdenAsignados
            End Get
            Set(value As DataGridViewColumnSortMode)
                eOrdenAsignados = value
                AjustaColumnas(uxgrdAsignados, eOrdenAsignados, iMinimoAsignados)
            End Set
        End Property

        ''' <summary>
        ''' Values below 2 end up as 2 on the columns. For example, 0 and 1 both give a MinimumWidth
        ''' of 2.
        ''' </summary>
        Public Property GridDisponiblesMinimunWidth As Integer
            Get
                Return iMinimoDisponibles
            End Get
            Set(value As Integer)
                iMinimoDisponibles = value
                AjustaColumnas(uxgrdDisponibles, eOrdenDisponibles, iMinimoDisponibles)
            End Set
        End Property

        Public Property GridAsignadosMinimunWidth As Integer
            Get
                Return iMinimoAsignados
            End Get
            Set(value As Integer)
                iMinimoAsignados = value
                AjustaColumnas(uxgrdAsignados, eOrdenAsignados, iMinimoAsignados)
            End Set
        End Property

        ''' <summary>
        ''' Botones de paso visibles (el doble clic pasa filas siempre).
        ''' </summary>
        Public Property BotonesAsignacion As VisibilidadBotones
            Get
                Return eBotonesAsignacion
            End Get
            Set(value As VisibilidadBotones)
                eBotonesAsignacion = value
                ' For example, SoloQuitarTodosVisible makes asignar False and quitar True, so both
                ' remove buttons stay visible and both assign buttons are hidden.
                Dim asignar As Boolean = value <> VisibilidadBotones.OcultarBotones AndAlso value <> VisibilidadBotones.Quitar AndAlso value <> VisibilidadBotones.SoloQuitarTodosVisible
                Dim quitar As Boolean = value <> VisibilidadBotones.OcultarBotones AndAlso value <> VisibilidadBotones.Asignar
                uxbtnAsignar.Visible = asignar
                uxbtnAsignarTodos.Visible = asignar
                uxbtnQuitar.Visible = quitar
                uxbtnQuitarTodos.Visible = quitar
            End Set
        End Property
#End Region

#Region "Métodos"
        ''' <summary>
        ''' Lee los disponibles con ProcSelectDisponibles.
        ''' </summary>
        Public Sub CargaDatosDisponibles()
            ' The event fires first so handlers can fill ParametrosSelectDisponibles before Select
            ' reads it. The new table replaces the old binding, dropping any rows moved out of
            ' disponibles.
            RaiseEvent PreCargaDisponibles(Me, EventArgs.Empty)
            DataTableDisponibles = Datos.Select(ProcSelectDisponibles, ParametrosSelectDisponibles.Parametros)
        End Sub

        ''' <summary>
        ''' Lee los asignados con ProcSelectAsignados.
        ''' </summary>
        Public Sub CargaDatosAsignados()
            RaiseEvent PreCargaAsignados(Me, EventArgs.Empty)
            ' Rebinding discards any unsaved moves in asignados, including rows marked deleted by
            ' Mueve.
            DataTableAsignados = Datos.Select(ProcSelectAsignados, ParametrosSelectAsignados.Parametros)
        End Sub

        ''' <summary>
        ''' Pasa a asignados las filas elegidas de disponibles.
        ''' </summary>
        Public Sub Asignar()
            Mueve(uxgrdDisponibles, uxgrdAsignados, uxgrdDisponibles.SelectedRows)
        End Sub

        ''' <summary>
        ''' Guarda los cambios de los asignados: altas con ProcInsertAsignados y bajas con
        ''' ProcDeleteAsignados.
        ''' </summary>
        Public Sub GuardaDatosAsignados()
            ' Does nothing while the asignados grid has no DataTable, for example before any load
            ' or move. The rows Mueve added or marked deleted are what this save sees as new or
            ' removed.
            If DataTableAsignados IsNot Nothing Then GuardaFilas(DataTableAsignados, ParametrosGuardar, CampoIdAsignados, ParametroIdAsignados, ProcInsertAsignados, Nothing, ProcDeleteAsignados, False)
        End Sub

        ''' <summary>
        ''' Copia las filas de una rejilla a la otra y las quita de la primera: en asignados una fila
        ''' leída queda borrada (se dará de baja al guardar) y una nueva desaparece.
        ''' </summary>
        Private Sub Mueve(origen As DataGridView, destino As DataGridView, filas As IEnumerable)
            Try
                ' The list is built before any row is touched, so removing rows cannot disturb the
                ' collection being enumerated. Grid rows without a bound item are skipped. Bound
                ' items are assumed to be DataRowView.
                Dim filasOrigen As List(Of DataRow) = filas.Cast(Of DataGridViewRow)().Where(Function(f) f.DataBoundItem IsNot Nothing).Select(Function(f) CType(f.DataBoundItem, DataRowView).Row).ToList()
                ' With nothing selected, the method returns before the destination table is
                ' created.
                If filasOrigen.Count = 0 Then Return
                Dim tablaDestino As DataTable = TryCast(destino.DataSource, DataTable)
                ' When the destination is unbound, it gets a clone of the source schema with no
                ' rows. Any destination column whose DataPropertyName is missing from that schema
                ' is then added as a string column, so every bound column finds data.
                If tablaDestino Is Nothing Then
                    tablaDestino = filasOrigen(0).Table.Clone()
                    For Each columna As DataGridViewColumn In destino.Columns
                        If columna.DataPropertyName <> "" AndAlso Not tablaDestino.Columns.Contains(columna.DataPropertyName) Then tablaDestino.Columns.Add(columna.DataPropertyName)
                    Next
                    destino.DataSource = tablaDestino
                End If
                For Each fila As DataRow In filasOrigen
                    ' A duplicate is skipped before the removal line, so it stays in disponibles.
                    If destino Is uxgrdAsignados AndAlso YaAsignada(fila) Then Continue For
                    Dim nueva As DataRow = tablaDestino.NewRow()
                    CopiaColumnas(fila, nueva)
                    tablaDestino.Rows.Add(nueva)
                    ' Rows leaving asignados are deleted. Loaded rows stay in the table as
                    ' Deleted, hidden from the grid, for the save. Rows added in this session are
                    ' removed outright. Rows leaving disponibles are always removed outright. For
                    ' example, a loaded assignment moved out and back in leaves a Deleted row plus
                    ' a new Added copy.
                    If origen Is uxgrdAsignados Then fila.Delete() Else fila.Table.Rows.Remove(fila)
                Next
            Catch ex As Exception
                ControlErrores.Log(ex, Me)
            End Try
        End Sub

        ''' <summary>
        ''' Returns False, allowing the move, when ColumnaIntegridadReferencial is empty or is
        ''' missing from either table. Deleted rows do not count as assigned, so a removed value can
        ''' be assigned again.
        ''' </summary>
        Private Function YaAsignada(fila As DataRow) As Boolean
            Dim columna As String = ColumnaIntegridadReferencial
            If String.IsNullOrEmpty(columna) OrElse Not fila.Table.Columns.Contains(columna) OrElse Not DataTableAsignados.Columns.Contains(columna) Then Return False
            Return DataTableAsignados.Rows.Cast(Of DataRow)().Any(Function(f) f.RowState <> DataRowState.Deleted AndAlso MismoValor(f(columna), fila(columna)))
        End Function

        ''' <summary>
        ''' The grids are read-only, and users cannot add or delete rows, so rows change only
        ''' through Mueve and the loads. Full-row multiselect feeds SelectedRows.
        ''' </summary>
        Private Shared Function NuevaRejilla(nombre As String) As DataGridView
            Return New DataGridView() With {.Name = nombre, .Dock = DockStyle.Fill, .AutoGenerateColumns = False, .ReadOnly = True,
                                            .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .RowHeadersVisible = False,
                                            .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = True}
        End Function

        ''' <summary>
        ''' DataGridViewColumn.MinimumWidth rejects values under 2, hence the Math.Max.
        ''' </summary>
        Private Shared Sub AjustaColumnas(rejilla As DataGridView, orden As DataGridViewColumnSortMode, anchoMinimo As Integer)
            For Each columna As DataGridViewColumn In rejilla.Columns
                columna.SortMode = orden
                columna.MinimumWidth = Math.Max(2, anchoMinimo)
            Next
        End Sub

        ''' <summary>
        ''' Con CargarDatosAlIniciar*, lee al abrirse el formulario, cuando ya ha puesto sus datos.
        ''' </summary>
        Private Sub CargaInicial()
            ' Disponibles loads before asignados, and each load raises its own PreCarga event
            ' first.
            If CargarDatosAlIniciarDisponibles Then CargaDatosDisponibles()
            If CargarDatosAlIniciarAsignados Then CargaDatosAsignados()
        End Sub
#End Region

    End Class

End Namespace
