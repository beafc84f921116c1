' Edit form for one documentation record. On load it fetches the record by its id and copies three
' fields into the controls. On save it asks for confirmation, validates, and writes the fields
' through a GestorEnlaces built on the loaded table. It then reads the record id back and passes
' it to the modalities panel, which saves its assignments. The same id is given to the panel
' before each of its list queries.
Imports Recursos
Imports Recursos.Comun.Datos
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.ControlUX

Public Class DocumentacionModiForm

#Region "Variables"
    ''' <summary>
    ''' Result of the load query. Saving reuses it, so its first row is where the id is read after
    ''' writing.
    ''' </summary>
    Private myDataTable As DataTable
#End Region

#Region "Funciones"
    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            CargaIconos(Me)

            ' Fetches the record whose NombreId column equals Id. If no row comes back, the
            ' controls are left empty.
            myDataTable = [Select](Me.ProcSelect, Me.NombreId, CStr(Id))

            If myDataTable.Rows.Count > 0 Then
                With myDataTable.Rows(0)
                    'Metemos en el formulario los controles los valores de la base de datos.
                    PonerValor(.Item(Me.uxtxtNombre.NombreCampo), Me.uxtxtNombre)
                    PonerValor(.Item(Me.uxcmbTipo.NombreCampo), Me.uxcmbTipo)
                    PonerValor(.Item(Me.uxtxtObservaciones.NombreCampo), Me.uxtxtObservaciones)
                End With
            End If

        Catch ex As Exception
            ' Any load failure is logged and the form stays open with whatever was already filled.
            Log(ex, Me)
        End Try

    End Sub

    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click
        Dim miGestor As New GestorEnlaces(myDataTable)

        Try
            Me.Cursor = Cursors.WaitCursor

            'Lanzamos un mensaje de confirmación
            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes Then
                ' Each early exit restores the cursor itself, because the reset at the end of the
                ' Try is skipped.
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            'Si el controlador indica que los datos no superan la validación entonces salimos del Sub con gestión del cursor.
            If Me.Validacion = False Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            With miGestor
                'Propiedades
                .ProcedimientoInsert = Me.ProcInsert
                .ProcedimientoUpdate = Me.ProcUpdate
                .RellenarPrimerRegistro = True

                'Recuperamos el ID.
                .Add(Me.NombreIdRegistro, Me.NombreId, True)
                .Add(Me.uxtxtNombre.NombreCampo, Me.uxtxtNombre.NombreParametro).Valor = Me.uxtxtNombre.Valor
                .Add(Me.uxcmbTipo.NombreCampo, Me.uxcmbTipo.NombreParametro).Valor = Me.uxcmbTipo.Valor
                .Add(Me.uxtxtObservaciones.NombreCampo, Me.uxtxtObservaciones.NombreParametro).Valor = Me.uxtxtObservaciones.Text

                .Actualiza()
            End With

            ' This runs after Actualiza, so the id is taken from the first row as it stands after
            ' the write. If the table has no rows, this throws, and the Catch resets the cursor,
            ' logs the error and keeps the form open.
            Id = myDataTable.Rows(0)(Me.NombreIdRegistro)
            ' The id becomes the default @IdDocumentacion for the panel's save, so the assignments
            ' point at this record.
            Me.uxPanelAsignacionModalidades.ParametrosGuardar.Parametros("@IdDocumentacion").ValorPorDefecto = Id
            uxPanelAsignacionModalidades.GuardaDatosAsignados()

            ' Runs before Close, and only when both saves finished without an exception.
            Me.OnFinGuardado()

            Me.Close()
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Log(ex, Me)
        End Try
    End Sub
#End Region

#Region "Metodos"

    ''' <summary>
    ''' Método de control de errores en la introducción de datos.
    ''' </summary>
    ''' <returns>False si no se superan las reglas de validación. True en caso de superar la validación en su
    ''' totalidad.</returns>
    Private Function Validacion() As Boolean

        Try
            ' Starts as passing. Only an empty name turns it to False, and any exception also
            ' fails it.
            Validacion = True

            'Comprobar la existencia de campos obligatorios.
            If String.IsNullOrEmpty(Me.uxtxtNombre.Valor) Then
                Me.uxErrorProvider.SetError(Me.uxtxtNombre, "Por favor, introduzca un nombre.")
                Validacion = False
                Exit Function
            Else
                ' Clears an earlier error mark once the name is filled in.
                Me.uxErrorProvider.SetError(Me.uxtxtNombre, String.Empty)
            End If

        Catch ex As Exception
            Validacion = False
            Log(ex, Me)
        End Try

    End Function

#End Region

#Region "UX"
    Private Sub uxPanelAsignacionModalidades_PreCargaDisponibles(sender As Object, e As EventArgs) Handles uxPanelAsignacionModalidades.PreCargaDisponibles
        ' Sets the id as the parameter value before the panel loads its available list, and again
        ' before it loads its assigned list.
        uxPanelAsignacionModalidades.ParametrosSelectDisponibles.Parametros("@IdDocumentacion").Value = Id
    End Sub

    Private Sub uxPanelAsignacionModalidades_PreCargaAsignados(sender As Object, e As EventArgs) Handles uxPanelAsignacionModalidades.PreCargaAsignados
        uxPanelAsignacionModalidades.ParametrosSelectAsignados.Parametros("@IdDocumentacion").Value = Id
    End Sub
#End Region

End Class
