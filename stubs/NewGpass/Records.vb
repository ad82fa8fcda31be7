' A plain stand-in for the clinical system's automation object, which can't be had here: the
' patient, encounter and read code event records it hands out and saves. Saved records go to the
' reporting database stand-in (stubs/db).
Imports Npgsql

Public Enum EnumEncounterType
    enc_Encounter
End Enum

Public Enum EnumClinicalEventPriority
    eceHigh
End Enum

''' <summary>
''' What a query finds, counted from 0.
''' </summary>
Public Class GenericCollection
    Private ReadOnly c_Items As New List(Of Object)

    Public ReadOnly Property Count() As Integer
        Get
            Return c_Items.Count
        End Get
    End Property

    Public ReadOnly Property Item(ByVal Index As Integer) As Object
        Get
            Return c_Items(Index)
        End Get
    End Property

    Friend Sub Add(ByVal value As Object)
        c_Items.Add(value)
    End Sub
End Class

Public Class Patient
    Private ReadOnly p_Key As String
    Private ReadOnly p_OtherData As New Dictionary(Of String, String)

    Friend Sub New(ByVal Key As String)
        p_Key = Key
    End Sub

    ''' <summary>
    ''' The patient's key in the reporting database ("PatientKey").
    ''' </summary>
    Public ReadOnly Property Key() As String
        Get
            Return p_Key
        End Get
    End Property

    ''' <summary>
    ''' Data another program keeps on the patient, by owner and flag. The reporting database has no
    ''' place for it, so the stand-in keeps it on this object only.
    ''' </summary>
    Public Sub SetOtherData(ByVal Owner As String, ByVal Flag As String, ByVal Value As String)
        p_OtherData(Owner & ":" & Flag) = Value
    End Sub
End Class

''' <summary>
''' A contact with the patient; the events recorded at it carry its key. The reporting database has
''' no table of encounters, only their keys on the events.
''' </summary>
Public Class Encounter
    Private e_Key As String = ""

    Public Property EncounterDate As Date
    Public Property Patient As Patient
    Public Property EncounterType As EnumEncounterType

    Friend ReadOnly Property Key() As String
        Get
            Return e_Key
        End Get
    End Property

    ''' <summary>
    ''' An encounter needs a patient and a date.
    ''' </summary>
    Public Sub Validate()
        If Patient Is Nothing Then Throw New InvalidOperationException("The encounter has no patient.")
        If EncounterDate = Nothing Then Throw New InvalidOperationException("The encounter has no date.")
    End Sub

    ''' <summary>
    ''' The first save gives the encounter its key, from the database's sequence of encounter keys.
    ''' </summary>
    Public Sub Save()
        Validate()
        If e_Key <> "" Then Return
        Using connection As NpgsqlConnection = ClinicalDatabase.Open()
            Using nextKey As New NpgsqlCommand("SELECT 'E' || nextval('dbo.encounter_keys')", connection)
                e_Key = CStr(nextKey.ExecuteScalar())
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Nothing of an encounter is kept but its key, which this object already holds.
    ''' </summary>
    Public Sub Reload()
    End Sub
End Class

''' <summary>
''' A read code recorded at an encounter. The term id goes to the event's "Extension"; the free
''' text and the priority have no column in the reporting database and stay on this object.
''' </summary>
Public Class ReadCodeEvent
    Public Property ReadCodeMeaningExtension As String
    Public Property Priority As EnumClinicalEventPriority
    Public Property StartDate As Date
    Public Property ReadCode As String
    Public Property TermID As String
    Public Property Encounter As Encounter

    ''' <summary>
    ''' Writes the event to xv_ReadCodeEvent, recorded now, under its encounter's key; the
    ''' encounter must have been saved first.
    ''' </summary>
    Public Sub Save()
        If Encounter Is Nothing OrElse Encounter.Key = "" Then Throw New InvalidOperationException("The event's encounter has not been saved.")
        If String.IsNullOrEmpty(ReadCode) Then Throw New InvalidOperationException("The event has no read code.")
        Using connection As NpgsqlConnection = ClinicalDatabase.Open()
            Using insert As New NpgsqlCommand("INSERT INTO dbo.""xv_ReadCodeEvent"" (""PatientKey"", ""EncounterKey"", ""ReadCode"", ""Extension"", ""StartDate"", ""DateRecorded"") " &
                                              "VALUES ($1, $2, $3, $4, $5, $6)", connection)
                insert.Parameters.Add(New NpgsqlParameter With {.Value = Encounter.Patient.Key})
                insert.Parameters.Add(New NpgsqlParameter With {.Value = Encounter.Key})
                insert.Parameters.Add(New NpgsqlParameter With {.Value = ReadCode})
                insert.Parameters.Add(New NpgsqlParameter With {.NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Text, .Value = If(CObj(TermID), DBNull.Value)})
                insert.Parameters.Add(ClinicalDatabase.DateParameter(StartDate))
                insert.Parameters.Add(ClinicalDatabase.DateParameter(Now))
                insert.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Class
