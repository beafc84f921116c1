Imports Recursos
Imports Recursos.Comun.ControlUX
Imports Recursos.ModuloArchivos

''' <summary>
''' Ventana de archivos del módulo de archivos: los archivos de unos propietarios (tipo e ids), o
''' todos. Permite subirlos, abrirlos, descargarlos, crear versiones y asignarlos o desasignarlos
''' de propietarios. ArchivosForm es esta ventana con el nombre que usan los menús.
''' </summary>
Partial Public Class Archivos2Form

    ''' <summary>
    ''' Backing field for the owner ids. Both CadenaIdsPropietario and IdPropietario write here, so
    ''' whichever is set last wins. While it is empty, searches are not limited by owner and
    ''' NuevoArchivo refuses to add files.
    ''' </summary>
    Private sCadenaIdsPropietario As String = String.Empty
    ''' <summary>
    ''' Backing field for the owner names. CogeInformacionFiltros uses them for the filter summary,
    ''' and the file form shows them. When it is empty, no summary text is added.
    ''' </summary>
    Private sCadenaNombresPropietario As String = String.Empty
    ''' <summary>
    ''' Backing field for ModoVisor. DespuesCargarDatos reads it directly to decide whether to build
    ''' thumbnails.
    ''' </summary>
    Private bModoVisor As Boolean

    ''' <summary>
    ''' The property setters use uxfltNombre, uxgrd and the toolstrip buttons, so they only work
    ''' after InitializeComponent has created those controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Propiedades"

    ''' <summary>Tipo de propietario de los archivos (0, todos).</summary>
    Public Property IdTipoPropietario As Integer

    ''' <summary>Ids de los propietarios, separados por comas (vacío, todos).</summary>
    Public Property CadenaIdsPropietario As String
        Get
            Return sCadenaIdsPropietario
        End Get
        Set(ByVal value As String)
            sCadenaIdsPropietario = value
        End Set
    End Property

    Public Property CadenaNombresPropietario As String
        Get
            Return sCadenaNombresPropietario
        End Get
        Set(ByVal value As String)
            sCadenaNombresPropietario = value
        End Set
    End Property

    ''' <summary>Un único propietario (equivale a CadenaIdsPropietario con un id).</summary>
    Public WriteOnly Property IdPropietario As Integer
        Set(ByVal value As Integer)
            ' Setting IdPropietario to 5 stores "5" and replaces any earlier comma list.
            sCadenaIdsPropietario = CStr(value)
        End Set
    End Property

    Public WriteOnly Property NombrePropietario As String
        Set(ByVal value As String)
            ' Writes the same field as CadenaNombresPropietario.
            sCadenaNombresPropietario = value
        End Set
    End Property

    ''' <summary>Modo de guardado de los archivos nuevos.</summary>
    Public Property ModoGuardado As TipoModoGuardado = TipoModoGuardado.TablaArchivosContenido
    Public Property RutaDestino As String
    ''' <summary>
    ''' Passed to ArchivosModiForm for new files and for new versions. That form treats 0 as no size
    ''' limit.
    ''' </summary>
    Public Property TamanoMaximo As Long
    Public Property MostrarNoAsignados As Boolean
    ''' <summary>
    ''' When True, PostInicializacion runs Filtrar once as the window starts.
    ''' </summary>
    Public Property SinFiltros As Boolean
    ''' <summary>
    ''' When True, PostInicializacion runs the first Busqueda. The selector in AsignarArchivos and
    ''' ContactosForm.VerArchivos both set it.
    ''' </summary>
    Public Property CargarDatosAlIniciar As Boolean
    ''' <summary>
    ''' Every grid row is selected after each load, before any thumbnails are built.
    ''' </summary>
    Public Property SeleccionarTodo As Boolean
    ''' <summary>
    ''' Forwarded by CogeFormularioAccion to decide whether the file form shows the shortcut option;
    ''' VerModoCarpetaTrabajo does the same for the work-folder option.
    ''' </summary>
    Public Property VerModoAccesoDirecto As Boolean
    Public Property VerModoCarpetaTrabajo As Boolean

    ''' <summary>Nombre de archivo con el que se abre filtrada la ventana (vacío, sin filtro).</summary>
    Public WriteOnly Property NombreArchivo As String
        Set(ByVal value As String)
            uxfltNombre.Valor = value
            ' The filter is switched on only when a name is given, so an empty value leaves the
            ' name filter off.
            uxfltNombre.Checked = value <> String.Empty
        End Set
    End Property

    ''' <summary>Campo específico de los tipos de archivo del filtro de tipo.</summary>
    Public WriteOnly Property IdCampoEspecificoTipoPropietarioArchivosTipos As Integer
        Set(ByVal value As Integer)
            ' The value reaches the procedure that fills the file-type filter list as
            ' @IdCampoEspecificoTipoPropietario.
            uxfltTipoArchivo.ParametrosSelect.Add(New SqlClient.SqlParameter("@IdCampoEspecificoTipoPropietario", value))
        End Set
    End Property

    Public Property AsignarPropietariosVisible As Boolean
        Get
            Return uxToolStripButtonAsignarPropietario.Visible
        End Get
        Set(ByVal value As Boolean)
            uxToolStripButtonAsignarPropietario.Visible = value
        End Set
    End Property

    Public Property AsignarDesasignarArchivosVisible As Boolean
        Get
            Return uxToolStripButtonAsignarArchivos.Visible
        End Get
        Set(ByVal value As Boolean)
            ' Both buttons share one flag, so assigning and unassigning are shown or hidden
            ' together.
            uxToolStripButtonAsignarArchivos.Visible = value
            uxToolStripButtonDeasignarArchivos.Visible = value
        End Set
    End Property

    ''' <summary>Muestra en la rejilla la miniatura de cada archivo de imagen.</summary>
    Public Property ModoVisor As Boolean
        Get
            Return bModoVisor
        End Get
        Set(ByVal value As Boolean)
            bModoVisor = value
            ' The thumbnail column is visible only in viewer mode.
            uxColumnIcono2.Visible = value
            ' Rows are 68 px high so the 64x64 thumbnails from DespuesCargarDatos fit; otherwise
            ' they are 22 px. RowTemplate only affects rows created afterwards, which is why the
            ' next line reloads.
            uxgrd.RowTemplate.Height = If(value, 68, 22)
            ' Reloads only once the window handle exists, so setting the property before the form
            ' is shown runs no search. The reload recreates the rows with the new height and lets
            ' DespuesCargarDatos add or skip the thumbnails.
            If IsHandleCreated Then Busqueda()
        End Set
    End Property

