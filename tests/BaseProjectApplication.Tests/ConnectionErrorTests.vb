Imports System.Net
Imports Xunit

Public Class ConnectionErrorTests

    <Fact>
    Public Sub ConnectionErrorShowsTheApplicationNamesAndItsButtonOpensTheHomePage()
        Dim browser As New Browser("LANVITOR\LNV001")
        Dim page = browser.Send("connectionError.aspx")
        Assert.Equal(HttpStatusCode.OK, page.Status)
        Assert.Matches("<title>\s*Erreur de connexion - LANVITOR\s*</title>", page.Body)
        Assert.Contains(">BASE PROJECT APPLICATION</span>", page.Body)

        ' The postback echoes the __VIEWSTATE and __EVENTVALIDATION values read from the first
        ' response and names btn_ACCUEIL, so ASP.NET handles it as a click on that button.
        Dim posted = browser.Send("connectionError.aspx",
            "__VIEWSTATE=" & Browser.Field(page.Body, "__VIEWSTATE") &
            "&__EVENTVALIDATION=" & Browser.Field(page.Body, "__EVENTVALIDATION") &
            "&btn_ACCUEIL=Accueil")
        ' A 302 Found pointing at /default.aspx means the click redirects to the home page.
        Assert.Equal(HttpStatusCode.Found, posted.Status)
        Assert.Equal("/default.aspx", posted.Location)
    End Sub

End Class
