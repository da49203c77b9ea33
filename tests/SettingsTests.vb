''' <summary>
''' Checks that each connection-string setting names its expected database or database file.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub ConnectionStringsNameTheirDatabases()
        Assert.Contains("Initial Catalog=enadb2000;", My.Settings.MyConnStr)
        ' Expects the literal |DataDirectory| token in the setting, not an expanded path.
        Assert.Contains("Data Source=|DataDirectory|\template\template.mdb;", My.Settings.templateConnectionString)
    End Sub

End Class
