' Edits one teacher's assignment to a course: it adds a new assignment or changes an existing one.
' On load it fills the lookup combos and reads the assignment by Id. It also reads the linked
' teacher record, the selected modalities and the course row, which gives default dates and hours
' and the date bounds. Typing a document number and pressing Enter or leaving the box looks the
' teacher up, then fills and locks the personal fields. Saving asks for confirmation and runs
' Validacion. Hard errors block the save; soft suggestions only raise a second prompt. It then
' inserts the teacher only if none was found, inserts or updates the assignment, and replaces its
' modality links. IdCurso must be set before the form loads.
Imports Recursos.Comun
Imports RecursosFE.ComunFE
Imports System.Text.RegularExpressions

''' <summary>
''' Alta/modificación de los cursos de docentes
''' </summary>
Public Class CursosDocentesModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

#Region "Declaraciones"

    ''' <summary>
    ''' Teacher record used by the save. Load fills it from the stored IdDocente when editing, and
    ''' the document lookup replaces it. When it has no rows at save time, a new teacher is inserted
    ''' through it and its first row then supplies IdDocente.
    ''' </summary>
    Private myDataTableDocentes As DataTable
    ''' <summary>
    ''' Assignment record loaded by Id. Having no rows means the form is adding a new assignment.
    ''' After the save its first row holds the generated key, which is copied back into Id.
    ''' </summary>
    Private myDataTableCursosDocentes As DataTable
    ''' <summary>
    ''' Course row read with iIdCurso. Load reads Rows(0) of it without checking, so the course must
    ''' exist.
    ''' </summary>
    Private myDataTableCursos As DataTable
    ''' <summary>
    ''' Modality links stored for the assignment being edited. It is only queried when an assignment
    ''' row exists.
    ''' </summary>
    Private myDataTableModalidades As DataTable

    ''' <summary>
    ''' Course key. It scopes the course query, the duplicate-teacher check and the IdCurso column
    ''' written on save.
    ''' </summary>
    Private iIdCurso As Integer
    ''' <summary>
    ''' Teacher key. The lookup sets it, but the save overwrites it from myDataTableDocentes before
    ''' writing the assignment, so the saved value always comes from that table.
    ''' </summary>
    Private iIdDocente As Integer

    ' Para las sugerencias con las horas y las fechas
    Private dtFechaInicioCurso As Date
    ''' <summary>
    ''' Both bounds are filled at the end of Load from the course row, falling back to Today when
    ''' the column is null. Validacion rejects teacher dates outside them.
    ''' </summary>
    Private dtFechaFinCurso As Date

#End Region 'Declaraciones

