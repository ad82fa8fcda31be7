' Audits each patient on an alcohol users enhanced service register against four criteria and
' turns the results into a patient tree, summary figures, claim exports and printable reports.
' AuditPatient handles one patient at a time. It works out the episode of care from the start,
' extension and completion read codes, then scores diagnosis, counselling or detox, alcohol
' consumption and clinical management plans. It writes the outcome into the patient's audit table
' row and tallies it in the shared AlcoholCounts instance. LocalNodes later regroups the stored
' patient nodes by reading those rows back through their NodeID, so the audit must run before the
' tree is built. CompleteAudit reads the same counters for the summary and money figures, and
' DebugPatient replays the episode and criteria logic for one patient.
Imports JaltaDor
Imports System.Collections.ObjectModel
Imports System.Windows.Forms

Public Class hi_AlcoholUsers
    Inherits EnhancedService

    ''' <summary>
    ''' Holds the nodes of patients whose episode was completed before the start of the financial
    ''' year. AuditPatient fills it in its exclusion branch, LocalNodes appends it collapsed after
    ''' the other groups, and ResetService replaces it so a new run does not inherit the last run's
    ''' patients.
    ''' </summary>
    Private Excluded As New TreeNode("Enhanced Service complete before start of financial year")
    ''' <summary>
    ''' Amount earned per passing patient. It is passed to each claim export and to the payment
    ''' report, and is multiplied by the counters in CompleteAudit; for example, 10 active passes
    ''' give 10 × 213.11 = 2131.10.
    ''' </summary>
    Protected Const Payment As Decimal = 213.11D
    ''' <summary>
    ''' The Register menu item and button share one Handles clause, and so do the Payment pair, so
    ''' either control opens the same report.
    ''' </summary>
    Private WithEvents MenuRegister As New ToolStripMenuItem("Register")
    Private WithEvents MenuPayment As New ToolStripMenuItem("Payment")
    Private WithEvents BtnRegister As New Button
    Private WithEvents BtnPayment As New Button
    ''' <summary>
    ''' Chooses how LocalNodes groups patients. Each click handler rebuilds the tree only for the
    ''' button that ends up checked.
    ''' </summary>
    Private WithEvents RadioByPass As New RadioButton
    Private WithEvents RadioByPatient As New RadioButton

    ''' <summary>
    ''' Shared by every instance of this class. It is the earliest date from which management plans
    ''' are accepted, the floor for the plan search window, a switch for which fail text is shown,
    ''' and the gate for adding passing patients to the export.
    ''' </summary>
    Private Shared ServiceStart As Date
    ''' <summary>
    ''' Registers the read code categories and flags that the audit methods look up, then adds the
    ''' report menu items, report buttons and grouping radio buttons to the base service's UI.
    ''' </summary>
    Public Sub New(ByVal AuditTable As DataTable)
        MyBase.New(AuditTable, "Alcohol Users", False)

        '   Service Parmeters
        '   *****************

        counts = New AlcoholCounts
        ' The base class keeps its own counts reference. Pointing it at the same AlcoholCounts
        ' object lets base code and this class update and read one set of counters.
        MyBase.counts = counts

        '   Readcode triggers
        ' Trigger Cycles are followed by the medical cycle each cycle containing the read code terms that may reside under
        ' Alcohol Sub Cycle Read Codes ---Start of Cycles

        ' Sub Cycle
        readcodes.AddTrigger("", 1, "9k1..") ' Alcohol Sub Cycle, Counselling / Advice / Info. re Alcohol Rec

        ' Cycle flags drive the episode logic: flag 1 is a start or extension and any other flag
        ' is a completion, because AuditPatient and DebugPatient only test for Flag = 1.
        ' GetSingleReadCode("Cycle", 1) and ("Cycle", 2) fetch these codes for the insert offers.
        readcodes.Add("Cycle", "continue", 1, "9k1..")
        ' The term ID registered here is what GetTermID returns when AuditPatient offers to insert
        ' this code into the patient record.
        readcodes.SetTermID("9k1..", "YanNQ")
        readcodes.Add("Cycle", "close", 2, "9k12.") 'Brief intervention advice, Alcohol (procedure)
        readcodes.SetTermID("9k12.", "YanOX")

        '   Readcodes
        '   *********

        '   Diagnosis / Problem

        '    dependence syndrome 
        readcodes.Add("Diagnosis", "Alcohol abuse - unspecified", 0, "E2500")
        ' Diagnosis codes all carry flag 0. Only their presence inside the episode matters, which
        ' is checked through DoDateAudit.
        readcodes.Add("Diagnosis", "Korsakov's alcoholic psychosis", 0, "E0110")
        readcodes.Add("Diagnosis", "Other alcoholic psychosis", 0, "E01y.")
        readcodes.Add("Diagnosis", "Alcohol dependence syndrome", 0, "E23..")
        readcodes.Add("Diagnosis", "Alcohol withdrawal syndrome", 0, "E01y0")
        readcodes.Add("Diagnosis", "Alcohol withdrawal delirium", 0, "E010.")

        ' Detox / Cessation / In-house counselling / Community detox
        readcodes.Add("Detox", "In-house counselling", 1, "9NJ1.")
        ' Detox flags 1 to 4 are the cases in AuditPatient's Select Case. Changing a flag here
        ' changes which counselling or detox counters a record lands in.
        readcodes.Add("Detox", "Alcohol detox", 2, "8BA8.")
        readcodes.Add("Detox", "Community detox", 3, "9k10.")
        readcodes.Add("Detox", "Admitted for detox", 4, "8H35.")


        '   Alcohol consumption
        readcodes.Add("Consumption", "", 0, "136%")

        '   Clinical Management
        readcodes.Add("ManPlan", "", 1, "661M.")
        ' menuFails and BtnFails come from the base service and sit alongside this service's own
        ' report controls.
        AddReportMenuItems(MenuRegister, MenuPayment, menuFails)

        BtnPayment.Text = "Payment"
        BtnRegister.Text = "Register"

        AddReportButtons(BtnPayment, BtnFails, BtnRegister)

        RadioByPass.Text = "Pass/Fail"
        ' Pass/Fail grouping is the default view the first time LocalNodes runs.
        RadioByPass.Checked = True
        RadioByPatient.Text = "Full A-Z List"
        AddGroupButtons(RadioByPass, RadioByPatient)
    End Sub

