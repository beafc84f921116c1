' Stand-in (stubs/Office): lo común de Excel y Word simulados: la aplicación, sus archivos abiertos y
' cómo muestran uno (lo guardan en la carpeta temporal y enseñan su texto en una ventana).

''' <summary>
''' Aplicación: Visible = True muestra sus archivos abiertos; Quit los cierra.
''' </summary>
Public MustInherit Class AplicacionOffice(Of T As ArchivoOffice)
    Private bVisible As Boolean

    Protected MustOverride ReadOnly Property Abiertos As ArchivosOffice(Of T)

    Public Property Visible As Boolean
        Get
            Return bVisible
        End Get
        Set(value As Boolean)
            bVisible = value
            If value Then Abiertos.ForEach(Sub(archivo) archivo.Muestra())
        End Set
    End Property

    Public Sub Quit()
        Abiertos.Clear()
    End Sub
End Class

''' <summary>
''' Archivos abiertos, desde 1. Los nuevos se numeran entre todos los creados en el programa.
''' </summary>
Public Class ArchivosOffice(Of T As ArchivoOffice)
    Inherits List(Of T)

    Private Shared iCreados As Integer

    Default Public Shadows ReadOnly Property Item(indice As Integer) As T
        Get
            Return MyBase.Item(indice - 1)
        End Get
    End Property

    ''' <summary>Abre el archivo con ese nombre (o, sin él, prefijo, número y extensión).</summary>
    Protected Function Abre(archivo As T, nombre As String, Optional prefijo As String = "", Optional extension As String = "") As T
        If nombre = String.Empty Then
            iCreados += 1
            nombre = prefijo & iCreados & extension
        End If
        archivo.Nombre = nombre
        Add(archivo)
        Return archivo
    End Function
End Class

''' <summary>
''' Libro o documento abierto, con el nombre con que se guarda al mostrarlo.
''' </summary>
Public MustInherit Class ArchivoOffice
    Friend Nombre As String
    Private ReadOnly oEscribe As Action(Of Stream)

    ''' <summary>escribe guarda el archivo en un Stream.</summary>
    Protected Sub New(escribe As Action(Of Stream))
        oEscribe = escribe
    End Sub

    Protected MustOverride Function Texto() As String

    ''' <summary>Lo guarda en la carpeta temporal y enseña su texto, con la ruta en el título.</summary>
    Friend Sub Muestra()
        Dim ruta As String = Path.Combine(Path.GetTempPath(), Nombre)
        Using archivo As Stream = File.Create(ruta)
            oEscribe(archivo)
        End Using
        Dim ventana As New Form With {.Text = ruta, .Size = New Size(760, 520), .StartPosition = FormStartPosition.CenterScreen}
        ventana.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False,
                                               .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9),
                                               .Text = String.Join(vbCrLf, Texto().Split({vbCrLf, vbLf}, StringSplitOptions.None))})
        ventana.Show()
    End Sub
End Class
