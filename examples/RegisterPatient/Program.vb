' Registers a patient and records a nurse login in NursesDB, then lists every patient and every login.
' Usage: RegisterPatient CARD_NUMBER "FULL NAME" NURSE_NAME
Module Program
    Sub Main(args As String())
        Dim patients As New AddNewPatientTableAdapter()
        Dim logins As New NLoginTableAdapter()
        Try
            patients.Insert(args(0), args(1), "Lagos", "Female", "Christian", "Single", Nothing, "Teacher", Nothing,
                            "12 Marina Road, Lagos", Nothing, Nothing, Nothing, Date.Today, Date.Today.ToString("yyyy-MM-dd"))
            Console.WriteLine("Registered patient " & args(0))
        Catch ex As SqlException
            Console.WriteLine(ex.Message)
        End Try
        logins.Insert(logins.GetData().Count + 1, args(2), "changeme", Date.Now)

        Console.WriteLine("Patients:")
        For Each patient In patients.GetData()
            Console.WriteLine("  {0}  {1}  registered {2:yyyy-MM-dd}", patient.CardNumber, patient.FullName, patient._Date)
        Next
        Console.WriteLine("Nurse logins:")
        For Each login In logins.GetData()
            Console.WriteLine("  {0}  {1}  {2:yyyy-MM-dd HH:mm:ss}", login.NurseID, login.Nusename, login.logintime)
        Next
    End Sub
End Module
