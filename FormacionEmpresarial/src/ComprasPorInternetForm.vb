' Lists internet purchases in a search grid and shows the lines of the selected purchase in a
' second grid. The base search form loads the purchases. After each load, DespuesCargarDatos
' either clears the lines grid or replays the purchases grid's cell-click handler, which queries
' the lines by the selected row's IdCompra. Toolbar buttons receive their handlers through their
' Tag property. Every action type yields a new ComprasPorInternetModiForm.
Imports Recursos
Imports Recursos.Comun
Imports Recursos.Textos
Imports Recursos.Comun.Constantes
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.ControlErrores
Imports System.Windows.Forms
Imports Recursos.Comun.Datos

''' -----------------------------------------------------------------------------
''' Project	 : FormacionEmpresarial
''' Class	 : ComprasPorInternetForm
''' 
''' -----------------------------------------------------------------------------
''' <summary>
''' Formulario de ComprasPorInternet
''' </summary>
''' <remarks>
''' </remarks>
''' -----------------------------------------------------------------------------
Public Class ComprasPorInternetForm
    Inherits GalvaraFormBusqueda20

    ''' <summary>
    ''' Runs before initialization and removes the New, View, Modify and Delete buttons from the
    ''' general toolbar.
    ''' </summary>
    Public Overrides Sub PreInicializacion()

        EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonNuevo)
        EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonVer)
        EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonModificar)
        EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonEliminar)

    End Sub

    ''' <summary>
    ''' After the base call sets up the standard toolstrip and menu, each button's Tag is given its
    ''' EventHandler; the Change state button reuses Modificar, so it opens the same edit form.
    ''' </summary>
    Public Overrides Sub EstablecerManejadoresAcciones()
        'Gestión del toolstrip y menú estándar
        MyBase.EstablecerManejadoresAcciones()

        'botón Nuevo
        uxToolStripButtonNuevo.Tag = New EventHandler(AddressOf Nuevo)
        'botón Ver
        uxToolStripButtonVer.Tag = New EventHandler(AddressOf Ver)
        'botón Modificar
        uxToolStripButtonModificar.Tag = New EventHandler(AddressOf Modificar)
        'botón Eliminar
        uxToolStripButtonEliminar.Tag = New EventHandler(AddressOf Eliminar)
        'botón Salir
        uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
        'botón Filtar
        uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
        'botón Buscar
        uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)
        'botón Cambiar estado
        uxToolStripButtonCambiarEstado.Tag = New EventHandler(AddressOf Modificar)
    End Sub

    ''' <summary>
    ''' tipoAccion is ignored; each call returns a fresh edit form instance.
    ''' </summary>
    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As Comun.ControlUX.TipoAccionEstandarFormulario) As Comun.ControlUX.GalvaraFormModi20
        Return New ComprasPorInternetModiForm
    End Function

    ''' <summary>
    ''' Adds no parameters and leaves cadenaFiltrado untouched, so this form contributes no extra
    ''' filter.
    ''' </summary>
    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As Comun.Datos.GestorParametros, ByRef cadenaFiltrado As String)

    End Sub

    ''' <summary>
    ''' Returns Nothing for any id.
    ''' </summary>
    Public Overrides Function CargarDatos(ByVal id As Object) As Object
        Return Nothing
    End Function


    Public Overrides Sub DespuesCargarDatos()
        Try
            ' The lines grid is otherwise only refreshed by a cell click, so after each search it is
            ' cleared or reloaded here, or it keeps the previous request's lines.
            If myDataTable.Rows.Count = 0 Then  'Select sin resultados
                uxgrdLineas.DataSource = Nothing
            Else
                ' Passing Nothing as the event args works because the handler reads only the
                ' grid's current row, never e.
                uxgrd_CellClick(uxgrd, Nothing)
            End If

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try

    End Sub
    ''' <summary>
    ''' Always returns True, and EliminarPersonalizado does nothing with the id.
    ''' </summary>
    Public Overrides Function ComprobacionEliminar() As Boolean
        Return True
    End Function

    Public Overrides Sub EliminarPersonalizado(ByVal id As Integer)
    End Sub

#Region " Manejadores de eventos "
    Private Sub uxfltUsuario_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles uxfltIdConsultor.ClickBoton
        Try
            ' Establecemos el formulario que vamos a mostrar cuando pulse el boton
            ' de busqueda.
            uxfltIdConsultor.ControlEnlazado = New ConsultoresForm

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxfltIdEmpresaConvenio_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles uxfltIdEmpresaConvenio.ClickBoton
        Try
            ' Same pattern: a new ClientesAgrupacionForm becomes the picker for the agreement
            ' company filter.
            uxfltIdEmpresaConvenio.ControlEnlazado = New ClientesAgrupacionForm

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxgrd_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles uxgrd.CellClick
        Try
            ' Current row of the purchases grid, or Nothing when no row is selected, for example
            ' when the grid is empty.
            Dim regActual As DataRow = ControlUX.CogeRegistroActual(uxgrd)
            If regActual IsNot Nothing Then
                ' Fetches the purchase lines through the stored procedure, using the selected
                ' row's IdCompra as @IdCompra.
                Dim data As DataTable = Datos.Select("up_fe_ComprasLineas_Select", "@IdCompra", regActual("IdCompra"))
                ControlUX.CargaGrid(data, uxgrdLineas)
                ' Sizes the columns to fit all cells after binding.
                ControlUX.FormatoRapidoGrid(uxgrdLineas, DataGridViewAutoSizeColumnsMode.AllCells)
            Else
                ' Clearing the source keeps lines from a previously selected purchase from staying
                ' visible.
                uxgrdLineas.DataSource = Nothing
            End If

        Catch ex As Exception
            ' Errors are logged against this form rather than raised, so a failed line query
            ' leaves the lines grid unchanged.
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region
End Class
