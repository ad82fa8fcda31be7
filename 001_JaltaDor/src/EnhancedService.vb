''' <summary>
''' Abstract base for one audit service: it builds the service's run menu entries, settings
''' checkbox, budget box and result tab, and keeps the dataset, background worker, error menu and
''' image list in shared fields that Initialize must set before any instance is constructed. DoAudit
''' drives a run in a fixed order: BeforeAudit, then FillPatients rebuilds the private audit table
''' from matching trigger rows, then AuditPatient runs on each row, then CompleteAudit. Subclasses
''' decide pass or fail with the DoDateAudit and DoExistsAudit helpers and their debug twins, and
''' record results through AddFail and AddClaim. After an audit, createNodes and ToggleErrors fill
''' the tab from LocalNodes and the error groups. ResetService restores the pre-audit state so the
''' service can be run again.
''' </summary>
Public MustInherit Class EnhancedService
    Implements IComparable(Of EnhancedService)

    ''' <summary>
    ''' Shared by every service instance; FillPatients, DebugPatient and the per-patient table
    ''' helpers all read from this one dataset.
    ''' </summary>
    Protected Shared _MainDataSet As RCData
    ''' <summary>
    ''' Progress target for DoAudit and FillPatients. ReportProgress on a BackgroundWorker throws
    ''' unless WorkerReportsProgress is enabled on it.
    ''' </summary>
    Protected Shared _MainWorker As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' The Checked state of this menu item decides whether createNodes adds the trigger and
    ''' unhandled error groups to the tab.
    ''' </summary>
    Private Shared _errorMenu As ToolStripMenuItem
    Private Shared _ReportsMenu As ToolStripMenuItem
    ''' <summary>
    ''' Handed to every ServiceTab built in the constructor and in ResetService, so it must be
    ''' assigned before the first service is created.
    ''' </summary>
    Protected Shared _TreeImages As ImageList

    ''' <summary>
    ''' Registers the new service in SVToolMain.EnhancedServices before setting up its controls.
    ''' IncidentBased selects which branch of FillPatients this service uses.
    ''' </summary>
    Public Sub New(ByVal AuditTable As DataTable, ByVal EnhancedServiceName As String, ByVal IncidentBased As Boolean)
        SVToolMain.EnhancedServices.Add(Me)

        _budgetTxt.Width = 90
        _budgetTxt.Height = 20
        _budgetTxt.TextAlign = HorizontalAlignment.Right

        BtnFails.Text = "Fails"

        ' Clone copies columns and constraints but no rows, so each service starts with an empty
        ' table shaped like the caller's. Any unique constraint copied here is what makes Rows.Add
        ' in FillPatients reject duplicates.
        _AuditTable = AuditTable.Clone()
        _ServiceName = EnhancedServiceName
        _incidentBased = IncidentBased

        _RunMenu.Text = EnhancedServiceName

        _RunButton.Text = "Run only " & EnhancedServiceName

        ' Replaces the checkbox created by the field initialiser; ServiceEnabled reads and writes
        ' this new instance.
        _settingsChkBox = New CheckBox
        _settingsChkBox.Text = EnhancedServiceName

        ' Uses the shared _TreeImages, which is Nothing unless Initialize has already run.
        SV_Tab = New ServiceTab(EnhancedServiceName, _TreeImages)

        e_PatientDebug = New ServiceDebug(EnhancedServiceName)
        ' Parent item for this service's report entries; AddReportToMenu attaches it to the main
        ' reports menu once it has at least one child.
        menuReports = New ToolStripMenuItem(EnhancedServiceName, Nothing)
    End Sub

    ''' <summary>
    ''' Call once at start-up, before constructing any service, because the constructor and DoAudit
    ''' depend on the shared fields set here.
    ''' </summary>
    Public Shared Sub Initialize(ByVal MainDataSet As RCData, ByVal MainWorker As System.ComponentModel.BackgroundWorker, ByVal ErrorMenu As ToolStripMenuItem, ByVal ReportsMenu As ToolStripMenuItem, ByVal TreeImages As ImageList, ByVal Instance As SVToolMain)
        _MainDataSet = MainDataSet
        _MainWorker = MainWorker
        _errorMenu = ErrorMenu
        _TreeImages = TreeImages
        ' Kept so RunService can start an audit of this service from its menu item or run button.
        MainSVInstance = Instance
    End Sub


    Protected _ServiceName As String
    Protected _AuditTable As DataTable

#Region "Properties"
    Public ReadOnly Property ServiceName() As String
        Get
            Return _ServiceName
        End Get
    End Property

    ''' <summary>
    ''' Set True at the end of DoAudit and cleared by ResetService; createNodes and ToggleErrors do
    ''' nothing while it is False.
    ''' </summary>
    Protected _AuditComplete As Boolean
    Public ReadOnly Property AuditComplete() As Boolean
        Get
            Return _AuditComplete
        End Get
    End Property

    ''' <summary>
    ''' Starts True and is set False by DoAudit as soon as AuditPatient returns True for a row;
    ''' ResetService sets it back to True.
    ''' </summary>
    Protected _noPatients As Boolean = True
    Public ReadOnly Property NoPatients() As Boolean
        Get
            Return _noPatients
        End Get
    End Property

    ''' <summary>
    ''' Reads through the current SV_Tab, which ResetService replaces with a new ServiceTab.
    ''' </summary>
    Public ReadOnly Property getTab() As TabPage
        Get
            Return SV_Tab.GetTab
        End Get
    End Property
    ''' <summary>
    ''' Draws the accumulated output into the current tab; AddAnnualBudget adds to the same output
    ''' object, and ResetService replaces it.
    ''' </summary>
    Public Sub renderOutput()
        output.render(SV_Tab)
    End Sub
    Public MustOverride ReadOnly Property Summary() As String
    Public MustOverride ReadOnly Property SummaryData() As String

    ''' <summary>
    ''' Returns the trigger codes held at index 0 of readcodes.
    ''' </summary>
    Public ReadOnly Property Triggers() As String()
        Get
            Return readcodes.GetTriggers(0)
        End Get
    End Property
    Public ReadOnly Property AuditReadCodes() As String()
        Get
            Return readcodes.GetReadCodes
        End Get
    End Property
    Public ReadOnly Property AuditCareValues() As Collections.ObjectModel.Collection(Of CareValueList.CareValueObject)
        Get
            Return CareValues.CareValues
        End Get
    End Property
    Public ReadOnly Property AuditScripts() As Collections.ObjectModel.Collection(Of ScriptList.ScriptObject)
        Get
            Return Scripts.BNFCodes
        End Get
    End Property
    Public ReadOnly Property AuditScriptQuery() As String
        Get
            Return Scripts.ScriptQuery
        End Get
    End Property
    ''' <summary>
    ''' Left False here; subclasses set it to change their own behaviour.
    ''' </summary>
    Protected _UseScreening As Boolean = False
    Public ReadOnly Property UseScreening() As Boolean
        Get
            Return _UseScreening
        End Get
    End Property
    Public ReadOnly Property HasCareValues() As Boolean
        Get
            Return CareValues.HasValues
        End Get
    End Property
    Public ReadOnly Property HasScripts() As Boolean
        Get
            Return Scripts.HasScripts
        End Get
    End Property
    ''' <summary>
    ''' Read by the non-incident branch of FillPatients: when True, deducted patients are kept in
    ''' the audit table whatever their deduction date.
    ''' </summary>
    Protected _IncludeDeductedPatients As Boolean = False
    Public ReadOnly Property IncludeDeductedPatients() As Boolean
        Get
            Return _IncludeDeductedPatients
        End Get
    End Property

#End Region

