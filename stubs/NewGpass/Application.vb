' A plain stand-in for the clinical system's automation object, which can't be had here: the
' application that CreateObject("newgpass.Application") makes. Its patients are those of the
' reporting database stand-in (stubs/db), and what is saved through it is written there.
Imports System.Runtime.InteropServices
Imports Npgsql

Public Interface IGPASSApplication
    Function PatientsQuery2(ByVal Surname As String, ByVal Forename As String, ByVal CHINumber As Double, ByVal OtherCriterion1 As String, ByVal OtherCriterion2 As String, ByVal OtherCriterion3 As String, ByVal DateOfBirthFrom As Date, ByVal DateOfBirthTo As Date, ByVal OtherCriterion4 As String) As GenericCollection
    Function IsPatientRecordLocked(ByVal PatientKey As String) As Boolean
End Interface

<ProgId("newgpass.Application")>
Public Class Application
    Implements IGPASSApplication

    ''' <summary>
    ''' The patients whose surname and forename (any case), CHI number and date of birth (from, to)
    ''' fit; an empty name, a CHI number of 0 or a date left as Nothing fits every patient. The
    ''' other criteria are ones the program leaves empty: the stand-in does not search by them.
    ''' </summary>
    Public Function PatientsQuery2(ByVal Surname As String, ByVal Forename As String, ByVal CHINumber As Double, ByVal OtherCriterion1 As String, ByVal OtherCriterion2 As String, ByVal OtherCriterion3 As String, ByVal DateOfBirthFrom As Date, ByVal DateOfBirthTo As Date, ByVal OtherCriterion4 As String) As GenericCollection Implements IGPASSApplication.PatientsQuery2
        Dim found As New GenericCollection
        Using connection As NpgsqlConnection = ClinicalDatabase.Open()
            Using query As New NpgsqlCommand("SELECT ""PatientKey"" FROM dbo.""xv_PatientsPlusDeducted"" " &
                    "WHERE ($1 = '' OR upper(""Surname"") = upper($1)) AND ($2 = '' OR upper(""Forename"") = upper($2)) " &
                    "AND ($3 = 0 OR CASE WHEN ""CHINumber"" ~ '^[0-9]+$' THEN ""CHINumber""::numeric END = $3) " &
                    "AND ($4 IS NULL OR ""DateOfBirth""::date >= $4::date) AND ($5 IS NULL OR ""DateOfBirth""::date <= $5::date) " &
                    "ORDER BY ""PatientKey""", connection)
                query.Parameters.Add(New NpgsqlParameter With {.Value = If(Surname, "")})
                query.Parameters.Add(New NpgsqlParameter With {.Value = If(Forename, "")})
                query.Parameters.Add(New NpgsqlParameter With {.Value = CHINumber})
                query.Parameters.Add(ClinicalDatabase.DateParameter(DateOfBirthFrom))
                query.Parameters.Add(ClinicalDatabase.DateParameter(DateOfBirthTo))
                Using reader As NpgsqlDataReader = query.ExecuteReader()
                    While reader.Read()
                        found.Add(New Patient(reader.GetString(0)))
                    End While
                End Using
            End Using
        End Using
        Return found
    End Function

    ''' <summary>
    ''' A record is locked while someone else has it open in the clinical system. Here that is the
    ''' patients whose keys the environment variable NEWGPASS_LOCKED lists, separated by commas.
    ''' </summary>
    Public Function IsPatientRecordLocked(ByVal PatientKey As String) As Boolean Implements IGPASSApplication.IsPatientRecordLocked
        Dim locked As String = If(Environment.GetEnvironmentVariable("NEWGPASS_LOCKED"), "")
        For Each key As String In locked.Split(","c)
            If key.Trim() <> "" AndAlso key.Trim() = PatientKey Then Return True
        Next
        Return False
    End Function
End Class

''' <summary>
''' The clinical system's own database is, here, the reporting database stand-in, so that an
''' audit run after an entry sees it. The environment variable NEWGPASS_DB holds its Npgsql
''' connection string; the default is the stand-in as stubs/db/start.sh starts it.
''' </summary>
Friend Module ClinicalDatabase
    Private Const DefaultConnection As String = "Host=localhost;Port=5433;Database=svreports;Username=postgres"

    Friend Function Open() As NpgsqlConnection
        Dim connectionString As String = Environment.GetEnvironmentVariable("NEWGPASS_DB")
        If String.IsNullOrEmpty(connectionString) Then connectionString = DefaultConnection
        Dim connection As New NpgsqlConnection(connectionString)
        connection.Open()
        Return connection
    End Function

    ''' <summary>
    ''' A timestamp parameter; Nothing gives NULL.
    ''' </summary>
    Friend Function DateParameter(ByVal value As Date) As NpgsqlParameter
        Dim parameter As New NpgsqlParameter With {.NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Timestamp}
        If value = Nothing Then parameter.Value = DBNull.Value Else parameter.Value = value
        Return parameter
    End Function
End Module
