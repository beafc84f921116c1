Partial Class Archivos2Form

    ''' <summary>
    ''' Disposición de la ventana con los controles que declara Archivos2Form.designer.vb: barras
    ''' General, Datos, Otros y Versiones, filtros, rejilla de archivos y barra de estado.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim b As Func(Of String, String, ToolStripButton) = AddressOf MantenimientoForm.Boton
        uxToolStripButtonNuevo = b("Nuevo16", "Nuevo archivo")
        uxToolStripButtonModificar = b("Modificar16", "Modificar")
        uxToolStripButtonEliminar = b("CheckNo16", "Eliminar")
        uxToolStripSeparator = New ToolStripSeparator()
        uxToolStripButtonSalir = b("Salir16", "Salir")
        uxToolStripButtonFiltrar = b("CheckSi16", "Mostrar/Ocultar Filtros")
        uxToolStripButtonBuscar = b("Buscar16", "Buscar")
        uxToolStripButtonVer = b("Abrir", "Abrir el archivo")
        uxToolStripButtonAsignarPropietario = b("PersonaAsignar16", "Asignar propietario")
        uxToolStripButtonAsignarArchivos = b("Anadir16", "Asignar archivos")
        uxToolStripButtonDeasignarArchivos = b("Eliminar16", "Desasignar archivos")
        uxToolStripButtonDescargar = b("Descarga16", "Descargar")
        uxToolStripButtonCambiarModo = b("BuscarImagen16", "Ver en miniatura / en lista")
        uxToolStripButtonNuevaVersionConArchivo = b("Duplicar16", "Nueva versión con archivo")
        uxToolStripGeneral = Barra(0, uxToolStripButtonNuevo, uxToolStripButtonModificar, uxToolStripButtonEliminar, uxToolStripSeparator, uxToolStripButtonSalir)
        uxToolStripDatos = Barra(130, uxToolStripButtonFiltrar, uxToolStripButtonBuscar, uxToolStripButtonVer)
        uxToolStripOtros = Barra(215, uxToolStripButtonAsignarPropietario, uxToolStripButtonAsignarArchivos, uxToolStripButtonDeasignarArchivos, uxToolStripButtonDescargar, uxToolStripButtonCambiarModo)
        uxToolStripVersiones = Barra(350, uxToolStripButtonNuevaVersionConArchivo)

        uxToolStripStatusLabelFiltro = New ToolStripStatusLabel() With {.Spring = True, .Text = "Sin filtro", .TextAlign = ContentAlignment.TopLeft}
        uxToolStripStatusLabelRegistros = New ToolStripStatusLabel() With {.AutoSize = False, .Width = 180, .Text = "Mostrando 0 registro(s)"}
        uxToolStripProgressBar = New ToolStripProgressBar() With {.Alignment = ToolStripItemAlignment.Right}
        uxStatusStrip = New StatusStrip() With {.Dock = DockStyle.None}
        uxStatusStrip.Items.AddRange(New ToolStripItem() {uxToolStripStatusLabelFiltro, uxToolStripStatusLabelRegistros, uxToolStripProgressBar})

        uxfltNombre = New Recursos.FiltroText() With {.NombreParametro = "@Nombre"}
        uxfltDocumento = New Recursos.FiltroText() With {.NombreParametro = "@Documento"}
        uxfltNombrePropietarios = New Recursos.FiltroText() With {.NombreParametro = "@NombrePropietario"}
        uxfltTipoArchivo = New Recursos.FiltroCombo() With {.NombreParametro = "@IdArchivoTipo", .ProcSelect = "up_ArchivosTipos_Select", _
            .MiembroMostrar = "Nombre", .MiembroValor = "IdArchivoTipo", .AutoCargarDatos = True}
        uxfltFechaModificacionArchivo = New Recursos.FiltroDateDesdeHasta() With {.NombreParametroDesde = "@FechaModificacionDesde", .NombreParametroHasta = "@FechaModificacionHasta", _
            .FormatDesde = DateTimePickerFormat.Short, .FormatHasta = DateTimePickerFormat.Short}
        uxchkMostrarUltimaVersion = New CheckBox() With {.Text = "Solo la última versión", .AutoSize = True, .Checked = True, .Location = New Point(580, 50)}
        uxbtnBuscar = New Button() With {.Text = "Buscar", .Tag = "Buscar", .TextAlign = ContentAlignment.BottomCenter, .Anchor = AnchorStyles.Bottom Or AnchorStyles.Right}
        uxgbxFiltros = New GroupBox() With {.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right}
        uxgbxFiltros.SetBounds(3, 3, 890, 80)
        uxbtnBuscar.SetBounds(824, 24, 60, 50)
        For Each f As Object() In {New Object() {uxfltNombre, "Nombre", 6, 18}, New Object() {uxfltDocumento, "Documento", 292, 18}, New Object() {uxfltTipoArchivo, "Tipo", 578, 18}, _
                                   New Object() {uxfltNombrePropietarios, "Propietario", 6, 46}, New Object() {uxfltFechaModificacionArchivo, "Modificado", 292, 46}}
            Dim filtro As Recursos.FiltroBase = CType(f(0), Recursos.FiltroBase)
            filtro.CheckBox.Text = CStr(f(1))
            filtro.SetBounds(CInt(f(2)), CInt(f(3)), 280, 24)
            uxgbxFiltros.Controls.Add(filtro)
        Next
        uxgbxFiltros.Controls.AddRange(New Control() {uxchkMostrarUltimaVersion, uxbtnBuscar})

        uxColumnIdArchivoPropietario2 = Columna("IdArchivoPropietario", "IdArchivoPropietario", False)
        uxColumnIdArchivoPadre2 = Columna("IdArchivoPadre", "IdArchivoPadre", False)
        uxColumnIcono2 = New DataGridViewImageColumn() With {.HeaderText = "", .Visible = False, .Width = 68, .AutoSizeMode = DataGridViewAutoSizeColumnMode.None}
        uxColumnCodigo2 = Columna("Propietario", "NombrePropietario")
        uxColumnNombre2 = Columna("Nombre", "Nombre")
        uxColumnDocumento2 = Columna("Documento", "Documento")
        uxColumnVersion2 = Columna("Versión", "Version")
        uxColumnModoTrabajo2 = Columna("Modo", "ModoGuardado")
        uxColumnFechaModificacion2 = Columna("Modificado", "FechaModificacionArchivo")
        uxColumnUsuarioModificacion2 = Columna("Usuario", "UsuarioModificacion")
        uxgrd = New DataGridView() With {.AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .ReadOnly = True, .AutoGenerateColumns = False, _
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, _
            .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right}
        uxgrd.Columns.AddRange(New DataGridViewColumn() {uxColumnIdArchivoPropietario2, uxColumnIdArchivoPadre2, uxColumnIcono2, uxColumnCodigo2, uxColumnNombre2, _
            uxColumnDocumento2, uxColumnVersion2, uxColumnModoTrabajo2, uxColumnFechaModificacion2, uxColumnUsuarioModificacion2})
        uxgrd.SetBounds(3, 89, 890, 431)

        uxToolStripContainer = New ToolStripContainer() With {.Dock = DockStyle.Fill, .LeftToolStripPanelVisible = False, .RightToolStripPanelVisible = False}
        uxToolStripContainer.TopToolStripPanel.Controls.AddRange(New Control() {uxToolStripGeneral, uxToolStripDatos, uxToolStripOtros, uxToolStripVersiones})
        uxToolStripContainer.BottomToolStripPanel.Controls.Add(uxStatusStrip)
        uxToolStripContainer.Size = New Size(896, 570)
        uxToolStripContainer.ContentPanel.Controls.AddRange(New Control() {uxgrd, uxgbxFiltros})
        uxSaveFileDialog = New SaveFileDialog()

        ClientSize = New Size(896, 570)
        Controls.Add(uxToolStripContainer)
        Font = New Font("Tahoma", 8.25!)
        KeyPreview = True
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        Tag = "CarpetaAzul16"
        Text = "Archivos"
        AbrirFormulariosModificacionConDobleClick = False
        BotonBuscar = uxbtnBuscar
        GridPrincipal = uxgrd
        GroupBoxFiltros = uxgbxFiltros
        ToolStripContainer = uxToolStripContainer
        ToolStripProgressBar = uxToolStripProgressBar
        ToolStripStatusLabelFiltro = uxToolStripStatusLabelFiltro
        ToolStripStatusLabelRegistros = uxToolStripStatusLabelRegistros
        NombreId = "@IdArchivo"
        NombreIdRegistro = "IdArchivo"
        NombreValorModoSeleccion = "IdArchivo"
        NombreMostrarModoSeleccion = "Nombre"
        ProcSelect = "up_Archivos_Select"
        ProcDelete = "up_Archivos_Delete"
    End Sub

    Private Shared Function Barra(ByVal x As Integer, ByVal ParamArray botones() As ToolStripItem) As ToolStrip
        Dim b As New ToolStrip() With {.Dock = DockStyle.None, .GripStyle = ToolStripGripStyle.Hidden, .Location = New Point(x, 0)}
        b.Items.AddRange(botones)
        Return b
    End Function

    Private Shared Function Columna(ByVal titulo As String, ByVal campo As String, Optional ByVal visible As Boolean = True) As DataGridViewTextBoxColumn
        Return New DataGridViewTextBoxColumn() With {.HeaderText = titulo, .DataPropertyName = campo, .Visible = visible}
    End Function

End Class
