' Code-behind for a form that shows a course's students, teachers and companies and opens a child
' form to assign or edit a student on that course. On load it builds three background queries, one
' per grid, and wires each toolbar button both to its Click event and to its Tag. It then removes
' toolbar buttons according to Modo, initialises the form, sets bCargado and calls Refrescar with
' the current course and course-student ids. IdCurso, IdCursoAlumno and Modo are only read during
' Load, so callers must set them before the form is shown. Shown paints the course grid only when
' loading got past initialisation, and FormClosing asks for confirmation while bCambiosRealizados
' is set.
Imports Recursos
Imports Recursos.Declaraciones
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.Datos
Imports Recursos.Comun.Threads
Imports CompartidoFormacionEmpresarial

Partial Public Class CursosAlumnosDocentesForm

    Inherits GalvaraFormBusqueda
    Implements CompartidoFormacionEmpresarial.Modulo.IFormularioRefrescable

#Region "Atributos "

#End Region

#Region "Propiedades "

    ''' <summary>
    ''' Interface member backed by iIdCurso. Load passes it to Refrescar, and both student actions
    ''' copy it into the child form, so the whole form works on this one course.
    ''' </summary>
    Public Property IdCurso() As Integer Implements CompartidoFormacionEmpresarial.Modulo.IFormularioRefrescable.IdCurso
        Get
            Return iIdCurso
        End Get

        Set(ByVal value As Integer)
            iIdCurso = value
        End Set

    End Property

    ''' <summary>
    ''' Backed by iIdCursoAlumno and used only as the second argument of the Refrescar call at the
    ''' end of Load. Setting it after the form has loaded has no effect here.
    ''' </summary>
    Public Property IdCursoAlumno() As Integer
        Get
            Return iIdCursoAlumno
        End Get

        Set(ByVal value As Integer)
            iIdCursoAlumno = value
        End Set
    End Property


    ''' <summary>
    ''' Read once, in Load's Select Case, to decide which toolbar buttons are removed. Changing it
    ''' afterwards does not restore or remove buttons, and any value other than Normal or
    ''' Documentacion leaves the toolbars as designed.
    ''' </summary>
    Public Property Modo() As ModoFormulario
        Get
            Return iModo
        End Get

        Set(ByVal value As ModoFormulario)
            iModo = value
        End Set
    End Property

#End Region

#Region "Metodos "

    ''' <summary>
    ''' Runs every setup step in order inside one Try. An exception at any step is logged, and the
    ''' steps after it are skipped.
    ''' </summary>
    Private Sub PlantillaForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim myGestorParametros As New GestorParametros

        Try

            'Creamos los threads de refresco
            myThreadConsultaAlumnos = New ThreadConsulta(Me, "up_fe_CursosAlumnos_Select", myDataTableAlumnos)
            myThreadConsultaAlumnos.DataGridView = uxgrdAlumnos
            myThreadConsultaAlumnos.ToolStripProgressBar = uxToolStripProgressBar
            myThreadConsultaAlumnos.ToolStripStatusLabel = uxToolStripStatusLabelRegistros
            myThreadConsultaAlumnos.FormatearColumnas = True

            myThreadConsultaDocentes = New ThreadConsulta(Me, "up_fe_CursosDocentes_Select", myDataTableDocentes)
            myThreadConsultaDocentes.DataGridView = uxgrdDocentes
            myThreadConsultaDocentes.FormatearColumnas = True

            myThreadConsultaEmpresas = New ThreadConsulta(Me, "up_fe_Clientes_Select", myDataTableEmpresas)
            myThreadConsultaEmpresas.DataGridView = uxgrdEmpresas
            myThreadConsultaEmpresas.FormatearColumnas = True

            ' Asigna manejadores de eventos
            AddHandler uxToolStripButtonSalir.Click, AddressOf Salir

            ' Each handler added here is paired with a delegate to the same method in the Tag
            ' block below. When adding or changing a button, keep both lists in step.
            AddHandler uxToolStripButtonAsignarAlumno.Click, AddressOf AsignarAlumno
            AddHandler uxToolStripButtonModificarAlumno.Click, AddressOf ModificarAlumno
            AddHandler uxToolStripButtonEliminarAlumno.Click, AddressOf EliminarAlumno

            AddHandler uxToolStripButtonAsignarDocente.Click, AddressOf AsignarDocente
            AddHandler uxToolStripButtonModificarDocente.Click, AddressOf ModificarDocente
            AddHandler uxToolStripButtonEliminarDocente.Click, AddressOf EliminarDocente

            AddHandler uxToolStripButtonGuardar.Click, AddressOf Guardar

            AddHandler uxToolStripButtonCambiarEstadoAlumno.Click, AddressOf CambiarEstadoAlumno

            AddHandler uxToolStripButtonMarcarTodoAlumnoNo.Click, AddressOf MarcarTodoAlumnoNo
            AddHandler uxToolStripButtonMarcarTodoAlumnoNr.Click, AddressOf MarcarTodoAlumnoNr
            AddHandler uxToolStripButtonMarcarTodoAlumnoSi.Click, AddressOf MarcarTodoAlumnoSi

            AddHandler uxToolStripButtonMarcarTodoCursoNo.Click, AddressOf MarcarTodoCursoNo
            AddHandler uxToolStripButtonMarcarTodoCursoNr.Click, AddressOf MarcarTodoCursoNr
            AddHandler uxToolStripButtonMarcarTodoCursoSi.Click, AddressOf MarcarTodoCursoSi

            AddHandler uxToolStripButtonMarcarTodoDocenteNo.Click, AddressOf MarcarTodoDocenteNo
            AddHandler uxToolStripButtonMarcarTodoDocenteNr.Click, AddressOf MarcarTodoDocenteNr
            AddHandler uxToolStripButtonMarcarTodoDocenteSi.Click, AddressOf MarcarTodoDocenteSi

            AddHandler uxToolStripButtonMarcarTodoEmpresaNo.Click, AddressOf MarcarTodoEmpresaNo
            AddHandler uxToolStripButtonMarcarTodoEmpresaNr.Click, AddressOf MarcarTodoEmpresaNr
            AddHandler uxToolStripButtonMarcarTodoEmpresaSi.Click, AddressOf MarcarTodoEmpresaSi

            AddHandler uxToolStripButtonVerArchivosCurso.Click, AddressOf VerArchivosCurso
            AddHandler uxToolStripButtonVerArchivosMiniaturasCurso.Click, AddressOf VerArchivosMiniaturasCurso
            AddHandler uxToolStripButtonNuevoArchivoCurso.Click, AddressOf NuevoArchivoCurso
            AddHandler uxToolStripButtonVerArchivosCursoAlumno.Click, AddressOf VerArchivosCursoAlumno
            AddHandler uxToolStripButtonVerArchivosMiniaturasCursoAlumno.Click, AddressOf VerArchivosMiniaturasCursoAlumno
            AddHandler uxToolStripButtonNuevoArchivoCursoAlumno.Click, AddressOf NuevoArchivoCursoAlumno

            ' Each button's Tag holds an EventHandler for the same method as its Click handler, so
            ' anything reading Tag calls the same action a click would.
            uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)

            uxToolStripButtonAsignarAlumno.Tag = New EventHandler(AddressOf AsignarAlumno)
            uxToolStripButtonModificarAlumno.Tag = New EventHandler(AddressOf ModificarAlumno)
            uxToolStripButtonEliminarAlumno.Tag = New EventHandler(AddressOf EliminarAlumno)

            uxToolStripButtonAsignarDocente.Tag = New EventHandler(AddressOf AsignarDocente)
            uxToolStripButtonModificarDocente.Tag = New EventHandler(AddressOf ModificarDocente)
            uxToolStripButtonEliminarDocente.Tag = New EventHandler(AddressOf EliminarDocente)

            uxToolStripButtonGuardar.Tag = New EventHandler(AddressOf Guardar)

            uxToolStripButtonCambiarEstadoAlumno.Tag = New EventHandler(AddressOf CambiarEstadoAlumno)

            uxToolStripButtonMarcarTodoAlumnoNo.Tag = New EventHandler(AddressOf MarcarTodoAlumnoNo)
            uxToolStripButtonMarcarTodoAlumnoNr.Tag = New EventHandler(AddressOf MarcarTodoAlumnoNr)
            uxToolStripButtonMarcarTodoAlumnoSi.Tag = New EventHandler(AddressOf MarcarTodoAlumnoSi)

            uxToolStripButtonMarcarTodoCursoNo.Tag = New EventHandler(AddressOf MarcarTodoCursoNo)
            uxToolStripButtonMarcarTodoCursoNr.Tag = New EventHandler(AddressOf MarcarTodoCursoNr)
            uxToolStripButtonMarcarTodoCursoSi.Tag = New EventHandler(AddressOf MarcarTodoCursoSi)

            uxToolStripButtonMarcarTodoDocenteNo.Tag = New EventHandler(AddressOf MarcarTodoDocenteNo)
            uxToolStripButtonMarcarTodoDocenteNr.Tag = New EventHandler(AddressOf MarcarTodoDocenteNr)
            uxToolStripButtonMarcarTodoDocenteSi.Tag = New EventHandler(AddressOf MarcarTodoDocenteSi)

            uxToolStripButtonMarcarTodoEmpresaNo.Tag = New EventHandler(AddressOf MarcarTodoEmpresaNo)
            uxToolStripButtonMarcarTodoEmpresaNr.Tag = New EventHandler(AddressOf MarcarTodoEmpresaNr)
            uxToolStripButtonMarcarTodoEmpresaSi.Tag = New EventHandler(AddressOf MarcarTodoEmpresaSi)

            uxToolStripButtonVerArchivosCurso.Tag = New EventHandler(AddressOf VerArchivosCurso)
            uxToolStripButtonVerArchivosMiniaturasCurso.Tag = New EventHandler(AddressOf VerArchivosMiniaturasCurso)
            uxToolStripButtonNuevoArchivoCurso.Tag = New EventHandler(AddressOf NuevoArchivoCurso)
            uxToolStripButtonVerArchivosCursoAlumno.Tag = New EventHandler(AddressOf VerArchivosCursoAlumno)
            uxToolStripButtonVerArchivosMiniaturasCursoAlumno.Tag = New EventHandler(AddressOf VerArchivosMiniaturasCursoAlumno)
            uxToolStripButtonNuevoArchivoCursoAlumno.Tag = New EventHandler(AddressOf NuevoArchivoCursoAlumno)

            ' Handlers are already attached, so removing a button here only hides its action. In
            ' Normal mode, Guardar and all twelve MarcarTodo buttons come off uxToolStripOtros. In
            ' Documentacion mode, only the assign, modify and delete buttons for students and
            ' teachers are removed.
            Select Case iModo

                Case ModoFormulario.Normal

                    'Elimina los botones de marcado y guardado
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonGuardar)

                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonMarcarTodoAlumnoNo)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonMarcarTodoAlumnoNr)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonMarcarTodoAlumnoSi)

                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonMarcarTodoCursoNo)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonMarcarTodoCursoNr)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonMarcarTodoCursoSi)

                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonMarcarTodoDocenteNo)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonMarcarTodoDocenteNr)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonMarcarTodoDocenteSi)

                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonMarcarTodoEmpresaNo)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonMarcarTodoEmpresaNr)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonMarcarTodoEmpresaSi)

                    'Habilitamos el ordenamiento de las columnas
                    uxgrdAlumnos.AllowUserToOrderColumns = True
                    uxgrdDocentes.AllowUserToOrderColumns = True
                    uxgrdEmpresas.AllowUserToOrderColumns = True

                ' Documentacion mode also replaces the form's title and its Tag, overwriting
                ' whatever Tag the designer set.
                Case ModoFormulario.Documentacion

                    'Muestra las carpetas azules
                    Me.Text = "Documentación del curso"
                    Me.Tag = "CarpetaAzulReloj16"

                    'Quitamos opciones que no hacen falta
                    Recursos.Comun.ControlUX.EliminaBotonBarra(uxToolStripAlumnos, uxToolStripButtonAsignarAlumno)
                    Recursos.Comun.ControlUX.EliminaBotonBarra(uxToolStripAlumnos, uxToolStripButtonModificarAlumno)
                    Recursos.Comun.ControlUX.EliminaBotonBarra(uxToolStripAlumnos, uxToolStripButtonEliminarAlumno)

                    Recursos.Comun.ControlUX.EliminaBotonBarra(uxToolStripDocentes, uxToolStripButtonAsignarDocente)
                    Recursos.Comun.ControlUX.EliminaBotonBarra(uxToolStripDocentes, uxToolStripButtonModificarDocente)
                    Recursos.Comun.ControlUX.EliminaBotonBarra(uxToolStripDocentes, uxToolStripButtonEliminarDocente)

            End Select


            'Inicializamos el formulario
            InicializaFormulario(Me)

            ' The flag is set only after InicializaFormulario returns. If anything earlier throws,
            ' it stays False and Shown skips painting. If Refrescar throws, the flag is already
            ' True.
            bCargado = True

            'Llamamos a Refrescar
            Refrescar(iIdCurso, iIdCursoAlumno)

        Catch ex As Exception

            ' Errors are only logged, so the form can stay open with some handlers or buttons not
            ' set up.
            Log(ex, Me)

        End Try

    End Sub

    ''' <summary>
    ''' Shown fires after Load, so bCargado reports whether setup reached initialisation.
    ''' PintarGridCursos is skipped when it did not.
    ''' </summary>
    Private Sub CursosAlumnosDocentesForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

        If bCargado Then
            PintarGridCursos()
        End If

    End Sub

    ''' <summary>
    ''' While bCambiosRealizados is True, answering No cancels the close. Answering Yes lets the
    ''' form close without saving. With no pending changes, the form closes without asking.
    ''' </summary>
    Private Sub CursosAlumnosDocentesForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If bCambiosRealizados Then

            If MsgBox("¿Desea salir sin guardar?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Atención") = MsgBoxResult.No Then
                e.Cancel = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Opens a new child form in add mode, with no Id set, for the current course. Its save event
    ''' goes to the _Nuevo_ handler, unlike ModificarAlumno's.
    ''' </summary>
    Private Sub AsignarAlumno(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            ' The check needs myDataTableCurso to hold at least one row with a non-null
            ' IdTipoBonificacion. An empty table or a null value throws here and is only logged,
            ' so nothing opens. When the value is TipoBonificacionCurso.Bonificado, students are not assigned.
            If CInt(myDataTableCurso.Rows(0)("IdTipoBonificacion")) = RecursosFE.ComunFE.Datos.TipoBonificacionCurso.Bonificado Then

                MsgBox("No se pueden asignar alumnos al curso porque está bonificado.", MsgBoxStyle.Information, "Atención")

            Else

                ' The field is overwritten on every call, so it only refers to the latest child.
                ' Earlier child forms still open keep their own FinGuardado and FormClosed
                ' handlers.
                myCursosAlumnosModiForm = New CursosAlumnosModiForm()

                ' Asigna manejadores de eventos
                AddHandler myCursosAlumnosModiForm.FinGuardado, AddressOf ModiForm_FinGuardado_Nuevo_Alumnos
                AddHandler myCursosAlumnosModiForm.FormClosed, AddressOf ModiForm_FormClosed

                myCursosAlumnosModiForm.IdCurso = iIdCurso
                ' The course's grouping is copied into the child, and a null or missing value
                ' becomes 0. For example, a DBNull IdAgrupacion gives IdAgrupacion = 0.
                myCursosAlumnosModiForm.IdAgrupacion = CInt(IsNullOrNothing(myDataTableCurso.Rows(0)("IdAgrupacion"), 0))

                myCursosAlumnosModiForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
                ' The child's Id and Name are registered in ColeccionIds before Show. It is shown
                ' as an MDI child of the global main form, not modally, so this method returns at
                ' once.
                ColeccionIds.Add(myCursosAlumnosModiForm.Id, myCursosAlumnosModiForm.Name)
                myCursosAlumnosModiForm.Show()

            End If


        Catch ex As Exception

            Log(ex, Me)

        End Try

    End Sub

    ''' <summary>
    ''' Opens the same child form for the selected grid row. Unlike AsignarAlumno, it does not check
    ''' the course's bonification type. It still reads myDataTableCurso.Rows(0), so an empty course
    ''' table throws and is only logged.
    ''' </summary>
    Private Sub ModificarAlumno(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim myRow As DataRow

        Try

            ' When CogeRegistroActual returns Nothing, the user gets a message and no child form
            ' opens.
            myRow = CogeRegistroActual(uxgrdAlumnos)

            If myRow Is Nothing Then

                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Modificación")
                Exit Sub

            End If

            myCursosAlumnosModiForm = New CursosAlumnosModiForm()

            ' Asigna manejadores de eventos
            AddHandler myCursosAlumnosModiForm.FinGuardado, AddressOf ModiForm_FinGuardado_Modi_Alumnos
            AddHandler myCursosAlumnosModiForm.FormClosed, AddressOf ModiForm_FormClosed

            ' The child's Id comes from the row's IdCursoAlumno column, so the child edits that
            ' course-student record. A null in that column makes CInt throw, and the error is
            ' logged instead.
            myCursosAlumnosModiForm.Id = CInt(myRow("IdCursoAlumno"))
            myCursosAlumnosModiForm.IdCurso = iIdCurso
            myCursosAlumnosModiForm.IdAgrupacion = CInt(IsNullOrNothing(myDataTableCurso.Rows(0)("IdAgrupacion"), 0))

            myCursosAlumnosModiForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
            ColeccionIds.Add(myCursosAlumnosModiForm.Id, myCursosAlumnosModiForm.Name)
            myCursosAlumnosModiForm.Show()

        Catch ex As Exception

            Log(ex, Me)

        End Try

    End Sub

#End Region

End Class
