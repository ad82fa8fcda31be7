' Runs a per-patient payment audit for an anti-coagulation monitoring service and shows the
' results as a tab tree, summary output and reports. The constructor registers the read-code
' groups and the buttons. DoAudit must run before createNodes, ToggleErrors and the reports have
' anything to show, and it sets AuditState when it finishes. DoAudit fills AuditTable from
' MainDataSet and works out each patient's service period, locus of care and six criteria. It
' writes the outcome back into each row, stores a tree node through nodes and updates the shared
' counts that the properties, summary and grouping routines read. DebugPatient replays the same
' period and criteria for one patient key into antiCoagDebug, noting every qualifying entry
' instead of stopping at the first.
Imports JaltaDor


Public Class hi_AntiCoagulation

    'sets if the patient meets the financial rules for payment
#Region "Misc Variables"

    ''' <summary>
    ''' Holds the nodes of patients whose service ended before SVToolMain.startOfYear. DoAudit fills
    ''' it and sets its text, and createNodes adds it to the tab only when it has children.
    ''' </summary>
    Dim TreeStopped As New TreeNode
    ''' <summary>
    ''' Passed to SVToolMain.FillPatients as the node that collects trigger problems. It and
    ''' UnhandledErrors appear on the tab only when they are non-empty and error display is switched
    ''' on.
    ''' </summary>
    Dim TriggerErrors As New TreeNode("Trigger Errors")
    Dim UnhandledErrors As New TreeNode("Unhandled Errors")

    ''' <summary>
    ''' Set once any criterion fails for any patient, and never reset in this class. ReportFails
    ''' uses it to choose between opening the fails report and showing a message.
    ''' </summary>
    Dim HasFails As Boolean = False

#End Region

#Region "CONSTANT Values"

    ''' <summary>
    ''' Per-patient amounts chosen by locus of care in DoAudit. Full care applies outside the "South
    ''' East" CHP or with a flag-1 care code, and shared care applies with any other care code. The
    ''' domiciliary amount reaches only the payment report, as a parameter.
    ''' </summary>
    Const PaymentFullCare As Double = 117.21
    Const PaymentSharedCare As Double = 10.65
    Const PaymentDomiciliary As Double = 5.33

    ''' <summary>
    ''' Passed with each passing patient to SVToolMain.AddToExport.
    ''' </summary>
    Const ServiceName As String = "Anti-Coag Monitoring"
    Const ServiceCode As String = "3722"

#End Region

#Region "Audit Variables"

    ''' <summary>
    ''' Becomes True at the end of DoAudit, even when no patients were found. ToggleErrors and
    ''' createNodes do nothing until then.
    ''' </summary>
    Dim AuditState As Boolean = False

#End Region

#Region "Counters and organisers"

    ''' <summary>
    ''' Named tallies shared by DoAudit, the count properties, the summary output and the group
    ''' headings. The pass and fail tallies are split by whether a locus of care was recorded for
    ''' the patient.
    ''' </summary>
    Protected counts As New CountObject("Passed", "Failed", "NoCare Fail", "NoCare Pass", "Stopped", "OnRegister", "PassHighRisk", "PassStart", "PassScript", "PassINR", "PassDur", "PassDiag", "PassRec", "TotalDomic")

#End Region

#Region "Read codes and Scripts"

    ' Shared readcode lists
    Public Const Scripts As String = "'0208%'"
    ''' <summary>
    ''' Maps read codes to named groups, labels and flags. GetWhere(group) supplies the filter that
    ''' DoAudit and DebugPatient pass to DataTable.Select, and GetFlag(code) returns the flag set in
    ''' the constructor.
    ''' </summary>
    Protected ReadCodes As New readCodeList

#End Region

#Region "Variables"

    ''' <summary>
    ''' Collects summary lines, criteria counts, money lines and icon legends during DoAudit.
    ''' renderOutput hands them to the tab.
    ''' </summary>
    Dim output As New outputDisplay

    'Tab to display all information on
    Dim Tab As ServiceTab

    'Report Buttons
    Dim WithEvents btnPayment As New Button
    Dim WithEvents btnFails As New Button
    Dim WithEvents btnRegister As New Button
    ''' <summary>
    ''' Stores each included patient node and returns an id, which DoAudit saves in the row's NodeID
    ''' column. The grouping routines use that id to fetch the same node again each time the tree is
    ''' rebuilt.
    ''' </summary>
    Dim nodes As New ServiceNodes

    'Nodes group buttons
    Dim WithEvents radioBtnByPass As New RadioButton
    Dim WithEvents radioBtnFullList As New RadioButton

    'Main data storage
    Protected MainDataSet As DataSet
    Protected AuditTable As DataTable

    'error menu for showing or hiding error trapping
    Dim errorMenu As ToolStripMenuItem

#End Region

#Region "Report Menu Items"

    Dim WithEvents menuFails As New ToolStripMenuItem("Fails")
    Dim WithEvents menuPayment As New ToolStripMenuItem("Payment")
    Dim WithEvents menuRegister As New ToolStripMenuItem("Register")
    Dim menuReports As New ToolStripMenuItem("Anti-Coagulation", Nothing, menuRegister, menuPayment, menuFails)

#End Region

#Region "Debug variable"

    'debug criteria
    Dim antiCoagDebug As New ServiceDebug("AntiCoag")

#End Region

#Region "Depreciated variables"

    ''' <summary>
    ''' Starts True and is cleared only when FillPatients returns at least one row. It therefore
    ''' stays True before any audit has run.
    ''' </summary>
    Dim a_noPatients As Boolean = True

#End Region

#Region "Public Properties"

    Public ReadOnly Property NoPatients() As Boolean
        Get
            Return a_noPatients
        End Get
    End Property

    Public ReadOnly Property getTab() As TabPage
        Get
            'Returns the main tab for this audit
            Return Tab.GetTab
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Passes the collected output to the tab; it has content only after DoAudit has added its
    ''' lines.
    ''' </summary>
    Public Sub renderOutput()
        output.render(Tab)
    End Sub


