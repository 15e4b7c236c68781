Imports System.Web

Public Class DataContextAdapter

    ''' <summary>
    ''' Each request holds a single context; asking for another bank replaces it with a new context
    ''' for that bank.
    ''' </summary>
    Public Shared Function GetInstance(Optional banque As String = "LANVITOR") As DataContext
        If SessionAdapter.GetDataContext() Is Nothing Then
            SessionAdapter.SetDataContext(New DataContext())
        End If
        Dim poDataCtx As DataContext
        poDataCtx = SessionAdapter.GetDataContext()
        ' Another bank gets a new context, so no entity tracked for the previous bank is returned.
        If banque <> poDataCtx.banque Then
            poDataCtx = New DataContext()
            poDataCtx.banque = banque
            SessionAdapter.SetDataContext(poDataCtx)
        End If
        Return poDataCtx
    End Function

End Class
