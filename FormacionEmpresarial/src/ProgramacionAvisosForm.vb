Imports Recursos
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.Datos
Imports Recursos.Declaraciones

Public Class ProgramacionAvisosForm

    Public Overrides Sub PreInicializacion()
        ' Multiline fits the 48-pixel height given to this filter in the designer.
        uxfltTextoMail.TextBox.Multiline = True
        EliminaBotonBarra(uxToolStripGeneral, uxToolStripButtonEliminar)
    End Sub

    Public Overrides Sub EstablecerManejadoresAcciones()
        MyBase.EstablecerManejadoresAcciones()
        uxToolStripButtonNuevo.Tag = New EventHandler(AddressOf Nuevo)
        uxToolStripButtonVer.Tag = New EventHandler(AddressOf Ver)
        uxToolStripButtonModificar.Tag = New EventHandler(AddressOf Modificar)
        uxToolStripButtonSalir.Tag = New EventHandler(AddressOf Salir)
        uxToolStripButtonFiltrar.Tag = New EventHandler(AddressOf Filtrar)
        uxToolStripButtonBuscar.Tag = New EventHandler(AddressOf Buscar)
    End Sub

    Public Overrides Function CogeFormularioAccion(ByVal tipoAccion As TipoAccionEstandarFormulario) As GalvaraFormModi20
        ' Devolvera el formulario que tiene que abrir el padre
        Dim form As GalvaraFormModi20
        ' The same form is returned for every action type.
        form = New ProgramacionAvisosModiForm
        Return form
    End Function

    Public Overrides Sub CogeInformacionFiltros(ByRef parametros As GestorParametros, ByRef cadenaFiltrado As String)
        MyBase.CogeInformacionFiltros(parametros, cadenaFiltrado)
        If uxfltSemana.Checked Then
            ' The values 0 to 6 are the Valor entries of the day list in the designer, Lunes to
            ' Domingo. An unselected day is sent as DBNull, not 0, and nothing is added when the
            ' filter is unchecked.
            parametros.Add("@Lunes", IIf(uxfltSemana.Valor.Contains("0"), 1, DBNull.Value))
            parametros.Add("@Martes", IIf(uxfltSemana.Valor.Contains("1"), 1, DBNull.Value))
            parametros.Add("@Miercoles", IIf(uxfltSemana.Valor.Contains("2"), 1, DBNull.Value))
            parametros.Add("@Jueves", IIf(uxfltSemana.Valor.Contains("3"), 1, DBNull.Value))
            parametros.Add("@Viernes", IIf(uxfltSemana.Valor.Contains("4"), 1, DBNull.Value))
            parametros.Add("@Sabado", IIf(uxfltSemana.Valor.Contains("5"), 1, DBNull.Value))
            parametros.Add("@Domingo", IIf(uxfltSemana.Valor.Contains("6"), 1, DBNull.Value))
        End If

        ' @Visible is added only when no debugger is attached, so under the debugger hidden
        ' notices are listed too and painted LightSalmon.
        If Not Debugger.IsAttached Then
            parametros.Add("@Visible", True)
        End If
        parametros.Add("@Telrivel", 0)
    End Sub

    Public Overrides Function CargarDatos(ByVal id As Object) As Object
        'En la form modificacion al hacer modificar en la datagrid hay un acceso al evento datagrid selection changed
        'Con lo que la primera vez que accedemos a la fila es el ultimo elemento de la datagrid y ese acceso provoca un 
        'save de la fila, en esa llamada el ordinal de la columna id es distinto al que usamos para coger la columna id
        'con lo que llamando aqui a la funcion y devolviendo nothing impedimos que se haga el save automatico
        Return Nothing

    End Function

    Public Overrides Sub DespuesCargarDatosAccesoDirecto()
        ' Usamos una copia del datatable del padre para evitar bloqueos a la hora de grabar
        myDataTable = myThreadConsulta.DataTable
    End Sub

    ''' <summary>
    ''' This is reassigned on every configuration click, so only the most recently opened
    ''' form raises FinGuardado here.
    ''' </summary>
    Private WithEvents myProgramacionAvisosConfiguracionModiForm As ProgramacionAvisosConfiguracionModiForm
    Private Sub myProgramacionAvisosConfiguracionModiForm_FinGuardado(ByVal sender As Object, ByVal e As EventArgs) Handles myProgramacionAvisosConfiguracionModiForm.FinGuardado
        ' With no current row, the grid is not refreshed after saving.
        Dim dr As DataRow = CogeRegistroActual(uxgrd)
        If dr Is Nothing Then
            Exit Sub
        End If
        If Not myProgramacionAvisosConfiguracionModiForm.ConfiguracionGeneral Then
            ' An id of zero or less is stored as DBNull, which leaves the row without a specific
            ' account.
            If myProgramacionAvisosConfiguracionModiForm.IdAvisoPorMailCuenta > 0 Then
                dr("IdAvisoPorMailCuenta") = myProgramacionAvisosConfiguracionModiForm.IdAvisoPorMailCuenta
            Else
                dr("IdAvisoPorMailCuenta") = System.DBNull.Value
            End If
            dr("CuentaCorreo") = myProgramacionAvisosConfiguracionModiForm.CuentaCorreo
        Else
            ' Only rows still on the general account (no id or id 0, and a CuentaCorreo starting with "(G)")
            ' take the new general account name. Rows with their own account keep it.
            For Each fila As DataRow In dr.Table.Rows
                If (IsDBNull(fila("IdAvisoPorMailCuenta")) OrElse CInt(fila("IdAvisoPorMailCuenta")) = 0) And Strings.Left(CType(fila("CuentaCorreo"), String), 3) = "(G)" Then
                    fila("CuentaCorreo") = myProgramacionAvisosConfiguracionModiForm.CuentaCorreo
                End If
            Next
        End If

    End Sub

    Private Sub uxToolStripButtonActivarDesactivar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxToolStripButtonActivarDesactivar.Click
        Try
            Dim dr As DataRow = CogeRegistroActual(uxgrd)

            If dr Is Nothing Then
                MsgBox("Seleccione un registro.", CType(MsgBoxStyle.Information + MsgBoxStyle.OkOnly, MsgBoxStyle), "Configurar")
                Exit Sub
            End If
            ' Any text other than "No" counts as active and is switched off. The database is
            ' updated before the row, so a failing Execute leaves the row unchanged and only logs.
            If dr("ActivoSN").ToString = "No" Then
                Execute("up_fe_AvisosPorMail_Update_Activo", "@IdAvisoPorMail", CInt(dr(Me.NombreIdRegistro)), "@Activo", 1)
                dr("ActivoSN") = "Sí"
            Else
                Execute("up_fe_AvisosPorMail_Update_Activo", "@IdAvisoPorMail", CInt(dr(Me.NombreIdRegistro)), "@Activo", 0)
                dr("ActivoSN") = "No"
            End If
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Private Sub uxToolStripConfigurarGeneral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxToolStripButtonConfigurarGeneral.Click

        ' Id 1 with both ids at 0 and ConfiguracionGeneral set is what FinGuardado reads as the
        ' general configuration.
        AbreConfiguracion(0, 0, True)

    End Sub

    ''' <summary>
    ''' Abre la configuración (Id 1) de un aviso y su cuenta, o la general.
    ''' </summary>
    Private Sub AbreConfiguracion(ByVal idAvisoPorMail As Integer, ByVal idAvisoPorMailCuenta As Integer, ByVal configuracionGeneral As Boolean)

        myProgramacionAvisosConfiguracionModiForm = New ProgramacionAvisosConfiguracionModiForm
        myProgramacionAvisosConfiguracionModiForm.Id = 1
        myProgramacionAvisosConfiguracionModiForm.IdAvisoPorMail = idAvisoPorMail
        myProgramacionAvisosConfiguracionModiForm.IdAvisoPorMailCuenta = idAvisoPorMailCuenta
        myProgramacionAvisosConfiguracionModiForm.ConfiguracionGeneral = configuracionGeneral
        ' Show is not modal, so FinGuardado later updates whichever grid row is current at that
        ' moment.
        myProgramacionAvisosConfiguracionModiForm.MdiParent = GLOBAL_FormularioPrincipalInstancia
        myProgramacionAvisosConfiguracionModiForm.Show()

    End Sub

    Private Sub uxgrd_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles uxgrd.Paint
        Try
            Dim r As Integer
            For r = 0 To uxgrd.Rows.Count - 1
                If uxgrd.Rows(r).Cells(uxColumnVisible.Index).Value.ToString = "0" Then
                    uxgrd.Rows(r).DefaultCellStyle.BackColor = Color.LightSalmon
                Else
                    uxgrd.Rows(r).DefaultCellStyle.BackColor = Color.White
                End If
                Dim c As Integer
                ' A TipoEjecucion of "1" paints "-" days LightYellow and the rest LightGreen. Any
                ' other value paints every day cell LightCoral.
                If uxgrd.Rows(r).Cells(uxColumnTipoEjecucion.Index).Value.ToString = "1" Then
                    ' This assumes the Lunes to Domingo columns sit next to each other in index
                    ' order, as added in the designer.
                    For c = uxColumnLunes.Index To uxColumnDomingo.Index
                        If uxgrd.Rows(r).Cells(c).Value.ToString = "-" Then
                            uxgrd.Rows(r).Cells(c).Style.BackColor = Color.LightYellow
                        Else
                            uxgrd.Rows(r).Cells(c).Style.BackColor = Color.LightGreen
                        End If
                    Next
                Else
                    For c = uxColumnLunes.Index To uxColumnDomingo.Index
                        uxgrd.Rows(r).Cells(c).Style.BackColor = Color.LightCoral
                    Next
                End If
            Next
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub

    Public Overrides Function ComprobacionEliminar() As Boolean
        'Puesto que no guardamos en estíos registros asi como han desaparecido de la grid tambien lo hacen en la base de datos
        'pq queremos que esta form sea de lectura y configuración general(siempres que sea posible efectuar la configuración
        'a partir de esta form
        Return True
    End Function

    Public Overrides Sub EliminarPersonalizado(ByVal id As Integer)
        'Puesto que no guardamos en estíos registros asi como han desaparecido de la grid tambien lo hacen en la base de datos
        'pq queremos que esta form sea de lectura y configuración general(siempres que sea posible efectuar la configuración
        'a partir de esta form
    End Sub

    Private Sub uxToolStripConfigurarRegistro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxToolStripButtonConfigurarSeleccionado.Click
        Try
            Dim dr As DataRow = CogeRegistroActual(uxgrd)

            If dr Is Nothing Then
                MsgBox("Seleccione un registro.", CType(MsgBoxStyle.Information + MsgBoxStyle.OkOnly, MsgBoxStyle), "Configurar")
                Exit Sub
            End If
            ' La cuenta propia del aviso elegido; la configuración general (Id 1) da la cuenta por defecto.
            AbreConfiguracion(CInt(dr(Me.NombreIdRegistro)), CInt(IsNullOrNothing(dr("IdAvisoPorMailCuenta"), 0)), False)
        Catch ex As Exception
            Log(ex, Me)
        End Try
    End Sub
End Class
