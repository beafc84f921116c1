' Lists course teachers for searching. The base search form's new, view, modify and delete buttons
' are removed, and the remaining and extra toolbar buttons get handlers through their Tag. The
' course filter panel produces both the query parameters and a readable filter description. Most
' extra actions read the grid's current row, take its id from the NombreIdRegistro column and open
' a related form; the platform action instead sends a list of ids. After each load the incidences
' column is highlighted, and the contract-type filter shows the labour-type filter only while its
' value is 62.
#Region " Importaciones "

Imports Recursos.Comun.ControlUX
Imports Recursos.Comun
Imports System.Data.SqlClient
Imports RecursosFE
Imports RecursosFE.ComunFE

#End Region

Public Class DocentesCursosForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda20

#Region " Eventos Sobrescritos " 

    ''' <summary>
    ''' Formateo de toolstrip
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub PreInicializacion()
        ' Removes four standard buttons from the general toolbar. The record actions left on the
        ' bar are the ones given handlers in EstablecerManejadoresAcciones.
        EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonNuevo)
        EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonVer)
        EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonModificar)
        EliminaBotonBarra(Me.uxToolStripGeneral, Me.uxToolStripButtonEliminar)
    End Sub

    ''' <summary>
    ''' Personalizar los manejadores de eventos
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub EstablecerManejadoresAcciones()
        ' The base wiring runs first, so the Tag assignments below override anything it sets on
        ' the same buttons. Each Tag holds an EventHandler delegate rather than a direct Click
        ' subscription.
        MyBase.EstablecerManejadoresAcciones()

        Me.uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
        Me.uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
        Me.uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)

        ' These five buttons belong to this form only. Each delegate points to a private handler
        ' further down.
        Me.uxToolStripButtonVerIncidencias.Tag = New EventHandler(AddressOf VerIncidencias)
        Me.uxToolStripButtonDatosAsesoria.Tag = New EventHandler(AddressOf DatosAsesoria)
        Me.uxToolStripButtonAltaDocentePlataforma.Tag = New EventHandler(AddressOf AltaDocentePlataforma)
        Me.uxToolStripButtonVerAlertas.Tag = New EventHandler(AddressOf VerAlertas)
        Me.uxToolStripButtonCosteDocente.Tag = New EventHandler(AddressOf CosteDocente)
    End Sub


    Public Overrides Sub Busqueda()

        ' Before every search, IdTipo in the first row of each bound table is overwritten with -1,
        ' whatever it held. The cast needs the data source to be a DataTable with at least one row
        ' and an IdTipo column. A combo with no data source is skipped.
        If Not Me.uxfltTipoContrato.ComboBox.DataSource Is Nothing Then
            CType(Me.uxfltTipoContrato.ComboBox.DataSource, DataTable).Rows(0).Item("IdTipo") = -1
        End If
        If Not Me.uxfltTipoLaboral.ComboBox.DataSource Is Nothing Then
            CType(Me.uxfltTipoLaboral.ComboBox.DataSource, DataTable).Rows(0).Item("IdTipo") = -1
        End If

        ' The base search runs last, so it sees the rewritten first-row values.
        MyBase.Busqueda()
    End Sub

    ''' <summary>
    ''' Opens incidences as a non-modal MDI child of the main form. They are scoped to the
    ''' Docentes_cursos relation type and the selected row's id.
    ''' </summary>
    Private Sub VerIncidencias(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim drCurso As DataRow
        Dim frm As New IncidenciasForm
        Try
            drCurso = Recursos.Comun.ControlUX.CogeRegistroActual(Me.uxgrd)
            ' With no current row, the user is told and the form is never shown.
            If drCurso Is Nothing Then
                MsgBox("Por favor seleccione un registro.", MsgBoxStyle.Information, "Ver incidencias")
                Exit Sub
            End If
            frm.MdiParent = Recursos.Declaraciones.GLOBAL_FormularioPrincipalInstancia
            frm.Text = "Incidencias de docentes de cursos"
            frm.IdTipoRelacion = RecursosFE.ComunFE.Datos.TiposRelacion.Docentes_cursos
            ' CInt on the id column throws for DBNull. The Catch below logs the error and no form
            ' appears.
            frm.IdCursoDocente = CInt(drCurso.Item(Me.NombreIdRegistro))
            frm.Show()
        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    Private Sub AltaDocentePlataforma(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The current row is only checked for existence. The ids actually sent come from
        ' CreaListaEnteros over the grid's IdCursoDocente column, joined with commas. Unlike the
        ' other handlers there is no Try/Catch here, so an exception escapes to the caller.
        Dim drCurso As DataRow = Recursos.Comun.ControlUX.CogeRegistroActual(Me.uxgrd)
        If Not drCurso Is Nothing Then
            Dim listaEnteros As String = Recursos.Comun.ControlUX.CreaListaEnteros(Me.uxgrd, "IdCursoDocente", ",")
            RecursosFE.ComunFE.Datos.AltaDocentePlataforma(listaEnteros)
        Else
            MsgBox("Por favor, seleccione un registro", MsgBoxStyle.Information, "Atención")
        End If
    End Sub

    Private Sub VerAlertas(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Follows the same steps as VerIncidencias, but with AlertasForm and its own caption.
        Dim frm As New AlertasForm
        Dim drCurso As DataRow
        Try
            drCurso = Recursos.Comun.ControlUX.CogeRegistroActual(Me.uxgrd)
            If drCurso Is Nothing Then
                MsgBox("Por favor seleccione un registro.", MsgBoxStyle.Information, "Ver alertas")
                Exit Sub
            End If
            frm.MdiParent = Recursos.Declaraciones.GLOBAL_FormularioPrincipalInstancia
            frm.Text = "Alertas de docentes de cursos"
            frm.IdTipoRelacion = RecursosFE.ComunFE.Datos.TiposRelacion.Docentes_cursos
            frm.IdCursoDocente = CInt(drCurso.Item(Me.NombreIdRegistro))
            frm.Show()
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub DatosAsesoria(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Both dialog actions share AbreFormularioDocente, which validates the selection and
        ' passes the record id.
        AbreFormularioDocente(New DatosAsesoriaModiForm, "Datos de asesoría")
    End Sub

    Private Sub CosteDocente(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AbreFormularioDocente(New CosteDocenteModiForm, "Coste docente")
    End Sub

    ''' <summary>
    ''' Abre el formulario como diálogo sobre el docente de curso seleccionado (IdCursoDocente).
    ''' </summary>
    Private Sub AbreFormularioDocente(ByVal frm As Recursos.Comun.ControlUX.GalvaraFormModi20, ByVal titulo As String)
        ' Id is set before ShowDialog so the dialog has the selected record's id when it opens.
        ' The call blocks until the dialog closes. titulo is used only as the caption of the
        ' no-selection message.
        Try
            Dim drCurso As DataRow = Recursos.Comun.ControlUX.CogeRegistroActual(Me.uxgrd)
            If drCurso Is Nothing Then
                MsgBox("Por favor seleccione un registro.", MsgBoxStyle.Information, titulo)
                Exit Sub
            End If
            frm.Id = CInt(drCurso.Item(Me.NombreIdRegistro))
            frm.ShowDialog()
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Creación de formulario de modificación
    ''' </summary>
    ''' <param name="tipoAccion"></param>
    ''' <remarks></remarks>
    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As Recursos.Comun.ControlUX.TipoAccionEstandarFormulario) As Recursos.Comun.ControlUX.GalvaraFormModi20
        ' Returns a plain GalvaraFormModi20 whatever tipoAccion is passed.
        Dim frmModi As New Recursos.Comun.ControlUX.GalvaraFormModi20
        Return frmModi
    End Function

    ''' <summary>
    ''' Devuelve los valores de los controles del filtro
    ''' </summary>
    ''' <param name="parametros">Colección de parámetros utilizados para la consulta</param>
    ''' <param name="cadenaFiltrado">Cadena con el nombre de los campos y los valores utilizados para la consulta</param>
    ''' <remarks></remarks>
    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As Recursos.Comun.Datos.GestorParametros, ByRef cadenaFiltrado As String)
        ' Each filter is applied only when its checkbox is ticked. It adds parameters to the ByRef
        ' parametros and appends to the ByRef cadenaFiltrado. Text filters match by prefix, except
        ' the year, which must match exactly. Each date filter adds a Desde/Hasta pair. Combos
        ' pass SelectedValue, and list boxes pass a comma-separated integer list.
        With Me.uxFiltroCursos

            If .CheckBoxCodigoAccion.Checked Then
                parametros.Add("@CodigoAccion", .TextBoxCodigoAccion.Text)
                CreaCadenaFiltro(cadenaFiltrado, .CheckBoxCodigoAccion, .TextBoxCodigoAccion, CadenaArgs.I_Comienza_Por)
            End If

            If .CheckBoxCodigoCurso.Checked Then
                parametros.Add("@Codigo", .TextBoxCodigoCurso.Text)
                CreaCadenaFiltro(cadenaFiltrado, .CheckBoxCodigoCurso, .TextBoxCodigoCurso, CadenaArgs.I_Comienza_Por)
            End If

            If .CheckBoxAño.Checked Then
                ' The year is passed as raw text, with no numeric conversion here.
                parametros.Add("@Año", .TextBoxAño.Text)
                CreaCadenaFiltro(cadenaFiltrado, .CheckBoxAño, .TextBoxAño, CadenaArgs.I_Es_Igual_a)
            End If

            If .CheckBoxDenominacion.Checked Then
                parametros.Add("@Denominacion", .TextBoxDenominacion.Text)
                CreaCadenaFiltro(cadenaFiltrado, .CheckBoxDenominacion, .TextBoxDenominacion, CadenaArgs.I_Comienza_Por)
            End If

            If .CheckBoxFechaInicio.Checked Then
                ' DateTimePicker.Value includes the time of day, so both range ends carry whatever
                ' time the pickers hold.
                parametros.Add("@FechaInicioDesde", .DateTimePickerFechaInicioDesde.Value)
                parametros.Add("@FechaInicioHasta", .DateTimePickerFechaInicioHasta.Value)
                CreaCadenaFiltro(cadenaFiltrado, .CheckBoxFechaInicio, .DateTimePickerFechaInicioDesde, .DateTimePickerFechaInicioHasta)
            End If

            If .CheckBoxFechaFin.Checked Then
                parametros.Add("@FechaFinDesde", .DateTimePickerFechaFinDesde.Value)
                parametros.Add("@FechaFinHasta", .DateTimePickerFechaFinHasta.Value)
                CreaCadenaFiltro(cadenaFiltrado, .CheckBoxFechaFin, .DateTimePickerFechaFinDesde, .DateTimePickerFechaFinHasta)
            End If

            If .CheckBoxFechaComunicacionFTFE.Checked Then
                parametros.Add("@FechaComunicacionFTFEDesde", .DateTimePickerFechaComunicacionFTFEDesde.Value)
                parametros.Add("@FechaComunicacionFTFEHasta", .DateTimePickerFechaComunicacionFTFEHasta.Value)
                CreaCadenaFiltro(cadenaFiltrado, .CheckBoxFechaComunicacionFTFE, .DateTimePickerFechaComunicacionFTFEDesde, .DateTimePickerFechaComunicacionFTFEHasta)
            End If

            If .CheckBoxBonificado.Checked Then
                ' SelectedValue is passed as is, so with no selection the parameter receives
                ' Nothing.
                parametros.Add("@IdTipoBonificacion", .ComboBoxBonificado.SelectedValue)
                CreaCadenaFiltro(cadenaFiltrado, .CheckBoxBonificado, .ComboBoxBonificado)
            End If

            If .CheckBoxFechaBonificado.Checked Then
                parametros.Add("@FechaBonificadoDesde", .DateTimePickerFechaBonificadoDesde.Value)
                parametros.Add("@FechaBonificadoHasta", .DateTimePickerFechaBonificadoHasta.Value)
                CreaCadenaFiltro(cadenaFiltrado, .CheckBoxFechaBonificado, .DateTimePickerFechaBonificadoDesde, .DateTimePickerFechaBonificadoHasta)
            End If

            If .CheckBoxDelegacion.Checked Then
                parametros.Add("@IdDelegacion", .ComboBoxDelegacion.SelectedValue)
                CreaCadenaFiltro(cadenaFiltrado, .CheckBoxDelegacion, .ComboBoxDelegacion)
            End If

            If .CheckBoxEntidadImpartidora.Checked Then
                parametros.Add("@IdEntidadImpartidora", .ComboBoxEntidadImpartidora.SelectedValue)
                CreaCadenaFiltro(cadenaFiltrado, .CheckBoxEntidadImpartidora, .ComboBoxEntidadImpartidora)
            End If

            If .CheckBoxTipoProducto.Checked Then
                ' The three list-box filters pass their selected ids as one comma-joined string
                ' under a plural parameter name.
                parametros.Add("@IdsTipoProducto", CreaListaEnteros(.ListBoxTipoProducto, ","))
                CreaCadenaFiltro(cadenaFiltrado, .CheckBoxTipoProducto, .ListBoxTipoProducto)
            End If

            If .CheckBoxEstado.Checked Then
                parametros.Add("@IdsTipoEstado", CreaListaEnteros(.ListBoxEstado, ","))
                CreaCadenaFiltro(cadenaFiltrado, .CheckBoxEstado, .ListBoxEstado)
            End If

            If .CheckBoxModalidad.Checked Then
                parametros.Add("@IdsTipoModalidad", CreaListaEnteros(.ListBoxModalidad, ","))
                CreaCadenaFiltro(cadenaFiltrado, .CheckBoxModalidad, .ListBoxModalidad)
            End If

            If .CheckBoxAgrupacion.Checked Then
                parametros.Add("@IdAgrupacion", .ComboBoxAgrupacion.SelectedValue)
                CreaCadenaFiltro(cadenaFiltrado, .CheckBoxAgrupacion, .ComboBoxAgrupacion)
            End If

        End With

    End Sub

    ''' <summary>
    ''' Carga los datos en el formulario modificación
    ''' </summary>
    ''' <param name="id">Identificador del registro a obtener</param>
    ''' <remarks></remarks>
    Public Overrides Function CargarDatos(ByVal id As Object) As Object
        ' No record is loaded by this form; it always returns Nothing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Resalta en el grid los registros con incidencias
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub DespuesCargarDatos()
        ' Runs after the base load, so the highlighting is applied to the freshly filled grid
        ' rows.
        PintarGrid()
    End Sub

    ''' <summary>
    ''' Comprobación previa a la eliminación
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Function ComprobacionEliminar() As Boolean
        ' Deletion is always allowed.
        Return True
    End Function

    ''' <summary>
    ''' Does nothing for any id.
    ''' </summary>
    Public Overrides Sub EliminarPersonalizado(ByVal id As Integer)

    End Sub

#End Region

#Region " Métodos "

    Private Sub PintarGrid()
        Dim drFila As DataGridViewRow
        Try
            ' Layout is suspended during the loop so the grid is not laid out again after each
            ' cell's style change.
            Me.uxgrd.SuspendLayout()
            For Each drFila In Me.uxgrd.Rows
                ' A null cell value becomes an empty string before the comparison. For example,
                ' "Sí" turns the cell LightCoral, while "No" or DBNull leaves it as it was.
                ' Non-matching cells are never reset, so an earlier colour stays.
                If Recursos.Comun.Datos.IsNull(drFila.Cells.Item("uxColumnConIncidencias").Value, String.Empty) = "Sí" Then
                    drFila.Cells.Item("uxColumnConIncidencias").Style.BackColor = Color.LightCoral
                End If
            Next
            Me.uxgrd.ResumeLayout()
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub uxfltTipoContrato_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfltTipoContrato.SelectionChangeCommitted

        ' A Nothing or null Valor becomes 0. Only 62 shows the labour-type filter; any other
        ' value, including 0, hides it.
        If CInt(Recursos.Comun.Datos.IsNullOrNothing(uxfltTipoContrato.Valor, 0)) = 62 Then
            Me.uxfltTipoLaboral.Visible = True
        Else
            Me.uxfltTipoLaboral.Visible = False
            ' Unticks the labour-type filter as it is hidden, so it is not left checked while out
            ' of sight.
            Me.uxfltTipoLaboral.Checked = False
        End If

    End Sub

    Private Sub uxfltTipoContrato_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfltTipoContrato.CheckedChanged

        ' Both conditions must hold. For example, unticking the contract filter hides the
        ' labour-type filter even when its value is still 62. VB's And does not short-circuit, so
        ' the value check runs even when unchecked.
        If uxfltTipoContrato.Checked And CInt(Recursos.Comun.Datos.IsNullOrNothing(uxfltTipoContrato.Valor, 0)) = 62 Then
            Me.uxfltTipoLaboral.Visible = True
        Else
            Me.uxfltTipoLaboral.Visible = False
            Me.uxfltTipoLaboral.Checked = False
        End If

    End Sub

#End Region

End Class
