Imports Recursos.Comun.Datos.GestorEnlaces
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.ControlErrores
Imports System.Data.SqlClient

Public Class AlertasModiForm

#Region "Propiedades"

    ' Relación y ámbito de la lista que abre la ficha: una alerta nueva se guarda ligada a ellos.
    Public Property IdTipoRelacion() As RecursosFE.ComunFE.Datos.TiposRelacion
    Public Property IdCurso() As Integer
    Public Property IdCursoAlumno() As Integer
    Public Property IdCursoDocente() As Integer

#End Region

#Region "Métodos"

    Public Overrides Function CargarDatos() As System.Data.DataTable

        'Si es un profesor, entonces se seleccionara automaticamente en el combo de personal
        If (Recursos.Declaraciones.GLOBAL_IdTipoUsuario = 1) Then

            PonerValor(Recursos.Declaraciones.GLOBAL_IdUsuario, Me.uxcmbPersonal)

        End If

        Return Me.DataTable

    End Function

    Public Overrides Sub CargarControles()

        Try

            If myDataTable.Rows.Count > 0 Then

                ' The checkbox is a plain CheckBox with no NombreCampo, so it is filled by hand
                ' here from the first row. With an empty table it stays unchecked.
                PonerValor(myDataTable.Rows(0)("Resuelta"), Me.uxchkResuelta)

            End If

        Catch ex As Exception

            Log(ex, Me)

        End Try

    End Sub

    ''' <summary>
    ''' This repeats the logic in uxchkResuelta_CheckedChanged, so any change must be made in both
    ''' places.
    ''' </summary>
    Public Overrides Sub PostInicializacion()

        Try

            If Me.Id = 0 Then

                ' For a new alert, clearing the type leaves the index at -1, so ValidarDatos
                ' rejects the save until the user picks a type.
                Me.uxcmbTipoAlerta.ComboBox.SelectedIndex = -1

            End If

            'si no esta checkeado resuelta, entonces deshabilitar los controles de resolucion
            If Not Me.uxchkResuelta.Checked Then

                Me.uxpckFechaResolucion.Enabled = False
                Me.uxcmbPersonal.Enabled = False
                Me.uxcmbTipoMedio.Enabled = False

            Else

                Me.uxpckFechaResolucion.Enabled = True
                Me.uxcmbPersonal.Enabled = True
                Me.uxcmbTipoMedio.Enabled = True

                If Me.uxcmbTipoMedio.ComboBox.SelectedIndex = -1 Then

                    ' This default applies only when no medium is selected, so a saved medium is
                    ' never overwritten.
                    PonerValor(RecursosFE.ComunFE.Datos.TiposMedio.LlamadaTelefonica, Me.uxcmbTipoMedio)

                End If

                'si el valor del personal es nulo, entonces asignar por defecto al personal conectado
                If Me.uxcmbPersonal.Valor Is DBNull.Value Then

                    PonerValor(Recursos.Declaraciones.GLOBAL_IdUsuario, Me.uxcmbPersonal)

                End If

            End If

        Catch ex As Exception

            Log(ex, Me)

        End Try

    End Sub

    ''' <summary>
    ''' Every check runs, so all errors show at once. Setting String.Empty clears a message left
    ''' from an earlier attempt.
    ''' </summary>
    Public Overrides Function ValidarDatos() As Boolean

        Dim pValidar As Boolean = True

        Try

            'COMPROBAR QUE SE HA INTRODUCIDO UN TIPO DE ALERTA

            If Me.uxcmbTipoAlerta.ComboBox.SelectedIndex = -1 Then

                Me.uxErrorProvider.SetError(Me.uxcmbTipoAlerta, "Por favor, introduzca un tipo de alerta.")

                pValidar = False

            Else

                Me.uxErrorProvider.SetError(Me.uxcmbTipoAlerta, String.Empty)

            End If

            ' The medium and staff member are required only for a resolved alert, matching what
            ' GuardarDatos sends.
            If Me.uxchkResuelta.Checked Then

                'COMPROBAR QUE SE HA INTRODUCIDO UN TIPO DE MEDIO

                If Me.uxcmbTipoMedio.ComboBox.SelectedIndex = -1 Then

                    Me.uxErrorProvider.SetError(Me.uxcmbTipoMedio, "Por favor, introduzca un tipo de medio.")

                    pValidar = False

                Else

                    Me.uxErrorProvider.SetError(Me.uxcmbTipoMedio, String.Empty)

                End If

                'COMPROBAR QUE SE HA SELECCIONADO UN PERSONAL

                If Me.uxcmbPersonal.ComboBox.SelectedIndex = -1 Then

                    Me.uxErrorProvider.SetError(Me.uxcmbPersonal, "Por favor, introduzca el personal.")

                    pValidar = False

                Else

                    Me.uxErrorProvider.SetError(Me.uxcmbPersonal, String.Empty)

                End If

            End If

        Catch ex As Exception

            ' An unexpected error blocks the save.
            pValidar = False

            Log(ex, Me)

        End Try

        Return pValidar

    End Function

    Public Overrides Sub GuardarDatos(ByRef enlaces As Recursos.Comun.Datos.GestorEnlaces)

        Try

            'Comprobamos que sea modificación de alerta y no inserción
            If Me.Id <> 0 Then

                'Guardamos la relacion de la alerta con el contacto DE CURSO O RELACION
                enlaces.Add("IdTipoRelacion", "@IdTipoRelacion").Valor = myDataTable.Rows(0).Item("IdTipoRelacion")
                enlaces.Add("IdCurso", "@IdCurso").Valor = myDataTable.Rows(0).Item("IdCurso")
                enlaces.Add("IdCursoAlumno", "@IdCursoAlumno").Valor = myDataTable.Rows(0).Item("IdCursoAlumno")
                enlaces.Add("IdCursoDocente", "@IdCursoDocente").Valor = myDataTable.Rows(0).Item("IdCursoDocente")

            Else

                ' Una alerta nueva se liga a la relación y al curso, alumno o docente de su lista.
                enlaces.Add("IdTipoRelacion", "@IdTipoRelacion").Valor = IdTipoRelacion
                If IdCurso <> 0 Then enlaces.Add("IdCurso", "@IdCurso").Valor = IdCurso
                If IdCursoAlumno <> 0 Then enlaces.Add("IdCursoAlumno", "@IdCursoAlumno").Valor = IdCursoAlumno
                If IdCursoDocente <> 0 Then enlaces.Add("IdCursoDocente", "@IdCursoDocente").Valor = IdCursoDocente

            End If


            ' The medium, resolution date and staff member are added only when the alert is
            ' resolved. Otherwise they are not sent at all.
            If Me.uxchkResuelta.Checked Then

                'GUARDAMOS AL SER RESUELTA LA ALERTA, EL TIPO DE MEDIO, FECHA DE RESOLUCION, PERSONAL QUE LA RESOLVIO, Y RESUELTA = SI
                enlaces.Add(Me.uxcmbTipoMedio.NombreCampo, Me.uxcmbTipoMedio.NombreParametro).Valor = Me.uxcmbTipoMedio.Valor

                enlaces.Add(Me.uxpckFechaResolucion.NombreCampo, Me.uxpckFechaResolucion.NombreParametro).Valor = Me.uxpckFechaResolucion.Valor

                enlaces.Add(Me.uxcmbPersonal.NombreCampo, Me.uxcmbPersonal.NombreParametro).Valor = Me.uxcmbPersonal.Valor

                ' Resuelta and IdTipoEstado are always set together, 1 with Solucionada and 0 with
                ' Pendiente, so the flag and the state never disagree.
                enlaces.Add("Resuelta", "@Resuelta").Valor = 1

                'CAMBIO ESTADO ALERTA
                enlaces.Add("IdTipoEstado", "@IdTipoEstado").Valor = RecursosFE.ComunFE.Datos.EstadoAlerta.Solucionada

            Else

                enlaces.Add("Resuelta", "@Resuelta").Valor = 0

                'CAMBIO ESTADO ALERTA
                enlaces.Add("IdTipoEstado", "@IdTipoEstado").Valor = RecursosFE.ComunFE.Datos.EstadoAlerta.Pendiente

            End If

        Catch ex As Exception

            Throw

        End Try

    End Sub

    Public Overrides Sub GuardarOtrosDatos()


    End Sub

    Public Overrides Sub BorrarDatos()
    End Sub