#Region "New"

    ''' <summary>
    ''' Keeps a reference to the shared source data set and a schema-only copy of destTable. It then
    ''' registers the read-code groups and creates the tab's report and grouping buttons. The error
    ''' menu item is kept so that createNodes can read its Checked state later.
    ''' </summary>
    Public Sub New(ByRef source As DataSet, ByRef destTable As DataTable, ByVal treeimages As System.Windows.Forms.ImageList, ByVal errors As ToolStripMenuItem)

        ' DataTable.Clone copies columns and constraints but no rows. FillPatients therefore
        ' writes into a table of this class's own, and destTable stays unchanged.
        AuditTable = destTable.Clone

        'Create tab
        Tab = New ServiceTab("Anti-Coagulation", treeimages)

        ' Kept by reference. DoAudit and DebugPatient read its ReadCodes and Scripts tables and
        ' pass it on to the SVToolMain calls for fails, export and financial entries.
        MainDataSet = source
        errorMenu = errors

#Region "Create read code list"

        ' The trigger code is also the service start code below. The same code both brings a
        ' patient into the audit and counts as a start in the service-period scan.
        ReadCodes.AddTrigger("9k2..")
        ' Flag 1 marks a start and flag 2 a stop. DoAudit tests only for 1, so any other flag in
        ' the "service" group is handled as a stop.
        ReadCodes.Add("service", "start", 1, "9k2..")
        ReadCodes.Add("service", "stop", 2, "9k20.")
        ReadCodes.Add("Started", "", 0, "66Q6.")          'Started warfarin treatment
        ReadCodes.Add("Stopped", "", 0, "66Q5.")          'Stopped warfarin treatment

        ' Only the flag matters to DoAudit: flag 1 pays the full-care amount, and any other care
        ' code pays the shared-care amount.
        ReadCodes.Add("Care", "Primary Care", 1, "66P7.") 'Locus of Care - Primary
        ReadCodes.Add("Care", "Shared Care", 0, "66P8.") 'Locus of Care - Shared

        ReadCodes.Add("TargetINR", "", 0, "66Q7.")    'Target INR
        ReadCodes.Add("Duration", "", 0, "66QZ.")     'Duartion of anticoag treatment
        ' Several codes can share one label. DoDateAudit is called with includeReadcode True for
        ' this group, so the passing code is shown in the node and stored in DiagnosisReadCode.
        ReadCodes.Add("Diagnosis", "prosthetic mitral valve", 0, "79102", "79103")
        ReadCodes.Add("Diagnosis", "prosthetic aortic valve", 0, "79112", "79113")
        ReadCodes.Add("Diagnosis", "prosthetic tricuspid valve", 0, "79122", "79123")
        ReadCodes.Add("Diagnosis", "prosthetic pulmonary valve", 0, "79132", "79133")
        ReadCodes.Add("Diagnosis", "Replacement heart valve", 0, "79142", "79143")
        ReadCodes.Add("Diagnosis", "External resuscitation", 0, "7L1H.")
        ReadCodes.Add("Diagnosis", "External cardioversion", 0, "7L1H1")
        ReadCodes.Add("Diagnosis", "Other reason", 0, "8BG7.")
        ReadCodes.Add("Diagnosis", "Thrombophilia", 0, "D30A.")
        ReadCodes.Add("Diagnosis", "Coagulation defect", 0, "D30z.")
        ReadCodes.Add("Diagnosis", "Retinal vascular occlusion", 0, "F423.")
        ReadCodes.Add("Diagnosis", "Mitral valve diseases", 0, "G11..")
        ReadCodes.Add("Diagnosis", "Mitral stenosis", 0, "G110.")
        ReadCodes.Add("Diagnosis", "Coronary artery operations NOS", 0, "792z.")
        ReadCodes.Add("Diagnosis", "Rheumatic aortic valve disease", 0, "G12..")
        ReadCodes.Add("Diagnosis", "Rheumatic aortic stenosis", 0, "G120.")
        ReadCodes.Add("Diagnosis", "Mural thrombosis", 0, "G30A.")
        ReadCodes.Add("Diagnosis", "Pulmonary embolism", 0, "G401.")
        ReadCodes.Add("Diagnosis", "post op PE", 0, "G4010")
        ReadCodes.Add("Diagnosis", "Valvular heart disease", 0, "G54z5")
        ReadCodes.Add("Diagnosis", "Cardiomyopathy", 0, "G55z.", "G55..")
        ReadCodes.Add("Diagnosis", "Atrial fibrillation and flutter", 0, "G573.", "G573z")
        ReadCodes.Add("Diagnosis", "Atrial fibrillation", 0, "G5730")
        ReadCodes.Add("Diagnosis", "Atrial flutter", 0, "G5731")
        ReadCodes.Add("Diagnosis", "Deep vein thromb lower limb", 0, "G801.", "G801D")
        ReadCodes.Add("Diagnosis", "Embolus/thrombosis NOS", 0, "G82z.")
        ReadCodes.Add("Diagnosis", "DVT antenatal", 0, "L41..", "L413.")
        ReadCodes.Add("Diagnosis", "DVT postnatal", 0, "L414.")
        ReadCodes.Add("Diagnosis", "Antiphospholipid syndrome", 0, "N006.")
        ReadCodes.Add("Diagnosis", "post op DVT", 0, "SP122")
        ReadCodes.Add("Diagnosis", "prosthetic heart valve", 0, "ZV45H")
        ReadCodes.Add("Diagnosis", "Nephrotic syndrome", 0, "K01%")
        ReadCodes.Add("Diagnosis", "Paroxysmal atrial fibrillation", 0, "G5732")
        ReadCodes.Add("TherapyRec", "", 0, "67P3.")        'Anticoagulant treatment offered

        'domiciliary visits
        ReadCodes.Add("Domiciliary", "", 0, "8HLT.")

#End Region

        'Create buttons
        btnPayment.Text = "Payment"
        btnFails.Text = "Fails"
        btnRegister.Text = "Register"
        ' Each report button shares its handler with the matching menu item, as the Handles
        ' clauses of the report routines declare.
        Tab.AddReportButtons(btnPayment, btnFails, btnRegister)

        radioBtnByPass.Text = "Pass/Fail"
        ' Pass/Fail is the default grouping. Setting Checked here raises CheckedChanged, whose
        ' handler calls createNodes, but that does nothing because AuditState is still False.
        radioBtnByPass.Checked = True
        radioBtnFullList.Text = "Full A-Z List"

        Tab.AddGroupButtons(radioBtnByPass, radioBtnFullList)
    End Sub

#End Region

#Region "Add Audit Menu Items"

    'adds the report menu items to the main report menu on the mdiContainer
    Public Sub AddReportMenu(ByVal reportsMenu As ToolStripMenuItem)
        ' The Contains check stops repeated calls from adding the Anti-Coagulation menu to the
        ' same parent twice.
        If Not reportsMenu.DropDownItems.Contains(menuReports) Then
            reportsMenu.DropDownItems.Add(menuReports)
        End If
    End Sub

#End Region

#Region "Get Properties"

    Public ReadOnly Property GetTriggers() As String()
        Get
            'returns a list of read codes linked with the main service
            Return ReadCodes.GetTriggers(0)
        End Get
    End Property

    Public ReadOnly Property GetReadCodes() As String()
        Get
            'returns a list of read codes linked with the main service
            Return ReadCodes.GetReadCodes
        End Get
    End Property

    Public ReadOnly Property AuditCompleted() As Boolean
        Get
            Return AuditState
        End Get
    End Property

    ''' <summary>
    ''' Counts only passing patients with a locus of care recorded. Passing patients without one are
    ''' counted in NoCarePass instead.
    ''' </summary>
    Public ReadOnly Property Claims() As Integer
        Get
            'returns the total count of passed patients
            Return counts.GetCount("Passed")
        End Get
    End Property

    Public ReadOnly Property Fails() As Integer
        Get
            'returns the total count of failed patients
            Return counts.GetCount("Failed")
        End Get
    End Property

    Public ReadOnly Property NoCarePass() As Integer
        Get
            'returns the total count of passed patients with no locus of care recorded
            Return counts.GetCount("NoCare Pass")
        End Get
    End Property

    Public ReadOnly Property NoCareFail() As Integer
        Get
            'returns the total count of failed patients with no locus of care recorded
            Return counts.GetCount("NoCare Fail")
        End Get
    End Property

    ''' <summary>
    ''' Sum over all included patients of the distinct visit entries found between each patient's
    ''' counting start and SVToolMain.AuditEnd.
    ''' </summary>
    Public ReadOnly Property DomicillaryVisits() As Integer
        Get
            Return counts.GetCount("TotalDomic")
        End Get
    End Property

#End Region

#Region "Toggle Errors"

    ''' <summary>
    ''' Adds or removes the error groups on the tab when error display is toggled, but only after
    ''' DoAudit has run. A group with no child nodes is never added or removed.
    ''' </summary>
    Public Sub ToggleErrors(ByVal state As Boolean)
        If AuditState Then
            If state Then
                If TriggerErrors.Nodes.Count > 0 Then
                    TriggerErrors.Collapse()
                    Tab.addNode(TriggerErrors)
                End If
                If UnhandledErrors.Nodes.Count > 0 Then
                    UnhandledErrors.Collapse()
                    Tab.addNode(UnhandledErrors)
                End If
            Else
                If TriggerErrors.Nodes.Count > 0 Then Tab.removeNode(TriggerErrors)
                If UnhandledErrors.Nodes.Count > 0 Then Tab.removeNode(UnhandledErrors)
            End If
        End If
    End Sub

#End Region

#Region "Audit"

    ''' <summary>
    ''' Returns the count stored under "passed". For each row that FillPatients puts in AuditTable,
    ''' it finds the service period, decides inclusion and payment level, tests six criteria, writes
    ''' the results into the row and builds a tree node. A patient passes only when all six criteria
    ''' pass. Progress goes to worker from 0 to 100. The summary, criteria and money lines are added
    ''' to output after every row has been handled.
    ''' </summary>
    Public Overridable Function DoAudit(ByVal worker As System.ComponentModel.BackgroundWorker) As Integer
        'Performs the audit

        'create start time
        Dim startTime As Date = Now

        ' paymentTotal sums the payments of passing patients and potentialTotal the payments of
        ' failing ones. budget is read from SVToolMain.ServiceControls just below.
        Dim budget As Decimal = 0
        Dim paymentTotal As Decimal = 0
        Dim potentialTotal As Decimal = 0
        Dim EndDate As Date

        'get budget
        budget = SVToolMain.ServiceControls.getBudget("AntiCoag")

        'Get list of patients who have a trigger read code recorded against them and counts of each criteria
        'fill main table
        'This method will also break down any duplicate entries so that they can be audited separately
        'Any issues with the duplicate patients will also be added to the errors node
        SVToolMain.FillPatients(AuditTable, ReadCodes.GetTriggerWhere, MainDataSet, worker, False, TriggerErrors, "", False)

        ' With zero rows everything down to the status message is skipped and the counts stay at
        ' zero. The TreeStopped text, the financial entry and AuditState are still set afterwards.
        If AuditTable.Rows.Count > 0 Then
            'if there are patients to audit then split the time between patients
            Dim split As Decimal = 100 / AuditTable.Rows.Count
            ' Each patient advances progress by split. For example, 4 rows give a split of 25, so
            ' progress reads 25, 50, 75 and 100; the Decimal is converted to Integer on the
            ' ReportProgress call.
            Dim current As Decimal = 0
            worker.ReportProgress(0)
            SVToolMain.SetStatusText("Anti-Coagulation: Beginning Audit")
            ' Cleared here, so NoPatients reports False once any patient has been found.
            a_noPatients = False

            'go through each patient

            For Each p As DataRow In AuditTable.Rows
                ' Any exception for a patient is caught below. The bad row is logged under
                ' UnhandledErrors and the loop moves on to the next patient.
                Try

                    Dim passCounter As Integer = 0

                    'Get name and dob
                    Dim surname As String = StrConv(CStr(p.Item("Surname")), VbStrConv.ProperCase)
                    Dim firstname As String = StrConv(CStr(p.Item("Forename")), VbStrConv.ProperCase)
                    Dim dob As DateTime = CDate(p.Item("DateOfBirth"))
                    Dim CHINumber As String = ""
                    ' CHINumber may be null. Surname, forename and date of birth are converted
                    ' without a null check, so a null in any of them raises an exception that the
                    ' Catch block handles.
                    If Not IsDBNull(p.Item("CHINumber")) Then CHINumber = p.Item("CHINumber")

                    ' InitialDate starts at the trigger row's own date with the time removed. The
                    ' service scan below can only move it earlier.
                    Dim BaseDate As DateTime = p.Item("StartDate")      'the start date of the enhanced service 
                    Dim InitialDate As Date = BaseDate.Date             'the eariliset start date
                    Dim ReadCode As String = p.Item("Readcode")

                    Dim patientKey As String = p.Item("PatientKey")

                    Dim failTooltip As String = ""

                    Dim payment As Double = 0           'payment for this patient
                    Dim careRecorded As Boolean = False 'true if a locus of care applies to the patient
                    Dim onRegister As Boolean           'true if register read code is found
                    Dim passed As Boolean = False       'if patient has passed on all critera

                    ' New Date is Date.MinValue, the same value as Nothing for a Date. If a
                    ' patient has no warfarin start on or before AuditEnd, the criteria that
                    ' receive this date get no lower bound in DoDateAudit.
                    Dim FoundStartDate As New Date

                    SVToolMain.SetStatusText("Anti-Coagulation: Auditing " & surname & ", " & firstname)

                    'patient node
                    Dim PatientNode As New TreeNode
                    Dim nodeInfo As New TreeInfo(surname, firstname, dob, CHINumber, patientKey, "Anti-Coagulation")

                    ' The TreeInfo tag carries the patient details and flags such as AllowDebug
                    ' and AllowForceClaim for whatever reads the node later. ToolTipText is filled
                    ' in only when the patient fails.
                    PatientNode.Tag = nodeInfo

                    nodeInfo.IsMainNode = True

                    nodeInfo.AllowDebug = True

                    'node tooltip, easer to set here
                    nodeInfo.ToolTipTitle = surname & ", " & firstname

                    ' Inclusion depends only on the service period worked out below. A patient
                    ' whose service ended before SVToolMain.startOfYear goes to TreeStopped and is
                    ' not checked against any criterion.
                    Dim included As Boolean = True

                    'Build reader code list for this patient
                    Dim CurrentPatientReadcodes As DataTable = MainDataSet.Tables("ReadCodes").Clone
                    ' Copies this patient's read-code rows into a small table with the same
                    ' columns, so every later Select runs against this patient only.
                    For Each r As DataRow In MainDataSet.Tables("ReadCodes").Select("patientkey = '" & patientKey & "'")
                        CurrentPatientReadcodes.ImportRow(r)
                    Next

                    'get readcodes relating to the enhanced service
                    Dim nodeReadcodes As DataRow() = CurrentPatientReadcodes.Select(ReadCodes.GetWhere("service"), "StartDate DESC, ReadCode")


                    ' Nothing for a DateTime is DateTime.MinValue. serviceEndDate keeps that value
                    ' when no stop code later than the start is found.
                    Dim serviceEndDate As DateTime = Nothing
                    Dim serviceEndReadcode As String = ""
                    onRegister = True

                    ' Rows run newest first. A start earlier than InitialDate pulls InitialDate
                    ' back, and a stop later than it records the end and takes the patient off the
                    ' register. The first stop on or before InitialDate ends the scan. Example:
                    ' trigger on day 20, with rows for a stop on day 40, a start on day 5, a stop
                    ' on day 3 and a start on day 1. Day 40 sets the end, day 5 moves InitialDate
                    ' to 5, day 3 is not after 5 so the scan stops, and day 1 is never read.
                    For Each r As DataRow In nodeReadcodes

                        Dim currentDate As DateTime = r.Item("StartDate")
                        Dim ServiceDate As Date = currentDate.Date

                        Select Case ReadCodes.GetFlag(r("ReadCode"))

                            Case 1  'start readcode - keep the earliest start date
                                If ServiceDate < InitialDate Then
                                    InitialDate = ServiceDate
                                End If
                            Case Else  'stop readcode
                                If ServiceDate > InitialDate Then
                                    serviceEndDate = ServiceDate
                                    serviceEndReadcode = r.Item("ReadCode")
                                    onRegister = False
                                Else
                                    Exit For
                                End If
                        End Select
                    Next

                    ' With no qualifying stop, the patient counts as on the register and EndDate
                    ' is the audit end. Otherwise a grey end-of-service node is added and EndDate
                    ' is the stop date.
                    If onRegister Then
                        'if the state of onRegister has been left true then the enhanced service is current
                        EndDate = SVToolMain.AuditEnd
                        counts.Incriment("onRegister")
                    Else
                        'if the state of onRegister has been set false then the enhance service has stopped
                        SVToolMain.addNode(PatientNode, SVToolMain.TreeIcon._00_GreyArrow, serviceEndDate.ToString("dd/MM/yyyy") & " Enhanced service complete", "Read code: " & serviceEndReadcode, "Enhanced Service Complete", Color.DarkGreen, Nothing)
                        ' An end date before SVToolMain.startOfYear excludes the patient. An end
                        ' inside the year keeps the patient in the audit, shown with the
                        ' stopped-service icons.
                        EndDate = serviceEndDate

                        'if enahcne service has stoped before the start of the year then exclude from audit
                        If serviceEndDate < SVToolMain.startOfYear Then included = False
                    End If

                    ' The node text uses InitialDate, the earliest start found, not the date on
                    ' the trigger row.
                    PatientNode.Text = nodeInfo.NodeText(InitialDate, "")

                    'add value so that patients not on the register can be excluded with the accompanying pointers as to when they left
                    p.Item("OnRegister") = onRegister
                    ' Both columns are written before the criteria run, so excluded rows carry
                    ' them too. The grouping routines select only rows where Included is True.
                    p.Item("Included") = included

                    If included Then

                        'Get locus of care
                        Dim CareString As String

                        ' Outside the "South East" CHP, every included patient is paid at the
                        ' full-care rate and counts as having care recorded. Only inside it does
                        ' the most recent care code decide. A patient there with no care code gets
                        ' "Not Registered" and a payment of zero.
                        If Not SVToolMain.CHP = "South East" Then
                            CareString = "Full Care by GP"
                            payment = PaymentFullCare
                            careRecorded = True
                        Else
                            nodeReadcodes = CurrentPatientReadcodes.Select(ReadCodes.GetWhere("Care"), "StartDate DESC")
                            If nodeReadcodes.Length > 0 Then
                                ' nodeReadcodes is sorted newest first, so element 0 is the latest
                                ' care code. Example: shared care recorded first and primary care
                                ' recorded later gives flag 1 and the full-care amount.
                                Select Case ReadCodes.GetFlag(nodeReadcodes(0).Item("Readcode"))

                                    Case 1  'primary care
                                        CareString = "Full Care by GP"
                                        payment = PaymentFullCare
                                        careRecorded = True

                                    Case Else
                                        CareString = "Shared Care by GP/Specialist"
                                        payment = PaymentSharedCare
                                        careRecorded = True
                                End Select

                                SVToolMain.addNode(PatientNode, SVToolMain.TreeIcon._00_GreyArrow, CareString, "Read code: " & nodeReadcodes(0).Item("ReadCode"), "Locus of care", Color.DarkGreen, Nothing)
                                PatientNode.Nodes(PatientNode.Nodes.Count - 1).BackColor = Color.Lavender

                            Else
                                ' "Not Registered" is the exact string that groupByPass and
                                ' groupByFullList test to place a patient in the no-care groups,
                                ' so all three must change together.
                                CareString = "Not Registered"
                                SVToolMain.addNode(PatientNode, SVToolMain.TreeIcon._00_GreyArrow, CareString, "Locus of care must be recorded to determine payment level", "Locus of care", Color.DarkGreen, Nothing)
                                PatientNode.Nodes(PatientNode.Nodes.Count - 1).BackColor = Color.Lavender
                                payment = 0
                            End If
                        End If

                        'add care string to table
                        p.Item("CarePlan") = CareString
                        ' CarePlan and Payment are written whether or not the patient later
                        ' passes. The AddToExport call further down is what records a claim.
                        p.Item("Payment") = payment

                        '1 - Warfarin treatment started

                        nodeReadcodes = CurrentPatientReadcodes.Select(ReadCodes.GetWhere("Started"), "StartDate DESC")
                        ' Working newest first, the first start code on or before
                        ' SVToolMain.AuditEnd passes and sets FoundStartDate, and later-dated
                        ' entries are skipped. If every entry falls after the audit end, the
                        ' criterion fails and FoundStartDate stays at Date.MinValue.
                        If nodeReadcodes.Length > 0 Then
                            Dim passBool As Boolean = False
                            For Each r As DataRow In nodeReadcodes
                                Dim currentDate As DateTime = r.Item("StartDate")

                                Dim CurrentDateCompare As Date = currentDate.Date

                                If CurrentDateCompare <= SVToolMain.AuditEnd Then
                                    FoundStartDate = CurrentDateCompare
                                    SVToolMain.addNode(PatientNode, SVToolMain.TreeIcon._12_GreenTick, CurrentDateCompare.ToString("dd/MM/yyyy") & " - Warfarin Treatment Started", "Read code: " & r.Item("ReadCode"), "Warfarin treatment started", Color.DarkGreen, Nothing)
                                    p.Item("WarfarinStarted") = "Pass"
                                    counts.Incriment("PassHighRisk")
                                    passBool = True
                                    passCounter += 1
                                    Exit For
                                End If
                            Next
                            If Not passBool Then
                                SVToolMain.addNode(PatientNode, SVToolMain.TreeIcon._13_RedCross, "Warfarin treatment started - not recorded", "Must be recorded on date of or before commencing enhanced service", "Warfarin treatment started", Color.Red, Nothing)
                                p.Item("WarfarinStarted") = "Fail"
                            End If
                        Else
                            SVToolMain.addNode(PatientNode, SVToolMain.TreeIcon._13_RedCross, "Warfarin treatment started - not recorded", "Must be recorded once", "Warfarin treatment started", Color.Red, Nothing)
                            p.Item("WarfarinStarted") = "Fail"
                            included = False
                        End If

                        'Stopped Warfarin
                        nodeReadcodes = CurrentPatientReadcodes.Select(ReadCodes.GetWhere("Stopped"), "StartDate DESC")

                        ' Shown for information only. The most recent stop after FoundStartDate
                        ' gets a lavender node, but it changes neither passCounter nor the
                        ' register state.
                        If nodeReadcodes.Length > 0 Then

                            For Each r As DataRow In nodeReadcodes

                                Dim currentDate As DateTime = r.Item("StartDate")

                                Dim CurrentDateCompare As Date = currentDate.Date

                                If CurrentDateCompare > FoundStartDate Then

                                    Dim node As New TreeNode(CurrentDateCompare.ToString("dd/MM/yyyy") & " - Warfarin treatment stopped")
                                    node.BackColor = Color.Lavender
                                    PatientNode.Nodes.Add(node)
                                    Exit For
                                End If
                            Next
                        End If

                        '2. Prescription for warfarn in FY
                        'build script list
                        Dim CurrentPatientScripts As DataTable = MainDataSet.Tables("Scripts").Clone
                        ' Builds a per-patient copy from the Scripts table by PatientKey, in the
                        ' same way as the read codes.
                        For Each r As DataRow In MainDataSet.Tables("Scripts").Select("PatientKey = '" & patientKey & "'")
                            CurrentPatientScripts.ImportRow(r)
                        Next

                        'processes the scripts and creates the nodes
                        Dim AuditResult As result = DoScriptAudit(True, CurrentPatientScripts, PatientNode, "BNFCode Like '0208%'", "Warfarin", "A prescription for Warfarin required in the current financial year", SVToolMain.startOfYear, SVToolMain.AuditEnd, False, False)

                        ' The warfarin script must be issued between SVToolMain.startOfYear and
                        ' SVToolMain.AuditEnd inclusive. Each failing criterion adds a line to
                        ' failTooltip, writes Fail into its column, sends its failReason to
                        ' SVToolMain.addToFails and sets HasFails.
                        If AuditResult.pass Then
                            passCounter += 1
                            p.Item("WarfarinScript") = "Pass"                   'if the patient passes this section add pass to the table
                            counts.Incriment("PassScript")
                        Else
                            failTooltip &= vbNewLine & "     Warfarin script"    'add fail reason to variable 
                            p.Item("WarfarinScript") = "Fail"
                            SVToolMain.addToFails(MainDataSet, "Anti-Coagulation Monitoring", "Warfarin Script", AuditResult.failReason, p)
                            HasFails = True
                        End If

                        '3 Target INR

                        AuditResult = DoDateAudit(True, CurrentPatientReadcodes, PatientNode, ReadCodes.GetWhere("TargetINR"), "Target INR", "Must be recorded at least once since treatment started", False, FoundStartDate, SVToolMain.AuditEnd)

                        ' Target INR must fall between FoundStartDate and the audit end. When no
                        ' start was found, FoundStartDate is Date.MinValue, so any entry up to the
                        ' audit end counts.
                        If AuditResult.pass Then
                            passCounter += 1
                            p.Item("TargetINR") = "Pass"                    'if the patient passes this section add pass to the table
                            counts.Incriment("PassINR")
                        Else
                            failTooltip &= vbNewLine & "     Target INR"    'add fail reason to variable 
                            p.Item("TargetINR") = "Fail"
                            SVToolMain.addToFails(MainDataSet, "Anti-Coagulation Monitoring", "Target INR", AuditResult.failReason, p)
                            HasFails = True
                        End If

                        '4 Duration

                        AuditResult = DoDateAudit(True, CurrentPatientReadcodes, PatientNode, ReadCodes.GetWhere("Duration"), "Duration", "Must be recorded at least once since treatment started", False, FoundStartDate, SVToolMain.AuditEnd)

                        ' Uses the same window as Target INR, applied to the Duration group.
                        If AuditResult.pass Then
                            passCounter += 1
                            p.Item("Duration") = "Pass"                 'if the patient passes this section add pass to the table
                            counts.Incriment("PassDur")
                        Else
                            failTooltip &= vbNewLine & "     Duration"    'add fail reason to variable 
                            p.Item("Duration") = "Fail"
                            SVToolMain.addToFails(MainDataSet, "Anti-Coagulation Monitoring", "Duration", AuditResult.failReason, p)
                            HasFails = True
                        End If

                        '5 Diagnosis

                        AuditResult = DoDateAudit(True, CurrentPatientReadcodes, PatientNode, ReadCodes.GetWhere("Diagnosis"), "Diagnosis", "Must be recorded a least once", True, Nothing, SVToolMain.AuditEnd)

                        ' Nothing is passed as StartDate, so any diagnosis code up to the audit
                        ' end passes. includeReadcode True puts the code itself in the node text.
                        If AuditResult.pass Then
                            passCounter += 1
                            p.Item("Diagnosis") = "Pass"                 'if the patient passes this section add pass to the table
                            counts.Incriment("PassDiag")
                            ' AuditResult.ReadCode is the newest passing code. On a fail the
                            ' column is set to an empty string, so it holds a string either way.
                            p.Item("DiagnosisReadCode") = AuditResult.ReadCode   'add in read code used to pass this part of the audit
                        Else
                            failTooltip &= vbNewLine & "     Diagnosis" 'add fail reason to variable 
                            p.Item("Diagnosis") = "Fail"
                            SVToolMain.addToFails(MainDataSet, "Anti-Coagulation Monitoring", "Diagnosis", AuditResult.failReason, p)
                            HasFails = True
                            p.Item("DiagnosisReadCode") = ""
                        End If

                        '6 Therapy rec

                        AuditResult = DoDateAudit(True, CurrentPatientReadcodes, PatientNode, ReadCodes.GetWhere("TherapyRec"), "Anticoag therapy discussed", "Must be recorded at least once since treatment started", False, FoundStartDate, SVToolMain.AuditEnd)

                        ' The last of the six criteria, checked over the same window as Target
                        ' INR. These six checks are the only places where passCounter grows.
                        If AuditResult.pass Then
                            passCounter += 1
                            p.Item("TherapyRec") = "Pass"              'if the patient passes this section add pass to the table
                            counts.Incriment("PassRec")
                        Else
                            failTooltip &= vbNewLine & "     Anticoag therapy discussed" 'add fail reason to variable 
                            p.Item("TherapyRec") = "Fail"
                            SVToolMain.addToFails(MainDataSet, "Anti-Coagulation Monitoring", "Anticoag therapy discussed", AuditResult.failReason, p)
                            HasFails = True
                        End If

                        'Domiciliary visits section

                        'domiciliary visit counting variables
                        Dim DomicillaryStartDate As Date

                        ' Visits are counted from the later of InitialDate and
                        ' SVToolMain.startOfYear. A service that started before the year counts
                        ' from startOfYear, and one that started mid-year counts from its own
                        ' start.
                        If InitialDate < SVToolMain.startOfYear Then
                            DomicillaryStartDate = SVToolMain.startOfYear
                        Else
                            DomicillaryStartDate = InitialDate
                        End If

                        ' previousDomic set to Nothing holds Date.MinValue, so the first visit in
                        ' range is always taken.
                        Dim DomicilaryCount As Integer = 0
                        Dim previousDomic As Date = Nothing

                        Dim domiciliaryNode As New TreeNode("Domiciliary Visits")

                        nodeReadcodes = CurrentPatientReadcodes.Select(ReadCodes.GetWhere("Domiciliary"), "StartDate DESC")

                        'check for visits between start and end date
                        For Each r As DataRow In nodeReadcodes
                            Dim currentDate As DateTime = r.Item("StartDate")

                            ' The comparisons use the full DateTime value. Rows are newest first,
                            ' and an entry is skipped only when it equals the entry counted just
                            ' before it. Example: entries on days 9, 9 and 4 with identical values
                            ' count as two visits; two entries on one day with different times
                            ' would count as two.
                            If currentDate >= DomicillaryStartDate And currentDate <= SVToolMain.AuditEnd Then
                                'check that this isn;t the same visit entered twice
                                If previousDomic = Nothing Then
                                    'if it is the first domicillary we've looped through then add it
                                    SVToolMain.addNode(domiciliaryNode, SVToolMain.TreeIcon._12_GreenTick, currentDate.ToString("dd/MM/yyyy") & " - Phlebotomy Domiciliary Visit Done", "", "", Color.DarkGreen, Nothing)
                                    previousDomic = currentDate
                                    counts.Incriment("TotalDomic")
                                    DomicilaryCount += 1
                                Else
                                    If currentDate <> previousDomic Then
                                        SVToolMain.addNode(domiciliaryNode, SVToolMain.TreeIcon._12_GreenTick, currentDate.ToString("dd/MM/yyyy") & " - Phlebotomy Domiciliary Visit Done", "", "", Color.DarkGreen, Nothing)
                                        previousDomic = currentDate
                                        counts.Incriment("TotalDomic")
                                        DomicilaryCount += 1
                                    End If
                                End If
                            End If
                        Next

                        ' Visits are counted and the node is built whether the patient passes or
                        ' fails. The node is attached only when at least one visit was found.
                        p.Item("DomiciliaryVisits") = DomicilaryCount

                        If domiciliaryNode.Nodes.Count > 0 Then PatientNode.Nodes.Add(domiciliaryNode)

                        ' Points holds how many of the six criteria passed, from 0 to 6.
                        p.Item("Points") = passCounter

                        ' Only a full score of 6 pays. Example: a patient with 5 points at the
                        ' full-care rate adds that amount to potentialTotal rather than
                        ' paymentTotal, and no export row is made.
                        If passCounter = 6 Then
                            'Is pass
                            'add the patient to the payment list
                            SVToolMain.AddToExport(MainDataSet, p, ServiceName, ServiceCode, InitialDate, payment, 0, 0)
                            paymentTotal += payment
                            passed = True
                            ' Four icon combinations cover open or stopped service by pass or
                            ' fail. The legend added at the end of DoAudit lists the same four.
                            If onRegister Then
                                'on the register and passing
                                PatientNode.ImageIndex = SVToolMain.TreeIcon._16_OpenPass
                                PatientNode.SelectedImageIndex = SVToolMain.TreeIcon._16_OpenPass
                            Else
                                'off the register and passing
                                PatientNode.ImageIndex = SVToolMain.TreeIcon._20_StoppedPassed
                                PatientNode.SelectedImageIndex = SVToolMain.TreeIcon._20_StoppedPassed
                            End If
                        Else
                            'is a fail
                            passed = False
                            ' The tooltip lists each failed criterion on its own indented line, as
                            ' failTooltip collected them during the checks.
                            nodeInfo.ToolTipText = "Failing on:" & failTooltip
                            'add patient to the potential total
                            potentialTotal += payment
                            If onRegister Then
                                'onthe register but failing
                                PatientNode.ImageIndex = SVToolMain.TreeIcon._15_OpenFail
                                PatientNode.SelectedImageIndex = SVToolMain.TreeIcon._15_OpenFail
                            Else
                                'off the register and failing
                                PatientNode.ImageIndex = SVToolMain.TreeIcon._19_StoppedFailed
                                PatientNode.SelectedImageIndex = SVToolMain.TreeIcon._19_StoppedFailed
                            End If
                        End If

                        p.Item("Pass") = passed
                        PatientNode.ForeColor = Color.BlueViolet

                        'compile counts of stats
                        If careRecorded Then
                            ' A patient with a care code counts under Passed or Failed, and one
                            ' without under the no-care tallies. AllowForceClaim is set for every
                            ' failing patient and for every no-care patient, whether passed or
                            ' not.
                            If passed Then

                                counts.Incriment("Passed")

                            Else

                                counts.Incriment("Failed")
                                nodeInfo.AllowForceClaim = True

                            End If
                        Else
                            nodeInfo.AllowForceClaim = True
                            If passed = True Then
                                counts.Incriment("noCare Pass")
                            Else
                                counts.Incriment("noCare Fail")
                            End If
                        End If

                        ' The node is stored, not added to the tab. createNodes places it under a
                        ' group later, using the NodeID saved here.
                        p.Item("NodeID") = nodes.addNode(PatientNode)

                    Else

                        'add node to exclusions set
                        PatientNode.ForeColor = Color.DarkGray
                        ' Excluded patients are kept in TreeStopped with no criteria checked.
                        ' Their row keeps Included False, so the grouping routines skip it.
                        TreeStopped.Nodes.Add(PatientNode)
                        counts.Incriment("Stopped")

                    End If

                Catch ex As Exception

                    ' Fallback text covers fields that are null or, for date of birth, not a date,
                    ' so the error node can still be built from a bad row.
                    Dim excName As String = "<invalid surname>"
                    Dim excForename As String = "<invalid forename>"
                    Dim excDOB As String = "<invalid date of birth>"
                    Dim excCHI As String = "<invalid CHInumber>"

                    If Not IsDBNull(p.Item("Surname")) Then excName = p.Item("Surname")
                    If Not IsDBNull(p.Item("Forename")) Then excForename = p.Item("Forename")
                    If Not IsDBNull(p.Item("DateOfBirth")) Then
                        If IsDate(p.Item("DateOfBirth")) Then
                            Dim tempBD As DateTime = p.Item("DateOfBirth")
                            excDOB = tempBD.ToString("dd/MM/yyyy")
                        End If
                    End If
                    If Not IsDBNull(p.Item("CHINumber")) Then excCHI = p.Item("CHINumber")

                    Dim CurrentPatientNode As New TreeNode
                    CurrentPatientNode.Text = excName & "; " & excForename & "; DOB: " & excDOB & "; CHI: " & excCHI
                    CurrentPatientNode.Tag = TreeInfo.ToolTipOnly(ex.Message, "")
                    UnhandledErrors.Nodes.Add(CurrentPatientNode)

                    ' Setting Enabled to False keeps the row out of both grouping routines, which
                    ' select only rows where Enabled is True. Any columns written before the
                    ' exception keep their values.
                    p.Item("Enabled") = False
                End Try

                ' Runs for failed rows too, so progress still reaches the last step.
                current = current + split
                worker.ReportProgress(current)
            Next
            worker.ReportProgress(100)

            SVToolMain.SetStatusText("Anti-Coagulation: Audit complete!")

            'Add summary items

            Dim totalChecks As Integer = counts.GetCount("Passed") + counts.GetCount("Failed") + counts.GetCount("noCare pass") + counts.GetCount("noCare fail")

            'add output
            output.AddSummary("Patients who meet the payment criteria", counts.GetCount("passed") + counts.GetCount("noCare pass"))
            output.AddSummary("Patients who are eligible but do NOT meet the payment criteria", counts.GetCount("Failed") + counts.GetCount("nocare fail"), True)

            ' The no-care and register lines appear only for the "South East" and "Test" CHP
            ' values.
            If SVToolMain.CHP = "South East" Or SVToolMain.CHP = "Test" Then
                output.AddSummary("Number of patients with no locus of care recorded", counts.GetCount("noCare pass") + counts.GetCount("noCare fail"), "Patients are not eligible for payment unless locus of care is recorded", True)
                output.AddSummary("Number of patients currently on the register", counts.GetCount("onRegister"))
            End If

            output.AddSummary("Total Domiciliary Visits", counts.GetCount("TotalDomic"))

            ' totalChecks adds the four pass and fail tallies, and each criterion's fail figure is
            ' totalChecks minus its passes. Example: 20 patients tallied with 17 PassINR shows 3
            ' failing Target INR. Excluded patients are not part of totalChecks.
            output.AddCriteria("Warfarin treatment", counts.GetCount("PassHighRisk"), totalChecks - counts.GetCount("PassHighRisk"))
            output.AddCriteria("Prescription for Warfarin", counts.GetCount("PassScript"), totalChecks - counts.GetCount("PassScript"))
            output.AddCriteria("Target INR", counts.GetCount("PassINR"), totalChecks - counts.GetCount("PassINR"))
            output.AddCriteria("Duration", counts.GetCount("PassDur"), totalChecks - counts.GetCount("PassDur"))
            output.AddCriteria("Diagnosis", counts.GetCount("PassDiag"), totalChecks - counts.GetCount("PassDiag"))
            output.AddCriteria("Anticoag therapy discussed", counts.GetCount("PassRec"), totalChecks - counts.GetCount("PassRec"))


            ' paymentTotal covers patients who met all six criteria. potentialTotal covers the
            ' payment levels of those who missed any, which is zero for patients with no care
            ' code.
            output.AddMoney("Total income currently available for this year", paymentTotal)
            output.AddMoney("Possible additional unearned income if failing patients pass", potentialTotal, True)
            output.AddMoney("Budget", True)
            output.AddMoney("Annual Budget", budget)

            ' The budget comparison is added only when getBudget returned a non-zero budget.
            If budget <> 0 Then output.AddAnnualBudget(paymentTotal, budget)


            'add icons
            output.AddIcon("Patient Icons")
            output.AddIcon(SVToolMain.TreeIcon._15_OpenFail, "Failed", "")
            output.AddIcon(SVToolMain.TreeIcon._16_OpenPass, "Passed", "")
            output.AddIcon(SVToolMain.TreeIcon._19_StoppedFailed, "Failed and Enhanced Service Complete", "")
            output.AddIcon(SVToolMain.TreeIcon._20_StoppedPassed, "Passed and Enhanced Service Complete", "")


            output.AddIcon("Criteria Icons")
            output.AddIcon(SVToolMain.TreeIcon._12_GreenTick, "Passed", "")
            output.AddIcon(SVToolMain.TreeIcon._13_RedCross, "Failed", "")

        Else
            'no claimable patients
            worker.ReportProgress(0)
            SVToolMain.SetStatusText("Anti-Coagulation: Audit skipped - no patients found")
        End If

        ' Set after the loop whether or not any patients were found. createNodes shows the node
        ' only when it has children.
        TreeStopped.Text = "Exclusions - Enhanced service complete before " & SVToolMain.startOfYear.ToString("dd/MM/yyyy")

        ' The financial entry is written in both cases, with zero counts and totals when there
        ' were no patients.
        SVToolMain.AddToFinancial(MainDataSet, "Anti-Coagulation", counts.GetCount("passed"), budget, paymentTotal)

        ' Set after the rows, counts, nodes and output are complete, so ToggleErrors and
        ' createNodes never act on a half-built audit.
        AuditState = True

        Return counts.GetCount("passed")
    End Function

