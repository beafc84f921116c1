' Serves as the main MDI window of the training-management application, built on the shared
' GalvaraFormPrincipal base. At startup it adds a Tareas label to the shared tool container. It
' also answers the base class's requests: it maps form names to new form instances, supplies its
' own about, password, remote-update and connection dialogs, and decides whether the signed-in
' user is the master user. Most of the file is menu handlers that follow one pattern: create a new
' child form, set its mode or parameters, attach it to an MDI parent and call Show. A few handlers
' first read configuration rows through stored procedures.
Imports Recursos
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.Datos
Imports Recursos.Comun
Imports Recursos.Comun.Informes
Imports RecursosFE.ComunFE

Partial Public Class PrincipalForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormPrincipal

    ''' <summary>
    ''' The base initialization runs first and the Tareas label is added after it. The label
    ''' receives a TareasForm instance that is created once, at this point, not on each use.
    ''' </summary>
    Public Overrides Sub Inicializacion()
        MyBase.Inicializacion()

        '-- Tareas
        GLOBAL_ContenedorHerramientas.AnadirEtiqueta("Tareas", "Internet16", Color.NavajoWhite, EstiloPersonalizadoAplicacion.ColorFondoLabelVertical, True, New TareasForm)

    End Sub

    ''' <summary>
    ''' Returns a fresh form for a name string by exact match on the Case labels. Several names map
    ''' to forms in other namespaces, and one name maps to a form with a different name. Forms built
    ''' here get no mode, Tag or parameters, unlike the ones the menu handlers open.
    ''' </summary>
    Public Overrides Function CogeInstanciaFormulario(ByVal typeName As String) As System.Windows.Forms.Form

        Select Case typeName

            '-- CLIENTES

            Case "ClientesForm"

                Return New ClientesForm

            Case "ClientesAgrupacionForm"

                Return New ClientesAgrupacionForm

            Case "AgrupacionesForm"

                Return New AgrupacionesForm

            Case "ClasificacionContactosForm"

                Return New ClasificacionContactosForm

            Case "ContactosForm"

                Return New ContactosForm

            Case "ClientesDatosFTFEWebForm"

                Return New ClientesDatosFTFEWebForm

            '-- DELEGACIONES

            Case "DelegacionesForm"

                Return New DelegacionesForm

            '-- CONSULTORES

            Case "ConsultoresForm"

                Return New ConsultoresForm

            '-- ENTIDADES IMPARTIDORAS

            Case "EntidadesImpartidorasForm"

                Return New EntidadesImpartidorasForm

            Case "LugaresImparticionForm"

                Return New LugaresImparticionForm

            '-- PRESUPUESTOS

            Case "PresupuestosForm"

                Return New PresupuestosForm

            Case "PartidasForm"

                Return New PartidasForm

            '-- ACCIONES FORMATIVAS

            Case "AccionesFormativasForm"

                Return New AccionesFormativasForm

            Case "TiposForm"

                ' This TiposForm has no IdTipoDefinicion, Tag or Text set, whereas every TiposForm
                ' opened from a menu gets all three.
                Return New TiposForm


            '-- CURSOS

            Case "CursosForm"

                Return New CursosForm

            '-- FACTURACION

            Case "FacturacionForm"

                Return New FacturacionForm

            '-- DOCUMENTOS

            Case "DocumentosForm"

                Return New DocumentosForm

            '-- DOCUMENTACION

            Case "DocumentacionForm"

                Return New DocumentacionForm

            Case "DocumentacionAlumnosForm"

                ' DocumentacionAlumnosForm has no form of its own. It yields the same
                ' AlumnosCursosForm type as the AlumnosCursosForm case below.
                Return New AlumnosCursosForm

            '-- ALUMNOS

            Case "AlumnosCursosForm"

                Return New AlumnosCursosForm

            '-- COSTES

            '-- Inicio Modificacion 31.5.0.0
            Case "CosteMedioHorasForm"

                Return New CosteMedioHorasForm
                '-- Fin Modificacion 31.5.0.0

            '-- TUTORES Y PROFESORES

            Case "DocentesCursosForm"

                Return New DocentesCursosForm

            '-- ALUMNOS

            Case "AlumnosForm"

                Return New AlumnosForm

            Case "IncidenciasForm"

                Return New IncidenciasForm


            '-- PROGRAMACION DE AVISOS

            Case "ProgramacionAvisosForm"

                Return New ProgramacionAvisosForm

            Case "AlertasForm"

                Return New AlertasForm

            Case "ProgramacionAvisosTiposForm"

                Return New ProgramacionAvisosTiposForm

            '-- Compras por internet

            Case "ComprasPorInternetForm"

                Return New ComprasPorInternetForm

            Case "ConvocatoriasWebForm"

                Return New ConvocatoriasWebForm

            '-<07/03/2012>
            Case "ArchivosForm"

                ' Name keys carry no namespace, so ArchivosForm and ArchivosTiposForm resolve to
                ' the General namespace versions.
                Return New General.ArchivosForm

            Case "ArchivosTiposForm"

                Return New General.ArchivosTiposForm


            Case "ConvocatoriasLatamForm"

                Return New ConvocatoriasLatamForm

            Case "GestionBonosForm"

                Return New GestionBonosForm

            'Inicio modificación 49.1.0.0
            Case "EncuestasForm"

                ' These two names resolve to forms in the CompartidoFormacionEmpresarial
                ' namespace.
                Return New CompartidoFormacionEmpresarial.EncuestasForm

            Case "ControlEncuestasDetalleCursosForm"

                Return New CompartidoFormacionEmpresarial.ControlEncuestasDetalleCursosForm
                'Fin modificación 49.1.0.0

            Case "PlataformasElearningForm"

                ' The e-learning platform forms also come from the General namespace.
                Return New General.PlataformasElearningForm

            Case "PlataformasElearningInstanciasForm"

                Return New General.PlataformasElearningInstanciasForm


        End Select

        ' Any name not listed above, including Nothing, ends here, so callers must handle a
        ' Nothing result.
        Return Nothing

    End Function


    ''' <summary>
    ''' True only when GLOBAL_UsuarioNombre is exactly "control" or "CONTROL". Under VB's default
    ''' binary string comparison, mixed case such as "Control" returns False.
    ''' </summary>
    Public Overrides Function ComprobarUsuarioMaestro() As Boolean

        If GLOBAL_UsuarioNombre <> "control" AndAlso GLOBAL_UsuarioNombre <> "CONTROL" Then Return False

        Return True

    End Function

    ''' <summary>
    ''' Empty override, so this form adds no work when the base class calls CerrarProcesos.
    ''' </summary>
    Public Overrides Sub CerrarProcesos()

    End Sub

    ''' <summary>
    ''' This and the three factory overrides below return a new application-specific dialog on every
    ''' call, each typed as the matching Galvara base dialog.
    ''' </summary>
    Public Overrides Function CogerFormularioAbout() As Recursos.Comun.ControlUX.GalvaraFormAbout
        Return New AboutForm
    End Function

    Public Overrides Function CogerFormularioCambiarContrasena() As Recursos.Comun.ControlUX.GalvaraFormCambiarContrasena
        Return New CambiarContrasenaForm
    End Function

    Public Overrides Function CogerFormularioAvisoActualizacionRemoto() As Recursos.Comun.ControlUX.GalvaraFormAvisoActualizacionRemoto
        Return New AvisoActualizacionRemotoForm
    End Function

    Public Overrides Function CogerFormularioConexion() As Recursos.Comun.ControlUX.GalvaraFormConexion
        Return New ConexionForm
    End Function

    ''' <summary>
    ''' Each click builds a new instance, so clicking again opens another window. MdiParent is set
    ''' before Show so the child opens inside this window.
    ''' </summary>
    Sub uxMenuClientes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuClientes.Click

        Dim frm As New ClientesForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    ''' <summary>
    ''' One TiposForm serves many catalogues. IdTipoDefinicion picks the catalogue, and Text copies
    ''' the menu item's caption so the window title matches the menu. The same pattern repeats in
    ''' every Tipos handler below, each with its own Tag string.
    ''' </summary>
    Sub uxMenuTiposClientes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuTiposClientes.Click

        Dim frm As New TiposForm
        frm.Tag = "Pizarra16"
        frm.IdTipoDefinicion = TipoDefinicion.TiposClientes
        frm.Text = uxMenuTiposClientes.Text
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuClientesAgrupaciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuClientesAgrupaciones.Click

        Dim frm As New ClientesAgrupacionForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuAgrupaciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuAgrupaciones.Click

        Dim frm As New AgrupacionesForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuClasificacionContactos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuClasificacionContactos.Click

        Dim frm As New ClasificacionContactosForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuContactos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuContactos.Click

        ' Opens General.ContactosForm, not the ContactosForm that CogeInstanciaFormulario returns
        ' for "ContactosForm". All of its Id properties are set before Show.
        Dim frm As New General.ContactosForm

        '-<21/06/2012> Añadidos estos parámetros al Form
        frm.IdTipoPropietario_Asociado = 11

        '-<21/09/2012> Modificado
        frm.IdTipoPropietarioArchivo = 79
        ' This form uses 2 for IdCampoEspecificoTipoPropietarioArchivosTipos, while the
        ' file-management handlers below use 6.
        frm.IdCampoEspecificoTipoPropietarioArchivosTipos = 2

        frm.IdCampoEspecificoTipoPropietario_Contactos = 1
        frm.IdCampoEspecificoTipoPropietario_TipoContacto = 3

        ' The parent is taken from GLOBAL_FormularioPrincipalInstancia rather than Me, as it is in
        ' the configuration handlers further down.
        frm.MdiParent = GLOBAL_FormularioPrincipalInstancia


        '-<05/11/2012> Se deben ver solo contactos del cliente
        frm.ConAgrupados = False

        frm.Show()

        ' Clearing the local variable does not close the form. It is already shown and held by its
        ' MDI parent.
        frm = Nothing

    End Sub

    Sub uxMenuDatosFTFE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuDatosFTFE.Click

        Dim frm As New ClientesDatosFTFEWebForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuCnae_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuCnae.Click

        Dim frm As New General.CnaeForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuCnaeGrupos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuCnaeGrupos.Click

        Dim frm As New General.CnaeGruposForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuCnaeAños_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuCnaeAños.Click

        Dim frm As New General.CnaeAñosForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuDelegaciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuDelegaciones.Click

        Dim frm As New DelegacionesForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuConsultores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuConsultores.Click

        Dim frm As New ConsultoresForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuEntidadesImpartidoras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuEntidadesImpartidoras.Click

        Dim frm As New EntidadesImpartidorasForm
        frm.MdiParent = Me
        frm.Show()

    End Sub


    Sub uxMenuPresupuestos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuPresupuestos.Click

        Dim frm As New PresupuestosForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuPartidasPresupuestos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuPartidasPresupuestos.Click

        Dim frm As New PartidasForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuTiposPartidas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuTiposPartidas.Click

        Dim frm As New TiposForm
        frm.Tag = "Agenda16"
        frm.IdTipoDefinicion = TipoDefinicion.PartidasImportes
        frm.Text = uxMenuTiposPartidas.Text
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuCosteMedioHoras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuCosteMedioHora.Click

        Dim frm As New CosteMedioHorasForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    ''' <summary>
    ''' Only this TiposForm sets MostrarNumeric to True; every other catalogue handler leaves it at
    ''' the form's default.
    ''' </summary>
    Sub uxMenuPorcentajeMargen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuPorcentajeMargen.Click

        Dim frm As New TiposForm
        frm.Tag = "Configurar16"
        frm.IdTipoDefinicion = TipoDefinicion.PorcentajeMargenContratado
        frm.MostrarNumeric = True
        frm.Text = uxMenuPorcentajeMargen.Text
        frm.MdiParent = Me
        frm.Show()

    End Sub

    ' Plataformas e-learning > Usuarios opens it too: the students list shows their platform user (UsuarioWeb, IdPlataformaAlumno).
    Sub uxMenuAlumnos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuAlumnos.Click, uxMenuPeUsuarios.Click

        Dim frm As New AlumnosForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuProgramacionAvisos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuProgramacionAvisos.Click

        Dim frm As New ProgramacionAvisosForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuProgramacionAvisosTipos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuProgramacionAvisosTipos.Click

        Dim frm As New ProgramacionAvisosTiposForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    ''' <summary>
    ''' Opens the general file manager with no owner filter. The destination path is read from
    ''' configuration before the form is shown.
    ''' </summary>
    Sub uxMenuArchivos1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuArchivos1.Click

        Dim frm As New General.ArchivosForm
        Dim TablaConfig As New DataTable
        ' The DataTable created just above is replaced by the table the stored procedure returns.
        TablaConfig = Recursos.Comun.Datos.Select("up_ArchivosConfiguracion_Select")
        ' Only the first row's RutaDestino is used. With an empty result the property keeps the
        ' form's own default.
        If TablaConfig.Rows.Count > 0 Then frm.RutaDestino = CStr(TablaConfig.Rows(0).Item("RutaDestino"))
        frm.SinFiltros = True
        frm.MdiParent = Me

        frm.AsignarPropietariosVisible = True
        frm.AsignarDesasignarArchivosVisible = False

        '-<01/12/2011> Timbre
        frm.ModoGuardado = ModuloArchivos.TipoModoGuardado.TablaArchivosContenido
        ' The limit 4194304 equals 4 × 1024 × 1024.
        frm.TamanoMaximo = 4194304

        ' Same value 6 that uxMenuTiposArchivo_Click passes to ArchivosTiposForm as
        ' IdCampoEspecificoTipoPropietario.
        frm.IdCampoEspecificoTipoPropietarioArchivosTipos = 6
        frm.NombreArchivo = String.Empty

        frm.VerModoAccesoDirecto = True
        frm.VerModoCarpetaTrabajo = True

        frm.Show()


    End Sub

    Sub uxMenuTiposArchivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuTiposArchivo.Click

        Dim frm As New General.ArchivosTiposForm

        '-<21/09/2012> Modificado
        frm.IdCampoEspecificoTipoPropietario = 6
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuConfiguracionTipoPropietario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuConfiguracionTipoPropietario.Click

        Dim frm As New General.ArchivosTiposPropietariosConfiguracionForm
        frm.MdiParent = GLOBAL_FormularioPrincipalInstancia
        frm.Show()

    End Sub

    Private Sub ConfiguraciónGeneralToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfiguraciónGeneralToolStripMenuItem.Click

        '-<13/09/2012> Modificado ArchivosConfiguracion

        Dim frm As New General.ArchivosConfiguracionModiForm

        ' Every click opens the configuration form on Id 1, so no other record can be reached from
        ' this menu.
        frm.Id = 1
        frm.MdiParent = GLOBAL_FormularioPrincipalInstancia

        frm.Show()

    End Sub

    ''' <summary>
    ''' The form is built outside the Try, so only failures in setting the parent or in Show are
    ''' logged. After Log the handler simply returns.
    ''' </summary>
    Sub uxMenuComprasPorInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuComprasPorInternet.Click

        Dim frm As New ComprasPorInternetForm

        Try

            frm.MdiParent = Me
            frm.Show()

        Catch ex As System.Exception

            ' Log receives this window as its second argument, as in every other catch in this
            ' file.
            Log(ex, Me)

        End Try

    End Sub

    ''' <summary>
    ''' Same structure as the internet purchases handler: only the parent assignment and Show are
    ''' inside the Try.
    ''' </summary>
    Sub uxMenuConvocatorias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuConvocatorias.Click

        Dim frm As New ConvocatoriasWebForm

        Try

            frm.MdiParent = Me
            frm.Show()

        Catch ex As System.Exception

            Log(ex, Me)

        End Try

    End Sub

    ''' <summary>
    ''' Runs two lookups in sequence. First it reads the application parameter whose name is
    ''' IdAgrupacion and takes its valor column as the agreement id. Then it reads that agreement to
    ''' get its long name, and opens the file manager filtered to that agreement as owner. For
    ''' example, a valor of "7" gives IdPropietario 7, with the name from agreement 7's NombreLargo.
    ''' </summary>
    Sub uxMenuDocumentacionGeneralRedDeAgencias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuDocumentacionGeneralRedDeAgencias.Click

        '-- Planteamos obtener el IdAgrupacion de los parámetros del aplicación cuyo valor debe ser único y no customizable

        '-- Obtener registro de parámetro
        Dim Wor_IdConvenioAgrupacion As Integer


        Dim FrmArchivos As New General.ArchivosForm
        Dim TablaRetorno As DataRow


        Try

            ' The third argument, "IdAgrupacion", is the value passed for @Nombre.
            TablaRetorno = Recursos.Comun.Datos.SelectRegistro("up_fe_ConfiguracionRedAgencias_Select", "@Nombre", "IdAgrupacion")
            ' If the parameter row is missing, Wor_IdConvenioAgrupacion keeps the Integer default
            ' 0, and the second lookup runs with 0.
            If TablaRetorno IsNot Nothing Then Wor_IdConvenioAgrupacion = CInt(TablaRetorno("valor"))

            '-- Obtener registro de convenio de redes de agencia
            TablaRetorno = Recursos.Comun.Datos.SelectRegistro("up_fe_ConveniosAgrupacion_Select", "@IdConvenioAgrupacion", Wor_IdConvenioAgrupacion)

            ' If the agreement lookup returns Nothing, reading NombreLargo throws. The catch below
            ' logs the error and the form, created before the Try, is never shown.
            With FrmArchivos
                .IdTipoPropietario = 10
                .IdPropietario = Wor_IdConvenioAgrupacion
                .NombrePropietario = CStr(TablaRetorno("NombreLargo"))

                .ModoGuardado = ModuloArchivos.TipoModoGuardado.TablaArchivosContenido
                .AsignarDesasignarArchivosVisible = True
                .AsignarPropietariosVisible = True
                .MostrarNoAsignados = False
                .SinFiltros = True
                ' CargarDatosAlIniciar, together with the owner Id and name set above, makes the
                ' form load that owner's files when it opens. MostrarNoAsignados False leaves out
                ' unassigned files.
                .CargarDatosAlIniciar = True
                .MdiParent = Me
                .Show()
            End With


        Catch Ex As System.Exception
            ' Any failure in either lookup or in CInt on valor ends up here and is logged with
            ' this window.
            Log(Ex, Me)
        End Try


    End Sub


    Sub uxMenuAccionesFormativas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuAccionesFormativas.Click

        Dim frm As New AccionesFormativasForm
        frm.MdiParent = Me
        frm.Show()

    End Sub


    Sub uxMenuTiposAccionesFormativas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuTiposAccionesFormativas.Click

        Dim frm As New TiposForm
        frm.Tag = "Proyecto16"
        ' Same catalogue pattern as the client types handler; only the TipoDefinicion value, the
        ' Tag and the caption differ.
        frm.IdTipoDefinicion = TipoDefinicion.TiposAccionesFormativas
        frm.Text = uxMenuTiposAccionesFormativas.Text
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuTiposEstados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuTiposEstados.Click

        Dim frm As New TiposForm
        frm.Tag = "Varios16"
        frm.IdTipoDefinicion = TipoDefinicion.Estados
        frm.Text = uxMenuTiposEstados.Text
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuTiposModalidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuTiposModalidades.Click

        Dim frm As New TiposForm
        frm.Tag = "Stock16"
        frm.IdTipoDefinicion = TipoDefinicion.Modalidades
        frm.Text = uxMenuTiposModalidades.Text
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuTiposNivel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuTiposNivel.Click

        Dim frm As New TiposForm
        frm.Tag = "Grupos16"
        ' Grupos16 is also the Tag for the contribution groups catalogue below.
        frm.IdTipoDefinicion = TipoDefinicion.TiposNivelesPuestosTrabajo
        frm.Text = uxMenuTiposNivel.Text
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuCursos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuCursos.Click

        Dim frm As New CursosForm
        frm.MdiParent = Me
        frm.Show()

    End Sub


    Sub uxMenuFacturacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuFacturacion.Click

        Dim frm As New FacturacionForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuTiposEstudios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuTiposEstudios.Click

        Dim frm As New TiposForm
        frm.Tag = "Pizarra16"
        frm.IdTipoDefinicion = TipoDefinicion.TiposEstudios
        frm.Text = uxMenuTiposEstudios.Text
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuTiposCategoriasProfesionales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuTiposCategoriasProfesionales.Click

        Dim frm As New TiposForm
        frm.Tag = "CarpetaGris16"
        frm.IdTipoDefinicion = TipoDefinicion.TiposCategoriasProfesionales
        frm.Text = uxMenuTiposCategoriasProfesionales.Text
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuTiposAreaFuncional_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuTiposAreaFuncional.Click

        Dim frm As New TiposForm
        frm.Tag = "CarpetaAmarilla16"
        frm.IdTipoDefinicion = TipoDefinicion.TiposAreasFuncionales
        frm.Text = uxMenuTiposAreaFuncional.Text
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuTiposGruposCotizacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuTiposGruposCotizacion.Click

        Dim frm As New TiposForm
        frm.Tag = "Grupos16"
        frm.IdTipoDefinicion = TipoDefinicion.TiposGruposCotizacion
        frm.Text = uxMenuTiposGruposCotizacion.Text
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuDocumentos.Click

        Dim frm As New DocumentosForm
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Sub uxMenuDocumentacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuDocumentacion.Click

        Dim frm As New DocumentacionForm
        frm.MdiParent = Me
        frm.Show()


    End Sub

    ''' <summary>
    ''' Reuses DocumentosForm in Diplomas mode. The title is the fixed text "Diplomas" rather than
    ''' the menu caption.
    ''' </summary>
    Sub uxMenuDiplomas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuDiplomas.Click

        Dim frm As New DocumentosForm
        frm.Text = "Diplomas"
        frm.Modo = DocumentosForm.ModoFormulario.Diplomas
        frm.MdiParent = Me
        frm.Show()


    End Sub

    ''' <summary>
    ''' CursosForm serves several menu entries, told apart by Modo. Modo is set before Show, so it
    ''' is already in place when Show raises the form's Load.
    ''' </summary>
    Sub uxMenuImpresionDocumentosMateriales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuImpresionDocumentosMateriales.Click

        Dim frm As New CursosForm
        frm.MdiParent = Me
        frm.Text = uxMenuImpresionDocumentosMateriales.Text
        frm.Modo = CursosForm.ModoFormulario.ImpresionDocumentos
        frm.Show()

    End Sub

    ''' <summary>
    ''' Same CursosForm with the diploma printing mode and this menu item's caption as its title.
    ''' </summary>
    Sub uxMenuImpresionDiplomas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuImpresionDiplomas.Click

        Dim frm As New CursosForm
        frm.MdiParent = Me
        frm.Text = uxMenuImpresionDiplomas.Text
        frm.Modo = CursosForm.ModoFormulario.ImpresionDiplomas
        frm.Show()

    End Sub

    Sub uxMenuDocumentacionCursos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxMenuDocumentacionCursos.Click
        ' Title and Tag come from uxMenuDocumentacion1, not from the clicked
        ' uxMenuDocumentacionCursos item. Changing that other item's caption or Tag changes this
        ' window too.
        Dim frm As New CursosForm
        frm.MdiParent = Me
        frm.Text = uxMenuDocumentacion1.Text
        frm.Tag = uxMenuDocumentacion1.Tag
        ' Documentacion mode, set before Show like the other CursosForm modes above.
        frm.Modo = CursosForm.ModoFormulario.Documentacion
        frm.Show()
    End Sub

End Class
