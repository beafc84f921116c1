' Lets the user edit a student's course data. The form exposes the selected course and
' course-student ids and the linked document and call windows as properties, and it holds
' background query threads for each application-data area. It also reacts to clicks on two course
' grids and to a combo box. A grid click copies the current row's keys into iIdCurso and
' iIdCursoAlumno, then calls ActualizaDatos. Every handler is gated by bCargado, which is set on
' Load, and logs errors through ControlErrores instead of raising them.
Imports Recursos.Comun

Partial Public Class DatosAlumnosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

#Region " PROPIEDADES "

#Region " Identificadores de alumnos y cursos "

    ''' <summary>
    ''' These properties read and write the same fields the grid click handlers overwrite, so a
    ''' value set from outside lasts only until the next row pick.
    ''' </summary>
    Public Property IdCursoAlumno() As Integer
        Get
            Return iIdCursoAlumno
        End Get
        Set(ByVal Value As Integer)
            iIdCursoAlumno = Value
        End Set
    End Property

    Public Property IdCurso() As Integer
        Get
            Return iIdCurso
        End Get
        Set(ByVal Value As Integer)
            iIdCurso = Value
        End Set
    End Property

    Public Property IdAlumnoPlataforma() As Integer
        Get
            Return iIdAlumnoPlataforma
        End Get
        Set(ByVal Value As Integer)
            iIdAlumnoPlataforma = Value
        End Set
    End Property

#End Region

#Region " Formularios de Documentación "

    ''' <summary>
    ''' Both document forms are optional; the FEMP click handler checks each for Nothing before
    ''' calling it, so a caller may leave them unset.
    ''' </summary>
    Public Property DocumentacionCursoForm() As Modulo.IFormularioRefrescable
        Get
            Return myDocumentacionCursoForm
        End Get
        Set(ByVal Value As Modulo.IFormularioRefrescable)
            myDocumentacionCursoForm = Value
        End Set
    End Property

    Public Property DocumentacionAlumnoForm() As Modulo.IFormularioBusquedaRefrescable
        Get
            Return myDocumentacionAlumnoForm
        End Get
        Set(ByVal Value As Modulo.IFormularioBusquedaRefrescable)
            myDocumentacionAlumnoForm = Value
        End Set
    End Property

#End Region

#Region " Ventanas de Llamadas "

    Public Property LlamadasModiForm() As Modulo.IFormularioModi
        Get
            Return myLlamadasModiForm
        End Get
        Set(ByVal value As Modulo.IFormularioModi)
            myLlamadasModiForm = value
        End Set
    End Property

#End Region

#Region " Threads de Refresco "

#Region " General - Cursos "
    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to the events of these query threads.
    ''' </summary>
    Private WithEvents myThreadCursosFG As Recursos.Comun.Threads.ThreadConsulta
#End Region

#Region " Tab Datos De Aplicación "

#Region " Conexiones"
    Private WithEvents myThreadConexiones As Recursos.Comun.Threads.ThreadConsulta
#End Region

#Region " Exámenes "
    Private WithEvents myThreadExamenes As Recursos.Comun.Threads.ThreadConsulta
#End Region

#Region " Llamadas "
    Private WithEvents myThreadLlamadas As Recursos.Comun.Threads.ThreadConsulta
#End Region

#Region " Encuestas "
    Private WithEvents myThreadEncuestas As Recursos.Comun.Threads.ThreadConsulta
#End Region

#Region " Foros "
    Private WithEvents myThreadForos As Recursos.Comun.Threads.ThreadConsulta
#End Region

#Region " Lecciones "
    Private WithEvents myThreadLecciones As Recursos.Comun.Threads.ThreadConsulta
#End Region
#End Region

#End Region

#End Region

#Region " ControlUX "

    ''' <summary>
    ''' Returns an empty table rather than Nothing, so a caller gets zero rows; the grids are filled
    ''' by CargarControles instead.
    ''' </summary>
    Public Overrides Function CargarDatos() As System.Data.DataTable
        Return New DataTable
    End Function

    Public Overrides Sub CargarControles()
        Try

            ' Both loads share one Try, so an exception in the FEMP load also skips the
            ' general course load. Only the first failure is logged.
            ActualizaCursosFEMP()
            ActualizaCursosFG()

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Public Overrides Sub PostInicializacion()

    End Sub

    Private Sub AlumnosElearningModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' bCargado turns True only after Load, so grid clicks and combo changes raised while the
        ' form is being built are ignored.
        bCargado = True
    End Sub

    Public Overrides Function ValidarDatos() As Boolean
        Try
            ' The result starts True, so only the name check can fail it; a name of only spaces,
            ' such as "   ", is not empty and passes.
            ValidarDatos = True

            If String.IsNullOrEmpty(uxtxtAlumno.Valor) Then
                uxErrorProvider.SetError(uxtxtAlumno, "Por favor, introduzca un nombre.")
                Return False
            Else
                ' Clears any error left by an earlier failed validation once the name is filled
                ' in.
                uxErrorProvider.SetError(uxtxtAlumno, String.Empty)
            End If
        Catch ex As Exception
            ' An exception during validation counts as invalid data, so the caller does not go on
            ' as if the check passed.
            ValidarDatos = False
            ControlErrores.Log(ex, Me)
        End Try
    End Function

    ''' <summary>
    ''' Both save overrides are empty, so the form writes no data of its own.
    ''' </summary>
    Public Overrides Sub GuardarDatos(ByRef enlaces As Recursos.Comun.Datos.GestorEnlaces)

    End Sub

    Public Overrides Sub GuardarOtrosDatos()

    End Sub

    Private Sub uxgrdCursosFEMP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxgrdCursosFEMP.Click
        Try
            If bCargado Then
                ' When there is no current row, dr is Nothing and the ids keep their previous
                ' values, but ActualizaDatos still runs with them.
                Dim dr As DataRow = ControlUX.CogeRegistroActual(uxgrdCursosFEMP)

                If dr IsNot Nothing Then
                    ' A DBNull in either column makes the Integer conversion throw; the Catch logs
                    ' it and ActualizaDatos is skipped.
                    iIdCurso = dr("IdCurso")
                    iIdCursoAlumno = dr("IdCursoAlumno")

                    ' A document form that was not assigned is skipped, so ActualizaDatos still
                    ' runs for this click.
                    If myDocumentacionCursoForm IsNot Nothing Then myDocumentacionCursoForm.Refrescar(iIdCurso, iIdCursoAlumno)
                    If myDocumentacionAlumnoForm IsNot Nothing Then myDocumentacionAlumnoForm.ActualizaValorPropiedad(iIdCursoAlumno)
                End If
                ActualizaDatos()
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxgrdCursosFG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxgrdCursosFG.Click
        Try
            If bCargado Then
                Dim dr As DataRow = ControlUX.CogeRegistroActual(uxgrdCursosFG)

                ' Unlike the FEMP grid, a pick here only updates the ids. The document forms
                ' keep showing the last course picked elsewhere.
                If dr IsNot Nothing Then
                    iIdCurso = dr("IdCurso")
                    ' This grid's source names the course-student key column idalumnocurso, not
                    ' IdCursoAlumno as in the FEMP grid. Each handler must read its own grid's
                    ' name.
                    iIdCursoAlumno = dr("idalumnocurso")
                End If
                ActualizaDatos()
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxcmbDatosAplicacion_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxcmbDatosAplicacion.SelectedValueChanged
        Try
            If bCargado Then
                ' A new combo selection reloads data for the ids already held, without reading
                ' either grid.
                ActualizaDatos()
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region

End Class