#End Region

#Region "Create debug"

    ''' <summary>
    ''' Rebuilds the audit for one patient key into antiCoagDebug, with one pass for each AuditTable
    ''' row that has that key, then writes the result into debugTable. Unlike DoAudit, it records
    ''' every relevant entry with a note instead of stopping at the first. It changes no counts,
    ''' totals, tree nodes or row columns.
    ''' </summary>
    Public Sub DebugPatient(ByVal PatientKey As String, ByVal debugTable As DataTable)
        'finds patient to debug
        Dim currentPatientRows() As DataRow = AuditTable.Select("PatientKey = '" & PatientKey & "'")
        Dim CurrentPatientReadcodes As DataTable
        Dim CurrentPatientScripts As DataTable

        'declare start variables
        Dim EndDate As Date
        Dim BaseDate As DateTime          'the start date of the enhanced service 
        Dim InitialDate As Date             'the eariliset start date
        Dim ReadCode As String

        ' An unknown key matches no rows, so nothing is added to antiCoagDebug and fillTable is
        ' not called.
        If currentPatientRows.Length > 0 Then

            For Each r As DataRow In currentPatientRows

                BaseDate = r.Item("StartDate")   'the start date of the enhanced service 
                InitialDate = BaseDate.Date             'the eariliset start date
                ReadCode = r.Item("Readcode")

                'flag to depict whether the readcode triggereing the service is still registered
                Dim included As Boolean
                Dim onRegister As Boolean

                Dim PatientNode As New TreeNode

                'flag to indicate service complete read code has been found
                Dim serviceComplete As Boolean = False

                included = True
                onRegister = False  'set to false


                'Build reader code list for this patient
                CurrentPatientReadcodes = MainDataSet.Tables("ReadCodes").Clone
                ' Rebuilt for each matching row, even though the key is the same each time.
                For Each i As DataRow In MainDataSet.Tables("ReadCodes").Select("patientkey = '" & PatientKey & "'")
                    CurrentPatientReadcodes.ImportRow(i)
                Next
                'Build script list for this patient
                CurrentPatientScripts = MainDataSet.Tables("Scripts").Clone
                For Each i As DataRow In MainDataSet.Tables("Scripts").Select("PatientKey = '" & PatientKey & "'")
                    CurrentPatientScripts.ImportRow(i)
                Next

                'get readcodes relating to the enhanced service
                Dim nodeReadcodes As DataRow() = CurrentPatientReadcodes.Select(ReadCodes.GetWhere("service"), "StartDate DESC, ReadCode")


                Dim serviceEndDate As DateTime = Nothing
                Dim serviceEndReadcode As String = ""
                ' serviceCurrent plays the role that onRegister plays in DoAudit. The scan that
                ' follows repeats DoAudit's service-period scan, so the two must change together.
                Dim serviceCurrent As Boolean = True

                For Each r1 As DataRow In nodeReadcodes

                    Dim currentDate As DateTime = r1.Item("StartDate")
                    Dim ServiceDate As Date = currentDate.Date

                    Select Case ReadCodes.GetFlag(r1.Item("ReadCode"))

                        Case 1  'start readcode - keep the earliest start date
                            If ServiceDate < InitialDate Then
                                InitialDate = ServiceDate
                            End If
                        Case Else  'stop readcode
                            If ServiceDate > InitialDate Then
                                serviceEndDate = ServiceDate
                                serviceEndReadcode = r1.Item("ReadCode")
                                serviceCurrent = False
                            Else
                                Exit For
                            End If
                    End Select
                Next

                ' Same exclusion test as DoAudit: a service end before SVToolMain.startOfYear
                ' leaves included False.
                If Not serviceCurrent Then
                    'if enahcne service has stoped before the start of the year then exclude from audit
                    If serviceEndDate < SVToolMain.startOfYear Then included = False
                End If

                ' An excluded patient is still listed, with its history, but gets no criteria.
                Dim p As ServiceDebug.DebugPatient = antiCoagDebug.addPatient(PatientKey, InitialDate, ReadCode, serviceEndDate, serviceEndReadcode)

                If included Then

                    If onRegister Then
                        EndDate = serviceEndDate
                    Else
                        EndDate = SVToolMain.AuditEnd
                    End If



                    'get all care types recorded and display them                 
                    If SVToolMain.CHP = "South East" Or SVToolMain.CHP = "Test" Then
                        'get a list of nodereadcodes related to locus of care and display them
                        nodeReadcodes = CurrentPatientReadcodes.Select(ReadCodes.GetWhere("Care"), "StartDate DESC")
                        ' Lists every care code newest first, with its value and source. The loop
                        ' sets no pass flag on this criterion.
                        Dim c As ServiceDebug.debugCriteria = p.newCriteria("Care Type", ReadCodes.GetWhere("Care"))
                        For Each r2 As DataRow In nodeReadcodes
                            c.addEvent(r2.Item("ReadCode"), CDate(r2.Item("StartDate")).Date, r2.Item("Value"), r2.Item("Source"), "")
                        Next
                    End If

                    '1. Warfarin treatment started

                    Dim c1 As ServiceDebug.debugCriteria = p.newCriteria("Payment Criteria 1: Warfarin Treatment Started", ReadCodes.GetWhere("Started"))

                    Dim FoundStartDate As New Date


                    nodeReadcodes = CurrentPatientReadcodes.Select(ReadCodes.GetWhere("Started"), "StartDate DESC")


                    'get records less or equal to audit end and mark it as pass
                    'display all subsequently recorded read code, even if recorded after the audit end date

                    If nodeReadcodes.Length > 0 Then
                        ' startFound lets only the newest start on or before SVToolMain.AuditEnd
                        ' pass and receive the note "Most recent entry". Every start entry is
                        ' still added as an event, including those after the audit end.
                        Dim startFound As Boolean = False
                        For Each r2 As DataRow In nodeReadcodes

                            Dim currentDate As DateTime = r2.Item("StartDate")

                            Dim CurrentDateCompare As Date = currentDate.Date
                            Dim note As String = ""
                            If CurrentDateCompare <= SVToolMain.AuditEnd And startFound = False Then
                                FoundStartDate = CurrentDateCompare
                                note = "Most recent entry"
                                startFound = True
                                c1.passed = True
                            End If

                            c1.addEvent(r2.Item("Readcode"), CurrentDateCompare, "", r2.Item("Source"), note)

                        Next
                    End If

                    '1. Warfarin treatment stopped - do not stop enhanced service

                    nodeReadcodes = CurrentPatientReadcodes.Select(ReadCodes.GetWhere("Stopped"), "StartDate ASC")
                    ' Sorted oldest first here, unlike DoAudit. The earliest stop after
                    ' FoundStartDate gets the main note, and any later stops are marked as
                    ' additional.
                    If nodeReadcodes.Length > 0 Then

                        Dim stoppedCriteria As ServiceDebug.debugCriteria = p.newCriteria("Warfarin Treatment Stopped", ReadCodes.GetWhere("Stopped"))
                        ' Starts as passed and is set False only when that first stop after
                        ' FoundStartDate falls before SVToolMain.startOfYear. Example: a stop
                        ' before the year and a later stop inside it shows the criterion as not
                        ' passed.
                        stoppedCriteria.passed = True
                        Dim passbool As Boolean = False

                        For Each r2 As DataRow In nodeReadcodes
                            Dim note As String = ""
                            Dim currentDate As DateTime = r2.Item("StartDate")

                            Dim CurrentDateCompare As Date = currentDate.Date

                            If CurrentDateCompare > FoundStartDate Then

                                If passbool Then
                                    note = "Additional warfarin treatment stopped recorded"
                                Else

                                    passbool = True
                                    If CurrentDateCompare >= SVToolMain.startOfYear Then
                                        note = "Current Warfarin treatment stop date"
                                    Else
                                        note = "Warfarin treatment stopped before financial year start"
                                        stoppedCriteria.passed = False
                                    End If

                                End If

                            End If
                            stoppedCriteria.addEvent(r2.Item("Readcode"), CurrentDateCompare, "", r2.Item("source"), note)
                        Next
                    End If

                    '2. Prescription for warfarn in FY
                    DebugScript(CurrentPatientScripts, p, "BNFCode Like '0208%'", "Payment Criteria 2: Warfarin Script", SVToolMain.startOfYear, EndDate)

                    '3. Target INR 
                    DebugDate(CurrentPatientReadcodes, p, ReadCodes.GetWhere("TargetINR"), "Payment Criteria 3: Target INR", FoundStartDate, EndDate)
                    '4. Duration
                    DebugDate(CurrentPatientReadcodes, p, ReadCodes.GetWhere("Duration"), "Payment Criteria 4: Duration", FoundStartDate, EndDate)
                    '5. Diagnosis
                    DebugDate(CurrentPatientReadcodes, p, ReadCodes.GetWhere("Diagnosis"), "Payment Criteria 5: Diagnosis", Nothing, SVToolMain.AuditEnd)
                    '6. Anticoag therapy discussed
                    DebugDate(CurrentPatientReadcodes, p, ReadCodes.GetWhere("TherapyRec"), "Payment Criteria 6: Anticoag therapy discussed", FoundStartDate, EndDate)
                End If
            Next

            'fill tables o new debug method
            antiCoagDebug.fillTable(PatientKey, debugTable, True)

        End If
    End Sub

