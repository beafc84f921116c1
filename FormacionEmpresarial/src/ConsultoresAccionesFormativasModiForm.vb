' Edits the list of training actions linked to one consultant, using the consultor id that must be
' set through IdConsultor before loading. Loading fills the grid from myDataTable and appends the
' consultant's name to the form title. Add and Remove change only that in-memory table; removals
' also remember the link ids being dropped. GuardarOtrosDatos then persists the changes: it
' inserts each added row, and afterwards sends all remembered removals in a single delete call.
Imports System.Windows.Forms.DataGridViewColumn
Imports System.Windows.Forms.DataGridView
Imports System.Windows.Forms.Control
Imports System.Data.SqlClient

Imports Recursos
Imports Recursos.Comun
Imports Recursos.Comun.Datos
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.EventosUsuario

Public Class ConsultoresAccionesFormativasModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

#Region " Declaraciones "

    Private iIdConsultor As Integer
    ''' <summary>
    ''' Comma-terminated list of link ids pending deletion; removing links 5 and 8 leaves "5,8,". It
    ''' starts as Nothing, which VB string concatenation treats as empty.
    ''' </summary>
    Private sCadenaIdsEliminados As String
    Private bDatosCambiados As Boolean = False

#End Region

#Region " Propiedades "
    Property IdConsultor() As Integer
        Get
            Return iIdConsultor
        End Get
        Set(ByVal Value As Integer)
            iIdConsultor = Value
        End Set
    End Property
#End Region

#Region " Métodos "

#Region " Carga de Datos "
    Public Overrides Function CargarDatos() As DataTable
        Try
            'CargaGrid
            myDataTable = Datos.Select("up_fe_Consultores_AccionesFormativas_Select", "@IdConsultor", iIdConsultor)
            CargaGrid(myDataTable, uxgrd)

            'Nombre del consultor en el título del formulario
            Dim drDatosConsultor As DataRow = Datos.SelectRegistro("up_fe_Consultores_Select", "IdConsultor", iIdConsultor)
            ' A missing consultant or a null name leaves the title unchanged instead of failing.
            If drDatosConsultor IsNot Nothing Then
                If drDatosConsultor("Nombre") IsNot DBNull.Value Then
                    Me.Text += CStr(drDatosConsultor("Nombre")).Trim
                End If
            End If

            Return myDataTable
        Catch ex As Exception
            Log(ex, Me)
            ' On failure, callers receive an empty table rather than an exception.
            Return New DataTable
        End Try
    End Function

    Public Overrides Sub CargarControles()
        Try
            'CargaGrid
            myDataTable = Datos.Select("up_fe_Consultores_AccionesFormativas_Select", "@IdConsultor", iIdConsultor)
            CargaGrid(myDataTable, uxgrd)

            'Nombre del consultor en el título del formulario
            Dim drDatosConsultor As DataRow = Datos.SelectRegistro("up_fe_Consultores_Select", "IdConsultor", iIdConsultor)
            If drDatosConsultor IsNot Nothing Then
                If drDatosConsultor("Nombre") IsNot DBNull.Value Then
                    Me.Text += CStr(drDatosConsultor("Nombre")).Trim
                End If
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub
#End Region

