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

    ''' <summary>
    ''' Runs the action and closes every modal window it opens, so that a wrong outcome fails the
    ''' test instead of waiting for a click. Returns the captions of the windows it closed.
    ''' </summary>
    Private Shared Function ModalWindowsOpenedBy(ByVal action As Action) As List(Of String)
        Dim opened As New List(Of String)
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        For Each window As Form In New ArrayList(Application.OpenForms)
                                            If window.Modal Then
                                                opened.Add(window.Text)
                                                window.Close()
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            action()
        End Using
        Return opened
    End Function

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
    Public Sub EndOfYearModuleIsAvailableOnlyForAToolTheServerOffersItTo()
        Using offered As New EOYDownloader(ToolName)
            Assert.True(offered.Available)
        End Using
        Using notOffered As New EOYDownloader("Another SV Tool")
            Assert.False(notOffered.Available)
        End Using
    End Sub

End Class
