' Servidor simulado (stand-in) de los servicios web del programa. Atiende por HTTP en 127.0.0.1 las
' llamadas SOAP que el programa hace a DistribucionSrv (módulos de la aplicación, de la base de datos
' del programa) y a la plataforma SELF SelfUsersMgmt (sesión por cookie, cursos del campus, altas de
' usuarios y docentes, contraseñas y matrículas), con los datos de DatosServicios.xml, donde guarda los
' cambios. Reconoce el método por el nombre del elemento del cuerpo y responde en document/literal, en el
' espacio de nombres de la petición: <XResponse><XResult>…</XResult></XResponse>.
Imports System.Data.Common
Imports System.IO
Imports System.Net
Imports System.Threading
Imports System.Xml

Public Class ServidorServicios

    Private Const EspacioNombresSoap As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const NombreCookie As String = "SesionSelf"

    ''' <summary>Tablas del archivo de datos y sus columnas.</summary>
    Private Shared ReadOnly Tablas As String() = {
        "Usuario:UserId,Login,Password,Name,Email",
        "Curso:CampusId,CourseId,CourseName",
        "Matricula:UserId,CourseId",
        "Docente:UserId,CourseId"}

    Private Shared myListener As HttpListener
    Private Shared myDatos As DataSet
    Private Shared sArchivoDatos As String
    Private Shared sComentarioDatos As String
    ''' <summary>Archivo de datos del SQL Server simulado que escribe el programa (su tabla ac_Modulo).</summary>
    Private Shared sArchivoBaseDatos As String
    ''' <summary>Sesiones abiertas con SOAPValidateUser: valor de la cookie → UserId.</summary>
    Private Shared ReadOnly mySesiones As New Dictionary(Of String, String)

#Region " Arranque "

    ''' <summary>
    ''' El argumento es el archivo de datos del SQL Server simulado del programa.
    ''' </summary>
    Public Shared Sub Main(ByVal args() As String)
        Iniciar(8090, args(0))
        Console.WriteLine("Servicios simulados en http://127.0.0.1:8090/")
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Carga los datos y atiende en http://127.0.0.1:puerto/ desde un hilo aparte. Los módulos de las
    ''' aplicaciones se leen de archivoBaseDatos, el archivo de datos del SQL Server simulado del programa.
    ''' </summary>
    Public Shared Sub Iniciar(ByVal puerto As Integer, ByVal archivoBaseDatos As String)
        sArchivoBaseDatos = archivoBaseDatos
        CargaDatos()
        myListener = New HttpListener
        myListener.Prefixes.Add("http://127.0.0.1:" & puerto & "/")
        myListener.Start()
        Dim hilo As New Thread(AddressOf Atender) With {.IsBackground = True}
        hilo.Start(myListener)
    End Sub

    Public Shared Sub Detener()
        myListener.Close()
    End Sub

#End Region

