' Stand-in (stubs/Office): Excel.Application para CreateObject en esta máquina, que no tiene Office.
' Abre y crea libros reales (.xls, .xlsx) con NPOI y lee y escribe sus celdas. Visible = True guarda
' cada libro en la carpeta temporal y lo enseña en una ventana de texto (Comun.vb).

Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel

''' <summary>
''' Aplicación Excel: sus libros abiertos.
''' </summary>
<ProgId("Excel.Application")>
Public Class AplicacionExcel
    Inherits AplicacionOffice(Of LibroExcel)

    Public Property SheetsInNewWorkbook As Integer = 1
    Public ReadOnly Property Workbooks As New LibrosExcel(Me)

    Protected Overrides ReadOnly Property Abiertos As ArchivosOffice(Of LibroExcel)
        Get
            Return Workbooks
        End Get
    End Property
End Class

Public Class LibrosExcel
    Inherits ArchivosOffice(Of LibroExcel)

    Private ReadOnly oAplicacion As AplicacionExcel

    Friend Sub New(aplicacion As AplicacionExcel)
        oAplicacion = aplicacion
    End Sub

    Public Function Open(Filename As String) As LibroExcel
        Using archivo As Stream = File.OpenRead(Filename)
            Return Abre(New LibroExcel(WorkbookFactory.Create(archivo)), Path.GetFileName(Filename))
        End Using
    End Function

    ''' <summary>Libro nuevo (.xls) con SheetsInNewWorkbook hojas.</summary>
    Public Overloads Function Add() As LibroExcel
        Dim libro As New HSSFWorkbook()
        For i As Integer = 1 To oAplicacion.SheetsInNewWorkbook
            libro.CreateSheet("Hoja" & i)
        Next
        Return Abre(New LibroExcel(libro), String.Empty, "Libro", ".xls")
    End Function
End Class

Public Class LibroExcel
    Inherits ArchivoOffice

    Private ReadOnly oLibro As IWorkbook

    Friend Sub New(libro As IWorkbook)
        MyBase.New(AddressOf libro.Write)
        oLibro = libro
    End Sub

    Public ReadOnly Property Worksheets(indice As Integer) As HojaExcel
        Get
            Return New HojaExcel(oLibro.GetSheetAt(indice - 1))
        End Get
    End Property

    ''' <summary>Sus hojas, una fila por línea.</summary>
    Protected Overrides Function Texto() As String
        Dim filas As New List(Of String)
        For i As Integer = 0 To oLibro.NumberOfSheets - 1
            For Each fila As IRow In oLibro.GetSheetAt(i)
                filas.Add(String.Join(vbTab, fila.Cells.Select(Function(c) c.ToString())))
            Next
        Next
        Return String.Join(vbCrLf, filas)
    End Function
End Class

Public Class HojaExcel
    Private ReadOnly oHoja As ISheet

    Friend Sub New(hoja As ISheet)
        oHoja = hoja
    End Sub

    Public ReadOnly Property Cells(fila As Integer, columna As Integer) As CeldaExcel
        Get
            Return New CeldaExcel(oHoja, fila, columna)
        End Get
    End Property
End Class

''' <summary>
''' Celda (fila y columna desde 1). Value es Nothing si está vacía, un número (Double), una fecha,
''' un lógico o un texto.
''' </summary>
Public Class CeldaExcel
    Private ReadOnly oHoja As ISheet
    Private ReadOnly iFila As Integer
    Private ReadOnly iColumna As Integer

    Friend Sub New(hoja As ISheet, fila As Integer, columna As Integer)
        oHoja = hoja
        iFila = fila - 1
        iColumna = columna - 1
    End Sub

    Public Property Value As Object
        Get
            Dim celda As ICell = oHoja.GetRow(iFila)?.GetCell(iColumna)
            If celda Is Nothing Then Return Nothing
            Select Case celda.CellType
                Case CellType.Numeric : Return If(DateUtil.IsCellDateFormatted(celda), CObj(celda.DateCellValue), celda.NumericCellValue)
                Case CellType.String : Return celda.StringCellValue
                Case CellType.Boolean : Return celda.BooleanCellValue
                Case Else : Return Nothing
            End Select
        End Get
        Set(value As Object)
            Dim fila As IRow = If(oHoja.GetRow(iFila), oHoja.CreateRow(iFila))
            Dim celda As ICell = If(fila.GetCell(iColumna), fila.CreateCell(iColumna))
            If value Is Nothing Then
                celda.SetCellType(CellType.Blank)
            ElseIf TypeOf value Is Date Then
                celda.SetCellValue(CDate(value))
            ElseIf TypeOf value Is Boolean Then
                celda.SetCellValue(CBool(value))
            ElseIf TypeOf value IsNot String AndAlso IsNumeric(value) Then
                celda.SetCellValue(CDbl(value))
            Else
                celda.SetCellValue(CStr(value))
            End If
        End Set
    End Property
End Class
