' Handles the grid actions of PresupuestosForm for proposals and single presupuestos. They create,
' link, unlink and delete proposals for the selected rows, duplicate a presupuesto, export one to
' a Word template, and open the edit or history forms. Each handler reads its rows from uxgrd
' through CogeDataTableRegistrosSeleccionados or CogeRegistroActual, shows a wait cursor while it
' works, and sends exceptions to Log instead of letting them reach the user. Changes reach the
' screen through ActualizarGridPropuesta or ActualizaGrid, which refreshes or appends single rows
' of the shared myDataTable. That table is replaced wholesale when the background search raises
' FinBusqueda.
Imports System.Data.SqlDbType
Imports System.Windows.Forms
Imports Recursos.Comun.Datos
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.ControlUX
Imports Recursos.Declaraciones
Imports Recursos.Comun.Threads
Imports Recursos.Comun.Office

Partial Public Class PresupuestosForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda

#Region "Propuestas"

    ''' <summary>
    ''' Creates a proposal for the selected rows. The selection must be non-empty and must pass
    ''' ValidarPropuesta, whose message asks for a single client. The rows are then linked to the
    ''' new proposal only if the dialog hands back an id.
    ''' </summary>
    Private Sub CrearPropuesta(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim myModiForm As New PropuestasModiForm
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim IdPropuesta = 0
            Dim DataTable As DataTable = CogeDataTableRegistrosSeleccionados(uxgrd)
            If DataTable.Rows.Count > 0 Then
                If Not ValidarPropuesta(DataTable) Then
                    MsgBox("Seleccione presupuestos del mismo cliente.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Información")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                ' The cursor goes back to the default before the modal dialog opens, so the user
                ' is not left with a wait cursor while filling it in. It is set to waiting again
                ' after the dialog closes.
                Me.Cursor = Cursors.Default
                ' The dialog receives a copy, so whatever it does to its table cannot alter the
                ' rows later passed to ActualizarGridPropuesta.
                myModiForm.DataTablePresupuestos = DataTable.Copy
                myModiForm.ShowDialog()
                ' Id is read before Dispose. A value of 0 is taken to mean nothing was saved, and
                ' in that case the grid is left untouched.
                IdPropuesta = myModiForm.Id
                myModiForm.Dispose()
                Me.Cursor = Cursors.WaitCursor
                If Not IdPropuesta = 0 Then
                    ActualizarGridPropuesta(DataTable, True, IdPropuesta)
                End If
            Else
                MsgBox("Seleccione uno o varios registros del mismo cliente.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Información")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every distinct proposal referenced by the selected rows. It first detaches all
    ''' selected rows through ActualizarGridPropuesta with False and 0, and only then runs the
    ''' delete procedure once per proposal id.
    ''' </summary>
    Private Sub EliminarPropuesta(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim bExisteId As Boolean
        Dim DataTable As DataTable
        Dim List As New List(Of Integer)
        Dim ListRegistro As New List(Of DataRow)
        Try
            DataTable = CogeDataTableRegistrosSeleccionados(uxgrd)
            If DataTable.Rows.Count = 0 Then
                MsgBox("Seleccione uno o varios registros.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Información")
                Exit Sub
            End If
            ' MsgBoxStyle.OkOnly is zero, so adding it leaves the buttons as plain Yes/No. Any
            ' answer other than No continues with the deletion.
            If MsgBox("¿Desea eliminar la propuesta/s selecccionada/s?", MsgBoxStyle.YesNo + MsgBoxStyle.OkOnly, "Eliminar propuesta") = MsgBoxResult.No Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            ' Builds a list of distinct ids, skipping rows whose IdPropuesta is not numeric, such
            ' as DBNull for unlinked rows. For example, rows with 5, 5, 8 and one empty value give
            ' the list {5, 8}, and the procedure then runs twice.
            For Each myDataRow As DataRow In DataTable.Rows
                If IsNumeric(myDataRow("IdPropuesta")) Then
                    For Each nIdPropuesta As Integer In List
                        bExisteId = False
                        If CInt(myDataRow("IdPropuesta")) = nIdPropuesta Then
                            bExisteId = True
                            Exit For
                        End If
                    Next
                    If Not bExisteId Then
                        List.Add(myDataRow("IdPropuesta"))
                    End If
                End If
            Next
            ActualizarGridPropuesta(DataTable, False, 0)
            For Each nIdPropuesta As Integer In List
                Execute("up_fe_Propuestas_Delete", "@IdPropuesta", nIdPropuesta)
            Next
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Links the selected rows to an existing proposal chosen by number. The rows must pass
    ''' ValidarPropuesta, and the proposal must not already be tied to a different client among the
    ''' rows loaded in myDataTable.
    ''' </summary>
    Private Sub LigarPropuesta(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim DataTable As DataTable
        Dim NumeroPropuesta As String
        Dim myDataRow As DataRow
        Dim myNombreValor As Recursos.Comun.Datos.NombreValor
        Dim Lista As New List(Of Recursos.Comun.Datos.NombreValor)
        Try
            Me.Cursor = Cursors.WaitCursor
            DataTable = CogeDataTableRegistrosSeleccionados(uxgrd)
            If DataTable.Rows.Count = 0 Then
                MsgBox("Seleccione uno o varios registros.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Información")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            If Not ValidarPropuesta(DataTable) Then
                MsgBox("Seleccione presupuestos del mismo cliente.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Información")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            ' InputBox returns an empty string when the user cancels, and the empty check below
            ' treats that as doing nothing.
            NumeroPropuesta = InputBox("Indique a que número de propuesta, de las existentes, desea ligar a los presupuestos.", "Propuesta", , , )
            If Not String.IsNullOrEmpty(NumeroPropuesta) Then
                Me.Cursor = Cursors.WaitCursor
                myNombreValor = New Recursos.Comun.Datos.NombreValor("NumeroPropuesta", NumeroPropuesta)
                Lista.Add(myNombreValor)
                ' Searches only the rows already loaded in the grid's table for one carrying this
                ' NumeroPropuesta. Its IdCliente is compared with the first selected row, which
                ' ValidarPropuesta is relied on to make representative of the whole selection.
                myDataRow = Recursos.Comun.Datos.CompruebaValorRegistro(myDataTable, Lista)
                If myDataRow IsNot Nothing AndAlso CInt(myDataRow("IdCliente")) <> CInt(DataTable.Rows(0)("IdCliente")) Then
                    Me.Cursor = Cursors.Default
                    MsgBox("Propuesta ya ligada a un cliente distinto.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Información")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                ' CInt throws on non-numeric input, and that exception lands in the Catch and is
                ' logged. When a number is valid, the proposal row it returns supplies the
                ' IdPropuesta that the selected rows are linked to.
                myDataRow = SelectRegistro("up_fe_Propuestas_Select", "@Numero", CInt(NumeroPropuesta))
                If myDataRow IsNot Nothing Then
                    ActualizarGridPropuesta(DataTable, True, myDataRow("IdPropuesta"))
                Else
                    MsgBox("No existe la propuesta introducida.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Información")
                End If
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Unlinks the selected rows from their proposals using the same ActualizarGridPropuesta call
    ''' as EliminarPropuesta, but it deletes no proposal.
    ''' </summary>
    Private Sub DesligarPropuesta(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim DataTable As DataTable
        Try
            Me.Cursor = Cursors.WaitCursor
            DataTable = CogeDataTableRegistrosSeleccionados(uxgrd)
            If DataTable.Rows.Count > 0 Then
                If MsgBox("¿Desea desligar las propuestas de los presupuestos seleccionados?", MsgBoxStyle.YesNo + MsgBoxStyle.OkOnly, "Información") = MsgBoxResult.Yes Then
                    ActualizarGridPropuesta(DataTable, False, 0)
                End If
            Else
                MsgBox("Seleccione uno o varios registros.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Información")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

#End Region

#Region "Presupuesto - duplicar"

    ''' <summary>
    ''' Duplicates the current row through a stored procedure and then shows the result by passing
    ''' the id returned in the output parameter to ActualizaGrid.
    ''' </summary>
    Private Sub Duplicar(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim myDataRow As DataRow
        Dim myGestorEnlaces As New GestorEnlaces(myDataTable)
        Dim myGestorParametros As New GestorParametros

        Try
            Me.Cursor = Cursors.WaitCursor
            myDataRow = CogeRegistroActual(uxgrd)
            If myDataRow Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Información")
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                If MsgBox("¿Desea duplicar el registro seleccionado?", MsgBoxStyle.YesNo, "Duplicar registro") = MsgBoxResult.No Then
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
            End If
            myGestorParametros.Add(NombreId, myDataRow(NombreIdRegistro), ParameterDirection.InputOutput)
            myGestorParametros.Add("@IdPresupuestoOriginal", myDataRow("IdPresupuesto"))
            myGestorParametros.Add("@IdIdentidad", GLOBAL_IdIdentidad)
            Execute("up_fe_Presupuestos_Insert_Duplicar", myGestorParametros)
            ' If the returned id is not yet in myDataTable, ActualizaGrid appends that row. If the
            ' id is already present, ActualizaGrid refreshes that row in place instead.
            ActualizaGrid(myGestorParametros(NombreId).Value)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub
#End Region

#Region "ExportarPresupuesto"

    ''' <summary>
    ''' Fills a Word template from the first row returned for the current presupuesto, then shows
    ''' the document. The template path is built from GLOBAL_Ruta.
    ''' </summary>
    Private Sub ExportarPresupuesto(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim myDataRow As DataRow
        Dim myDataTableExportar As DataTable
        Dim myGestorWord As GestorWord = New GestorWord
        Dim Cadena As String

        Try
            Me.Cursor = Cursors.WaitCursor
            myDataRow = CogeRegistroActual(uxgrd)
            If myDataRow Is Nothing Then
                MsgBox("Seleccione un registro", MsgBoxStyle.Information, "Información")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            myDataTableExportar = Recursos.Comun.Datos.Select("up_fe_Presupuestos_Select_ExportarPresupuesto", "@IdPresupuesto", myDataRow("IdPresupuesto"))
            If myDataTableExportar.Rows.Count > 0 Then
                With myDataTableExportar.Rows(0)
                    myGestorWord.RutaWord = GLOBAL_Ruta & "\Listados\Plantilla Propuesta Formativa Empresas.doc"
                    ' Each TextosSustituir.Add pairs a value, given first, with the placeholder
                    ' token it replaces in the template. Money amounts are formatted with two
                    ' decimals and HorasTotales as an integer.
                    myGestorWord.TextosSustituir.Add(.Item("RazonSocial"), "xEmpresax")
                    myGestorWord.TextosSustituir.Add(.Item("DenominacionAccionFormativa"), "xAccionFormativax")
                    ' The course count and the jornadas text are fixed literals rather than data
                    ' from the query.
                    myGestorWord.TextosSustituir.Add("1", "xNumeroCursosx")
                    myGestorWord.TextosSustituir.Add(.Item("NumeroAlumnos"), "xNumeroAlumnosx")
                    myGestorWord.TextosSustituir.Add("varias jornadas", "xNumeroJornadasx")
                    myGestorWord.TextosSustituir.Add(.Item("Modalidad"), "xModalidadx")
                    myGestorWord.TextosSustituir.Add(CInt(.Item("HorasTotales")), "xNumeroHorasx")
                    myGestorWord.TextosSustituir.Add(.Item("LugarImparticion"), "xLugarImparticionx")
                    myGestorWord.TextosSustituir.Add(Microsoft.VisualBasic.Format(.Item("Total"), "0.00"), "xImporteTotalPresupuestox")
                    myGestorWord.TextosSustituir.Add(.Item("PoblacionCliente"), "xPoblacionClientex")
                    myGestorWord.TextosSustituir.Add(Microsoft.VisualBasic.Format(.Item("ImporteNoRecuperable"), "0.00"), "xImporteNoRecuperablex")
                    myGestorWord.TextosSustituir.Add(Microsoft.VisualBasic.Format(.Item("ImporteBonificable"), "0.00"), "xImporteBonificablex")
                    myGestorWord.TextosSustituir.Add(Microsoft.VisualBasic.Format(.Item("CosteHoraMedio"), "0.00"), "xCosteMedioHorax")
                    myGestorWord.TextosSustituir.Add(.Item("Dia"), "xDiaPresupuestox")
                    myGestorWord.TextosSustituir.Add(.Item("Mes"), "xMesPresupuestox")

                    ' Builds the hours text from the three modality columns, joining only the
                    ' non-zero ones with " y ". For example, 20 presenciales, 0 distancia and 10
                    ' teleformación give "20 horas presenciales y 10 horas teleformación". When
                    ' all three are zero the placeholder is replaced by an empty string.
                    Cadena = String.Empty

                    If CInt(.Item("HorasPresenciales")) > 0 Then
                        Cadena = CInt(.Item("HorasPresenciales")) & " horas presenciales"
                    End If
                    If CInt(.Item("HorasDistancia")) > 0 Then
                        If Not String.IsNullOrEmpty(Cadena) Then
                            Cadena = Cadena & " y "
                        End If
                        Cadena = Cadena & CInt(.Item("HorasDistancia")) & " horas a distancia"
                    End If
                    If CInt(.Item("HorasTeleformacion")) > 0 Then
                        If Not String.IsNullOrEmpty(Cadena) Then
                            Cadena = Cadena & " y "
                        End If
                        Cadena = Cadena & CInt(.Item("HorasTeleformacion")) & " horas teleformación"
                    End If

                    myGestorWord.TextosSustituir.Add(Cadena, "xHorasModalidadx")
                    ' Both tables take their rows from the same exported DataTable, each under its
                    ' own number. In each one, index 1 is mapped to the column named after the
                    ' table.
                    myGestorWord.Tablas.Add("Objetivos", 2, myDataTableExportar)
                    myGestorWord.Tablas("Objetivos").RelacionIndiceColumna.Add(1, "Objetivos")
                    myGestorWord.Tablas.Add("Contenidos", 3, myDataTableExportar)
                    myGestorWord.Tablas("Contenidos").RelacionIndiceColumna.Add(1, "Contenidos")

                End With

                myGestorWord.MuestraWord()
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.Default
                MsgBox("No hay datos para exportar.", MsgBoxStyle.Information, "Información")
            End If

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub


#End Region

#Region "Historicos/modificar"

    ''' <summary>
    ''' Opens the modification history as a non-modal MDI child of this form's parent, filtered by
    ''' the id list "1,2".
    ''' </summary>
    Private Sub HistoricosModificaciones(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim myFormHistorigos As New General.HistoricosModificacionesForm
        Try
            Me.Cursor = Cursors.WaitCursor
            myFormHistorigos.MdiParent = Me.MdiParent
            myFormHistorigos.IdsHistoricoAplicacionTabla = CStr(1) & "," & CStr(2)
            myFormHistorigos.Show()
            Me.Cursor = Cursors.Default
        Catch excep As Exception
            Dim ex As Exception
            ex = excep

            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the edit form for the current row as a non-modal MDI child. The form is stored in the
    ''' shared myModiForm field, and its id is added to ColeccionIds before Show.
    ''' </summary>
    Private Sub ModificarPresupuestoAceptado(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim myRegistro As DataRow
        Try
            myRegistro = CogeRegistroActual(uxgrd)

            If myRegistro Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Modificación")
                Exit Sub
            End If

            myModiForm = New PresupuestosModiForm
            ' The handlers are attached before Show, so FinGuardado can refresh the grid row and
            ' FormClosed can react when the edit form closes.
            AddHandler myModiForm.FinGuardado, AddressOf ModiForm_FinGuardado_Modi
            AddHandler myModiForm.FormClosed, AddressOf ModiForm_FormClosed
            myModiForm.Id = myRegistro(NombreIdRegistro)
            myModiForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
            ColeccionIds.Add(myModiForm.Id)
            ' CursoAsociado is only ever set to True here. Rows with a null IdCurso leave the
            ' form's default value in place.
            If myRegistro("IdCurso") IsNot DBNull.Value Then
                myModiForm.CursoAsociado = True
            End If
            myModiForm.Show()
        Catch exc As Exception
            Dim ex As Exception
            ex = exc

            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as ModificarPresupuestoAceptado, with two differences: rows whose Facturado text
    ''' is "Sí" are refused, and the form is opened with PermitirModificarConsultor enabled.
    ''' </summary>
    Private Sub ModificarConsultor(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim myRegistro As DataRow
        Try
            myRegistro = CogeRegistroActual(uxgrd)

            If myRegistro Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Modificación")
                Exit Sub
            End If
            If CogeTextoSinNulos(myRegistro("Facturado")) = "Sí" Then
                MsgBox("El presupuesto ya ha sido facturado.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Modificación")
                Exit Sub
            End If

            myModiForm = New PresupuestosModiForm
            AddHandler myModiForm.FinGuardado, AddressOf ModiForm_FinGuardado_Modi
            AddHandler myModiForm.FormClosed, AddressOf ModiForm_FormClosed
            myModiForm.Id = myRegistro(NombreIdRegistro)
            myModiForm.PermitirModificarConsultor = True
            myModiForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
            ColeccionIds.Add(myModiForm.Id)
            If myRegistro("IdCurso") IsNot DBNull.Value Then
                myModiForm.CursoAsociado = True
            End If
            myModiForm.Show()
        Catch exc As Exception
            Dim ex As Exception
            ex = exc

            Log(ex, Me)
        End Try
    End Sub

#End Region

#Region "Grid"

    ''' <summary>
    ''' Refreshes a single row instead of rerunning the whole search. An id not yet in myDataTable
    ''' is fetched and appended, while an existing row is re-read and overwritten in place.
    ''' </summary>
    Public Overrides Sub ActualizaGrid(ByRef id As Integer)
        Dim myRegistro As DataRow

        myRegistro = Recursos.Comun.Datos.CompruebaValorRegistro(myDataTable, NombreIdRegistro, id)
        If myRegistro Is Nothing Then
            Me.Cursor = Cursors.WaitCursor
            Dim myDataTable2 As DataTable = Recursos.Comun.Datos.Select(ProcSelect, NombreId, CStr(id))
            ' With an empty table, the fetched table replaces it and is loaded into the grid,
            ' giving the grid a table with the right columns. Otherwise the first fetched row is
            ' imported into the existing table.
            If myDataTable.Rows.Count = 0 Then
                myDataTable = myDataTable2
                Recursos.Comun.ControlUX.CargaGrid(myDataTable, uxgrd)
            Else
                myDataTable.ImportRow(myDataTable2.Rows(0))
            End If
            ActualizaContador()
            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = Cursors.WaitCursor
            Dim myDataTable2 As DataTable = Recursos.Comun.Datos.Select(ProcSelect, NombreId, CStr(myRegistro(NombreIdRegistro)))
            ' The re-read table is formatted for the grid before its values are copied. Assigning
            ' ItemArray keeps the same DataRow object, so the row keeps its place in the table and
            ' grid.
            Recursos.Comun.ControlUX.FormateaDataTable(myDataTable2, uxgrd)
            myRegistro.ItemArray = myDataTable2.Rows(0).ItemArray
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Shows the row count of myDataTable, which the append path of ActualizaGrid calls after
    ''' adding a row.
    ''' </summary>
    Public Overrides Sub ActualizaContador()
        uxToolStripStatusLabelRegistros.Text = "Mostrando " & myDataTable.Rows.Count & " registro(s)"
    End Sub

    ''' <summary>
    ''' Runs when the background query finishes. It swaps in the thread's result table and reapplies
    ''' quick formatting with auto-sized columns and automatic sorting.
    ''' </summary>
    Public Overrides Sub ThreadConsulta_FinBusqueda(ByVal sender As Object, ByVal e As System.EventArgs) Handles myThreadConsulta.FinBusqueda
        myDataTable = myThreadConsulta.DataTable
        Recursos.Comun.ControlUX.FormatoRapidoGrid(uxgrd, DataGridViewAutoSizeColumnsMode.AllCells, DataGridViewColumnSortMode.Automatic)
    End Sub

#End Region

#Region "Validar propuesta"

    ''' <summary>
    ''' Checks that a set of presupuesto rows can go together. With bAsociado, every row must
    ''' already have an IdCurso. Otherwise, every row must match the first row's IdAccionFormativa
    ''' and IdTipoProducto, have no IdCurso, and have IdTipoEstadoPresupuesto equal to 76.
    ''' </summary>
    Private Function ValidarCurso(ByVal myDataTableValidar As DataTable, ByVal bAsociado As Boolean) As Boolean
        Dim IdAccionFormativa As Integer
        Dim IdCliente As Integer
        Dim IdTipoProducto As Integer

        Try
            ' An empty table makes Rows(0) throw. The Catch logs that exception and returns False,
            ' so an empty selection never validates.
            IdAccionFormativa = myDataTableValidar.Rows(0)("IdAccionFormativa")
            IdCliente = myDataTableValidar.Rows(0)("IdCliente")
            IdTipoProducto = myDataTableValidar.Rows(0)("IdTipoProducto")

            For Each mydatarow As DataRow In myDataTableValidar.Rows
                If bAsociado Then
                    If Not mydatarow("IdCurso") Is DBNull.Value Then
                        Continue For
                    Else
                        Return False
                    End If
                Else
                    If Not (IdAccionFormativa = CInt(mydatarow("IdAccionFormativa"))) Then
                        Return False
                    End If
                    If Not (IdTipoProducto = CInt(mydatarow("IdTipoProducto"))) Then
                        Return False
                    End If
                    If Not (mydatarow("IdCurso") Is DBNull.Value) Then
                        Return False
                    End If
                    If CInt(mydatarow("IdTipoEstadoPresupuesto")) <> 76 Then
                        Return False
                    End If
                End If
            Next
            Return True
        Catch ex As Exception
            Dim exep As Exception
            exep = ex
            Log(exep, Me)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' With IdCurso 0, the check fails when any client appears in more than one row; for example,
    ''' clients 3, 4, 3 fail. With a course id, the procedure runs once per row, and any returned
    ''' rows make the check fail. Every error is logged and also returns False.
    ''' </summary>
    Private Function ValidarCursoCliente(ByVal myDataTableValidar As DataTable, ByVal IdCurso As Integer) As Boolean
        Try
            If IdCurso = 0 Then
                For Each mydatarow As DataRow In myDataTableValidar.Rows
                    If CompruebaValorRegistros(myDataTableValidar, "IdCliente", mydatarow("IdCliente")).Count > 1 Then
                        Return False
                    End If
                Next
            Else
                For Each mydatarow As DataRow In myDataTableValidar.Rows
                    Dim myTableFechas As DataTable = Recursos.Comun.Datos.Select("up_fe_Presupuestos_Select_CompruebaCursoCliente", "@IdCliente", mydatarow("IdCliente"), "@IdCurso", IdCurso)
                    If myTableFechas.Rows.Count > 0 Then
                        Return False
                    End If
                Next
            End If
            Return True
        Catch ex As Exception
            Dim exep As Exception
            exep = ex
            Log(exep, Me)
            Return False
        End Try
    End Function

#End Region

End Class
