Imports System.Net
Imports Xunit

Public Class SignInTests

    <Theory>
    <InlineData("BS\MNEMO1")>
    <InlineData("LANVITOR\LNV001")>
    <InlineData("LNV002")>
    Public Sub AKnownUserSignsInAndGetsTheHomePage(logon As String)
        ' Each logon, whether or not it has a domain prefix, must get the home page directly with
        ' 200, not a redirect.
        Dim home = New Browser(logon).Send("default.aspx")
        Assert.Equal(HttpStatusCode.OK, home.Status)
        Assert.Contains("<h1>Base Project Application</h1>", home.Body)
    End Sub

    ''' <summary>An unknown mnemonic, a collaborator whose unit is unknown, a user under another bank's domain.</summary>
    <Theory>
    <InlineData("LANVITOR\INCONNU")>
    <InlineData("BS\MNEMO9")>
    <InlineData("BS\LNV001")>
    Public Sub AFailedSignInLandsOnConnectionErrorAndLeavesTheSessionExpired(logon As String)
        Dim browser As New Browser(logon)
        Dim home = browser.Send("default.aspx")
        ' The first request fails the sign-in and is redirected to connectionError.aspx.
        Assert.Equal(HttpStatusCode.Found, home.Status)
        Assert.EndsWith("/connectionError.aspx", home.Location)

        ' Repeating the request on the same Browser now redirects to connectionExpired.aspx
        ' instead, which is how the test sees the session left expired.
        Dim again = browser.Send("default.aspx")
        Assert.Equal(HttpStatusCode.Found, again.Status)
        Assert.EndsWith("/connectionExpired.aspx", again.Location)
    End Sub

End Class
