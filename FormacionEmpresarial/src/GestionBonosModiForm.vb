' Edit form for a bono that ties a client and an anualidad to a subsidised course enrolment, a
' gift course enrolment and an acción formativa. A new record (Id 0) gets default state, year,
' expiry date and the next code from a stored procedure. Each finder control opens a list form
' when its button is clicked. When a client or course is chosen, read-only labels are filled from
' stored procedures, and they fall back to their captions when nothing is selected. ValidarDatos
' keeps blocking errors in uxErrorProvider apart from soft warnings in uxErrorProviderSugerencias,
' and asks the user to confirm before saving when any warning was raised.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient


Imports Recursos.Comun
Imports Recursos.Comun.Utilidades
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.Datos
Imports Recursos.LabelBase
Imports Recursos.FuncionesGlobales
Imports Recursos.Fechas
Imports Recursos.Validaciones

Public Class GestionBonosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

#Region "Variables"

    ''' <summary>
    ''' Starts True and is set to False only in PostInicializacion.
    ''' </summary>
    Dim bCargando As Boolean = True

#End Region

#Region "Métodos Base"

    ''' <summary>
    ''' Inicializar controles
    ''' </summary>
    Public Overrides Sub PreInicializacion()

        ' Gives the warnings provider a light-bulb icon built from the "Bombilla16" bitmap
        ' resource, so suggestions look different from blocking errors.
        uxErrorProviderSugerencias.Icon = Recursos.Comun.ControlUX.ConvierteBitmapAIcono(CType(Recursos.Declaraciones.GLOBAL_ResourceManager.GetObject("Bombilla16"), System.Drawing.Bitmap))

    End Sub

    ''' <summary>
    ''' Devuelve los datos a cargar
    ''' </summary>
    Public Overrides Function CargarDatos() As System.Data.DataTable
        ' Returns an empty table rather than Nothing, so this form supplies no rows through this
        ' hook.
        Return New DataTable()
    End Function

    ''' <summary>
    ''' Carga otros controles distintos al cargado de datos
    ''' </summary>
    Public Overrides Sub CargarControles()
        Try

            ' Defaults are applied only when Me.Id is 0, so an existing bono keeps its stored
            ' values. The expiry date is derived from whatever emission date the picker holds at
            ' this point.
            If Me.Id = 0 Then

                ' Estado "Vigente" por defecto
                uxcmbEstado.Valor = 81

                ' Dejamos preparada la última anualidad 
                uxnudAnualidad.Valor = Today.Year

                ' Ponemos la fecha de caducidad seis meses después de la fecha de emisión
                uxpckFechaCaducidad.Valor = DateAdd(DateInterval.Month, 6, uxpckFechaEmision.Valor)

                ' Saco el siguiente numero que debe tener el bono
                Dim drwBonos As DataRow = SelectRegistro("up_fe_Bonos_Select_SiguienteCodigo")

                'Pongo el codigo que me han devuelto
                uxtxtCodigoBono.Valor = drwBonos("SiguienteCodigo").ToString()

            End If

        Catch ex As Exception
            ' Any failure is only logged, so defaults set before the failing step stay on the
            ' form.
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Indica que ha terminado la inicialización del formulario
    ''' </summary>
    Public Overrides Sub PostInicializacion()
        bCargando = False
    End Sub

    ''' <summary>
    ''' Validar datos
    ''' </summary>
    Public Overrides Function ValidarDatos() As Boolean
        Dim dts As DataTable
        Dim gstParametros As GestorParametros
        Dim bOK As Boolean

        Try

            ' Starts True, and each blocking error sets it to False; warnings never touch it.
            bOK = True
            ' Tag serves as the warning flag (0 none, 1 raised). It is reset here together with
            ' Clear so that warnings from an earlier validation do not ask for confirmation again.
            uxErrorProviderSugerencias.Tag = 0
            uxErrorProviderSugerencias.Clear()

            'Obligatorios:
            If CInt(IsNullOrNothing(uxfndCliente.Valor, 0)) = 0 Then
                ' IsNullOrNothing maps an empty finder to 0, so both no selection and id 0 count
                ' as a missing client.
                uxErrorProvider.SetError(uxfndCliente, "Por favor, introduzca un cliente.")
                bOK = False
            Else
                uxErrorProvider.SetError(uxfndCliente, String.Empty)
            End If

            'Obligatorios:
            If IsNullOrNothingOrEmpty(uxnudAnualidad.Valor) Then
                uxErrorProvider.SetError(uxnudAnualidad, "Por favor, introduzca un año.")
                bOK = False
            Else
                uxErrorProvider.SetError(uxnudAnualidad, String.Empty)
                ' A year that differs from the emission date's year is only a warning. For
                ' example, an emission date in one year with the anualidad set to the year before
                ' raises the suggestion and sets the flag, but bOK stays True.
                If uxpckFechaEmision.Valor.Year <> uxnudAnualidad.Valor Then
                    uxErrorProviderSugerencias.SetError(uxnudAnualidad, "La anualidad debe coincidir con el año de la fecha de emisión del bono.")
                    uxErrorProviderSugerencias.Tag = 1
                Else
                    uxErrorProvider.SetError(uxnudAnualidad, String.Empty)
                End If
            End If

            ' Comprobamos si ya existe un bono para el cliente seleccionado
            gstParametros = New Recursos.Comun.Datos.GestorParametros
            ' The lookup uses the client and anualidad through each control's own parameter name.
            ' It runs even if a blocking error was already found above.
            gstParametros.Add(uxfndCliente.NombreParametro, uxfndCliente.Valor)
            gstParametros.Add(uxnudAnualidad.NombreParametro, uxnudAnualidad.Valor)
            dts = Recursos.Comun.Datos.Select("up_fe_Bonos_Select", gstParametros)
            ' Si ya existe y sus datos no son los mismos
            If Not dts Is Nothing AndAlso dts.Rows.Count > 0 Then
                ' Flags a duplicate when more than one bono matches, or when the single match is
                ' another bono. A new form (Id 0) matching bono 15 gives 15 <> 0 and warns.
                ' Editing bono 15 when only bono 15 comes back does not warn.
                If dts.Rows.Count > 1 OrElse CInt(dts.Rows(0)("IdBono")) <> Me.Id Then
                    uxErrorProviderSugerencias.SetError(uxfndCliente, "El cliente seleccionado ya tiene un bono para esta anualidad.")
                    uxErrorProviderSugerencias.Tag = 1
                End If
            End If

            ' The confirmation appears only when a warning was flagged. "No" blocks the save, and
            ' "Yes" cannot override a blocking error because bOK is already False in that case.
            If CInt(IsNull(uxErrorProviderSugerencias.Tag, 0)) = 1 Then
                If MsgBox("Existen datos que parecen no estar correctos.¿Desea guardar de todos modos?", MsgBoxStyle.YesNo, "Validación") = MsgBoxResult.No Then
                    bOK = False
                End If
            End If

        Catch ex As Exception
            ' Any exception during validation blocks the save.
            bOK = False
            Log(ex, Me)
        End Try
        Return bOK
    End Function

    ''' <summary>
    ''' Definición da los parametros que quieres enviar al proc. de Insert y Update.
    ''' </summary>
    ''' <param name="enlaces">Variable donde se guardan los parametros.</param>
    Public Overrides Sub GuardarDatos(ByRef enlaces As Recursos.Comun.Datos.GestorEnlaces)
        ' Anadimos la IA del Proyecto
        enlaces.ParametrosExtra.Add("@IdIdentidad", Recursos.Declaraciones.GLOBAL_IdIdentidad)
    End Sub

    ' Para guardar cualquier cosa tras guardar los datos del formulario
    Public Overrides Sub GuardarOtrosDatos()

    End Sub

