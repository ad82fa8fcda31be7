' Holds one patient's identity details, built either from separate values or from a DataRow. Every
' value is read-only except the deducted flag, which callers can change after construction. The
' CHI number is the only optional value: it stays an empty string unless the source supplies a
' numeric one, and ToString uses that emptiness to decide whether to show it.
Imports System.Data


Public Class Patient

    Private _PatientKey As String = ""
    Private _Surname As String = ""
    Private _Forename As String = ""
    Private _DateOfBirth As Date
    Private _CHINumber As String = ""
    Private _IsDeducted As Boolean = True

    Public Sub New(ByVal PatientKey As String, ByVal Surname As String, ByVal Forename As String, ByVal DateOfBirth As Date, ByVal CHINumber As String, ByVal IsDeducted As Boolean)
        Me._PatientKey = PatientKey
        Me._Surname = Surname
        Me._Forename = Forename
        Me._DateOfBirth = DateOfBirth
        Me._CHINumber = CHINumber
        Me._IsDeducted = IsDeducted
    End Sub

    ''' <summary>
    ''' Any failure here (missing column, DBNull in a non-CHI field, bad cast) is passed
    ''' on to the caller, so no partly filled patient is returned.
    ''' </summary>
    Public Sub New(ByVal PatientRow As DataRow)
        Me._PatientKey = CType(PatientRow("PatientKey"), String)
        Me._Surname = CType(PatientRow("Surname"), String)
        Me._Forename = CType(PatientRow("Forename"), String)
        Me._DateOfBirth = CType(PatientRow("DateOfBirth"), Date)
        ' A null or non-numeric CHI value leaves the field at its empty-string default instead of
        ' raising an error, so a row whose CHINumber holds letters gives a patient with no CHI
        ' number.
        If Not IsDBNull(PatientRow("CHINumber")) Then
            If IsNumeric(PatientRow("CHINumber")) Then
                Me._CHINumber = PatientRow("CHINumber").ToString
            End If
        End If
        Me._IsDeducted = CType(PatientRow("IsDeducted"), Boolean)

    End Sub

    Public ReadOnly Property PatientKey() As String
        Get
            Return _PatientKey
        End Get
    End Property
    Public ReadOnly Property Surname() As String
        Get
            Return _Surname
        End Get
    End Property
    Public ReadOnly Property Forename() As String
        Get
            Return _Forename
        End Get
    End Property
    Public ReadOnly Property DateOfBirth() As Date
        Get
            Return _DateOfBirth
        End Get
    End Property
    Public ReadOnly Property CHINumber() As String
        Get
            Return _CHINumber
        End Get
    End Property
    ''' <summary>
    ''' The birth date is always written day first with two-digit day and month, so 5 March 1970
    ''' appears as 05/03/1970, and the CHI segment is added only when CHINumber is non-empty.
    ''' </summary>
    Public Overrides Function ToString() As String
        If CHINumber = "" Then
            Return String.Format("{0}, {1}; DOB: {2:dd/MM/yyyy}", Surname, Forename, DateOfBirth)
        Else
            Return String.Format("{0}, {1}; DOB: {2:dd/MM/yyyy}; CHI: {3}", Surname, Forename, DateOfBirth, CHINumber)
        End If
    End Function

    ''' <summary>
    ''' This is the only value that can change after construction.
    ''' </summary>
    Public Property IsDeducted() As Boolean
        Get
            Return _IsDeducted
        End Get
        Set(ByVal Value As Boolean)
            _IsDeducted = Value
        End Set
    End Property
End Class
