Imports System.Threading
Imports Microsoft.Win32
Imports PribeLia

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's main window as the program does, with settings pointing at the stand-ins
''' that the test command starts, and drives its runs through its own buttons.
''' </summary>
Public Module TestProgram

    ''' <summary>
    ''' The settings the program reads at start: the reporting database stand-in and a practice.
    ''' </summary>
    Public Sub SaveSettings()
        Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\Talrivik")
        key.SetValue("Servername", "localhost,5433")
        key.SetValue("ReportsDB", "svreports")
        key.SetValue("PracticeName", "Glen Practice")
        key.SetValue("PracticeCode", "12345")
        key.SetValue("CHP", "North CHP")
        key.SetValue("SubmissionDir", IO.Path.GetTempPath())
        key.Close()
    End Sub

    Public Function StartMain() As SVToolLocal
        SaveSettings()
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Dim main As New SVToolLocal
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>
    ''' Sets the period and clicks the run button, then pumps messages until the results are shown.
    ''' </summary>
    Public Sub RunAudit(ByVal main As SVToolLocal, ByVal startDate As Date, ByVal endDate As Date)
        main.DTPStart.Value = startDate
        main.DTPEnd.Value = endDate
        Dim finished As Boolean = False
        Dim completed As System.ComponentModel.RunWorkerCompletedEventHandler = Sub(sender, e) finished = True
        AddHandler main.MainBackgroundWorker.RunWorkerCompleted, completed
        main.RunSplitButton.PerformButtonClick()
        Dim limit As Date = Now.AddMinutes(2)
        While Not finished And Now < limit
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        RemoveHandler main.MainBackgroundWorker.RunWorkerCompleted, completed
        Assert.True(finished, "the audit did not finish")
    End Sub

    ''' <summary>
    ''' The rows of a table that belong to one service.
    ''' </summary>
    Public Function RowsOf(ByVal table As DataTable, ByVal service As String) As DataRow()
        Return table.Select("Service = '" & service & "'", "Surname")
    End Function
End Module
