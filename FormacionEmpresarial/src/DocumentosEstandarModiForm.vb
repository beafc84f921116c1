' Lets the user choose which standard documents are assigned to one type, using an assignment
' panel that shows available and assigned grids. The caller sets IdTipo and EsDiploma before
' showing the form, and both values feed every query the panel runs. Searching rebuilds the
' available-list parameters from the assigned ids, the optional name and document-type filters and
' the diploma flag. Saving asks for confirmation, stamps the type id onto the save parameters,
' stores the assignments and closes the form.
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.Datos
Imports Recursos.Comun


Public Class DocumentosEstandarModiForm

    Dim myDataTable As DataTable
    Dim iIdTipo As Integer
    Dim bEsDiploma As Byte

#Region "Propiedades"

    Public Property IdTipo() As Integer
        Get
            Return iIdTipo
        End Get
        Set(ByVal Value As Integer)
            iIdTipo = Value
        End Set
    End Property

    Public Property EsDiploma() As Byte
        Get
            Return bEsDiploma
        End Get
        Set(ByVal Value As Byte)
            bEsDiploma = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Errors while loading icons are only logged, so the form still opens.
    ''' </summary>
    Private Sub PlantillaModiForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            CargaIconos(Me)
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

#Region "Boton guardar"

    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click

        Try

            Cursor = Cursors.WaitCursor

            ' Any answer other than Yes restores the cursor and returns without touching the
            ' panel.
            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes Then
                Cursor = Cursors.Default
                Exit Sub
            End If

            ' Setting the default ties the saved assignments to the current type, so IdTipo must
            ' be set before saving.
            uxpnlDocumentos.ParametrosGuardar.Parametros("@IdTipo").ValorPorDefecto = iIdTipo
            uxpnlDocumentos.GuardaDatosAsignados()

            Me.Close()

            Cursor = Cursors.Default
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try

    End Sub

    Private Function Validacion() As Boolean

        Try
            Return True
        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
            Return False
        End Try

    End Function


#End Region

#Region "Botones buscar"

    Private Sub uxbtnBuscarDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarDocumentos.Click
        Try

            Dim sIdsDocumentosParam As String
            Dim sIdsTipoDocumentosParam As String

            'Cargamos información
            uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Clear()

            'Documentos
            sIdsDocumentosParam = CreaListaEnteros(uxpnlDocumentos.GridAsignados, "IdDocumento", ",", True, ControlUX.FormaSeleccion.Todos)
            ' Sends every id in the assigned grid as a comma-separated string such as "3,7". An
            ' empty grid sends DBNull instead of an empty string.
            uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Add("@IdsDocumentos", IIf(String.IsNullOrEmpty(sIdsDocumentosParam), DBNull.Value, sIdsDocumentosParam))

            'Nombre
            If uxfltNombre.Checked Then
                uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Add(uxfltNombre.NombreParametro, uxfltNombre.Valor)
            End If

            'Tipo documento
            If uxfltTipoDocumento.Checked Then
                ' Builds a comma-separated list of the type ids in the filter list box. This
                ' parameter is only added while the filter is checked.
                sIdsTipoDocumentosParam = CreaListaEnteros(uxfltTipoDocumento.ListBox, ",", True, False)
                uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Add(uxfltTipoDocumento.NombreParametro, sIdsTipoDocumentosParam)
            End If

            'Parámetro Es diploma
            uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Add("@EsDiploma", bEsDiploma)

            ' Runs only after the parameter set has been cleared and rebuilt, so no values from an
            ' earlier search carry over.
            uxpnlDocumentos.CargaDatosDisponibles()

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region

#Region "Paneles de asignación"

    ''' <summary>
    ''' Runs before the panel loads its assigned rows and limits them to this form's type and
    ''' diploma flag.
    ''' </summary>
    Private Sub uxpnlAsignacionDocumentos_PreCargaAsignados(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxpnlDocumentos.PreCargaAsignados
        uxpnlDocumentos.ParametrosSelectAsignados.Parametros.Add("@IdTipo", iIdTipo)
        uxpnlDocumentos.ParametrosSelectAsignados.Parametros.Add("@EsDiploma", bEsDiploma)
    End Sub

#End Region

#Region "Filtros"

    ''' <summary>
    ''' Each toggle reloads the filter list from up_fe_Tipos_Select. The list is limited to types
    ''' defined as document types and shows Nombre, with IdTipo as the value.
    ''' </summary>
    Private Sub uxfltTipoDocumento_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfltTipoDocumento.CheckedChanged
        Dim g As New GestorParametros

        Try

            g.Add("IdTipoDefinicion", RecursosFE.ComunFE.Datos.TipoDefinicion.TipoDocumento)
            CargaFiltro(Me.uxfltTipoDocumento.CheckBox, Me.uxfltTipoDocumento.ListBox, "up_fe_Tipos_Select", "Nombre", "IdTipo", g)

        Catch ex As Exception
            Recursos.Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region

End Class
