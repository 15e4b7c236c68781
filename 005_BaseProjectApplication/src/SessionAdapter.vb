Imports System.Web
Imports System.Web.HttpContext
Imports System.Web.SessionState.HttpSessionState

Public Class SessionAdapter

    Private Const BanqueName As String = "BANQUE"
    ''' <summary>
    ''' Session keys are case-insensitive, so ModelPage's "Mnemo" and "BANQUE" reach these same
    ''' entries.
    ''' </summary>
    Private Const MnemoName As String = "MNEMO"
    Private Const DataContextName As String = "DATACONTEXT"
    Private Const WsStructureName As String = "WSSTRUCTURE"
    Private Const UserName As String = "USER"

    ''' <summary>
    ''' A session counts as timed out whenever the mnemonic is missing, even if bank or user are
    ''' still stored.
    ''' </summary>
    Public Shared ReadOnly Property TimedOut() As Boolean
        Get
            If Current.Session(SessionAdapter.MnemoName) Is Nothing Then
                Return True
            End If
            Return False
        End Get
    End Property

    Public Shared Function GetBanque() As String
        Return CStr(Current.Session(SessionAdapter.BanqueName))
    End Function

    Public Shared Sub SetBanque(ByVal banque As String)
        HttpContext.Current.Session(SessionAdapter.BanqueName) = banque
    End Sub

    Public Shared Function GetMnemonique() As String
        Return CStr(Current.Session(SessionAdapter.MnemoName))
    End Function

    Public Shared Sub SetMnemonique(ByVal mnemo As String)
        HttpContext.Current.Session(SessionAdapter.MnemoName) = mnemo
    End Sub

    Public Shared Function GetDataContext() As DataContext
        ' The context is kept for the current request only, so no later request reads entities
        ' it tracked. Returns Nothing when nothing is stored; a value of another type under this
        ' key throws InvalidCastException.
        Return DirectCast(Current.Items(DataContextName), DataContext)
    End Function

    Public Shared Sub SetDataContext(ByVal dataCtx As DataContext)
        Current.Items(DataContextName) = dataCtx
    End Sub

    'Dictionary des wsStrcture
    Public Shared Function GetWsStructure() As Dictionary(Of String, Object)
        ' Returns Nothing until SetWsStructure has run; the conversion from Object is implicit.
        Return Current.Session.Item(WsStructureName)
    End Function

    Public Shared Sub SetWsStructure(ByVal wsStructure As Dictionary(Of String, Object))
        Current.Session.Item(WsStructureName) = wsStructure
    End Sub

    Public Shared Function GetUser() As User
        Return DirectCast(Current.Session(UserName), User)
    End Function

    Public Shared Sub SetUser(ByVal user As User)
        Current.Session(UserName) = user
    End Sub

End Class
