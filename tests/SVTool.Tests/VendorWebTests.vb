''' <summary>
''' The vendor's web services, through the program's own requests to the stand-in in stubs/web
''' (the test command starts it and sets http_proxy): the update comparison, the add-ons list and
''' the end-of-year module's availability.
''' </summary>
Public Class VendorWebTests

    ''' <summary>
    ''' The name the local part gives the tool; the stand-in lists it at version 1.0.0.
    ''' </summary>
    Private Const ToolName As String = "PribeLia SV Tool"

    <Fact>
    Public Sub CheckForUpdatesKeepsQuietWhenTheStandInListsThisVersion()
        ' Run as at start-up (reportIfLatest off): only an update on offer would open a window.
        SVToolMain.localName = ToolName
        SVToolMain.localVersion = "1.0.0"
        Using main As New SVToolMain
            Assert.Empty(ModalWindowsOpenedBy(Sub() main.CheckForUpdates()))
        End Using
    End Sub

    <Fact>
    Public Sub AddonsListsTheAddOnsOfferedForThisToolOnly()
        SVToolMain.localName = ToolName
        Using list As New Addons(False)
            Assert.True(list.AddonsFound)
            Dim names As New List(Of String)
            For Each item As ListViewItem In CType(list.Controls("ListViewAddons"), ListView).Items
                names.Add(item.Text & " " & item.SubItems(1).Text)
            Next
            Assert.Equal(New String() {"Practice Summary Reports 1.2", "Claims Calendar 1.0.3"}, names.ToArray)
        End Using
    End Sub

    <Fact>
    Public Sub AddonsMenuShowsTheListUnderTheToolsName()
        Dim main = StartMain()
        main.CheckForAddonsToolStripMenuItem.PerformClick()
        Dim list As Addons = Application.OpenForms.OfType(Of Addons).Single()
        Assert.Equal("PribeLia SV Tool - Addons", list.Text)
        list.Close()
        main.Close()
    End Sub

    <Fact>
    Public Sub VisitWebsiteHandsTheAddressToExplorersStandIn()
        Dim record As String = IO.Path.Combine(IO.Path.GetTempPath(), "svtool-explorer-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("EXPLORER_STANDIN_DIR", record)
        Dim main = StartMain()
        main.VisitTalriVikWebsiteToolStripMenuItem.PerformClick()
        Dim limit As Date = Now.AddSeconds(30)
        While Not (IO.Directory.Exists(record) AndAlso IO.Directory.GetFiles(record).Any(Function(file) New IO.FileInfo(file).Length > 0)) And Now < limit
            Threading.Thread.Sleep(100)
        End While
        Environment.SetEnvironmentVariable("EXPLORER_STANDIN_DIR", Nothing)
        Assert.Equal("Address: http://www.vendor-site.example", IO.File.ReadAllLines(Assert.Single(IO.Directory.GetFiles(record)))(0))
        Assert.True(main.Visible)
        main.Close()
        IO.Directory.Delete(record, True)
    End Sub

    <Fact>
    Public Sub EndOfYearModuleIsAvailableOnlyForAToolTheServerOffersItTo()
        Using offered As New EOYDownloader(ToolName)
            Assert.True(offered.Available)
        End Using
        Using notOffered As New EOYDownloader("Another SV Tool")
            Assert.False(notOffered.Available)
        End Using
    End Sub

End Class
