''' <summary>
''' Starts the SQL Server stand-in from stubs/ with a fresh database, on the port of the NursesDB
''' connection string that the test config file sets, and stops it after the tests.
''' </summary>
Public Class StandInFixture
    Implements IDisposable

    Private ReadOnly server As Process
    Private ReadOnly databaseFile As String = Path.Combine(Path.GetTempPath(), "NursesDB-" & Guid.NewGuid().ToString("N") & ".sqlite")

    Public Sub New()
        Dim port = New SqlConnectionStringBuilder(My.MySettings.Default.NursesDBConnectionString).DataSource.Split(","c)(1)
        Dim root = AppContext.BaseDirectory
        Do Until File.Exists(Path.Combine(root, "stubs", "sqlserver_standin.py"))
            root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Dim start As New ProcessStartInfo("python3") With {.RedirectStandardOutput = True}
        start.ArgumentList.Add(Path.Combine(root, "stubs", "sqlserver_standin.py"))
        start.ArgumentList.Add(port)
        start.ArgumentList.Add(databaseFile)
        server = Process.Start(start)
        If server.StandardOutput.ReadLine() Is Nothing Then Throw New InvalidOperationException("The SQL Server stand-in did not start.")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        server.WaitForExit()
        SqlConnection.ClearAllPools()
        File.Delete(databaseFile)
    End Sub
End Class

<CollectionDefinition("NursesDB")>
Public Class NursesDBCollection
    Implements ICollectionFixture(Of StandInFixture)
End Class
