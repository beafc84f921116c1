' A user control that lets the user choose platform courses of one campus from a filterable combo,
' add them to a grid backed by a DataTable, remove them, and then save the changes through
' configured stored procedures. Setup is lazy and guarded by bCargado: BindingContextChanged, the
' form's BeforeLoad, the control's Load and CargaDatos can each reach Inicializacion, which finds
' the form and runs Cargar once. Cargar builds the grid columns and wires the buttons.
' CargaDataTableCombo fetches the campus courses and adds a display column that Filtrar sorts,
' filters and puts into the combo. CargaDatos fills myDataTable through ProcSelect, Anadir and
' Eliminar change it in memory, and GuardaDatos sends the inserts and deletes.
Imports Recursos
Imports Recursos.Comun
Imports Recursos.Comun.Datos
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.Threads
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Data.SqlClient

Public Class CursosPlataformaSelf

#Region " Clases privadas "
    ''' <summary>
    ''' Designer-facing list of DataGridViewColumn objects; each mutating member raises
    ''' CollectionChanged after the list changes. Cargar copies these columns into uxgrd, which is
    ''' why the grid's own Columns property is not meant to be set in the designer.
    ''' </summary>
    Public Class DataGridViewColumnCustomCollection
        Inherits CollectionBase
        ''' <summary>
        ''' The getter casts the stored object back to a column, and the setter raises
        ''' CollectionChanged once the slot is replaced.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As DataGridViewColumn
            Get
                Return CType(List.Item(index), DataGridViewColumn)
            End Get
            Set(ByVal value As DataGridViewColumn)
                List.Item(index) = value
                RaiseEvent CollectionChanged(Me, New EventArgs)
            End Set
        End Property

        Public Event CollectionChanged(ByVal sender As Object, ByVal e As EventArgs)

        ''' <summary>
        ''' Assigning to the function name returns the index that List.Add gave the new column, for
        ''' example 0 for the first column added.
        ''' </summary>
        Public Shadows Function Add(ByVal value As DataGridViewColumn) As Integer
            Add = List.Add(value)
            RaiseEvent CollectionChanged(Me, New EventArgs)
        End Function

        Public Shadows Function Insert(ByVal index As Integer, ByVal value As DataGridViewColumn) As Integer
            List.Insert(index, value)
            RaiseEvent CollectionChanged(Me, New EventArgs)
        End Function

        Public Shadows Function Remove(ByVal value As DataGridViewColumn) As Integer
            List.Remove(value)
            RaiseEvent CollectionChanged(Me, New EventArgs)
        End Function

        Public Overloads Sub Sort(ByVal value As DataGridViewColumn)
            InnerList.Sort()
            RaiseEvent CollectionChanged(Me, New EventArgs)
        End Sub

        Public Function Contains(ByVal value As DataGridViewColumn) As Integer
            Return CBool(List.Contains(value))
        End Function

        ''' <summary>
        ''' Returns -1 when the column is not in the list, as IList.IndexOf does.
        ''' </summary>
        Public Function IndexOf(ByVal value As DataGridViewColumn) As Integer
            Return CInt(List.IndexOf(value))
        End Function

        Private Sub OnCustomTableRowChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent CollectionChanged(Me, New EventArgs)
        End Sub
    End Class
#End Region

#Region " Eventos "
    ''' <summary>
    ''' ClickAnadir is raised only after a row was actually added to myDataTable, and ClickEliminar
    ''' only after EliminarRegistro ran; both pass on the button's sender and arguments.
    ''' </summary>
    Public Event ClickAnadir(ByVal sender As Object, ByVal e As EventArgs)
    Public Event ClickEliminar(ByVal sender As Object, ByVal e As EventArgs)
#End Region

#Region " Miembros privados "
    ''' <summary>
    ''' Created in Cargar with the form, the ProcSelect name and whatever myDataTable holds at that
    ''' moment.
    ''' </summary>
    Private WithEvents myThreadConsulta As ThreadConsulta
    ''' <summary>
    ''' Set once, from the first ParentChanged; that handler then unsubscribes, so later reparenting
    ''' does not update it.
    ''' </summary>
    Protected WithEvents myParentControl As Control
    ''' <summary>
    ''' Filled lazily by CogerFormulario and stays Nothing when the hosting form is not of this
    ''' type; its BeforeLoad event can start initialisation.
    ''' </summary>
    Protected WithEvents myForm As GalvaraForm
#End Region

#Region " Propiedades "

    ''' <summary>
    ''' Passed to GetCampusCourses in CargaDataTableCombo. A change after the combo table is loaded
    ''' has no effect until CargaDataTableCombo runs again, because Filtrar only refetches when the
    ''' table is Nothing or empty.
    ''' </summary>
    <Browsable(True), _
    Category("Varios"), _
    Description("Obtiene o establece el Id del campus del que se van a sacar los cursos.")> _
    Public Property IdCampusPlataformaSelf() As Integer
        Get
            Return iIdCampusPlataformaSelf
        End Get
        Set(ByVal value As Integer)
            iIdCampusPlataformaSelf = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this does not rebind the grid; CargaDatos replaces the table and binds it, and
    ''' Anadir and GuardaDatos work on whatever table is held here.
    ''' </summary>
    <Browsable(False), _
    Category("Varios"), _
    Description("Obtiene o establece el DataTable.")> _
    Public Property DataTable() As DataTable
        Get
            Return myDataTable
        End Get
        Set(ByVal value As DataTable)
            myDataTable = value
        End Set
    End Property

    ''' <summary>
    ''' Content serialization makes the designer write the columns into this collection, and Cargar
    ''' appends them after the two fixed course columns.
    ''' </summary>
    <Browsable(True), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content), _
    Description("Colección de columnas para el grid principal (no configurar en el propio grid)."), _
    Category("Varios")> _
    Public ReadOnly Property ColumnasGrid() As DataGridViewColumnCustomCollection
        Get
            Return myColumnCollection
        End Get
    End Property

    <Browsable(False), _
    Description("Establece las propiedades del grid principal, la propiedad de Columns no funciona."), _
    Category("Varios")> _
    Public ReadOnly Property Grid() As DataGridView
        Get
            Return uxgrd
        End Get
    End Property

    ''' <summary>
    ''' Required by CargaDatos; an empty name makes it raise an exception that is then logged, so no
    ''' rows are loaded.
    ''' </summary>
    <Description("Obtiene o establece el nombre del procedimiento almacenado con el que se cargarán los datos en el grid principal."), _
    Category("Varios (Acceso a datos)"), _
    Browsable(True)> _
    Public Property ProcSelect() As String
        Get
            Return sProcSelect
        End Get
        Set(ByVal value As String)
            sProcSelect = value
        End Set
    End Property

    <Description("Obtiene o establece el nombre del procedimiento almacenado con el que se insertarán los datos nuevos en la tabla."), _
    Browsable(True), _
    Category("Varios (Acceso a datos)")> _
    Public Property ProcInsert() As String
        Get
            Return sProcInsert
        End Get
        Set(ByVal value As String)
            sProcInsert = value
        End Set
    End Property

    <Description("Obtiene o establece el nombre del procedimiento almacenado con el que se eliminarán los datos existentes en la tabla principal."), _
    Category("Varios (Acceso a datos)"), _
    Browsable(True)> _
    Public Property ProcDelete() As String
        Get
            Return sProcDelete
        End Get
        Set(ByVal value As String)
            sProcDelete = value
        End Set
    End Property

    ''' <summary>
    ''' In GuardaDatos this parameter name is paired with CampoId as the first mapping given to
    ''' GestorEnlaces.
    ''' </summary>
    <Description("Obtiene o establece el nombre del parámetro que hace referencia a la clave principal de la tabla de asignados."), _
    Browsable(True), _
    Category("Varios (Acceso a datos)")> _
    Public Property ParametroId() As String
        Get
            Return sParametroId
        End Get
        Set(ByVal value As String)
            sParametroId = value
        End Set
    End Property

    <Description("Obtiene o establece el nombre de la columna que es clave principal de la tabla principal."), _
    Category("Varios (Acceso a datos)"), _
    Browsable(True)> _
    Public Property CampoId() As String
        Get
            Return sCampoId
        End Get
        Set(ByVal value As String)
            sCampoId = value
        End Set
    End Property

    ''' <summary>
    ''' When True, FormatoRapidoGrid is reapplied after loading, adding and deleting; when False,
    ''' Cargar sets AutoSizeColumnsMode to None.
    ''' </summary>
    <Description("Obtiene o establece si al asignar un DataTable las filas ocuparán todo el ancho del grid."), _
    Category("Varios"), _
    Browsable(True), _
    DefaultValue(True)> _
    Public Property AjustarDatosAnchoGrid() As Boolean
        Get
            Return bAjustarDatosAnchoGrid
        End Get
        Set(ByVal value As Boolean)
            bAjustarDatosAnchoGrid = value
        End Set
    End Property

    <Browsable(True), _
    Category("Varios"), _
    Description("Obtiene o establece el modo en que se ajustaran las celdas al grid principal.")> _
    Public Property GridAutoSizeColumnsMode() As DataGridViewAutoSizeColumnsMode
        Get
            Return myGridAutoSizeColumnsMode
        End Get
        Set(ByVal value As DataGridViewAutoSizeColumnsMode)
            myGridAutoSizeColumnsMode = value
        End Set
    End Property

    <Browsable(True), _
    Category("Varios"), _
    Description("Obtiene o establece el modo de ordenación de las columnas del grid principal.")> _
    Public Property GridColumnSortMode() As DataGridViewColumnSortMode
        Get
            Return myGridColumnSortMode
        End Get
        Set(ByVal value As DataGridViewColumnSortMode)
            myGridColumnSortMode = value
        End Set
    End Property

    <Browsable(True), _
    Description("Obtiene o establece el tamaño mínimo de separación entre la columnas del grid principal."), _
    Category("Varios")> _
    Public Property GridMinimunWidth() As Integer
        Get
            Return iGridMinimunWidth
        End Get
        Set(ByVal value As Integer)
            iGridMinimunWidth = value
        End Set
    End Property

    ''' <summary>
    ''' Must be non-empty before Cargar runs; it becomes the DataPropertyName of a read-only grid
    ''' column named "uxColumn" plus this value, and Anadir writes the course's CourseName into it.
    ''' </summary>
    <Browsable(True), _
    Category("Varios"), _
    Description("Obtiene o establece el nombre de la columna que contiene el nombre del curso (NO añadirla al grid).")> _
    Public Property NombreCursoTabla() As String
        Get
            Return sNombreCursoTabla
        End Get
        Set(ByVal value As String)
            sNombreCursoTabla = value
        End Set
    End Property

    ''' <summary>
    ''' Must be non-empty before Cargar runs. For example, "IdCurso" gives a read-only column
    ''' "uxColumnIdCurso" bound to IdCurso; Anadir compares and writes the combo's value through
    ''' this column.
    ''' </summary>
    <Description("Obtiene o establece el nombre de la columna que contiene el Id del curso (NO añadirla al grid)."), _
    Category("Varios"), _
    Browsable(True)> _
    Public Property NombreIdTabla() As String
        Get
            Return sNombreIdTabla
        End Get
        Set(ByVal value As String)
            sNombreIdTabla = value
        End Set
    End Property

    <Description("Colección de parámetros del procedimiento Select del grid principal."), _
    Category("Varios (Acceso a datos)"), _
    Browsable(True), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ParametrosSelect() As MultiDataParametrosSelect
        Get
            Return myGestorParametrosSelect
        End Get
    End Property

    ''' <summary>
    ''' In GuardaDatos, an entry that has a ValorPorDefecto is sent as an extra parameter with that
    ''' fixed value, and any other entry maps a table column to a parameter.
    ''' </summary>
    <Description("Colección de parámetros que se utilizarán para guardar los cambios realizados." & vbCrLf & _
    "No se debe añadir a esta colección el parámetro Id, puesto que existe otra propiedad para eso."), _
    Category("Varios (Acceso a datos)"), _
    Browsable(True), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ParametrosGuardar() As MultiDataParametrosGuardar
        Get
            Return myMultiDataParametrosGuardar
        End Get
    End Property

    ''' <summary>
    ''' The getter reads the grid itself, while the setter also keeps the value in myColorFondo
    ''' before applying it.
    ''' </summary>
    <Description("Obtiene o establece el color de fondo del grid principal."), _
    Category("Varios"), _
    Browsable(True)> _
    Public Property ColorFondoGrid() As Color
        Get
            Return uxgrd.BackgroundColor
        End Get
        Set(ByVal value As Color)
            myColorFondo = value
            uxgrd.BackgroundColor = myColorFondo
        End Set
    End Property

    ''' <summary>
    ''' When False, Cargar skips the fetch, but Filtrar still fetches on its first call because the
    ''' combo table is then Nothing.
    ''' </summary>
    <BrowsableAttribute(True), _
    CategoryAttribute("Varios (Acceso a datos)"), _
    DescriptionAttribute("Cargar o no el Combo de los de cursos de plataforma automaticamente.")> _
   Public Property CargarComboCursosPlataforma() As Boolean
        Get
            Return bCargarComboCursosPlataforma
        End Get
        Set(ByVal value As Boolean)
            bCargarComboCursosPlataforma = value
        End Set
    End Property

#End Region

#Region " Miembros Protegidos "
    ''' <summary>
    ''' Becomes True only after Cargar returns inside Inicializacion; it keeps columns and button
    ''' handlers from being added twice, which would otherwise duplicate grid columns and make one
    ''' click add a course twice.
    ''' </summary>
    Protected bCargado As Boolean
