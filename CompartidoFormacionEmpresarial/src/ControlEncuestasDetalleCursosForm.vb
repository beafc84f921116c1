' Search form that lists survey results per course, with two tabs of filters: plan/action courses
' and business-training courses. CogeInformacionFiltros builds the search parameters from
' whichever tab is selected. It adds @Tipo 0 or 1, one parameter per ticked filter, and a
' description of each filter for the status label. A caller can instead preset the id properties
' and BusquedaDirecta, so PostInicializacion runs the select procedure itself with those ids. Each
' tab's survey list box is refilled from up_en_Encuestas_Select when that tab's filters change;
' the plan/action side caches its last selection in the sCadena fields to skip repeat queries.
Imports Recursos
Imports Recursos.ExpresionesRegulares
Imports Recursos.Comun
Imports Recursos.Comun.Datos
Imports Recursos.Comun.TipoDatos
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.ControlUX
Imports System.Windows.Forms
Imports RecursosFG
Imports RecursosFE

''' <summary>
''' The toolbar loses its edit buttons and the single-record hooks below do nothing, so the form
''' only searches and lists rows.
''' </summary>
Public Class ControlEncuestasDetalleCursosForm
    Inherits GalvaraFormBusqueda20

#Region "Variables Locales"
    ''' <summary>
    ''' Ids for the direct search, set through the properties below and read only by
    ''' PostInicializacion.
    ''' </summary>
    Private iIdAccion As Integer
    Private iIdEncuesta As Integer
    Private sCodigoCurso As String
    Private bBusquedaDirecta As Boolean
    Private iIdAño As Integer
    Private iIdTipoPlan As Integer
    Private iIdPlan As Integer
    Private iIdModalidad As Integer
    ''' <summary>
    ''' Plan/action selections used for the last survey-list load. CargarEncuestas compares them
    ''' with the current selections to decide whether to query again, and overwrites them just
    ''' before each reload.
    ''' </summary>
    Private sCadenaIdsAños As String
    Private sCadenaIdsTiposPlan As String
    Private sCadenaIdsPlanes As String
    Private sCadenaIdsModalidades As String
#End Region

#Region "Propiedades"

    ''' <summary>
    ''' Plain wrapper over its field; like the other id properties it only matters when
    ''' BusquedaDirecta is True.
    ''' </summary>
    Public Property IdAño() As Integer
        Get
            Return Me.iIdAño
        End Get
        Set(value As Integer)
            Me.iIdAño = value
        End Set
    End Property
    Public Property IdTipoPlan() As Integer
        Get
            Return Me.iIdTipoPlan
        End Get
        Set(value As Integer)
            Me.iIdTipoPlan = value
        End Set
    End Property

    Public Property IdPlan() As Integer
        Get
            Return Me.iIdPlan
        End Get
        Set(value As Integer)
            Me.iIdPlan = value
        End Set
    End Property
    Public Property IdModalidad() As Integer
        Get
            Return Me.iIdModalidad
        End Get
        Set(value As Integer)
            Me.iIdModalidad = value
        End Set
    End Property

    Public Property IdAccion() As Integer
        Get
            Return Me.iIdAccion
        End Get
        Set(value As Integer)
            Me.iIdAccion = value
        End Set
    End Property

    Public Property IdEncuesta() As Integer
        Get
            Return Me.iIdEncuesta
        End Get
        Set(value As Integer)
            Me.iIdEncuesta = value
        End Set
    End Property

    Public Property CodigoCurso() As String
        Get
            Return Me.sCodigoCurso
        End Get
        Set(value As String)
            Me.sCodigoCurso = value
        End Set
    End Property

    ''' <summary>
    ''' When True, PostInicializacion searches at once with the preset ids instead of waiting for
    ''' the user to filter.
    ''' </summary>
    Public Property BusquedaDirecta() As Boolean
        Get
            Return Me.bBusquedaDirecta
        End Get
        Set(value As Boolean)
            Me.bBusquedaDirecta = value
        End Set
    End Property

    ''' <summary>
    ''' Both tabs show by default. Setting one to False before PostInicializacion runs makes it
    ''' remove that page.
    ''' </summary>
    Public Property VerTabGesTelrivel As Boolean = True
    Public Property VerTabFormacionEmpresarial As Boolean = True

#End Region

#Region "Inicialización"

    ''' <summary>
    ''' Takes the new, modify, delete and view buttons off the toolbar, leaving search, filter and
    ''' exit.
    ''' </summary>
    Public Overrides Sub PreInicializacion()
        EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonNuevo)
        EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonModificar)
        EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonEliminar)
        EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonVer)

    End Sub

    ''' <summary>
    ''' Each button's Tag holds the EventHandler for its action. The four buttons PreInicializacion
    ''' removes are tagged too.
    ''' </summary>
    Public Overrides Sub EstablecerManejadoresAcciones()
        MyBase.EstablecerManejadoresAcciones()

        Me.uxToolStripButtonNuevo.Tag = New EventHandler(AddressOf Nuevo)
        Me.uxToolStripButtonVer.Tag = New EventHandler(AddressOf Ver)
        Me.uxToolStripButtonModificar.Tag = New EventHandler(AddressOf Modificar)
        Me.uxToolStripButtonEliminar.Tag = New EventHandler(AddressOf Eliminar)
        Me.uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
        Me.uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
        Me.uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)
    End Sub

    Public Overrides Sub PostInicializacion()

        Try
            If Me.bBusquedaDirecta Then
                'lanzamos la búsqueda en función de los datos que nos vienen
                'filtramos para que sea más rápida las búsqueda
                Me.Filtrar(Me, New System.EventArgs)
                'Alteramos los filtros para que solo busque el año requerido
                Me.uxFiltroPA.CheckBoxAnos.Checked = False
                ' Each preset id goes in as a single value under the same names the filter path
                ' fills with comma-separated lists. For example, IdAño 5 gives @FX_CadenaIdsAños =
                ' 5.
                Dim oParametros As GestorParametros
                oParametros = New GestorParametros
                oParametros.Add("@FX_CadenaIdsAños", Me.iIdAño)
                oParametros.Add("@FX_CadenaIdsTipoPlanes", Me.iIdTipoPlan)
                oParametros.Add("@FX_CadenaIdsPlanes", Me.iIdPlan)
                oParametros.Add("@FX_CadenaIdsModalidades", Me.iIdModalidad)
                oParametros.Add("@FX_CadenaIdsAcciones", Me.iIdAccion)
                oParametros.Add("@CadenaIdsEncuestas", Me.iIdEncuesta)
                oParametros.Add("@FX_CodCurso", Me.sCodigoCurso)
                Dim oDatos As DataTable
                ' Calls the form's select procedure directly instead of going through
                ' CogeInformacionFiltros. It then shows the rows in the grid and the count in the
                ' status bar, e.g. 12 rows gives "Mostrando 12 registro(s)".
                oDatos = Datos.Select(Me.ProcSelect, oParametros)
                CargaGrid(oDatos, Me.uxgrd)
                Me.uxToolStripStatusLabelRegistros.Text = "Mostrando " & oDatos.Rows.Count & " registro(s)"
            End If

            If Me.VerTabGesTelrivel = False Then
                ' The page that stays is selected first: with the selected page removed, none shows.
                Me.uxTabControl.SelectedTab = Me.uxTabPageFormacionEmpresarial
                Me.uxTabControl.TabPages.Remove(Me.uxTabPageGesfemxa)
            End If

            ' Removes the business-training page. While VerTabGesTelrivel stays True, the
            ' plan/action page remains.
            If Me.VerTabFormacionEmpresarial = False Then
                Me.uxTabControl.TabPages.Remove(Me.uxTabPageFormacionEmpresarial)
            End If

        Catch ex As Exception
            ' A failure in the direct search or the tab changes is logged against this form and
            ' not rethrown.
            ControlErrores.Log(ex, Me)
        End Try

    End Sub

#End Region

#Region "Implementación de la Plantilla"

    ''' <summary>
    ''' No action opens an editing form. Every action type gets a plain GalvaraFormModi20.
    ''' </summary>
    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As Recursos.Comun.ControlUX.TipoAccionEstandarFormulario) As Recursos.Comun.ControlUX.GalvaraFormModi20
        Dim oForm As New GalvaraFormModi20
        Return oForm
    End Function

    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As Recursos.Comun.Datos.GestorParametros, ByRef cadenaFiltrado As String)
        Dim pestaña As String
        Dim lbl As ToolStripStatusLabel

        ' Only the selected page counts, so ticked filters on the other page are ignored.
        pestaña = Me.uxTabControl.SelectedTab.Name
        If pestaña = "uxTabPageGesfemxa" Then
            'Hay que filtrar por el lugar de donde viene
            parametros.Add("@Tipo", 0)
            ' Filtros del plan y acción
            If Me.uxFiltroPA.CheckBoxAcciones.Checked And Me.uxFiltroPA.IdsAccionesSeleccionadas <> String.Empty Then
                ' Selected actions take precedence: in this branch no modality, action code,
                ' action name or plan filter is sent. For example, ticked actions "3,7" plus
                ' ticked modalities send only @FX_CadenaIdsAcciones. Each plan/action filter
                ' counts only when ticked and non-empty; And evaluates both sides.
                parametros.Add("@FX_CadenaIdsAcciones", Me.uxFiltroPA.IdsAccionesSeleccionadas)
                lbl = Me.uxToolStripStatusLabelFiltro
                CreaCadenaFiltro(lbl.Text, "Con acciones")
            Else
                ' With no actions selected, the modality, action code and action name filters each
                ' apply independently of one another.
                If Me.uxFiltroPA.CheckBoxModalidades.Checked And Me.uxFiltroPA.IdsModalidadesSeleccionadas <> String.Empty Then
                    parametros.Add("@FX_CadenaIdsModalidades", Me.uxFiltroPA.IdsModalidadesSeleccionadas)
                    lbl = Me.uxToolStripStatusLabelFiltro
                    CreaCadenaFiltro(lbl.Text, "Con las modalidades seleccionadas")
                End If
                If Me.uxFiltroPA.CheckBoxCodigoAccion.Checked And Me.uxFiltroPA.TextBoxCodigoAccion.Text <> String.Empty Then
                    parametros.Add("@FX_CodigoAccion", Me.uxFiltroPA.TextBoxCodigoAccion.Text)
                    lbl = Me.uxToolStripStatusLabelFiltro
                    CreaCadenaFiltro(lbl.Text, "Código de acción")
                End If
                If Me.uxFiltroPA.CheckBoxDenominacionAccion.Checked And Me.uxFiltroPA.TextBoxDenominacionAccion.Text <> String.Empty Then
                    parametros.Add("@FX_DenominacionAccion", Me.uxFiltroPA.TextBoxDenominacionAccion.Text)
                    lbl = Me.uxToolStripStatusLabelFiltro
                    CreaCadenaFiltro(lbl.Text, "Denominación de la acción")
                End If
                ' Same precedence one level down: selected plans replace the plan type, year, plan
                ' code and plan name filters.
                If Me.uxFiltroPA.CheckBoxPlanes.Checked And Me.uxFiltroPA.IdsPlanesSeleccionados <> String.Empty Then
                    parametros.Add("@FX_CadenaIdsPlanes", Me.uxFiltroPA.IdsPlanesSeleccionados)
                    lbl = Me.uxToolStripStatusLabelFiltro
                    CreaCadenaFiltro(lbl.Text, "Con planes")
                Else
                    If Me.uxFiltroPA.CheckBoxTiposPlan.Checked And Me.uxFiltroPA.IdsTiposPlanSeleccionados <> String.Empty Then
                        parametros.Add("@FX_CadenaIdsTipoPlanes", Me.uxFiltroPA.IdsTiposPlanSeleccionados)
                        lbl = Me.uxToolStripStatusLabelFiltro
                        CreaCadenaFiltro(lbl.Text, "Con tipo de plan")
                    End If
                    If Me.uxFiltroPA.CheckBoxAnos.Checked And Me.uxFiltroPA.IdsAnosSeleccionados <> String.Empty Then
                        parametros.Add("@FX_CadenaIdsAños", Me.uxFiltroPA.IdsAnosSeleccionados)
                        lbl = Me.uxToolStripStatusLabelFiltro
                        CreaCadenaFiltro(lbl.Text, "Con años")
                    End If
                    If Me.uxFiltroPA.CheckBoxCodigoPlan.Checked And Me.uxFiltroPA.TextBoxCodigoPlan.Text <> String.Empty Then
                        parametros.Add("@FX_CodigoPlan", Me.uxFiltroPA.TextBoxCodigoPlan.Text)
                        lbl = Me.uxToolStripStatusLabelFiltro
                        CreaCadenaFiltro(lbl.Text, "Código de plan")
                    End If
                    If Me.uxFiltroPA.CheckBoxDenominacionPlan.Checked And Me.uxFiltroPA.TextBoxDenominacionPlan.Text <> String.Empty Then
                        parametros.Add("@FX_NombrePlan", Me.uxFiltroPA.TextBoxDenominacionPlan.Text)
                        lbl = Me.uxToolStripStatusLabelFiltro
                        CreaCadenaFiltro(lbl.Text, "Denominación del plan")
                    End If
                End If
            End If
            ' Course filters apply whatever the plan/action branch chose. Only the checkbox is
            ' tested, so a ticked but empty code box still sends @FX_CodCurso with an empty
            ' string.
            If Me.uxFiltroCursos.CheckBoxCodigo.Checked Then
                parametros.Add("@FX_CodCurso", Me.uxFiltroCursos.TextBoxCodigo.Text)
                lbl = Me.uxToolStripStatusLabelFiltro
                CreaCadenaFiltro(lbl.Text, Me.uxFiltroCursos.CheckBoxCodigo, Me.uxFiltroCursos.TextBoxCodigo, CadenaArgs.Texto)
            End If
            If Me.uxFiltroCursos.CheckBoxEstado.Checked Then
                ' The ticked course states go in as one value built by CreaListaEnteros with ","
                ' as separator.
                parametros.Add("@FX_CadenaIdsEstadosCurso", CreaListaEnteros(Me.uxFiltroCursos.ListBoxEstado, ",", True, True))
                lbl = Me.uxToolStripStatusLabelFiltro
                CreaCadenaFiltro(lbl.Text, "Con estado")
            End If
            If Me.uxFiltroCursos.CheckBoxCentro.Checked Then
                parametros.Add("@FX_IdComercial", Me.uxFiltroCursos.ComboBoxCentro.SelectedValue)
                lbl = Me.uxToolStripStatusLabelFiltro
                CreaCadenaFiltro(lbl.Text, Me.uxFiltroCursos.CheckBoxCentro, Me.uxFiltroCursos.ComboBoxCentro)
            End If
            If Me.uxFiltroCursos.CheckBoxLugar.Checked Then
                parametros.Add("@FX_IdLugar", Me.uxFiltroCursos.ComboBoxLugar.SelectedValue)
                lbl = Me.uxToolStripStatusLabelFiltro
                CreaCadenaFiltro(lbl.Text, Me.uxFiltroCursos.CheckBoxLugar, Me.uxFiltroCursos.ComboBoxLugar)
            End If
            ' Both ends of a date range go in together whenever its checkbox is ticked, as the
            ' pickers' DateTime values.
            If Me.uxFiltroCursos.CheckBoxFechaInicio.Checked Then
                parametros.Add("@FX_FechaInicioDesde", Me.uxFiltroCursos.DateTimePickerFechaInicioDesde.Value)
                parametros.Add("@FX_FechaInicioHasta", Me.uxFiltroCursos.DateTimePickerFechaInicioHasta.Value)
                lbl = Me.uxToolStripStatusLabelFiltro
                CreaCadenaFiltro(lbl.Text, Me.uxFiltroCursos.CheckBoxFechaInicio, Me.uxFiltroCursos.DateTimePickerFechaInicioDesde, Me.uxFiltroCursos.DateTimePickerFechaInicioHasta)
            End If
            If Me.uxFiltroCursos.CheckBoxFechaFin.Checked Then
                parametros.Add("@FX_FechaFinDesde", Me.uxFiltroCursos.DateTimePickerFechaFinDesde.Value)
                parametros.Add("@FX_FechaFinHasta", Me.uxFiltroCursos.DateTimePickerFechaFinHasta.Value)
                lbl = Me.uxToolStripStatusLabelFiltro
                CreaCadenaFiltro(lbl.Text, Me.uxFiltroCursos.CheckBoxFechaFin, Me.uxFiltroCursos.DateTimePickerFechaFinDesde, Me.uxFiltroCursos.DateTimePickerFechaFinHasta)
            End If
            If Me.uxFiltroCursos.CheckBoxConClaseEn.Checked Then
                parametros.Add("@FX_FechaClase", Me.uxFiltroCursos.DateTimePickerConClaseEn.Value)
                lbl = Me.uxToolStripStatusLabelFiltro
                CreaCadenaFiltro(lbl.Text, "Con clase")
            End If
            'Filtro por Encuesta
            If Me.uxfltEncuestas.CheckBox.Checked Then
                ' Survey ids come from the filter control's Valor, drawn from the list that
                ' CargarEncuestas fills.
                parametros.Add("@CadenaIdsEncuestas", Me.uxfltEncuestas.Valor)
                lbl = Me.uxToolStripStatusLabelFiltro
                CreaCadenaFiltro(lbl.Text, Me.uxfltEncuestas.CheckBox, Me.uxfltEncuestas.ListBox)
            End If

        ElseIf pestaña = "uxTabPageFormacionEmpresarial" Then
            'Hay que filtrar por el lugar de donde viene
            parametros.Add("@Tipo", 1)
            ' This page has no precedence rules. Each ticked filter adds its FE_ parameter on its
            ' own, and text boxes are sent without an empty check.
            With Me.uxFiltroCursosFE
                If .CheckBoxCodigoAccion.Checked Then
                    parametros.Add("@FE_CodigoAccion", .TextBoxCodigoAccion.Text)
                    lbl = Me.uxToolStripStatusLabelFiltro
                    CreaCadenaFiltro(lbl.Text, .CheckBoxCodigoAccion, .TextBoxCodigoAccion, CadenaArgs.Texto)
                End If
                If .CheckBoxCodigoCurso.Checked Then
                    parametros.Add("@FE_CodigoCurso", .TextBoxCodigoCurso.Text)
                    lbl = Me.uxToolStripStatusLabelFiltro
                    CreaCadenaFiltro(lbl.Text, .CheckBoxCodigoCurso, .TextBoxCodigoCurso, CadenaArgs.Texto)
                End If
                If .CheckBoxAño.Checked Then
                    ' The year is sent as the raw text; only the label description treats it as a
                    ' number through CadenaArgs.Numero.
                    parametros.Add("@FE_Año", .TextBoxAño.Text)
                    lbl = Me.uxToolStripStatusLabelFiltro
                    CreaCadenaFiltro(lbl.Text, .CheckBoxAño, .TextBoxAño, CadenaArgs.Numero)
                End If
                If .CheckBoxDenominacion.Checked Then
                    parametros.Add("@FE_Denominacion", .TextBoxDenominacion.Text)
                    lbl = Me.uxToolStripStatusLabelFiltro
                    CreaCadenaFiltro(lbl.Text, .CheckBoxDenominacion, .TextBoxDenominacion, CadenaArgs.Texto)
                End If
                If .CheckBoxFechaInicio.Checked Then
                    parametros.Add("@FE_FechaInicioDesde", .DateTimePickerFechaInicioDesde.Value)
                    parametros.Add("@FE_FechaInicioHasta", .DateTimePickerFechaInicioHasta.Value)
                    lbl = Me.uxToolStripStatusLabelFiltro
                    CreaCadenaFiltro(lbl.Text, .CheckBoxFechaInicio, .DateTimePickerFechaInicioDesde, .DateTimePickerFechaInicioHasta)
                End If
                If .CheckBoxFechaFin.Checked Then
                    parametros.Add("@FE_FechaFinDesde", .DateTimePickerFechaFinDesde.Value)
                    parametros.Add("@FE_FechaFinHasta", .DateTimePickerFechaFinHasta.Value)
                    lbl = Me.uxToolStripStatusLabelFiltro
                    CreaCadenaFiltro(lbl.Text, .CheckBoxFechaFin, .DateTimePickerFechaFinDesde, .DateTimePickerFechaFinHasta)
                End If
                If .CheckBoxFechaComunicacionFTFE.Checked Then
                    parametros.Add("@FE_FechaComunicacionFTFEDesde", .DateTimePickerFechaComunicacionFTFEDesde.Value)
                    parametros.Add("@FE_FechaComunicacionFTFEHasta", .DateTimePickerFechaComunicacionFTFEHasta.Value)
                    lbl = Me.uxToolStripStatusLabelFiltro
                    CreaCadenaFiltro(lbl.Text, .CheckBoxFechaComunicacionFTFE, .DateTimePickerFechaComunicacionFTFEDesde, .DateTimePickerFechaComunicacionFTFEHasta)
                End If
                If .CheckBoxBonificado.Checked Then
                    parametros.Add("@FE_IdTipoBonificacion", .ComboBoxBonificado.SelectedValue)
                    lbl = Me.uxToolStripStatusLabelFiltro
                    CreaCadenaFiltro(lbl.Text, .CheckBoxBonificado, .ComboBoxBonificado)
                End If
                If .CheckBoxFechaBonificado.Checked Then
                    parametros.Add("@FE_FechaBonificacionDesde", .DateTimePickerFechaBonificadoDesde.Value)
                    parametros.Add("@FE_FechaBonificacionHasta", .DateTimePickerFechaBonificadoHasta.Value)
                    lbl = Me.uxToolStripStatusLabelFiltro
                    CreaCadenaFiltro(lbl.Text, .CheckBoxFechaBonificado, .DateTimePickerFechaBonificadoDesde, .DateTimePickerFechaBonificadoHasta)
                End If
                If .CheckBoxEntidadImpartidora.Checked Then
                    parametros.Add("@FE_IdEntidadImpartidora", .ComboBoxEntidadImpartidora.SelectedValue)
                    lbl = Me.uxToolStripStatusLabelFiltro
                    CreaCadenaFiltro(lbl.Text, .CheckBoxEntidadImpartidora, .ComboBoxEntidadImpartidora)
                End If
                If .CheckBoxTipoProducto.Checked Then
                    ' Product types, states and modalities are each sent as a list built by
                    ' CreaListaEnteros with only the separator. The course-state list on the other
                    ' page passes two extra flags.
                    parametros.Add("@FE_IdsTipoProducto", CreaListaEnteros(.ListBoxTipoProducto, ","))
                    lbl = Me.uxToolStripStatusLabelFiltro
                    CreaCadenaFiltro(lbl.Text, .CheckBoxTipoProducto, .ListBoxTipoProducto)
                End If
                If .CheckBoxEstado.Checked Then
                    parametros.Add("@FE_IdsTipoEstado", CreaListaEnteros(.ListBoxEstado, ","))
                    lbl = Me.uxToolStripStatusLabelFiltro
                    CreaCadenaFiltro(lbl.Text, .CheckBoxEstado, .ListBoxEstado)
                End If
                If .CheckBoxModalidad.Checked Then
                    parametros.Add("@FE_IdsTipoModalidad", CreaListaEnteros(.ListBoxModalidad, ","))
                    lbl = Me.uxToolStripStatusLabelFiltro
                    CreaCadenaFiltro(lbl.Text, .CheckBoxModalidad, .ListBoxModalidad)
                End If
                If .CheckBoxAgrupacion.Checked Then
                    parametros.Add("@FE_IdAgrupacion", .ComboBoxAgrupacion.SelectedValue)
                    lbl = Me.uxToolStripStatusLabelFiltro
                    CreaCadenaFiltro(lbl.Text, .CheckBoxAgrupacion, .ComboBoxAgrupacion)
                End If
            End With
            ' Uses the same @CadenaIdsEncuestas name as the other page; @Tipo tells the two apart.
            If Me.uxfltEncuestasFE.CheckBox.Checked Then
                parametros.Add("@CadenaIdsEncuestas", Me.uxfltEncuestasFE.Valor)
                lbl = Me.uxToolStripStatusLabelFiltro
                CreaCadenaFiltro(lbl.Text, Me.uxfltEncuestasFE.CheckBox, Me.uxfltEncuestasFE.ListBox)
            End If
        End If

    End Sub

    ''' <summary>
    ''' The single-record template hooks do nothing here. CargarDatos returns Nothing and
    ''' DespuesCargarDatos is empty, matching the removed edit buttons.
    ''' </summary>
    Public Overrides Function CargarDatos(ByVal id As Object) As Object
        Return Nothing
    End Function

    Public Overrides Sub DespuesCargarDatos()
    End Sub

    ''' <summary>
    ''' Deletion checks always pass and EliminarPersonalizado is empty, so no record is deleted from
    ''' this form.
    ''' </summary>
    Public Overrides Function ComprobacionEliminar() As Boolean
        Return True
    End Function

    Public Overrides Sub EliminarPersonalizado(ByVal id As Integer)
    End Sub

