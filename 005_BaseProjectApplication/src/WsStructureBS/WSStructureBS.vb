Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WsStructureBS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WSStructureBSSoap", [Namespace]:="http://www.LANVITOR.com/services/salutations.htm")>  _
    Partial Public Class WSStructureBS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Sub New()
            ' Lets SoapHttpClientProtocol set up its defaults first; this constructor changes only
            ' Url, so timeout, credentials and proxy keep the base values.
            MyBase.New
            ' The host address comes from an application settings entry, so the proxy can point at
            ' another server through a settings change alone; the method attributes fix only the
            ' SOAP action and namespaces.
            Me.Url = Global.BaseProjectApplication.My.MySettings.Default.BaseProjectApplication_fr_garbero_daldania_e_tools2_WSStructureBS
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.LANVITOR.com/services/salutations.htm/ChargeCollaborateur", RequestNamespace:="http://www.LANVITOR.com/services/salutations.htm", ResponseNamespace:="http://www.LANVITOR.com/services/salutations.htm", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChargeCollaborateur(ByVal pMnemo As String) As Collaborateur
            ' Blocks until the reply is read; pMnemo is sent as the single child of the wrapped
            ' request element, and a SOAP fault surfaces here as SoapException.
            Dim results() As Object = Me.Invoke("ChargeCollaborateur", New Object() {pMnemo})
            ' Element 0 of the deserialized reply is the return value; the service in this
            ' document answers an unknown mnemonic with pErreur filled, not with a fault.
            Return CType(results(0),Collaborateur)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.LANVITOR.com/services/salutations.htm/ChargeUra", RequestNamespace:="http://www.LANVITOR.com/services/salutations.htm", ResponseNamespace:="http://www.LANVITOR.com/services/salutations.htm", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChargeUra(ByVal pUra As String) As Ura
            ' Same synchronous round trip as ChargeCollaborateur, with pUra as the only parameter;
            ' an HTTP or network failure propagates as WebException.
            Dim results() As Object = Me.Invoke("ChargeUra", New Object() {pUra})
            Return CType(results(0),Ura)
        End Function
    End Class
End Namespace
