''' <summary>
''' Lists credit consultation requests by filling in the overrides of a shared base form. If
''' IdCliente is positive before initialization, PreInicializacion looks up that client and presets
''' the client filter. Toolbar buttons carry their handlers in Tag, and the New and Delete buttons
''' and the new-file button are removed. Every record action opens a
''' SolicitudesConsultaCreditoModiForm. A checkbox can limit the consultant filter to active
''' consultants, reloading its list.
''' </summary>
Public Class SolicitudesConsultaCreditoForm

    ''' <summary>
    ''' Client id supplied by the caller; zero or negative leaves the client filter as designed.
    ''' </summary>
    Private iIdCliente As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property IdCliente() As Integer
        Get
            Return Me.iIdCliente
        End Get
        Set(ByVal value As Integer)
            Me.iIdCliente = value
        End Set
    End Property

#Region "Manejar Eventos Formulario"

    Public Overrides Sub PreInicializacion()
        Try
            ' Example: IdCliente = 5 selects a row through the filter's own procedure and
            ' parameter name; if a row comes back, the filter is checked, shows its MiembroMostrar
            ' column and holds 5 as value, otherwise it stays unchecked.
            If Me.iIdCliente > 0 Then
                Dim dr As DataRow = Recursos.Comun.Datos.SelectRegistro(Me.uxfltCliente.ProcSelect, Me.uxfltCliente.NombreParametro, Me.iIdCliente)
                If Not dr Is Nothing Then
                    Me.uxfltCliente.Checked = True
                    Me.uxfltCliente.TextoTextBox = dr.Item(Me.uxfltCliente.MiembroMostrar)
                    Me.uxfltCliente.Valor = Me.iIdCliente
                End If
            End If
            ' Set inside the Try, so an exception during the lookup skips this and is only logged.
            MyBase.OcultarBotonNuevoArchivo = True
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Public Overrides Sub EstablecerManejadoresAcciones()
        MyBase.EstablecerManejadoresAcciones()

        ' Each button keeps its handler delegate in Tag rather than a Click handler.
        Me.uxToolStripButtonNuevo.Tag = New EventHandler(AddressOf Nuevo)
        Me.uxToolStripButtonVer.Tag = New EventHandler(AddressOf Ver)
        Me.uxToolStripButtonModificar.Tag = New EventHandler(AddressOf Modificar)
        Me.uxToolStripButtonEliminar.Tag = New EventHandler(AddressOf Eliminar)
        Me.uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
        Me.uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
        Me.uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)

        ' Nuevo and Eliminar receive handlers above, yet are then taken off the toolbar.
        Recursos.Comun.ControlUX.EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonNuevo)
        Recursos.Comun.ControlUX.EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonEliminar)
    End Sub

    Public Overrides Sub PostInicializacion()
        MyBase.PostInicializacion()
        ' The new-file button is removed again on Shown and on every Paint, so this call repeats
        ' each time the form repaints.
        Recursos.Comun.ControlUX.EliminaBotonBarra(Me.BarraArchivos, Me.BotonNuevoArchivo)
    End Sub

    Private Sub SolicitudesConsultaCreditoForm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Recursos.Comun.ControlUX.EliminaBotonBarra(Me.BarraArchivos, Me.BotonNuevoArchivo)
    End Sub

    Private Sub SolicitudesConsultaCreditoForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Recursos.Comun.ControlUX.EliminaBotonBarra(Me.BarraArchivos, Me.BotonNuevoArchivo)
    End Sub

#End Region

#Region "Manejar Base de Datos"

    ''' <summary>
    ''' Every action type returns a new SolicitudesConsultaCreditoModiForm; tipoAccion is not
    ''' consulted.
    ''' </summary>
    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As Recursos.Comun.ControlUX.TipoAccionEstandarFormulario) As Recursos.Comun.ControlUX.GalvaraFormModi20
        Dim frmModi As New SolicitudesConsultaCreditoModiForm
        Return frmModi
    End Function

    ''' <summary>
    ''' Adds no parameters and leaves cadenaFiltrado unchanged.
    ''' </summary>
    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As Recursos.Comun.Datos.GestorParametros, ByRef cadenaFiltrado As String)

    End Sub

    Public Overrides Function CargarDatos(ByVal id As Object) As Object
        Return Nothing
    End Function

    Public Overrides Sub DespuesCargarDatos()
    End Sub

    ''' <summary>
    ''' Always returns True, so this check never blocks a deletion.
    ''' </summary>
    Public Overrides Function ComprobacionEliminar() As Boolean
        Return True
    End Function

    Public Overrides Sub EliminarPersonalizado(ByVal id As Integer)

    End Sub

#End Region

#Region "Controles del formulario"

    Private Sub uxfltConsultor_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfltConsultor.CheckedChanged
        'Mostramos/Ocultamos el check de consultor activo
        Me.uxchkConsultorActivo.Visible = Me.uxfltConsultor.Checked
    End Sub

    Private Sub uxchkConsultorActivo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkConsultorActivo.CheckedChanged
        Try
            'Inicializamos los parámetros del filtro de consultores
            Me.uxfltConsultor.ParametrosSelect.Parametros.Clear()
            'Filtramos por activo en caso de que se quiera
            If Me.uxchkConsultorActivo.Checked Then
                Me.uxfltConsultor.ParametrosSelect.Parametros.Add("@Activo", 1)
            End If
            Me.uxfltConsultor.CargaDatos()
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxfltCliente_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfltCliente.ClickBoton
        ' A new ClientesForm is linked on each click of the filter's button.
        Me.uxfltCliente.ControlEnlazado = New ClientesForm
    End Sub

#End Region

End Class
