Partial Class PrincipalForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormPrincipal

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrincipalForm))
        Me.uxMenuStrip = New System.Windows.Forms.MenuStrip
        Me.uxMenuArchivo = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuCambiarContrasena = New System.Windows.Forms.ToolStripMenuItem
        Me.uxSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.uxMenuSalir = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuGeneral = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuClientes1 = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuClientes = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuTiposClientes = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuClientesAgrupaciones = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuClasificacionContactos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuContactos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuDatosFTFE = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuCnae1 = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuCnae = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuCnaeGrupos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuCnaeAños = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuAgrupaciones = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuDelegaciones = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuConsultores = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuEntidadesImpartidoras = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuPresupuestos1 = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuPresupuestos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuPartidasPresupuestos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuTiposPartidas = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuCosteMedioHora = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuPorcentajeMargen = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuAlumnos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuProgramacionAvisos1 = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuProgramacionAvisos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuProgramacionAvisosConfiguracion = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuProgramacionAvisosTipos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuArchivos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuArchivos1 = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuTiposArchivo = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfiguraciónGeneralToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuConfiguracionTipoPropietario = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuComprasPorInternet = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuConvocatorias = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuDocumentacionGeneralRedDeAgencias = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuAplicacionesWeb = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuAccionesFormativas2 = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuAccionesFormativas1 = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuAccionesFormativas = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuModulosEconomicos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuConfiguracionAccionesFormativas = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuTiposAccionesFormativas = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuTiposEstados = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuTiposModalidades = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuTiposNivel = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuCursos1 = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuCursos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuAlumnosCursos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuDocentesCursos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuDocumentacion1 = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuDocumentacionCursos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuDocumentacionAlumnos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuDocumentosDiplomasMateriales = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuImpresionDocumentosMateriales = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuImpresionDiplomas = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuEnviosMaterial = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuConfiguracionCursos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuTiposEstudios = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuTiposCategoriasProfesionales = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuTiposAreaFuncional = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuTiposGruposCotizacion = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuEstadosInspecciones = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuLlamadas1 = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuLlamadas = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuConfiguracionLlamadas = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuTiposLlamadas = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuIncidencias1 = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuIncidencias = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuIncidenciasCursos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuIncidenciasAlumnosCursos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuIncidenciasDocentesCursos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuConfiguracionIncidencias = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuTiposIncidencias = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuGestionBonos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuFacturacion1 = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuFacturacion = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuAlertas1 = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuAlertas = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuConfiguracionAlertas = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuTiposAlertas = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuTiposMedio = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuDocumentos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuDocumentacion = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuDiplomas = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuLatam = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuCatalogo = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuConvocatoriasLatam = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuPreinscriptoresLatam = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuEncuestas1 = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuEncuestas = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuDetalleEncuestasCursos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuVentana = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuCambiarFondo = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuCascada = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuMosaicoHorizontal = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuMosaicoVertical = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuOrdenarIconos = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuAyuda = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuConfigurarConexion = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuActualizarPrograma = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuControlVersiones = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuManualesAplicacion = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuAyuda1 = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuAcercaDe = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuGalvara = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuEditorSeguridad = New System.Windows.Forms.ToolStripMenuItem
        Me.uxStatusStrip = New System.Windows.Forms.StatusStrip
        Me.uxStatusLabelServidor = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxStatusLabelUsuario = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxStatusLabelAvisos = New System.Windows.Forms.ToolStripStatusLabel
        Me.uxBarraVentanasAbiertas = New Recursos.BarraVentanasAbiertas
        Me.PlataformasElearningToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuPePlataformasElearning = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuPeInstanciasPlataformasElearning = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuPeUsuarios = New System.Windows.Forms.ToolStripMenuItem
        Me.uxMenuStrip.SuspendLayout()
        Me.uxStatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxMenuStrip
        '
        Me.uxMenuStrip.AutoSize = False
        Me.uxMenuStrip.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuArchivo, Me.uxMenuGeneral, Me.uxMenuAccionesFormativas2, Me.PlataformasElearningToolStripMenuItem1, Me.uxMenuLatam, Me.uxMenuEncuestas1, Me.uxMenuVentana, Me.uxMenuAyuda, Me.uxMenuGalvara})
        Me.uxMenuStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.uxMenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.uxMenuStrip.MdiWindowListItem = Me.uxMenuVentana
        Me.uxMenuStrip.Name = "uxMenuStrip"
        Me.uxMenuStrip.ShowItemToolTips = True
        Me.uxMenuStrip.Size = New System.Drawing.Size(1016, 21)
        Me.uxMenuStrip.TabIndex = 0
        Me.uxMenuStrip.Text = "MenuStrip1"
        '
        'uxMenuArchivo
        '
        Me.uxMenuArchivo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuCambiarContrasena, Me.uxSeparator1, Me.uxMenuSalir})
        Me.uxMenuArchivo.Name = "uxMenuArchivo"
        Me.uxMenuArchivo.Size = New System.Drawing.Size(55, 17)
        Me.uxMenuArchivo.Text = "Archivo"
        '
        'uxMenuCambiarContrasena
        '
        Me.uxMenuCambiarContrasena.Name = "uxMenuCambiarContrasena"
        Me.uxMenuCambiarContrasena.Size = New System.Drawing.Size(170, 22)
        Me.uxMenuCambiarContrasena.Tag = "CambiarContrasena16"
        Me.uxMenuCambiarContrasena.Text = "Cambiar contraseña"
        '
        'uxSeparator1
        '
        Me.uxSeparator1.Name = "uxSeparator1"
        Me.uxSeparator1.Size = New System.Drawing.Size(167, 6)
        '
        'uxMenuSalir
        '
        Me.uxMenuSalir.Name = "uxMenuSalir"
        Me.uxMenuSalir.Size = New System.Drawing.Size(170, 22)
        Me.uxMenuSalir.Tag = "SalirApp16"
        Me.uxMenuSalir.Text = "Salir"
        '
        'uxMenuGeneral
        '
        Me.uxMenuGeneral.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuClientes1, Me.uxMenuAgrupaciones, Me.uxMenuDelegaciones, Me.uxMenuConsultores, Me.uxMenuEntidadesImpartidoras, Me.uxMenuPresupuestos1, Me.uxMenuAlumnos, Me.uxMenuProgramacionAvisos1, Me.uxMenuArchivos, Me.uxMenuComprasPorInternet, Me.uxMenuConvocatorias, Me.uxMenuDocumentacionGeneralRedDeAgencias, Me.uxMenuAplicacionesWeb})
        Me.uxMenuGeneral.Name = "uxMenuGeneral"
        Me.uxMenuGeneral.Size = New System.Drawing.Size(56, 17)
        Me.uxMenuGeneral.Text = "General"
        '
        'uxMenuClientes1
        '
        Me.uxMenuClientes1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuClientes, Me.uxMenuTiposClientes, Me.uxMenuClientesAgrupaciones, Me.uxMenuClasificacionContactos, Me.uxMenuContactos, Me.uxMenuDatosFTFE, Me.uxMenuCnae1})
        Me.uxMenuClientes1.Name = "uxMenuClientes1"
        Me.uxMenuClientes1.Size = New System.Drawing.Size(265, 22)
        Me.uxMenuClientes1.Tag = "Empresa16"
        Me.uxMenuClientes1.Text = "Clientes"
        '
        'uxMenuClientes
        '
        Me.uxMenuClientes.Name = "uxMenuClientes"
        Me.uxMenuClientes.Size = New System.Drawing.Size(197, 22)
        Me.uxMenuClientes.Tag = "Empresa16"
        Me.uxMenuClientes.Text = "Clientes"
        '
        'uxMenuTiposClientes
        '
        Me.uxMenuTiposClientes.Name = "uxMenuTiposClientes"
        Me.uxMenuTiposClientes.Size = New System.Drawing.Size(197, 22)
        Me.uxMenuTiposClientes.Tag = "Pizarra16"
        Me.uxMenuTiposClientes.Text = "Tipos de clientes"
        '
        'uxMenuClientesAgrupaciones
        '
        Me.uxMenuClientesAgrupaciones.Name = "uxMenuClientesAgrupaciones"
        Me.uxMenuClientesAgrupaciones.Size = New System.Drawing.Size(197, 22)
        Me.uxMenuClientesAgrupaciones.Tag = "Grupos16"
        Me.uxMenuClientesAgrupaciones.Text = "Clientes agrupaciones"
        '
        'uxMenuClasificacionContactos
        '
        Me.uxMenuClasificacionContactos.Name = "uxMenuClasificacionContactos"
        Me.uxMenuClasificacionContactos.Size = New System.Drawing.Size(197, 22)
        Me.uxMenuClasificacionContactos.Tag = "CarpetaAzulLupa16"
        Me.uxMenuClasificacionContactos.Text = "Clasificación de contactos"
        '
        'uxMenuContactos
        '
        Me.uxMenuContactos.Name = "uxMenuContactos"
        Me.uxMenuContactos.Size = New System.Drawing.Size(197, 22)
        Me.uxMenuContactos.Tag = "TelefonoVerde16"
        Me.uxMenuContactos.Text = "Contactos"
        '
        'uxMenuDatosFTFE
        '
        Me.uxMenuDatosFTFE.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.uxMenuDatosFTFE.Name = "uxMenuDatosFTFE"
        Me.uxMenuDatosFTFE.Size = New System.Drawing.Size(197, 22)
        Me.uxMenuDatosFTFE.Tag = "Dinero16"
        Me.uxMenuDatosFTFE.Text = "Datos FTFE"
        '
        'uxMenuCnae1
        '
        Me.uxMenuCnae1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuCnae, Me.uxMenuCnaeGrupos, Me.uxMenuCnaeAños})
        Me.uxMenuCnae1.Name = "uxMenuCnae1"
        Me.uxMenuCnae1.Size = New System.Drawing.Size(197, 22)
        Me.uxMenuCnae1.Tag = "Libro16"
        Me.uxMenuCnae1.Text = "CNAE"
        '
        'uxMenuCnae
        '
        Me.uxMenuCnae.Name = "uxMenuCnae"
        Me.uxMenuCnae.Size = New System.Drawing.Size(153, 22)
        Me.uxMenuCnae.Tag = "Libro16"
        Me.uxMenuCnae.Text = "CNAE"
        '
        'uxMenuCnaeGrupos
        '
        Me.uxMenuCnaeGrupos.Name = "uxMenuCnaeGrupos"
        Me.uxMenuCnaeGrupos.Size = New System.Drawing.Size(153, 22)
        Me.uxMenuCnaeGrupos.Tag = "CarpetaGris16"
        Me.uxMenuCnaeGrupos.Text = "Grupos de CNAE"
        '
        'uxMenuCnaeAños
        '
        Me.uxMenuCnaeAños.Name = "uxMenuCnaeAños"
        Me.uxMenuCnaeAños.Size = New System.Drawing.Size(153, 22)
        Me.uxMenuCnaeAños.Tag = "CarpetaAzulReloj16"
        Me.uxMenuCnaeAños.Text = "Años de CNAE"
        '
        'uxMenuAgrupaciones
        '
        Me.uxMenuAgrupaciones.Name = "uxMenuAgrupaciones"
        Me.uxMenuAgrupaciones.Size = New System.Drawing.Size(265, 22)
        Me.uxMenuAgrupaciones.Tag = "Proyecto16"
        Me.uxMenuAgrupaciones.Text = "Agrupaciones"
        '
        'uxMenuDelegaciones
        '
        Me.uxMenuDelegaciones.Name = "uxMenuDelegaciones"
        Me.uxMenuDelegaciones.Size = New System.Drawing.Size(265, 22)
        Me.uxMenuDelegaciones.Tag = "CasaVerde16"
        Me.uxMenuDelegaciones.Text = "Delegaciones"
        '
        'uxMenuConsultores
        '
        Me.uxMenuConsultores.Name = "uxMenuConsultores"
        Me.uxMenuConsultores.Size = New System.Drawing.Size(265, 22)
        Me.uxMenuConsultores.Tag = "Cliente16"
        Me.uxMenuConsultores.Text = "Consultores"
        '
        'uxMenuEntidadesImpartidoras
        '
        Me.uxMenuEntidadesImpartidoras.Name = "uxMenuEntidadesImpartidoras"
        Me.uxMenuEntidadesImpartidoras.Size = New System.Drawing.Size(265, 22)
        Me.uxMenuEntidadesImpartidoras.Tag = "Empresa16"
        Me.uxMenuEntidadesImpartidoras.Text = "Entidades impartidoras"
        '
        'uxMenuPresupuestos1
        '
        Me.uxMenuPresupuestos1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuPresupuestos, Me.uxMenuPartidasPresupuestos, Me.uxMenuTiposPartidas, Me.uxMenuCosteMedioHora, Me.uxMenuPorcentajeMargen})
        Me.uxMenuPresupuestos1.Name = "uxMenuPresupuestos1"
        Me.uxMenuPresupuestos1.Size = New System.Drawing.Size(265, 22)
        Me.uxMenuPresupuestos1.Tag = "Banco16"
        Me.uxMenuPresupuestos1.Text = "Presupuestos"
        '
        'uxMenuPresupuestos
        '
        Me.uxMenuPresupuestos.Name = "uxMenuPresupuestos"
        Me.uxMenuPresupuestos.Size = New System.Drawing.Size(196, 22)
        Me.uxMenuPresupuestos.Tag = "Banco16"
        Me.uxMenuPresupuestos.Text = "Presupuestos"
        '
        'uxMenuPartidasPresupuestos
        '
        Me.uxMenuPartidasPresupuestos.Name = "uxMenuPartidasPresupuestos"
        Me.uxMenuPartidasPresupuestos.Size = New System.Drawing.Size(196, 22)
        Me.uxMenuPartidasPresupuestos.Tag = "Agenda16"
        Me.uxMenuPartidasPresupuestos.Text = "Partidas de presupuestos"
        '
        'uxMenuTiposPartidas
        '
        Me.uxMenuTiposPartidas.Name = "uxMenuTiposPartidas"
        Me.uxMenuTiposPartidas.Size = New System.Drawing.Size(196, 22)
        Me.uxMenuTiposPartidas.Tag = "Agenda16"
        Me.uxMenuTiposPartidas.Text = "Tipos de partidas"
        '
        'uxMenuCosteMedioHora
        '
        Me.uxMenuCosteMedioHora.Name = "uxMenuCosteMedioHora"
        Me.uxMenuCosteMedioHora.Size = New System.Drawing.Size(196, 22)
        Me.uxMenuCosteMedioHora.Tag = "Billetes16"
        Me.uxMenuCosteMedioHora.Text = "Coste medio de la hora"
        '
        'uxMenuPorcentajeMargen
        '
        Me.uxMenuPorcentajeMargen.Name = "uxMenuPorcentajeMargen"
        Me.uxMenuPorcentajeMargen.Size = New System.Drawing.Size(196, 22)
        Me.uxMenuPorcentajeMargen.Tag = "Configurar16"
        Me.uxMenuPorcentajeMargen.Text = "Porcentaje de margen"
        '
        'uxMenuAlumnos
        '
        Me.uxMenuAlumnos.Name = "uxMenuAlumnos"
        Me.uxMenuAlumnos.Size = New System.Drawing.Size(265, 22)
        Me.uxMenuAlumnos.Tag = "Persona16"
        Me.uxMenuAlumnos.Text = "Alumnos"
        '
        'uxMenuProgramacionAvisos1
        '
        Me.uxMenuProgramacionAvisos1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuProgramacionAvisos, Me.uxMenuProgramacionAvisosConfiguracion})
        Me.uxMenuProgramacionAvisos1.Name = "uxMenuProgramacionAvisos1"
        Me.uxMenuProgramacionAvisos1.Size = New System.Drawing.Size(265, 22)
        Me.uxMenuProgramacionAvisos1.Tag = "Correo16"
        Me.uxMenuProgramacionAvisos1.Text = "Programación de avisos automáticos"
        '
        'uxMenuProgramacionAvisos
        '
        Me.uxMenuProgramacionAvisos.Name = "uxMenuProgramacionAvisos"
        Me.uxMenuProgramacionAvisos.Size = New System.Drawing.Size(248, 22)
        Me.uxMenuProgramacionAvisos.Tag = "Correo16"
        Me.uxMenuProgramacionAvisos.Text = "Programación de avisos automáticos"
        '
        'uxMenuProgramacionAvisosConfiguracion
        '
        Me.uxMenuProgramacionAvisosConfiguracion.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuProgramacionAvisosTipos})
        Me.uxMenuProgramacionAvisosConfiguracion.Name = "uxMenuProgramacionAvisosConfiguracion"
        Me.uxMenuProgramacionAvisosConfiguracion.Size = New System.Drawing.Size(248, 22)
        Me.uxMenuProgramacionAvisosConfiguracion.Tag = "Proyecto16"
        Me.uxMenuProgramacionAvisosConfiguracion.Text = "Configuración"
        '
        'uxMenuProgramacionAvisosTipos
        '
        Me.uxMenuProgramacionAvisosTipos.Name = "uxMenuProgramacionAvisosTipos"
        Me.uxMenuProgramacionAvisosTipos.Size = New System.Drawing.Size(147, 22)
        Me.uxMenuProgramacionAvisosTipos.Tag = "Proyecto16"
        Me.uxMenuProgramacionAvisosTipos.Text = "Tipos de avisos"
        '
        'uxMenuArchivos
        '
        Me.uxMenuArchivos.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuArchivos1, Me.uxMenuTiposArchivo, Me.ConfiguraciónGeneralToolStripMenuItem, Me.uxMenuConfiguracionTipoPropietario})
        Me.uxMenuArchivos.Name = "uxMenuArchivos"
        Me.uxMenuArchivos.Size = New System.Drawing.Size(265, 22)
        Me.uxMenuArchivos.Tag = "Presupuesto16"
        Me.uxMenuArchivos.Text = "Archivos"
        '
        'uxMenuArchivos1
        '
        Me.uxMenuArchivos1.Name = "uxMenuArchivos1"
        Me.uxMenuArchivos1.Size = New System.Drawing.Size(235, 22)
        Me.uxMenuArchivos1.Tag = "Presupuesto16"
        Me.uxMenuArchivos1.Text = "Archivos"
        '
        'uxMenuTiposArchivo
        '
        Me.uxMenuTiposArchivo.Name = "uxMenuTiposArchivo"
        Me.uxMenuTiposArchivo.Size = New System.Drawing.Size(235, 22)
        Me.uxMenuTiposArchivo.Tag = "Presupuesto16"
        Me.uxMenuTiposArchivo.Text = "Tipos de archivo"
        '
        'ConfiguraciónGeneralToolStripMenuItem
        '
        Me.ConfiguraciónGeneralToolStripMenuItem.Name = "ConfiguraciónGeneralToolStripMenuItem"
        Me.ConfiguraciónGeneralToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.ConfiguraciónGeneralToolStripMenuItem.Tag = "Configurar16"
        Me.ConfiguraciónGeneralToolStripMenuItem.Text = "Configuración general"
        '
        'uxMenuConfiguracionTipoPropietario
        '
        Me.uxMenuConfiguracionTipoPropietario.Name = "uxMenuConfiguracionTipoPropietario"
        Me.uxMenuConfiguracionTipoPropietario.Size = New System.Drawing.Size(235, 22)
        Me.uxMenuConfiguracionTipoPropietario.Tag = "Varios16"
        Me.uxMenuConfiguracionTipoPropietario.Text = "Configuración por tipo propietario"
        '
        'uxMenuComprasPorInternet
        '
        Me.uxMenuComprasPorInternet.Name = "uxMenuComprasPorInternet"
        Me.uxMenuComprasPorInternet.Size = New System.Drawing.Size(265, 22)
        Me.uxMenuComprasPorInternet.Tag = "Internet16"
        Me.uxMenuComprasPorInternet.Text = "Solicitud de servicios de formación"
        '
        'uxMenuConvocatorias
        '
        Me.uxMenuConvocatorias.Name = "uxMenuConvocatorias"
        Me.uxMenuConvocatorias.Size = New System.Drawing.Size(265, 22)
        Me.uxMenuConvocatorias.Tag = "Calendario16"
        Me.uxMenuConvocatorias.Text = "Convocatorias"
        '
        'uxMenuDocumentacionGeneralRedDeAgencias
        '
        Me.uxMenuDocumentacionGeneralRedDeAgencias.Name = "uxMenuDocumentacionGeneralRedDeAgencias"
        Me.uxMenuDocumentacionGeneralRedDeAgencias.Size = New System.Drawing.Size(265, 22)
        Me.uxMenuDocumentacionGeneralRedDeAgencias.Tag = "Presupuesto16"
        Me.uxMenuDocumentacionGeneralRedDeAgencias.Text = "Documentación general red de agencias"
        '
        'uxMenuAplicacionesWeb
        '
        Me.uxMenuAplicacionesWeb.Name = "uxMenuAplicacionesWeb"
        Me.uxMenuAplicacionesWeb.Size = New System.Drawing.Size(265, 22)
        Me.uxMenuAplicacionesWeb.Text = "Aplicaciones web"
        '
        'uxMenuAccionesFormativas2
        '
        Me.uxMenuAccionesFormativas2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuAccionesFormativas1, Me.uxMenuCursos1, Me.uxMenuFacturacion1, Me.uxMenuAlertas1, Me.uxMenuDocumentos, Me.uxMenuDocumentacion, Me.uxMenuDiplomas})
        Me.uxMenuAccionesFormativas2.Name = "uxMenuAccionesFormativas2"
        Me.uxMenuAccionesFormativas2.Size = New System.Drawing.Size(115, 17)
        Me.uxMenuAccionesFormativas2.Text = "Acciones formativas"
        '
        'uxMenuAccionesFormativas1
        '
        Me.uxMenuAccionesFormativas1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuAccionesFormativas, Me.uxMenuModulosEconomicos, Me.uxMenuConfiguracionAccionesFormativas})
        Me.uxMenuAccionesFormativas1.Name = "uxMenuAccionesFormativas1"
        Me.uxMenuAccionesFormativas1.Size = New System.Drawing.Size(170, 22)
        Me.uxMenuAccionesFormativas1.Tag = "Proyecto16"
        Me.uxMenuAccionesFormativas1.Text = "Acciones formativas"
        '
        'uxMenuAccionesFormativas
        '
        Me.uxMenuAccionesFormativas.Name = "uxMenuAccionesFormativas"
        Me.uxMenuAccionesFormativas.Size = New System.Drawing.Size(171, 22)
        Me.uxMenuAccionesFormativas.Tag = "Proyecto16"
        Me.uxMenuAccionesFormativas.Text = "Acciones formativas"
        '
        'uxMenuModulosEconomicos
        '
        Me.uxMenuModulosEconomicos.Name = "uxMenuModulosEconomicos"
        Me.uxMenuModulosEconomicos.Size = New System.Drawing.Size(171, 22)
        Me.uxMenuModulosEconomicos.Tag = "Billetes16"
        Me.uxMenuModulosEconomicos.Text = "Módulos económicos"
        '
        'uxMenuConfiguracionAccionesFormativas
        '
        Me.uxMenuConfiguracionAccionesFormativas.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuTiposAccionesFormativas, Me.uxMenuTiposEstados, Me.uxMenuTiposModalidades, Me.uxMenuTiposNivel})
        Me.uxMenuConfiguracionAccionesFormativas.Name = "uxMenuConfiguracionAccionesFormativas"
        Me.uxMenuConfiguracionAccionesFormativas.Size = New System.Drawing.Size(171, 22)
        Me.uxMenuConfiguracionAccionesFormativas.Tag = "Proyecto16"
        Me.uxMenuConfiguracionAccionesFormativas.Text = "Configuración"
        '
        'uxMenuTiposAccionesFormativas
        '
        Me.uxMenuTiposAccionesFormativas.Name = "uxMenuTiposAccionesFormativas"
        Me.uxMenuTiposAccionesFormativas.Size = New System.Drawing.Size(212, 22)
        Me.uxMenuTiposAccionesFormativas.Tag = "Proyecto16"
        Me.uxMenuTiposAccionesFormativas.Text = "Tipos de acciones formativas"
        '
        'uxMenuTiposEstados
        '
        Me.uxMenuTiposEstados.Name = "uxMenuTiposEstados"
        Me.uxMenuTiposEstados.Size = New System.Drawing.Size(212, 22)
        Me.uxMenuTiposEstados.Tag = "Varios16"
        Me.uxMenuTiposEstados.Text = "Estados"
        '
        'uxMenuTiposModalidades
        '
        Me.uxMenuTiposModalidades.Name = "uxMenuTiposModalidades"
        Me.uxMenuTiposModalidades.Size = New System.Drawing.Size(212, 22)
        Me.uxMenuTiposModalidades.Tag = "Stock16"
        Me.uxMenuTiposModalidades.Text = "Modalidades"
        '
        'uxMenuTiposNivel
        '
        Me.uxMenuTiposNivel.Name = "uxMenuTiposNivel"
        Me.uxMenuTiposNivel.Size = New System.Drawing.Size(212, 22)
        Me.uxMenuTiposNivel.Tag = "Grupos16"
        Me.uxMenuTiposNivel.Text = "Niveles"
        '
        'uxMenuCursos1
        '
        Me.uxMenuCursos1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuCursos, Me.uxMenuAlumnosCursos, Me.uxMenuDocentesCursos, Me.uxMenuDocumentacion1, Me.uxMenuDocumentosDiplomasMateriales, Me.uxMenuConfiguracionCursos, Me.uxMenuLlamadas1, Me.uxMenuIncidencias1, Me.uxMenuGestionBonos})
        Me.uxMenuCursos1.Name = "uxMenuCursos1"
        Me.uxMenuCursos1.Size = New System.Drawing.Size(170, 22)
        Me.uxMenuCursos1.Tag = "Manual16"
        Me.uxMenuCursos1.Text = "Cursos"
        '
        'uxMenuCursos
        '
        Me.uxMenuCursos.Name = "uxMenuCursos"
        Me.uxMenuCursos.Size = New System.Drawing.Size(242, 22)
        Me.uxMenuCursos.Tag = "Manual16"
        Me.uxMenuCursos.Text = "Cursos"
        '
        'uxMenuAlumnosCursos
        '
        Me.uxMenuAlumnosCursos.Name = "uxMenuAlumnosCursos"
        Me.uxMenuAlumnosCursos.Size = New System.Drawing.Size(242, 22)
        Me.uxMenuAlumnosCursos.Tag = "Grupos16"
        Me.uxMenuAlumnosCursos.Text = "Alumnos de cursos"
        '
        'uxMenuDocentesCursos
        '
        Me.uxMenuDocentesCursos.Name = "uxMenuDocentesCursos"
        Me.uxMenuDocentesCursos.Size = New System.Drawing.Size(242, 22)
        Me.uxMenuDocentesCursos.Tag = "Grupos16"
        Me.uxMenuDocentesCursos.Text = "Docentes de cursos"
        '
        'uxMenuDocumentacion1
        '
        Me.uxMenuDocumentacion1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuDocumentacionCursos, Me.uxMenuDocumentacionAlumnos})
        Me.uxMenuDocumentacion1.Name = "uxMenuDocumentacion1"
        Me.uxMenuDocumentacion1.Size = New System.Drawing.Size(242, 22)
        Me.uxMenuDocumentacion1.Tag = "CarpetaAzul16"
        Me.uxMenuDocumentacion1.Text = "Documentación"
        '
        'uxMenuDocumentacionCursos
        '
        Me.uxMenuDocumentacionCursos.Name = "uxMenuDocumentacionCursos"
        Me.uxMenuDocumentacionCursos.Size = New System.Drawing.Size(204, 22)
        Me.uxMenuDocumentacionCursos.Tag = "CarpetaAzulLupa16"
        Me.uxMenuDocumentacionCursos.Text = "Documentación de cursos"
        '
        'uxMenuDocumentacionAlumnos
        '
        Me.uxMenuDocumentacionAlumnos.Name = "uxMenuDocumentacionAlumnos"
        Me.uxMenuDocumentacionAlumnos.Size = New System.Drawing.Size(204, 22)
        Me.uxMenuDocumentacionAlumnos.Tag = "Hoja16"
        Me.uxMenuDocumentacionAlumnos.Text = "Documentación de alumnos"
        '
        'uxMenuDocumentosDiplomasMateriales
        '
        Me.uxMenuDocumentosDiplomasMateriales.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuImpresionDocumentosMateriales, Me.uxMenuImpresionDiplomas, Me.uxMenuEnviosMaterial})
        Me.uxMenuDocumentosDiplomasMateriales.Name = "uxMenuDocumentosDiplomasMateriales"
        Me.uxMenuDocumentosDiplomasMateriales.Size = New System.Drawing.Size(242, 22)
        Me.uxMenuDocumentosDiplomasMateriales.Tag = "Imprimir16"
        Me.uxMenuDocumentosDiplomasMateriales.Text = "Documentos, diplomas y materiales"
        '
        'uxMenuImpresionDocumentosMateriales
        '
        Me.uxMenuImpresionDocumentosMateriales.Name = "uxMenuImpresionDocumentosMateriales"
        Me.uxMenuImpresionDocumentosMateriales.Size = New System.Drawing.Size(294, 22)
        Me.uxMenuImpresionDocumentosMateriales.Tag = "Imprimir16"
        Me.uxMenuImpresionDocumentosMateriales.Text = "Impresión / envío de documentos y materiales"
        '
        'uxMenuImpresionDiplomas
        '
        Me.uxMenuImpresionDiplomas.Name = "uxMenuImpresionDiplomas"
        Me.uxMenuImpresionDiplomas.Size = New System.Drawing.Size(294, 22)
        Me.uxMenuImpresionDiplomas.Tag = "Imprimir16"
        Me.uxMenuImpresionDiplomas.Text = "Impresión / envío de diplomas"
        '
        'uxMenuEnviosMaterial
        '
        Me.uxMenuEnviosMaterial.Name = "uxMenuEnviosMaterial"
        Me.uxMenuEnviosMaterial.Size = New System.Drawing.Size(294, 22)
        Me.uxMenuEnviosMaterial.Tag = "Material16"
        Me.uxMenuEnviosMaterial.Text = "Envíos de material"
        '
        'uxMenuConfiguracionCursos
        '
        Me.uxMenuConfiguracionCursos.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuTiposEstudios, Me.uxMenuTiposCategoriasProfesionales, Me.uxMenuTiposAreaFuncional, Me.uxMenuTiposGruposCotizacion, Me.uxMenuEstadosInspecciones})
        Me.uxMenuConfiguracionCursos.Name = "uxMenuConfiguracionCursos"
        Me.uxMenuConfiguracionCursos.Size = New System.Drawing.Size(242, 22)
        Me.uxMenuConfiguracionCursos.Tag = "Manual16"
        Me.uxMenuConfiguracionCursos.Text = "Configuración"
        '
        'uxMenuTiposEstudios
        '
        Me.uxMenuTiposEstudios.Name = "uxMenuTiposEstudios"
        Me.uxMenuTiposEstudios.Size = New System.Drawing.Size(206, 22)
        Me.uxMenuTiposEstudios.Tag = "Pizarra16"
        Me.uxMenuTiposEstudios.Text = "Estudios"
        '
        'uxMenuTiposCategoriasProfesionales
        '
        Me.uxMenuTiposCategoriasProfesionales.Name = "uxMenuTiposCategoriasProfesionales"
        Me.uxMenuTiposCategoriasProfesionales.Size = New System.Drawing.Size(206, 22)
        Me.uxMenuTiposCategoriasProfesionales.Tag = "CarpetaGris16"
        Me.uxMenuTiposCategoriasProfesionales.Text = "Categorías profesionales"
        '
        'uxMenuTiposAreaFuncional
        '
        Me.uxMenuTiposAreaFuncional.Name = "uxMenuTiposAreaFuncional"
        Me.uxMenuTiposAreaFuncional.Size = New System.Drawing.Size(206, 22)
        Me.uxMenuTiposAreaFuncional.Tag = "CarpetaAmarilla16"
        Me.uxMenuTiposAreaFuncional.Text = "Área funcional"
        '
        'uxMenuTiposGruposCotizacion
        '
        Me.uxMenuTiposGruposCotizacion.Name = "uxMenuTiposGruposCotizacion"
        Me.uxMenuTiposGruposCotizacion.Size = New System.Drawing.Size(206, 22)
        Me.uxMenuTiposGruposCotizacion.Tag = "Grupos16"
        Me.uxMenuTiposGruposCotizacion.Text = "Grupos de cotización"
        '
        'uxMenuEstadosInspecciones
        '
        Me.uxMenuEstadosInspecciones.Name = "uxMenuEstadosInspecciones"
        Me.uxMenuEstadosInspecciones.Size = New System.Drawing.Size(206, 22)
        Me.uxMenuEstadosInspecciones.Tag = "Albaran16"
        Me.uxMenuEstadosInspecciones.Text = "Estados de las inspecciones"
        '
        'uxMenuLlamadas1
        '
        Me.uxMenuLlamadas1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuLlamadas, Me.uxMenuConfiguracionLlamadas})
        Me.uxMenuLlamadas1.Name = "uxMenuLlamadas1"
        Me.uxMenuLlamadas1.Size = New System.Drawing.Size(242, 22)
        Me.uxMenuLlamadas1.Tag = "Llamada16"
        Me.uxMenuLlamadas1.Text = "Llamadas"
        '
        'uxMenuLlamadas
        '
        Me.uxMenuLlamadas.Name = "uxMenuLlamadas"
        Me.uxMenuLlamadas.Size = New System.Drawing.Size(140, 22)
        Me.uxMenuLlamadas.Tag = "Llamada16"
        Me.uxMenuLlamadas.Text = "Llamadas"
        '
        'uxMenuConfiguracionLlamadas
        '
        Me.uxMenuConfiguracionLlamadas.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuTiposLlamadas})
        Me.uxMenuConfiguracionLlamadas.Name = "uxMenuConfiguracionLlamadas"
        Me.uxMenuConfiguracionLlamadas.Size = New System.Drawing.Size(140, 22)
        Me.uxMenuConfiguracionLlamadas.Tag = "Llamada16"
        Me.uxMenuConfiguracionLlamadas.Text = "Configuración"
        '
        'uxMenuTiposLlamadas
        '
        Me.uxMenuTiposLlamadas.Name = "uxMenuTiposLlamadas"
        Me.uxMenuTiposLlamadas.Size = New System.Drawing.Size(158, 22)
        Me.uxMenuTiposLlamadas.Tag = "Varios16"
        Me.uxMenuTiposLlamadas.Text = "Tipos de llamadas"
        '
        'uxMenuIncidencias1
        '
        Me.uxMenuIncidencias1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuIncidencias, Me.uxMenuIncidenciasCursos, Me.uxMenuIncidenciasAlumnosCursos, Me.uxMenuIncidenciasDocentesCursos, Me.uxMenuConfiguracionIncidencias})
        Me.uxMenuIncidencias1.Name = "uxMenuIncidencias1"
        Me.uxMenuIncidencias1.Size = New System.Drawing.Size(242, 22)
        Me.uxMenuIncidencias1.Tag = "AtencionVerde16"
        Me.uxMenuIncidencias1.Text = "Incidencias"
        '
        'uxMenuIncidencias
        '
        Me.uxMenuIncidencias.Name = "uxMenuIncidencias"
        Me.uxMenuIncidencias.Size = New System.Drawing.Size(238, 22)
        Me.uxMenuIncidencias.Tag = "AtencionVerde16"
        Me.uxMenuIncidencias.Text = "Incidencias"
        '
        'uxMenuIncidenciasCursos
        '
        Me.uxMenuIncidenciasCursos.Name = "uxMenuIncidenciasCursos"
        Me.uxMenuIncidenciasCursos.Size = New System.Drawing.Size(238, 22)
        Me.uxMenuIncidenciasCursos.Tag = "AtencionVerde16"
        Me.uxMenuIncidenciasCursos.Text = "Incidencias de cursos"
        '
        'uxMenuIncidenciasAlumnosCursos
        '
        Me.uxMenuIncidenciasAlumnosCursos.Name = "uxMenuIncidenciasAlumnosCursos"
        Me.uxMenuIncidenciasAlumnosCursos.Size = New System.Drawing.Size(238, 22)
        Me.uxMenuIncidenciasAlumnosCursos.Tag = "AtencionVerde16"
        Me.uxMenuIncidenciasAlumnosCursos.Text = "Incidencias de alumnos de cursos"
        '
        'uxMenuIncidenciasDocentesCursos
        '
        Me.uxMenuIncidenciasDocentesCursos.Name = "uxMenuIncidenciasDocentesCursos"
        Me.uxMenuIncidenciasDocentesCursos.Size = New System.Drawing.Size(238, 22)
        Me.uxMenuIncidenciasDocentesCursos.Tag = "AtencionVerde16"
        Me.uxMenuIncidenciasDocentesCursos.Text = "Incidencias de docentes de cursos"
        '
        'uxMenuConfiguracionIncidencias
        '
        Me.uxMenuConfiguracionIncidencias.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuTiposIncidencias})
        Me.uxMenuConfiguracionIncidencias.Name = "uxMenuConfiguracionIncidencias"
        Me.uxMenuConfiguracionIncidencias.Size = New System.Drawing.Size(238, 22)
        Me.uxMenuConfiguracionIncidencias.Tag = "AtencionVerde16"
        Me.uxMenuConfiguracionIncidencias.Text = "Configuración"
        '
        'uxMenuTiposIncidencias
        '
        Me.uxMenuTiposIncidencias.Name = "uxMenuTiposIncidencias"
        Me.uxMenuTiposIncidencias.Size = New System.Drawing.Size(168, 22)
        Me.uxMenuTiposIncidencias.Tag = "AtencionVerde16"
        Me.uxMenuTiposIncidencias.Text = "Tipos de incidencias"
        '
        'uxMenuGestionBonos
        '
        Me.uxMenuGestionBonos.Name = "uxMenuGestionBonos"
        Me.uxMenuGestionBonos.Size = New System.Drawing.Size(242, 22)
        Me.uxMenuGestionBonos.Tag = "Ticket16"
        Me.uxMenuGestionBonos.Text = "Gestión de Bonos Cursos CLUB"
        '
        'uxMenuFacturacion1
        '
        Me.uxMenuFacturacion1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuFacturacion})
        Me.uxMenuFacturacion1.Name = "uxMenuFacturacion1"
        Me.uxMenuFacturacion1.Size = New System.Drawing.Size(170, 22)
        Me.uxMenuFacturacion1.Tag = "Dinero16"
        Me.uxMenuFacturacion1.Text = "Facturación"
        '
        'uxMenuFacturacion
        '
        Me.uxMenuFacturacion.Name = "uxMenuFacturacion"
        Me.uxMenuFacturacion.Size = New System.Drawing.Size(130, 22)
        Me.uxMenuFacturacion.Tag = "Dinero16"
        Me.uxMenuFacturacion.Text = "Facturación"
        '
        'uxMenuAlertas1
        '
        Me.uxMenuAlertas1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuAlertas, Me.uxMenuConfiguracionAlertas})
        Me.uxMenuAlertas1.Name = "uxMenuAlertas1"
        Me.uxMenuAlertas1.Size = New System.Drawing.Size(170, 22)
        Me.uxMenuAlertas1.Tag = "Atencion16"
        Me.uxMenuAlertas1.Text = "Alertas"
        '
        'uxMenuAlertas
        '
        Me.uxMenuAlertas.Name = "uxMenuAlertas"
        Me.uxMenuAlertas.Size = New System.Drawing.Size(140, 22)
        Me.uxMenuAlertas.Tag = "Atencion16"
        Me.uxMenuAlertas.Text = "Alertas"
        '
        'uxMenuConfiguracionAlertas
        '
        Me.uxMenuConfiguracionAlertas.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuTiposAlertas, Me.uxMenuTiposMedio})
        Me.uxMenuConfiguracionAlertas.Name = "uxMenuConfiguracionAlertas"
        Me.uxMenuConfiguracionAlertas.Size = New System.Drawing.Size(140, 22)
        Me.uxMenuConfiguracionAlertas.Tag = "Atencion16"
        Me.uxMenuConfiguracionAlertas.Text = "Configuración"
        '
        'uxMenuTiposAlertas
        '
        Me.uxMenuTiposAlertas.Name = "uxMenuTiposAlertas"
        Me.uxMenuTiposAlertas.Size = New System.Drawing.Size(150, 22)
        Me.uxMenuTiposAlertas.Tag = "Atencion16"
        Me.uxMenuTiposAlertas.Text = "Tipos de alertas"
        '
        'uxMenuTiposMedio
        '
        Me.uxMenuTiposMedio.Name = "uxMenuTiposMedio"
        Me.uxMenuTiposMedio.Size = New System.Drawing.Size(150, 22)
        Me.uxMenuTiposMedio.Tag = "Fax16"
        Me.uxMenuTiposMedio.Text = "Tipos de medio"
        '
        'uxMenuDocumentos
        '
        Me.uxMenuDocumentos.Name = "uxMenuDocumentos"
        Me.uxMenuDocumentos.Size = New System.Drawing.Size(170, 22)
        Me.uxMenuDocumentos.Tag = "CarpetaAzul16"
        Me.uxMenuDocumentos.Text = "Documentos"
        '
        'uxMenuDocumentacion
        '
        Me.uxMenuDocumentacion.Name = "uxMenuDocumentacion"
        Me.uxMenuDocumentacion.Size = New System.Drawing.Size(170, 22)
        Me.uxMenuDocumentacion.Tag = "CarpetaAzul16"
        Me.uxMenuDocumentacion.Text = "Documentación"
        '
        'uxMenuDiplomas
        '
        Me.uxMenuDiplomas.Name = "uxMenuDiplomas"
        Me.uxMenuDiplomas.Size = New System.Drawing.Size(170, 22)
        Me.uxMenuDiplomas.Tag = "CarpetaAzul16"
        Me.uxMenuDiplomas.Text = "Diplomas"
        '
        'uxMenuLatam
        '
        Me.uxMenuLatam.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuCatalogo, Me.uxMenuConvocatoriasLatam, Me.uxMenuPreinscriptoresLatam})
        Me.uxMenuLatam.Name = "uxMenuLatam"
        Me.uxMenuLatam.Size = New System.Drawing.Size(48, 17)
        Me.uxMenuLatam.Text = "Latam"
        '
        'uxMenuCatalogo
        '
        Me.uxMenuCatalogo.Name = "uxMenuCatalogo"
        Me.uxMenuCatalogo.Size = New System.Drawing.Size(145, 22)
        Me.uxMenuCatalogo.Tag = "Proyecto16"
        Me.uxMenuCatalogo.Text = "Catálogo"
        '
        'uxMenuConvocatoriasLatam
        '
        Me.uxMenuConvocatoriasLatam.Name = "uxMenuConvocatoriasLatam"
        Me.uxMenuConvocatoriasLatam.Size = New System.Drawing.Size(145, 22)
        Me.uxMenuConvocatoriasLatam.Tag = "Calendario16"
        Me.uxMenuConvocatoriasLatam.Text = "Convocatorias"
        '
        'uxMenuPreinscriptoresLatam
        '
        Me.uxMenuPreinscriptoresLatam.Name = "uxMenuPreinscriptoresLatam"
        Me.uxMenuPreinscriptoresLatam.Size = New System.Drawing.Size(145, 22)
        Me.uxMenuPreinscriptoresLatam.Tag = "Cliente16"
        Me.uxMenuPreinscriptoresLatam.Text = "Preinscriptores"
        '
        'uxMenuEncuestas1
        '
        Me.uxMenuEncuestas1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuEncuestas, Me.uxMenuDetalleEncuestasCursos})
        Me.uxMenuEncuestas1.Name = "uxMenuEncuestas1"
        Me.uxMenuEncuestas1.Size = New System.Drawing.Size(68, 17)
        Me.uxMenuEncuestas1.Text = "Encuestas"
        '
        'uxMenuEncuestas
        '
        Me.uxMenuEncuestas.Name = "uxMenuEncuestas"
        Me.uxMenuEncuestas.Size = New System.Drawing.Size(223, 22)
        Me.uxMenuEncuestas.Tag = "MarcarPortapapeles16"
        Me.uxMenuEncuestas.Text = "Encuestas"
        '
        'uxMenuDetalleEncuestasCursos
        '
        Me.uxMenuDetalleEncuestasCursos.Name = "uxMenuDetalleEncuestasCursos"
        Me.uxMenuDetalleEncuestasCursos.Size = New System.Drawing.Size(223, 22)
        Me.uxMenuDetalleEncuestasCursos.Tag = "CheckBoxes16"
        Me.uxMenuDetalleEncuestasCursos.Text = "Detalle de encuestas de cursos"
        '
        'uxMenuVentana
        '
        Me.uxMenuVentana.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuCambiarFondo, Me.uxMenuCascada, Me.uxMenuMosaicoHorizontal, Me.uxMenuMosaicoVertical, Me.uxMenuOrdenarIconos})
        Me.uxMenuVentana.Name = "uxMenuVentana"
        Me.uxMenuVentana.Size = New System.Drawing.Size(59, 17)
        Me.uxMenuVentana.Text = "Ventana"
        '
        'uxMenuCambiarFondo
        '
        Me.uxMenuCambiarFondo.Name = "uxMenuCambiarFondo"
        Me.uxMenuCambiarFondo.Size = New System.Drawing.Size(162, 22)
        Me.uxMenuCambiarFondo.Tag = "Fondo16"
        Me.uxMenuCambiarFondo.Text = "Cambiar fondo"
        '
        'uxMenuCascada
        '
        Me.uxMenuCascada.Name = "uxMenuCascada"
        Me.uxMenuCascada.Size = New System.Drawing.Size(162, 22)
        Me.uxMenuCascada.Tag = "Cascada16"
        Me.uxMenuCascada.Text = "Cascada"
        '
        'uxMenuMosaicoHorizontal
        '
        Me.uxMenuMosaicoHorizontal.Name = "uxMenuMosaicoHorizontal"
        Me.uxMenuMosaicoHorizontal.Size = New System.Drawing.Size(162, 22)
        Me.uxMenuMosaicoHorizontal.Tag = "MosaicoHorizontal16"
        Me.uxMenuMosaicoHorizontal.Text = "Mosaico horizontal"
        '
        'uxMenuMosaicoVertical
        '
        Me.uxMenuMosaicoVertical.Name = "uxMenuMosaicoVertical"
        Me.uxMenuMosaicoVertical.Size = New System.Drawing.Size(162, 22)
        Me.uxMenuMosaicoVertical.Tag = "MosaicoVertical16"
        Me.uxMenuMosaicoVertical.Text = "Mosaico vertical"
        '
        'uxMenuOrdenarIconos
        '
        Me.uxMenuOrdenarIconos.Name = "uxMenuOrdenarIconos"
        Me.uxMenuOrdenarIconos.Size = New System.Drawing.Size(162, 22)
        Me.uxMenuOrdenarIconos.Tag = "OrdenarIconos16"
        Me.uxMenuOrdenarIconos.Text = "Ordenar iconos"
        '
        'uxMenuAyuda
        '
        Me.uxMenuAyuda.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuConfigurarConexion, Me.uxMenuActualizarPrograma, Me.uxMenuControlVersiones, Me.uxMenuManualesAplicacion, Me.uxMenuAyuda1, Me.uxMenuAcercaDe})
        Me.uxMenuAyuda.Name = "uxMenuAyuda"
        Me.uxMenuAyuda.Size = New System.Drawing.Size(50, 17)
        Me.uxMenuAyuda.Text = "Ayuda"
        '
        'uxMenuConfigurarConexion
        '
        Me.uxMenuConfigurarConexion.Name = "uxMenuConfigurarConexion"
        Me.uxMenuConfigurarConexion.Size = New System.Drawing.Size(173, 22)
        Me.uxMenuConfigurarConexion.Tag = "Conectar16"
        Me.uxMenuConfigurarConexion.Text = "Configurar conexión"
        '
        'uxMenuActualizarPrograma
        '
        Me.uxMenuActualizarPrograma.Name = "uxMenuActualizarPrograma"
        Me.uxMenuActualizarPrograma.Size = New System.Drawing.Size(173, 22)
        Me.uxMenuActualizarPrograma.Tag = "Refrescar16"
        Me.uxMenuActualizarPrograma.Text = "Actualizar programa"
        '
        'uxMenuControlVersiones
        '
        Me.uxMenuControlVersiones.Name = "uxMenuControlVersiones"
        Me.uxMenuControlVersiones.Size = New System.Drawing.Size(173, 22)
        Me.uxMenuControlVersiones.Tag = "Proyecto16"
        Me.uxMenuControlVersiones.Text = "Control de versiones"
        '
        'uxMenuManualesAplicacion
        '
        Me.uxMenuManualesAplicacion.Name = "uxMenuManualesAplicacion"
        Me.uxMenuManualesAplicacion.Size = New System.Drawing.Size(173, 22)
        Me.uxMenuManualesAplicacion.Tag = "Hoja16"
        Me.uxMenuManualesAplicacion.Text = "Manuales aplicación"
        '
        'uxMenuAyuda1
        '
        Me.uxMenuAyuda1.Name = "uxMenuAyuda1"
        Me.uxMenuAyuda1.Size = New System.Drawing.Size(173, 22)
        Me.uxMenuAyuda1.Tag = "AyudaGeneral16"
        Me.uxMenuAyuda1.Text = "Ayuda del programa"
        '
        'uxMenuAcercaDe
        '
        Me.uxMenuAcercaDe.Name = "uxMenuAcercaDe"
        Me.uxMenuAcercaDe.Size = New System.Drawing.Size(173, 22)
        Me.uxMenuAcercaDe.Tag = "Informacion16"
        Me.uxMenuAcercaDe.Text = "Acerca de"
        '
        'uxMenuGalvara
        '
        Me.uxMenuGalvara.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuEditorSeguridad})
        Me.uxMenuGalvara.Name = "uxMenuGalvara"
        Me.uxMenuGalvara.Size = New System.Drawing.Size(50, 17)
        Me.uxMenuGalvara.Text = "Inteco"
        '
        'uxMenuEditorSeguridad
        '
        Me.uxMenuEditorSeguridad.Name = "uxMenuEditorSeguridad"
        Me.uxMenuEditorSeguridad.Size = New System.Drawing.Size(167, 22)
        Me.uxMenuEditorSeguridad.Text = "Editor de seguridad"
        '
        'uxStatusStrip
        '
        Me.uxStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxStatusLabelServidor, Me.uxStatusLabelUsuario, Me.uxStatusLabelAvisos})
        Me.uxStatusStrip.Location = New System.Drawing.Point(0, 712)
        Me.uxStatusStrip.Name = "uxStatusStrip"
        Me.uxStatusStrip.Size = New System.Drawing.Size(1016, 22)
        Me.uxStatusStrip.TabIndex = 1
        Me.uxStatusStrip.Text = "StatusStripPrincipal"
        '
        'uxStatusLabelServidor
        '
        Me.uxStatusLabelServidor.AutoSize = False
        Me.uxStatusLabelServidor.AutoToolTip = True
        Me.uxStatusLabelServidor.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.uxStatusLabelServidor.DoubleClickEnabled = True
        Me.uxStatusLabelServidor.Name = "uxStatusLabelServidor"
        Me.uxStatusLabelServidor.Size = New System.Drawing.Size(250, 17)
        Me.uxStatusLabelServidor.Text = "Conectado a:"
        Me.uxStatusLabelServidor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'uxStatusLabelUsuario
        '
        Me.uxStatusLabelUsuario.AutoSize = False
        Me.uxStatusLabelUsuario.AutoToolTip = True
        Me.uxStatusLabelUsuario.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.uxStatusLabelUsuario.Name = "uxStatusLabelUsuario"
        Me.uxStatusLabelUsuario.Size = New System.Drawing.Size(250, 17)
        Me.uxStatusLabelUsuario.Text = "Conectado como:"
        Me.uxStatusLabelUsuario.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'uxStatusLabelAvisos
        '
        Me.uxStatusLabelAvisos.AutoToolTip = True
        Me.uxStatusLabelAvisos.Name = "uxStatusLabelAvisos"
        Me.uxStatusLabelAvisos.Size = New System.Drawing.Size(501, 17)
        Me.uxStatusLabelAvisos.Spring = True
        Me.uxStatusLabelAvisos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'uxBarraVentanasAbiertas
        '
        Me.uxBarraVentanasAbiertas.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.uxBarraVentanasAbiertas.Location = New System.Drawing.Point(0, 21)
        Me.uxBarraVentanasAbiertas.Name = "uxBarraVentanasAbiertas"
        Me.uxBarraVentanasAbiertas.Size = New System.Drawing.Size(1016, 25)
        Me.uxBarraVentanasAbiertas.TabIndex = 3
        Me.uxBarraVentanasAbiertas.Text = "BarraVentanasAbiertas1"
        '
        'PlataformasElearningToolStripMenuItem1
        '
        Me.PlataformasElearningToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.uxMenuPePlataformasElearning, Me.uxMenuPeInstanciasPlataformasElearning, Me.uxMenuPeUsuarios})
        Me.PlataformasElearningToolStripMenuItem1.Name = "PlataformasElearningToolStripMenuItem1"
        Me.PlataformasElearningToolStripMenuItem1.Size = New System.Drawing.Size(127, 17)
        Me.PlataformasElearningToolStripMenuItem1.Text = "Plataformas e-learning"
        '
        'uxMenuPePlataformasElearning
        '
        Me.uxMenuPePlataformasElearning.Name = "uxMenuPePlataformasElearning"
        Me.uxMenuPePlataformasElearning.Size = New System.Drawing.Size(249, 22)
        Me.uxMenuPePlataformasElearning.Tag = "Libros16"
        Me.uxMenuPePlataformasElearning.Text = "Plataformas e-learning"
        '
        'uxMenuPeInstanciasPlataformasElearning
        '
        Me.uxMenuPeInstanciasPlataformasElearning.Name = "uxMenuPeInstanciasPlataformasElearning"
        Me.uxMenuPeInstanciasPlataformasElearning.Size = New System.Drawing.Size(249, 22)
        Me.uxMenuPeInstanciasPlataformasElearning.Tag = "Libros16"
        Me.uxMenuPeInstanciasPlataformasElearning.Text = "Instancias de plataformas e-learning"
        '
        'uxMenuPeUsuarios
        '
        Me.uxMenuPeUsuarios.Name = "uxMenuPeUsuarios"
        Me.uxMenuPeUsuarios.Size = New System.Drawing.Size(249, 22)
        Me.uxMenuPeUsuarios.Tag = "Libros16"
        Me.uxMenuPeUsuarios.Text = "Usuarios"
        '
        'PrincipalForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxBarraVentanasAbiertas)
        Me.Controls.Add(Me.uxStatusStrip)
        Me.Controls.Add(Me.uxMenuStrip)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.uxMenuStrip
        Me.MenuAcercaDe = Me.uxMenuAcercaDe
        Me.MenuActualizarPrograma = Me.uxMenuActualizarPrograma
        Me.MenuAyudaPrograma = Me.uxMenuAyuda1
        Me.MenuCambiarContrasena = Me.uxMenuCambiarContrasena
        Me.MenuCambiarFondo = Me.uxMenuCambiarFondo
        Me.MenuCascada = Me.uxMenuCascada
        Me.MenuConfigurarConexion = Me.uxMenuConfigurarConexion
        Me.MenuInteco = Me.uxMenuGalvara
        Me.MenuMosaicoHorizontal = Me.uxMenuMosaicoHorizontal
        Me.MenuMosaicoVertical = Me.uxMenuMosaicoVertical
        Me.MenuOrdenar = Me.uxMenuOrdenarIconos
        Me.MenuSalir = Me.uxMenuSalir
        Me.MenuStrip = Me.uxMenuStrip
        Me.Name = "PrincipalForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusLabelAvisos = Me.uxStatusLabelAvisos
        Me.StatusLabelServidor = Me.uxStatusLabelServidor
        Me.StatusLabelUsuario = Me.uxStatusLabelUsuario
        Me.StatusStrip = Me.uxStatusStrip
        Me.Text = "Sophia"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.uxMenuStrip.ResumeLayout(False)
        Me.uxMenuStrip.PerformLayout()
        Me.uxStatusStrip.ResumeLayout(False)
        Me.uxStatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
