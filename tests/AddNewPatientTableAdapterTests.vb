''' <summary>
''' Runs the patient table adapter against a live NursesDB database shared by the NursesDB test
''' collection, whose classes never run in parallel. Rows persist between tests, so each test uses
''' its own card numbers. Update and Delete take every original column value, and a change lands
''' only while those originals still match the stored row.
''' </summary>
<Collection("NursesDB")>
Public Class AddNewPatientTableAdapterTests
    ''' <summary>
    ''' The 120 milliseconds let the Fill test show that _Date comes back with its sub-second part
    ''' intact.
    ''' </summary>
    Private Shared ReadOnly Admitted As New Date(2026, 12, 1, 9, 30, 15, 120)
    Private ReadOnly adapter As New AddNewPatientTableAdapter()

    ''' <summary>
    ''' Sets every required column to fixed values and leaves the optional ones Nothing; telephone
    ''' defaults to a number, and passing Nothing stores a null. Returns the affected-row count.
    ''' </summary>
    Private Function InsertPatient(card As String, Optional telephone As Long? = 8031234567) As Integer
        Return adapter.Insert(card, "Ada Obi", "Lagos", "Female", "Christian", "Single", telephone, "Teacher", Nothing,
                              "12 Marina Road", Nothing, Nothing, Nothing, Admitted, "2026-11-30")
    End Function

    <Fact>
    Public Sub FillAndGetDataReturnThePatientsPutIn()
        InsertPatient("P-4001")
        InsertPatient("P-4002", Nothing)
        Dim data As New NursesDBDataSet()
        ' Fill returns how many rows it loaded, which includes rows left by earlier tests.
        Assert.Equal(adapter.GetData().Count, adapter.Fill(data.AddNewPatient))

        Dim row = data.AddNewPatient.FindByCardNumber("P-4001")
        Assert.Equal("Ada Obi", row.FullName)
        ' The stored value comes back padded with spaces to 20 characters, so "Lagos" reads as its
        ' 5 letters plus 15 spaces.
        Assert.Equal("Lagos".PadRight(20), row.StateofOrigin)
        Assert.Equal(8031234567, row.TelephoneNo)
        Assert.Equal(Admitted, row._Date)
        Assert.True(row.IsOccupationAddressNull())
        Assert.True(data.AddNewPatient.FindByCardNumber("P-4002").IsTelephoneNoNull())
        Assert.Equal(DataRowState.Unchanged, row.RowState)
    End Sub

    <Fact>
    Public Sub InsertAndUpdateOfAnAddedRowRegisterAPatient()
        Assert.Equal(1, InsertPatient("P-5001"))
        Dim data As New NursesDBDataSet()
        Dim row = data.AddNewPatient.AddAddNewPatientRow("P-5002", "Bola Ade", "Oyo", "Male", "Muslim", "Married", 8020000000, "Trader",
                                                         "Market Street", "3 Ring Road", "bola@example.com", "Kemi Ade", "3 Ring Road", Admitted, "2026-12-01")
        Assert.Equal(1, adapter.Update(data))
        Assert.Equal(DataRowState.Unchanged, row.RowState)
        ' Update reads the inserted row back into the DataRow, so it now holds the padded value.
        Assert.Equal("Oyo".PadRight(20), row.StateofOrigin)
        Assert.Equal("bola@example.com", adapter.GetData().FindByCardNumber("P-5002").EmailAddress)

        ' Reinserting an existing card number fails on the server with SQL Server's duplicate-key
        ' error 2627.
        Assert.Equal(2627, Assert.Throws(Of SqlException)(Function() InsertPatient("P-5001")).Number)
        Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert("P-5003", Nothing, "Oyo", "Male", "Muslim", "Married", Nothing, "Trader",
                                                                          Nothing, "3 Ring Road", Nothing, Nothing, Nothing, Admitted, "2026-12-01"))
    End Sub

    <Fact>
    Public Sub UpdateEditsAPatientOnlyWhileItsOriginalsHold()
        InsertPatient("P-6001")
        Dim data As New NursesDBDataSet()
        adapter.Fill(data.AddNewPatient)
        Dim row = data.AddNewPatient.FindByCardNumber("P-6001")
        row.FullName = "Ada Obi-Eze"
        row.SetTelephoneNoNull()
        Assert.Equal(1, adapter.Update(row))
        Dim s = adapter.GetData().FindByCardNumber("P-6001")
        Assert.Equal("Ada Obi-Eze", s.FullName)
        Assert.True(s.IsTelephoneNoNull())

        ' This overload takes 14 new values without the card number, then all 15 originals; the
        ' original telephone is Nothing because the previous update cleared it.
        Assert.Equal(1, adapter.Update("Ada Eze", s.StateofOrigin, s.Sex, s.Religion, s.MaritalStatus, 8039999999, s.Occupation, Nothing, s.HomeAddress, Nothing, Nothing, Nothing, s._Date, s.Dateof_Diagnosis,
                                       s.CardNumber, s.FullName, s.StateofOrigin, s.Sex, s.Religion, s.MaritalStatus, Nothing, s.Occupation, Nothing, s.HomeAddress, Nothing, Nothing, Nothing, s._Date, s.Dateof_Diagnosis))
        ' The original FullName is now stale, so no row matches and the direct call returns 0
        ' instead of throwing.
        Assert.Equal(0, adapter.Update("Ada Obi", s.StateofOrigin, s.Sex, s.Religion, s.MaritalStatus, Nothing, s.Occupation, Nothing, s.HomeAddress, Nothing, Nothing, Nothing, s._Date, s.Dateof_Diagnosis,
                                       s.CardNumber, s.FullName, s.StateofOrigin, s.Sex, s.Religion, s.MaritalStatus, Nothing, s.Occupation, Nothing, s.HomeAddress, Nothing, Nothing, Nothing, s._Date, s.Dateof_Diagnosis))
        row.Occupation = "Nurse"
        ' The DataRow still holds the originals from before the direct update, so the row-based
        ' Update matches nothing and throws.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(data.AddNewPatient))

        ' This overload also takes a new card number first, moving the patient from P-6001 to
        ' P-6002.
        Assert.Equal(1, adapter.Update("P-6002", "Ada Eze", s.StateofOrigin, s.Sex, s.Religion, s.MaritalStatus, 8039999999, s.Occupation, Nothing, s.HomeAddress, Nothing, Nothing, Nothing, s._Date, s.Dateof_Diagnosis,
                                       s.CardNumber, "Ada Eze", s.StateofOrigin, s.Sex, s.Religion, s.MaritalStatus, 8039999999, s.Occupation, Nothing, s.HomeAddress, Nothing, Nothing, Nothing, s._Date, s.Dateof_Diagnosis))
        Dim stored = adapter.GetData()
        Assert.Null(stored.FindByCardNumber("P-6001"))
        Assert.Equal(8039999999, stored.FindByCardNumber("P-6002").TelephoneNo)
    End Sub

    <Fact>
    Public Sub DeleteAndUpdateOfADeletedRowRemoveAPatient()
        InsertPatient("P-7001")
        InsertPatient("P-7002", Nothing)
        Dim data = adapter.GetData()
        Dim s = data.FindByCardNumber("P-7001")
        Assert.Equal(1, adapter.Delete(s.CardNumber, s.FullName, s.StateofOrigin, s.Sex, s.Religion, s.MaritalStatus, s.TelephoneNo, s.Occupation,
                                       Nothing, s.HomeAddress, Nothing, Nothing, Nothing, s._Date, s.Dateof_Diagnosis))
        Assert.Equal(0, adapter.Delete(s.CardNumber, s.FullName, s.StateofOrigin, s.Sex, s.Religion, s.MaritalStatus, s.TelephoneNo, s.Occupation,
                                       Nothing, s.HomeAddress, Nothing, Nothing, Nothing, s._Date, s.Dateof_Diagnosis))
        ' Marking the row deleted lets Update send it as a delete; its null telephone has to match
        ' the stored null for the count to be 1.
        data.FindByCardNumber("P-7002").Delete()
        Assert.Equal(1, adapter.Update(data))

        Dim stored = adapter.GetData()
        Assert.Null(stored.FindByCardNumber("P-7001"))
        Assert.Null(stored.FindByCardNumber("P-7002"))
    End Sub
End Class
