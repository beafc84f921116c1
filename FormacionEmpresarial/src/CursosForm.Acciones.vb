' Runs the toolbar actions of the course search form. Most actions read the selected grid row with
' CogeRegistroActual, show a message and stop when nothing is selected, and otherwise open a child
' MDI form under GLOBAL_FormularioPrincipalInstancia for that course. Edit, view and print forms
' add their ids to ColeccionIds, and Eliminar checks AvisoEnUso before deleting. Save and close
' events from the child forms return through the FinGuardado and FormClosed handlers wired here.
' Eliminar updates the database through Datos and then removes the row from myDataTable without
' running the query again.
Imports Recursos.Comun.Threads
Imports Recursos.Comun
Imports Recursos.Comun.ControlUX
Imports Recursos.Declaraciones

Partial Public Class CursosForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda

#Region "Propiedades"

    ''' <summary>
    ''' Stores the value in iModo without any checks.
    ''' </summary>
    Public Property Modo() As CursosForm.ModoFormulario
        Get
            Return iModo
        End Get
        Set(ByVal value As CursosForm.ModoFormulario)
            iModo = value
        End Set
    End Property

    ''' <summary>
    ''' Stores the value in iIdCurso without any checks.
    ''' </summary>
    Public Property IdCurso() As Integer
        Get
            Return iIdCurso
        End Get
        Set(ByVal value As Integer)
            iIdCurso = value
        End Set
    End Property

    ''' <summary>
    ''' Stores the value in iIdCliente without any checks.
    ''' </summary>
    Public Property IdCliente() As Integer
        Get
            Return iIdCliente
        End Get
        Set(ByVal value As Integer)
            iIdCliente = value
        End Set
    End Property

#End Region

#Region "Declaraciones"


    ''' <summary>
    ''' Declared WithEvents but not used by any method in this part of the class.
    ''' </summary>
    Private WithEvents myThreadConsulta As ThreadConsulta
    ''' <summary>
    ''' Holds only the edit form opened most recently. Each Nuevo, Ver or Modificar call overwrites
    ''' it. Its handlers are attached with AddHandler on each new instance, not through Handles
    ''' clauses.
    ''' </summary>
    Private WithEvents myModiForm As CursosModiForm

#End Region

#Region "EventosControles"

    ''' <summary>
    ''' Opens an empty edit form. Id 0 marks a new record, so nothing is added to ColeccionIds. Its
    ''' FinGuardado goes to the "new" handler, while Modificar uses the "modify" handler.
    ''' </summary>
    Private Sub Nuevo(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            myModiForm = New CursosModiForm
            AddHandler myModiForm.FinGuardado, AddressOf ModiForm_FinGuardado_Nuevo
            AddHandler myModiForm.FormClosed, AddressOf ModiForm_FormClosed
            myModiForm.Id = 0
            ' A new course always starts with the Producto_Latam product type.
            myModiForm.IdTipoProducto = RecursosFE.ComunFE.Datos.eTipoProducto.Producto_Latam
            myModiForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
            myModiForm.Show()
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the edit form read-only through ModoVer. It attaches no FinGuardado handler, so a form
    ''' opened this way sends no save event back.
    ''' </summary>
    Private Sub Ver(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim Drv = CogeRegistroActual(uxgrd)
            If Drv Is Nothing Then
                MsgBox("Seleccione un registro.", vbInformation, "Ver")
                Exit Sub
            End If
            myModiForm = New CursosModiForm
            AddHandler myModiForm.FormClosed, AddressOf ModiForm_FormClosed
            myModiForm.Id = Drv(NombreIdRegistro)
            myModiForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
            myModiForm.ModoVer = True
            ' Records the id as open, so AvisoEnUso can block Eliminar on this record while the
            ' form is shown.
            ColeccionIds.Add(myModiForm.Id)
            myModiForm.Show()

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Works like Ver but leaves the form editable, and sends its save event to
    ''' ModiForm_FinGuardado_Modi.
    ''' </summary>
    Private Sub Modificar(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim Drv = CogeRegistroActual(uxgrd)
            If Drv Is Nothing Then
                MsgBox("Seleccione un registro.", vbInformation, "Modificación")
                Exit Sub
            End If
            myModiForm = New CursosModiForm
            AddHandler myModiForm.FinGuardado, AddressOf ModiForm_FinGuardado_Modi
            AddHandler myModiForm.FormClosed, AddressOf ModiForm_FormClosed
            myModiForm.Id = Drv(NombreIdRegistro)
            myModiForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
            ColeccionIds.Add(myModiForm.Id)
            myModiForm.Show()

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Runs these steps in order: selection check, in-use check, timetable lookup, optional
    ''' timetable prompt, final confirmation, then the deletes. Cancelling at any prompt returns
    ''' before anything is written.
    ''' </summary>
    Private Sub Eliminar(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            Dim Drv = CogeRegistroActual(uxgrd)
            If Drv Is Nothing Then
                MsgBox("Seleccione un registro.", vbInformation, "Eliminar")
                Exit Sub
            End If

            'Miramos si está siendo editado o está abierto algun formulario
            If AvisoEnUso("No se puede eliminar el registro seleccionado porque se está visualizando.", Drv) Then Exit Sub

            ' Loads the course's timetable rows to decide whether the extra prompt is needed. A
            ' Nothing table or a table with zero rows skips it.
            Dim tablaHorarios As DataTable = Datos.Select("up_fe_CursosHorarios_Select", "@IdCurso", Drv(NombreIdRegistro))
            Dim borrarHorario As Boolean = False
            If Not tablaHorarios Is Nothing Then
                If tablaHorarios.Rows.Count > 0 Then
                    If MsgBoxResult.Yes = MsgBox("Este curso tiene horario introducido, ¿desea eliminar el horario para poder eliminar el curso?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Atención") Then
                        ' The timetable delete waits for the final confirmation below.
                        ' Declining that confirmation leaves the timetable in place.
                        borrarHorario = True
                    Else
                        ' Refusing to remove the timetable cancels the whole deletion, because the
                        ' message says the course cannot be deleted while its timetable remains.
                        Exit Sub
                    End If
                End If
            End If

            If MsgBoxResult.Yes = MsgBox("¿Confirma la eliminación del registro?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Confirmación") Then
                Cursor = Cursors.WaitCursor

                ' Deletes the timetable before the course, matching the message that the timetable
                ' must go first for the course to be deleted.
                If borrarHorario Then Datos.Execute("up_fe_CursosHorarios_Delete", "@IdCurso", Drv(NombreIdRegistro))

                ' This call passes the id as a string through CStr, while the timetable calls pass
                ' the raw field value.
                Datos.Execute(ProcDelete, NombreId, CStr(Drv(NombreIdRegistro)))

                ' Deletes the grid row and accepts the change at once, so the row leaves
                ' myDataTable without another query and is not left pending as a deletion.
                Drv.Delete()
                myDataTable.AcceptChanges()

                ' Updates the record count after the row is removed.
                ActualizaContador()
                Cursor = Cursors.Default
            End If

        Catch ex As Exception
            ' Resets the cursor here too, because an exception between the two cursor assignments
            ' above would otherwise leave the wait cursor on.
            Cursor = Cursors.Default
            ControlErrores.Log(ex, Me)
        End Try

    End Sub

    Private Sub Salir(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Filtrar(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AlternarFiltros(uxGroupBoxFiltros, uxgrd, Nothing)
    End Sub

    ''' <summary>
    ''' Runs the query first, then applies the filters, so the filters act on the fresh results.
    ''' </summary>
    Private Sub Buscar(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'primero consulta
        Busqueda()

        'luego filtra
        If uxGroupBoxFiltros.Visible And TypeName(sender) = "ToolStripButton" Then Filtrar(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' Opens the students and teachers form for the selected course in its default Modo.
    ''' </summary>
    Private Sub VerAlumnosYDocentes(sender As Object, e As EventArgs)

        Try
            Dim myForm As New CursosAlumnosDocentesForm

            Dim drv As DataRow = CogeRegistroActual(uxgrd)
            If drv Is Nothing Then
                MsgBox("Por favor seleccione un curso.", MsgBoxStyle.Information, "Atención")
                Exit Sub
            Else
                myForm.IdCurso = drv("IdCurso")
                myForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
                myForm.Show()
            End If

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the same form as VerAlumnosYDocentes, but in Documentacion mode.
    ''' </summary>
    Private Sub VerDocumentacion(sender As Object, e As EventArgs)

        Try
            Dim myForm As New CursosAlumnosDocentesForm


            Dim drv As DataRow = CogeRegistroActual(uxgrd)
            If drv Is Nothing Then
                MsgBox("Por favor seleccione un curso.", MsgBoxStyle.Information, "Atención")
                Exit Sub
            Else

                myForm.IdCurso = drv("IdCurso")
                myForm.Modo = CursosAlumnosDocentesForm.ModoFormulario.Documentacion
                myForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
                myForm.Show()
            End If

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub VerHorario(sender As Object, e As EventArgs)

        Try
            Dim myForm As New CursosHorarioForm
            Dim drv As DataRow = CogeRegistroActual(uxgrd)
            If drv Is Nothing Then
                MsgBox("Por favor seleccione un curso.", MsgBoxStyle.Information, "Atención")
                Exit Sub
            Else
                ' Opens the timetable only when both dates are non-null. If either one is DBNull,
                ' the else branch explains that both are required.
                If Not (drv("FechaInicio") Is DBNull.Value) And Not (drv("FechaFin") Is DBNull.Value) Then
                    myForm.Id = drv("IdCurso")
                    myForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
                    myForm.Show()

                Else
                    MsgBox("Para poder modificar o ver el horario debe asignar a este curso una fecha de inicio y de fin.", MsgBoxStyle.Information, "Atención")
                End If
            End If

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub VerHorarioDistancia(sender As Object, e As EventArgs)

        Try
            Dim myForm As New CursosHorarioDistanciaForm
            Dim drv As DataRow = CogeRegistroActual(uxgrd)
            If drv Is Nothing Then
                MsgBox("Por favor seleccione un curso.", MsgBoxStyle.Information, "Atención")
                Exit Sub
            Else
                ' This stops the user when either date is null. Like VerHorario, it requires
                ' both dates.
                If drv("FechaInicio") Is DBNull.Value Or drv("FechaFin") Is DBNull.Value Then
                    MsgBox("Para poder modificar o ver el horario debe asignar a este curso una fecha de inicio y de fin.", MsgBoxStyle.Information, "Atención")
                    Exit Sub
                End If

                ' And binds tighter than Or, so this reads ADistancia Or (Mixta And HorasDistancia
                ' > 0). For example, a distance course with 0 distance hours opens, but a mixed
                ' course with 0 hours is refused. Or and And evaluate both sides, so all three
                ' conversions run for every row.
                If CInt(drv("IdTipoModalidad")) = RecursosFE.ComunFE.Datos.eTipoModalidad.ADistancia Or CInt(drv("IdTipoModalidad")) = RecursosFE.ComunFE.Datos.eTipoModalidad.Mixta And CDec(drv("HorasDistancia")) > 0 Then

                    myForm.Id = drv("IdCurso")
                    myForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
                    myForm.Show()

                Else
                    MsgBox("Debe seleccionar un curso de modalidad a distancia o mixto con distancia.", MsgBoxStyle.Information, "Atención")
                End If

            End If

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

#Region "Imprimir"
    ''' <summary>
    ''' Creates the form before the Try block, so the selection check can exit after the form has
    ''' been built without showing it.
    ''' </summary>
    Private Sub ImprimirDocumentos(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myForm As New ImpresionDocumentosCursosModiForm
        Try
            Dim drv As DataRow = CogeRegistroActual(uxgrd)
            If drv Is Nothing Then
                MsgBox("Seleccione un registro.", vbInformation, "Información")
                Exit Sub
            Else
                AddHandler myForm.FinGuardado, AddressOf ModiForm_FinGuardado_Modi_FechaEntrega
                AddHandler myForm.FormClosed, AddressOf ModiForm_FormClosed
                myForm.Text = "Impresión / envío de documentos"
                ' EsDiploma 0 selects general documents. ImprimirDiplomas sets 1 on the same form
                ' class.
                myForm.EsDiploma = 0
                myForm.IdCurso = drv("IdCurso")
                myForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
                ' Id and IdCurso both hold the course id. Here ColeccionIds.Add also receives the
                ' form's Name as a second argument, unlike the one-argument calls in Ver and
                ' Modificar.
                myForm.Id = drv("IdCurso")
                ColeccionIds.Add(myForm.Id, myForm.Name)
                myForm.Show()
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try


    End Sub

    ''' <summary>
    ''' Same as ImprimirDocumentos except for the title and EsDiploma = 1. Both send FinGuardado to
    ''' the delivery-date handler.
    ''' </summary>
    Private Sub ImprimirDiplomas(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myForm As New ImpresionDocumentosCursosModiForm
        Try
            Dim drv As DataRow = CogeRegistroActual(uxgrd)
            If drv Is Nothing Then
                MsgBox("Seleccione un registro.", vbInformation, "Información")
                Exit Sub
            Else

                AddHandler myForm.FinGuardado, AddressOf ModiForm_FinGuardado_Modi_FechaEntrega
                AddHandler myForm.FormClosed, AddressOf ModiForm_FormClosed
                myForm.Text = "Impresión / envío de diplomas"
                myForm.EsDiploma = 1
                myForm.IdCurso = drv("IdCurso")
                myForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
                myForm.Id = drv("IdCurso")
                ColeccionIds.Add(myForm.Id, myForm.Name)
                myForm.Show()
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try

    End Sub

#End Region

#Region "Material y documentación enviados"

    ''' <summary>
    ''' Opens the material shipments form for the selected course. The course id is read from the
    ''' IdCurso column rather than NombreIdRegistro.
    ''' </summary>
    Private Sub VerEnviosMaterial(sender As Object, e As EventArgs)

        Try
            Dim myForm As New EnviosMaterialForm
            Dim drv As DataRow = CogeRegistroActual(uxgrd)
            If drv Is Nothing Then
                MsgBox("Por favor seleccione un curso.", MsgBoxStyle.Information, "Atención")
                Exit Sub
            Else
                myForm.IdCurso = drv("IdCurso")
                myForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
                myForm.Show()
            End If

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try

    End Sub

#End Region

#Region "Inspecciones"

    ''' <summary>
    ''' Opens the inspections form without reading the grid, so it needs no selected course and
    ''' passes no id.
    ''' </summary>
    Private Sub CursosInspecciones(ByVal sender As Object, ByVal e As EventArgs)
        Dim myForm As New CursosInspeccionesForm
        Try
            myForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
            myForm.Show()
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region

#End Region


End Class