#End Region

#Region "Plantilla"

    ''' <summary>
    ''' Each toolstrip button's Tag holds the handler it runs. The base wiring runs first, so any
    ''' Tag set below replaces the base one.
    ''' </summary>
    Public Overrides Sub EstablecerManejadoresAcciones()
        MyBase.EstablecerManejadoresAcciones()
        ' New goes through NuevoArchivo, which first checks that the window has an owner.
        uxToolStripButtonNuevo.Tag = New EventHandler(AddressOf NuevoArchivo)
        uxToolStripButtonModificar.Tag = New EventHandler(AddressOf Modificar)
        uxToolStripButtonEliminar.Tag = New EventHandler(AddressOf Eliminar)
        uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
        uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
        uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)
        uxToolStripButtonVer.Tag = New EventHandler(AddressOf AbrirArchivo)
        uxToolStripButtonDescargar.Tag = New EventHandler(AddressOf Descargar)
        ' Toggles viewer mode; the ModoVisor setter then reloads the grid.
        uxToolStripButtonCambiarModo.Tag = New EventHandler(Sub() ModoVisor = Not ModoVisor)
        uxToolStripButtonAsignarPropietario.Tag = New EventHandler(AddressOf AsignarPropietario)
        uxToolStripButtonAsignarArchivos.Tag = New EventHandler(AddressOf AsignarArchivos)
        uxToolStripButtonDeasignarArchivos.Tag = New EventHandler(AddressOf DesasignarArchivos)
        uxToolStripButtonNuevaVersionConArchivo.Tag = New EventHandler(AddressOf NuevaVersion)
    End Sub

    Public Overrides Sub PostInicializacion()
        ' Filtrar runs before the first load, so when both flags are set the initial search comes
        ' after it.
        If SinFiltros Then Filtrar(Me, EventArgs.Empty)
        If CargarDatosAlIniciar Then Busqueda()
    End Sub

    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As Recursos.Comun.Datos.GestorParametros, ByRef cadenaFiltrado As String)
        ' Type and ids are sent only when set. When 0 or empty they are left out, which the
        ' property docs describe as all.
        If IdTipoPropietario <> 0 Then parametros.Add("@IdTipoPropietario", IdTipoPropietario)
        If sCadenaIdsPropietario <> String.Empty Then parametros.Add("@CadenaIdsPropietario", sCadenaIdsPropietario)
        ' These two parameters go out on every search, so the unassigned and latest-version
        ' checkbox states always reach the procedure.
        parametros.Add("@MostrarNoAsignados", MostrarNoAsignados)
        parametros.Add("@SoloUltimaVersion", uxchkMostrarUltimaVersion.Checked)
        If sCadenaNombresPropietario <> String.Empty Then CreaCadenaFiltro(cadenaFiltrado, "Propietarios: " & sCadenaNombresPropietario)
    End Sub

    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As TipoAccionEstandarFormulario) As GalvaraFormModi20
        ' The form used for the standard actions receives this window's owners, save mode and size
        ' limit. The copy option is always visible, and the other two modes follow this window's
        ' settings.
        Return New ArchivosModiForm With {.IdTipoPropietario = IdTipoPropietario, .CadenaIdsPropietario = sCadenaIdsPropietario, .CadenaNombresPropietario = sCadenaNombresPropietario, _
            .ModoGuardado = ModoGuardado, .TamanoMaximo = TamanoMaximo, .VerModoCopiadoArchivo = True, _
            .VerModoAccesoDirecto = VerModoAccesoDirecto, .VerModoCarpetaTrabajo = VerModoCarpetaTrabajo}
    End Function

    Public Overrides Sub DespuesCargarDatos()
        ' Selection happens before the viewer check, so it also applies when thumbnails are off.
        If SeleccionarTodo Then uxgrd.SelectAll()
        If Not bModoVisor Then Exit Sub
        For Each fila As DataGridViewRow In uxgrd.Rows
            Try
                ' The thumbnail is a separate image, so the source image is disposed as soon as it
                ' is made. Image.FromFile throws OutOfMemoryException for content that is not a
                ' valid image. Any other exception leaves this method.
                Using imagen As Image = Image.FromFile(ContenidoArchivos.RutaLocal(CType(fila.DataBoundItem, DataRowView).Row))
                    fila.Cells(uxColumnIcono2.Index).Value = imagen.GetThumbnailImage(64, 64, Nothing, IntPtr.Zero)
                End Using
            Catch ex As OutOfMemoryException
                ' No es una imagen: sin miniatura.
            Catch ex As IO.FileNotFoundException
                ' Su copia ya no está: tampoco tiene miniatura.
            End Try
        Next
    End Sub

