' Stand-in (stubs/CrystalReports): motor de informes en lugar de Crystal Reports, que esta máquina no
' tiene. Un .rpt es aquí un texto con líneas Clave=Valor: Titulo, Vista (vista de la base de datos) y
' Columnas ("Campo:Título;Campo:Título…"). Las filas de la vista se leen con el proveedor de datos del
' programa (appSetting ProveedorDatos) como el procedimiento "<Vista>_Select"; la fórmula de selección
' ({vista.Campo} = n, {vista.Campo} in [a,b], 0 = 1…) se aplica como filtro de un DataView. El
' resultado se muestra (CrystalDecisions.Windows.Forms) o se imprime; sin impresora en la máquina, la
' impresión se escribe en <informe>.txt en la carpeta temporal.

Imports System.Runtime.CompilerServices

<Assembly: InternalsVisibleTo("CrystalDecisions.Windows.Forms")>

Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>
    ''' Impresora de un informe ("" es la predeterminada).
    ''' </summary>
    Public Class PrintOptions
        Public Property PrinterName As String = String.Empty
    End Class

    ''' <summary>
    ''' Informe cargado de un .rpt, con su fórmula de selección y su conexión.
    ''' </summary>
    Public Class ReportDocument
        Implements IDisposable

        Private sRuta As String
        Private ReadOnly dicDefinicion As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Private sCadenaConexion As String = String.Empty

        Public Property RecordSelectionFormula As String = String.Empty
        Public ReadOnly Property PrintOptions As New PrintOptions

        Public Sub Load(filename As String)
            sRuta = filename
            For Each linea As String In File.ReadAllLines(filename).Where(Function(l) l.Contains("=") AndAlso Not l.StartsWith("'"))
                dicDefinicion(linea.Substring(0, linea.IndexOf("="c)).Trim()) = linea.Substring(linea.IndexOf("="c) + 1).Trim()
            Next
        End Sub

        Public Sub SetDatabaseLogon(user As String, password As String, server As String, database As String)
            Dim cadena As New DbConnectionStringBuilder
            cadena("Data Source") = server
            cadena("Initial Catalog") = database
            cadena("User ID") = user
            cadena("Password") = password
            sCadenaConexion = cadena.ConnectionString
        End Sub

        ''' <summary>
        ''' Imprime todas las páginas en la impresora de PrintOptions, sin diálogo.
        ''' </summary>
        Public Sub PrintToPrinter(nCopies As Integer, collated As Boolean, startPageN As Integer, endPageN As Integer)
            Imprime(False, nCopies)
        End Sub

        Public Sub Close()
            dicDefinicion.Clear()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

