' Fills the student and company sections of the course-student edit form from the database.
' CompruebaAlumno looks up a student by document type, document and the current course Id, then
' loads the personal, address and contact fields when the student exists and is not yet on the
' course; afterwards it reruns the over-45 check. CompruebaEmpresa runs when the company document
' changes outside loading, or when the company checkbox is cleared. It finds the client by
' document, merges the client row with the company-agreement row and, for agrupación courses,
' confirms membership first. iIdAlumno and iIdCliente hold the ids found, with 0 meaning none, and
' LimpiarEmpresa and uxbtnCopiar_Click reset the company fields and mirror them into the
' work-centre fields.
Imports CompartidoFormacionEmpresarial
Imports Recursos

Partial Public Class CursosAlumnosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

#Region "Datos alumno"

#End Region

    ''' <summary>
    ''' Validates the student document panel and, when valid, queries up_fe_Alumnos_Select with the
    ''' document type, the document text and this course's Id. A returned row is reused only when
    ''' its AsignadoAlCurso is 0. No row, or a row already assigned to the course, leaves the
    ''' personal panel editable and iIdAlumno at 0.
    ''' </summary>
    Private Sub CompruebaAlumno()
        'Variables utilizadas para pasar parámetros en los Selects
        Dim oParam As Comun.Datos.GestorParametros
        Dim odt As DataTable

        'Conseguimos los datos del Alumno asociado a el Tipo de documento y N Documento scogidos en el curso.
        If Not uxPanelDocumentoA.Validar Then
            ' Invalid document: the personal panel is unlocked, the six personal fields are
            ' cleared and sex is set to 0. The Exit Sub skips CalcularMayorde45, so the over-45
            ' state is not recomputed on this path.
            uxPanelDatosPersonalesA.Enabled = True
            iIdAlumno = 0
            Comun.ControlUX.PonerValor(DBNull.Value, Me.uxPanelDatosPersonalesA.TextBoxNombre)
            Comun.ControlUX.PonerValor(DBNull.Value, Me.uxPanelDatosPersonalesA.TextBoxPrimerApellido)
            Comun.ControlUX.PonerValor(DBNull.Value, Me.uxPanelDatosPersonalesA.TextBoxSegundoApellido)
            Comun.ControlUX.PonerValor(DBNull.Value, Me.uxPanelDatosPersonalesA.DateTimePickerFechaNacimiento)
            Comun.ControlUX.PonerValor(0, Me.uxPanelDatosPersonalesA.ComboBoxSexo)
            Comun.ControlUX.PonerValor(DBNull.Value, Me.uxPanelDatosPersonalesA.TextBoxNuss)
            Exit Sub
        Else
            ' A valid document clears the study, professional category, functional area and
            ' contribution group selections before the lookup. Nothing below refills them, so no
            ' earlier selection carries over, whether or not a student is found.
            uxcmbEstudios.ComboBox.SelectedIndex = -1
            uxcmbCategoriaProfesional.ComboBox.SelectedIndex = -1
            uxcmbAreaFuncional.ComboBox.SelectedIndex = -1
            uxcmbGrupoCotizacion.ComboBox.SelectedIndex = -1
        End If

        oParam = New Comun.Datos.GestorParametros
        oParam.Add("@IdTipoDocumento", Me.uxPanelDocumentoA.ComboBoxTipoDocumento.SelectedValue)
        oParam.Add("@Documento", Me.uxPanelDocumentoA.TextBoxDocumento.Text)
        oParam.Add("@IdCurso", Id)
        odt = Comun.Datos.Select("up_fe_Alumnos_Select", oParam)

        ' Only row 0 is read. AndAlso short-circuits, so AsignadoAlCurso is read only when at
        ' least one row came back.
        If odt.Rows.Count <> 0 AndAlso CType(odt.Rows(0)("AsignadoAlCurso"), Integer) = 0 Then

            ' Locking the personal panel keeps the loaded name, birth date, sex and NUSS from
            ' being edited while iIdAlumno points at an existing student.
            uxPanelDatosPersonalesA.Enabled = False

            With odt.Rows(0)

                iIdAlumno = .Item("IdAlumno")

                Comun.ControlUX.PonerValor(.Item("Nombre"), Me.uxPanelDatosPersonalesA.TextBoxNombre)
                Comun.ControlUX.PonerValor(.Item("PrimerApellido"), Me.uxPanelDatosPersonalesA.TextBoxPrimerApellido)
                Comun.ControlUX.PonerValor(.Item("SegundoApellido"), Me.uxPanelDatosPersonalesA.TextBoxSegundoApellido)
                Comun.ControlUX.PonerValor(.Item("FechaNacimiento"), Me.uxPanelDatosPersonalesA.DateTimePickerFechaNacimiento)

                ' Only the code "V" maps to combo value 0. Any other code maps to 1, and so does
                ' the empty default that IsNull is given. Example: "M" gives 1.
                Comun.ControlUX.PonerValor(IIf(CStr(Comun.Datos.IsNull(.Item("Sexo"), "")) = "V", 0, 1), Me.uxPanelDatosPersonalesA.ComboBoxSexo)
                Comun.ControlUX.PonerValor(.Item("Nuss"), Me.uxPanelDatosPersonalesA.TextBoxNuss)

                ' Address and contact fields are written only in this branch. The branch below
                ' does not clear them, so they keep whatever was shown before.
                Comun.ControlUX.PonerValor(.Item("Direccion"), Me.uxPanelDireccionA.TextBoxDireccion)
                Comun.ControlUX.PonerValor(.Item("CodigoPostal"), Me.uxPanelDireccionA.TextBoxCodigoPostal)
                ' The country is always set to Paises.Espana, not read from the row.
                Comun.ControlUX.PonerValor(CInt(RecursosFE.ComunFE.Datos.Paises.Espana), Me.uxPanelDireccionA.ComboBoxPais)
                Comun.ControlUX.PonerValor(.Item("IdProvincia"), Me.uxPanelDireccionA.ComboBoxProvincia)
                Comun.ControlUX.PonerValor(.Item("Poblacion"), Me.uxPanelDireccionA.TextBoxPoblacion)
                Comun.ControlUX.PonerValor(.Item("Discapacitado"), Me.uxcmbDiscapacitadoA)
                Comun.ControlUX.PonerValor(.Item("Telefono"), Me.uxtxtTelefonoA)
                Comun.ControlUX.PonerValor(.Item("TelefonoMovil"), Me.uxtxtTelefonoMovilA)

                Comun.ControlUX.PonerValor(.Item("Email"), Me.uxtxtEmailA)
            End With
        Else
            ' No row, or a student already on this course: the same reset as the invalid-document
            ' case, except that execution goes on to CalcularMayorde45.
            uxPanelDatosPersonalesA.Enabled = True
            iIdAlumno = 0

            Comun.ControlUX.PonerValor(DBNull.Value, Me.uxPanelDatosPersonalesA.TextBoxNombre)
            Comun.ControlUX.PonerValor(DBNull.Value, Me.uxPanelDatosPersonalesA.TextBoxPrimerApellido)
            Comun.ControlUX.PonerValor(DBNull.Value, Me.uxPanelDatosPersonalesA.TextBoxSegundoApellido)
            Comun.ControlUX.PonerValor(DBNull.Value, Me.uxPanelDatosPersonalesA.DateTimePickerFechaNacimiento)
            Comun.ControlUX.PonerValor(0, Me.uxPanelDatosPersonalesA.ComboBoxSexo)
            Comun.ControlUX.PonerValor(DBNull.Value, Me.uxPanelDatosPersonalesA.TextBoxNuss)
        End If

        'LLamada a la función encargada de establecer si el usuario que se ha rellenado el formulario tiene o no mas de 45 años.
        Me.CalcularMayorde45()
    End Sub

    ''' <summary>
    ''' bCargando suppresses the lookup while the form is loading, so setting the company document
    ''' at that time does not query the database.
    ''' </summary>
    Private Sub uxPanelDocumentoE_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxPanelDocumentoE.ValueChanged
        If Not bCargando Then
            CompruebaEmpresa()
        End If
    End Sub

    ''' <summary>
    ''' Resolves iIdCliente from the company document and fills the company fields. When the client
    ''' exists, two queries feed the fields: the client row supplies most values.
    ''' up_fe_EmpresasConvenio_Select, keyed by the client's IdEmpresa and iIdAgrupacion, supplies
    ''' the NUSS and the fallback CNAE and agreement values.
    ''' </summary>
    Private Sub CompruebaEmpresa()
        Dim dt, dtConvenio As DataTable
        Dim oParam As Comun.Datos.GestorParametros

        ' An invalid document resets only iIdCliente and the company name. The error provider is
        ' not touched here, and the other company fields keep their values.
        If Not uxPanelDocumentoE.Validar Then
            iIdCliente = 0
            Comun.ControlUX.PonerValor(DBNull.Value, Me.uxtxtRazonSocialE)
            Exit Sub
        Else
            ' Clears any earlier "not in the agrupación" error, which is set further down, before
            ' a fresh lookup.
            Me.uxErrorProvider.SetError(Me.uxPanelDocumentoE, String.Empty)
        End If

        oParam = New Comun.Datos.GestorParametros
        oParam.Add("@IdTipoDocumentoIdentificacion", Me.uxPanelDocumentoE.ComboBoxTipoDocumento.SelectedValue)
        oParam.Add("@Cif", Me.uxPanelDocumentoE.TextBoxDocumento.Text)
        dt = Comun.Datos.Select("up_fe_Clientes_Select", oParam)

        ' Rows.Count is used as a Boolean: any nonzero count enters this branch, and only row 0 is
        ' read.
        If dt.Rows.Count Then
            oParam = New Comun.Datos.GestorParametros
            oParam.Add("@IdEmpresa", dt.Rows(0)("IdEmpresa"))
            oParam.Add("@IdConvenioAgrupacion", iIdAgrupacion)

            ' This query runs before the agrupación check, so it also runs when membership later
            ' fails and its result goes unused.
            dtConvenio = Recursos.Comun.Datos.Select("up_fe_EmpresasConvenio_Select", oParam)

            With dt.Rows(0)
                ' iIdAgrupacion is tested as a Boolean: 0 takes the plain-course branch, and any
                ' other value requires the membership check.
                If iIdAgrupacion Then 'Si el curso es de Agrupación
                    '14/03/12 Curso Agrupación: hay que comprobar que la empresa pertenece a la agrupación del curso
                    oParam = New Recursos.Comun.Datos.GestorParametros
                    oParam.Add("@IdCliente", .Item("IdCliente"))
                    oParam.Add("@IdAgrupacion", iIdAgrupacion)
                    ' @Resultado goes in as InputOutput with 0. After Execute, its value is read
                    ' back from the same GestorParametros entry, and only 1 accepts the client.
                    oParam.Add("@Resultado", 0, ParameterDirection.InputOutput)
                    Recursos.Comun.Datos.Execute("up_fe_Clientes_CompruebaAgrupacion", oParam)

                    If CType(oParam("@Resultado").Value, Integer) = 1 Then
                        iIdCliente = .Item("IdCliente")
                        Comun.ControlUX.PonerValor(.Item("RazonSocial"), Me.uxtxtRazonSocialE)


                        ' NUSS comes only from the agreement row. When that row is missing or its
                        ' Nuss is null, uxtxtNussE keeps its previous value instead of being
                        ' cleared.
                        If dtConvenio.Rows.Count AndAlso Not dtConvenio.Rows(0).IsNull("Nuss") Then
                            Comun.ControlUX.PonerValor(dtConvenio.Rows(0)("Nuss"), Me.uxtxtNussE)
                        End If

                        Comun.ControlUX.PonerValor(.Item("Sector"), Me.uxtxtSectorE)
                        Comun.ControlUX.PonerValor(.Item("NombreCnae"), Me.uxtxtActividadE)

                        ' The client's own CNAE takes precedence. The agreement row is used only
                        ' when the client's IdCnae is null and the agreement row has both an id
                        ' and a name. If neither source has one, the finder keeps its previous
                        ' value.
                        If Not .IsNull("IdCnae") Then
                            Comun.ControlUX.PonerValor(.Item("IdCnae"), .Item("NombreCodCnae"), Me.uxfndCnae)
                        ElseIf dtConvenio.Rows.Count AndAlso Not dtConvenio.Rows(0).IsNull("IdCnae") AndAlso Not dtConvenio.Rows(0).IsNull("NombreCodCnae") Then
                            Comun.ControlUX.PonerValor(dtConvenio.Rows(0)("IdCnae"), dtConvenio.Rows(0)("NombreCodCnae"), Me.uxfndCnae)
                        End If

                        ' Same precedence for the agreement: the client row comes first, then the
                        ' agreement row, but only when both IdConvenio and CodigoNombreConvenio
                        ' are set there.
                        If Not .IsNull("IdConvenio") Then
                            Comun.ControlUX.PonerValor(.Item("IdConvenio"), .Item("CodigoNombreConvenio"), Me.uxfndConvenio)
                        ElseIf dtConvenio.Rows.Count AndAlso Not dtConvenio.Rows(0).IsNull("IdConvenio") AndAlso Not dtConvenio.Rows(0).IsNull("CodigoNombreConvenio") Then
                            Comun.ControlUX.PonerValor(dtConvenio.Rows(0)("IdConvenio"), dtConvenio.Rows(0)("CodigoNombreConvenio"), Me.uxfndConvenio)
                        End If

                        Comun.ControlUX.PonerValor(.Item("Telefono"), Me.uxtxtTelefonoE)
                        Comun.ControlUX.PonerValor(.Item("Direccion"), Me.uxPanelDireccionE.TextBoxDireccion)
                        Comun.ControlUX.PonerValor(.Item("Poblacion"), Me.uxPanelDireccionE.TextBoxPoblacion)
                        Comun.ControlUX.PonerValor(.Item("CP"), Me.uxPanelDireccionE.TextBoxCodigoPostal)
                        Comun.ControlUX.PonerValor(.Item("IdProvincia"), Me.uxPanelDireccionE.ComboBoxProvincia)

                    Else
                        ' When membership fails, the error is shown and iIdCliente and the
                        ' company name are reset, as when no client is found.
                        iIdCliente = 0
                        Comun.ControlUX.PonerValor(DBNull.Value, Me.uxtxtRazonSocialE)
                        Me.uxErrorProvider.SetError(Me.uxPanelDocumentoE, "La empresa no pertenece a la agrupación del curso.")
                    End If
                    'Fin código empresa Agrupación
                Else
                    ' Plain course: the same filling as the accepted agrupación branch, without
                    ' the membership check. Keep both copies in step when changing either.
                    iIdCliente = .Item("IdCliente")
                    Comun.ControlUX.PonerValor(.Item("RazonSocial"), Me.uxtxtRazonSocialE)


                    If dtConvenio.Rows.Count AndAlso Not dtConvenio.Rows(0).IsNull("Nuss") Then
                        Comun.ControlUX.PonerValor(dtConvenio.Rows(0)("Nuss"), Me.uxtxtNussE)
                    End If

                    Comun.ControlUX.PonerValor(.Item("Sector"), Me.uxtxtSectorE)
                    Comun.ControlUX.PonerValor(.Item("NombreCnae"), Me.uxtxtActividadE)

                    If Not .IsNull("IdCnae") Then
                        Comun.ControlUX.PonerValor(.Item("IdCnae"), .Item("NombreCodCnae"), Me.uxfndCnae)
                    ElseIf dtConvenio.Rows.Count AndAlso Not dtConvenio.Rows(0).IsNull("IdCnae") AndAlso Not dtConvenio.Rows(0).IsNull("NombreCodCnae") Then
                        Comun.ControlUX.PonerValor(dtConvenio.Rows(0)("IdCnae"), dtConvenio.Rows(0)("NombreCodCnae"), Me.uxfndCnae)
                    End If

                    If Not .IsNull("IdConvenio") Then
                        Comun.ControlUX.PonerValor(.Item("IdConvenio"), .Item("CodigoNombreConvenio"), Me.uxfndConvenio)
                    ElseIf dtConvenio.Rows.Count AndAlso Not dtConvenio.Rows(0).IsNull("IdConvenio") AndAlso Not dtConvenio.Rows(0).IsNull("CodigoNombreConvenio") Then
                        Comun.ControlUX.PonerValor(dtConvenio.Rows(0)("IdConvenio"), dtConvenio.Rows(0)("CodigoNombreConvenio"), Me.uxfndConvenio)
                    End If

                    Comun.ControlUX.PonerValor(.Item("Telefono"), Me.uxtxtTelefonoE)
                    Comun.ControlUX.PonerValor(.Item("Direccion"), Me.uxPanelDireccionE.TextBoxDireccion)
                    Comun.ControlUX.PonerValor(.Item("Poblacion"), Me.uxPanelDireccionE.TextBoxPoblacion)
                    Comun.ControlUX.PonerValor(.Item("CP"), Me.uxPanelDireccionE.TextBoxCodigoPostal)
                    Comun.ControlUX.PonerValor(.Item("IdProvincia"), Me.uxPanelDireccionE.ComboBoxProvincia)
                End If
            End With
        Else
            ' Client not found: only iIdCliente and the name are reset. NUSS, sector, CNAE,
            ' agreement, phone and address keep the previous company's values.
            iIdCliente = 0
            Comun.ControlUX.PonerValor(DBNull.Value, Me.uxtxtRazonSocialE)
        End If
    End Sub

    ''' <summary>
    ''' Empties the company section for manual entry and sets iIdCliente to 0. The country defaults
    ''' to Paises.Espana and the Pyme combo to value 1, while the company province is not reset
    ''' here. Exceptions are logged, not raised, so a failure partway leaves the later fields as
    ''' they were.
    ''' </summary>
    Private Sub LimpiarEmpresa()

        Try
            uxPanelDocumentoE.TextBoxDocumento.Text = String.Empty 'Borra el contenido del NIF de la empresa

            iIdCliente = 0
            uxtxtRazonSocialE.Text = String.Empty

            uxtxtNussE.Text = String.Empty

            uxfndConvenio.Valor = 0
            uxfndConvenio.TextoTextBox = String.Empty

            uxfndCnae.Valor = 0
            uxfndCnae.TextoTextBox = String.Empty

            uxtxtTelefonoE.Text = String.Empty

            'Limpieza de los datos en el Panel de Dirección
            uxPanelDireccionE.TextBoxDireccion.Text = String.Empty
            uxPanelDireccionE.ComboBoxPais.SelectedValue = CInt(RecursosFE.ComunFE.Datos.Paises.Espana)  'Se le asigna el país "SPAIN"
            uxPanelDireccionE.TextBoxCodigoPostal.Text = String.Empty
            uxPanelDireccionE.TextBoxPoblacion.Text = String.Empty

            uxcmbPymeE.SelectedValue = 1

            uxtxtSectorE.Text = String.Empty
            uxtxtActividadE.Text = String.Empty

            'Copia los datos rellenados para la empresa en el CentroTrabajo
            uxbtnCopiar_Click(Me, New EventArgs)
            ' The copy above must follow the clearing so the work-centre fields receive the
            ' emptied values. Fax is cleared separately because uxbtnCopiar_Click does not copy
            ' it.
            uxtxtFaxC.Text = String.Empty

        Catch ex As System.Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub

    Private Sub uxfndConvenio_ClickBoton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxfndConvenio.ClickBoton
        ' Each click builds a new ConveniosForm instance for the finder rather than reusing one.
        uxfndConvenio.ControlEnlazado = New General.ConveniosForm
    End Sub

    Private Sub uxfndCnae_ClickBoton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxfndCnae.ClickBoton
        uxfndCnae.ControlEnlazado = New General.CnaeForm
    End Sub

    Private Sub uxbtnCopiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxbtnCopiar.Click
        ' Copies the company name, NUSS, sector, phone, address, town, postcode and country into
        ' the work-centre fields. CNAE, agreement, activity and fax are not copied.
        uxtxtRazonSocialC.Text = uxtxtRazonSocialE.Text
        uxtxtNussC.Text = uxtxtNussE.Text
        uxtxtSectorC.Text = uxtxtSectorE.Text
        uxtxtTelefonoC.Text = uxtxtTelefonoE.Text
        uxPanelDireccionC.TextBoxDireccion.Text = uxPanelDireccionE.TextBoxDireccion.Text
        uxPanelDireccionC.TextBoxPoblacion.Text = uxPanelDireccionE.TextBoxPoblacion.Text
        uxPanelDireccionC.TextBoxCodigoPostal.Text = uxPanelDireccionE.TextBoxCodigoPostal.Text
        uxPanelDireccionC.ComboBoxPais.SelectedValue = uxPanelDireccionE.ComboBoxPais.SelectedValue

        ' The province is copied through PonerValor, and only while the work-centre province combo
        ' is enabled; otherwise that combo keeps its current value.
        If uxPanelDireccionC.ComboBoxProvincia.Enabled Then
            Comun.ControlUX.PonerValor(uxPanelDireccionE.ComboBoxProvincia.SelectedValue, uxPanelDireccionC.ComboBoxProvincia)
        End If
    End Sub

    ''' <summary>
    ''' Checked: clears the company section and shows the company and work-centre boxes for manual
    ''' entry. Unchecked: loads a fixed client chosen by product type, then hides both boxes.
    ''' </summary>
    Private Sub uxchkVerDatosEmpresa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxchkIntroducirDatosEmpresa.CheckedChanged
        Dim dt As DataTable
        Try

            Me.Cursor = Cursors.WaitCursor

            If uxchkIntroducirDatosEmpresa.Checked Then
                LimpiarEmpresa()

                uxgbxDatosEmpresa.Visible = True
                uxgbxDatosCentroTrabajo.Visible = True

            Else
                ' dt starts as an empty table, so any product type other than eTipoProducto.Producto_Latam or 236 loads no
                ' company. The company fields then keep their current values while both group
                ' boxes are hidden.
                dt = New DataTable

                '12/04/11: Añadimos Cliente según a que curso sea
                If iIdTipoProducto = RecursosFE.ComunFE.Datos.eTipoProducto.Producto_Latam Then
                    ' Each product type maps to a fixed client id. The CIF from the returned row
                    ' is fed back through the normal document lookup below.
                    dt = Recursos.Comun.Datos.Select("up_fe_Clientes_Select", "@IdCliente", 474297)
                ElseIf iIdTipoProducto = 236 Then
                    dt = Recursos.Comun.Datos.Select("up_fe_Clientes_Select", "@IdCliente", 494449)
                End If

                If Not dt Is Nothing AndAlso dt.Rows.Count > 0 Then
                    ' Only the CIF is written here. The document-type combo keeps its current
                    ' selection, and CompruebaEmpresa queries with it. CompruebaEmpresa is called
                    ' directly, so the result does not rest on ValueChanged firing or on
                    ' bCargando.
                    Comun.ControlUX.PonerValor(dt.Rows(0)("CIF"), uxPanelDocumentoE.TextBoxDocumento)
                    CompruebaEmpresa()
                End If

                uxgbxDatosEmpresa.Visible = False
                uxgbxDatosCentroTrabajo.Visible = False
            End If

            Me.Cursor = Cursors.Default

        Catch ex As System.Exception
            ' Restores the cursor before logging, since an exception skips the reset on the normal
            ' path and there is no Finally block.
            Me.Cursor = Cursors.Default
            Comun.ControlErrores.Log(ex, Me)
        End Try
    End Sub
End Class
