' Stand-in (stubs/Office): Word.Application para CreateObject en esta máquina, que no tiene Office.
' Crea documentos reales desde plantillas en formato OOXML (.docx, también con extensión .doc) con
' NPOI: cambia textos y llena tablas. Visible = True guarda cada documento (.docx) en la carpeta
' temporal y lo enseña en una ventana de texto (Comun.vb).

Imports NPOI.XWPF.Extractor
Imports NPOI.XWPF.UserModel

''' <summary>
''' Aplicación Word: sus documentos abiertos.
''' </summary>
<ProgId("Word.Application")>
Public Class AplicacionWord
    Inherits AplicacionOffice(Of DocumentoWord)

    Public ReadOnly Property Documents As New DocumentosWord

    Protected Overrides ReadOnly Property Abiertos As ArchivosOffice(Of DocumentoWord)
        Get
            Return Documents
        End Get
    End Property
End Class

Public Class DocumentosWord
    Inherits ArchivosOffice(Of DocumentoWord)

    ''' <summary>Documento nuevo (.docx) basado en la plantilla.</summary>
    Public Overloads Function Add(Template As String) As DocumentoWord
        Using archivo As Stream = File.OpenRead(Template)
            Return Abre(New DocumentoWord(New XWPFDocument(archivo)), String.Empty, "Documento", ".docx")
        End Using
    End Function
End Class

Public Class DocumentoWord
    Inherits ArchivoOffice

    Private ReadOnly oDocumento As XWPFDocument

    Friend Sub New(documento As XWPFDocument)
        MyBase.New(AddressOf documento.Write)
        oDocumento = documento
    End Sub

    ''' <summary>Todo el texto del documento: sus párrafos y los de sus tablas.</summary>
    Public ReadOnly Property Content As RangoWord
        Get
            Return New RangoWord(oDocumento.Paragraphs.Concat(oDocumento.Tables.SelectMany(Function(t) t.Rows.SelectMany(Function(f) f.GetTableCells().SelectMany(Function(c) c.Paragraphs)))))
        End Get
    End Property

    ''' <summary>Tabla del documento, desde 1.</summary>
    Public ReadOnly Property Tables(indice As Integer) As TablaWord
        Get
            Return New TablaWord(oDocumento.Tables(indice - 1))
        End Get
    End Property

    Protected Overrides Function Texto() As String
        Return New XWPFWordExtractor(oDocumento).Text
    End Function
End Class

''' <summary>
''' Texto de un conjunto de párrafos: el del documento (Content) o el de una celda (Cell(f, c).Range).
''' Find y Range son el propio rango: Find.Execute busca y cambia en él.
''' </summary>
Public Class RangoWord
    Private ReadOnly lstParrafos As List(Of XWPFParagraph)
    Private ReadOnly oCelda As XWPFTableCell

    Friend Sub New(parrafos As IEnumerable(Of XWPFParagraph), Optional celda As XWPFTableCell = Nothing)
        lstParrafos = parrafos.ToList()
        oCelda = celda
    End Sub

    Public ReadOnly Property Find As RangoWord
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property Range As RangoWord
        Get
            Return Me
        End Get
    End Property

    ''' <summary>
    ''' Texto del rango. En una celda, escribirlo la deja con un párrafo con ese texto (cada salto de
    ''' línea, un salto de línea de Word).
    ''' </summary>
    Public Property Text As String
        Get
            Return String.Join(vbCr, lstParrafos.Select(Function(p) p.Text))
        End Get
        Set(value As String)
            While oCelda.Paragraphs.Count > 1
                oCelda.RemoveParagraph(1)
            End While
            Dim parrafo As XWPFParagraph = oCelda.Paragraphs(0)
            While parrafo.Runs.Count > 0
                parrafo.RemoveRun(0)
            End While
            Dim texto As XWPFRun = parrafo.CreateRun()
            Dim lineas As String() = value.Split({vbCrLf, vbLf, vbCr}, StringSplitOptions.None)
            For i As Integer = 0 To lineas.Length - 1
                If i > 0 Then texto.AddBreak(BreakType.TEXTWRAPPING)
                texto.AppendText(lineas(i))
            Next
        End Set
    End Property

    ''' <summary>
    ''' Busca FindText; con Replace (1 o 2, wdReplaceAll) lo cambia en todo el rango por ReplaceWith.
    ''' El párrafo cambiado queda con el formato de su primer fragmento.
    ''' </summary>
    Public Function Execute(Optional FindText As String = "", Optional ReplaceWith As String = "", Optional Replace As Integer = 0) As Boolean
        Dim encontrados As List(Of XWPFParagraph) = lstParrafos.Where(Function(p) p.Text.Contains(FindText)).ToList()
        If Replace = 0 Then Return encontrados.Count > 0
        For Each parrafo As XWPFParagraph In encontrados
            Dim texto As String = parrafo.Text.Replace(FindText, ReplaceWith)
            While parrafo.Runs.Count > 1
                parrafo.RemoveRun(1)
            End While
            parrafo.Runs(0).SetText(texto, 0)
        Next
        Return encontrados.Count > 0
    End Function
End Class

''' <summary>
''' Tabla de un documento: filas y celdas desde 1.
''' </summary>
Public Class TablaWord
    Private ReadOnly oTabla As XWPFTable

    Friend Sub New(tabla As XWPFTable)
        oTabla = tabla
    End Sub

    ''' <summary>Las filas; Rows(n), la fila n.</summary>
    Public ReadOnly Property Rows(Optional indice As Integer = 0) As FilasWord
        Get
            Return New FilasWord(oTabla, indice - 1)
        End Get
    End Property

    Public Function Cell(Row As Integer, Column As Integer) As RangoWord
        Dim celda As XWPFTableCell = oTabla.GetRow(Row - 1).GetCell(Column - 1)
        Return New RangoWord(celda.Paragraphs, celda)
    End Function
End Class

''' <summary>
''' Filas de una tabla o, con Rows(n), la fila n (Delete).
''' </summary>
Public Class FilasWord
    Private ReadOnly oTabla As XWPFTable
    Private ReadOnly iFila As Integer

    Friend Sub New(tabla As XWPFTable, fila As Integer)
        oTabla = tabla
        iFila = fila
    End Sub

    Public ReadOnly Property Count As Integer
        Get
            Return oTabla.Rows.Count
        End Get
    End Property

    ''' <summary>Añade al final una fila con las celdas de la primera.</summary>
    Public Sub Add()
        oTabla.CreateRow()
    End Sub

    Public Sub Delete()
        oTabla.RemoveRow(iFila)
    End Sub
End Class
