Imports System.Web

Public Class Global_asax
    Inherits System.Web.HttpApplication

    ''' <summary>
    ''' Signs the user in from his Windows logon "DOMAIN\MNEMO": the domain is his bank.
    ''' </summary>
    Sub Session_Start(ByVal sender As Object, ByVal e As EventArgs)
        Dim logon() As String = Request.ServerVariables("LOGON_USER").Split("\"c)
        Dim mnemo As String = logon(logon.Length - 1)
        Dim banque As String = "LANVITOR"
        If logon.Length > 1 Then
            banque = logon(0)
        End If

        SessionAdapter.SetBanque(banque)
        If UserAdapter.CreateInstance(mnemo, banque).LoadStructure(banque) Then
            SessionAdapter.SetMnemonique(mnemo)
        Else
            Response.Redirect("connectionError.aspx")
        End If
    End Sub

End Class