#End Region

#Region "Acciones control formulario"

    ''' <summary>
    ''' Each time the emission date passes validation, the anualidad and expiry date are
    ''' overwritten, replacing any manual edits. DateAdd clamps to the month's end, so six months
    ''' after the 31st of August gives the last day of February.
    ''' </summary>
    Private Sub uxpckFechaEmision_Validated(sender As Object, e As System.EventArgs) Handles uxpckFechaEmision.Validated
        uxnudAnualidad.Valor = uxpckFechaEmision.Valor.Year

        ' Ponemos la fecha de caducidad seis meses después de la fecha de emisión
        uxpckFechaCaducidad.Valor = DateAdd(DateInterval.Month, 6, uxpckFechaEmision.Valor)
    End Sub

    ''' <summary>
    ''' A new ClientesForm is linked on each click, and the finder uses it to list and pick clients.
    ''' </summary>
    Private Sub uxfndCliente_ClickBoton(sender As Object, e As System.EventArgs) Handles uxfndCliente.ClickBoton
        Try
            Dim oFrmAño As New ClientesForm
            uxfndCliente.ControlEnlazado = oFrmAño
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The finder raises this when it needs its data, and the work is handed back to the finder's
    ''' own CargaDatos.
    ''' </summary>
    Private Sub uxfndCliente_DatosNecesitados(sender As Object, e As System.EventArgs) Handles uxfndCliente.DatosNecesitados
        Try
            uxfndCliente.CargaDatos()
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' A value of 0 means the selection was cleared, so the labels go back to their captions
    ''' instead of querying a client with id 0.
    ''' </summary>
    Private Sub uxfndCliente_IdSeleccionadoCambiado(sender As Object, e As System.EventArgs) Handles uxfndCliente.IdSeleccionadoCambiado
        Try
            If uxfndCliente.Valor = 0 Then
                BorrarDatosCliente()
                Exit Sub
            End If

            ' Cargamos los datos del cliente
            CargarDatosCliente()
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

