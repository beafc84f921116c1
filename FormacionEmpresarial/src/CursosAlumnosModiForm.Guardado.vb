' Saves a student's enrolment in a course from this edit form. The Save click asks for
' confirmation and then runs Validacion. Validacion marks blocking errors on uxErrorProvider and
' non-blocking warnings on uxErrorProviderSugerencias, and it flags the warnings by setting that
' provider's Tag to 1. When no student id is known yet, the student is first inserted through
' up_fe_Alumnos_Insert and the returned id is kept in iIdAlumno. A GestorEnlaces over
' myDataTableCursosAlumnos then maps every enrolment field to its column and parameter, and
' Actualiza writes them. The over-45 flag follows the birth date on focus loss, and document
' changes rerun CompruebaAlumno except while the form is loading.
Imports Recursos.Comun.Datos
Imports Recursos.Comun.Utilidades
Imports Recursos.Comun.Configuracion
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.ControlUX
Imports Recursos.Comun.Enumeraciones
Imports System.Text.RegularExpressions

Partial Public Class CursosAlumnosModiForm
    Inherits GalvaraFormModi

#Region " Controles "

#End Region

    ''' <summary>
    ''' Runs in a fixed order: confirm, validate, then confirm again if there are warnings, then
    ''' insert the student if needed, then save the enrolment. Each early exit restores the cursor,
    ''' because the WaitCursor set at the start is otherwise only reset after closing or in the
    ''' Catch.
    ''' </summary>
    Private Sub uxbtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnGuardar.Click

        Dim myGestor As New GestorEnlaces(myDataTableCursosAlumnos)
        Dim oParam As GestorParametros

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Declining here returns before Validacion, so none of its database checks run.
            If MsgBox("¿Confirma que desea guardar los datos?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") <> MsgBoxResult.Yes Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            If Not Validacion() Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ' Validacion resets this Tag to 0 on every run, so only warnings from the current
            ' attempt reach this prompt. Answering Yes saves despite a bad check digit.
            If uxErrorProviderSugerencias.Tag IsNot Nothing AndAlso CType(uxErrorProviderSugerencias.Tag, Integer) = 1 Then
                If MsgBox("Hay datos que podrían no ser correctos. ¿Desea guardar de todas formas?", MsgBoxStyle.YesNo, "Sugerencia") = MsgBoxResult.No Then
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
            End If


            'inserción del alumno
            If iIdAlumno = 0 Then

                oParam = New GestorParametros
                oParam.Add("@IdAlumno", 0, ParameterDirection.InputOutput)
                oParam.Add("@IdTipoDocumento", uxPanelDocumentoA.ComboBoxTipoDocumento.SelectedValue)
                oParam.Add("@Documento", uxPanelDocumentoA.TextBoxDocumento.Text.Trim)

                oParam.Add("@Nombre", uxPanelDatosPersonalesA.TextBoxNombre.Text.Trim)
                oParam.Add("@PrimerApellido", uxPanelDatosPersonalesA.TextBoxPrimerApellido.Text.Trim)
                oParam.Add("@SegundoApellido", uxPanelDatosPersonalesA.TextBoxSegundoApellido.Text.Trim)
                oParam.Add("@FechaNacimiento", uxPanelDatosPersonalesA.DateTimePickerFechaNacimiento.Value)
                ' A sex combo value of 0 is sent as "V", and any other value is sent as "M".
                oParam.Add("@Sexo", IIf(CInt(uxPanelDatosPersonalesA.ComboBoxSexo.SelectedValue) = 0, "V", "M"))
                oParam.Add("@Nuss", uxPanelDatosPersonalesA.TextBoxNuss.Text.Trim)

                oParam.Add("@Telefono", uxtxtTelefonoA.Text.Trim)
                oParam.Add("@TelefonoMovil", uxtxtTelefonoMovilA.Text.Trim)
                oParam.Add("@Email", uxtxtEmailA.Text.Trim)
                oParam.Add("@Mayor45", uxcmbMayor45A.SelectedValue)
                oParam.Add("@Discapacitado", uxcmbDiscapacitadoA.SelectedValue)

                ' The student is inserted before the enrolment. If the enrolment save later
                ' throws, iIdAlumno already holds the new id, so a second Save skips this block
                ' instead of inserting the student twice.
                Execute("up_fe_Alumnos_Insert", oParam)

                iIdAlumno = CType(oParam("@IdAlumno").Value, Integer)

            End If

            With myGestor
                .ProcedimientoInsert = ProcInsert
                .ProcedimientoUpdate = ProcUpdate
                .RellenarPrimerRegistro = True

                ' The record key is registered first. After Actualiza it is read back from row 0
                ' of myDataTableCursosAlumnos into Id.
                .Add(NombreIdRegistro, NombreId, True)

                .Add("IdCurso", "@IdCurso").Valor = iIdCurso
                .Add("IdAlumno", "@IdAlumno").Valor = iIdAlumno
                ' A client id of 0 means no company was chosen, so it is stored as DBNull rather
                ' than 0. The convenio, CNAE and preinscriptor finders below follow the same rule.
                .Add("IdCliente", "@IdCliente").Valor = IIf(iIdCliente = 0, DBNull.Value, iIdCliente)

                .Add("DireccionAlumno", "@DireccionAlumno").Valor = uxPanelDireccionA.TextBoxDireccion.Text.Trim
                .Add("PoblacionAlumno", "@PoblacionAlumno").Valor = uxPanelDireccionA.TextBoxPoblacion.Text.Trim
                .Add("CodigoPostalAlumno", "@CodigoPostalAlumno").Valor = uxPanelDireccionA.TextBoxCodigoPostal.Text.Trim
                .Add("IdPaisAlumno", "@IdPaisAlumno").Valor = uxPanelDireccionA.ComboBoxPais.SelectedValue
                .Add("IdProvinciaAlumno", "@IdProvinciaAlumno").Valor = uxPanelDireccionA.ComboBoxProvincia.SelectedValue

                .Add(uxcmbEstudios.NombreCampo, uxcmbEstudios.NombreParametro).Valor = uxcmbEstudios.Valor
                .Add(uxcmbCategoriaProfesional.NombreCampo, uxcmbCategoriaProfesional.NombreParametro).Valor = uxcmbCategoriaProfesional.Valor
                .Add(uxcmbAreaFuncional.NombreCampo, uxcmbAreaFuncional.NombreParametro).Valor = uxcmbAreaFuncional.Valor
                .Add(uxcmbGrupoCotizacion.NombreCampo, uxcmbGrupoCotizacion.NombreParametro).Valor = uxcmbGrupoCotizacion.Valor
                .Add("BonificadoAlumno", "@BonificadoAlumno").Valor = uxcmbBonificadoA.SelectedValue
                ' The over-45 and disability values also go on the enrolment row. The student
                ' insert above only carries them for a newly created student.
                .Add("Mayor45Alumno", "@Mayor45Alumno").Valor = uxcmbMayor45A.SelectedValue
                .Add("DiscapacitadoAlumno", "@DiscapacitadoAlumno").Valor = uxcmbDiscapacitadoA.SelectedValue
                .Add("TelefonoAlumno", "@TelefonoAlumno").Valor = uxtxtTelefonoA.Text.Trim
                .Add("TelefonoMovilAlumno", "@TelefonoMovilAlumno").Valor = uxtxtTelefonoMovilA.Text.Trim
                .Add("EmailAlumno", "@EmailAlumno").Valor = uxtxtEmailA.Text.Trim
                .Add(uxnudHorasAportacionPrivada.NombreCampo, uxnudHorasAportacionPrivada.NombreParametro).Valor = uxnudHorasAportacionPrivada.Valor
                ' The checkbox states are stored as 1 or 0.
                .Add("AfectadoTerrorismoAlumno", "@AfectadoTerrorismoAlumno").Valor = IIf(uxchkAfectadoTerrorismo.Checked, 1, 0)
                .Add("AfectadoViolenciaGeneroAlumno", "@AfectadoViolenciaGeneroAlumno").Valor = IIf(uxchkAfectadoViolenciaGenero.Checked, 1, 0)

                .Add("NussEmpresa", "@NussEmpresa").Valor = uxtxtNussE.Text.Trim
                .Add(uxfndConvenio.NombreCampo, uxfndConvenio.NombreParametro).Valor = IIf(uxfndConvenio.Valor = 0, DBNull.Value, uxfndConvenio.Valor)

                .Add(uxfndCnae.NombreCampo, uxfndCnae.NombreParametro).Valor = IIf(uxfndCnae.Valor = 0, DBNull.Value, uxfndCnae.Valor)
                .Add("TelefonoEmpresa", "@TelefonoEmpresa").Valor = uxtxtTelefonoE.Text.Trim
                .Add("DireccionEmpresa", "@DireccionEmpresa").Valor = uxPanelDireccionE.TextBoxDireccion.Text.Trim
                .Add("PoblacionEmpresa", "@PoblacionEmpresa").Valor = uxPanelDireccionE.TextBoxPoblacion.Text.Trim
                .Add("CodigoPostalEmpresa", "@CodigoPostalEmpresa").Valor = uxPanelDireccionE.TextBoxCodigoPostal.Text.Trim
                .Add("IdPaisEmpresa", "@IdPaisEmpresa").Valor = uxPanelDireccionE.ComboBoxPais.SelectedValue
                .Add("IdProvinciaEmpresa", "@IdProvinciaEmpresa").Valor = uxPanelDireccionE.ComboBoxProvincia.SelectedValue
                .Add("PymeEmpresa", "@PymeEmpresa").Valor = uxcmbPymeE.SelectedValue

                .Add("RazonSocialCentroTrabajo", "@RazonSocialCentroTrabajo").Valor = uxtxtRazonSocialC.Text.Trim
                .Add("NussCentroTrabajo", "@NussCentroTrabajo").Valor = uxtxtNussC.Text.Trim
                .Add("SectorCentroTrabajo", "@SectorCentroTrabajo").Valor = uxtxtSectorC.Text.Trim
                .Add("TelefonoCentroTrabajo", "@TelefonoCentroTrabajo").Valor = uxtxtTelefonoC.Text.Trim
                .Add("FaxCentroTrabajo", "@FaxCentroTrabajo").Valor = uxtxtFaxC.Text.Trim
                .Add("DireccionCentroTrabajo", "@DireccionCentroTrabajo").Valor = uxPanelDireccionC.TextBoxDireccion.Text.Trim
                .Add("PoblacionCentroTrabajo", "@PoblacionCentroTrabajo").Valor = uxPanelDireccionC.TextBoxPoblacion.Text.Trim
                .Add("CodigoPostalCentroTrabajo", "@CodigoPostalCentroTrabajo").Valor = uxPanelDireccionC.TextBoxCodigoPostal.Text.Trim
                .Add("IdPaisCentroTrabajo", "@IdPaisCentroTrabajo").Valor = uxPanelDireccionC.ComboBoxPais.SelectedValue
                .Add("IdProvinciaCentroTrabajo", "@IdProvinciaCentroTrabajo").Valor = uxPanelDireccionC.ComboBoxProvincia.SelectedValue

                .Add("IdTipoDireccionEnvioMaterial", "@IdTipoDireccionEnvioMaterial").Valor = uxcmbDireccionEnvioMaterial.Valor

                .Add(uxfndIdPreinscriptorLatam.NombreCampo, uxfndIdPreinscriptorLatam.NombreParametro).Valor = IIf(uxfndIdPreinscriptorLatam.Valor = 0, DBNull.Value, uxfndIdPreinscriptorLatam.Valor)

                .Add(uxtxtCodigoBono.NombreCampo, uxtxtCodigoBono.NombreParametro).Valor = uxtxtCodigoBono.Valor

                ' Actualiza performs the write with the procedure names given above. An exception
                ' jumps to the Catch, which leaves the form open with its values so the user can
                ' try again.
                .Actualiza()

            End With

            ' After the save, Id holds the enrolment's key taken from the first row.
            Id = CType(myDataTableCursosAlumnos.Rows(0)(NombreIdRegistro), Integer)

            ' OnFinGuardado is raised before the form closes, while its state is still available.
            OnFinGuardado()

            Me.Close()
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True only when no blocking error was found. Every check runs rather than stopping at
    ''' the first failure, so the user sees all the marks at once. Check-digit warnings never change
    ''' the result and only set uxErrorProviderSugerencias.Tag to 1. Any exception makes the result
    ''' False.
    ''' </summary>
    Private Function Validacion() As Boolean

        Dim bOK As Boolean
        Dim orow As DataRow
        Dim iIdTipoProducto As Integer

        Try
            bOK = True
            ' The warning flag is cleared at the start of each run, so the Save handler only acts
            ' on this run's warnings.
            uxErrorProviderSugerencias.Tag = 0

            ' The course's product type drives most of the rules below. If no course row comes
            ' back, iIdTipoProducto keeps its default of 0.
            Dim odt As DataTable = Recursos.Comun.Datos.Select("up_fe_Cursos_Select", "@IdCurso", iIdCurso)


            If Not odt Is Nothing AndAlso odt.Rows.Count > 0 Then
                iIdTipoProducto = odt.Rows(0)("IdTipoProducto")
            End If

            ' Only product type eTipoProducto.Producto_Latam needs a preinscriptor. A value of 0 means none has been
            ' chosen.
            If iIdTipoProducto = RecursosFE.ComunFE.Datos.eTipoProducto.Producto_Latam AndAlso uxfndIdPreinscriptorLatam.Valor = 0 Then
                uxErrorProvider.SetError(uxfndIdPreinscriptorLatam, "Debe seleccionar el preinscriptor del alumno.")
                bOK = False
            Else
                uxErrorProvider.SetError(uxfndIdPreinscriptorLatam, String.Empty)
            End If

            ' The identity checks apply only to a new enrolment whose student is not yet known,
            ' which is the case where Save would insert the student.
            If Id = 0 AndAlso iIdAlumno = 0 Then
                If Not uxPanelDocumentoA.Validar() Then
                    bOK = False
                End If
                If iIdTipoProducto <> RecursosFE.ComunFE.Datos.eTipoProducto.Producto_Latam Then
                    ' The student's social security number is required for every product type
                    ' except Producto_Latam.
                    If uxPanelDatosPersonalesA.TextBoxNuss.Text.Trim = String.Empty Then
                        uxErrorProvider.SetError(uxPanelDatosPersonalesA, "Debe introducir el número de la seguridad social")
                        bOK = False
                    Else

                        ' The blocking error is cleared before the format check, so an earlier
                        ' error does not linger once the field is filled.
                        uxErrorProvider.SetError(uxPanelDatosPersonalesA, String.Empty)

                        ' After trimming, the value must be exactly 12 digits. For example, an
                        ' 11-digit value fails here as a blocking error, even though the company
                        ' and workplace fields below accept 11 digits.
                        If Not Regex.IsMatch(uxPanelDatosPersonalesA.TextBoxNuss.Text.Trim, "^[0-9]{12}$") Then
                            uxErrorProvider.SetError(uxPanelDatosPersonalesA, "El número de dígitos del NUSS no es correcto.")
                            bOK = False
                        Else
                            ' A check-digit mismatch is only a warning. The Save handler then asks
                            ' whether to save anyway.
                            If Not Recursos.Comun.Datos.RegExp.ValidarNUSSConDC(uxPanelDatosPersonalesA.TextBoxNuss.Text.Trim) Then
                                uxErrorProviderSugerencias.SetError(uxPanelDatosPersonalesA, "El dígito de control del número de la seguridad social no es correcto")
                                uxErrorProviderSugerencias.Tag = 1
                            Else
                                uxErrorProviderSugerencias.SetError(uxPanelDatosPersonalesA, String.Empty)
                            End If
                        End If
                    End If

                End If

            End If

            ' Only a new enrolment is checked for duplicates. Any nonzero result blocks the save,
            ' including a student whose earlier enrolment was removed (result 2).
            If Id = 0 Then
                Dim gParam As GestorParametros = New GestorParametros()
                gParam.Add("@Resultado", 0, ParameterDirection.InputOutput)
                gParam.Add("@IdCurso", iIdCurso)
                gParam.Add("@IdAlumno", iIdAlumno)
                Recursos.Comun.Datos.Execute("up_fe_CursosAlumnos_ComprobarAlumno", gParam)

                '0 no añadido todavía, 1 ya añadido, 2 ya añadido pero eliminado
                If CType(gParam("@Resultado").Value, Integer) <> 0 Then
                    MsgBox("El alumno ya está añadido al curso.", MsgBoxStyle.Information, "Atención")
                    bOK = False
                End If
            End If

            ' Product types eTipoProducto.Producto_Latam and 236 skip the company and budget checks. Any other type needs a
            ' client that appears in one of the course's budgets.
            Select Case iIdTipoProducto

                Case RecursosFE.ComunFE.Datos.eTipoProducto.Producto_Latam, 236


                Case Else
                    ' An iIdCliente of 0 means no company has been picked.
                    If iIdCliente = 0 Then
                        uxErrorProvider.SetError(uxPanelDocumentoE, "Seleccione una empresa.")
                        bOK = False
                    Else
                        Dim gParam As GestorParametros = New GestorParametros()
                        gParam.Add("@Resultado", 0, ParameterDirection.InputOutput)
                        gParam.Add("@IdCurso", iIdCurso)
                        gParam.Add("@IdCliente", iIdCliente)
                        ' The client must already appear in at least one budget of this course. A
                        ' result of 0 blocks the save.
                        Recursos.Comun.Datos.Execute("up_fe_CursosAlumnos_ComprobarCliente", gParam)

                        '0 no está el cliente en ningún presupuesto del curso.
                        '1 ya está el cliente en algún presupuesto del curso. 
                        If CType(gParam("@Resultado").Value, Integer) = 0 Then
                            MsgBox("No existe ningún presupuesto asignado a este curso con la empresa (cliente) indicada.", MsgBoxStyle.Information, "Atención")
                            bOK = False
                        End If
                    End If
            End Select

            ' A SelectedIndex of -1 means nothing is selected. The four profile combos are
            ' required unless the product type is Producto_Latam.
            If uxcmbEstudios.ComboBox.SelectedIndex = -1 Then
                If iIdTipoProducto <> RecursosFE.ComunFE.Datos.eTipoProducto.Producto_Latam Then
                    uxErrorProvider.SetError(uxcmbEstudios, "Seleccione los estudios del alumno.")
                    bOK = False
                End If
            Else
                uxErrorProvider.SetError(uxcmbEstudios, String.Empty)
            End If

            If uxcmbCategoriaProfesional.ComboBox.SelectedIndex = -1 Then
                If iIdTipoProducto <> RecursosFE.ComunFE.Datos.eTipoProducto.Producto_Latam Then
                    uxErrorProvider.SetError(uxcmbCategoriaProfesional, "Seleccione la categoría profesional del alumno.")
                    bOK = False
                End If
            Else
                uxErrorProvider.SetError(uxcmbCategoriaProfesional, String.Empty)
            End If

            If uxcmbAreaFuncional.ComboBox.SelectedIndex = -1 Then
                If iIdTipoProducto <> RecursosFE.ComunFE.Datos.eTipoProducto.Producto_Latam Then
                    uxErrorProvider.SetError(uxcmbAreaFuncional, "Seleccione el area funcional del alumno.")
                    bOK = False
                End If
            Else
                uxErrorProvider.SetError(uxcmbAreaFuncional, String.Empty)
            End If

            If uxcmbGrupoCotizacion.ComboBox.SelectedIndex = -1 Then
                If iIdTipoProducto <> RecursosFE.ComunFE.Datos.eTipoProducto.Producto_Latam Then
                    uxErrorProvider.SetError(uxcmbGrupoCotizacion, "Seleccione el grupo de cotización del alumno.")
                    bOK = False
                End If
            Else
                uxErrorProvider.SetError(uxcmbGrupoCotizacion, String.Empty)
            End If

            ' The cap applies only when the course has a positive total. For example, with 20
            ' total hours, 25 private hours is rejected, while with a total of 0 any value passes.
            If dHorasTotalesAccionFormativa > 0 AndAlso uxnudHorasAportacionPrivada.Valor > dHorasTotalesAccionFormativa Then
                uxErrorProvider.SetError(uxnudHorasAportacionPrivada, "El número de horas de aportación privada no puede superar al de horas totales de la acción formativa (" & dHorasTotalesAccionFormativa & ").")
                bOK = False
            Else
                uxErrorProvider.SetError(uxnudHorasAportacionPrivada, String.Empty)
            End If

            Select Case iIdTipoProducto
                Case RecursosFE.ComunFE.Datos.eTipoProducto.Producto_Latam, 236


                Case Else
                    ' The empty test uses the untrimmed text, so a value made only of spaces gets
                    ' past it and then fails the 11-to-12-digit pattern on the trimmed text.
                    If uxtxtNussC.Text = String.Empty Then
                        uxErrorProvider.SetError(uxtxtNussC, "Debe cubrir el NUSS del centro de trabajo.")
                        bOK = False
                    Else
                        uxErrorProvider.SetError(uxtxtNussC, String.Empty)
                        If Not Regex.IsMatch(uxtxtNussC.Text.Trim, "^[0-9]{11,12}$") Then
                            uxErrorProvider.SetError(uxtxtNussC, "El número de dígitos del NUSS no es correcto.")
                            bOK = False
                        Else
                            If Not Recursos.Comun.Datos.RegExp.ValidarNUSSConDC(uxtxtNussC.Text.Trim) Then
                                uxErrorProviderSugerencias.SetError(uxtxtNussC, "El dígito de control del número de la seguridad social no es correcto")
                                uxErrorProviderSugerencias.Tag = 1
                            Else
                                uxErrorProviderSugerencias.SetError(uxtxtNussC, String.Empty)
                            End If
                        End If
                    End If

                    ' The company's social security number follows the same rules as the
                    ' workplace's: it is required, must be 11 or 12 digits, and a check-digit
                    ' mismatch is only a warning.
                    If uxtxtNussE.Text = String.Empty Then
                        uxErrorProvider.SetError(uxtxtNussE, "Debe cubrir el NUSS de la empresa.")
                        bOK = False
                    Else
                        uxErrorProvider.SetError(uxtxtNussE, String.Empty)
                        If Not Regex.IsMatch(uxtxtNussE.Text.Trim, "^[0-9]{11,12}$") Then
                            uxErrorProvider.SetError(uxtxtNussE, "El número de dígitos del NUSS no es correcto.")
                            bOK = False
                        Else
                            If Not Recursos.Comun.Datos.RegExp.ValidarNUSSConDC(uxtxtNussE.Text.Trim) Then
                                uxErrorProviderSugerencias.SetError(uxtxtNussE, "El dígito de control del número de la seguridad social no es correcto")
                                uxErrorProviderSugerencias.Tag = 1
                            Else
                                uxErrorProviderSugerencias.SetError(uxtxtNussE, String.Empty)
                            End If
                        End If
                    End If
            End Select

            ' The voucher code is optional. When one is entered, it must match an existing voucher
            ' through up_fe_Bonos_Select with an exact-code parameter, and a Nothing row means it
            ' was not found.
            If uxtxtCodigoBono.Valor <> String.Empty Then
                orow = Recursos.Comun.Datos.SelectRegistro("up_fe_Bonos_Select", "@CodigoIgual", uxtxtCodigoBono.Valor)
                If orow Is Nothing Then
                    uxErrorProvider.SetError(uxtxtCodigoBono, "El código introducido no existe.")
                    bOK = False
                Else
                    uxErrorProvider.SetError(uxtxtCodigoBono, String.Empty)
                End If
            End If

        Catch ex As Exception
            ' A failure during any database check counts as invalid, so Save stops.
            bOK = False
            Log(ex, Me)
        End Try

        Return bOK

    End Function

    ''' <summary>
    ''' Calcular si el alumno es mayor de 45 años
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcularMayorde45()

        ' The cutoff is today at midnight minus 45 years, and only a birth date strictly before it
        ' yields 1. Someone whose 45th birthday is today has a birth date equal to the cutoff, so
        ' they get 0.
        Try
            Dim oFechaNac As DateTime
            oFechaNac = DateTime.Today
            oFechaNac = oFechaNac.AddYears(-45)
            If Me.myDateTimePickerFechaNacimiento.Value < oFechaNac Then
                uxcmbMayor45A.SelectedValue = 1
            Else
                uxcmbMayor45A.SelectedValue = 0
            End If

        Catch ex As Exception
            Log(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' The flag is recalculated only when the picker loses focus, so a birth date set from code
    ''' without a focus change leaves it unchanged.
    ''' </summary>
    Private Sub myDataTimePickerFechaNacimiento_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles myDateTimePickerFechaNacimiento.LostFocus
        CalcularMayorde45()
    End Sub

    Private Sub uxPanelDocumentoA_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxPanelDocumentoA.ValueChanged
        ' bCargando suppresses the student lookup while the form fills its controls, so only edits
        ' made by the user trigger CompruebaAlumno.
        If Not bCargando Then
            Me.CompruebaAlumno()
        End If
    End Sub
End Class
