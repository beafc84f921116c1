Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace com.zalmevia.tecnodistribucion

    ''' <summary>
    ''' Proxy SOAP del servicio de distribución, con solo los métodos web que llama el programa.
    ''' La dirección se toma de My.Settings (FEmp_com_zalmevia_tecnodistribucion_DistribucionSrv).
    ''' SOAP document/literal en http://tempuri.org/, con SOAPAction http://tempuri.org/&lt;método&gt;.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     WebServiceBindingAttribute(Name:="DistribucionSrvSoap", [Namespace]:="http://tempuri.org/")> _
    Partial Public Class DistribucionSrv
        Inherits SoapHttpClientProtocol

        Public Sub New()
            MyBase.New()
            Me.Url = Global.FormacionEmpresarial.My.MySettings.Default.FEmp_com_zalmevia_tecnodistribucion_DistribucionSrv
        End Sub

        ''' <summary>
        ''' Devuelve el XML de los módulos de la aplicación (elementos ModulosPorIdAplicacion).
        ''' </summary>
        <SoapDocumentMethod> _
        Public Function CogeModulosPorIdAplicacion(ByVal idAplicacion As Integer) As String
            Return CType(Me.Invoke("CogeModulosPorIdAplicacion", New Object() {idAplicacion})(0), String)
        End Function

    End Class

End Namespace
