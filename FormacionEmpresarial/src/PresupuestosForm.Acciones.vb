' Provides the action side of the budgets search form. Load builds a background query runner bound
' to the grid, search button, progress bar and status label. It then wires every toolbar button to
' its handler, applies default filters and, when a client was preset, runs a first search. The
' record actions open PresupuestosModiForm windows as MDI children. The course actions validate
' the selected budgets and link them to an existing or newly created course, or unlink them,
' through ActualizarGridCurso, which is also used to clear the link by passing 0.
Imports System.Windows.Forms
Imports Recursos
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.Permisos
Imports Recursos.Comun
Imports System.Data

#Region " - Clase PresupuestosForm - "
Partial Public Class PresupuestosForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormBusqueda

    '---------------------------------------------------------------------------------------
    ' Declaraciones
    '---------------------------------------------------------------------------------------
    Private WithEvents myThreadConsulta As Recursos.Comun.Threads.ThreadConsulta
    ''' <summary>
    ''' Holds only the most recently opened edit window; each open replaces it, and the handlers for
    ''' that instance are attached with AddHandler where it is created.
    ''' </summary>
    Private WithEvents myModiForm As PresupuestosModiForm

    '---------------------------------------------------------------------------------------
    ' Propiedades
    '---------------------------------------------------------------------------------------
    ''' <summary>
    ''' Establece el valor del  Cliente.
    ''' </summary>
    ''' <value></value>
    Public Property IdCliente() As Integer
        Get
            ' Returns the backing field iIdCliente, which Load reads, so the value must be set
            ' before the form is shown for the client filter to be preloaded.
            Return iIdCliente
        End Get
        Set(ByVal Value As Integer)
            iIdCliente = Value
        End Set
    End Property

    '---------------------------------------------------------------------------------------
    ' Eventos 
    '---------------------------------------------------------------------------------------
    Private Sub PlantillaForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any exception during setup is logged by the Catch, and the steps after the failing one
        ' are skipped.
        Try

            ' Creamos el ThreadConsulta
            myThreadConsulta = New Comun.Threads.ThreadConsulta(Me, ProcSelect, myDataTable)
            ' The runner fills myDataTable through ProcSelect and reports on these controls, so a
            ' search needs these assignments and a parameter set from Busqueda before Ejecuta is
            ' called.
            myThreadConsulta.DataGridView = uxgrd
            myThreadConsulta.Button = uxbtnBuscar
            myThreadConsulta.ToolStripProgressBar = Me.uxToolStripProgressBar
            myThreadConsulta.ToolStripStatusLabel = Me.uxToolStripStatusLabelRegistros
            myThreadConsulta.FormatearColumnas = True

            ' Añadimos los manejadores correspondientes.
            AddHandler uxToolStripButtonNuevo.Click, AddressOf Nuevo
            ' Toolbar buttons and uxbtnBuscar share handlers, so a click on either search control
            ' ends in Busqueda.
            AddHandler uxToolStripButtonVer.Click, AddressOf Ver
            AddHandler uxToolStripButtonModificar.Click, AddressOf Modificar
            AddHandler uxToolStripButtonEliminar.Click, AddressOf Eliminar
            AddHandler uxToolStripButtonSalir.Click, AddressOf Salir
            AddHandler uxToolStripButtonFiltrar.Click, AddressOf Filtrar
            AddHandler uxToolStripButtonBuscar.Click, AddressOf Buscar

            AddHandler uxbtnBuscar.Click, AddressOf Buscar

            AddHandler uxToolStripDesligarCurso.Click, AddressOf DesligarCurso
            AddHandler uxToolStripLigarCurso.Click, AddressOf LigarCurso
            AddHandler uxToolStripCrearCurso.Click, AddressOf CrearCurso
            AddHandler uxToolStripEliminarPropuesta.Click, AddressOf EliminarPropuesta
            AddHandler uxToolStripLigarAPropuesta.Click, AddressOf LigarPropuesta
            AddHandler uxToolStripCrearPropuesta.Click, AddressOf CrearPropuesta
            AddHandler uxToolStripDesligarPropuesta.Click, AddressOf DesligarPropuesta
            AddHandler uxToolStripDuplicar.Click, AddressOf Duplicar
            AddHandler uxToolStripButtonExportarPresupuesto.Click, AddressOf ExportarPresupuesto
            AddHandler uxToolStripButtonHistoricos.Click, AddressOf HistoricosModificaciones
            AddHandler uxToolStripButtonModificarPresupuestoAceptado.Click, AddressOf ModificarPresupuestoAceptado
            AddHandler uxToolStripButtonModificarConsultor.Click, AddressOf ModificarConsultor

            ' A los botones de accesos rápidos, le agrego el manejador de los formularios
            ' hijos, para que actuen segun su comportamiento.
            uxToolStripButtonNuevo.Tag = New EventHandler(AddressOf Nuevo)
            uxToolStripButtonVer.Tag = New EventHandler(AddressOf Ver)
            uxToolStripButtonModificar.Tag = New EventHandler(AddressOf Modificar)
            uxToolStripButtonEliminar.Tag = New EventHandler(AddressOf Eliminar)
            uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
            uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
            uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)

            uxToolStripDesligarCurso.Tag = New EventHandler(AddressOf DesligarCurso)
            uxToolStripLigarCurso.Tag = New EventHandler(AddressOf LigarCurso)
            uxToolStripCrearCurso.Tag = New EventHandler(AddressOf CrearCurso)
            uxToolStripEliminarPropuesta.Tag = New EventHandler(AddressOf EliminarPropuesta)
            uxToolStripLigarAPropuesta.Tag = New EventHandler(AddressOf LigarPropuesta)
            uxToolStripCrearPropuesta.Tag = New EventHandler(AddressOf CrearPropuesta)
            uxToolStripDesligarPropuesta.Tag = New EventHandler(AddressOf DesligarPropuesta)
            uxToolStripDuplicar.Tag = New EventHandler(AddressOf Duplicar)
            uxToolStripButtonExportarPresupuesto.Tag = New EventHandler(AddressOf ExportarPresupuesto)
            uxToolStripButtonHistoricos.Tag = New EventHandler(AddressOf HistoricosModificaciones)
            uxToolStripButtonModificarPresupuestoAceptado.Tag = New EventHandler(AddressOf ModificarPresupuestoAceptado)
            uxToolStripButtonModificarConsultor.Tag = New EventHandler(AddressOf ModificarConsultor)

            ' En este punto y para hacer visibles únicamente las acciones formativas asociadas a cursos, eliminamos 
            ' el botón de Crear Curso, previamente añadido.
            Comun.ControlUX.EliminaBotonBarra(Me.uxToolStripCursos, Me.uxToolStripCrearCurso)

            ' Initialisation runs after the Crear Curso button is removed, so it sees the toolbar
            ' without that button.
            InicializaFormulario(Me)

            ' Filtrar por "Año Actual".
            '--------------------------------
            uxfltAño.Valor = CStr(Date.Today.Year)
            uxfltAño.Checked = True

            ' A preset client id of 0 means no client: the client filter stays editable and no
            ' search runs at load.
            If iIdCliente <> 0 Then
                Dim tableClientes As DataTable = Datos.Select("up_fe_Clientes_Select", "@IdCliente", iIdCliente)
                ' If the client lookup returns Nothing or no rows, the client filter is left off
                ' and no automatic search happens, though the year filter stays applied.
                If Not tableClientes Is Nothing AndAlso tableClientes.Rows.Count <> 0 Then
                    uxfltCliente.TextBox.Text = Datos.CogeTextoSinNulos(tableClientes.Rows(0)("RazonSocial"))
                    uxfltCliente.Valor = iIdCliente
                    uxfltCliente.Checked = True
                    ' Disabling the filter keeps the search limited to the preset client while the
                    ' form is open.
                    uxfltCliente.Enabled = False

                    'Selección directa
                    Buscar(Me, EventArgs.Empty)
                End If
            End If

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub Busqueda()
        Dim oGestor As Datos.GestorParametros = New Datos.GestorParametros
        Try
            ' Parameters and filter text are rebuilt only while the runner is in the sinEjecutar
            ' state; in any other state they are left as they were and Ejecuta is still called,
            ' leaving that case to ThreadConsulta.
            If myThreadConsulta.Estado = Comun.Threads.ThreadConsulta.EstadoThread.sinEjecutar Then
                ' Seteamos los parámetros
                oGestor = New Datos.GestorParametros()

                ' Cargamos la información de los filtros.
                uxToolStripProgressBar.Value = 10
                ' The filter description is started, filled from each filter control and then
                ' closed, in that order, while the same pass adds the query parameters to oGestor.
                ControlUX.InicializaCadenaFiltro(uxToolStripStatusLabelFiltro.Text)
                ControlUX.CogeInformacionFiltros(GroupBoxFiltros, oGestor, uxToolStripStatusLabelFiltro.Text)
                ' The runner is given the freshly filled parameter set before Ejecuta, so the
                ' query uses the current filter values.
                myThreadConsulta.GestorParametros = oGestor
                ControlUX.FinalizaCadenaFiltro(uxToolStripStatusLabelFiltro.Text)
            End If

            myThreadConsulta.Ejecuta()

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    '---------------------------------------------------------------------------------------
    ' Botones Base
    '---------------------------------------------------------------------------------------
    ''' <summary>
    ''' Añade un nuevo registro.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Nuevo(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Id 0 opens the window for a new record; nothing is added to ColeccionIds because no
            ' record id exists yet.
            myModiForm = New PresupuestosModiForm
            ' FinGuardado goes to the Nuevo variant of the handler, so a save from this window is
            ' handled apart from saves made in edit mode.
            AddHandler myModiForm.FinGuardado, AddressOf ModiForm_FinGuardado_Nuevo
            AddHandler myModiForm.FormClosed, AddressOf ModiForm_FormClosed
            myModiForm.Id = 0 ' Para que me habrá el formulario en modo de NUEVO
            myModiForm.MdiParent = Declaraciones.GLOBAL_FormularioPrincipalInstancia
            myModiForm.Show()

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Mostramos el registro seleccionado.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Ver(ByVal sender As Object, ByVal e As System.EventArgs)
        ' ModoVer puts the window in read-only view, so no FinGuardado handler is attached here.
        Dim oRow As DataRow
        Try
            oRow = ControlUX.CogeRegistroActual(uxgrd)
            If oRow Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Ver")
                Exit Sub
            End If

            myModiForm = New PresupuestosModiForm
            AddHandler myModiForm.FormClosed, AddressOf ModiForm_FormClosed
            myModiForm.Id = oRow(NombreIdRegistro)
            myModiForm.MdiParent = Declaraciones.GLOBAL_FormularioPrincipalInstancia
            myModiForm.ModoVer = True
            ' The open record's id is added to ColeccionIds, as Modificar also does.
            ColeccionIds.Add(myModiForm.Id)
            myModiForm.Show()

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Edita el registro seleccionado.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Modificar(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim oRow As DataRow
        Try
            oRow = ControlUX.CogeRegistroActual(uxgrd)
            If oRow Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Modificación")
                Exit Sub
            ElseIf CInt(oRow("IdTipoEstadoPresupuesto")) = 76 Then
                MsgBox("No se puede modificar un presupuesto aceptado.", MsgBoxStyle.Information, "Información")
                Exit Sub
            End If

            myModiForm = New PresupuestosModiForm
            AddHandler myModiForm.FinGuardado, AddressOf ModiForm_FinGuardado_Modi
            AddHandler myModiForm.FormClosed, AddressOf ModiForm_FormClosed
            myModiForm.Id = oRow(NombreIdRegistro)
            myModiForm.MdiParent = Declaraciones.GLOBAL_FormularioPrincipalInstancia
            ColeccionIds.Add(myModiForm.Id)
            ' CursoAsociado is set only when the row has an IdCurso, so the edit window learns the
            ' budget is linked to a course.
            If Not oRow("IdCurso") Is System.DBNull.Value Then
                myModiForm.CursoAsociado = True
            End If
            myModiForm.Show()

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Elimina el registro seleccionado.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Eliminar(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim oRow As DataRow
        Try
            ' The checks run in order: a selected row, then AvisoEnUso on that row, then state 76.
            ' The first one that fails stops the delete before the confirmation prompt.
            oRow = ControlUX.CogeRegistroActual(uxgrd)
            If oRow Is Nothing Then
                MsgBox("Seleccione un registro.", MsgBoxStyle.Information, "Eliminar")
                Exit Sub
            ElseIf AvisoEnUso("No se puede eliminar el registro seleccionado porque se está visualizando.", oRow) Then
                Exit Sub
            ElseIf CInt(oRow("IdTipoEstadoPresupuesto")) = 76 Then
                MsgBox("No se puede modificar un presupuesto aceptado.", MsgBoxStyle.Information, "Información")
                Exit Sub
            End If

            If MsgBox("¿Confirma la eliminación del registro?", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, "Confirmación") = MsgBoxResult.Yes Then
                Me.Cursor = Cursors.WaitCursor

                ' The database delete uses ProcDelete with NombreId as the parameter name and the
                ' row id converted to text.
                Datos.Execute(ProcDelete, NombreId, CStr(oRow(NombreIdRegistro)))

                ' A history entry is written only for budgets linked to a course, and it is
                ' written after the database delete, while the row still has its data.
                If Not oRow("IdCurso") Is System.DBNull.Value Then
                    Datos.HistoricoDelete(1, oRow("IdPresupuesto"), Declaraciones.GLOBAL_IdUsuario, _
                                  Declaraciones.GLOBAL_IdTipoUsuario, oRow("Numero"))

                End If

                ' Deleting the row and accepting the changes removes it from myDataTable without
                ' another query; ActualizaContador then refreshes the visible record count.
                oRow.Delete()
                myDataTable.AcceptChanges()

                ActualizaContador()
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            ' The cursor is reset here too, so a failing delete does not leave the wait cursor
            ' showing.
            Me.Cursor = Cursors.Default
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Sale del formularios.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Salir(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Filtrar(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The filter panel and the grid are both passed, so showing or hiding the filters can also
        ' adjust the grid.
        AlternarFiltros(uxGroupBoxFiltros, uxgrd, Nothing)
    End Sub

    ''' <summary>
    ''' Realiza la búsqueda.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Buscar(ByVal sender As Object, ByVal e As System.EventArgs)
        Busqueda()
        ' The filter panel is toggled only when the sender's runtime type name is ToolStripButton
        ' and the panel is visible. The call from Load passes Me, so the automatic search leaves
        ' the panel as it is.
        If uxGroupBoxFiltros.Visible And TypeName(sender) = "ToolStripButton" Then
            Filtrar(Me, New EventArgs)
        End If
    End Sub

    Private Sub LigarCurso(ByVal sender As Object, ByVal e As EventArgs)
        Dim iIdCurso As Integer
        Dim CursosModiForm As CursosModiForm
        Dim pTable, tableCurso As DataTable
        Dim oGestor As Datos.GestorParametros
        Dim frmCursosPresupuestosForm As CursosPresupuestosForm

        Try
            'Cambio el idcurso a 0
            Me.Cursor = Cursors.WaitCursor
            ' 0 means no course; it stays 0 when the dialog is cancelled, and then nothing is
            ' updated.
            iIdCurso = 0

            pTable = ControlUX.CogeDataTableRegistrosSeleccionados(uxgrd)
            If Not pTable Is Nothing Then
                ' ValidarCurso with False checks the rule the message states: approved budgets
                ' with the same action, product type and delegation, none of them already linked.
                If Not ValidarCurso(pTable, False) Then
                    MsgBox("Seleccione presupuestos aprobados que sean de la misma acción formativa con el mismo tipo de producto," & ControlChars.CrLf & _
                    "con la misma delgación y que los presupuestos no estén ligados a un curso.", MsgBoxStyle.Information, "Información")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                Else
                    'El presupuesto tiene que ser de un cliente que no tenga cursos asociados
                    If Not ValidarCursoCliente(pTable, 0) Then
                        MsgBox("No se puede ligar un curso a dos o más presupuestos del mismo cliente.", MsgBoxStyle.Information, "Información")
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End If

                    ' The cursor is restored before the modal dialogs open and set to wait again
                    ' once they close.
                    Me.Cursor = Cursors.Default
                    ' The first selected row stands for the whole selection, which the checks
                    ' above have already required to share action and product type.
                    Dim oRow As DataRow = pTable.Rows(0)
                    oGestor = New Datos.GestorParametros()
                    oGestor.Add("@IdAccionFormativa", oRow("IdAccionFormativa"))
                    oGestor.Add("@IdTipoProducto", oRow("IdTipoProducto"))

                    ' Courses that can take these budgets are looked up by action and product
                    ' type. If any exist, the user picks one; otherwise a new course is created
                    ' for the first row's client.
                    tableCurso = Datos.Select("up_fe_Cursos_Select_AsignarPresupuesto", oGestor)
                    If tableCurso.Rows.Count > 0 Then
                        frmCursosPresupuestosForm = New CursosPresupuestosForm
                        frmCursosPresupuestosForm.IdAccionFormativa = oRow("IdAccionFormativa")
                        frmCursosPresupuestosForm.IdTipoProducto = oRow("IdTipoProducto")
                        ' A null technician column is passed as 0.
                        frmCursosPresupuestosForm.IdPersonalTecnicoGestion = Datos.IsNullOrNothing(oRow("IdPersonalTecnicoGestion"), 0)
                        frmCursosPresupuestosForm.DataTableCursos = tableCurso
                        frmCursosPresupuestosForm.ShowDialog()

                        iIdCurso = frmCursosPresupuestosForm.IdCurso
                    Else
                        CursosModiForm = New CursosModiForm
                        CursosModiForm.IdAccionFormativa = oRow("IdAccionFormativa")
                        CursosModiForm.IdTipoProducto = oRow("IdTipoProducto")
                        CursosModiForm.IdCliente = oRow("IdCliente")
                        CursosModiForm.IdPersonalTecnicoGestion = Datos.IsNullOrNothing(oRow("IdPersonalTecnicoGestion"), 0)
                        ' LlamadoDesdePresupuestos tells the course window it was opened from
                        ' here; CrearCurso does not set this flag or IdCliente.
                        CursosModiForm.LlamadoDesdePresupuestos = True
                        CursosModiForm.ShowDialog()

                        iIdCurso = CursosModiForm.Id
                    End If

                    oRow = Nothing

                    Me.Cursor = Cursors.WaitCursor

                    If iIdCurso <> 0 Then
                        'Lo actualizo en Bdd
                        '-------------------
                        If Not ValidarCursoCliente(pTable, iIdCurso) Then
                            MsgBox("No se puede ligar un curso a dos o más presupuestos del mismo cliente.", MsgBoxStyle.Information, "Información")
                            Me.Cursor = Cursors.Default
                        Else
                            ActualizarGridCurso(pTable, iIdCurso)
                        End If
                    End If
                End If
            Else
                MsgBox("Seleccione uno o varios registros.", MsgBoxStyle.Information, "Información")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub DesligarCurso(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim dtPresupuesto As DataTable

        Try
            Me.Cursor = Cursors.WaitCursor
            dtPresupuesto = ControlUX.CogeDataTableRegistrosSeleccionados(uxgrd)


            If Not dtPresupuesto Is Nothing Then
                ' ValidarCurso with True requires every selected budget to have a linked course.
                If Not ValidarCurso(dtPresupuesto, True) Then
                    MsgBox("Seleccione solo presupuestos que tengan cursos ligados.", MsgBoxStyle.Information, "Información")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                Else
                    ' Only a Yes answer unlinks; the 0 course id passed to ActualizarGridCurso
                    ' clears the link on every selected row.
                    If MsgBox("¿Desea desligar los cursos de los presupuestos seleccionados?", MsgBoxStyle.YesNo, "Información") = MsgBoxResult.Yes Then
                        ActualizarGridCurso(dtPresupuesto, 0)
                    End If
                End If
            Else
                MsgBox("Seleccione uno o varios registros.", MsgBoxStyle.Information, "Información")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub CrearCurso(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim iIdCurso As Integer
        ' The course window is created here, before validation, but it is only shown once all
        ' checks pass.
        Dim CursosModiForm As New CursosModiForm
        Dim dtPresupuesto As DataTable
        Dim sList As String

        Try
            Me.Cursor = Cursors.WaitCursor

            'Cambio el idcurso a 0
            iIdCurso = 0
            dtPresupuesto = ControlUX.CogeDataTableRegistrosSeleccionados(uxgrd)
            If Not dtPresupuesto Is Nothing Then
                ' Validation and the client check match LigarCurso, but this path always creates a
                ' new course and never offers existing ones.
                If Not ValidarCurso(dtPresupuesto, False) Then
                    MsgBox("Seleccione presupuestos aprobados que sean de la misma acción formativa con el mismo tipo de producto," & ControlChars.CrLf & _
                    "con la misma delgación y que los presupuestos no estén ligados a un curso.", MsgBoxStyle.Information, "Información")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                Else
                    If Not ValidarCursoCliente(dtPresupuesto, 0) Then
                        MsgBox("No se puede ligar un curso a dos o más presupuestos del mismo cliente.", MsgBoxStyle.Information, "Información")
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End If

                    ' The selected budget ids are collected from the IdPresupuesto column with a
                    ' comma separator and handed to the new course window.
                    sList = Datos.CreaListaValores(dtPresupuesto, "IdPresupuesto", ","c)
                    CursosModiForm.IdsPresupuesto = sList

                    ' Action, product type and technician come from the first selected row; the
                    ' technician is 0 when that column is null.
                    CursosModiForm.IdAccionFormativa = dtPresupuesto.Rows(0)("IdAccionFormativa")
                    CursosModiForm.IdTipoProducto = dtPresupuesto.Rows(0)("IdTipoProducto")
                    CursosModiForm.IdPersonalTecnicoGestion = Datos.IsNullOrNothing(dtPresupuesto.Rows(0)("IdPersonalTecnicoGestion"), 0)


                    CursosModiForm.ShowDialog()

                    iIdCurso = CursosModiForm.Id

                    Me.Cursor = Cursors.WaitCursor

                    ' A returned Id of 0 means no course was saved, so the selected budgets stay
                    ' unlinked; unlike LigarCurso, no second client check runs before the update.
                    If iIdCurso <> 0 Then
                        'Lo actualizo en Bdd
                        '-------------------
                        ActualizarGridCurso(dtPresupuesto, iIdCurso)
                    End If
                End If
            Else
                MsgBox("Seleccione uno o varios registros.", MsgBoxStyle.Information, "Información")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

End Class
#End Region
