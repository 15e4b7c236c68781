Imports System.Web

Public Class DataContextAdapter

    ''' <summary>
    ''' The session holds a single context; asking for another bank reuses it and only repoints its
    ''' connection.
    ''' </summary>
    Public Shared Function GetInstance(Optional banque As String = "LANVITOR") As DataContext
        If SessionAdapter.GetDataContext() Is Nothing Then
            SessionAdapter.SetDataContext(New DataContext())
        End If
        Dim poDataCtx As DataContext
        poDataCtx = SessionAdapter.GetDataContext()
        ' Assigning banque swaps the connection string, so the context follows the last bank
        ' requested.
        If banque <> poDataCtx.banque Then
            poDataCtx.banque = banque
        End If
        Return poDataCtx
    End Function

End Class
