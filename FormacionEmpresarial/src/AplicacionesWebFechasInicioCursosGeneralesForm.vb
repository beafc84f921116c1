' Lists course start dates for a date range. On startup it sets the start-date filter to the
' current calendar year and searches. Toolbar buttons keep their handler delegates in their Tag.
' The view and modify buttons are removed. Every action opens the same edit form, and the filter,
' load and delete hooks add nothing.
Imports Recursos

Public Class AplicacionesWebFechasInicioCursosGeneralesForm
#Region " Declaraciones "


#End Region


#Region "Procedimientos"

    Public Overrides Sub PreInicializacion()

        Me.uxfltFechaInicio.Checked = True
        ' CDate parses using the current culture, so "31/12/" on the next line only converts where
        ' the day comes before the month.
        Me.uxfltFechaInicio.DateTimePickerDesde.Value = CDate("01/01/" & Year(Date.Today))
        Me.uxfltFechaInicio.DateTimePickerHasta.Value = CDate("31/12/" & Year(Date.Today))


        ' The search runs after the filter is set, so the first results cover January 1 to
        ' December 31 of this year.
        Busqueda()
    End Sub

    Public Overrides Sub EstablecerManejadoresAcciones()


        MyBase.EstablecerManejadoresAcciones()

        Me.uxToolStripButtonNuevo.Tag = New System.EventHandler(AddressOf Me.Nuevo)
        Me.uxToolStripButtonVer.Tag = New System.EventHandler(AddressOf Me.Ver)
        Me.uxToolStripButtonModificar.Tag = New System.EventHandler(AddressOf Me.Modificar)
        Me.uxToolStripButtonEliminar.Tag = New System.EventHandler(AddressOf Me.Eliminar)
        Me.uxToolStripButtonSalir.Tag = New System.EventHandler(AddressOf Me.Salir)

        Me.uxToolStripButtonFiltrar.Tag = New System.EventHandler(AddressOf Me.Filtrar)
        Me.uxToolStripButtonBuscar.Tag = New System.EventHandler(AddressOf Me.Buscar)

        ' These removals run after the base setup and after the Tag assignments.
        Recursos.Comun.ControlUX.EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonVer)
        Recursos.Comun.ControlUX.EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonModificar)

    End Sub
    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As Recursos.Comun.ControlUX.TipoAccionEstandarFormulario) As Recursos.Comun.ControlUX.GalvaraFormModi20

        ' tipoAccion is ignored, so new and delete both get this form type.
        Dim oFormModi As New AplicacionesWebFechasInicioCursosGeneralesModiForm

        Return oFormModi

    End Function

    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As Recursos.Comun.Datos.GestorParametros, ByRef cadenaFiltrado As String)

    End Sub

    Public Overrides Function CargarDatos(ByVal id As Object) As Object

        Return Nothing
    End Function

    Public Overrides Sub DespuesCargarDatos()

    End Sub

    Public Overrides Function ComprobacionEliminar() As Boolean

        ' Returning True lets every deletion go ahead.
        Return True

    End Function

    Public Overrides Sub EliminarPersonalizado(ByVal id As Integer)

    End Sub

#End Region


End Class
