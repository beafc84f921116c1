''' <summary>
''' Impresión y envío de documentos y diplomas de un curso, fechas de entrega, etiquetas
''' y direcciones de los alumnos, desde la lista de cursos.
''' </summary>
<TestFixture>
Public Class ImpresionDocumentosTests
    Inherits PruebaPrograma

    ''' <summary>Abre la impresión de documentos (o de diplomas) del curso 1 desde la lista de cursos.</summary>
    Private Function AbreImpresion(boton As String) As Form
        ' Every test here starts from course 1, and the start date of 2026-01-12 shows the form
        ' has loaded that course before anything else is touched.
        Dim impresion As Form = Ayuda.Pulsar(Ayuda.AbrirCursos(1), boton)
        Assert.That(impresion, [Is].InstanceOf(Of ImpresionDocumentosCursosModiForm))
        Assert.That(CType(Ayuda.Buscar(impresion, "uxpckFechaInicio"), LabelDate).Valor, [Is].EqualTo(#2026-01-12#))
        Return impresion
    End Function

    ''' <summary>Marca "Sí" en el documento como lo hace el doble clic en su fila.</summary>
    Private Sub MarcaDocumento(impresion As Form, idDocumento As Integer)
        Dim documentos As DataGridView = CType(Ayuda.Buscar(impresion, "uxgrdCursosDocumentos"), DataGridView)
        ' Asserting the result of SeleccionaRegistro stops the test if no row holds that document
        ' id, before the double-click handler runs on the wrong row.
        Assert.That(ControlUX.SeleccionaRegistro(documentos, "uxColumnIdDocumentoDocumentos", idDocumento))
        ' The handler is called directly with the grid as sender instead of simulating a mouse
        ' double click.
        Ayuda.Llamar(impresion, "uxgrdCursosDocumentos_DoubleClick", documentos, EventArgs.Empty)
    End Sub

    ''' <summary>Fórmula de selección según los datos del documento (curso, acción, docentes).</summary>
    <TestCase(1, "{vw_fe_Cursos.IdCurso}=1", "Código", "001")>
    <TestCase(3, "{vw_fe_AccionesFormativas.IdAccionFormativa}=1", "Código", "A001")>
    <TestCase(4, "{vw_fe_Cursos.IdCurso}=1", "Código", "001")>
    <TestCase(5, "{vw_fe_CursosDocentes.IdCursoDocente} IN [1]", "Docente", "Luis Martín Sanz")>
    Public Sub FormulaDeSeleccionSegunLosDatosDelDocumento(idDocumento As Integer, filtro As String, columna As String, valor As String)
        Dim impresion As Form = AbreImpresion("uxToolStripButtonImprimirDocumentos")
        MarcaDocumento(impresion, idDocumento)
        ' All teachers are set to "Sí", so a document filtered by teacher has someone to show.
        ' Document 5 gives "{vw_fe_CursosDocentes.IdCursoDocente} IN [1]" and one row whose
        ' Docente is Luis Martín Sanz.
        Ayuda.Pulsar(impresion, "uxbtnTodosSiDocentes")
        Dim visor As VisualizadorForm = CType(Ayuda.Pulsar(impresion, "uxbtnVisualizar"), VisualizadorForm)
        Assert.That(visor.Filtro, [Is].EqualTo(filtro))
        ' The chosen column must hold exactly one value, so a formula that matched extra records
        ' fails here.
        Assert.That(Ayuda.FilasVisor(visor).Rows.Cast(Of DataRow)().Select(Function(f) f(columna)), [Is].EqualTo({valor}))
    End Sub

    ''' <summary>La vista en blanco de un documento, sin campo de filtro (6) o con él (1), no muestra registros (0 = 1).</summary>
    <TestCase(6)>
    <TestCase(1)>
    Public Sub VistaEnBlancoSinRegistros(idDocumento As Integer)
        Dim impresion As Form = AbreImpresion("uxToolStripButtonImprimirDocumentos")
        MarcaDocumento(impresion, idDocumento)
        ' Both document 6 and document 1 end with "0 = 1", a condition no record meets, so the
        ' viewer must have zero rows.
        Dim visor As VisualizadorForm = CType(Ayuda.Pulsar(impresion, "uxbtnVisualizarEnBlanco"), VisualizadorForm)
        Assert.That(visor.Filtro, [Is].EqualTo("0 = 1"))
        Assert.That(Ayuda.FilasVisor(visor).Rows, Has.Count.EqualTo(0))
    End Sub

    ''' <summary>Sin alumnos (diploma) o sin docentes (parte) marcados a "Sí", avisa y no muestra nada.</summary>
    <TestCase("uxToolStripButtonImprimirDiplomas", 2, "No hay alumnos seleccionados")>
    <TestCase("uxToolStripButtonImprimirDocumentos", 5, "No hay docentes seleccionados")>
    Public Sub SinPersonasMarcadasNoSeMuestra(boton As String, idDocumento As Integer, aviso As String)
        Dim impresion As Form = AbreImpresion(boton)
        MarcaDocumento(impresion, idDocumento)
        Dim visor As Form = Nothing
        ' The warning is answered with OK. Because no viewer is returned, visor stays Nothing.
        ' Only the start of the message is compared.
        Dim mensajes As List(Of String) = Ayuda.Contestar(DialogResult.OK, Sub() visor = Ayuda.Pulsar(impresion, "uxbtnVisualizar"))
        Assert.That(mensajes, Has.Count.EqualTo(1).And.Some.StartsWith(aviso))
        Assert.That(visor, [Is].Null)
    End Sub

    <Test>
    Public Sub DocumentoSeImprimeEnLaImpresoraPredeterminada()
        ' Deleting the expected output first means the text read at the end comes from this print
        ' and not from an earlier run. File.Delete does not fail when the file is missing.
        Dim impreso As String = Path.Combine(Path.GetTempPath(), "FichaCurso.txt")
        File.Delete(impreso)
        Dim impresion As Form = AbreImpresion("uxToolStripButtonImprimirDocumentos")
        MarcaDocumento(impresion, 1)
        Ayuda.Pulsar(impresion, "uxbtnImprimirConImpresoraPredeterminada")
        Assert.That(File.ReadAllText(impreso), Does.Contain("Ficha del curso").And.Contain("001"))
    End Sub

    <Test>
    Public Sub DiplomaSeVeParaLosAlumnosMarcados()
        Dim impresion As Form = AbreImpresion("uxToolStripButtonImprimirDiplomas")
        ' With documents and students both set to "Sí", the formula lists the marked enrolments
        ' (here only 1) using a lowercase "in".
        Ayuda.Pulsar(impresion, "uxbtnTodosSiDocumentos")
        Ayuda.Pulsar(impresion, "uxbtnTodosSiAlumnos")
        Dim visor As VisualizadorForm = CType(Ayuda.Pulsar(impresion, "uxbtnVisualizar"), VisualizadorForm)
        Assert.That(visor.Filtro, [Is].EqualTo("{vw_fe_CursosAlumnos.IdCursoAlumno} in [1]"))
        Assert.That(Ayuda.FilasVisor(visor).Rows(0)("Alumno"), [Is].EqualTo("Ana García López"))
    End Sub

    <Test>
    Public Sub FechaEntregaSeGuardaYSeVeEnElAlumno()
        Dim impresion As Form = AbreImpresion("uxToolStripButtonImprimirDocumentos")
        Dim alumnos As DataGridView = CType(Ayuda.Buscar(impresion, "uxgrdCursosAlumnos"), DataGridView)
        ControlUX.SeleccionaRegistro(alumnos, "uxColumnIdCursoAlumnoAlumnos", 1)
        ' The confirmation is answered Yes. In the nested date dialog, the checkbox is ticked and
        ' the date set before saving. The new date is then expected both in the database and in
        ' the grid that is already open, without reopening it.
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(impresion, "uxbtnFechaEntregaDocumentos"),
                        Sub(dialogo)
                            Dim fecha As LabelDate = CType(Ayuda.Buscar(dialogo, "uxpckFecha"), LabelDate)
                            fecha.DateChecked = True
                            fecha.Valor = #2026-02-10#
                            Ayuda.Pulsar(dialogo, "uxbtnGuardar")
                        End Sub)
        Assert.That(Ayuda.Consulta("up_fe_CursosAlumnos_Select", "@IdCursoAlumno", 1).Rows(0)("FechaEntregaDocumentos"), [Is].EqualTo(#2026-02-10#))
        Assert.That(alumnos.Rows(0).Cells("uxColumnFechaEntregaDocumentos").Value, [Is].EqualTo(#2026-02-10#))
    End Sub

    <Test>
    Public Sub EtiquetasYDireccionesDeLosAlumnos()
        Dim impresion As Form = AbreImpresion("uxToolStripButtonImprimirDocumentos")
        ' The labels are filtered by the marked enrolments, here only enrolment 1, which gives one
        ' row.
        Dim etiquetas As VisualizadorForm = CType(Ayuda.Pulsar(impresion, "uxbtnEtiquetasAlumnos"), VisualizadorForm)
        Assert.That(etiquetas.Filtro, [Is].EqualTo("{vw_fe_EtiquetasAlumnos.IdCursoAlumno} in [1]"))
        Assert.That(Ayuda.FilasVisor(etiquetas).Rows, Has.Count.EqualTo(1))
        ' The address sheet's first control holds its text, which must contain the single
        ' student's name, phone and street.
        Dim hoja As Form = Ayuda.Pulsar(impresion, "uxbtnDireccionesAlumnos")
        Assert.That(hoja.Controls(0).Text, Does.Contain("Ana García López").And.Contain("910000001").And.Contain("Calle Sol 3"))
    End Sub

End Class
