Imports System.ComponentModel

Namespace Recursos

    ''' <summary>
    ''' Combo que se llena con su procedimiento (ProcSelect y ParametrosSelect), con Sí/No o con
    ''' sus filas fijas (CustomTable).
    ''' </summary>
    Public Class ComboBoxI
        Inherits ComboBox

        ''' <summary>
        ''' Elemento fijo de la lista.
        ''' </summary>
        Public Class CustomTableRow
            Public Property Nombre As String
            Public Property Valor As Object
        End Class

        Private bCargado As Boolean

        Public Sub New()
            EnlazaColorFoco(Me, Function() ColorFoco)
        End Sub

#Region "Propiedades"
        Public Property ColorFoco As Color
        Public Property ProcSelect As String
        Public Property MiembroMostrar As String
        Public Property MiembroValor As String
        Public Property AutoCargarDatos As Boolean
        Public Property AnadirElementoSinAsignar As Boolean
        Public Property CargarConSiNo As Boolean
        Public Property SeleccionarSiempre As Boolean
        Public Property UsarComboEscribe As Boolean
        Public Property UsarCustomTable As Boolean

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ParametrosSelect As New MultiDataParametrosSelect()

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property CustomTable As New List(Of CustomTableRow)
#End Region

#Region "Métodos"
        ''' <summary>
        ''' Vuelve a llenar la lista.
        ''' </summary>
        Public Sub CargaDatos()
            bCargado = True
            CargaLista(Me, ProcSelect, ParametrosSelect, MiembroMostrar, MiembroValor, If(UsarCustomTable, CustomTable, Nothing), CargarConSiNo, AnadirElementoSinAsignar, SeleccionarSiempre)
            If UsarComboEscribe Then EscribeEnCombo(Me)
        End Sub

        ''' <summary>
        ''' Se llena sola la primera vez que está en su formulario o se crea.
        ''' </summary>
        Private Sub AutoCarga()
            AutoCargaLista(Me, bCargado, UsarCustomTable, CargarConSiNo, AutoCargarDatos, ProcSelect, AddressOf CargaDatos)
        End Sub

        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            If FindForm() IsNot Nothing Then AutoCarga()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            AutoCarga()
        End Sub
#End Region

    End Class

End Namespace