#Region " Datos "

    Private Shared Sub CargaDatos()
        sArchivoDatos = Path.Combine(Path.GetDirectoryName(GetType(ServidorServicios).Assembly.Location), "DatosServicios.xml")
        myDatos = New DataSet("Servicios")
        For Each definicion As String In Tablas
            Dim partes() As String = definicion.Split(":"c)
            Dim tabla As DataTable = myDatos.Tables.Add(partes(0))
            For Each columna As String In partes(1).Split(","c)
                tabla.Columns.Add(columna)
            Next
        Next
        Dim doc As New XmlDocument
        doc.Load(sArchivoDatos)
        sComentarioDatos = doc.SelectSingleNode("/comment()").Value
        myDatos.ReadXml(New XmlNodeReader(doc), XmlReadMode.IgnoreSchema)
        myDatos.AcceptChanges()
    End Sub

    Private Shared Sub GuardaDatos()
        myDatos.AcceptChanges()
        Using w As XmlWriter = XmlWriter.Create(sArchivoDatos, New XmlWriterSettings With {.Indent = True})
            w.WriteComment(sComentarioDatos)
            myDatos.WriteXml(w)
        End Using
    End Sub

    ''' <summary>
    ''' Primera fila de la tabla cuyos campos valen lo indicado (pares campo, valor), o Nothing.
    ''' </summary>
    Private Shared Function Busca(ByVal tabla As String, ByVal ParamArray camposValores() As String) As DataRow
        For Each fila As DataRow In myDatos.Tables(tabla).Rows
            Dim coincide As Boolean = True
            For i As Integer = 0 To camposValores.Length - 1 Step 2
                coincide = coincide AndAlso fila(camposValores(i)).ToString() = camposValores(i + 1)
            Next
            If coincide Then Return fila
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' XML (como DataSet.GetXml) de las filas de la tabla con el campo = valor, con los nombres de
    ''' conjunto y de fila pedidos y solo las columnas indicadas (todas si no se indica ninguna).
    ''' </summary>
    Private Shared Function CogeXml(ByVal tabla As String, ByVal campo As String, ByVal valor As Integer, ByVal raiz As String, ByVal fila As String, ByVal ParamArray columnas() As String) As String
        Dim vista As New DataView(myDatos.Tables(tabla), campo & " = '" & valor & "'", "", DataViewRowState.CurrentRows)
        Dim ds As New DataSet(raiz)
        ds.Tables.Add(vista.ToTable(fila, False, columnas))
        Return ds.GetXml()
    End Function

    ''' <summary>
    ''' XML (como DataSet.GetXml, filas ModulosPorIdAplicacion) de los módulos de la aplicación con su versión
    ''' y archivo publicados, como los tiene la base de datos del programa: up_ac_Modulo_Select en el SQL Server
    ''' simulado, que lee el archivo de datos de nuevo en cada petición porque lo escribe el programa.
    ''' </summary>
    Private Shared Function CogeModulos(ByVal idAplicacion As String) As String
        SqlServerSimulado.ProveedorSimulado.RutaDatos = sArchivoBaseDatos
        Using comando As DbCommand = SqlServerSimulado.ProveedorSimulado.Instance.CreateCommand()
            comando.CommandText = "up_ac_Modulo_Select"
            Dim parametro As DbParameter = comando.CreateParameter()
            parametro.ParameterName = "@IdAplicacion"
            parametro.Value = idAplicacion
            comando.Parameters.Add(parametro)
            Dim ds As New DataSet("NewDataSet")
            ds.Tables.Add("ModulosPorIdAplicacion").Load(comando.ExecuteReader())
            Return ds.GetXml()
        End Using
    End Function

#End Region

