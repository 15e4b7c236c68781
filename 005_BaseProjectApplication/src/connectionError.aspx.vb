' Page shown after a connection failure, titled with the application's short and long names in
' upper case, with a button that redirects the browser to default.aspx.
Imports System.Web.UI.WebControls

Partial Public Class connectionError
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Title = "Erreur de connexion - " + My.Settings.App_ShortName.ToUpper
        lbl_TITLE.Text = My.Settings.App_LongName.ToUpper
    End Sub

    Protected Sub btn_ACCUEIL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_ACCUEIL.Click
        Response.Redirect("default.aspx")
    End Sub
End Class
