Imports PribeLia

''' <summary>
''' Runs of both services over the sample practice through the main window's own run button.
''' </summary>
Public Class AuditRunTests

    ''' <summary>
    ''' Joins the surnames of the rows, sorted, with commas, so an assertion does not depend on the
    ''' order the rows come back in. A patient with two rows appears twice, as in "STEWART,STEWART".
    ''' </summary>
    Private Shared Function Names(ByVal rows() As DataRow) As String
        Dim surnames As New List(Of String)
        For Each row As DataRow In rows
            surnames.Add(row("Surname"))
        Next
        surnames.Sort()
        Return String.Join(",", surnames)
    End Function

    ''' <summary>
    ''' The counts of the sample's run: claims, fails and financial rows of each service.
    ''' </summary>
    Private Shared Sub AssertSampleResults(ByVal main As SVToolLocal)
        ' Each table is looked up by the service name it carries in these assertions: "Anti-Coag
        ' Monitoring" in Export, "Anti-Coagulation Monitoring" in Fails and "Anti-Coagulation" in
        ' Financial.
        Dim data As JaltaDor.RCData = main.RcData
        Assert.Equal("CAMPBELL,MACLEOD", Names(RowsOf(data.Export, "Alcohol Users")))
        Assert.Equal("HENDERSON", Names(RowsOf(data.Export, "Anti-Coag Monitoring")))
        Assert.Equal("STEWART,STEWART", Names(RowsOf(data.Fails, "Alcohol Users")))
        Assert.Equal("WILSON,WILSON", Names(RowsOf(data.Fails, "Anti-Coagulation Monitoring")))
        ' There is one financial row for each of the two services.
        Assert.Equal(2, data.Financial.Rows.Count)
        Assert.Equal(2, RowsOf(data.Financial, "Alcohol Users")(0)("Claims"))
        ' The value is written as a Decimal literal, so it equals the cell only if the cell holds
        ' a Decimal; a Double 426.22 would not match.
        Assert.Equal(426.22D, RowsOf(data.Financial, "Alcohol Users")(0)("Payment"))
        Assert.Equal(1, RowsOf(data.Financial, "Anti-Coagulation")(0)("Claims"))
        Dim tabs As New List(Of String)
        For Each page As TabPage In main.TabControlServices.TabPages
            tabs.Add(page.Text)
        Next
        ' The news tab comes first, then one tab per service in the order shown.
        Assert.Equal("Latest News,Alcohol Users,Anti-Coagulation", String.Join(",", tabs))
    End Sub

    <Fact>
    Public Sub RunAuditsBothServicesAndASecondRunAfterResetFromAFocusedTreeGivesTheSame()
        Dim main = StartMain()
        'a database that does not answer: no run is left showing as started
        Dim connection As String = JaltaDor.SVToolMain.ConnectionString
        ' The host never resolves, so the run fails at connecting. The address keeps SQL Server's
        ' "host,port" form, which the connection splits into host and port.
        JaltaDor.SVToolMain.ConnectionString = "Data Source=nosuchhost.invalid,5433;Initial Catalog=svreports"
        ' The failed connection must open exactly one modal window and leave the button with its
        ' idle text, not as a started run.
        Assert.Equal(New String() {"Database Connection Problem"}, ModalWindowsOpenedBy(Sub() main.RunSplitButton.PerformButtonClick()).ToArray)
        Assert.Equal("Click to run all services from", main.RunSplitButton.Text)
        ' The working connection string is put back before the real run.
        JaltaDor.SVToolMain.ConnectionString = connection
        RunAudit(main, #4/1/2026#, #11/30/2026#)
        Assert.True(main.RcData.Triggers.Rows.Count > 0)
        Assert.True(main.RcData.Readcodes.Rows.Count > 0)
        Assert.True(main.RcData.Scripts.Rows.Count > 0)
        ' An empty list means every criteria query ran without error.
        Assert.Empty(JaltaDor.SVToolMain.queryErrorTables)
        AssertSampleResults(main)
        Assert.True(main.ReportsMenu.Enabled And main.MenuItemReset.Enabled)

        'as after a click on a patient: the focus is in the tab that the reset removes
        main.TabControlServices.SelectedTab = main.TabControlServices.TabPages("TabPage_AlcoholUsers")
        Assert.True(AlcoholUsersTree().Focus())
        main.ResetTool()
        Assert.True(main.PanelRun.Visible)
        Assert.Equal(0, main.RcData.Export.Rows.Count)
        RunAudit(main, #4/1/2026#, #11/30/2026#)
        AssertSampleResults(main)
        Assert.Single(main.ReportsMenu.DropDownItems.Cast(Of ToolStripItem).Where(Function(item) item.Text = "Anti-Coagulation"))
        Assert.Equal(1, JaltaDor.SVToolMain.EnhancedServices.Count)
        Assert.Equal(2, JaltaDor.SVToolMain.availableServices.Count)
        main.Close()
    End Sub

    <Fact>
    Public Sub DebugFillsThePatientsHistoryForEitherService()
        Dim main = StartMain()
        RunAudit(main, #4/1/2026#, #11/30/2026#)
        ' The Alcohol Users debugger tags its rows "Alcohol Users ..." and the anti-coagulation
        ' one "AntiCoag ...". Debug is cleared between calls so each Select sees the rows of one
        ' call only.
        JaltaDor.SVToolMain.EnhancedServices(0).DebugPatient("P003")
        Assert.NotEmpty(main.RcData.Debug.Select("PatientID LIKE 'Alcohol Users %' AND Criteria = 'History' AND ReadCode = '9k1..'"))
        main.RcData.Debug.Clear()
        main.DebugPatientLocal(New JaltaDor.TreeInfo("WILSON", "THOMAS", #3/8/1952#, "", "P007", "Anti-Coagulation"))
        Assert.NotEmpty(main.RcData.Debug.Select("PatientID LIKE 'AntiCoag %' AND Criteria = 'History' AND ReadCode = '9k2..'"))
        'stopped before this year: excluded from the audit, so the debugger shows the history and scores no criteria
        main.RcData.Debug.Clear()
        main.DebugPatientLocal(New JaltaDor.TreeInfo("GRANT", "ISOBEL", #6/25/1948#, "", "P008", "Anti-Coagulation"))
        Assert.NotEmpty(main.RcData.Debug.Select("Criteria = 'History'"))
        Assert.Empty(main.RcData.Debug.Select("Criteria LIKE 'Payment Criteria%'"))
        main.Close()
    End Sub

    Private Shared Function AlcoholUsersTree() As TreeView
        ' The trees are found by name in the shared list ServiceTab.Trees, not through the tab's
        ' controls.
        Return JaltaDor.ServiceTab.Trees.Single(Function(tree) tree.Name = "TreeView_AlcoholUsers")
    End Function

    <Fact>
    Public Sub ShowErrorsListsATriggerDatedAfterTheAuditEnd()
        Dim main = StartMain()
        RunAudit(main, #4/1/2026#, #11/30/2026#)
        ' ShowErrors toggles. The first click adds a "Trigger Errors" node and the second removes
        ' it, so the node kept from the first click must no longer be among the tree's nodes.
        main.ShowErrors.PerformClick()
        Dim errors As TreeNode = AlcoholUsersTree().Nodes.Cast(Of TreeNode).Single(Function(node) node.Text = "Trigger Errors")
        Assert.StartsWith("ReadCode dated after audit end: MURRAY, ", errors.Nodes(0).Text)
        main.ShowErrors.PerformClick()
        Assert.DoesNotContain(errors, AlcoholUsersTree().Nodes.Cast(Of TreeNode))
        main.Close()
    End Sub

    <Fact>
    Public Sub DebugOnACriterionNodeDebugsItsPatient()
        Dim main = StartMain()
        RunAudit(main, #4/1/2026#, #11/30/2026#)
        main.TabControlServices.SelectedTab = main.TabControlServices.TabPages("TabPage_AlcoholUsers")
        Dim tree As TreeView = AlcoholUsersTree()
        ' The first node's second child's first child is a patient node whose TreeInfo names
        ' STEWART. The debug command is run on that patient's first child, a criterion node.
        Dim patient As TreeNode = tree.Nodes(0).Nodes(1).Nodes(0)
        Assert.StartsWith("STEWART", CType(patient.Tag, JaltaDor.TreeInfo).Surname)
        tree.SelectedNode = patient.Nodes(0)
        Dim debugged As Integer = 0
        ' The count is read in the callback, while the window the click opened is still shown.
        ModalWindowsOpenedBy(Sub() main.contextDebug.PerformClick(), Sub(window) debugged = main.RcData.Debug.Rows.Count)
        Assert.True(debugged > 0)
        main.Close()
    End Sub

    ''' <summary>
    ''' The output panel's fixed-height rows draw their text only when the font's line fits them.
    ''' </summary>
    <Fact>
    Public Sub CriteriaBoxDrawsItsHeadingsAndCounts()
        Dim main = StartMain()
        RunAudit(main, #4/1/2026#, #11/30/2026#)
        Dim page As TabPage = main.TabControlServices.TabPages("TabPage_AlcoholUsers")
        Dim criteria As GroupBox = page.Controls.Cast(Of Control).SelectMany(Function(part) part.Controls.OfType(Of GroupBox)).Single(Function(box) box.Text = "Criteria")
        ' Only the "Passed" and "Diagnosis" rows are checked.
        For Each row As Label In criteria.Controls.OfType(Of Label).Where(Function(label) label.Text = "Passed" Or label.Text = "Diagnosis")
            Using picture As New Drawing.Bitmap(row.Width, row.Height)
                row.DrawToBitmap(picture, New Drawing.Rectangle(0, 0, row.Width, row.Height))
                Dim inked As Integer = 0
                For x As Integer = 0 To row.Width - 1
                    For y As Integer = 0 To row.Height - 1
                        ' A pixel with brightness below 0.5 counts as ink. More than ten inked
                        ' pixels shows that text was drawn; a blank row yields none.
                        If picture.GetPixel(x, y).GetBrightness() < 0.5 Then inked += 1
                    Next
                Next
                Assert.True(inked > 10, "no text drawn in the row " & row.Text)
            End Using
        Next
        main.Close()
    End Sub

    <Fact>
    Public Sub FinancialYearRunsFromAprilToMarch()
        ' The financial year begins on 1 April. A March date belongs to the year begun the April
        ' before: 3/31/2027 gives 4/1/2026, while 4/1/2027 starts its own year, ending 3/31/2028.
        Assert.Equal(#4/1/2026#, JaltaDor.SVToolMain.yearStart(#3/31/2027#))
        Assert.Equal(#4/1/2027#, JaltaDor.SVToolMain.yearStart(#4/1/2027#))
        Assert.Equal(#3/31/2027#, JaltaDor.SVToolMain.yearEnd(#4/1/2026#))
        Assert.Equal(#3/31/2026#, JaltaDor.SVToolMain.yearEnd(#3/31/2026#))
    End Sub

    <Fact>
    Public Sub AFailingQueryIsRecordedAndReturnsFalse()
        ' The shared audit dates and error list are set directly, with no main window.
        JaltaDor.SVToolMain.AuditStart = #4/1/2026#
        JaltaDor.SVToolMain.AuditEnd = #11/30/2026#
        Dim con As New JaltaDor.OleDbConnection("Data Source=localhost,5433;Initial Catalog=svreports")
        con.Open()
        JaltaDor.SVToolMain.queryErrorTables = New System.Collections.ObjectModel.Collection(Of String)
        Dim readcodes As New JaltaDor.RCData.ReadcodesDataTable
        ' A query on an unknown column returns False and records one entry beginning with the
        ' table's caption, "Read Codes: ". The good query after it still succeeds on the same
        ' connection and fills the table.
        Assert.False(JaltaDor.SVToolMain.PopCriteria("NoSuchColumn = 'x'", readcodes, con))
        Assert.True(JaltaDor.SVToolMain.PopCriteria("ReadCode = '9k1..'", readcodes, con))
        con.Close()
        Assert.Equal(1, JaltaDor.SVToolMain.queryErrorTables.Count)
        Assert.StartsWith("Read Codes: ", JaltaDor.SVToolMain.queryErrorTables(0))
        Assert.NotEmpty(readcodes.Rows)
    End Sub
End Class
