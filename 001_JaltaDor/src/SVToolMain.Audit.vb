Imports System.Data.OleDb
Imports System.ComponentModel



Partial Public Class SVToolMain
    Inherits System.Windows.Forms.Form

    'Objects to manage Menu properties
    Public Shared availableServices As List(Of ServiceControls)                                                                 'list of services that are available
    Public Shared EnhancedServices As List(Of EnhancedService)                                                                  'list of available services that support the new class
    Public Shared YearEndAudit As Boolean                                                                                       'true on year End Audit
    ''' <summary>
    ''' Must be created before an audit runs. StartAudit clears it, and each population method adds
    ''' a message to it on failure.
    ''' </summary>
    Public Shared queryErrorTables As Collections.ObjectModel.Collection(Of String)                                             'collection of tables that are involved in an error

    Public WithEvents MainBackgroundWorker As System.ComponentModel.BackgroundWorker
    Public WithEvents RcData As Global.JaltaDor.RCData
    Public WithEvents DTPEnd As System.Windows.Forms.DateTimePicker
    Public WithEvents DTPStart As System.Windows.Forms.DateTimePicker
    Public WithEvents RunSplitButton As System.Windows.Forms.ToolStripSplitButton
    Public WithEvents TabControlServices As System.Windows.Forms.TabControl
    Public WithEvents rangeSplitButton As System.Windows.Forms.ToolStripSplitButton
    Public WithEvents ProgressBarMain As System.Windows.Forms.ProgressBar
    Public WithEvents RunMenu As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Populate the fillTable table with the results of the supplied careValue query
    ''' </summary>
    ''' <param name="careValues">the Care Value where cluase</param>
    ''' <param name="fillTable">The table to fille</param>
    ''' <param name="connection">The database Connection to run the query on</param>
    ''' <param name="all">true returns all results less than or equal to Audit End date. False returns results only within the Audit period</param>
    ''' <returns>Boolean to indicate Success or Failure</returns>
    ''' <remarks>if an exception is raised the query error table is updated</remarks>
    Public Shared Function PopCriteriaCV(ByVal careValues As String, ByVal fillTable As DataTable, ByVal connection As OleDbConnection, Optional ByVal all As Boolean = True) As Boolean
        Dim dbCommand As OleDbCommand
        Dim dbComText As String

        Dim dbStartDate As String
        Dim dbEndDate As String

        Dim dbSuccess As Boolean = True

        ' Dates are written as yyyy-MM-dd and the end is padded to 23:59:59.99, so a result
        ' recorded at any time on the last audit day is included.
        dbStartDate = AuditStart.ToString("yyyy-MM-dd")                                                                              'set the start Date to the start of the Audit Period
        dbEndDate = AuditEnd.ToString("yyyy-MM-dd")                                                                                   'set the end date to the end of the audit period

        'in this condition we are only interested in results that are within our audit perios. this means that the most recent result can 
        'be either side of the audit end date. We therefore must only include results with a date VALUE between the start and the end.
        If all Then                                                                                                            'get all the results up to the end of the audit period
            ' careValues is appended straight after "ValueLabel", so it must be a complete
            ' comparison, for example an IN list, not a bare value.
            dbComText = "SELECT ValueLabel, PatientKey, EncounterKey, ISNULL(Value, '') as Value, MeasureDate " & _
            "FROM dbo.xv_CRValuesEvent WHERE ValueLabel " & careValues & " and MeasureDate <= '" & dbEndDate & " 23:59:59.99'"
        Else                                                                                                                        'get the results between dates regardless of readcode
            ' Here a result must fall inside the audit period itself. With all True, anything up
            ' to the end of the period counts, however old.
            dbComText = "SELECT ValueLabel, PatientKey, EncounterKey, ISNULL(Value, '') as Value, MeasureDate " & _
            "FROM dbo.xv_CRValuesEvent WHERE ValueLabel " & careValues & " and MeasureDate BETWEEN '" & dbStartDate & " 00:00:00.00' AND '" & dbEndDate & " 23:59:59.99'"
        End If


        dbCommand = New OleDbCommand(dbComText, connection)

        ' On any failure the message goes to queryErrorTables, which must already exist, and False
        ' is returned. Rows added before the failure stay in fillTable.
        Dim dbReader As OleDbDataReader = Nothing
        Try                                                                                                                 'attempt connection to database table and query for data
            dbReader = dbCommand.ExecuteReader

            Do While (dbReader.Read())
                Dim row As DataRow = fillTable.NewRow
                ' A label with no mapping gets an empty Readcode but is still added; Source keeps
                ' the original label so the row can be traced.
                row.Item("Readcode") = CareToReadCode(dbReader.Item("ValueLabel"))
                row.Item("StartDate") = dbReader.Item("MeasureDate")
                ' Value is never DBNull here because the query replaces a null value with an empty
                ' string.
                row.Item("Value") = dbReader.Item("Value")
                row.Item("PatientKey") = dbReader.Item("patientKey")
                row.Item("EncounterKey") = dbReader.Item("EncounterKey")
                row.Item("Source") = "CareValue: " & dbReader.Item("ValueLabel")
                fillTable.Rows.Add(row)
            Loop
            dbReader.Close()
        Catch ex As Exception
            If dbReader IsNot Nothing Then dbReader.Close()
            queryErrorTables.Add("Care Values: " & ex.Message)
            dbSuccess = False                                                     ' indicate that query failed
        End Try

        Return dbSuccess
    End Function

    ''' <summary>
    ''' Turns each screening event up to the audit end into as many as four criteria rows, one per
    ''' measurement inside its range. The codes used match CareToReadCode, so a measurement carries
    ''' the same Readcode whether it came from care values or screening.
    ''' </summary>
    Public Shared Function PopCriteriaScn(ByVal fillTable As DataTable, ByVal connection As OleDbConnection) As Boolean

        Dim dbCommand As OleDbCommand
        Dim dbDiastolic As Integer
        Dim dbEndDate As String
        Dim dbEncounterKey As String
        Dim dbHeight As Decimal
        Dim dbPatientKey As String
        Dim dbScreeningDate As Date
        Dim dbScreenSource As String
        Dim dbSystolic As Integer
        Dim dbWeight As Decimal

        Dim dbSuccess As Boolean = True

        dbEndDate = AuditEnd.ToString("yyyy-MM-dd")
        ' Only the three named protocols, or events with no protocol, are read. There is no lower
        ' date limit.
        Dim dbComText As String = "select encounterKey, PatientKey, Systolic, Diastolic, Height, Weight, ScreeningDate, " & _
            "protocolName from xv_screeningevent where (protocolName in ('B P Screening$$', 'Weight$$', 'Height$$') or protocolName is null) and ScreeningDate <= '" & dbEndDate & " 23:59:59.99'"
        dbCommand = New OleDbCommand(dbComText, connection)

        Dim dbReader As OleDbDataReader = Nothing
        Try
            dbReader = dbCommand.ExecuteReader
            Do While (dbReader.Read())                                                                                  'do for each non empty result from screeningEvents
                If IsDBNull(dbReader.Item("protocolName")) Then                                                         'screeningEvents has no protocolname. get value for each column
                    dbScreenSource = "Screening"
                Else
                    dbScreenSource = "Screening: " & Convert.ToString(dbReader.Item("protocolname"))
                End If
                dbEncounterKey = dbReader.Item("encounterKey")
                dbPatientKey = dbReader.Item("PatientKey")
                ' A null measurement becomes 0, which lies outside every range below, so it
                ' produces no row.
                If IsDBNull(dbReader.Item("Systolic")) = False Then
                    dbSystolic = dbReader.Item("Systolic")
                Else
                    dbSystolic = 0
                End If
                If IsDBNull(dbReader.Item("Diastolic")) = False Then
                    dbDiastolic = dbReader.Item("Diastolic")
                Else
                    dbDiastolic = 0
                End If
                If IsDBNull(dbReader.Item("Height")) = False Then
                    dbHeight = dbReader.Item("Height")
                Else
                    dbHeight = 0
                End If
                If IsDBNull(dbReader.Item("Weight")) = False Then
                    dbWeight = dbReader.Item("Weight")
                Else
                    dbWeight = 0
                End If
                If IsDBNull(dbReader.Item("ScreeningDate")) = False Then
                    dbScreeningDate = dbReader.Item("ScreeningDate")
                Else
                    ' A missing date becomes a fixed placeholder, so StartDate is never DBNull.
                    dbScreeningDate = CDate("01/01/1900")
                End If
                'BP might be the only important element in the screening.
                If dbSystolic >= 50 And dbSystolic <= 300 Then                                                          'result for systolic is within this range
                    Dim row As DataRow = fillTable.NewRow                                                               ' Add a row to the readCodeTable
                    row.Item("PatientKey") = dbPatientKey                                                               'populate the row with correct vaulues
                    row.Item("EncounterKey") = dbEncounterKey                                                              'populate the row with correct vaulues
                    row.Item("ReadCode") = "2469."                                                                      'readcode for systolic BP
                    row.Item("Value") = dbSystolic.ToString
                    row.Item("StartDate") = dbScreeningDate
                    row.Item("Source") = dbScreenSource
                    fillTable.Rows.Add(row)
                End If
                If dbDiastolic >= 30 And dbDiastolic <= 200 Then                                                        'result for Diastolic is within this range
                    Dim row As DataRow = fillTable.NewRow                                                               ' Add a row to the readCodeTable
                    row.Item("PatientKey") = dbPatientKey
                    row.Item("EncounterKey") = dbEncounterKey
                    row.Item("ReadCode") = "246A."                                                                      ' diastolic BP
                    row.Item("Value") = dbDiastolic.ToString
                    row.Item("StartDate") = dbScreeningDate
                    row.Item("Source") = dbScreenSource
                    fillTable.Rows.Add(row)
                End If
                ' Height and weight are Decimal, so fractional values are tested as read: 0.3 is
                ' kept and 0.29 dropped.
                If dbHeight >= 0.3 And dbHeight <= 3 Then                                                               'result for Height is within this range
                    Dim row As DataRow = fillTable.NewRow                                                               ' Add a row to the readCodeTable
                    row.Item("PatientKey") = dbPatientKey
                    row.Item("EncounterKey") = dbEncounterKey
                    row.Item("ReadCode") = "229.."                                                                      ' height
                    row.Item("Value") = dbHeight.ToString
                    row.Item("StartDate") = dbScreeningDate
                    row.Item("Source") = dbScreenSource
                    fillTable.Rows.Add(row)
                End If
                If dbWeight >= 1 And dbWeight <= 260 Then                                                               ' result for weight is within this range
                    Dim row As DataRow = fillTable.NewRow                                                               ' Add a row to the readCodeTable
                    row.Item("PatientKey") = dbPatientKey
                    row.Item("EncounterKey") = dbEncounterKey
                    row.Item("ReadCode") = "22A.." 'weight
                    row.Item("Value") = dbWeight.ToString
                    row.Item("StartDate") = dbScreeningDate
                    row.Item("Source") = dbScreenSource
                    fillTable.Rows.Add(row)
                End If
            Loop
            dbReader.Close()
        Catch ex As Exception
            ' Same failure rule as PopCriteriaCV: the message is recorded, False is returned and
            ' rows added earlier stay.
            If dbReader IsNot Nothing Then dbReader.Close()
            queryErrorTables.Add("Screening Events: " & ex.Message)
            dbSuccess = False
        End Try
        Return dbSuccess
    End Function

    ''' <summary>
    ''' provide the readcode equivlant of a common care value
    ''' </summary>
    ''' <param name="CareValue">The care value to convert</param>
    ''' <returns>the readcode that is most likely being stored in the readcode table</returns>
    Private Shared Function CareToReadCode(ByVal CareValue As String) As String
        ' Matching ignores case. Any label not listed returns an empty string rather than failing.
        Select Case CareValue.ToLower
            Case "height"
                Return "229.."
            Case "weight"
                Return "22A.."
            Case "bmi"
                Return "22K.."
            Case "systolic"
                Return "2469."
            Case "diastolic"
                Return "246A."
            Case "hba1c"
                Return "44TB."
            Case "egfr"
                Return "451F."
            Case "tot chol"
                Return "44PH."
            Case "low inr"
                Return "66Q7."
            Case "card given"
                Return "936.."
            Case "fasted glucose"
                Return "44TK."
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Populate the triggers table with every patient who has one of the trigger read codes, one row
    ''' per trigger event. Group 1 reads the registered patients (xv_Patients); group 2 reads
    ''' xv_PatientsPlusDeducted.
    ''' </summary>
    ''' <param name="triggers">the trigger where clause</param>
    ''' <param name="fillTable">The table to fill</param>
    ''' <param name="connection">The database Connection to run the query on</param>
    ''' <param name="registered">True reads xv_Patients, False xv_PatientsPlusDeducted</param>
    ''' <returns>Boolean to indicate Success or Failure</returns>
    ''' <remarks>Triggers dated after the audit end are kept; FillPatients reports them.</remarks>
    Public Shared Function poptriggers(ByVal triggers As String, ByVal fillTable As DataTable, ByVal connection As OleDbConnection, ByVal registered As Boolean) As Boolean
        If registered Then
            Return PopTriggerPatients(triggers, fillTable, connection, "xv_Patients")
        Else
            Return PopTriggerPatients(triggers, fillTable, connection, "xv_PatientsPlusDeducted")
        End If
    End Function

    ''' <summary>
    ''' Trigger group 3: services that include deducted patients read xv_PatientsPlusDeducted.
    ''' </summary>
    Public Shared Function PopTriggersNew(ByVal triggers As String, ByVal fillTable As DataTable, ByVal connection As OleDbConnection) As Boolean
        Return PopTriggerPatients(triggers, fillTable, connection, "xv_PatientsPlusDeducted")
    End Function

    Private Shared Function PopTriggerPatients(ByVal triggers As String, ByVal fillTable As DataTable, ByVal connection As OleDbConnection, ByVal patientTable As String) As Boolean
        Dim dbSuccess As Boolean = True
        ' A trigger without a start date takes the date it was recorded, as the criteria do.
        Dim dbCommand As New OleDbCommand("SELECT p.PatientKey, p.CHINumber, p.Surname, p.Forename, p.DateOfBirth, p.Sex, p.RegisteredClinicianCode, " & _
            "p.IsDeducted, p.DeductionDate, p.RegDate, r.SeenByClinicianCode, r.ReadCode, r.EncounterKey, ISNULL(r.StartDate, r.DateRecorded) as StartDate, " & _
            "r.DateRecorded, r.Extension FROM " & patientTable & " p INNER JOIN xv_ReadCodeEvent r ON r.PatientKey = p.PatientKey WHERE " & triggers, connection)
        Dim dbReader As OleDbDataReader = Nothing
        Try
            dbReader = dbCommand.ExecuteReader
            Do While (dbReader.Read())
                Dim row As DataRow = fillTable.NewRow
                For Each column As String In New String() {"PatientKey", "CHINumber", "Surname", "Forename", "DateOfBirth", "SeenByClinicianCode", "RegisteredClinicianCode", _
                                                           "ReadCode", "EncounterKey", "StartDate", "DateRecorded", "Extension", "Sex", "DeductionDate", "RegDate"}
                    row.Item(column) = dbReader.Item(column)
                Next
                row.Item("IsDeducted") = Not IsDBNull(dbReader.Item("IsDeducted")) AndAlso CBool(dbReader.Item("IsDeducted"))
                fillTable.Rows.Add(row)
            Loop
            dbReader.Close()
        Catch ex As Exception
            If dbReader IsNot Nothing Then dbReader.Close()
            queryErrorTables.Add("Triggers (" & patientTable & "): " & ex.Message)
            dbSuccess = False
        End Try
        Return dbSuccess
    End Function

    ''' <summary>
    ''' Populate the criteria table with the read codes the services audit
    ''' </summary>
    ''' <param name="readcodes">the read code where clause</param>
    ''' <param name="all">true returns all results up to the Audit End date. False returns results only within the Audit period</param>
    ''' <returns>Boolean to indicate Success or Failure</returns>
    ''' <remarks>Source keeps the table's default, "ReadCode".</remarks>
    Public Shared Function PopCriteria(ByVal readcodes As String, ByVal fillTable As DataTable, ByVal connection As OleDbConnection, Optional ByVal all As Boolean = True) As Boolean
        Dim dbSuccess As Boolean = True
        Dim dbComText As String = "SELECT ReadCode, ISNULL(StartDate, DateRecorded) as RealStartDate, ISNULL(Extension, '') as Value, PatientKey, EncounterKey " & _
            "FROM xv_ReadCodeEvent WHERE " & readcodes & " AND ISNULL(StartDate, DateRecorded) < ?"
        If Not all Then
            dbComText &= " AND ISNULL(StartDate, DateRecorded) >= ?"
        End If
        Dim dbCommand As New OleDbCommand(dbComText, connection)
        ' The day after the audit end, so a code recorded at any time on the last day is included.
        dbCommand.Parameters.AddWithValue("AuditEnd", AuditEnd.Date.AddDays(1))
        If Not all Then
            dbCommand.Parameters.AddWithValue("AuditStart", AuditStart.Date)
        End If
        Dim dbReader As OleDbDataReader = Nothing
        Try
            dbReader = dbCommand.ExecuteReader
            Do While (dbReader.Read())
                Dim row As DataRow = fillTable.NewRow
                row.Item("Readcode") = dbReader.Item("ReadCode")
                row.Item("StartDate") = dbReader.Item("RealStartDate")
                row.Item("Value") = dbReader.Item("Value")
                row.Item("PatientKey") = dbReader.Item("PatientKey")
                row.Item("EncounterKey") = dbReader.Item("EncounterKey")
                fillTable.Rows.Add(row)
            Loop
            dbReader.Close()
        Catch ex As Exception
            If dbReader IsNot Nothing Then dbReader.Close()
            queryErrorTables.Add("Read Codes: " & ex.Message)
            dbSuccess = False
        End Try
        Return dbSuccess
    End Function

    ''' <summary>
    ''' Populate the scripts table with the repeat issues up to the audit end of the drugs the
    ''' services look for.
    ''' </summary>
    ''' <param name="scripts">the OR-ed script clauses of the services</param>
    Public Shared Function popScripts(ByVal scripts As String, ByVal fillTable As DataTable, ByVal connection As OleDbConnection) As Boolean
        Dim dbSuccess As Boolean = True
        Dim dbCommand As New OleDbCommand("SELECT r.PatientKey, r.DateIssued, p.BNFCode, p.DrugName FROM xv_RepeatDates r " & _
            "INNER JOIN xv_PrescribedDrug p ON r.PrescriptionKey = p.PrescriptionKey WHERE (" & scripts & ") AND r.DateIssued < ?", connection)
        dbCommand.Parameters.AddWithValue("AuditEnd", AuditEnd.Date.AddDays(1))
        Dim dbReader As OleDbDataReader = Nothing
        Try
            dbReader = dbCommand.ExecuteReader
            Do While (dbReader.Read())
                Dim row As DataRow = fillTable.NewRow
                row.Item("PatientKey") = dbReader.Item("PatientKey")
                row.Item("DateIssued") = dbReader.Item("DateIssued")
                row.Item("BNFCode") = dbReader.Item("BNFCode")
                row.Item("DrugName") = dbReader.Item("DrugName")
                fillTable.Rows.Add(row)
            Loop
            dbReader.Close()
        Catch ex As Exception
            If dbReader IsNot Nothing Then dbReader.Close()
            queryErrorTables.Add("Scripts: " & ex.Message)
            dbSuccess = False
        End Try
        Return dbSuccess
    End Function

    ''' <summary>
    ''' Reads the data pump's latest run into DPVersion and DPDate. A failure leaves both as they
    ''' were; the caller swallows it.
    ''' </summary>
    Public Shared Sub PopDPLog(ByVal connection As OleDbConnection)
        Dim dbCommand As New OleDbCommand("SELECT Version, EventDate FROM DataPumpRunLog ORDER BY EventDate DESC", connection)
        Dim dbReader As OleDbDataReader = dbCommand.ExecuteReader
        If dbReader.Read() Then
            If Not IsDBNull(dbReader.Item("Version")) Then DPVersion = dbReader.Item("Version")
            If Not IsDBNull(dbReader.Item("EventDate")) Then DPDate = dbReader.Item("EventDate")
        End If
        dbReader.Close()
    End Sub

    ''' <summary>
    ''' Fills a service's audit table from the triggers table, one row per trigger, for the services
    ''' that do not use the EnhancedService class.
    ''' </summary>
    ''' <param name="fillTable">the service's audit table</param>
    ''' <param name="triggerWhere">the service's trigger where clause</param>
    ''' <param name="incidentBased">only triggers from the audit start are taken and deducted patients are kept</param>
    ''' <param name="triggerErrors">node that collects the triggers dated after the audit end</param>
    ''' <param name="label">service name shown in the status text</param>
    ''' <param name="includeDeducted">deducted patients are kept whatever their deduction date</param>
    Public Shared Sub FillPatients(ByVal fillTable As DataTable, ByVal triggerWhere As String, ByVal MainDataSet As DataSet, ByVal worker As BackgroundWorker, _
                                   ByVal incidentBased As Boolean, ByVal triggerErrors As TreeNode, ByVal label As String, ByVal includeDeducted As Boolean)
        fillTable.Clear()
        SetStatusText(label & " Filling data table")
        Dim rows() As DataRow = MainDataSet.Tables("Triggers").Select(triggerWhere, "Surname ASC, Forename ASC, StartDate DESC")
        For i As Integer = 0 To rows.GetUpperBound(0)
            Dim PlainDate As Date = CDate(rows(i)("StartDate")).Date
            If Date.Compare(PlainDate, AuditEnd) > 0 Then
                Dim trgTreeNode As New TreeNode("ReadCode dated after audit end: " & rows(i)("Surname") & ", " & rows(i)("Forename") & ", " & _
                                                "DOB: " & CDate(rows(i)("DateOfBirth")).ToString("dd/MM/yyyy"))
                trgTreeNode.Nodes.Add("Start Date: " & PlainDate.ToString("dd/MM/yyyy"))
                trgTreeNode.Nodes.Add("Read code: " & rows(i)("Readcode"))
                triggerErrors.Nodes.Add(trgTreeNode)
            ElseIf Not incidentBased Or Date.Compare(PlainDate, AuditStart) >= 0 Then
                ' A patient deducted on or before the audit end is left out, unless deducted
                ' patients are kept.
                Dim deducted As Boolean = rows(i)("IsDeducted") And Not (includeDeducted Or incidentBased)
                If deducted And Not IsDBNull(rows(i)("DeductionDate")) Then
                    deducted = Date.Compare(CDate(rows(i)("DeductionDate")), AuditEnd) <= 0
                End If
                If Not deducted Then
                    Dim NewRow As DataRow = fillTable.NewRow()
                    For Each column As DataColumn In rows(i).Table.Columns
                        If fillTable.Columns.Contains(column.ColumnName) Then NewRow(column.ColumnName) = rows(i)(column)
                    Next
                    If fillTable.Columns.Contains("SeenByName") And Not IsDBNull(rows(i)("SeenByClinicianCode")) Then
                        NewRow("SeenByName") = getClinician(MainDataSet, rows(i)("SeenByClinicianCode"))
                    End If
                    fillTable.Rows.Add(NewRow)
                End If
            End If
            worker.ReportProgress(Convert.ToInt32(100 * (i + 1) / rows.Length))
        Next
    End Sub

    ''' <summary>
    ''' Joins another clause to an OR-ed query string.
    ''' </summary>
    Public Function AppendSqlOr(ByVal query As String, ByVal clause As String) As String
        If query = "" Then
            Return "(" & clause & ")"
        Else
            Return query & " OR (" & clause & ")"
        End If
    End Function

    ''' <summary>
    ''' The first day of the financial year (1 April to 31 March) that holds the date.
    ''' </summary>
    Public Shared Function yearStart(ByVal dateInYear As Date) As Date
        If dateInYear.Month < 4 Then
            Return New Date(dateInYear.Year - 1, 4, 1)
        Else
            Return New Date(dateInYear.Year, 4, 1)
        End If
    End Function

    ''' <summary>
    ''' The last day of the financial year that holds the date.
    ''' </summary>
    Public Shared Function yearEnd(ByVal dateInYear As Date) As Date
        Return yearStart(dateInYear).AddYears(1).AddDays(-1)
    End Function

