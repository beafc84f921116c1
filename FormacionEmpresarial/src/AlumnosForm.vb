Imports Recursos
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun
Imports Recursos.Comun.Datos
Imports Recursos.Resources
Imports Recursos.Extensiones

Public Class AlumnosForm

    Public Overrides Sub PreInicializacion()
        myThreadConsulta.TiempoEspera = 40
        ' Al no ser tabla de mantenimiento, eliminamos el botón de nuevo y el de eliminar
        Comun.ControlUX.EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonNuevo)
        Comun.ControlUX.EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonEliminar)
    End Sub


    Public Overrides Sub EstablecerManejadoresAcciones()
        ' Llamamos a la clase base que realizar la automatización de este método
        MyBase.EstablecerManejadoresAcciones()

        ' Añadimos el manejadores de eventos a los botones que son propios de esta versión
        uxToolStripButtonNuevo.Tag = New EventHandler(AddressOf Nuevo)
        ' Each handler is kept in the button's Tag instead of being wired with a Handles clause.
        uxToolStripButtonVer.Tag = New EventHandler(AddressOf Ver)
        uxToolStripButtonModificar.Tag = New EventHandler(AddressOf Modificar)
        uxToolStripButtonEliminar.Tag = New EventHandler(AddressOf Eliminar)
        uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
        uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
        uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)
    End Sub


    ''' <summary>
    ''' Every action gets a new AlumnosModiForm; tipoAccion is not consulted.
    ''' </summary>
    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As TipoAccionEstandarFormulario) As GalvaraFormModi20
        Dim formulario As New AlumnosModiForm
        Return formulario
    End Function


    ''' <summary>
    ''' Adds nothing to parametros or cadenaFiltrado.
    ''' </summary>
    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As GestorParametros, ByRef cadenaFiltrado As String)

    End Sub


    ''' <summary>
    ''' Only delegates to the base implementation.
    ''' </summary>
    Public Overrides Function CargarDatos(ByVal id As Object) As Object
        ' Llamamos al padre
        Return MyBase.CargarDatos(id)
    End Function


    Public Overrides Sub DespuesCargarDatos()
    End Sub


    ''' <summary>
    ''' With no Return statement this always yields False, the default Boolean value.
    ''' </summary>
    Public Overrides Function ComprobacionEliminar() As Boolean
    End Function

    Public Overrides Sub EliminarPersonalizado(ByVal id As Integer)

    End Sub

End Class
