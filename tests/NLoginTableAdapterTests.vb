''' <summary>
''' Runs the nurse-login table adapter against the shared NursesDB database, giving each test its
''' own NurseID values because rows persist between tests. It checks that logintime keeps its
''' milliseconds and that a missing time is stored as null, whether the row comes through Insert or
''' through Update of added rows.
''' </summary>
<Collection("NursesDB")>
Public Class NLoginTableAdapterTests
    Private Shared ReadOnly LoggedIn As New Date(2026, 12, 15, 7, 45, 30, 500)
    Private ReadOnly adapter As New NLoginTableAdapter()

    <Fact>
    Public Sub FillAndGetDataReturnTheLogins()
        adapter.Insert(801, "grace", "pw801", LoggedIn)
        Dim data As New NursesDBDataSet()
        ' Fill returns how many rows it loaded, which includes logins left by other tests.
        Assert.Equal(adapter.GetData().Count, adapter.Fill(data.NLogin))
        Dim row = data.NLogin.Single(Function(r) r.NurseID = 801)
        Assert.Equal("grace", row.Nusename)
        Assert.Equal("pw801", row.Npassword)
        Assert.Equal(LoggedIn, row.logintime)
    End Sub

    <Fact>
    Public Sub InsertAndUpdateRecordLoginsWithAndWithoutATime()
        Assert.Equal(1, adapter.Insert(901, "joy", "pw901", LoggedIn))
        Assert.Equal(1, adapter.Insert(902, "joy", "pw902", Nothing))
        Dim data As New NursesDBDataSet()
        data.NLogin.AddNLoginRow(903, "ruth", "pw903", LoggedIn)
        ' logintime is never set on this row, so it goes to the database as null.
        Dim untimed = data.NLogin.NewNLoginRow()
        untimed.NurseID = 904
        untimed.Nusename = "ruth"
        untimed.Npassword = "pw904"
        data.NLogin.AddNLoginRow(untimed)
        Assert.Equal(2, adapter.Update(data))

        Dim stored = adapter.GetData()
        Assert.Equal(LoggedIn, stored.Single(Function(r) r.NurseID = 901).logintime)
        Assert.True(stored.Single(Function(r) r.NurseID = 902).IslogintimeNull())
        Assert.Equal(LoggedIn, stored.Single(Function(r) r.NurseID = 903).logintime)
        Assert.True(stored.Single(Function(r) r.NurseID = 904).IslogintimeNull())
        Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(905, Nothing, "pw905", Nothing))
    End Sub
End Class