#Region " Peticiones "

    Private Shared Sub Atender(ByVal listener As Object)
        Dim oListener As HttpListener = listener
        While oListener.IsListening
            Dim contexto As HttpListenerContext
            Try
                contexto = oListener.GetContext()
            Catch ex As Exception
                ' Detener cierra el listener mientras espera.
                Exit While
            End Try
            Responde(contexto)
        End While
    End Sub

    Private Shared Sub Responde(ByVal contexto As HttpListenerContext)
        Dim peticion As XmlElement = Nothing
        Dim resultado As Object = Nothing
        Dim sFallo As String = Nothing
        Try
            Dim doc As New XmlDocument
            doc.Load(contexto.Request.InputStream)
            peticion = doc.GetElementsByTagName("Body", EspacioNombresSoap)(0).FirstChild
            resultado = Ejecuta(peticion, contexto)
            If myDatos.HasChanges() Then GuardaDatos()
        Catch ex As Exception
            myDatos.RejectChanges()
            sFallo = ex.Message
            Console.WriteLine(If(peticion Is Nothing, "", peticion.LocalName & ": ") & ex.Message)
        End Try

        contexto.Response.StatusCode = If(sFallo Is Nothing, 200, 500)
        contexto.Response.ContentType = "text/xml; charset=utf-8"
        Using w As XmlWriter = XmlWriter.Create(contexto.Response.OutputStream, New XmlWriterSettings With {.Encoding = New System.Text.UTF8Encoding(False)})
            w.WriteStartElement("soap", "Envelope", EspacioNombresSoap)
            w.WriteStartElement("soap", "Body", EspacioNombresSoap)
            If sFallo Is Nothing Then
                w.WriteStartElement(peticion.LocalName & "Response", peticion.NamespaceURI)
                If resultado IsNot Nothing Then w.WriteElementString(peticion.LocalName & "Result", peticion.NamespaceURI, resultado.ToString())
                w.WriteEndElement()
            Else
                w.WriteStartElement("soap", "Fault", EspacioNombresSoap)
                w.WriteElementString("faultcode", "soap:Server")
                w.WriteElementString("faultstring", sFallo)
                w.WriteEndElement()
            End If
            w.WriteEndDocument()
        End Using
        contexto.Response.Close()
    End Sub

    ''' <summary>
    ''' Ejecuta el método pedido. Devuelve su resultado, o Nothing si no tiene. Los métodos de alta
    ''' y cambio de la plataforma devuelven -1 si se ha hecho y 0 si no.
    ''' </summary>
    Private Shared Function Ejecuta(ByVal peticion As XmlElement, ByVal contexto As HttpListenerContext) As Object
        Dim P = Function(nombre As String) peticion.SelectSingleNode("*[local-name()='" & nombre & "']")?.InnerText
        Dim metodo As String = peticion.LocalName
        Dim cookie As Cookie = contexto.Request.Cookies(NombreCookie)
        Dim bSesion As Boolean = cookie IsNot Nothing AndAlso mySesiones.ContainsKey(cookie.Value)

        If metodo.StartsWith("SOAP") AndAlso metodo <> "SOAPValidateUser" AndAlso Not bSesion Then
            Throw New Exception("No hay sesión abierta en la plataforma (SOAPValidateUser).")
        End If

        Select Case metodo
            Case "CogeModulosPorIdAplicacion"
                Return CogeModulos(P("idAplicacion"))

            Case "SOAPValidateUser"
                Dim usuario As DataRow = Busca("Usuario", "Login", P("user"), "Password", P("pwd"))
                If usuario Is Nothing Then Return 0
                Dim sClave As String = Guid.NewGuid().ToString("N")
                mySesiones(sClave) = usuario("UserId")
                contexto.Response.SetCookie(New Cookie(NombreCookie, sClave, "/"))
                Return -1

            Case "SOAPLogOutUser"
                mySesiones.Remove(cookie.Value)
                Return Nothing

            Case "SOAPGetCampusCourses"
                Return CogeXml("Curso", "CampusId", P("campusId"), "root", "row", "CourseId", "CourseName")

            Case "SOAPAddUser"
                Dim usuario As DataRow = Busca("Usuario", "Login", P("login"))
                If usuario Is Nothing Then
                    Dim iNuevoId As Integer = myDatos.Tables("Usuario").Rows.Cast(Of DataRow)().Max(Function(r) CInt(r("UserId"))) + 1
                    usuario = myDatos.Tables("Usuario").Rows.Add(iNuevoId, P("login"), P("pwd"), P("name"), P("email"))
                End If
                Return usuario("UserId")

            Case "SOAPChangePassword"
                Dim usuario As DataRow = Busca("Usuario", "UserId", P("userId"))
                If usuario Is Nothing Then Return 0
                usuario("Password") = P("pwd")
                Return -1

            Case "SOAPEnrolUser", "SOAPAddMgmtTeach"
                Dim sTabla As String = If(metodo = "SOAPEnrolUser", "Matricula", "Docente")
                If Busca("Usuario", "UserId", P("userId")) Is Nothing OrElse Busca("Curso", "CourseId", P("courseId")) Is Nothing Then Return 0
                If Busca(sTabla, "UserId", P("userId"), "CourseId", P("courseId")) Is Nothing Then
                    myDatos.Tables(sTabla).Rows.Add(P("userId"), P("courseId"))
                End If
                Return -1

            Case "SOAPUnenrolUser"
                Dim matricula As DataRow = Busca("Matricula", "UserId", P("userId"), "CourseId", P("courseId"))
                If matricula Is Nothing Then Return 0
                matricula.Delete()
                Return -1

            Case Else
                Throw New Exception("Método no atendido: " & metodo)
        End Select
    End Function

#End Region

End Class