#End Region

#Region "Controladores de Eventos"

    Private Sub uxchkResuelta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkResuelta.CheckedChanged

        Try

            'si no esta checkeado resuelta, entonces deshabilitar los controles de resolucion
            If Not Me.uxchkResuelta.Checked Then

                Me.uxpckFechaResolucion.Enabled = False
                Me.uxcmbPersonal.Enabled = False
                Me.uxcmbTipoMedio.Enabled = False

            Else

                Me.uxpckFechaResolucion.Enabled = True
                Me.uxcmbPersonal.Enabled = True
                Me.uxcmbTipoMedio.Enabled = True

                If Me.uxcmbTipoMedio.ComboBox.SelectedIndex = -1 Then

                    PonerValor(RecursosFE.ComunFE.Datos.TiposMedio.LlamadaTelefonica, Me.uxcmbTipoMedio)

                End If

                'si el valor del personal es nulo, entonces asignar por defecto al personal conectado
                If Me.uxcmbPersonal.Valor Is DBNull.Value Then

                    PonerValor(Recursos.Declaraciones.GLOBAL_IdUsuario, Me.uxcmbPersonal)

                End If

            End If

        Catch ex As Exception

            Log(ex, Me)

        End Try

    End Sub

    Private Sub uxbtnDatosAlumnos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnDatosAlumnos.Click

        ' The three helper forms are created here and handed to pForm before it is shown.
        Dim pForm As New CompartidoFormacionEmpresarial.DatosAlumnosModiForm
        Dim pForm2 As New CursosAlumnosDocentesForm
        Dim pForm3 As New AlumnosCursosForm
        Dim pFormLlamadas As New LlamadasModiForm

        Try

            pForm.MdiParent = Recursos.Declaraciones.GLOBAL_FormularioPrincipalInstancia
            ' Null IDs become 0. A row in myDataTable is still required.
            pForm.Id = CInt(Recursos.Comun.Datos.IsNullOrNothing(myDataTable.Rows(0)("IdAlumno"), 0))
            pForm.IdCursoAlumno = CInt(Recursos.Comun.Datos.IsNullOrNothing(myDataTable.Rows(0)("IdCursoAlumno"), 0))
            pForm.IdCurso = CInt(Recursos.Comun.Datos.IsNullOrNothing(myDataTable.Rows(0)("IdCurso"), 0))
            pForm.IdAlumnoPlataforma = CInt(Recursos.Comun.Datos.IsNullOrNothing(myDataTable.Rows(0)("IdAlumnoPlataforma"), 0))
            pForm.DocumentacionCursoForm = pForm2
            pForm.LlamadasModiForm = pFormLlamadas
            pForm.DocumentacionAlumnoForm = pForm3
            pForm.Show()

        Catch ex As Exception

            Log(ex, Me)

        End Try

    End Sub

#End Region


End Class
