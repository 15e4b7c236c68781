Imports System.Web.UI
Imports System.Web

Public Class ModelPage
    Inherits System.Web.UI.Page

    Public banque As String
    Public dataCtx As DataContext

    ''' <summary>
    ''' Runs at PreInit, before derived pages' Load handlers, so subclasses find dataCtx set.
    ''' </summary>
    Private Sub Page_PreInit(ByVal sender As Object, _
                            ByVal e As EventArgs) _
                            Handles Me.PreInit

        If Not Session("Mnemo") Is Nothing Then
            ' Mnemo only signals a live session; the context is looked up by the BANQUE session
            ' value.
            dataCtx = DataContextAdapter.GetInstance(Session("BANQUE"))
        Else
            'Session Expired
            Response.Redirect("connectionExpired.aspx")
        End If

        ' Cleared on each request that passes the session check.
        Session("JAVASCRIPT") = ""
    End Sub

End Class