#Region "Curso Bonificado"

    Private Sub uxfndCursoAlumnoBonificado_ClickBoton(sender As Object, e As System.EventArgs) Handles uxfndCursoAlumnoBonificado.ClickBoton
        Try
            Dim oFrmAño As New AlumnosCursosForm
            uxfndCursoAlumnoBonificado.ControlEnlazado = oFrmAño
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' After a pick, the id and its description are fetched through the _Select_Bonos procedure and
    ''' written back into the finder with PonerValor.
    ''' </summary>
    Private Sub uxfndCursoAlumnoBonificado_AsignacionCompletada(sender As Object, e As System.EventArgs) Handles uxfndCursoAlumnoBonificado.AsignacionCompletada
        Try
            Dim drwCursoAlumno As DataRow

            drwCursoAlumno = SelectRegistro("up_fe_CursosAlumnos_Select_Bonos", "@IdCursoAlumno", uxfndCursoAlumnoBonificado.Valor)
            PonerValor(uxfndCursoAlumnoBonificado.Valor, drwCursoAlumno("Descripcion"), uxfndCursoAlumnoBonificado)
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub uxfndCursoAlumnoBonificado_DatosNecesitados(sender As Object, e As System.EventArgs) Handles uxfndCursoAlumnoBonificado.DatosNecesitados
        Try
            uxfndCursoAlumnoBonificado.CargaDatos()
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Same clear-or-load rule as the client finder, applied to the subsidised course labels.
    ''' </summary>
    Private Sub uxfndCursoAlumnoBonificado_IdSeleccionadoCambiado(sender As Object, e As System.EventArgs) Handles uxfndCursoAlumnoBonificado.IdSeleccionadoCambiado
        Try
            If uxfndCursoAlumnoBonificado.Valor = 0 Then
                BorrarDatosCursoAlumnoBonificado()
                Exit Sub
            End If

            ' Cargamos los datos del curso
            CargarDatosCursoAlumnoBonificado()
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

#End Region

#Region "Curso regalo"

    Private Sub uxfndCursoAlumnoRegalo_ClickBoton(sender As Object, e As System.EventArgs) Handles uxfndCursoAlumnoRegalo.ClickBoton
        Try
            Dim oFrmAño As New AlumnosCursosForm
            ' The list is filtered by a comma-delimited id string with commas at both ends. The
            ' subsidised course finder leaves this property unset.
            oFrmAño.CadenaIdsTipoProducto = ",236," ' Solo de tipo regalo
            uxfndCursoAlumnoRegalo.ControlEnlazado = oFrmAño
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the subsidised handler, so the gift finder shows the description returned by the
    ''' same procedure.
    ''' </summary>
    Private Sub uxfndCursoAlumnoRegalo_AsignacionCompletada(sender As Object, e As System.EventArgs) Handles uxfndCursoAlumnoRegalo.AsignacionCompletada
        Try
            Dim drwCursoAlumno As DataRow

            drwCursoAlumno = SelectRegistro("up_fe_CursosAlumnos_Select_Bonos", "@IdCursoAlumno", uxfndCursoAlumnoRegalo.Valor)
            PonerValor(uxfndCursoAlumnoRegalo.Valor, drwCursoAlumno("Descripcion"), uxfndCursoAlumnoRegalo)
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub uxfndCursoAlumnoRegalo_DatosNecesitados(sender As Object, e As System.EventArgs) Handles uxfndCursoAlumnoRegalo.DatosNecesitados
        Try
            uxfndCursoAlumnoRegalo.CargaDatos()
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Clears or loads the gift course labels depending on whether an id is selected.
    ''' </summary>
    Private Sub uxfndCursoAlumnoRegalo_IdSeleccionadoCambiado(sender As Object, e As System.EventArgs) Handles uxfndCursoAlumnoRegalo.IdSeleccionadoCambiado
        Try
            If uxfndCursoAlumnoRegalo.Valor = 0 Then
                BorrarDatosCursoAlumnoRegalo()
                Exit Sub
            End If

            ' Cargamos los datos del curso
            CargarDatosCursoAlumnoRegalo()
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' This finder has no selection-changed handler here, so choosing an acción formativa refreshes
    ''' no labels.
    ''' </summary>
    Private Sub uxfndAccionFormativa_ClickBoton(sender As Object, e As System.EventArgs) Handles uxfndAccionFormativa.ClickBoton
        Try
            Dim oFrmAño As New AccionesFormativasForm
            uxfndAccionFormativa.ControlEnlazado = oFrmAño
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub uxfndAccionFormativa_DatosNecesitados(sender As Object, e As System.EventArgs) Handles uxfndAccionFormativa.DatosNecesitados
        Try
            uxfndAccionFormativa.CargaDatos()
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

