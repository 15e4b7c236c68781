' Stand-in for the banks' structure web services, LANVITOR's WSStructure (wsstructure.asmx) and BS's
' WSStructureBS (wsstructurebs.asmx), which can't be had here. It answers only the two calls that the
' application makes, ChargeCollaborateur and ChargeUra, in the namespace and message shape of the
' application's SOAP clients, from its bank's data file beside it (LANVITOR.xml, BS.xml).
Imports System.Web.Hosting
Imports System.Web.Services
Imports System.Xml.Serialization

Public Module Salutations
    Public Const Ns As String = "http://www.LANVITOR.com/services/salutations.htm"
End Module

<XmlType([Namespace]:=Ns)>
Public Class Collaborateur
    Public pErreur As String
    Public pMnemo As String
    Public pUra As String
    Public pNbAffectations As String
End Class

<XmlType([Namespace]:=Ns)>
Public Class Ura
    Public pErreur As String
    Public pUra As String
End Class

''' <summary>A bank's data file: its collaborators and its units.</summary>
<XmlRoot([Namespace]:=Ns), XmlType([Namespace]:=Ns)>
Public Class Banque
    <XmlElement()> Public Collaborateur As Collaborateur()
    <XmlElement()> Public Ura As Ura()
End Class

<WebService([Namespace]:=Ns)>
Public Class WSStructure
    Inherits WebService

    Protected banque As String = "LANVITOR"

    Private Function Load() As Banque
        Using file = IO.File.OpenRead(HostingEnvironment.MapPath("~/" & banque & ".xml"))
            Return CType(New XmlSerializer(GetType(Banque)).Deserialize(file), Banque)
        End Using
    End Function

    <WebMethod()>
    Public Function ChargeCollaborateur(ByVal pMnemo As String) As Collaborateur
        Dim found = Array.Find(Load().Collaborateur, Function(c) c.pMnemo = pMnemo)
        Return If(found, New Collaborateur With {.pErreur = "Collaborateur inconnu : " & pMnemo})
    End Function

    <WebMethod()>
    Public Function ChargeUra(ByVal pUra As String) As Ura
        Dim found = Array.Find(Load().Ura, Function(u) u.pUra = pUra)
        Return If(found, New Ura With {.pErreur = "URA inconnue : " & pUra})
    End Function
End Class

<WebService([Namespace]:=Ns)>
Public Class WSStructureBS
    Inherits WSStructure

    Public Sub New()
        banque = "BS"
    End Sub
End Class
