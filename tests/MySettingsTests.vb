''' <summary>
''' Checks that the shared default settings instance returns both connection strings with their
''' exact expected text.
''' </summary>
Public Class MySettingsTests
    <Fact>
    Public Sub DefaultGivesBothConnectionStrings()
        Assert.Equal("Data Source=.;Initial Catalog=enadb2000;Persist Security Info=True;User ID=sa;Password=<PASSWORD>", Global.My.MySettings.Default.MyConnStr)
        ' The expected value keeps the |DataDirectory| token as is, so the setting is compared
        ' unexpanded.
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\template\template.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<PASSWORD>", Global.My.MySettings.Default.templateConnectionString)
    End Sub
End Class
