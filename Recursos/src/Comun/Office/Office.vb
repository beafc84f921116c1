Namespace Recursos.Comun

    ''' <summary>
    ''' Documentos de Excel y Word por automatización (CreateObject, enlace en tiempo de ejecución).
    ''' </summary>
    Public Module Office

#Region " Excel "

        ''' <summary>
        ''' Celda con un valor fijo de la hoja que crea ExportaAExcel; Nombre es la columna de datos
        ''' cuya cabecera es (sus datos van debajo, en la misma columna de la hoja).
        ''' </summary>
        Public Class InfoRangoExcel
            Public Property Nombre As String
            Public Property Fila As Integer
            Public Property Columna As Integer
            Public Property Valor As String
        End Class

        Public Class InfoRangoExcelColeccion
            Inherits ObjectModel.Collection(Of InfoRangoExcel)

            Public Overloads Sub Add(nombre As String, fila As Integer, columna As Integer, valor As String)
                Add(New InfoRangoExcel With {.Nombre = nombre, .Fila = fila, .Columna = columna, .Valor = valor})
            End Sub
        End Class

        ''' <summary>
        ''' Abre en Excel un libro nuevo (o la plantilla) con el título en A1, las celdas de rangos y,
        ''' debajo, las columnas de la tabla: cada una en la columna de su rango o, si no tiene, en la de
        ''' su posición. Con cabeceras escribe antes el nombre de cada columna.
        ''' </summary>
        Public Sub ExportaAExcel(tabla As DataTable, columnas As String(), titulo As String, rangos As InfoRangoExcelColeccion, plantilla As String, cabeceras As Boolean)
            Dim aplicacion As Object = CreateObject("Excel.Application")
            Dim hoja As Object = If(String.IsNullOrEmpty(plantilla), aplicacion.Workbooks.Add(), aplicacion.Workbooks.Open(plantilla)).Worksheets(1)
            Dim fila As Integer = 1
            If Not String.IsNullOrEmpty(titulo) Then
                hoja.Cells(1, 1).Value = titulo
                fila = 3
            End If
            For Each rango As InfoRangoExcel In rangos
                hoja.Cells(rango.Fila, rango.Columna).Value = rango.Valor
                fila = Math.Max(fila, rango.Fila + 1)
            Next
            Dim posiciones As Integer() = columnas.Select(Function(c, i) If(rangos.FirstOrDefault(Function(r) r.Nombre = c)?.Columna, i + 1)).ToArray()
            If cabeceras Then
                For i As Integer = 0 To columnas.Length - 1
                    hoja.Cells(fila, posiciones(i)).Value = columnas(i)
                Next
                fila += 1
            End If
            For Each registro As DataRow In tabla.Rows
                For i As Integer = 0 To columnas.Length - 1
                    hoja.Cells(fila, posiciones(i)).Value = Datos.IsNull(registro(columnas(i)), Nothing)
                Next
                fila += 1
            Next
            aplicacion.Visible = True
        End Sub

#End Region

#Region " Word "

        ''' <summary>
        ''' Rellena una plantilla de Word (RutaWord): cambia cada marca de TextosSustituir (Add(valor,
        ''' marca)) por su valor, llena las Tablas y la muestra en Word como documento nuevo.
        ''' </summary>
        Public Class GestorWord
            Public Property RutaWord As String
            Public ReadOnly Property TextosSustituir As New TextosWord
            Public ReadOnly Property Tablas As New TablasWord

            Public Sub MuestraWord()
                Dim aplicacion As Object = CreateObject("Word.Application")
                Dim documento As Object = aplicacion.Documents.Add(RutaWord)
                For Each texto As KeyValuePair(Of String, String) In TextosSustituir
                    documento.Content.Find.Execute(FindText:=texto.Key, ReplaceWith:=texto.Value, Replace:=2)
                Next
                For Each tabla As TablaWord In Tablas
                    tabla.Llena(documento.Tables(tabla.Indice))
                Next
                aplicacion.Visible = True
            End Sub
        End Class

        ''' <summary>
        ''' Marcas de la plantilla (clave) con su valor, en el orden en que se añaden.
        ''' </summary>
        Public Class TextosWord
            Inherits List(Of KeyValuePair(Of String, String))

            Public Overloads Sub Add(valor As Object, marca As String)
                Add(New KeyValuePair(Of String, String)(marca, Datos.CogeTextoSinNulos(valor)))
            End Sub
        End Class

        ''' <summary>
        ''' Tablas de un GestorWord, por nombre.
        ''' </summary>
        Public Class TablasWord
            Inherits ObjectModel.KeyedCollection(Of String, TablaWord)

            Public Overloads Function Add(nombre As String, indice As Integer, datos As DataTable) As TablaWord
                Return Add(nombre, indice, TablaWord.ModoLlenadoColumnas.MultiplesColumnasNombre, datos)
            End Function

            Public Overloads Function Add(nombre As String, indice As Integer, modo As TablaWord.ModoLlenadoColumnas, datos As DataTable) As TablaWord
                Dim tabla As New TablaWord With {.Nombre = nombre, .Indice = indice, .Modo = modo, .Datos = datos}
                Add(tabla)
                Return tabla
            End Function

            Protected Overrides Function GetKeyForItem(tabla As TablaWord) As String
                Return tabla.Nombre
            End Function
        End Class

        ''' <summary>
        ''' Tabla del documento (Indice, desde 1) que se llena con los registros de Datos, uno por fila
        ''' desde RegistroInicio: la columna i de Word con la columna RelacionIndiceColumna(i).
        ''' </summary>
        Public Class TablaWord
            Public Enum ModoLlenadoColumnas
                ''' <summary>Cada columna de Word con la columna de datos que le da su nombre.</summary>
                MultiplesColumnasNombre
            End Enum

            Public Property Nombre As String
            Public Property Indice As Integer
            Public Property Modo As ModoLlenadoColumnas
            Public Property Datos As DataTable
            Public Property RegistroInicio As Integer = 1
            ''' <summary>Quita la última fila de la tabla si queda sin llenar.</summary>
            Public Property EliminarUltimaFila As Boolean
            Public ReadOnly Property RelacionIndiceColumna As New Dictionary(Of Integer, String)

            ''' <summary>Llena la tabla de Word, añadiendo las filas que falten.</summary>
            Friend Sub Llena(tabla As Object)
                Dim fila As Integer = RegistroInicio
                For Each registro As DataRow In Datos.Rows
                    If fila > tabla.Rows.Count Then tabla.Rows.Add()
                    For Each relacion As KeyValuePair(Of Integer, String) In RelacionIndiceColumna
                        tabla.Cell(fila, relacion.Key).Range.Text = Comun.Datos.CogeTextoSinNulos(registro(relacion.Value))
                    Next
                    fila += 1
                Next
                If EliminarUltimaFila AndAlso fila <= tabla.Rows.Count Then tabla.Rows(tabla.Rows.Count).Delete()
            End Sub
        End Class

#End Region

    End Module

End Namespace
