' An alert list and search form that either lists all alerts or narrows itself to one course,
' course-student or course-teacher, depending on which ids the caller sets through the properties.
' Those ids must be set before the base form runs its initialization hooks, because
' PreInicializacion, EstablecerManejadoresAcciones and PostInicializacion all read them to decide
' which toolbar buttons stay and whether a search starts on its own. CogeInformacionFiltros turns
' the same ids, plus every checked criterion in the course filter panel, into query parameters.
' CogeFormularioAccion passes the same ids on to the edit form.
Imports Recursos
Imports Recursos.Comun
Imports Recursos.Comun.Datos
Imports Recursos.Comun.ControlUX

Public Class AlertasForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda20

#Region " ATRIBUTOS COMPONENTES GRÁFICOS "

    ''' <summary>
    ''' The relation type is only a filter and a value for the edit form; unlike the three ids below
    ''' it never decides whether the form has a context.
    ''' </summary>
    Private iIdTipoRelacion As RecursosFE.ComunFE.Datos.TiposRelacion
    ''' <summary>
    ''' Zero means "not set" for this and the next two ids; any nonzero one of the three puts the
    ''' form into context mode.
    ''' </summary>
    Private iIdCurso As Integer
    Private iIdCursoAlumno As Integer
    Private iIdCursoDocente As Integer

#End Region

#Region " NUEVAS PROPIEDADES "

    Public Property IdTipoRelacion() As RecursosFE.ComunFE.Datos.TiposRelacion
        Get
            Return iIdTipoRelacion
        End Get
        Set(ByVal Value As RecursosFE.ComunFE.Datos.TiposRelacion)
            iIdTipoRelacion = Value
        End Set
    End Property
    Public Property IdCurso() As Integer
        Get
            Return iIdCurso
        End Get
        Set(ByVal Value As Integer)
            iIdCurso = Value
        End Set
    End Property
    Public Property IdCursoAlumno() As Integer
        Get
            Return iIdCursoAlumno
        End Get
        Set(ByVal value As Integer)
            iIdCursoAlumno = value
        End Set
    End Property
    Public Property IdCursoDocente() As Integer
        Get
            Return iIdCursoDocente
        End Get
        Set(ByVal Value As Integer)
            iIdCursoDocente = Value
        End Set
    End Property

#End Region