#Region "Counts"
    ''' <summary>
    ''' These properties expose the counters to Summary. They reflect the last completed audit run.
    ''' </summary>
    Public ReadOnly Property ActivePass() As Integer
        Get
            Return counts.pass.Value
        End Get
    End Property
    Public ReadOnly Property ActiveFail() As Integer
        Get
            Return counts.fail.Value
        End Get
    End Property
    Public ReadOnly Property InactivePass() As Integer
        Get
            Return counts.InactivePass.Value
        End Get
    End Property
    Public ReadOnly Property InactiveFail() As Integer
        Get
            Return counts.InactiveFail.Value
        End Get
    End Property
    Public ReadOnly Property RegisterSize() As Integer
        Get
            Return counts.OnRegister.Value
        End Get
    End Property

    ''' <summary>
    ''' The inherited pass and fail counters hold active patients only, and the Inactive counters
    ''' hold the rest. AuditPatient increments exactly one of the four for each included patient.
    ''' </summary>
    Protected class AlcoholCounts
        Inherits  CountsClass
        Public InactivePass As CountItem = NewCount()
        ''' <summary>
        ''' Every included active patient lands in pass or fail, so this sum is the number of
        ''' included active patients. CompleteAudit subtracts each per-criterion pass count from it
        ''' to get the fails; for example, 12 active patients with 9 diagnosis passes report 3
        ''' diagnosis fails.
        ''' </summary>
        Public ReadOnly Property TotalActivePatients() As Integer
            Get
                Return pass.Value + fail.Value
            End Get
        End Property
        Public InactiveFail As CountItem = NewCount()
        Public ReadOnly Property TotalInactivePatients() As Integer
            Get
                Return InactivePass.Value + InactiveFail.Value
            End Get
        End Property
        ''' <summary>
        ''' Incremented for patients with no completion code. That happens before the inclusion
        ''' test, but a patient with no completion date is always included, so these patients also
        ''' appear in the pass and fail counts.
        ''' </summary>
        Public OnRegister As CountItem = NewCount()
        ''' <summary>
        ''' CommencedThisYear counts included patients whose episode began on or after the start of
        ''' the year. CompletedThisYear counts included patients with a completion date, which must
        ''' fall on or after the start of the year to be included at all.
        ''' </summary>
        Public CommencedThisYear As CountItem = NewCount()
        Public CompletedThisYear As CountItem = NewCount()

        ''' <summary>
        ''' Per-criterion pass counters, split by whether the patient is active, so CompleteAudit
        ''' can show pass and fail figures per criterion for each group.
        ''' </summary>
        Public ActivePassDiag As CountItem = NewCount()
        Public ActivePassDetox As CountItem = NewCount()
        Public ActivePassCons As CountItem = NewCount()
        Public ActivePassMan As CountItem = NewCount()

        Public InactivePassDiag As CountItem = NewCount()
        Public InactivePassDetox As CountItem = NewCount()
        Public InactivePassCons As CountItem = NewCount()
        Public InactivePassMan As CountItem = NewCount()

        ''' <summary>
        ''' Patient counters rise at most once per patient for each detox type. The Total counters
        ''' rise once for every qualifying record, so one patient with two detox entries adds 1 to
        ''' PatientsAlcoholDetox and 2 to TotalAlcoholDetox.
        ''' </summary>
        Public PatientsInHouse As CountItem = NewCount()
        Public PatientsAlcoholDetox As CountItem = NewCount()
        Public PatientsCommunityDetox As CountItem = NewCount()
        Public PatientsAdmittedDetox As CountItem = NewCount()

        Public TotalInHouse As CountItem = NewCount()
        Public TotalAlcoholDetox As CountItem = NewCount()
        Public TotalCommunityDetox As CountItem = NewCount()
        Public TotalAdmittedDetox As CountItem = NewCount()

    End Class
