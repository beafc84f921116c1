Namespace Global.RecursosFG

    ''' <summary>
    ''' Filtro de años y planes formativos de Gesfemxa. Los planes se recargan con los años
    ''' marcados y, si están visibles, con las casillas de activos y propios.
    ''' </summary>
    Public Class FiltroPlanes
        Inherits Global.RecursosFE.FiltroComun

        Public Enum TipoPlanes
            Todos = 0
        End Enum

        ''' <summary>
        ''' The single member has the value of SelectionMode.MultiSimple, so ModoSeleccion converts
        ''' directly between the two enums.
        ''' </summary>
        Public Enum ModoSeleccionPlanes
            SelectionModeMultiSimple = SelectionMode.MultiSimple
        End Enum

        Public ReadOnly CheckBoxAño As New CheckBox, ListBoxAños As Recursos.ListBoxI = Lista(170, 55)
        Public ReadOnly CheckBoxPlan As New CheckBox, ListBoxPlanes As Recursos.ListBoxI = Lista(500, 55)
        ''' <summary>
        ''' Activos and Propios are private. The host sees them only through the visibility
        ''' properties, and they act only on the plans query.
        ''' </summary>
        Private ReadOnly CheckBoxActivos As New CheckBox, CheckBoxPropios As New CheckBox

        Public Property TipoPlan As TipoPlanes
        Public Property NombreProcSelectAños As String
        Public Property NombreProcSelectPlanes As String
        Public Property NombreCampoAños As String
        Public Property NombreCampoIdAños As String
        Public Property NombreCampoPlanes As String
        Public Property NombreCampoIdPlanes As String
        Public Property NombreParametroListaIdsAños As String
        Public Property NombreParametroTipoPlan As String
        Public Property NombreParametroActivos As String
        Public Property NombreParametroPropios As String

        Public Sub New()
            Me.Size = New Size(924, 83)
            Par(CheckBoxAño, "Año", 4, 5, 0, ListBoxAños)
            Par(CheckBoxPlan, "Planes", 181, 5, 0, ListBoxPlanes)
            Par(CheckBoxActivos, "Activos", 690, 5, 0)
            Par(CheckBoxPropios, "Propios", 690, 25, 0)
            ' Par has already hooked ValoresModificados to the checkboxes, so on a checkbox change
            ' that event fires before the plans reload. A change in the year selection reloads the
            ' plans at once, but it reaches ValoresModificados only through the list's Validated
            ' event.
            AddHandler ListBoxAños.SelectedIndexChanged, AddressOf CargaPlanes
            AddHandler CheckBoxAño.CheckedChanged, AddressOf CargaPlanes
            AddHandler CheckBoxActivos.CheckedChanged, AddressOf CargaPlanes
            AddHandler CheckBoxPropios.CheckedChanged, AddressOf CargaPlanes
        End Sub

        ''' <summary>
        ''' Setting applies the mode to both lists, while reading returns the mode of the plans
        ''' list. Until it is set, the getter returns the MultiExtended mode that Lista gave, which
        ''' has no named member here.
        ''' </summary>
        Public Property ModoSeleccion As ModoSeleccionPlanes
            Get
                Return CType(ListBoxPlanes.SelectionMode, ModoSeleccionPlanes)
            End Get
            Set(ByVal value As ModoSeleccionPlanes)
                ListBoxAños.SelectionMode = CType(value, SelectionMode)
                ListBoxPlanes.SelectionMode = CType(value, SelectionMode)
            End Set
        End Property

        ''' <summary>
        ''' The backing field, not Control.Visible, decides whether CargaPlanes sends the Activos
        ''' parameter. A hidden checkbox is therefore ignored even when it is checked.
        ''' </summary>
        Public Property CheckBoxActivosVisible As Boolean
            Get
                Return bActivosVisible
            End Get
            Set(ByVal value As Boolean)
                bActivosVisible = value
                CheckBoxActivos.Visible = value
            End Set
        End Property
        Private bActivosVisible As Boolean = True

        ''' <summary>
        ''' Same rule as CheckBoxActivosVisible, applied to the Propios parameter.
        ''' </summary>
        Public Property CheckBoxPropiosVisible As Boolean
            Get
                Return bPropiosVisible
            End Get
            Set(ByVal value As Boolean)
                bPropiosVisible = value
                CheckBoxPropios.Visible = value
            End Set
        End Property
        Private bPropiosVisible As Boolean = True

        ''' <summary>Ids de los años seleccionados separados por comas.</summary>
        Public ReadOnly Property ListaIdsAños As String
            Get
                ' The delimiter is fixed to a comma and no trailing delimiter is added, unlike the
                ' configurable Ids properties of FiltroPlanesAcciones.
                Return Ids(ListBoxAños, ","c, True)
            End Get
        End Property

        Public ReadOnly Property ListaIdsPlanes As String
            Get
                Return Ids(ListBoxPlanes, ","c, True)
            End Get
        End Property

        ''' <summary>
        ''' Years load first, and only then is bCargado set. Any SelectedIndexChanged raised while
        ''' the year list fills, and any checkbox change made before the load, therefore doesn't
        ''' query plans. The plans then load once, explicitly, with the final state.
        ''' </summary>
        Protected Overrides Sub CargaListas()
            Carga(ListBoxAños, NombreProcSelectAños, NombreCampoAños, NombreCampoIdAños)
            bCargado = True
            CargaPlanes(Me, EventArgs.Empty)
        End Sub
        Private bCargado As Boolean

        Private Sub CargaPlanes(ByVal sender As Object, ByVal e As EventArgs)
            If Not bCargado Then Exit Sub
            Try
                Dim parametros As New List(Of Object) From {NombreParametroTipoPlan, CInt(TipoPlan)}
                If CheckBoxAño.Checked AndAlso ListaIdsAños <> String.Empty Then parametros.AddRange({NombreParametroListaIdsAños, ListaIdsAños})
                If bActivosVisible AndAlso CheckBoxActivos.Checked Then parametros.AddRange({NombreParametroActivos, 1})
                If bPropiosVisible AndAlso CheckBoxPropios.Checked Then parametros.AddRange({NombreParametroPropios, 1})
                Carga(ListBoxPlanes, NombreProcSelectPlanes, NombreCampoPlanes, NombreCampoIdPlanes, parametros.ToArray())
            Catch ex As Exception
                Recursos.Comun.ControlErrores.Log(ex, Me)
            End Try
        End Sub

    End Class

End Namespace