#Region " MÉTODOS GESTIÓN FORMULARIO "

    ''' <summary>
    ''' Without a context the New button is removed, so alerts can only be created from a course,
    ''' student or teacher context. With a context, the filter button is removed and Filtrar is
    ''' invoked directly with this form as sender. For example, with IdCurso = 5 the New button
    ''' stays and the filter button goes.
    ''' </summary>
    Public Overrides Sub PreInicializacion()

        Try
            If iIdCurso = 0 AndAlso iIdCursoAlumno = 0 AndAlso iIdCursoDocente = 0 Then
                Comun.EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonNuevo)
            Else
                Comun.EliminaBotonBarra(uxToolStripDatos, uxToolStripButtonFiltrar)
                Filtrar(Me, EventArgs.Empty)

            End If

        Catch ex As Exception

            ' Errors are only logged, so a failure here leaves the form open with whatever buttons
            ' were already removed.
            Comun.Log(ex, Me)

        End Try

    End Sub

    ''' <summary>
    ''' Handlers are stored in each button's Tag as EventHandler delegates.
    ''' </summary>
    Public Overrides Sub EstablecerManejadoresAcciones()

        MyBase.EstablecerManejadoresAcciones()

        ' Nuevo is bound only in context mode, mirroring PreInicializacion, which removes the New
        ' button otherwise.
        If iIdCurso <> 0 OrElse iIdCursoAlumno <> 0 OrElse iIdCursoDocente <> 0 Then
            uxToolStripButtonNuevo.Tag = New EventHandler(AddressOf Nuevo)
        End If
        uxToolStripButtonVer.Tag = New EventHandler(AddressOf Ver)
        uxToolStripButtonModificar.Tag = New EventHandler(AddressOf Modificar)
        uxToolStripButtonEliminar.Tag = New EventHandler(AddressOf Eliminar)
        uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
        uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
        uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)

    End Sub

    ''' <summary>
    ''' In context mode the list is loaded at once through Busqueda, so the user sees the course's
    ''' alerts without applying a filter.
    ''' </summary>
    Public Overrides Sub PostInicializacion()

        Try

            If iIdCurso <> 0 OrElse iIdCursoAlumno <> 0 OrElse iIdCursoDocente <> 0 Then
                Busqueda()
            End If

        Catch ex As Exception

            Comun.Log(ex, Me)

        End Try

    End Sub

#End Region

#Region " MÉTODOS GESTIÓN DATOS "

    ''' <summary>
    ''' Every action type gets the same edit form, with the relation and ids of this list; tipoAccion
    ''' is not used.
    ''' </summary>
    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As Recursos.Comun.ControlUX.TipoAccionEstandarFormulario) As Recursos.Comun.ControlUX.GalvaraFormModi20

        Dim frmModificacion As New AlertasModiForm With {.IdTipoRelacion = iIdTipoRelacion, .IdCurso = iIdCurso, .IdCursoAlumno = iIdCursoAlumno, .IdCursoDocente = iIdCursoDocente}

        Return frmModificacion

    End Function

    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As Recursos.Comun.Datos.GestorParametros, ByRef cadenaFiltrado As String)

        Try

            'Obtenemos información de filtros
            With Me

                ' The enum is compared with 0, so a relation type whose value is 0 is never sent
                ' as a filter.
                If iIdTipoRelacion <> 0 Then
                    parametros.Add("@IdTipoRelacion", iIdTipoRelacion)
                End If
                If iIdCurso <> 0 Then
                    parametros.Add("@IdCurso", iIdCurso)
                End If
                If iIdCursoAlumno <> 0 Then
                    parametros.Add("@IdCursoAlumno", iIdCursoAlumno)
                End If
                If iIdCursoDocente <> 0 Then
                    parametros.Add("@IdCursoDocente", iIdCursoDocente)
                End If

                With .uxFiltroCursos

                    If .CheckBoxCodigoAccion.Checked Then
                        ' Text criteria are sent as the raw box text, with no trimming or
                        ' validation.
                        parametros.Add("@CodigoAccion", .TextBoxCodigoAccion.Text)
                        Comun.CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxCodigoAccion, .TextBoxCodigoAccion)
                    End If
                    If .CheckBoxCodigoCurso.Checked Then
                        parametros.Add("@Codigo", .TextBoxCodigoCurso.Text)
                        Comun.CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxCodigoCurso, .TextBoxCodigoCurso)
                    End If
                    If .CheckBoxAño.Checked Then
                        parametros.Add("@Año", .TextBoxAño.Text)
                        ' Año is the only text criterion passed to CreaCadenaFiltro with
                        ' CadenaArgs.Numero.
                        Comun.CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxAño, .TextBoxAño, CadenaArgs.Numero)
                    End If
                    If .CheckBoxDenominacion.Checked Then
                        parametros.Add("@Denominacion", .TextBoxDenominacion.Text)
                        Comun.CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxDenominacion, .TextBoxDenominacion)
                    End If
                    If .CheckBoxFechaInicio.Checked Then
                        ' A date criterion always adds both bounds of its range from the two
                        ' pickers, so a single checkbox yields a Desde/Hasta pair.
                        parametros.Add("@FechaInicioDesde", .DateTimePickerFechaInicioDesde.Value)
                        parametros.Add("@FechaInicioHasta", .DateTimePickerFechaInicioHasta.Value)
                        Comun.CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxFechaInicio, .DateTimePickerFechaInicioDesde, .DateTimePickerFechaInicioHasta)
                    End If
                    If .CheckBoxFechaFin.Checked Then
                        parametros.Add("@FechaFinDesde", .DateTimePickerFechaFinDesde.Value)
                        parametros.Add("@FechaFinHasta", .DateTimePickerFechaFinHasta.Value)
                        Comun.CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxFechaFin, .DateTimePickerFechaFinDesde, .DateTimePickerFechaFinHasta)
                    End If
                    If .CheckBoxFechaComunicacionFTFE.Checked Then
                        parametros.Add("@FechaComunicacionFTFEDesde", .DateTimePickerFechaComunicacionFTFEDesde.Value)
                        parametros.Add("@FechaComunicacionFTFEHasta", .DateTimePickerFechaComunicacionFTFEHasta.Value)
                        Comun.CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxFechaComunicacionFTFE, .DateTimePickerFechaComunicacionFTFEDesde, .DateTimePickerFechaComunicacionFTFEHasta)
                    End If
                    If .CheckBoxBonificado.Checked Then
                        ' Combo criteria send SelectedValue, which is Nothing if no item is
                        ' selected.
                        parametros.Add("@IdTipoBonificacion", .ComboBoxBonificado.SelectedValue)
                        Comun.CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxBonificado, .ComboBoxBonificado)
                    End If
                    If .CheckBoxEntidadImpartidora.Checked Then
                        parametros.Add("@IdEntidadImpartidora", .ComboBoxEntidadImpartidora.SelectedValue)
                        Comun.CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxEntidadImpartidora, .ComboBoxEntidadImpartidora)
                    End If
                    If .CheckBoxTipoProducto.Checked Then
                        ' Multi-select criteria are sent as one parameter built by
                        ' CreaListaEnteros from the list box with "," as separator.
                        parametros.Add("@IdsTipoProducto", CreaListaEnteros(.ListBoxTipoProducto, ","))
                        Comun.CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxTipoProducto, .ListBoxTipoProducto)
                    End If
                    If .CheckBoxEstado.Checked Then
                        parametros.Add("@IdsTipoEstado", CreaListaEnteros(.ListBoxEstado, ","))
                        Comun.CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxEstado, .ListBoxEstado)
                    End If
                    If .CheckBoxModalidad.Checked Then
                        parametros.Add("@IdsTipoModalidad", CreaListaEnteros(.ListBoxModalidad, ","))
                        Comun.CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxModalidad, .ListBoxModalidad)
                    End If
                    If .CheckBoxAgrupacion.Checked Then
                        parametros.Add("@IdAgrupacion", .ComboBoxAgrupacion.SelectedValue)
                        Comun.CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxAgrupacion, .ComboBoxAgrupacion)
                    End If

                End With 'uxFiltroCursos

            End With

        Catch ex As Exception

            ' An exception is logged and swallowed, so the caller may go on with a parameter set
            ' that is only partly filled.
            Comun.Log(ex, Me)

        End Try

    End Sub

    ''' <summary>
    ''' Loading adds nothing of its own and returns whatever the base form's CargarDatos returns for
    ''' the id.
    ''' </summary>
    Public Overrides Function CargarDatos(ByVal id As Object) As Object

        Return MyBase.CargarDatos(id)

    End Function

    Public Overrides Sub DespuesCargarDatos()

    End Sub

    ''' <summary>
    ''' The result is set by assigning to the function name, and it is always True, so this form
    ''' never blocks a deletion by its own check.
    ''' </summary>
    Public Overrides Function ComprobacionEliminar() As Boolean

        ComprobacionEliminar = True

    End Function

#End Region

End Class
