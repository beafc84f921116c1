Imports Recursos.Comun
Imports Recursos.Comun.ControlErrores
Imports Recursos.Comun.Datos
Imports Recursos.Comun.ControlUX

Partial Public Class CursosAlumnosModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

#Region "Metodos Generador"

    '*******************************************************************************
    'CARGAR FORMULARIO
    '
    'PARAMETROS: 	Sender: Objeto que ha provocado el evento
    '                e:  Evento
    '*******************************************************************************
    Private Sub PlantillaModiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every step of the load runs inside this block, so a failure in any query or assignment
        ' ends the load at that point.
        Try
            'CARGA DE LOS ICONOS
            CargaIconos(Me)
            '
            uxErrorProviderSugerencias.Icon = ConvierteBitmapAIcono(CType(Recursos.Declaraciones.GLOBAL_ResourceManager.GetObject("Bombilla16"), Bitmap))
            '
            myDateTimePickerFechaNacimiento = uxPanelDatosPersonalesA.DateTimePickerFechaNacimiento
            'obtener tipo de producto
            Dim dt As DataTable = [Select]("up_fe_Cursos_Select", "@IdCurso", iIdCurso)
            ' If the course is not found, iIdTipoProducto keeps 0. The LATAM group and the
            ' company-data checkbox then keep their designer state.
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                iIdTipoProducto = dt.Rows(0).Item("IdTipoProducto")
            End If
            'Mostrar campos LATAM
            If iIdTipoProducto = RecursosFE.ComunFE.Datos.eTipoProducto.Producto_Latam Then
                ' Visibility is only switched on here, never off. For other product types the
                ' group keeps its designer setting.
                uxgbxPreinscriptorLatam.Visible = True
            End If
            'SELECT DE LA ENTIDAD
            myDataTableCursosAlumnos = [Select](ProcSelect, NombreId, CStr(Id))
            'CARGA DE DATOS
            If myDataTableCursosAlumnos.Rows.Count = 0 Then
                ' With no enrolment row, the tables are loaded with id 0. Their rows are only read
                ' inside the block below that requires an enrolment row, so here they only give
                ' the form empty tables.
                myDataTableAlumnos = [Select]("up_fe_Alumnos_Select", "@IdAlumno", 0)
                myDataTableEmpresas = [Select]("up_fe_Clientes_Select", "@IdCliente", 0)
            Else
                ' The student and client ids come from the enrolment row itself. iIdAlumno and
                ' iIdCliente are only filled later, from these tables.
                myDataTableAlumnos = [Select]("up_fe_Alumnos_Select", "@IdAlumno", myDataTableCursosAlumnos.Rows(0).Item("IdAlumno"))
                myDataTableEmpresas = [Select]("up_fe_Clientes_Select", "@IdCliente", myDataTableCursosAlumnos.Rows(0).Item("IdCliente"))
            End If
            ' Id 0 marks a new enrolment. These defaults are set before any loaded values, so an
            ' existing record overwrites them.
            If Id = 0 Then
                uxPanelDatosPersonalesA.DateTimePickerFechaNacimiento.Value = Today
                ' A new enrolment starts with the company document type set to CIF.
                uxPanelDocumentoE.ComboBoxTipoDocumento.SelectedValue = uxPanelDocumentoE.IdTipoCif
                ' LimpiarEmpresa da España a la empresa cuando el diseñador marca uxchkIntroducirDatosEmpresa,
                ' antes de cargarse la lista de países: se le da aquí, con la lista ya cargada.
                uxPanelDireccionE.ComboBoxPais.SelectedValue = CInt(RecursosFE.ComunFE.Datos.Paises.Espana)
                ' An index of -1 leaves the combo with no selection, so the first list item is not
                ' taken as a value by default.
                uxcmbEstudios.ComboBox.SelectedIndex = -1
                uxcmbCategoriaProfesional.ComboBox.SelectedIndex = -1
                uxcmbAreaFuncional.ComboBox.SelectedIndex = -1
                uxcmbGrupoCotizacion.ComboBox.SelectedIndex = -1
            End If
            '
            If myDataTableCursosAlumnos.Rows.Count > 0 Then
                'PANEL DIRECCION ALUMNO
                With myDataTableCursosAlumnos.Rows(0)
                    'DIRECCION PANEL DIRECCION
                    PonerValor(.Item("DireccionAlumno"), uxPanelDireccionA.TextBoxDireccion)
                    'POBLACION PANEL DIRECCION
                    PonerValor(.Item("PoblacionAlumno"), uxPanelDireccionA.TextBoxPoblacion)
                    'CODIGO POSTAL PANEL DIRECCION
                    PonerValor(.Item("CodigoPostalAlumno"), uxPanelDireccionA.TextBoxCodigoPostal)
                    'PAIS PANEL DIRECCION
                    PonerValor(.Item("IdPaisAlumno"), uxPanelDireccionA.ComboBoxPais)
                    'PROVINCIA PAIS DIRECCION
                    PonerValor(.Item("IdProvinciaAlumno"), uxPanelDireccionA.ComboBoxProvincia)
                    'ESTUDIOS
                    PonerValor(.Item(uxcmbEstudios.NombreCampo), uxcmbEstudios)
                    'CATEGORIA PROFESIONAL
                    PonerValor(.Item(uxcmbCategoriaProfesional.NombreCampo), uxcmbCategoriaProfesional)
                    'AREA FUNCIONAL
                    PonerValor(.Item(uxcmbAreaFuncional.NombreCampo), uxcmbAreaFuncional)
                    'GRUPO COTIZACION
                    PonerValor(.Item(uxcmbGrupoCotizacion.NombreCampo), uxcmbGrupoCotizacion)
                    'BONIFICADO ALUMNO
                    PonerValor(.Item("BonificadoAlumno"), uxcmbBonificadoA)
                    'MAYOR DE 45 ALUMNO
                    PonerValor(.Item("Mayor45Alumno"), uxcmbMayor45A)
                    'DISCAPACITADO ALUMNO
                    PonerValor(.Item("DiscapacitadoAlumno"), uxcmbDiscapacitadoA)
                    'TELÉFONO
                    PonerValor(.Item("TelefonoAlumno"), uxtxtTelefonoA)
                    'TELÉFONO MÓVIL
                    PonerValor(.Item("TelefonoMovilAlumno"), uxtxtTelefonoMovilA)
                    'EMAIL
                    PonerValor(.Item("EmailAlumno"), uxtxtEmailA)
                    'HORAS
                    PonerValor(.Item(uxnudHorasAportacionPrivada.NombreCampo), uxnudHorasAportacionPrivada)
                    'HORAS TOTALES
                    dHorasTotalesAccionFormativa = CInt(IsNull(.Item("HorasTotales"), 0))
                    'AFECTADO TERRORISMO
                    PonerValor(.Item("AfectadoTerrorismoAlumno"), uxchkAfectadoTerrorismo)
                    'AFECTADO VIOLENCIA DE GENERO
                    PonerValor(.Item("AfectadoViolenciaGeneroAlumno"), uxchkAfectadoViolenciaGenero)

                    'NUSS
                    PonerValor(.Item("NussEmpresa"), uxtxtNussE)
                    'CONVENIO
                    PonerValor(.Item(uxfndConvenio.NombreCampo), .Item(uxfndConvenio.NombreCampoMostrar), uxfndConvenio)
                    'CNAE
                    PonerValor(.Item(uxfndCnae.NombreCampo), .Item(uxfndCnae.NombreCampoMostrar), uxfndCnae)
                    'TELEFONO EMPRESA
                    PonerValor(.Item("TelefonoEmpresa"), uxtxtTelefonoE)
                    'DIRECCION PANEL DIRECCION EMPRESA
                    PonerValor(.Item("DireccionEmpresa"), uxPanelDireccionE.TextBoxDireccion)
                    'POBLACION PANEL DIRECCION EMPRESA
                    PonerValor(.Item("PoblacionEmpresa"), uxPanelDireccionE.TextBoxPoblacion)
                    'CODIGO POSTAL PANEL DIRECCION EMPRESA
                    PonerValor(.Item("CodigoPostalEmpresa"), uxPanelDireccionE.TextBoxCodigoPostal)
                    'PAIS PANEL DIRECCION EMPRESA
                    PonerValor(.Item("IdPaisEmpresa"), uxPanelDireccionE.ComboBoxPais)
                    'PROVINCIA PAIS PANEL DIRECCION EMPRESA
                    PonerValor(.Item("IdProvinciaEmpresa"), uxPanelDireccionE.ComboBoxProvincia)
                    'PYME EMPRESA
                    PonerValor(.Item("PymeEmpresa"), uxcmbPymeE)
                    'RAZON SOCIAL CENTRO DE TRABAJO
                    PonerValor(.Item("RazonSocialCentroTrabajo"), uxtxtRazonSocialC)
                    'NUSS CENTRO DE TRABAJO
                    PonerValor(.Item("NussCentroTrabajo"), uxtxtNussC)
                    'SECTOR CENTRO DE TRABAJO
                    PonerValor(.Item("SectorCentroTrabajo"), uxtxtSectorC)
                    'TELEFONO CENTRO DE TRABAJO
                    PonerValor(.Item("TelefonoCentroTrabajo"), uxtxtTelefonoC)
                    'FAX CENTRO DE TRABAJO
                    PonerValor(.Item("FaxCentroTrabajo"), uxtxtFaxC)
                    'DIRECCION PANEL DIRECCION CENTRO DE TRABAJO
                    PonerValor(.Item("DireccionCentroTrabajo"), uxPanelDireccionC.TextBoxDireccion)
                    'POBLACION PANEL DIRECCION CENTRO DE TRABAJO
                    PonerValor(.Item("PoblacionCentroTrabajo"), uxPanelDireccionC.TextBoxPoblacion)
                    'CODIGO POSTAL PANEL DIRECCION CENTRO DE TRABAJO
                    PonerValor(.Item("CodigoPostalCentroTrabajo"), uxPanelDireccionC.TextBoxCodigoPostal)
                    'PAIS PANEL DIRECCION CENTRO DE TRABAJO
                    PonerValor(.Item("IdPaisCentroTrabajo"), uxPanelDireccionC.ComboBoxPais)
                    'PROVINCIA PAIS PANEL DIRECCION CENTRO DE TRABAJO
                    PonerValor(.Item("IdProvinciaCentroTrabajo"), uxPanelDireccionC.ComboBoxProvincia)
                    'TIPO DE DIRECCION DE ENVIO DE MATERIAL
                    PonerValor(.Item("IdTipoDireccionEnvioMaterial"), uxcmbDireccionEnvioMaterial)

                    'CAMPOS LATAM
                    'NOMBRE Y APELLIDOS PREINSCRIPTOR LATAM
                    PonerValor(.Item(uxfndIdPreinscriptorLatam.NombreCampo), .Item(uxfndIdPreinscriptorLatam.NombreCampoMostrar), uxfndIdPreinscriptorLatam)
                    'Código de bono
                    PonerValor(.Item(uxtxtCodigoBono.NombreCampo), uxtxtCodigoBono)
                End With
                '
                With myDataTableAlumnos.Rows(0)
                    ' This assumes the student table returned a row. If the enrolment points to a
                    ' missing student, this line throws and the Catch skips everything below. That
                    ' includes locking the identity panels and setting up the checkbox.
                    iIdAlumno = .Item("IdAlumno")
                    'PANEL DOCUMENTO ALUMNO
                    PonerValor(.Item("IdTipoDocumento"), uxPanelDocumentoA.ComboBoxTipoDocumento)
                    ' The document type is set before the document number, in the same order the
                    ' panel shows them.
                    PonerValor(.Item("Documento"), uxPanelDocumentoA.TextBoxDocumento)
                    'PANEL DATOS PERSONALES ALUMNO
                    PonerValor(.Item("Nombre"), uxPanelDatosPersonalesA.TextBoxNombre)
                    PonerValor(.Item("PrimerApellido"), uxPanelDatosPersonalesA.TextBoxPrimerApellido)
                    PonerValor(.Item("SegundoApellido"), uxPanelDatosPersonalesA.TextBoxSegundoApellido)
                    PonerValor(.Item("FechaNacimiento"), uxPanelDatosPersonalesA.DateTimePickerFechaNacimiento)
                    ' A stored "V" selects 0 and any other value selects 1.
                    PonerValor(IIf(CStr(IsNull(.Item("Sexo"), "")) = "V", 0, 1), uxPanelDatosPersonalesA.ComboBoxSexo)
                    PonerValor(.Item("Nuss"), uxPanelDatosPersonalesA.TextBoxNuss)
                End With
                '
                With myDataTableEmpresas.Rows(0)
                    ' This must be set before the product-type block below, which decides the
                    ' checkbox from this client id. For a new enrolment it is never set and stays
                    ' 0.
                    iIdCliente = .Item("IdCliente")
                    'PANEL DOCUMENTO EMPRESA
                    PonerValor(.Item("IdTipoDocumentoIdentificacion"), uxPanelDocumentoE.ComboBoxTipoDocumento)
                    ' The company document follows the same order, with the type first and then
                    ' the number.
                    PonerValor(.Item("Cif"), uxPanelDocumentoE.TextBoxDocumento)
                    'RAZON SOCIAL
                    PonerValor(.Item("RazonSocial"), uxtxtRazonSocialE)
                End With
                'BLOQUEAR Y DESBLOQUEAR EL PANEL DE DOCUMENTO ALUMNO
                uxPanelDocumentoA.Enabled = False
                'BLOQUEAR Y DESBLOQUEAR EL PANEL DE DATOS PERSONALES ALUMNO
                uxPanelDatosPersonalesA.Enabled = False
            End If

            'CAMPO INTRODUCIR DATOS EMPRESA
            If iIdTipoProducto = RecursosFE.ComunFE.Datos.eTipoProducto.Producto_Latam Or iIdTipoProducto = 236 Then
                ' The checkbox is shown only for these two product types. It stays in its designer
                ' state for all others.
                uxchkIntroducirDatosEmpresa.Visible = True
                ' A new enrolment always starts with the company data option unchecked.
                If Id = 0 Then
                    uxchkIntroducirDatosEmpresa.Checked = False
                Else
                    ' Only these two client ids leave the box unchecked on an existing enrolment.
                    ' Any other client checks it. The value tested is the one read from the client
                    ' row further up.
                    If iIdCliente = 474297 Or iIdCliente = 494449 Then
                        uxchkIntroducirDatosEmpresa.Checked = False
                    Else
                        uxchkIntroducirDatosEmpresa.Checked = True
                    End If

                End If
            End If

            ' The company name stays read-only whether the record is new or existing. It is filled
            ' only from the client row.
            uxlblRazonSocialE.Enabled = False
            uxtxtRazonSocialE.Enabled = False

            'FIN DE CARGANDO
            bCargando = False
        Catch ex As Exception
            ' The exception is logged and not rethrown, so the form still opens with whatever was
            ' loaded up to the failure. bCargando is not reset to False on this path.
            Log(ex, Me)
        End Try
    End Sub

#End Region

End Class