#Region "Budgeting"
    Protected _settingsChkBox As New CheckBox
    ''' <summary>
    ''' Declared WithEvents so RunService can handle their Click events.
    ''' </summary>
    Protected WithEvents _RunMenu As New ToolStripMenuItem
    Protected WithEvents _RunButton As New ToolStripMenuItem
    Protected _budgetTxt As New NumericTextBox

    Public ReadOnly Property RunButton() As ToolStripMenuItem
        Get
            Return _RunButton
        End Get
    End Property
    Public ReadOnly Property RunMenu() As ToolStripMenuItem
        Get
            Return _RunMenu
        End Get
    End Property
    ''' <summary>
    ''' The Contains test stops the item from being added twice when this is called again, and the
    ''' count test keeps an empty service entry out of the reports menu. VB And evaluates both
    ''' tests.
    ''' </summary>
    Public Sub AddReportToMenu(ByVal reportsMenu As ToolStripMenuItem)
        If Not reportsMenu.DropDownItems.Contains(menuReports) And menuReports.DropDownItems.Count > 0 Then
            reportsMenu.DropDownItems.Add(menuReports)
        End If
    End Sub

    ''' <summary>
    ''' Adds or removes the two error groups on the tab after an audit has finished; before that it
    ''' does nothing. Groups with no child nodes are neither added nor removed.
    ''' </summary>
    Public Sub ToggleErrors(ByVal state As Boolean)
        If _AuditComplete Then
            If state Then
                ' Collapsed before adding so each error group first appears as a single line.
                If _TriggerErrors.Nodes.Count > 0 Then
                    _TriggerErrors.Collapse()
                    SV_Tab.addNode(_TriggerErrors)
                End If

                If _UnhandledErrors.Nodes.Count > 0 Then
                    _UnhandledErrors.Collapse()
                    SV_Tab.addNode(_UnhandledErrors)
                End If
            Else
                If _TriggerErrors.Nodes.Count > 0 Then
                    SV_Tab.removeNode(_TriggerErrors)
                End If
                If _UnhandledErrors.Nodes.Count > 0 Then
                    SV_Tab.removeNode(_UnhandledErrors)
                End If
            End If
        End If
    End Sub
    Protected Shared ReadOnly Property ShowErrors() As Boolean
        Get
            Return _errorMenu.Checked
        End Get
    End Property

    ''' <summary>
    ''' The value lives entirely in the settings checkbox, so ticking the box and setting this
    ''' property have the same effect.
    ''' </summary>
    Public Property ServiceEnabled() As Boolean
        Get
            Return _settingsChkBox.Checked
        End Get
        Set(ByVal v As Boolean)
            _settingsChkBox.Checked = v
        End Set
    End Property
    Protected _incidentBased As Boolean = False
    Public ReadOnly Property IncidentBased() As Boolean
        Get
            Return _incidentBased
        End Get
    End Property
    Protected _DefaultState As Boolean = True
    Public Property DefaultValue() As Boolean
        Get
            Return _DefaultState
        End Get
        Set(ByVal value As Boolean)
            _DefaultState = value
        End Set
    End Property
    ''' <summary>
    ''' Raw text of the budget box; BudgetValue gives the numeric form.
    ''' </summary>
    Public Property Budget() As String
        Get
            Return _budgetTxt.Text
        End Get
        Set(ByVal v As String)
            _budgetTxt.Text = v
        End Set
    End Property
    ''' <summary>
    ''' Text that is not numeric, including an empty box, yields 0; text such as "1500" yields the
    ''' box's DecimalValue of 1500.
    ''' </summary>
    Public ReadOnly Property BudgetValue() As Decimal
        Get
            If IsNumeric(_budgetTxt.Text) Then
                Return _budgetTxt.DecimalValue
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Only a numeric budget above zero reaches output: "2000" is forwarded, while "0", "-5" or an
    ''' empty box are ignored.
    ''' </summary>
    Public Sub AddAnnualBudget(ByVal TotalPayment As Decimal)
        If IsNumeric(Budget) Then
            ' Budget is a String here; VB converts it implicitly for the comparison, which is safe
            ' to do only after the IsNumeric check above.
            If Budget > 0 Then
                output.AddAnnualBudget(TotalPayment, Budget)
            End If
        End If
    End Sub
#End Region

#Region "Audit"
    ''' <summary>
    ''' Extra settings controls that a subclass registers through AddControl and AddExistingControl.
    ''' </summary>
    Public ExtraControls As New Collections.ObjectModel.Collection(Of ExtraControl)

    ''' <summary>
    ''' Filled by FillPatients with duplicate rows and rows dated after the audit end; shown through
    ''' createNodes and ToggleErrors.
    ''' </summary>
    Protected _TriggerErrors As New TreeNode("Trigger Errors")
    ''' <summary>
    ''' Filled by DoAudit with one node for each row whose audit threw an exception.
    ''' </summary>
    Protected _UnhandledErrors As New TreeNode("Unhandled Errors")
    ''' <summary>
    ''' DoAudit sets its caption and tooltip; the non-incident branch of FillPatients adds the
    ''' patients deducted within the current financial year.
    ''' </summary>
    Protected _DeductedPatients As New TreeNode
    Protected readcodes As New readCodeList
    Protected Scripts As New ScriptList
    Protected CareValues As New CareValueList
    Protected output As New outputDisplay
    ''' <summary>
    ''' Private, so subclasses place buttons and nodes on the tab through AddReportButtons,
    ''' AddGroupButtons and AddTreeNode.
    ''' </summary>
    Private SV_Tab As ServiceTab
    ''' <summary>
    ''' Set by AddFail; FailsReport checks it before opening the report.
    ''' </summary>
    Protected _HasFails As Boolean = False

    ''' <summary>
    ''' Both the Fails button and the Fails menu item are handled by FailsReport.
    ''' </summary>
    Protected WithEvents BtnFails As New Button
    ''' <summary>
    ''' Nothing unless a subclass assigns it, which is why ResetService tests it before calling
    ''' Reset.
    ''' </summary>
    Protected counts As CountsClass = Nothing
    Protected nodes As New ServiceNodes
    Protected WithEvents menuFails As New ToolStripMenuItem("Fails")
    Private menuReports As ToolStripMenuItem
    Protected e_PatientDebug As ServiceDebug

    ''' <summary>
    ''' Runs one full audit for this service. The patient rows are produced by FillPatients, and
    ''' everything shown later through createNodes comes from the per-row AuditPatient calls and the
    ''' error groups built here.
    ''' </summary>
    Public Sub DoAudit()
        ' The caption uses two-digit years from startOfYear and endOfYear joined by a slash. It is
        ' set on each run because ResetService recreates this node with a generic caption.
        _DeductedPatients.Text = "Deducted during " & SVToolMain.startOfYear.ToString("yy") & "/" & SVToolMain.endOfYear.ToString("yy")
        _DeductedPatients.Tag = TreeInfo.ToolTipOnly("All patients included in this category may have been included" & vbNewLine & _
                                                     "in this service but were deducted from the practice register" & vbNewLine & _
                                                     "during the current financial year", "")

        ' Hook for subclasses; it runs before the table is filled, so it sees the audit table from
        ' any previous run.
        Me.BeforeAudit()
        SVToolMain.SetStatusText(_ServiceName & ": Filling data table")
        ' Clears and rebuilds _AuditTable from the current trigger data and audit dates.
        FillPatients()
        ' FillPatients ends by reporting 100, so progress goes back to 0 before the per-patient
        ' pass.
        _MainWorker.ReportProgress(0)

        'Begin the audit
        If _AuditTable.Rows.Count > 0 Then
            Dim counter As Decimal = 0
            ' Progress step per row. With 3 rows each step is 33.33..., so the values reported are
            ' 33, 67 and 100.
            Dim AuditUnit As Decimal = 100 / _AuditTable.Rows.Count
            ' Each row has its own Try, so a bad row is recorded under Unhandled Errors and the
            ' loop moves on to the next one.
            For Each AuditRow As DataRow In _AuditTable.Rows
                Dim StartDate As Date
                Try

                    ' These are plain casts from the row, so a DBNull in any of these columns
                    ' except CHINumber throws and sends the row to the Catch block.
                    Dim PatientKey As String = AuditRow("PatientKey")
                    Dim LastName As String = AuditRow("Surname")
                    Dim FirstName As String = AuditRow("Forename")
                    Dim DoB As Date = AuditRow("DateOfBirth")
                    Dim CHINumber As String = ""
                    If Not IsDBNull(AuditRow("CHINumber")) Then CHINumber = AuditRow("CHINumber")
                    StartDate = AuditRow("StartDate")
                    ' Time of day is dropped so AuditPatient compares whole days.
                    Dim PlainDate As Date = StartDate.Date
                    Dim readcode As String = AuditRow("ReadCode")

                    ' Marked as a main, debug-enabled node titled with the patient's name for the
                    ' subclass to build on.
                    Dim pInfo As New TreeInfo(AuditRow, _ServiceName)
                    pInfo.IsMainNode = True
                    pInfo.AllowDebug = True
                    pInfo.ToolTipTitle = LastName & ", " & FirstName

                    SVToolMain.SetStatusText(_ServiceName & ": Auditing " & LastName & ", " & FirstName)

                    ' A True result means the patient produced output; one True is enough to clear
                    ' _noPatients.
                    If Me.AuditPatient(pInfo, PlainDate, readcode, AuditRow) Then
                        _noPatients = False
                    End If
                Catch ex As Exception
                    ' Placeholders are used for any field that is null, so the error node still
                    ' identifies the patient as far as the row allows.
                    Dim invalidSur As String = "<invalid surname>"
                    Dim invalidFore As String = "<invalid forename>"
                    Dim invalidDoB As String = "<invalid date of birth>"
                    Dim invalidCHI As String = "<invalid CHI number>"

                    If Not IsDBNull(AuditRow("Surname")) Then invalidSur = AuditRow("Surname")
                    If Not IsDBNull(AuditRow("Forename")) Then invalidFore = AuditRow("Forename")
                    ' The date of birth is shown only when it is present and parses as a date;
                    ' otherwise its placeholder text stays.
                    If Not IsDBNull(AuditRow("DateOfBirth")) Then
                        If IsDate(AuditRow("DateOfBirth")) Then
                            StartDate = AuditRow("DateOfBirth")
                            invalidDoB = StartDate.ToString("dd/MM/yyyy")
                        End If
                    End If
                    If Not IsDBNull(AuditRow("CHINumber")) Then invalidCHI = AuditRow("CHINumber")

                    Dim trgTreeNode As New TreeNode
                    trgTreeNode.Text = invalidSur & "; " & invalidFore & "; DOB: " & invalidDoB & "; CHI: " & invalidCHI
                    ' The exception message becomes the node's tooltip.
                    trgTreeNode.Tag = TreeInfo.ToolTipOnly(ex.Message, "")
                    _UnhandledErrors.Nodes.Add(trgTreeNode)
                    ' Marks the failed row as disabled; the audit table schema must include an
                    ' Enabled column.
                    AuditRow("Enabled") = False
                End Try
                counter = counter + AuditUnit
                ' Guards so no value above 100 is passed to ReportProgress.
                If Convert.ToInt32(counter) <= 100 Then
                    _MainWorker.ReportProgress(Convert.ToInt32(counter))
                End If

            Next
        End If

        ' Runs even when the table is empty, and _AuditComplete is set only afterwards, so
        ' createNodes cannot render a half-finished audit.
        Me.CompleteAudit()
        _AuditComplete = True
    End Sub
    ''' <summary>
    ''' Receives the day-only start date and the row's read code. Returning True marks that the
    ''' service has at least one patient.
    ''' </summary>
    Protected MustOverride Function AuditPatient(ByVal pInfo As TreeInfo, ByVal StartDate As Date, ByVal Trigger As String, ByVal PatientRow As DataRow) As Boolean
    Protected MustOverride Sub CompleteAudit()
    Protected Overridable Sub BeforeAudit()
        'do something before audit begins
    End Sub

    ''' <summary>
    ''' Fills the debug view for one patient from the dataset's Debug table, including scripts when
    ''' this service has any.
    ''' </summary>
    Public Overridable Sub DebugPatient(ByVal patientKey As String)
        e_PatientDebug.fillTable(patientKey, _MainDataSet.Tables("Debug"), Scripts.HasScripts)
    End Sub