#End Region

#Region " Miembros Privados  "

    Dim myDataTable As DataTable                    'Tabla del grid principal.  
    Dim myDataTableComboCursosPlataforma As DataTable       'Tabla del combo de filtro.
    Dim sProcSelect As String
    Dim sProcInsert As String
    Dim sProcDelete As String

    Dim myGestorParametrosSelect As New MultiDataParametrosSelect
    Dim myMultiDataParametrosGuardar As New MultiDataParametrosGuardar

    Dim sParametroId As String
    Dim sCampoId As String

    Dim bAjustarDatosAnchoGrid As Boolean = True
    Dim myGridAutoSizeColumnsMode As DataGridViewAutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
    Dim myGridColumnSortMode As DataGridViewColumnSortMode = DataGridViewColumnSortMode.Automatic
    Dim iGridMinimunWidth As Integer = 0

    Dim myColorFondo As Color

    Dim myColumnCollection As New DataGridViewColumnCustomCollection
    ''' <summary>
    ''' A fixed default campus id is used unless the property is set in the designer or in code.
    ''' </summary>
    Dim iIdCampusPlataformaSelf As Integer = 93

    Dim sNombreCursoTabla As String
    Dim sNombreIdTabla As String
    Dim bCargarComboCursosPlataforma As Boolean = True
#End Region

#Region " Métodos "

#Region " Métodos Protegidos "

    ''' <summary>
    ''' At design time only the ThreadConsulta is created. At run time the steps go in this order:
    ''' check the two course column names, add the id and name columns, copy the designer columns,
    ''' wire the buttons, optionally load the combo table, then size the grid. Any exception is
    ''' logged against myForm.
    ''' </summary>
    Protected Overridable Sub Cargar()
        Try
            Cursor = Cursors.WaitCursor
            CargaIconos(Me)

            myThreadConsulta = New ThreadConsulta(myForm, sProcSelect, myDataTable)
            myThreadConsulta.DataGridView = uxgrd
            myThreadConsulta.FormatearColumnas = True

            If GLOBAL_TiempoDiseno = False Then

                ' Leaving here means the grid gets no columns and the buttons stay unwired, yet
                ' Inicializacion still marks the control as loaded, so no retry follows.
                If sNombreCursoTabla = String.Empty OrElse sNombreIdTabla = String.Empty Then
                    MsgBox("El nombre que hace referencia a la Id o al Nombre del curso están en blanco.", MsgBoxStyle.Exclamation, "Control errores")
                    Cursor = Cursors.Default
                    Exit Sub
                End If

                ' The id column is added first and the name column second, so both sit before any
                ' designer columns.
                uxgrd.Columns.Add("uxColumn" & sNombreIdTabla, "Identificador plataforma")
                uxgrd.Columns.Item("uxColumn" & sNombreIdTabla).DataPropertyName = sNombreIdTabla
                uxgrd.Columns.Item("uxColumn" & sNombreIdTabla).ReadOnly = True
                uxgrd.Columns.Add("uxColumn" & sNombreCursoTabla, "Curso")
                uxgrd.Columns.Item("uxColumn" & sNombreCursoTabla).DataPropertyName = sNombreCursoTabla
                uxgrd.Columns.Item("uxColumn" & sNombreCursoTabla).ReadOnly = True

                ' Columns.Add(name, header) creates a text box column, so only the properties
                ' listed below are carried over from each designer column, not its cell type.
                For Each columna As DataGridViewColumn In myColumnCollection      'Cargamos las columnas del grid que hemos añadido con el diseñador.
                    uxgrd.Columns.Add(columna.Name, columna.HeaderText)
                    uxgrd.Columns.Item(columna.Name).DefaultCellStyle = columna.DefaultCellStyle
                    uxgrd.Columns.Item(columna.Name).HeaderText = columna.HeaderText
                    uxgrd.Columns.Item(columna.Name).ToolTipText = columna.ToolTipText
                    uxgrd.Columns.Item(columna.Name).Visible = columna.Visible
                    uxgrd.Columns.Item(columna.Name).ContextMenuStrip = columna.ContextMenuStrip
                    uxgrd.Columns.Item(columna.Name).ReadOnly = columna.ReadOnly
                    uxgrd.Columns.Item(columna.Name).Resizable = columna.Resizable
                    uxgrd.Columns.Item(columna.Name).SortMode = columna.SortMode
                    uxgrd.Columns.Item(columna.Name).DataPropertyName = columna.DataPropertyName
                    uxgrd.Columns.Item(columna.Name).AutoSizeMode = columna.AutoSizeMode
                    uxgrd.Columns.Item(columna.Name).DividerWidth = columna.DividerWidth
                    uxgrd.Columns.Item(columna.Name).FillWeight = columna.FillWeight
                    uxgrd.Columns.Item(columna.Name).Frozen = columna.Frozen
                    uxgrd.Columns.Item(columna.Name).Width = columna.Width

                Next

                ' Wired here and nowhere else, so the bCargado guard ensures that each button gets
                ' a single handler.
                AddHandler uxfndFiltroCursosPlataforma.ClickBoton, AddressOf Filtrar
                AddHandler uxbtnAnadirCursoPlataforma.Click, AddressOf Anadir
                AddHandler uxbtnEliminarCursoPlataforma.Click, AddressOf Eliminar

                If bCargarComboCursosPlataforma = True Then
                    CargaDataTableCombo()
                End If

                ' FormatoRapidoGrid first runs with AllCells and Automatic, and then the
                ' configured auto-size mode replaces the one it left.
                If bAjustarDatosAnchoGrid Then
                    FormatoRapidoGrid(uxgrd, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.Automatic)
                    uxgrd.AutoSizeColumnsMode = myGridAutoSizeColumnsMode
                Else
                    uxgrd.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
                End If

            End If

            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            Log(ex, myForm)
        End Try
    End Sub

    ''' <summary>
    ''' The single entry point for one-time setup. CogerFormulario runs before Cargar so that Cargar
    ''' can hand myForm to ThreadConsulta and to Log.
    ''' </summary>
    Private Sub Inicializacion()
        Try
            'Inicializamos el control, cambiamos la propiedad bCargado, ponemos los eventos y cargamos.
            If bCargado = False Then
                CogerFormulario()
                Cargar()
                bCargado = True
            End If
        Catch

        End Try
    End Sub

#End Region

#Region " Métodos Privados "

    ''' <summary>
    ''' Removes itself on the first call, so it runs at most once; it only finds the form, so that
    ''' myForm's BeforeLoad can be handled, and does not load anything.
    ''' </summary>
    Private Sub CursosPlataformaSelf_BindingContextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.BindingContextChanged
        Try
            RemoveHandler Me.BindingContextChanged, AddressOf CursosPlataformaSelf_BindingContextChanged
            If GLOBAL_TiempoDiseno = False Then
                If bCargado = False Then CogerFormulario()
            End If
        Catch

        End Try
    End Sub

    Private Sub CursosPlataformaSelf_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        Try
            RemoveHandler Me.ParentChanged, AddressOf CursosPlataformaSelf_ParentChanged
            Me.myParentControl = Me.Parent
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Fires only if CogerFormulario found the form before BeforeLoad was raised; it builds the
    ''' grid before the form's Load, and then unsubscribes.
    ''' </summary>
    Private Sub myForm_BeforeLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles myForm.BeforeLoad
        Try
            RemoveHandler myForm.BeforeLoad, AddressOf myForm_BeforeLoad
            If GLOBAL_TiempoDiseno = False Then
                If bCargado = False Then Inicializacion()
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' At run time this completes setup if nothing earlier did, fills the combo only when its table
    ''' already exists, and then sizes the grid.
    ''' </summary>
    Private Sub CursosPlataformaSelf_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            If GLOBAL_TiempoDiseno Then Me.BackColor = Color.Transparent

            If GLOBAL_TiempoDiseno = False Then
                If bCargado = False Then Inicializacion()
            End If

            If GLOBAL_TiempoDiseno = False Then

                If Not myDataTableComboCursosPlataforma Is Nothing Then Filtrar(Nothing, Nothing)

                If bAjustarDatosAnchoGrid Then
                    FormatoRapidoGrid(uxgrd, myGridAutoSizeColumnsMode, myGridColumnSortMode, iGridMinimunWidth)
                End If

            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' FindForm returns Nothing until the control sits on a form, so repeated calls keep trying
    ''' while myForm is Nothing; TryCast leaves it Nothing for a form of another type.
    ''' </summary>
    Private Sub CogerFormulario()
        If myForm Is Nothing Then
            Dim form As Form = Me.FindForm
            If Not form Is Nothing Then
                myForm = TryCast(form, GalvaraForm)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Public, and also wired to the filter box's ClickBoton. It refetches the courses when the
    ''' table is missing or empty, sorts them, applies the typed text as a filter, and rebuilds the
    ''' combo from the view.
    ''' </summary>
    Public Sub Filtrar(ByVal sender As Object, ByVal e As EventArgs)

        Try
            Cursor = Cursors.WaitCursor
            ' The combo is detached from its old data first, so it is not left bound while the
            ' table is refetched or the view changes.
            uxcmbCursosPlataforma.ComboBox.DataSource = Nothing

            If myDataTableComboCursosPlataforma Is Nothing OrElse myDataTableComboCursosPlataforma.Rows.Count <= 0 Then
                CargaDataTableCombo()
            End If
            ' A campus without courses leaves no table, and the combo stays empty.
            If myDataTableComboCursosPlataforma Is Nothing Then
                Cursor = Cursors.Default
                Exit Sub
            End If

            ' Sorts by name, then by id for equal names; DefaultView.ToTable below keeps this
            ' order and the filter.
            myDataTableComboCursosPlataforma.DefaultView.Sort = "CourseName ASC, CourseId ASC"

            If uxfndFiltroCursosPlataforma.TextoTextBox = String.Empty Then
                myDataTableComboCursosPlataforma.DefaultView.RowFilter = String.Empty
            Else
                ' Single quotes are doubled for the filter expression, so "l'art" becomes
                ' "l''art". Because the display column joins id and name, typing "15" also matches
                ' the course whose id is 15.
                myDataTableComboCursosPlataforma.DefaultView.RowFilter = "NombreCursoCompleto LIKE '%" & uxfndFiltroCursosPlataforma.TextoTextBox.Replace("'", "''") & "%'"
            End If

            ' The combo shows NombreCursoCompleto and uses CourseId as its value.
            CargaCombo(uxcmbCursosPlataforma.ComboBox, myDataTableComboCursosPlataforma.DefaultView.ToTable, "NombreCursoCompleto", "CourseId")
            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            Log(ex, myForm)
        End Try
    End Sub

    ''' <summary>
    ''' Returns silently when nothing is selected, and shows a message when the course is already in
    ''' the table. The new row takes its id from the combo's value and its name from CourseName of
    ''' the combo's current record, not from the display text. It needs myDataTable to be filled by
    ''' CargaDatos, or the exception is logged.
    ''' </summary>
    Private Sub Anadir(ByVal sender As Object, ByVal e As EventArgs)

        Try

            Dim myRegistroActual As DataRow
            Dim myRegistro As DataRow
            Dim myRegistroVacio As DataRow

            If uxcmbCursosPlataforma.ComboBox.SelectedIndex = -1 Then Exit Sub

            'Buscar si el curso seleccionado ya está añadido.
            For Each myRegistro In myDataTable.Rows
                ' Reading a field of a Deleted row throws DeletedRowInaccessibleException, so such
                ' rows are skipped; this also lets a course that was removed be added again.
                If myRegistro.RowState = DataRowState.Deleted Then Continue For
                If CInt(myRegistro(sNombreIdTabla)) = CInt(uxcmbCursosPlataforma.Valor) Then
                    MsgBox("El curso seleccionado ya está añadido.", MsgBoxStyle.Information, "Información")
                    Exit Sub
                End If
            Next

            myRegistroActual = CogeRegistroActual(uxcmbCursosPlataforma.ComboBox)

            myRegistroVacio = myDataTable.NewRow
            myRegistroVacio.Item(sNombreIdTabla) = uxcmbCursosPlataforma.Valor
            myRegistroVacio.Item(sNombreCursoTabla) = myRegistroActual.Item("CourseName")

            ' The row is in the Added state, so GuardaDatos will hand it to the insert procedure.
            myDataTable.Rows.Add(myRegistroVacio)

            If bAjustarDatosAnchoGrid Then
                FormatoRapidoGrid(uxgrd, myGridAutoSizeColumnsMode, myGridColumnSortMode, iGridMinimunWidth)
            End If

            RaiseEvent ClickAnadir(sender, e)

        Catch ex As Exception
            Log(ex, myForm)
        End Try

    End Sub

    ''' <summary>
    ''' Needs a current grid row; with none it shows a message and stops before EliminarRegistro,
    ''' resizing or the event.
    ''' </summary>
    Private Sub Eliminar(ByVal sender As Object, ByVal e As EventArgs)
        Try

            Dim myRegistro As DataRow
            myRegistro = CogeRegistroActual(uxgrd)
            If myRegistro Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Eliminar sector.")
                Exit Sub
            End If
            EliminarRegistro(uxgrd)

            If bAjustarDatosAnchoGrid Then
                FormatoRapidoGrid(uxgrd, myGridAutoSizeColumnsMode, myGridColumnSortMode, iGridMinimunWidth)
            End If

            RaiseEvent ClickEliminar(sender, e)

        Catch

        End Try

    End Sub
