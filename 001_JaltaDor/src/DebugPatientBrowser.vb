''' <summary>
''' Lists patients for lookup. The constructor reads every row of the patient view into an in-memory
''' table once. Each search then only filters that table through a BindingSource, without querying
''' the database again. Pressing Enter in either name box or clicking Find runs the same search.
''' </summary>
Public Class DebugPatientBrowser

    Private PatientsTable As DataTable
    Private patientBind As BindingSource

    Private Sub TextBoxSurname_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxSurname.KeyUp, TextBoxForename.KeyUp
        If e.KeyData = Keys.Enter Then
            e.Handled = True
            FindPatients()
        End If
    End Sub

    Private Sub ButtonFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFind.Click
        FindPatients()
    End Sub

    Private Sub FindPatients()
        Dim filterstring As String = ""
        If TextBoxSurname.Text <> "" Then
            ' The trailing % makes this a starts-with match. Doubling single quotes keeps a name
            ' that contains an apostrophe from ending the quoted filter literal.
            filterstring = "Surname LIKE '" & TextBoxSurname.Text.Replace("'", "''") & "%'"
        End If
        If TextBoxForename.Text <> "" Then
            If filterstring = "" Then
                filterstring = "Forename LIKE '" & TextBoxForename.Text.Replace("'", "''") & "%'"
            Else
                filterstring = filterstring + " AND Forename LIKE '" & TextBoxForename.Text.Replace("'", "''") & "%'"
            End If
        End If
        ' An empty string clears the filter, so with both boxes blank every loaded patient is
        ' shown.
        patientBind.Filter = filterstring
        DataGridView1.DataSource = patientBind
        ' The grid creates its columns when DataSource is set, so PatientKey can only be hidden
        ' after the previous line.
        DataGridView1.Columns("PatientKey").Visible = False
        DataGridView1.Refresh()
    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()

        PatientsTable = New DataTable("PatientsTable")
        PatientsTable.Columns.Add(New DataColumn("PatientKey"))
        PatientsTable.Columns.Add(New DataColumn("Surname"))
        PatientsTable.Columns.Add(New DataColumn("Forename"))
        ' Columns given no type hold strings. Typing these columns lets filters and sorts compare
        ' dates, numbers and flags by value.
        PatientsTable.Columns.Add(New DataColumn("DateOfBirth", Type.GetType("System.DateTime")))
        PatientsTable.Columns.Add(New DataColumn("CHINumber", Type.GetType("System.Decimal")))
        PatientsTable.Columns.Add(New DataColumn("IsDeducted", Type.GetType("System.Boolean")))
        PatientsTable.Columns.Add(New DataColumn("IsPrivate", Type.GetType("System.Boolean")))

        Dim gPass2 As New OleDb.OleDbConnection(SVToolMain.ConnectionString)
        Dim prCmd As New OleDb.OleDbCommand
        Try
            prCmd.CommandText = "SELECT PatientKey, Surname, Forename, DateOfBirth, CHINumber, IsDeducted, IsPrivate FROM xv_PatientsPlusDeducted ORDER BY Surname, Forename, DateOfBirth"
            prCmd.Connection = gPass2
            gPass2.Open()
            Using prDA As New OleDb.OleDbDataAdapter(prCmd)
                prDA.Fill(PatientsTable)
            End Using
        Finally
            gPass2.Close()
            prCmd.Dispose()
            gPass2.Dispose()
        End Try

        patientBind = New BindingSource
        patientBind.DataSource = PatientsTable
    End Sub
End Class
