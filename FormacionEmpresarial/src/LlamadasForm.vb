' Lists calls for one course-student record. The record's id is set through IdCursoAlumno before
' use, then copied into each edit form this list opens and added as a filter parameter whenever it
' is nonzero. Toolbar buttons carry their handlers in their Tag properties.
Imports Recursos
Imports Recursos.Comun.ControlUX
Public Class LlamadasForm

#Region " Propiedades "

    ''' <summary>
    ''' Zero means no record was given, and then no filter parameter is added.
    ''' </summary>
    Private iIdCursoAlumno As Integer

    Public Property IdCursoAlumno As Integer
        Get
            Return iIdCursoAlumno
        End Get
        Set(ByVal value As Integer)
            iIdCursoAlumno = value
        End Set
    End Property

#End Region

#Region " Eventos "
    ''' <summary>
    ''' PreInicializacion
    ''' </summary>
    Public Overrides Sub PreInicializacion()


    End Sub

    ''' <summary>
    ''' EstablecerManejadoresAcciones
    ''' </summary>
    Public Overrides Sub EstablecerManejadoresAcciones()
        ' The base setup runs first, so the Tag assignments below come after it.
        MyBase.EstablecerManejadoresAcciones()

        uxToolStripButtonNuevo.Tag = New EventHandler(AddressOf Nuevo)
        uxToolStripButtonVer.Tag = New EventHandler(AddressOf Ver)
        uxToolStripButtonModificar.Tag = New EventHandler(AddressOf Modificar)
        uxToolStripButtonEliminar.Tag = New EventHandler(AddressOf Eliminar)
        uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
        uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
        uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)
    End Sub
    ''' <summary>
    ''' CogeFormularioAccion
    ''' </summary>
    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As Comun.ControlUX.TipoAccionEstandarFormulario) As Comun.ControlUX.GalvaraFormModi20
        ' A fresh edit form is built for every action; tipoAccion is not consulted.
        Dim form As New LlamadasModiForm()

        ' The edit form gets the same course-student id as this list.
        form.IdCursoAlumno = iIdCursoAlumno

        Return form
    End Function
    ''' <summary>
    ''' CogeInformacionFiltros
    ''' </summary>
    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As Comun.Datos.GestorParametros, ByRef cadenaFiltrado As String)

        ' With id 12, the parameter IdCursoAlumno=12 is added. With 0, nothing is added.
        ' cadenaFiltrado is never changed.
        If iIdCursoAlumno <> 0 Then
            parametros.Add("IdCursoAlumno", iIdCursoAlumno)
        End If

    End Sub

    ''' <summary>
    ''' CargarDatos
    ''' </summary>
    Public Overrides Function CargarDatos(ByVal id As Object) As Object
        Return Nothing
    End Function
    Public Overrides Sub DespuesCargarDatos()
    End Sub
    Public Overrides Function ComprobacionEliminar() As Boolean
        ' Always True, so deletion proceeds without an extra check here.
        Return True
    End Function

    Public Overrides Sub EliminarPersonalizado(ByVal id As Integer)
    End Sub
#End Region

End Class
