' Builds the course search screen. Busqueda reads the checked filter controls into a
' GestorParametros and a readable summary in the status bar, hands the parameters to the shared
' query thread and starts it. When the thread raises FinBusqueda, its table replaces myDataTable
' and PintarGrid colours the status cells. ActualizaGrid and the save handlers from edit forms
' refresh single records without a full reload, so myDataTable and myThreadConsulta are the state
' all these methods share.
#Region " Imports "

Imports Recursos.Comun
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.Fechas
Imports Recursos.Comun.Datos
Imports Recursos.Comun.Threads
Imports Recursos.Crystal_Reports
Imports Recursos.Comun.Enumerados
Imports Recursos.Business_Galvara

#End Region

Partial Public Class CursosForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda

#Region " Enumerados "

    Enum ModoFormulario
        Normal
        Documentacion
        ImpresionDocumentos
        ImpresionDiplomas
    End Enum

#End Region

#Region " Atributos "

#End Region

#Region " Metodos "


    ''' <summary>
    ''' Parameters are rebuilt only while the query thread is Parado. Ejecuta is called in either
    ''' case, so if the thread is in any other state the parameters it already holds are left as
    ''' they are.
    ''' </summary>
    Private Sub Busqueda()

        Dim myFiltro As New GestorParametros

        Try

            If myThreadConsulta.Estado = ThreadConsulta.EstadoThread.Parado Then

                'Recogemos la información de filtro
                myFiltro = New GestorParametros

                ' Moves the progress bar to 10 as the first visible step of a new search.
                uxToolStripProgressBar.Value = 10

                ' The summary text is built in three steps: it is reset here, each filter appends
                ' to it, and FinalizaCadenaFiltro closes it. Skipping the reset would mix in the
                ' previous search's text.
                InicializaCadenaFiltro(uxToolStripStatusLabelFiltro.Text)
                ' Reads the general filters in GroupBoxFiltros into the same parameter set and
                ' label before the course-specific filters below add theirs.
                CogeInformacionFiltros(GroupBoxFiltros, myFiltro, uxToolStripStatusLabelFiltro.Text)

                'Ahora obtenemos los datos del filtro

                With uxFiltroCursos

                    'CodigoAccion
                    If .CheckBoxCodigoAccion.Checked Then
                        ' Each filter contributes only when its checkbox is ticked, so an unticked
                        ' filter sends no parameter at all. Text boxes are sent as raw strings.
                        myFiltro.Add("@CodigoAccion", .TextBoxCodigoAccion.Text)
                        CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxCodigoAccion, .TextBoxCodigoAccion)
                    End If

                    'Código del curso
                    If .CheckBoxCodigoCurso.Checked Then
                        myFiltro.Add("@Codigo", .TextBoxCodigoCurso.Text)
                        CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxCodigoCurso, .TextBoxCodigoCurso)
                    End If

                    'Año
                    If .CheckBoxAño.Checked Then
                        myFiltro.Add("@Año", .TextBoxAño.Text)
                        ' SinComillas makes the summary show the year without quotes, for example
                        ' "2023" rather than "'2023'".
                        CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxAño, .TextBoxAño, CadenaArgs.SinComillas)
                    End If

                    'Denominación
                    If .CheckBoxDenominacion.Checked Then
                        myFiltro.Add("@Denominacion", .TextBoxDenominacion.Text)
                        CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxDenominacion, .TextBoxDenominacion)
                    End If

                    'FechaInicio
                    If .CheckBoxFechaInicio.Checked Then
                        ' A date filter always adds its Desde and Hasta bounds together as a pair,
                        ' taken from both pickers' Value.
                        myFiltro.Add("@FechaInicioDesde", .DateTimePickerFechaInicioDesde.Value)
                        myFiltro.Add("@FechaInicioHasta", .DateTimePickerFechaInicioHasta.Value)
                        CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxFechaInicio, .DateTimePickerFechaInicioDesde, .DateTimePickerFechaInicioHasta)
                    End If

                    'FechaFin
                    If .CheckBoxFechaFin.Checked Then
                        myFiltro.Add("@FechaFinDesde", .DateTimePickerFechaFinDesde.Value)
                        myFiltro.Add("@FechaFinHasta", .DateTimePickerFechaFinHasta.Value)
                        CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxFechaFin, .DateTimePickerFechaFinDesde, .DateTimePickerFechaFinHasta)
                    End If

                    'FechaComunicacionFTFE
                    If .CheckBoxFechaComunicacionFTFE.Checked Then
                        myFiltro.Add("@FechaComunicacionFTFEDesde", .DateTimePickerFechaComunicacionFTFEDesde.Value)
                        myFiltro.Add("@FechaComunicacionFTFEHasta", .DateTimePickerFechaComunicacionFTFEHasta.Value)
                        CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxFechaComunicacionFTFE, .DateTimePickerFechaComunicacionFTFEDesde, .DateTimePickerFechaComunicacionFTFEHasta)
                    End If

                    'Bonificado
                    If .CheckBoxBonificado.Checked Then
                        ' SelectedValue of the combo is sent as is, so its type depends on how the
                        ' combo was bound.
                        myFiltro.Add("@IdTipoBonificacion", .ComboBoxBonificado.SelectedValue)
                        CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxBonificado, .ComboBoxBonificado)
                    End If

                    'Fecha de bonificación
                    If .CheckBoxFechaBonificado.Checked Then
                        myFiltro.Add("@FechaBonificacionDesde", .DateTimePickerFechaBonificadoDesde.Value)
                        myFiltro.Add("@FechaBonificacionHasta", .DateTimePickerFechaBonificadoHasta.Value)
                        CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxFechaBonificado, .DateTimePickerFechaBonificadoDesde, .DateTimePickerFechaBonificadoHasta)
                    End If

                    'Delegacion
                    If .CheckBoxDelegacion.Checked Then
                        myFiltro.Add("@IdDelegacion", .ComboBoxDelegacion.SelectedValue)
                        CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxDelegacion, .ComboBoxDelegacion)
                    End If

                    'Entidad impartidora
                    If .CheckBoxEntidadImpartidora.Checked Then
                        myFiltro.Add("@IdEntidadImpartidora", .ComboBoxEntidadImpartidora.SelectedValue)
                        CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxEntidadImpartidora, .ComboBoxEntidadImpartidora)
                    End If

                    'TipoProducto
                    If .CheckBoxTipoProducto.Checked Then
                        ' Multi-select filters pass the whole list box through CreaListaEnteros as
                        ' one parameter instead of one parameter per item.
                        myFiltro.Add("@IdsTipoProducto", CreaListaEnteros(.ListBoxTipoProducto))
                        CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxTipoProducto, .ListBoxTipoProducto)
                    End If

                    'Estados
                    If .CheckBoxEstado.Checked Then
                        myFiltro.Add("@IdsTipoEstado", CreaListaEnteros(.ListBoxEstado))
                        CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxEstado, .ListBoxEstado)
                    End If

                    'Modalidad
                    If .CheckBoxModalidad.Checked Then
                        myFiltro.Add("@IdsTipoModalidad", CreaListaEnteros(.ListBoxModalidad))
                        CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxModalidad, .ListBoxModalidad)
                    End If

                    'Agrupacion
                    If .CheckBoxAgrupacion.Checked Then
                        myFiltro.Add("@IdAgrupacion", .ComboBoxAgrupacion.SelectedValue)
                        CreaCadenaFiltro(uxToolStripStatusLabelFiltro.Text, .CheckBoxAgrupacion, .ComboBoxAgrupacion)
                    End If

                End With

                ' The thread receives the parameters only after every ticked filter has been
                ' added.
                myThreadConsulta.GestorParametros = myFiltro

                FinalizaCadenaFiltro(uxToolStripStatusLabelFiltro.Text)

            End If

            'Iniciamos el thread de consulta con los datos de búsqueda
            myThreadConsulta.Ejecuta()

        Catch ex As Exception
            ' Any error is logged and swallowed. If it happens before Ejecuta, no query is
            ' started.
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Esta función se utiliza para actualizar la información de un registro concreto de la entidad mediante programación sin necesidad de
    ''' recargar toda la información del DataGrid
    ''' </summary>
    ''' <param name="id">Identificador del registro que se quiere actualizar</param>
    Public Overrides Sub ActualizaGrid(ByRef id As Integer)

        'Buscamos si el registro existe en el data table
        Dim myRow As DataRow = CompruebaValorRegistro(myDataTable, NombreIdRegistro, id)

        'Si el registro no existe en el data table, simplemente hay que insertarlo en la tabla al principio,
        'puesto que sería un registro nuevo
        If myRow Is Nothing Then

            ' The wait cursor is reset at the end of each branch. An exception from Select or
            ' FormateaDataTable leaves it as the wait cursor.
            Cursor = Cursors.WaitCursor

            ' Loads just this record through ProcSelect, passing the id as text under the
            ' parameter name NombreId.
            Dim myDataTableTemp As DataTable = [Select](ProcSelect, NombreId, CStr(id))

            ' When the table is empty, the fetched table becomes the data source and is loaded
            ' through CargaGrid. Otherwise the row is formatted and copied into the existing
            ' table.
            If myDataTable.Rows.Count = 0 Then

                ' Replaces the reference, so the one-row table is now what later searches and
                ' ActualizaContador read.
                myDataTable = myDataTableTemp

                'Pintamos el data grid
                CargaGrid(myDataTable, uxgrd)

            Else

                'Formateamos antes de introducirlo para evitar valores no deseados
                FormateaDataTable(myDataTableTemp, uxgrd)

                'Importamos la fila al DataTable original para que aparezca en el grid
                myDataTable.ImportRow(myDataTableTemp.Rows(0))

            End If

            'Actualizamos el contador del grid
            ActualizaContador()

            Cursor = Cursors.Default

        Else

            ' The record is re-read using the id stored in the row's NombreIdRegistro column.
            ' Rows(0) expects the select to return the record, and throws if it returns nothing.
            Cursor = Cursors.WaitCursor

            'El registro ya existe en el DataTable y sólo es necesario actualizarlo

            'Cargamos el registro actualizado en base de datos
            Dim myDatableTemp As DataTable = [Select](ProcSelect, NombreId, CStr(myRow.Item(NombreIdRegistro)))

            'Formateamos antes de introducirlo para evitar valores no deseados
            FormateaDataTable(myDatableTemp, uxgrd)

            'Copiamos el registro
            myRow.ItemArray = myDatableTemp.Rows(0).ItemArray

            Cursor = Cursors.Default

        End If

    End Sub

