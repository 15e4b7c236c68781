Imports System.Configuration
Imports Xunit

Public Class DataContextTests

    <Fact>
    Public Sub SettingTheBankRepointsTheConnectionToThatBanksConnectionString()
        Dim dataCtx As New DataContext()
        ' Only banque is set; Connection is then expected to carry the configured
        ' BSConnectionString entry.
        dataCtx.banque = "BS"
        Assert.Equal(ConfigurationManager.ConnectionStrings("BSConnectionString").ConnectionString, dataCtx.Connection.ConnectionString)
    End Sub

End Class
