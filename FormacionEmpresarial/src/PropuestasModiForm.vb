' Edits a proposal's number and date, either loading an existing record by Id or proposing the
' next free number for a new one. On load it fills the budgets grid from DataTablePresupuestos, if
' that was set, and reads the record into myDataTable. Saving confirms with the user, validates,
' and hands that same table to a GestorEnlaces that runs the insert or update procedure. It then
' reads the key back from the table and closes the form, so Load must have run before Guardar.
Imports Recursos.Comun.Datos
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.ControlErrores
Imports Recursos

''' <summary>Formulario de mantenimiento.</summary>
Public Class PropuestasModiForm

#Region "Variables"

    ''' <summary>
    ''' Holds the record read in Load, which GestorEnlaces later updates and from whose first row
    ''' the saved Id is read.
    ''' </summary>
    Private myDataTable As System.Data.DataTable
    ''' <summary>
    ''' Only read during Load, so it must be assigned before the form is shown.
    ''' </summary>
    Private myDataTablePresupuestos As System.Data.DataTable

#End Region

#Region " Propiedades"

    ''' <summary>Representa el datatable utilizado por el grid.</summary>
    Public Property DataTablePresupuestos() As System.Data.DataTable
        Get
            Return myDataTablePresupuestos
        End Get
        Set(ByVal value As System.Data.DataTable)
            myDataTablePresupuestos = value
        End Set
    End Property

#End Region

#Region "Eventos"

    Private Sub PlantillaModiForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            CargaIconos(Me)

            If myDataTablePresupuestos IsNot Nothing Then
                CargaGrid(myDataTablePresupuestos, uxgrdPresupuestos)
            End If

            ' An Id of 0 marks a new proposal, so the next number is shown in advance.
            If Me.Id = 0 Then
                Dim sNumero As String = Recursos.Comun.Datos.Select("up_fe_Propuestas_Select_SiguienteNumero").Rows(0)("Numero")
                PonerValor(sNumero, uxtxtNumero)
            End If

            Me.myDataTable = Recursos.Comun.Datos.Select(Me.ProcSelect, NombreId, CStr(Me.Id))

            ' With no matching row, the controls keep their current values, such as the proposed
            ' number.
            If myDataTable.Rows.Count > 0 Then

                With myDataTable.Rows(0)
                    PonerValor(.Item(Me.uxtxtNumero.NombreCampo), Me.uxtxtNumero)
                    PonerValor(.Item(Me.uxpckFecha.NombreCampo), Me.uxpckFecha)
                End With

            End If

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click

        Dim myGestor As New GestorEnlaces(Me.myDataTable)

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Each early exit restores the cursor itself, because the Catch block is not reached.
            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            If Not Validacion() Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ' The number is fetched again at save time, replacing whatever was shown or typed for
            ' a new record.
            If Me.Id = 0 Then
                Dim sNumero As String = Recursos.Comun.Datos.Select("up_fe_Propuestas_Select_SiguienteNumero").Rows(0)("Numero")
                PonerValor(sNumero, uxtxtNumero)
            End If


            With myGestor
                .ProcedimientoInsert = Me.ProcInsert
                .ProcedimientoUpdate = Me.ProcUpdate
                .RellenarPrimerRegistro = True
                .Add(Me.NombreIdRegistro, Me.NombreId, True)
                .Add(Me.uxtxtNumero.NombreCampo, Me.uxtxtNumero.NombreParametro).Valor = Me.uxtxtNumero.Valor
                .Add(Me.uxpckFecha.NombreCampo, Me.uxpckFecha.NombreParametro).Valor = Me.uxpckFecha.Valor
                .Actualiza()
            End With

            ' Takes the key from row 0 of the table that Actualiza worked on, so later code sees
            ' the stored record's Id.
            Me.Id = Me.myDataTable.Rows(0).Item(NombreIdRegistro)

            ' Raised before Close so listeners can react while the form still exists.
            Me.OnFinGuardado()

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

            ' An empty number fails validation and flags the control; a filled one clears any
            ' earlier error.
            If String.IsNullOrEmpty(uxtxtNumero.Valor) Then
                uxErrorProvider.SetError(uxtxtNumero, "Por favor, introduzca un nombre.")
                Validacion = False
                Exit Function
            Else
                uxErrorProvider.SetError(uxtxtNumero, String.Empty)
            End If

        Catch ex As Exception
            ' An exception during validation also blocks the save.
            Validacion = False
            Log(ex, Me)
        End Try

    End Function

#End Region

End Class