#End Region

#Region "Audit functions"


    'NodeName is the ammended audit Results Node
    'Search expr must be ReadCodes list or Script list
    'Subject must be same as in the help file comments legislation
    Private Function DoDateAudit(ByVal nodestate As Boolean, ByVal Dtable As DataTable, ByVal NodeName As TreeNode, ByVal SearchExpr As String, ByVal Subject As String, ByVal failToolTip As String, ByVal includeReadcode As Boolean, ByVal StartDate As Date, ByVal EndDate As Date) As result

        ' A new result has pass False and null ReadCode and failReason, so any path that returns
        ' without setting them reports a fail.
        Dim AuditResult As New result

        'variable to set date to the start of the day
        Dim WorkingDate As Date

        'flag indicating if audit point has been met
        Dim flagFirst As Boolean = False

        'get all readcodes with that search expression
        Dim PatResults() As DataRow = Dtable.Select(SearchExpr, "StartDate DESC")
        Dim PatResultsLen As Integer = PatResults.Length

        Dim SubtitleString As String = ""

        If PatResultsLen > 0 Then
            Dim currentdate As DateTime
            Dim i As Integer

            ' Date Nothing equals Date.MinValue, so callers passing Nothing or an unset Date both
            ' take the branch with no lower bound. In that branch the newest entry on or before
            ' EndDate passes.
            If StartDate = Nothing Then
                For i = 0 To PatResultsLen - 1
                    currentdate = PatResults(i).Item("StartDate")
                    WorkingDate = currentdate.Date
                    ' Entries after EndDate are skipped and the loop moves on to an older one.
                    ' With includeReadcode, the code appears in the node text; otherwise it goes
                    ' in the tooltip.
                    If WorkingDate <= EndDate Then
                        If includeReadcode Then
                            SVToolMain.addNode(NodeName, SVToolMain.TreeIcon._12_GreenTick, WorkingDate.ToString("dd/MM/yyyy") & " - " & Subject & ": " & PatResults(i).Item("Readcode"), "", "", Color.DarkGreen, Nothing)
                        Else
                            SVToolMain.addNode(NodeName, SVToolMain.TreeIcon._12_GreenTick, WorkingDate.ToString("dd/MM/yyyy") & " - " & Subject, "Read code: " & PatResults(i).Item("Readcode"), Subject, Color.DarkGreen, Nothing)
                        End If

                        AuditResult.pass = True
                        AuditResult.ReadCode = PatResults(i).Item("ReadCode")
                        Exit For

                    ElseIf WorkingDate < StartDate Then
                        SVToolMain.addNode(NodeName, SVToolMain.TreeIcon._13_RedCross, Subject & " not recorded", "Last result on " & WorkingDate.ToString("dd/MM/yyyy") & vbNewLine & "Read code: " & PatResults(i).Item("ReadCode") & vbNewLine & failToolTip, Subject, Color.Red, Nothing)
                        Exit For
                    End If
                Next
            Else
                ' Working newest first, entries after EndDate are skipped and the first entry
                ' inside the window passes. The first entry before StartDate ends the search as a
                ' fail, since every row after it is older still. Example: a window of days 10 to
                ' 50 with entries on days 60 and 30 skips day 60 and passes on day 30. Entries on
                ' days 60 and 5 fail, with day 5 reported as the last result.
                For i = 0 To PatResultsLen - 1
                    currentdate = PatResults(i).Item("StartDate")
                    WorkingDate = currentdate.Date
                    If WorkingDate >= StartDate And WorkingDate <= EndDate Then
                        If includeReadcode Then
                            SVToolMain.addNode(NodeName, SVToolMain.TreeIcon._12_GreenTick, WorkingDate.ToString("dd/MM/yyyy") & " - " & Subject & ": " & PatResults(i).Item("Readcode"), "", "", Color.DarkGreen, Nothing)
                        Else
                            SVToolMain.addNode(NodeName, SVToolMain.TreeIcon._12_GreenTick, WorkingDate.ToString("dd/MM/yyyy") & " - " & Subject & " recorded", "Read code: " & PatResults(i).Item("Readcode"), Subject, Color.DarkGreen, Nothing)
                        End If
                        AuditResult.pass = True
                        AuditResult.ReadCode = PatResults(i).Item("ReadCode")
                        Exit For
                    ElseIf WorkingDate < StartDate Then
                        SVToolMain.addNode(NodeName, SVToolMain.TreeIcon._13_RedCross, Subject & " not recorded", "Last result on " & WorkingDate.ToString("dd/MM/yyyy") & "(Read code: " & PatResults(i).Item("Readcode") & ")" & vbNewLine & failToolTip, Subject, Color.Red, Nothing)
                        AuditResult.pass = False
                        AuditResult.failReason = "Last result on " & WorkingDate.ToString("dd/MM/yyyy") & ". " & failToolTip
                        Exit For
                    End If
                Next
            End If

        Else
            'no readcodes found at all
            SVToolMain.addNode(NodeName, SVToolMain.TreeIcon._13_RedCross, Subject & " not recorded", "No result recorded ever" & vbNewLine & failToolTip, Subject, Color.Red, Nothing)
            ' DoAudit passes failReason to SVToolMain.addToFails.
            AuditResult.pass = False
            AuditResult.failReason = "No result recorded ever. " & failToolTip
        End If

        Return AuditResult
    End Function

    'NodeName is the ammended audit Results Node
    'SearchExpr MUST be a scripts filter!
    'Subject must be same as in the help file comments legislation
    Private Function DoScriptAudit(ByVal NodeState As Boolean, ByVal Dtable As DataTable, ByVal NodeName As TreeNode, ByVal searchExpr As String, ByVal subject As String, ByVal FailTooltip As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal NoTextOnFail As Boolean, ByVal includeDrugName As Boolean) As result
        ' Scripts are sorted by DateIssued, newest first, and the first script issued between
        ' StartDate and EndDate inclusive passes. An older script does not stop the scan, but
        ' because the rows are newest first, nothing after it could fall inside the window.
        Dim AuditResult As New result

        Dim PatScripts() As DataRow = Dtable.Select(searchExpr, "DateIssued DESC")
        Dim scriptcount As Integer = PatScripts.Length
        If scriptcount > 0 Then
            Dim currentDate As DateTime
            Dim workingdate As Date
            For Each r As DataRow In PatScripts
                currentDate = r.Item("DateIssued")
                workingdate = currentDate.Date
                If workingdate >= StartDate And workingdate <= EndDate Then
                    ' NodeState False suppresses every node. includeDrugName shows the drug name
                    ' with a grey arrow instead of a green tick.
                    If NodeState Then
                        If includeDrugName Then
                            SVToolMain.addNode(NodeName, SVToolMain.TreeIcon._00_GreyArrow, workingdate.ToString("dd/MM/yyyy") & " - " & subject & ": " & r.Item("DrugName"), "", "", Color.DarkGreen, Nothing)
                        Else
                            SVToolMain.addNode(NodeName, SVToolMain.TreeIcon._12_GreenTick, workingdate.ToString("dd/MM/yyyy") & " - " & subject & " prescription", "", "", Color.DarkGreen, Nothing)
                        End If
                    End If
                    AuditResult.pass = True
                    Exit For
                End If
            Next
        End If
        ' A fail always gets a failReason. The red fail node is added only when NodeState is True
        ' and NoTextOnFail is False.
        If Not AuditResult.pass Then
            If NodeState And Not NoTextOnFail Then
                SVToolMain.addNode(NodeName, SVToolMain.TreeIcon._13_RedCross, "No prescription for " & subject & " found", FailTooltip, subject, Color.Red, Nothing)
            End If

            AuditResult.failReason = "No prescription for " & subject & " found. " & FailTooltip
        End If
        Return AuditResult
    End Function

    ''' <summary>
    ''' Debug counterpart of DoDateAudit. Every matching entry is added as an event, newest first.
    ''' Each entry inside the window is noted as passing and sets the criterion to passed, rather
    ''' than the search stopping at the first. A StartDate of Nothing (Date.MinValue) removes the
    ''' lower bound.
    ''' </summary>
    Private Sub DebugDate(ByVal Dtable As DataTable, ByRef p As ServiceDebug.DebugPatient, ByVal filter As String, ByVal Subject As String, ByVal StartDate As Date, ByVal EndDate As Date)

        Dim c As ServiceDebug.debugCriteria = p.newCriteria(Subject, filter)

        Dim patientCriteria() As DataRow
        Dim RowCounter As Integer
        Dim workingDate As Date

        Dim passBool As Boolean = False

        ' When no rows match, the criterion gets no events and this method leaves its passed flag
        ' unchanged.
        patientCriteria = Dtable.Select(filter, "StartDate DESC")
        RowCounter = patientCriteria.Length

        Dim FailTooltip As String = ""

        'if the patient has a readcode then work through each one, most recent first, and mark the entries that pass
        If RowCounter > 0 Then

            If StartDate = Nothing Then
                For Each r As DataRow In patientCriteria

                    Dim note As String = ""
                    Dim currentDate As DateTime = r.Item("StartDate")
                    workingDate = currentDate.Date

                    If workingDate <= EndDate Then
                        c.passed = True
                        note = "Passed on this entry"
                    End If

                    c.addEvent(r.Item("ReadCode"), workingDate, "", r.Item("Source"), note)

                Next
            Else
                For Each r As DataRow In patientCriteria

                    Dim note As String = ""
                    Dim currentDate As DateTime = r.Item("StartDate")
                    workingDate = currentDate.Date

                    If workingDate >= StartDate And workingDate <= EndDate Then
                        c.passed = True
                        note = "Passed on this entry"
                    End If

                    c.addEvent(r.Item("ReadCode"), workingDate, "", r.Item("Source"), note)

                Next
            End If
        End If


    End Sub

    ''' <summary>
    ''' Debug counterpart of DoScriptAudit. It lists every matching script with its drug name and
    ''' notes each one issued between StartDate and EndDate inclusive.
    ''' </summary>
    Private Sub DebugScript(ByVal Dtable As DataTable, ByVal p As ServiceDebug.DebugPatient, ByVal filter As String, ByVal subject As String, ByVal StartDate As Date, ByVal EndDate As Date)

        Dim critDebug As ServiceDebug.debugCriteria = p.newCriteria(subject, filter)

        Dim patientCriteria() As DataRow
        Dim patientCriteriaC As Integer
        Dim workingDate As Date
        Dim passBool As Boolean = False

        patientCriteria = Dtable.Select(filter, "DateIssued DESC")
        patientCriteriaC = patientCriteria.Length

        Dim FailTooltip As String = ""

        'if the patient has a script then work through each one, most recent first, and mark the entries that pass or fail
        If patientCriteriaC > 0 Then

            For Each r As DataRow In patientCriteria
                Dim note As String = ""
                Dim currentDate As DateTime = r.Item("DateIssued")
                workingDate = currentDate.Date

                If workingDate >= StartDate And workingDate <= EndDate Then
                    note = "Passed on this entry"
                    critDebug.passed = True
                End If

                ' Scripts run newest first, so "Failed on this entry" goes only on scripts dated
                ' before StartDate that are reached while passed is still False. Example: scripts
                ' on day 60 (inside the window) and day 5 (before it) give day 60 a pass note and
                ' day 5 no note.
                If workingDate < StartDate And critDebug.passed = False Then
                    note = "Failed on this entry"
                End If

                ' BNFCode fills the read-code slot and the drug name fills the value slot, with
                ' "Script" as the source.
                critDebug.addEvent(r.Item("BNFCode"), workingDate, r.Item("DrugName"), "Script", note)

            Next
        End If

    End Sub

