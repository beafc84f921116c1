Imports System.ComponentModel
Imports Recursos.Comun

Namespace Recursos

    ''' <summary>
    ''' Rejilla de detalle (teléfonos, correos…) que lee sus filas con ProcSelect y
    ''' ParametrosSelect y, con GuardaDatos, guarda las nuevas, las cambiadas y las borradas con sus
    ''' procedimientos y ParametrosGuardar. Insertar añade una fila, Suprimir borra, F2 o doble clic
    ''' editan.
    ''' </summary>
    Public Class MultiDataGridView
        Inherits DataGridView

        Public Sub New()
            AutoGenerateColumns = False
            CargaAlAbrirFormulario(Me, Sub() If CargarDatosAlIniciar AndAlso Not String.IsNullOrEmpty(ProcSelect) Then CargaDatos())
        End Sub

        Public Sub New(contenedor As IContainer)
            Me.New()
            contenedor.Add(Me)
        End Sub

#Region "Propiedades"
        Public Property ProcSelect As String
        Public Property ProcInsert As String
        Public Property ProcUpdate As String
        Public Property ProcDelete As String
        Public Property CampoId As String
        Public Property ParametroId As String

        ''' <summary>
        ''' Columna de orden (Prioridad): al guardar se numera desde InicioOrdenacion según el orden
        ''' de la rejilla.
        ''' </summary>
        Public Property CampoOrdenacion As String
        Public Property InicioOrdenacion As Integer = 1
        Public Property CargarDatosAlIniciar As Boolean = True
        Public Property PermitirEliminarRegistrosSeleccionadosActualmente As Boolean
        Public Property MultiplicadorAltura As Integer
        Public Property MultiplicadorAnchura As Integer
        Public Property RedimensionarConRuedaRaton As Boolean

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ParametrosSelect As New MultiDataParametrosSelect()

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ParametrosGuardar As New MultiDataParametrosGuardar()

        ''' <summary>Ids de los registros guardados que se han borrado de la rejilla.</summary>
        Private ReadOnly myIdsBorrados As New List(Of Object)

        Private ReadOnly Property Tabla As DataTable
            Get
                Return TryCast(DataSource, DataTable)
            End Get
        End Property
#End Region

#Region "Métodos"
        ''' <summary>
        ''' Con CargarDatosAlIniciar lee al abrirse el formulario, cuando ya ha puesto sus parámetros.
        ''' </summary>
        Private Sub CargaDatos()
            DataSource = Datos.Select(ProcSelect, ParametrosSelect.Parametros)
        End Sub

        ''' <summary>
        ''' Guarda las filas nuevas, cambiadas y borradas.
        ''' </summary>
        Public Sub GuardaDatos()
            EndEdit()
            If Tabla Is Nothing Then Return
            ' La fila en edición queda en la tabla como cambiada aunque el foco siga en la rejilla.
            BindingContext(DataSource).EndCurrentEdit()
            QuitaFilasEnBlanco()
            If Not String.IsNullOrEmpty(CampoOrdenacion) AndAlso Tabla.Columns.Contains(CampoOrdenacion) Then
                Dim orden As Integer = InicioOrdenacion
                For Each fila As DataGridViewRow In Rows
                    If fila.DataBoundItem Is Nothing Then Continue For
                    Dim registro As DataRow = CType(fila.DataBoundItem, DataRowView).Row
                    If Not MismoValor(registro(CampoOrdenacion), orden) Then registro(CampoOrdenacion) = orden
                    orden += 1
                Next
            End If
            For Each id As Object In myIdsBorrados
                Datos.Execute(ProcDelete, ParametroId, id)
            Next
            myIdsBorrados.Clear()
            GuardaFilas(Tabla, ParametrosGuardar, CampoId, ParametroId, ProcInsert, ProcUpdate, ProcDelete, True)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            Select Case e.KeyCode
                Case Keys.Insert
                    AnadeFila()
                    e.Handled = True
                Case Keys.Delete
                    BorraFilas()
                    e.Handled = True
                Case Keys.F2
                    BeginEdit(True)
            End Select
            ' Mono trata la tecla en la base aunque ya esté atendida: con Supr borraría otra fila.
            If Not e.Handled Then MyBase.OnKeyDown(e)
        End Sub

        ''' <summary>
        ''' Las filas añadidas que se dejan en blanco salen de la tabla al dejar la rejilla (antes de que el
        ''' formulario valide sus filas) y al guardar, como la fila «*» en Windows.
        ''' </summary>
        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            QuitaFilasEnBlanco()
        End Sub

        Private Sub QuitaFilasEnBlanco()
            If Tabla Is Nothing Then Return
            Dim enBlanco As List(Of DataRow) = Tabla.Rows.Cast(Of DataRow)().Where(Function(f) f.RowState = DataRowState.Added AndAlso f.ItemArray.All(Function(v) IsDBNull(v) OrElse String.Empty.Equals(v))).ToList()
            If enBlanco.Count = 0 Then Return
            ' En Mono la celda actual no puede quedarse en una fila quitada: falla al salir de ella. Con su
            ' editor abierto (Mono no guarda un texto vacío en una columna numérica) no deja la fila.
            If IsCurrentCellInEditMode Then CancelEdit()
            CurrentCell = Nothing
            enBlanco.ForEach(Sub(f) Tabla.Rows.Remove(f))
        End Sub

        ''' <summary>
        ''' Escape deja la fila empezada en «*» fuera de la tabla si queda en blanco, como en Windows. En Mono
        ''' la base, al cancelar, no devuelve el foco a la rejilla, que ya no atendería teclas.
        ''' </summary>
        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If keyData <> Keys.Escape OrElse Not IsCurrentCellInEditMode Then Return MyBase.ProcessDialogKey(keyData)
            Dim columna As Integer = CurrentCell.ColumnIndex
            CancelEdit()
            Focus()
            QuitaFilasEnBlanco()
            If CurrentCell Is Nothing AndAlso AllowUserToAddRows Then CurrentCell = Rows(NewRowIndex).Cells(columna)
            Return True
        End Function

        Protected Overrides Sub OnCellDoubleClick(e As DataGridViewCellEventArgs)
            MyBase.OnCellDoubleClick(e)
            If e.RowIndex >= 0 Then BeginEdit(True)
        End Sub

        ''' <summary>
        ''' En Mono la base, al entrar en la fila «*», abre un registro con AddNew, que la vuelve a llevar a
        ''' «*» y abre otro: el primero queda en blanco en la tabla y lo tecleado va al segundo, que no está
        ''' en ella. Aquí entrar en «*» no abre nada: la fila se añade al editarla (BeginEdit).
        ''' </summary>
        Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
            If Tabla Is Nothing Then MyBase.OnUserAddedRow(e)
        End Sub

        ''' <summary>
        ''' En Mono entrar en «*» lleva la posición de los datos al último registro y, si cambia, la rejilla
        ''' pasa a él: lo tecleado cambiaría esa fila. Se pasa antes por él para quedarse en «*».
        ''' </summary>
        Protected Overrides Function SetCurrentCellAddressCore(columnIndex As Integer, rowIndex As Integer, setAnchorCellAddress As Boolean, validateCurrentCell As Boolean, throughMouseClick As Boolean) As Boolean
            If Tabla IsNot Nothing AndAlso rowIndex > 0 AndAlso rowIndex = NewRowIndex Then BindingContext(DataSource).Position = rowIndex - 1
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        End Function

        Public Overrides Function BeginEdit(selectAll As Boolean) As Boolean
            If Tabla Is Nothing OrElse CurrentCell Is Nothing OrElse CurrentCell.RowIndex <> NewRowIndex Then Return MyBase.BeginEdit(selectAll)
            AnadeFila()
            Return IsCurrentCellInEditMode
        End Function

        Private Sub AnadeFila()
            If Tabla Is Nothing Then Return
            ' La fila nueva se edita en la columna actual.
            Dim columna As Integer = If(CurrentCell Is Nothing, -1, CurrentCell.ColumnIndex)
            ' Sin la fila de alta mientras se añade: en Mono la rejilla pasaría a ella y crearía más registros.
            Dim conFilaAlta As Boolean = AllowUserToAddRows
            AllowUserToAddRows = False
            Tabla.Rows.Add(Tabla.NewRow())
            Dim celda As DataGridViewCell = Rows(Rows.Count - 1).Cells.Cast(Of DataGridViewCell)().Where(Function(c) c.Visible AndAlso Not c.ReadOnly).OrderBy(Function(c) c.ColumnIndex <> columna).FirstOrDefault()
            AllowUserToAddRows = conFilaAlta
            If celda Is Nothing Then Return
            CurrentCell = celda
            BeginEdit(True)
        End Sub

        ''' <summary>
        ''' Borra la fila actual o, con PermitirEliminarRegistrosSeleccionadosActualmente, las elegidas.
        ''' Salen de la tabla (los formularios recorren sus filas al validar); las ya guardadas se
        ''' borran al guardar.
        ''' </summary>
        Private Sub BorraFilas()
            Dim filas As List(Of DataGridViewRow) = If(PermitirEliminarRegistrosSeleccionadosActualmente, SelectedRows.Cast(Of DataGridViewRow)().ToList(), New List(Of DataGridViewRow))
            If filas.Count = 0 AndAlso CurrentRow IsNot Nothing Then filas.Add(CurrentRow)
            ' En Mono la celda actual no puede quedarse en una fila quitada: falla al salir de ella.
            CurrentCell = Nothing
            For Each fila As DataGridViewRow In filas.Where(Function(f) f.DataBoundItem IsNot Nothing)
                Dim registro As DataRow = CType(fila.DataBoundItem, DataRowView).Row
                If registro.RowState <> DataRowState.Added Then myIdsBorrados.Add(registro(CampoId))
                Tabla.Rows.Remove(registro)
            Next
        End Sub
#End Region

    End Class

End Namespace
