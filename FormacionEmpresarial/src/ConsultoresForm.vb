' Lists consultants in a search form built on GalvaraFormBusqueda20 and adds consultant-specific
' toolbar actions. PreInicializacion adds a contacts module bar, turns the active filter on and
' changes the title when Latam is set. EstablecerManejadoresAcciones puts a handler in each
' toolbar button's Tag and, if IdDelegacion is nonzero, locks the delegation filter to it, so both
' properties must be set before these run. The Latam flag is sent as the @Latam filter parameter
' and copied to every edit form. The extra actions open a training-actions dialog for the selected
' consultant, a files form built from the grid, and a tree view loaded by a stored procedure.
Imports Recursos
Imports Recursos.Comun
Imports Recursos.Comun.Datos
Imports General

Public Class ConsultoresForm

    Inherits GalvaraFormBusqueda20

    ''' ----------------------------------------------------------------------------------
    ''' Propiedades
    ''' ----------------------------------------------------------------------------------

    Private bLatam As Boolean
    ''' <summary>
    ''' Read by PreInicializacion, CogeFormularioAccion and CogeInformacionFiltros, so it must be
    ''' set before the form initialises.
    ''' </summary>
    Public Property Latam() As Boolean
        Get
            Return bLatam
        End Get
        Set(ByVal value As Boolean)
            bLatam = value
        End Set
    End Property

    ''' <summary>
    ''' Zero means no fixed delegation, so the delegation filter stays free.
    ''' </summary>
    Private _IdDelegacion As Int32 = 0
    Property IdDelegacion() As Int32
        Get
            Return _IdDelegacion
        End Get
        Set(ByVal value As Int32)
            _IdDelegacion = value
        End Set
    End Property

    ''' ----------------------------------------------------------------------------------
    ''' PreInicialización
    ''' ----------------------------------------------------------------------------------
    Public Overrides Sub PreInicializacion()

        Try
            Dim modContactos As New ModuloContactos(Me, 0, 0, 8)
            ' Contact buttons are hidden and only the module bar is added. The local reference is
            ' dropped once the bar exists.
            modContactos.MostrarBotonesContacto = False
            modContactos.AgregaBarraModulo()
            modContactos = Nothing

            ' The active filter starts checked with the first combo entry selected.
            uxfltActivo.Checked = True
            uxfltActivo.ComboBox.SelectedIndex = 0
            If bLatam Then
                Me.Text = "Preinscriptores Latam"
            End If
        Catch ex As Exception
            ' Errors are logged but not rethrown, so the form still opens after a failure here.
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' ---------------------------------------------------------------------------------
    '''  "Establece manejadores" para los botones de la barra de herramientas
    ''' ---------------------------------------------------------------------------------
    Public Overrides Sub EstablecerManejadoresAcciones()
        MyBase.EstablecerManejadoresAcciones()

        'En el Tag ponemos los manejadores
        uxToolStripButtonNuevo.Tag = New EventHandler(AddressOf Nuevo)
        uxToolStripButtonVer.Tag = New EventHandler(AddressOf Ver)
        uxToolStripButtonModificar.Tag = New EventHandler(AddressOf Modificar)
        uxToolStripButtonEliminar.Tag = New EventHandler(AddressOf Eliminar)
        uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
        uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
        uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)
        uxToolStripButtonDocumentosCatalogoRedAgencias.Tag = New EventHandler(AddressOf DocumentosCatalogoRedAgencias)
        uxToolStripButtonCatalogoRedAgencias.Tag = New EventHandler(AddressOf CatalogoRedAgencias)
        uxToolStripButtonArbolConsultores.Tag = New EventHandler(AddressOf ArbolConsultores)
        ' With a nonzero IdDelegacion the filter is checked, set to that id and disabled, so the
        ' user cannot widen the search. For example, IdDelegacion = 3 keeps results to delegation
        ' 3.
        If IdDelegacion <> 0 Then
            uxfltDelegacion.Checked = True
            ControlUX.PonerValor(IdDelegacion, uxfltDelegacion.ComboBox)
            uxfltDelegacion.Enabled = False
        End If


    End Sub

    Private Sub CatalogoRedAgencias(ByVal sender As System.Object, ByVal e As EventArgs)
        Dim frm As ConsultoresAccionesFormativasModiForm
        Dim fila As DataRow

        Try

            fila = ControlUX.CogeRegistroActual(uxgrd)

            ' With no current row the user gets a message and no form opens.
            If fila Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Modificación")
                Exit Sub
            End If

            frm = New ConsultoresAccionesFormativasModiForm()
            ' The id is read from the column named by NombreIdRegistro. A DBNull value makes CInt
            ' throw, and the Catch below logs it.
            frm.IdConsultor = CInt(fila.Item(Me.NombreIdRegistro))
            ' Opens as a modal dialog, so this form waits until it closes.
            frm.ShowDialog()

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try

    End Sub

    Private Sub DocumentosCatalogoRedAgencias(ByVal sender As System.Object, ByVal e As EventArgs)
        Dim frm As ArchivosForm
        Dim fila As DataRow

        Try

            fila = ControlUX.CogeRegistroActual(uxgrd)

            ' A current row is required, but the owner lists below come from uxgrd, not just the
            ' selected row.
            If fila Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Modificación")
                Exit Sub
            End If

            frm = New ArchivosForm()
            With frm
                .IdTipoPropietario = 25
                ' Ids and names are joined with "," into strings that the files form uses as its
                ' owners.
                .CadenaIdsPropietario = ControlUX.CreaListaEnteros(uxgrd, Me.NombreIdRegistro, ",", True)
                .CadenaNombresPropietario = ControlUX.CreaListaEnteros(uxgrd, uxColumnNombre.DataPropertyName, ",", True)
                .ModoGuardado = ModuloArchivos.TipoModoGuardado.GuardaNombreArchivo
                .AsignarDesasignarArchivosVisible = True
                .AsignarPropietariosVisible = True
                .MostrarNoAsignados = False
                .SinFiltros = True
                .ModoVisor = False
                .SeleccionarTodo = True
                .CargarDatosAlIniciar = True
                ' Opens as a non-modal MDI child of the main window, unlike the modal dialog in
                ' CatalogoRedAgencias.
                .MdiParent = GLOBAL_FormularioPrincipalInstancia
                .Show()
            End With

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try

    End Sub

    Private Sub ArbolConsultores(ByVal sender As System.Object, ByVal e As EventArgs)
        With Me
            Try
                Dim frm As New ArbolConsultaForm
                ' The tree's content comes entirely from this stored procedure, and file display
                ' is turned off.
                frm.ProcSelectArbolConsulta = "up_ArbolConsulta_fe_Consultores"
                frm.OcultarArchivos = True
                frm.MdiParent = GLOBAL_FormularioPrincipalInstancia
                frm.Show()
                frm = Nothing

            Catch ex As Exception
                ControlErrores.Log(ex, Me, True, "[ArbolConsultores]")
            End Try
        End With
    End Sub

    ''' ---------------------------------------------------------------------------------
    '''  Crea un formulario de Modificación del tipo de la modificación
    ''' ---------------------------------------------------------------------------------
    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As Recursos.Comun.ControlUX.TipoAccionEstandarFormulario) As Recursos.Comun.ControlUX.GalvaraFormModi20
        ' Every tipoAccion gets the same edit form, and only the Latam flag is passed to it.
        Dim modificacion As New ConsultoresModiForm
        modificacion.Latam = bLatam
        Return modificacion
    End Function

#Region "Filtros"

    ''' ---------------------------------------------------------------------------------
    '''  Obtiene información de filtros personalizados no estándar
    ''' ---------------------------------------------------------------------------------
    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As GestorParametros, ByRef cadenaFiltrado As String)
        Try
            ' Adds @Latam to the query parameters and leaves cadenaFiltrado unchanged.
            parametros.Add("@Latam", bLatam)
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region

#Region "Implementar métodos abstractos"

    ''' <summary>
    ''' Returns Nothing, so no record loading is done here.
    ''' </summary>
    Public Overrides Function CargarDatos(ByVal id As Object) As Object
        Return Nothing
    End Function

    Public Overrides Sub DespuesCargarDatos()

    End Sub

    ''' <summary>
    ''' Always True, so this form never blocks a delete.
    ''' </summary>
    Public Overrides Function ComprobacionEliminar() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Empty, so deletion adds no custom steps.
    ''' </summary>
    Public Overrides Sub EliminarPersonalizado(ByVal id As Integer)

    End Sub

#End Region

End Class
