Imports Recursos.Comun.ControlUX

''' <summary>
''' Ventana con el árbol de una consulta jerárquica (ProcSelectArbolConsulta). Su menú contextual
''' abre los archivos del nodo elegido, del tipo de propietario de su fila (IdTipoPropietario).
''' </summary>
Public Class ArbolConsultaForm
    Inherits GalvaraForm

    Private ReadOnly uxArbol As New ArbolConsultas With {.Dock = DockStyle.Fill}
    Private ReadOnly uxMenuArchivos As New ContextMenuStrip

    Public Sub New()
        uxMenuArchivos.Items.Add("Ver archivos", Nothing, AddressOf VerArchivos)
        uxArbol.ContextMenuStrip = uxMenuArchivos
        Controls.Add(uxArbol)
        Text = "Árbol de consulta"
        Tag = "RaizPadre16"
        ClientSize = New Size(420, 520)
        StartPosition = FormStartPosition.CenterScreen
    End Sub

    ''' <summary>
    ''' The value goes straight to the tree's ProcSelect. Set it before the window is shown, because
    ''' the tree is loaded only once, in Load.
    ''' </summary>
    Public Property ProcSelectArbolConsulta As String
        Get
            Return uxArbol.ProcSelect
        End Get
        Set(ByVal value As String)
            uxArbol.ProcSelect = value
        End Set
    End Property

    ''' <summary>
    ''' This property keeps no field of its own. Hidden means the tree has no context menu, so True
    ''' removes the menu and False puts uxMenuArchivos back.
    ''' </summary>
    Public Property OcultarArchivos As Boolean
        Get
            Return uxArbol.ContextMenuStrip Is Nothing
        End Get
        Set(ByVal value As Boolean)
            uxArbol.ContextMenuStrip = If(value, Nothing, uxMenuArchivos)
        End Set
    End Property

    Private Sub ArbolConsultaForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' A failure while loading or expanding is logged, and the window stays open with whatever
        ' the tree holds.
        Try
            uxArbol.Cargar()
            uxArbol.ExpandAll()
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub VerArchivos(ByVal sender As Object, ByVal e As EventArgs)
        Dim fila As DataRow = uxArbol.RegistroSeleccionado
        If fila Is Nothing Then
            MsgBox("Seleccione un registro.", MsgBoxStyle.Information, Text)
            Exit Sub
        End If
        ' The selected row must have IdTipoPropietario, Id and Nombre columns. Its single id and
        ' name become the owner strings, and the files window shares this window's MDI parent.
        With New ArchivosForm
            .IdTipoPropietario = CInt(fila("IdTipoPropietario"))
            .CadenaIdsPropietario = CStr(fila("Id"))
            .CadenaNombresPropietario = CStr(fila("Nombre"))
            .CargarDatosAlIniciar = True
            .MdiParent = MdiParent
            .Show()
        End With
    End Sub

End Class