#End Region

#Region " Eventos del formulario "

    Public Overrides Sub ActualizaContador()

        ' Counts rows of myDataTable, not of the grid, for example "Mostrando 25 registro(s)"
        ' after 25 rows are loaded or imported.
        uxToolStripStatusLabelRegistros.Text = "Mostrando " & myDataTable.Rows.Count & " registro(s)"

    End Sub

    ''' <summary>
    ''' Runs when the query thread finishes. Its result table becomes myDataTable, and PintarGrid
    ''' then colours whatever rows uxgrd holds.
    ''' </summary>
    Public Overrides Sub ThreadConsulta_FinBusqueda(ByVal sender As Object, ByVal e As System.EventArgs) Handles myThreadConsulta.FinBusqueda

        myDataTable = myThreadConsulta.DataTable

        'Pintamos el grid
        PintarGrid()

    End Sub

    Private Sub ModiForm_FinGuardado_Modi_FechaEntrega(ByVal sender As Object, ByVal e As System.EventArgs)
        ' CType throws if the sender is not a GalvaraFormModi.
        Dim mySender As GalvaraFormModi = CType(sender, GalvaraFormModi)

        ActualizaGridVariosRegistros(uxgrd, "up_fe_Cursos_Select", "IdCurso", "@IdCurso", mySender.Id)
    End Sub

    ''' <summary>
    ''' Refreshes grid rows the same way as the delivery-date handler, for the course whose location
    ''' was saved.
    ''' </summary>
    Private Sub ModiForm_FinGuardado_Modi_Ubicacion(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim mySender As GalvaraFormModi = CType(sender, GalvaraFormModi)

        ActualizaGridVariosRegistros(uxgrd, "up_fe_Cursos_Select", "IdCurso", "@IdCurso", mySender.Id)
    End Sub

    Private Sub uxfltCliente_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfltCliente.ClickBoton
        ' A new ClientesForm is created on every click and linked as the lookup form of the client
        ' filter.
        uxfltCliente.ControlEnlazado = New ClientesForm
    End Sub

    Private Sub uxfltIdPreinscriptorLatam_ClickBoton(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxfltIdPreinscriptorLatam.ClickBoton

        ' Latam is set before the form is linked, so the lookup opens already configured that way.
        ' A failure is logged and the filter keeps its previous linked form.
        Dim myForm As New ConsultoresForm
        Try
            myForm.Latam = True
            uxfltIdPreinscriptorLatam.ControlEnlazado = myForm
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Colours status cells row by row. Layout is suspended during the loop so the grid does not
    ''' relayout for each style change.
    ''' </summary>
    Public Sub PintarGrid()

        Try

            uxgrd.SuspendLayout()

            For Each myRow As DataGridViewRow In uxgrd.Rows

                ' IsNull with an empty default turns a null cell into "", which matches neither
                ' case, so such cells keep their default colour.
                Select Case CStr(IsNull(myRow.Cells("uxColumnDocumentacionPendiente").Value, String.Empty))

                    ' The comparison is exact text, including the accent in "Sí". Values such as
                    ' "si" or "SI" are not coloured.
                    Case "No"
                        myRow.Cells("uxColumnDocumentacionPendiente").Style.BackColor = Color.LightGreen

                    Case "Sí"
                        myRow.Cells("uxColumnDocumentacionPendiente").Style.BackColor = Color.LightSalmon

                End Select

                ' Only courses marked "Sí" for incidents are highlighted. Any other value keeps
                ' the default background.
                If CStr(IsNull(myRow.Cells("uxColumnConIncidencias").Value, String.Empty)) = "Sí" Then
                    myRow.Cells("uxColumnConIncidencias").Style.BackColor = Color.LightCoral
                End If

            Next

            ' Must follow the loop so the grid lays out once with all the new colours. An
            ' exception inside the loop skips this call.
            uxgrd.ResumeLayout()

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

End Class
