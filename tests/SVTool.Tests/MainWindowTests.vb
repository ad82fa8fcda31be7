Imports JaltaDor
Imports Microsoft.Win32

''' <summary>
''' The start of the program and its main window's joins: menus, services, settings.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartJoinsTheMenusAndOffersBothServices()
        Dim main = StartMain()
        Assert.Equal("PribeLia SV Tool", main.Text)
        Assert.Equal("Version: 1.0.0", main.LabelVersion.Text)
        Assert.Equal("Click to run all services from", main.RunSplitButton.Text)
        Assert.Equal(2, main.RunSplitButton.DropDownItems.Count)
        ' The range button offers twelve months, and its first entry is last month formatted as
        ' two-digit month, full month name and year. The expected text is computed from today, so
        ' the assertion holds whenever the test runs.
        Assert.Equal(12, main.rangeSplitButton.DropDownItems.Count)
        Assert.Equal(Now.Date.AddMonths(-1).ToString("MM MMMM yyyy"), main.rangeSplitButton.DropDownItems(0).Text)
        For Each name As String In {"Debug", "Claim", "EmailClaim", "Data Entry"}
            ' TreeContextMenu, CHP and CHPlist are read from the type, not from the form instance.
            ' Each of the four named items must exist in the tree's context menu.
            Assert.NotNull(SVToolMain.TreeContextMenu.MenuItems(name))
        Next
        Assert.Contains(main.menuFinSummary, main.ReportsMenu.DropDownItems.Cast(Of ToolStripItem))
        'the vendor's stand-in offers the end-of-year module to this tool; no force claim prints here
        Assert.True(main.MenuEOYModule.Available)
        Assert.False(main.menuPrintBlankClaim.Available)
        Assert.Equal("North CHP", SVToolMain.CHP)
        ' The address comes from CHPlist, looked up by the CHP name, so the two settings have to
        ' agree for the lookup to succeed.
        Assert.Equal("claims.north@chp.example", SVToolMain.CHPlist.getEmail(SVToolMain.CHP))
        main.Close()
    End Sub

    <Fact>
    Public Sub DataPumpLogShowsTheSameRowsEachTimeItOpens()
        Dim main = StartMain()
        RunAudit(main, #4/1/2026#, #11/30/2026#)
        Dim logs As New List(Of String)
        ' The log window is opened twice. Equal text from both openings shows that opening it
        ' neither adds rows nor repeats them.
        For Each opening As Integer In {1, 2}
            ' Each opening is modal, so the click runs inside a helper that hands every window it
            ' opens to the callback, which reads that window's TextBox1.
            ModalWindowsOpenedBy(Sub() main.DataPumpRunLogToolStripMenuItem.PerformClick(), Sub(window) logs.Add(window.Controls("TextBox1").Text))
        Next
        Assert.Equal(2, logs.Count)
        Assert.Equal(logs(0), logs(1))
        'the heading and the sample's two runs of the data pump
        Assert.Equal(3, logs(0).Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Length)
        main.Close()
    End Sub

    <Fact>
    Public Sub SettingsSavedAreReadBackAtTheNextStart()
        Dim main = StartMain()
        Dim dialog As New settings
        dialog.Show()
        dialog.TxtBoxPracticeName.Text = "Saved Practice"
        dialog.txtBoxTotalBudget.Text = "1500"
        ' The service checkbox and budget box are reached through ServiceControls on the type, and
        ' they are edited while the dialog is open so that Save picks them up.
        SVToolMain.ServiceControls.getServiceChkbox("AntiCoag").Checked = False
        SVToolMain.ServiceControls.getBudgetTxt("Alcohol Users").Text = "900"
        dialog.SaveButton.PerformClick()
        main.Close()

        ' Clearing the shared values first means the restarted window can only get them back by
        ' reading what the save stored.
        SVToolMain.PracticeName = ""
        SVToolMain.totalAnnualBudget = 0
        Dim restarted As New PribeLia.SVToolLocal
        restarted.Show()
        Assert.Equal("Saved Practice", SVToolMain.PracticeName)
        Assert.Equal(1500D, SVToolMain.totalAnnualBudget)
        Assert.False(SVToolMain.ServiceControls.getServiceState("AntiCoag"))
        Assert.Equal(900D, SVToolMain.ServiceControls.getBudget("Alcohol Users"))
        ' With AntiCoag switched off, the run button no longer offers all services and names only
        ' Alcohol Users.
        Assert.Equal("Run Alcohol Users", restarted.RunSplitButton.Text)
        'a budget edited and cancelled is not kept
        Dim cancelled As New settings
        cancelled.Show()
        SVToolMain.ServiceControls.getBudgetTxt("Alcohol Users").Text = "100"
        cancelled.ButtonCancel.PerformClick()
        Assert.Equal(900D, SVToolMain.ServiceControls.getBudget("Alcohol Users"))
        restarted.Close()
        ' Deletes the current user's key and everything below it, so what this test saved does not
        ' carry into later starts.
        Registry.CurrentUser.DeleteSubKeyTree("SOFTWARE\Talrivik")
    End Sub
End Class
