' Lets the user edit which standard documentation items are assigned to one type, whose id the
' caller stores in IdTipo. The documentation panel loads assigned rows with that id. The search
' button refills the available rows from the name and documentation-type filters, leaving out
' items already assigned. Saving writes the assignments under the same id and closes the form, so
' IdTipo must be set before assigned rows load or a save runs.
Imports System.Data.SqlClient

Imports Recursos
Imports CompartidoFormacionEmpresarial
Imports Recursos.Comun
Imports Recursos.Comun.Datos
Imports Recursos.Comun.ControlUX

Public Class DocumentacionEstandarModiForm

    Private myDataTable As DataTable
    ''' <summary>
    ''' Type id that scopes both the assigned query and the save; it stays 0 if the caller never
    ''' sets IdTipo.
    ''' </summary>
    Private iIdTipo As Integer

    Public Property IdTipo() As Integer
        Get
            Return iIdTipo
        End Get
        Set(ByVal value As Integer)
            iIdTipo = value
        End Set
    End Property


#Region "Eventos del formulario"

    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            CargaIconos(Me)

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)

        End Try

    End Sub

#End Region

#Region "Botones del formulario"

    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click

        Try
            Cursor = Cursors.WaitCursor

            ' Any answer other than Yes cancels the save and restores the cursor.
            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Confirmación") <> MsgBoxResult.Yes Then
                Cursor = Cursors.Default
                Exit Sub
            End If

            ' Setting the type id as the default for @IdTipo ties every saved assignment to this
            ' type.
            uxpnlDocumentacion.ParametrosGuardar.Parametros("@IdTipo").ValorPorDefecto = iIdTipo
            uxpnlDocumentacion.GuardaDatosAsignados()

            Me.Close()

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            Recursos.Comun.ControlErrores.Log(ex, Me)

        End Try

    End Sub

#End Region

#Region "Métodos del formulario"

    Private Function Validacion() As Boolean

        Try
            Return True

        Catch ex As Exception
            Validacion = False
            Recursos.Comun.ControlErrores.Log(ex, Me)

        End Try
    End Function

#End Region

    Private Sub uxbtnBuscarDocumentacion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxbtnBuscarDocumentacion.Click

        Try
            Dim sVal As String
            Dim sTipos As String


            ' Cleared on each search so parameters from the previous search are not added a second
            ' time.
            uxpnlDocumentacion.ParametrosSelectDisponibles.Parametros.Clear()


            sVal = CreaListaEnteros(uxpnlDocumentacion.GridAsignados, "IdDocumentacion", ",", True, FormaSeleccion.Todos)
            ' Assigned ids are joined with "," (ids 3 and 7 give "3,7") so the query can skip
            ' them; with no assigned rows, DBNull is sent instead of an empty string.
            uxpnlDocumentacion.ParametrosSelectDisponibles.Parametros.Add("@IdsDocumentacion", IIf(sVal = "", DBNull.Value, sVal))

            If uxfltNombre.Checked = True Then
                uxpnlDocumentacion.ParametrosSelectDisponibles.Parametros.Add(uxfltNombre.NombreParametro, uxfltNombre.Valor)
            End If

            If uxfltTipoDocumentacion.Checked = True Then
                ' Added only when the filter is checked, as a comma-joined list built from the
                ' filter's list box.
                sTipos = CreaListaEnteros(uxfltTipoDocumentacion.ListBox, ",", True, False)
                uxpnlDocumentacion.ParametrosSelectDisponibles.Parametros.Add(uxfltTipoDocumentacion.NombreParametro, sTipos)
            End If

            uxpnlDocumentacion.CargaDatosDisponibles()

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)

        End Try

    End Sub

    Private Sub uxpnlAsignacionDocumentacion_PreCargaAsignados(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlDocumentacion.PreCargaAsignados

        ' Runs before the panel loads assigned rows and restricts them to the current type.
        uxpnlDocumentacion.ParametrosSelectAsignados.Parametros.Add("@IdTipo", iIdTipo)

    End Sub


    Private Sub uxfltTipoDocumentacion_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfltTipoDocumentacion.CheckedChanged

        Dim oParams As New GestorParametros

        Try
            ' Limits the filter to types defined as documentation types before filling it from
            ' up_fe_Tipos_Select.
            oParams.Add("IdTipoDefinicion", RecursosFE.ComunFE.Datos.TipoDefinicion.TipoDocumentacion)

            CargaFiltro(uxfltTipoDocumentacion.CheckBox, uxfltTipoDocumentacion.ListBox, "up_fe_Tipos_Select", "Nombre", "IdTipo", oParams)

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)

        End Try

    End Sub
End Class