#End Region

#Region "Funciones privadas"

    ''' <summary>
    ''' Borra los datos del cliente seleccionado
    ''' </summary>
    Private Sub BorrarDatosCliente()
        ' Restores the captions the load method replaces. These are the same words
        ' CargarDatosCliente would overwrite with the client's values.
        Try

            uxlblRazonSocialCliente.Text = "Razón social"
            uxlblDireccionCliente.Text = "Dirección"
            uxlblCPCliente.Text = "CP"
            uxlblPoblacionCliente.Text = "Población"
            uxlblTelefonoCliente.Text = "Teléfono"
            uxlblEmailCliente.Text = "Email"

        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Carga los datos del cliente seleccionado
    ''' </summary>
    Private Sub CargarDatosCliente()
        Try

            Dim drwCliente As DataRow

            ' The row is read by the finder's current id, and each column is turned into text with
            ' ToString before it reaches a label.
            drwCliente = SelectRegistro("up_fe_Clientes_Select", "@IdCliente", uxfndCliente.Valor)

            uxlblRazonSocialCliente.Text = drwCliente("RazonSocial").ToString()
            uxlblDireccionCliente.Text = drwCliente("Direccion").ToString()
            uxlblCPCliente.Text = drwCliente("CP").ToString()
            uxlblPoblacionCliente.Text = drwCliente("Poblacion").ToString()
            uxlblTelefonoCliente.Text = drwCliente("Telefono").ToString()
            uxlblEmailCliente.Text = drwCliente("Email").ToString()

        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Borra los datos del curso bonificado seleccionado
    ''' </summary>
    Private Sub BorrarDatosCursoAlumnoBonificado()
        Try

            ' Resets to the bare captions; the load method shows the same captions followed by ":
            ' " and the value.
            uxlblCodigoCursoBonificado.Text = "Código"
            uxlblAñoCursoBonificado.Text = "Año"
            uxlblAccionFormativaCursoBonificado.Text = "Acción"
            uxlblFechaInicioCursoBonificado.Text = "F. inicio"
            uxlblFechaFinCursoBonificado.Text = "F. fin"

        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Carga los datos del curso bonificado seleccionado
    ''' </summary>
    Private Sub CargarDatosCursoAlumnoBonificado()
        Try

            Dim drwCursoAlumno As DataRow

            ' Uses the plain _Select procedure, unlike AsignacionCompletada, which uses the
            ' _Select_Bonos variant for the description. Each label is its caption, ": " and the
            ' column text, so an empty column shows as, for example, "Código: ".
            drwCursoAlumno = SelectRegistro("up_fe_CursosAlumnos_Select", "@IdCursoAlumno", uxfndCursoAlumnoBonificado.Valor)

            uxlblCodigoCursoBonificado.Text = "Código: " & drwCursoAlumno("CodigoCurso").ToString()
            uxlblAñoCursoBonificado.Text = "Año: " & drwCursoAlumno("Ano").ToString()
            uxlblAccionFormativaCursoBonificado.Text = "Acción: " & drwCursoAlumno("Denominacion").ToString()
            uxlblFechaInicioCursoBonificado.Text = "F. inicio: " & Format(drwCursoAlumno("FechaInicio").ToString(), "Short Date")
            uxlblFechaFinCursoBonificado.Text = "F. fin: " & Format(drwCursoAlumno("FechaFin").ToString(), "Short Date")

        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Borra los datos del curso regalo seleccionado
    ''' </summary>
    Private Sub BorrarDatosCursoAlumnoRegalo()
        Try

            ' Same reset as for the subsidised course, applied to the gift course labels.
            uxlblCodigoCursoRegalo.Text = "Código"
            uxlblAñoCursoRegalo.Text = "Año"
            uxlblAccionFormativaCursoRegalo.Text = "Acción"
            uxlblFechaInicioCursoRegalo.Text = "F. inicio"
            uxlblFechaFinCursoRegalo.Text = "F. fin"

        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Carga los datos del curso regalo seleccionado
    ''' </summary>
    Private Sub CargarDatosCursoAlumnoRegalo()
        Try

            Dim drwCursoAlumno As DataRow

            ' Fills the gift course labels from the same procedure and columns as the subsidised
            ' course, keyed by the gift finder's id.
            drwCursoAlumno = SelectRegistro("up_fe_CursosAlumnos_Select", "@IdCursoAlumno", uxfndCursoAlumnoRegalo.Valor)

            uxlblCodigoCursoRegalo.Text = "Código: " & drwCursoAlumno("CodigoCurso").ToString()
            uxlblAñoCursoRegalo.Text = "Año: " & drwCursoAlumno("Ano").ToString()
            uxlblAccionFormativaCursoRegalo.Text = "Acción: " & drwCursoAlumno("Denominacion").ToString()
            uxlblFechaInicioCursoRegalo.Text = "F. inicio: " & Format(drwCursoAlumno("FechaInicio").ToString(), "Short Date")
            uxlblFechaFinCursoRegalo.Text = "F. fin: " & Format(drwCursoAlumno("FechaFin").ToString(), "Short Date")

        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

#End Region

End Class
