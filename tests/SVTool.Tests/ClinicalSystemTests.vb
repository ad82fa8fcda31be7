Imports Xunit
Imports JaltaDor
Imports Npgsql

''' <summary>
''' Data entry into the clinical system: sGpass.SubmitReadCode against the clinical system's
''' stand-in, which keeps its records in the reporting database stand-in (NEWGPASS_DB).
''' </summary>
Public Class ClinicalSystemTests

    Private Shared Function ReadCodeRows(ByVal patientKey As String, ByVal readCode As String) As DataTable
        Dim connectionString As String = Environment.GetEnvironmentVariable("NEWGPASS_DB")
        If String.IsNullOrEmpty(connectionString) Then connectionString = "Host=localhost;Port=5433;Database=svreports;Username=postgres"
        Dim rows As New DataTable
        Using connection As New NpgsqlConnection(connectionString)
            Using query As New NpgsqlCommand("SELECT ""Extension"", ""StartDate"" FROM dbo.""xv_ReadCodeEvent"" WHERE ""PatientKey"" = $1 AND ""ReadCode"" = $2 ORDER BY ""ReadCodeEventKey""", connection)
                query.Parameters.Add(New NpgsqlParameter With {.Value = patientKey})
                query.Parameters.Add(New NpgsqlParameter With {.Value = readCode})
                Using adapter As New NpgsqlDataAdapter(query)
                    adapter.Fill(rows)
                End Using
            End Using
        End Using
        Return rows
    End Function

    <Fact>
    Public Sub SubmitReadCodeWritesTheCodeToTheFoundPatient()
        ' Alcohol Users' completion code, for P009 PATERSON, who is on no service: the audits that
        ' other tests run on the same database stay as the sample has them.
        Dim before As Integer = ReadCodeRows("P009", "9k12.").Rows.Count
        Dim result As Integer = New sGpass().SubmitReadCode("PATERSON", "EWAN", New Date(1990, 2, 14), "1402907788", "9k12.", "YanOX", "Complete Alcohol Users Enhanced Service", New Date(2026, 11, 20))

        Assert.Equal(0, result)
        Dim rows As DataTable = ReadCodeRows("P009", "9k12.")
        Assert.Equal(before + 1, rows.Rows.Count)
        Assert.Equal("YanOX", rows.Rows(rows.Rows.Count - 1)("Extension"))
        Assert.Equal(New Date(2026, 11, 20), rows.Rows(rows.Rows.Count - 1)("StartDate"))
    End Sub

    <Fact>
    Public Sub SubmitReadCodeRefusesAnUnknownPatientAndALockedRecord()
        Dim before As Integer = ReadCodeRows("P001", "9k12.").Rows.Count
        ' 1: nobody of that name, date of birth and CHI number.
        Assert.Equal(1, New sGpass().SubmitReadCode("NOBODY", "JAMES", New Date(1958, 3, 15), "1503581234", "9k12.", "YanOX", "", New Date(2026, 11, 20)))
        ' 2: P001 MACLEOD is found, but his record is open elsewhere.
        Environment.SetEnvironmentVariable("NEWGPASS_LOCKED", "P001")
        Try
            Assert.Equal(2, New sGpass().SubmitReadCode("MACLEOD", "JAMES", New Date(1958, 3, 15), "1503581234", "9k12.", "YanOX", "", New Date(2026, 11, 20)))
        Finally
            Environment.SetEnvironmentVariable("NEWGPASS_LOCKED", Nothing)
        End Try
        Assert.Equal(before, ReadCodeRows("P001", "9k12.").Rows.Count)
    End Sub
End Class