#Region " Presentación "

        Friend ReadOnly Property Titulo As String
            Get
                Return If(dicDefinicion.ContainsKey("Titulo"), dicDefinicion("Titulo"), Path.GetFileNameWithoutExtension(sRuta))
            End Get
        End Property

        ''' <summary>
        ''' Registros seleccionados de la vista, como texto, con una columna por columna del informe
        ''' (su título).
        ''' </summary>
        Friend Function Resultado() As DataTable
            Dim columnas As List(Of String()) = dicDefinicion("Columnas").Split(";"c).Select(Function(c) If(c.Contains(":"), c, c & ":" & c).Split(":"c)).ToList()
            Dim vista As New DataTable
            ' Del archivo de configuración: bajo Mono, en un dominio sin ensamblado de entrada (las pruebas), la
            ' configuración web que carga la primera llamada SOAP deja vacío ConfigurationManager.AppSettings.
            Dim ajuste As KeyValueConfigurationElement = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None).AppSettings.Settings("ProveedorDatos")
            Dim proveedor As DbProviderFactory = DbProviderFactories.GetFactory(If(ajuste?.Value, "System.Data.SqlClient"))
            Using conexion As DbConnection = proveedor.CreateConnection()
                conexion.ConnectionString = sCadenaConexion
                conexion.Open()
                Using comando As DbCommand = conexion.CreateCommand()
                    comando.CommandType = CommandType.StoredProcedure
                    comando.CommandText = dicDefinicion("Vista") & "_Select"
                    Using lector As DbDataReader = comando.ExecuteReader()
                        vista.Load(lector)
                    End Using
                End Using
            End Using

            Dim registros As New DataTable(Titulo)
            columnas.ForEach(Sub(c) registros.Columns.Add(c(1).Trim()))
            For Each fila As DataRowView In New DataView(vista) With {.RowFilter = FiltroDataView()}
                registros.Rows.Add(columnas.Select(Function(c) Texto(fila(c(0).Trim()))).ToArray())
            Next
            Return registros
        End Function

        ''' <summary>
        ''' La fórmula de selección como filtro de DataView: {vista.Campo} pasa a [Campo], in [lista]
        ''' a IN (lista) y las comillas dobles a simples.
        ''' </summary>
        Private Function FiltroDataView() As String
            Dim filtro As String = Regex.Replace(RecordSelectionFormula, "\{[^}.]*\.([^}]*)\}", "[$1]")
            filtro = Regex.Replace(filtro, "\bin\s*\[([^\]]*)\]", "IN ($1)", RegexOptions.IgnoreCase)
            Return filtro.Replace(""""c, "'"c)
        End Function

        Private Function Texto(valor As Object) As String
            Return If(TypeOf valor Is Date, CDate(valor).ToShortDateString(), Convert.ToString(valor))
        End Function

        ''' <summary>
        ''' Líneas de la página: el título y una tabla de columnas alineadas.
        ''' </summary>
        Private Function Lineas(registros As DataTable) As List(Of String)
            Dim filas As New List(Of String()) From {registros.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray()}
            filas.AddRange(registros.Rows.Cast(Of DataRow)().Select(Function(r) r.ItemArray.Select(Function(v) CStr(v)).ToArray()))
            Dim anchos As Integer() = Enumerable.Range(0, registros.Columns.Count).Select(Function(i) filas.Max(Function(f) f(i).Length)).ToArray()
            Return {Titulo, String.Empty}.Concat(filas.Select(Function(f) String.Join("  ", f.Select(Function(v, i) v.PadRight(anchos(i)))).TrimEnd())).ToList()
        End Function

        ''' <summary>
        ''' Imprime el informe (con diálogo, el de la impresora). Sin impresora válida lo escribe en
        ''' &lt;informe&gt;.txt en la carpeta temporal. Sin registros dados, los consulta.
        ''' </summary>
        Friend Sub Imprime(conDialogo As Boolean, copias As Integer, Optional registros As DataTable = Nothing)
            Dim texto As List(Of String) = Lineas(If(registros, Resultado()))
            Using documento As New PrintDocument With {.DocumentName = Titulo}
                If PrintOptions.PrinterName <> String.Empty Then documento.PrinterSettings.PrinterName = PrintOptions.PrinterName
                If Not documento.PrinterSettings.IsValid Then
                    File.WriteAllLines(Path.Combine(Path.GetTempPath(), Path.GetFileNameWithoutExtension(sRuta) & ".txt"), texto)
                    Return
                End If
                documento.PrinterSettings.Copies = CShort(Math.Max(copias, 1))
                If conDialogo Then
                    Using dialogo As New PrintDialog With {.Document = documento}
                        If dialogo.ShowDialog() <> DialogResult.OK Then Return
                    End Using
                End If
                Dim siguiente As Integer = 0
                AddHandler documento.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                                    Using fuente As New Font(FontFamily.GenericMonospace, 9)
                                                        Dim y As Single = e.MarginBounds.Top
                                                        While siguiente < texto.Count AndAlso y + fuente.Height <= e.MarginBounds.Bottom
                                                            e.Graphics.DrawString(texto(siguiente), fuente, Brushes.Black, e.MarginBounds.Left, y)
                                                            y += fuente.Height
                                                            siguiente += 1
                                                        End While
                                                    End Using
                                                    e.HasMorePages = siguiente < texto.Count
                                                End Sub
                documento.Print()
            End Using
        End Sub

#End Region

    End Class

End Namespace
