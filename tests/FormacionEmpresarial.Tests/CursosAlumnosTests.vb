''' <summary>Alumnos, docentes, documentación y archivos de un curso, desde la lista de cursos.</summary>
<TestFixture>
Public Class CursosAlumnosTests
    Inherits PruebaPrograma

    ''' <summary>Ventana de alumnos y docentes del curso 1 (el de la semilla, con presupuesto del cliente 1).</summary>
    Private Shared Function AlumnosYDocentes() As Form
        Dim ventana As Form = Ayuda.Pulsar(Ayuda.AbrirCursos(1), "uxToolStripButtonVerAlumnosYDocentes")
        Assert.That(ventana, [Is].InstanceOf(Of CursosAlumnosDocentesForm))
        Return ventana
    End Function

    ''' <summary>Escribe el documento y sale de la casilla, como el usuario.</summary>
    Private Shared Sub Documento(ficha As Form, panel As String, numero As String)
        Dim casilla As TextBox = CType(Ayuda.Buscar(ficha, panel), PanelDocumento).TextBoxDocumento
        casilla.Text = numero
        Ayuda.Llamar(casilla, "OnValidated", EventArgs.Empty)
    End Sub

    ''' <summary>Ficha de matrícula nueva con el alumno y la empresa de esos documentos.</summary>
    Private Shared Function FichaMatricula(ventana As Form, dni As String, cif As String) As Form
        Dim ficha As Form = Ayuda.Pulsar(ventana, "uxToolStripButtonAsignarAlumno")
        Assert.That(ficha, [Is].InstanceOf(Of CursosAlumnosModiForm))
        Documento(ficha, "uxPanelDocumentoA", dni)
        Dim personales As PanelDatosPersonales = CType(Ayuda.Buscar(ficha, "uxPanelDatosPersonalesA"), PanelDatosPersonales)
        If personales.Enabled Then
            personales.TextBoxNombre.Text = "Pedro"
            personales.TextBoxPrimerApellido.Text = "Gil"
            personales.TextBoxNuss.Text = "281234567840"
        End If
        For Each combo As String In {"uxcmbEstudios", "uxcmbCategoriaProfesional", "uxcmbAreaFuncional", "uxcmbGrupoCotizacion"}
            CType(Ayuda.Buscar(ficha, combo), LabelCombo).ComboBox.SelectedIndex = 0
        Next
        Documento(ficha, "uxPanelDocumentoE", cif)
        Ayuda.Buscar(ficha, "uxtxtNussE").Text = "281234567890"
        Ayuda.Buscar(ficha, "uxtxtNussC").Text = "281234567890"
        Return ficha
    End Function

    Private Shared Function Matriculas(idAlumno As Object) As DataTable
        Return Ayuda.Consulta("up_fe_CursosAlumnos_Select", "@IdCurso", 1, "@IdAlumno", idAlumno)
    End Function

    ''' <summary>El alumno nuevo se crea y se matricula; se modifica y se quita.</summary>
    <Test>
    Public Sub AlumnoNuevoSeMatriculaSeModificaYSeQuita()
        Dim ventana As Form = AlumnosYDocentes()
        Ayuda.Guardar(FichaMatricula(ventana, "12345678Z", "B11111119"))
        Dim alumno As Object = Ayuda.Consulta("up_fe_Alumnos_Select", "@Documento", "12345678Z").Rows(0)("IdAlumno")
        Dim matricula As DataRow = Matriculas(alumno).Rows.Cast(Of DataRow)().Single()
        Assert.That(matricula("IdCliente"), [Is].EqualTo(1))
        Dim grid As DataGridView = CType(Ayuda.Buscar(ventana, "uxgrdAlumnos"), DataGridView)
        ' La provincia del alumno de la matrícula de la semilla (Madrid).
        Assert.That(grid.Rows.Cast(Of DataGridViewRow)().Single(Function(f) CInt(f.Cells("uxColumnIdCursoAlumno").Value) = 1).Cells("uxColumnProvinciaAlumno").Value, [Is].EqualTo("Madrid"))
        Assert.That(ControlUX.SeleccionaRegistro(grid, "uxColumnIdCursoAlumno", CInt(matricula("IdCursoAlumno"))))
        Dim ficha As Form = Ayuda.Pulsar(ventana, "uxToolStripButtonModificarAlumno")
        ' El convenio y el CNAE guardados (los del cliente) se ven con su nombre.
        Assert.That({CType(Ayuda.Buscar(ficha, "uxfndConvenio"), LabelBuscar).TextoTextBox, CType(Ayuda.Buscar(ficha, "uxfndCnae"), LabelBuscar).TextoTextBox},
                    [Is].EqualTo({"99000 - Convenio general", "8559 - Otra educación"}))
        Ayuda.Buscar(ficha, "uxtxtTelefonoA").Text = "910000009"
        Ayuda.Guardar(ficha)
        Assert.That(Matriculas(alumno).Rows(0)("TelefonoAlumno"), [Is].EqualTo("910000009"))

        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(ventana, "uxToolStripButtonEliminarAlumno"))
        Assert.That(Matriculas(alumno).Rows, [Is].Empty)
    End Sub

    ''' <summary>No se matricula dos veces al mismo alumno ni con una empresa sin presupuesto del curso.</summary>
    <TestCase("00000000T", "B11111119", "El alumno ya está añadido al curso.")>
    <TestCase("87654321X", "B33333337", "No existe ningún presupuesto asignado a este curso con la empresa (cliente) indicada.")>
    Public Sub MatriculaIncorrectaSeRechaza(dni As String, cif As String, aviso As String)
        Dim ventana As Form = AlumnosYDocentes()
        Dim antes As Integer = Ayuda.Consulta("up_fe_CursosAlumnos_Select", "@IdCurso", 1).Rows.Count
        Dim ficha As Form = FichaMatricula(ventana, dni, cif)
        Assert.That(Ayuda.Guardar(ficha), Has.Member(aviso))
        Assert.That(ficha.IsDisposed, [Is].False)
        Assert.That(Ayuda.Consulta("up_fe_CursosAlumnos_Select", "@IdCurso", 1).Rows, Has.Count.EqualTo(antes))
    End Sub

    ''' <summary>«Copiar datos de la empresa» pasa al centro de trabajo el país y la provincia de la empresa.</summary>
    <Test>
    Public Sub DatosDeLaEmpresaSeCopianAlCentroDeTrabajo()
        Dim ficha As Form = Ayuda.Pulsar(AlumnosYDocentes(), "uxToolStripButtonAsignarAlumno")
        Dim centro As PanelDireccion = CType(Ayuda.Buscar(ficha, "uxPanelDireccionC"), PanelDireccion)
        Ayuda.Pulsar(ficha, "uxbtnCopiar")
        Assert.That(centro.ComboBoxPais.SelectedValue, [Is].EqualTo(60))
        Documento(ficha, "uxPanelDocumentoE", "B11111119")
        Ayuda.Pulsar(ficha, "uxbtnCopiar")
        Assert.That({Ayuda.Buscar(ficha, "uxtxtRazonSocialC").Text, centro.ComboBoxProvincia.SelectedValue}, [Is].EqualTo({"Cliente de Ejemplo S.L.", 28}))
    End Sub

    ''' <summary>El estado nuevo del alumno se guarda y se ve en la rejilla de alumnos.</summary>
    <Test>
    Public Sub EstadoDelAlumnoSeCambia()
        Dim ventana As Form = AlumnosYDocentes()
        Dim grid As DataGridView = CType(Ayuda.Buscar(ventana, "uxgrdAlumnos"), DataGridView)
        Dim fila As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().Single(Function(f) CInt(CType(f.DataBoundItem, DataRowView)("IdCursoAlumno")) = 1)
        grid.CurrentCell = fila.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        Try
            Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(ventana, "uxToolStripButtonCambiarEstadoAlumno"),
                            Sub(dialogo)
                                CType(Ayuda.Buscar(dialogo, "uxcmbEstado"), LabelCombo).Valor = 361
                                Ayuda.Pulsar(dialogo, "uxbtnGuardar")
                            End Sub)
            Assert.That(Ayuda.Consulta("up_fe_CursosAlumnos_Select", "@IdCursoAlumno", 1).Rows(0)("IdTipoEstadoAlumno"), [Is].EqualTo(361))
            Assert.That(CType(fila.DataBoundItem, DataRowView)("TipoEstadoAlumno"), [Is].EqualTo("Baja"))
        Finally
            Datos.Execute("up_fe_CursosAlumnos_Update_IdTipoEstadoAlumno", "@IdCursoAlumno", 1, "@IdTipoEstadoAlumno", 360)
        End Try
    End Sub

    ''' <summary>El doble clic cambia la documentación del curso y Guardar la registra.</summary>
    <Test>
    Public Sub DocumentacionDelCursoSeRegistra()
        Dim cursos As Form = Ayuda.AbrirCursos(1)
        Dim curso As Func(Of DataRowView) = Function() Ayuda.Busca(cursos).Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView)).Single(Function(f) CInt(f("IdCurso")) = 1)
        Assert.That({curso()("AlumnosCurso"), curso()("DocumentacionPendiente")}, [Is].EqualTo({Ayuda.Consulta("up_fe_CursosAlumnos_Select", "@IdCurso", 1).Rows.Count, "Sí"}))
        Dim ventana As Form = Ayuda.Pulsar(cursos, "uxToolStripButtonVerDocumentacion")
        Dim grid As DataGridView = CType(Ayuda.Buscar(ventana, "uxgrdCurso"), DataGridView)
        Dim columna As DataGridViewColumn = grid.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) CStr(c.Tag) = "1")
        Assert.That(grid.Rows(0).Cells(columna.Index).Value, [Is].EqualTo("No"))
        Ayuda.Llamar(grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(columna.Index, 0))
        Assert.That(grid.Rows(0).Cells(columna.Index).Value, [Is].EqualTo("Sí"))
        Ayuda.Pulsar(ventana, "uxToolStripButtonGuardar")
        Assert.That(Ayuda.Consulta("up_fe_DocumentacionRegistro_Select", "@IdCurso", 1, "@IdDocumentacion", 1).Rows(0)("Recibido"), [Is].EqualTo(1))

        ventana = Ayuda.Pulsar(Ayuda.AbrirCursos(1), "uxToolStripButtonVerDocumentacion")
        grid = CType(Ayuda.Buscar(ventana, "uxgrdCurso"), DataGridView)
        Assert.That(grid.Rows(0).Cells(grid.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) CStr(c.Tag) = "1").Index).Value, [Is].EqualTo("Sí"))

        ' Las empresas del registro son las de las matrículas del curso; con todo recibido no queda nada pendiente.
        Ayuda.Espera(ventana)
        Dim empresas As DataGridView = CType(Ayuda.Buscar(ventana, "uxgrdEmpresas"), DataGridView)
        Assert.That(empresas.Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView)("IdCliente")), [Is].EqualTo({1}))
        For Each boton As String In {"uxToolStripButtonMarcarTodoAlumnoSi", "uxToolStripButtonMarcarTodoDocenteSi", "uxToolStripButtonMarcarTodoEmpresaSi", "uxToolStripButtonGuardar"}
            Ayuda.Pulsar(ventana, boton)
        Next
        Assert.That(curso()("DocumentacionPendiente"), [Is].EqualTo("No"))
    End Sub

    ''' <summary>El archivo nuevo del curso se guarda y se lista entre los del curso; el del alumno se copia en su carpeta.</summary>
    <Test>
    Public Sub ArchivoDelCursoSeGuardaYSeLista()
        Dim ruta As String = Path.Combine(Ayuda.CarpetaNueva("pruebasFE"), "Programa.txt")
        File.WriteAllText(ruta, "Programa del curso")
        Dim ventana As Form = AlumnosYDocentes()
        Dim ficha As Form = Ayuda.Pulsar(ventana, "uxToolStripButtonNuevoArchivoCurso")
        Assert.That(ficha, [Is].InstanceOf(Of General.ArchivosModiForm))
        Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(ficha, "uxbtnExaminar"), Ayuda.EligeArchivo(ruta))
        CType(Ayuda.Miembro(ficha, "uxcmbTipo"), LabelCombo).Valor = 4
        Ayuda.Guardar(ficha)
        Assert.That(ficha.IsDisposed, [Is].True)

        Dim archivos As Form = Ayuda.Pulsar(ventana, "uxToolStripButtonVerArchivosCurso")
        Assert.That(archivos, [Is].InstanceOf(Of General.ArchivosForm))
        Ayuda.Espera(archivos)
        Dim filas As IEnumerable(Of DataRowView) = CType(Ayuda.Miembro(archivos, "GridPrincipal"), DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView))
        Assert.That(filas.Select(Function(f) f("Documento")), Has.Member(Path.GetFileName(ruta)))

        ' El archivo del alumno en el curso («Copia del archivo») se copia en la carpeta configurada
        ' para los alumnos de cursos, que se crea si aún no está, y se guarda con esa ruta.
        Dim carpeta As String = Path.Combine(Ayuda.CarpetaNueva("pruebasFE"), "Alumnos")
        Datos.Execute("up_ArchivosTiposPropietariosConfiguracion_Insert", "@IdTipoPropietario", 9, "@ModoGuardado", "5", "@RutaDestino", carpeta)
        ficha = Ayuda.Pulsar(ventana, "uxToolStripButtonNuevoArchivoCursoAlumno")
        Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(ficha, "uxbtnExaminar"), Ayuda.EligeArchivo(ruta))
        CType(Ayuda.Miembro(ficha, "uxcmbTipo"), LabelCombo).Valor = 6
        Ayuda.Guardar(ficha)
        Assert.That(ficha.IsDisposed, [Is].True)
        Dim copia As String = Path.Combine(carpeta, Path.GetFileName(ruta))
        Assert.That(File.ReadAllText(copia), [Is].EqualTo("Programa del curso"))
        archivos = Ayuda.Pulsar(ventana, "uxToolStripButtonVerArchivosCursoAlumno")
        Assert.That(Ayuda.Seleccionar(archivos, "Ruta", copia), [Is].EqualTo(1))

        ' Si la copia ya no está, «Descargar» lo dice.
        File.Move(copia, copia & ".movido")
        Dim destino As String = Path.Combine(Ayuda.CarpetaNueva("pruebasFE"), "Descargado.txt")
        Assert.That(Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(archivos, "uxToolStripButtonDescargar"), Ayuda.EligeArchivo(destino)),
                    [Is].EqualTo({"No se encuentra el archivo """ & copia & """: se ha movido o borrado."}))

        ' Curso 2: un acta de Ana (2) y Pedro (3) y otra del mismo nombre solo de Pedro guardan cada una su
        ' copia; la de los dos sale una vez por alumno y, desasignada de Pedro, sigue siendo de Ana.
        ventana = Ayuda.Pulsar(Ayuda.AbrirCursos(2), "uxToolStripButtonVerAlumnosYDocentes")
        Ayuda.Espera(ventana)
        Dim alumnos As DataGridView = CType(Ayuda.Buscar(ventana, "uxgrdAlumnos"), DataGridView)
        ruta = Path.Combine(Ayuda.CarpetaNueva("pruebasFE"), "acta_grupo_v3.txt")
        alumnos.SelectAll()
        For Each texto As String In {"Acta del grupo", "Nota de Pedro"}
            File.WriteAllText(ruta, texto)
            ficha = Ayuda.Pulsar(ventana, "uxToolStripButtonNuevoArchivoCursoAlumno")
            Ayuda.Contestar(DialogResult.OK, Sub() Ayuda.Pulsar(ficha, "uxbtnExaminar"), Ayuda.EligeArchivo(ruta))
            CType(Ayuda.Miembro(ficha, "uxcmbTipo"), LabelCombo).Valor = 6
            Ayuda.Guardar(ficha)
            alumnos.ClearSelection()
            alumnos.Rows.Cast(Of DataGridViewRow)().First(Function(f) CType(f.DataBoundItem, DataRowView)("IdCursoAlumno").Equals(3)).Selected = True
        Next
        alumnos.SelectAll()
        archivos = Ayuda.Pulsar(ventana, "uxToolStripButtonVerArchivosCursoAlumno")
        Dim actas As Func(Of List(Of DataRowView)) = Function() Ayuda.Busca(archivos).Rows.Cast(Of DataGridViewRow)().Select(Function(f) CType(f.DataBoundItem, DataRowView)).Where(Function(f) f("Documento").Equals("acta_grupo_v3.txt")).ToList()
        Dim textos As Func(Of IEnumerable(Of String)) = Function() actas().Select(Function(f) CStr(f("IdPropietario")) & " " & File.ReadAllText(CStr(f("Ruta"))))
        Assert.That(textos(), [Is].EquivalentTo({"2 Acta del grupo", "3 Acta del grupo", "3 Nota de Pedro"}))
        Dim comun As Object = actas().First(Function(f) f("IdPropietario").Equals(2))("IdArchivo")
        Ayuda.Seleccionar(archivos, "IdArchivoPropietario", actas().First(Function(f) f("IdPropietario").Equals(3) AndAlso f("IdArchivo").Equals(comun))("IdArchivoPropietario"))
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(archivos, "uxToolStripButtonDeasignarArchivos"))
        Assert.That(textos(), [Is].EquivalentTo({"2 Acta del grupo", "3 Nota de Pedro"}))

        ' «Asignar propietario» desde los archivos de los alumnos ofrece los alumnos de los cursos, cada matrícula
        ' con los códigos de su acción y de su curso: Ana, en los cursos 001 y 002, sale dos veces y se distingue;
        ' elegida la del 002, la nota de Pedro sale también para ella en este curso.
        Dim propietarios As New List(Of Object)
        Ayuda.Seleccionar(archivos, "IdArchivoPropietario", actas().Single(Function(f) Not f("IdArchivo").Equals(comun))("IdArchivoPropietario"))
        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(archivos, "uxToolStripButtonAsignarPropietario"),
                        Sub(dialogo)
                            Dim combo As ComboBox = CType(Ayuda.Miembro(dialogo, "myControles"), Dictionary(Of General.CampoFicha, LabelBase)).Values.OfType(Of LabelCombo)().Single().ComboBox
                            propietarios.AddRange(combo.Items.Cast(Of DataRowView)().Select(Function(f) f("Nombre")))
                            combo.SelectedIndex = propietarios.IndexOf("Ana García López (A001/002)")
                            Ayuda.Pulsar(dialogo, "uxbtnGuardar")
                            If dialogo.DialogResult <> DialogResult.OK Then dialogo.Close()
                        End Sub)
        Assert.That(propietarios, Has.Member("Ana García López (A001/001)").And.Member("Ana García López (A001/002)").And.No.Member("Cliente de Ejemplo S.L."))
        Assert.That(propietarios, [Is].Unique)
        Assert.That(textos(), [Is].EquivalentTo({"2 Acta del grupo", "2 Nota de Pedro", "3 Nota de Pedro"}))
    End Sub

    ''' <summary>Ficha de docente nuevo con ese NIF (se busca al salir de la casilla).</summary>
    Private Shared Function FichaDocente(ventana As Form, nif As String) As Form
        Dim ficha As Form = Ayuda.Pulsar(ventana, "uxToolStripButtonAsignarDocente")
        Assert.That(ficha, [Is].InstanceOf(Of CursosDocentesModiForm))
        Dim documento As Control = Ayuda.Buscar(ficha, "uxtxtDocumento")
        documento.Text = nif
        Ayuda.Llamar(documento, "OnLostFocus", EventArgs.Empty)
        If Ayuda.Buscar(ficha, "uxtxtNombre").Enabled Then
            Ayuda.Buscar(ficha, "uxtxtNombre").Text = "Marta"
            Ayuda.Buscar(ficha, "uxtxtApellido1").Text = "Ríos"
        End If
        Return ficha
    End Function

    ''' <summary>El docente nuevo se crea y se asigna al curso; se modifica y se quita.</summary>
    <Test>
    Public Sub DocenteNuevoSeAsignaSeModificaYSeQuita()
        Dim ventana As Form = AlumnosYDocentes()
        Ayuda.Guardar(FichaDocente(ventana, "44444444A"))
        Dim docente As Object = Ayuda.Consulta("up_fe_Docentes_Select", "@Documento", "44444444A").Rows(0)("IdDocente")
        Dim asignados As Func(Of DataTable) = Function() Ayuda.Consulta("up_fe_CursosDocentes_Select", "@IdCurso", 1, "@IdDocente", docente)
        Assert.That(asignados().Rows, Has.Count.EqualTo(1))
        Dim grid As DataGridView = CType(Ayuda.Buscar(ventana, "uxgrdDocentes"), DataGridView)
        Assert.That(ControlUX.SeleccionaRegistro(grid, "uxColumnIdDocente", CInt(docente)))
        Dim ficha As Form = Ayuda.Pulsar(ventana, "uxToolStripButtonModificarDocente")
        Assert.That(Ayuda.Buscar(ficha, "uxtxtNombre").Text, [Is].EqualTo("Marta"))
        Ayuda.Buscar(ficha, "uxtxtObservaciones").Text = "Tutora"
        Ayuda.Guardar(ficha)
        Assert.That(asignados().Rows(0)("Observaciones"), [Is].EqualTo("Tutora"))

        Ayuda.Contestar(DialogResult.Yes, Sub() Ayuda.Pulsar(ventana, "uxToolStripButtonEliminarDocente"))
        Assert.That(asignados().Rows, [Is].Empty)
    End Sub

    ''' <summary>El NIF de un docente existente tecleado con espacios lo encuentra: se asigna ese docente y no se crea otro.</summary>
    <Test>
    Public Sub DocenteConEspaciosEnElNifNoSeDuplica()
        Dim ventana As Form = Ayuda.Pulsar(Ayuda.AbrirCursos(2), "uxToolStripButtonVerAlumnosYDocentes")
        Dim ficha As Form = FichaDocente(ventana, " 11111111H ")
        Try
            Ayuda.Guardar(ficha)
            Assert.That(Ayuda.Consulta("up_fe_Docentes_Select", "@Documento", "11111111H").Rows, Has.Count.EqualTo(1))
            Assert.That(Ayuda.Consulta("up_fe_CursosDocentes_Select", "@IdCurso", 2, "@IdDocente", 1).Rows, Has.Count.EqualTo(1))
        Finally
            For Each asignado As DataRow In Ayuda.Consulta("up_fe_CursosDocentes_Select", "@IdCurso", 2).Rows
                Datos.Execute("up_fe_CursosDocentes_Delete", "@IdCursoDocente", asignado("IdCursoDocente"))
            Next
        End Try
    End Sub

    ''' <summary>Un docente ya asignado al curso no se asigna otra vez.</summary>
    <Test>
    Public Sub DocenteYaAsignadoSeRechaza()
        Dim ficha As Form = FichaDocente(AlumnosYDocentes(), "11111111H")
        Ayuda.Guardar(ficha)
        Assert.That(ficha.IsDisposed, [Is].False)
        Assert.That(CType(Ayuda.Miembro(ficha, "uxErrorProvider"), ErrorProvider).GetError(Ayuda.Buscar(ficha, "uxtxtDocumento")), [Is].EqualTo("No se puede añadir este docente porque ya está asignado a este curso."))
        Assert.That(Ayuda.Consulta("up_fe_CursosDocentes_Select", "@IdCurso", 1).Rows, Has.Count.EqualTo(1))
    End Sub

End Class
