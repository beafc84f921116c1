Imports Recursos
Imports Recursos.Comun.Datos
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.Funciones

''' <summary>
''' Links standard materials to one grouping through uxpnlMateriales, whose stored procedures are
''' set in the designer.
''' </summary>
Public Class MaterialesEstandarModiForm

#Region "Declaraciones"

    Private myDataTable As DataTable
    Private iIdTipo As Integer

    Public Property IdTipo() As Integer
        Get
            Return iIdTipo
        End Get

        Set(ByVal Value As Integer)
            iIdTipo = Value
        End Set
    End Property
#End Region 'Declaraciones

#Region "Eventos"
    ' PlantillaModiForm_Load()
    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Carga los iconos del formulario de modificación
            CargaIconos(Me)

        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ' uxbtnGuardar_Click()
    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click
        Try
            ' Actualiza el cursor al modo Datos
            Me.Cursor = Cursors.WaitCursor

            ' Mensaje de confirmación de guardar
            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Confirmación") <> MsgBoxResult.Yes Then
                ' Cancelada la confirmación, actualiza el cursor y sale
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ' Must be set before GuardaDatosAsignados. The designer leaves the "@IdTipo" default
            ' as Nothing, so every saved row takes its IdTipo from here, passed as a string.
            uxpnlMateriales.ParametrosGuardar.Parametros("@IdTipo").ValorPorDefecto = CStr(iIdTipo)

            ' Actualiza los datos del panel de asignación
            uxpnlMateriales.GuardaDatosAsignados()

            ' Cierra el formulario
            Me.Close()

            ' Actualiza el cursor
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Log(ex, Me)
        End Try
    End Sub

    ' Validacion()
    Private Function Validacion() As Boolean
        Try
            ' Indicamos que la validación no ha encontrado irregularidades
            Validacion = True

        Catch ex As Exception
            Validacion = False
            Log(ex, Me)
        End Try
    End Function

    ' uxbtnBuscarMateriales_Click()
    Private Sub uxbtnBuscarMateriales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarMateriales.Click
        Dim sIdsManuales, sIdsTipoManual As String
        Try
            ' Cambia el cursor al modo Datos
            Me.Cursor = Cursors.WaitCursor

            ' Limpia los parámetros del procedimiento almacenado
            uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Clear()

            ' Carga los ids de los materiales ya asignados
            sIdsManuales = CreaListaEnteros(uxpnlMateriales.GridAsignados, "IdManual", ",", True, FormaSeleccion.Todas)
            ' Parameters are cleared and rebuilt on every search, so the ids of all assigned rows
            ' are sent each time. With no assigned rows, DBNull is sent instead of an empty
            ' string.
            uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Add("@IdsManuales", IIf(String.IsNullOrEmpty(sIdsManuales), DBNull.Value, sIdsManuales))

            ' Pasa el parámetro del filtro de texto
            If uxfltNombreMaterial.Checked Then
                ' Unchecked filters add no parameter at all, so the query is not restricted by
                ' them.
                uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Add("@Nombre", uxfltNombreMaterial.Valor)
            End If

            ' Pasa el parámetro del filtro de activo
            If uxfltActivo.Checked Then
                uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Add("@Activo", uxfltActivo.Valor)
            End If

            ' Pasa el parámetro de filtro de tipos de materiales
            If uxfltTipoManual.Checked Then
                ' The selected material types are sent as one comma-separated string rather than
                ' as separate parameters.
                sIdsTipoManual = CreaListaEnteros(uxfltTipoManual.ListBox, ",", True, False)
                uxpnlMateriales.ParametrosSelectDisponibles.Parametros.Add("@IdsTipoManual", sIdsTipoManual)
            End If

            ' Carga los datos disponibles con los parámetros anteriores
            uxpnlMateriales.CargaDatosDisponibles()

            ' Restaura el cursor
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

#End Region 'Eventos

End Class
