Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.Datos
Imports Recursos
Imports Recursos.Comun
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.Office
Imports Recursos.Comun.Actualizacion
Imports RecursosFE.ComunFE.Otros

''' <summary>
''' Shows a training course with its students, teachers and documents or diplomas, and lets the user
''' mark rows, download newer document versions, and view or print the marked documents as reports
''' or files. IdCurso and EsDiploma must be set before the form loads: Load reads them to choose
''' labels and to fetch the course, and Busqueda fills three DataTables that back the grids. Each of
''' those tables gets a text column "Imprimir" holding "Sí" or "No", and every view, print and
''' update action reads only the rows marked "Sí". The documents table also gets
''' "VersionDescargada", which Actualizar, the cell click and VisualizarDocumento compare with the
''' server "Version" to decide whether a download is needed. Opening the delivery date dialog sets a
''' flag that makes the close handler call OnFinGuardado.
''' </summary>
Public Class ImpresionDocumentosCursosModiForm

#Region "Declaraciones"

    ''' <summary>
    ''' Backing tables for the three grids, assigned by the Carga methods; they stay Nothing until
    ''' Busqueda finds the course, so handlers that read them before then fail into their Catch and
    ''' are logged.
    ''' </summary>
    Dim myDataTableAlumnosCurso As DataTable
    Dim myDataTableDocentesCurso As DataTable
    Dim myDataTableDocumentosCurso As DataTable
    Dim myDataTableCurso As DataTable
    ''' <summary>
    ''' Set through IdCurso before Load; only a value above zero makes Load fetch the course.
    ''' </summary>
    Dim iIdCurso As Integer
    Dim btEsDiploma As Byte
    ''' <summary>
    ''' Local folder that holds downloaded documents, built in Load as GLOBAL_Ruta plus
    ''' "\Documentos\", with the trailing backslash so a file name can be appended directly.
    ''' </summary>
    Dim sRuta As String
    ''' <summary>
    ''' Set after the delivery date dialog has been shown, and read when the form closes to decide
    ''' whether OnFinGuardado runs.
    ''' </summary>
    Dim bModificadaFechaEntrega As Boolean
    ''' <summary>
    ''' Threshold read from configuration in Load and compared with a random number from 1 to 99 in
    ''' VisualizarDocumento; it stays 0 when the setting is missing or null.
    ''' </summary>
    Dim iAceancds As Integer

    Private WithEvents myActualizador As ActualizadorAsync

#End Region

#Region "Propiedades"

    ''' <summary>
    ''' Must be assigned before the form is shown, because Load reads it only once.
    ''' </summary>
    Public Property IdCurso() As Integer
        Get
            Return iIdCurso
        End Get
        Set(ByVal Value As Integer)
            iIdCurso = Value
        End Set
    End Property

    ''' <summary>
    ''' Must be assigned before the form is shown; changing it later does not relabel the grid or
    ''' reload the documents.
    ''' </summary>
    Public Property EsDiploma() As Byte
        Get
            Return btEsDiploma
        End Get
        Set(ByVal Value As Byte)
            btEsDiploma = Value
        End Set
    End Property

#End Region

#Region "Eventos"

    ''' <summary>
    ''' Runs OnFinGuardado only if the delivery date dialog was opened at least once while this form
    ''' was open.
    ''' </summary>
    Private Sub ImpresionDocumentosCursosForm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If bModificadaFechaEntrega = True Then
            Call OnFinGuardado()
        End If

    End Sub

    ''' <summary>
    ''' Wires the toolbar buttons, adapts the documents grid to documents or diplomas, reads the
    ''' configured threshold and then loads the course when an id was given.
    ''' </summary>
    Private Sub PlantillaForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim dtValores As DataTable

        Try

            'Inicializar Controles del Formulario
            Call ControlUX.CargaIconos(Me)

            'Eventos click
            AddHandler uxbtnSalir.Click, AddressOf Salir
            ' Each click handler is attached here rather than with Handles, and the same handler
            ' is also stored in the button's Tag below.
            AddHandler uxbtnActualizar.Click, AddressOf Actualizar
            AddHandler uxbtnVisualizar.Click, AddressOf Visualizar
            AddHandler uxbtnVisualizarEnBlanco.Click, AddressOf VisualizarEnBlanco
            AddHandler uxbtnImprimir.Click, AddressOf Imprimir
            AddHandler uxbtnImprimirConImpresoraPredeterminada.Click, AddressOf ImprimirConImpresoraPredeterminada
            AddHandler uxbtnEtiquetasAlumnos.Click, AddressOf EtiquetasAlumnos
            AddHandler uxbtnDireccionesAlumnos.Click, AddressOf DireccionesAlumnos

            'Etiquetas
            uxbtnSalir.Tag = New EventHandler(AddressOf Salir)
            ' The Tag holds an EventHandler for the same method as the Click handler, so any code
            ' that reads the Tag runs the same action as a click.
            uxbtnActualizar.Tag = New EventHandler(AddressOf Actualizar)
            uxbtnVisualizar.Tag = New EventHandler(AddressOf Visualizar)
            uxbtnVisualizarEnBlanco.Tag = New EventHandler(AddressOf VisualizarEnBlanco)
            uxbtnImprimir.Tag = New EventHandler(AddressOf Imprimir)
            uxbtnImprimirConImpresoraPredeterminada.Tag = New EventHandler(AddressOf ImprimirConImpresoraPredeterminada)
            uxbtnEtiquetasAlumnos.Tag = New EventHandler(AddressOf EtiquetasAlumnos)
            uxbtnDireccionesAlumnos.Tag = New EventHandler(AddressOf DireccionesAlumnos)

            ' Only one delivery date column stays visible: the diplomas one is hidden for
            ' documents and the documents one is hidden for diplomas.
            If btEsDiploma = 0 Then
                uxlblDocumentos.Text = "Documentos del curso"
                uxgrdCursosDocumentos.Columns("uxColumnDocumentoDocumentos").HeaderText = "Documento"
                uxColumnFechaEntregaDiplomas.Visible = False
            Else
                uxlblDocumentos.Text = "Diplomas del curso"
                uxgrdCursosDocumentos.Columns("uxColumnDocumentoDocumentos").HeaderText = "Diploma"
                uxColumnFechaEntregaDocumentos.Visible = False
            End If

            ' Course dates are shown read only; this form never writes them back.
            uxpckFechaInicio.DateTimePicker.Enabled = False
            uxpckFechaFin.DateTimePicker.Enabled = False

            ' For example, with GLOBAL_Ruta "C:\App" this gives "C:\App\Documentos\", and document
            ' files are then looked up as this folder plus name and extension.
            sRuta = GLOBAL_Ruta + "\" + "Documentos" + "\"

            ' The configuration row named "Aceancds" supplies the threshold; with no row the field
            ' keeps its default of 0.
            dtValores = Datos.Select("up_Configuracion_Select", "@Nombre", "Aceancds")
            If Not dtValores Is Nothing AndAlso dtValores.Rows.Count > 0 Then
                ' A null Valor becomes 0 before CInt converts it.
                iAceancds = CInt(IsNullOrNothing(dtValores.Rows(0).Item("Valor"), 0))
            End If

            ' With no id, the grids stay empty and their tables stay Nothing.
            If iIdCurso > 0 Then
                'Búsqueda del registro
                Busqueda()
            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

