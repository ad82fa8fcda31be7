Imports JaltaDor

''' <summary>
''' The local part class: the main window with this part's services, Alcohol Users (an
''' EnhancedService) and Anti-Coagulation (the older standalone form, run by ExecuteAudit).
''' </summary>
Public Class SVToolLocal
    Inherits SVToolMain

    Private AuditTables As New AuditData
    Private AlcoholUsers As hi_AlcoholUsers
    Private AntiCoag As hi_AntiCoagulation
    ''' <summary>
    ''' Anti-Coagulation's entry in availableServices, under the name its budget lookup uses.
    ''' </summary>
    Private AntiCoagControls As ServiceControls
    Private Const AntiCoagName As String = "AntiCoag"
    Private WithEvents AntiCoagRunMenu As New ToolStripMenuItem("Anti-Coagulation")
    Private WithEvents AntiCoagRunButton As New ToolStripMenuItem("Run only Anti-Coagulation")
    ''' <summary>
    ''' The Reports submenu that the last Anti-Coagulation run added; a reset takes it away.
    ''' </summary>
    Private AntiCoagReports As ToolStripItem

    Public Sub New()
        MyBase.New()
        localName = "PribeLia SV Tool"
        localVersion = My.Application.Info.Version.ToString(3)
        CheckVersion = True
    End Sub

    ''' <summary>
    ''' Builds the services once and offers them; on each run adds Anti-Coagulation's triggers,
    ''' read codes and scripts to the run's queries when it is enabled.
    ''' </summary>
    Public Overrides Sub initServices()
        If AlcoholUsers Is Nothing Then
            AlcoholUsers = New hi_AlcoholUsers(AuditTables.AlcoholUsersPatients)
            Dim alcohol As New ServiceControls
            alcohol.serviceName = AlcoholUsers.ServiceName
            alcohol.fullName = AlcoholUsers.ServiceName
            alcohol.settingsChkBox = AlcoholUsers.SettingsChkBox
            alcohol.runMenuItem = AlcoholUsers.RunMenuItem
            alcohol.runSplitBtnItem = AlcoholUsers.RunSplitBtnItem
            alcohol.budgetTxt = AlcoholUsers.BudgetTxt
            alcohol.DefaultValue = AlcoholUsers.DefaultValue
            availableServices.Add(alcohol)

            AntiCoagControls = New ServiceControls
            AntiCoagControls.serviceName = AntiCoagName
            AntiCoagControls.fullName = "Anti-Coagulation"
            AntiCoagControls.settingsChkBox = New CheckBox
            AntiCoagControls.settingsChkBox.Text = "Anti-Coagulation"
            AntiCoagControls.runMenuItem = AntiCoagRunMenu
            AntiCoagControls.runSplitBtnItem = AntiCoagRunButton
            availableServices.Add(AntiCoagControls)
        End If

        If AntiCoagControls.settingsChkBox.Checked Then
            QueryReadcodes.AddTrigger(AntiCoagName, 1, AntiCoag.GetTriggers)
            QueryReadcodes.Add(True, "", 0, AntiCoag.GetReadCodes)
            ScriptOr = AppendSqlOr(ScriptOr, "BNFCode LIKE " & hi_AntiCoagulation.Scripts)
        End If
    End Sub

    ''' <summary>
    ''' Runs on the audit thread after the EnhancedServices: Anti-Coagulation when it is enabled
    ''' and selected.
    ''' </summary>
    Public Overrides Sub ExecuteAudit()
        If AntiCoagControls.settingsChkBox.Checked And (CurrentService = "" Or CurrentService = AntiCoagName) And Not AntiCoag.AuditCompleted Then
            Try
                AntiCoag.DoAudit(MainBackgroundWorker)
                If AntiCoag.NoPatients Then AuditNoPatients.Add(AntiCoagControls.fullName)
            Catch ex As Exception
                AuditFailed.Add(AntiCoagControls.fullName)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Anti-Coagulation's tab, tree, output and reports once the run has finished.
    ''' </summary>
    Private Sub AntiCoagResults(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles MainBackgroundWorker.RunWorkerCompleted
        If AntiCoag.AuditCompleted And Not TabControlServices.TabPages.Contains(AntiCoag.getTab) Then
            TabControlServices.TabPages.Add(AntiCoag.getTab)
            AntiCoag.createNodes()
            AntiCoag.renderOutput()
            AntiCoag.AddReportMenu(ReportsMenu)
            AntiCoagReports = ReportsMenu.DropDownItems(ReportsMenu.DropDownItems.Count - 1)
            removeRunMenuItem(AntiCoagName)
        End If
    End Sub

    Public Overrides Sub DebugPatientLocal(ByVal patientInfo As TreeInfo)
        If patientInfo.ServiceName = AntiCoagControls.fullName Then
            AntiCoag.DebugPatient(patientInfo.PatientKey, RcData.Debug)
        End If
    End Sub

    Public Overrides Sub ResetServices()
        If AntiCoagReports IsNot Nothing Then ReportsMenu.DropDownItems.Remove(AntiCoagReports)
        AntiCoag = New hi_AntiCoagulation(RcData, AuditTables.AntiCoagPatients, treeImageList, ShowErrors)
    End Sub

    Private Sub AntiCoagToggleErrors(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowErrors.Click
        AntiCoag.ToggleErrors(ShowErrors.Checked)
    End Sub

    Private Sub AntiCoagRun(ByVal sender As Object, ByVal e As System.EventArgs) Handles AntiCoagRunMenu.Click, AntiCoagRunButton.Click
        InitAudit(AntiCoagName)
    End Sub
End Class
