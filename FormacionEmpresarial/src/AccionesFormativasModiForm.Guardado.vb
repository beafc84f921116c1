' Loads, checks and saves one training action together with its related lists. On load it fills
' the combos, reads the main row and three child tables by the form's Id, copies the row into the
' controls and then loads the platform courses, catalogues and surveys. Saving asks for
' confirmation, runs Validacion, writes the main row, takes the key of that row as the new Id and
' then saves every dependent grid and panel under that Id, uploading the file last. The tables
' kept in fields, Id, sCodigo and the flags bArchivoModificado and bCodigoModificado are shared
' between loading, validating and saving. The two search buttons rebuild the query parameters of
' the documentation and document panels and reload their available lists.
Imports Recursos
Imports Recursos.Comun
Partial Public Class AccionesFormativasModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

#Region "Métodos"
    ''' <summary>
    ''' Fills the combos, reads the action (Id 0 gives empty tables with their columns) and its
    ''' grids, then the platform courses, catalogues and surveys.
    ''' </summary>
    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every step of the load runs in one Try, so a failure is logged and the steps after it,
        ' including setting bCargado, are skipped.
        Try
            ' The combos are filled here, before any value from the record is put into them
            ' further down.
            RecursosFE.ComunFE.Datos.CargaTipos(uxcmbTipoAccionFormativa, RecursosFE.ComunFE.Datos.TipoDefinicion.TiposAccionesFormativas)
            RecursosFE.ComunFE.Datos.CargaTipos(uxcmbIdTipoEstado, RecursosFE.ComunFE.Datos.TipoDefinicion.Estados)
            RecursosFE.ComunFE.Datos.CargaTipos(uxcmbIdTipoModalidad, RecursosFE.ComunFE.Datos.TipoDefinicion.Modalidades)
            ' The campus control is a composite, so the list is loaded into its inner ComboBox.
            RecursosFE.ComunFE.Datos.CargaTipos(uxcmbCampus.ComboBox, RecursosFE.ComunFE.Datos.TipoDefinicion.PlataformaElearningInstancia)
            ControlUX.CargaCombo(uxcmbIdEntidadImpartidora, "up_fe_EntidadesImpartidoras_Select", "RazonSocial", "IdEntidadImpartidora")

            ' These tables are kept in fields because the save handler writes the same objects
            ' back to the database.
            myDataTable = Datos.Select(ProcSelect, NombreId, Id)
            myDataTableSector = Datos.Select("up_fe_AccionesFormativas_SectoresPlanesForcem_Select", NombreId, Id)
            myDataTableParticipantes = Datos.Select("up_fe_NumeroParticipantesEmpresas_Select", NombreId, Id)
            myDataTableContenidosElearning = Datos.Select("up_fe_ContenidosElearning_AccionesFormativas_Select", NombreId, Id)
            ControlUX.CargaGrid(myDataTableSector, uxgrdSector)
            ControlUX.CargaGrid(myDataTableParticipantes, uxgrdParticipantes)
            ControlUX.CargaGrid(myDataTableContenidosElearning, uxgrdContenidosElearning)

            ' With no row, as for a new action, the controls keep their defaults and sCodigo is
            ' left as it was.
            If myDataTable.Rows.Count > 0 Then
                With myDataTable.Rows(0)
                    ' The hours go before the modality and the total after it, since a modality
                    ' change recomputes the total.
                    Dim campos As String() = {"IdTipoAccionFormativa", "IdTipoEstado", "Denominacion", "HorasPresenciales", "HorasDistancia", "HorasTeleformacion", "IdTipoModalidad", "IdTipoNivel", "HorasTotales", "Contenidos", "Objetivos", "IdEntidadImpartidora", "Bonificar", "CostesAccion"}
                    ' This array must match campos index by index. Its last entry picks the cost
                    ' control from the type: for Catalogo the CostesAccion value goes into
                    ' uxnumCostesAlumno, for any other type into uxnumCostesImparticion, which
                    ' mirrors the choice made when saving.
                    Dim controles As Control() = {uxcmbTipoAccionFormativa, uxcmbIdTipoEstado, uxtxtDenominacion, uxnumHorasPresenciales, uxnumHorasDistancia, uxnumHorasTeleformacion, uxcmbIdTipoModalidad, uxcmbNivel, uxtxtHorasTotales, uxtxtContenidos, uxtxtObjetivos, uxcmbIdEntidadImpartidora, uxcmbBonificar, If(CInt(.Item("IdTipoAccionFormativa")) = RecursosFE.ComunFE.Datos.TipoAccionFormativa.Catalogo, uxnumCostesAlumno, uxnumCostesImparticion)}
                    For i As Integer = 0 To campos.Length - 1
                        ControlUX.PonerValor(.Item(campos(i)), controles(i))
                    Next
                    ' These controls carry their own column name in NombreCampo, so no names array
                    ' is needed; the save handler binds the same controls through NombreCampo and
                    ' NombreParametro.
                    For Each campo As LabelBase In New LabelBase() {uxtxtCodigo, uxcmbLatam, uxcmbCampus, uxcmbPublicarWeb, uxnudPrecioWeb, uxnudNumeroCursosSimultaneos, uxnudDiasDuracion, uxtxtContenidoTraseraDiploma, uxtxtCodigoPlataforma, uxtxtNombreArchivoFichaAccionWeb}
                        ControlUX.PonerValor(.Item(campo.NombreCampo), campo)
                    Next
                    ' The loaded code is remembered so Validacion can tell whether the user
                    ' changed it and only then check that it is unique.
                    sCodigo = uxtxtCodigo.Valor
                End With
            End If

            ' The platform course list is filtered by this action's Id, which is 0 for a new
            ' action.
            uxCursosPlataformaSelf.ParametrosSelect.Parametros("IdAccionFormativa").Value = Id
            uxCursosPlataformaSelf.CargaDatos()
            CargarComboCursosCampus()
            CargarCatalogos()
            CargarEncuestas()
            ' Set last, so it only becomes True when every step above finished without an
            ' exception.
            bCargado = True
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The main record must be saved before the children, because every dependent table and panel
    ''' below is keyed by the Id that the main save produces.
    ''' </summary>
    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click
        ' The manager is built over myDataTable, so Actualiza writes into that table's first row
        ' and the new key can be read back from it afterwards.
        Dim oGE As New Recursos.Comun.Datos.GestorEnlaces(myDataTable)
        Dim drNuevaDocumentacion As DataRow
        Dim drNuevoDocumento As DataRow
        Try
            Me.Cursor = Cursors.WaitCursor
            'Confirmación
            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            'Efectuamos Validaciones;
            If Not Validacion() Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ' For a new action every assigned row must reach the database as an insert.
            ' AcceptChanges comes first because DataRow.SetAdded only accepts rows in the
            ' Unchanged state; it also drops rows that were marked as deleted.
            If Id = 0 Then
                'Transformación de nuestro dataTable de Documentacion asignada
                Me.uxpnlDocumentacion.DataTableAsignados.AcceptChanges()
                For Each drNuevaDocumentacion In Me.uxpnlDocumentacion.DataTableAsignados.Rows
                    'Esto lo ponemos con el fin de guardar nuestro datatable completo (hay una propiedad al componente, para que nos borre las filas marcadas para borrar, si no las quitamos aquí, siempre nos va a borrar las filas del datatable)
                    drNuevaDocumentacion.SetAdded()

                Next
                'Transformación de nuestro dataTable de Documentos asignados
                Me.uxpnlDocumentos.DataTableAsignados.AcceptChanges()
                For Each drNuevoDocumento In Me.uxpnlDocumentos.DataTableAsignados.Rows
                    'Esto lo ponemos con el fin de guardar nuestro datatable completo (hay una propiedad al componente, para que nos borre las filas marcadas para borrar, si no las quitamos aquí, siempre nos va a borrar las filas del datatable)
                    drNuevoDocumento.SetAdded()
                Next
            End If
            'Guardamos el registro
            With oGE
                .ProcedimientoInsert = ProcInsert
                .ProcedimientoUpdate = ProcUpdate

                .RellenarPrimerRegistro = True
                ' The key column is bound with the True flag; after Actualiza the same column
                ' holds the key that is read back into Id.
                .Add(NombreIdRegistro, NombreId, True)
                .Add("IdTipoAccionFormativa", "@IdTipoAccionFormativa").Valor = uxcmbTipoAccionFormativa.SelectedValue
                .Add(uxtxtCodigo.NombreCampo, uxtxtCodigo.NombreParametro).Valor = uxtxtCodigo.Valor
                .Add("IdTipoEstado", "@IdTipoEstado").Valor = uxcmbIdTipoEstado.SelectedValue
                .Add("Denominacion", "@Denominacion").Valor = uxtxtDenominacion.Text.Trim
                .Add("IdTipoModalidad", "@IdTipoModalidad").Valor = uxcmbIdTipoModalidad.SelectedValue
                .Add("IdTipoNivel", "@IdTipoNivel").Valor = uxcmbNivel.Valor
                ' Only the hours of the chosen modality are sent and the others are forced to 0.
                ' For example, Teleformacion with 10 classroom hours still typed in saves 0
                ' classroom hours. Mixta sends all three values, and a modality that matches no
                ' case adds no hour parameters.
                Select Case CType(uxcmbIdTipoModalidad.SelectedValue, Integer)
                    Case RecursosFE.ComunFE.Datos.eTipoModalidad.Presencial 'Presencial
                        .Add("HorasPresenciales", "@HorasPresenciales").Valor = uxnumHorasPresenciales.Valor
                        .Add("HorasDistancia", "@HorasDistancia").Valor = 0
                        .Add("HorasTeleformacion", "@HorasTeleformacion").Valor = 0

                    Case RecursosFE.ComunFE.Datos.eTipoModalidad.ADistancia 'Distancia
                        .Add("HorasPresenciales", "@HorasPresenciales").Valor = 0
                        .Add("HorasDistancia", "@HorasDistancia").Valor = uxnumHorasDistancia.Valor
                        .Add("HorasTeleformacion", "@HorasTeleformacion").Valor = 0

                    Case RecursosFE.ComunFE.Datos.eTipoModalidad.Mixta 'Mixta
                        .Add("HorasPresenciales", "@HorasPresenciales").Valor = uxnumHorasPresenciales.Valor
                        .Add("HorasDistancia", "@HorasDistancia").Valor = uxnumHorasDistancia.Valor
                        .Add("HorasTeleformacion", "@HorasTeleformacion").Valor = uxnumHorasTeleformacion.Valor

                    Case RecursosFE.ComunFE.Datos.eTipoModalidad.Teleformacion 'Teleformación
                        .Add("HorasPresenciales", "@HorasPresenciales").Valor = 0
                        .Add("HorasDistancia", "@HorasDistancia").Valor = 0
                        .Add("HorasTeleformacion", "@HorasTeleformacion").Valor = uxnumHorasTeleformacion.Valor

                End Select
                ' The total is sent as shown in its text box; it is not recomputed here from the
                ' three hour values above.
                .Add("HorasTotales", "@HorasTotales").Valor = uxtxtHorasTotales.Valor
                .Add("Contenidos", "@Contenidos").Valor = uxtxtContenidos.Text.Trim
                .Add("Objetivos", "@Objetivos").Valor = uxtxtObjetivos.Text.Trim
                .Add("IdEntidadImpartidora", "@IdEntidadImpartidora").Valor = uxcmbIdEntidadImpartidora.SelectedValue
                ' @IdIdentidad is an extra parameter, so it is passed to the procedure without
                ' being bound to any column of the row.
                .ParametrosExtra.Add("@IdIdentidad", GLOBAL_IdIdentidad)
                ' The cost source depends on the type. AMedida and type 82 send the imparting cost
                ' and the Bonificar combo, while Catalogo sends the per-student cost with
                ' Bonificar as null. Any other type adds neither parameter.
                If CType(uxcmbTipoAccionFormativa.SelectedValue, Integer) = RecursosFE.ComunFE.Datos.TipoAccionFormativa.AMedida Then
                    .Add("CostesAccion", "@CostesAccion").Valor = uxnumCostesImparticion.Value
                    .Add("Bonificar", "@Bonificar").Valor = uxcmbBonificar.SelectedValue
                ElseIf CType(uxcmbTipoAccionFormativa.SelectedValue, Integer) = RecursosFE.ComunFE.Datos.TipoAccionFormativa.Catalogo Then
                    .Add("CostesAccion", "@CostesAccion").Valor = uxnumCostesAlumno.Value
                    .Add("Bonificar", "@Bonificar").Valor = DBNull.Value
                ElseIf CType(uxcmbTipoAccionFormativa.SelectedValue, Integer) = 82 Then
                    .Add("CostesAccion", "@CostesAccion").Valor = uxnumCostesImparticion.Value
                    .Add("Bonificar", "@Bonificar").Valor = uxcmbBonificar.SelectedValue
                End If

                .Add(uxcmbLatam.NombreCampo, uxcmbLatam.NombreParametro).Valor = uxcmbLatam.Valor
                .Add(uxcmbCampus.NombreCampo, uxcmbCampus.NombreParametro).Valor = uxcmbCampus.Valor
                .Add(uxcmbPublicarWeb.NombreCampo, uxcmbPublicarWeb.NombreParametro).Valor = uxcmbPublicarWeb.Valor
                .Add(uxnudPrecioWeb.NombreCampo, uxnudPrecioWeb.NombreParametro).Valor = uxnudPrecioWeb.Valor
                .Add(uxnudNumeroCursosSimultaneos.NombreCampo, uxnudNumeroCursosSimultaneos.NombreParametro).Valor = uxnudNumeroCursosSimultaneos.Valor
                .Add(uxnudDiasDuracion.NombreCampo, uxnudDiasDuracion.NombreParametro).Valor = uxnudDiasDuracion.Valor
                .Add(uxtxtContenidoTraseraDiploma.NombreCampo, uxtxtContenidoTraseraDiploma.NombreParametro).Valor = uxtxtContenidoTraseraDiploma.Valor
                .Add(uxtxtCodigoPlataforma.NombreCampo, uxtxtCodigoPlataforma.NombreParametro).Valor = uxtxtCodigoPlataforma.Valor
                ' When a new file was chosen, the stored name is the result of DevuelveNombre on
                ' the chosen path; otherwise the stored value is kept unchanged.
                If bArchivoModificado = True Then
                    .Add(uxtxtNombreArchivoFichaAccionWeb.NombreCampo, uxtxtNombreArchivoFichaAccionWeb.NombreParametro).Valor = DevuelveNombre(uxtxtNombreArchivoFichaAccionWeb.Valor)
                Else
                    .Add(uxtxtNombreArchivoFichaAccionWeb.NombreCampo, uxtxtNombreArchivoFichaAccionWeb.NombreParametro).Valor = uxtxtNombreArchivoFichaAccionWeb.Valor
                End If
                .Actualiza()
            End With

            'Asignación del Id del nuevo registro
            Id = myDataTable.Rows(0).Item(NombreIdRegistro)

            ' A fresh manager is created for each child table so that the columns and parameters
            ' of the previous save do not carry over.
            oGE = New Recursos.Comun.Datos.GestorEnlaces
            'ACTUALIZAMOS EL VALOR DEL REGISTRO DE RELACIÓN, PARA ESO VAMOS A CREAR UN registro en cada fila de la grid
            Recursos.Comun.Datos.ActualizaValorRegistro(myDataTableSector, "IdAccionFormativa", Id)

            'GUARDAMOS EN LA BBDD TODO LO INTRODUCIDO EN LA GRID (MyDTGrid).
            With oGE
                .ProcedimientoUpdate = "up_fe_AccionesFormativas_SectoresPlanesForcem_Update"
                .ProcedimientoDelete = "up_fe_AccionesFormativas_SectoresPlanesForcem_Delete"
                .ProcedimientoInsert = "up_fe_AccionesFormativas_SectoresPlanesForcem_Insert"
                .Add("IdAccionFormativaSectorPlanesForcem", "@IdAccionFormativaSectorPlanesForcem", True)
                .Add("IdSectorPlanForcem", "@IdSectorPlanForcem")
                ' The key is read from the main row again and sent as an extra parameter on every
                ' insert, update and delete of the sector grid.
                .ParametrosExtra.Add("@IdAccionFormativa", CInt(myDataTable.Rows(0).Item(NombreIdRegistro)))
                .ParametrosExtra.Add("@IdIdentidad", GLOBAL_IdIdentidad)
                .DataSource = myDataTableSector
                .Actualiza()
            End With

            'Si es tipo formativo Grandes Empresas, vamos a tratar también la tabla FactAcciones_NumParticipantes
            If CType(Me.uxcmbTipoAccionFormativa.SelectedValue, Integer) = 39 Then
                oGE = New Recursos.Comun.Datos.GestorEnlaces
                'ACTUALIZAMOS EL VALOR DEL REGISTRO DE RELACIÓN, PARA ESO VAMOS A CREAR UN registro en cada fila de la grid
                Recursos.Comun.Datos.ActualizaValorRegistro(myDataTableParticipantes, "IdAccionFormativa", Id)

                With oGE
                    .ProcedimientoUpdate = "up_fe_NumeroParticipantesEmpresas_Update"
                    .ProcedimientoDelete = "up_fe_NumeroParticipantesEmpresas_Delete"
                    .ProcedimientoInsert = "up_fe_NumeroParticipantesEmpresas_Insert"
                    .Add("IdNumeroParticipantesEmpresa", "@IdNumeroParticipantesEmpresa", True)
                    ' Here the key is bound as a column with a fixed value rather than passed as
                    ' an extra parameter.
                    .Add("IdAccionFormativa", "@IdAccionFormativa").Valor = CInt(myDataTable.Rows(0).Item(NombreIdRegistro))
                    .Add("Nombre", "@Nombre")
                    .Add("Participantes", "@Participantes")
                    .ParametrosExtra.Add("@IdIdentidad", GLOBAL_IdIdentidad)
                    .DataSource = myDataTableParticipantes
                    .Actualiza()
                End With
            End If

            'Guardado de la documentación seleccionada.
            Me.uxpnlDocumentacion.ParametrosGuardar.Parametros("@IdAccionFormativa").ValorPorDefecto = Id
            Me.uxpnlDocumentacion.GuardaDatosAsignados()
            'Guardado de los documentos seleccionados.
            Me.uxpnlDocumentos.ParametrosGuardar.Parametros("@IdAccionFormativa").ValorPorDefecto = Id
            Me.uxpnlDocumentos.GuardaDatosAsignados()
            'Guardado de los catálogos seleccionados.
            Me.uxpnlDiplomas.ParametrosGuardar.Parametros("@IdAccionFormativa").ValorPorDefecto = Id
            Me.uxpnlDiplomas.GuardaDatosAsignados()

            'Guardado de las agrupaciones asignadas
            Me.uxpnlAgrupaciones.ParametrosGuardar.Parametros("@IdAccionFormativa").ValorPorDefecto = Me.Id
            Me.uxpnlAgrupaciones.GuardaDatosAsignados()
            Me.uxpnlMateriales.ParametrosGuardar.Parametros("@IdAccionFormativa").ValorPorDefecto = Me.Id
            Me.uxpnlMateriales.GuardaDatosAsignados()
            Me.uxCursosPlataformaSelf.ParametrosGuardar.Parametros("@IdAccionFormativa").ValorPorDefecto = Id
            ' The platform courses control saves through GuardaDatos rather than
            ' GuardaDatosAsignados.
            Me.uxCursosPlataformaSelf.GuardaDatos()
            'GUARDADO DE LA RELACIÓN MUCHOS A MUCHOS 
            oGE = New Recursos.Comun.Datos.GestorEnlaces
            oGE.ProcedimientoDelete = "up_fe_ContenidosElearning_AccionesFormativas_Delete"
            oGE.ProcedimientoInsert = "up_fe_ContenidosElearning_AccionesFormativas_Insert"
            oGE.Add("IdContenidoElearningAccionFormativa", "@IdContenidoElearningAccionFormativa", True)
            oGE.Add("IdContenidoElearning", "@IdContenidoElearning")
            oGE.ParametrosExtra.Add("@IdAccionFormativa", CInt(myDataTable.Rows(0).Item(NombreIdRegistro)))
            oGE.DataSource = myDataTableContenidosElearning
            oGE.Actualiza()



            ' Catalogues and surveys also need the identity, and the survey panel names its key
            ' parameter @IdAccion rather than @IdAccionFormativa.
            Me.uxpnlCatalogos.ParametrosGuardar.Parametros("@IdAccionFormativa").ValorPorDefecto = Id
            Me.uxpnlCatalogos.ParametrosGuardar.Parametros("@IdIdentidad").ValorPorDefecto = GLOBAL_IdIdentidad
            Me.uxpnlCatalogos.GuardaDatosAsignados()
            Me.uxpnlEncuestas.ParametrosGuardar.Parametros("@IdAccion").ValorPorDefecto = Id
            Me.uxpnlEncuestas.ParametrosGuardar.Parametros("@IdIdentidad").ValorPorDefecto = GLOBAL_IdIdentidad
            Me.uxpnlEncuestas.GuardaDatosAsignados()

            ' The upload runs only after every database save has completed.
            If bArchivoModificado = True Then
                'Subir de archivos
                SubirArchivoFtp()
            End If

            OnFinGuardado()
            Me.Cursor = Cursors.Default
            ' The form closes only when no file was changed; after an upload it stays open.
            If Not bArchivoModificado Then Me.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Every check runs even after one fails, so each wrong control gets its own message. Each
    ''' check also clears its error when it passes, so messages from an earlier attempt disappear.
    ''' </summary>
    Private Function Validacion() As Boolean
        Dim bResultado As Boolean
        Dim oDtDatos As DataTable
        Try
            bResultado = True
            'Los controles relacionados con el formulario
            'Campos Obligatorios
            If uxcmbTipoAccionFormativa.SelectedIndex = -1 Then
                uxErrorProvider.SetError(uxcmbTipoAccionFormativa, "Por favor, introduzca un tipo.")
                bResultado = False
            Else
                uxErrorProvider.SetError(uxcmbTipoAccionFormativa, String.Empty)
            End If

            If String.IsNullOrEmpty(uxtxtCodigo.Valor) Then
                uxErrorProvider.SetError(uxtxtCodigo, "Por favor, introduzca un código de acción.")
                bResultado = False
            Else
                uxErrorProvider.SetError(uxtxtCodigo, String.Empty)
                ' Uniqueness is queried for a new action, or when the code was flagged as edited
                ' and now differs from the loaded one. For example, loaded "AF10" edited to "AF11"
                ' runs the query, but edited back to "AF10" does not.
                If Id = 0 OrElse (bCodigoModificado AndAlso sCodigo <> uxtxtCodigo.Valor) Then
                    oDtDatos = Datos.Select("up_fe_AccionesFormativas_Select_CompruebaCodigo", "@Codigo", uxtxtCodigo.Valor)
                    If oDtDatos.Rows.Count > 0 Then
                        uxErrorProvider.SetError(uxtxtCodigo, "El código introducido ya existe.")
                        bResultado = False
                    Else
                        uxErrorProvider.SetError(uxtxtCodigo, String.Empty)
                    End If
                End If
            End If
            'Comprobar que el código empieza con LA en caso de ser latam
            If bResultado AndAlso bLatam Then 'cualquier modificación posterior
                If Not uxtxtCodigo.TextBox.Text.ToLower.StartsWith("LA".ToLower()) Then
                    bResultado = False
                    uxErrorProvider.SetError(uxtxtCodigo, "El código debe empezar con el prefijo LA.")
                Else
                    uxErrorProvider.SetError(uxtxtCodigo, String.Empty)
                End If
            End If

            If uxcmbIdTipoEstado.SelectedIndex = -1 Then
                uxErrorProvider.SetError(uxcmbIdTipoEstado, "Por favor, introduzca un estado.")
                bResultado = False
            Else
                uxErrorProvider.SetError(uxcmbIdTipoEstado, String.Empty)
            End If
            If String.IsNullOrEmpty(uxtxtDenominacion.Text) Then
                uxErrorProvider.SetError(uxtxtDenominacion, "Por favor, introduzca una denominación.")
                bResultado = False
            Else
                uxErrorProvider.SetError(uxtxtDenominacion, String.Empty)
            End If
            If uxcmbIdTipoModalidad.SelectedIndex = -1 Then
                uxErrorProvider.SetError(uxcmbIdTipoModalidad, "Por favor, introduzca una modalidad.")
                bResultado = False
            Else
                uxErrorProvider.SetError(uxcmbIdTipoModalidad, String.Empty)
            End If
            If uxcmbNivel.ComboBox.SelectedIndex = -1 Then
                uxErrorProvider.SetError(uxcmbNivel, "Por favor, introduzca un nivel.")
                bResultado = False
            Else
                uxErrorProvider.SetError(uxcmbNivel, String.Empty)
                ' When the modality is neither ADistancia nor Teleformacion, the level value 135
                ' is rejected.
                If CType(uxcmbIdTipoModalidad.SelectedValue, Integer) <> RecursosFE.ComunFE.Datos.eTipoModalidad.ADistancia And Not CType(uxcmbIdTipoModalidad.SelectedValue, Integer) = RecursosFE.ComunFE.Datos.eTipoModalidad.Teleformacion Then
                    If CType(uxcmbNivel.Valor, Integer) = 135 Then
                        uxErrorProvider.SetError(uxcmbNivel, "Por favor, introduzca un nivel válido para la modalidad.")
                        bResultado = False
                    End If
                Else
                    uxErrorProvider.SetError(uxcmbNivel, String.Empty)
                End If
            End If

            ' The total hours must be numeric and not negative; for example "-3" fails and "12"
            ' passes.
            If Not IsNumeric(uxtxtHorasTotales.Valor) OrElse CType(uxtxtHorasTotales.Valor, Integer) < 0 Then
                uxErrorProvider.SetError(uxtxtHorasTotales, "Por favor, introduzca las horas totales con un formato valido.")
                bResultado = False
            Else
                uxErrorProvider.SetError(uxtxtHorasTotales, String.Empty)
            End If
            If String.IsNullOrEmpty(uxtxtContenidos.Text) Then
                uxErrorProvider.SetError(uxtxtContenidos, "Por favor, introduzca el contenido.")
                bResultado = False
            Else
                uxErrorProvider.SetError(uxtxtContenidos, String.Empty)
            End If
            If String.IsNullOrEmpty(uxtxtObjetivos.Text) Then
                uxErrorProvider.SetError(uxtxtObjetivos, "Por favor, introduzca los objetivos.")
                bResultado = False
            Else
                uxErrorProvider.SetError(uxtxtObjetivos, String.Empty)
            End If
            If uxcmbIdEntidadImpartidora.SelectedIndex = -1 Then
                uxErrorProvider.SetError(uxcmbIdEntidadImpartidora, "Por favor, introduzca la entidad impartidora.")
                bResultado = False
            Else
                uxErrorProvider.SetError(uxcmbIdEntidadImpartidora, String.Empty)
            End If

            If Not String.IsNullOrEmpty(uxtxtNombreArchivoFichaAccionWeb.Valor) Then
                uxErrorProvider.SetError(uxtxtNombreArchivoFichaAccionWeb, String.Empty)
                ' The file is checked only when a new one was chosen; Dir returns an empty string
                ' when no file matches the path.
                If bArchivoModificado = True AndAlso Dir(uxtxtNombreArchivoFichaAccionWeb.Valor, FileAttribute.Normal) = String.Empty Then
                    uxErrorProvider.SetError(uxtxtNombreArchivoFichaAccionWeb, "Por favor, introduzca el nombre de un archivo existente.")
                    bResultado = False
                End If
            End If

            ' A missing PublicarWeb value counts as 0. With a value of 0 and at least one
            ' catalogue assigned, the error is shown on both the combo and the catalogue panel.
            If CType(IsNullOrNothing(uxcmbPublicarWeb.Valor, 0), Integer) = 0 AndAlso uxpnlCatalogos.GridAsignados.RowCount > 0 Then
                uxErrorProvider.SetError(uxcmbPublicarWeb, "Por favor, marque la acción como Pack Pro = Sí o desasigne todos los catálogos.")
                uxErrorProvider.SetError(uxpnlCatalogos, "Por favor, marque la acción como Pack Pro = Sí o desasigne todos los catálogos.")
                bResultado = False
            Else
                uxErrorProvider.SetError(uxcmbPublicarWeb, String.Empty)
                uxErrorProvider.SetError(uxpnlCatalogos, String.Empty)
            End If

            ' A summary error on the save button tells the user that at least one field failed.
            If Not bResultado Then
                uxErrorProvider.SetError(uxbtnGuardar, "Existe incorrección en los datos. Por favor revíselos antes de continuar.")
            Else
                uxErrorProvider.SetError(uxbtnGuardar, String.Empty)
            End If
        Catch ex As Exception
            ' An exception during validation counts as a failed validation, so the save handler
            ' stops.
            bResultado = False
            Log(ex, Me)
        End Try
        Return bResultado
    End Function

    ''' <summary>
    ''' The parameter list is rebuilt on every search so that filters from a previous search do not
    ''' remain.
    ''' </summary>
    Private Sub uxbtnBuscarDocumentacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarDocumentacion.Click
        Dim sIdsDocumentacion, sIdsTipoDocumentacion As String
        'TRatamos los documentos
        'Limpiamos los parámetros anteriores
        Try
            Me.Cursor = Cursors.WaitCursor
            Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Parametros.Clear()

            'Obtenemos los Ids de la documentación asignada para tratarlos posteriormente con esta consulta
            sIdsDocumentacion = ControlUX.CreaListaEnteros(Me.uxpnlDocumentacion.GridAsignados, "IdDocumentacion", ",", True, ControlUX.FormaSeleccion.AsignadosDesasignados)
            'Creamos el parámetro Ids de Documentacion
            Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Parametros.Add("@IdsDocumentacion", IIf(String.IsNullOrEmpty(sIdsDocumentacion), DBNull.Value, sIdsDocumentacion))

            ''Creamos los parámetros Id y Nombre de documentación
            'Nombre
            If uxchkNombreDocumentacion.Checked Then
                ' The name and type filters are added only when their check boxes are ticked, so
                ' an unticked filter is not sent at all.
                Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Parametros.Add("@Nombre", uxtxtNombreDocumentacion.Text)
            End If
            'Tipos de documentación
            If uxchkTipoDocumentacion.Checked Then
                'Obtenemos los tipos de documentacion asignados para tratarlos posteriormente con esta consulta
                sIdsTipoDocumentacion = ControlUX.CreaListaEnteros(Me.uxlstTipoDocumentacion, ",", True, False)
                Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Parametros.Add("@IdsTipoDocumentacion", sIdsTipoDocumentacion)
            End If
            ' The modality is always sent, even when no modality is selected.
            Me.uxpnlDocumentacion.ParametrosSelectDisponibles.Parametros.Add("@IdTipoModalidad", uxcmbIdTipoModalidad.SelectedValue)

            'Cargamos la Grid pertinente.
            Me.uxpnlDocumentacion.CargaDatosDisponibles()

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the documentation search, this search first requires a modality to be selected.
    ''' </summary>
    Private Sub uxbtnBuscarDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnBuscarDocumentos.Click
        Dim sIdsDocumentos, sIdsTipoDocumentos As String
        'TRatamos los documentos
        'Limpiamos los parámetros anteriores
        Try
            If uxcmbIdTipoModalidad.SelectedIndex = -1 Then
                MsgBox("Por favor, seleccione la modalidad de la acción formativa.", MsgBoxStyle.Information, "Información")
            Else
                Me.Cursor = Cursors.WaitCursor
                Me.uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Clear()

                'Obtenemos los Ids de la documentación asignada para tratarlos posteriormente con esta consulta
                sIdsDocumentos = ControlUX.CreaListaEnteros(Me.uxpnlDocumentos.GridAsignados, "IdDocumento", ",", True, ControlUX.FormaSeleccion.AsignadosDesasignados)
                'Creamos el parámetro Ids de Documentación
                Me.uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Add("@IdsDocumentos", IIf(String.IsNullOrEmpty(sIdsDocumentos), DBNull.Value, sIdsDocumentos))

                ''Creamos los parámetros Id y Nombre de documentación
                'Nombre
                If uxchkNombreDocumento.Checked Then
                    Me.uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Add("@Nombre", uxtxtNombreDocumento.Text)
                End If
                'Tipos de documentación
                If uxchkTipoDocumento.Checked Then
                    'Obtenemos los tipos de documentacion asignados para tratarlos posteriormente con esta consulta
                    sIdsTipoDocumentos = ControlUX.CreaListaEnteros(Me.uxlstTipoDocumento, ",", True, False)
                    Me.uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Add("@IdsTipoDocumentos", sIdsTipoDocumentos)
                End If
                Me.uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Add("@IdTipoModalidad", uxcmbIdTipoModalidad.SelectedValue)
                ' @EsDiploma is always 0 for this panel, which sets it apart from other lists that
                ' may use the same query.
                Me.uxpnlDocumentos.ParametrosSelectDisponibles.Parametros.Add("@EsDiploma", 0)

                'Cargamos la Grid pertinente.
                Me.uxpnlDocumentos.CargaDatosDisponibles()

                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

#End Region

End Class
