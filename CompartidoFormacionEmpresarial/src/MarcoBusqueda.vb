''' <summary>
''' Controles comunes de las listas de PlantillaBusqueda20Form (y de PlantillaBusquedaForm), con los
''' nombres de los de sus vecinas: la barra General (nuevo, ver, modificar, eliminar, salir), la de
''' Datos (filtrar, buscar), el cuadro de filtros con su botón Buscar, la rejilla con su menú y la
''' barra de estado, dentro de un ToolStripContainer que ocupa el formulario.
''' </summary>
Public Class MarcoBusqueda

#Region " Controles "

    Private ReadOnly componentes As New System.ComponentModel.Container
    Public ReadOnly Contenedor As New ToolStripContainer With {.Name = "uxToolStripContainer", .Dock = DockStyle.Fill, .LeftToolStripPanelVisible = False, .RightToolStripPanelVisible = False}
    Public ReadOnly Grid As New DataGridView With {.Name = "uxgrd", .Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .TabIndex = 1}
    Public ReadOnly Filtros As New GroupBox With {.Name = "uxgbxFiltros", .Dock = DockStyle.Top, .Size = New Size(784, 72), .TabStop = False}
    Public ReadOnly BotonBuscar As New Button With {.Name = "uxbtnBuscar", .Text = "Buscar", .Tag = "Buscar", .TextAlign = ContentAlignment.BottomCenter, .Bounds = New Rectangle(717, 11, 60, 55), .Anchor = AnchorStyles.Top Or AnchorStyles.Right, .TabIndex = 9}
    Public ReadOnly BarraGeneral As New ToolStrip With {.Name = "uxToolStripGeneral", .Text = "General", .Dock = DockStyle.None, .GripStyle = ToolStripGripStyle.Hidden}
    Public ReadOnly BarraDatos As New ToolStrip With {.Name = "uxToolStripDatos", .Text = "Datos", .Dock = DockStyle.None, .GripStyle = ToolStripGripStyle.Hidden}
    Public ReadOnly BotonNuevo As ToolStripButton = Boton("Nuevo", "Nuevo16", "Nuevo")
    Public ReadOnly BotonVer As ToolStripButton = Boton("Ver", "Ver16", "Ver")
    Public ReadOnly BotonModificar As ToolStripButton = Boton("Modificar", "Modificar16", "Modificar")
    Public ReadOnly BotonEliminar As ToolStripButton = Boton("Eliminar", "CheckNo16", "Eliminar")
    Public ReadOnly BotonSalir As ToolStripButton = Boton("Salir", "Salir16", "Salir")
    Public ReadOnly BotonFiltrar As ToolStripButton = Boton("Filtrar", "CheckSi16", "Mostrar/Ocultar Filtros")
    Public ReadOnly BotonBuscarBarra As ToolStripButton = Boton("Buscar", "Buscar16", "Buscar")
    Public ReadOnly EtiquetaFiltro As New ToolStripStatusLabel With {.Name = "uxToolStripStatusLabelFiltro", .Spring = True, .Text = "Sin filtro", .TextAlign = ContentAlignment.TopLeft}
    Public ReadOnly EtiquetaRegistros As New ToolStripStatusLabel With {.Name = "uxToolStripStatusLabelRegistros", .Text = "Mostrando 0 registro(s)"}
    Public ReadOnly BarraProgreso As New ToolStripProgressBar With {.Name = "uxToolStripProgressBar"}

#End Region

    ''' <summary>
    ''' Pone los controles en el formulario; las listas añaden después a Grid sus columnas y a Filtros
    ''' sus filtros.
    ''' </summary>
    Public Sub New(ByVal formulario As Form)
        Dim barraEstado As New StatusStrip With {.Name = "uxStatusStrip", .Dock = DockStyle.None}
        barraEstado.Items.AddRange(New ToolStripItem() {EtiquetaFiltro, EtiquetaRegistros, BarraProgreso})
        BarraGeneral.Items.AddRange(New ToolStripItem() {BotonNuevo, BotonVer, BotonModificar, BotonEliminar, New ToolStripSeparator With {.Name = "uxToolStripSeparator"}, BotonSalir})
        BarraDatos.Items.AddRange(New ToolStripItem() {BotonFiltrar, BotonBuscarBarra})
        Grid.ContextMenuStrip = New Recursos.MenuGrid(componentes) With {.Name = "uxMenuGrid", .Grid = Grid}
        Filtros.Controls.Add(BotonBuscar)
        Contenedor.TopToolStripPanel.Controls.AddRange(New Control() {BarraGeneral, BarraDatos})
        Contenedor.BottomToolStripPanel.Controls.Add(barraEstado)
        Contenedor.ContentPanel.Controls.AddRange(New Control() {Grid, Filtros})
        formulario.ClientSize = New Size(784, 562)
        formulario.MinimumSize = New Size(480, 320)
        formulario.KeyPreview = True
        formulario.Controls.Add(Contenedor)
        AddHandler formulario.Disposed, Sub() componentes.Dispose()
    End Sub

    Private Shared Function Boton(ByVal nombre As String, ByVal imagen As String, ByVal texto As String) As ToolStripButton
        Return New ToolStripButton(imagen) With {.Name = "uxToolStripButton" & nombre, .DisplayStyle = ToolStripItemDisplayStyle.Image, .ToolTipText = texto, .AutoToolTip = False}
    End Function

    ''' <summary>
    ''' Deja en Tag de cada botón de las barras su acción, que la base ejecuta al pulsarlo.
    ''' </summary>
    Public Sub AsignaAcciones(ByVal nuevo As EventHandler, ByVal ver As EventHandler, ByVal modificar As EventHandler, _
                              ByVal eliminar As EventHandler, ByVal salir As EventHandler, ByVal filtrar As EventHandler, ByVal buscar As EventHandler)
        Dim botones() As ToolStripItem = {BotonNuevo, BotonVer, BotonModificar, BotonEliminar, BotonSalir, BotonFiltrar, BotonBuscarBarra}
        Dim acciones() As EventHandler = {nuevo, ver, modificar, eliminar, salir, filtrar, buscar}
        For i As Integer = 0 To botones.Length - 1
            botones(i).Tag = acciones(i)
        Next
    End Sub

    ''' <summary>
    ''' Una acción sin procedimiento no se ofrece: sin ProcInsert no hay Nuevo, sin ProcUpdate no hay
    ''' Modificar, sin ProcDelete no hay Eliminar y, sin ninguno de los dos primeros, no hay
    ''' formulario que Ver.
    ''' </summary>
    Public Sub QuitaAccionesSinProcedimiento(ByVal procInsert As String, ByVal procUpdate As String, ByVal procDelete As String)
        If String.IsNullOrEmpty(procInsert) Then EliminaBotonBarra(BarraGeneral, BotonNuevo)
        If String.IsNullOrEmpty(procUpdate) Then EliminaBotonBarra(BarraGeneral, BotonModificar)
        If String.IsNullOrEmpty(procDelete) Then EliminaBotonBarra(BarraGeneral, BotonEliminar)
        If String.IsNullOrEmpty(procInsert & procUpdate) Then EliminaBotonBarra(BarraGeneral, BotonVer)
    End Sub

End Class