#End Region

#Region "_reports"


    ''' <summary>
    ''' Shared by the Fails button and the Fails menu item. The report is filtered on the service
    ''' name, which must match the string DoAudit passes to SVToolMain.addToFails.
    ''' </summary>
    Private Sub ReportFails(ByVal sender As Object, ByVal e As EventArgs) Handles btnFails.Click, menuFails.Click
        If HasFails Then
            SVToolMain.ShowFailsReport("TalriVik SV - Anti-Coagulation Monitoring Fails", True, MainDataSet, "{Fails.Service} = 'Anti-Coagulation Monitoring'")
        Else
            MessageBox.Show("There are no Anti-Coagulation Monitoring fails to report on.")
        End If
    End Sub

    ''' <summary>
    ''' Opens a new report window on each click, bound to AuditTable as it currently stands. Before
    ''' any audit has run, the table has columns but no rows.
    ''' </summary>
    Private Sub ReportPayment(ByVal sender As Object, ByVal e As EventArgs) Handles btnPayment.Click, menuPayment.Click

        Dim frm As New Reports
        Dim rpt As New hi_AntiCoagPayment

        frm.Text = "TalriVik SV: Anti-Coagulation Monitoring Payment Report"
        frm.CrystalReportViewer1.ReportSource = rpt
        rpt.SetDataSource(AuditTable)

        rpt.ParameterFields.Item("PracticeName").CurrentValues.AddValue(SVToolMain.PracticeName)
        rpt.ParameterFields.Item("PracticeCode").CurrentValues.AddValue(SVToolMain.PracticeCode)
        rpt.ParameterFields.Item("AuditEnd").CurrentValues.AddValue(SVToolMain.AuditEnd)

        ' The domiciliary amount reaches the report only as a parameter. DoAudit stores visit
        ' counts in DomiciliaryVisits but adds no domiciliary money to its totals.
        rpt.ParameterFields.Item("PaymentDomiciliary").CurrentValues.AddValue(PaymentDomiciliary)

        frm.Show()
    End Sub

    ''' <summary>
    ''' Follows the same pattern as ReportPayment, using the register report and without the
    ''' domiciliary parameter.
    ''' </summary>
    Private Sub ReportRegister(ByVal sender As Object, ByVal e As EventArgs) Handles btnRegister.Click, menuRegister.Click

        Dim frm As New Reports
        Dim rpt As New hi_AntiCoag_Register

        frm.Text = "TalriVik SV: Anti-Coagulation Monitoring Enhanced Service Register"
        frm.CrystalReportViewer1.ReportSource = rpt
        rpt.SetDataSource(AuditTable)

        rpt.ParameterFields.Item("PracticeName").CurrentValues.AddValue(SVToolMain.PracticeName)
        rpt.ParameterFields.Item("PracticeCode").CurrentValues.AddValue(SVToolMain.PracticeCode)
        rpt.ParameterFields.Item("AuditEnd").CurrentValues.AddValue(SVToolMain.AuditEnd)

        frm.Show()
    End Sub

