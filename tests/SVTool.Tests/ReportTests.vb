Imports JaltaDor

''' <summary>
''' Reports opened after a run from the service's button and the Reports menu, as the user opens
''' them; the viewer shows the report's rows after its selection formula, and its parameters.
''' </summary>
Public Class ReportTests

    ''' <summary>
    ''' Searches depth first through nested controls, because the service's buttons may sit inside
    ''' containers on the tab. The first button with matching text is returned, and Nothing means
    ''' none was found.
    ''' </summary>
    Private Shared Function FindButton(ByVal parent As Control, ByVal text As String) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text = text Then Return child
            Dim found As Button = FindButton(child, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The report document of the Reports window that the action opens.
    ''' </summary>
    Private Shared Function OpenedReport(ByVal action As Action) As CrystalDecisions.CrystalReports.Engine.ReportDocument
        action()
        ' DoEvents lets the window opened by the action appear before the open forms are read.
        ' Single fails the test if no Reports window, or more than one, is open.
        Application.DoEvents()
        Dim viewer As Reports = Application.OpenForms.OfType(Of Reports).Single()
        Dim report = viewer.CrystalReportViewer1.ReportSource
        ' The viewer is closed but its report source is returned, so each test inspects the report
        ' without leaving a window open.
        viewer.Close()
        Return report
    End Function

    <Fact>
    Public Sub ServiceFailsReportShowsOnlyThatServicesFails()
        Dim main = StartMain()
        RunAudit(main, #4/1/2026#, #11/30/2026#)
        Dim alcoholTab As TabPage = main.TabControlServices.TabPages("TabPage_AlcoholUsers")
        main.TabControlServices.SelectedTab = alcoholTab
        ' Selecting the tab and pumping messages lets the tab's controls be created before the
        ' Fails button is searched for.
        Application.DoEvents()
        Dim report = OpenedReport(Sub() FindButton(alcoholTab, "Fails").PerformClick())
        Assert.IsType(Of Fails)(report)
        ' SelectedRows are the rows left after the report's selection formula: two fails, and each
        ' must belong to Alcohol Users.
        Assert.Equal(2, report.SelectedRows.Count)
        For Each row As DataRowView In report.SelectedRows
            Assert.Equal("Alcohol Users", row("Service"))
        Next
        Assert.Equal(True, report.ParameterFields("Annual").CurrentValues(0))
        Assert.Equal("Glen Practice", report.ParameterFields("PracticeName").CurrentValues(0))

        Dim allFails = OpenedReport(Sub() main.menuAllFails.PerformClick())
        ' The Reports menu's all-fails report is not narrowed to one service, so it holds more
        ' rows than the service's own report.
        Assert.Equal(4, allFails.SelectedRows.Count)
        main.Close()
    End Sub

    <Fact>
    Public Sub FinancialSummaryShowsEachServicesClaimsAndTheBudget()
        Dim main = StartMain()
        ' The budget is set before the run so that the report opened afterwards gets it as its
        ' TotalBudget parameter.
        SVToolMain.totalAnnualBudget = 2500D
        RunAudit(main, #4/1/2026#, #11/30/2026#)
        Dim report = OpenedReport(Sub() main.menuFinSummary.PerformClick())
        Assert.IsType(Of FinancialSummary)(report)
        Assert.Equal(2, report.SelectedRows.Count)
        Assert.Equal(2500D, report.ParameterFields("TotalBudget").CurrentValues(0))
        Assert.Equal(#11/30/2026#, report.ParameterFields("AuditEnd").CurrentValues(0))
        main.Close()
    End Sub
End Class
