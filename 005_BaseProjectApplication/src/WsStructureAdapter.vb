Imports System.Web

Public Class WsStructureAdapter

    Private Const SESSION_NAME As String = "WSSTRUCTURE"

    Public Shared Function GetInstance(Optional ByVal banque As String = "LANVITOR") As Object
        Dim dict As New Dictionary(Of String, Object)
        ' Both clients are built once per session and cached by bank key, so only "BS" and "LANVITOR"
        ' resolve; any other key throws KeyNotFoundException.
        If SessionAdapter.GetWsStructure() Is Nothing Then
            Dim wsClientBS As New BaseProjectApplication.WsStructureBS.WSStructureBS
            ' Service calls run under the process's default credentials.
            wsClientBS.Credentials = System.Net.CredentialCache.DefaultCredentials

            Dim wsClientLANVITOR As New BaseProjectApplication.WsStructureLANVITOR.WSStructure
            wsClientLANVITOR.Credentials = System.Net.CredentialCache.DefaultCredentials

            dict.Add("BS", wsClientBS)
            dict.Add("LANVITOR", wsClientLANVITOR)

            SessionAdapter.SetWsStructure(dict)
        End If

        dict = SessionAdapter.GetWsStructure
        Return dict.Item(banque)
    End Function


End Class
