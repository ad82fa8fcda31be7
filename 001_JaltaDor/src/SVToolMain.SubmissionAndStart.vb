Imports System.Data.SqlClient
Imports CrystalDecisions.Windows.Forms
Imports System.Security.Cryptography
Imports System.Text
Imports System.Xml
Imports System.IO
Imports System.Net
Imports System.Globalization

Partial Public Class SVToolMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up a clinician's display name by code in the Clinicians table of the given dataset.
    ''' Only the first matching row is used, and no match or a null Name gives "". The name is
    ''' lowered before ToTitleCase because TextInfo.ToTitleCase leaves words that are entirely upper
    ''' case unchanged. So "WARD NURSE" would come back as it is, while "ward nurse" becomes "Ward
    ''' Nurse".
    ''' </summary>
    Public Shared Function getClinician(ByVal maindataset As DataSet, ByVal ClinicianCode As String) As String
        ' Single quotes are doubled because the code sits inside a quoted DataTable.Select filter.
        ' A code of O'B becomes 'O''B', which matches the literal text instead of ending the
        ' string early.
        Dim ClinRows() As DataRow = maindataset.Tables("Clinicians").Select("Code = '" & Replace(ClinicianCode, "'", "''") & "'")
        If ClinRows.Length > 0 Then
            getClinician = ""
            If Not IsDBNull(ClinRows(0)("Name")) Then getClinician = Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase((ClinRows(0)("Name")).ToString.ToLower)
        Else
            getClinician = ""
        End If
    End Function

    ''' <summary>
    ''' Handler for the "Print force claim" tree menu item. The selected node's Tag must be a
    ''' TreeInfo. The handler then climbs toward the root to the first node whose TreeInfo is a main
    ''' node, and acts only if that node allows a forced claim.
    ''' </summary>
    Private Sub forceClaim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contextClaim.Click
        Dim selectedNode As TreeNode = ServiceTab.getSelectedNode(TabControlServices.SelectedTab.Name)
        If Not selectedNode Is Nothing Then
            Dim selectedNodeInfo As TreeInfo = Nothing
            If Not selectedNode.Tag Is Nothing Then
                ' The test is on the type's name, so any type whose full name ends with TreeInfo
                ' passes. The assignment below then converts the Object at run time.
                If selectedNode.Tag.GetType().ToString().EndsWith("TreeInfo") Then
                    selectedNodeInfo = selectedNode.Tag
                End If
            End If
            If Not selectedNodeInfo Is Nothing Then
                Dim tmpNode As TreeNode = selectedNode
                Dim tmpNodeInfo As TreeInfo = Nothing
                ' Each pass reads the current node's TreeInfo. A main node ends the loop, while a
                ' non-main node or a node with no Tag moves up one level. Reaching level 0 stops
                ' the climb before that root's Tag is read, so a main node has to sit at level 1
                ' or deeper to be found. Otherwise tmpNodeInfo still holds the last non-main info,
                ' and the IsMainNode test below rejects it.
                While True
                    If tmpNode.Level = 0 Then Exit While
                    If Not tmpNode.Tag Is Nothing Then
                        If tmpNode.Tag.GetType().ToString().EndsWith("TreeInfo") Then
                            tmpNodeInfo = tmpNode.Tag
                        Else
                            tmpNodeInfo = Nothing
                        End If
                        If Not tmpNodeInfo Is Nothing Then
                            If tmpNodeInfo.IsMainNode Then
                                Exit While
                            Else
                                tmpNode = tmpNode.Parent
                            End If
                        End If
                    Else
                        tmpNode = tmpNode.Parent
                    End If

                End While
                If Not tmpNodeInfo Is Nothing Then
                    ' And evaluates both sides; here both are plain property reads. IsMainNode is
                    ' tested again because the loop can stop at level 0 holding a non-main
                    ' TreeInfo.
                    If tmpNodeInfo.AllowForceClaim And tmpNodeInfo.IsMainNode Then
                        ' The wait cursor covers the forceClaim call, and Cursor.Current goes back
                        ' to the arrow once it returns.
                        Cursor.Current = Cursors.WaitCursor
                        forceClaim(tmpNode)
                        Cursor.Current = Cursors.Arrow
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does the same climb to the main node as forceClaim_Click, but for the "Email force claim"
    ''' item, and passes the node found to EmailForceClaim. The two loops match line for line, so a
    ''' change to one belongs in the other.
    ''' </summary>
    Private Sub forceEmailClaim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextEmailClaim.Click
        Dim selectedNode As TreeNode = ServiceTab.getSelectedNode(TabControlServices.SelectedTab.Name)
        If Not selectedNode Is Nothing Then
            Dim selectedNodeInfo As TreeInfo = Nothing
            If Not selectedNode.Tag Is Nothing Then
                If selectedNode.Tag.GetType().ToString().EndsWith("TreeInfo") Then
                    selectedNodeInfo = selectedNode.Tag
                End If
            End If
            If Not selectedNodeInfo Is Nothing Then
                Dim tmpNode As TreeNode = selectedNode
                Dim tmpNodeInfo As TreeInfo = Nothing
                While True
                    If tmpNode.Level = 0 Then Exit While
                    If Not tmpNode.Tag Is Nothing Then
                        If tmpNode.Tag.GetType().ToString().EndsWith("TreeInfo") Then
                            tmpNodeInfo = tmpNode.Tag
                        Else
                            tmpNodeInfo = Nothing
                        End If
                        If Not tmpNodeInfo Is Nothing Then
                            If tmpNodeInfo.IsMainNode Then
                                Exit While
                            Else
                                tmpNode = tmpNode.Parent
                            End If
                        End If
                    Else
                        tmpNode = tmpNode.Parent
                    End If

                End While
                If Not tmpNodeInfo Is Nothing Then
                    If tmpNodeInfo.AllowForceClaim And tmpNodeInfo.IsMainNode Then
                        Cursor.Current = Cursors.WaitCursor
                        Me.EmailForceClaim(tmpNode)
                        Cursor.Current = Cursors.Arrow
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Overridable with an empty body. Here the print action does nothing, and the handler's cursor
    ''' change is its only visible effect.
    ''' </summary>
    Public Overridable Sub forceClaim(ByVal ClaimNode As TreeNode)
    End Sub

    ''' <summary>
    ''' Builds the error text for an e-mailed forced claim and opens the EmailForceClaim dialog
    ''' modally with the node's service name and CHI number. The node's Tag has to be a TreeInfo;
    ''' the handler above passes only such a main node.
    ''' </summary>
    Public Overridable Sub EmailForceClaim(ByVal ClaimNode As TreeNode)

        Dim claimNodeInfo As TreeInfo = Nothing
        If Not ClaimNode.Tag Is Nothing Then
            If ClaimNode.Tag.GetType().ToString().EndsWith("TreeInfo") Then
                claimNodeInfo = ClaimNode.Tag
            End If
        End If
        Dim pendingerrors As String = ""
        ' Only direct children showing the red cross icon are read, and their texts are joined one
        ' per line. For example, children "No BP" and "No weight" give "No BP", CRLF, "No weight".
        ' With none, the claim node's own text is used instead.
        For Each errorNode As TreeNode In ClaimNode.Nodes
            If errorNode.ImageIndex = TreeIcon._13_RedCross Then
                If pendingerrors = "" Then
                    pendingerrors = errorNode.Text
                Else
                    pendingerrors = pendingerrors & vbCrLf & errorNode.Text
                End If
            End If
        Next
        If pendingerrors = "" Then
            pendingerrors = ClaimNode.Text
        End If

        Dim emailF As New EmailForceClaim(claimNodeInfo.ServiceName, claimNodeInfo.CHINumber, pendingerrors)
        emailF.ShowDialog()
    End Sub

    ''' <summary>
    ''' HasFails is cleared by ResetTool. While it is False, a message is shown in place of an empty
    ''' report.
    ''' </summary>
    Private Sub menuAllFails_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menuAllFails.Click
        If HasFails Then
            ShowFailsReport("TalriVik SV - Fails Report", False, RcData)
        Else
            MessageBox.Show("There are no failing patients to report on")
        End If
    End Sub

    ''' <summary>
    ''' Shared, so it can be called with any dataset that holds a Fails table. The Crystal report is
    ''' bound to that table and given the practice and audit-period values from the shared fields as
    ''' parameters. A non-empty SelectFormula becomes the record selection formula, while "" leaves
    ''' every row of the table in the report. The viewer is shown modeless, so the call returns at
    ''' once.
    ''' </summary>
    Public Shared Sub ShowFailsReport(ByVal Title As String, ByVal Annual As Boolean, ByVal MainDataSet As DataSet, Optional ByVal SelectFormula As String = "")
        Dim Viewer As New Reports
        Dim FailsReport As New Fails
        Viewer.Text = Title
        Viewer.CrystalReportViewer1.ReportSource = FailsReport
        FailsReport.SetDataSource(MainDataSet.Tables("Fails"))
        FailsReport.ParameterFields("PracticeName").CurrentValues.AddValue(PracticeName)
        FailsReport.ParameterFields("PracticeCode").CurrentValues.AddValue(PracticeCode)
        FailsReport.ParameterFields("Annual").CurrentValues.AddValue(Annual)
        FailsReport.ParameterFields("AuditStart").CurrentValues.AddValue(AuditStart)
        FailsReport.ParameterFields("AuditEnd").CurrentValues.AddValue(AuditEnd)
        If SelectFormula <> "" Then
            FailsReport.RecordSelectionFormula = SelectFormula
        End If
        Viewer.Show()
    End Sub

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        sendSubmission()
    End Sub

    ''' <summary>
    ''' Overridable. The order matters: popSubmit fills the Submit table that createXML writes, and
    ''' the written file's path becomes the attachment. The mail goes to the address that the CHP
    ''' list holds for the configured CHP. A receipt copy is added when EnableReceiptEmail is on and
    ''' ReceiptEmail is not empty.
    ''' </summary>
    Public Overridable Sub sendSubmission()
        popSubmit()
        Dim submissionFile As String = createXML(True)
        Dim submissionemail As String = CHPlist.getEmail(CHP)
        Dim receipt() As String = Nothing
        If EnableReceiptEmail And ReceiptEmail <> "" Then receipt = New String() {ReceiptEmail}
        sendEmail(submissionemail, "Monthly Submission", "", submissionFile, receipt)

        ' Raises the main form above any window the mail step left in front, such as the
        ' credentials dialog.
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' Fills the Submit table from the claims left in the Export table, with the practice's name
    ''' and code on each row. Rows from an earlier submission are cleared first.
    ''' </summary>
    Public Sub popSubmit()
        ' Clearing first keeps rows from an earlier export or submission out of this one.
        RcData.Submit.Clear()
        ' Select() with no filter returns current rows only. Claims removed with the Export grid's
        ' Delete button are marked deleted or dropped, so they are left out here.
        For Each claim As DataRow In RcData.Export.Select()
            Dim newRow As DataRow = RcData.Submit.NewRow
            ' A null StartDate leaves Date unset in the new row. Otherwise the date is written as
            ' text in day/month/year order, so 7 March becomes "07/03/" followed by the four-digit
            ' year.
            If Not IsDBNull(claim("StartDate")) Then newRow("Date") = CDate(claim("StartDate")).ToString("dd/MM/yyyy")
            newRow("CHINumber") = claim("CHINumber")
            newRow("Service") = claim("Service")
            newRow("Code") = claim("ServiceCode")
            newRow("Amount1") = claim("Payment1")
            newRow("Amount2") = claim("Payment2")
            newRow("Amount3") = claim("Payment3")
            newRow("TotalAmount") = claim("TotalPayment")
            newRow("Practice") = PracticeName
            newRow("PracticeCode") = PracticeCode
            newRow("Encounter") = claim("EncounterKey")
            RcData.Submit.Rows.Add(newRow)
        Next
    End Sub

    ''' <summary>
    ''' Writes the submission file: the practice's details and the rows of the Submit table, in
    ''' SubmissionDir, named from the practice code and the audit end date. A file of that name is
    ''' replaced.
    ''' </summary>
    ''' <param name="ForSubmission">True when the file goes with the submission e-mail; False
    ''' (Export) tells the user where it was saved.</param>
    ''' <returns>The path of the file, or "" when it could not be written.</returns>
    Public Function createXML(ByVal ForSubmission As Boolean) As String
        ' SubmitFile stays "" until the path is built, and "" is what callers get when writing
        ' fails.
        Dim SubmitFile As String = ""
        Dim w As XmlTextWriter = Nothing
        Try
            ' The name joins the practice code and AuditEnd as yyyyMMdd, so code P01 gives "P01_",
            ' then the eight date digits, then ".xml". Path.Combine puts the file in
            ' SubmissionDir. An empty SubmissionDir leaves just the file name, which resolves
            ' against the current directory.
            SubmitFile = Path.Combine(SubmissionDir, PracticeCode & "_" & AuditEnd.ToString("yyyyMMdd") & ".xml")
            w = New XmlTextWriter(SubmitFile, Encoding.UTF8)
            w.Formatting = Formatting.Indented
            w.Indentation = 4
            w.WriteStartDocument()
            ' The document has a Submission root. It holds a PracticeDetails element with the
            ' practice, the CHP and the audit dates as dd/MM/yyyy, followed by the Submit table's
            ' own XML.
            w.WriteStartElement("Submission")
            w.WriteStartElement("PracticeDetails")
            w.WriteElementString("PracticeName", PracticeName)
            w.WriteElementString("PracticeCode", PracticeCode)
            w.WriteElementString("CHP", CHP)
            w.WriteElementString("AuditStart", AuditStart.ToString("dd/MM/yyyy"))
            w.WriteElementString("AuditEnd", AuditEnd.ToString("dd/MM/yyyy"))
            w.WriteEndElement()
            ' DataTable.WriteXml writes through the already open writer, so the table lands inside
            ' Submission before the root element is closed.
            RcData.Submit.WriteXml(w)
            w.WriteEndElement()
            w.Close()
        Catch ex As Exception
            ' Any failure, such as a missing folder or a locked file, shows the error and returns
            ' "" before the saved-file message below can appear.
            MessageBox.Show("The submission file could not be saved." & vbCrLf & vbCrLf & ex.Message, "Submission file", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return ""
        Finally
            ' The Finally closes the writer on the failure path as well, so the file handle is
            ' released even when writing stops halfway.
            If w IsNot Nothing Then w.Close()
        End Try
        ' A call with False, as from the Export button, tells the user where the file went. The
        ' submission path goes straight on to the mail.
        If Not ForSubmission Then
            MessageBox.Show("The submission file has been saved as" & vbCrLf & SubmitFile, "Submission file", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Return SubmitFile
    End Function

    ''' <summary>
    ''' Export writes the same file a submission would, without sending it.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        popSubmit()
        createXML(False)
    End Sub

    ''' <summary>
    ''' The Delete button of a claim's row takes the claim out of the Export table, so it is
    ''' neither exported nor submitted.
    ''' </summary>
    Private Sub ExportDataGridView_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles ExportDataGridView.CellContentClick
        ' A RowIndex of -1 is the header row, so header clicks are ignored. The column is compared
        ' by reference with the Delete button column. Removing through the binding source deletes
        ' the row from the bound Export table, and popSubmit then no longer sees it.
        If e.RowIndex >= 0 AndAlso ExportDataGridView.Columns(e.ColumnIndex) Is Delete Then
            ExportBindingSource1.RemoveAt(e.RowIndex)
        End If
    End Sub

    ''' <summary>
    ''' Reads the update list at updateURL and compares localVersion with the entry whose name
    ''' equals localName. reportIfLatest adds the "latest version" message for the menu's manual
    ''' check. The start-up call passes no argument, so it stays silent unless a newer version is
    ''' found. Connection and parse failures are swallowed, and no message appears when no entry
    ''' matches.
    ''' </summary>
    Public Sub CheckForUpdates(ByVal Optional reportIfLatest As Boolean = False)
        Dim req As System.Net.WebRequest = System.Net.WebRequest.Create(updateURL)
        ' BypassCache makes each check fetch the list from the server rather than from a cached
        ' copy.
        req.CachePolicy = New System.Net.Cache.HttpRequestCachePolicy(System.Net.Cache.HttpRequestCacheLevel.BypassCache)
        Dim resp As System.Net.WebResponse = Nothing
        Try
            ' A failed request leaves resp as Nothing, which skips the rest of the check.
            resp = req.GetResponse()
        Catch ex As Exception

        End Try

        If Not resp Is Nothing Then
            Try
                Dim reader As StreamReader
                Dim UpdateXML As XmlDocument
                Dim updateversion As String = ""
                Dim downloadPageUrl As String = ""
                Dim ServiceNode As XmlElement
                Dim updateavailable As Boolean = False
                reader = New StreamReader(resp.GetResponseStream, System.Text.Encoding.ASCII)
                UpdateXML = New XmlDocument
                ' With no resolver, external entities and DTDs that the document references are
                ' not fetched.
                UpdateXML.XmlResolver = Nothing
                UpdateXML.LoadXml(reader.ReadToEnd)
                ' ChildNodes(1) takes the second top-level node, so the document is expected to
                ' open with an XML declaration followed by the root element. Each child of the
                ' root is read for its name, version and updateUrl elements, and the first child
                ' whose name matches is used.
                Dim Root As XmlElement = UpdateXML.ChildNodes(1)
                For Each ServiceNode In Root.ChildNodes
                    If ServiceNode.Item("name").InnerText = localName Then
                        updateavailable = True
                        updateversion = ServiceNode.Item("version").InnerText
                        downloadPageUrl = ServiceNode.Item("updateUrl").InnerText
                        Exit For
                    End If
                Next
                If updateavailable Then
                    Dim updateString As String = ""
                    ' Versions are compared as integers made by removing the dots. "2.1.4" gives
                    ' 214 and "2.1.3" gives 213, so a list at 2.1.4 offers the download to a 2.1.3
                    ' install. A version that is not digits and dots throws, and the Catch below
                    ' swallows it.
                    Dim updateversionVal As Integer = CInt(updateversion.Replace(".", ""))
                    Dim localVersionVal As Integer = CInt(localVersion.Replace(".", ""))

                    If updateversionVal <= localVersionVal Then
                        If reportIfLatest Then
                            MessageBox.Show("You are currently using the latest version")
                        End If
                    ElseIf updateversionVal > localVersionVal Then
                        If MessageBox.Show("An update is available for download, do you want to visit the download page now?", "Update available", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            Dim startInfo As New System.Diagnostics.ProcessStartInfo("explorer", downloadPageUrl)
                            System.Diagnostics.Process.Start(startInfo)
                        End If
                    End If
                End If

            Catch ex As Exception

            Finally
                ' Once a response exists, it is closed whatever happened while reading it.
                resp.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Builds the body of the test mail. Without SettingsForm, it describes the saved settings held
    ''' in the shared fields. With SettingsForm, it uses the dialog's current, possibly unsaved,
    ''' values. Both branches list each service in availableServices order, and separately those
    ''' whose settings check box is ticked.
    ''' </summary>
    Public Shared Function GetTestMailBody(ByVal Optional SettingsForm As settings = Nothing) As String
        Dim ServiceList As String = ""
        Dim ActiveServices As String = ""
        For Each s As ServiceControls In availableServices
            If ServiceList = "" Then
                ServiceList = s.fullName
            Else
                ServiceList = ServiceList & ", " & s.fullName
            End If
            If s.settingsChkBox.Checked = True Then
                If ActiveServices = "" Then
                    ActiveServices = s.fullName
                Else
                    ActiveServices = ActiveServices & ", " & s.fullName
                End If
            End If
        Next
        Dim Server As String = ""
        If SettingsForm Is Nothing Then
            If UseOutlook Then
                Server = "This mail was sent using outlook"
            ElseIf UseSMTPmail Then
                Server = "This mail was sent using the following settings" & vbNewLine & "Servername: " & MailServer & vbNewLine & "Port: " & MailPort & vbNewLine & "SSL: " & MailUseSSL.ToString
            Else
                Server = "This mail was sent using the default web mail settings"
            End If
            Dim Clinical As String = ""
            ' Each line overwrites Clinical, so when several systems are ticked only the last
            ' ticked one in this order is reported.
            If UseGPass Then Clinical = "Clinical System: GPass" & vbNewLine
            If UseVision Then Clinical = "Clinical System: Vision" & vbNewLine
            If UseEMIS Then Clinical = "Clinical System: EMIS" & vbNewLine

            Dim submissionemail As String = CHPlist.getEmail(CHP)
            Dim Message As String = localName & " version: " & localVersion & vbNewLine &
            "Practice Name: " & PracticeName & vbNewLine &
            "Practice Number: " & PracticeCode & vbNewLine &
            "CHP: " & CHP & vbNewLine &
            "Submission Email Address: " & submissionemail & vbNewLine &
            Clinical & vbNewLine & vbNewLine &
            "Database Server: " & ServerName & vbCrLf & "Database Name:" & ReportsDB & vbCrLf & vbCrLf &
            Server & vbCrLf & vbCrLf &
            "Enabled Services:" & ActiveServices & vbCrLf & vbCrLf &
            "Available Services: " & ServiceList
            Return Message
        Else
            If SettingsForm.RadioBtnOutlook.Checked Then
                Server = "This mail was sent using outlook"
            ElseIf SettingsForm.RadioBtnSMTP.Checked Then
                Dim port As String = SettingsForm.NumTxtPort.Text
                ' An empty port box is shown as the SMTP default. This matches sendEmail, which
                ' leaves the client's port unset when the text is empty.
                If port = "" Then
                    port = "Default (25)"
                End If
                Server = "This mail was sent using the following settings" & vbNewLine & "Servername: " & SettingsForm.TxtBoxMailServer.Text & vbNewLine & "Port: " & port & vbNewLine & "SSL: " & SettingsForm.ChkSSL.Checked.ToString

            Else
                Server = "This mail was sent using the default web mail settings"
            End If

            Dim Clinical As String = ""
            If SettingsForm.CheckBoxGpass.Checked Then Clinical = "Clinical System: GPass" & vbNewLine
            If SettingsForm.CheckBoxVision.Checked Then Clinical = "Clinical System: Vision" & vbNewLine
            If SettingsForm.CheckBoxEMIS.Checked Then Clinical = "Clinical System: EMIS" & vbNewLine

            ' The address comes from the CHP chosen in the dialog, which may differ from the saved
            ' CHP.
            Dim submissionemail As String = CHPlist.getEmail(SettingsForm.ComboBoxCHP.Text)
            Dim Message As String = localName & " version: " & localVersion & vbNewLine &
            vbNewLine &
            "Practice Name: " & SettingsForm.TxtBoxPracticeName.Text & vbNewLine &
            "Practice Number: " & SettingsForm.TxtBoxPracticeCode.Text & vbNewLine &
            "CHP: " & SettingsForm.ComboBoxCHP.Text & vbNewLine &
            "Submission Email Address: " & submissionemail & vbNewLine &
            Clinical & vbNewLine & vbNewLine &
            "Database Server: " & SettingsForm.txtBoxServerName.Text & vbCrLf & "Database Name:" & SettingsForm.txtBoxReportsDB.Text & vbCrLf & vbCrLf &
            Server & vbCrLf & vbCrLf &
            "Enabled Services:" & ActiveServices & vbCrLf & vbCrLf &
            "Available Services: " & ServiceList
            Return Message
        End If

    End Function


    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        CheckForUpdates(True)
    End Sub


    Public Overridable Sub menuPrintBlankClaim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuPrintBlankClaim.Click
    End Sub


    Public Sub checkForAddons()
        Dim AddonList As New Addons(False)
        AddonList.Text = localName & " - Addons"
        If AddonList.AddonsFound Then
            AddonList.Show()
        End If

    End Sub

    ''' <summary>
    ''' Runs on the worker thread. The file name is the text after the last "/" of the location, so
    ''' a location ending in /setup.exe gives setup.exe. The file is saved to
    ''' Application.StartupPath followed by that name. e.Result is set only when the download
    ''' succeeded, and an error leaves it Nothing.
    ''' </summary>
    Private Sub DownloadBackgroundWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles DownloadBackgroundWorker.DoWork
        Dim ErrorMsg As String = ""
        Dim DownloadLocation As String = e.Argument
        Dim FileName As String = ""
        Try
            Dim myWebClient As New System.Net.WebClient()
            FileName = DownloadLocation.Split("/")(DownloadLocation.Split("/").Length - 1)
            myWebClient.DownloadFile(DownloadLocation, System.Windows.Forms.Application.StartupPath & FileName)
        Catch ex As Exception
            ErrorMsg = ex.Message
        End Try
        If ErrorMsg = "" Then
            e.Result = FileName
        End If
    End Sub

    ''' <summary>
    ''' Runs once DoWork has ended and starts the file at the same StartupPath-plus-name path that
    ''' DoWork saved it under.
    ''' </summary>
    Private Sub DownloadBackgroundWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles DownloadBackgroundWorker.RunWorkerCompleted
        Dim updateLocation As String = Application.StartupPath & e.Result
        System.Diagnostics.Process.Start(updateLocation)
    End Sub

    ''' <summary>
    ''' Adds one row per call to the Financial table that menuFinSummary_Click reports on. Nothing
    ''' merges rows, so two calls for one service give two rows.
    ''' </summary>
    Public Shared Sub AddToFinancial(ByVal MainDataSet As DataSet, ByVal serviceName As String, ByVal claims As Integer, ByVal budget As Decimal, ByVal payment As Decimal)
        Dim newRow As DataRow = MainDataSet.Tables("Financial").NewRow
        newRow("Service") = serviceName
        newRow("Claims") = claims
        newRow("Budget") = budget
        newRow("Payment") = payment
        MainDataSet.Tables("Financial").Rows.Add(newRow)
    End Sub

    ''' <summary>
    ''' Builds the period financial summary from the Financial table. It is given the practice, the
    ''' audit period and totalAnnualBudget as parameters, and like ShowFailsReport it opens
    ''' modeless.
    ''' </summary>
    Private Sub menuFinSummary_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menuFinSummary.Click
        Dim Viewer As New Reports
        Viewer.Text = "TalriVik SV - Period financial summary"
        Dim FinancialReport As New FinancialSummary
        Viewer.CrystalReportViewer1.ReportSource = FinancialReport
        FinancialReport.SetDataSource(RcData.Tables("Financial"))
        FinancialReport.ParameterFields("PracticeName").CurrentValues.AddValue(PracticeName)
        FinancialReport.ParameterFields("PracticeCode").CurrentValues.AddValue(PracticeCode)
        FinancialReport.ParameterFields("AuditStart").CurrentValues.AddValue(AuditStart)
        FinancialReport.ParameterFields("AuditEnd").CurrentValues.AddValue(AuditEnd)
        FinancialReport.ParameterFields("TotalBudget").CurrentValues.AddValue(totalAnnualBudget)
        Viewer.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim Aboutbox As New About
        Aboutbox.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the vendor's web page by passing its address to explorer.
    ''' </summary>
    Private Sub VisitTalriVikWebsiteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VisitTalriVikWebsiteToolStripMenuItem.Click
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("explorer", "http://www.vendor-site.example")
        System.Diagnostics.Process.Start(startInfo)
    End Sub

    Private Sub CheckForAddonsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckForAddonsToolStripMenuItem.Click
        checkForAddons()
    End Sub

    Private Sub MenuEOYrun_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuEOYrun.Click
        Dim EOY As New EOYDownloader(localName)
        EOY.RunEOY(True)
    End Sub

    Private Sub MenuForceEOYUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuForceEOYUpdate.Click
        ' The module on disk is put aside, so a new downloader finds none and downloads it again.
        Dim EOY As New EOYDownloader(localName)
        ' Only an available module is removed and fetched again. The first downloader is disposed
        ' before the second one is made.
        If EOY.Available Then
            EOY.DeleteModule()
            EOY.Dispose()
            EOY = New EOYDownloader(localName)
            EOY.RunEOY(True)
        End If
    End Sub

    ''' <summary>
    ''' NavComplete latches after the first navigation, so only the first page loaded is checked. If
    ''' that page's title is not the expected news title, for example because an error page loaded,
    ''' the browser is hidden and the default panel shown. Later navigations never hide it again.
    ''' </summary>
    Private Sub WebBrowserNews_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowserNews.Navigated
        If NavComplete = False Then
            If Not WebBrowserNews.DocumentTitle = "Talrivik News" Then
                WebBrowserNews.Hide()
                PanelDefault.Show()
            End If
            NavComplete = True
        End If

    End Sub

    ''' <summary>
    ''' Downloads the default mail settings into an EmailSettings file beside the program and
    ''' returns that file's path. If the download fails, a copy left by an earlier download is used.
    ''' With no copy the result is "", and sendEmail then keeps its built-in defaults.
    ''' </summary>
    Public Shared Function GetWebMail() As String
        Dim mailSettingsUri As System.Uri
        mailSettingsUri = New System.Uri(mailSettingsUrl)
        Dim client As New System.Net.WebClient
        Try
            client.DownloadFile(mailSettingsUri, Application.StartupPath & "/EmailSettings.talrivik")
            Return Application.StartupPath & "/EmailSettings.talrivik"
        Catch ex As Exception
            If System.IO.File.Exists(Application.StartupPath & "/EmailSettings.talrivik") Then
                Return Application.StartupPath & "/EmailSettings.talrivik"
            Else
                Return ""
            End If
        End Try
    End Function

    ''' <summary>
    ''' Sends a mail by the chosen method: Outlook, SMTP (MailServer, MailPort, MailUserName,
    ''' MailPassword, MailUseSSL, from UserEmail) or the default mail settings that GetWebMail
    ''' fetches (EmailDefaultServer, EmailDefaultPort and EmailDefaultUseSSL when there are none).
    ''' When the SMTP server refuses the credentials, EmailAuthentication asks for them again.
    ''' A failure is shown to the user.
    ''' </summary>
    ''' <param name="toAddress">Address the mail goes to.</param>
    ''' <param name="subject">Subject line.</param>
    ''' <param name="body">Plain text of the mail.</param>
    ''' <param name="Attachment">Path of the file to attach (Nothing or "" for none), or the settings
    ''' dialog: a test mail is sent with the dialog's unsaved mail settings.</param>
    ''' <param name="CopyTo">Addresses that get a copy; Nothing or empty for none.</param>
    ''' <returns>True when the mail went.</returns>
    Public Shared Function sendEmail(ByVal toAddress As String, ByVal subject As String, ByVal body As String, ByVal Attachment As Object, Optional ByVal CopyTo() As String = Nothing) As Boolean
        ' Attachment carries one of two things. A settings dialog marks a test mail sent with
        ' unsaved settings, and in that case no file is attached. Anything else is taken as a file
        ' path.
        Dim SettingsForm As settings = TryCast(Attachment, settings)
        Dim AttachFile As String = ""
        If SettingsForm Is Nothing And Not Attachment Is Nothing Then AttachFile = Attachment.ToString
        Dim Copies As String = ""
        ' The copy addresses become one comma-separated string, the form that both Outlook's CC
        ' field and MailMessage.CC.Add accept.
        If Not CopyTo Is Nothing Then Copies = Join(CopyTo, ",")
        Dim byOutlook As Boolean = UseOutlook
        Dim bySMTP As Boolean = UseSMTPmail
        ' The dialog's radio buttons override the saved method. When neither Outlook nor SMTP is
        ' chosen, the default mail path runs.
        If Not SettingsForm Is Nothing Then
            byOutlook = SettingsForm.RadioBtnOutlook.Checked
            bySMTP = SettingsForm.RadioBtnSMTP.Checked
        End If

        Try
            If byOutlook Then
                ' Outlook is late-bound through COM, so there is no compile-time reference to it.
                ' True is returned once Send is called, without the credential retry that SMTP
                ' gets.
                Dim olApp As Object = CreateObject("Outlook.Application")
                Dim olMail As Object = olApp.CreateItem(0)                                  '0 = mail item
                olMail.To = toAddress
                If Copies <> "" Then olMail.CC = Copies
                olMail.Subject = subject
                olMail.Body = body
                If AttachFile <> "" Then olMail.Attachments.Add(AttachFile)
                olMail.Send()
                Return True
            End If

            ' The built-in defaults are the starting point. SMTP replaces them with saved or
            ' dialog values, and the default path replaces them with the downloaded file's values
            ' when such a file exists. Only SMTP sets a user name, so the other paths send without
            ' credentials.
            Dim Server As String = EmailDefaultServer
            Dim Port As String = EmailDefaultPort
            Dim SSL As Boolean = EmailDefaultUseSSL
            Dim FromAddress As String = UserEmail
            Dim UserName As String = ""
            Dim Password As String = ""
            If bySMTP And SettingsForm Is Nothing Then
                Server = MailServer
                Port = MailPort
                SSL = MailUseSSL
                UserName = MailUserName
                Password = MailPassword
            ElseIf bySMTP Then
                Server = SettingsForm.TxtBoxMailServer.Text
                Port = SettingsForm.NumTxtPort.Text
                SSL = SettingsForm.ChkSSL.Checked
                FromAddress = SettingsForm.txtBoxEmail.Text
                UserName = SettingsForm.TxtBoxMailUser.Text
                Password = SettingsForm.TxtBoxMailPW.Text
            Else
                'default mail: <EmailSettings> with <server>, <port>, <ssl> and <from>
                Dim SettingsFile As String = GetWebMail()
                If SettingsFile <> "" Then
                    Dim MailXML As New XmlDocument
                    MailXML.XmlResolver = Nothing
                    MailXML.Load(SettingsFile)
                    Server = MailXML.DocumentElement.Item("server").InnerText
                    Port = MailXML.DocumentElement.Item("port").InnerText
                    SSL = CBool(MailXML.DocumentElement.Item("ssl").InnerText)
                    FromAddress = MailXML.DocumentElement.Item("from").InnerText
                End If
            End If

            Dim Message As New Mail.MailMessage(FromAddress, toAddress, subject, body)
            If Copies <> "" Then Message.CC.Add(Copies)
            'read into memory: under Mono, disposing the message leaves a file attachment open
            If AttachFile <> "" Then Message.Attachments.Add(New Mail.Attachment(New MemoryStream(File.ReadAllBytes(AttachFile)), Path.GetFileName(AttachFile)))
            Dim Client As New Mail.SmtpClient(Server)
            ' Text that is not a number makes CInt throw, and the outer Catch reports it.
            If Port <> "" Then Client.Port = CInt(Port)                                    'empty: the SMTP default (25)
            Client.EnableSsl = SSL
            ' Repeats the send until it succeeds. Credentials are applied at the top of each pass,
            ' so details entered in the dialog below take effect on the retry. An empty user name
            ' sends without credentials.
            While True
                If UserName <> "" Then Client.Credentials = New NetworkCredential(UserName, Password)
                Try
                    Client.Send(Message)
                    Exit While
                Catch ex As Mail.SmtpException When bySMTP And (CInt(ex.StatusCode) = 530 Or CInt(ex.StatusCode) = 535)
                    'authentication required or refused: ask for the address, account and password
                    Dim Authentication As New EmailAuthentication(FromAddress, UserName)
                    ' Only SMTP status 530 or 535 on the SMTP path leads here; other errors leave
                    ' the loop for the outer Catch. Cancelling the dialog returns False without an
                    ' error message.
                    If Authentication.ShowDialog() <> DialogResult.OK Then Return False
                    FromAddress = Authentication.EmailAddress
                    UserName = Authentication.AccountName
                    Password = Authentication.AccountPassword
                    Message.From = New Mail.MailAddress(FromAddress)
                    ' New details go back where they came from: the shared fields for a normal
                    ' send, or the open dialog's boxes for a test, where saving the dialog stores
                    ' them. The shared fields are not written to the registry here.
                    If SettingsForm Is Nothing Then
                        UserEmail = FromAddress
                        MailUserName = UserName
                        MailPassword = Password
                    Else
                        SettingsForm.txtBoxEmail.Text = FromAddress
                        SettingsForm.TxtBoxMailUser.Text = UserName
                        SettingsForm.TxtBoxMailPW.Text = Password
                    End If
                End Try
            End While
            Message.Dispose()
            Return True
        Catch ex As Exception
            MessageBox.Show("The email could not be sent, please check the email settings and try again." & vbCrLf & vbCrLf & ex.Message, "Email Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Asks first, with No as the default button, because ResetTool empties every results table.
    ''' </summary>
    Private Sub MenuItemReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemReset.Click
        If MessageBox.Show("This will clear all the results from the current run." & vbCrLf & "Are you sure you want to continue?", "Continue?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
            ResetTool()
        End If
    End Sub

    ''' <summary>
    ''' The end of year report: the tool returns to the start and audits the last financial year.
    ''' </summary>
    Private Sub EndOfYearReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEndOfYearRep.Click, menuEoYReport.Click
        ' ResetTool(True) also calls initMonths(13) at its end.
        ResetTool(True)
    End Sub

    ''' <summary>
    ''' Overridable with an empty body. ResetTool calls it before each enhanced service runs its own
    ''' reset.
    ''' </summary>
    Public Overridable Sub ResetServices()
    End Sub

    ''' <summary>
    ''' Returns the form to its pre-run state. It resets the services and trees, re-enables the date
    ''' pickers, removes the result tabs, empties every RcData table, clears the run flags and
    ''' rebuilds the run buttons. With EOY, the months are reinitialised last, after the date
    ''' pickers have been set.
    ''' </summary>
    Public Sub ResetTool(Optional ByVal EOY As Boolean = False)
        LaunchEOY = False
        ServiceTab.Reset()
        ResetServices()
        For Each Service As EnhancedService In EnhancedServices
            Service.ResetService()
        Next
        MenuItemReset.Enabled = False
        ' The start picker gets text with day 01 and the current month and year, converted to a
        ' date by the current culture. The end picker gets today.
        DTPStart.Value = Now.ToString("01/MM/yyyy")
        DTPStart.Enabled = True
        DTPEnd.Value = Now.Date
        DTPEnd.Enabled = True
        ' Pages are cleared only when the count is not exactly one; a single page is left as it
        ' is.
        If TabControlServices.TabPages.Count <> 1 Then
            TabControlServices.Focus()                                                  'Mono: focus in a removed page makes Clear throw
            TabControlServices.TabPages.Clear()
            TabControlServices.Hide()
        End If
        ReportsMenu.Enabled = False
        DataPumpRunLogToolStripMenuItem.Enabled = False
        queryError = False
        PanelRun.Visible = True
        RunMenu.Visible = False
        RunMenu.Enabled = False
        RunMenu.DropDownItems.Clear()
        HasFails = False
        runStarted = False
        auditRun = False
        YearEndAudit = False
        submissionAudit = False
        ' Emptying every table drops the results, the Export and Submit claims, the Financial rows
        ' and the data pump log.
        For Each table As DataTable In RcData.Tables
            table.Clear()
        Next
        ' The run buttons are rebuilt only after the flags and tables above are reset.
        addRunButtonMenus()
        AddRangeButtons()
        RunSplitButton.Enabled = True
        Me.Text = localName
        If EOY Then
            initMonths(13)
        End If
    End Sub

    ''' <summary>
    ''' Start-up: the shared lists, the status controls, the tree menu, the report menu items, the
    ''' settings and the services, then the main screen as ResetTool leaves it.
    ''' </summary>
    Private Sub SVToolMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The shared collections are recreated on each load, so nothing from an earlier form
        ' instance carries over.
        availableServices = New List(Of ServiceControls)
        EnhancedServices = New List(Of EnhancedService)
        queryErrorTables = New Collections.ObjectModel.Collection(Of String)
        AuditFailed = New Collections.ObjectModel.Collection(Of String)
        AuditNoPatients = New Collections.ObjectModel.Collection(Of String)
        QueryReadcodes = New readCodeList
        QueryCareValues = New CareValueList
        QueryScripts = New ScriptList
        ES_labelStatus = LabelStatus
        ES_statusPanel = PanelStatus
        ' Mono makes a hidden control's window on the thread that first shows it, and the status
        ' panel is first shown from the audit thread; so its windows are made here, on this one.
        Dim statusHandles() As IntPtr = {PanelStatus.Handle, LabelStatus.Handle}
        ' Each CHP gets a display name and the submission address that CHPlist.getEmail returns
        ' for it. sendSubmission and the test mail look that address up by the CHP name held in
        ' the settings.
        CHPlist = New locationsList
        CHPlist.addCHP("North CHP", "claims.north@chp.example")
        CHPlist.addCHP("South CHP", "claims.south@chp.example")
        CHPlist.addCHP("West CHP", "claims.west@chp.example")
        EnhancedService.Initialize(RcData, MainBackgroundWorker, ShowErrors, ReportsMenu, treeImageList, Me)

        'the right-click menu of the service trees; ServiceTab finds the items by name
        contextDebug = New MenuItem("Debug")
        contextDebug.Name = "Debug"
        ' Assigning a new MenuItem to a field named in a Handles clause rewires that handler.
        ' forceClaim_Click and forceEmailClaim_Click therefore follow these new items.
        contextClaim = New MenuItem("Print force claim")
        contextClaim.Name = "Claim"
        ContextEmailClaim = New MenuItem("Email force claim")
        ContextEmailClaim.Name = "EmailClaim"
        contextColapse = New MenuItem("Collapse all")
        contextExtras = New MenuItem("Data Entry")
        contextExtras.Name = "Data Entry"
        ' Clearing first keeps the menu to exactly these five items.
        TreeContextMenu.MenuItems.Clear()
        TreeContextMenu.MenuItems.AddRange(New MenuItem() {contextDebug, contextClaim, ContextEmailClaim, contextExtras, contextColapse})
        menuPrintBlankClaim.Visible = EnablePrintForcedClaims

        menuAllFails = New ToolStripMenuItem("All fails")
        menuFinSummary = New ToolStripMenuItem("Financial summary")
        menuEoYReport = New ToolStripMenuItem("End of year report")
        ReportsMenu.DropDownItems.AddRange(New ToolStripItem() {menuAllFails, menuFinSummary, menuEoYReport})

        ' initServices runs before ReadSettings, so a service's check box, budget and extra
        ' controls are loaded from the registry only if the service is in availableServices by
        ' then.
        initServices()
        ReadSettings()
        LabelVersion.Text = "Version: " & localVersion
        ' The local part class may set NewsURL and CheckVersion before the form loads.
        If NewsURL <> "" Then
            NewsUri = New UriBuilder(NewsURL)
            WebBrowserNews.Navigate(NewsUri.Uri)
        End If
        If CheckVersion Then
            CheckForUpdates()
        End If
        ' The downloader is used only to decide whether the module menu is shown, and Using
        ' disposes it at once.
        Using EOY As New EOYDownloader(localName)
            MenuEOYModule.Visible = EOY.Available
        End Using
        ResetTool()
        ' Without both a server and a reports database there is no connection string. The settings
        ' dialog therefore opens straight away with showMessage set, and the run menus are
        ' refreshed after it closes.
        If ServerName = "" Or ReportsDB = "" Then
            gotoSettings(True, True)
        End If
    End Sub

    ''' <summary>
    ''' Reads every value the settings dialog saves, the services' own included, creating the key
    ''' when it is absent, and builds the connection string as the dialog does.
    ''' </summary>
    Private Sub ReadSettings()
        ' CreateSubKey opens the key if it exists or creates it, so the GetValue defaults apply on
        ' a first run.
        Dim objBaseKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("SOFTWARE\Talrivik")
        ServerName = objBaseKey.GetValue("Servername", "")
        ReportsDB = objBaseKey.GetValue("ReportsDB", "")
        PracticeName = objBaseKey.GetValue("PracticeName", "")
        PracticeCode = objBaseKey.GetValue("PracticeCode", "")
        CHP = objBaseKey.GetValue("CHP", "")
        ' GetValue returns an Object, which is converted implicitly to each field's type; a stored
        ' value that cannot be converted throws here.
        PracticeSize = objBaseKey.GetValue("PracticeSize", 0)
        UserEmail = objBaseKey.GetValue("UserEmail", "")
        MailServer = objBaseKey.GetValue("MailServer", "")
        UseGPass = objBaseKey.GetValue("UseGPass", False)
        UseVision = objBaseKey.GetValue("UseVision", False)
        UseEMIS = objBaseKey.GetValue("UseEMIS", False)
        ' MailType 1 means Outlook, 2 SMTP and 3 default mail. A 0 or any other value sets none of
        ' the three, and sendEmail then takes the default mail path.
        Dim mailType As Integer = objBaseKey.GetValue("MailType", 0)
        UseOutlook = (mailType = 1)
        UseSMTPmail = (mailType = 2)
        UseDefaultMail = (mailType = 3)
        SubmissionDir = objBaseKey.GetValue("SubmissionDir", "")
        totalAnnualBudget = objBaseKey.GetValue("TotalAnnualBudget", 0)
        MailPort = objBaseKey.GetValue("MailPort", "")
        MailUserName = objBaseKey.GetValue("MailUserName", "")
        ' The password is stored transformed, and SimpleCrypt turns it back; the same function
        ' works in both directions.
        MailPassword = SimpleCrypt(objBaseKey.GetValue("MailPassword", ""))
        MailUseSSL = objBaseKey.GetValue("MailUseSSL", False)
        ReceiptEmail = objBaseKey.GetValue("ReceiptEmail", "")
        For Each service As ServiceControls In availableServices
            ' Per-service keys join a prefix to serviceName, so a service named Flu reads AuditFlu
            ' and BudgetFlu. A missing Audit key falls back to the service's DefaultValue.
            service.settingsChkBox.Checked = objBaseKey.GetValue("Audit" & service.serviceName, service.DefaultValue)
            service.budgetTxt.Text = objBaseKey.GetValue("Budget" & service.serviceName, 0)
            For Each extra As ServiceControls.ExtraControl In service.ExtraControls
                If extra.HasValue Then
                    ' Extra values are keyed serviceName_name, such as Flu_Target, and Labels are
                    ' skipped because they hold no value. A missing key gives the control's
                    ' defaultValue.
                    extra.value = objBaseKey.GetValue(service.serviceName & "_" & extra.name, extra.defaultValue)
                End If
            Next
        Next
        ' The connection string is built only when both names are set. Otherwise it is emptied, so
        ' a value from before cannot linger.
        If ServerName <> "" And ReportsDB <> "" Then
            ' Uses Windows authentication (SSPI) through the SQLOLEDB provider; the server and
            ' database are the only parts that vary.
            ConnectionString = "Integrated Security=SSPI;Packet Size=4096;Data Source=" & ServerName & ";Tag with column collation when " & _
                          "possible=False;Initial Catalog=" & ReportsDB & ";" & _
                          "Use Procedure for Prepare=1;Auto Translate=" & _
                          "True;Persist Security Info=False;Connect Timeout=60;Provider=" & _
                          """SQLOLEDB.1"";Workstation ID=DEVSTATION;Use Encryption for Data=False;OLE DB Services=-4"
        Else
            ConnectionString = ""
        End If
        objBaseKey.Close()
    End Sub

    ''' <summary>
    ''' Opens the settings dialog. showMessage asks for the server and reporting database names
    ''' first; refreshMenus offers the services chosen there on the run buttons afterwards.
    ''' </summary>
    Public Sub gotoSettings(ByVal showMessage As Boolean, ByVal refreshMenus As Boolean)
        ' ShowDialog(Me) blocks until the dialog closes, so the run menus are rebuilt after any
        ' change made there.
        Dim settingsForm As New settings
        settingsForm.showMessage = showMessage
        settingsForm.ShowDialog(Me)
        If refreshMenus Then
            addRunButtonMenus()
        End If
    End Sub

    Private Sub SettingsToolStripMI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SettingsToolStripMI.Click
        gotoSettings(False, True)
    End Sub

    Private Sub ExitToolStripMI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMI.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The check mark is flipped here and the new state is passed to every enhanced service.
    ''' </summary>
    Private Sub ShowErrors_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowErrors.Click
        ShowErrors.Checked = Not ShowErrors.Checked
        For Each Service As EnhancedService In EnhancedServices
            Service.ToggleErrors(ShowErrors.Checked)
        Next
    End Sub

    Private Sub RunSplitButton_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RunSplitButton.ButtonClick
        InitAudit("")
    End Sub

    ''' <summary>
    ''' Shows the results once the audit thread has finished: each completed service's tab, tree,
    ''' output and reports, then what failed. With no trigger patients the tool returns to the
    ''' start.
    ''' </summary>
    Private Sub MainBackgroundWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles MainBackgroundWorker.RunWorkerCompleted
        ' Runs on the UI thread once the worker has ended, and hides the status display first.
        ToggleStatus(False)
        Cursor.Current = Cursors.Arrow
        Dim message As String = ""
        ' An exception thrown on the audit thread arrives as e.Error and is listed with the failed
        ' queries rather than raised.
        If e.Error IsNot Nothing Then queryErrorTables.Add(e.Error.Message)
        If auditRun Then
            addRunMenuItems()
            For Each service As EnhancedService In EnhancedServices
                ' Only completed services are shown. The Contains check adds each service's tab,
                ' nodes, output and report menu entry once, even if this runs again after a later
                ' audit.
                If service.AuditComplete Then
                    removeRunMenuItem(service.ServiceName)
                    If Not TabControlServices.TabPages.Contains(service.getTab) Then
                        TabControlServices.TabPages.Add(service.getTab)
                        service.createNodes()
                        service.renderOutput()
                        service.AddReportToMenu(ReportsMenu)
                        If service.NoPatients Then AuditNoPatients.Add(service.ServiceName)
                    End If
                End If
            Next
            ' The Export tab is added only after a submission audit.
            If submissionAudit And Not TabControlServices.TabPages.Contains(TabPageExport) Then
                TabControlServices.TabPages.Add(TabPageExport)
            End If
            TabControlServices.Show()
            RunMenu.Enabled = True
            ReportsMenu.Enabled = True
            MenuItemReset.Enabled = True
            DataPumpRunLogToolStripMenuItem.Enabled = True
            PanelRun.Visible = False
            ' The message lists services that could not be audited, then services with no
            ' patients, then failed queries. Nothing is shown when all three lists are empty.
            If AuditFailed.Count > 0 Then message = "The following services could not be audited: " & String.Join(", ", AuditFailed) & vbNewLine & vbNewLine
            If AuditNoPatients.Count > 0 Then message &= "No patients were found for: " & String.Join(", ", AuditNoPatients) & vbNewLine & vbNewLine
        Else
            message = "No patients were found for the selected services and dates." & vbNewLine & vbNewLine
        End If
        If queryErrorTables.Count > 0 Then
            message &= "The following queries failed:" & vbNewLine & String.Join(vbNewLine, queryErrorTables)
        End If
        If message <> "" Then
            MessageBox.Show(message, localName, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ' Without an audit run the form resets after the message, clearing what the run left
        ' behind.
        If Not auditRun Then
            ResetTool()
        End If
    End Sub

    ''' <summary>
    ''' Transforms text one character at a time: a code below 128 gains 128 and a code above 128
    ''' loses 128. "A" (65) becomes Chr(193), and Chr(193) becomes "A" again, so one call encodes
    ''' and a second call decodes. The function's own return variable holds each new code before it
    ''' is written back into Text.
    ''' </summary>
    Public Shared Function SimpleCrypt(ByVal Text As String) As String
        SimpleCrypt = ""
        For Cnt As Integer = 1 To Len(Text)
            If Asc(Mid(Text, Cnt, 1)) < 128 Then
                SimpleCrypt = Asc(Mid(Text, Cnt, 1)) + 128
            ElseIf Asc(Mid(Text, Cnt, 1)) > 128 Then
                SimpleCrypt = Asc(Mid(Text, Cnt, 1)) - 128
            End If
            Mid(Text, Cnt, 1) = Chr(SimpleCrypt)
        Next Cnt
        Return Text
    End Function

    Private Sub ToolStripMenuItemPeriodSummary_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemPeriodSummary.Click
        SendPeriodSummary()
    End Sub

    ''' <summary>
    ''' Overridable with an empty body, so the period summary menu item does nothing unless a
    ''' derived form overrides it.
    ''' </summary>
    Public Overridable Sub SendPeriodSummary()
    End Sub

    ''' <summary>
    ''' Counts whole years from DateOfBirth to AgeOnDate, and a birthday counts as reached on the
    ''' day itself. The default, the minimum date, stands for "not given" and is replaced by Now.
    ''' Only year, month and day are compared. Born 15 March, the result is 39 on 14 March forty
    ''' years later and 40 on 15 March. Someone born on 29 February gains the year on 1 March in
    ''' other years.
    ''' </summary>
    Public Shared Function GetAge(ByVal DateOfBirth As Date, ByVal Optional AgeOnDate As Date = #12:00:00 AM#) As Integer
        'This function Will return a persons age in years Or a persons age on a certain given date date.
        If AgeOnDate = #12:00:00 AM# Then AgeOnDate = Now

        'take the year that is between the given date and TheDateOfBirth and subtract one year.
        If DateOfBirth.Month < AgeOnDate.Month Then
            Return AgeOnDate.Year - DateOfBirth.Year

            'If the Months are the same and the Day Of TheDateOfBirth is less than Or equal to
            'the day of the given date.
        ElseIf DateOfBirth.Month = AgeOnDate.Month Then
            If DateOfBirth.Day <= AgeOnDate.Day Then
                Return AgeOnDate.Year - DateOfBirth.Year

                'If the Months are the same and the Day Of TheDateOfBirth is greater than 
                'the day of the given date.
            ElseIf DateOfBirth.Day > AgeOnDate.Day Then
                Return AgeOnDate.Year - DateOfBirth.Year - 1

            End If

            'If the month of the Given date is less than the month of TheDateOfBirth
        ElseIf DateOfBirth.Month > AgeOnDate.Month Then
            Return AgeOnDate.Year - DateOfBirth.Year - 1
        End If

    End Function

    Private Sub WebBrowserNews_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowserNews.DocumentCompleted
    End Sub

    Private Sub DataPumpRunLogToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataPumpRunLogToolStripMenuItem.Click
        ' One row of four columns: log ID, event date, clinical system and result. With no log
        ' rows, the dialog gets this single empty row.
        Dim DPLogArray(0, 3) As String
        LogRedim = False
        Dim MainDataSet As DataSet = RcData
        ' Rows are taken newest first.
        Dim SelectRows() As DataRow = MainDataSet.Tables("DPLog").Select("", "eventdate desc")
        If SelectRows.Length > 0 Then
            Try
                Dim logID As Integer
                Dim eventDate As Date
                Dim clinSys As String
                Dim result As String
                For row As Int16 = 0 To SelectRows.GetUpperBound(0)
                    logID = 0
                    ' Null columns keep these placeholders: 0, a fixed early date, and "".
                    eventDate = New Date(1880, 1, 1)
                    clinSys = ""
                    result = ""

                    If Not IsDBNull(SelectRows(row)("LogID")) Then logID = SelectRows(row)("LogID")
                    If Not IsDBNull(SelectRows(row)("EventDate")) Then eventDate = SelectRows(row)("EventDate")
                    If Not IsDBNull(SelectRows(row)("ClinicalSystem")) Then clinSys = SelectRows(row)("ClinicalSystem")
                    If Not IsDBNull(SelectRows(row)("Result")) Then result = SelectRows(row)("Result")
                    ' ReDim Preserve can resize only the last dimension of a multi-dimensional
                    ' array, so adding a row means copying the old rows by hand into a new array
                    ' one row larger. The first record reuses the initial single row, and LogRedim
                    ' marks that it has been used.
                    If LogRedim Then
                        Dim oldArray As Array = DPLogArray
                        Dim upperBounds As Integer = UBound(DPLogArray)
                        ReDim DPLogArray(UBound(DPLogArray) + 1, 3)
                        For Cnt1 As Integer = 0 To upperBounds
                            For Cnt2 As Integer = 0 To 3
                                DPLogArray(Cnt1, Cnt2) = oldArray(Cnt1, Cnt2)
                            Next
                        Next
                    Else
                        ReDim DPLogArray(0, 3)
                        LogRedim = True
                    End If
                    ' UBound gives the index of the last row, the one just made ready.
                    DPLogArray(UBound(DPLogArray), 0) = logID
                    DPLogArray(UBound(DPLogArray), 1) = eventDate
                    DPLogArray(UBound(DPLogArray), 2) = clinSys
                    DPLogArray(UBound(DPLogArray), 3) = result
                Next
            Catch ex As Exception

            End Try
        End If

        Dim DPLogForm As New DPLog(DPLogArray)
        DPLogForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shared RGB colours. Because they are Public Shared fields, every reference sees the same
    ''' value.
    ''' </summary>
    Public Class Colours
        Public Shared darkBlue As Color = Color.FromArgb(8, 107, 156)
        Public Shared lightBlueGrey As Color = Color.FromArgb(181, 191, 206)
        Public Shared grey As Color = Color.FromArgb(236, 236, 236)

    End Class
End Class
