' Lists incidents in a search form, filtered by a relation type and by a course, course-student or
' course-teacher id that the caller sets before the form initializes. PreInicializacion drops the
' New button when no id is set, and EstablecerManejadoresAcciones wires the toolbar only for the
' buttons that remain. PostInicializacion runs a search at once when any id is set.
' CogeInformacionFiltros turns the non-zero values into query parameters, and CogeFormularioAccion
' passes the same context to the edit form.
Imports Recursos
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.Datos
Imports RecursosFE.ComunFE.Datos
Imports System.Data.SqlClient
Public Class IncidenciasForm
    Inherits GalvaraFormBusqueda20

#Region "Propiedades"
    ''' <summary>
    ''' TiposRelacion.Ninguno means no relation-type parameter is added in CogeInformacionFiltros.
    ''' </summary>
    Private iIdTipoRelacion As TiposRelacion
    Public Property IdTipoRelacion() As TiposRelacion
        Get
            Return iIdTipoRelacion
        End Get
        Set(ByVal value As TiposRelacion)
            iIdTipoRelacion = value
        End Set
    End Property

    ''' <summary>
    ''' Zero in this id and the two below means "not set". Set them before initialization, because
    ''' PreInicializacion, EstablecerManejadoresAcciones and PostInicializacion read them.
    ''' </summary>
    Private iIdCurso As Integer
    Public Property IdCurso() As Integer
        Get
            Return iIdCurso
        End Get
        Set(ByVal value As Integer)
            iIdCurso = value
        End Set
    End Property
    Private iIdCursoAlumno As Integer
    Public Property IdCursoAlumno() As Integer
        Get
            Return iIdCursoAlumno
        End Get
        Set(ByVal value As Integer)
            iIdCursoAlumno = value
        End Set
    End Property
    Private iIdCursoDocente As Integer
    Public Property IdCursoDocente() As Integer
        Get
            Return iIdCursoDocente
        End Get
        Set(ByVal value As Integer)
            iIdCursoDocente = value
        End Set
    End Property
#End Region

#Region "Ciclo de vida del formulario"

    Public Overrides Sub PreInicializacion()
        ' New is removed only when all three ids are zero. For example, IdCursoAlumno = 5 alone
        ' keeps the button.
        If IdCurso = 0 AndAlso IdCursoAlumno = 0 AndAlso IdCursoDocente = 0 Then
            EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonNuevo)
        End If
    End Sub


    ' Establecer los manejadores de eventos del formulario
    Public Overrides Sub EstablecerManejadoresAcciones()
        MyBase.EstablecerManejadoresAcciones()
        If IdCurso <> 0 OrElse IdCursoAlumno <> 0 OrElse IdCursoDocente <> 0 Then
            ' This repeats the PreInicializacion test, so Nuevo is attached only when the New
            ' button was kept.
            uxToolStripButtonNuevo.Tag = New EventHandler(AddressOf Nuevo)
        End If
        ' Each button's action is the EventHandler stored in its Tag.
        uxToolStripButtonVer.Tag = New EventHandler(AddressOf Ver)
        uxToolStripButtonModificar.Tag = New EventHandler(AddressOf Modificar)
        uxToolStripButtonEliminar.Tag = New EventHandler(AddressOf Eliminar)
        uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)

        uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
        uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)

    End Sub


    ' Acciones realizadas tras la inicialización
    Public Overrides Sub PostInicializacion()
        MyBase.PostInicializacion()

        ' With no id set, the list is not loaded automatically on opening.
        If IdCurso <> 0 Or IdCursoAlumno <> 0 Or IdCursoDocente <> 0 Then
            Busqueda()
        End If
    End Sub


    ' Asignamos valor a las propiedades del formulario que nos ha llamado a nosotros
    ' Función que debe devolver un GalvaraFormModi20
    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As TipoAccionEstandarFormulario) As GalvaraFormModi20
        ' Every action gets a new edit form that carries this form's relation type and the three
        ' ids, set or zero.
        Dim oFrm As IncidenciasModiForm = New IncidenciasModiForm
        oFrm.IdTipoRelacion = Me.IdTipoRelacion
        oFrm.IdCurso = Me.IdCurso
        oFrm.IdCursoAlumno = Me.IdCursoAlumno
        oFrm.IdCursoDocente = Me.IdCursoDocente
        Return oFrm
    End Function


    ' Recoger los datos de los filtros que nos han pasado
    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As GestorParametros, ByRef cadenaFiltrado As String)
        ' Only set values become parameters. For example, IdCurso = 12 with the other ids zero
        ' adds just @IdCurso, plus @IdTipoRelacion when it is not Ninguno. cadenaFiltrado is never
        ' changed.
        If Me.IdTipoRelacion <> TiposRelacion.Ninguno Then
            parametros.Add("@IdTipoRelacion", Me.IdTipoRelacion)
        End If
        If Me.IdCurso <> 0 Then
            parametros.Add("@IdCurso", Me.IdCurso)
        End If
        If Me.IdCursoAlumno <> 0 Then
            parametros.Add("@IdCursoAlumno", Me.IdCursoAlumno)
        End If
        If Me.IdCursoDocente <> 0 Then
            parametros.Add("@IdCursoDocente", Me.IdCursoDocente)
        End If
    End Sub

    ' Primera carga de datos del detalle
    Public Overrides Function CargarDatos(ByVal id As Object) As Object

        ' No detail data is loaded here; Nothing is returned for any id.
        Return Nothing

    End Function

    ' Carga de datos tras el detalle (combos)
    Public Overrides Sub DespuesCargarDatos()

    End Sub

    ' Comprobar que se puede eliminar
    Public Overrides Function ComprobacionEliminar() As Boolean

        ' Always returning True means this check never blocks a deletion.
        Return True

    End Function

    ' Borrar más información aparte del registro principal
    Public Overrides Sub EliminarPersonalizado(ByVal [id] As Integer)

    End Sub

#End Region

End Class
