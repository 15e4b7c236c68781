' Creates the session's User and reads it back through SessionAdapter, which keeps it in session
' state; CreateInstance replaces any user already stored.
Imports System.Web

Public Class UserAdapter

    Private Const SESSION_NAME As String = "USER"

    Public Shared Function GetInstance() As User
        Return SessionAdapter.GetUser()
    End Function

    Public Shared Function CreateInstance(ByVal mnemo As String, banque As String) As User
        Dim user As New User(mnemo, banque)
        SessionAdapter.SetUser(user)
        Return user
    End Function

    Public Shared Function SetInstance() As User
        Return SessionAdapter.GetUser()
    End Function

End Class