#Region "UI Functions"
    Public Delegate Sub SetStatusTextCallBack(ByVal [text] As String)                                               'delegate used to set status text from another thread
    Public Delegate Sub ToggleStatusCallBack(ByVal [state] As Boolean)                                              'delegage used to set panel visibility from another thread

    ''' <summary>
    ''' Sets the supplied text to the status label on the toolstrip
    ''' </summary>
    ''' <param name="text"></param>
    ''' <remarks>uses a delegate as this is being called from the audit Thread</remarks>
    Public Shared Sub SetStatusText(ByVal text As String)
        ' ES_labelStatus must be assigned before the first call. From the worker thread the call
        ' re-enters itself through Invoke, which waits for the UI thread, so the label is only
        ' written on the thread that owns it.
        If ES_labelStatus.InvokeRequired Then
            Dim d As New SetStatusTextCallBack(AddressOf SetStatusText)
            ES_labelStatus.Invoke(d, New Object() {text})
        Else
            ES_labelStatus.Text = text
        End If
    End Sub

    ''' <summary>
    ''' Toggles the visibility of the status panel
    ''' </summary>
    ''' <param name="state"></param>
    ''' <remarks>uses a delegate as this is being called from the audit Thread</remarks>
    Public Shared Sub ToggleStatus(ByVal state As Boolean)
        ' Same pattern as SetStatusText; ES_statusPanel must already be assigned.
        If ES_statusPanel.InvokeRequired Then
            Dim d As New ToggleStatusCallBack(AddressOf ToggleStatus)
            ES_statusPanel.Invoke(d, New Object() {state})
        Else
            ES_statusPanel.Visible = state
        End If
    End Sub