#Region "Reset Service to original state"
    ''' <summary>
    ''' Returns the service to its pre-audit state. Settings such as the checkbox, budget, extra
    ''' controls and report menu items are left alone, so they survive a rerun.
    ''' </summary>
    Public Overridable Sub ResetService()
        _HasFails = False
        _AuditComplete = False
        _noPatients = True
        ' New node objects are created instead of clearing the old ones, so the next audit builds
        ' its groups from empty nodes.
        _DeductedPatients = New TreeNode("Deducted Patients")
        _TriggerErrors = New TreeNode("Trigger Errors")
        _UnhandledErrors = New TreeNode("Unhandled Errors")

        ' Buttons are taken from the old tab before it is replaced, so the new tab gets them
        ' without subclasses adding them again.
        Dim btns() As Button = SV_Tab.ReportButtons
        Dim gpbtns() As RadioButton = SV_Tab.GroupButtons
        SV_Tab = New ServiceTab(_ServiceName, _TreeImages)
        SV_Tab.AddReportButtons(btns)
        SV_Tab.AddGroupButtons(gpbtns)
        output = New outputDisplay
        e_PatientDebug = New ServiceDebug(_ServiceName)
        ' counts is optional, so it is reset only when a subclass has created it.
        If counts IsNot Nothing Then counts.Reset()
        nodes.Reset()
    End Sub
