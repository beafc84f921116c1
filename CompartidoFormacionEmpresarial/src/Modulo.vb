Imports RecursosGalvara.Logger.Logger

Public Module Modulo
#Region "Plataforma Self-formacion"
    Public Class PlataformaSelf

        Public Shared sUsuarioPlataforma As String
        Public Shared sPasswordPlataforma As String

#Region "Obtener datos acceso SELF"
        Public Shared Sub ObtenerDatosAcceso_Plataforma()
            Dim oDatosAcceso As New DataTable

            oDatosAcceso = Recursos.Comun.Datos.Select("UP_WebPCS_DatosAccesoPlataforma_Select")

            If oDatosAcceso.Rows.Count > 0 Then
                sUsuarioPlataforma = oDatosAcceso.Rows(0)("UsuarioPlataforma")
                sPasswordPlataforma = oDatosAcceso.Rows(0)("PasswordPlataforma")
            End If

        End Sub
#End Region

#Region "SelfUserMgmt"

        'OBTENER CURSOS DE CAMPUS
        Public Shared Function GetCampusCourses(ByVal campusId As Integer) As DataTable
            Dim bLogoutRequired As Boolean
            Dim oSelf As New Global.RecursosFE.PlataformaSelf.SelfUsersMgmt
            Dim oDatosResultado As New DataSet
            Dim oTotalRequerimiento As DataTable

            'LO PRIMERO QUE TENEMOS QUE HACER ES LOGUEARNOS CONTRA LA PLATAFORMA SELF!!!!

            'indica que un logout es requerido, una vez que el proceso termine
            ObtenerDatosAcceso_Plataforma()
            oSelf.CookieContainer = New System.Net.CookieContainer()
            If oSelf.SOAPValidateUser(sUsuarioPlataforma, sPasswordPlataforma) = -1 Then
                bLogoutRequired = True
            Else
                Throw New System.Exception("No se ha validado el acceso a la plataforma. El nombre de usuario o la contraseña son incorrectos.")
            End If

            Try
                Dim sXmlResultado As String = oSelf.SOAPGetCampusCourses(campusId)
                If sXmlResultado = String.Empty Then
                    oTotalRequerimiento = Nothing
                Else
                    Dim oRdr As New System.IO.StringReader(sXmlResultado)
                    Dim oXmlRdr As System.Xml.XmlReader = System.Xml.XmlReader.Create(oRdr, New System.Xml.XmlReaderSettings With {.DtdProcessing = System.Xml.DtdProcessing.Ignore, .XmlResolver = Nothing})
                    oDatosResultado.ReadXml(oXmlRdr, XmlReadMode.InferSchema)
                    oTotalRequerimiento = oDatosResultado.Tables("row")
                End If

            Finally
                'antes de salir, Logout...
                If bLogoutRequired Then
                    oSelf.SOAPLogOutUser()
                End If
            End Try

            oSelf = Nothing

            Return oTotalRequerimiento

        End Function

#End Region

    End Class
#End Region


#Region "Interfaces"
    ''' <summary>
    ''' Interface para que los formularios de modificación puedan ser refrescados desde los formularios que los llaman
    ''' </summary>
    ''' <remarks></remarks>
    Public Interface IFormularioRefrescable
        Sub Refrescar(ByVal valorIdCurso As Integer, ByVal valorIdCursoAlumno As Integer)
        Property IdCurso() As Integer
    End Interface

    ''' <summary>
    ''' Interface para que los formularios de modificación puedan devolver un valor del id o informar de un id
    ''' </summary>
    ''' <remarks></remarks>
    Public Interface IFormularioModi
        Sub ActualizaValorId(ByVal valorId As Integer, ByVal idCursoAlumno As Integer)
        Function DevuelveValorId() As Integer
    End Interface

    ''' <summary>
    ''' Interface para que los formularios de búsqueda puedan ser refrescados desde los formularios que los llaman (usualmente al abrir un formulario Modi)
    ''' </summary>
    ''' <remarks></remarks>
    Public Interface IFormularioBusquedaRefrescable
        Sub ActualizaValorPropiedad(ByVal valorPropiedad As Object)
    End Interface
#End Region

#Region "Procedimientos almacenados"
    ''' <summary>
    ''' Nombres de procedimientos almacenados usados por los formularios.
    ''' </summary>
    Public Class StoredProcedures
        Public Class CursosAlumnos
            ''' <summary>Un alumno de curso por @IdCursoAlumno, con las columnas del grid de alumnos del curso.</summary>
            Public Const SELECT_ALUMNOS_BuscaCursoAlumno As String = "up_fe_CursosAlumnos_Select"
        End Class
    End Class
#End Region

End Module
