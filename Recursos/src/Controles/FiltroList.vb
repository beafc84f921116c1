Imports System.ComponentModel
Imports Recursos.Comun

Namespace Recursos

    ''' <summary>
    ''' Filtro con lista de selección múltiple: envía los valores elegidos separados por comas.
    ''' </summary>
    Public Class FiltroList
        Inherits FiltroBase

        ''' <summary>
        ''' MultiExtended allows several items to be chosen at once; the SelectionMode property can
        ''' change this later.
        ''' </summary>
        Private WithEvents uxlstFiltro As New ListBoxI() With {.Name = "uxlstFiltro", .SelectionMode = SelectionMode.MultiExtended}
        ''' <summary>
        ''' Carga sets it before CargaLista runs; AsegurarCarga passes it to AutoCargaLista.
        ''' </summary>
        Private bCargado As Boolean

        Public Sub New()
            AnadeControl(uxlstFiltro)
        End Sub

#Region "Propiedades"
        Public Property ProcSelect As String
        Public Property MiembroMostrar As String
        Public Property MiembroValor As String
        Public Property AutoCargarDatos As Boolean
        ''' <summary>
        ''' When True, Carga passes CustomTable to CargaLista instead of Nothing.
        ''' </summary>
        Public Property UsarCustomTable As Boolean

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ParametrosSelect As New MultiDataParametrosSelect()

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property CustomTable As New List(Of ComboBoxI.CustomTableRow)

        Public Property SelectionMode As SelectionMode
            Get
                Return uxlstFiltro.SelectionMode
            End Get
            Set(value As SelectionMode)
                uxlstFiltro.SelectionMode = value
            End Set
        End Property

        ''' <summary>
        ''' Loads first, so callers get the list after its first load.
        ''' </summary>
        Public ReadOnly Property ListBox As ListBoxI
            Get
                AsegurarCarga()
                Return uxlstFiltro
            End Get
        End Property

        ''' <summary>
        ''' Valores elegidos: "1,2,3".
        ''' </summary>
        Public Property Valor As String
            Get
                AsegurarCarga()
                ' ValoresSeleccionados builds the comma-separated string, for example "1,3" when
                ' the items with values 1 and 3 are chosen.
                Return ValoresSeleccionados(uxlstFiltro)
            End Get
            Set(value As String)
                AsegurarCarga()
                ' Loading comes before selecting, so the values in the string are matched against
                ' filled items.
                SeleccionaValores(uxlstFiltro, value)
            End Set
        End Property
#End Region

#Region "Métodos"
        Private Sub AsegurarCarga()
            ' Passes a fixed False in the position where the combo controls pass CargarConSiNo.
            AutoCargaLista(Me, bCargado, UsarCustomTable, False, AutoCargarDatos, ProcSelect, AddressOf Carga)
        End Sub

        ''' <summary>
        ''' Unlike CargaDatos in the combo controls, Carga is private, so outside code cannot reload
        ''' the list. It passes False in both the Sí/No position and the unassigned-item position of
        ''' CargaLista.
        ''' </summary>
        Private Sub Carga()
            bCargado = True
            CargaLista(uxlstFiltro, ProcSelect, ParametrosSelect, MiembroMostrar, MiembroValor, If(UsarCustomTable, CustomTable, Nothing), False, False)
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            AsegurarCarga()
        End Sub

        Protected Overrides Function ValorFiltro() As Object
            ' Returns the comma-separated string, which also triggers loading through Valor.
            Return Valor
        End Function

        ''' <summary>
        ''' Textos de los elementos elegidos.
        ''' </summary>
        Protected Overrides Function TextoFiltro() As String
            Return TextoControl(uxlstFiltro)
        End Function

        Private Sub uxlstFiltro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles uxlstFiltro.SelectedIndexChanged
            ' Reports the change through ValorCambiado, with the list as sender.
            ValorCambiado(sender, e)
        End Sub
#End Region

    End Class

End Namespace
