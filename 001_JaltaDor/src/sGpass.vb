Option Strict On
Public Class sGpass

    Public Gpass As NewGpass.IGPASSApplication
    Public Class OtherTalrivikData
        Private _Flag As String
        Private _Value As String

        Public Sub New(ByVal Flag As String, ByVal Value As String)
            _Flag = Flag
            _Value = Value
        End Sub
        Public ReadOnly Property Flag() As String
            Get
                Flag = _Flag
            End Get

        End Property
        Public ReadOnly Property Value() As String
            Get
                Value = _Value

            End Get
        End Property
    End Class
    ''' <summary>
    ''' Returns 0 when saved, 1 when exactly one patient cannot be matched, 2 when the record is
    ''' locked, and 3 on any other exception. The patient is looked up by name, CHI number and a
    ''' birth-date range that starts and ends on DateOfBirth.
    ''' </summary>
    Public Function SubmitReadCode(ByVal Surname As String, ByVal Forename As String, ByVal DateOfBirth As Date, ByVal CHINumber As String, ByVal ReadCode As String, ByVal RCTermID As String, ByVal FreeText As String, ByVal EventDate As Date, ByVal ParamArray TalriVikFlags() As OtherTalrivikData) As Integer
        Try
            Dim clinicalEvent As New NewGpass.ReadCodeEvent
            Dim encounter As New NewGpass.Encounter
            Dim Patient As NewGpass.Patient = Nothing
            ' A new application object is created through its COM ProgID on every call and stored
            ' in the public Gpass field.
            Gpass = CType(CreateObject("newgpass.Application"), NewGpass.IGPASSApplication)
            Dim chiValue As Double = 0
            ' A CHI number that is not numeric is passed as 0.
            If IsNumeric(CHINumber) Then chiValue = CDbl(CHINumber)
            Dim PatientCollection As NewGpass.GenericCollection = Gpass.PatientsQuery2(Surname, Forename, chiValue, "", "", "", DateOfBirth, DateOfBirth, "")

            Try
                ' Zero matches or several matches both leave Patient as Nothing, which returns 1.
                If PatientCollection.Count = 1 Then

                    Patient = CType(PatientCollection.Item(0), NewGpass.Patient)
                End If
            Catch
                Return 1
            End Try
            If Patient Is Nothing Then Return 1

            ' Each flag is stored under the "talrivik" key before the lock check, so flags are
            ' written even when the method then returns 2.
            For Each o As OtherTalrivikData In TalriVikFlags
                Patient.SetOtherData("talrivik", o.Flag, o.Value)
            Next

            If Gpass.IsPatientRecordLocked(Patient.Key) = False Then

                encounter.EncounterDate = EventDate
                encounter.Patient = Patient
                encounter.EncounterType = NewGpass.EnumEncounterType.enc_Encounter
                ' The encounter is validated, saved and reloaded before the event is attached to
                ' it, and it is saved again after the event is saved.
                encounter.Validate()
                encounter.Save()
                encounter.Reload()
                clinicalEvent.ReadCodeMeaningExtension = FreeText
                clinicalEvent.Priority = NewGpass.EnumClinicalEventPriority.eceHigh
                clinicalEvent.StartDate = EventDate
                clinicalEvent.ReadCode = ReadCode
                clinicalEvent.TermID = RCTermID
                clinicalEvent.Encounter = encounter
                clinicalEvent.Save()
                encounter.Save()
                Return 0
            Else

                Return 2
            End If
        Catch ex As Exception
            Return 3
        End Try

    End Function

End Class
