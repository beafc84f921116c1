Imports System.ComponentModel
Imports Recursos.Comun

Namespace Recursos

    ''' <summary>
    ''' Etiqueta y combo que se llena con su procedimiento, con Sí/No o con sus filas fijas.
    ''' </summary>
    Public Class LabelCombo
        Inherits LabelBase

        ''' <summary>
        ''' The combo that holds the list; WithEvents so that its SelectedValueChanged, LostFocus
        ''' and TextChanged are handled at the end of the class.
        ''' </summary>
        Private WithEvents uxcmbCombo As New ComboBoxI() With {.Name = "uxcmbCombo"}
        Private bCargado As Boolean
        ''' <summary>
        ''' True only while CargaLista runs; while it is set, the combo's SelectedValueChanged is
        ''' not relayed.
        ''' </summary>
        Private bCargando As Boolean

        Public Event SelectedValueChanged As EventHandler
        Public Event LostFocusComboBox As EventHandler
        Public Event TextChangedComboBox As EventHandler

        Public Sub New()
            AnadeControl(uxcmbCombo)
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
        Public Property UsarCustomTable As Boolean
        ''' <summary>
        ''' CargaDatos passes its negation to CargaLista, so the current value is kept by default.
        ''' </summary>
        Public Property IgnorarMantenerDatos As Boolean
        Public Property ModoSeleccionLista As ControlUX.ModoSeleccionLista
        Public Property FormularioLink As Form

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ParametrosSelect As New MultiDataParametrosSelect()

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property CustomTable As New List(Of ComboBoxI.CustomTableRow)

        Public Property DropDownStyle As ComboBoxStyle
            Get
                Return uxcmbCombo.DropDownStyle
            End Get
            Set(value As ComboBoxStyle)
                uxcmbCombo.DropDownStyle = value
            End Set
        End Property

        ''' <summary>
        ''' Loads first, so callers get the combo after its first load.
        ''' </summary>
        Public ReadOnly Property ComboBox As ComboBoxI
            Get
                AsegurarCarga()
                Return uxcmbCombo
            End Get
        End Property

        ''' <summary>
        ''' Valor seleccionado: Nothing sin selección y DBNull en la fila sin asignar.
        ''' </summary>
        Public Property Valor As Object
            Get
                ' Loads first so that the selected value comes from a filled list.
                AsegurarCarga()
                Return uxcmbCombo.SelectedValue
            End Get
            Set(value As Object)
                AsegurarCarga()
                ' Loading comes before selecting, so the value is matched against loaded items.
                SeleccionaValor(uxcmbCombo, value)
            End Set
        End Property

        Public ReadOnly Property ValorNullableOfInteger As Integer?
            Get
                ' Goes through Valor, so it also triggers loading.
                Return EnteroNulable(Valor)
            End Get
        End Property
#End Region

#Region "Métodos"
        ''' <summary>
        ''' Vuelve a llenar el combo, conservando el valor salvo con IgnorarMantenerDatos. Mientras
        ''' se llena no avisa de cambios; al final avisa una vez si queda un elemento elegido.
        ''' </summary>
        Public Sub CargaDatos()
            ' Set before loading, so it stays True even if CargaLista throws.
            bCargado = True
            bCargando = True
            ' Finally resets bCargando even if CargaLista throws; without it the combo's
            ' SelectedValueChanged would never be relayed again.
            Try
                CargaLista(uxcmbCombo, ProcSelect, ParametrosSelect, MiembroMostrar, MiembroValor, If(UsarCustomTable, CustomTable, Nothing), CargarConSiNo, AnadirElementoSinAsignar, SeleccionarSiempre, Not IgnorarMantenerDatos)
            Finally
                bCargando = False
            End Try
            ' Runs after the flag is reset, so any selection change it causes is relayed normally.
            If UsarComboEscribe Then EscribeEnCombo(uxcmbCombo)
            ' Raises the event once after loading instead of once for each intermediate change.
            ' For example, a reload that keeps value 7 selected raises it once; SelectedIndex -1
            ' raises nothing. It is raised even when the value has not changed.
            If uxcmbCombo.SelectedIndex >= 0 Then RaiseEvent SelectedValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub CargaDatosAhora()
            ' Does exactly what CargaDatos does.
            CargaDatos()
        End Sub

        Private Sub AsegurarCarga()
            ' Called from OnCreateControl and from the ComboBox and Valor accessors.
            AutoCargaLista(Me, bCargado, UsarCustomTable, CargarConSiNo, AutoCargarDatos, ProcSelect, AddressOf CargaDatos)
        End Sub

        Protected Overrides Sub OnCreateControl()
            ' The base runs first, so the control exists when loading starts.
            MyBase.OnCreateControl()
            AsegurarCarga()
        End Sub

        Private Sub uxcmbCombo_SelectedValueChanged(sender As Object, e As EventArgs) Handles uxcmbCombo.SelectedValueChanged
            ' Suppressed while CargaDatos fills the list; CargaDatos raises a single event itself
            ' afterwards.
            If Not bCargando Then RaiseEvent SelectedValueChanged(Me, e)
        End Sub

        Private Sub uxcmbCombo_LostFocus(sender As Object, e As EventArgs) Handles uxcmbCombo.LostFocus
            ' Relays the event with this control as sender, and the next handler does the same.
            RaiseEvent LostFocusComboBox(Me, e)
        End Sub

        Private Sub uxcmbCombo_TextChanged(sender As Object, e As EventArgs) Handles uxcmbCombo.TextChanged
            RaiseEvent TextChangedComboBox(Me, e)
        End Sub
#End Region

    End Class

End Namespace