#End Region
#End Region

    ''' <summary>
    ''' Rebuilds _AuditTable from the shared Triggers table using this service's trigger filter.
    ''' Incident-based services keep trigger rows dated between AuditStart and AuditEnd. Other
    ''' services keep every trigger up to AuditEnd, subject to the deduction rules. Rows dated after
    ''' AuditEnd and rows rejected by Rows.Add are listed under Trigger Errors instead.
    ''' </summary>
    Protected Overridable Sub FillPatients()
        Dim rows() As DataRow
        Dim counter As Decimal
        Dim ServiceUnit As Decimal
        counter = 0

        ' Clearing first stops rows from a previous run being carried into this one.
        _AuditTable.Clear()

        ' The sort puts each patient's rows together, newest trigger first, so when a constraint
        ' rejects a repeat for the same patient, the row already kept is the newer one.
        rows = _MainDataSet.Triggers.Select(readcodes.GetTriggerWhere, "Surname ASC, Forename ASC, StartDate DESC")

        If rows.Length > 0 Then
            Dim NewRow As DataRow
            ' Progress step per source row. With 4 rows the values reported are 25, 50, 75 and
            ' 100.
            ServiceUnit = 100 / rows.Length
            counter = 0
            Dim PlainDate As Date

            SVToolMain.SetStatusText(_ServiceName & ": Filling data table")

            For i As Integer = 0 To rows.GetUpperBound(0)
                ' Time of day is dropped so the audit start and end comparisons are made on whole
                ' days.
                PlainDate = CDate(rows(i)("StartDate")).Date
                If _incidentBased Then
                    ' Incident-based rows dated before AuditStart are skipped without any error
                    ' node.
                    If Date.Compare(PlainDate, SVToolMain.AuditStart) >= 0 Then
                        NewRow = _AuditTable.NewRow()
                        NewRow("PatientKey") = rows(i)("PatientKey")
                        NewRow("CHINumber") = rows(i)("CHINumber")
                        NewRow("Surname") = rows(i)("Surname")
                        NewRow("Forename") = rows(i)("Forename")
                        NewRow("DateOfBirth") = rows(i)("DateOfBirth")
                        NewRow("SeenByClinicianCode") = rows(i)("SeenByClinicianCode")
                        ' If the clinician lookup throws, SeenByName is left unset and the row is
                        ' still added.
                        Try
                            NewRow("SeenByName") = SVToolMain.getClinician(_MainDataSet, rows(i)("SeenByClinicianCode"))
                        Catch ex As Exception
                        End Try
                        NewRow("Readcode") = rows(i)("Readcode")
                        NewRow("EncounterKey") = rows(i)("EncounterKey")
                        NewRow("StartDate") = rows(i)("StartDate")
                        NewRow("DateRecorded") = rows(i)("DateRecorded")
                        NewRow("Extension") = rows(i)("Extension")
                        NewRow("Sex") = rows(i)("Sex")
                        NewRow("RegisteredClinicianCode") = rows(i)("RegisteredClinicianCode")
                        ' Kept in a Try so the row can still be built when these deduction columns
                        ' cannot be read or set.
                        Try
                            NewRow("IsDeducted") = rows(i)("IsDeducted")
                            NewRow("DeductionDate") = rows(i)("DeductionDate")
                        Catch ex As Exception
                        End Try

                        ' AuditEnd is inclusive: a trigger dated on the end day is still audited.
                        If Date.Compare(PlainDate, SVToolMain.AuditEnd) <= 0 Then
                            Try
                                ' Rows.Add throws when a copied constraint is broken; any
                                ' exception here is reported as a duplicate entry.
                                _AuditTable.Rows.Add(NewRow)
                            Catch ex As Exception
                                If Not _TriggerErrors Is Nothing Then
                                    Dim trgTreeNode As New TreeNode
                                    trgTreeNode.Text = "Duplicate Entry for Patient: " & NewRow("Surname") & ", " & _
                                                        NewRow("Forename") & ", " & _
                                                        "DOB: " & Format(NewRow("DateOfBirth"), "dd/MM/yyyy")
                                    trgTreeNode.Nodes.Add(Format(NewRow("StartDate"), "dd/MM/yyyy") & " ; Read code: " & NewRow("Readcode"))
                                    trgTreeNode.Expand()
                                    _TriggerErrors.Nodes.Add(trgTreeNode)
                                End If
                            End Try


                        Else
                            ' Incident-based rows dated after AuditEnd are listed with their dates
                            ' and read code as child nodes.
                            If Not _TriggerErrors Is Nothing Then
                                Dim trgTreeNode As New TreeNode
                                trgTreeNode.Text = "ReadCode dated after audit end: " & NewRow("Surname") & ", " & NewRow("Forename") & ", " & _
                                                   "DOB: " & Format(NewRow("DateOfBirth"), "dd/MM/yyyy")
                                trgTreeNode.Nodes.Add("Start Date: " & Format(NewRow("StartDate"), "dd/MM/yyyy"))
                                trgTreeNode.Nodes.Add("Date Recorded: " & Format(NewRow("DateRecorded"), "dd/MM/yyyy"))
                                trgTreeNode.Nodes.Add("Read code: " & NewRow("Readcode"))
                                trgTreeNode.Expand()
                                _TriggerErrors.Nodes.Add(trgTreeNode)
                            End If
                        End If
                    End If
                Else
                    ' This branch has no AuditStart bound, so triggers from before the audit
                    ' period are also taken.
                    NewRow = _AuditTable.NewRow()
                    NewRow("PatientKey") = rows(i)("PatientKey")
                    NewRow("CHINumber") = rows(i)("CHINumber")
                    NewRow("Surname") = rows(i)("Surname")
                    NewRow("Forename") = rows(i)("Forename")
                    NewRow("DateOfBirth") = rows(i)("DateOfBirth")
                    NewRow("SeenByClinicianCode") = rows(i)("SeenByClinicianCode")
                    NewRow("Readcode") = rows(i)("Readcode")
                    NewRow("EncounterKey") = rows(i)("EncounterKey")
                    NewRow("StartDate") = rows(i)("StartDate")
                    NewRow("DateRecorded") = rows(i)("DateRecorded")
                    NewRow("Extension") = rows(i)("Extension")
                    NewRow("Sex") = rows(i)("Sex")
                    NewRow("RegisteredClinicianCode") = rows(i)("RegisteredClinicianCode")
                    Try
                        NewRow("IsDeducted") = rows(i)("IsDeducted")
                        NewRow("DeductionDate") = rows(i)("DeductionDate")
                    Catch ex As Exception
                    End Try
                    ' A failed clinician lookup leaves SeenByName unset, the same as in the
                    ' incident branch.
                    Try
                        NewRow("SeenByName") = SVToolMain.getClinician(_MainDataSet, rows(i)("SeenByClinicianCode"))
                    Catch ex As Exception
                    End Try

                    If Date.Compare(PlainDate, SVToolMain.AuditEnd) <= 0 Then
                        Dim includeResult As Boolean = True
                        ' This read is outside any Try, so the source row must hold a non-null
                        ' IsDeducted value.
                        Dim IsDeducted As Boolean = rows(i)("IsDeducted")
                        ' Nothing gives Date.MinValue, which is used below to mean "deduction date
                        ' unknown".
                        Dim DeductionDate As Date = Nothing
                        If Not IsDBNull(rows(i)("DeductionDate")) Then DeductionDate = rows(i)("DeductionDate")

                        Dim considerDeducted As Boolean = False
                        ' With IncludeDeductedPatients True, considerDeducted stays False and the
                        ' row is kept. Otherwise a deducted patient is dropped when the date is
                        ' unknown or on or before AuditEnd; a deduction after AuditEnd keeps the
                        ' row.
                        If IsDeducted Then
                            If IncludeDeductedPatients Then
                                If Date.Compare(DeductionDate, Nothing) = 0 Then
                                Else
                                End If
                            Else
                                If Date.Compare(DeductionDate, Nothing) = 0 Then
                                    considerDeducted = True
                                ElseIf Date.Compare(DeductionDate, SVToolMain.AuditEnd) <= 0 Then
                                    'deduction date known and on or before end of year 
                                    considerDeducted = True
                                    ' Dropped patients whose deduction falls on or after
                                    ' startOfYear are also listed under the deducted node; earlier
                                    ' deductions are dropped without a listing. A node is added
                                    ' for each dropped trigger row.
                                    If Date.Compare(DeductionDate, SVToolMain.startOfYear) >= 0 Then 'if patient was deducted in current financial year
                                        Dim DeductionNode As New TreeNode
                                        DeductionNode.Text = NewRow("Surname") & ", " & NewRow("Forename")
                                        _DeductedPatients.Nodes.Add(DeductionNode)
                                    End If
                                End If

                            End If
                        End If

                        ' Only patients who are not treated as deducted reach the table. A
                        ' rejected Add becomes a single-line duplicate entry that carries the read
                        ' code and start date.
                        If Not considerDeducted Then
                            Try
                                _AuditTable.Rows.Add(NewRow)
                            Catch ex As Exception
                                If Not _TriggerErrors Is Nothing Then
                                    _TriggerErrors.Nodes.Add("Duplicate Entry for Patient: " & NewRow("Surname") & ", " & NewRow("Forename") & ", " & _
                                                                "DOB: " & CDate(NewRow("DateOfBirth")).ToString("dd/MM/yyyy") & "; Read code: " & NewRow("Readcode") & "(" & CDate(NewRow("StartDate")).ToString("dd/MM/yyyy") & ")")
                                End If
                            End Try
                        End If
                    Else
                        'Start date is after end date
                        If Not _TriggerErrors Is Nothing Then
                            ' Non-incident rows dated after AuditEnd show their dates and read
                            ' code in the node tooltip rather than as child nodes.
                            Dim trgTreeNode As New TreeNode
                            trgTreeNode.Text = "ReadCode dated after audit end: " & NewRow("Surname") & ", " & NewRow("Forename") & ", " & _
                                        "DOB: " & CDate(NewRow("DateOfBirth")).ToString("dd/MM/yyyy")
                            trgTreeNode.ToolTipText = "Date: " & CDate(NewRow("StartDate")).ToString("dd/MM/yyyy") & vbNewLine & _
                                        "Date Recorded: " & CDate(NewRow("DateRecorded")).ToString("dd/MM/yyyy") & vbNewLine & _
                                        "Read code: " & NewRow("Readcode")
                            _TriggerErrors.Nodes.Add(trgTreeNode)
                        End If
                    End If
                End If

                counter = counter + ServiceUnit
                ' Progress is reported for every source row, including rows that are skipped or
                ' end up in Trigger Errors.
                _MainWorker.ReportProgress(Convert.ToInt32(counter))
            Next i

            ' Reported once the loop is done, so the bar finishes at 100 even when the rounded
            ' steps fall short.
            _MainWorker.ReportProgress(100)
            SVToolMain.SetStatusText("Filling " & _ServiceName & " data table (complete)")
        End If
    End Sub