#End Region

    ''' <summary>
    ''' Declared with the derived type so this class can reach the extra counters without casting.
    ''' The constructor sets the base reference to the same object.
    ''' </summary>
    Protected counts As AlcoholCounts

    ''' <summary>
    ''' Rebuilds the top-level tree from the audit table rows and the nodes that AuditPatient
    ''' stored, so it depends on the NodeID, Active and Pass columns that the audit wrote.
    ''' </summary>
    Protected Overrides Sub LocalNodes()
        If RadioByPass.Checked Then
            GroupByPass()
        Else
            GroupByPatient()
        End If
        ' The excluded group is added last and only when it has children, so an empty group never
        ' shows.
        If Excluded.Nodes.Count > 0 Then
            Excluded.Collapse()
            AddTreeNode(Excluded)
        End If
    End Sub

    Private Sub GroupByPass()
        ' Only rows that the audit included and that are still enabled are shown. Sorting by name
        ' and date of birth keeps each bucket alphabetical, because nodes are added in row order.
        Dim Rows As DataRow() = _AuditTable.Select("Included = True AND Enabled = True", "Surname, Forename, DateOfBirth")
        ' Group labels take their numbers from the counters, not from the nodes placed under them.
        Dim activeP As New TreeNode("Passed (" & counts.pass.Value & ")")
        activeP.ImageIndex = SVToolMain.TreeIcon.Test
        activeP.SelectedImageIndex = SVToolMain.TreeIcon.Test
        Dim activeF As New TreeNode("Failed (" & counts.fail.Value & ")")
        activeF.ImageIndex = SVToolMain.TreeIcon.Alert
        activeF.SelectedImageIndex = SVToolMain.TreeIcon.Alert
        Dim inActiveP As New TreeNode("Passed (" & counts.InactivePass.Value & ")")
        inActiveP.ImageIndex = SVToolMain.TreeIcon.Test
        inActiveP.SelectedImageIndex = SVToolMain.TreeIcon.Test
        Dim inActiveF As New TreeNode("Failed (" & counts.InactiveFail.Value & ")")
        inActiveF.ImageIndex = SVToolMain.TreeIcon.Alert
        inActiveF.SelectedImageIndex = SVToolMain.TreeIcon.Alert
        For Each pRow As DataRow In Rows
            ' NodeID is the key that AuditPatient got back when it stored the patient's node. Rows
            ' whose node cannot be found are skipped rather than breaking the tree.
            Dim node As TreeNode = nodes.getNode(CInt(pRow.Item("NodeID")))
            If node IsNot Nothing Then
                If CBool(pRow("Active")) Then
                    If CBool(pRow("Pass")) Then
                        activeP.Nodes.Add(node)
                    Else
                        activeF.Nodes.Add(node)
                    End If
                Else
                    If CBool(pRow("Pass")) Then
                        inActiveP.Nodes.Add(node)
                    Else
                        inActiveF.Nodes.Add(node)
                    End If
                End If
            End If
        Next

        Dim ActiveGroup As New TreeNode("Active patients")
        ' The Tag carries tooltip-only information for the group node, repeating the pass and fail
        ' counts.
        ActiveGroup.Tag = TreeInfo.ToolTipOnly("Passed: " & counts.pass.Value & vbCrLf & _
                                               "Failed: " & counts.fail.Value)
        Dim InactiveGroup As New TreeNode("Inactive patients")
        InactiveGroup.Tag = TreeInfo.ToolTipOnly("For a patient to be valid for a claim they must either have completed the" & _
        vbCrLf & "enhanced service this financial year or have their treatment extended" & vbCrLf & _
                                               "Passed: " & counts.InactivePass.Value & vbCrLf & _
                                               "Failed: " & counts.InactiveFail.Value, "Inactive Patients")

        ' Empty pass or fail buckets are left out. A group is only added, expanded, when at least
        ' one bucket survives.
        If activeP.Nodes.Count > 0 Then ActiveGroup.Nodes.Add(activeP)
        If activeF.Nodes.Count > 0 Then ActiveGroup.Nodes.Add(activeF)
        If ActiveGroup.Nodes.Count > 0 Then
            ActiveGroup.Expand()
            AddTreeNode(ActiveGroup)
        End If

        If inActiveP.Nodes.Count > 0 Then InactiveGroup.Nodes.Add(inActiveP)
        If inActiveF.Nodes.Count > 0 Then InactiveGroup.Nodes.Add(inActiveF)
        If InactiveGroup.Nodes.Count > 0 Then
            InactiveGroup.Expand()
            AddTreeNode(InactiveGroup)
        End If
    End Sub

    ''' <summary>
    ''' Groups patients only by active or inactive, with no pass/fail split. The groups are left
    ''' collapsed and carry the same tooltips as the Pass/Fail view.
    ''' </summary>
    Private Sub GroupByPatient()
        Dim ActiveGroup As New TreeNode("Active patients")
        ActiveGroup.Tag = TreeInfo.ToolTipOnly("Passed: " & counts.pass.Value & vbCrLf & _
                                               "Failed: " & counts.fail.Value)
        Dim InactiveGroup As New TreeNode("Inactive patients")
        InactiveGroup.Tag = TreeInfo.ToolTipOnly("For a patient to be valid for a claim they must either have completed the" & _
        vbCrLf & "enhanced service this financial year or have their treatment extended" & vbCrLf & _
                                               "Passed: " & counts.InactivePass.Value & vbCrLf & _
                                               "Failed: " & counts.InactiveFail.Value, "Inactive Patients")

        Dim Rows As DataRow() = _AuditTable.Select("Included = True AND Enabled = True", "Surname, Forename, DateOfBirth")
        For Each pRow As DataRow In Rows
            Dim node As TreeNode = nodes.getNode(CInt(pRow.Item("NodeID")))
            If node IsNot Nothing Then
                If CBool(pRow("Active")) Then
                    ActiveGroup.Nodes.Add(node)
                Else
                    InactiveGroup.Nodes.Add(node)
                End If
            End If
        Next
        If ActiveGroup.Nodes.Count > 0 Then AddTreeNode(ActiveGroup)
        If InactiveGroup.Nodes.Count > 0 Then AddTreeNode(InactiveGroup)
    End Sub

    ''' <summary>
    ''' Audits one patient and returns whether the patient is included this year. It writes dates,
    ''' criteria results, points and pass state into PatientRow, builds the patient's tree node with
    ''' one child per criterion, updates the counters, and records fails and claim exports.
    ''' StartDate is the trigger date that the episode search starts from.
    ''' </summary>
    Protected Overrides Function AuditPatient(ByVal pInfo As TreeInfo, ByVal StartDate As Date, ByVal Trigger As String, ByVal PatientRow As DataRow) As Boolean
        Dim Include As Boolean = False

        ' Get Readcodes
        Dim RCtable As DataTable = GetPatientsReadcodes(pInfo.PatientKey) 'TalriVik Function 
        ' Newest records come first, so the loop below meets the current episode before any
        ' earlier one and can stop at the first completion dated on or before StartDate.
        Dim RCrows As DataRow() = RCtable.Select(readcodes.GetWhere("Cycle"), "StartDate DESC, ReadCode")

        Dim FollowUpNode As New TreeNode()
        FollowUpNode.ForeColor = Drawing.Color.BlueViolet
        FollowUpNode.Tag = pInfo

        '   Audit start Date
        Dim CompletionDate As Date = Nothing
        Dim CompletionCode As String = ""
        ' Starts at the trigger date and moves back to the earliest start or extension code met
        ' before the loop stops.
        Dim InitialESDate As Date = StartDate
        Dim OnRegister As Boolean = True
        Dim ESextensions As New Collection(Of Date)

        ' For example, with StartDate 01/05/2020 and codes completion 10/03/2021, start
        ' 01/05/2020, completion 01/02/2019 and start 01/01/2018: the first completion is after
        ' StartDate and is kept, the start is stored as an extension, and the 2019 completion ends
        ' the loop, so the 2018 start never joins this episode.
        For Each rcRow As DataRow In RCrows
            Dim RecordDate As Date = CDate(rcRow("StartDate")).Date
            Dim Flag As Integer = readcodes.GetFlag(CStr(rcRow("ReadCode")))
            If Flag = 1 Then
                ESextensions.Add(RecordDate)
                If RecordDate < InitialESDate Then InitialESDate = RecordDate
            Else
                ' Because rows arrive newest first, a later completion is overwritten by an
                ' earlier one that is still after StartDate. The value kept is therefore the
                ' earliest completion after the trigger.
                If RecordDate > StartDate Then
                    CompletionDate = RecordDate
                    CompletionCode = CStr(rcRow("ReadCode"))
                Else    ' Ignore all records before the start of the audit ie ES Completed or Inital ES Start from earlier audit.
                    Exit For
                End If
            End If
        Next
        ' Stored even for excluded patients, since it is written before the inclusion test.
        PatientRow("InitialESDate") = InitialESDate

        FollowUpNode.Text = InitialESDate.ToString("dd/MM/yyyy") & " - " &
                                    pInfo.NodeText()

        ' Check Enhanced Service complete and add node        
        If CompletionDate = Nothing Then
            counts.OnRegister.Incriment()
        Else
            PatientRow("CompletionDate") = CompletionDate
            PatientRow("CompletionReadCode") = CompletionCode
            OnRegister = False

            SVToolMain.addNode(FollowUpNode, SVToolMain.TreeIcon.Result, CompletionDate.ToString("dd/MM/yyyy") & " - Enhanced Service Completed", , , Drawing.Color.DarkGray)
        End If
        PatientRow("OnRegister") = OnRegister

        ' ESextensions is in newest-first order, so the first entry that differs from the episode
        ' start is the latest extension. Entries equal to InitialESDate are the start itself and
        ' are not shown as extensions.
        Dim LastExtension As Date = Nothing
        For Each ES As Date In ESextensions
            If ES <> InitialESDate Then
                SVToolMain.addNode(FollowUpNode, SVToolMain.TreeIcon.Result, ES.ToString("dd/MM/yyyy") & " - Enhanced Service Extended", , , Drawing.Color.DarkGray)
                If LastExtension = Nothing Then LastExtension = ES
            End If
        Next
        If LastExtension <> Nothing Then PatientRow("LatestESDate") = LastExtension

        ' Audit Start
        If CompletionDate = Nothing Or CompletionDate >= startOfYear Then

            PatientRow("Included") = True
            Include = True
            ' Offers to add the completion code only while the episode is open. Already completed
            ' patients get no offer.
            If OnRegister Then
                Dim ESComplete As String = readcodes.GetSingleReadCode("Cycle", 2)
                pInfo.AddReadCodeInsert(ESComplete, readcodes.GetTermID(ESComplete), "Complete Alcohol Users Enhanced Service", "If you continue this will add an alcohol users enhanced service complete read code (" & ESComplete & ") to the patients record on the date selected below. " & vbNewLine & vbNewLine & "This patient will still appear on the SV Tool for this financial year unless removed in a previous financial year.")
            End If

            If InitialESDate >= SVToolMain.startOfYear Then counts.CommencedThisYear.Incriment()

            Dim Active As Boolean = True
            ' An open episode whose trigger date is more than a year before the audit end is
            ' inactive. For example, with AuditEnd 31/03/2021, a StartDate of 15/02/2020 falls
            ' before 31/03/2020, so the patient is inactive; any completed patient stays active.
            If StartDate < SVToolMain.AuditEnd.AddYears(-1) And CompletionDate = Nothing Then
                Active = False
                PatientRow("Active") = False
            End If

            ' The criteria window runs from the episode start to the completion date, or to the
            ' overall audit end while the episode is open.
            Dim AuditEnd As Date
            If CompletionDate = Nothing Then
                AuditEnd = SVToolMain.AuditEnd
            Else
                AuditEnd = CompletionDate
                counts.CompletedThisYear.Incriment()
            End If

            Dim CriteriaMet As Integer = 0

            '   1. Diagnosis / Problem

            Dim critResult As AuditResult = DoDateAudit("Diagnosis", InitialESDate, AuditEnd, FollowUpNode, RCtable, readcodes.GetWhere("Diagnosis"))
            ' Each pass adds one point. A fail records the reason in the fails table and sets
            ' _HasFails.
            If critResult.pass Then
                CriteriaMet += 1
                If Active Then counts.ActivePassDiag.Incriment() Else counts.InactivePassDiag.Incriment()
                PatientRow("Criteria_Diagnosis") = "Pass"
            Else
                PatientRow("Criteria_Diagnosis") = "Fail"
                SVToolMain.addToFails(_MainDataSet, "Alcohol Users", "Diagnosis", critResult.FailReason, PatientRow)
                _HasFails = True
            End If

            '   2. Detoxification / Counselling

            Dim InHouseCounselling As Boolean = False
            Dim AlcoholDetoxification As Boolean = False
            Dim CommunityDetoxification As Boolean = False
            Dim AdmittedDetoxification As Boolean = False
            Dim AcceptedDetoxification As Boolean = False


            ' Newest first again, so the scan can stop once records fall before the episode start.
            RCrows = RCtable.Select(readcodes.GetWhere("Detox"), "StartDate DESC")
            Dim DetoxificationNode As New TreeNode
            Dim LatestDetox As Date = Nothing
            For Each rcRow As DataRow In RCrows
                Dim RecordDate As Date = CDate(rcRow("StartDate")).Date
                ' LatestDetox is the newest record on or before the audit end, whether or not it
                ' lies in the episode. It is only used in the fail message.
                If LatestDetox = Nothing And RecordDate <= AuditEnd Then LatestDetox = RecordDate
                ' Records inside the episode are listed under DetoxificationNode. Records after
                ' the audit end are skipped, and the first record before the episode start ends
                ' the loop.
                If RecordDate >= InitialESDate And RecordDate <= AuditEnd Then
                    Dim readcodeType As Integer = readcodes.GetFlag(CStr(rcRow("ReadCode")))
                    SVToolMain.addNode(DetoxificationNode, SVToolMain.TreeIcon.Result, RecordDate.ToString("dd/MM/yyyy") & " - " & readcodes.GetDescription(CStr(rcRow("ReadCode"))), , , Drawing.Color.DarkGray)
                    Select Case readcodeType
                        Case 1  ' In-house counselling
                        AcceptedDetoxification = True
                        InHouseCounselling = True
                        counts.TotalInHouse.Incriment()
                        Case 2  ' Alcohol detoxification
                        AcceptedDetoxification = True
                        AlcoholDetoxification = True
                        counts.TotalAlcoholDetox.Incriment()
                        Case 3  ' Community detoxification
                        AcceptedDetoxification = True
                        CommunityDetoxification = True
                        counts.TotalCommunityDetox.Incriment()
                        Case 4  ' Admitted for detoxification
                        AcceptedDetoxification = True
                        AdmittedDetoxification = True
                        counts.TotalAdmittedDetox.Incriment()
                    End Select
                ElseIf RecordDate < InitialESDate Then
                    Exit For
                End If
            Next

            ' Any one accepted record of any of the four types passes this criterion. The per-type
            ' patient counters still show which types were present.
            If AcceptedDetoxification Then
                SVToolMain.addNode(FollowUpNode, SVToolMain.TreeIcon.Test, "In-house Counselling / Detoxification", "Expand for a list of all In-house counselling and Detoxification", "Counselling / Detoxification", Drawing.Color.DarkGreen, DetoxificationNode)
                CriteriaMet += 1
                If Active Then counts.ActivePassDetox.Incriment() Else counts.InactivePassDetox.Incriment()
                If InHouseCounselling Then counts.PatientsInHouse.Incriment()
                If AlcoholDetoxification Then counts.PatientsAlcoholDetox.Incriment()
                If CommunityDetoxification Then counts.PatientsCommunityDetox.Incriment()
                If AdmittedDetoxification Then counts.PatientsAdmittedDetox.Incriment()
                PatientRow("Criteria_Detox") = "Pass"
            Else
                PatientRow("Criteria_Detox") = "Fail"

                'Fail Message
                Dim episodeDescription As String = "Must be recorded at least once during the episode of care which started on " &
                    InitialESDate.ToString("dd/MM/yyyy")
                ' The end date is only quoted for completed episodes, where AuditEnd equals the
                ' completion date.
                If CompletionDate <> Nothing Then episodeDescription = episodeDescription & " and ended on " & AuditEnd.ToString("dd/MM/yyyy")

                ' RCrows still holds every detox record for the patient, so an empty array means
                ' nothing was ever recorded. Otherwise the message quotes the newest record on or
                ' before the audit end.
                If RCrows.Length = 0 Then
                    SVToolMain.addNode(FollowUpNode, SVToolMain.TreeIcon.Alert, "In-house Counselling / Detoxification - not recorded", "No result recorded ever." & vbNewLine & episodeDescription, "Counselling / Detoxification", Drawing.Color.Red, DetoxificationNode)
                    SVToolMain.addToFails(_MainDataSet, "Alcohol Users", "In-house counselling / Detoxification", "In-house counselling / detoxification not recorded during the current episode of care. At least one item from this category must be recorded at least once during the episode of care. " &
                    "No result recorded ever.", PatientRow)
                Else
                    SVToolMain.addNode(FollowUpNode, SVToolMain.TreeIcon.Alert, "In-house Counselling / Detoxification - not recorded", "Last result recorded on " & LatestDetox.ToString("dd/MM/yyyy") & vbNewLine & episodeDescription, "Counselling / Detoxification", Drawing.Color.Red, DetoxificationNode)
                    SVToolMain.addToFails(_MainDataSet, "Alcohol Users", "In-house counselling / Detoxification", "In-house counselling / detoxification not recorded during the current episode of care. At least one item from this category must be recorded at least once during the episode of care. " &
                    "Last result recorded on " & LatestDetox.ToString("dd/MM/yyyy"), PatientRow)
                End If
                _HasFails = True
            End If

            '   3. Alcohol consumption
            critResult = DoDateAudit("Alcohol Consumption", InitialESDate, AuditEnd, FollowUpNode, RCtable, readcodes.GetWhere("Consumption"))
            If critResult.pass Then
                CriteriaMet += 1
                If Active Then counts.ActivePassCons.Incriment() Else counts.InactivePassCons.Incriment()
                PatientRow("Criteria_Consumption") = "Pass"
            Else
                PatientRow("Criteria_Consumption") = "Fail"
                SVToolMain.addToFails(_MainDataSet, "Alcohol Users", "Alcohol Consumption", critResult.FailReason, PatientRow)
                _HasFails = True
            End If

            '   4. Management Plan
            '   Requires shortened audit period due to specifed date range

            RCrows = RCtable.Select(readcodes.GetWhere("ManPlan"), "StartDate ASC")
            ' The plan window starts at the later of the episode start and the start of the year,
            ' and never before ServiceStart.
            Dim SearchStart As Date
            If InitialESDate > startOfYear Then SearchStart = InitialESDate Else SearchStart = SVToolMain.startOfYear
            If SearchStart < ServiceStart Then SearchStart = ServiceStart
            Dim SearchEnd As Date
            If CompletionDate = Nothing Then SearchEnd = SVToolMain.AuditEnd Else SearchEnd = CompletionDate

            ' Carry-over rule: once the service has run for at least a year, an episode started in
            ' the previous financial year and completed since is first checked against the
            ' previous year alone. If that year already passed, only this year's plans count;
            ' otherwise the search reaches back to the episode start so last year's plans carry
            ' over.
            If startOfYear >= ServiceStart.AddYears(1) AndAlso
                InitialESDate >= startOfYear.AddYears(-1) AndAlso InitialESDate < startOfYear AndAlso
                CompletionDate <> Nothing Then

                Dim lastcheck As Date = Nothing
                ' Inside this block InitialESDate is already on or after the start of the previous
                ' year, so lastcheck is always InitialESDate. Because the block also needs the
                ' start of the year to be at least a year after ServiceStart, moving SearchStart
                ' back to InitialESDate never goes before ServiceStart.
                If InitialESDate >= startOfYear.AddYears(-1) Then lastcheck = InitialESDate Else lastcheck = startOfYear.AddYears(-1)
                If DoManagementAudit(RCrows, lastcheck, endOfYear.AddYears(-1)).Pass Then SearchStart = SVToolMain.startOfYear _
                     Else SearchStart = InitialESDate
            End If
            ' Passes when any plan within the window opens a 12-month run containing two further
            ' plans on distinct dates.
            Dim MP As ManagementResult = DoManagementAudit(RCrows, SearchStart, SearchEnd)
            Dim ManNode As TreeNode
            If MP.Pass Then
                ManNode = SVToolMain.addNode(FollowUpNode, SVToolMain.TreeIcon.Test, "Clinical management plans", "Expand to view all clinical management plans during the patients time on the register.", "Clinical Management Plans", Drawing.Color.DarkGreen)
                CriteriaMet += 1
                PatientRow("Criteria_ManPlan") = "Pass"
                If Active Then counts.ActivePassMan.Incriment() Else counts.InactivePassMan.Incriment()
            Else

                Dim descStart As String = ""
                ' MaxPlans is the longest run found within the window. A failing patient cannot
                ' reach 3, so the labels cover 2, 1 and none.
                Select Case MP.MaxPlans
                    Case 2
                        descStart = "2 plans"
                    Case 1
                        descStart = "1 plan"
                    Case Else
                        descStart = "No plans"
                End Select

                Dim description As String
                ' Before the service has run for a full year, only the ServiceStart rule applies,
                ' so the carry-over conditions are not quoted.
                If SVToolMain.startOfYear <= ServiceStart Then
                    description = "Only clinical management plans since the " & ServiceStart.ToLongDateString & " are accepted."
                Else
                    description = "Clinical management plans from the previous financial year are only accepted if the " & _
                    "following conditions are met:" & vbNewLine & vbNewLine & "  • The patient did not have 3 management plans " & _
                    "during the previous financial year." & vbNewLine & "  • The patient started the episode of care during the " & _
                    "previous financial year." & vbNewLine & "  • The patient completed the episode of care during the current financial year."
                End If
                Dim FullDescription As String = ""
                If MP.HasManagementPlans Then FullDescription = vbNewLine & vbNewLine & "Expand to view all clinical management plans during the patients time on the register."
                ManNode = SVToolMain.addNode(FollowUpNode, SVToolMain.TreeIcon.Alert, "Clinical management plans - " & descStart & " recorded", _
                                             "3 clinical management plans are required inside a 12 month period to generate a claim in the" & _
                                             " financial year when" & vbNewLine & "the last plan is present." & vbNewLine & vbNewLine & description & FullDescription, "Clinical Management Plans", Drawing.Color.Red)
                ' The fail text depends on the same test: after the service's first year it
                ' explains the carry-over rule, and before that only the ServiceStart limit.
                If SVToolMain.startOfYear > ServiceStart Then
                    SVToolMain.addToFails(_MainDataSet, "Alcohol Users", "clinical management plans", descStart & " recorded. At least 3 clinical " & _
                                          "management plans are required inside a 12 month period to generate a claim in the financial year " & _
                                          "when the last plan is present. Only clinical management plans since the " & ServiceStart.ToLongDateString & " are accepted. Management " & _
                                          "plans from the previous financial year will only be carried over if the patient did not have 3 " & _
                                          "management plans in that year, the patient commenced the enhanced service in that year and the patient " & _
                                          "has completed the enhanced service in the current financial year.", PatientRow)
                Else
                    SVToolMain.addToFails(_MainDataSet, "Alcohol Users", "clinical management plans", "This service commenced on " & ServiceStart.ToLongDateString & ", management plans will only be accepted from that date.", PatientRow)
                End If
                _HasFails = True
                PatientRow("Criteria_ManPlan") = descStart
            End If
            ' InitialESDate hides plans dated before the episode, while plans before the search
            ' start are still listed in grey with the reason they were not accepted.
            MP.AddNodes(ManNode, InitialESDate)

            ' Offers to extend an inactive, still open episode when its newest plan of any date is
            ' within 335 days of now.
            If Not(Active) AndAlso OnRegister AndAlso MP.HasManagementPlans AndAlso MP.MostRecentPlan >= Now.AddDays(-335) Then
                Dim ESStart As String = readcodes.GetSingleReadCode("Cycle", 1)
                pInfo.AddReadCodeInsert(ESStart, readcodes.GetTermID(ESStart), "Extend Alcohol Users Enhanced Service", "If you continue this will add an alcohol users enhanced service read code (" & ESStart & ") to the patients record on the date selected below.")
            End If
            PatientRow("Points") = CriteriaMet


            ' Only all four criteria give a pass. The node icon is a circle while the episode is
            ' open and a square once it is completed.
            If CriteriaMet = 4 Then
                If Active Then counts.pass.Incriment() Else counts.InactivePass.Incriment()
                PatientRow("Pass") = True
                If OnRegister Then
                    FollowUpNode.ImageIndex = SVToolMain.TreeIcon.CircleTickGreen
                    FollowUpNode.SelectedImageIndex = SVToolMain.TreeIcon.CircleTickGreen
                Else
                    FollowUpNode.ImageIndex = SVToolMain.TreeIcon.SquareTickGreen
                    FollowUpNode.SelectedImageIndex = SVToolMain.TreeIcon.SquareTickGreen
                End If
                ' A passing patient is exported for a claim at the Payment rate only when the
                ' audit end is on or after ServiceStart.
                If SVToolMain.AuditEnd >= ServiceStart Then SVToolMain.AddToExport(_MainDataSet, PatientRow, "Alcohol Users", , StartDate, Payment)
            Else
                ' Failing patients can be claimed by force from their node. Inactive fails go to a
                ' separate counter so they do not add to the active unearned total.
                pInfo.AllowForceClaim = True
                If Active Then counts.fail.Incriment() Else counts.InactiveFail.Incriment()
                PatientRow("Pass") = False
                If OnRegister Then
                    FollowUpNode.ImageIndex = SVToolMain.TreeIcon.CircleCrossRed
                    FollowUpNode.SelectedImageIndex = SVToolMain.TreeIcon.CircleCrossRed
                Else
                    FollowUpNode.ImageIndex = SVToolMain.TreeIcon.SquareCrossRed
                    FollowUpNode.SelectedImageIndex = SVToolMain.TreeIcon.SquareCrossRed
                End If
            End If
            ' ****************************************
            ' Patient is now audited add fails to nodes 
            ' ****************************************    
            PatientRow("NodeID") = nodes.addNode(FollowUpNode)
        Else
            ' Excluded patients keep their node in the Excluded group but get no NodeID. Their row
            ' is marked not included, so both grouping views skip them.
            Excluded.Nodes.Add(FollowUpNode)
            PatientRow("Included") = False
            Include = False
        End If
        Return Include
    End Function

    ''' <summary>
    ''' Rebuilds, for each enabled row of one patient, a step-by-step trace of the episode and the
    ''' criteria that AuditPatient applied. It uses the row's StartDate as the episode start and the
    ''' stored completion columns, then lets the base class add its own debug output.
    ''' </summary>
    Public Overrides Sub DebugPatient(ByVal patientKey As String)
        ' Single quotes are doubled so a key containing one still forms a valid Select filter.
        Dim rows As DataRow() = _AuditTable.Select("PatientKey = '" & Replace(patientKey, "'", "''") & "'")
        If rows.Length > 0 Then
            For Each row As DataRow In rows
                If CBool(row("Enabled")) Then

                    ' Add patient info to debugger
                    Dim InitialESDate As Date = CDate(row("StartDate")).Date
                    ' DBNull completion columns leave the Nothing defaults, which the later checks
                    ' treat as an open episode.
                    Dim initialCode As String = CStr(row("Readcode"))
                    Dim RCtable As DataTable = GetPatientsReadcodes(patientKey)
                    Dim CompletionDate As Date = Nothing
                    Dim CompletionReadCode As String = ""
                    If Not (IsDBNull(row("CompletionDate"))) Then CompletionDate = CDate(row("CompletionDate")).Date
                    If Not (IsDBNull(row("CompletionReadCode"))) Then CompletionReadCode = CStr(row("CompletionReadCode"))

                    Dim patient As ServiceDebug.DebugPatient = e_PatientDebug.addPatient(patientKey, InitialESDate, initialCode, CompletionDate, CompletionReadCode)

                    ' Get Readcodes
                    Dim AuditDate As Date = InitialESDate
                    ' The same newest-first order as AuditPatient, so the notes line up with how
                    ' the episode was built.
                    Dim RCrows As DataRow() = RCtable.Select(readcodes.GetWhere("Cycle"), "StartDate DESC, ReadCode")
                    Dim ESComplete As Boolean = False
                    Dim criteria As ServiceDebug.debugCriteria = patient.newCriteria("Episode start/stop", readcodes.GetWhere("Cycle"))
                    criteria.passed = True
                    For Each rcRow As DataRow In RCrows
                        Dim note As String = ""
                        Dim RecordDate As Date = CDate(rcRow("StartDate")).Date
                        Dim Flag As Integer = readcodes.GetFlag(CStr(rcRow("ReadCode")))

                        ' Once a completion dated on or before the episode start has been met,
                        ' every older record belongs to an earlier episode. AuditPatient stops at
                        ' that point, but the trace keeps listing them with that note.
                        If ESComplete Then
                            If Flag = 1 Then
                                note = "ES commenced: Before current episode"
                            Else
                                note = "ES completed: Before current episode"
                            End If
                        Else
                            If Flag = 1 Then
                                ' Start codes older than the current audit date move the episode
                                ' start back, as AuditPatient does with InitialESDate.
                                If RecordDate < AuditDate Then
                                    AuditDate = RecordDate
                                    note = "ES commenced: Current episode of care"
                                Else
                                    note = "ES commenced"
                                End If
                            ElseIf RecordDate > InitialESDate Then
                                ' A completion before the start of the financial year is the case
                                ' that AuditPatient sends to the Excluded group.
                                If RecordDate < SVToolMain.startOfYear Then
                                    note = "ES complete for this episode of care before the start of the current financial year, patient excluded"
                                Else
                                    note = "ES complete for this episode of care"
                                End If
                            Else
                                note = "ES complete: before current episode of care"
                                ESComplete = True
                            End If
                        End If
                        criteria.addEvent(CStr(rcRow("ReadCode")), RecordDate, "", CStr(rcRow("Source")), note)
                    Next

                    ' Criteria are only replayed for rows that AuditPatient included, using
                    ' AuditDate in place of InitialESDate.
                    If CBool(row("Included")) Then

                        ' Find Audit End
                        Dim AuditEnd As Date
                        If CompletionDate = Nothing Then
                            AuditEnd = SVToolMain.AuditEnd
                        Else
                            AuditEnd = CompletionDate
                        End If

                        '   1. Diagnosis

                        DebugDate("Diagnosis", AuditDate, AuditEnd, patient, RCtable, readcodes.GetWhere("Diagnosis"))

                        '   2. Counselling / Detox
                        DebugDate("In-house counselling/detox", AuditDate, AuditEnd, patient, RCtable, readcodes.GetWhere("detox"))

                        '   3. Alcohol consumption
                        DebugDate("Alcohol intake", AuditDate, AuditEnd, patient, RCtable, readcodes.GetWhere("Consumption"))

                        '   4. Management Plan
                        RCrows = RCtable.Select(readcodes.GetWhere("ManPlan"), "StartDate ASC")
                        Dim SearchStart As Date
                        ' The same window and carry-over rules as AuditPatient. The previous
                        ' year's result is added as its own criteria entry so the switch of
                        ' SearchStart can be seen.
                        If AuditDate > SVToolMain.startOfYear Then SearchStart = AuditDate Else SearchStart = SVToolMain.startOfYear
                        If SearchStart < ServiceStart Then SearchStart = ServiceStart
                        Dim SearchEnd As Date
                        If CompletionDate = Nothing Then SearchEnd = SVToolMain.AuditEnd Else SearchEnd = CompletionDate

                        If startOfYear >= ServiceStart.AddYears(1) AndAlso
                            AuditDate >= startOfYear.AddYears(-1) AndAlso AuditDate < startOfYear AndAlso
                            CompletionDate <> Nothing Then
                            Dim lastcheck As Date
                            If AuditDate >= startOfYear.AddYears(-1) Then lastcheck = AuditDate Else lastcheck = startOfYear.AddYears(-1)
                            Dim MPlast As ManagementResult = DoManagementAudit(RCrows, lastcheck, endOfYear.AddYears(-1))
                            criteria = patient.newCriteria("Management plan: previous year", readcodes.GetWhere("ManPlan"))
                            MPlast.AddDebug(criteria, AuditDate)
                            If MPlast.Pass Then SearchStart = SVToolMain.startOfYear Else SearchStart = AuditDate
                        End If

                        Dim MP As ManagementResult = DoManagementAudit(RCrows, SearchStart, SearchEnd)
                        criteria = patient.newCriteria("Management plans", readcodes.GetWhere("ManPlan"))
                        MP.AddDebug(criteria, AuditDate)

                    End If
                End If
            Next


            MyBase.DebugPatient(patientKey)
        End If
    End Sub

    ''' <summary>
    ''' Builds the summary, per-criterion, money, budget and icon-legend sections from the counters
    ''' the audit filled, then adds this service's claim totals to the financial summary.
    ''' </summary>
    Protected Overrides Sub CompleteAudit()
        output.AddSummary("Active Patients")
        output.AddSummary("Patients who meet the payment criteria", counts.pass.Value)
        output.AddSummary("Patients who are eligible but do NOT meet the payment criteria", counts.fail.Value, True)
        output.AddSummary("Inactive patients")
        output.AddSummary("Patients who meet the payment criteria", counts.InactivePass.Value)
        output.AddSummary("Patients do NOT meet the payment criteria", counts.InactiveFail.Value, True)
        output.AddSummary("Enhanced Service Register")
        output.AddSummary("Number of patients currently on the register", counts.OnRegister.Value)
        output.AddSummary("Number of active patients on the register", counts.TotalActivePatients)
        output.AddSummary("Number of inactive patients on the register", counts.TotalInactivePatients)
        output.AddSummary("Number of patients who commenced this year", counts.CommencedThisYear.Value)
        output.AddSummary("Number of patients who completed this year", counts.CompletedThisYear.Value)

        output.addCriteria("Active patients")
        ' Fails per criterion are derived rather than counted: the included patients in the group
        ' minus those passing that criterion.
        output.addCriteria("Diagnosis", counts.ActivePassDiag.Value, counts.TotalActivePatients - counts.ActivePassDiag.Value)
        output.addCriteria("Counselling / Detox", counts.ActivePassDetox.Value, counts.TotalActivePatients - counts.ActivePassDetox.Value)
        output.addCriteria("Alcohol Consumption", counts.ActivePassCons.Value, counts.TotalActivePatients - counts.ActivePassCons.Value)
        output.addCriteria("Management Plan", counts.ActivePassMan.Value, counts.TotalActivePatients - counts.ActivePassMan.Value)
        output.addCriteria("Inactive patients")
        output.addCriteria("Diagnosis", counts.InactivePassDiag.Value, counts.TotalInactivePatients - counts.InactivePassDiag.Value)
        output.addCriteria("Counselling / Detox", counts.InactivePassDetox.Value, counts.TotalInactivePatients - counts.InactivePassDetox.Value)
        output.addCriteria("Alcohol Consumption", counts.InactivePassCons.Value, counts.TotalInactivePatients - counts.InactivePassCons.Value)
        output.addCriteria("Management Plan", counts.InactivePassMan.Value, counts.TotalInactivePatients - counts.InactivePassMan.Value)

        output.AddMoney("Active patients", True)
        ' Payment is Decimal, so the product is converted to Double for output. Inactive passes
        ' are shown as possible income only, since they are not exported as claims.
        output.AddMoney("Total income currently available for this year", CDbl(Payment * counts.pass.Value))
        output.AddMoney("Possible additional unearned income if failing patients pass", CDbl(Payment * counts.fail.Value), True)
        output.AddMoney("Inactive patients", True)
        output.AddMoney("Total possible income for this year", CDbl(Payment * counts.InactivePass.Value), "No claims will be submitted for inactive patients." & vbNewLine & "You must extend or complete any inactive patient to generate a claim in this financial year")
        output.AddMoney("Possible additional unearned income if failing patients pass", CDbl(Payment * counts.InactiveFail.Value), True, "No claims will be submitted for inactive patients." & vbNewLine & "You must extend or complete any inactive patient to generate a claim in this financial year")

        Dim Budget As Decimal = SVToolMain.ServiceControls.getBudget("Alcohol Users")
        output.AddMoney("Budget", True)
        output.AddMoney("Annual Budget", CDbl(Budget))
        ' The budget comparison is only added when a budget has been set for the service.
        If Budget <> 0 Then output.AddAnnualBudget(Payment * counts.pass.Value, Budget)

        output.AddIcon("Patient Icons")
        output.AddIcon(SVToolMain.TreeIcon.CircleCrossRed, "Failed", "")
        output.AddIcon(SVToolMain.TreeIcon.CircleTickGreen, "Passed", "")
        output.AddIcon(SVToolMain.TreeIcon.SquareCrossRed, "Failed and Enhanced Service Complete", "")
        output.AddIcon(SVToolMain.TreeIcon.SquareTickGreen, "Passed and Enhanced Service Complete", "")
        output.AddIcon("Criteria Icons")
        output.AddIcon(SVToolMain.TreeIcon.Test, "Passed", "")
        output.AddIcon(SVToolMain.TreeIcon.Alert, "Failed", "")

        SVToolMain.AddToFinancial(_MainDataSet, ServiceName, counts.pass.Value, Budget, Payment * counts.pass.Value)

    End Sub

    ''' <summary>
    ''' Scans plan rows sorted by ascending date and records one plan per distinct date. It then
    ''' treats each row on or after SearchStart as the opening of a window of up to 12 months,
    ''' ending no later than SearchEnd, and counts the later distinct dates inside it. SearchEnd
    ''' arrives as text and is converted back with CDate for each comparison.
    ''' </summary>
    Protected Function DoManagementAudit(ByVal RCrows As DataRow(), ByVal SearchStart As Date, ByVal SearchEnd As String) As ManagementResult
        Dim Result As New ManagementResult(SearchStart, SearchEnd)
        If RCrows.Length > 0 Then

            Dim lastDate As Date = Nothing
            ' Several codes on the same day make one plan, because rows are in date order and a
            ' row is only added when its date differs from the previous row.
            For Each rcRow As DataRow In RCrows
                Dim ManDate As Date = CDate(rcRow("StartDate")).Date
                If ManDate <> lastDate Then
                    Result.AddPlan(ManDate, CStr(rcRow("ReadCode")), CStr(rcRow("Source")))
                End If
                lastDate = ManDate
            Next

            Dim EndSearch As Integer
            ' Each row on or after SearchStart opens a window. ReportFrom keeps the index of the
            ' first such row.
            For FirstCode As Integer = 0 To RCrows.GetUpperBound(0)
                Dim FirstManDate As Date = CDate(RCrows(FirstCode)("StartDate")).Date
                If FirstManDate >= SearchStart Then
                    If Result.ReportFrom = -1 Then Result.ReportFrom = FirstCode

                    EndSearch = FirstCode + 1
                    Dim EndDate As Date
                    ' The window ends 12 months after the opening plan or at SearchEnd, whichever
                    ' is earlier. For example, a plan on 01/06/2020 with SearchEnd 31/03/2021 gets
                    ' a window ending 31/03/2021.
                    If FirstManDate.AddMonths(12) > CDate(SearchEnd) Then
                        EndDate = CDate(SearchEnd)
                    Else
                        EndDate = FirstManDate.AddMonths(12)
                    End If

                    lastDate = Nothing
                    Dim LinkedPlans As Integer = 0
                    ' Later rows are scanned to the end of the array. Only dates after the opening
                    ' date and within the window count, and each date counts once.
                    If EndSearch <= RCrows.GetUpperBound(0) Then
                        ' Seeding lastDate with the opening date stops further rows of that same
                        ' day being counted as links.
                        lastDate = FirstManDate
                        For LinkCode As Integer = EndSearch To RCrows.GetUpperBound(0)
                            Dim LinkDate As Date = CDate(RCrows(LinkCode)("Startdate")).Date
                            If lastDate <> LinkDate Then
                                lastDate = LinkDate
                                If LinkDate > FirstManDate AndAlso LinkDate <= EndDate Then LinkedPlans += 1
                            End If
                        Next
                    End If
                    Result.SetLinkedPlans(FirstManDate, LinkedPlans)
                    ' Two linked plans plus the opening plan make the three required. For example,
                    ' plans on 01/04, 01/08 and 01/12 give the first plan 2 links and a pass; any
                    ' single window is enough.
                    If LinkedPlans >= 2 Then Result.Pass = True
                End If
            Next
        End If
        Return Result
    End Function

    ''' <summary>
    ''' Holds the outcome of one plan search: the pass flag, one entry per distinct plan date in
    ''' ascending order with its linked-plan count, and the window bounds used for labelling in
    ''' AddNodes, AddDebug and MaxPlans.
    ''' </summary>
    Protected Class ManagementResult
        Public Pass As Boolean = False
        Private ManResults As New Collection(Of ManResult)
        Private Class ManResult
            Friend ManDate As Date = Nothing
            Friend ManReadCode As String = ""
            Friend LinkedPlans As Integer = 0
            Friend source As String = ""
        End Class
        ''' <summary>
        ''' Index into the plan rows of the first row on or after SearchStart, or -1 when none
        ''' qualify.
        ''' </summary>
        Public ReportFrom As Integer = -1
        Private m_SearchStart As Date
        Private m_SearchEnd As Date
        Public Sub New(ByVal SearchStart As Date, ByVal SearchEnd As Date)
            m_SearchStart = SearchStart
            m_SearchEnd = SearchEnd
        End Sub
        Public Sub AddPlan(ByVal PlanDate As Date, ByVal PlanRC As String, ByVal Source As String)
            Dim NewPlan As New ManResult
            NewPlan.ManDate = PlanDate
            NewPlan.ManReadCode = PlanRC
            NewPlan.source = Source
            ManResults.Add(NewPlan)
        End Sub
        Public ReadOnly Property HasManagementPlans() As Boolean
            Get
                If ManResults.Count > 0 Then
                    Return True
                Else
                    Return False
                End If
            End Get
        End Property
        ''' <summary>
        ''' Plans are added in ascending date order, so the last entry is the newest plan regardless
        ''' of the search window. With no plans it returns the Nothing date.
        ''' </summary>
        Public ReadOnly Property MostRecentPlan() As Date
            Get
                If ManResults.Count > 0 Then
                    Return ManResults(ManResults.Count - 1).ManDate
                Else
                    Return Nothing
                End If
            End Get
        End Property
        ''' <summary>
        ''' Writes the count onto the first plan with that date. Because plans are stored once per
        ''' date, repeated calls for same-day rows land on the same entry.
        ''' </summary>
        Public Sub SetLinkedPlans(ByVal InitialPlanDate As Date, ByVal LinkedPlans As Integer)
            For Each Plan As ManResult In ManResults
                If Plan.ManDate = InitialPlanDate Then
                    Plan.LinkedPlans = LinkedPlans
                    Exit For
                End If
            Next
        End Sub
        ''' <summary>
        ''' Lists each plan between the episode start and the search end. Plans before the search
        ''' start are grey, with the rule that rejected them. A plan with at least two links is
        ''' green and makes the next LinkedPlans plans green too; for example, links of 2, 0, 0, 0
        ''' give green, green, green, red. Any other plan is red.
        ''' </summary>
        Public Sub AddNodes(ByVal manNode As TreeNode, ByVal InitialStart As Date)
            Dim PlansToShow As Integer = 0
            For Each Plan As ManResult In ManResults
                If Plan.ManDate >= InitialStart And Plan.ManDate <= m_SearchEnd Then
                    If Plan.ManDate < m_SearchStart Then
                        Dim Description As String
                        If Plan.ManDate <= ServiceStart Then
                            Description = "Only clinical management plans from the " &
                            ServiceStart.ToLongDateString & " are accepted"
                        ElseIf Plan.ManDate >= SVToolMain.startOfYear.AddYears(-1) And Plan.ManDate < SVToolMain.startOfYear Then
                            Description = "Clinical management plans from the previous financial year are only accepted if the " & _
                            "following conditions are met:" & vbNewLine & vbNewLine & "  • The patient did not have 3 management plans " & _
                            "during the previous financial year." & vbNewLine & "  • The patient started the episode of care during the " & _
                            "previous financial year." & vbNewLine & "  • The patient completed the episode of care during the current financial year."
                        Else
                            Description = "Clinical management plans can only be accepted from the current and previous financial year"
                        End If
                        SVToolMain.addNode(manNode, SVToolMain.TreeIcon.Result, Plan.ManDate.ToString("dd/MM/yyyy") & " - Clinical management plan", Description & vbNewLine & vbNewLine & "Read code: " & Plan.ManReadCode, "Clinical Management Plan on " & Plan.ManDate.ToString("dd/MM/yyyy"), Drawing.Color.DarkGray)
                    Else
                        ' A later plan with its own qualifying run resets the countdown to its own
                        ' link count.
                        If Plan.LinkedPlans >= 2 Then
                            PlansToShow = Plan.LinkedPlans
                            SVToolMain.addNode(manNode, SVToolMain.TreeIcon.Test, Plan.ManDate.ToString("dd/MM/yyyy") & " - Clinical management plan", "Read code: " & Plan.ManReadCode, "Clinical Management Plan", Drawing.Color.DarkGreen)
                        ElseIf PlansToShow > 0 Then
                            PlansToShow -= 1
                            SVToolMain.addNode(manNode, SVToolMain.TreeIcon.Test, Plan.ManDate.ToString("dd/MM/yyyy") & " - Clinical management plan", "Read code: " & Plan.ManReadCode, "Clinical Management Plan", Drawing.Color.DarkGreen)
                        Else
                            SVToolMain.addNode(manNode, SVToolMain.TreeIcon.Alert, Plan.ManDate.ToString("dd/MM/yyyy") & " - Clinical management plan", "This clinical management plan was not recorded with in a 12 month period containing 2 other accepted plans" & vbNewLine & "Read code: " & Plan.ManReadCode, "Clinical Management Plan", Drawing.Color.Red)
                        End If
                    End If
                End If
            Next
        End Sub

        ''' <summary>
        ''' Mirrors AddNodes for the debugger, adding one note per plan and marking the criterion
        ''' passed when any plan has two or more links. The countdown of plans already covered works
        ''' the same way.
        ''' </summary>
        Public Sub AddDebug(ByRef c As ServiceDebug.debugCriteria, ByVal InitialStart As Date)
            Dim plansToAdd As Integer = 0
            For Each Plan As ManResult In ManResults
                Dim note As String = ""
                ' Plans are only stored for dates that differ from the previous row, so a Nothing
                ' date is reported as a duplicate.
                If Plan.ManDate <> Nothing Then
                    If Plan.ManDate < InitialStart Then
                        note = "Skipped: before current episode"
                    ElseIf Plan.ManDate >= InitialStart And Plan.ManDate <= m_SearchEnd Then
                        If Plan.ManDate < m_SearchStart Then
                            If m_SearchStart = ServiceStart Then
                                note = "Skipped: only clinical management plans since " & ServiceStart.ToLongDateString & " are accepted"
                            Else
                                note = "Skipped: management plans from the previous financial year not accepted"
                            End If
                        Else
                            If Plan.LinkedPlans >= 2 Then
                                c.passed = True
                                note = "Passed: This plan is in a 12 month period along with the following " &
                                    Plan.LinkedPlans & " plans"
                                plansToAdd = Plan.LinkedPlans
                            ElseIf plansToAdd > 0 Then
                                note = "Passed: This plan is in a 12 month period with the preceding plans"
                                plansToAdd -= 1
                            Else
                                note = "Failed: Not with in a 12 month period with 2 more plans"
                            End If
                        End If
                    Else
                        note = "Skipped: after current episode"
                    End If
                Else
                    note = "Skipped: duplicate"
                End If
                c.addEvent(Plan.ManReadCode, Plan.ManDate, "", Plan.source, note)
            Next
        End Sub

        ''' <summary>
        ''' The size of the longest run, links plus the opening plan, among plans inside the search
        ''' window. It returns 0 when none fall inside.
        ''' </summary>
        Public ReadOnly Property MaxPlans() As Integer
            Get
                Dim max As Integer = 0
                For Each Plan As ManResult In ManResults
                    If Plan.ManDate >= m_SearchStart And Plan.ManDate <= m_SearchEnd Then
                        If Plan.LinkedPlans + 1 > max Then max = Plan.LinkedPlans + 1
                    End If
                Next
                Return max
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The base reset runs first, then the excluded group is replaced so a fresh audit starts with
    ''' it empty.
    ''' </summary>
    Public Overrides Sub ResetService()
        MyBase.ResetService()
        Excluded = New TreeNode("Enhanced Service complete before start of financial year")

    End Sub

    ''' <summary>
    ''' Opens the payment report bound to the whole audit table, passing the per-patient payment,
    ''' practice details and audit end as report parameters.
    ''' </summary>
    Private Sub PaymentReport(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuPayment.Click, BtnPayment.Click
        Dim frmReport As New Reports()
        frmReport.Text = "TalriVik SV - Alcohol Users Payment Report"
        Dim rptReport As New hi_AlcoholUsers_Payment
        frmReport.CrystalReportViewer1.ReportSource = rptReport
        rptReport.SetDataSource(_AuditTable)
        rptReport.ParameterFields("Payment").CurrentValues.AddValue(Payment)
        rptReport.ParameterFields("PracticeName").CurrentValues.AddValue(SVToolMain.PracticeName)
        rptReport.ParameterFields("PracticeCode").CurrentValues.AddValue(SVToolMain.PracticeCode)
        rptReport.ParameterFields("AuditEnd").CurrentValues.AddValue(SVToolMain.AuditEnd)
        frmReport.Show()
    End Sub

    ''' <summary>
    ''' Click fires on the button that was clicked, and the tree is rebuilt only when that button is
    ''' the checked one, which switches the grouping used by LocalNodes.
    ''' </summary>
    Private Sub RadioByPass_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioByPass.Click
        If RadioByPass.Checked Then createNodes()
    End Sub

    Private Sub RadioByPatient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioByPatient.Click
        If RadioByPatient.Checked Then createNodes()
    End Sub
    ''' <summary>
    ''' Plain-text summary built from the counter properties, so it reflects the most recent audit
    ''' run.
    ''' </summary>
    Public Overrides ReadOnly Property Summary() As String
        Get
            Return "Alcohol Users" & vbNewLine & vbNewLine & "Number of active patient claims: " & ActivePass &
                                    vbNewLine & "Number of active patients failing: " & ActiveFail &
                                    vbNewLine & "Number of inactive patients which would generate claims if active: " & InactivePass &
                                    vbNewLine & "Number of inactive patients who are failing: " & InactiveFail &
                                    vbNewLine & "Number of patients currently on the alcohol users register: " & RegisterSize

        End Get
    End Property


    Public Overrides ReadOnly Property SummaryData() As String
        Get
            Return ""
        End Get
    End Property
    ''' <summary>
    ''' Opens the register report over the same audit table with the practice details and audit end.
    ''' It passes no payment parameter and leaves the window title unset.
    ''' </summary>
    Private Sub RegisterReport(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuRegister.Click, BtnRegister.Click
        Dim frmReport As New Reports()
        Dim rptReport As New hi_AlcoholUsers_Register
        frmReport.CrystalReportViewer1.ReportSource = rptReport
        rptReport.SetDataSource(_AuditTable)
        rptReport.ParameterFields("PracticeName").CurrentValues.AddValue(SVToolMain.PracticeName)
        rptReport.ParameterFields("PracticeCode").CurrentValues.AddValue(SVToolMain.PracticeCode)
        rptReport.ParameterFields("AuditEnd").CurrentValues.AddValue(SVToolMain.AuditEnd)
        frmReport.Show()
    End Sub

End Class
