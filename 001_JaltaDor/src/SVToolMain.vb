Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports System.IO
Imports System.Security.Cryptography
Imports System.Xml
Imports System.Net.Mail
Imports System.Windows.Forms

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SVToolMain

    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form dispose its controls and window handle even if disposing
        ' the component container throws.
        Try
            ' When disposing is False the call comes from the finaliser, so other managed objects
            ' are left alone. The container is Nothing if the designer never created non-visual
            ' components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelRun As System.Windows.Forms.Panel
    Friend WithEvents ReportsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents treeImageList As System.Windows.Forms.ImageList
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents ExportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolTipInfo As System.Windows.Forms.ToolTip
    Friend WithEvents toLabel As System.Windows.Forms.Label
    Friend WithEvents runToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents PanelMain As System.Windows.Forms.Panel
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowStatusBarToolStripMI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowErrors As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Test2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBoxBackground As System.Windows.Forms.PictureBox
    Friend WithEvents TabPageExport As System.Windows.Forms.TabPage
    Friend WithEvents ExportDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ExportBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents btnEndOfYearRep As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents PanelExport As System.Windows.Forms.Panel
    Friend WithEvents ImportDebugMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelOr As System.Windows.Forms.Label
    Friend WithEvents PanelStatus As System.Windows.Forms.Panel
    Friend WithEvents LabelStatus As System.Windows.Forms.Label
    Friend WithEvents btnSubmit As System.Windows.Forms.Button
    Friend WithEvents gotoSubmitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuPrintBlankClaim As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuCreateClaim As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatientDebuggerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloadBackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitTalriVikWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPageNews As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowserNews As System.Windows.Forms.WebBrowser
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelDefault As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxTrustLogo As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItemReset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Delete As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents SurnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForenameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServiceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegisteredClinician As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripMenuItemPeriodSummary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents rangeToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LabelPeriod As System.Windows.Forms.Label
    Friend WithEvents LabelSelect As System.Windows.Forms.Label
    Friend WithEvents MenuEOYModule As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForAddonsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEOYrun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuForceEOYUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelReportRun As System.Windows.Forms.Panel
    Friend WithEvents PanelSubmitRun As System.Windows.Forms.Panel
    Friend WithEvents DataPumpRunLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Boolean to tell whether the log file has been redimensioned
    ''' </summary>
    ''' <remarks></remarks>
    Dim LogRedim As Boolean

    ''' <summary>
    ''' Variable to hold the server location of the configuration database
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared ServerName As String

    ''' <summary>
    ''' Name of the reports database
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared ReportsDB As String

    Public Shared PracticeName As String
    Public Shared PracticeCode As String
    Public Shared CHP As String
    Public Shared PracticeSize As Integer
    Public Shared ConnectionString As String
    Public Shared UserEmail As String
    Public Shared MailServer As String
    ''' <summary>
    ''' SmtpClient.Port is an Integer, so this text has to be parsed before use. An empty or
    ''' non-numeric value will not convert.
    ''' </summary>
    Public Shared MailPort As String
    Public Shared MailUserName As String
    Public Shared MailPassword As String
    Public Shared MailUseSSL As Boolean

    Public Shared DPVersion As String
    ''' <summary>
    ''' An unassigned DateTime holds DateTime.MinValue rather than Nothing, so "not set" cannot be
    ''' told apart by a null check. The same goes for the audit and year dates below.
    ''' </summary>
    Public Shared DPDate As DateTime

    Public Shared ReceiptEmail As String
    Public Shared SubmissionDir As String

    ''' <summary>
    ''' Name and version of the tool, set by the local part class. The name is the one the vendor's
    ''' update and end-of-year lists know the tool by.
    ''' </summary>
    Public Shared localName As String
    Public Shared localVersion As String

    'clinical system in use, one at most (settings)
    Public Shared UseGPass As Boolean
    Public Shared UseVision As Boolean
    Public Shared UseEMIS As Boolean

    Public Shared EnableReceiptEmail As Boolean = True
    ''' <summary>
    ''' Nothing prints a force claim in this part, so the print option is not offered.
    ''' </summary>
    Public Shared EnablePrintForcedClaims As Boolean = False
    Public Shared EnableEmailForcedClaims As Boolean = True

    ''' <summary>
    ''' The CHPs a practice may submit to, with their submission addresses. Filled at start-up.
    ''' </summary>
    Public Shared CHPlist As locationsList
    Public Const ServerSuffix As String = ".mailhost.example"
    ''' <summary>
    ''' Outgoing mail server offered by Settings' reset button and used by default mail when the
    ''' vendor's mail settings can't be had.
    ''' </summary>
    Public Const EmailDefaultServer As String = "localhost"
    Public Const EmailDefaultPort As String = "2525"
    Public Const EmailDefaultUseSSL As Boolean = False
    Public Const mailSettingsUrl As String = "http://updates.example/versions/EmailSettings.talrivik"
    ''' <summary>
    ''' Registry defaults for the end-of-year module before one has been downloaded.
    ''' </summary>
    Public Const EOYDefaultFileName As String = ""
    Public Const EOYDefaultVersion As Long = 0

    ''' <summary>
    ''' Public constants are copied into every assembly that references them at compile time.
    ''' Changing one means rebuilding those assemblies too, or they keep the old value.
    ''' </summary>
    Public Const helpDeskEmail As String = "support@helpdesk.example"
    Public Const defaultCHI As String = "1000000000"
    Public Const updateURL As String = "http://updates.example/versions/sv_updates.xml"
    ''' <summary>
    ''' The vendor's news page, shown on the Latest News tab.
    ''' </summary>
    Protected NewsURL As String = "http://updates.example/news/sv_news.htm"
    ''' <summary>
    ''' Encryption password used for AES encrypted strings.
    ''' </summary>
    ''' <remarks>This isn't a key, it's a password, used to derive a key from.
    ''' Can change this value, however existing data will be broken so you should not do this.</remarks>
    Friend Const EncryptionKey As String = "ENCRYPTION_PASSWORD_PLACEHOLDER"

    Private NavComplete As Boolean
    Public LaunchEOY As Boolean
    Public Shared runStarted As Boolean
    Public Shared debugViewed As Boolean
    Protected CheckVersion As Boolean

    Public Shared submissionAudit As Boolean
    ''' <summary>
    ''' Set by addToFails; lets the All fails report open. Cleared by ResetTool.
    ''' </summary>
    Public Shared HasFails As Boolean
    ''' <summary>
    ''' The right-click menu every service tree shares (ServiceTab.treeContextMenu). Its items are
    ''' added at start-up.
    ''' </summary>
    Public Shared TreeContextMenu As New ContextMenu
    ''' <summary>
    ''' Decimal keeps the exact decimal amounts that Double would round in binary.
    ''' </summary>
    Public Shared totalAnnualBudget As Decimal
    ''' <summary>
    ''' This field stays Nothing until a collection is assigned to it, so adding to it or reading
    ''' from it before then throws a NullReferenceException. The same applies to AuditNoPatients.
    ''' </summary>
    Public AuditFailed As System.Collections.ObjectModel.Collection(Of String)
    Public AuditNoPatients As System.Collections.ObjectModel.Collection(Of String)
    Friend WithEvents menuEoYReport As System.Windows.Forms.ToolStripMenuItem
    Public careString As String
    Public auditRun As Boolean
    Public Shared monthno As Integer
    Public Shared AuditStart As DateTime
    Public Shared AuditEnd As DateTime
    Public Shared endOfYear As DateTime
    Public Shared startOfYear As DateTime
    Public Shared TotalPatients As Integer
    ''' <summary>
    ''' ProgressBar.Value takes an Integer between Minimum and Maximum. This value must be converted
    ''' and kept in that range, or setting it throws ArgumentOutOfRangeException.
    ''' </summary>
    Public progressPercent As Decimal
    Public claimCount As Integer
    Public queryError As Boolean
    Public CurrentService As String
    Public useScreeningEvents As Boolean



    Public ScriptOr As String

    Public QueryReadcodes As readCodeList
    Public QueryCareValues As CareValueList
    Public QueryScripts As ScriptList

    Public Shared UseOutlook As Boolean
    Public Shared UseSMTPmail As Boolean
    ''' <summary>
    ''' These are MenuItem objects for the older ContextMenu API, not the ToolStripMenuItem type
    ''' used by the main menu. The two types cannot be mixed in one menu.
    ''' </summary>
    Friend WithEvents contextClaim As System.Windows.Forms.MenuItem
    Friend WithEvents ContextEmailClaim As System.Windows.Forms.MenuItem
    Friend WithEvents contextDebug As System.Windows.Forms.MenuItem
    Friend WithEvents contextColapse As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' This field is not declared WithEvents, so Handles clauses cannot bind to it. Its Click
    ''' handler has to be attached with AddHandler.
    ''' </summary>
    Public contextExtras As System.Windows.Forms.MenuItem
    Public Shared UseDefaultMail As Boolean
    Public Shared DefaultToOutlook As Boolean
    Public Shared AuditDuration As Integer
    ''' <summary>
    ''' This shared field holds a reference to a form control. Controls may only be touched on the
    ''' thread that created them, so code running in a BackgroundWorker's DoWork must reach them
    ''' through ReportProgress, RunWorkerCompleted or Invoke.
    ''' </summary>
    Public Shared ES_labelStatus As System.Windows.Forms.Label
    Public Shared ES_statusPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' There is one menu item per calendar month, from January to December.
    ''' </summary>
    Friend WithEvents btnRunJan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRunFeb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRunMar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRunApr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRunMay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRunJun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRunJul As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRunAug As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRunSep As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRunOct As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRunNov As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRunDec As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuAllFails As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFinSummary As System.Windows.Forms.ToolStripMenuItem
    Private NewsUri As UriBuilder

End Class
