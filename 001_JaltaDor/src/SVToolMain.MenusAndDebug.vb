' Drives the main form's run controls, patient debugging and result tables. The Run menu and run
' split button are rebuilt from the services ticked in settings. The range split button offers the
' last twelve months, and each choice sets the audit's start and end pickers through initMonths
' before InitAudit starts the audit. Patient debugging hands a selected tree patient to a matching
' enhanced service or to the local hook, then shows the shared Debug table; saved debug XML can be
' loaded back into that table for a report. Shared helpers read a patient's recent history from
' the database and append rows to the Fails and Export tables or nodes to service trees.
Imports System.Data.OleDb

Partial Public Class SVToolMain
    Inherits System.Windows.Forms.Form

    Public Shared Function getSMTPserver() As String
        Dim domain, smtpserver As String
        Dim increment, lastIndex, backslashPos As Integer

        Dim p As System.Security.Principal.WindowsPrincipal

        p = New System.Security.Principal.WindowsPrincipal(System.Security.Principal.WindowsIdentity.GetCurrent())

        backslashPos = InStr(p.Identity.Name, "\")
        domain = Mid(p.Identity.Name, 1, backslashPos - 1)

        smtpserver = "smtp.gp"
        lastIndex = domain.Length
        ' lastIndex bounds the digit scan and drops by one only when the domain's final character
        ' is a digit.
        If IsNumeric(Mid(domain, domain.Length, 1)) Then
            lastIndex = domain.Length - 1
        End If

        For increment = 1 To lastIndex
            If IsNumeric(Mid(domain, increment, 1)) Then
                smtpserver = smtpserver & Mid(domain, increment, 1)
            End If
        Next
        Return smtpserver & ServerSuffix
    End Function

    ''' <summary>
    ''' Rebuilds the run split button from the ticked services. With none, it disables both split
    ''' buttons and explains why in their tooltips. With one, the button itself names that service
    ''' and its drop-down stays empty. With two or more, each ticked service's runSplitBtnItem is
    ''' listed and a click on the button runs all of them.
    ''' </summary>
    Public Sub addRunButtonMenus()

        RunSplitButton.Enabled = True
        rangeSplitButton.Enabled = True
        rangeSplitButton.ToolTipText = "Click to run for the most recently completed submission period or select a previous period from the drop down list"
        ' Sorting first makes the drop-down follow the ordering the ServiceControls type defines
        ' rather than the list's insertion order.
        availableServices.Sort()
        Dim activeServices As Integer

        activeServices = ServicesCount()

        ' Cleared before the count is checked, so a change from several services to one or none
        ' leaves no stale items behind.
        RunSplitButton.DropDownItems.Clear()

        If activeServices = 0 Then

            RunSplitButton.Enabled = False
            rangeSplitButton.Enabled = False
            rangeSplitButton.ToolTipText = "Please change the settings to select 1 or more services"

            RunSplitButton.Text = "No services selected"
            RunSplitButton.ToolTipText = "Please change the settings to select 1 or more services"
        Else

            For Each service As ServiceControls In availableServices
                If service.settingsChkBox.Checked Then
                    ' The single-service case only renames the button; items are added only when
                    ' two or more services are ticked.
                    If activeServices = 1 Then
                        RunSplitButton.Text = "Run " & service.fullName
                    Else
                        RunSplitButton.DropDownItems.Add(service.runSplitBtnItem)
                        service.runSplitBtnItem.Visible = True
                    End If
                End If
            Next

            If activeServices = 1 Then
                RunSplitButton.ToolTipText = ""
            End If

            If activeServices > 1 Then
                RunSplitButton.ToolTipText = "Click to run all services or select a single service from the drop down list"
                RunSplitButton.Text = "Click to run all services from"
            End If
        End If
        
    End Sub

    ''' <summary>
    ''' Rebuilds the Run menu with one runMenuItem per ticked service, in sorted order. The whole
    ''' menu is hidden when no service is ticked, so it never shows as an empty drop-down.
    ''' </summary>
    Public Sub addRunMenuItems()

        availableServices.Sort()
        RunMenu.DropDownItems.Clear()

        For Each service As ServiceControls In availableServices
            If service.settingsChkBox.Checked Then
                RunMenu.DropDownItems.Add(service.runMenuItem)
            End If
        Next

        If RunMenu.DropDownItems.Count = 0 Then
            RunMenu.Visible = False
        Else
            RunMenu.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Takes a service's item off the Run menu by service name; the Contains test skips services
    ''' whose item is not currently listed. The menu's visibility is left as it is, so an emptied
    ''' menu stays visible until addRunMenuItems runs again.
    ''' </summary>
    Public Sub removeRunMenuItem(ByVal servicename As String)
        For Each service As ServiceControls In availableServices
            If service.serviceName = servicename And RunMenu.DropDownItems.Contains(service.runMenuItem) Then
                RunMenu.DropDownItems.Remove(service.runMenuItem)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Returns status text for the first ticked service in the list's current order, or an empty
    ''' string when none is ticked. With several services ticked, only the first is named.
    ''' </summary>
    Public Function getRunText() As String

        For Each service As ServiceControls In availableServices
            If service.settingsChkBox.Checked Then
                Return "Running " & service.fullName
            End If
        Next

        Return ""
    End Function

    ''' <summary>
    ''' The number of services ticked in the settings.
    ''' </summary>
    Public Function ServicesCount() As Integer
        ' addRunButtonMenus relies on this count to choose between its layouts for none, one or
        ' many services.
        Dim count As Integer = 0
        For Each service As ServiceControls In availableServices
            If service.settingsChkBox.Checked Then count += 1
        Next
        Return count
    End Function

    ''' <summary>
    ''' True when every service ticked in the settings is an annual one.
    ''' </summary>
    Public Function onlyAnnual() As Boolean
        ' With no service ticked the loop never returns False, so the result is True.
        For Each service As ServiceControls In availableServices
            If service.settingsChkBox.Checked And Not service.annual Then Return False
        Next
        Return True
    End Function

    'To highlight hot-track item with a gradient
    Private Sub BasePaintToolStrips(ByVal sender As System.Object, _
  ByVal e As System.Windows.Forms.PaintEventArgs) Handles runToolStrip.Paint, rangeToolStrip.Paint

        ' Both tool strips share one painter, so a change to the gradient or the shape applies to
        ' each.
        PaintToolStrip(sender, e)

    End Sub

    ''' <summary>
    ''' Fills the area being repainted with a vertical gradient from light to darker grey-blue,
    ''' shaped as a rounded rectangle with radius 2.
    ''' </summary>
    Sub PaintToolStrip(ByVal sender As System.Object, _
  ByVal e As System.Windows.Forms.PaintEventArgs)

        Dim startPoint As New Point(0, 0)
        ' The gradient spans 26 pixels down from the strip's top, whatever part of the strip the
        ' clip rectangle covers.
        Dim endPoint As New Point(0, 26)

        Dim bottomGradientBrush As New _
          Drawing2D.LinearGradientBrush(startPoint, endPoint, Color.FromArgb(231, 234, 239), Color.FromArgb(197, 204, 216))

        Dim roundedPath As Drawing2D.GraphicsPath = CreateRoundedRectPath(e.ClipRectangle, 2)
        e.Graphics.FillPath(bottomGradientBrush, roundedPath)
        ' The path and the brush hold GDI+ resources, so both are disposed as soon as the fill is
        ' done, on every paint.
        roundedPath.Dispose()
        bottomGradientBrush.Dispose()

    End Sub

    ''' <summary>
    ''' Traces a rectangle's outline clockwise with quarter-circle corners: top edge, top-right arc
    ''' from 270 degrees, right edge, bottom-right arc from 0, bottom edge, bottom-left arc from 90,
    ''' left edge, top-left arc from 180. Each corner arc sits in a square with sides of 2 × radius,
    ''' so radius 2 gives 4-pixel corner squares. Segments added to one GraphicsPath figure are
    ''' joined end to end, so any gap between a line and the next arc becomes a straight connecting
    ''' segment.
    ''' </summary>
    Public Shared Function CreateRoundedRectPath(ByVal rect As Rectangle, ByVal radius As Integer) As Drawing2D.GraphicsPath

        Dim path As New Drawing2D.GraphicsPath()
        With rect

            path.AddLine(.Left + radius, .Top, .Right - radius, .Top)
            path.AddArc(.Right - (2 * radius), .Top, radius * 2, radius * 2, 270, 90)
            ' This edge stops 10 pixels above the bottom rather than radius pixels; the path then
            ' joins it in a straight line to the start of the bottom-right arc.
            path.AddLine(.Right, .Top + radius, .Right, .Bottom - 10)
            path.AddArc(.Right - (radius * 2), .Bottom - (radius * 2), radius * 2, radius * 2, 0, 90)
            path.AddLine(.Right - (2 * radius), .Bottom, .Left + radius, .Bottom)
            path.AddArc(.Left, .Bottom - (2 * radius), 2 * radius, 2 * radius, 90, 90)
            path.AddLine(.Left, .Bottom - radius, .Left, .Top + radius)
            path.AddArc(.Left, .Top, 2 * radius, 2 * radius, 180, 90)


        End With

        ' The figure is left open, and FillPath closes it when filling. The caller owns the
        ' returned path and disposes it, as PaintToolStrip does.
        Return path
    End Function

    ''' <summary>
    ''' Appends one row to the Debug table of RcData, which both the PatientDebug window and the
    ''' debug report read. The column names used here must match that table's columns exactly.
    ''' </summary>
    Public Sub addToDebug(ByVal Service As String, ByVal patientID As String, ByVal criteria As String, ByVal readcode As String, ByVal startdate As Date, ByVal value As String, ByVal source As String)

        Dim newrow As DataRow

        newrow = RcData.Tables("Debug").NewRow
        newrow("Service") = Service
        newrow("patientID") = patientID
        newrow("Criteria") = criteria
        newrow("ReadCode") = readcode
        newrow("StartDate") = startdate
        newrow("Value") = value
        newrow("Source") = source
        RcData.Tables("Debug").Rows.Add(newrow)

    End Sub

    ''' <summary>
    ''' Collects one patient's history into a new table with Section, ReadCode, StartDate, Source
    ''' and Comment columns, covering the 30 months up to AuditEnd. Each source table is queried
    ''' only if it exists in the connected database, so a database without one simply contributes no
    ''' rows for it. Read codes, care values and screening events are read on every call;
    ''' prescriptions are read only when inclScripts is True.
    ''' </summary>
    Public Shared Function getAllPatientData(ByVal PatientKey As String, Optional ByVal inclScripts As Boolean = False) As DataTable
        Dim CareValues, ScreeningEvents, SplitScripts As Boolean

        Dim minStartDate As Date
        Dim minStartString, maxStartString As String
        Dim returnTable As New DataTable
        Dim SecCol As DataColumn

        Dim adapter As OleDbDataAdapter
        Dim selectCommand As OleDbCommand
        Dim CRData As OleDbDataReader
        Dim newrow As DataRow

        SecCol = New DataColumn("Section")
        ' Thanks to these defaults, read-code rows need to set only ReadCode and StartDate:
        ' Section becomes History and Source becomes ReadCode. The other sections overwrite both
        ' values.
        SecCol.DefaultValue = "History"

        returnTable.Columns.Add(SecCol)
        returnTable.Columns.Add("ReadCode")
        returnTable.Columns.Add("StartDate", Type.GetType("System.DateTime"))
        returnTable.Columns.Add("Source")
        returnTable.Columns.Add("Comment")
        returnTable.Columns("Source").DefaultValue = "ReadCode"

        Dim objConnection = New OleDbConnection(ConnectionString)
        objConnection.Open()
        Dim ExistsReadCodeEvent = False
        Dim ExistsCareValues = False
        Dim ExistsScreeningEvent = False
        Dim ExistsRepeatDates = False
        Dim ExistsPrescribedDrug = False

        Try

            ' The column schema has one row per column, so each table name appears many times and
            ' its flag simply becomes True on each hit. Any error here is swallowed and leaves the
            ' flags False, which skips the matching queries below.
            Dim dbSchemaTable As DataTable = objConnection.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Columns, New Object() {Nothing})
            Dim tableName As String
            ' Loop through each row in the Tables table.
            For Row As Integer = 0 To dbSchemaTable.Rows.Count - 1
                tableName = dbSchemaTable.Rows(Row)("TABLE_NAME")
                Select Case tableName
                    Case "xv_ReadCodeEvent"
                        ExistsReadCodeEvent = True
                    Case "xv_CRValuesEvent"
                        ExistsCareValues = True

                    Case "xv_ScreeningEvent"
                        ExistsScreeningEvent = True

                    Case "xv_RepeatDates"
                        ExistsRepeatDates = True

                    Case "xv_PrescribedDrug"
                        ExistsPrescribedDrug = True
                End Select
            Next
        Catch ex As Exception

        End Try

        ' AddMonths clamps the day to the target month, so an AuditEnd on the 31st gives a start
        ' on the 30th when the month 30 months back has 30 days. Both bounds are kept as
        ' yyyy-MM-dd text for the SQL ranges and the read-code checks.
        minStartDate = AuditEnd.AddMonths(-30)    'maximum history length = 30 months
        minStartString = minStartDate.ToString("yyyy-MM-dd")
        maxStartString = AuditEnd.ToString("yyyy-MM-dd")

        If ExistsReadCodeEvent = True Then
            ' StartDate falls back to DateRecorded when it is null. The descending order lets the
            ' loop stop at the first row older than the window.
            Dim rcQuery = "select ReadCode, ISNULL(StartDate,DateRecorded) as RealStartDate from xv_ReadCodeEvent where PatientKey = ? ORDER BY RealStartDate DESC"
            Dim rcCommand As OleDbCommand
            Dim readCodeData As OleDbDataReader
            Dim dat, realstart As Date
            Dim rcRow As DataRow

            rcCommand = New OleDbCommand(rcQuery, objConnection)
            rcCommand.Parameters.AddWithValue("PatientKey", PatientKey)

            Try
                ' Any failure while reading is swallowed, and the rows already added are kept.
                readCodeData = rcCommand.ExecuteReader
                While readCodeData.Read

                    dat = CType(readCodeData("RealStartDate"), Date)
                    ' Only the date part is kept, so a row timed late on the window's last day
                    ' still passes the end check, and the stored StartDate carries no time.
                    realstart = dat.Date
                    'theoreically need to include readcodes with no startdate so that they get reported if added before the audit
                    'was run and not reported. However, any reads with no date would slow the whole audit down, so rather than checking
                    'every single readcode for Achieve, we just report this type of reads in the messages part of the report so that
                    'the practice does not have to search the complete unfiltered read list to find problems

                    'DateRecorded only used for Achieve

                    If realstart >= minStartString And realstart <= maxStartString Then
                        ' Rows later than the window's end match neither branch and are skipped
                        ' without ending the loop, since older rows inside the window may still
                        ' follow.
                        rcRow = returnTable.NewRow
                        rcRow("ReadCode") = readCodeData("ReadCode")
                        rcRow("StartDate") = realstart
                        returnTable.Rows.Add(rcRow)

                    ElseIf realstart < minStartString Then
                        'because the data is ordered by date descending, once we read something earlier than the history start, we can exit the loop
                        Exit While
                    End If

                End While
                readCodeData.Close()
            Catch t As Exception
            End Try
        End If

        If ExistsCareValues = True Then
            'Get the care values for this patient
            Dim CRQuery = "SELECT ValueLabel, MeasureDate FROM dbo.xv_CRValuesEvent WHERE Patientkey = ? and MeasureDate BETWEEN '" & minStartString & " 00:00:00.000' AND '" & maxStartString & " 23:59:59.999'"
            Dim CRCommand As OleDbCommand
            ' The window is written into the SQL text, with times that cover the whole first and
            ' last days, while the patient key is bound as the single ? parameter.
            CRCommand = New OleDbCommand(CRQuery, objConnection)
            CRCommand.Parameters.AddWithValue("PatientKey", PatientKey)

            Try
                CRData = CRCommand.ExecuteReader
                While CRData.Read
                    ' Care-value rows use the value's label as ReadCode and keep MeasureDate with
                    ' its time, unlike read-code rows.
                    newrow = returnTable.NewRow
                    newrow("Section") = "History - Spice Care Values"
                    newrow("ReadCode") = CRData("ValueLabel")
                    newrow("StartDate") = CRData("MeasureDate")
                    newrow("Source") = "CareValue"
                    returnTable.Rows.Add(newrow)
                End While
                CRData.Close()
            Catch t As Exception

            End Try
        End If

        If ExistsScreeningEvent = True Then
            'Get the screening events for this patient
            Dim CRQuery = "select ScreeningDate, protocolName from xv_screeningevent where patientKey = ? and ScreeningDate BETWEEN '" & minStartString & "' AND '" & maxStartString & " 23:59:59.999'"
            ' Unlike the other queries, the window's start bound here has no time part.
            Dim CRCommand As OleDbCommand
            CRCommand = New OleDbCommand(CRQuery, objConnection)
            CRCommand.Parameters.AddWithValue("PatientKey", PatientKey)
            Dim protocolName As String

            Try
                CRData = CRCommand.ExecuteReader
                While CRData.Read
                    newrow = returnTable.NewRow
                    ' A missing protocol name shows as "not entered" rather than leaving ReadCode
                    ' empty.
                    If IsDBNull(CRData("protocolName")) Then
                        protocolName = "not entered"
                    Else
                        protocolName = CRData("protocolName")
                    End If
                    newrow("Section") = "History - Screening Events"
                    newrow("Readcode") = protocolName
                    newrow("StartDate") = CRData("ScreeningDate")
                    newrow("Source") = "Screening Event"
                    returnTable.Rows.Add(newrow)
                End While
                CRData.Close()
            Catch t As Exception

            End Try
        End If

        ' Scripts need both tables for the join. The left join keeps issues that have no matching
        ' prescribed drug, and their BNFCode and DrugName then come back as DBNull.
        If inclScripts And ExistsRepeatDates And ExistsPrescribedDrug Then
            Dim CRQuery = "select r.DateIssued, p.BNFCode, p.DrugName from xv_repeatdates r left join xv_prescribeddrug p on r.prescriptionkey = p.prescriptionkey where PatientKey = ? AND dateIssued >= '" & minStartString & " 00:00:00.000' AND dateIssued <= '" & maxStartString & " 23:59:59.999'"
            Dim CRCommand As OleDbCommand
            CRCommand = New OleDbCommand(CRQuery, objConnection)
            CRCommand.Parameters.AddWithValue("PatientKey", PatientKey)

            Try
                CRData = CRCommand.ExecuteReader
                While CRData.Read
                    newrow = returnTable.NewRow
                    newrow("Section") = "History - Scripts"
                    newrow("ReadCode") = CRData("BNFCode")
                    newrow("StartDate") = CRData("DateIssued")
                    ' The drug name goes in Comment; this is the only section that fills that
                    ' column.
                    newrow("Comment") = CRData("DrugName")
                    newrow("Source") = "Script"
                    returnTable.Rows.Add(newrow)
                End While
            Catch t As Exception
            End Try

        End If

        objConnection.Close()

        ' Query failures above are all swallowed, so the caller gets whatever rows were read,
        ' possibly none.
        Return returnTable

    End Function

    ''' <summary>
    ''' Shows the patient debugger for one tree patient and refuses while the main background worker
    ''' is busy with an audit. An enhanced service with the same ServiceName handles the patient
    ''' itself; only when none matches does DebugPatientLocal run. Either way, the Debug table of
    ''' RcData is then shown in a modal window.
    ''' </summary>
    Public Sub debugPatient(ByVal patientInfo As TreeInfo)

        If MainBackgroundWorker.IsBusy Then
            MessageBox.Show("Patient debug cannot be used while an audit is in progress." & vbCrLf & _
                            vbCrLf & "Please try again after the audit has completed.")

            Exit Sub
        End If

        Dim useLocalDebug As Boolean = True
        For Each activeService As EnhancedService In EnhancedServices
            If activeService.ServiceName = patientInfo.ServiceName Then
                activeService.DebugPatient(patientInfo.PatientKey)
                useLocalDebug = False
                Exit For
            End If
        Next

        If useLocalDebug Then
            DebugPatientLocal(patientInfo)
        End If

        ' debugViewed is reset before the window opens. The debugger menu item is enabled only
        ' after the dialog closes, which lets the user reopen the same rows from the menu later.
        debugViewed = False
        Dim PatientDebugWin As New PatientDebug()
        PatientDebugWin.DebugTable = RcData.Debug
        PatientDebugWin.ShowDialog()
        PatientDebuggerToolStripMenuItem.Enabled = True

    End Sub

    ''' <summary>
    ''' Empty here and Overridable, so a form that derives from SVToolMain can supply debugging for
    ''' services that have no enhanced handler.
    ''' </summary>
    Public Overridable Sub DebugPatientLocal(ByVal patientInfo As TreeInfo)

    
    End Sub

    ''' <summary>
    ''' Debugs the patient for the node selected in the current service tab.
    ''' </summary>
    Private Sub contextDebug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contextDebug.Click

        Dim currentNode As TreeNode
        Dim currentInfo As TreeInfo

        currentNode = ServiceTab.getSelectedNode(TabControlServices.SelectedTab.Name)

        If Not (currentNode Is Nothing) Then
            currentInfo = Nothing
            ' The menu offers the patient of the main node above the clicked one, as ServiceTab
            ' and forceClaim_Click find it.
            Do Until currentNode.Level = 0 OrElse (TypeOf currentNode.Tag Is TreeInfo AndAlso CType(currentNode.Tag, TreeInfo).IsMainNode)
                currentNode = currentNode.Parent
            Loop

            ' Because the walk stops at level 0, a root node's tag is checked too, and it is used
            ' only if its type name ends in TreeInfo.
            If Not CObj(currentNode.Tag) Is Nothing Then
                If currentNode.Tag.GetType().ToString().EndsWith("TreeInfo") Then
                    currentInfo = CType(currentNode.Tag, TreeInfo)
                End If
            End If

            If Not currentInfo Is Nothing Then
                ' The wait cursor covers the whole debug run. The arrow comes back only after the
                ' modal debug window closes, since debugPatient returns only then.
                Cursor.Current = System.Windows.Forms.Cursors.WaitCursor()
                debugPatient(currentInfo)
                Cursor.Current = System.Windows.Forms.Cursors.Arrow()
            End If

        End If


    End Sub

    Private Sub contextColapse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contextColapse.Click
        ServiceTab.colapseTree(TabControlServices.SelectedTab.Name)

    End Sub

    Private Sub ViewSubmissonInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gotoSubmitToolStripMenuItem.Click
        TabControlServices.SelectedTab = TabControlServices.TabPages("TabPageExport")
    End Sub

    ''' <summary>
    ''' Loads debug rows saved as XML and shows them in the debugger report. Existing rows are
    ''' cleared only after the user agrees; answering No ends the handler without opening a file.
    ''' </summary>
    Private Sub ImportDebugMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportDebugMenu.Click
        Dim cancel As Boolean = False
        Dim debugData As DataTable = RcData.Tables("Debug")
        If debugData.Rows.Count > 0 Then
            If MessageBox.Show("This will clear any previously stored debug information. Continue?", "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                cancel = True
            Else
                debugData.Clear()
            End If
        End If

        If Not cancel Then
            Dim opendialog As New OpenFileDialog
            opendialog.InitialDirectory = SubmissionDir
            opendialog.Filter = "XML files (*.xml)|*.xml"

            ' A cancelled dialog leaves FileName empty, and the next test treats that as nothing
            ' to do.
            opendialog.ShowDialog()

            If Not opendialog.FileName = "" Then
                Dim xmlDebug As System.Xml.XmlDocument
                Dim xmlHeader As System.Xml.XmlElement
                Dim xmlData As System.Xml.XmlElement
                Dim xmlRow As System.Xml.XmlElement
                Dim debugAuditEnd, debugAuditStart As Date
                Dim pracCode, pracName As String
                xmlDebug = New System.Xml.XmlDocument
                ' With no resolver set, external resources that the file refers to are not fetched
                ' while it loads.
                xmlDebug.XmlResolver = Nothing
                Try
                    xmlDebug.Load(opendialog.FileName)
                Catch ex As System.Xml.XmlException
                    MessageBox.Show("The selected file did not contain any patient debug information")
                    Exit Sub
                End Try
                ' The root must be the second top-level node, so the file needs a node such as an
                ' XML declaration before it, and it must be named PatientDebugger. Its first child
                ' is the header and its second holds the rows.
                If xmlDebug.ChildNodes.Count > 1 AndAlso xmlDebug.ChildNodes.Item(1).Name = "PatientDebugger" Then
                    Try
                        ' Header children are read by position: practice name, practice code,
                        ' audit start and audit end. CDate parses the two dates using the current
                        ' culture.
                        xmlHeader = xmlDebug.ChildNodes.Item(1).ChildNodes.Item(0)
                        pracName = xmlHeader.ChildNodes.Item(0).InnerText
                        pracCode = xmlHeader.ChildNodes.Item(1).InnerText
                        debugAuditStart = CDate(xmlHeader.ChildNodes.Item(2).InnerText)
                        debugAuditEnd = CDate(xmlHeader.ChildNodes.Item(3).InnerText)

                        xmlData = xmlDebug.ChildNodes.Item(1).ChildNodes.Item(1)
                        Dim i, j As Integer
                        Dim newrow As DataRow
                        For i = 0 To xmlData.ChildNodes.Count - 1
                            xmlRow = xmlData.ChildNodes.Item(i)
                            newrow = debugData.NewRow
                            For j = 0 To xmlRow.ChildNodes.Count - 1
                                ' Each element name inside a row must be a Debug column name, and
                                ' every value is stored from its text. An unknown name raises an
                                ' error, which the catch below reports as an unreadable file.
                                newrow(xmlRow.ChildNodes.Item(j).Name) = xmlRow.ChildNodes.Item(j).InnerText
                            Next
                            debugData.Rows.Add(newrow)
                        Next

                        Dim reportForm As Reports = New Reports()
                        reportForm.Text = "Patient Debugger Report"
                        Dim debugReportDoc As DebugReport = New DebugReport()

                        ' The report reads the Debug table and takes the four header values as its
                        ' parameters.
                        reportForm.CrystalReportViewer1.ReportSource = debugReportDoc
                        debugReportDoc.SetDataSource(RcData.Tables("Debug"))
                        debugReportDoc.ParameterFields("PracticeName").CurrentValues.AddValue(pracName)
                        debugReportDoc.ParameterFields("PracticeCode").CurrentValues.AddValue(pracCode)
                        debugReportDoc.ParameterFields("AuditStart").CurrentValues.AddValue(debugAuditStart)
                        debugReportDoc.ParameterFields("AuditEnd").CurrentValues.AddValue(debugAuditEnd)
                        reportForm.Show()


                    Catch ex As Exception
                        MessageBox.Show("The selected file could not be read as patient debug information")
                    End Try
                    ' Runs after both success and failure. The Debug table is emptied and the
                    ' debugger menu item stays disabled until debugPatient enables it again.
                    debugData.Clear()
                    PatientDebuggerToolStripMenuItem.Enabled = False
                Else
                    MessageBox.Show("The selected file did not contain any patient debug information")
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Reopens the debugger on whatever the Debug table currently holds, without running a new
    ''' debug.
    ''' </summary>
    Private Sub PatientDebuggerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientDebuggerToolStripMenuItem.Click
        Dim PatientDebugWin As New PatientDebug()
        PatientDebugWin.DebugTable = RcData.Debug
        PatientDebugWin.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sets the audit range to one calendar month, or to a 1 April to 31 March year when
    ''' MonthNumber is 13, then starts the audit with InitAudit. A month later than the one before
    ''' the current month is taken from last year. For example, run in March, Now.Month - 1 is 2, so
    ''' month 3 gives March of last year while month 2 gives February of this year.
    ''' </summary>
    Public Sub initMonths(ByVal MonthNumber As Integer)

        submissionAudit = True
        monthno = MonthNumber
        If MonthNumber = 13 Then
            submissionAudit = True
            YearEndAudit = True
            Dim endyear As Integer
            Dim startyear As Integer
            startyear = Now.Year - 1
            endyear = Now.Year
            ' The dates are built as day/month/year text for CDate, so the result depends on the
            ' current culture reading them in that order.
            DTPStart.Value = CDate("01/04/" & startyear)
            DTPEnd.Value = CDate("31/03/" & endyear)
        Else
            If MonthNumber > Now.Month - 1 Then
                DTPStart.Value = CDate("01/" & MonthNumber & "/" & Now.Year - 1)
                ' DaysInMonth gives the last day of the month, so a February range ends on the
                ' 28th or 29th depending on the year used.
                DTPEnd.Value = CDate(Date.DaysInMonth(Now.Year - 1, MonthNumber) & "/" & MonthNumber & "/" & Now.Year - 1)
            Else
                DTPStart.Value = CDate("01/" & MonthNumber & "/" & Now.Year)
                DTPEnd.Value = CDate(Date.DaysInMonth(Now.Year, MonthNumber) & "/" & MonthNumber & "/" & Now.Year)
            End If
        End If

        InitAudit("")

    End Sub

    ''' <summary>
    ''' Each month handler labels the range button with its item's text minus the first three
    ''' characters, which are the MM number and space added by AddRangeButtons. It then starts that
    ''' month's audit.
    ''' </summary>
    Public Overridable Sub btnRunJan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRunJan.Click
        rangeSplitButton.Text = "Running " & btnRunJan.Text.Substring(3)
        initMonths(1)
    End Sub

    Public Overridable Sub btnRunFeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunFeb.Click
        rangeSplitButton.Text = "Running " & btnRunFeb.Text.Substring(3)
        initMonths(2)
    End Sub

    Public Overridable Sub btnRunMar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunMar.Click
        rangeSplitButton.Text = "Running " & btnRunMar.Text.Substring(3)
        initMonths(3)
    End Sub

    Public Overridable Sub btnRunApr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunApr.Click
        rangeSplitButton.Text = "Running " & btnRunApr.Text.Substring(3)
        initMonths(4)
    End Sub

    Public Overridable Sub btnRunMay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunMay.Click
        rangeSplitButton.Text = "Running " & btnRunMay.Text.Substring(3)
        initMonths(5)
    End Sub
    Public Overridable Sub btnRunJun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunJun.Click
        rangeSplitButton.Text = "Running " & btnRunJun.Text.Substring(3)
        initMonths(6)
    End Sub
    Public Overridable Sub btnRunJul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunJul.Click
        rangeSplitButton.Text = "Running " & btnRunJul.Text.Substring(3)
        initMonths(7)
    End Sub
    Public Overridable Sub btnRunAug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunAug.Click
        rangeSplitButton.Text = "Running " & btnRunAug.Text.Substring(3)
        initMonths(8)
    End Sub
    Public Overridable Sub btnRunSep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunSep.Click
        rangeSplitButton.Text = "Running " & btnRunSep.Text.Substring(3)
        initMonths(9)
    End Sub
    Public Overridable Sub btnRunOct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunOct.Click
        rangeSplitButton.Text = "Running " & btnRunOct.Text.Substring(3)
        initMonths(10)
    End Sub
    Public Overridable Sub btnRunNov_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunNov.Click
        rangeSplitButton.Text = "Running " & btnRunNov.Text.Substring(3)
        initMonths(11)
    End Sub
    Public Overridable Sub btnRunDec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunDec.Click
        rangeSplitButton.Text = "Running " & btnRunDec.Text.Substring(3)
        initMonths(12)
    End Sub

    ''' <summary>
    ''' Offers the twelve most recently completed months under the range button, newest first. Each
    ''' item's text starts with the month's number, which its Click handler leaves out.
    ''' </summary>
    Public Sub AddRangeButtons()
        ' The items are created as a set only when the January one is missing; after that, the
        ' same twelve items are reused and relabelled on every call.
        If btnRunJan Is Nothing Then
            btnRunJan = New ToolStripMenuItem
            btnRunFeb = New ToolStripMenuItem
            btnRunMar = New ToolStripMenuItem
            btnRunApr = New ToolStripMenuItem
            btnRunMay = New ToolStripMenuItem
            btnRunJun = New ToolStripMenuItem
            btnRunJul = New ToolStripMenuItem
            btnRunAug = New ToolStripMenuItem
            btnRunSep = New ToolStripMenuItem
            btnRunOct = New ToolStripMenuItem
            btnRunNov = New ToolStripMenuItem
            btnRunDec = New ToolStripMenuItem
        End If
        Dim monthButtons() As ToolStripMenuItem = {btnRunJan, btnRunFeb, btnRunMar, btnRunApr, btnRunMay, btnRunJun, btnRunJul, btnRunAug, btnRunSep, btnRunOct, btnRunNov, btnRunDec}
        rangeSplitButton.DropDownItems.Clear()
        ' monthsBack from 1 to 12 walks back from last month, so run in March the list reads
        ' February, January, December and on back to March of last year. Each month lands on the
        ' item indexed by its month number, so a click calls initMonths with that month.
        For monthsBack As Integer = 1 To 12
            Dim period As Date = Now.Date.AddMonths(-monthsBack)
            monthButtons(period.Month - 1).Text = period.ToString("MM MMMM yyyy")
            rangeSplitButton.DropDownItems.Add(monthButtons(period.Month - 1))
        Next
        ' The button's own text names the previous month, which is the month
        ' RangeSplitButton_ButtonClick runs.
        rangeSplitButton.Text = "Run " & Now.Date.AddMonths(-1).ToString("MMMM yyyy")
    End Sub

    ''' <summary>
    ''' Runs the previous month. In January that is month 12, which initMonths places in last year
    ''' because 12 is greater than 0.
    ''' </summary>
    Public Overridable Sub RangeSplitButton_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles rangeSplitButton.ButtonClick
        submissionAudit = True
        If Now.Month = 1 Then
            initMonths(12)
        Else
            initMonths(Now.Month - 1)
        End If
    End Sub

    ''' <summary>
    ''' Appends a failed criterion for one encounter to the Fails table and sets the shared HasFails
    ''' flag. encounterRow must carry the PatientKey, Surname, forename, dateofbirth,
    ''' SeenByClinicianCode, encounterKey and StartDate columns.
    ''' </summary>
    Public Shared Sub addToFails(ByVal MainDataSet As DataSet, ByVal Service As String, ByVal criteria As String, ByVal failreason As String, ByVal encounterRow As DataRow)

        Dim newrow As DataRow
        Dim fails As DataTable
        Dim seenBy, clinicianName As String

        fails = MainDataSet.Tables("Fails")
        newrow = fails.NewRow
        newrow("Service") = Service
        newrow("Criteria") = criteria
        newrow("FailReason") = failreason
        newrow("PatientKey") = encounterRow("PatientKey")
        newrow("Surname") = encounterRow("Surname")
        newrow("Forename") = encounterRow("forename")
        newrow("DateOfBirth") = encounterRow("dateofbirth")
        seenBy = encounterRow("SeenByClinicianCode")
        ' Removed is the inverse of OnRegister. If that value is missing or cannot be negated, the
        ' error is swallowed and Removed keeps its default.
        Try
            newrow("Removed") = Not encounterRow("OnRegister")
        Catch e As Exception

        End Try
        newrow("SeenBy") = seenBy
        newrow("EncounterKey") = encounterRow("encounterKey")
        newrow("StartDate") = encounterRow("StartDate")

        ' SeenByName is set only when getClinician finds a non-empty name; otherwise it keeps the
        ' column's default.
        clinicianName = getClinician(MainDataSet, seenBy)
        If clinicianName <> "" Then
            newrow("SeenByName") = clinicianName
        End If

        fails.Rows.Add(newrow)
        HasFails = True
        
    End Sub

    ''' <summary>
    ''' Adds a node to a service tree. The tooltip goes in the node's TreeInfo tag, where the tree
    ''' looks for it; an existing node is given the text, icon and colour instead of a new one.
    ''' </summary>
    Public Shared Function addNode(ByVal ParentNode As TreeNode, ByVal Icon As TreeIcon, ByVal Text As String, Optional ByVal ToolTip As String = "", _
                                   Optional ByVal ToolTipTitle As String = "", Optional ByVal Colour As Color = Nothing, Optional ByVal ExistingNode As TreeNode = Nothing) As TreeNode
        Dim newNode As TreeNode = ExistingNode
        If newNode Is Nothing Then newNode = New TreeNode
        newNode.Text = Text
        newNode.ImageIndex = Icon
        newNode.SelectedImageIndex = Icon
        ' An omitted Colour is Color.Empty, so the node keeps its inherited fore colour.
        If Not Colour.IsEmpty Then newNode.ForeColor = Colour
        ' Any previous tag, including one on ExistingNode, is replaced by a tooltip-only TreeInfo.
        newNode.Tag = TreeInfo.ToolTipOnly(ToolTip, ToolTipTitle)
        ' An existing node is also added under ParentNode, and WinForms refuses a node that
        ' already belongs to another tree, so ExistingNode should be detached first.
        ParentNode.Nodes.Add(newNode)
        Return newNode
    End Function

    ''' <summary>
    ''' Adds a claim to the export table. Without a start date the patient row's own is used.
    ''' </summary>
    Public Shared Sub AddToExport(ByVal MainDataSet As DataSet, ByVal PatientRow As DataRow, ByVal Service As String, Optional ByVal ServiceCode As String = "", _
                                  Optional ByVal StartDate As Date = Nothing, Optional ByVal Payment1 As Decimal = 0, Optional ByVal Payment2 As Decimal = 0, Optional ByVal Payment3 As Decimal = 0)
        Dim newrow As DataRow = MainDataSet.Tables("Export").NewRow
        newrow("Surname") = PatientRow("Surname")
        newrow("Forename") = PatientRow("Forename")
        newrow("DateOfBirth") = PatientRow("DateOfBirth")
        newrow("CHINumber") = PatientRow("CHINumber")
        newrow("EncounterKey") = PatientRow("EncounterKey")
        newrow("Service") = Service
        newrow("ServiceCode") = ServiceCode
        ' An omitted StartDate is Date's default value, and comparing with Nothing tests for
        ' exactly that value, so the patient row's StartDate is used instead.
        If StartDate = Nothing Then
            newrow("StartDate") = PatientRow("StartDate")
        Else
            newrow("StartDate") = StartDate
        End If
        newrow("Payment1") = Payment1
        newrow("Payment2") = Payment2
        newrow("Payment3") = Payment3
        ' TotalPayment is the sum of the three payments, so passing only Payment1 = 12.50 gives a
        ' total of 12.50.
        newrow("TotalPayment") = Payment1 + Payment2 + Payment3
        ' RegisteredClinician is filled only when the patient row has a registered clinician code.
        If Not IsDBNull(PatientRow("RegisteredClinicianCode")) Then
            newrow("RegisteredClinician") = getClinician(MainDataSet, PatientRow("RegisteredClinicianCode"))
        End If
        MainDataSet.Tables("Export").Rows.Add(newrow)
    End Sub

End Class