#Region " Botón Quitar "

    'El botón Eliminar quita el registro seleccionado de la lista.
    Private Sub uxbtnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnEliminar.Click
        Try
            Dim drVista As DataRow = CogeRegistroActual(uxgrd)
            If drVista Is Nothing Then
                'Se debe seleccionar un registro.
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Modificación")
                Exit Sub
            End If

            If MsgBox("¿Confirma que desea quitar la acción seleccionada?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Atención") _
                = MsgBoxResult.Yes Then
                'Antes de borrar guardo el ID en una cadena concatenando con comas
                'El IdConsultorAccionFormativa es un campo hidden en el grid
                If drVista(uxColumnIdConsultorAccionFormativa.DataPropertyName) IsNot DBNull.Value Then
                    sCadenaIdsEliminados += CStr(drVista(uxColumnIdConsultorAccionFormativa.DataPropertyName)) & ","
                End If
                'Borra la fila de la lista
                EliminarRegistro(uxgrd)
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub
#End Region

    Private Sub uxbtnAñadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnAñadir.Click
        Try
            'Formulario que muestra la lista de Acciones formativas 
            Dim fAccionFormativa As New CompartidoFormacionEmpresarial.AccionesFormativasForm
            fAccionFormativa.ModoSeleccion = True
            fAccionFormativa.ShowDialog()

            'Recoge los datos del registro seleccionado
            If fAccionFormativa.IdRegistroSeleccionado = 0 Then Exit Sub
            Dim drSeleccion As DataRow = Datos.SelectRegistro("up_fe_AccionesFormativas_Select", "@IdAccionFormativa", fAccionFormativa.IdRegistroSeleccionado)

            'Carga los datos en el grid
            If drSeleccion IsNot Nothing Then
                Dim drNueva As DataRow = myDataTable.NewRow
                For Each col As DataColumn In myDataTable.Columns
                    ' The link id is skipped because this link is not stored yet. Every other
                    ' column of myDataTable must also exist in the selected action row, or the
                    ' indexing throws and is logged.
                    If col.ColumnName <> uxColumnIdConsultorAccionFormativa.DataPropertyName Then
                        drNueva(col.ColumnName) = drSeleccion(col.ColumnName)
                    End If
                Next
                ' The row is added with state Added, and that state is what marks it for insertion
                ' when saving.
                myDataTable.Rows.Add(drNueva)
            End If

        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

#Region " Validaciones y guardados "
    Public Overrides Function ValidarDatos() As Boolean
        Try
            Return True
        Catch ex As Exception
            ValidarDatos = False
            Log(ex, Me)
        End Try
    End Function

    Public Overrides Sub GuardarOtrosDatos()
        Try
            'Recorre las filas de la DataTable para detectar las añadidas
            'Para las que son nuevas, guarda los datos
            For Each dr As DataRow In myDataTable.Rows
                ' Only new rows are inserted. Rows loaded from the database are not written again.
                If dr.RowState = DataRowState.Added Then
                    Dim gpConsultor_AccionFormativa As New GestorParametros
                    ' InputOutput lets the insert procedure return the generated link id in this
                    ' parameter.
                    gpConsultor_AccionFormativa.Add("@IdConsultorAccionFormativa", 0, ParameterDirection.InputOutput)
                    gpConsultor_AccionFormativa.Add("@IdConsultor", iIdConsultor)
                    gpConsultor_AccionFormativa.Add("@IdAccionFormativa", CInt(dr(uxColumnIdAccionFormativa.DataPropertyName)))
                    Datos.Execute("up_fe_Consultores_AccionesFormativas_Insert", gpConsultor_AccionFormativa)
                    ' The new id is stored back in the row, so removing this row later queues its
                    ' real id for deletion.
                    dr(uxColumnIdConsultorAccionFormativa.DataPropertyName) = gpConsultor_AccionFormativa("@IdConsultorAccionFormativa").Value
                End If
            Next

            'En la variable sCadenaIdsEliminados van los IDs seleccionados para su eliminación
            If Not String.IsNullOrEmpty(sCadenaIdsEliminados) Then
                ' All removed links are deleted in one call with the comma-separated list, after
                ' the inserts have run.
                Datos.Execute("up_fe_Consultores_AccionesFormativas_Delete", "@CadenaIdsConsultorAccionFormativa", sCadenaIdsEliminados)
                ' The list is cleared only after the delete succeeds, so a failed save keeps the
                ' pending ids.
                sCadenaIdsEliminados = String.Empty
            End If
        Catch ex As Exception
            ' The error is rethrown with its original stack, so the caller decides how a failed
            ' save is handled instead of it being logged here.
            Throw
        End Try
    End Sub
#End Region

#End Region

End Class
