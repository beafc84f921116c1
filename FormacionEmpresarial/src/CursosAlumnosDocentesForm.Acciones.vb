' Provides the action handlers of the course form. They delete student and teacher links, open the
' teacher editor, save the documentation status shown in four grids, change a student's state and
' open file windows for the course or its students. Writes go through stored procedures via
' Execute. Each delete runs on the database before the matching row leaves the local DataTable, so
' the grid never drops a row the server still holds. The fields myCursosAlumnosModiForm and
' myCursosDocentesModiForm hold the last editor opened and are used to block deleting a record
' that is being edited. Guardar clears bCambiosRealizados only after every grid pass has finished.
Imports Recursos
Imports CompartidoFormacionEmpresarial.Modulo
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun
Imports Recursos.Comun.Threads

Partial Public Class CursosAlumnosDocentesForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda
    Implements IFormularioRefrescable

    ''' <summary>
    ''' Needs a selected row in uxgrdAlumnos. It stops early when the open student editor is showing
    ''' the same IdCursoAlumno. Otherwise it asks the server whether documentation is already filled
    ''' in, then asks the user to confirm. Only a Yes answer reaches the database.
    ''' </summary>
    Private Sub EliminarAlumno(sender As Object, e As EventArgs)
        Try
            Dim myRowActual As DataRow = CogeRegistroActual(uxgrdAlumnos)
            If myRowActual Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Modificación")
            Else
                ' The check only runs if a student editor has been opened. A True result from
                ' AvisoEnUso, matched on the IdCursoAlumno column and the editor's Name, aborts
                ' the delete.
                If Not myCursosAlumnosModiForm Is Nothing AndAlso AvisoEnUso("No se puede eliminar el registro seleccionado porque se está visualizando.", myRowActual, "IdCursoAlumno", myCursosAlumnosModiForm.Name) Then
                    Exit Sub
                End If
                ' Only the first column of the returned row is read. A value of 1 puts a warning
                ' before the question, giving "El alumno seleccionado tiene documentación
                ' cubierta. ¿Confirma la eliminación del registro?". Any other value leaves only
                ' the question.
                Dim myDataRowComprobacion As DataRow = SelectRegistro("up_fe_CursosAlumnos_ComprobarDocumentacion", "@IdCursoAlumno", CStr(myRowActual("IdCursoAlumno")))
                Dim sMensaje As String = String.Empty
                If CInt(myDataRowComprobacion(0)) = 1 Then
                    sMensaje = "El alumno seleccionado tiene documentación cubierta. "
                End If
                sMensaje = sMensaje & "¿Confirma la eliminación del registro?"

                If MsgBox(sMensaje, MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Confirmación") = MsgBoxResult.Yes Then
                    Cursor = Cursors.WaitCursor

                    ' The server delete comes first. If it throws, the catch block runs and the
                    ' local row stays in place. Delete followed by AcceptChanges removes the row
                    ' from myDataTableAlumnos outright instead of leaving it marked Deleted.
                    Execute("up_fe_CursosAlumnos_Delete", "@IdCursoAlumno", CStr(myRowActual("IdCursoAlumno")))
                    myRowActual.Delete()
                    myDataTableAlumnos.AcceptChanges()
                    ' Restarts myThreadConsultaEmpresas after a student is removed.
                    ' EliminarDocente has no matching step.
                    Me.myThreadConsultaEmpresas.Ejecuta()

                    Cursor = Cursors.Default
                End If
            End If
        Catch ex As Exception
            ' Resets the cursor here because an exception after WaitCursor was set would skip the
            ' reset inside the Yes branch.
            Cursor = Cursors.Default
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a teacher editor with no Id assigned, so it starts as a new assignment for iIdCurso.
    ''' The field is overwritten on each call, so the in-use check in EliminarDocente only looks at
    ''' the editor opened last. The form is shown non-modally as an MDI child, and this method
    ''' returns at once.
    ''' </summary>
    Private Sub AsignarDocente(sender As Object, e As System.EventArgs)
        Try
            myCursosDocentesModiForm = New CursosDocentesModiForm
            ' The Nuevo handler runs when this editor finishes saving. ModificarDocente attaches
            ' the Modi handler instead, and both share the same FormClosed handler.
            AddHandler myCursosDocentesModiForm.FinGuardado, AddressOf ModiForm_FinGuardado_Nuevo_Docentes
            AddHandler myCursosDocentesModiForm.FormClosed, AddressOf ModiForm_FormClosed
            myCursosDocentesModiForm.IdCurso = Me.iIdCurso
            myCursosDocentesModiForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
            ' Stores the editor's Id under its Name in ColeccionIds. The Name is the same value
            ' the in-use checks pass to AvisoEnUso.
            ColeccionIds.Add(myCursosDocentesModiForm.Id, myCursosDocentesModiForm.Name)
            myCursosDocentesModiForm.Show()
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Works like AsignarDocente, except that the editor receives the IdCursoDocente of the
    ''' selected row. It also fails with a message when no row is selected.
    ''' </summary>
    Private Sub ModificarDocente(sender As Object, e As System.EventArgs)
        Try
            Dim myRowActual As DataRow = CogeRegistroActual(uxgrdDocentes)
            If myRowActual Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Modificación")
            Else
                myCursosDocentesModiForm = New CursosDocentesModiForm
                AddHandler myCursosDocentesModiForm.FinGuardado, AddressOf ModiForm_FinGuardado_Modi_Docentes
                AddHandler myCursosDocentesModiForm.FormClosed, AddressOf ModiForm_FormClosed
                myCursosDocentesModiForm.Id = myRowActual("IdCursoDocente")
                myCursosDocentesModiForm.IdCurso = Me.iIdCurso
                myCursosDocentesModiForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
                ColeccionIds.Add(myCursosDocentesModiForm.Id, myCursosDocentesModiForm.Name)
                myCursosDocentesModiForm.Show()
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as EliminarAlumno, keyed on IdCursoDocente. It has no documentation check
    ''' before the confirmation and no follow-up query afterwards.
    ''' </summary>
    Private Sub EliminarDocente(sender As Object, e As EventArgs)
        Try
            Dim myRowActual As DataRow = CogeRegistroActual(uxgrdDocentes)
            If myRowActual Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Modificación")
            Else
                If Not myCursosDocentesModiForm Is Nothing AndAlso AvisoEnUso("No se puede eliminar el registro seleccionado porque se está visualizando.", myRowActual, "IdCursoDocente", myCursosDocentesModiForm.Name) Then
                    Exit Sub
                End If
                If MsgBox("¿Confirma la eliminación del registro?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Confirmación") = MsgBoxResult.Yes Then
                    Cursor = Cursors.WaitCursor

                    ' Deletes on the server before removing the local row, so a failed call leaves
                    ' myDataTableDocentes unchanged.
                    Execute("up_fe_CursosDocentes_Delete", "@IdCursoDocente", CStr(myRowActual("IdCursoDocente")))
                    myRowActual.Delete()
                    myDataTableDocentes.AcceptChanges()

                    Cursor = Cursors.Default
                End If
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            Log(ex, Me)
        End Try
    End Sub

    Private Sub Salir(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Guardar(sender As Object, e As EventArgs)
        Cursor = Cursors.WaitCursor
        Try
            Dim llamadaGestorParametros As Recursos.Comun.Datos.GestorParametros
            ' Holds the status code: 0 for "No", 1 for "Sí" and 2 for "N.r.". It is reassigned for
            ' every cell before use.
            Dim iEstado As Byte
            Dim iIdCliente As Integer
            Dim iIdCursoAlumno As Integer
            Dim iIdCursoDocente As Integer


            '-------------------
            ' Guarda Documentación Curso
            '-------------------
            For Each myDataGridViewRow As DataGridViewRow In Me.uxgrdCurso.Rows
                For Each myDataGridViewColumn As DataGridViewColumn In Me.uxgrdCurso.Columns
                    ' Only columns with a numeric Tag are documentation columns. ID and text
                    ' columns normally have no such Tag and are skipped.
                    If IsNumeric(myDataGridViewColumn.Tag) Then
                        Dim myDataGridViewCellRecibido As DataGridViewCell = myDataGridViewRow.Cells(myDataGridViewColumn.Index)
                        ' The cell value is converted to String. An empty cell, or any text other
                        ' than the three exact strings below, matches no branch.
                        Dim sValor As String = myDataGridViewCellRecibido.Value
                        If sValor = "No" Then
                            iEstado = 0
                        ElseIf sValor = "Sí" Then
                            iEstado = 1
                        ElseIf sValor = "N.r." Then
                            iEstado = 2
                        Else
                            ' Skips to the next column of the same row, so a cell with no
                            ' recognised status is not sent and its stored value is not touched.
                            Continue For
                        End If
                        ' A new parameter set is built for each cell so parameters from the
                        ' previous call do not carry over. For example, a column with Tag 7
                        ' showing "Sí" sends @IdDocumentacion=7, @IdCurso=iIdCurso and
                        ' @Recibido=1.
                        llamadaGestorParametros = New Datos.GestorParametros
                        llamadaGestorParametros.Add("@IdDocumentacion", CInt(myDataGridViewColumn.Tag))
                        llamadaGestorParametros.Add("@IdCurso", iIdCurso)
                        llamadaGestorParametros.Add("@Recibido", iEstado)
                        Execute("up_fe_DocumentacionRegistro_EstablecerRegistro", llamadaGestorParametros)
                    End If
                Next
            Next

            '-------------------
            ' Guarda Documentación Alumnos
            '-------------------
            For Each myDataGridViewRow As DataGridViewRow In Me.uxgrdAlumnos.Rows
                ' Read once per row from the hidden ID column and reused for every documentation
                ' column in that row.
                iIdCursoAlumno = myDataGridViewRow.Cells("uxColumnIdCursoAlumno").Value
                For Each myDataGridViewColumn As DataGridViewColumn In Me.uxgrdAlumnos.Columns
                    If IsNumeric(myDataGridViewColumn.Tag) Then
                        Dim myDataGridViewCellRecibido As DataGridViewCell = myDataGridViewRow.Cells(myDataGridViewColumn.Index)
                        Dim sValor As String = myDataGridViewCellRecibido.Value
                        If sValor = "No" Then
                            iEstado = 0
                        ElseIf sValor = "Sí" Then
                            iEstado = 1
                        ElseIf sValor = "N.r." Then
                            iEstado = 2
                        Else
                            Continue For
                        End If
                        llamadaGestorParametros = New Datos.GestorParametros
                        llamadaGestorParametros.Add("@IdDocumentacion", CInt(myDataGridViewColumn.Tag))
                        ' Student rows are identified by @IdCursoAlumno in place of @IdCurso. The
                        ' procedure name and the other parameters are the same.
                        llamadaGestorParametros.Add("@IdCursoAlumno", iIdCursoAlumno)
                        llamadaGestorParametros.Add("@Recibido", iEstado)
                        Execute("up_fe_DocumentacionRegistro_EstablecerRegistro", llamadaGestorParametros)
                    End If
                Next
            Next

            '-------------------
            ' Guarda Documentación Docentes
            '-------------------
            For Each myDataGridViewRow As DataGridViewRow In Me.uxgrdDocentes.Rows
                ' The teacher-link ID of each row, reused across that row's documentation columns.
                iIdCursoDocente = myDataGridViewRow.Cells("uxColumnIdCursoDocente").Value
                For Each myDataGridViewColumn As DataGridViewColumn In Me.uxgrdDocentes.Columns
                    If IsNumeric(myDataGridViewColumn.Tag) Then
                        Dim myDataGridViewCellRecibido As DataGridViewCell = myDataGridViewRow.Cells(myDataGridViewColumn.Index)
                        Dim sValor As String = myDataGridViewCellRecibido.Value
                        If sValor = "No" Then
                            iEstado = 0
                        ElseIf sValor = "Sí" Then
                            iEstado = 1
                        ElseIf sValor = "N.r." Then
                            iEstado = 2
                        Else
                            Continue For
                        End If
                        llamadaGestorParametros = New Datos.GestorParametros
                        llamadaGestorParametros.Add("@IdDocumentacion", CInt(myDataGridViewColumn.Tag))
                        ' Teacher rows send @IdCursoDocente as their key.
                        llamadaGestorParametros.Add("@IdCursoDocente", iIdCursoDocente)
                        llamadaGestorParametros.Add("@Recibido", iEstado)
                        Execute("up_fe_DocumentacionRegistro_EstablecerRegistro", llamadaGestorParametros)
                    End If
                Next
            Next

            '-------------------
            ' Guarda Documentación Empresas Participantes
            '-------------------
            For Each myDataGridViewRow As DataGridViewRow In Me.uxgrdEmpresas.Rows
                ' The client ID of each participating company row, from uxColumnIdClienteEmpresa.
                iIdCliente = myDataGridViewRow.Cells("uxColumnIdClienteEmpresa").Value
                For Each myDataGridViewColumn As DataGridViewColumn In Me.uxgrdEmpresas.Columns
                    If IsNumeric(myDataGridViewColumn.Tag) Then
                        Dim myDataGridViewCellRecibido As DataGridViewCell = myDataGridViewRow.Cells(myDataGridViewColumn.Index)
                        Dim sValor As String = myDataGridViewCellRecibido.Value
                        If sValor = "No" Then
                            iEstado = 0
                        ElseIf sValor = "Sí" Then
                            iEstado = 1
                        ElseIf sValor = "N.r." Then
                            iEstado = 2
                        Else
                            Continue For
                        End If
                        llamadaGestorParametros = New Datos.GestorParametros
                        llamadaGestorParametros.Add("@IdDocumentacion", CInt(myDataGridViewColumn.Tag))
                        ' Company rows need two keys: the course ID goes in @IdCursoCliente and
                        ' the company in @IdCliente.
                        llamadaGestorParametros.Add("@IdCursoCliente", iIdCurso)
                        llamadaGestorParametros.Add("@IdCliente", iIdCliente)
                        llamadaGestorParametros.Add("@Recibido", iEstado)
                        Execute("up_fe_DocumentacionRegistro_EstablecerRegistro", llamadaGestorParametros)
                    End If
                Next
            Next
            Cursor = Cursors.Default
            ' Reached only when all four passes finished without an exception. After a failure the
            ' flag keeps its earlier value.
            Me.bCambiosRealizados = False
        Catch ex As Exception
            Cursor = Cursors.Default
            Log(ex, Me)
        End Try
    End Sub

#Region "Gestionar Alumnos"

    ''' <summary>
    ''' Opens the state editor modally for the selected student link. The record is then reloaded
    ''' and its TipoEstadoAlumno is copied into the grid row, whatever the dialog returned.
    ''' </summary>
    Private Sub CambiarEstadoAlumno(sender As Object, e As EventArgs)
        Try
            Dim myEstadoAlumnoModiForm As New EstadoAlumnoModiForm
            Dim myRowActual As DataRow = CogeRegistroActual(Me.uxgrdAlumnos)
            If myRowActual Is Nothing Then
                MsgBox("Por favor, seleccione un alumno.", MsgBoxStyle.Information, "Atención")
            Else
                myEstadoAlumnoModiForm.Id = myRowActual("IdCursoAlumno")
                ' ShowDialog blocks until the editor closes, so the reload below sees whatever it
                ' saved. The form is disposed because modal forms are not disposed on close.
                myEstadoAlumnoModiForm.ShowDialog()
                myEstadoAlumnoModiForm.Dispose()
                ' This local DataTable hides the form field of the same name. Only the first row
                ' of the result is read, so an empty result throws and the error is logged.
                Dim myDataTableAlumnos As DataTable = Datos.Select("up_fe_CursosAlumnos_Select", "@IdCursoAlumno", CInt(myRowActual("IdCursoAlumno")))
                myRowActual("TipoEstadoAlumno") = myDataTableAlumnos.Rows(0)("TipoEstadoAlumno")
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub


#End Region

#Region "Ver Archivos"
    ''' <summary>
    ''' Opens the file manager for course-group owners as a non-modal MDI child. The selected row is
    ''' only checked to exist. The owner ID and name lists come from CreaListaEnteros over the
    ''' IdCurso and CodigoCurso data properties of uxgrdCurso, joined with commas.
    ''' </summary>
    Private Sub VerArchivosCurso(sender As Object, e As System.EventArgs)
        Dim myArchivosForm As New General.ArchivosForm
        Try
            Dim myRowActual As DataRow = CogeRegistroActual(Me.uxgrdCurso)
            If myRowActual Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Modificación")
            Else
                With myArchivosForm
                    .IdTipoPropietario = TiposPropietarios.CursoGrupoPrevencion
                    .CadenaIdsPropietario = Recursos.Comun.ControlUX.CreaListaEnteros(Me.uxgrdCurso, Me.uxColumnIdCurso.DataPropertyName, ",", True)
                    .CadenaNombresPropietario = Recursos.Comun.ControlUX.CreaListaEnteros(Me.uxgrdCurso, Me.uxColumnCodigoCurso.DataPropertyName, ",", True)
                    .ModoGuardado = TipoModoGuardado.Archivos
                    .AsignarDesasignarArchivosVisible = True
                    .AsignarPropietariosVisible = True
                    .MostrarNoAsignados = False
                    .SinFiltros = True
                    .ModoVisor = False
                    .SeleccionarTodo = True
                    .CargarDatosAlIniciar = True
                    .MdiParent = Recursos.Declaraciones.GLOBAL_FormularioPrincipalInstancia
                    .Show()
                End With
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Identical to VerArchivosCurso except that ModoVisor is True.
    ''' </summary>
    Private Sub VerArchivosMiniaturasCurso(sender As System.Object, e As System.EventArgs)
        Dim myArchivosForm As New General.ArchivosForm
        Try
            Dim myRowActual As DataRow = CogeRegistroActual(Me.uxgrdCurso)
            If myRowActual Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Modificación")
            Else
                With myArchivosForm
                    .IdTipoPropietario = TiposPropietarios.CursoGrupoPrevencion
                    .CadenaIdsPropietario = Recursos.Comun.ControlUX.CreaListaEnteros(Me.uxgrdCurso, Me.uxColumnIdCurso.DataPropertyName, ",", True)
                    .CadenaNombresPropietario = Recursos.Comun.ControlUX.CreaListaEnteros(Me.uxgrdCurso, Me.uxColumnCodigoCurso.DataPropertyName, ",", True)
                    .ModoGuardado = TipoModoGuardado.Archivos
                    .AsignarDesasignarArchivosVisible = True
                    .AsignarPropietariosVisible = True
                    .MostrarNoAsignados = False
                    .SinFiltros = True
                    .ModoVisor = True
                    .SeleccionarTodo = True
                    .CargarDatosAlIniciar = True
                    .MdiParent = Recursos.Declaraciones.GLOBAL_FormularioPrincipalInstancia
                    .Show()
                End With
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the single-file editor for course-group owners, with the same ID list as the file
    ''' manager. Zero is passed for the maximum height, width and size, and AutoReducir is False.
    ''' Only the copy-file mode is offered.
    ''' </summary>
    Private Sub NuevoArchivoCurso(sender As Object, e As System.EventArgs)
        Dim myRowActual As DataRow
        Dim myArchivosModiForm As New General.ArchivosModiForm
        Try
            myRowActual = Recursos.Comun.ControlUX.CogeRegistroActual(Me.uxgrdCurso)
            If myRowActual Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information)
            Else
                myArchivosModiForm.ModoGuardado = Recursos.ModuloArchivos.TipoModoGuardado.Archivos
                myArchivosModiForm.AltoMaximo = 0
                myArchivosModiForm.AnchoMaximo = 0
                myArchivosModiForm.AutoReducir = False
                myArchivosModiForm.TamanoMaximo = 0
                myArchivosModiForm.IdTipoPropietario = Declaraciones.TiposPropietarios.CursoGrupoPrevencion
                myArchivosModiForm.CadenaIdsPropietario = Recursos.Comun.ControlUX.CreaListaEnteros(Me.uxgrdCurso, Me.uxColumnIdCurso.DataPropertyName, ",", True)
                ' Turns the comma list into one bulleted line per course. For example, "C1,C2"
                ' becomes "- C1" followed by a line break and "- C2".
                myArchivosModiForm.CadenaNombresPropietario = "- " & Replace(Recursos.Comun.ControlUX.CreaListaEnteros(Me.uxgrdCurso, Me.uxColumnCodigoCurso.DataPropertyName, ",", True), ",", vbCrLf & "- ")
                myArchivosModiForm.VerModoCopiadoArchivo = True
                myArchivosModiForm.VerModoAccesoDirecto = False
                myArchivosModiForm.VerModoCarpetaTrabajo = False
                myArchivosModiForm.MdiParent = Recursos.Declaraciones.GLOBAL_FormularioPrincipalInstancia
                myArchivosModiForm.Show()
            End If
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub


    ''' <summary>
    ''' Same setup as VerArchivosCurso, but the owner type is AlumnoCurso. The lists come from the
    ''' IdCursoAlumno and NombreCompletoAlumno data properties of uxgrdAlumnos.
    ''' </summary>
    Private Sub VerArchivosCursoAlumno(sender As Object, e As System.EventArgs)
        Dim myArchivosForm As New General.ArchivosForm
        Try
            Dim myRowActual As DataRow = CogeRegistroActual(Me.uxgrdAlumnos)
            If myRowActual Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Modificación")
            Else
                With myArchivosForm
                    .IdTipoPropietario = Declaraciones.TiposPropietarios.AlumnoCurso
                    .CadenaIdsPropietario = Recursos.Comun.ControlUX.CreaListaEnteros(Me.uxgrdAlumnos, Me.uxColumnIdCursoAlumno.DataPropertyName, ",", True)
                    .CadenaNombresPropietario = Recursos.Comun.ControlUX.CreaListaEnteros(Me.uxgrdAlumnos, Me.uxColumnNombreCompletoAlumno.DataPropertyName, ",", True)
                    .ModoGuardado = TipoModoGuardado.Archivos
                    .AsignarDesasignarArchivosVisible = True
                    .AsignarPropietariosVisible = True
                    .MostrarNoAsignados = False
                    .SinFiltros = True
                    .ModoVisor = False
                    .SeleccionarTodo = True
                    .CargarDatosAlIniciar = True
                    .MdiParent = Recursos.Declaraciones.GLOBAL_FormularioPrincipalInstancia
                    .Show()
                End With
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Identical to VerArchivosCursoAlumno except that ModoVisor is True.
    ''' </summary>
    Private Sub VerArchivosMiniaturasCursoAlumno(sender As System.Object, e As System.EventArgs)
        Dim myArchivosForm As New General.ArchivosForm
        Try
            Dim myRowActual As DataRow = CogeRegistroActual(Me.uxgrdAlumnos)
            If myRowActual Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Modificación")
            Else
                With myArchivosForm
                    .IdTipoPropietario = Declaraciones.TiposPropietarios.AlumnoCurso
                    .CadenaIdsPropietario = Recursos.Comun.ControlUX.CreaListaEnteros(Me.uxgrdAlumnos, Me.uxColumnIdCursoAlumno.DataPropertyName, ",", True)
                    .CadenaNombresPropietario = Recursos.Comun.ControlUX.CreaListaEnteros(Me.uxgrdAlumnos, Me.uxColumnNombreCompletoAlumno.DataPropertyName, ",", True)
                    .ModoGuardado = TipoModoGuardado.Archivos
                    .AsignarDesasignarArchivosVisible = True
                    .AsignarPropietariosVisible = True
                    .MostrarNoAsignados = False
                    .SinFiltros = True
                    .ModoVisor = True
                    .SeleccionarTodo = True
                    .CargarDatosAlIniciar = True
                    .MdiParent = Recursos.Declaraciones.GLOBAL_FormularioPrincipalInstancia
                    .Show()
                End With
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub
#End Region


End Class
