Imports System.ComponentModel

''' <summary>
''' Base de los filtros compuestos (FiltroCursos y los de RecursosFG): pares de casilla y control
''' colocados por coordenadas, carga de sus listas y aviso de cambios.
''' </summary>
<ToolboxItem(False)> _
Public Class FiltroComun
    Inherits UserControl

    ''' <summary>Se lanza al marcar o desmarcar una casilla o al cambiar el valor de un control.</summary>
    Public Event ValoresModificados As EventHandler

    Public Sub New()
        Me.BackColor = Color.Transparent
    End Sub

#Region "Composición"

    ''' <summary>
    ''' Coloca la casilla en (x, y) y sus controles a su derecha, a anchoCasilla; con anchoCasilla
    ''' 0 el control va debajo de la casilla.
    ''' </summary>
    Protected Sub Par(ByVal casilla As CheckBox, ByVal texto As String, ByVal x As Integer, ByVal y As Integer, ByVal anchoCasilla As Integer, ByVal ParamArray controles() As Control)
        casilla.Text = texto
        casilla.AutoSize = True
        casilla.Location = New Point(x, y)
        Controls.Add(casilla)
        AddHandler casilla.CheckedChanged, AddressOf Modificado
        x += anchoCasilla
        For Each c As Control In controles
            c.Location = If(anchoCasilla = 0, New Point(x, y + 20), New Point(x, y - 3))
            Controls.Add(c)
            AddHandler c.Validated, AddressOf Modificado
            x += c.Width + 3
        Next
    End Sub

    Protected Shared Function Texto(ByVal ancho As Integer) As TextBox
        Return New TextBox With {.Width = ancho}
    End Function

    Protected Shared Function Fecha() As DateTimePicker
        Return New DateTimePicker With {.Format = DateTimePickerFormat.Short, .Width = 85}
    End Function

    Protected Shared Function Combo(ByVal ancho As Integer) As ComboBox
        Return New ComboBox With {.Width = ancho, .DropDownStyle = ComboBoxStyle.DropDownList}
    End Function

    Protected Shared Function Lista(ByVal ancho As Integer, ByVal alto As Integer) As Recursos.ListBoxI
        Return New Recursos.ListBoxI With {.Width = ancho, .Height = alto, .SelectionMode = SelectionMode.MultiExtended, .IntegralHeight = False}
    End Function

    Private Sub Modificado(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent ValoresModificados(Me, EventArgs.Empty)
    End Sub

#End Region

#Region "Datos"

    ''' <summary>Carga las listas del filtro al mostrarse (no en el diseñador).</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        If DesignMode Then Exit Sub
        Try
            CargaListas()
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Protected Overridable Sub CargaListas()
    End Sub

    ''' <summary>Carga un combo o una lista con el resultado del procedimiento.</summary>
    Protected Shared Sub Carga(ByVal control As ListControl, ByVal procedimiento As String, ByVal mostrar As String, ByVal valor As String, ByVal ParamArray nombreValor() As Object)
        ComunFE.Datos.CargaLista(control, Recursos.Comun.Datos.Select(procedimiento, nombreValor), mostrar, valor)
    End Sub

    ''' <summary>Ids de los elementos seleccionados de la lista, cada uno seguido del delimitador.</summary>
    Protected Shared Function Ids(ByVal lista As ListBox, ByVal delimitador As Char, ByVal quitarDelimitadorFinal As Boolean) As String
        Dim cadena As String = Recursos.Comun.ControlUX.CreaListaEnteros(lista, delimitador)
        Return If(quitarDelimitadorFinal OrElse cadena = String.Empty, cadena, cadena & delimitador)
    End Function

#End Region

End Class