#Region "Buttons / Menu Items"
    Public ReadOnly Property RunSplitBtnItem() As ToolStripMenuItem
        Get
            Return _RunButton
        End Get
    End Property
    Public ReadOnly Property RunMenuItem() As ToolStripMenuItem
        Get
            Return _RunMenu
        End Get
    End Property

    Public ReadOnly Property SettingsChkBox() As CheckBox
        Get
            Return _settingsChkBox
        End Get
    End Property

#End Region

    Public ReadOnly Property BudgetTxt() As NumericTextBox
        Get
            Return _budgetTxt
        End Get
    End Property

#Region "Create Error Nodes"
    ''' <summary>
    ''' Rebuilds the tab tree after an audit. The subclass's LocalNodes come first, then the
    ''' deducted group, then the error groups when the error menu is checked; empty groups are left
    ''' out. Before an audit completes it does nothing.
    ''' </summary>
    Public Sub createNodes()
        If _AuditComplete Then
            Me.SV_Tab.clearTree()
            Me.LocalNodes()
            If _DeductedPatients.Nodes.Count > 0 Then
                _DeductedPatients.Collapse()
                SV_Tab.addNode(_DeductedPatients)
            End If
            If _errorMenu.Checked Then
                If _TriggerErrors.Nodes.Count > 0 Then
                    _TriggerErrors.Collapse()
                    SV_Tab.addNode(_TriggerErrors)
                End If
                If _UnhandledErrors.Nodes.Count > 0 Then
                    _UnhandledErrors.Collapse()
                    SV_Tab.addNode(_UnhandledErrors)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Called by createNodes right after the tree is cleared; subclasses add their result nodes
    ''' here.
    ''' </summary>
    Protected MustOverride Sub LocalNodes()
#End Region

#Region "Add Extra Controls to tab"
    ''' <summary>
    ''' Wraps the control with its name, which serves as the caption unless a label text is given.
    ''' </summary>
    Public Sub AddControl(ByVal ControlToAdd As Control, ByVal name As String)
        Dim c As New ExtraControl(ControlToAdd, name)
        ExtraControls.Add(c)
    End Sub
    Public Sub AddControl(ByVal ControlToAdd As Control, ByVal name As String, ByVal labelText As String)
        Dim c As New ExtraControl(ControlToAdd, name, labelText)
        ExtraControls.Add(c)
    End Sub
    Public Sub AddExistingControl(ByVal existing As ExtraControl)
        ExtraControls.Add(existing)
    End Sub

    ''' <summary>
    ''' Wraps a settings control and switches on the exact runtime class name of the control. A
    ''' control whose class name is not TextBox, NumericTextBox, CheckBox or Label falls to the Case
    ''' Else branches: it reads as Nothing, ignores writes and is not laid out.
    ''' </summary>
    Public Class ExtraControl
        Private e_Control As Control
        Private e_name As String
        Private e_type As String
        Private e_labelText As String = ""

        ''' <summary>
        ''' Reads the control's current setting: text for a TextBox, DecimalValue for a
        ''' NumericTextBox, Checked for a CheckBox, and an empty string for a Label.
        ''' </summary>
        Public Property value() As Object
            Get
                Select Case e_type
                    Case "TextBox"
                        Dim txt As TextBox = e_Control
                        Return txt.Text
                    Case "NumericTextBox"
                        Dim num As NumericTextBox = e_Control
                        Return num.DecimalValue
                    Case "CheckBox"
                        Dim chk As CheckBox = e_Control
                        Return chk.Checked
                    Case "Label"
                        Return ""
                    Case Else
                        Return Nothing
                End Select
            End Get
            Set(ByVal v As Object)
                ' A NumericTextBox is set through its Text, so v is converted to a string. Writes
                ' to a Label or an unknown type are ignored.
                Select Case e_type
                    Case "TextBox"
                        Dim txt As TextBox = e_Control
                        txt.Text = v
                    Case "NumericTextBox"
                        Dim num As NumericTextBox = e_Control
                        num.Text = v
                    Case "CheckBox"
                        Dim chk As CheckBox = e_Control
                        chk.Checked = v
                    Case Else

                End Select
            End Set
        End Property
        ''' <summary>
        ''' Starting value for each kind of control: an empty string for a TextBox, 0 for a
        ''' NumericTextBox, True for a CheckBox, and an empty string for anything else.
        ''' </summary>
        Public ReadOnly Property defaultValue() As Object
            Get
                Select Case e_type
                    Case "TextBox"
                        Return ""
                    Case "NumericTextBox"
                        Return 0
                    Case "CheckBox"
                        Return True
                    Case Else
                        Return ""
                End Select
            End Get
        End Property
        Public ReadOnly Property name() As Object
            Get
                Return e_name
            End Get
        End Property
        ''' <summary>
        ''' Places the control on the panel at the given top and returns the height it used, so a
        ''' caller can stack controls by adding each return value to top. Inputs are disabled once a
        ''' run has started. For an unknown type nothing is placed and the function returns 0.
        ''' </summary>
        Public Function addToPanel(ByVal servicePanel As Panel, ByVal top As Integer) As Integer
            Select Case e_type
                Case "TextBox"
                    ' Caption label in a 172-pixel column, right-aligned against the input that
                    ' starts at x 180.
                    Dim lbl As New Label
                    lbl.Parent = servicePanel
                    lbl.Left = 8
                    lbl.Top = top
                    lbl.Width = 172
                    If e_labelText = "" Then
                        lbl.Text = e_name
                    Else
                        lbl.Text = e_labelText
                    End If
                    lbl.TextAlign = ContentAlignment.MiddleRight
                    lbl.Enabled = Not SVToolMain.runStarted

                    Dim txt As TextBox = e_Control
                    txt.Parent = servicePanel
                    txt.Left = 180
                    txt.Top = top
                    txt.Width = 90
                    txt.Enabled = Not SVToolMain.runStarted
                    ' Returns the text box height; the caption label is not measured.
                    Return txt.Height
                Case "NumericTextBox"
                    Dim lbl As New Label
                    lbl.Parent = servicePanel
                    lbl.Left = 8
                    lbl.Top = top
                    lbl.Width = 172
                    If e_labelText = "" Then
                        lbl.Text = e_name
                    Else
                        lbl.Text = e_labelText
                    End If
                    lbl.TextAlign = ContentAlignment.MiddleRight
                    lbl.Enabled = Not SVToolMain.runStarted

                    Dim num As NumericTextBox = e_Control
                    num.TextAlign = HorizontalAlignment.Right
                    num.Parent = servicePanel
                    num.Left = 180
                    num.Top = top
                    num.Width = 90
                    num.Enabled = Not SVToolMain.runStarted
                    Return num.Height
                Case "CheckBox"
                    Dim chk As CheckBox = e_Control
                    If e_labelText = "" Then
                        chk.Text = e_name
                    Else
                        chk.Text = e_labelText
                    End If
                    chk.Parent = servicePanel
                    chk.Left = 8
                    chk.Top = top
                    chk.Width = 200
                    chk.Enabled = Not SVToolMain.runStarted
                    Return chk.Height
                Case "Label"
                    ' Labels are auto-sized with a maximum width of 250, so long text wraps; a
                    ' maximum height of 0 means no height limit.
                    Dim lbl As Label = e_Control
                    lbl.Parent = servicePanel
                    lbl.Left = 20
                    lbl.Top = top
                    lbl.AutoSize = True
                    lbl.MaximumSize = New Size(250, 0)
                    Return lbl.Height
                Case Else

            End Select
        End Function
        Public Sub New(ByVal NewControl As Control, ByVal Name As String)
            e_Control = NewControl
            e_name = Name
            ' GetType.Name gives the runtime class name, so a class derived from one of the
            ' handled controls does not match their cases.
            e_type = NewControl.GetType.Name
        End Sub
        Public Sub New(ByVal NewControl As Control, ByVal Name As String, ByVal LabelText As String)
            e_Control = NewControl
            e_name = Name
            e_type = NewControl.GetType.Name
            e_labelText = LabelText
        End Sub

        ''' <summary>
        ''' Labels carry no setting, so callers can skip them when reading or saving values.
        ''' </summary>
        Public ReadOnly Property HasValue() As Boolean
            Get
                If e_type = "Label" Then
                    Return False
                Else
                    Return True
                End If
            End Get
        End Property
    End Class
#End Region

#Region "Create local tables for extracting information on individual patients"
    ''' <summary>
    ''' Gives a per-patient copy of the ReadCodes rows. Single quotes are doubled for
    ''' DataTable.Select syntax, so a key AB'12 becomes 'AB''12'. ImportRow copies each row into the
    ''' clone, so the result is separate from the main table.
    ''' </summary>
    Protected Function GetPatientsReadcodes(ByVal patientKey As String) As DataTable
        Dim pReadcodes As DataTable = _MainDataSet.Tables("ReadCodes").Clone
        Dim rows As DataRow() = _MainDataSet.Tables("ReadCodes").Select("patientkey = '" & Replace(patientKey, "'", "''") & "'")
        For Each newrow In rows
            pReadcodes.ImportRow(newrow)
        Next
        Return pReadcodes
    End Function
    ''' <summary>
    ''' Same as GetPatientsReadcodes, but for the Scripts table.
    ''' </summary>
    Protected Function GetPatientsScripts(ByVal patientKey As String) As DataTable
        Dim patientScripts As DataTable = _MainDataSet.Tables("Scripts").Clone
        Dim rows As DataRow() = _MainDataSet.Tables("Scripts").Select("PatientKey = '" & Replace(patientKey, "'", "''") & "'")
        For Each newrow In rows
            patientScripts.ImportRow(newrow)
        Next
        Return patientScripts
    End Function
#End Region

#Region "Audit Result"
    ''' <summary>
    ''' Result of one audit check. ResultDate stays Date.MinValue when no qualifying row was found,
    ''' which DoDateAudit uses to pick its "no result" message.
    ''' </summary>
    Protected Class AuditResult
        Public pass As Boolean = False
        Public ReadCode As String = ""
        Public ReadOnly Property ResultDateString() As String
            Get
                Return ResultDate.ToString("dd/MM/yyyy")
            End Get
        End Property
        Public ResultDate As Date = Nothing
        Public value As String = ""
        Public DecimalValue As Decimal
        Public ResultNode As TreeNode = Nothing
        Public FailReason As String = ""
    End Class
#End Region


#Region "Audit functions"

    ''' <summary>
    ''' Passes when a row falls inside RangeStart to RangeEnd, comparing whole days with both ends
    ''' inclusive. Rows are read newest first: the first row in range is a pass, and the first row
    ''' before RangeStart is a fail that reports the date it was last recorded. Rows after RangeEnd
    ''' are passed over. A pass node and, unless ShowFailNode is False, a fail node go under pNode
    ''' when it is given.
    ''' </summary>
    Protected Function DoDateAudit(ByVal Subject As String, ByVal RangeStart As Date, _
                                   ByVal RangeEnd As Date, ByVal pNode As TreeNode, ByVal RCtable As DataTable, ByVal selectCmd As String, _
                                   Optional ByVal UseRCdesc As Boolean = False, _
                                   Optional ByVal ShowFailNode As Boolean = True) As AuditResult
        Dim returnResult As New AuditResult
        Dim rows() As DataRow = RCtable.Select(selectCmd, "StartDate DESC")
        Dim result As DataRow
        Dim PlainDate As Date
        Dim PeriodDescription As String
        ' The period text names only the start date when the range ends at the audit end, and both
        ' dates otherwise.
        If RangeEnd = SVToolMain.AuditEnd Then
            PeriodDescription = "Must be recorded at least once since " & RangeStart.ToString("dd/MM/yyyy")
        Else
            PeriodDescription = "Must be recorded at least once between " & RangeStart.ToString("dd/MM/yyyy") & " and " & RangeEnd.ToString("dd/MM/yyyy")
        End If
        If rows.Length > 0 Then
            For Each result In rows
                PlainDate = CDate(result("StartDate")).Date
                ' VB And evaluates both comparisons; the row counts when its day is within the
                ' range at both ends.
                If (Date.Compare(PlainDate, RangeStart) >= 0 And Date.Compare(PlainDate, RangeEnd) <= 0) Then
                    returnResult.pass = True
                    returnResult.ReadCode = result("ReadCode")
                    returnResult.ResultDate = PlainDate
                    returnResult.value = result("Value")
                    If Not pNode Is Nothing Then
                        Dim NodeTitle As String = ""
                        If UseRCdesc Then
                            Dim RCdescription As String = readcodes.GetDescription(returnResult.ReadCode)
                            ' Falls back to the raw read code when no description is known.
                            If RCdescription = "" Then RCdescription = returnResult.ReadCode
                            NodeTitle = PlainDate.ToString("dd/MM/yyyy") & " - " & Subject & ": " & RCdescription
                        Else
                            NodeTitle = PlainDate.ToString("dd/MM/yyyy") & " - " & Subject
                        End If

                        returnResult.ResultNode = SVToolMain.addNode(pNode, SVToolMain.TreeIcon._12_GreenTick, NodeTitle, "Read code: " & returnResult.ReadCode, Subject, Color.DarkGreen, Nothing)
                    End If
                    ' Leaving here stops older rows from overwriting the passing result.
                    Exit For
                ElseIf Date.Compare(PlainDate, RangeStart) < 0 Then
                    returnResult.ReadCode = result("ReadCode")
                    returnResult.ResultDate = CDate(result("StartDate"))
                    returnResult.value = result("Value")
                    ' ShowFailNode False hides the fail node, but FailReason is still set below.
                    If Not pNode Is Nothing And ShowFailNode Then
                        Dim failTooltip As String = ""
                        If UseRCdesc Then
                            Dim RCdescription As String = readcodes.GetDescription(returnResult.ReadCode)
                            If RCdescription = "" Then RCdescription = returnResult.ReadCode
                            failTooltip = "Last " & Subject & ": " & RCdescription & " recorded on " & returnResult.ResultDateString
                        Else
                            failTooltip = "Last " & Subject & " recorded on " & returnResult.ResultDateString
                        End If

                        returnResult.ResultNode = SVToolMain.addNode(pNode, SVToolMain.TreeIcon._13_RedCross, Subject & " not recorded", failTooltip & vbNewLine & vbNewLine & _
                           PeriodDescription & vbNewLine & vbNewLine & "Read code: " & returnResult.ReadCode, Subject, Color.Red, Nothing)
                    End If
                    returnResult.FailReason = "Last recorded on " & returnResult.ResultDateString & ". A result is required since " & RangeStart.ToString("dd/MM/yyyy")
                    Exit For
                End If
            Next
        End If
        ' Date.MinValue means neither a pass nor a before-range row was found, so the result is
        ' reported as never recorded.
        If Date.Compare(returnResult.ResultDate, Nothing) = 0 Then
            If Not pNode Is Nothing And ShowFailNode Then
                returnResult.ResultNode = SVToolMain.addNode(pNode, SVToolMain.TreeIcon._13_RedCross, Subject & " not recorded", "No result recorded ever." & vbNewLine & PeriodDescription, Subject, Color.Red, Nothing)
            End If
            returnResult.FailReason = "No result recorded ever. A result is required since " & RangeStart.ToString("dd/MM/yyyy")
        End If
        Return returnResult
    End Function
    ''' <summary>
    ''' Debug twin of DoDateAudit. It logs every matching row as an event under a new criterion.
    ''' Only the first decisive row, newest first, gets a reason: a pass if in range, a fail if
    ''' before RangeStart. Rows after RangeEnd and later rows are logged with an empty reason.
    ''' </summary>
    Protected Function DebugDate( _
       ByVal subject As String, _
       ByVal RangeStart As Date, _
       ByVal RangeEnd As Date, _
       ByRef p As ServiceDebug.DebugPatient, _
       ByVal RCtable As DataTable, _
       ByVal selectCmd As String) As AuditResult

        Dim auditReturn As New AuditResult
        Dim rows() As DataRow = RCtable.Select(selectCmd, "StartDate DESC")
        Dim Criteria As ServiceDebug.debugCriteria = p.newCriteria(subject, selectCmd)
        ' One flag covers both outcomes: after the first pass or fail, later rows cannot change
        ' the result.
        Dim alreadyPassed As Boolean = False
        If rows.Length > 0 Then
            For Each result As DataRow In rows
                Dim PlainDate As Date = CDate(result("StartDate")).Date
                Dim failreason As String = ""

                If Date.Compare(PlainDate, RangeStart) >= 0 And Date.Compare(PlainDate, RangeEnd) <= 0 Then
                    If Not alreadyPassed Then
                        Criteria.passed = True
                        failreason = "Pass: recorded with in required dates"
                        alreadyPassed = True
                        auditReturn.pass = True
                        auditReturn.ReadCode = result("ReadCode")
                        auditReturn.ResultDate = PlainDate
                        auditReturn.value = result("Value")
                    End If
                ElseIf Date.Compare(PlainDate, RangeStart) < 0 Then
                    If Not alreadyPassed Then
                        failreason = "Fail: recorded before " & RangeStart.ToString("dd/MM/yyyy")
                        alreadyPassed = True
                        auditReturn.ReadCode = result("ReadCode")
                        auditReturn.ResultDate = PlainDate
                        auditReturn.value = result("Value")
                    End If
                End If

                ' RCtable must have a Source column, since each row's source is logged with the
                ' event.
                Criteria.addEvent(result("ReadCode"), PlainDate, "", result("Source"), failreason)
            Next
        End If
        Return auditReturn
    End Function

    ''' <summary>
    ''' Passes when the filter matches any row, on any date. Because of the descending sort, the
    ''' newest matching row supplies the read code and date shown on the node.
    ''' </summary>
    Protected Function DoExistsAudit(ByVal Subject As String, ByVal pNode As TreeNode, _
                                     ByVal RCtable As DataTable, ByVal selectCmd As String, _
                                     Optional ByVal UseRCDescription As Boolean = False) As AuditResult

        Dim returnResult As New AuditResult
        Dim rows() As DataRow = RCtable.Select(selectCmd, "StartDate DESC")
        If rows.Length > 0 Then
            returnResult.pass = True
            returnResult.ReadCode = rows(0)("ReadCode")
            returnResult.ResultDate = CDate(rows(0)("StartDate"))
            If Not pNode Is Nothing Then
                If UseRCDescription Then
                    Dim RCdescription As String = readcodes.GetDescription(returnResult.ReadCode)
                    If RCdescription = "" Then RCdescription = returnResult.ReadCode

                    returnResult.ResultNode = SVToolMain.addNode(pNode, SVToolMain.TreeIcon._12_GreenTick, returnResult.ResultDate.ToString("dd/MM/yyyy") & " - " & Subject & ": " & RCdescription, "Read code: " & returnResult.ReadCode, Subject, Color.DarkGreen, Nothing)
                Else
                    returnResult.ResultNode = SVToolMain.addNode(pNode, SVToolMain.TreeIcon._12_GreenTick, returnResult.ResultDate.ToString("dd/MM/yyyy") & " - " & Subject, "Read code: " & returnResult.ReadCode, Subject, Color.DarkGreen, Nothing)
                End If

            End If

        Else
            returnResult.pass = False
            If Not pNode Is Nothing Then
                returnResult.ResultNode = SVToolMain.addNode(pNode, SVToolMain.TreeIcon._13_RedCross, Subject & " - not recorded", "No result recorded ever.", Subject, Color.Red, Nothing)
            End If
            ' A fail reason is set only when nothing matches; a pass leaves FailReason empty.
            returnResult.FailReason = "No result recorded ever. A result is required on any date."
        End If
        Return returnResult
    End Function
    ''' <summary>
    ''' Debug twin of DoExistsAudit: the newest row is marked as passing and sets the result, and
    ''' every row is logged under the criterion.
    ''' </summary>
    Protected Function DebugExists(ByVal Criteria As String, ByVal p As ServiceDebug.DebugPatient, ByVal RCtable As DataTable, ByVal query As String) As AuditResult
        Dim returnResult As New AuditResult
        Dim rows() As DataRow = RCtable.Select(query, "StartDate DESC")
        Dim debugCriteria As ServiceDebug.debugCriteria = p.newCriteria(Criteria, query)
        For Each row As DataRow In rows
            Dim PlainDate As Date = CDate(row("StartDate")).Date
            Dim fail As String = ""
            If Not debugCriteria.passed Then
                debugCriteria.passed = True
                fail = "Passed: Most recent result"
                returnResult.ReadCode = row("ReadCode")
                returnResult.ResultDate = PlainDate
                returnResult.pass = True
            End If

            debugCriteria.addEvent(row("ReadCode"), PlainDate, "", row("Source"), fail)
        Next
        Return returnResult
    End Function
#End Region

#Region "Return values from extensions"
    ''' <summary>
    ''' Extracts a decimal from free text, returning -1 when none is found. "12.5" converts
    ''' directly. For "BP 140/90" the loop collects "140" and stops at the first character after the
    ''' digits, giving 140. For "abc" nothing is collected, so -1 is returned.
    ''' </summary>
    Protected Function GetDecimalValue(ByVal Extension As String) As Decimal
        Try
            Dim returnValue As Decimal = -1
            If IsNumeric(Extension) Then
                returnValue = CDec(Extension)
            Else
                'remove everything else from string
                Dim trimmed As String = ""
                Dim EndOfNumeric As Boolean = False
                For Each [char] As Char In Extension
                    ' A dot is kept as part of the number, so ".5mg" becomes ".5", which converts
                    ' to 0.5.
                    If IsNumeric([char]) Or [char] = "." Then
                        trimmed = trimmed & CStr([char])
                        EndOfNumeric = True
                    ElseIf EndOfNumeric Then
                        Exit For
                    End If
                Next
                If IsNumeric(trimmed) Then
                    returnValue = CDec(trimmed)
                End If
            End If
            Return returnValue
        Catch ex As Exception
            ' A conversion failure such as overflow also gives -1.
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Extracts a whole number using digits only. "12.5" skips the direct conversion because it
    ''' contains a dot; the loop collects "12" and stops at the dot, giving 12. Text without digits
    ''' gives -1, and a value too large for CInt is caught and gives -1.
    ''' </summary>
    Protected Function GetIntegerValue(ByVal Extension As String) As Decimal
        Try
            Dim returnValue As Integer = -1
            If IsNumeric(Extension) And Not Extension.Contains(".") Then
                returnValue = CInt(Extension)
            Else
                'remove everything else from string
                Dim trimmed As String = ""
                Dim EndOfNumeric As Boolean = False
                For Each [char] As Char In Extension
                    If IsNumeric([char]) Then
                        trimmed = trimmed & CStr([char])
                        EndOfNumeric = True
                    ElseIf EndOfNumeric Then
                        Exit For
                    End If
                Next
                If IsNumeric(trimmed) Then
                    returnValue = CInt(trimmed)
                End If
            End If
            Return returnValue
        Catch ex As Exception
            Return -1
        End Try
    End Function

#End Region

#Region "Reports"
    ''' <summary>
    ''' Opens the fails report filtered on Fails.Service equal to this service's name, or shows a
    ''' message when this run recorded no fails.
    ''' </summary>
    Private Sub FailsReport(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFails.Click, menuFails.Click
        If _HasFails Then
            SVToolMain.ShowFailsReport("TalriVik SV - " & _ServiceName & " fails report", True, _MainDataSet, "{Fails.Service} = '" & _ServiceName & "'")
        Else
            MessageBox.Show("There are no " & _ServiceName & " fails to report on.")
        End If
    End Sub

#End Region


    ''' <summary>
    ''' Setting _HasFails here is what enables FailsReport for this service.
    ''' </summary>
    Protected Sub AddFail(ByVal criteria As String, ByVal failreason As String, ByVal encounterRow As DataRow)
        _HasFails = True
        SVToolMain.addToFails(_MainDataSet, _ServiceName, criteria, failreason, encounterRow)
    End Sub

    ''' <summary>
    ''' Adds an export row labelled with the service name, or "service: SubService" when a
    ''' sub-service is given. The second and third payments default to 0.
    ''' </summary>
    Protected Sub AddClaim( _
        ByVal Patientrow As DataRow, _
        ByVal StartDate As Date, _
        ByVal SubService As String, _
        ByVal Payment1 As Decimal, _
        Optional ByVal Payment2 As Decimal = 0, _
        Optional ByVal Payment3 As Decimal = 0)
        If SubService = "" Then
            SVToolMain.AddToExport(_MainDataSet, Patientrow, _ServiceName, "", StartDate, Payment1, Payment2, Payment3)
        Else
            SVToolMain.AddToExport(_MainDataSet, Patientrow, _ServiceName & ": " & SubService, "", StartDate, Payment1, Payment2, Payment3)
        End If

    End Sub

    ''' <summary>
    ''' Passes the buttons straight to the current tab; ResetService carries them over to each new
    ''' tab.
    ''' </summary>
    Protected Sub AddReportButtons(ByVal ParamArray ReportButton() As Button)
        SV_Tab.AddReportButtons(ReportButton)
    End Sub
    ''' <summary>
    ''' Items go under this service's own report entry; AddReportToMenu attaches that entry to the
    ''' main menu once it has items.
    ''' </summary>
    Protected Sub AddReportMenuItems(ByVal ParamArray ReportMenuItems() As ToolStripMenuItem)
        For Each menu In ReportMenuItems
            menuReports.DropDownItems.Add(menu)
        Next
    End Sub
    Protected Sub AddGroupButtons(ByVal ParamArray GroupButtons() As RadioButton)
        SV_Tab.AddGroupButtons(GroupButtons)
    End Sub
    Protected Sub AddTreeNode(ByRef NodeName As TreeNode)
        SV_Tab.addNode(NodeName)
    End Sub


