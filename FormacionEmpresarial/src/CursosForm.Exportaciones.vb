' These handlers belong to the course search form and act on the grid uxgrd. Most of them read the
' current row through CogeRegistroActual, show a message and stop when no row is current, and
' otherwise open a child window under the main MDI form with the course id. The export handlers
' collect the ids of every selected course, call a stored procedure that returns the XML text in
' the first cell of its first row, and write that text to a path the user picks. Most handlers log
' their exceptions through ControlErrores.Log instead of letting them propagate. The finalization
' export picks its procedure by course year, and for other years it hands off to
' GeneraXMLFinalizacionGrupos2007.
Imports RecursosFE.ComunFE.Datos
Imports RecursosFE.ComunFE
Imports System.Xml
Imports Recursos
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun
Imports Recursos.Declaraciones
Imports Recursos.Comun.Controles
Imports General
Imports Recursos.ModuloArchivos

Partial Public Class CursosForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda


    ''' <summary>
    ''' Opens the edit form for the documentation location of the current course. FinGuardado is
    ''' wired before Show, so a save in the child window reaches
    ''' ModiForm_FinGuardado_Modi_Ubicacion.
    ''' </summary>
    Private Sub UbicacionDocumentacion(ByVal sender As Object, ByVal e As EventArgs)
        Dim f As New CursosUbicacionDocumentacionModiForm
        Try
            Dim row = CogeRegistroActual(Me.uxgrd)
            If row Is Nothing Then
                MsgBox("Por favor seleccione un registro.", MsgBoxStyle.Information, "Ubicación de la documentación")
                Exit Sub
            End If

            AddHandler f.FinGuardado, AddressOf Me.ModiForm_FinGuardado_Modi_Ubicacion
            AddHandler f.FormClosed, AddressOf Me.ModiForm_FormClosed

            ' CInt reads the column named by NombreIdRegistro; a null or non-numeric value throws
            ' into the Catch, so the form is never shown.
            f.Id = CInt(row.Item(NombreIdRegistro))
            ' The id is recorded before Show, so a failure in Add is logged and the form stays
            ' hidden.
            ColeccionIds.Add(f.Id, f.Name)
            f.MdiParent = GLOBAL_FormularioPrincipalInstancia

            f.Show()
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub


    ''' <summary>
    ''' Opens the incidents window scoped to the course relation type and the id of the current row.
    ''' </summary>
    Private Sub VerIncidencias(ByVal sender As Object, ByVal e As EventArgs)

        Dim VerIncidencias As New IncidenciasForm
        Try
            Dim row As DataRow = CogeRegistroActual(Me.uxgrd)
            If row Is Nothing Then
                MsgBox("Por favor seleccione un registro.", MsgBoxStyle.Information, "Ver incidencias")
                Exit Sub
            End If
            VerIncidencias.MdiParent = GLOBAL_FormularioPrincipalInstancia
            VerIncidencias.Text = "Incidencias de cursos"
            VerIncidencias.IdTipoRelacion = TiposRelacion.cursos
            VerIncidencias.IdCurso = CInt(row(NombreIdRegistro))
            VerIncidencias.Show()
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Unlike its neighbours, this handler has no local Try and shows no message when nothing is
    ''' selected. The report filter covers every selected course, not only the current one.
    ''' </summary>
    Public Sub VerListadoEnvios(ByVal sender As Object, ByVal e As EventArgs)
        Dim ListadoEnviosCurso As New VisualizadorForm
        Dim row = CogeRegistroActual(Me.uxgrd)
        If Not row Is Nothing Then
            ListadoEnviosCurso.MdiParent = GLOBAL_FormularioPrincipalInstancia
            ListadoEnviosCurso.Ruta = GLOBAL_Ruta & "\Listados\ListadoEnviosPorCurso.rpt"
            ' If CreaListaEnteros returns 5,9, the filter reads {vw_fe_ListadoEnviosCurso.IdCurso}
            ' IN [5,9].
            ListadoEnviosCurso.Filtro = "{vw_fe_ListadoEnviosCurso.IdCurso} IN [" & CreaListaEnteros(Me.uxgrd, "IdCurso", ",") & "]"
            ListadoEnviosCurso.Show()
        End If
    End Sub


    ''' <summary>
    ''' Same pattern as VerIncidencias, but it opens the alerts window for the current course.
    ''' </summary>
    Private Sub VerAlertas(ByVal sender As Object, ByVal e As EventArgs)
        Dim VerAlertas As New AlertasForm
        Try
            Dim row = CogeRegistroActual(Me.uxgrd)
            If row Is Nothing Then
                MsgBox("Por favor seleccione un registro.", MsgBoxStyle.Information, "Ver alertas")
                Exit Sub
            End If
            VerAlertas.MdiParent = GLOBAL_FormularioPrincipalInstancia
            VerAlertas.Text = "Alertas de cursos"
            VerAlertas.IdTipoRelacion = TiposRelacion.cursos
            VerAlertas.IdCurso = CInt(row(NombreIdRegistro))
            VerAlertas.Show()
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try

    End Sub


    ''' <summary>
    ''' Opens the calls window with no selection check, because no course id is passed.
    ''' </summary>
    Private Sub Llamadas(ByVal sender As Object, ByVal e As EventArgs)
        Dim LlamadasForm As New LlamadasForm

        Try
            LlamadasForm.MdiParent = GLOBAL_FormularioPrincipalInstancia

            LlamadasForm.Show()
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub DocentesCursoTiposEncuestaAsociadoA(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim row As DataRow = CogeRegistroActual(Me.uxgrd)
            If Not row Is Nothing Then
                Dim DocentesCursoTiposEncuestasAsociadosForm As New CursosDocentesTiposEncuestaAsociadoAForm
                ' The id column is taken from the grid column's DataPropertyName rather than from
                ' NombreIdRegistro. When no row is current, nothing happens and no message is
                ' shown.
                DocentesCursoTiposEncuestasAsociadosForm.IdCurso = CInt(row.Item(Me.uxColumnIdCurso.DataPropertyName))
                DocentesCursoTiposEncuestasAsociadosForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
                DocentesCursoTiposEncuestasAsociadosForm.Show()
            End If
        Catch ex As Exception
            ControlErrores.Log(ex, Me, True, "")
        End Try

    End Sub

    ''' <summary>
    ''' Opens the import window owned by the current course. The owner type 113 is the same one
    ''' VerArchivosExcelAlumnos filters on, so files imported here are of the owner kind that window
    ''' lists.
    ''' </summary>
    Private Sub ImportarArchivosExcelAlumnos(ByVal sender As Object, ByVal e As EventArgs)
        Dim fmi As New General.InformesImportacionForm
        Try
            Dim row As DataRow = CogeRegistroActual(Me.uxgrd)
            If row Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information)
                Exit Sub
            End If
            fmi.Text = "Importar archivos Excel Alumnos"
            fmi.IdOrigenImpresion = 215
            fmi.IdTipoPropietario = 113
            fmi.IdPropietario = CInt(row.Item("IdCurso"))
            fmi.MostrarColumnaDescargaPlantillaDocumento = True
            fmi.MdiParent = GLOBAL_FormularioPrincipalInstancia
            fmi.Show()
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub VerArchivosExcelAlumnos(ByVal sender As Object, ByVal e As EventArgs)
        Dim ArchivosForm = New ArchivosForm
        Try
            Dim row As DataRow = CogeRegistroActual(Me.uxgrd)
            If row Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information)
                Exit Sub
            End If
            With ArchivosForm
                .CargarDatosAlIniciar = True
                .IdTipoPropietario = 113
                ' Owner ids and owner names both come from CreaListaEnteros over the same grid.
                ' Ids use NombreIdRegistro and names use CodigoCompleto.
                .CadenaIdsPropietario = CreaListaEnteros(Me.uxgrd, Me.NombreIdRegistro, ",", True)
                .CadenaNombresPropietario = CreaListaEnteros(Me.uxgrd, "CodigoCompleto", ",", True)
                .ModoGuardado = ModuloArchivos.TipoModoGuardado.ConexionBD
                .AsignarDesasignarArchivosVisible = True
                .AsignarPropietariosVisible = True
                .MostrarNoAsignados = False
                .SinFiltros = True
            End With
            ArchivosForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
            ArchivosForm.Show()
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The row check only proves that some row is current. The ids actually exported come from
    ''' CreaListaEnteros over the grid.
    ''' </summary>
    Private Sub ExportarParticipantes(ByVal sender As Object, ByVal e As EventArgs)

        Try
            Dim row As DataRow = CogeRegistroActual(Me.uxgrd)
            If row Is Nothing Then
                MsgBox("Debe seleccionar al menos un curso.", MsgBoxStyle.Information, "Atención")
                Exit Sub
            End If

            Dim idsCursos As String = CreaListaEnteros(Me.uxgrd, "IdCurso", ",")
            ' The procedure is expected to return the whole XML document as one value, read from
            ' row 0, column 0.
            Dim dt As DataTable = Recursos.Comun.Datos.Select("up_fe_ExportacionParticipantes2007_Select", "@IdsCurso", idsCursos)
            ' An OpenFileDialog serves as the save target. With CheckFileExists False the user may
            ' type a new file name, while CheckPathExists still requires an existing folder.
            Dim dlg As New OpenFileDialog
            ' The default name ends in a timestamp of day, month, year, hour, minute and second
            ' with no separators.
            Dim strNombreArchivo As String = "Participantes_" & Format(DateTime.Now, "ddMMyyyyHHmmss") & ".xml"
            Dim strContenido As String

            If dt.Rows.Count > 0 Then
                ' CStr on a null cell throws, and the Catch logs it instead of showing the failure
                ' message.
                strContenido = CStr(dt.Rows(0).Item(0))
            Else
                MsgBox("El archivo no se ha podido generar.", MsgBoxStyle.Information, "Atención")
                Exit Sub
            End If

            dlg.Title = "Seleccione el destino del archivo"
            dlg.CheckFileExists = False
            dlg.CheckPathExists = True
            dlg.FileName = strNombreArchivo
            ' Cancelling the dialog leaves silently, and nothing is written.
            If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' The False append flag overwrites a file that already exists at the chosen path.
            My.Computer.FileSystem.WriteAllText(dlg.FileName, strContenido, False)
            MsgBox("El archivo se ha generado correctamente.", MsgBoxStyle.Information, "Atención")

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same flow as ExportarParticipantes, but with the group-start procedure and file
    ''' prefix.
    ''' </summary>
    Private Sub ExportarInicioGrupos(ByVal sender As Object, ByVal e As EventArgs)

        Try
            Dim row As DataRow = CogeRegistroActual(Me.uxgrd)
            If row Is Nothing Then
                MsgBox("Debe seleccionar al menos un curso.", MsgBoxStyle.Information, "Atención")
                Exit Sub
            End If

            Dim idsCursos As String = CreaListaEnteros(Me.uxgrd, "IdCurso", ",")
            Dim dt As DataTable = Recursos.Comun.Datos.Select("up_fe_ExportacionInicioGrupos2007_Select", "@IdsCurso", idsCursos)
            Dim dlg As New OpenFileDialog
            Dim strNombreArchivo As String = "InicioGrupos_" & Format(DateTime.Now, "ddMMyyyyHHmmss") & ".xml"
            Dim strContenido As String

            If dt.Rows.Count > 0 Then
                strContenido = CStr(dt.Rows(0).Item(0))
            Else
                MsgBox("El archivo no se ha podido generar.", MsgBoxStyle.Information, "Atención")
                Exit Sub
            End If

            dlg.Title = "Seleccione el destino del archivo"
            dlg.CheckFileExists = False
            dlg.CheckPathExists = True
            dlg.FileName = strNombreArchivo
            If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
            My.Computer.FileSystem.WriteAllText(dlg.FileName, strContenido, False)
            MsgBox("El archivo se ha generado correctamente.", MsgBoxStyle.Information, "Atención")

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Exports without client codes, through the shared routine below.
    ''' </summary>
    Private Sub ExportarFinalizacionGrupos(ByVal sender As Object, ByVal e As EventArgs)
        ExportarFinalizacionGrupos(False)
    End Sub

    Private Sub ExportarFinalizacionGruposCodigosCliente(ByVal sender As Object, ByVal e As EventArgs)
        ExportarFinalizacionGrupos(True)
    End Sub

    ''' <summary>
    ''' This routine has no Try, so its exceptions propagate to the event handler that called it.
    ''' </summary>
    Private Sub ExportarFinalizacionGrupos(ByVal codigosCliente As Boolean)

        Dim idsCursos As String = String.Empty
        Dim codigoAccionVal As String = String.Empty
        Dim anoValidacion As Integer = 0

        Dim row As DataRow = CogeRegistroActual(Me.uxgrd)
        If row Is Nothing Then
            MsgBox("Debe seleccionar al menos un curso.", MsgBoxStyle.Information, "Atención")
            Exit Sub
        End If

        ' Every selected row must share Ano, because each year maps to a different procedure. The
        ' first nonzero year becomes the reference, and any later mismatch aborts the export.
        Dim rows As List(Of DataRow) = CogeListaRegistrosSeleccionados(Me.uxgrd)
        For Each r As DataRow In rows
            If anoValidacion = 0 Then
                anoValidacion = CInt(r("Ano"))
            ElseIf CInt(r("Ano")) <> anoValidacion Then
                MsgBox("No se puede generar el XML porque los cursos son de distinto año.", MsgBoxStyle.Information, "Atención")
                Exit Sub
            End If
            ' Each id is appended with a trailing comma, so 12 and 15 give "12,15,".
            idsCursos &= CStr(r("IdCurso")) & ","
        Next

        If idsCursos <> String.Empty Then
            ' Drops the last comma, so "12,15," becomes "12,15". With no selected rows the list
            ' stays empty, anoValidacion stays 0, and control falls to the Else branch.
            idsCursos = Mid(idsCursos, 1, Len(idsCursos) - 1)
        End If

        ' Only these four years go through GestorParametros. Every other year, including 0, takes
        ' the per-action path.
        If anoValidacion = 2013 OrElse anoValidacion = 2014 OrElse anoValidacion = 2015 OrElse anoValidacion = 2016 Then
            Dim gp = New Recursos.Comun.Datos.GestorParametros
            gp.Add("@IdsCurso", idsCursos)
            If codigosCliente Then
                ' When codigosCliente is False the parameter is left out entirely instead of being
                ' sent as 0.
                gp.Add("@CogerCodigosCliente", 1)
            End If
            Dim dlg As New OpenFileDialog
            Dim strNombreArchivo As String = "FinalizacionGrupos_" & Format(DateTime.Now, "ddMMyyyyHHmmss") & ".xml"
            Dim strContenido As String
            Dim dt As DataTable = Nothing
            ' 2013 and 2014 share the 2013 procedure. Because of the outer check, one of the three
            ' branches always assigns dt.
            If anoValidacion = 2013 OrElse anoValidacion = 2014 Then
                dt = Recursos.Comun.Datos.Select("up_fe_ExportacionFinalizacionGrupos2013_Select", gp)
            ElseIf anoValidacion = 2015 Then
                dt = Recursos.Comun.Datos.Select("up_fe_ExportacionFinalizacionGrupos2015_Select", gp)
            ElseIf anoValidacion = 2016 Then
                dt = Recursos.Comun.Datos.Select("up_fe_ExportacionFinalizacionGrupos2016_Select", gp)
            End If
            If dt.Rows.Count > 0 Then
                strContenido = CStr(dt.Rows(0).Item(0))
            Else
                MsgBox("El archivo no se ha podido generar.", MsgBoxStyle.Information, "Atención")
                Exit Sub
            End If
            dlg.Title = "Seleccione el destino del archivo"
            dlg.CheckFileExists = False
            dlg.CheckPathExists = True
            dlg.FileName = strNombreArchivo
            If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
            My.Computer.FileSystem.WriteAllText(dlg.FileName, strContenido, False)
            MsgBox("El archivo se ha generado correctamente.", MsgBoxStyle.Information, "Atención")
        Else
            'Comprobamos que todos los registros son de la misma acción
            For Each r As DataRow In rows
                If codigoAccionVal = String.Empty Then
                    codigoAccionVal = CStr(r("CodigoAccion"))
                ElseIf CStr(r("CodigoAccion")) <> codigoAccionVal Then
                    MsgBox("No se puede generar el XML porque los cursos son de distinta acción.", MsgBoxStyle.Information, "Atención")
                    Exit Sub
                End If
            Next
            ' Only the ids and the shared action code are passed, so the client-codes choice has
            ' no effect on this path.
            GeneraXMLFinalizacionGrupos2007(idsCursos, codigoAccionVal)
        End If

    End Sub

End Class
