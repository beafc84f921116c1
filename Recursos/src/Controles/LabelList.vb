Imports System.ComponentModel

Namespace Recursos

    ''' <summary>
    ''' Etiqueta y lista que se llena con su procedimiento.
    ''' </summary>
    Public Class LabelList
        Inherits LabelBase

        ''' <summary>
        ''' The list is created with the control and added to it once, in the constructor. Its items
        ''' come only from Carga.
        ''' </summary>
        Private ReadOnly uxlstLista As New ListBoxI() With {.Name = "uxlstLista"}
        ''' <summary>
        ''' Set by Carga and passed to AutoCargaLista, together with AutoCargarDatos and ProcSelect,
        ''' each time a load is attempted.
        ''' </summary>
        Private bCargado As Boolean

        Public Sub New()
            AnadeControl(uxlstLista)
        End Sub

#Region "Propiedades"
        Public Property ProcSelect As String
        Public Property MiembroMostrar As String
        Public Property MiembroValor As String
        Public Property AutoCargarDatos As Boolean

        ''' <summary>
        ''' Content serialization makes the designer write the parameters into the existing
        ''' ParametrosSelect instance, because the read-only property cannot be replaced.
        ''' </summary>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ParametrosSelect As New MultiDataParametrosSelect()

        Public Property SelectionMode As SelectionMode
            Get
                Return uxlstLista.SelectionMode
            End Get
            Set(value As SelectionMode)
                uxlstLista.SelectionMode = value
            End Set
        End Property

        Public ReadOnly Property ListBox As ListBoxI
            Get
                ' Reading ListBox tries to load first, so callers reach the list after
                ' AutoCargaLista has had the chance to fill it.
                AsegurarCarga()
                Return uxlstLista
            End Get
        End Property
#End Region

#Region "Métodos"
        ''' <summary>
        ''' Both OnCreateControl and the ListBox getter call this. The decision whether to load
        ''' belongs to AutoCargaLista, which gets Carga as its callback.
        ''' </summary>
        Private Sub AsegurarCarga()
            AutoCargaLista(Me, bCargado, False, False, AutoCargarDatos, ProcSelect, AddressOf Carga)
        End Sub

        Private Sub Carga()
            ' The flag is set before CargaLista runs, so it stays set even if the load throws.
            bCargado = True
            CargaLista(uxlstLista, ProcSelect, ParametrosSelect, MiembroMostrar, MiembroValor, Nothing, False, False)
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ' The base creation runs first, then the first load attempt.
            AsegurarCarga()
        End Sub
#End Region

    End Class

End Namespace
