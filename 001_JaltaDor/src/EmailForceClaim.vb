''' <summary>
''' Asks the CHP by e-mail to pay a claim the audit did not pass: shows the claim's service, the
''' patient's CHI number and the errors still pending, and sends them to the CHP's address.
''' </summary>
Public Class EmailForceClaim

    Private f_ServiceName As String
    Private f_CHINumber As String
    Private f_PendingErrors As String

    Public Sub New(ByVal ServiceName As String, ByVal CHINumber As String, ByVal PendingErrors As String)
        InitializeComponent()
        f_ServiceName = ServiceName
        f_CHINumber = CHINumber
        f_PendingErrors = PendingErrors
        LabelServiceValue.Text = ServiceName
        LabelCHIValue.Text = CHINumber
        TextBoxErrors.Text = PendingErrors
        Me.Text = ServiceName & " force claim"
    End Sub

    Private Sub ButtonSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSend.Click
        Dim body As String = "Force claim request" & vbCrLf & vbCrLf & _
            "Practice Name: " & SVToolMain.PracticeName & vbCrLf & _
            "Practice Number: " & SVToolMain.PracticeCode & vbCrLf & _
            "CHP: " & SVToolMain.CHP & vbCrLf & _
            "Service: " & f_ServiceName & vbCrLf & _
            "CHI Number: " & f_CHINumber & vbCrLf & vbCrLf & _
            "Pending errors:" & vbCrLf & f_PendingErrors
        Cursor.Current = Cursors.WaitCursor
        Dim sent As Boolean = SVToolMain.sendEmail(SVToolMain.CHPlist.getEmail(SVToolMain.CHP), f_ServiceName & " Force Claim", body, Nothing, Nothing)
        Cursor.Current = Cursors.Default
        ' A failed send leaves the form open, so it can be tried again.
        If sent Then
            MessageBox.Show("The force claim request was sent to " & SVToolMain.CHP, Me.Text)
            Me.Close()
        End If
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub
End Class
