''' <summary>
''' Checks the typed NursesDBDataSet in memory with no database. The patient table is keyed by
''' CardNumber, rejects duplicate keys and missing required values, and exposes optional columns
''' through Is...Null checks; the login table keeps logintime optional. The last test shows that
''' both an XML round trip and Copy keep rows, nulls, the date and the key constraint.
''' </summary>
Public Class NursesDBDataSetTests
    Private Shared ReadOnly Admitted As New Date(2026, 12, 1, 9, 30, 0)

    ''' <summary>
    ''' Fills every column, optional ones included, so its rows have an email address unless it is
    ''' cleared afterwards.
    ''' </summary>
    Private Shared Function AddPatient(table As NursesDBDataSet.AddNewPatientDataTable, card As String) As NursesDBDataSet.AddNewPatientRow
        Return table.AddAddNewPatientRow(card, "Ada Obi", "Lagos", "Female", "Christian", "Single", 8031234567, "Teacher", "Broad Street",
                                         "12 Marina Road", "ada@example.com", "Obi Eze", "12 Marina Road", Admitted, "2026-11-30")
    End Function

    <Fact>
    Public Sub PatientRegisterKeepsItsRules()
        Dim data As New NursesDBDataSet()
        AddPatient(data.AddNewPatient, "P-1")
        ' Only required columns are set below; telephone, email and the other optional columns
        ' stay null.
        Dim row = data.AddNewPatient.NewAddNewPatientRow()
        row.CardNumber = "P-2"
        row.FullName = "Bola Ade"
        row.StateofOrigin = "Oyo"
        row.Sex = "Male"
        row.Religion = "Muslim"
        row.MaritalStatus = "Married"
        row.Occupation = "Trader"
        row.HomeAddress = "3 Ring Road"
        row._Date = Admitted
        row.Dateof_Diagnosis = "2026-12-01"
        data.AddNewPatient.AddAddNewPatientRow(row)
        Assert.Equal("Ada Obi", data.AddNewPatient.FindByCardNumber("P-1").FullName)
        Assert.Same(row, data.AddNewPatient.FindByCardNumber("P-2"))
        Assert.Null(data.AddNewPatient.FindByCardNumber("P-3"))
        Assert.True(row.IsTelephoneNoNull())
        ' Reading a null typed column throws, so callers test IsTelephoneNoNull first.
        Assert.Throws(Of StrongTypingException)(Function() row.TelephoneNo)
        Assert.False(data.AddNewPatient.FindByCardNumber("P-1").IsEmailAddressNull())

        ' A second P-1 breaks the CardNumber key.
        Assert.Throws(Of ConstraintException)(Function() AddPatient(data.AddNewPatient, "P-1"))
        Dim incomplete = data.AddNewPatient.NewAddNewPatientRow()
        incomplete.CardNumber = "P-4"
        ' With only CardNumber set, adding fails because the required columns refuse null.
        Assert.Throws(Of NoNullAllowedException)(Sub() data.AddNewPatient.AddAddNewPatientRow(incomplete))
        Assert.Throws(Of ArgumentException)(Sub() row.Sex = "Unknown!")

        ' Removing takes the row out of the table entirely rather than marking it deleted, so only
        ' P-1 remains.
        data.AddNewPatient.RemoveAddNewPatientRow(row)
        Assert.Null(data.AddNewPatient.FindByCardNumber("P-2"))
        Assert.Equal(1, data.AddNewPatient.Count)
    End Sub

    <Fact>
    Public Sub NurseLoginsKeepAnOptionalLoginTime()
        Dim data As New NursesDBDataSet()
        Dim timed = data.NLogin.AddNLoginRow(7, "grace", "secret", Admitted)
        Dim untimed = data.NLogin.NewNLoginRow()
        untimed.NurseID = 8
        untimed.Nusename = "joy"
        untimed.Npassword = "hidden"
        data.NLogin.AddNLoginRow(untimed)

        Assert.Equal(2, data.NLogin.Count)
        Assert.Equal(7, data.NLogin(0).NurseID)
        Assert.Equal(Admitted, timed.logintime)
        Assert.True(untimed.IslogintimeNull())
        Assert.Throws(Of StrongTypingException)(Function() untimed.logintime)
        ' An empty row fails because it lacks the values the untimed row set.
        Assert.Throws(Of NoNullAllowedException)(Sub() data.NLogin.AddNLoginRow(data.NLogin.NewNLoginRow()))
    End Sub

    <Fact>
    Public Sub DataSetTravelsThroughXmlAndCopy()
        Dim data As New NursesDBDataSet()
        AddPatient(data.AddNewPatient, "P-1")
        AddPatient(data.AddNewPatient, "P-2").SetEmailAddressNull()
        data.NLogin.AddNLoginRow(7, "grace", "secret", Admitted)

        Dim serializer As New XmlSerializer(GetType(NursesDBDataSet))
        Dim xml As New StringWriter()
        serializer.Serialize(xml, data)
        Dim travelled = CType(serializer.Deserialize(New StringReader(xml.ToString())), NursesDBDataSet)

        ' Runs the same checks on the XML round trip and on a Copy.
        For Each copy In {travelled, CType(data.Copy(), NursesDBDataSet)}
            Assert.Equal(2, copy.AddNewPatient.Count)
            Assert.Equal(Admitted, copy.AddNewPatient.FindByCardNumber("P-1")._Date)
            Assert.True(copy.AddNewPatient.FindByCardNumber("P-2").IsEmailAddressNull())
            Assert.Equal("grace", copy.NLogin(0).Nusename)
            Assert.Throws(Of ConstraintException)(Function() AddPatient(copy.AddNewPatient, "P-1"))
        Next
    End Sub
End Class
