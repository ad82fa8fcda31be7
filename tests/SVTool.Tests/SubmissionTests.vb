Imports System.IO
Imports Xunit
Imports JaltaDor

''' <summary>
''' Submission and e-mail: the submission file built from the Export claims, the submission sent
''' to the CHP through the SMTP stand-in (started by the test command, its log in SMTP_SINK_LOG),
''' a test mail with the settings dialog's unsaved values, default mail, Outlook's stand-in and
''' the failure message.
''' </summary>
Public Class SubmissionTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance for each test, so every test gets its own temp folder, and
    ''' Dispose deletes it with its contents.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "svtool-submission-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Each test gets its own main form, which supplies the RcData and the export grid that claims
    ''' go into.
    ''' </summary>
    Private ReadOnly MainForm As New SVToolMain

    ''' <summary>
    ''' SVToolMain's settings are shared fields, so every mail route and address is reset before
    ''' each test. A test turns on only the route it checks.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(Folder)
        SVToolMain.PracticeName = "Test Practice"
        ' A fresh practice code makes the submission file name unique, so a message logged by the
        ' sink in an earlier run cannot match the attachment name searched for.
        SVToolMain.PracticeCode = "T" & Guid.NewGuid().ToString("N").Substring(0, 8)
        SVToolMain.SubmissionDir = Folder
        SVToolMain.AuditStart = New Date(2024, 3, 1)
        SVToolMain.AuditEnd = New Date(2024, 3, 31)
        SVToolMain.UseOutlook = False
        SVToolMain.UseSMTPmail = False
        SVToolMain.UseDefaultMail = False
        SVToolMain.MailServer = "127.0.0.1"
        ' If with two arguments returns the environment value unless it is Nothing, and 2525
        ' otherwise.
        SVToolMain.MailPort = If(Environment.GetEnvironmentVariable("SMTP_SINK_PORT"), "2525")
        SVToolMain.MailUserName = ""
        SVToolMain.UserEmail = "practice@mailhost.example"
        SVToolMain.ReceiptEmail = ""
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MainForm.Dispose()
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>
    ''' Adds a claim the way the services do, for a patient row with the columns AddToExport reads.
    ''' </summary>
    Private Sub AddClaim(ByVal chi As String, ByVal service As String, ByVal started As Date, ByVal payment1 As Decimal, ByVal payment2 As Decimal)
        ' A one-row table with only the columns named in the summary. RegisteredClinicianCode is
        ' left DBNull.
        Dim patients As New DataTable
        For Each column As String In New String() {"Surname", "Forename", "CHINumber", "EncounterKey", "RegisteredClinicianCode"}
            patients.Columns.Add(column, GetType(String))
        Next
        patients.Columns.Add("DateOfBirth", GetType(Date))
        patients.Columns.Add("StartDate", GetType(Date))
        ' The CHI number is reused in the surname and the encounter key, so each claim can be tied
        ' back to its patient; for example, the encounter is "E" followed by the CHI.
        Dim patient As DataRow = patients.Rows.Add("Surname" & chi, "Forename", chi, "E" & chi, DBNull.Value, New Date(1950, 1, 2), started)
        SVToolMain.AddToExport(MainForm.RcData, patient, service, "S1", Nothing, payment1, payment2)
    End Sub

    ''' <summary>
    ''' The part of the sink's log that holds the message with this text; waits for it a while.
    ''' </summary>
    Private Shared Function SinkMessage(ByVal text As String) As String
        Dim logFile As String = Environment.GetEnvironmentVariable("SMTP_SINK_LOG")
        Assert.False(String.IsNullOrEmpty(logFile), "SMTP_SINK_LOG is not set: start the sink with stubs/smtp/start.sh")
        ' Polls up to 50 times with 200 ms between attempts, about ten seconds in all, since the
        ' sink may write its log after the send returns. Each read splits the whole log on the
        ' marker that starts every message.
        For attempt As Integer = 1 To 50
            ' FileShare.ReadWrite lets the log be opened while the sink still holds it open for
            ' writing.
            Using reader As New StreamReader(New FileStream(logFile, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
                For Each message As String In Split(reader.ReadToEnd(), "MESSAGE FOLLOWS")
                    If message.Contains(text) Then Return message
                Next
            End Using
            Threading.Thread.Sleep(200)
        Next
        ' An empty string means the message was not found, so the caller's Contains check fails.
        Return ""
    End Function

    <Fact>
    Public Sub SubmissionFileHoldsTheExportClaimsLeftAfterDelete()
        AddClaim("0101500001", "Alcohol Users", New Date(2024, 3, 5), 25, 0)
        AddClaim("0101500002", "Alcohol Users", New Date(2024, 3, 6), 25, 0)
        AddClaim("0101500003", "Anti-Coagulation", New Date(2024, 3, 7), 40, 10)
        'the Delete button of the second claim's row (the grid makes its rows once it has a binding context)
        MainForm.ExportDataGridView.BindingContext = New BindingContext
        ' OnCellContentClick is not public, so reflection raises a content click on the Delete
        ' column of row 1, the second claim, as a user's click would.
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(MainForm.ExportDataGridView, New Object() {New DataGridViewCellEventArgs(MainForm.Delete.Index, 1)})

        MainForm.popSubmit()
        Dim file As String = MainForm.createXML(True)

        ' The file is written in SubmissionDir and named with the practice code, an underscore and
        ' AuditEnd as year, month and day digits.
        Assert.Equal(Path.Combine(Folder, SVToolMain.PracticeCode & "_20240331.xml"), file)
        Dim submission As New Xml.XmlDocument
        submission.Load(file)
        Assert.Equal(SVToolMain.PracticeCode, submission.SelectSingleNode("/Submission/PracticeDetails/PracticeCode").InnerText)
        ' local-name() matches Submit elements whatever namespace they carry, which a plain
        ' element path would not.
        Dim claims As Xml.XmlNodeList = submission.SelectNodes("//*[local-name()='Submit']")
        Assert.Equal(2, claims.Count)
        ' The second claim was deleted, so the two left are the first and third claims, in that
        ' order.
        Assert.Equal("0101500001", claims(0).Item("CHINumber").InnerText)
        ' The date is day, month and year with leading zeros.
        Assert.Equal("05/03/2024", claims(0).Item("Date").InnerText)
        Assert.Equal("Anti-Coagulation", claims(1).Item("Service").InnerText)
        Assert.Equal("S1", claims(1).Item("Code").InnerText)
        ' TotalAmount is the sum of the claim's two payments: 40 plus 10 gives 50.
        Assert.Equal("50", claims(1).Item("TotalAmount").InnerText)
        Assert.Equal("Test Practice", claims(1).Item("Practice").InnerText)
        Assert.Equal("E0101500003", claims(1).Item("Encounter").InnerText)
    End Sub

    <Fact>
    Public Sub SubmitMailsTheFileToTheCHPWithACopyToTheReceiptAddressAndASecondSubmitSendsItAgain()
        ' A fresh locations list with one CHP supplies the To address that the submission mail
        ' must use.
        SVToolMain.CHPlist = New locationsList
        SVToolMain.CHPlist.addCHP("Test CHP", "claims@chp.example")
        SVToolMain.CHP = "Test CHP"
        SVToolMain.UseSMTPmail = True
        SVToolMain.EnableReceiptEmail = True
        SVToolMain.ReceiptEmail = "receipt@practice.example"
        AddClaim("0101500001", "Alcohol Users", New Date(2024, 3, 5), 25, 0)

        MainForm.sendSubmission()

        ' The message is found by the attachment's file name in its header.
        Dim message As String = SinkMessage("filename=" & SVToolMain.PracticeCode & "_20240331.xml")
        Assert.Contains("Subject: Monthly Submission", message)
        Assert.Contains("To: claims@chp.example", message)
        Assert.Contains("Cc: receipt@practice.example", message)

        'the first mail has let go of the file: the second submission writes it again and attaches it
        Dim outbox As String = Path.Combine(Folder, "outlook")
        Dim standinDir As String = Environment.GetEnvironmentVariable("OUTLOOK_STANDIN_DIR")
        Environment.SetEnvironmentVariable("OUTLOOK_STANDIN_DIR", outbox)
        SVToolMain.UseSMTPmail = False
        SVToolMain.UseOutlook = True
        Try
            ' No modal window may open during the second send.
            Assert.Empty(ModalWindowsOpenedBy(Sub() MainForm.sendSubmission()))
        Finally
            Environment.SetEnvironmentVariable("OUTLOOK_STANDIN_DIR", standinDir)
        End Try
        ' Single requires exactly one mail file in the folder, and that file must name the
        ' rewritten submission as its attachment.
        Assert.Contains("Attachment: " & SVToolMain.PracticeCode & "_20240331.xml", File.ReadAllText(Assert.Single(Directory.GetFiles(outbox, "*.txt"))))
    End Sub

    <Fact>
    Public Sub TestMailUsesTheSettingsDialogsUnsavedValues()
        SVToolMain.UseOutlook = True
        Dim subject As String = "Test mail " & Guid.NewGuid().ToString("N")
        ' The dialog is passed to sendEmail without being saved, so the server, port and sender
        ' must come from its controls. UseOutlook is set, yet the dialog's SMTP choice is what the
        ' sink sees.
        Using dialog As New settings
            dialog.RadioBtnSMTP.Checked = True
            dialog.TxtBoxMailServer.Text = SVToolMain.MailServer
            dialog.NumTxtPort.Text = SVToolMain.MailPort
            dialog.txtBoxEmail.Text = "dialog@practice.example"

            Assert.True(SVToolMain.sendEmail("svtool@mailhost.example", subject, "test body", dialog, New String() {}))
        End Using

        ' The sender is the dialog's address, not the UserEmail set in the constructor.
        Assert.Contains("From: dialog@practice.example", SinkMessage("Subject: " & subject))
    End Sub

    <Fact>
    Public Sub TestMailBodyNamesTheClinicalSystemOnce()
        ' Emptying the service and CHP lists keeps the body down to what the clinical-system
        ' setting adds.
        SVToolMain.availableServices = New List(Of SVToolMain.ServiceControls)
        SVToolMain.CHPlist = New locationsList
        SVToolMain.UseGPass = True
        Dim body As String = SVToolMain.GetTestMailBody()
        SVToolMain.UseGPass = False
        ' Splitting on the phrase gives one more part than it has occurrences, so two parts means
        ' it appears exactly once.
        Assert.Equal(2, Split(body, "Clinical System: GPass").Length)
    End Sub

    <Fact>
    Public Sub DefaultMailGoesThroughTheDefaultSettings()
        SVToolMain.UseDefaultMail = True
        Dim subject As String = "Default mail " & Guid.NewGuid().ToString("N")

        ' With UseDefaultMail set, no dialog and no attachment are needed; the mail must still
        ' reach the sink.
        Assert.True(SVToolMain.sendEmail("svtool@mailhost.example", subject, "body", Nothing, Nothing))

        Assert.Contains("To: svtool@mailhost.example", SinkMessage("Subject: " & subject))
    End Sub

    <Fact>
    Public Sub OutlookChosenHandsTheMailToOutlook()
        Dim outbox As String = Path.Combine(Folder, "outlook")
        Dim standinDir As String = Environment.GetEnvironmentVariable("OUTLOOK_STANDIN_DIR")
        Environment.SetEnvironmentVariable("OUTLOOK_STANDIN_DIR", outbox)
        SVToolMain.UseOutlook = True
        Dim attachment As String = Path.Combine(Folder, "debug.xml")
        File.WriteAllText(attachment, "<PatientDebugger/>")

        Try
            Assert.True(SVToolMain.sendEmail("helpdesk@support.example", "Debug Information", "comments", attachment, Nothing))
        Finally
            Environment.SetEnvironmentVariable("OUTLOOK_STANDIN_DIR", standinDir)
        End Try

        Dim sent As String = File.ReadAllText(Assert.Single(Directory.GetFiles(outbox, "*.txt")))
        Assert.Contains("To: helpdesk@support.example", sent)
        Assert.Contains("Subject: Debug Information", sent)
        ' Only the attachment's file name appears in the mail, not its folder.
        Assert.Contains("Attachment: debug.xml", sent)
    End Sub

    <Fact>
    Public Sub EmptyServerShowsTheFailureAndReturnsFalse()
        SVToolMain.UseSMTPmail = True
        SVToolMain.MailServer = ""
        ' The call runs inside the helper that records each modal window it opens. The list must
        ' hold just the one titled Email Error, and sendEmail must return False.
        Dim shown As List(Of String) = ModalWindowsOpenedBy(Sub() Assert.False(SVToolMain.sendEmail("claims@chp.example", "Monthly Submission", "", Nothing, Nothing)))
        Assert.Equal(New String() {"Email Error"}, shown.ToArray)
    End Sub
End Class
