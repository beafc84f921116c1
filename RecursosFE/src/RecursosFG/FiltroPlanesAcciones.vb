Namespace Global.RecursosFG

    ''' <summary>
    ''' Filtro de planes y acciones formativas de Gesfemxa: tipos de plan, años, planes,
    ''' modalidades y acciones, más los filtros de texto avanzados de código y denominación.
    ''' </summary>
    Public Class FiltroPlanesAcciones
        Inherits Global.RecursosFE.FiltroComun

        Public ReadOnly CheckBoxTiposPlan As New CheckBox, ListBoxTiposPlan As Recursos.ListBoxI = Lista(110, 58)
        Public ReadOnly CheckBoxAnos As New CheckBox, ListBoxAnos As Recursos.ListBoxI = Lista(80, 58)
        Public ReadOnly CheckBoxPlanes As New CheckBox, ListBoxPlanes As Recursos.ListBoxI = Lista(200, 58)
        Public ReadOnly CheckBoxModalidades As New CheckBox, ListBoxModalidades As Recursos.ListBoxI = Lista(110, 58)
        Public ReadOnly CheckBoxAcciones As New CheckBox, ListBoxAcciones As Recursos.ListBoxI = Lista(200, 58)
        Public ReadOnly CheckBoxCodigoPlan As New CheckBox, TextBoxCodigoPlan As TextBox = Texto(100)
        Public ReadOnly CheckBoxDenominacionPlan As New CheckBox, TextBoxDenominacionPlan As TextBox = Texto(100)
        Public ReadOnly CheckBoxCodigoAccion As New CheckBox, TextBoxCodigoAccion As TextBox = Texto(100)
        Public ReadOnly CheckBoxDenominacionAccion As New CheckBox, TextBoxDenominacionAccion As TextBox = Texto(100)

        ''' <summary>
        ''' Procedure names are read only in CargaListas, so they need to be set before the control
        ''' loads.
        ''' </summary>
        Public Property ProcedimientoTiposPlan As String
        Public Property ProcedimientoAnos As String
        Public Property ProcedimientoPlanes As String
        Public Property ProcedimientoModalidades As String
        Public Property ProcedimientoAcciones As String
        ''' <summary>
        ''' The delimiter and the trailing flag shape every Ids property. With the default False,
        ''' Ids appends the delimiter after the last id. An empty selection still gives an empty
        ''' string.
        ''' </summary>
        Public Property DelimitadorCadenasIds As Char = ","c
        Public Property QuitarDelimitadorFinalCadenasIds As Boolean

        Public Sub New()
            ' The lists sit 20 pixels under their checkboxes, so with a height of 58 they end at
            ' 79, inside the height of 80. Each list starts 3 pixels after the previous one ends;
            ' for example, Años at 116 follows 3 + 110. The text boxes start at 720 + 95 = 815 and
            ' end at 915, under the width of 919.
            Me.Size = New Size(919, 80)
            Par(CheckBoxTiposPlan, "Tipos de plan", 3, 1, 0, ListBoxTiposPlan)
            Par(CheckBoxAnos, "Años", 116, 1, 0, ListBoxAnos)
            Par(CheckBoxPlanes, "Planes", 199, 1, 0, ListBoxPlanes)
            Par(CheckBoxModalidades, "Modalidades", 402, 1, 0, ListBoxModalidades)
            Par(CheckBoxAcciones, "Acciones", 515, 1, 0, ListBoxAcciones)
            Par(CheckBoxCodigoPlan, "Cód. plan", 720, 3, 95, TextBoxCodigoPlan)
            Par(CheckBoxDenominacionPlan, "Nombre plan", 720, 23, 95, TextBoxDenominacionPlan)
            Par(CheckBoxCodigoAccion, "Cód. acción", 720, 43, 95, TextBoxCodigoAccion)
            Par(CheckBoxDenominacionAccion, "Denom. acción", 720, 63, 95, TextBoxDenominacionAccion)
        End Sub

        ''' <summary>
        ''' Defaults to True, which matches the controls, since Par leaves them visible.
        ''' </summary>
        Private bMostrarFiltrosAvanzados As Boolean = True

        ''' <summary>Muestra u oculta los filtros de código y denominación de planes y acciones.</summary>
        Public Property MostrarFiltrosAvanzados As Boolean
            Get
                Return bMostrarFiltrosAvanzados
            End Get
            Set(ByVal value As Boolean)
                ' Only visibility changes. A hidden checkbox keeps its Checked state and its box
                ' keeps its text, so hidden filters still read as set.
                bMostrarFiltrosAvanzados = value
                For Each c As Control In New Control() {CheckBoxCodigoPlan, TextBoxCodigoPlan, CheckBoxDenominacionPlan, TextBoxDenominacionPlan, _
                                                        CheckBoxCodigoAccion, TextBoxCodigoAccion, CheckBoxDenominacionAccion, TextBoxDenominacionAccion}
                    c.Visible = value
                Next
            End Set
        End Property

        ''' <summary>
        ''' For example, if CreaListaEnteros gives "4,7", this returns "4,7," with the defaults, and
        ''' "4,7" when QuitarDelimitadorFinalCadenasIds is True.
        ''' </summary>
        Public ReadOnly Property IdsTiposPlanSeleccionados As String
            Get
                Return Ids(ListBoxTiposPlan, DelimitadorCadenasIds, QuitarDelimitadorFinalCadenasIds)
            End Get
        End Property

        Public ReadOnly Property IdsAnosSeleccionados As String
            Get
                Return Ids(ListBoxAnos, DelimitadorCadenasIds, QuitarDelimitadorFinalCadenasIds)
            End Get
        End Property

        Public ReadOnly Property IdsPlanesSeleccionados As String
            Get
                Return Ids(ListBoxPlanes, DelimitadorCadenasIds, QuitarDelimitadorFinalCadenasIds)
            End Get
        End Property

        Public ReadOnly Property IdsModalidadesSeleccionadas As String
            Get
                Return Ids(ListBoxModalidades, DelimitadorCadenasIds, QuitarDelimitadorFinalCadenasIds)
            End Get
        End Property

        Public ReadOnly Property IdsAccionesSeleccionadas As String
            Get
                Return Ids(ListBoxAcciones, DelimitadorCadenasIds, QuitarDelimitadorFinalCadenasIds)
            End Get
        End Property

        ''' <summary>
        ''' Each list loads once and independently: unlike FiltroPlanes, selecting years or plan
        ''' types doesn't reload plans or actions. The column names are fixed, so each procedure
        ''' must return them. An exception is logged by OnLoad and skips the lists after it.
        ''' </summary>
        Protected Overrides Sub CargaListas()
            ' Años y planes con las mismas columnas que FiltroPlanes.
            Carga(ListBoxTiposPlan, ProcedimientoTiposPlan, "Nombre", "IdTipoPlan")
            Carga(ListBoxAnos, ProcedimientoAnos, "NombreAño", "idaño")
            Carga(ListBoxPlanes, ProcedimientoPlanes, "info_junta", "IdPlan")
            Carga(ListBoxModalidades, ProcedimientoModalidades, "Nombre", "IdModalidad")
            Carga(ListBoxAcciones, ProcedimientoAcciones, "Denominacion", "IdAccionFormativa")
        End Sub

    End Class

End Namespace
