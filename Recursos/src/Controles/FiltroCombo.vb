Imports System.ComponentModel

Namespace Recursos

    ''' <summary>
    ''' Filtro con combo: envía el valor seleccionado.
    ''' </summary>
    Public Class FiltroCombo
        Inherits FiltroBase

        ''' <summary>
        ''' The combo that holds the filter's options; WithEvents so that its
        ''' SelectionChangeCommitted is handled at the end of the class.
        ''' </summary>
        Private WithEvents uxcmbFiltro As New ComboBoxI() With {.Name = "uxcmbFiltro"}
        ''' <summary>
        ''' CargaDatos sets it before CargaLista runs, so it stays True even if loading throws;
        ''' AsegurarCarga passes it to AutoCargaLista along with CargaDatos.
        ''' </summary>
        Private bCargado As Boolean

        Public Event SelectionChangeCommitted As EventHandler

        Public Sub New()
            AnadeControl(uxcmbFiltro)
        End Sub

#Region "Propiedades"
        Public Property ProcSelect As String
        Public Property MiembroMostrar As String
        Public Property MiembroValor As String
        Public Property AutoCargarDatos As Boolean
        Public Property AnadirElementoSinAsignar As Boolean
        Public Property CargarConSiNo As Boolean
        Public Property SeleccionarSiempre As Boolean
        Public Property UsarComboEscribe As Boolean
        ''' <summary>
        ''' When True, CargaDatos passes CustomTable to CargaLista; when False it passes Nothing in
        ''' that position.
        ''' </summary>
        Public Property UsarCustomTable As Boolean

        ''' <summary>
        ''' Content serialization makes the designer write the items of these read-only collections
        ''' instead of assigning a new collection.
        ''' </summary>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ParametrosSelect As New MultiDataParametrosSelect()

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property CustomTable As New List(Of ComboBoxI.CustomTableRow)

        ''' <summary>
        ''' Forwards straight to the inner combo and, unlike ComboBox and Valor, does not trigger
        ''' loading.
        ''' </summary>
        Public Property DropDownStyle As ComboBoxStyle
            Get
                Return uxcmbFiltro.DropDownStyle
            End Get
            Set(value As ComboBoxStyle)
                uxcmbFiltro.DropDownStyle = value
            End Set
        End Property

        ''' <summary>
        ''' Runs AsegurarCarga before handing out the inner combo, so callers that touch its items
        ''' get a combo that has already had its chance to load.
        ''' </summary>
        Public ReadOnly Property ComboBox As ComboBoxI
            Get
                AsegurarCarga()
                Return uxcmbFiltro
            End Get
        End Property

        ''' <summary>
        ''' Valor seleccionado: Nothing sin selección y DBNull en la fila sin asignar.
        ''' </summary>
        Public Property Valor As Object
            Get
                ' Loads first so that the selected value is read from a filled list.
                AsegurarCarga()
                Return uxcmbFiltro.SelectedValue
            End Get
            Set(value As Object)
                ' Loading has to come before selecting, so that the value is matched against the
                ' loaded items and not against an empty list.
                AsegurarCarga()
                SeleccionaValor(uxcmbFiltro, value)
            End Set
        End Property

        Public ReadOnly Property ValorNullableOfInteger As Integer?
            Get
                ' Goes through Valor, so it also triggers loading; the conversion of Nothing and
                ' DBNull is left to EnteroNulable.
                Return EnteroNulable(Valor)
            End Get
        End Property
#End Region

#Region "Métodos"
        ''' <summary>
        ''' Public so that callers can reload, for example after changing ParametrosSelect. Each
        ''' call runs CargaLista again whatever bCargado holds.
        ''' </summary>
        Public Sub CargaDatos()
            bCargado = True
            CargaLista(uxcmbFiltro, ProcSelect, ParametrosSelect, MiembroMostrar, MiembroValor, If(UsarCustomTable, CustomTable, Nothing), CargarConSiNo, AnadirElementoSinAsignar, SeleccionarSiempre)
            ' Applied only after the list has been filled.
            If UsarComboEscribe Then EscribeEnCombo(uxcmbFiltro)
        End Sub

        ''' <summary>
        ''' Called from OnCreateControl and from the ComboBox and Valor accessors, so whichever of
        ''' these runs first triggers the load.
        ''' </summary>
        Private Sub AsegurarCarga()
            AutoCargaLista(Me, bCargado, UsarCustomTable, CargarConSiNo, AutoCargarDatos, ProcSelect, AddressOf CargaDatos)
        End Sub

        Protected Overrides Sub OnCreateControl()
            ' The base runs first, so the control already exists when loading starts.
            MyBase.OnCreateControl()
            AsegurarCarga()
        End Sub

        ''' <summary>
        ''' The value the filter sends is read through Valor, so it is Nothing with no selection and
        ''' DBNull on the unassigned row.
        ''' </summary>
        Protected Overrides Function ValorFiltro() As Object
            Return Valor
        End Function

        Protected Overrides Function TextoFiltro() As String
            ' Reads the combo's text directly, without AsegurarCarga.
            Return uxcmbFiltro.Text
        End Function

        Private Sub uxcmbFiltro_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles uxcmbFiltro.SelectionChangeCommitted
            ' Notifies the base through ValorCambiado first, then re-raises the event with this
            ' filter as sender, so subscribers see the FiltroCombo and not the inner combo.
            ValorCambiado(sender, e)
            RaiseEvent SelectionChangeCommitted(Me, e)
        End Sub
#End Region

    End Class

End Namespace
