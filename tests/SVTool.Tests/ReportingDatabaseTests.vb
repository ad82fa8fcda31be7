Imports System.Reflection
Imports JaltaDor

''' <summary>
''' The program's own SQL against the reporting database stand-in, and Settings' connection test.
''' </summary>
Public Class ReportingDatabaseTests

    ''' <summary>
    ''' Opens an OLE DB connection to the local reporting database with Windows authentication. The
    ''' caller must close it.
    ''' </summary>
    Private Shared Function Connect() As OleDbConnection
        Dim con As New OleDbConnection("Integrated Security=SSPI;Data Source=localhost,5433;Initial Catalog=svreports;Provider=""SQLOLEDB.1""")
        con.Open()
        Return con
    End Function

    <Fact>
    Public Sub TheProgramsQueriesReturnTheSamplesRows()
        ' The queries read the audit period and the error table list from shared fields on
        ' SVToolMain, so these are set before the first query.
        SVToolMain.queryErrorTables = New System.Collections.ObjectModel.Collection(Of String)
        SVToolMain.AuditStart = #4/1/2026#
        SVToolMain.AuditEnd = #11/30/2026#
        Dim con As OleDbConnection = Connect()
        Assert.Equal(9, SVToolMain.getPatientCount(con))

        Dim criteria As New RCData.ReadcodesDataTable
        ' PopCriteriaCV takes the condition text and fills the criteria table. Each row records
        ' its Source, made from a prefix and the care value's name.
        Assert.True(SVToolMain.PopCriteriaCV("= 'Low INR'", criteria, con))
        Assert.NotEmpty(criteria.Select("Readcode = '66Q7.' AND Source = 'CareValue: Low INR'"))
        ' Clearing the table lets the next check see only the rows that PopCriteriaScn adds.
        criteria.Clear()
        Assert.True(SVToolMain.PopCriteriaScn(criteria, con))
        Assert.NotEmpty(criteria.Select("Readcode = '2469.'"))
        con.Close()

        ' getAllPatientData uses the shared ConnectionString rather than the connection opened
        ' above, so it is set before the call.
        SVToolMain.ConnectionString = "Data Source=localhost,5433;Initial Catalog=svreports"
        Dim history As DataTable = SVToolMain.getAllPatientData("P006", True)
        For Each section As String In {"History", "History - Spice Care Values", "History - Screening Events", "History - Scripts"}
            Assert.NotEmpty(history.Select("Section = '" & section & "'"))
        Next
    End Sub

    ''' <summary>
    ''' Runs the dialog's own connection test (its worker's DoWork with the names that the test
    ''' button hands it, without the message it shows when done).
    ''' </summary>
    Private Shared Function TestConnection(ByVal server As String, ByVal dialog As settings) As String
        ' The arguments carry the server and database names. The handler leaves its outcome in
        ' work.Result, and an empty string is what the test below expects on success.
        Dim work As New System.ComponentModel.DoWorkEventArgs(New String() {server, "svreports"})
        ' Reflection reaches the private handler. Invoke runs it synchronously on this thread, so
        ' the list box is filled before the call returns.
        GetType(settings).GetMethod("BackgroundWorkerTestConn_DoWork", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dialog, New Object() {Nothing, work})
        Return work.Result
    End Function

    <Fact>
    Public Sub TestConnectionListsTheTablesOrFailsOnAWrongServer()
        Dim dialog As New settings
        Assert.Equal("", TestConnection("localhost,5433", dialog))
        Assert.Contains("Patients Table found", dialog.ListBoxTestConn.Items.Cast(Of String))
        Assert.Contains("Repeat Dates Table found", dialog.ListBoxTestConn.Items.Cast(Of String))
        ' The list is cleared so the failed connection can be shown to add no lines of its own.
        dialog.ListBoxTestConn.Items.Clear()
        Assert.NotEqual("", TestConnection("nosuchhost.invalid,5433", dialog))
        Assert.Empty(dialog.ListBoxTestConn.Items)
        dialog.Dispose()
    End Sub
End Class