#Region "Background worker functions"
    Private Sub MainBackgroundWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles MainBackgroundWorker.DoWork
        'this is the background thread for the audit
        Dim worker As BackgroundWorker = CType(sender, BackgroundWorker)
        Cursor.Current = Cursors.WaitCursor
        e.Result = StartAudit(worker)

    End Sub

    ''' <summary>
    ''' BackgroundWorker raises ProgressChanged on the thread that started it, so the bar can be set
    ''' directly here.
    ''' </summary>
    Private Sub MainBackgroundWorker_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles MainBackgroundWorker.ProgressChanged
        'this sub handles the updating of the progress bar
        Me.ProgressBarMain.Value = e.ProgressPercentage
        'don't need to get too complicated, just set the progress to what the backgroudn worker says
    End Sub
#End Region '#Region "Background worker functions"  


    ''' <summary>
    ''' Start the audit process
    ''' </summary>
    Public Sub InitAudit(Optional ByVal service As String = "")
        'this  procedure starts the process.
        Dim TriggerResult As New DialogResult
        Dim endYearEnd As Date
        Dim startYearEnd As Date
        ' yearEnd maps each date to the end of its financial year; different results mean the
        ' range spans more than one year. The prompt appears only while the start picker is
        ' visible.
        startYearEnd = yearEnd(DTPStart.Value)                                                                         'set start and end of dates to last day of the year so that we can compare the rear parts only
        endYearEnd = yearEnd(DTPEnd.Value)
        Dim ValidRange As Boolean = True
        If startYearEnd <> endYearEnd And DTPStart.Visible = True Then                                'if dates are different
            TriggerResult = MessageBox.Show("You have selected a date range which extends through more than one financial year." & vbNewLine & _
                "Some services are based on the financial year in which the audit period ends, this" & vbNewLine & _
                "can result in some unusual results when run though multiple finanical years." & vbNewLine & vbNewLine & _
                "Do you want to continue running for these dates anyway?", "Muliple financial years selected", MessageBoxButtons.YesNo) 'DialogResult.yes
            If TriggerResult = Windows.Forms.DialogResult.No Then
                ValidRange = False
            End If
        End If
        If ValidRange Then
            'run through various checks to see the user wants to continue or if they have selected a valid option.
            SetStatusText("Initializing Audits")

            Dim resetEnabled As Boolean = Me.MenuItemReset.Enabled
            Me.MenuItemReset.Enabled = False
            ' The news tab is added only when a news address is set and the tab is not already
            ' present, so it is never added twice.
            If Not TabControlServices.TabPages.Contains(TabPageNews) And NewsUri IsNot Nothing Then
                TabControlServices.TabPages.Add(TabPageNews)                                                            'incase we are runing news for the first time...
            End If
            If TabControlServices.TabCount > 0 Then
                TabControlServices.Show()
            End If
            If service = "" Then
                'this is an annual training button - or the run all button 
                If onlyAnnual() Then
                    RunSplitButton.Text = "Running all services"
                Else
                    RunSplitButton.Text = "Running all services from"
                End If
            Else
                'we are running only ONE service
                RunMenu.Enabled = False
                RunMenu.Visible = True
                ' If no available service matches the name, the button text keeps its previous
                ' value.
                For Each item In availableServices
                    If item.serviceName = service Then
                        RunSplitButton.Text = "Running " & item.fullName
                    End If
                Next
            End If


            Dim con As New OleDbConnection(ConnectionString)
            Dim ErrorMsg As String = ""

            ' The connection is opened and closed once just to test it; the worker opens its own
            ' connection from the same string.
            If ConnectionString <> "" Then
                Try
                    con.Open()
                Catch ex As Exception
                    ErrorMsg = ex.Message
                Finally
                    con.Close()
                End Try

                ' The audit dates and run state are set only after the test succeeds, so a failed
                ' connection leaves the previous period untouched.
                If ErrorMsg = "" Then
                    'only proceed if the connection tests out good
                    AuditStart = DTPStart.Value.Date
                    AuditEnd = DTPEnd.Value.Date

                    runStarted = True
                    ' A submission run takes its duration from the year-end flag rather than the
                    ' selected dates, so it is 12 or 1 whatever range the pickers show.
                    If submissionAudit Then
                        If YearEndAudit Then
                            'this is being run as a full year audit, make sure the year End flag is set to update the history table appropriately
                            AuditDuration = 12
                        Else
                            AuditDuration = 1
                        End If
                    Else
                        ' Months are estimated from the day count and rounded by CInt to the
                        ' nearest whole month. A full financial year is 364 days apart, so 12 *
                        ' 364 / 365 = 11.97, giving 12; a 29-day range gives 0.95, giving 1.
                        AuditDuration = CInt(12 * AuditEnd.Subtract(AuditStart).Days / 365)
                        ' Ranges shorter than about half a month round to 0, so the duration is
                        ' forced up to 1 and is never zero.
                        If AuditDuration = 0 Then
                            AuditDuration = 1
                        End If
                    End If

                    'clear the triggers table, this way we start with a cleared table each run
                    Me.RcData.Tables("Triggers").Clear()

                    ' Both start empty each run; StartAudit skips the script and care value steps
                    ' while they remain empty.
                    ScriptOr = ""                                                                                       'reset the query strings
                    careString = ""
                    useScreeningEvents = False
                    AuditNoPatients.Clear()
                    QueryReadcodes = New readCodeList
                    QueryCareValues = New CareValueList
                    QueryScripts = New ScriptList

                    CurrentService = service                                                                            'determines if we are running one or multiple reports
                    ' Must run before the loop below, which reads EnhancedServices. The base
                    ' version does nothing, so without an override the list keeps whatever it
                    ' already held.
                    initServices()                                                                                          'initialise the enhancedServices objects so that the service names exist in the 
                    For Each SV In EnhancedServices                                                                         'get the triggers for each service
                        If SV.ServiceEnabled Then
                            ' IncidentBased is checked first, so a service flagged both incident
                            ' based and including deducted patients goes to trigger group 2, not
                            ' 3. StartAudit runs group 1 only if xv_Patients exists, and groups 2
                            ' and 3 only if xv_PatientsPlusDeducted exists.
                            If SV.IncidentBased Then                                                                        'if this is to be an ever run trigger
                                QueryReadcodes.AddTrigger(SV.ServiceName, 2, SV.Triggers)                                         'uses xv_patients plus screening event
                            ElseIf SV.IncludeDeductedPatients Then
                                QueryReadcodes.AddTrigger(SV.ServiceName, 3, SV.Triggers)                                         'alternative select for incident based services
                            Else
                                QueryReadcodes.AddTrigger(SV.ServiceName, 1, SV.Triggers)
                            End If
                            QueryReadcodes.Add(SV.ServiceEnabled, "", 0, SV.AuditReadCodes)                             'get the necessary properties from the selected service and add them into the query
                            QueryCareValues.Add(SV.AuditCareValues)
                            QueryScripts.Add(SV.AuditScripts)
                            If SV.HasScripts Then
                                ' Each service's script query is OR-ed into one string, so the
                                ' scripts step receives a single combined clause.
                                ScriptOr = Me.AppendSqlOr(ScriptOr, SV.AuditScriptQuery)
                            End If
                            If SV.UseScreening Then useScreeningEvents = True
                        End If
                    Next
                    careString = QueryCareValues.ValuesQuery

                    ' Inputs are disabled before the worker starts. RunWorkerAsync throws
                    ' InvalidOperationException if the worker is already busy.
                    DTPStart.Enabled = False                                                                            'disable user interfere with the query building
                    DTPEnd.Enabled = False
                    RunSplitButton.Enabled = False
                    rangeSplitButton.Enabled = False

                    'run query on separate background thread

                    MainBackgroundWorker.RunWorkerAsync()
                Else
                    Dim response As DialogResult = MessageBox.Show("There is a problem connecting to the database, please check the server and database names in the settings." & _
                                                                   vbNewLine & vbNewLine & "Do you want to view the settings page now?", "Database Connection Problem", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    If response = Windows.Forms.DialogResult.Yes Then
                        gotoSettings(True, False)
                    End If
                    AddRangeButtons()
                    addRunButtonMenus()
                    Me.MenuItemReset.Enabled = resetEnabled
                End If
            Else
                Dim response As DialogResult = MessageBox.Show("Server and reporting database names are both required before the audit can be run, please enter these names in the settings." & _
                            vbNewLine & vbNewLine & "Do you want to view the settings page now?", "Missing Settings", MessageBoxButtons.YesNo, MessageBoxIcon.Error)
                If response = Windows.Forms.DialogResult.Yes Then
                    gotoSettings(True, False)
                End If
                AddRangeButtons()
                addRunButtonMenus()
                Me.MenuItemReset.Enabled = resetEnabled
            End If
        Else
            'this is where the user has selected more than one financial year and cancelled the run.
        End If

    End Sub

    'this procedure is to be overriden in the local part class
    Public Overridable Sub initServices()

    End Sub

    ''' <summary>
    ''' Executes the databse query process
    ''' </summary>
    Private Function StartAudit(ByVal worker As BackgroundWorker) As Long
        '   get the table names from the database
        'this sub follows a specific run order;
        '   1 gets the patient IDs to give us a list of patietnIDs to match against continues to popuate the criteria tables,
        '   these are the readcode table, the scripts table and possibly and careValues table. It eventually runs the audit.

        Dim StepProgress As Decimal
        Dim PatientsExists As Boolean
        Dim PatientsPlusDeductedExists As Boolean
        Dim ReadCodeEventExists As Boolean
        Dim tablesSchema As DataTable
        Dim CareValuesExists As Boolean
        Dim PrescribedDrugExists As Boolean
        Dim RepeatDatesExists As Boolean
        Dim CliniciansExists As Boolean
        Dim DataPumpLogExists As Boolean
        Dim ScreenExists As Boolean


        ' With no triggers at all nothing is queried, the status panel is not shown and the method
        ' returns at once.
        If QueryReadcodes.TriggerCount > 0 Then
            'but only run these checks if there is a query in there.
            StepProgress = 3
            If Me.careString <> "" Then
                StepProgress += 1
            End If
            If Me.useScreeningEvents Then
                StepProgress += 1
            End If
            If ScriptOr <> "" Then
                StepProgress += 1
            End If
            'this value is used to increment the progress after each step
            StepProgress = 100 / StepProgress

            progressPercent = 0                                                                                     'initialise the progress bar at zero
            MainBackgroundWorker.ReportProgress(0)
            ToggleStatus(True)

            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' Tidy up the readcode checks

            Dim con As New OleDbConnection(ConnectionString)

            'Create a tabletouse and read in the patient data

            PatientsExists = False
            PatientsPlusDeductedExists = False
            ReadCodeEventExists = False
            CareValuesExists = False
            ScreenExists = False
            PrescribedDrugExists = False
            RepeatDatesExists = False
            CliniciansExists = False
            DataPumpLogExists = False


            'this code is to check if tables exist. we wont spend too much time on optimising this code beyond this point because the bulk of the processing
            'depends on the ammount of patients on the system, thus has the greatest potential to slow the querying process. Even on a very small database 
            'these checks should not take more than a second to execute.

            Try
                ' If opening or reading the schema fails, the exception is swallowed and every
                ' flag stays False. If the open itself failed, the State check below skips all
                ' remaining work; otherwise no step finds its table.
                con.Open()
                ' A restriction array holding only Nothing applies no filter, so every table the
                ' provider reports is listed.
                tablesSchema = con.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing})
                ' A table missing from this list leaves its flag False, and its step is later
                ' skipped without raising an error.
                For i As Integer = 0 To tablesSchema.Rows.Count - 1                                                         'check if table exists
                    Dim tableName As String = tablesSchema.Rows(i).Item("TABLE_NAME")
                    Select Case tableName
                        Case "xv_Patients"
                            PatientsExists = True
                        Case "xv_PatientsPlusDeducted"
                            PatientsPlusDeductedExists = True
                        Case "xv_ReadCodeEvent"
                            ReadCodeEventExists = True
                        Case "xv_CRValuesEvent"
                            CareValuesExists = True
                        Case "xv_ScreeningEvent"
                            ScreenExists = True
                        Case "xv_PrescribedDrug"
                            PrescribedDrugExists = True
                        Case "xv_RepeatDates"
                            RepeatDatesExists = True
                        Case "xv_Clinician"
                            CliniciansExists = True
                        Case "DataPumpRunLog"
                            DataPumpLogExists = True
                    End Select
                Next
            Catch ex As Exception

            End Try


            ''''''''''''''''''''''''''''''''''''''''''''''''''''' Actual Query Running code 
            queryError = False                                                                                              'assume query success
            ' Cleared after the schema check and before any population step, so it holds only this
            ' run's query errors. Each failing population method appends its own message.
            queryErrorTables.Clear()                                                                                        'empty errors table
            SetStatusText("Populating Patients Table")                                                                      'update status

            ''''''''''''''''''''''''''''''''' check the connection is still there.
            If con.State = ConnectionState.Open Then

                'is the database open????
                'Check we can open the database and pupulate the readcodes according to the Trigger.....
                If PatientsExists Then
                    'this is the primary filtering table - decisions about inclusion or exclusion of patients are made here.
                    'in effect if the readcode is not in here it is not returned as part of the audit....
                    If Me.QueryReadcodes.TriggerCount(1) > 0 Then
                        ' Group 1 uses poptriggers with True; group 2 uses poptriggers with False
                        ' and group 3 uses PopTriggersNew. All three add to the same Triggers
                        ' table.
                        If Not poptriggers(Me.QueryReadcodes.GetTriggerWhere(1), RcData.Triggers, con, True) Then
                            Me.queryError = True
                        End If
                    End If
                End If

                ' Added whether or not xv_Patients exists or any group 1 triggers were found.
                progressPercent += StepProgress                                                                         'increment progress
                MainBackgroundWorker.ReportProgress(progressPercent)


                ' Groups 2 and 3 both depend on xv_PatientsPlusDeducted.
                If PatientsPlusDeductedExists Then
                    If Me.QueryReadcodes.TriggerCount(2) > 0 Then
                        If Not poptriggers(Me.QueryReadcodes.GetTriggerWhere(2), RcData.Triggers, con, False) Then
                            Me.queryError = True
                        End If
                    End If

                    If Me.QueryReadcodes.TriggerCount(3) > 0 Then
                        If Not PopTriggersNew(Me.QueryReadcodes.GetTriggerWhere(3), RcData.Triggers, con) Then
                            Me.queryError = True
                        End If
                    End If
                End If
                'whilst it is true that we have the count of readcodes we need to populate the readcodes table irrespective of the count of 
                'readcodes - this way we obtain the deducted/other groups of patients who do not have a readcode

                progressPercent += StepProgress
                MainBackgroundWorker.ReportProgress(progressPercent)

                ' Everything after this, including the service audits, runs only when at least one
                ' trigger patient was found. With none, the connection is closed and auditRun is
                ' left unchanged.
                If RcData.Tables("Triggers").Rows.Count > 0 Then
                    '' only run this code if we have actual patients to run on. 
                    'the next few lines of code run some simple checks.
                    If PracticeSize = 0 Then                                                                                'pull the total patients from the database if there is no manual override

                        ' Reached only when PracticeSize is 0. Without xv_Patients, TotalPatients
                        ' keeps whatever value it held before this run.
                        If PatientsExists Then
                            TotalPatients = getPatientCount(con)
                        End If
                    Else
                        ' A nonzero PracticeSize is a manual override and replaces the database
                        ' count.
                        TotalPatients = PracticeSize
                    End If

                    ' this process must be after the excludeListSucces query.
                    'get the clinicians for update later on.
                    If CliniciansExists Then
                        Try
                            ' Clinician and data pump loads are optional; any failure is swallowed
                            ' and the audit continues without them.
                            Dim cliniciansCommand As New OleDbCommand("select ClinicianCode as Code, ClinicianName as Name from xv_clinician", con)
                            Dim cliniciansAdapter As New OleDbDataAdapter(cliniciansCommand)
                            cliniciansAdapter.Fill(RcData, "Clinicians")
                        Catch ex As Exception
                        End Try
                    End If

                    If DataPumpLogExists Then
                        Try
                            Dim dbDpCommand As New OleDbCommand("SELECT LogID, EventDate, ClinicalSystem, Result FROM DataPumpRunLog", con)
                            Dim dbDpDataAdapter As New OleDbDataAdapter(dbDpCommand)
                            dbDpDataAdapter.Fill(RcData, "DPLog")
                            ' Runs inside the same Try after the DPLog fill, so a failed fill also
                            ' skips it.
                            PopDPLog(con)
                        Catch ex As Exception

                        End Try
                    End If
                    ' Both year bounds come from the audit end date, the same date whose financial
                    ' year InitAudit compares. They are set before the criteria tables are filled
                    ' and the service audits run.
                    startOfYear = yearStart(DTPEnd.Value)
                    endOfYear = yearEnd(DTPEnd.Value)


                    'this next block of code pupulates the criteria table with readcodes. If we are using readcodes, then populate them into the 
                    'criteria table for review in the grid. If it's the grid display value then pop them in the criteria table so we can work with 
                    'the different sources of information.
                    SetStatusText("Populating criteria table with readcodes")
                    ' Cleared once, before all three sources. Readcodes, care values and screening
                    ' events all append to this same table, so clearing it after any of them would
                    ' drop that source's rows.
                    RcData.Tables("Readcodes").Clear()                                                                      'get the table ready to populate
                    If ReadCodeEventExists Then                                                                                           'does the table exist
                        If QueryReadcodes.ReadCodeCount() > 0 Then                                                          'is there anything to find
                            If Not PopCriteria(QueryReadcodes.GetWhere(), RcData.Readcodes, con, True) Then                 'populate the readcode table
                                queryError = True
                            End If
                        End If
                    End If
                    progressPercent += StepProgress
                    MainBackgroundWorker.ReportProgress(progressPercent)
                    'if the care string variable is empty then there is nothing to populate.
                    If careString <> "" And CareValuesExists Then                                                                      'does the table exist
                        SetStatusText("Populating criteria table with care values")
                        If Not PopCriteriaCV(careString, RcData.Readcodes, con, True) Then
                            queryError = True
                        End If
                        progressPercent += StepProgress
                        MainBackgroundWorker.ReportProgress(progressPercent)
                    End If

                    'if the the ScreeningEventCheckBox is checked and ScreenExists is true (ie the table exists) run the pop criteriaScn sub
                    'adds readcodes from the screening events  
                    If useScreeningEvents And ScreenExists Then
                        SetStatusText("Populating criteria table with screening events")
                        If Not Me.PopCriteriaScn(RcData.Readcodes, con) Then
                            queryError = True
                        End If
                        progressPercent += StepProgress
                        MainBackgroundWorker.ReportProgress(progressPercent)
                    End If

                    'this next block of code sorts the scripting...
                    If ScriptOr <> "" And RepeatDatesExists And PrescribedDrugExists Then
                        SetStatusText("Populating scripts table")
                        'if the dbSuccess variable is true then populate the script table. If the variable is false then
                        'there is at least one oder instance of script searching so we would expect to load the table but not get to this point unless there 
                        'are no scripting checks to do
                        'so if we want to do some searching then we will set the dbsuccess to true anyway
                        If Not popScripts(ScriptOr, RcData.Scripts, con) Then                                   'pop the scripts table
                            queryError = True                                                                       'if the query fails record the fact.
                        End If

                        progressPercent += StepProgress
                        MainBackgroundWorker.ReportProgress(progressPercent)
                    End If
                    ' Closed before the service audits run; they get no open connection from this
                    ' method.
                    con.Close()
                    ' AuditFailed must already exist. It is emptied for each run, so afterwards it
                    ' holds only the services whose DoAudit threw this time.
                    AuditFailed.Clear()

                    For Each item In EnhancedServices
                        Try
                            ' An empty CurrentService means every enabled service; otherwise only
                            ' the named one runs. Services already marked AuditComplete are
                            ' skipped.
                            If item.ServiceEnabled And ((CurrentService = "") Or (CurrentService = item.ServiceName)) And item.AuditComplete = False Then
                                item.DoAudit()                                                                                  'run the audit with the enhancedService class.
                            End If
                        Catch ex As Exception
                            ' The failing service is recorded and the loop carries on, so one
                            ' exception does not stop the other services or ExecuteAudit.
                            AuditFailed.Add(item.ServiceName)
                            'an item has failed. add the item to a list so that the user can see what doesn't run
                            'get the next item
                        End Try
                    Next
                    'initial data successfully obtained
                    ExecuteAudit()
                    ' Set even when queryError is True; query failures are reported through
                    ' queryErrorTables rather than by skipping the audit.
                    auditRun = True                                                                                 'enable the buttons
                Else        'if we have no results then we want to skip the rest of this code
                    con.Close()
                End If            'there is no value in the audit if there are no results. 
            End If
        End If
    End Function

    Public Shared Function getPatientCount(ByVal connection As OleDbConnection) As Integer
        Dim dbPatientCount As Integer                                                                               ' patient count
        ' Counts distinct keys, so a patient listed twice in xv_patients is counted once. Returns
        ' 0 if no row is read or reading fails.
        Dim dbcommand As New OleDbCommand("select count(distinct patientkey) as patientCount from xv_patients", connection)
        Dim dbReader As OleDbDataReader = dbcommand.ExecuteReader

        Try
            While dbReader.Read
                dbPatientCount = dbReader.Item(0)
            End While
            dbReader.Close()
        Catch ex As Exception

        Finally
            dbReader.Close()
        End Try

        Return dbPatientCount
    End Function

    Public Overridable Sub ExecuteAudit()

    End Sub

#End Region '#Region "UI Functions"

End Class
