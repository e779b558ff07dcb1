''' <summary>
''' Pins the three connection strings on My.MySettings.Default: NursesDB points at a SQL login on a
''' non-default localhost port, while Admin and AnteAdministrator use integrated security on the
''' local server.
''' </summary>
Public Class MySettingsTests
    <Fact>
    Public Sub ConnectionStringsComeFromTheConfigFileOrTheirDefaults()
        Dim settings = My.MySettings.Default
        Assert.Equal("Data Source=localhost,14331;Initial Catalog=NursesDB;User ID=nurse;Password=nurse", settings.NursesDBConnectionString)
        Assert.Equal("Data Source=localhost;Initial Catalog=Admin;Integrated Security=True", settings.AdminConnectionString)
        Assert.Equal("Data Source=localhost;Initial Catalog=AnteAdministrator;Integrated Security=True", settings.AnteAdministratorConnectionString)
    End Sub
End Class
