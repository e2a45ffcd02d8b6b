Imports Xunit

''' <summary>
''' Checks each setting read through My.MySettings.Default against one exact expected string.
''' </summary>
Public Class MySettingsTests
    <Fact>
    Public Sub MyConnStrComesFromConfig()
        Assert.Equal("Data Source=testserver;Initial Catalog=testdb", Global.My.MySettings.Default.MyConnStr)
    End Sub

    <Fact>
    Public Sub TemplateConnectionStringFallsBackToDefault()
        ' Assert.Equal compares the whole string, so changing any key, its order, case or spacing
        ' fails the test.
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\template\template.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<password>", Global.My.MySettings.Default.templateConnectionString)
    End Sub
End Class
