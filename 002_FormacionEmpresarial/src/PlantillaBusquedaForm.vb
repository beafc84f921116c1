Imports Recursos.Comun
Imports Recursos.Comun.Threads

''' <summary>
''' Plantilla de las listas GalvaraFormBusqueda, con el marco común (MarcoBusqueda), cuyo formulario
''' de edición es un GalvaraFormModi: busca con ProcSelect en un ThreadConsulta (también al abrirse),
''' abre el formulario de CogeFormularioModi para nuevo, ver y modificar, y elimina con ProcDelete.
''' Cada lista pone en su diseñador las columnas, los filtros y sus procedimientos.
''' </summary>
Public Class PlantillaBusquedaForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda

#Region " Declaraciones "

    Protected Friend ReadOnly Marco As CompartidoFormacionEmpresarial.MarcoBusqueda
    Private WithEvents myThreadConsulta As ThreadConsulta
    Protected myDataTable As New DataTable

#End Region

    Public Sub New()
        Marco = New CompartidoFormacionEmpresarial.MarcoBusqueda(Me)
        GridPrincipal = Marco.Grid
        GridModoSeleccion = Marco.Grid
        GroupBoxFiltros = Marco.Filtros
        ToolStripContainer = Marco.Contenedor
    End Sub

#Region " Para cada lista "

    ''' <summary>
    ''' Formulario de edición de la fila (Nothing para un registro nuevo); la acción le pone el Id.
    ''' Nothing deja la acción sin hacer.
    ''' </summary>
    Public Overridable Function CogeFormularioModi(ByVal fila As DataRow) As GalvaraFormModi
        Return Nothing
    End Function

    ''' <summary>
    ''' Parámetros propios de la lista, que se suman a los de los filtros marcados.
    ''' </summary>
    Public Overridable Sub CogeParametros(ByVal parametros As Datos.GestorParametros)
    End Sub

#End Region

#Region " Eventos "

    Private Sub PlantillaForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            myThreadConsulta = New ThreadConsulta(Me, ProcSelect, myDataTable)
            myThreadConsulta.DataGridView = Marco.Grid
            myThreadConsulta.Button = Marco.BotonBuscar
            myThreadConsulta.ToolStripProgressBar = Marco.BarraProgreso
            myThreadConsulta.ToolStripStatusLabel = Marco.EtiquetaRegistros
            myThreadConsulta.FormatearColumnas = True

            Marco.AsignaAcciones(True, AddressOf Nuevo, AddressOf Ver, AddressOf Modificar, AddressOf Eliminar, AddressOf Salir, AddressOf Filtrar, AddressOf Buscar)
            Marco.QuitaAccionesSinProcedimiento(ProcInsert, ProcUpdate, ProcDelete)

            InicializaFormulario(Me)

            Busqueda()
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub Busqueda()
        Try
            ' Los filtros se leen solo con la consulta parada, para no cambiar los parámetros de
            ' una consulta en marcha; Ejecuta se llama igualmente.
            If myThreadConsulta.Estado = ThreadConsulta.EstadoThread.sinEjecutar Then
                Dim gp As New Datos.GestorParametros
                ControlUX.InicializaCadenaFiltro(Marco.EtiquetaFiltro.Text)
                ControlUX.CogeInformacionFiltros(Marco.Filtros, gp, Marco.EtiquetaFiltro.Text)
                ControlUX.FinalizaCadenaFiltro(Marco.EtiquetaFiltro.Text)
                CogeParametros(gp)
                myThreadConsulta.GestorParametros = gp
            End If

            myThreadConsulta.Ejecuta()
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region

#Region " Botones Base "

    Private Sub Nuevo(ByVal sender As Object, ByVal e As System.EventArgs)
        Abrir(Nothing, False)
    End Sub

    Private Sub Ver(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim fila As DataRow = RegistroActual("Ver")
        If fila IsNot Nothing Then Abrir(fila, True)
    End Sub

    Private Sub Modificar(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim fila As DataRow = RegistroActual("Modificación")
        If fila IsNot Nothing Then Abrir(fila, False)
    End Sub

    ''' <summary>
    ''' Abre el formulario de edición: sin fila, en modo nuevo; con fila, sobre su registro, que
    ''' queda en ColeccionIds mientras esté abierto. Solo nuevo y modificar refrescan la rejilla al
    ''' guardar. Desde una lista abierta como diálogo (un buscador) se abre también como diálogo.
    ''' </summary>
    Private Sub Abrir(ByVal fila As DataRow, ByVal soloVer As Boolean)
        Try
            Dim modiForm As GalvaraFormModi = CogeFormularioModi(fila)
            If modiForm Is Nothing Then Exit Sub
            If fila Is Nothing Then
                modiForm.Id = 0
                AddHandler modiForm.FinGuardado, AddressOf ModiForm_FinGuardado_Nuevo
            Else
                modiForm.Id = CInt(fila(NombreIdRegistro))
                modiForm.ModoVer = soloVer
                If Not soloVer Then AddHandler modiForm.FinGuardado, AddressOf ModiForm_FinGuardado_Modi
                ColeccionIds.Add(modiForm.Id)
            End If
            AddHandler modiForm.FormClosed, AddressOf ModiForm_FormClosed

            If Me.Modal Then
                modiForm.ShowDialog(Me)
            Else
                modiForm.MdiParent = Declaraciones.GLOBAL_FormularioPrincipalInstancia
                modiForm.Show()
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub Eliminar(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim fila As DataRow = RegistroActual("Eliminar")
            If fila Is Nothing OrElse AvisoEnUso("No se puede eliminar el registro seleccionado porque se está visualizando.", fila) Then Exit Sub

            If MsgBox("¿Confirma la eliminación del registro?", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, "Confirmación") = MsgBoxResult.Yes Then
                ' Si el borrado falla, la fila sigue en la rejilla.
                Datos.Execute(ProcDelete, NombreId, CStr(fila(NombreIdRegistro)))
                fila.Delete()
                myDataTable.AcceptChanges()
                ActualizaContador()
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub Salir(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Filtrar(ByVal sender As Object, ByVal e As System.EventArgs)
        AlternarFiltros(Marco.Filtros, Marco.Grid, Nothing)
    End Sub

    Private Sub Buscar(ByVal sender As Object, ByVal e As System.EventArgs)
        Busqueda()
    End Sub

    ''' <summary>
    ''' Registro de la fila actual, o Nothing tras avisar de que no hay ninguno.
    ''' </summary>
    Private Function RegistroActual(ByVal titulo As String) As DataRow
        Dim fila As DataRow = ControlUX.CogeRegistroActual(Marco.Grid)
        If fila Is Nothing Then MsgBox("Seleccione un registro.", MsgBoxStyle.Information, titulo)
        Return fila
    End Function

#End Region

#Region " Grid "

    ''' <summary>
    ''' Tras guardar: un Id nuevo se añade a la tabla y uno que ya está se refresca en su fila.
    ''' </summary>
    Public Overrides Sub ActualizaGrid(ByRef id As Integer)
        Try
            Dim fila As DataRow = Datos.CompruebaValorRegistro(myDataTable, NombreIdRegistro, id)
            Dim tabla As DataTable = Datos.Select(ProcSelect, NombreId, CStr(id))

            If fila IsNot Nothing Then
                ControlUX.FormateaDataTable(tabla, Marco.Grid)
                fila.ItemArray = tabla.Rows(0).ItemArray
            ElseIf myDataTable.Rows.Count = 0 Then
                myDataTable = tabla
                ControlUX.CargaGrid(myDataTable, Marco.Grid)
            Else
                myDataTable.ImportRow(tabla.Rows(0))
            End If

            ActualizaContador()
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Public Overrides Sub ActualizaContador()
        Marco.EtiquetaRegistros.Text = "Mostrando " & myDataTable.Rows.Count & " registro(s)"
    End Sub

    ''' <summary>
    ''' La rejilla, Eliminar y ActualizaGrid trabajan sobre la tabla que acaba de cargar la consulta.
    ''' </summary>
    Public Overrides Sub ThreadConsulta_FinBusqueda(ByVal sender As Object, ByVal e As System.EventArgs) Handles myThreadConsulta.FinBusqueda
        myDataTable = myThreadConsulta.DataTable
        ControlUX.FormatoRapidoGrid(Marco.Grid, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.Automatic)
    End Sub

#End Region

End Class
