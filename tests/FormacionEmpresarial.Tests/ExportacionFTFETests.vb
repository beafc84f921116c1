''' <summary>Exportaciones XML para la FTFE desde la lista de cursos.</summary>
<TestFixture>
Public Class ExportacionFTFETests
    Inherits PruebaPrograma

    ''' <summary>Nombre de archivo que el diálogo de la última exportación propuso.</summary>
    Private myNombrePropuesto As String

    ''' <summary>
    ''' Pulsa la exportación con los cursos elegidos, lo guarda en una carpeta nueva y
    ''' devuelve el texto del archivo escrito (Nothing si no se escribe ninguno) y los mensajes.
    ''' </summary>
    Private Function Exporta(boton As String, mensajes As List(Of String), ParamArray idsCurso As Integer()) As String
        Dim cursos As Form = Ayuda.AbrirCursos(idsCurso)
        Dim carpeta As String = Ayuda.CarpetaNueva("ExportacionFTFE")
        Dim elige As Action(Of Form) = Ayuda.EligeArchivo(Path.Combine(carpeta, "Exportacion.xml"))
        mensajes.AddRange(Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(cursos, boton), Sub(dialogo)
                                                                                                   myNombrePropuesto = CStr(Ayuda.Miembro(Ayuda.Miembro(dialogo, "owner"), "FileName"))
                                                                                                   elige(dialogo)
                                                                                               End Sub))
        Dim archivo As String = Directory.GetFiles(carpeta).SingleOrDefault()
        Dim texto As String = If(archivo Is Nothing, Nothing, File.ReadAllText(archivo))
        Directory.Delete(carpeta, True)
        Return texto
    End Function

    <TestCase("uxToolStripButtonParticipantes")>
    <TestCase("uxToolStripButtonInicioGrupos")>
    Public Sub ExportacionEscribeElXmlDelProcedimiento(boton As String)
        Dim mensajes As New List(Of String)
        Dim xml As String = Exporta(boton, mensajes, 1)
        Assert.That(mensajes, [Is].EqualTo({"El archivo se ha generado correctamente."}))
        Dim documento As New Xml.XmlDocument
        documento.LoadXml(xml)
        Assert.That(documento.SelectSingleNode("//grupo/Codigo").InnerText, [Is].EqualTo("001"))
        Assert.That(documento.SelectSingleNode("//participante/DocumentoAlumno").InnerText, [Is].EqualTo("00000000T"))
    End Sub

    <Test>
    Public Sub FinalizacionDeGruposSeGeneraParaUnAnoYUnaAccion()
        Dim mensajes As New List(Of String)
        Dim xml As String = Exporta("uxToolStripButtonFinalizacionGrupos", mensajes, 1)
        Assert.That(mensajes, [Is].EqualTo({"El archivo se ha generado correctamente."}))
        ' El nombre propuesto lleva el día, el mes, el año y la hora (de 24) de la exportación.
        Assert.That(Date.ParseExact(myNombrePropuesto.Split("_"c)(1), "ddMMyyyyHHmmss", Nothing), [Is].EqualTo(Now).Within(2).Minutes)
        Dim documento As New Xml.XmlDocument
        documento.LoadXml(xml)
        Dim espacios As New Xml.XmlNamespaceManager(documento.NameTable)
        espacios.AddNamespace("f", "http://www.fundaciontripartita.es/schemas")
        Assert.That(documento.SelectSingleNode("//f:grupo/f:idAccion", espacios).InnerText, [Is].EqualTo("A001"))
        Assert.That(documento.SelectSingleNode("//f:grupo/f:idGrupo", espacios).InnerText, [Is].EqualTo("001"))
        Assert.That(documento.SelectSingleNode("//f:participante/f:nif", espacios).InnerText, [Is].EqualTo("00000000T"))
    End Sub

    <Test>
    Public Sub FinalizacionDeGruposRechazaCursosDeDistintoAno()
        Dim mensajes As New List(Of String)
        Assert.That(Exporta("uxToolStripButtonFinalizacionGrupos", mensajes, 1, 2), [Is].Null)
        Assert.That(mensajes, [Is].EqualTo({"No se puede generar el XML porque los cursos son de distinto año."}))
    End Sub

End Class
