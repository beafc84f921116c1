' Search form for surveys: it strips the new, modify, delete and view buttons from the general
' toolbar, drops filter tabs according to two flags, and adds one action that opens an assignment
' form for the selected row. Toolbar actions are bound by storing an EventHandler in each button's
' Tag in EstablecerManejadoresAcciones. CogeInformacionFiltros turns each checked filter into a
' named parameter and appends a description to the status-bar filter text. The two visibility
' properties are read only in PreInicializacion, so they must be set before it runs.
Imports System.Data
Imports Recursos.Comun.ControlUX

Public Class EncuestasForm
    Inherits GalvaraFormBusqueda20

    ''' <summary>
    ''' When False, PreInicializacion removes uxTabPageGesfemxa from the filter tabs.
    ''' </summary>
    Public Property VerTabGesTelrivel As Boolean = True
    Public Property VerTabFormacionEmpresarial As Boolean = True

    Public Overrides Sub PreInicializacion()
        ' Only the toolbar entries go; the button objects stay, so EstablecerManejadoresAcciones
        ' can still set their Tag.
        EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonNuevo)
        EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonModificar)
        EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonEliminar)
        EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonVer)
        ' Removing a tab page keeps its filter controls, and CogeInformacionFiltros still reads
        ' their Checked state.
        If Not VerTabGesTelrivel Then
            uxTabFiltros.TabPages.Remove(uxTabPageGesfemxa)
        End If
        If Not VerTabFormacionEmpresarial Then
            uxTabFiltros.TabPages.Remove(uxTabPageSophia)
        End If
    End Sub

    Public Overrides Sub EstablecerManejadoresAcciones()
        ' The base call runs first, so the Tag values assigned below replace any the base set for
        ' the same buttons.
        MyBase.EstablecerManejadoresAcciones()
        uxToolStripButtonNuevo.Tag = New System.EventHandler(AddressOf Nuevo)
        uxToolStripButtonVer.Tag = New System.EventHandler(AddressOf Ver)
        uxToolStripButtonModificar.Tag = New System.EventHandler(AddressOf Modificar)
        uxToolStripButtonEliminar.Tag = New System.EventHandler(AddressOf Eliminar)
        uxToolStripButtonSalir.Tag = New System.EventHandler(AddressOf Salir)
        uxToolStripButtonFiltrar.Tag = New System.EventHandler(AddressOf Filtrar)
        uxToolStripButtonBuscar.Tag = New System.EventHandler(AddressOf Buscar)
        uxToolStripButtonAsignarEncuestasEnSophia.Tag = New System.EventHandler(AddressOf AsignarEncuestasEnSophia)
    End Sub

    Private Sub AsignarEncuestasEnSophia(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' Nothing means no row is selected in uxgrd, which leads only to the warning message.
            Dim drRegistroActual As DataRow = CogeRegistroActual(Me.uxgrd)
            If drRegistroActual Is Nothing Then
                MsgBox("Atención. Seleccione un registro de encuesta.")
            Else
                Dim Formulario As GalvaraFormModi = New EncuestasAsignarEnSophiaModiForm
                ' The new form opens as an MDI child of the main form instance and is not shown
                ' modally.
                Formulario.MdiParent = Recursos.Declaraciones.GLOBAL_FormularioPrincipalInstancia
                ' The id comes from the column named by NombreIdRegistro; a value that can't
                ' convert to Integer throws and is logged by the Catch below.
                CType(Formulario, EncuestasAsignarEnSophiaModiForm).Id = CType(drRegistroActual.Item(Me.NombreIdRegistro), Integer)
                Formulario.Show()
            End If
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me, True, "[AsignarEncuestasEnSophia]")
        End Try
    End Sub

    Private Sub uxfltConsultor_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfltConsultorSophia.ClickBoton
        ' Each button click builds a new ConsultoresForm as the linked control for this filter.
        uxfltConsultorSophia.ControlEnlazado = New ConsultoresForm()
    End Sub

    Private Sub uxfltAccionFormativaSophia_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfltAccionFormativaSophia.ClickBoton
        uxfltAccionFormativaSophia.ControlEnlazado = New AccionesFormativasForm()
    End Sub

    ''' <summary>
    ''' Every action type gets the same plain GalvaraFormModi20.
    ''' </summary>
    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As Recursos.Comun.ControlUX.TipoAccionEstandarFormulario) As Recursos.Comun.ControlUX.GalvaraFormModi20
        ' tipoAccion is not inspected, so every action gets a new, empty instance.
        Dim formularioModi As New Recursos.Comun.ControlUX.GalvaraFormModi20
        Return formularioModi
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Recoge los parámetros y la descripción de los filtros marcados
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As Recursos.Comun.Datos.GestorParametros, ByRef cadenaFiltrado As String)
        Try
            ' And does not short-circuit, so Valor is read even when the filter is unchecked; the
            ' parameter is added only when the box is checked and the value is non-empty.
            If Me.uxfltNombre.Checked And Not String.IsNullOrEmpty(Me.uxfltNombre.Valor) Then
                parametros.Add(Me.uxfltNombre.NombreParametro, Me.uxfltNombre.Valor)
                CreaCadenaFiltro(Me.uxToolStripStatusLabelFiltro.Text, "Con nombre")
            End If

            If Me.uxfltAnonimo.Checked Then
                ' Anonymity and internet-validity filters need only the check; their Valor is
                ' passed as it stands.
                parametros.Add(Me.uxfltAnonimo.NombreParametro, Me.uxfltAnonimo.Valor)
                CreaCadenaFiltro(Me.uxToolStripStatusLabelFiltro.Text, "Anonimo")
            End If

            If Me.uxfltVigenteInternet.Checked Then
                parametros.Add(Me.uxfltVigenteInternet.NombreParametro, Me.uxfltVigenteInternet.Valor)
                CreaCadenaFiltro(Me.uxToolStripStatusLabelFiltro.Text, "Vigente en internet")
            End If

            ' A null ValorNullableOfInteger makes the comparison Nothing, which If treats as
            ' False, so a null or zero selection is skipped; a value of 7 adds the parameter.
            If Me.uxfltAsociado.Checked And uxfltAsociado.ValorNullableOfInteger > 0 Then
                parametros.Add(Me.uxfltAsociado.NombreParametro, Me.uxfltAsociado.Valor)
                CreaCadenaFiltro(Me.uxToolStripStatusLabelFiltro.Text, "Con asociado")
            End If

            If Me.uxfltRealizadaPor.Checked And uxfltRealizadaPor.ValorNullableOfInteger > 0 Then
                parametros.Add(Me.uxfltRealizadaPor.NombreParametro, Me.uxfltRealizadaPor.Valor)
                CreaCadenaFiltro(Me.uxToolStripStatusLabelFiltro.Text, "Con realizada por")
            End If

            If Me.uxfltPreguntasErroneas.Checked Then
                ' This filter uses the fixed parameter name @PreguntasErroneas with value 1
                ' instead of the control's own name and value.
                parametros.Add("@PreguntasErroneas", 1)
                CreaCadenaFiltro(Me.uxToolStripStatusLabelFiltro.Text, "Con preguntas erroneas")
            End If

            If Me.uxfltModalidad.Checked And Me.uxfltModalidad.Valor <> "" Then
                parametros.Add(Me.uxfltModalidad.NombreParametro, Me.uxfltModalidad.Valor)
                CreaCadenaFiltro(Me.uxToolStripStatusLabelFiltro.Text, "Con modalidad")
            End If

            ' The year and plan selections arrive as id strings and go under fixed parameter
            ' names, each only if its own checkbox is set and the string is non-empty.
            If Me.uxfltPlanes.CheckBoxAño.Checked And Me.uxfltPlanes.ListaIdsAños <> "" Then
                parametros.Add("@CadenaIdsAnos", Me.uxfltPlanes.ListaIdsAños)
                CreaCadenaFiltro(Me.uxToolStripStatusLabelFiltro.Text, "Con años")
            End If

            If Me.uxfltPlanes.CheckBoxPlan.Checked And Me.uxfltPlanes.ListaIdsPlanes <> "" Then
                parametros.Add("@CadenaIdsPlanes", Me.uxfltPlanes.ListaIdsPlanes)
                CreaCadenaFiltro(Me.uxToolStripStatusLabelFiltro.Text, "Con planes")
            End If

            If Me.uxfltAñoSophia.Checked And Me.uxfltAñoSophia.Valor <> "" Then
                parametros.Add(Me.uxfltAñoSophia.NombreParametro, Me.uxfltAñoSophia.Valor)
                ' The status text uses the same "Con años" label as the plan-year filter above.
                CreaCadenaFiltro(Me.uxToolStripStatusLabelFiltro.Text, "Con años")
            End If

            If Me.uxfltModalidadSophia.Checked And Me.uxfltModalidadSophia.Valor <> "" Then
                parametros.Add(Me.uxfltModalidadSophia.NombreParametro, Me.uxfltModalidadSophia.Valor)
                CreaCadenaFiltro(Me.uxToolStripStatusLabelFiltro.Text, "Con modalidad")
            End If

            If Me.uxfltAgrupacionSophia.Checked And Me.uxfltAgrupacionSophia.Valor <> "" Then
                parametros.Add(Me.uxfltAgrupacionSophia.NombreParametro, Me.uxfltAgrupacionSophia.Valor)
                CreaCadenaFiltro(Me.uxToolStripStatusLabelFiltro.Text, "Con agrupación")
            End If

            ' Same null-or-zero rule as the associated filter: a consultant is added only when a
            ' positive id is chosen.
            If Me.uxfltConsultorSophia.Checked And Me.uxfltConsultorSophia.ValorNullableOfInteger > 0 Then
                parametros.Add(Me.uxfltConsultorSophia.NombreParametro, Me.uxfltConsultorSophia.Valor)
                CreaCadenaFiltro(Me.uxToolStripStatusLabelFiltro.Text, "Con consultor")
            End If

            If Me.uxfltAccionFormativaSophia.Checked And Me.uxfltAccionFormativaSophia.ValorNullableOfInteger > 0 Then
                parametros.Add(Me.uxfltAccionFormativaSophia.NombreParametro, Me.uxfltAccionFormativaSophia.Valor)
                CreaCadenaFiltro(Me.uxToolStripStatusLabelFiltro.Text, "Con acción formativa")
            End If
        Catch ex As Exception
            ' The exception is logged, and any parameters added before the failure stay in the
            ' collection.
            Recursos.Comun.ControlErrores.Log(ex, Me, True, "[CogeInformacionFiltros]")
        End Try
    End Sub
End Class
