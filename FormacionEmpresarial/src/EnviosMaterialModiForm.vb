' Form that loads the material-shipment detail rows of a course, or of one existing shipment, into
' a grid and saves them back. The caller sets IdCurso and Curso before the form loads, because the
' Load handler reads both. myDataTable is filled on load and read again on save. Saving asks for
' confirmation and a send date, then inserts or updates each row with a nonzero quantity.
' Double-clicking the stock text cell switches the numeric stock value that the save sends.
Imports Recursos.Comun
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.ControlErrores
Public Class EnviosMaterialModiForm

#Region " Private Members "
    ''' <summary>
    ''' Filled in Load and looped over in uxbtnGuardar_Click. Saving reads this table's rows, not
    ''' the grid cells.
    ''' </summary>
    Private myDataTable As DataTable
    ''' <summary>
    ''' Used to query rows when Id is 0, and sent as the course id on every insert and update.
    ''' </summary>
    Private iIdCurso As Integer
    Private sCurso As String
#End Region

#Region " Constructor "
    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub
#End Region

#Region "Controles "

#End Region

#Region " Public Properties "
    Public Property IdCurso() As Integer
        Get
            Return iIdCurso
        End Get
        Set(ByVal Value As Integer)
            iIdCurso = Value
        End Set
    End Property

    Public Property Curso() As String
        Get
            Return sCurso
        End Get
        Set(ByVal Value As String)
            sCurso = Value
        End Set
    End Property

#End Region

#Region " Base Form Methods "

    Private Sub PlantillaModiForm_Load( _
         ByVal sender As Object, _
         ByVal e As System.EventArgs) _
         Handles MyBase.Load

        Try

            CargaIconos(Me)

            uxlblCurso.Text = sCurso

            ' An Id of 0 loads the course's material list. Any other Id loads that one shipment.
            If Me.Id = 0 Then
                myDataTable = Datos.Select("up_fe_EnviosMaterial_Select_Detalle", "@IdCurso", iIdCurso)
            Else
                myDataTable = Datos.Select("up_fe_EnviosMaterial_Select_Detalle", "@IdEnvioMaterial", Me.Id)
            End If

            If myDataTable.Rows.Count > 0 Then

                CargaGrid(myDataTable, uxgrd)

            Else
                MsgBox("Este curso no tiene materiales asignados.", MsgBoxStyle.Information, "Información")
                ' The close is posted with BeginInvoke so it runs after Load has finished.
                ' BeginInvoke needs a window handle, so it is skipped when none exists yet.
                If Me.IsHandleCreated Then
                    Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
                End If
            End If


        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click

        Try

            Me.Cursor = Cursors.WaitCursor

            ' Confirmation is asked before validation, so declining never shows the date error.
            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            If Not Validacion() Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            Dim myGParam As Datos.GestorParametros

            Dim Renglon As DataRow

            For Each Renglon In myDataTable.Rows

                myGParam = New Datos.GestorParametros

                ' Rows with quantity 0 are skipped. For example, an existing shipment whose
                ' quantity is set to 0 is neither updated nor deleted.
                If CInt(Renglon("Cantidad")) <> 0 Then

                    ' A row with no shipment id has never been saved, so it is inserted. Otherwise
                    ' it is updated.
                    If Renglon("IdEnvioMaterial") Is DBNull.Value Then

                        'Inserto.

                        myGParam.Add("@IdEnvioMaterial", 0, ParameterDirection.InputOutput)
                        myGParam.Add("@TipoMaterial", Renglon("IdTipoMaterial"))
                        myGParam.Add("@CantidadEnviada", Renglon("Cantidad"))
                        ' Validacion has already required a checked date, so the DBNull branch is
                        ' not reached from this path.
                        myGParam.Add("@FechaEnvio", IIf(uxpckFechaEnvio.DateChecked, uxpckFechaEnvio.Valor, DBNull.Value))
                        myGParam.Add("@IdManualEnviado", Renglon("IdManual"))
                        myGParam.Add("@BajaStock", Renglon("Stock"))
                        'Mandamos el ID del curso?
                        myGParam.Add("@IdCursoFormacionEmpresarial", iIdCurso)
                        Datos.Execute("up_fe_EnviosMaterial_Insert", myGParam)

                    Else

                        'Modifico.

                        myGParam.Add("@IdEnvioMaterial", Renglon("IdEnvioMaterial"))
                        myGParam.Add("@TipoMaterial", Renglon("IdTipoMaterial"))
                        myGParam.Add("@CantidadEnviada", Renglon("Cantidad"))
                        myGParam.Add("@FechaEnvio", IIf(uxpckFechaEnvio.DateChecked, uxpckFechaEnvio.Valor, DBNull.Value))
                        myGParam.Add("@IdManualEnviado", Renglon("IdManual"))
                        myGParam.Add("@BajaStock", Renglon("Stock"))
                        'Mandamos el ID del curso?
                        myGParam.Add("@IdCursoFormacionEmpresarial", iIdCurso)
                        Datos.Execute("up_fe_EnviosMaterial_Update", myGParam)

                    End If

                End If

            Next

            ' Reached only when every row was written without an exception. A failure partway
            ' leaves earlier rows saved and the form open.
            OnFinGuardado()

            Me.Close()

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Log(ex, Me)
        End Try

    End Sub

    Private Function Validacion() As Boolean

        Try
            Validacion = True

            ' The send date is the only check. Clearing the error when it passes removes a message
            ' left by an earlier failed attempt.
            If Not uxpckFechaEnvio.DateChecked Then
                uxErrorProvider.SetError(uxpckFechaEnvio, "Por favor, introduzca una fecha de envío.")
                Return False
            Else
                uxErrorProvider.SetError(uxpckFechaEnvio, String.Empty)
            End If

        Catch ex As Exception
            Validacion = False
            Log(ex, Me)
        End Try
    End Function


    Private Sub uxgrd_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles uxgrd.CellDoubleClick

        ' An index of -1 means a header cell was clicked.
        If e.ColumnIndex = (-1) Or e.RowIndex = (-1) Then
            Exit Sub
        End If

        If uxgrd.Columns(e.ColumnIndex) Is uxColumnStockTexto Then

            ' Any value other than "No", including an empty cell, becomes "No" with stock 0. "No"
            ' becomes "Sí" with stock 1, and that number is sent as @BajaStock.
            If CType(uxgrd.Rows(e.RowIndex).Cells(e.ColumnIndex).Value, String) = "No" Then
                uxgrd.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "Sí"
                uxgrd.Rows(e.RowIndex).Cells("uxColumnStock").Value = 1
            Else
                uxgrd.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "No"
                uxgrd.Rows(e.RowIndex).Cells("uxColumnStock").Value = 0
            End If

        End If

    End Sub

#End Region

End Class
