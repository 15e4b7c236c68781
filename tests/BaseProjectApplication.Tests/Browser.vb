Imports System.IO
Imports System.Net
Imports System.Text

''' <summary>
''' One user's browser against the application that host/test.sh starts at http://127.0.0.1:8080/:
''' it signs in as logon "DOMAIN\MNEMO" (stubs/users.htpasswd), keeps the session cookie and does not
''' follow redirects.
''' </summary>
Public Class Browser
    Private ReadOnly cookies As New CookieContainer()
    Private ReadOnly logon As String

    Public Sub New(logon As String)
        Me.logon = logon
    End Sub

    Public Function Send(path As String, Optional form As String = Nothing) As (Status As HttpStatusCode, Location As String, Body As String)
        Dim request = CType(WebRequest.Create("http://127.0.0.1:8080/" & path), HttpWebRequest)
        request.CookieContainer = cookies
        request.AllowAutoRedirect = False
        request.Headers("Authorization") = "Basic " & Convert.ToBase64String(Encoding.ASCII.GetBytes(logon & ":password"))
        If form IsNot Nothing Then
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            Dim data = Encoding.ASCII.GetBytes(form)
            request.GetRequestStream().Write(data, 0, data.Length)
        End If
        Dim response As HttpWebResponse
        Try
            response = CType(request.GetResponse(), HttpWebResponse)
        Catch ex As WebException When ex.Response IsNot Nothing
            response = CType(ex.Response, HttpWebResponse)
        End Try
        Using response
            Using reader As New StreamReader(response.GetResponseStream())
                Return (response.StatusCode, response.Headers("Location"), reader.ReadToEnd())
            End Using
        End Using
    End Function

    ''' <summary>The value of a page's hidden field, URL-encoded for a form post.</summary>
    Public Shared Function Field(body As String, name As String) As String
        Dim match = RegularExpressions.Regex.Match(body, "id=""" & name & """ value=""([^""]*)""")
        Return Uri.EscapeDataString(match.Groups(1).Value)
    End Function
End Class
