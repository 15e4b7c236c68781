' Holds a user's mnemonic and bank and loads their collaborator record and unit from a bank's
' structure web service. LoadStructure gets the client, loads the collaborator first and then the
' unit named by its pUra. The service client, collab and ura are typed Object, so calls on their
' members are resolved at run time.
Imports System
Imports System.Data.sqlClient
Imports System.Web

Public Class User
    Property mnemo() As String
    Property banque() As String
    Property collab() As Object
    Property ura() As Object
    Property multiUra() As Boolean = False

    Public Sub New(ByVal pMnemo As String, ByVal pBanque As String)
        mnemo = pMnemo
        banque = pBanque
    End Sub

    Public Function LoadStructure(ByVal banque As String) As Boolean
        Dim ws As Object = WsStructureAdapter.GetInstance(banque)
        If Me.loadCollab(ws) = True Then
            If Me.loadUra(ws, Me.collab.pUra) Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    Private Function loadCollab(byVal banque As String) As Boolean
        Dim ws As Object = WsStructureAdapter.GetInstance(banque)
        return loadCollab(ws)
    End function

    Private Function loadCollab(byref ws As Object) As Boolean
        collab = ws.ChargeCollaborateur(Me.mnemo)
        ' Any non-empty pErreur from the service counts as a failure, and collab keeps the
        ' returned object either way.
        If (collab.pErreur <> "") Then
            Return False
        Else
            ' multiUra becomes True when the collaborator has at least one assignment:
            ' pNbAffectations = 2 gives True, while 0 gives False.
            If (collab.pNbAffectations = 0) Then
                multiUra = False
            Else
                multiUra = True
            End If
            Return True
        End If
    End Function

    Public Function loadUra(byVal banque As String,byVal ura as string) As Boolean
        Dim ws As Object = WsStructureAdapter.GetInstance(banque)
        Return loadUra(ws, ura)
    End function

    Public Function loadUra(ws As Object, ByVal pUra As String) As Boolean
        ura = ws.ChargeUra(pUra)
        If ura.pErreur <> "" Then
            Return False
        Else
            Return True
        End If
    End Function
End Class