#End Region

#Region "Acciones"

    ''' <summary>Ejecuta la acción con la fila actual (avisa si no la hay) y anota sus errores.</summary>
    Private Sub ConFilaActual(ByVal accion As Action(Of DataRow))
        ' Errors from the action are logged here instead of propagating, so a failure such as a
        ' missing local file does not escape the toolstrip handler.
        Try
            ' CogeRegistroActual gives Nothing when there is no current row, which leads to the
            ' notice below.
            Dim fila As DataRow = CogeRegistroActual(uxgrd)
            If fila Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, Text)
            Else
                accion(fila)
            End If
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>Un archivo nuevo necesita propietario.</summary>
    Private Sub NuevoArchivo(ByVal sender As Object, ByVal e As EventArgs)
        ' New files need an owner id, because ArchivosModiForm creates the file for the first id
        ' in the list.
        If sCadenaIdsPropietario = String.Empty Then
            MsgBox("Abra los archivos de un propietario para añadirle archivos.", MsgBoxStyle.Information, Text)
        Else
            Nuevo(sender, e)
        End If
    End Sub

    Private Sub uxgrd_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles uxgrd.CellDoubleClick
        ' RowIndex -1 is the header row, so header double-clicks are ignored. In selection mode a
        ' double-click opens nothing here.
        If e.RowIndex >= 0 AndAlso Not ModoSeleccion Then AbrirArchivo(sender, e)
    End Sub

    Private Sub AbrirArchivo(ByVal sender As Object, ByVal e As EventArgs)
        ' Process.Start on the local path opens the file with the program the shell associates
        ' with its type.
        ConFilaActual(Sub(fila) Process.Start(ContenidoArchivos.RutaLocal(fila)))
    End Sub

    Private Sub Descargar(ByVal sender As Object, ByVal e As EventArgs)
        ConFilaActual(Sub(fila)
                          ' The Documento column proposes the file name. The copy overwrites an
                          ' existing target because its third argument is True.
                          uxSaveFileDialog.FileName = CStr(fila("Documento"))
                          If uxSaveFileDialog.ShowDialog(Me) = DialogResult.OK Then IO.File.Copy(ContenidoArchivos.RutaLocal(fila), uxSaveFileDialog.FileName, True)
                      End Sub)
    End Sub

    ''' <summary>Asigna el archivo actual a otro propietario del tipo de la ventana, si lo tiene, o del elegido en la ficha.</summary>
    Private Sub AsignarPropietario(ByVal sender As Object, ByVal e As EventArgs)
        ConFilaActual(
            Sub(fila)
                Dim campos As New List(Of CampoFicha)
                ' The file id is a fixed parameter of the new assignment row.
                Dim parametros As New Dictionary(Of String, Object) From {{"@IdArchivo", fila("IdArchivo")}}
                Dim propietario As New CampoFicha With {.Titulo = "Propietario", .Nombre = "IdPropietario", .ProcLista = "up_Propietarios_Select", .Mostrar = "Nombre", .Valor = "IdPropietario", .Obligatorio = True}
                ' The owner list is filtered by this window's type. When the window has no type
                ' (0), a required type field is added before the owner field. Otherwise the type
                ' goes in as a fixed parameter.
                propietario.ParametrosLista.Add("@IdTipoPropietario", IdTipoPropietario)
                If IdTipoPropietario = 0 Then
                    campos.Add(New CampoFicha With {.Titulo = "Tipo de propietario", .Nombre = "IdTipoPropietario", .ProcLista = "up_TiposPropietarios_Select", .Mostrar = "Nombre", .Valor = "IdTipoPropietario", .Obligatorio = True})
                Else
                    parametros.Add("@IdTipoPropietario", IdTipoPropietario)
                End If
                campos.Add(propietario)
                ' The card inserts the link through up_ArchivosPropietarios_Insert and identifies
                ' it by IdArchivoPropietario.
                Using ficha As New FichaForm("Asignar propietario - " & CStr(fila("Nombre")), campos, parametros) With {.ProcSelect = "up_ArchivosPropietarios_Select", _
                        .ProcInsert = "up_ArchivosPropietarios_Insert", .NombreId = "@IdArchivoPropietario", .NombreIdRegistro = "IdArchivoPropietario"}
                    ' The grid reloads only when the card closes with OK.
                    If ficha.ShowDialog(Me) = DialogResult.OK Then Busqueda()
                End Using
            End Sub)
    End Sub

    ''' <summary>Asigna a los propietarios de la ventana un archivo ya guardado, elegido en otra ventana de archivos.</summary>
    Private Sub AsignarArchivos(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' The selector is another file window in selection mode that also lists unassigned
            ' files and loads straight away.
            Using selector As New ArchivosForm With {.ModoSeleccion = True, .MostrarNoAsignados = True, .CargarDatosAlIniciar = True}
                selector.ShowDialog(Me)
                ' Closing the selector without a choice ends here without reloading.
                If selector.RegistroSeleccionado Is Nothing Then Exit Sub
                ' One assignment is made per owner id. For example, "3,7" makes two calls, for
                ' owners 3 and 7, each with this window's type.
                For Each id As String In sCadenaIdsPropietario.Split(","c)
                    Call New GestorArchivos2().AsignaPropietario(CInt(selector.RegistroSeleccionado("IdArchivo")), IdTipoPropietario, CInt(id))
                Next
            End Using
            ' Reloads once after the selector is disposed, not after each assignment.
            Busqueda()
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>Quita los archivos seleccionados de su propietario, sin borrarlos.</summary>
    Private Sub DesasignarArchivos(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim filas As List(Of DataRow) = CogeListaRegistrosSeleccionados(uxgrd)
            ' OrElse means the question is not asked when nothing is selected.
            If filas.Count = 0 OrElse MsgBox("¿Desasignar los archivos seleccionados?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, Text) <> MsgBoxResult.Yes Then Exit Sub
            For Each fila As DataRow In filas
                ' Only the link row is deleted, by IdArchivoPropietario; the file record is kept.
                Recursos.Comun.Datos.Execute("up_ArchivosPropietarios_Delete", "@IdArchivoPropietario", fila("IdArchivoPropietario"))
            Next
            Busqueda()
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>Sube una nueva versión del archivo actual, para su mismo propietario.</summary>
    Private Sub NuevaVersion(ByVal sender As Object, ByVal e As EventArgs)
        ConFilaActual(
            Sub(fila)
                ' Owner, type and owner name come from the row, not the window, so this works in
                ' an all-files window too. The parent is the row's own parent, or the row itself
                ' when it has none, so every version points to the same first file. A null Version
                ' counts as 0: Version 2 gives 3, and a null gives 1.
                Using ficha As New ArchivosModiForm With {.IdTipoPropietario = CInt(fila("IdTipoPropietario")), .CadenaIdsPropietario = CStr(fila("IdPropietario")), _
                        .CadenaNombresPropietario = Recursos.Comun.Datos.CogeTextoSinNulos(fila("NombrePropietario")), .ModoGuardado = ModoGuardado, _
                        .TamanoMaximo = TamanoMaximo, .IdArchivoPadre = CInt(Recursos.Comun.Datos.IsNull(fila("IdArchivoPadre"), fila("IdArchivo"))), _
                        .VersionPrincipal = CInt(Recursos.Comun.Datos.IsNull(fila("Version"), 0)) + 1, .VerModoCopiadoArchivo = True}
                    If ficha.ShowDialog(Me) = DialogResult.OK Then Busqueda()
                End Using
            End Sub)
    End Sub

#End Region

End Class

''' <summary>Ventana de archivos (Archivos2Form) con el nombre que usan los menús y las ventanas.</summary>
Public Class ArchivosForm
    Inherits Archivos2Form
End Class
