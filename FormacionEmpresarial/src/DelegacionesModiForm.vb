' Edit dialog for one delegation record: name, address, postal code, town, country, province,
' accounting code and active flag. Load fills the country and province combos, reads the record
' for Id through ProcSelect into myDataTable and copies its first row into the controls. Save asks
' for confirmation, runs Validacion, then passes myDataTable and the edited values to a
' GestorEnlaces, which runs ProcInsert or ProcUpdate. The province combo is enabled only while the
' selected country is Spain, and both validation and save follow that state.
Imports Recursos
Imports Recursos.Comun
Imports Recursos.Declaraciones
Imports RecursosFE

Public Class DelegacionesModiForm

#Region " Inicio "

    ''' <summary>
    ''' Filled in Load and reused by the save handler, so Load must run before saving. The saved Id
    ''' is read back from its first row.
    ''' </summary>
    Private myDataTable As DataTable

#End Region

#Region " Eventos "

    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Comun.ControlUX.CargaIconos(Me)
            AddHandler uxcmbPais.KeyPress, AddressOf Eventos.ComboEscribe
            AddHandler uxcmbProvincia.KeyPress, AddressOf Eventos.ComboEscribe
            Call ComunFE.Datos.CargaPaises(uxcmbPais)
            Call ComunFE.Datos.CargaProvincias(uxcmbProvincia)
            ' Starts with no province. A stored IdProvincia is applied further down, after the
            ' country.
            uxcmbProvincia.SelectedValue = DBNull.Value
            myDataTable = Comun.Datos.Select(ProcSelect, NombreId, Id)
            ' No rows means a new record, so the controls keep their defaults.
            If (myDataTable.Rows.Count > 0) Then
                With myDataTable.Rows(0)
                    Call Comun.ControlUX.PonerValor(.Item("Nombre"), uxtxtNombre)
                    Call Comun.ControlUX.PonerValor(.Item("Direccion"), uxtxtDireccion)
                    Call Comun.ControlUX.PonerValor(.Item("CodigoPostal"), uxtxtCodigoPostal)
                    Call Comun.ControlUX.PonerValor(.Item("Poblacion"), uxtxtPoblacion)
                    ' Country is set before province because a country selection change resets the
                    ' province in uxcmbPais_SelectedIndexChanged. Swapping these two lines could
                    ' lose the stored province.
                    Call Comun.ControlUX.PonerValor(.Item("IdPais"), uxcmbPais)
                    Call Comun.ControlUX.PonerValor(.Item("IdProvincia"), uxcmbProvincia)
                    Call Comun.ControlUX.PonerValor(.Item("CodigoCuentaContable"), uxtxtCodigoCuentaContable)
                    Call Comun.ControlUX.PonerValor(.Item("Activo"), uxcmbActivo)
                End With
            End If

        Catch ex As Exception
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxbtnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click
        Dim gestor As New Comun.Datos.GestorEnlaces(myDataTable) '-- Gestor de datos.

        Try
            Cursor = Cursors.WaitCursor
            '-- Esta función pide confirmación al usuario antes de guardar los datos en la Base de Datos.
            If (MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes) Then
                Cursor = Cursors.Default
                Exit Sub
            End If
            If (Me.Validacion() = False) Then
                Cursor = Cursors.Default
                Exit Sub
            End If
            With gestor
                .ProcedimientoInsert = ProcInsert
                .ProcedimientoUpdate = ProcUpdate
                .RellenarPrimerRegistro = True
                .Add(NombreIdRegistro, NombreId, True)
                .Add("Nombre", "@Nombre").Valor = uxtxtNombre.Text.Trim()
                .Add("Direccion", "@Direccion").Valor = uxtxtDireccion.Text.Trim()
                .Add("CodigoPostal", "@CodigoPostal").Valor = uxtxtCodigoPostal.Text.Trim()
                .Add("Poblacion", "@Poblacion").Valor = uxtxtPoblacion.Text.Trim()
                .Add("IdPais", "@IdPais").Valor = uxcmbPais.SelectedValue
                ' A disabled province (any country but Spain) always sends DBNull, whatever the
                ' combo still shows. IIf evaluates both branches before choosing.
                .Add("IdProvincia", "@IdProvincia").Valor = IIf(uxcmbProvincia.Enabled, uxcmbProvincia.SelectedValue, DBNull.Value)
                .Add("IdIdentidad", "@IdIdentidad").Valor = GLOBAL_IdIdentidad
                .Add("CodigoCuentaContable", "@CodigoCuentaContable").Valor = uxtxtCodigoCuentaContable.Valor
                .Add("Activo", "@Activo").Valor = uxcmbActivo.Valor
                .Actualiza()
            End With
            ' After Actualiza, Id is refreshed from the shared table's first row before
            ' OnFinGuardado runs and the form closes.
            Id = myDataTable.Rows(0)(NombreIdRegistro)
            OnFinGuardado()
            Me.Close()
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            ControlErrores.Log(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Checks every field instead of stopping at the first failure, so all errors show at once.
    ''' Fields that pass have any earlier error message cleared. Any exception counts as invalid and
    ''' returns False.
    ''' </summary>
    Private Function Validacion() As Boolean
        Dim blnTodoCorrecto As Boolean

        Try
            blnTodoCorrecto = True

            '-- Comprobación Nombre.
            If String.IsNullOrEmpty(uxtxtNombre.Text.Trim()) Then
                uxErrorProvider.SetError(uxtxtNombre, "Por favor, introduzca un nombre.")
                blnTodoCorrecto = False
            Else
                uxErrorProvider.SetError(uxtxtNombre, "")
            End If

            '-- Comprobación País.
            If Comun.ControlUX.CogeRegistroActual(uxcmbPais) Is Nothing Then
                uxErrorProvider.SetError(uxcmbPais, "Por favor, seleccione el pais.")
                blnTodoCorrecto = False
            Else
                uxErrorProvider.SetError(uxcmbPais, "")
            End If

            '-- Comprobación Provincia.
            If (uxcmbProvincia.Enabled) Then
                If Comun.ControlUX.CogeRegistroActual(uxcmbProvincia) Is Nothing Then
                    uxErrorProvider.SetError(uxcmbProvincia, "Por favor, seleccione la provincia.")
                    blnTodoCorrecto = False
                Else
                    uxErrorProvider.SetError(uxcmbProvincia, "")
                End If
            Else
                uxErrorProvider.SetError(uxcmbProvincia, "")
            End If
        Catch ex As Exception
            blnTodoCorrecto = False
            Call ControlErrores.Log(ex, Me)
        End Try

        Return blnTodoCorrecto
    End Function

    Private Sub uxcmbPais_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxcmbPais.SelectedIndexChanged
        Dim myDataRow As DataRow

        myDataRow = Comun.ControlUX.CogeRegistroActual(uxcmbPais)

        ' IsNull defaults a null IdPais to 0, so a country row without an id is treated as not
        ' Spain.
        If myDataRow IsNot Nothing AndAlso Comun.Datos.IsNull(myDataRow.Item("IdPais"), 0) = CInt(ComunFE.Datos.Paises.Espana) Then    '-- 60 == Código del país España en la B.D. Origen.
            uxlblProvincia.Enabled = True
            uxcmbProvincia.Enabled = True
            ' Enabling selects the first province, while disabling sets index -1 so nothing stays
            ' selected for the save to pick up.
            uxcmbProvincia.SelectedIndex = 0
        Else
            uxlblProvincia.Enabled = False
            uxcmbProvincia.Enabled = False
            uxcmbProvincia.SelectedIndex = -1
        End If
    End Sub

#End Region

End Class