#Region "CountsClass"
    ''' <summary>
    ''' Counters and running averages that a subclass can create. Items made through NewCount and
    ''' NewAverage are registered in the lists, so a single Reset clears them all. The pass and fail
    ''' counters exist from construction.
    ''' </summary>
    Protected Class CountsClass
        Public Class CountItem
            ''' <summary>
            ''' Protected Friend keeps creation inside the assembly or derived classes, where
            ''' NewCount registers each new item.
            ''' </summary>
            Protected Friend Sub New()
            End Sub
            Protected c_value As Integer = 0

            ''' <summary>
            ''' Amount defaults to 1 and may be any integer, including a negative one.
            ''' </summary>
            Public Sub Incriment(Optional ByVal Amount As Integer = 1)
                c_value = c_value + Amount
            End Sub

            Public ReadOnly Property Value() As Integer
                Get
                    Return c_value
                End Get
            End Property

            Public Sub Reset()
                c_value = 0
            End Sub
        End Class

        Public Class AverageItem
            Protected Friend Sub New()
            End Sub

            Protected _total As Decimal
            Protected _count As Integer
            Public Sub AddValue(ByVal value As Decimal)
                _total = _total + value
                _count = _count + 1
            End Sub
            Public ReadOnly Property Total() As Decimal
                Get
                    Return _total
                End Get
            End Property
            Public ReadOnly Property Count() As Integer
                Get
                    Return _count
                End Get
            End Property
            ''' <summary>
            ''' Mean of the values added so far: a total of 30 over 4 values gives 7.5. With no
            ''' values it returns -1.
            ''' </summary>
            Public ReadOnly Property Average() As Decimal
                Get
                    If _count > 0 Then
                        Return _total / _count
                    Else
                        Return -1
                    End If
                End Get
            End Property
            Public Sub Reset()
                _total = 0
                _count = 0
            End Sub
        End Class

        Public CountItems As New Collections.ObjectModel.Collection(Of CountItem)
        Public AverageItems As New Collections.ObjectModel.Collection(Of AverageItem)

        Public pass As CountItem
        Public fail As CountItem

        Public Sub New()
            pass = NewCount()
            fail = NewCount()
        End Sub

        ''' <summary>
        ''' Registers the new counter so Reset also clears it.
        ''' </summary>
        Public Function NewCount() As CountItem
            Dim newc As New CountItem
            CountItems.Add(newc)
            Return newc
        End Function
        Public Function NewAverage() As AverageItem
            Dim newc As New AverageItem
            AverageItems.Add(newc)
            Return newc
        End Function

        ''' <summary>
        ''' Matches names case-insensitively, so "Pass" and "PASS" both work. Any name other than
        ''' pass or fail throws unless a subclass overrides this.
        ''' </summary>
        Public Overridable Sub Incriment(ByVal CountName As String, Optional ByVal Amount As Integer = 1)
            Select Case CountName.ToLower
                Case "pass"
                    pass.Incriment(Amount)
                Case "fail"
                    fail.Incriment(Amount)
                Case Else
                    Throw New Exception("Invalid count")
            End Select
        End Sub

        ''' <summary>
        ''' Clears every registered counter and average, including pass and fail.
        ''' </summary>
        Public Overridable Sub Reset()
            For Each c As CountItem In CountItems
                c.Reset()
            Next
            For Each a As AverageItem In AverageItems
                a.Reset()
            Next
        End Sub
    End Class
#End Region

#Region "IComparable"
    ''' <summary>
    ''' Orders services by name with String.CompareTo, which is culture-sensitive.
    ''' </summary>
    Public Function CompareTo(ByVal other As EnhancedService) As Integer Implements System.IComparable(Of EnhancedService).CompareTo
        Return Me.ServiceName.CompareTo(other.ServiceName)
    End Function

#End Region

    ''' <summary>
    ''' Both the run menu item and the run button start an audit of this service alone, through the
    ''' instance stored by Initialize.
    ''' </summary>
    Private Sub RunService(ByVal sender As Object, ByVal e As System.EventArgs) Handles _RunMenu.Click, _RunButton.Click
        MainSVInstance.InitAudit(_ServiceName)
    End Sub
    ''' <summary>
    ''' Shared across all services and set by Initialize; RunService relies on it being assigned.
    ''' </summary>
    Private Shared MainSVInstance As SVToolMain = Nothing
End Class