#End Region

#Region "Create Nodes"

    ''' <summary>
    ''' Rebuilds the tab tree from the stored nodes in the chosen grouping, then adds the exclusions
    ''' and, when the error menu is checked, the error groups. The radio-button handlers call it
    ''' again on each change, which is why each grouping routine clears the tree first.
    ''' </summary>
    Public Sub createNodes()
        'don't process if audit fas yet to be run
        If AuditState = True Then

            ' Normally exactly one radio button is checked, so one grouping runs.
            If radioBtnByPass.Checked = True Then groupByPass()
            If radioBtnFullList.Checked = True Then groupByFullList()

            'add stopped node
            If TreeStopped.Nodes.Count > 0 Then
                TreeStopped.Collapse()
                Tab.addNode(TreeStopped)
            End If

            'add errors nodes if option to show them is selected
            If errorMenu.Checked = True Then
                If TriggerErrors.Nodes.Count > 0 Then
                    TriggerErrors.Collapse()
                    Tab.addNode(TriggerErrors)
                End If
                If UnhandledErrors.Nodes.Count > 0 Then
                    UnhandledErrors.Collapse()
                    Tab.addNode(UnhandledErrors)
                End If
            End If
        End If
    End Sub

#Region "Group Buttons"

    'sub procedure for setting up the review tree with a pass/fail grouping
    Private Sub groupByPass()
        'clear the tree ready for the new group
        Tab.clearTree()

        ' Heading counts come from counts, not from the number of rows placed under each heading.
        Dim passNode As New TreeNode("Passed (" & counts.GetCount("passed").ToString & ")")
        passNode.ImageIndex = SVToolMain.TreeIcon._12_GreenTick
        passNode.SelectedImageIndex = SVToolMain.TreeIcon._12_GreenTick
        Dim failNode As New TreeNode("Failed (" & counts.GetCount("Failed").ToString & ")")
        failNode.ImageIndex = SVToolMain.TreeIcon._13_RedCross
        failNode.SelectedImageIndex = SVToolMain.TreeIcon._13_RedCross

        Dim noCarePassNode As New TreeNode("Passed - Locus of care not recorded (" & counts.GetCount("noCare Pass").ToString & ")")
        noCarePassNode.ImageIndex = SVToolMain.TreeIcon._12_GreenTick
        noCarePassNode.SelectedImageIndex = SVToolMain.TreeIcon._12_GreenTick
        noCarePassNode.Tag = TreeInfo.ToolTipOnly("If your practice only provides full care you can set the SV tool to default all patients to full care in the settings", "")

        Dim noCareFailNode As New TreeNode("Failed - Locus of care not recorded (" & counts.GetCount("noCare Fail").ToString & ")")
        noCareFailNode.ImageIndex = SVToolMain.TreeIcon._13_RedCross
        noCareFailNode.SelectedImageIndex = SVToolMain.TreeIcon._13_RedCross
        noCareFailNode.Tag = TreeInfo.ToolTipOnly("If your practice only provides full care you can set the SV tool to default all patients to full care in the settings", "")


        ' Filters on both Included and Enabled and sorts by surname, forename and date of birth,
        ' so children appear in that order. The CBool check inside the loop repeats the Included
        ' filter.
        Dim rows() As DataRow = AuditTable.Select("Included = True AND Enabled = True", "Surname, Forename, DateOfBirth")
        Dim n As TreeNode
        For Each r As DataRow In rows
            If CBool(r.Item("Included")) Then
                n = nodes.getNode(r.Item("NodeID"))
                n.Collapse()
                ' Patients with no care code go to the no-care groups whatever their Pass value.
                ' All other patients are split by Pass.
                If r.Item("CarePlan") = "Not Registered" Then
                    If r.Item("Pass") Then
                        noCarePassNode.Nodes.Add(n)
                    Else
                        noCareFailNode.Nodes.Add(n)
                    End If
                Else
                    If r.Item("Pass") Then
                        passNode.Nodes.Add(n)
                    Else
                        failNode.Nodes.Add(n)
                    End If
                End If
            End If
        Next


        'add the nodes
        'pass
        If passNode.Nodes.Count > 0 Then Tab.addNode(passNode)

        'fail
        If failNode.Nodes.Count > 0 Then Tab.addNode(failNode)

        'nocare pass
        If noCarePassNode.Nodes.Count > 0 Then Tab.addNode(noCarePassNode)

        'nocare fail 
        If noCareFailNode.Nodes.Count > 0 Then Tab.addNode(noCareFailNode)
    End Sub

    'sub procedure for setting up the review tree with a full list grouping
    Private Sub groupByFullList()
        'clear the tree ready for the new group
        Tab.clearTree()

        ' The base heading counts Passed plus Failed, and the no-care heading counts both no-care
        ' tallies.
        Dim baseNode As New TreeNode("Complete List (" & CStr(counts.GetCount("passed") + counts.GetCount("Failed")) & ")")

        baseNode.Tag = TreeInfo.ToolTipOnly("Passed: " & counts.GetCount("passed").ToString & vbNewLine & "Failed: " & counts.GetCount("Failed").ToString, "")

        Dim nocareNode As New TreeNode("Locus of care not recorded (" & CStr(counts.GetCount("NoCare Pass") + counts.GetCount("NoCare Fail")) & ")")
        nocareNode.Tag = TreeInfo.ToolTipOnly("Passed: " & counts.GetCount("noCare Pass").ToString & vbNewLine & "Failed: " & CStr(counts.GetCount("noCare Fail")), "")

        Dim rows() As DataRow = AuditTable.Select("Included = True AND Enabled = True", "Surname, Forename, DateOfBirth")
        Dim n As TreeNode
        For Each r As DataRow In rows
            If CBool(r.Item("Included")) Then
                n = nodes.getNode(CInt(r.Item("NodeID")))
                n.Collapse()
                If r.Item("CarePlan") = "Not Registered" Then
                    nocareNode.Nodes.Add(n)
                Else
                    baseNode.Nodes.Add(n)
                End If
            End If
        Next


        ' The complete list opens expanded only when there is no no-care group beside it.
        If baseNode.Nodes.Count > 0 And nocareNode.Nodes.Count = 0 Then baseNode.Expand()

        'add the nodes

        'all
        If baseNode.Nodes.Count > 0 Then Tab.addNode(baseNode)
        'nocare 
        If nocareNode.Nodes.Count > 0 Then Tab.addNode(nocareNode)

    End Sub

#End Region

#Region "Group Button Click"

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, so the Checked test stops the tree being
    ''' rebuilt when this button is cleared.
    ''' </summary>
    Private Sub radioBtnByPass_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radioBtnByPass.CheckedChanged
        If radioBtnByPass.Checked = True Then createNodes()
    End Sub

    ''' <summary>
    ''' This button reacts to Click rather than CheckedChanged. The Checked test still guards the
    ''' call.
    ''' </summary>
    Private Sub radioBtnFullList_Click(ByVal sender As Object, ByVal e As EventArgs) Handles radioBtnFullList.Click
        If radioBtnFullList.Checked = True Then createNodes()
    End Sub

#End Region

#End Region

#Region "result and scriptresult"

    ' this structure is used to return multiple values from the audit points
    Private Structure result
        ' the boolean variable which hold whether the audit has been passed or failed
        Public pass As Boolean
        ' the read code that has caused the pass
        Public ReadCode As String
        'the failure reason
        Public failReason As String
    End Structure

#End Region

End Class
