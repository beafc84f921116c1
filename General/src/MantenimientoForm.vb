Imports Recursos
Imports Recursos.Comun.ControlUX

''' <summary>
''' Base de las ventanas de mantenimiento de General: la disposición estándar de búsqueda (barras
''' General y Datos, filtros, rejilla y barra de estado) sobre GalvaraFormBusqueda20. Cada ventana
''' fija sus procedimientos, columnas, filtros y campos de ficha; Nuevo, Ver y Modificar abren una
''' FichaForm con esos campos.
''' </summary>
Public Class MantenimientoForm
    Inherits GalvaraFormBusqueda20

#Region "Controles"

    ''' <summary>
    ''' Protected so derived windows can reach it; its columns come only from Columna and bind by
    ''' DataPropertyName, because automatic generation is off.
    ''' </summary>
    Protected ReadOnly uxgrd As New DataGridView With {.AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .ReadOnly = True, _
        .AutoGenerateColumns = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, _
        .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right}
    ''' <summary>
    ''' Filter box, 80 high at first; Filtro places filter controls inside it starting at (6, 18).
    ''' </summary>
    Protected ReadOnly uxgbxFiltros As New GroupBox With {.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right}
    ''' <summary>
    ''' Its Left edge, 714 after the constructor runs, is where Filtro wraps to a new row.
    ''' </summary>
    Protected ReadOnly uxbtnBuscar As New Button With {.Text = "Buscar", .Tag = "Buscar", .Size = New Size(60, 50), .TextAlign = ContentAlignment.BottomCenter, _
        .Anchor = AnchorStyles.Bottom Or AnchorStyles.Right}
    ''' <summary>
    ''' Dock None lets the strips sit side by side in the container's top panel at the Locations set
    ''' in the constructor.
    ''' </summary>
    Protected ReadOnly uxToolStripGeneral As New ToolStrip With {.Dock = DockStyle.None, .GripStyle = ToolStripGripStyle.Hidden}
    Protected ReadOnly uxToolStripDatos As New ToolStrip With {.Dock = DockStyle.None, .GripStyle = ToolStripGripStyle.Hidden}
    Protected ReadOnly uxToolStripOtros As New ToolStrip With {.Dock = DockStyle.None, .GripStyle = ToolStripGripStyle.Hidden}
    ''' <summary>
    ''' Boton passes the image name as the button text and shows only the image, with the given
    ''' tooltip.
    ''' </summary>
    Protected ReadOnly uxToolStripButtonNuevo As ToolStripButton = Boton("Nuevo16", "Nuevo")
    Protected ReadOnly uxToolStripButtonVer As ToolStripButton = Boton("Ver16", "Ver")
    Protected ReadOnly uxToolStripButtonModificar As ToolStripButton = Boton("Modificar16", "Modificar")
    Protected ReadOnly uxToolStripButtonEliminar As ToolStripButton = Boton("CheckNo16", "Eliminar")
    Protected ReadOnly uxToolStripButtonSalir As ToolStripButton = Boton("Salir16", "Salir")
    Protected ReadOnly uxToolStripButtonFiltrar As ToolStripButton = Boton("CheckSi16", "Mostrar/Ocultar Filtros")
    Protected ReadOnly uxToolStripButtonBuscar As ToolStripButton = Boton("Buscar16", "Buscar")
    ''' <summary>
    ''' Handed to the base form at the end of the constructor; Spring makes this label take the free
    ''' width of the status strip.
    ''' </summary>
    Private ReadOnly uxToolStripStatusLabelFiltro As New ToolStripStatusLabel With {.Spring = True, .Text = "Sin filtro", .TextAlign = ContentAlignment.TopLeft}
    Private ReadOnly uxToolStripStatusLabelRegistros As New ToolStripStatusLabel With {.AutoSize = False, .Width = 180, .Text = "Mostrando 0 registro(s)"}
    Private ReadOnly uxToolStripProgressBar As New ToolStripProgressBar With {.Alignment = ToolStripItemAlignment.Right}
    ''' <summary>
    ''' Position of the next filter inside the filter box; Filtro advances it and wraps it to the
    ''' next row.
    ''' </summary>
    Private pFiltro As New Point(6, 18)

#End Region

#Region "Ficha"

    ''' <summary>Campos de la ficha que abren Nuevo, Ver y Modificar.</summary>
    Protected ReadOnly Campos As New List(Of CampoFicha)

    ''' <summary>Parámetros fijos que la ficha añade al guardar (por ejemplo el propietario).</summary>
    Protected Friend ReadOnly ParametrosFicha As New Dictionary(Of String, Object)

    ''' <summary>Parámetros fijos que se añaden a los de los filtros en cada búsqueda.</summary>
    Protected Friend ReadOnly ParametrosBusqueda As New Dictionary(Of String, Object)

#End Region

    ''' <summary>
    ''' Base constructors run before derived ones, so all controls, sizes and base wiring already
    ''' exist when a derived window calls Entidad, Columna, Filtro or Campo.
    ''' </summary>
    Public Sub New()
        Dim contenedor As New ToolStripContainer With {.Dock = DockStyle.Fill, .LeftToolStripPanelVisible = False, .RightToolStripPanelVisible = False}
        Dim barraEstado As New StatusStrip With {.Dock = DockStyle.None}
        uxToolStripGeneral.Items.AddRange(New ToolStripItem() {uxToolStripButtonNuevo, uxToolStripButtonVer, uxToolStripButtonModificar, uxToolStripButtonEliminar, New ToolStripSeparator, uxToolStripButtonSalir})
        uxToolStripDatos.Items.AddRange(New ToolStripItem() {uxToolStripButtonFiltrar, uxToolStripButtonBuscar})
        barraEstado.Items.AddRange(New ToolStripItem() {uxToolStripStatusLabelFiltro, uxToolStripStatusLabelRegistros, uxToolStripProgressBar})
        ' The data strip sits at X 150 and uxToolStripOtros at 210, after the general strip at 0.
        uxToolStripDatos.Location = New Point(150, 0)
        uxToolStripOtros.Location = New Point(210, 0)
        contenedor.TopToolStripPanel.Controls.AddRange(New Control() {uxToolStripGeneral, uxToolStripDatos, uxToolStripOtros})
        contenedor.BottomToolStripPanel.Controls.Add(barraEstado)
        uxgbxFiltros.SetBounds(3, 3, 780, 80)
        ' 780 - 66 = 714, so the button sits at the right end of the box, and its Left marks the
        ' limit for the filter rows.
        uxbtnBuscar.Location = New Point(uxgbxFiltros.Width - 66, 24)
        uxgbxFiltros.Controls.Add(uxbtnBuscar)
        ' The grid starts at y 89, just below the filter box, which spans y 3 to 83.
        uxgrd.SetBounds(3, 89, 780, 391)
        contenedor.Size = New Size(786, 530)
        contenedor.ContentPanel.Controls.AddRange(New Control() {uxgrd, uxgbxFiltros})
        Me.ClientSize = New Size(786, 530)
        Me.Font = New Font("Tahoma", 8.25!)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ShowInTaskbar = False
        Me.KeyPreview = True
        Me.Controls.Add(contenedor)
        ' The base search form works through these properties, so they point it at this layout's
        ' grid, filter box, Buscar button, container and status items.
        Me.GridPrincipal = uxgrd
        Me.GroupBoxFiltros = uxgbxFiltros
        Me.BotonBuscar = uxbtnBuscar
        Me.ToolStripContainer = contenedor
        Me.ToolStripProgressBar = uxToolStripProgressBar
        Me.ToolStripStatusLabelFiltro = uxToolStripStatusLabelFiltro
        Me.ToolStripStatusLabelRegistros = uxToolStripStatusLabelRegistros
    End Sub

#Region "Composición"

    ''' <summary>
    ''' Fija título e icono, los procedimientos procedimiento_Select/_Insert/_Update/_Delete y la
    ''' clave (columna clave y parámetro "@" & clave).
    ''' </summary>
    Protected Sub Entidad(ByVal titulo As String, ByVal icono As String, ByVal procedimiento As String, ByVal clave As String)
        Text = titulo
        Tag = icono
        ProcSelect = procedimiento & "_Select"
        ProcInsert = procedimiento & "_Insert"
        ProcUpdate = procedimiento & "_Update"
        ProcDelete = procedimiento & "_Delete"
        ' With clave IdConvenio and procedimiento up_fx_Convenios this gives
        ' up_fx_Convenios_Select, _Insert, _Update and _Delete, the parameter @IdConvenio and the
        ' column IdConvenio.
        NombreId = "@" & clave
        NombreIdRegistro = clave
        ' The hidden key column is added here, ahead of any visible columns the window adds after
        ' calling Entidad.
        Columna(clave, clave, False)
    End Sub

    Protected Friend Shared Function Boton(ByVal imagen As String, ByVal texto As String) As ToolStripButton
        Return New ToolStripButton(imagen) With {.DisplayStyle = ToolStripItemDisplayStyle.Image, .ToolTipText = texto, .AutoToolTip = False}
    End Function

    ''' <summary>Añade una columna enlazada al campo; las ocultas guardan ids.</summary>
    Protected Sub Columna(ByVal titulo As String, ByVal campo As String, Optional ByVal visible As Boolean = True)
        ' Columns are named uxColumn plus the field, for example uxColumnCodigo.
        uxgrd.Columns.Add(New DataGridViewTextBoxColumn With {.Name = "uxColumn" & campo, .HeaderText = titulo, .DataPropertyName = campo, .Visible = visible})
    End Sub

    ''' <summary>Coloca un filtro a continuación del anterior en el cuadro de filtros.</summary>
    Protected Function Filtro(Of T As {FiltroBase, New})(ByVal titulo As String, ByVal parametro As String, Optional ByVal ancho As Integer = 230) As T
        ' The New constraint lets Filtro create any FiltroBase type, such as FiltroText or
        ' FiltroDateDesdeHasta, and return it for further setup.
        Dim f As New T
        f.CheckBox.Text = titulo
        f.NombreParametro = parametro
        ' Los filtros siguen en fila hasta el botón Buscar y pasan entonces a la fila siguiente.
        If pFiltro.X + ancho > uxbtnBuscar.Left Then pFiltro = New Point(6, pFiltro.Y + 28)
        f.SetBounds(pFiltro.X, pFiltro.Y, ancho, 24)
        ' Six pixels of gap separate neighbouring filters.
        pFiltro.X += ancho + 6
        uxgbxFiltros.Controls.Add(f)
        Return f
    End Function

    ''' <summary>Añade un campo de texto (o de lista, si se da su procedimiento) a la ficha.</summary>
    Protected Function Campo(ByVal titulo As String, ByVal nombre As String, Optional ByVal procLista As String = Nothing, Optional ByVal mostrar As String = Nothing, Optional ByVal valor As String = Nothing) As CampoFicha
        ' When no Valor is given, the list's value column defaults to the field name.
        Dim c As New CampoFicha With {.Titulo = titulo, .Nombre = nombre, .ProcLista = procLista, .Mostrar = mostrar, .Valor = If(valor, nombre)}
        Campos.Add(c)
        Return c
    End Function

    ''' <summary>Deja la ventana solo para consultar, sin las acciones de edición.</summary>
    Protected Sub SoloConsulta()
        ' Opening by double-click and removal with the Delete key are switched off along with the
        ' four editing buttons; the separator and Salir stay in the general strip.
        AbrirFormulariosModificacionConDobleClick = False
        EliminarRegistrosConTeclaDelete = False
        For Each b As ToolStripItem In New ToolStripItem() {uxToolStripButtonNuevo, uxToolStripButtonVer, uxToolStripButtonModificar, uxToolStripButtonEliminar}
            EliminaBotonBarra(uxToolStripGeneral, b)
        Next
    End Sub

#End Region

#Region "Acciones"

    Public Overrides Sub EstablecerManejadoresAcciones()
        MyBase.EstablecerManejadoresAcciones()
        ' Each handler is kept in its button's Tag as an EventHandler, after the base setup has
        ' run.
        uxToolStripButtonNuevo.Tag = New EventHandler(AddressOf Nuevo)
        uxToolStripButtonVer.Tag = New EventHandler(AddressOf Ver)
        uxToolStripButtonModificar.Tag = New EventHandler(AddressOf Modificar)
        uxToolStripButtonEliminar.Tag = New EventHandler(AddressOf Eliminar)
        uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
        uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
        uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)
    End Sub

    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As TipoAccionEstandarFormulario) As GalvaraFormModi20
        ' Every action type gets the same kind of ficha, built from the current Campos and
        ' ParametrosFicha, with this window's procedures, key and icon Tag.
        Return New FichaForm(Me.Text, Campos, ParametrosFicha) With {.ProcSelect = ProcSelect, .ProcInsert = ProcInsert, .ProcUpdate = ProcUpdate, _
            .ProcDelete = ProcDelete, .NombreId = NombreId, .NombreIdRegistro = NombreIdRegistro, .Tag = Me.Tag}
    End Function

    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As Recursos.Comun.Datos.GestorParametros, ByRef cadenaFiltrado As String)
        MyBase.CogeInformacionFiltros(parametros, cadenaFiltrado)
        ' The fixed parameters are added after the filter parameters the base collected, so they
        ' go into every search whichever filters are checked.
        For Each p As KeyValuePair(Of String, Object) In ParametrosBusqueda
            parametros.Add(p.Key, p.Value)
        Next
    End Sub

#End Region

End Class