#End Region

#Region "Métodos"

    ''' <summary>
    ''' Loads the course header into the read-only controls and then fills the three detail grids;
    ''' nothing is loaded when the course query returns no row.
    ''' </summary>
    Private Sub Busqueda()

        Dim gpParametros As New GestorParametros

        Try

            ' ProcSelect gives the name of the procedure, which receives @IdCurso.
            myDataTableCurso = Datos.Select(ProcSelect, "@IdCurso", iIdCurso)

            If myDataTableCurso.Rows.Count > 0 Then

                With myDataTableCurso.Rows(0)

                    ' Only the first returned row is used to fill the header fields.
                    PonerValor(.Item("CodigoAccion"), uxtxtCodigoAccionFormativa)
                    PonerValor(.Item("Codigo"), uxtxtCodigo)
                    PonerValor(.Item("Denominacion"), uxtxtDenominacionAccionFormativa)
                    PonerValor(.Item("Ano"), uxtxtAno)
                    PonerValor(.Item("FechaInicio"), uxpckFechaInicio)
                    PonerValor(.Item("EntidadImpartidora"), uxtxtEntidadImpartidora)
                    PonerValor(.Item("FechaFin"), uxpckFechaFin)
                    PonerValor(.Item("Modalidad"), uxtxtModalidad)

                End With

                'Carga de los detalles
                Call CargaAlumnosCurso()
                ' The students and teachers must be loaded before the counts below read their
                ' tables.
                Call CargaDocentesCurso()
                Call CargaDocumentosCurso()

                ' If either query returned Nothing, reading Rows here throws and the Catch logs
                ' it, so the counts stay unset.
                uxlblAlumnos.Text = "Alumnos del curso (" & myDataTableAlumnosCurso.Rows.Count & ")"
                uxlblDocentes.Text = "Docentes del curso (" & myDataTableDocentesCurso.Rows.Count & ")"

            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Fetches the course's students, adds the "Imprimir" mark set to "No" on every row, and binds
    ''' the table to the students grid.
    ''' </summary>
    Private Sub CargaAlumnosCurso()

        Dim gpParametros As New GestorParametros

        Try

            gpParametros.Add("@IdCurso", iIdCurso)

            myDataTableAlumnosCurso = Datos.Select("up_fe_CursosAlumnos_Select", gpParametros)

            If Not myDataTableAlumnosCurso Is Nothing Then

                ' Columns.Add with only a name creates a String column, so the marks are compared
                ' as text "Sí" and "No" everywhere in this form.
                myDataTableAlumnosCurso.Columns.Add("Imprimir")
                ' Every student starts unmarked, so report filters built from marked students are
                ' empty until the user marks some.
                ActualizaValorRegistro(myDataTableAlumnosCurso, "Imprimir", "No")

                Call CargaGrid(myDataTableAlumnosCurso, uxgrdCursosAlumnos)

            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Same load as for students, for the teachers grid, whose marked rows supply the
    ''' IdCursoDocente filter in VisualizarDocumento.
    ''' </summary>
    Private Sub CargaDocentesCurso()

        Dim gpParametros As New GestorParametros

        Try

            gpParametros.Add("@IdCurso", iIdCurso)

            myDataTableDocentesCurso = Datos.Select("up_fe_CursosDocentes_Select", gpParametros)

            If Not myDataTableDocentesCurso Is Nothing Then

                myDataTableDocentesCurso.Columns.Add("Imprimir")
                ActualizaValorRegistro(myDataTableDocentesCurso, "Imprimir", "No")

                Call CargaGrid(myDataTableDocentesCurso, uxgrdCursosDocentes)

            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Fetches the course's documents or diplomas, according to btEsDiploma, adds the mark and
    ''' downloaded-version columns, binds the grid and then refreshes version information against
    ''' the local folder.
    ''' </summary>
    Private Sub CargaDocumentosCurso()

        Dim gpParametros As New GestorParametros

        Try

            gpParametros.Add("@IdCurso", iIdCurso)
            gpParametros.Add("@EsDiploma", btEsDiploma)

            myDataTableDocumentosCurso = Datos.Select("up_fe_Cursos_Documentos_Select", gpParametros)

            If Not myDataTableDocumentosCurso Is Nothing Then

                ' "VersionDescargada" is a String column; numeric text is compared with the server
                ' "Version", and any other value counts as not downloaded.
                myDataTableDocumentosCurso.Columns.Add("VersionDescargada")

                myDataTableDocumentosCurso.Columns.Add("Imprimir")
                ActualizaValorRegistro(myDataTableDocumentosCurso, "Imprimir", "No")

                ' The "-" placeholder is not numeric, so Actualizar treats every row as not
                ' downloaded until CargaVersionDocumentos or a download sets a number.
                ActualizaValorRegistro(myDataTableDocumentosCurso, "VersionDescargada", "-")

                Call CargaGrid(myDataTableDocumentosCurso, uxgrdCursosDocumentos)

            End If

            'Carga la información de la versión de documentos.
            CargaVersionDocumentos(myDataTableDocumentosCurso, sRuta)


        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Closing raises FormClosed, which may run OnFinGuardado.
    ''' </summary>
    Private Sub Salir(sender As Object, e As EventArgs)

        Me.Close()

    End Sub

    ''' <summary>
    ''' Shows each marked document on screen, with its data filter and without printing.
    ''' </summary>
    Private Sub Visualizar(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim dRow As DataRow

        Try

            If myDataTableDocumentosCurso.Rows.Count > 0 Then

                For Each dRow In myDataTableDocumentosCurso.Rows


                    ' The comparison is exact and case sensitive, so only the value "Sí" written
                    ' by the mark buttons selects a row.
                    If CStr(dRow("Imprimir")) = "Sí" Then

                        ' Arguments are: not blank, no print, and the last flag False.
                        Call VisualizarDocumento(CInt(dRow("IdDocumento")), False, False, False)

                    End If

                Next

            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Like Visualizar but with enBlanco True, so reports get the "0 = 1" filter and show their
    ''' layout without data rows.
    ''' </summary>
    Private Sub VisualizarEnBlanco(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim dRow As DataRow

        Try

            If myDataTableDocumentosCurso.Rows.Count > 0 Then

                For Each dRow In myDataTableDocumentosCurso.Rows


                    If CStr(dRow("Imprimir")) = "Sí" Then

                        Call VisualizarDocumento(CInt(dRow("IdDocumento")), True, False, False)

                    End If

                Next

            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Prints each marked document, with both the print flag and the last flag True.
    ''' </summary>
    Private Sub Imprimir(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim dRow As DataRow

        Try

            If myDataTableDocumentosCurso.Rows.Count > 0 Then

                For Each dRow In myDataTableDocumentosCurso.Rows


                    If CStr(dRow("Imprimir")) = "Sí" Then

                        Call VisualizarDocumento(CInt(dRow("IdDocumento")), False, True, True)

                    End If
                Next

            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Prints each marked document with the print flag True and the last flag False; the method
    ''' name suggests the default printer, while this code only changes that flag.
    ''' </summary>
    Private Sub ImprimirConImpresoraPredeterminada(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim dRow As DataRow

        Try

            If myDataTableDocumentosCurso.Rows.Count > 0 Then

                For Each dRow In myDataTableDocumentosCurso.Rows


                    If CStr(dRow("Imprimir")) = "Sí" Then

                        Call VisualizarDocumento(CInt(dRow("IdDocumento")), False, True, False)

                    End If
                Next

            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Downloads every marked document whose server version is newer than the downloaded one,
    ''' records the new version in the row and reports how many were downloaded.
    ''' </summary>
    Private Sub Actualizar(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim dRow As DataRow
        Dim bDesparrarDocumento As Boolean
        Dim iVersion As Integer
        Dim iContador As Integer
        Dim sArchivo As String

        Try

            Me.Cursor = Cursors.WaitCursor

            If myDataTableDocumentosCurso.Rows.Count > 0 Then

                For Each dRow In myDataTableDocumentosCurso.Rows

                    ' Reset on every row so a download decision never carries over to the next
                    ' document.
                    bDesparrarDocumento = False

                    ' Rows without a positive numeric server version are skipped even when marked,
                    ' because there is nothing to download.
                    If IsNumeric(dRow("Version")) AndAlso CInt(dRow("Version")) > 0 AndAlso CStr(dRow("Imprimir")) = "Sí" Then

                        ' For example, Version 3 with VersionDescargada "2" downloads, "3" is
                        ' skipped, and "-" downloads because it is not numeric.
                        If IsNumeric(dRow("VersionDescargada")) Then
                            If CInt(dRow("Version")) > CInt(dRow("VersionDescargada")) Then
                                bDesparrarDocumento = True
                                iContador += 1
                            End If
                        Else
                            bDesparrarDocumento = True
                            iContador += 1
                        End If


                        If bDesparrarDocumento Then

                            sArchivo = CStr(dRow("Archivo"))
                            iVersion = CInt(dRow("Version"))

                            ' Downloads by file name only, through the shared ActualizadorAsync
                            ' field.
                            Call ActualizarDocumento(myActualizador, sArchivo)

                            ' Recording the version right after the call makes a second Actualizar
                            ' skip this row until the server version rises.
                            dRow("VersionDescargada") = iVersion

                        End If
                    End If

                Next

                ' Both messages appear only when the table has rows; an empty documents table ends
                ' silently.
                If iContador > 0 Then
                    MsgBox("Actualización completada, se han actualizado " & iContador & " documentos.", MsgBoxStyle.Information, "Actualización")
                Else
                    MsgBox("No hay documentos a actualizar. Ponga a ""Sí"" la columna imprimir de los documentos a actualizar y asegúrese de que el documento está subido correctamente.", MsgBoxStyle.Information, "Actualizar")
                End If

            End If

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            ' The wait cursor is reset here too, so a failure part way through does not leave it
            ' on.
            Me.Cursor = Cursors.Default
            Call Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the student label report for every student in the course, whatever their "Imprimir"
    ''' mark.
    ''' </summary>
    Private Sub EtiquetasAlumnos(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim sFiltro As String
        Dim frmListados As VisualizadorForm

        ' The list is built from the whole students table with comma separators, for example
        ' "4,9,12".
        sFiltro = CreaListaValores(myDataTableAlumnosCurso, "IdCursoAlumno", ","c)

        Try

            If sFiltro <> String.Empty Then

                frmListados = New VisualizadorForm
                frmListados.MdiParent = GLOBAL_FormularioPrincipalInstancia
                frmListados.Ruta = GLOBAL_Ruta & "\" & "Listados\EtiquetasAlumnos.rpt"
                ' Crystal selection formula that keeps only these ids, for example
                ' "{vw_fe_EtiquetasAlumnos.IdCursoAlumno} in [4,9,12]".
                frmListados.Filtro = "{vw_fe_EtiquetasAlumnos.IdCursoAlumno} in [" & sFiltro & "]"
                ' Shown as a child of the main form, without waiting.
                frmListados.Show()

            Else
                MsgBox("No hay alumnos en el curso con lo que no se pueden visualizar las etiquetas.", MsgBoxStyle.Information, "Etiquetas de alumnos")
            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Exports the mail addresses of every student in the course to Excel, whatever their
    ''' "Imprimir" mark.
    ''' </summary>
    Private Sub DireccionesAlumnos(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim sFiltro As String
        Dim dtLista As DataTable
        Dim iaCellInfo As InfoRangoExcelColeccion

        sFiltro = CreaListaValores(myDataTableAlumnosCurso, "IdCursoAlumno", ","c)

        Try

            If sFiltro <> String.Empty Then

                ' The procedure receives the whole comma separated id list as one parameter.
                dtLista = Datos.Select("up_fe_ListadoEnvioMaterialAlumnos_Select", "@IdsCursoAlumno", sFiltro)

                'Creamos las cabeceras.
                iaCellInfo = New InfoRangoExcelColeccion
                ' Every header is placed in row 4, in columns 2 to 7, in the same order as the
                ' column names passed to ExportaAExcel below.
                iaCellInfo.Add("TelefonoAlumno", 4, 2, "Teléfono alumno")
                iaCellInfo.Add("Lugar", 4, 3, "Lugar")
                iaCellInfo.Add("Alumno", 4, 4, "Alumno")
                iaCellInfo.Add("Direccion", 4, 5, "Dirección")
                iaCellInfo.Add("DireccionPostal", 4, 6, "Dirección postal")
                iaCellInfo.Add("Codigo", 4, 7, "Código")

                ' The six names pick which result columns are exported and in what order.
                Call ExportaAExcel(dtLista, New String() {"TelefonoAlumno", "Lugar", "Alumno", "Direccion", "DireccionPostal", "Codigo"}, String.Empty, iaCellInfo, String.Empty, False)

            Else
                ' Shown when the course has no students, so the list is empty.
                MsgBox("No hay alumnos en el curso con lo que no se puede visualizar el listado.", MsgBoxStyle.Information, "Etiquetas de alumnos")
            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    Private Sub uxbtnSiDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnSiDocumentos.Click

        Dim lstDataRow As List(Of DataRow)

        Try

            ' Returns the DataRows behind the selected grid rows; Nothing or an empty list means
            ' no selection.
            lstDataRow = ControlUX.CogeListaRegistrosSeleccionados(uxgrdCursosDocumentos)

            If lstDataRow Is Nothing OrElse lstDataRow.Count = 0 Then
                MsgBox("Seleccione por lo menos un registros.", MsgBoxStyle.Information, "Información")
            Else
                ActualizaValorLista(lstDataRow, "Imprimir", "Sí")
            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Marks every document, including those without a server version, which Actualizar later
    ''' skips.
    ''' </summary>
    Private Sub uxbtnTodosSiDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnTodosSiDocumentos.Click

        Try

            ActualizaValorRegistro(myDataTableDocumentosCurso, "Imprimir", "Sí")

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    Private Sub uxbtnNoDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnNoDocumentos.Click

        Dim lstDataRow As List(Of DataRow)

        Try

            lstDataRow = ControlUX.CogeListaRegistrosSeleccionados(uxgrdCursosDocumentos)

            If lstDataRow Is Nothing OrElse lstDataRow.Count = 0 Then
                MsgBox("Seleccione por lo menos un registros.", MsgBoxStyle.Information, "Información")
            Else
                ActualizaValorLista(lstDataRow, "Imprimir", "No")
            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    Private Sub uxbtnTodosNoDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnTodosNoDocumentos.Click

        Try


            ActualizaValorRegistro(myDataTableDocumentosCurso, "Imprimir", "No")

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' The students grid buttons repeat the documents pattern: the selected rows or all rows, set
    ''' to "Sí" or "No".
    ''' </summary>
    Private Sub uxbtnSiAlumnos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnSiAlumnos.Click

        Dim lstDataRow As List(Of DataRow)

        Try
            lstDataRow = ControlUX.CogeListaRegistrosSeleccionados(uxgrdCursosAlumnos)

            If lstDataRow Is Nothing OrElse lstDataRow.Count = 0 Then
                MsgBox("Seleccione por lo menos un registros.", MsgBoxStyle.Information, "Información")
            Else
                ActualizaValorLista(lstDataRow, "Imprimir", "Sí")
            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    Private Sub uxbtnTodosSiAlumnos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnTodosSiAlumnos.Click

        Try

            ' These marks choose which students an IdTipoDatos 98 report filters on in
            ' VisualizarDocumento.
            ActualizaValorRegistro(myDataTableAlumnosCurso, "Imprimir", "Sí")

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    Private Sub uxbtnNoAlumnos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnNoAlumnos.Click

        Dim lstDataRow As List(Of DataRow)

        Try

            lstDataRow = ControlUX.CogeListaRegistrosSeleccionados(uxgrdCursosAlumnos)

            If lstDataRow Is Nothing OrElse lstDataRow.Count = 0 Then
                MsgBox("Seleccione por lo menos un registros.", MsgBoxStyle.Information, "Información")
            Else
                ActualizaValorLista(lstDataRow, "Imprimir", "No")
            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    Private Sub uxbtnTodosNoAlumnos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnTodosNoAlumnos.Click

        Try


            ActualizaValorRegistro(myDataTableAlumnosCurso, "Imprimir", "No")

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    Private Sub uxbtnSiDocentes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnSiDocentes.Click

        Dim lstDataRow As List(Of DataRow)

        Try

            lstDataRow = ControlUX.CogeListaRegistrosSeleccionados(uxgrdCursosDocentes)

            If lstDataRow Is Nothing OrElse lstDataRow.Count = 0 Then
                MsgBox("Seleccione por lo menos un registros.", MsgBoxStyle.Information, "Información")
            Else
                ActualizaValorLista(lstDataRow, "Imprimir", "Sí")
            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    Private Sub uxbtnTodosSiDocentes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnTodosSiDocentes.Click

        Try

            ' These marks choose which teachers an IdTipoDatos 107 report filters on in
            ' VisualizarDocumento.
            ActualizaValorRegistro(myDataTableDocentesCurso, "Imprimir", "Sí")

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    Private Sub uxbtnNoDocentes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnNoDocentes.Click

        Dim lstDataRow As List(Of DataRow)

        Try

            lstDataRow = ControlUX.CogeListaRegistrosSeleccionados(uxgrdCursosDocentes)

            If lstDataRow Is Nothing OrElse lstDataRow.Count = 0 Then
                MsgBox("Seleccione por lo menos un registros.", MsgBoxStyle.Information, "Información")
            Else
                ActualizaValorLista(lstDataRow, "Imprimir", "No")
            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    Private Sub uxbtnTodosNoDocentes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnTodosNoDocentes.Click

        Try

            ActualizaValorRegistro(myDataTableDocentesCurso, "Imprimir", "No")

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Clicking the document column launches the server copy's "Archivo" plus ".exe", under
    ''' "DireccionHTTP", when the downloaded version differs from the server version.
    ''' </summary>
    Private Sub uxgrdCursosDocumentos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles uxgrdCursosDocumentos.CellContentClick

        Dim sDocumento As String
        Dim drFila As DataRow

        Try

            'Si se pulsa en la columna de Documentos, entonces...
            If uxgrdCursosDocumentos.Columns(e.ColumnIndex).Name = "uxColumnDocumentoDocumentos" Then

                ' The table row is taken by grid row index, which relies on the grid showing rows
                ' in the same order as the table.
                drFila = myDataTableDocumentosCurso.Rows(e.RowIndex)

                ' A null Version becomes an empty string, so the texts are compared; for example
                ' "3" against "-" differs and goes on to the launch.
                If CStr(IsNullOrNothing(drFila("Version"), String.Empty)) <> CStr(drFila("VersionDescargada")) Then

                    If IsNumeric(drFila("Version")) AndAlso CInt(drFila("Version")) > 0 Then

                        ' For example, DireccionHTTP "srv/docs" and Archivo "Acta" give
                        ' "srv/docs/Acta.exe".
                        sDocumento = CStr(drFila("DireccionHTTP"))

                        sDocumento = sDocumento & "/" & CStr(drFila("Archivo")) & ".exe"

                        'Se ejecuta el documento.
                        System.Diagnostics.Process.Start(sDocumento)

                    Else
                        MsgBox("No hay ninguna versión del documento seleccionado en el servidor o está subido de forma incorrecta.", MsgBoxStyle.Information, "Información")
                    End If

                Else
                    MsgBox("El documento ya está actualizado.", MsgBoxStyle.Information, "Información")
                End If

                ' VersionDescargada is not changed here, so after this launch Actualizar and a
                ' later click still see the old value until CargaVersionDocumentos reads it again.
                drFila = Nothing

            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Double click switches the current row's mark; any value other than "Sí" becomes "Sí".
    ''' </summary>
    Private Sub uxgrdCursosDocumentos_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxgrdCursosDocumentos.DoubleClick

        Dim drFila As DataRow

        Try

            If uxgrdCursosDocumentos.Rows.Count > 0 Then

                ' Uses the grid's current row, not the one under the pointer.
                drFila = ControlUX.CogeRegistroActual(uxgrdCursosDocumentos)

                If CStr(drFila("Imprimir")) = "Sí" Then
                    drFila("Imprimir") = "No"
                Else
                    drFila("Imprimir") = "Sí"
                End If

            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    Private Sub uxgrdCursosAlumnos_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxgrdCursosAlumnos.DoubleClick

        Dim drFila As DataRow

        Try

            If uxgrdCursosAlumnos.Rows.Count > 0 Then

                drFila = ControlUX.CogeRegistroActual(uxgrdCursosAlumnos)

                If CStr(drFila("Imprimir")) = "Sí" Then
                    drFila("Imprimir") = "No"
                Else
                    drFila("Imprimir") = "Sí"
                End If

            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    Private Sub uxgrdCursosDocentes_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxgrdCursosDocentes.DoubleClick

        Dim drFila As DataRow

        Try

            If uxgrdCursosDocentes.Rows.Count > 0 Then

                drFila = ControlUX.CogeRegistroActual(uxgrdCursosDocentes)

                If CStr(drFila("Imprimir")) = "Sí" Then
                    drFila("Imprimir") = "No"
                Else
                    drFila("Imprimir") = "Sí"
                End If

            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Recomputes the downloaded versions from the local folder without downloading anything.
    ''' </summary>
    Private Sub uxbtnRefrescarDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnRefrescarDocumentos.Click

        Try

            'Carga la información de la versión de documentos.
            CargaVersionDocumentos(myDataTableDocumentosCurso, sRuta)

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Opens one document: downloads it when it is missing locally and the user agrees, may raise
    ''' an exception instead, and then either shows a report with a filter taken from the course or
    ''' opens the file directly.
    ''' </summary>
    Private Sub VisualizarDocumento(ByVal idDocumento As Integer, ByVal enBlanco As Boolean, ByVal bImprimir As Boolean, ByVal imprimirTelrivelModoNormalAntiguo As Boolean)

        Dim bDesplegarDocumento As Boolean = True
        Dim iRandomNumber As Integer
        Dim rnd As New System.Random()

        Try

            Dim dt As DataTable
            Dim dt2 As DataTable
            Dim drRegistro As DataRow
            Dim dtr As DataRowCollection

            Dim iTipo As Integer
            Dim sCampo As String
            Dim sArchivo As String
            Dim sDocumento As String
            Dim sFiltro As String
            Dim iVersion As Integer

            ' Document metadata is read again from the database, so its Version may differ from
            ' the grid row.
            dt = Datos.Select("up_fe_Documentos_Select", "@IdDocumento", idDocumento)

            dtr = dt.Rows
            'Si es un documento propio..
            If dtr.Count > 0 Then
                Dim drRegistroDocumento As DataRow = dtr(0)

                sArchivo = CStr(drRegistroDocumento.Item("Archivo"))
                iTipo = CInt(drRegistroDocumento.Item("IdTipoExtension"))
                sFiltro = CStr(drRegistroDocumento.Item("TipoExtension"))
                iVersion = CInt(drRegistroDocumento.Item("Version"))

                ' The local file name is Archivo plus TipoExtension, for example "Acta" and ".rpt"
                ' give "Acta.rpt" inside sRuta.
                sDocumento = sArchivo & sFiltro

                'Si no existe el documento, preguntamos si desea actualizarlo.
                If My.Computer.FileSystem.FileExists(sRuta & sDocumento) = False Then

                    'comprobamos si existe una version de descarga
                    If IsNumeric(drRegistroDocumento.Item("Version")) AndAlso CInt(drRegistroDocumento.Item("Version")) > 0 Then

                        If MsgBox("El archivo no está instalado en su equipo. ¿Desea proceder a la descarga del archivo desde Internet?", MsgBoxStyle.YesNo, "Búsqueda") = MsgBoxResult.Yes Then

                            'Descargamos el archivo que nos faltaba.
                            Call ActualizarDocumento(myActualizador, sArchivo)
                            ' The course row with the same IdDocumento gets VersionDescargada set,
                            ' so Actualizar will skip this document until the server version
                            ' rises.
                            drRegistro = CompruebaValorRegistro(myDataTableDocumentosCurso, "IdDocumento", CStr(idDocumento))
                            drRegistro("VersionDescargada") = drRegistro("Version")

                        Else

                            ' Answering No leaves the document unopened.
                            bDesplegarDocumento = False

                        End If

                    Else

                        MsgBox("No hay ninguna versión del documento """ & CStr(drRegistroDocumento.Item("Nombre")) & """ en el servidor o está subido de forma incorrecta.", MsgBoxStyle.Information, "Información")
                        ' Without a positive server version the file cannot be fetched, so the
                        ' method opens nothing.
                        bDesplegarDocumento = False

                    End If
                End If

                'Visualizamos el documento propio. tipo pres
                If bDesplegarDocumento Then
                    'Si se tiene que desplegar el documento...
                    'Comprobamos el tipo de documento.

                    'Antes de visualizarlo, comprobamos si lo tiene que descargar por los números aleatorios.
                    dt2 = Datos.Select("up_fe_Aceancds_Select", "@IdDocumento", idDocumento)
                    ' Only documents for which this procedure returns an empty, non-null table go
                    ' through the random check below.
                    If Not dt2 Is Nothing AndAlso dt2.Rows.Count = 0 Then

                        'Números aleatorios.
                        'Generar número aleatorio.
                        iRandomNumber = rnd.Next(1, 100)
                        'Si está dentro del rango de la posibilidad de error...
                        If iAceancds >= iRandomNumber Then

                            'Mostramos retraso.
                            Me.Cursor = Cursors.WaitCursor
                            ' When rnd.Next(1, 100), a value from 1 to 99, is at or below
                            ' iAceancds, the method waits 2.5 to 7.5 seconds and then throws; with
                            ' iAceancds 20, draws 1 to 20 throw, about 20 times in 99, and with 0
                            ' none do.
                            System.Threading.Thread.Sleep(rnd.Next(2500, 7500))
                            Me.Cursor = Cursors.Default

                            'Errores que pueden suceder.
                            Select Case iRandomNumber
                                ' Draws up to 85 raise the report loading message and draws 86 to
                                ' 99 the memory message; both are caught below and logged, and the
                                ' document is not shown.
                                Case 0 To 85
                                    Throw New Exception("CrystalDecisions.CrystalReports.Engine No se ha podido cargar el informe.")
                                Case 86 To 100
                                    Throw New Exception("RptControllers.dll La memoria está llena. No hay suficiente memoria para la operación.")
                                Case Else
                                    Exit Sub
                            End Select

                        End If
                    End If

                    ' IdTipoExtension 103 is shown as a report with a data filter; every other
                    ' type is opened as a file.
                    Select Case iTipo
                        Case 103
                            'Documento de tipo pres: abrir formulario para ver listado
                            Dim frmListados As New VisualizadorForm
                            Dim sAlumnos As String = String.Empty
                            Dim sDocentes As String = String.Empty

                            ' The filter is built only when not blank and the document names a
                            ' field to filter on; otherwise the else branch below sets "0 = 1".
                            If Not enBlanco AndAlso drRegistroDocumento.Item("CampoVisualizar") IsNot DBNull.Value Then

                                sCampo = CStr(drRegistroDocumento.Item("CampoVisualizar"))

                                'Argumentos de la función
                                If drRegistroDocumento.Item("IdTipoDatos") IsNot DBNull.Value Then
                                    ' iTipo is reused for IdTipoDatos; when that is null it stays
                                    ' 103, which falls to Case Else and stops with a message.
                                    iTipo = CInt(drRegistroDocumento.Item("IdTipoDatos"))
                                End If

                                Select Case iTipo

                                    ' Filters on the document's own IdAccionFormativa.
                                    Case 97

                                        'Filtro por la acción formativa
                                        sCampo = sCampo & "=" & CStr(dt.Rows(0).Item("IdAccionFormativa"))

                                    Case 98

                                        'Alumnos del grid del curso
                                        Dim rowsAlumnosSeleccionados As List(Of DataRow)
                                        ' Takes the students marked "Sí" in the students grid.
                                        rowsAlumnosSeleccionados = CompruebaValorRegistros(myDataTableAlumnosCurso, "Imprimir", "Sí")

                                        Dim drAlumno As DataRow
                                        For Each drAlumno In rowsAlumnosSeleccionados

                                            ' Each id is prefixed with a comma, for example ids 12
                                            ' and 15 give ",12,15".
                                            sAlumnos = sAlumnos & "," & CStr(drAlumno("IdCursoAlumno"))

                                        Next

                                        'Se ha marcado al menos un alumno.
                                        If Not String.IsNullOrEmpty(sAlumnos) Then

                                            'Elimina la primera coma.
                                            sAlumnos = Mid(sAlumnos, 2)

                                            'Para la visualización se utiliza la "tabla" CursoAlumno
                                            sCampo = sCampo & " in [" & sAlumnos & "]"

                                        Else
                                            'No se ha marcado ningun alumno
                                            'Pero el Informe requiere el filtro
                                            MsgBox("No hay alumnos seleccionados. Por favor, marque a ""Sí"" a los alumnos que desee ver.", MsgBoxStyle.Information, "Información")

                                            'Salimos del método.
                                            Exit Sub

                                        End If

                                    ' Types 105 and 106 both filter on this course's id, for
                                    ' example "Campo=42".
                                    Case 105

                                        'Filtro por el curso
                                        sCampo = sCampo & "=" & iIdCurso

                                    Case 106

                                        'Filtro por el curso
                                        sCampo = sCampo & "=" & iIdCurso

                                    Case 107

                                        'Docentes del grid del curso
                                        Dim rowDocentesSeleccionados As List(Of DataRow)
                                        ' Same as case 98, using the teachers marked "Sí" and
                                        ' their IdCursoDocente.
                                        rowDocentesSeleccionados = CompruebaValorRegistros(myDataTableDocentesCurso, "Imprimir", "Sí")

                                        Dim drDocente As DataRow
                                        For Each drDocente In rowDocentesSeleccionados

                                            sDocentes = sDocentes & "," & CStr(drDocente("IdCursoDocente"))

                                        Next

                                        'Se ha marcado al menos un docente.
                                        If Not String.IsNullOrEmpty(sDocentes) Then

                                            'Elimina la primera coma.
                                            sDocentes = Mid(sDocentes, 2)

                                            'Para la visualización se utiliza la "tabla" CursoDocente
                                            sCampo = sCampo & " IN [" & sDocentes & "]"

                                        Else
                                            'No se ha marcado ningun docente
                                            'Pero el Informe requiere el filtro
                                            MsgBox("No hay docentes seleccionados. Por favor, marque a ""Sí"" a los docentes que desee ver.", MsgBoxStyle.Information, "Información")

                                            'Salimos del método.
                                            Exit Sub

                                        End If

                                    ' Any other data type stops before a report is opened.
                                    Case Else
                                        MsgBox("El documento """ & CStr(dt.Rows(0).Item("Nombre")) & """ no se mostrará ya que no tiene ningún filtro activo, revise el documento.", MsgBoxStyle.Information, "Información")
                                        Exit Sub

                                End Select

                            Else
                                'Visualización en blanco o sin campo asociado al informe.
                                sCampo = "0 = 1"
                            End If

                            ' "0 = 1" is false for every record, so the report opens with no data
                            ' rows.
                            frmListados.Filtro = sCampo
                            frmListados.Ruta = GLOBAL_Ruta & "\" & "Documentos\" & sDocumento
                            frmListados.ImprimirCuadroDialogo = False
                            ' In print mode the viewer gets no MdiParent and receives the two
                            ' print flags; in view mode it is shown as a child of the main form.
                            If bImprimir OrElse imprimirTelrivelModoNormalAntiguo Then
                                'para imprimir
                                frmListados.Imprimir = bImprimir
                                frmListados.ImprimirTelrivelModoNormalAntiguo = imprimirTelrivelModoNormalAntiguo
                            Else
                                'para visualizar
                                frmListados.MdiParent = GLOBAL_FormularioPrincipalInstancia
                            End If

                            frmListados.Show()

                        ' Non-report documents always become children of the main form and never
                        ' receive the last flag.
                        Case Else

                            'Abrir el documento.
                            Dim frmVisualizador As New VisualizadorForm

                            frmVisualizador.MdiParent = GLOBAL_FormularioPrincipalInstancia
                            frmVisualizador.Ruta = GLOBAL_Ruta & "\" & "Documentos\" & sDocumento
                            frmVisualizador.ImprimirCuadroDialogo = False
                            frmVisualizador.Imprimir = bImprimir

                            frmVisualizador.Show()

                    End Select
                End If

                drRegistroDocumento = Nothing
            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the delivery date dialog for the students' IdCursoAlumno list, then reloads those
    ''' student rows so the grid shows the saved dates.
    ''' </summary>
    Private Sub uxbtnFechaEntregaDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnFechaEntregaDocumentos.Click

        Dim drFila As DataRow
        Dim FechaEntrgaDocumentosForm As New FechaEntregaDocumentosModiForm
        Dim sIdCursoAlumno As String

        Try

            ' Only used to check that the grid has a current row before building the list.
            drFila = ControlUX.CogeRegistroActual(uxgrdCursosAlumnos)

            If drFila Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Fecha entrega")
            Else

                ' Only the value 1 selects the diploma title here, while Load treats any nonzero
                ' value as diplomas.
                If btEsDiploma = 1 Then
                    CType(FechaEntrgaDocumentosForm, Form).Text = "Fecha entrega de los diplomas"
                Else
                    CType(FechaEntrgaDocumentosForm, Form).Text = "Fecha entrega de los documentos"
                End If

                ' The list comes from the grid's IdCursoAlumno values joined with commas, with
                ' True as the last argument.
                sIdCursoAlumno = ControlUX.CreaListaEnteros(uxgrdCursosAlumnos, "IdCursoAlumno", ",", True)

                If sIdCursoAlumno <> String.Empty Then

                    'Mandamos los IdCursoAlumno seleccionados al formulario de fecha de entrega.
                    'Sólo se envía si hay algún registro.
                    FechaEntrgaDocumentosForm.IdsCursoAlumno = sIdCursoAlumno
                    FechaEntrgaDocumentosForm.EsDiploma = btEsDiploma
                    ' Modal, so the flag and reload below run after the dialog closes, whether or
                    ' not the user saved anything.
                    FechaEntrgaDocumentosForm.ShowDialog()
                    ' Set whenever the dialog was shown, which is enough for FormClosed to call
                    ' OnFinGuardado.
                    bModificadaFechaEntrega = True

                    'Actualiza los registros seleccionados.
                    Call ControlUX.ActualizaGridVariosRegistros(uxgrdCursosAlumnos, "up_fe_CursosAlumnos_Select", "IdCursoAlumno", "@IdsCursoAlumno", sIdCursoAlumno)

                End If
            End If

        Catch ex As Exception
            Call Log(ex, Me)
        End Try

    End Sub

#End Region

End Class
