''' <summary>
''' Shows a log passed in as a two-dimensional string array, rendered on load as tab-separated text
''' under a header row.
''' </summary>
Public Class DPLog

#Region "Class Variables"

    Private StrLogArray(,) As String
#End Region
    
    Private Sub DPLog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim StrLog As String = "LogID" & vbTab & "Date/Time" & vbTab & vbTab & "DP Version" & vbTab & "Errors" & vbCrLf & vbCrLf
        ' UBound without a dimension argument gives the first dimension's bound, so each first
        ' index is one entry, and each entry needs at least four columns.
        For I As Integer = 0 To UBound(StrLogArray)
            StrLog = StrLog & StrLogArray(I, 0) & vbTab & StrLogArray(I, 1) & vbTab & StrLogArray(I, 2) & vbTab & StrLogArray(I, 3) & vbCrLf
        Next

        TextBox1.Text = StrLog
        TextBox1.Select(0, 0)
    End Sub

    Public Sub New(ByVal LogArrary As String(,))
        MyBase.New()
        InitializeComponent()

        StrLogArray = LogArrary


    End Sub

End Class
