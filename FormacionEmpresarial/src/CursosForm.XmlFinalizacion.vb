' Builds one XML document of finished groups from a comma-separated list of course ids and saves
' it where the user chooses, and sets up the course search form when it loads.
' GeneraXMLFinalizacionGrupos2007 runs a stored procedure once per id. It reads the group code
' from the first result table, the participants from the second and the cost rows from the third,
' and appends text for each to a single string before asking for a destination. The load handler
' configures the query thread on the grid, search button and status strip. It then attaches every
' toolbar button to its handler, stores that handler in the button's Tag, and removes buttons,
' toolbars, filters and columns according to iModo before initializing the form.
#Region " Imports "

Imports System.Data.SqlClient
Imports Recursos
Imports Recursos.Validaciones
Imports Recursos.Comun
Imports Recursos.Comun.ControlUX
Imports System.Threading
Imports FE.Comun.Cursos
Imports FE.Comun.Banderas

#End Region

Partial Public Class CursosForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda

#Region "Métodos"

    ''' <summary>
    ''' Writes one grupo element per id in idsCurso, all sharing codigoAccion as idAccion. The XML
    ''' is assembled by string concatenation, so field values go into the file exactly as the
    ''' helpers return them. Any exception, including an empty first result table, is caught and
    ''' logged, and then no file is written and no message is shown.
    ''' </summary>
    Public Sub GeneraXMLFinalizacionGrupos2007(ByVal idsCurso As String, ByVal codigoAccion As String)
        Try


            Dim iFechaFinMes As Integer
            ' Split on commas with no trimming, so "12, 13" passes " 13" as the second id, and an
            ' empty idsCurso yields a single empty id that is still queried.
            Dim idsCursosArray As String() = idsCurso.Split(","c)
            ' The stamp is day, month, year, hours, minutes and seconds with no separators,
            ' followed by the action code, so two exports of the same action differ by their
            ' second of creation. The user can still change the name in the dialog.
            Dim nombreArchivo As String = "FinalizacionGrupos_" & Format(DateTime.Now, "ddMMyyyyHHmmss") & "_" & codigoAccion & ".xml"
            Dim contenidoArchivo As String = String.Empty
            ' The literals use single quotes, and Replace turns them into double quotes, so the
            ' header lines end up with ordinary double-quoted attributes.
            contenidoArchivo &= Replace("<?xml version='1.0' encoding='utf-8' ?>" & vbCrLf, "'", """")
            ' The root element declares the namespace and schema the output is written against; it
            ' is only closed after the loop, once every group has been appended.
            contenidoArchivo &= Replace("<grupos xmlns='http://www.fundaciontripartita.es/schemas' xmlns:xsi='http://www.w3.org/2001/XMLSchema-instance' xsi:schemaLocation='http://www.fundaciontripartita.es/schemas http://www.fundaciontripartita.es/schemas/FinalizacionGrupoOrg_2007.xsd'>" & vbCrLf, "'", """")

            For Each idCurso As String In idsCursosArray

                ' Each id is queried on its own even though the parameter name suggests a list.
                ' The code expects three tables back: group header, participants, costs.
                Dim ds As DataSet = Datos.SelectDataSet("up_fe_ExportacionFinalizacionGrupos2007_Select", "@IdsCurso", _
                                                        idCurso)
                Dim itemDr As DataRow
                Dim costeDr As DataRow
                ' Reset for every group so a month taken from the previous id's cost table never
                ' carries over when this group has no cost rows.
                iFechaFinMes = 0
                contenidoArchivo &= " <grupo>" & vbCrLf
                contenidoArchivo &= "  <idAccion>" & codigoAccion & "</idAccion>" & vbCrLf
                ' Only the first row of the first table is read. If that table is empty, Rows(0)
                ' throws and the whole export ends in the Catch.
                contenidoArchivo &= "  <idGrupo>" & ds.Tables(0).Rows(0).Item("CodigoCurso") & "</idGrupo>" & vbCrLf
                contenidoArchivo &= "  <participantes>" & vbCrLf

                For Each itemDr In ds.Tables(1).Rows()

                    contenidoArchivo &= "   <participante>" & vbCrLf
                    contenidoArchivo &= "    <nif>" & Datos.CogeTextoSinNulos(itemDr.Item("Nif")) & "</nif>" & vbCrLf

                    ' A tiponif of "0" writes document type 10, and any other text writes 60.
                    If Datos.CogeTextoSinNulos(itemDr.Item("tiponif")) = "0" Then
                        contenidoArchivo &= "    <N_TIPO_DOCUMENTO>10</N_TIPO_DOCUMENTO>" & vbCrLf
                    Else
                        contenidoArchivo &= "    <N_TIPO_DOCUMENTO>60</N_TIPO_DOCUMENTO>" & vbCrLf
                    End If
                    contenidoArchivo &= "    <nombre>" & Datos.CogeTextoSinNulos(itemDr.Item("Nombre")) & "</nombre>" & vbCrLf
                    contenidoArchivo &= "    <primerApellido>" & Datos.CogeTextoSinNulos(itemDr.Item("PrimerApellido")) & "</primerApellido>" & vbCrLf
                    contenidoArchivo &= "    <segundoApellido>" & Datos.CogeTextoSinNulos(itemDr.Item("SegundoApellido")) & "</segundoApellido>" & vbCrLf
                    contenidoArchivo &= "    <niss>" & Datos.CogeTextoSinNulos(itemDr.Item("Niss")) & "</niss>" & vbCrLf
                    contenidoArchivo &= "    <cifEmpresa>" & Datos.CogeTextoSinNulos(itemDr.Item("CifEmpresa")) & "</cifEmpresa>" & vbCrLf
                    contenidoArchivo &= "    <ctaCotizacion>" & _
                                        Datos.CogeTextoSinNulos(itemDr.Item("CuentaCotizacion")) & "</ctaCotizacion>" & vbCrLf
                    contenidoArchivo &= "    <fechaNacimiento>" & _
                                        Datos.CogeTextoSinNulos(itemDr.Item("FechaNacimiento")) & "</fechaNacimiento>" & vbCrLf
                    contenidoArchivo &= "    <sexo>" & Datos.CogeTextoSinNulos(itemDr.Item("Sexo")) & "</sexo>" & vbCrLf

                    contenidoArchivo &= "    <discapacidad>" & _
                                        Datos.CogeTextoSinNulos(itemDr.Item("Discapacidad")) & "</discapacidad>" & vbCrLf
                    contenidoArchivo &= "    <afectadosTerrorismo>" & _
                    Datos.CogeTextoSinNulos(itemDr.Item("AfectadoTerrorismo")) & "</afectadosTerrorismo>" & vbCrLf

                    contenidoArchivo &= "    <afectadosViolenciaGenero>" & _
                                        Datos.CogeTextoSinNulos(itemDr.Item("AfectadoViolenciaGenero")) & "</afectadosViolenciaGenero>" & vbCrLf

                    ' Stored codes are translated to output codes by fixed tables, for example 181
                    ' becomes 2. A code not listed writes no areafuncional element at all, and a
                    ' null value makes CInt throw, which aborts the whole export.
                    Select Case CInt(itemDr.Item("AreaFuncional"))

                        Case 115 : contenidoArchivo &= "    <areafuncional>1</areafuncional>" & vbCrLf
                        Case 181 : contenidoArchivo &= "    <areafuncional>2</areafuncional>" & vbCrLf
                        Case 182 : contenidoArchivo &= "    <areafuncional>3</areafuncional>" & vbCrLf
                        Case 183 : contenidoArchivo &= "    <areafuncional>4</areafuncional>" & vbCrLf
                        Case 184 : contenidoArchivo &= "    <areafuncional>5</areafuncional>" & vbCrLf
                    End Select

                    ' Both 178 and 179 map to 5. As with the area, an unlisted code simply omits
                    ' the element.
                    Select Case CInt(itemDr.Item("CategoriaProfesional"))

                        Case 114 : contenidoArchivo &= "    <categoriaprofesional>1</categoriaprofesional>" & vbCrLf
                        Case 175 : contenidoArchivo &= "    <categoriaprofesional>2</categoriaprofesional>" & vbCrLf
                        Case 176 : contenidoArchivo &= "    <categoriaprofesional>3</categoriaprofesional>" & vbCrLf
                        Case 177 : contenidoArchivo &= "    <categoriaprofesional>4</categoriaprofesional>" & vbCrLf
                        Case 178 : contenidoArchivo &= "    <categoriaprofesional>5</categoriaprofesional>" & vbCrLf
                        Case 179 : contenidoArchivo &= "    <categoriaprofesional>5</categoriaprofesional>" & vbCrLf
                    End Select

                    ' The codes 116 and 186 to 195 map in order to 1 through 11; for example, 190
                    ' becomes 6.
                    Select Case CInt(itemDr.Item("GrupoCotizacion"))
                        Case 116 : contenidoArchivo &= "    <grupocotizacion>1</grupocotizacion>" & vbCrLf
                        Case 186 : contenidoArchivo &= "    <grupocotizacion>2</grupocotizacion>" & vbCrLf
                        Case 187 : contenidoArchivo &= "    <grupocotizacion>3</grupocotizacion>" & vbCrLf
                        Case 188 : contenidoArchivo &= "    <grupocotizacion>4</grupocotizacion>" & vbCrLf
                        Case 189 : contenidoArchivo &= "    <grupocotizacion>5</grupocotizacion>" & vbCrLf
                        Case 190 : contenidoArchivo &= "    <grupocotizacion>6</grupocotizacion>" & vbCrLf
                        Case 191 : contenidoArchivo &= "    <grupocotizacion>7</grupocotizacion>" & vbCrLf
                        Case 192 : contenidoArchivo &= "    <grupocotizacion>8</grupocotizacion>" & vbCrLf
                        Case 193 : contenidoArchivo &= "    <grupocotizacion>9</grupocotizacion>" & vbCrLf
                        Case 194 : contenidoArchivo &= "    <grupocotizacion>10</grupocotizacion>" & vbCrLf
                        Case 195 : contenidoArchivo &= "    <grupocotizacion>11</grupocotizacion>" & vbCrLf

                    End Select

                    ' Several source codes collapse onto one output value: 167, 168 and 169 all
                    ' give 3, and 172 and 173 both give 6.
                    Select Case CInt(itemDr.Item("NivelEstudios"))

                        Case 113 : contenidoArchivo &= "    <nivelestudios>1</nivelestudios>" & vbCrLf
                        Case 166 : contenidoArchivo &= "    <nivelestudios>2</nivelestudios>" & vbCrLf
                        Case 167 : contenidoArchivo &= "    <nivelestudios>3</nivelestudios>" & vbCrLf
                        Case 168 : contenidoArchivo &= "    <nivelestudios>3</nivelestudios>" & vbCrLf
                        Case 169 : contenidoArchivo &= "    <nivelestudios>3</nivelestudios>" & vbCrLf
                        Case 170 : contenidoArchivo &= "    <nivelestudios>4</nivelestudios>" & vbCrLf
                        Case 171 : contenidoArchivo &= "    <nivelestudios>5</nivelestudios>" & vbCrLf
                        Case 172 : contenidoArchivo &= "    <nivelestudios>6</nivelestudios>" & vbCrLf
                        Case 173 : contenidoArchivo &= "    <nivelestudios>6</nivelestudios>" & vbCrLf
                    End Select

                    ' Written as an empty element for every participant, whatever the data holds.
                    contenidoArchivo &= "    <otrastitulaciones></otrastitulaciones>" & vbCrLf

                    ' The teleformación dates are emitted only when present. Unlike the other
                    ' fields, they are concatenated directly, so their text follows the value's
                    ' default string conversion rather than CogeTextoSinNulos.
                    If Not itemDr.IsNull("FechaInicioTeleformacion") Then
                        contenidoArchivo &= "    <fechaInicioTeleformacion>" & _
                            itemDr.Item("FechaInicioTeleformacion") & "</fechaInicioTeleformacion>" & vbCrLf
                    End If
                    If Not itemDr.IsNull("FechaFinTeleformacion") Then
                        contenidoArchivo &= "    <fechaFinTeleformacion>" & _
                            itemDr.Item("FechaFinTeleformacion") & "</fechaFinTeleformacion>" & vbCrLf
                    End If
                    contenidoArchivo &= "   </participante>" & vbCrLf
                Next

                contenidoArchivo &= "  </participantes>" & vbCrLf
                contenidoArchivo &= "  <costes>" & vbCrLf

                ' The month comes from FechaFin of the first cost row only; for example, a
                ' FechaFin in June gives 6. With no cost rows it stays 0, and the loop below
                ' writes no coste at all.
                If ds.Tables(2).Rows.Count <> 0 Then

                    iFechaFinMes = Month(CDate(ds.Tables(2).Rows(0).Item("FechaFin")))

                End If

                ' Writes one coste per cost row, identified only by its Cif. The directos,
                ' asociados, salariales and period importe values are written as the literal 0.
                For Each costeDr In ds.Tables(2).Rows()

                    contenidoArchivo &= "   <coste>" & vbCrLf
                    contenidoArchivo &= "    <cifagrupada>" & Datos.CogeTextoSinNulos(costeDr.Item("Cif")) & "</cifagrupada>" & vbCrLf
                    contenidoArchivo &= "    <directos>0</directos>" & vbCrLf
                    contenidoArchivo &= "    <asociados>0</asociados>" & vbCrLf
                    contenidoArchivo &= "    <salariales>0</salariales>" & vbCrLf
                    contenidoArchivo &= "    <periodos>" & vbCrLf

                    ' When the month is 0 this block is skipped, leaving an empty periodos
                    ' element. Otherwise every coste in the group carries the same single period
                    ' with that month.
                    If Not iFechaFinMes = 0 Then

                        contenidoArchivo &= "     <periodo>" & vbCrLf
                        contenidoArchivo &= "      <mes>" & iFechaFinMes & "</mes>" & vbCrLf
                        contenidoArchivo &= "      <importe>0</importe>" & vbCrLf
                        contenidoArchivo &= "     </periodo>" & vbCrLf

                    End If

                    contenidoArchivo &= "    </periodos>" & vbCrLf
                    contenidoArchivo &= "   </coste>" & vbCrLf
                Next

                contenidoArchivo &= "  </costes>" & vbCrLf
                contenidoArchivo &= " </grupo>" & vbCrLf

            Next

            contenidoArchivo &= "</grupos>" & vbCrLf

            ' The destination is chosen only after the whole document is built, so cancelling
            ' discards the work. With CheckFileExists off, the user may type a name that does not
            ' exist yet, while the folder must exist.
            Dim sd As New OpenFileDialog
            sd.Title = "Seleccione el destino del archivo"
            sd.CheckFileExists = False
            sd.CheckPathExists = True
            sd.FileName = nombreArchivo
            ' Any result other than OK leaves without writing a file or showing a message.
            If sd.ShowDialog() <> DialogResult.OK Then Exit Sub

            ' Passing False for append replaces any existing file of that name with the new
            ' content.
            My.Computer.FileSystem.WriteAllText(sd.FileName, contenidoArchivo, False)
            MsgBox("El archivo se ha generado correctamente.", MsgBoxStyle.Information, "Atención")
        Catch ex As Exception
            ' Errors from the queries, the conversions or the write are logged against this form
            ' instead of propagating to the caller.
            ControlErrores.Log(ex, Me)
        End Try
    End Sub


#End Region

#Region " Eventos "

    ''' <summary>
    ''' Evento que se lanza al cargar el formulario
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PlantillaForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filled only in Normal mode with a client id, to read the client's name for the filter.
        Dim dtCliente As DataTable
        Try
            ' Asignamos el thread y lo configuramos
            myThreadConsulta = New Recursos.Comun.Threads.ThreadConsulta(Me, ProcSelect, myDataTable)
            ' The thread is fully configured before any handler is attached or Buscar is called
            ' below, so a search started from this method already has its grid, button and status
            ' controls.
            myThreadConsulta.DataGridView = uxgrd
            myThreadConsulta.Button = uxbtnBuscar
            myThreadConsulta.ToolStripProgressBar = uxToolStripProgressBar
            myThreadConsulta.ToolStripStatusLabel = uxToolStripStatusLabelRegistros
            myThreadConsulta.FormatearColumnas = True

            ' Añadimos eventos
            AddHandler uxToolStripButtonNuevo.Click, AddressOf Nuevo
            AddHandler uxToolStripButtonVer.Click, AddressOf Ver
            AddHandler uxToolStripButtonModificar.Click, AddressOf Modificar
            AddHandler uxToolStripButtonEliminar.Click, AddressOf Eliminar
            AddHandler uxToolStripButtonSalir.Click, AddressOf Salir
            AddHandler uxToolStripButtonFiltrar.Click, AddressOf Filtrar
            AddHandler uxToolStripButtonBuscar.Click, AddressOf Buscar
            ' The toolbar Buscar button and uxbtnBuscar both run the same Buscar method.
            AddHandler uxbtnBuscar.Click, AddressOf Buscar
            AddHandler uxToolStripButtonVerAlumnosYDocentes.Click, AddressOf VerAlumnosYDocentes
            AddHandler uxToolStripButtonVerDocumentacion.Click, AddressOf VerDocumentacion
            AddHandler uxToolStripButtonHorario.Click, AddressOf VerHorario
            AddHandler uxToolStripButtonImprimirDocumentos.Click, AddressOf ImprimirDocumentos
            AddHandler uxToolStripButtonImprimirDiplomas.Click, AddressOf ImprimirDiplomas
            AddHandler uxToolStripButtonVerEnviosMaterial.Click, AddressOf VerEnviosMaterial
            AddHandler uxToolStripButtonCursosInspecciones.Click, AddressOf CursosInspecciones
            AddHandler uxToolStripButtonUbicacionDocumentacion.Click, AddressOf UbicacionDocumentacion
            AddHandler uxToolStripButtonVerIncidencias.Click, AddressOf VerIncidencias
            ' The export buttons, including the one below for client codes, are attached like the
            ' others and are removed as a whole toolbar in the printing modes.
            AddHandler uxToolStripButtonFinalizacionGrupos.Click, AddressOf ExportarFinalizacionGrupos
            AddHandler uxToolStripButtonInicioGrupos.Click, AddressOf ExportarInicioGrupos
            AddHandler uxToolStripButtonParticipantes.Click, AddressOf ExportarParticipantes
            AddHandler uxToolStripButtonVerListadoEnvios.Click, AddressOf VerListadoEnvios
            AddHandler uxToolStripButtonVerAlertas.Click, AddressOf VerAlertas
            AddHandler uxToolStripButtonLlamadas.Click, AddressOf Llamadas
            AddHandler uxToolStripButtonHorarioDistancia.Click, AddressOf VerHorarioDistancia
            AddHandler uxToolStripButtonFinalizacionGruposCodigosCliente.Click, AddressOf ExportarFinalizacionGruposCodigosCliente
            AddHandler uxToolStripButtonDocentesCursoTiposEncuestaAsociadoA.Click, AddressOf DocentesCursoTiposEncuestaAsociadoA
            AddHandler uxToolStripButtonImportarArchivosExcelAlumnos.Click, AddressOf ImportarArchivosExcelAlumnos
            AddHandler uxToolStripButtonVerArchivosExcelAlumnos.Click, AddressOf VerArchivosExcelAlumnos

            ' Each Tag receives the same method as the Click handler attached above, one button
            ' for one. The two lists must be kept in step when a button is added, removed or
            ' renamed.
            uxToolStripButtonNuevo.Tag = New EventHandler(AddressOf Nuevo)
            uxToolStripButtonVer.Tag = New EventHandler(AddressOf Ver)
            uxToolStripButtonModificar.Tag = New EventHandler(AddressOf Modificar)
            uxToolStripButtonEliminar.Tag = New EventHandler(AddressOf Eliminar)
            uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
            uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
            uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)
            uxToolStripButtonVerAlumnosYDocentes.Tag = New EventHandler(AddressOf VerAlumnosYDocentes)
            uxToolStripButtonVerDocumentacion.Tag = New EventHandler(AddressOf VerDocumentacion)
            uxToolStripButtonHorario.Tag = New EventHandler(AddressOf VerHorario)
            uxToolStripButtonImprimirDocumentos.Tag = New EventHandler(AddressOf ImprimirDocumentos)
            uxToolStripButtonImprimirDiplomas.Tag = New EventHandler(AddressOf ImprimirDiplomas)
            uxToolStripButtonVerEnviosMaterial.Tag = New EventHandler(AddressOf VerEnviosMaterial)
            uxToolStripButtonCursosInspecciones.Tag = New EventHandler(AddressOf CursosInspecciones)
            uxToolStripButtonUbicacionDocumentacion.Tag = New EventHandler(AddressOf UbicacionDocumentacion)
            uxToolStripButtonVerIncidencias.Tag = New EventHandler(AddressOf VerIncidencias)
            uxToolStripButtonFinalizacionGrupos.Tag = New EventHandler(AddressOf ExportarFinalizacionGrupos)
            uxToolStripButtonInicioGrupos.Tag = New EventHandler(AddressOf ExportarInicioGrupos)
            uxToolStripButtonParticipantes.Tag = New EventHandler(AddressOf ExportarParticipantes)
            uxToolStripButtonVerListadoEnvios.Tag = New EventHandler(AddressOf VerListadoEnvios)
            uxToolStripButtonVerAlertas.Tag = New EventHandler(AddressOf VerAlertas)
            uxToolStripButtonLlamadas.Tag = New EventHandler(AddressOf Llamadas)
            uxToolStripButtonHorarioDistancia.Tag = New EventHandler(AddressOf VerHorarioDistancia)
            uxToolStripButtonFinalizacionGruposCodigosCliente.Tag = New EventHandler(AddressOf ExportarFinalizacionGruposCodigosCliente)
            uxToolStripButtonDocentesCursoTiposEncuestaAsociadoA.Tag = New EventHandler(AddressOf DocentesCursoTiposEncuestaAsociadoA)
            uxToolStripButtonImportarArchivosExcelAlumnos.Tag = New EventHandler(AddressOf ImportarArchivosExcelAlumnos)
            uxToolStripButtonVerArchivosExcelAlumnos.Tag = New EventHandler(AddressOf VerArchivosExcelAlumnos)


            ' These two buttons are removed in every mode, before any of the per-mode removals
            ' below.
            EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonGenerarExcelAlumnos)
            EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonImportarExcelAlumnos)


            ' The mode decides what the form offers. Normal mode may preset a client,
            ' Documentacion only reveals a column, and the two printing modes strip editing,
            ' export and unrelated columns.
            Select Case iModo
                Case ModoFormulario.Normal
                    ' With a client id, the client filter is fixed to that client and disabled so
                    ' it can't be changed, and a search runs at once. If the client row isn't
                    ' found, the filter stays as designed and no search runs.
                    If iIdCliente <> 0 Then
                        dtCliente = Datos.Select("up_fe_Clientes_Select", "@IdCliente", iIdCliente)
                        If dtCliente IsNot Nothing AndAlso dtCliente.Rows.Count <> 0 Then
                            uxfltCliente.TextBox.Text = Datos.CogeTextoSinNulos(dtCliente.Rows(0).Item("RazonSocial"))
                            uxfltCliente.Valor = iIdCliente
                            uxfltCliente.Checked = True
                            uxfltCliente.Enabled = False
                            Buscar(Me, EventArgs.Empty)
                        End If
                    End If

                ' Documentation mode keeps every button and only shows the pending-documentation
                ' column.
                Case ModoFormulario.Documentacion
                    uxColumnDocumentacionPendiente.Visible = True

                ' Document printing removes the editing buttons, the diploma-related button,
                ' filters and columns, and the whole XML export toolbar. It keeps the material and
                ' document pieces.
                Case ModoFormulario.ImpresionDocumentos
                    EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonEliminar)
                    EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonVer)
                    EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonNuevo)
                    EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonModificar)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonVerAlumnosYDocentes)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonVerDocumentacion)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonHorario)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonImprimirDiplomas)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonCursosInspecciones)
                    EliminaBarra(uxToolStripExportacionXmlFTFE)
                    uxfltDiplomasEntregados.Visible = False
                    uxfltFechaEntregaDiplomas.Visible = False
                    uxColumnNumeroDiplomasEnviados.Visible = False
                    uxColumnDiplomasEntregados.Visible = False
                    uxColumnFechaUltimoEnvioDiploma.Visible = False

                ' Diploma printing mirrors the document mode. It also removes the
                ' document-printing and material buttons, together with every document and
                ' material filter and column, and keeps the diploma ones.
                Case ModoFormulario.ImpresionDiplomas
                    EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonEliminar)
                    EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonVer)
                    EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonNuevo)
                    EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonModificar)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonVerAlumnosYDocentes)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonVerDocumentacion)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonHorario)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonImprimirDocumentos)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonVerEnviosMaterial)
                    EliminaBotonBarra(uxToolStripOtros, uxToolStripButtonCursosInspecciones)
                    EliminaBarra(uxToolStripExportacionXmlFTFE)
                    uxfltDocumentosEntregados.Visible = False
                    uxfltFechaEntregaDocumentos.Visible = False
                    uxfltMaterialesEntregados.Visible = False
                    uxfltFechaEnvioMateriales.Visible = False
                    uxColumnNumeroDocumentosEnviados.Visible = False
                    uxColumnDocumentosEntregados.Visible = False
                    uxColumnFechaUltimoEnvioDocumento.Visible = False
                    uxColumnNumeroMaterialesEnviados.Visible = False
                    uxColumnMaterialesEntregados.Visible = False
                    uxColumnFechaUltimoEnvioMaterial.Visible = False
            End Select

            ' Inicializamos el formulario
            InicializaFormulario(Me, VersionFormulario.Normal)


        Catch ex As Exception
            ' A failure at any earlier step skips the rest of the setup, including
            ' InicializaFormulario, and is only logged.
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

#End Region

End Class