#End Region

#Region " Métodos Públicos "
    ''' <summary>
    ''' Carga los datos de la instancia del control.
    ''' </summary>
    Public Overridable Sub CargaDatos()
        ' Makes sure the columns exist before binding, reads rows through ProcSelect with the
        ' Select parameters, and binds them when the result is not Nothing. If the result is
        ' Nothing, myDataTable is still replaced but the grid is not rebound. Any failure,
        ' including a missing ProcSelect, is logged and not passed to the caller.
        Try
            ' The grid gets its columns before its data, also when BeforeLoad reached no handler
            ' (Mono raises no BindingContextChanged once the control is on its form).
            If bCargado = False Then Inicializacion()
            Cursor = Cursors.WaitCursor
            If Not String.IsNullOrEmpty(sProcSelect) Then
                myDataTable = Datos.Select(sProcSelect, myGestorParametrosSelect.Parametros.Clonar)
                If Not myDataTable Is Nothing Then
                    CargaGrid(myDataTable, uxgrd)
                End If
                If bAjustarDatosAnchoGrid Then
                    FormatoRapidoGrid(uxgrd, myGridAutoSizeColumnsMode, myGridColumnSortMode, iGridMinimunWidth)
                End If
            Else
                Throw New Exception("La propiedad ProcSelect debe contener un nombre de procedimiento válido.")
            End If
            Cursor = Cursors.Default
        Catch ex As Exception
            Log(ex, myForm)
        End Try

    End Sub

    ''' <summary>
    ''' Fetches the campus courses and adds NombreCursoCompleto as "id - name", so CourseId 15 and
    ''' CourseName "Excel" give "15 - Excel", the column that Filtrar filters on and shows. A
    ''' Nothing result leaves the table Nothing, and Filtrar then stops without filling the combo.
    ''' </summary>
    Public Overridable Sub CargaDataTableCombo()
        Try
            Cursor = Cursors.WaitCursor

            Dim myRegistro As DataRow
            myDataTableComboCursosPlataforma = Modulo.PlataformaSelf.GetCampusCourses(iIdCampusPlataformaSelf)

            If Not myDataTableComboCursosPlataforma Is Nothing Then
                myDataTableComboCursosPlataforma.Columns.Add("NombreCursoCompleto")
                For Each myRegistro In myDataTableComboCursosPlataforma.Rows
                    myRegistro.Item("NombreCursoCompleto") = CStr(myRegistro.Item("CourseId")) & " - " & CStr(myRegistro.Item("CourseName"))
                Next
            End If

            Cursor = Cursors.Default
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Maps myDataTable to ProcInsert and ProcDelete through GestorEnlaces and calls Actualiza.
    ''' Unlike the other public methods it rethrows failures, after resetting the cursor, so the
    ''' caller must handle them. Nothing is sent when myDataTable is Nothing.
    ''' </summary>
    Public Overridable Sub GuardaDatos()

        Dim myGestor As New GestorEnlaces(myDataTable)
        Dim miembro As ParametroGuardar

        Try
            Cursor = Cursors.WaitCursor

            If Not myDataTable Is Nothing Then
                With myGestor
                    .ProcedimientoInsert = sProcInsert
                    .ProcedimientoDelete = sProcDelete
                    ' The key mapping is registered before the configurable parameters, which is
                    ' why ParametrosGuardar must not also contain the id.
                    .Add(sCampoId, sParametroId, True)
                    For Each miembro In myMultiDataParametrosGuardar
                        If Not String.IsNullOrEmpty(miembro.ValorPorDefecto) Then
                            'Parámetros extra.
                            .ParametrosExtra.Add(miembro.NombreParametro, miembro.ValorPorDefecto, miembro.TipoDato)
                        Else
                            .Add(miembro.NombreColumna, miembro.NombreParametro, miembro.TipoDato)
                        End If
                    Next miembro
                    .Actualiza()
                End With
            End If

            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
            Throw
        End Try
    End Sub

#End Region

#End Region

End Class
