' Edits the program's settings in a dialog and writes them to the current user's registry and to
' the shared fields of SVToolMain. Load copies those shared values into the controls and places
' each service's checkbox, budget box and extra controls into a new panel. Save writes every field
' back, tests the database connection and then closes or returns to the server tab. Cancel
' restores the service controls to their load-time state, because those controls belong to
' SVToolMain.availableServices and outlive the dialog. The connection test runs on a
' BackgroundWorker, which posts table names to the list through AddListItem.
Imports System.Data.SqlClient
Imports System.Collections.ObjectModel
Imports System.Text.RegularExpressions
Imports Microsoft.Win32
Public Class settings

    ''' <summary>
    ''' Set by the caller before the dialog is shown; when True, Load shows a welcome message asking
    ''' for the server and database names after everything else is set up.
    ''' </summary>
    Public showMessage As Boolean = False

    'used as flag for checking if checkbox state has been changed
    Private Structure auditFlag
        ''' <summary>
        ''' The service name is the key that getOldFlag searches on; state and budgetText hold the
        ''' load-time values that Cancel restores.
        ''' </summary>
        Dim serviceName As String
        Dim state As Boolean
        Dim budgetText As String
    End Structure
    ''' <summary>
    ''' Filled once per service in Load, in the order of availableServices. Because auditFlag is a
    ''' structure, each entry is a separate copy, so later changes to the controls do not alter it.
    ''' </summary>
    Private auditFlags As New Collection(Of auditFlag)

    'delegate to allow updating of window from worker thread 
    Delegate Sub AddListItemCallBack(ByVal [text] As String)

    'used to test that test email has been sent before allowing close of dialog
    Private s_TestMailSent As Boolean = False
    ''' <summary>
    ''' True only after a test email has been sent through ButtonTestMail_Click with sendEmail
    ''' returning True; nothing in this class sets it back to False.
    ''' </summary>
    Public ReadOnly Property TestMailComplete As Boolean
        Get
            Return s_TestMailSent
        End Get
    End Property

    ''' <summary>
    ''' True only while the email box has focus and the account name was empty when that focus
    ''' began; txtBoxEmail_TextChanged copies the email into the account name only while this is
    ''' set.
    ''' </summary>
    Private ModifyUserName As Boolean = False

    ''' <summary>
    ''' Upodate all the registry entries
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Dim objBaseKey As Microsoft.Win32.RegistryKey
        ' The key is opened writable so that each SetValue below writes straight into it. It is
        ' closed once, after every value has been written and before any message is shown.
        objBaseKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Talrivik", True)
        Dim val As Integer

        'update global variables and also add entries to the registry
        SVToolMain.ServerName = txtBoxServerName.Text
        objBaseKey.SetValue("Servername", txtBoxServerName.Text)
        SVToolMain.ReportsDB = txtBoxReportsDB.Text
        objBaseKey.SetValue("ReportsDB", txtBoxReportsDB.Text)
        SVToolMain.PracticeName = TxtBoxPracticeName.Text
        objBaseKey.SetValue("PracticeName", TxtBoxPracticeName.Text)
        SVToolMain.PracticeCode = TxtBoxPracticeCode.Text
        objBaseKey.SetValue("PracticeCode", TxtBoxPracticeCode.Text)
        SVToolMain.CHP = ComboBoxCHP.Text
        objBaseKey.SetValue("CHP", ComboBoxCHP.Text)
        ' An empty box saves 0. Any other text goes through CType, so a value such as "12" is
        ' stored as the integer 12.
        If NumericTextSize.Text = "" Then
            SVToolMain.PracticeSize = 0
        Else
            SVToolMain.PracticeSize = CType(NumericTextSize.Text, Integer)
        End If
        objBaseKey.SetValue("PracticeSize", SVToolMain.PracticeSize)
        SVToolMain.UserEmail = txtBoxEmail.Text
        objBaseKey.SetValue("UserEmail", txtBoxEmail.Text)
        SVToolMain.MailServer = TxtBoxMailServer.Text
        objBaseKey.SetValue("MailServer", TxtBoxMailServer.Text)
        SVToolMain.UseOutlook = RadioBtnOutlook.Checked
        SVToolMain.UseSMTPmail = RadioBtnSMTP.Checked
        SVToolMain.UseDefaultMail = RadioBtnDefault.Checked
        SVToolMain.UseGPass = CheckBoxGpass.Checked
        SVToolMain.UseVision = CheckBoxVision.Checked
        SVToolMain.UseEMIS = CheckBoxEMIS.Checked

        objBaseKey.SetValue("UseGPass", SVToolMain.UseGPass)
        objBaseKey.SetValue("UseVision", SVToolMain.UseVision)
        objBaseKey.SetValue("UseEMIS", SVToolMain.UseEMIS)

        ' The later checks overwrite the earlier ones, so Default outranks SMTP, which outranks
        ' Outlook; with none checked, 0 is stored. For example, SMTP alone gives MailType 2.
        val = 0
        If SVToolMain.UseOutlook Then val = 1
        If SVToolMain.UseSMTPmail Then val = 2
        If SVToolMain.UseDefaultMail Then val = 3

        objBaseKey.SetValue("MailType", val)

        SVToolMain.SubmissionDir = txtBoxSubDir.Text
        objBaseKey.SetValue("SubmissionDir", SVToolMain.SubmissionDir)

        If txtBoxTotalBudget.Text = "" Then
            SVToolMain.totalAnnualBudget = 0
        Else
            SVToolMain.totalAnnualBudget = CType(txtBoxTotalBudget.Text, Decimal)
        End If
        objBaseKey.SetValue("TotalAnnualBudget", SVToolMain.totalAnnualBudget)

        ' The service checkboxes and budget boxes are SVToolMain's own controls, so their values
        ' are read here rather than copied from the form. Each service writes "Audit" plus its
        ' name and "Budget" plus its name. Extras are written as "<service>_<name>", and only
        ' those whose HasValue is True.
        For Each avail As SVToolMain.ServiceControls In SVToolMain.availableServices
            objBaseKey.SetValue("Audit" & avail.serviceName, avail.settingsChkBox.Checked)
            objBaseKey.SetValue("Budget" & avail.serviceName, avail.budgetTxt.DecimalValue)
            For Each extra As SVToolMain.ServiceControls.ExtraControl In avail.ExtraControls
                If extra.HasValue Then
                    objBaseKey.SetValue(avail.serviceName & "_" & extra.name, extra.value)
                End If
            Next
        Next

        SVToolMain.MailPort = NumTxtPort.Text
        objBaseKey.SetValue("MailPort", SVToolMain.MailPort)
        SVToolMain.MailUserName = TxtBoxMailUser.Text
        objBaseKey.SetValue("MailUserName", SVToolMain.MailUserName)
        SVToolMain.MailPassword = TxtBoxMailPW.Text
        ' An empty password is stored as an empty string without calling SimpleCrypt. If
        ' SimpleCrypt throws, the error is shown and both the in-memory password and the registry
        ' entry are cleared, so the two stay in step.
        If SVToolMain.MailPassword = "" Then
            objBaseKey.SetValue("MailPassword", "")
        Else
            'encrypt the password before saving
            Try

                objBaseKey.SetValue("MailPassword", SVToolMain.SimpleCrypt(SVToolMain.MailPassword))
            Catch ex As Exception
                MsgBox("Problem saving password " & ex.ToString)
                SVToolMain.MailPassword = ""
                objBaseKey.SetValue("MailPassword", "")
            End Try
        End If

        SVToolMain.MailUseSSL = ChkSSL.Checked
        objBaseKey.SetValue("MailUseSSL", SVToolMain.MailUseSSL)
        ' The receipt address is saved only when that feature is enabled, which matches Load
        ' showing the receipt box only in that case.
        If SVToolMain.EnableReceiptEmail Then
            SVToolMain.ReceiptEmail = TxtBoxReceipt.Text
            objBaseKey.SetValue("ReceiptEmail", SVToolMain.ReceiptEmail)
        End If

        Dim errMessage As String = ""

        ' Both names are needed to build a connection string. If either is empty, the shared
        ' string is set to "" and no test is made.
        If (Not SVToolMain.ServerName = "" And Not SVToolMain.ReportsDB = "") Then

            ' A 10 second timeout is used here so that a wrong server name fails quickly while the
            ' user is still in the dialog.
            SVToolMain.ConnectionString = "Integrated Security=SSPI;Packet Size=4096;Data Source=" & SVToolMain.ServerName & ";Tag with column collation when " & _
                           "possible=False;Initial Catalog=" & SVToolMain.ReportsDB & ";" & _
                           "Use Procedure for Prepare=1;Auto Translate=" & _
                           "True;Persist Security Info=False;Connect Timeout=10;Provider=" & _
                           """SQLOLEDB.1"";Workstation ID=DEVSTATION;Use Encryption for Data=False;OLE DB Services=-4"

            'test connection using short timeout
            Dim cn As OleDb.OleDbConnection = New OleDb.OleDbConnection(SVToolMain.ConnectionString)
            Try
                cn.Open()
                cn.Close()
            Catch ex As Exception
                errMessage = ex.Message
            Finally
                cn.Close()
            End Try

            ' After the probe, the string is rebuilt with a 60 second timeout, which is the value
            ' left in SVToolMain.ConnectionString for the rest of the program.
            SVToolMain.ConnectionString = "Integrated Security=SSPI;Packet Size=4096;Data Source=" & SVToolMain.ServerName & ";Tag with column collation when " & _
                          "possible=False;Initial Catalog=" & SVToolMain.ReportsDB & ";" & _
                          "Use Procedure for Prepare=1;Auto Translate=" & _
                          "True;Persist Security Info=False;Connect Timeout=60;Provider=" & _
                          """SQLOLEDB.1"";Workstation ID=DEVSTATION;Use Encryption for Data=False;OLE DB Services=-4"
        Else
            SVToolMain.ConnectionString = ""
        End If

        'Save the registry settings
        objBaseKey.Close()

        ' The settings are already in the registry at this point. Answering Yes switches to the
        ' server tab and keeps the dialog open for another Save; answering No closes the dialog
        ' with the failing settings kept.
        If Not errMessage = "" Then
            If MessageBox.Show("There appears to be a problem connecting to the database, please check your server and database names." & vbCrLf & vbCrLf & _
            "Do you want to change the server settings? (The SV tool will not be able to run until it is able to connect to the database server)", "Connection Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
                TabControl1.SelectedTab = TabPageServer
            Else
                Me.Close()
            End If
        Else
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Copies SVToolMain's current values into the controls. It then builds one bordered panel per
    ''' available service and records each service's checkbox state and budget text in auditFlags,
    ''' which Cancel uses later.
    ''' </summary>
    Private Sub settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'initial state for these checkboxes
        CheckBoxGpass.Checked = SVToolMain.UseGPass
        CheckBoxVision.Checked = SVToolMain.UseVision
        CheckBoxEMIS.Checked = SVToolMain.UseEMIS

        'Server tab
        txtBoxServerName.Text = SVToolMain.ServerName
        txtBoxReportsDB.Text = SVToolMain.ReportsDB

        'Practice tab
        TxtBoxPracticeName.Text = SVToolMain.PracticeName
        TxtBoxPracticeCode.Text = SVToolMain.PracticeCode
        txtBoxEmail.Text = SVToolMain.UserEmail
        TxtBoxMailServer.Text = SVToolMain.MailServer
        txtBoxSubDir.Text = SVToolMain.SubmissionDir
        ' Decimal and integer values are turned into text by implicit conversion when assigned to
        ' Text.
        txtBoxTotalBudget.Text = SVToolMain.totalAnnualBudget
        TxtBoxTestEmail.Text = "svtool@mailhost.example"
        TxtBoxMailUser.Text = SVToolMain.MailUserName
        TxtBoxMailPW.Text = SVToolMain.MailPassword

        ' The receipt box and its label become visible only when the feature is enabled; otherwise
        ' they keep their designer visibility.
        If SVToolMain.EnableReceiptEmail Then
            TxtBoxReceipt.Text = SVToolMain.ReceiptEmail
            TxtBoxReceipt.Visible = True
            LabelReceipt.Visible = True
        End If
        NumTxtPort.Text = SVToolMain.MailPort

        RadioBtnOutlook.Checked = SVToolMain.UseOutlook
        RadioBtnSMTP.Checked = SVToolMain.UseSMTPmail
        RadioBtnDefault.Checked = SVToolMain.UseDefaultMail
        ChkSSL.Checked = SVToolMain.MailUseSSL

        'if run has already started then don't allow the seleced services to be changed
        'and disallow editing of server name and reports database
        If SVToolMain.runStarted Then
            Dim lockedLabel As New Label
            lockedLabel.Text = "These settings cannot be changed after the tool has been run"
            lockedLabel.Parent = TabPageServer
            lockedLabel.AutoSize = True
            lockedLabel.Left = 7
            lockedLabel.Top = 7

            LabelServices.Text = "These settings cannot be changed after the tool has been run"
            txtBoxServerName.Enabled = False
            txtBoxReportsDB.Enabled = False
            ButtonAll.Enabled = False
            ButtonNone.Enabled = False
        End If

        'Practice details
        SVToolMain.CHPlist.fillComboBox(ComboBoxCHP)
        ComboBoxCHP.Text = SVToolMain.CHP
        NumericTextSize.Text = SVToolMain.PracticeSize

        Dim nTabIndex As Integer = 2
        For Each srv As SVToolMain.ServiceControls In SVToolMain.availableServices

            Dim pan As New Panel
            pan.BorderStyle = BorderStyle.FixedSingle


            ' The checkbox is moved out of any earlier parent into this panel. Because the same
            ' control object is reused each time the dialog opens, its Checked state carries over
            ' between dialogs.
            Dim chkbox As CheckBox = srv.settingsChkBox
            chkbox.Enabled = Not SVToolMain.runStarted
            chkbox.Parent = pan
            chkbox.Left = 8
            chkbox.Top = 8
            chkbox.AutoSize = True
            ' Tab order follows the service list, starting at 2. The third service, for example,
            ' gets TabIndex 4.
            chkbox.TabIndex = nTabIndex

            Dim numbox As NumericTextBox = srv.budgetTxt
            ' The currency label is added only when the budget box is visible. Otherwise the panel
            ' holds just the checkbox and any extras.
            If numbox.Visible Then
                Dim pounds As New Label
                pounds.Text = "£"
                pounds.AutoSize = True
                pounds.Parent = pan
                pounds.Top = 8
                pounds.Left = 168
            End If

            numbox.Parent = pan
            numbox.BringToFront()
            numbox.Left = 180
            numbox.Top = 5
            numbox.Enabled = Not SVToolMain.runStarted

            ' Each extra is placed at the running top offset and returns the height it used.
            ' Starting at 26, two extras that each return 24 give top = 74 and a panel height of
            ' 78.
            If (srv.ExtraControls.Count > 0) Then
                Dim top As Integer = 26
                For Each extra As SVToolMain.ServiceControls.ExtraControl In srv.ExtraControls
                    top += extra.addToPanel(pan, top)
                Next
                pan.Height = top + 4
            Else
                'make the panel big enough for just the checkbox and budget text box and label
                pan.Height = 30
            End If

            PanelServices.Controls.Add(pan)
            ' Docked controls are laid out starting from the back of the z-order. Bringing each
            ' new panel to the front therefore stacks the panels from top to bottom in list order.
            pan.BringToFront()
            pan.Dock = DockStyle.Top

            Dim flag As auditFlag
            flag.serviceName = srv.serviceName
            flag.state = srv.settingsChkBox.Checked
            flag.budgetText = srv.budgetTxt.Text
            auditFlags.Add(flag)

            nTabIndex += 1
        Next
        If showMessage Then
            MessageBox.Show("Welcome to the SV Tool, You must enter your server and reporting database names before you can run the tool.")
        End If

    End Sub

    ''' <summary>
    ''' Ticks every service; disabled in Load once a run has started.
    ''' </summary>
    Private Sub ButtonAll_Click(sender As Object, e As EventArgs) Handles ButtonAll.Click
        For Each avail As SVToolMain.ServiceControls In SVToolMain.availableServices
            avail.settingsChkBox.Checked = True
        Next
    End Sub

    Private Sub ButtonNone_Click(sender As Object, e As EventArgs) Handles ButtonNone.Click
        For Each avail As SVToolMain.ServiceControls In SVToolMain.availableServices
            avail.settingsChkBox.Checked = False
        Next
    End Sub

    ''' <summary>
    ''' Validates the typed address, then sends a test message through SVToolMain.sendEmail using
    ''' the mail settings in this form.
    ''' </summary>
    Private Sub ButtonTestMail_Click(sender As Object, e As EventArgs) Handles ButtonTestMail.Click

        'constants used for messageboxes in this event handler
        Const msg_title As String = "Email sent"

        ' Instantiate the regular expression object for checking the format of the email addresses.
        Dim r As Regex = New Regex("\w+([-+.]\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*")

        ' Match the regular expressions with the provided text.
        Dim testAddressValid As Boolean = r.IsMatch(TxtBoxTestEmail.Text)

        Dim successMessage As String = "The test email was successfully sent, you should receive an email confirmation"

        If testAddressValid Then
            If SVToolMain.sendEmail(TxtBoxTestEmail.Text, "TalriVik SV Tool Test Email", SVToolMain.GetTestMailBody(Me), Me, New String() {}) Then
                MessageBox.Show(successMessage, msg_title, MessageBoxButtons.OK)
                ' Only a True result from sendEmail sets the flag behind TestMailComplete. On a
                ' False result this handler shows nothing.
                s_TestMailSent = True
            End If
        Else
            MessageBox.Show("The test email address is not valid" + vbCrLf + _
                            "Please check and try again", "Invalid Email Address", MessageBoxButtons.OK)
        End If
    End Sub

    ''' <summary>
    ''' Checks that both names are filled in, then starts the connection test on a background thread
    ''' so the dialog stays responsive.
    ''' </summary>
    Private Sub btnTest_Click(sender As Object, e As EventArgs) Handles btnTest.Click

        Dim errMessage As String = ""
        If Not txtBoxServerName.Text = "" And Not txtBoxReportsDB.Text = "" Then

            lblTestConn.Text = "Attempting to connect to the database server....."
            ListBoxTestConn.Visible = True
            ListBoxTestConn.Items.Clear()
            ' The button stays disabled until RunWorkerCompleted turns it back on. The IsBusy
            ' guard avoids a second RunWorkerAsync while a test is running, which BackgroundWorker
            ' would reject.
            btnTest.Enabled = False
            'run the connection test on another thread so UI is not blocked
            If Not BackgroundWorkerTestConn.IsBusy Then
                ' The names are passed as an array so the worker never reads the text boxes from
                ' its own thread.
                BackgroundWorkerTestConn.RunWorkerAsync(New String() {txtBoxServerName.Text, txtBoxReportsDB.Text})
            End If
        Else

            MessageBox.Show("You need to enter both the server and reporting database names first.", "", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If

    End Sub

    ''' <summary>
    ''' look up the old state of a service checkbox
    ''' using the cached list of checkbox state
    ''' </summary>
    ''' <param name="serviceName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function getOldState(ByVal serviceName As String) As Boolean
        ' A service missing from auditFlags yields False, because getOldFlag returns a default
        ' structure.
        Return getOldFlag(serviceName).state
    End Function

    ''' <summary>
    ''' The load-time entry of a service: its checkbox state and budget text. A service Load did
    ''' not list gets an empty entry (unchecked, no budget text).
    ''' </summary>
    Private Function getOldFlag(ByVal serviceName As String) As auditFlag

        ' Linear search over the load-time entries; the first entry with a matching name wins.
        For Each flag As auditFlag In auditFlags
            If (flag.serviceName = serviceName) Then
                Return flag
            End If
        Next
        Return New auditFlag

    End Function

    ''' <summary>
    ''' Looks for unsaved changes and asks before discarding them. Closing then restores only the
    ''' shared service controls, since the other fields live only on this form and Save is the path
    ''' that writes them back.
    ''' </summary>
    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click

        'check for unsaved changes
        Dim stayOpen As Boolean = False
        Dim checkboxChanges As Boolean = False
        ' Only checkbox states are compared here; budget text is restored below but is not part of
        ' the change check.
        For Each srv As SVToolMain.ServiceControls In SVToolMain.availableServices
            If Not srv.settingsChkBox.Checked = getOldState(srv.serviceName) Then
                checkboxChanges = True
            End If
        Next

        ' VB's And binds tighter than Or, so the receipt address counts only when the receipt
        ' feature is enabled. Or does not short-circuit, so every comparison is evaluated.
        If Not SVToolMain.ServerName = txtBoxServerName.Text Or _
           Not SVToolMain.ReportsDB = txtBoxReportsDB.Text Or _
           Not SVToolMain.PracticeName = TxtBoxPracticeName.Text Or _
           Not SVToolMain.PracticeCode = TxtBoxPracticeCode.Text Or _
           Not SVToolMain.CHP = ComboBoxCHP.Text Or _
            SVToolMain.EnableReceiptEmail And Not SVToolMain.ReceiptEmail = TxtBoxReceipt.Text Or _
           Not txtBoxEmail.Text = SVToolMain.UserEmail Or _
           Not TxtBoxMailServer.Text = SVToolMain.MailServer Or _
           checkboxChanges Or _
           Not NumericTextSize.IntValue = SVToolMain.PracticeSize Or _
           Not CheckBoxGpass.Checked = SVToolMain.UseGPass Or _
           Not CheckBoxVision.Checked = SVToolMain.UseVision Or _
            Not CheckBoxEMIS.Checked = SVToolMain.UseEMIS Then


            ' stayOpen becomes True when the user answers No.
            If MessageBox.Show("Are you sure you want to cancel changes?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                stayOpen = True
            End If

        End If

        ' Reached when nothing changed or the user confirmed with Yes. The shared checkboxes and
        ' budget boxes go back to their load-time values so that the next Save or dialog does not
        ' pick up abandoned edits.
        If Not stayOpen Then
            'reset audit controls to saved state
            For Each srv As SVToolMain.ServiceControls In SVToolMain.availableServices
                srv.settingsChkBox.Checked = getOldState(srv.serviceName)
                srv.budgetTxt.Text = getOldFlag(srv.serviceName).budgetText
            Next
            Me.Close()
        End If
    End Sub

    Private Sub ComboBoxCHP_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCHP.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The dialog starts at the current folder when one is entered. Its result is not checked, so
    ''' after Cancel the box gets back the starting path, or "" if it was empty.
    ''' </summary>
    Private Sub btnBrowseDir_Click(sender As Object, e As EventArgs) Handles btnBrowseDir.Click
        Dim folderBrowser As New FolderBrowserDialog
        If Not txtBoxSubDir.Text = "" Then
            folderBrowser.SelectedPath = txtBoxSubDir.Text
        End If
        folderBrowser.ShowNewFolderButton = True
        folderBrowser.Description = "Select the folder to save submissions to"
        folderBrowser.ShowDialog()
        txtBoxSubDir.Text = folderBrowser.SelectedPath
    End Sub

    ''' <summary>
    ''' Callable from any thread. Off the UI thread, it calls itself through Invoke, which waits
    ''' until the item has been added on the UI thread.
    ''' </summary>
    Public Sub AddListItem(ByVal text As String)
        If (Me.ListBoxTestConn.InvokeRequired) Then
            Dim d As New AddListItemCallBack(AddressOf AddListItem)
            Me.ListBoxTestConn.Invoke(d, New Object() {text})
        Else
            Me.ListBoxTestConn.Items.Add(text)

        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. It opens a connection with a 30 second timeout, lists the
    ''' schema's tables and reports each expected table it finds.
    ''' </summary>
    Private Sub BackgroundWorkerTestConn_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerTestConn.DoWork

        Dim errMessage As String = ""

        'Test connection to the server

        Cursor.Current = Cursors.WaitCursor

        Dim names As String() = CType(e.Argument, String())
        ' The shared SVToolMain.ConnectionString is assigned here, so a test changes it before,
        ' and independently of, any Save.
        SVToolMain.ConnectionString = "Integrated Security=SSPI;Packet Size=4096;Data Source=" & names(0) & ";Tag with column collation when " & _
            "possible=False;Initial Catalog=" & names(1) & ";" & _
            "Use Procedure for Prepare=1;Auto Translate=" & _
            "True;Persist Security Info=False;Connect Timeout=30;Provider=" & _
            """SQLOLEDB.1"";Workstation ID=DEVSTATION;Use Encryption for Data=False;OLE DB Services=-4"

        Dim cn As OleDb.OleDbConnection = New OleDb.OleDbConnection(SVToolMain.ConnectionString)
        Try
            cn.Open()

            Dim dt As DataTable
            ' A restriction array holding one Nothing applies no filter on the first restriction
            ' column, so every table the provider reports is returned.
            dt = cn.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Tables, New Object() {Nothing})

            Dim i As Integer
            Dim strName As String
            For i = 0 To dt.Rows.Count - 1

                strName = CType(dt.Rows(i)("TABLE_NAME"), String)
                ' Only these seven names add a line to the list; other tables are ignored, and an
                ' expected table that is absent simply produces no line.
                Select Case strName

                    Case "xv_Patients"
                        AddListItem("Patients Table found")

                    Case "xv_PatientsPlusDeducted"
                        AddListItem("Patients + deducted Table found")

                    Case "xv_ReadCodeEvent"
                        AddListItem("Read code table found")

                    Case "xv_CRValuesEvent"
                        AddListItem("Care Values Table found")

                    Case "xv_ScreeningEvent"
                        AddListItem("Screening Events Table found")

                    Case "xv_PrescribedDrug"
                        AddListItem("Prescribed Drugs Table found")

                    Case "xv_RepeatDates"
                        AddListItem("Repeat Dates Table found")

                End Select
            Next

            cn.Close()

        Catch ex As Exception
            errMessage = ex.Message
        Finally
            cn.Close()
        End Try

        Cursor.Current = Cursors.Arrow

        ' An empty string means success. Otherwise the exception message is returned for
        ' RunWorkerCompleted to test.
        e.Result = errMessage

    End Sub

    ''' <summary>
    ''' Runs after DoWork has finished and turns the test button back on before reporting the
    ''' result.
    ''' </summary>
    Private Sub BackgroundWorkerTestConn_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerTestConn.RunWorkerCompleted

        btnTest.Enabled = True
        lblTestConn.Text = ""

        ' Any non-empty result counts as failure; the message text itself is not shown to the
        ' user.
        If e.Result = "" Then
            MessageBox.Show("A connection was successfully established to the database.", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Else
            MessageBox.Show("Connection attempt failed, please check the server and reporting database names and try again.", "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' The SMTP fields and the reset button are enabled only when SMTP is the selected mail type.
    ''' </summary>
    Private Sub ToggleMailSettings()
        'enable the email settings panel if SMTP is selected
        txtBoxEmail.Enabled = RadioBtnSMTP.Checked
        TxtBoxMailServer.Enabled = RadioBtnSMTP.Checked
        TxtBoxMailUser.Enabled = RadioBtnSMTP.Checked
        NumTxtPort.Enabled = RadioBtnSMTP.Checked
        TxtBoxMailPW.Enabled = RadioBtnSMTP.Checked
        ChkSSL.Enabled = RadioBtnSMTP.Checked
        ButtonResetEmail.Enabled = RadioBtnSMTP.Checked
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the radio button being cleared and for the one being set. The
    ''' Checked test lets only the newly selected button refresh the fields.
    ''' </summary>
    Private Sub RadioBtnOutlook_CheckedChanged(sender As Object, e As EventArgs) Handles RadioBtnOutlook.CheckedChanged
        If RadioBtnOutlook.Checked Then
            ToggleMailSettings()
        End If

    End Sub
    Private Sub RadioBtnSMTP_CheckedChanged(sender As Object, e As EventArgs) Handles RadioBtnSMTP.CheckedChanged
        If RadioBtnSMTP.Checked Then
            ToggleMailSettings()
        End If
    End Sub

    Private Sub RadioBtnDefault_CheckedChanged(sender As Object, e As EventArgs) Handles RadioBtnDefault.CheckedChanged

        If RadioBtnDefault.Checked Then
            ToggleMailSettings()
        End If

    End Sub

    Private Sub RadioBtnDefault_Click(sender As Object, e As EventArgs) Handles RadioBtnDefault.Click

    End Sub

    Private Sub RadioBtnDefault_MouseHover(sender As Object, e As EventArgs) Handles RadioBtnDefault.MouseHover
        ' Gives the tooltip a title while the pointer is over this option; MouseLeave clears it so
        ' other tooltips show without it.
        ToolTipHelp.ToolTipTitle = "Use default mail"
    End Sub

    Private Sub RadioBtnDefault_MouseLeave(sender As Object, e As EventArgs) Handles RadioBtnDefault.MouseLeave
        ToolTipHelp.ToolTipTitle = ""
    End Sub

    ''' <summary>
    ''' The three system checkboxes exclude one another but may all be clear. Clearing the others
    ''' fires their handlers, which do nothing when unchecked, so there is no loop.
    ''' </summary>
    Private Sub CheckBoxGpass_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxGpass.CheckedChanged
        If CheckBoxGpass.Checked Then
            CheckBoxVision.Checked = False
            CheckBoxEMIS.Checked = False

        End If
    End Sub

    Private Sub CheckBoxVision_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxVision.CheckedChanged
        If CheckBoxVision.Checked Then
            CheckBoxGpass.Checked = False
            CheckBoxEMIS.Checked = False
        End If
    End Sub


    Private Sub CheckBoxEMIS_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxEMIS.CheckedChanged

        If CheckBoxEMIS.Checked Then
            CheckBoxGpass.Checked = False
            CheckBoxVision.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' reset specified fields to initial default values
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ButtonReset_Click(sender As Object, e As EventArgs) Handles ButtonResetEmail.Click
        ' Restores the server, port and SSL defaults from SVToolMain and clears the password. The
        ' email address and account name are left as they are.
        TxtBoxMailServer.Text = SVToolMain.EmailDefaultServer
        NumTxtPort.Text = SVToolMain.EmailDefaultPort
        ChkSSL.Checked = SVToolMain.EmailDefaultUseSSL

        TxtBoxMailPW.Text = ""
    End Sub

    Private Sub txtBoxEmail_GotFocus(sender As Object, e As EventArgs) Handles txtBoxEmail.GotFocus
        ' Mirroring is switched on only when the account name is empty at the moment the email box
        ' gains focus. Text assigned in Load is therefore never copied.
        If TxtBoxMailUser.Text = "" Then
            ModifyUserName = True
        End If
    End Sub

    Private Sub txtBoxEmail_LostFocus(sender As Object, e As EventArgs) Handles txtBoxEmail.LostFocus
        ModifyUserName = False
    End Sub

    ''' <summary>
    ''' if account name field was empty then copy any email typed into account name
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtBoxEmail_TextChanged(sender As Object, e As EventArgs) Handles txtBoxEmail.TextChanged
        ' For example, typing into the email box with an empty account name fills the account name
        ' character by character until focus leaves.
        If ModifyUserName Then
            TxtBoxMailUser.Text = txtBoxEmail.Text
        End If
    End Sub

    Private Sub TxtBoxMailServer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtBoxMailServer.KeyPress
        ' Marking the key as handled stops the "@" or space from being entered. The tooltip then
        ' shows for 5 seconds at a fixed point relative to the form.
        If (e.KeyChar = "@"c Or e.KeyChar = " "c) Then
            e.Handled = True
            ToolTipHelp.Show("Outgoing mail server cannot contain the @ symbol or spaces." + vbCrLf + vbCrLf + _
                             "The outgoing mail server should normally be set to " + SVToolMain.EmailDefaultServer, _
                             Me, New Point(170, 38), 5000)

        End If
    End Sub
End Class
