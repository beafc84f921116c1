Imports System.ComponentModel
Imports System.IO
Imports Recursos.Comun.Datos
Imports Recursos.Comun.Threads

Namespace Recursos.Comun

    Partial Public Module ControlUX

        ''' <summary>
        ''' Formulario de búsqueda por plantilla. Cada botón de sus barras lleva su acción en el Tag
        ''' (New EventHandler(AddressOf Nuevo) …), que la base ejecuta al pulsarlo. Buscar consulta
        ''' ProcSelect en segundo plano con los filtros marcados del grupo de filtros y los de
        ''' CogeInformacionFiltros; Nuevo, Ver y Modificar abren el formulario de
        ''' CogeFormularioModificacion (por defecto, el de CogeFormularioAccion) con el Id de la fila
        ''' actual, y Nuevo y Modificar refrescan la fila al guardar.
        ''' </summary>
        Public Class GalvaraFormBusqueda20
            Inherits GalvaraFormBusqueda

            ''' <summary>Resultado de la última búsqueda.</summary>
            Protected myDataTable As New DataTable()
            Protected WithEvents myThreadConsulta As ThreadConsulta
            Private WithEvents myBotonBuscar As Button
            Private ReadOnly myBarraArchivos As New ToolStrip() With {.Name = "uxToolStripArchivos", .Visible = False}
            Private WithEvents myBotonNuevoArchivo As New ToolStripButton("Nuevo archivo") With {.Tag = "Nuevo16"}

            Public Sub New()
                myBarraArchivos.Items.Add(myBotonNuevoArchivo)
            End Sub

#Region " Propiedades "
            Public Property BotonBuscar As Button
                Get
                    Return myBotonBuscar
                End Get
                Set(value As Button)
                    myBotonBuscar = value
                End Set
            End Property

            Public Property ToolStripProgressBar As ToolStripProgressBar
            ''' <summary>Muestra la descripción de los filtros de la última búsqueda.</summary>
            Public Property ToolStripStatusLabelFiltro As ToolStripStatusLabel
            ''' <summary>Muestra el número de registros.</summary>
            Public Property ToolStripStatusLabelRegistros As ToolStripStatusLabel
            <DefaultValue(True)>
            Public Property AbrirFormulariosModificacionConDobleClick As Boolean = True
            <DefaultValue(True)>
            Public Property EliminarRegistrosConTeclaDelete As Boolean = True
            ''' <summary>Ajusta las columnas de la rejilla al resultado.</summary>
            <DefaultValue(True)>
            Public Property DarFormatoAlGrid As Boolean = True
            Public Property Alto As Integer
            Public Property Ancho As Integer
            Public Property AltoGrid As Integer
            Public Property Posicion As Point
            Public Property OcultarBotonNuevoArchivo As Boolean

            ''' <summary>Barra del módulo de archivos (InformacionArchivos.ModuloArchivosActivo).</summary>
            Public ReadOnly Property BarraArchivos As ToolStrip
                Get
                    Return myBarraArchivos
                End Get
            End Property

            Public ReadOnly Property BotonNuevoArchivo As ToolStripButton
                Get
                    Return myBotonNuevoArchivo
                End Get
            End Property
#End Region

#Region " Métodos para sobrescribir "
            Public Overridable Sub PreInicializacion()
            End Sub

            ''' <summary>
            ''' Pone en el Tag de cada botón su acción; la base no tiene botones propios.
            ''' </summary>
            Public Overridable Sub EstablecerManejadoresAcciones()
            End Sub

            Public Overridable Sub PostInicializacion()
            End Sub

            ''' <summary>Formulario de modificación de la acción.</summary>
            Public Overridable Function CogeFormularioAccion(tipoAccion As TipoAccionEstandarFormulario) As GalvaraFormModi20
                Return Nothing
            End Function

            ''' <summary>
            ''' Formulario que abre la acción sobre la fila actual (Nothing en Nuevo); por defecto, el de
            ''' CogeFormularioAccion. Nothing deja la acción sin hacer.
            ''' </summary>
            Public Overridable Function CogeFormularioModificacion(tipoAccion As TipoAccionEstandarFormulario, fila As DataRow) As GalvaraFormModi
                Return CogeFormularioAccion(tipoAccion)
            End Function

            ''' <summary>
            ''' Título del aviso "Seleccione un registro." de la acción (Ver, Modificación, Eliminar o
            ''' Nuevo archivo).
            ''' </summary>
            Public Overridable Function TituloAvisoSinRegistro(accion As String) As String
                Return "Atención"
            End Function

            ''' <summary>
            ''' Parámetros y descripción propios, además de los filtros del grupo de filtros.
            ''' </summary>
            Public Overridable Sub CogeInformacionFiltros(ByRef parametros As GestorParametros, ByRef cadenaFiltrado As String)
            End Sub

            ''' <summary>
            ''' Registro con ese id para refrescar la rejilla; Nothing repite la búsqueda.
            ''' </summary>
            Public Overridable Function CargarDatos(id As Object) As Object
                Return Datos.Select(ProcSelect, NombreId, id)
            End Function

            Public Overridable Sub DespuesCargarDatos()
            End Sub

            Public Overridable Sub DespuesCargarDatosAccesoDirecto()
            End Sub

            ''' <summary>Puede eliminarse el registro actual.</summary>
            Public Overridable Function ComprobacionEliminar() As Boolean
                Return True
            End Function

            ''' <summary>Borrado propio, antes de ProcDelete.</summary>
            Public Overridable Sub EliminarPersonalizado(id As Integer)
            End Sub

            ''' <summary>
            ''' Lanza la consulta con los filtros marcados (si no hay otra en curso).
            ''' </summary>
            Public Overridable Sub Busqueda()
                Try
                    If myThreadConsulta.Estado = ThreadConsulta.EstadoThread.Ejecutando Then Exit Sub
                    Dim parametros As New GestorParametros()
                    Dim cadena As String = ""
                    ' Los filtros puestos en el grupo; los que van más adentro (en pestañas) los lee el
                    ' CogeInformacionFiltros del subformulario.
                    If GroupBoxFiltros IsNot Nothing Then
                        For Each filtro As FiltroBase In GroupBoxFiltros.Controls.OfType(Of FiltroBase)()
                            filtro.CogeInformacionFiltro(parametros, cadena)
                        Next
                    End If
                    ' Algunos subformularios escriben su parte directamente en la etiqueta del filtro.
                    If ToolStripStatusLabelFiltro IsNot Nothing Then ToolStripStatusLabelFiltro.Text = cadena
                    Dim propia As String = ""
                    CogeInformacionFiltros(parametros, propia)
                    cadena = If(ToolStripStatusLabelFiltro Is Nothing, cadena, ToolStripStatusLabelFiltro.Text) & propia
                    FinalizaCadenaFiltro(cadena)
                    If ToolStripStatusLabelFiltro IsNot Nothing Then ToolStripStatusLabelFiltro.Text = cadena
                    myThreadConsulta.GestorParametros = parametros
                    myThreadConsulta.Ejecuta()
                Catch ex As Exception
                    ControlErrores.Log(ex, Me)
                End Try
            End Sub

            Public Overrides Sub ActualizaContador()
                If ToolStripStatusLabelRegistros IsNot Nothing Then ToolStripStatusLabelRegistros.Text = "Mostrando " & myDataTable.Rows.Count & " registro(s)"
            End Sub

            ''' <summary>
            ''' Refresca (o añade) en la rejilla el registro de CargarDatos(id); sin él, busca de nuevo.
            ''' </summary>
            Public Overrides Sub ActualizaGrid(ByRef id As Integer)
                Try
                    Dim registro As DataTable = TryCast(CargarDatos(id), DataTable)
                    If registro Is Nothing Then
                        Busqueda()
                    ElseIf myDataTable.Columns.Count = 0 Then
                        myDataTable = registro
                        CargaGrid(myDataTable, GridPrincipal, DarFormatoAlGrid)
                    Else
                        ActualizaFilas(myDataTable, registro, NombreIdRegistro)
                    End If
                    ActualizaContador()
                Catch ex As Exception
                    ControlErrores.Log(ex, Me)
                End Try
            End Sub
#End Region

#Region " Acciones "
            Protected Sub Nuevo(sender As Object, e As EventArgs)
                AbreFormulario(TipoAccionEstandarFormulario.Nuevo)
            End Sub

            Protected Sub Ver(sender As Object, e As EventArgs)
                AbreFormulario(TipoAccionEstandarFormulario.Ver)
            End Sub

            Protected Sub Modificar(sender As Object, e As EventArgs)
                AbreFormulario(TipoAccionEstandarFormulario.Modificar)
            End Sub

            Protected Sub Eliminar(sender As Object, e As EventArgs)
                Try
                    Dim fila As DataRow = FilaActual("Eliminar")
                    If fila Is Nothing OrElse AvisoEnUso("No se puede eliminar el registro seleccionado porque se está visualizando.", fila) Then Exit Sub
                    If Not ComprobacionEliminar() Then Exit Sub
                    If MsgBox("¿Confirma la eliminación del registro?", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes Then Exit Sub
                    Dim id As Integer = CInt(fila(NombreIdRegistro))
                    EliminarPersonalizado(id)
                    If Not String.IsNullOrEmpty(ProcDelete) Then Execute(ProcDelete, NombreId, id)
                    fila.Delete()
                    fila.Table.AcceptChanges()
                    ActualizaContador()
                Catch ex As Exception
                    ControlErrores.Log(ex, Me)
                End Try
            End Sub

            Protected Sub Filtrar(sender As Object, e As EventArgs)
                If GroupBoxFiltros IsNot Nothing AndAlso GridPrincipal IsNot Nothing Then AlternarFiltros(GroupBoxFiltros, GridPrincipal, Nothing)
            End Sub

            ''' <summary>
            ''' Busca; desde la barra, además oculta los filtros para dejar sitio a la rejilla.
            ''' </summary>
            Protected Sub Buscar(sender As Object, e As EventArgs)
                Busqueda()
                If TypeOf sender Is ToolStripItem AndAlso GroupBoxFiltros IsNot Nothing AndAlso GroupBoxFiltros.Visible Then Filtrar(sender, e)
            End Sub

            Protected Sub Salir(sender As Object, e As EventArgs)
                Close()
            End Sub

            Private Function FilaActual(accion As String) As DataRow
                Dim fila As DataRow = CogeRegistroActual(GridPrincipal)
                If fila Is Nothing Then MsgBox("Seleccione un registro.", MsgBoxStyle.Information, TituloAvisoSinRegistro(accion))
                Return fila
            End Function

            ''' <summary>
            ''' Abre el formulario de la acción con el Id de la fila actual (0 para Nuevo): en un
            ''' buscador, como diálogo; si no, en la ventana principal. Solo Nuevo y Modificar refrescan
            ''' la rejilla al guardar (en Ver no se guarda).
            ''' </summary>
            Private Sub AbreFormulario(tipoAccion As TipoAccionEstandarFormulario)
                Try
                    Dim id As Integer = 0
                    Dim fila As DataRow = Nothing
                    If tipoAccion <> TipoAccionEstandarFormulario.Nuevo Then
                        fila = FilaActual(If(tipoAccion = TipoAccionEstandarFormulario.Ver, "Ver", "Modificación"))
                        If fila Is Nothing Then Exit Sub
                        id = CInt(fila(NombreIdRegistro))
                    End If
                    Dim formulario As GalvaraFormModi = CogeFormularioModificacion(tipoAccion, fila)
                    If formulario Is Nothing Then Exit Sub
                    formulario.Id = id
                    formulario.ModoVer = (tipoAccion = TipoAccionEstandarFormulario.Ver)
                    If Not formulario.ModoVer Then AddHandler formulario.FinGuardado, AddressOf ModiForm_FinGuardado_Modi
                    AddHandler formulario.FormClosed, AddressOf ModiForm_FormClosed
                    If id <> 0 Then ColeccionIds.Add(id, formulario.Name)
                    If Modal Then
                        formulario.ShowDialog(Me)
                    Else
                        If GLOBAL_FormularioPrincipalInstancia IsNot Nothing Then formulario.MdiParent = GLOBAL_FormularioPrincipalInstancia
                        formulario.Show()
                    End If
                Catch ex As Exception
                    ControlErrores.Log(ex, Me)
                End Try
            End Sub
#End Region

#Region " Plantilla "
            Friend Overrides Sub Inicializar()
                If GridPrincipal IsNot Nothing AndAlso GridPrincipal.Columns.Count > 0 Then GridPrincipal.AutoGenerateColumns = False
                myThreadConsulta = New ThreadConsulta(Me, ProcSelect, myDataTable) With {
                    .DataGridView = GridPrincipal, .Button = BotonBuscar, .ToolStripProgressBar = ToolStripProgressBar,
                    .FormatearColumnas = DarFormatoAlGrid}
                PreInicializacion()
                EstablecerManejadoresAcciones()
                For Each barra As ToolStrip In ControlesDe(Of ToolStrip)(Me)
                    AddHandler barra.ItemClicked, AddressOf EjecutaAccion
                Next
                MyBase.Inicializar()
                If InformacionArchivos.ModuloArchivosActivo AndAlso GLOBAL_ArchivosModuloActivo AndAlso ToolStripContainer IsNot Nothing Then
                    ToolStripContainer.TopToolStripPanel.Controls.Add(myBarraArchivos)
                    myBarraArchivos.Visible = True
                    myBotonNuevoArchivo.Visible = Not OcultarBotonNuevoArchivo
                    CargaIconos(Me)
                End If
                PostInicializacion()
            End Sub

            ''' <summary>Ejecuta la acción (EventHandler) guardada en el Tag del botón pulsado.</summary>
            Private Sub EjecutaAccion(sender As Object, e As ToolStripItemClickedEventArgs)
                Dim accion As EventHandler = TryCast(e.ClickedItem.Tag, EventHandler)
                If accion IsNot Nothing Then accion(e.ClickedItem, EventArgs.Empty)
            End Sub

            Friend Overrides Sub FilaElegida()
                If ModoSeleccion Then
                    MyBase.FilaElegida()
                ElseIf AbrirFormulariosModificacionConDobleClick Then
                    Modificar(Me, EventArgs.Empty)
                End If
            End Sub

            Friend Overrides Sub TeclaEnRejilla(e As KeyEventArgs)
                If e.KeyCode = Keys.Delete AndAlso EliminarRegistrosConTeclaDelete AndAlso Not ModoSeleccion Then
                    e.Handled = True
                    Eliminar(Me, EventArgs.Empty)
                Else
                    MyBase.TeclaEnRejilla(e)
                End If
            End Sub

            Private Sub myThreadConsulta_FinBusqueda(sender As Object, e As EventArgs) Handles myThreadConsulta.FinBusqueda
                myDataTable = myThreadConsulta.DataTable
                ActualizaContador()
                DespuesCargarDatos()
                DespuesCargarDatosAccesoDirecto()
            End Sub

            Private Sub myBotonBuscar_Click(sender As Object, e As EventArgs) Handles myBotonBuscar.Click
                Buscar(sender, e)
            End Sub

            ''' <summary>
            ''' Adjunta un archivo al registro actual en el módulo de archivos.
            ''' </summary>
            Private Sub myBotonNuevoArchivo_Click(sender As Object, e As EventArgs) Handles myBotonNuevoArchivo.Click
                Try
                    Dim fila As DataRow = FilaActual("Nuevo archivo")
                    If fila Is Nothing Then Exit Sub
                    Using dialogo As New OpenFileDialog()
                        If dialogo.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
                        Dim archivo As ModuloArchivos.Archivo = ModuloArchivos.Archivo.DesdeRuta(dialogo.FileName)
                        archivo.IdTipoPropietario = InformacionArchivos.IdTipoPropietario
                        archivo.IdPropietario = CInt(fila(NombreIdRegistro))
                        archivo.ModoGuardado = ModuloArchivos.TipoModoGuardado.TablaArchivosContenido
                        Dim gestor As New ModuloArchivos.GestorArchivos2()
                        gestor.CrearArchivo(archivo)
                    End Using
                Catch ex As Exception
                    ControlErrores.Log(ex, Me)
                End Try
            End Sub
#End Region

        End Class

    End Module

End Namespace
