' Loading half of the student–course search form. It binds a background query helper to the grid,
' the search button and the status strip, and hooks every toolbar button to its handler. It then
' applies the presets that the caller set through the public properties before the form showed. In
' docked mode the filter opens at once. A preset customer fills and locks the customer filter, and
' a preset product-type list selects and locks matching types. The customer search waits until
' both presets are in place. Any exception during load goes to ControlErrores.Log instead of
' propagating.
Imports Recursos
Imports Recursos.FiltroBase
Imports Recursos.Comun
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.Threads
Imports Recursos.Comun.Datos
Imports RecursosFE

Partial Public Class AlumnosCursosForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda
    Implements CompartidoFormacionEmpresarial.Modulo.IFormularioBusquedaRefrescable

#Region "Declaraciones"

    ''' <summary>
    ''' Runs the ProcSelect query into myDataTable and drives the grid, search button, progress bar
    ''' and record-count label assigned in Load.
    ''' </summary>
    Private WithEvents myThreadConsulta As Recursos.Comun.Threads.ThreadConsulta

    Private WithEvents myModiForm As CursosAlumnosDocentesForm

    ''' <summary>
    ''' Preset customer id, read only during Load; zero means no preset.
    ''' </summary>
    Public Property IdCliente() As Integer
        Get
            Return iIdCliente
        End Get
        Set(value As Integer)
            iIdCliente = value
        End Set
    End Property

    ''' <summary>
    ''' When nonzero at load, Busqueda runs straight away, before the product-type preset is
    ''' applied.
    ''' </summary>
    Public Property IdCursoAlumno() As Integer
        Get
            Return iIdCursoAlumno
        End Get
        Set(value As Integer)
            iIdCursoAlumno = value
        End Set
    End Property

    Public Property FormularioAcoplado As Boolean
        Get
            Return bFormularioAcoplado
        End Get
        Set(value As Boolean)
            bFormularioAcoplado = value
        End Set
    End Property

    ''' <summary>
    ''' Comma-delimited type ids that need a leading and trailing comma, because each IdTipo is
    ''' matched as ",id,". For example, ",3,7," selects types 3 and 7 but not 37.
    ''' </summary>
    Public Property CadenaIdsTipoProducto As String
        Get
            Return sCadenaIdsTipoProducto
        End Get
        Set(value As String)
            sCadenaIdsTipoProducto = value
        End Set
    End Property
#End Region

    Private Sub PlantillaForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim oDt As DataTable
        Dim iIndex As Integer
        Dim bBuscarCliente As Boolean = False
        Try
            ' The thread gets the form, the query name and the table it fills, then the controls
            ' it updates while running.
            myThreadConsulta = New Recursos.Comun.Threads.ThreadConsulta(Me, ProcSelect, myDataTable)
            myThreadConsulta.DataGridView = uxgrd
            myThreadConsulta.Button = uxbtnBuscar
            myThreadConsulta.ToolStripProgressBar = uxToolStripProgressBar
            myThreadConsulta.ToolStripStatusLabel = uxToolStripStatusLabelRegistros
            myThreadConsulta.FormatearColumnas = True
            AddHandler uxToolStripButtonVerDocumentacion.Click, AddressOf VerDocumentacion
            AddHandler uxToolStripButtonSalir.Click, AddressOf Salir
            AddHandler uxToolStripButtonFiltrar.Click, AddressOf Filtrar
            AddHandler uxToolStripButtonBuscar.Click, AddressOf Buscar
            AddHandler uxbtnBuscar.Click, AddressOf Buscar
            AddHandler uxToolStripButtonDatosAlumnos.Click, AddressOf DatosAlumnos
            AddHandler uxToolStripButtonMatricularAlumno.Click, AddressOf MatricularAlumno
            AddHandler uxToolStripButtonDesmatricularAlumno.Click, AddressOf DesmatricularAlumno
            AddHandler uxToolStripButtonCambiarContrasenaAlumno.Click, AddressOf CambiarContrasenaAlumno
            AddHandler uxToolStripButtonBajaAlumnoSinMatricular.Click, AddressOf BajaAlumno
            AddHandler uxToolStripButtonAltaDocente.Click, AddressOf AltaDocente
            AddHandler uxToolStripButtonVerIncidencias.Click, AddressOf VerIncidencias
            AddHandler uxToolStripButtonVerAlertas.Click, AddressOf VerAlertas
            AddHandler uxToolStripButtonLlamadas.Click, AddressOf Llamadas
            ' Each button also stores its handler as an EventHandler in Tag, so the delegate can
            ' be reached from the button object as well as through Click.
            uxToolStripButtonVerDocumentacion.Tag = New EventHandler(AddressOf VerDocumentacion)
            uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
            uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
            uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)
            uxToolStripButtonDatosAlumnos.Tag = New EventHandler(AddressOf DatosAlumnos)
            uxToolStripButtonMatricularAlumno.Tag = New EventHandler(AddressOf MatricularAlumno)
            uxToolStripButtonDesmatricularAlumno.Tag = New EventHandler(AddressOf DesmatricularAlumno)
            uxToolStripButtonCambiarContrasenaAlumno.Tag = New EventHandler(AddressOf CambiarContrasenaAlumno)
            uxToolStripButtonBajaAlumnoSinMatricular.Tag = New EventHandler(AddressOf BajaAlumno)
            uxToolStripButtonAltaDocente.Tag = New EventHandler(AddressOf AltaDocente)
            uxToolStripButtonVerIncidencias.Tag = New EventHandler(AddressOf VerIncidencias)
            uxToolStripButtonVerAlertas.Tag = New EventHandler(AddressOf VerAlertas)
            uxToolStripButtonLlamadas.Tag = New EventHandler(AddressOf Llamadas)
            ' A docked form runs Filtrar once and loses its Filtrar button.
            If bFormularioAcoplado Then
                Filtrar(sender, e)
                EliminaBotonBarra(uxToolStripDatos, uxToolStripButtonFiltrar)
            End If
            InicializaFormulario(Me)

            If iIdCliente <> 0 Then
                ' Resolves the customer's RazonSocial. If no row comes back, the filter stays
                ' untouched and no automatic search happens.
                oDt = [Select]("up_fe_Clientes_Select", "@IdCliente", iIdCliente)
                If oDt IsNot Nothing AndAlso oDt.Rows.Count <> 0 Then
                    uxfltCliente.TextBox.Text = CogeTextoSinNulos(oDt.Rows(0)("RazonSocial"))
                    uxfltCliente.Valor = iIdCliente
                    uxfltCliente.Checked = True
                    ' Disabling keeps the user from replacing the preset customer.
                    uxfltCliente.Enabled = False

                    ' The search starts once the product-type preset further down is
                    ' applied.
                    bBuscarCliente = True
                End If
            End If

            If iIdCursoAlumno <> 0 Then
                Busqueda()
            End If

            ' The type checkbox and list are disabled so the preset cannot be edited. The
            ' selection is cleared before matching ids are re-added.
            If Not IsNullOrNothingOrEmpty(sCadenaIdsTipoProducto) Then
                uxFiltroCursos.CheckBoxTipoProducto.Checked = True
                uxFiltroCursos.CheckBoxTipoProducto.Enabled = False
                uxFiltroCursos.ListBoxTipoProducto.Enabled = False
                uxFiltroCursos.ListBoxTipoProducto.SelectedItems.Clear()
                For iIndex = 0 To uxFiltroCursos.ListBoxTipoProducto.Items.Count - 1 Step 1
                    ' Each list item is a DataRowView, and its IdTipo is wrapped in commas for an
                    ' exact match. With ",5," an item whose IdTipo is 5 is selected, but one with
                    ' 15 is not.
                    If sCadenaIdsTipoProducto IsNot Nothing AndAlso sCadenaIdsTipoProducto.Contains("," + CType(uxFiltroCursos.ListBoxTipoProducto.Items(iIndex), DataRowView).Row("IdTipo").ToString() + ",") Then
                        uxFiltroCursos.ListBoxTipoProducto.SelectedItems.Add(uxFiltroCursos.ListBoxTipoProducto.Items(iIndex))
                    End If
                Next
            End If

            ' Searching only here means both the customer and the product-type filters are already
            ' set when the query runs.
            If bBuscarCliente Then
                Buscar(Me, EventArgs.Empty)
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxfltCliente_ClickBoton(sender As Object, e As EventArgs) Handles uxfltCliente.ClickBoton
        ' Each press of the customer filter's button links it to a new ClientesForm.
        uxfltCliente.ControlEnlazado = New ClientesForm
    End Sub


End Class