#Region "Propiedades"

    ''' <summary>
    ''' Identificador del curso
    ''' </summary>
    Public Property IdCurso() As Integer
        Get
            Return iIdCurso
        End Get
        Set(ByVal value As Integer)
            ' Set this before the form is shown. Load uses it straight away to read the course.
            iIdCurso = value
        End Set
    End Property

#End Region 'Propiedades

#Region "Formulario"

    ''' <summary>
    ''' Carga el formulario
    ''' </summary>
    Private Sub PlantillaModiForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any exception during loading is logged. The form then stays open with whatever was
        ' filled before the failure.
        Try
            'Carga los iconos y globales del formulario
            Recursos.Comun.ControlUX.CargaIconos(Me)

            ' The suggestions provider gets its own icon so soft warnings look different from the
            ' hard errors shown by uxErrorProvider.
            uxErrorProviderSugerencias.Icon = Recursos.Comun.ControlUX.ConvierteBitmapAIcono(Recursos.Declaraciones.GLOBAL_ResourceManager.GetObject("Bombilla16"))

            ' Each combo gets the same shared pair of handlers: typing searches the list, and
            ' leaving the combo forces a selection.
            With uxcmbTipoDocumento
                AddHandler .KeyPress, AddressOf Recursos.Comun.Eventos.ComboEscribe
                AddHandler .LostFocus, AddressOf Recursos.Comun.Eventos.ComboSeleccionaSiempre
            End With

            With uxcmbPais
                AddHandler .KeyPress, AddressOf Recursos.Comun.Eventos.ComboEscribe
                AddHandler .LostFocus, AddressOf Recursos.Comun.Eventos.ComboSeleccionaSiempre
            End With

            With uxcmbProvincia
                AddHandler .KeyPress, AddressOf Recursos.Comun.Eventos.ComboEscribe
                AddHandler .LostFocus, AddressOf Recursos.Comun.Eventos.ComboSeleccionaSiempre
            End With

            With uxcmbTipoContrato
                AddHandler .KeyPress, AddressOf Recursos.Comun.Eventos.ComboEscribe
                AddHandler Me.uxcmbTipoContrato.LostFocus, AddressOf Recursos.Comun.Eventos.ComboSeleccionaSiempre
            End With

            With uxcmbTipoLaboral
                AddHandler .KeyPress, AddressOf Recursos.Comun.Eventos.ComboEscribe
                AddHandler .LostFocus, AddressOf Recursos.Comun.Eventos.ComboSeleccionaSiempre
            End With

            ' The course-hours box swallows key presses, so its value only comes from the stored
            ' assignment or the course.
            AddHandler uxtxtHorasCurso.KeyDown, AddressOf Recursos.Comun.Eventos.CancelaEscrituraKeyDown

            'cargamos valores por defecto
            RecursosFE.ComunFE.Datos.CargaProvincias(uxcmbProvincia)
            ' Each lookup combo is loaded first and only then given its unassigned entry, so the
            ' entry is added to the filled list.
            Recursos.Comun.ControlUX.AñadeElementoSinAsignar(Me.uxcmbProvincia)
            RecursosFE.ComunFE.Datos.CargaPaises(uxcmbPais)
            Recursos.Comun.ControlUX.AñadeElementoSinAsignar(Me.uxcmbPais)
            RecursosFE.ComunFE.Datos.CargaTipos(uxcmbTipoContrato, RecursosFE.ComunFE.Datos.TipoDefinicion.TipoContrato)
            Recursos.Comun.ControlUX.AñadeElementoSinAsignar(Me.uxcmbTipoContrato)
            RecursosFE.ComunFE.Datos.CargaTipos(uxcmbTipoLaboral, RecursosFE.ComunFE.Datos.TipoDefinicion.TipoLaboral)
            Recursos.Comun.ControlUX.AñadeElementoSinAsignar(Me.uxcmbTipoLaboral)

            ' Asignamos la modalidad por defecto
            Recursos.Comun.ControlUX.PonerValor("0", uxlstTipoModalidad)

            'Asignamos fechas por defecto
            Recursos.Comun.ControlUX.PonerValor(Today, uxpckFechaNacimiento)

            ' Id 0 means a new assignment: the document fields stay editable and the country
            ' defaults to Spain. When editing, the document number and type are locked, so the
            ' teacher cannot be changed.
            If Id = 0 Then
                uxtxtDocumento.Enabled = True
                uxcmbTipoDocumento.Enabled = True
                uxcmbPais.SelectedValue = CInt(RecursosFE.ComunFE.Datos.Paises.Espana)
            Else
                uxtxtDocumento.Enabled = False
                uxcmbTipoDocumento.Enabled = False
            End If

            'Consultamos los datos del registro a modificar
            myDataTableCursosDocentes = Recursos.Comun.Datos.Select(ProcSelect, NombreId, CStr(Id))

            'Si tenemos datos que modificar los cargamos
            If myDataTableCursosDocentes.Rows.Count > 0 Then
                ' An existing assignment was found, so its stored values replace the defaults.
                Dim myDataRowCursosDocentes As DataRow
                myDataRowCursosDocentes = myDataTableCursosDocentes.Rows(0)

                'Ficha formativa
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursosDocentes.Item("Direccion"), uxtxtDireccion)
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursosDocentes.Item("Cp"), uxtxtCp)
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursosDocentes.Item("Poblacion"), uxtxtPoblacion)
                ' Country is set before province because the country change handler resets the
                ' province selection. Setting the province afterwards keeps the stored value.
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursosDocentes.Item("IdPais"), uxcmbPais)
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursosDocentes.Item("IdProvincia"), uxcmbProvincia)
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursosDocentes.Item("Telefono"), uxtxtTelefono)
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursosDocentes.Item("Movil"), uxtxtMovil)
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursosDocentes.Item("Email"), uxtxtEmail)
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursosDocentes.Item("IdTipoContrato"), uxcmbTipoContrato)
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursosDocentes.Item("IdTipoLaboral"), uxcmbTipoLaboral)
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursosDocentes.Item("FechaInicio"), uxpckFechaInicio)
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursosDocentes.Item("FechaFin"), uxpckFechaFin)
                ' Both hour columns go through CInt before being shown, so they must hold numbers
                ' here.
                Recursos.Comun.ControlUX.PonerValor(CInt(myDataRowCursosDocentes.Item("HorasDocente")), uxNumericUpDownHorasDocente)
                Recursos.Comun.ControlUX.PonerValor(CInt(myDataRowCursosDocentes.Item("HorasTotales")), uxtxtHorasCurso)

                'Forma de pago
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursosDocentes.Item("CuentaBancariaEntidad"), uxtxtCccEntidadClienteEntidad)
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursosDocentes.Item("CuentaBancariaOficina"), uxtxtCccEntidadClienteOficina)
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursosDocentes.Item("CuentaBancariaDigitoControl"), uxtxtCccEntidadClienteDigitosControl)
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursosDocentes.Item("CuentaBancariaNumeroCuenta"), uxtxtCccEntidadClienteNumeroCuenta)

                Recursos.Comun.ControlUX.PonerValor(myDataRowCursosDocentes.Item("Observaciones"), uxtxtObservaciones)

                myDataRowCursosDocentes = Nothing

                'Datos Docente
                myDataTableDocentes = Recursos.Comun.Datos.Select("up_fe_Docentes_Select", "@IdDocente", CStr(myDataTableCursosDocentes.Rows(0).Item("IdDocente")))
                If myDataTableDocentes.Rows.Count > 0 Then
                    Dim myDataRowDocente As DataRow
                    myDataRowDocente = myDataTableDocentes.Rows(0)
                    Recursos.Comun.ControlUX.PonerValor(myDataRowDocente.Item("Documento"), uxtxtDocumento)
                    Recursos.Comun.ControlUX.PonerValor(myDataRowDocente.Item("TipoDocumento"), uxcmbTipoDocumento)
                    Recursos.Comun.ControlUX.PonerValor(myDataRowDocente.Item("Nuss"), uxtxtNuss)
                    Recursos.Comun.ControlUX.PonerValor(myDataRowDocente.Item("Nombre"), uxtxtNombre)
                    Recursos.Comun.ControlUX.PonerValor(myDataRowDocente.Item("Apellido1"), uxtxtApellido1)
                    Recursos.Comun.ControlUX.PonerValor(myDataRowDocente.Item("Apellido2"), uxtxtApellido2)
                    Recursos.Comun.ControlUX.PonerValor(myDataRowDocente.Item("FechaNacimiento"), uxpckFechaNacimiento)
                    myDataRowDocente = Nothing
                End If

                'Consultamos los tipos de modalidades elegidos en la ficha formativa del docente
                myDataTableModalidades = Recursos.Comun.Datos.Select("up_fe_CursosDocentesTiposModalidades_Select", "@IdCursoDocente", Recursos.Comun.Datos.IsNullOrNothing(myDataTableCursosDocentes.Rows(0).Item("IdCursoDocente"), 0))
                If myDataTableModalidades.Rows.Count > 0 Then
                    Dim sModalidades As String
                    ' The IdTipoModalidad values of all returned rows are joined with ',' and that
                    ' string selects the matching items in the list.
                    sModalidades = Recursos.Comun.Datos.CreaListaValores(myDataTableModalidades, "IdTipoModalidad", ","c)
                    Recursos.Comun.ControlUX.PonerValor(sModalidades, uxlstTipoModalidad)
                End If
            End If

            'Consultamos las fechas del curso para sugerir y validar en base a ellas
            myDataTableCursos = Recursos.Comun.Datos.Select("up_fe_Cursos_Select", "@IdCurso", iIdCurso)

            'Coge las fechas del Curso
            Dim myDataRowCursos As DataRow = myDataTableCursos.Rows(0)

            'Si el docente es nuevo se rellenan los datos  de la ficha formativa
            'acordes con los datos asignados en la ficha general y presenetes
            'en la taba Cursos.
            If myDataTableCursosDocentes.Rows.Count <= 0 Then
                ' Fechas de inicio y fin
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursos.Item("FechaInicio"), uxpckFechaInicio)
                ' These defaults from the course are applied only for a new assignment, so an
                ' edited assignment keeps its own dates and hours.
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursos.Item("FechaFin"), uxpckFechaFin)
                ' Horas
                Recursos.Comun.ControlUX.PonerValor(myDataRowCursos.Item("HorasTotales"), uxtxtHorasCurso)
            End If

            'Guarda las fechas de inicio y fin del curso para no superalo en los cursadantes
            dtFechaInicioCurso = IIf(myDataRowCursos.Item("FechaInicio") Is System.DBNull.Value Or myDataRowCursos.Item("FechaInicio") Is Nothing, Today, myDataRowCursos.Item("FechaInicio"))
            ' A null course date becomes Today. For example, a course with no start date makes
            ' Validacion reject any teacher start before today.
            dtFechaFinCurso = IIf(myDataRowCursos.Item("FechaFin") Is System.DBNull.Value Or myDataRowCursos.Item("FechaFin") Is Nothing, Today, myDataRowCursos.Item("FechaFin"))
            ' Only the cached dates are needed after loading, so the row reference is released.
            myDataRowCursos = Nothing

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Guardado de los datos en la base de datos
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e">Parámetros del evento</param>
    Private Sub uxbtnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click
        ' The manager wraps whichever teacher table is current at click time, whether it came from
        ' Load or from the last document lookup.
        Dim myDataSet As New Recursos.Comun.Datos.GestorEnlaces(myDataTableDocentes)

        Dim rowView As DataRowView
        Dim myParam As Recursos.Comun.Datos.GestorParametros

        Try
            Me.Cursor = Cursors.WaitCursor
            'Guarda si dan permiso
            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes Then
                ' A "No" answer leaves the form open with the cursor restored and nothing written.
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            'Validación
            If Validacion() = False Then
                ' The error providers already mark the failing fields, so the save just stops.
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ' Validacion resets Tag to 0 and sets it to 1 whenever a soft suggestion fires, so
            ' this second prompt appears only for warnings from the current run.
            If uxErrorProviderSugerencias.Tag IsNot Nothing AndAlso CInt(uxErrorProviderSugerencias.Tag) = 1 Then
                Dim msg As String = "Hay datos que podrían no ser correctos. ¿Desea guardar de todas formas?"
                If MsgBox(msg, MsgBoxStyle.YesNo, "Sugerencia") = MsgBoxResult.No Then
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
            End If

            'Guardado de los datos personales del docente
            With myDataSet
                ' A teacher row is inserted only when neither Load nor the lookup found one. An
                ' existing teacher's personal record is not updated by this save.
                If myDataTableDocentes.Rows.Count = 0 Then
                    .ProcedimientoInsert = "up_fe_Docentes_Insert"
                    .RellenarPrimerRegistro = True
                    ' IdDocente is registered with the third argument True and given no value.
                    ' Once Actualiza finishes, the code reads IdDocente from Rows(0), so the
                    ' insert must leave the new key there.
                    .Add("IdDocente", "@IdDocente", True)
                    With .Add("Documento", "@Documento") : .Valor = uxtxtDocumento.Text.Trim : End With
                    With .Add("TipoDocumento", "@TipoDocumento") : .Valor = uxcmbTipoDocumento.SelectedValue : End With
                    With .Add("Nuss", "@Nuss") : .Valor = uxtxtNuss.Text.Trim : End With
                    With .Add("Nombre", "@Nombre") : .Valor = uxtxtNombre.Text.Trim : End With
                    With .Add("Apellido1", "@Apellido1") : .Valor = uxtxtApellido1.Text.Trim : End With
                    With .Add("Apellido2", "@Apellido2") : .Valor = uxtxtApellido2.Text.Trim : End With
                    ' The birth date is sent as the picker's text rather than as its Date value.
                    With .Add("FechaNacimiento", "@FechaNacimiento") : .Valor = uxpckFechaNacimiento.Text.Trim : End With
                    With .Add("Direccion", "@Direccion") : .Valor = uxtxtDireccion.Text.Trim : End With
                    With .Add("Cp", "@Cp") : .Valor = uxtxtCp.Text.Trim : End With
                    With .Add("Poblacion", "@Poblacion") : .Valor = uxtxtPoblacion.Text.Trim : End With
                    ' The column Idprovincia is bound to the parameter @Codprovdoc.
                    With .Add("Idprovincia", "@Codprovdoc") : .Valor = uxcmbProvincia.SelectedValue : End With
                    With .Add("Telefono", "@Telefono") : .Valor = uxtxtTelefono.Text.Trim : End With
                    With .Add("Movil", "@Movil") : .Valor = uxtxtMovil.Text.Trim : End With
                    With .Add("Email", "@Email") : .Valor = uxtxtEmail.Text.Trim : End With
                    .Actualiza()
                End If
            End With

            'Guarda las variables necesarias para guardar.
            iIdDocente = myDataTableDocentes.Rows(0).Item("IdDocente")

            ' A new manager is created on the assignment table. Both insert and update procedures
            ' are given, so the same code saves new and existing assignments.
            myDataSet = New Recursos.Comun.Datos.GestorEnlaces(myDataTableCursosDocentes)

            'Guardado
            With myDataSet
                .ProcedimientoInsert = ProcInsert
                .ProcedimientoUpdate = ProcUpdate

                .RellenarPrimerRegistro = True
                ' The record key uses the names supplied by the base form and is registered with
                ' True like IdDocente. Its value is read back from Rows(0) after Actualiza.
                .Add(NombreIdRegistro, NombreId, True)
                .Add("IdDocente", "@IdDocente").Valor = iIdDocente
                .Add("IdCurso", "@IdCurso").Valor = iIdCurso

                .Add("Direccion", "@Direccion").Valor = uxtxtDireccion.Text.Trim
                .Add("Cp", "@Cp").Valor = uxtxtCp.Text.Trim
                .Add("Poblacion", "@Poblacion").Valor = uxtxtPoblacion.Text.Trim

                .Add("IdProvincia", "@IdProvincia").Valor = uxcmbProvincia.SelectedValue
                .Add("IdPais", "@IdPais").Valor = uxcmbPais.SelectedValue

                .Add("Telefono", "@Telefono").Valor = uxtxtTelefono.Text.Trim
                .Add("Movil", "@Movil").Valor = uxtxtMovil.Text.Trim
                .Add("Email", "@Email").Valor = uxtxtEmail.Text.Trim
                .Add("IdTipoContrato", "@IdTipoContrato").Valor = uxcmbTipoContrato.SelectedValue
                ' 62: tipo de contrato laboral
                If (CInt(Recursos.Comun.Datos.IsNullOrNothing(uxcmbTipoContrato.SelectedValue, 0)) = 62) Then
                    ' The labour type is sent only when the contract type is 62. For any other
                    ' contract type the parameter is not added at all.
                    .Add("IdTipoLaboral", "@IdTipoLaboral").Valor = uxcmbTipoLaboral.SelectedValue
                End If
                ' Start and end use the pickers' Date values. Validacion parsed the pickers' text
                ' instead.
                .Add("FechaInicio", "@FechaInicio").Valor = uxpckFechaInicio.Value
                .Add("FechaFin", "@FechaFin").Valor = uxpckFechaFin.Value
                ' The hours go out as the trimmed text of the up-down control.
                .Add("HorasDocente", "@HorasDocente").Valor = uxNumericUpDownHorasDocente.Text.Trim
                ' An empty bank field is sent as DBNull rather than an empty string. The same
                ' applies to the three bank fields below.
                .Add("CuentaBancariaEntidad", "@CuentaBancariaEntidad").Valor = IIf(uxtxtCccEntidadClienteEntidad.Text.Trim = String.Empty, System.DBNull.Value, uxtxtCccEntidadClienteEntidad.Text.Trim)
                .Add("CuentaBancariaOficina", "@CuentaBancariaOficina").Valor = IIf(uxtxtCccEntidadClienteOficina.Text.Trim = String.Empty, System.DBNull.Value, uxtxtCccEntidadClienteOficina.Text.Trim)
                .Add("CuentaBancariaDigitoControl", "@CuentaBancariaDigitoControl").Valor = IIf(uxtxtCccEntidadClienteDigitosControl.Text.Trim = String.Empty, System.DBNull.Value, uxtxtCccEntidadClienteDigitosControl.Text.Trim)
                .Add("CuentaBancariaNumeroCuenta", "@CuentaBancariaNumeroCuenta").Valor = IIf(uxtxtCccEntidadClienteNumeroCuenta.Text.Trim = String.Empty, System.DBNull.Value, uxtxtCccEntidadClienteNumeroCuenta.Text.Trim)
                .Add("Observaciones", "@Observaciones").Valor = uxtxtObservaciones.Valor.Trim
                .Actualiza()
            End With

            ' Copying the saved key into Id gives a new assignment its generated key before the
            ' modality links are written.
            Id = myDataTableCursosDocentes.Rows(0).Item(NombreIdRegistro)

            'Eliminamos los tipos de modalidades que pudiera tener asociados el registro antes de guardar
            'los tipos de modalidades elegidos en la ficha formativa del docente.
            Recursos.Comun.Datos.Execute("up_fe_CursosDocentesTiposModalidades_Delete", "@IdCursoDocente", Id)
            ' Modality links are delete-then-insert. Every save removes all previous links and
            ' writes one row per selected item, so an empty selection leaves none.
            For Each rowView In uxlstTipoModalidad.ListBox.SelectedItems
                myParam = New Recursos.Comun.Datos.GestorParametros
                ' The link's own key is passed as DBNull.
                myParam.Add("@IdCursoDocenteTipoModalidad", System.DBNull.Value)
                myParam.Add("@IdCursoDocente", Id)
                myParam.Add("@IdTipoModalidad", rowView.Item("IdTipo"))
                Recursos.Comun.Datos.Execute("up_fe_CursosDocentesTiposModalidades_Insert", myParam)
            Next

            ' The save-finished notification is raised before the form closes.
            OnFinGuardado()
            
            Me.Close()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' On an exception the form stays open. Steps already completed, such as a teacher
            ' insert, are not undone in this method.
            Me.Cursor = Cursors.Default
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Valida los datos del formulario
    ''' </summary>
    ''' <returns>Devuelve si los datos obligatorios introducidos son validos</returns>
    Private Function Validacion() As Boolean
        ' Every check runs, even after one fails. uxErrorProvider marks hard errors and sets the
        ' result to False. uxErrorProviderSugerencias marks soft warnings and only sets its Tag to
        ' 1. An exception logs the error and returns False.
        Try
            Validacion = True
            uxErrorProviderSugerencias.Tag = 0

            'No puede añadir docentes que ya estan añadidos
            If Id = 0 AndAlso ExisteDocenteEnCurso(uxtxtDocumento.Text.Trim, uxcmbTipoDocumento.SelectedValue) Then
                ' The duplicate check runs only for new assignments. When editing, the locked
                ' document already belongs to this assignment.
                uxErrorProvider.SetError(uxtxtDocumento, "No se puede añadir este docente porque ya está asignado a este curso.")
                uxErrorProvider.SetError(uxcmbTipoDocumento, "No se puede añadir este docente porque ya está asignado a este curso.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxcmbTipoDocumento, String.Empty)
                uxErrorProvider.SetError(uxtxtDocumento, String.Empty)

                ' Types 0, 1 and 2 get format checks. Any other value skips them. With no type
                ' selected, CInt(Nothing) is 0, so the NIF check runs.
                Select Case CInt(uxcmbTipoDocumento.SelectedValue)
                    Case 0 ' NIF
                        If Recursos.Comun.Datos.RegExp.ValidarDocumentoIdentificacion(uxtxtDocumento.Text.Trim, Recursos.Comun.Datos.RegExp.TipoDocumentoIdentificacion.NIF) Then
                            uxErrorProvider.SetError(uxtxtDocumento, String.Empty)
                        Else
                            uxErrorProvider.SetError(uxtxtDocumento, "El NIF no es válido.")
                            Validacion = False
                        End If
                    Case 1 ' Pasaporte
                        ' A passport only needs to be non-blank; its format is not checked.
                        If Not String.IsNullOrEmpty(uxtxtDocumento.Text.Trim) Then
                            uxErrorProvider.SetError(uxtxtDocumento, String.Empty)
                        Else
                            uxErrorProvider.SetError(uxtxtDocumento, "El Pasaporte no es válido.")
                            Validacion = False
                        End If
                    Case 2 ' Tarjeta de residencia
                        If Recursos.Comun.Datos.RegExp.ValidarDocumentoIdentificacion(uxtxtDocumento.Text.Trim, Recursos.Comun.Datos.RegExp.TipoDocumentoIdentificacion.TarjetaResidencia) Then
                            uxErrorProvider.SetError(uxtxtDocumento, String.Empty)
                        Else
                            uxErrorProvider.SetError(uxtxtDocumento, "El Nº de la Tarjeta de Residencia no es válido.")
                            Validacion = False
                        End If
                End Select
            End If

            ' This runs after the document checks and can overwrite the clear done above on the
            ' type combo. A missing type therefore always shows this message.
            If uxcmbTipoDocumento.SelectedValue Is Nothing Then
                uxErrorProvider.SetError(uxcmbTipoDocumento, "Debe escoger un tipo de documento")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxcmbTipoDocumento, String.Empty)
            End If

            If String.IsNullOrEmpty(uxtxtNombre.Text.Trim) Then
                uxErrorProvider.SetError(uxtxtNombre, "Por favor, introduzca un nombre.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxtxtNombre, String.Empty)
            End If

            If String.IsNullOrEmpty(uxtxtApellido1.Text.Trim) Then
                uxErrorProvider.SetError(uxtxtApellido1, "Por favor, introduzca el primer apellido.")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxtxtApellido1, String.Empty)
            End If

            ' For example, a birth date 15 years before today plus 16 years lands after today, so
            ' a suggestion is shown. The check does not block the save.
            If uxpckFechaNacimiento.Value.AddYears(16) > Today Then
                uxErrorProviderSugerencias.SetError(uxpckFechaNacimiento, "La fecha de nacimiento parece demasiado reciente. ¿Es correcta?")
                uxErrorProviderSugerencias.Tag = 1
            Else
                uxErrorProviderSugerencias.SetError(uxpckFechaNacimiento, String.Empty)
            End If

            ' An entered NUSS must be exactly 11 or 12 digits, otherwise a suggestion is shown.
            ' Only this format is tested here. An empty NUSS is accepted.
            If uxtxtNuss.Text.Trim.Length > 0 And Not Regex.IsMatch(uxtxtNuss.Text.Trim, "^[0-9]{11,12}$") Then
                uxErrorProviderSugerencias.SetError(uxtxtNuss, "El dígito de control del número de la seguridad social no es correcto")
                uxErrorProviderSugerencias.Tag = 1
            Else
                uxErrorProviderSugerencias.SetError(uxtxtNuss, String.Empty)
            End If

            ' The postal code is checked only when it is filled and a province is selected.
            ' Otherwise any earlier suggestion on it is cleared.
            If (Not uxtxtCp.Text.Trim = String.Empty) And _
               (Not uxcmbProvincia.SelectedValue Is System.DBNull.Value) And _
               (Not uxcmbProvincia.SelectedValue Is Nothing) Then
                If Not IsNumeric(uxtxtCp.Text.Trim) Then
                    uxErrorProviderSugerencias.SetError(uxtxtCp, "El código postal no es válido ")
                    uxErrorProviderSugerencias.Tag = 1
                Else
                    uxErrorProviderSugerencias.SetError(uxtxtCp, String.Empty)
                    'comprobamos que se corresponde con la provincia
                    If Not Recursos.Comun.Datos.RegExp.ValidarCodigoPostalPorProvincia(uxtxtCp.Text, uxcmbProvincia.SelectedValue, "up_fe_Provincias_Select", "@IdProvincia", "Codigo") Then
                        uxErrorProviderSugerencias.SetError(uxtxtCp, "El código postal no concuerda con la provincia")
                        uxErrorProviderSugerencias.Tag = 1
                    End If
                End If
            Else
                uxErrorProviderSugerencias.SetError(uxtxtCp, String.Empty)
            End If

            ' Only a non-empty email is tested. It needs a local part, then one or more
            ' dot-terminated labels after '@', then a 2 to 7 character ending. A mismatch is only
            ' a suggestion.
            If uxtxtEmail.Text.Trim.Length > 0 And Not Regex.IsMatch(uxtxtEmail.Text.Trim, "^[\w._%-]+@(?:[\w_-]+\.)+[\w_%-]{2,7}$") Then
                uxErrorProviderSugerencias.SetError(uxtxtEmail, "El correo electrónico no parece correcto")
                uxErrorProviderSugerencias.Tag = 1
            Else
                uxErrorProviderSugerencias.SetError(uxtxtEmail, String.Empty)
            End If

            ' A non-numeric phone is a hard error. A numeric phone that is not 8 or 9 digits is
            ' only a suggestion. For example, "1234" passes IsNumeric but triggers the suggestion.
            If uxtxtTelefono.Text.Trim.Length > 0 Then
                If Not IsNumeric(uxtxtTelefono.Text.Trim) Then
                    uxErrorProvider.SetError(uxtxtTelefono, "El teléfono no es válido")
                    Validacion = False
                Else
                    uxErrorProvider.SetError(uxtxtTelefono, String.Empty)
                    If Not Regex.IsMatch(uxtxtTelefono.Text.Trim, "^\d{8,9}$") Then
                        uxErrorProviderSugerencias.SetError(uxtxtTelefono, "El teléfono fijo no parece correcto")
                        uxErrorProviderSugerencias.Tag = 1
                    Else
                        uxErrorProviderSugerencias.SetError(uxtxtTelefono, String.Empty)
                    End If
                End If
            Else
                uxErrorProvider.SetError(uxtxtTelefono, String.Empty)
                uxErrorProviderSugerencias.SetError(uxtxtTelefono, String.Empty)
            End If

            ' The mobile must be 9 digits starting with 6 or 7. For example, "512345678" is
            ' numeric and saves, but gets a suggestion.
            If uxtxtMovil.Text.Trim.Length > 0 Then
                If Not IsNumeric(uxtxtMovil.Text.Trim) Then
                    uxErrorProvider.SetError(uxtxtMovil, "El teléfono móvil no es válido")
                    Validacion = False
                Else
                    uxErrorProvider.SetError(uxtxtMovil, String.Empty)
                    If Not Regex.IsMatch(uxtxtMovil.Text.Trim, "^[6-7]\d{8}$") Then
                        uxErrorProviderSugerencias.SetError(uxtxtMovil, "El teléfono móvil no parece correcto")
                        uxErrorProviderSugerencias.Tag = 1
                    Else
                        uxErrorProviderSugerencias.SetError(uxtxtMovil, String.Empty)
                    End If
                End If
            Else
                uxErrorProvider.SetError(uxtxtMovil, String.Empty)
                uxErrorProviderSugerencias.SetError(uxtxtMovil, String.Empty)
            End If

            ' The picker texts are parsed and compared with the cached course bounds. The end date
            ' is checked only when the start date passes. A start after the end marks both
            ' pickers.
            If CDate(uxpckFechaInicio.Text.Trim) < dtFechaInicioCurso Then
                uxErrorProvider.SetError(uxpckFechaInicio, "La fecha de inicio del docente es anterior a '" & dtFechaInicioCurso & "' que es la fecha de inicio del curso")
                Validacion = False
            Else
                uxErrorProvider.SetError(uxpckFechaInicio, String.Empty)
                ' The end error is cleared here so a previous failure does not stick once the
                ' start date passes.
                uxErrorProvider.SetError(uxpckFechaFin, String.Empty)
                If CDate(uxpckFechaFin.Text.Trim) > dtFechaFinCurso Then
                    uxErrorProvider.SetError(uxpckFechaFin, "La fecha de fin del docente es posterior a '" & dtFechaFinCurso & "' que es la fecha de final del curso")
                    Validacion = False
                ElseIf CDate(uxpckFechaInicio.Text.Trim) > CDate(uxpckFechaFin.Text.Trim) Then
                    uxErrorProvider.SetError(uxpckFechaInicio, "La fecha de inicio del docente es posterior a su fecha de fin")
                    uxErrorProvider.SetError(uxpckFechaFin, "La fecha de fin del docente es anterior a su fecha de inicio")
                    Validacion = False
                End If
            End If

            If uxNumericUpDownHorasDocente.Text.Trim.Length > 0 Then
                If Not IsNumeric(uxNumericUpDownHorasDocente.Text) Then
                    uxErrorProvider.SetError(uxNumericUpDownHorasDocente, "Las horas del Docente no son válidas, el valor debe ser numérico")
                    Validacion = False
                Else
                    uxErrorProvider.SetError(uxNumericUpDownHorasDocente, String.Empty)
                    ' For example, course hours 40 and teacher hours 50 is a hard error. If the
                    ' course-hours box is empty, CInt throws and the catch makes the validation
                    ' fail.
                    If CInt(uxNumericUpDownHorasDocente.Text.Trim) > CInt(uxtxtHorasCurso.Text.Trim) Then
                        uxErrorProvider.SetError(uxNumericUpDownHorasDocente, "Las horas asignadas al Docente no pueden superar las Horas de Duración del Curso")
                        Validacion = False
                    End If
                End If
            Else
                uxErrorProvider.SetError(uxNumericUpDownHorasDocente, String.Empty)
            End If

            ' An entered bank entity must be numeric, at least 4 characters long and not all
            ' zeros. For example, "0000" passes the first test but fails the zero check.
            If uxtxtCccEntidadClienteEntidad.Text.Trim <> String.Empty Then
                If Not uxtxtCccEntidadClienteEntidad.Text.Trim.Length >= 4 _
                Or Not IsNumeric(uxtxtCccEntidadClienteEntidad.Text.Trim) Then
                    uxErrorProvider.SetError(uxtxtCccEntidadClienteEntidad, "Debe introducir correctamente el identificador de la entidad bancaria")
                    Validacion = False
                Else
                    uxErrorProvider.SetError(uxtxtCccEntidadClienteEntidad, String.Empty)
                    If CInt(uxtxtCccEntidadClienteEntidad.Text.Trim) = 0 Then
                        uxErrorProvider.SetError(uxtxtCccEntidadClienteEntidad, "Debe introducir correctamente el identificador de la entidad bancaria")
                        Validacion = False
                    Else
                        uxErrorProvider.SetError(uxtxtCccEntidadClienteEntidad, String.Empty)
                    End If
                End If
            End If
            ' An entered office must be numeric and at least 4 characters long.
            If uxtxtCccEntidadClienteOficina.Text.Trim <> String.Empty Then
                If Not uxtxtCccEntidadClienteOficina.Text.Trim.Length >= 4 _
                 Or Not IsNumeric(uxtxtCccEntidadClienteOficina.Text.Trim) Then
                    uxErrorProvider.SetError(uxtxtCccEntidadClienteOficina, "Debe introducir correctamente el identificador de la oficina")
                    Validacion = False
                Else
                    uxErrorProvider.SetError(uxtxtCccEntidadClienteOficina, String.Empty)
                End If
            End If
            ' An entered account number must be numeric and at least 10 characters long.
            If uxtxtCccEntidadClienteNumeroCuenta.Text.Trim <> String.Empty Then
                If Not uxtxtCccEntidadClienteNumeroCuenta.Text.Trim.Length >= 10 _
                Or Not IsNumeric(uxtxtCccEntidadClienteNumeroCuenta.Text.Trim) Then
                    uxErrorProvider.SetError(uxtxtCccEntidadClienteNumeroCuenta, "Debe introducir correctamente el número de cuenta")
                    Validacion = False
                Else
                    uxErrorProvider.SetError(uxtxtCccEntidadClienteNumeroCuenta, String.Empty)
                End If
            End If
            ' When all four bank parts are numeric, the control digits are first checked against
            ' the other three, and only then for length. If another part is not numeric, the
            ' control digits are only checked for being numeric.
            If uxtxtCccEntidadClienteDigitosControl.Text.Trim <> String.Empty Then
                If IsNumeric(uxtxtCccEntidadClienteEntidad.Text.Trim) _
                And IsNumeric(uxtxtCccEntidadClienteOficina.Text.Trim) _
                And IsNumeric(uxtxtCccEntidadClienteDigitosControl.Text.Trim) _
                And IsNumeric(uxtxtCccEntidadClienteNumeroCuenta.Text.Trim) Then
                    If Not Recursos.Comun.Datos.RegExp.ValidarDCCuentaBancaria(uxtxtCccEntidadClienteEntidad.Text.Trim, uxtxtCccEntidadClienteOficina.Text.Trim, uxtxtCccEntidadClienteDigitosControl.Text.Trim, uxtxtCccEntidadClienteNumeroCuenta.Text.Trim) Then
                        uxErrorProvider.SetError(uxtxtCccEntidadClienteDigitosControl, "Los dígitos de control no son válidos para la entidad, oficina y número de cuenta introducidos.")
                        Validacion = False
                    Else
                        uxErrorProvider.SetError(uxtxtCccEntidadClienteDigitosControl, String.Empty)
                        If Not uxtxtCccEntidadClienteDigitosControl.Text.Trim.Length >= 2 _
                        Or Not IsNumeric(uxtxtCccEntidadClienteDigitosControl.Text.Trim) Then
                            uxErrorProvider.SetError(uxtxtCccEntidadClienteDigitosControl, "Debe introducir correctamente los dígitos de control")
                            Validacion = False
                        Else
                            uxErrorProvider.SetError(uxtxtCccEntidadClienteDigitosControl, String.Empty)
                        End If
                    End If
                ElseIf Not IsNumeric(uxtxtCccEntidadClienteDigitosControl.Text.Trim) Then
                    uxErrorProvider.SetError(uxtxtCccEntidadClienteDigitosControl, "Debe introducir correctamente los dígitos de control")
                    Validacion = False
                End If
            End If

            ' Bank data is all-or-nothing: either every part is empty or every part is filled. For
            ' example, entity and office without an account number puts the error on the group
            ' box.
            If (uxtxtCccEntidadClienteEntidad.Text.Trim = String.Empty _
                AndAlso uxtxtCccEntidadClienteOficina.Text.Trim = String.Empty _
                AndAlso uxtxtCccEntidadClienteNumeroCuenta.Text.Trim = String.Empty _
                AndAlso uxtxtCccEntidadClienteDigitosControl.Text.Trim = String.Empty) _
            OrElse (uxtxtCccEntidadClienteEntidad.Text.Trim <> String.Empty _
                AndAlso uxtxtCccEntidadClienteOficina.Text.Trim <> String.Empty _
                AndAlso uxtxtCccEntidadClienteNumeroCuenta.Text.Trim <> String.Empty _
                AndAlso uxtxtCccEntidadClienteDigitosControl.Text.Trim <> String.Empty) Then
                uxErrorProvider.SetError(uxGroupBoxDatosCuentaBancariaEntidadCliente, String.Empty)
            Else
                uxErrorProvider.SetError(uxGroupBoxDatosCuentaBancariaEntidadCliente, "Debe introducir todos los datos de la cuenta bancaria.")
                Validacion = False
            End If
        Catch ex As Exception
            Validacion = False
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Function

    ''' <summary>
    ''' Busca el docente en la base de datos y actualiza los campos del formulario
    ''' </summary>
    ''' <param name="sender">Objeto que lanza el evento</param>
    ''' <param name="e">Argumentos del evento.</param>
    Private Sub uxtxtNif_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles uxtxtDocumento.KeyPress
        ' Enter runs the same lookup as leaving the document box.
        If e.KeyChar = ChrW(Keys.Return) Then
            uxtxtNif_LostFocus(sender, New EventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Looks up the teacher by the selected document type and number, then fills and locks the
    ''' personal fields or clears them for a new teacher.
    ''' </summary>
    Private Sub uxtxtNif_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxtxtDocumento.LostFocus
        Dim myParam As New Recursos.Comun.Datos.GestorParametros

        'Buscamos los datos del docente en la base de datos
        If uxtxtDocumento.Text.Trim <> CStr(uxtxtDocumento.Tag) Then
            ' Tag remembers the last number searched, so losing focus again with the same text
            ' neither queries again nor overwrites edits. Because CStr(Nothing) is "", an empty
            ' box is not searched at first.
            uxtxtDocumento.Tag = uxtxtDocumento.Text.Trim
            myParam.Add("@TipoDocumento", uxcmbTipoDocumento.SelectedValue)
            myParam.Add("@Documento", uxtxtDocumento.Text.Trim)
            ' This replaces myDataTableDocentes. A search with no result leaves it empty, so the
            ' save will insert a new teacher.
            myDataTableDocentes = Recursos.Comun.Datos.Select("up_fe_Docentes_Select", myParam)

            If myDataTableDocentes.Rows.Count > 0 Then
                Dim myDataRow As DataRow
                myDataRow = myDataTableDocentes.Rows(0)
                Recursos.Comun.ControlUX.PonerValor(myDataRow.Item("Nuss"), uxtxtNuss)
                Recursos.Comun.ControlUX.PonerValor(myDataRow.Item("Nombre"), uxtxtNombre)
                Recursos.Comun.ControlUX.PonerValor(myDataRow.Item("Apellido1"), uxtxtApellido1)
                Recursos.Comun.ControlUX.PonerValor(myDataRow.Item("Apellido2"), uxtxtApellido2)
                Recursos.Comun.ControlUX.PonerValor(myDataRow.Item("FechaNacimiento"), uxpckFechaNacimiento)
                Recursos.Comun.ControlUX.PonerValor(myDataRow.Item("TipoDocumento"), uxcmbTipoDocumento)
                Recursos.Comun.ControlUX.PonerValor(myDataRow.Item("Cp"), uxtxtCp)
                Recursos.Comun.ControlUX.PonerValor(myDataRow.Item("Poblacion"), uxtxtPoblacion)
                Recursos.Comun.ControlUX.PonerValor(myDataRow.Item("IdProvincia"), uxcmbProvincia)
                Recursos.Comun.ControlUX.PonerValor(myDataRow.Item("Direccion"), uxtxtDireccion)
                Recursos.Comun.ControlUX.PonerValor(myDataRow.Item("Email"), uxtxtEmail)
                Recursos.Comun.ControlUX.PonerValor(myDataRow.Item("Telefono"), uxtxtTelefono)
                Recursos.Comun.ControlUX.PonerValor(myDataRow.Item("Movil"), uxtxtMovil)

                ' The found teacher's key is kept, although the save reads the key again from the
                ' table.
                iIdDocente = myDataRow.Item("IdDocente")
                myDataRow = Nothing

                ' The personal fields are locked because the save does not update an existing
                ' teacher's record.
                uxtxtNuss.Enabled = False
                uxtxtNombre.Enabled = False
                uxtxtApellido1.Enabled = False
                uxtxtApellido2.Enabled = False
                uxpckFechaNacimiento.Enabled = False
                uxtxtCp.Focus()
            Else
                ' With no match, the personal and contact fields are cleared and the birth date
                ' resets to Today. Country and document type are kept.
                Recursos.Comun.ControlUX.PonerValor(String.Empty, uxtxtNuss)
                Recursos.Comun.ControlUX.PonerValor(String.Empty, uxtxtNombre)
                Recursos.Comun.ControlUX.PonerValor(String.Empty, uxtxtApellido1)
                Recursos.Comun.ControlUX.PonerValor(String.Empty, uxtxtApellido2)
                Recursos.Comun.ControlUX.PonerValor(String.Empty, uxtxtCp)
                Recursos.Comun.ControlUX.PonerValor(String.Empty, uxtxtPoblacion)
                Recursos.Comun.ControlUX.PonerValor(String.Empty, uxtxtDireccion)
                Recursos.Comun.ControlUX.PonerValor(String.Empty, uxtxtEmail)
                Recursos.Comun.ControlUX.PonerValor(String.Empty, uxtxtTelefono)
                Recursos.Comun.ControlUX.PonerValor(String.Empty, uxtxtMovil)
                Recursos.Comun.ControlUX.PonerValor(Today, uxpckFechaNacimiento)

                ' The fields are unlocked so the new teacher's data can be typed, starting at the
                ' NUSS box.
                uxtxtNuss.Enabled = True
                uxtxtNombre.Enabled = True
                uxtxtApellido1.Enabled = True
                uxtxtApellido2.Enabled = True
                uxpckFechaNacimiento.Enabled = True
                uxtxtNuss.Focus()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Evento cuando cambia el tipo de contrato: si es laboral se muestra el 'Tipo laboral'
    ''' </summary>
    ''' <param name="sender">Objeto que lanza el evento</param>
    ''' <param name="e">Argumentos del evento.</param>
    Private Sub uxcmbTipoContrato_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxcmbTipoContrato.SelectedIndexChanged
        ' 62: tipo de contrato laboral
        If (CInt(Recursos.Comun.Datos.IsNullOrNothing(uxcmbTipoContrato.SelectedValue, 0)) = 62) Then
            ' The labour-type label and combo are shown only for contract type 62. The save writes
            ' IdTipoLaboral under the same condition.
            uxlblTipoLaboral.Visible = True
            uxcmbTipoLaboral.Visible = True
        Else
            uxlblTipoLaboral.Visible = False
            uxcmbTipoLaboral.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Evento cuando se teclea o se borra un carácter del campo del código postal
    ''' </summary>
    ''' <param name="sender">Objeto que lanza el evento</param>
    ''' <param name="e">Argumentos del evento.</param>
    Private Sub uxtxtCp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxtxtCp.TextChanged
        ' Every change to the postal code may reselect the province.
        PonerProvincia()
    End Sub

    ''' <summary>
    ''' Evento cuando se cambia de país, si es España se mostrará el combo de provincias
    ''' </summary>
    ''' <param name="sender">Objeto que lanza el evento</param>
    ''' <param name="e">Argumentos del evento.</param>
    Private Sub uxcmbPais_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxcmbPais.SelectedIndexChanged
        ' The country is read from the combo's current data row, which may be Nothing when no row
        ' is selected.
        Dim myDataRow As DataRow = Recursos.Comun.ControlUX.CogeRegistroActual(uxcmbPais)
        If myDataRow IsNot Nothing AndAlso CInt(Recursos.Comun.Datos.IsNull(myDataRow.Item("IdPais"), 0)) = RecursosFE.ComunFE.Datos.Paises.Espana Then ' 60 corresponde a España
            uxlblProvincia.Visible = True
            uxcmbProvincia.Visible = True
            ' Switching to Spain selects the first province. Any other country hides the combo and
            ' clears its selection.
            uxcmbProvincia.SelectedIndex = 0
        Else
            uxlblProvincia.Visible = False
            uxcmbProvincia.Visible = False
            uxcmbProvincia.SelectedIndex = -1
        End If
        ' Runs the postal code match again so the province follows a code that was already typed.
        PonerProvincia()
    End Sub

    ''' <summary>
    ''' Si es español busca la provincia basándose en los dos primeros dígitos del código postal
    ''' </summary>
    Private Sub PonerProvincia()
        ' Acts only for Spain and a 5-digit code whose first two digits are not "00". For example,
        ' "08001" passes and gives IdProvincia 8, while "00123" is ignored.
        If uxtxtCp.Text.Length > 1 AndAlso CInt(Recursos.Comun.Datos.IsNull(uxcmbPais.SelectedValue, 0)) = RecursosFE.ComunFE.Datos.Paises.Espana AndAlso Regex.IsMatch(uxtxtCp.Text, "^([1-9]{2}|[0-9][1-9]|[1-9][0-9])[0-9]{3}$") Then
            Dim IdProvincia As Integer
            If uxtxtCp.Text.Length = 4 Then
                IdProvincia = uxtxtCp.Text.Substring(0, 1)
            ElseIf uxtxtCp.Text.Length = 5 Then
                IdProvincia = uxtxtCp.Text.Substring(0, 2)
            End If
            ' The province is selected only when the combo is enabled and its data source contains
            ' a row with that IdProvincia, so unknown prefixes leave the selection alone.
            If uxcmbProvincia.Enabled Then
                Dim dt As DataTable = uxcmbProvincia.DataSource
                If Recursos.Comun.Datos.CompruebaValorRegistro(dt, "IdProvincia", IdProvincia) IsNot Nothing Then
                    uxcmbProvincia.SelectedValue = IdProvincia
                End If
            End If
        End If
    End Sub

#End Region 'Formulario

#Region "Métodos"

    ''' <summary>
    ''' Comprueba si un docente está ya añadido a ese curso
    ''' </summary>
    ''' <param name="documento">Número de documento</param>
    ''' <param name="tipoDocumento">Tipo de documento (0. NIF. 1. Pasaporte. 2. Tarjeta de Residencia)</param>
    ''' <returns>Devuelve un valor lógico:<br/>
    ''' verdadero: El docente está ya asignado al curso.<br/>
    ''' falso: El docente no está asignado al curso.
    ''' </returns>
    Private Function ExisteDocenteEnCurso(ByVal documento As String, ByVal tipoDocumento As Integer) As Boolean
        ' Returns True when the course already has an assignment for this document type and
        ' number.
        Dim myDT As DataTable
        Dim param As New Recursos.Comun.Datos.GestorParametros
        Try
            param = New Recursos.Comun.Datos.GestorParametros
            param.Add("@TipoDocumento", tipoDocumento)
            param.Add("@Documento", documento)
            param.Add("@IdCurso", iIdCurso)
            ' The query filters by document type, document number and course, so any returned row
            ' means a duplicate.
            myDT = Recursos.Comun.Datos.Select("up_fe_CursosDocentes_Select", param)

            If myDT.Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            ' After an exception is logged, the function returns False by default, so a failed
            ' lookup does not stop the save.
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Function

#End Region 'Métodos

End Class