#End Region

    Public Sub CargarEncuestas() Handles uxFiltroPA.ValoresModificados
        Dim oParametros As New Datos.GestorParametros
        Dim SinModalidad As Boolean
        SinModalidad = False
        Try

            If Me.uxfltEncuestas.CheckBox.Checked Then
                If Me.uxfltEncuestas.ListBox.Items.Count = 0 OrElse Me.sCadenaIdsAños <> Me.uxFiltroPA.IdsAnosSeleccionados _
                Or Me.sCadenaIdsTiposPlan <> Me.uxFiltroPA.IdsTiposPlanSeleccionados _
                Or Me.sCadenaIdsPlanes <> Me.uxFiltroPA.IdsPlanesSeleccionados _
                Or Me.sCadenaIdsModalidades <> Me.uxFiltroPA.IdsModalidadesSeleccionadas Then

                    ' The cache is written before the query. If the query fails, the new selection
                    ' stays recorded and a later change with the same selection reloads only if
                    ' the list is empty.
                    Me.sCadenaIdsAños = Me.uxFiltroPA.IdsAnosSeleccionados
                    Me.sCadenaIdsTiposPlan = Me.uxFiltroPA.IdsTiposPlanSeleccionados
                    Me.sCadenaIdsPlanes = Me.uxFiltroPA.IdsPlanesSeleccionados
                    Me.sCadenaIdsModalidades = Me.uxFiltroPA.IdsModalidadesSeleccionadas
                    ' When the modality list contains a 0 entry, that entry is removed from it
                    ' and @SinModalidad = 1 is sent as well. The stripped string is what gets kept
                    ' for the next comparison.
                    Dim lIdsModalidades As New System.Collections.Generic.List(Of String)(Split(Me.sCadenaIdsModalidades, ","))
                    ' Example: "0,4,5" splits into "0", "4", "5". Removing "0" leaves "4,5", so
                    ' @CadenaIdsModalidad = "4,5" and @SinModalidad = 1 are sent. Trim also
                    ' catches " 0". A selection of just "0" leaves an empty string, so only
                    ' @SinModalidad goes in.
                    If lIdsModalidades.RemoveAll(Function(s) s.Trim() = "0") > 0 Then
                        Me.sCadenaIdsModalidades = Join(lIdsModalidades.ToArray(), ",")
                        SinModalidad = True
                    End If
                    ' Each empty selection is left out of the parameters rather than sent empty.
                    ' These names belong to up_en_Encuestas_Select and differ from the FX_ names
                    ' used for the search.
                    If Me.sCadenaIdsAños <> String.Empty Then
                        oParametros.Add("@CadenaIdsAnos", Me.sCadenaIdsAños)
                    End If
                    If Me.sCadenaIdsTiposPlan <> String.Empty Then
                        oParametros.Add("@CadenaIdsTipoPlanes", Me.sCadenaIdsTiposPlan)
                    End If
                    If Me.sCadenaIdsPlanes <> String.Empty Then
                        oParametros.Add("@CadenaIdsPlanes", Me.sCadenaIdsPlanes)
                    End If
                    If Me.sCadenaIdsModalidades <> String.Empty Then
                        oParametros.Add("@CadenaIdsModalidad", Me.sCadenaIdsModalidades)
                    End If
                    If SinModalidad Then
                        oParametros.Add("@SinModalidad", 1)
                    End If
                    ' Loads survey names as display text and idencuesta as the value into the
                    ' filter's list box.
                    CargaListBox(Me.uxfltEncuestas.ListBox, "up_en_Encuestas_Select", "nombre", "idencuesta", False, oParametros)
                End If
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Unticking leaves the list as it is. Ticking runs CargarEncuestas, which then finds the
    ''' checkbox ticked and can load.
    ''' </summary>
    Private Sub uxfltEncuestas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxfltEncuestas.CheckedChanged
        If Me.uxfltEncuestas.Checked Then
            CargarEncuestas()
        End If
    End Sub

    ''' <summary>
    ''' Refills the business-training survey list when that page's course filter reports a change,
    ''' and when its survey filter is ticked. Unlike CargarEncuestas, it does not check the survey
    ''' checkbox and keeps no cache, so every change queries again.
    ''' </summary>
    Public Sub CargarEncuestasFormacionEmpresarial() Handles uxFiltroCursosFE.ValoresModificados
        Dim oParametros As New Datos.GestorParametros
        Dim SinAgrupacion As Boolean
        SinAgrupacion = False
        Try
            ' The year is sent as typed, and only when ticked and not empty.
            If Me.uxFiltroCursosFE.CheckBoxAño.Checked And Me.uxFiltroCursosFE.TextBoxAño.Text <> String.Empty Then
                oParametros.Add("@CadenaIdsAñoSophia", Me.uxFiltroCursosFE.TextBoxAño.Text)
            End If

            ' The modality list is built twice: once to test for empty and once to send.
            If Me.uxFiltroCursosFE.CheckBoxModalidad.Checked And CreaListaEnteros(Me.uxFiltroCursosFE.ListBoxModalidad, ",", True, False) <> String.Empty Then
                oParametros.Add("@CadenaIdsModalidad", CreaListaEnteros(Me.uxFiltroCursosFE.ListBoxModalidad, ",", True, False))
            End If

            ' A null SelectedValue becomes 0 through IsNullOrNothing, so no selection, or a value
            ' of 0 or less, sends nothing. For example, grouping 6 sends
            ' @CadenaIdsAgrupacionSophia = 6.
            If Me.uxFiltroCursosFE.CheckBoxAgrupacion.Checked And CInt(IsNullOrNothing(Me.uxFiltroCursosFE.ComboBoxAgrupacion.SelectedValue, 0)) > 0 Then
                oParametros.Add("@CadenaIdsAgrupacionSophia", Me.uxFiltroCursosFE.ComboBoxAgrupacion.SelectedValue)
            End If

            ' With no usable filter the parameter set stays empty and the procedure runs without
            ' parameters.
            CargaListBox(Me.uxfltEncuestasFE.ListBox, "up_en_Encuestas_Select", "nombre", "idencuesta", False, oParametros)
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the plan/action survey filter: only ticking triggers a reload.
    ''' </summary>
    Private Sub uxfltEncuestasFE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxfltEncuestasFE.CheckedChanged
        If Me.uxfltEncuestasFE.Checked Then
            CargarEncuestasFormacionEmpresarial()
        End If
    End Sub

    ''' <summary>
    ''' Empty handler on the same event as the parameterless overload above; it adds no work when
    ''' the filter changes.
    ''' </summary>
    Private Sub CargarEncuestasFormacionEmpresarial(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxFiltroCursosFE.ValoresModificados
    End Sub


End Class
