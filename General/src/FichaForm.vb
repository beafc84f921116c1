Imports System.Data.SqlClient
Imports Recursos
Imports Recursos.Comun.ControlUX

''' <summary>Campo de una FichaForm: columna del registro, parámetro "@" & Nombre y, si es una lista, su origen.</summary>
Public Class CampoFicha
    Public Property Titulo As String
    Public Property Nombre As String
    ''' <summary>
    ''' When ProcLista is Nothing the field gets a LabelText; otherwise it gets a LabelCombo filled
    ''' by this procedure, showing the Mostrar column and keeping the Valor column.
    ''' </summary>
    Public Property ProcLista As String
    Public Property Mostrar As String
    Public Property Valor As String
    Public Property Obligatorio As Boolean
    ''' <summary>Parámetros (nombre, valor) del procedimiento de la lista.</summary>
    Public ReadOnly Property ParametrosLista As New Dictionary(Of String, Object)
End Class

''' <summary>
''' Ficha de edición de las ventanas de mantenimiento de General sobre GalvaraFormModi20: un
''' control con etiqueta por campo, que la base carga y guarda por NombreCampo y NombreParametro.
''' </summary>
Public Class FichaForm
    Inherits GalvaraFormModi20

    Private ReadOnly uxgbx As New GroupBox With {.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right}
    Private ReadOnly uxbtnGuardar As New Button With {.Text = "Guardar", .Tag = "Guardar", .Size = New Size(75, 25), .Anchor = AnchorStyles.Bottom Or AnchorStyles.Right}
    Private ReadOnly uxbtnSalir As New Button With {.Text = "Salir", .Tag = "Salir", .Size = New Size(75, 25), .Anchor = AnchorStyles.Bottom Or AnchorStyles.Right}
    Private ReadOnly uxErrorProvider As New ErrorProvider
    ''' <summary>
    ''' Holds one entry per field in the order given, so ValidarDatos can pair each control with its
    ''' title and Obligatorio flag.
    ''' </summary>
    Private ReadOnly myControles As New Dictionary(Of CampoFicha, LabelBase)
    ''' <summary>
    ''' This is the caller's dictionary itself, so entries added to it before saving still reach
    ''' GuardarDatos.
    ''' </summary>
    Private ReadOnly myParametros As Dictionary(Of String, Object)

    Public Sub New(ByVal titulo As String, ByVal campos As IEnumerable(Of CampoFicha), ByVal parametros As Dictionary(Of String, Object))
        ' Vertical position of the next field: each row is 22 high, and rows start 28 apart from y
        ' 16.
        Dim y As Integer = 16
        myParametros = parametros
        For Each c As CampoFicha In campos
            Dim control As LabelBase
            If c.ProcLista Is Nothing Then
                control = New LabelText
            Else
                Dim combo As New LabelCombo With {.ProcSelect = c.ProcLista, .MiembroMostrar = c.Mostrar, .MiembroValor = c.Valor}
                For Each p As KeyValuePair(Of String, Object) In c.ParametrosLista
                    combo.ParametrosSelect.Add(New SqlParameter(p.Key, p.Value))
                Next
                ' The list parameters are added before this first load because the load uses them,
                ' and the handler is attached only afterwards, so filling the list cannot reach
                ' ListaElegida.
                combo.CargaDatos()
                AddHandler combo.SelectedValueChanged, AddressOf ListaElegida
                control = combo
            End If
            control.NombreCampo = c.Nombre
            ' ListaElegida finds dependent lists by this name: any list whose parameters include
            ' "@" & Nombre is reloaded when this field's list changes.
            control.NombreParametro = "@" & c.Nombre
            control.AutoCubrir = True
            control.AutoGuardar = True
            control.Label.Text = c.Titulo
            control.SetBounds(12, y, 420, 22)
            uxgbx.Controls.Add(control)
            myControles.Add(c, control)
            y += 28
        Next
        ' El tamaño va antes que los controles anclados, que si no se encogerían con él.
        Me.ClientSize = New Size(456, y + 48)
        ' With three fields y ends at 100, so the client area is 456 by 148, the group box is 106
        ' high and the buttons sit at y 116.
        uxgbx.SetBounds(6, 2, 444, y + 6)
        uxbtnGuardar.Location = New Point(294, y + 16)
        uxbtnSalir.Location = New Point(375, y + 16)
        Me.Controls.AddRange(New Control() {uxgbx, uxbtnGuardar, uxbtnSalir})
        Me.Font = New Font("Tahoma", 8.25!)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = titulo
        Me.BotonGuardar = uxbtnGuardar
        Me.BotonSalir = uxbtnSalir
    End Sub

    ''' <summary>Las listas que llevan el parámetro del campo elegido (como @IdTipoPropietario) se cargan de nuevo con su valor.</summary>
    Private Sub ListaElegida(ByVal sender As Object, ByVal e As EventArgs)
        Dim elegida As LabelCombo = CType(sender, LabelCombo)
        ' Only lists that have a parameter named like the chosen list's parameter are taken; for
        ' the others the lookup gives Nothing and they are skipped.
        For Each combo As LabelCombo In myControles.Values.OfType(Of LabelCombo)().Where(Function(c) c.ParametrosSelect.Parametros(elegida.NombreParametro) IsNot Nothing)
            combo.ParametrosSelect.Parametros(elegida.NombreParametro).Value = elegida.Valor
            combo.CargaDatos()
        Next
    End Sub

    Public Overrides Function ValidarDatos() As Boolean
        Dim ok As Boolean = True
        For Each par As KeyValuePair(Of CampoFicha, LabelBase) In myControles
            ' Valor is read late-bound through CObj, so it resolves on the control's actual type.
            Dim vacio As Boolean = par.Key.Obligatorio AndAlso Recursos.Comun.Datos.IsNullOrNothingOrEmpty(CObj(par.Value).Valor)
            uxErrorProvider.SetError(par.Value, If(vacio, "Por favor, introduzca " & par.Key.Titulo.ToLower() & ".", String.Empty))
            ' vacio is worked out before this line, so every field is checked and marked even
            ' after the first failure, and filled fields get their old marker cleared.
            ok = ok AndAlso Not vacio
        Next
        Return ok
    End Function

    Public Overrides Sub GuardarDatos(ByRef enlaces As Recursos.Comun.Datos.GestorEnlaces)
        ' Each fixed parameter from the owning window's ParametrosFicha is added to the extra
        ' parameters of this save.
        For Each p As KeyValuePair(Of String, Object) In myParametros
            enlaces.ParametrosExtra.Add(p.Key, p.Value)
        Next
    End Sub

End Class
