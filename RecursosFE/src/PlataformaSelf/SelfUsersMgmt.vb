Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace PlataformaSelf

    ''' <summary>
    ''' Proxy SOAP de gestión de usuarios de la plataforma SELF, con solo los métodos web que se llaman.
    ''' La dirección se toma de My.Settings (RecursosFE_PlataformaSelf_SelfUsersMgmt). Tras
    ''' SOAPValidateUser la sesión va en la cookie, así que el llamador asigna CookieContainer.
    ''' Los métodos de alta y cambio devuelven -1 si se ha hecho y 0 si no. SOAP document/literal en
    ''' http://tempuri.org/, con SOAPAction http://tempuri.org/&lt;método&gt;.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     WebServiceBindingAttribute(Name:="SelfUsersMgmtSoap", [Namespace]:="http://tempuri.org/")> _
    Partial Public Class SelfUsersMgmt
        Inherits SoapHttpClientProtocol

        Public Sub New()
            MyBase.New()
            Me.Url = Global.RecursosFE.My.MySettings.Default.RecursosFE_PlataformaSelf_SelfUsersMgmt
        End Sub

        Private Function Llama(ByVal metodo As String, ByVal ParamArray parametros() As Object) As Object
            Return Me.Invoke(metodo, parametros)(0)
        End Function

        ''' <summary>Abre la sesión. Devuelve -1 si el usuario y la contraseña son válidos.</summary>
        <SoapDocumentMethod> _
        Public Function SOAPValidateUser(ByVal user As String, ByVal pwd As String) As Integer
            Return Llama("SOAPValidateUser", user, pwd)
        End Function

        ''' <summary>Cierra la sesión.</summary>
        <SoapDocumentMethod> _
        Public Sub SOAPLogOutUser()
            Me.Invoke("SOAPLogOutUser", New Object() {})
        End Sub

        ''' <summary>XML de los cursos del campus: &lt;root&gt;&lt;row&gt;&lt;CourseId/&gt;&lt;CourseName/&gt;&lt;/row&gt;…&lt;/root&gt;.</summary>
        <SoapDocumentMethod> _
        Public Function SOAPGetCampusCourses(ByVal campusId As Integer) As String
            Return Llama("SOAPGetCampusCourses", campusId)
        End Function

        ''' <summary>Da de alta un usuario. Devuelve su id en la plataforma (el que ya tenía si el login existe).</summary>
        <SoapDocumentMethod> _
        Public Function SOAPAddUser(ByVal login As String, ByVal pwd As String, ByVal name As String, ByVal email As String) As Integer
            Return Llama("SOAPAddUser", login, pwd, name, email)
        End Function

        ''' <summary>Cambia la contraseña del usuario.</summary>
        <SoapDocumentMethod> _
        Public Function SOAPChangePassword(ByVal userId As Integer, ByVal pwd As String) As Integer
            Return Llama("SOAPChangePassword", userId, pwd)
        End Function

        ''' <summary>Matricula al usuario en el curso de la plataforma.</summary>
        <SoapDocumentMethod> _
        Public Function SOAPEnrolUser(ByVal userId As Integer, ByVal courseId As Integer) As Integer
            Return Llama("SOAPEnrolUser", userId, courseId)
        End Function

        ''' <summary>Desmatricula al usuario del curso de la plataforma.</summary>
        <SoapDocumentMethod> _
        Public Function SOAPUnenrolUser(ByVal userId As Integer, ByVal courseId As Integer) As Integer
            Return Llama("SOAPUnenrolUser", userId, courseId)
        End Function

        ''' <summary>Hace al usuario docente (tutor) del curso de la plataforma.</summary>
        <SoapDocumentMethod> _
        Public Function SOAPAddMgmtTeach(ByVal userId As Integer, ByVal courseId As Integer) As Integer
            Return Llama("SOAPAddMgmtTeach", userId, courseId)
        End Function

    End Class

End Namespace
