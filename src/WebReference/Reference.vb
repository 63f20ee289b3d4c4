Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    ''' <summary>
    ''' SOAP client for the second SMS panel's SendSoap binding, at the address of
    ''' My.Settings.mojtame_WebReference_Send. Only the operations the program calls are here:
    ''' GetCredit (send_sms) and SendSimpleSMS2 (sms.sms_send).
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SendSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Send
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Only Url is set, so timeout, credentials and proxy keep SoapHttpClientProtocol's
        ''' defaults.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The endpoint address is read from the application settings whenever an instance is
            ' created.
            Me.Url = My.MySettings.Default.mojtame_WebReference_Send
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendSimpleSMS2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendSimpleSMS2(ByVal username As String, ByVal password As String, ByVal [to] As String, ByVal from As String, ByVal text As String, ByVal isflash As Boolean) As String
            ' Invoke sends the six values in this array order as the wrapped literal request
            ' elements and blocks until the reply arrives. A SOAP fault from the server is raised
            ' as a SoapException, and a transport failure as a WebException. The first returned
            ' value is the server's reply text, and it is passed back unchanged.
            Dim results() As Object = Me.Invoke("SendSimpleSMS2", New Object() {username, password, [to], from, text, isflash})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCredit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCredit(ByVal username As String, ByVal password As String) As Double
            ' Makes the same blocking call with only the account name and password. The first
            ' value of the reply is converted to Double, so the panel's credit comes back as a
            ' number.
            Dim results() As Object = Me.Invoke("GetCredit", New Object() {username, password})
            Return CType(results(0),Double)
        End Function
    End Class
    
End Namespace
