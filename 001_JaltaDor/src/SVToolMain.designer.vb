Partial Class SVToolMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SVToolMain))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.MainMenu = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMI = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckForAddonsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuEOYModule = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuEOYrun = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuForceEOYUpdate = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportDebugMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMI = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowStatusBarToolStripMI = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowErrors = New System.Windows.Forms.ToolStripMenuItem
        Me.PatientDebuggerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Test2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.gotoSubmitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ActionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RunMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemReset = New System.Windows.Forms.ToolStripMenuItem
        Me.menuPrintBlankClaim = New System.Windows.Forms.ToolStripMenuItem
        Me.menuCreateClaim = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemPeriodSummary = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VisitTalriVikWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DataPumpRunLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.treeImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.MainBackgroundWorker = New System.ComponentModel.BackgroundWorker
        Me.DTPEnd = New System.Windows.Forms.DateTimePicker
        Me.DTPStart = New System.Windows.Forms.DateTimePicker
        Me.ToolTipInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnExport = New System.Windows.Forms.Button
        Me.toLabel = New System.Windows.Forms.Label
        Me.runToolStrip = New System.Windows.Forms.ToolStrip
        Me.RunSplitButton = New System.Windows.Forms.ToolStripSplitButton
        Me.PanelRun = New System.Windows.Forms.Panel
        Me.PanelReportRun = New System.Windows.Forms.Panel
        Me.LabelSelect = New System.Windows.Forms.Label
        Me.PanelSubmitRun = New System.Windows.Forms.Panel
        Me.LabelPeriod = New System.Windows.Forms.Label
        Me.rangeToolStrip = New System.Windows.Forms.ToolStrip
        Me.rangeSplitButton = New System.Windows.Forms.ToolStripSplitButton
        Me.LabelOr = New System.Windows.Forms.Label
        Me.PanelMain = New System.Windows.Forms.Panel
        Me.TabControlServices = New System.Windows.Forms.TabControl
        Me.TabPageNews = New System.Windows.Forms.TabPage
        Me.WebBrowserNews = New System.Windows.Forms.WebBrowser
        Me.PanelDefault = New System.Windows.Forms.Panel
        Me.PictureBoxTrustLogo = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.TabPageExport = New System.Windows.Forms.TabPage
        Me.ExportDataGridView = New System.Windows.Forms.DataGridView
        Me.Delete = New System.Windows.Forms.DataGridViewButtonColumn
        Me.SurnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ForenameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ServiceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StartDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RegisteredClinician = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExportBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RcData = New JaltaDor.RCData
        Me.PanelExport = New System.Windows.Forms.Panel
        Me.btnSubmit = New System.Windows.Forms.Button
        Me.btnEndOfYearRep = New System.Windows.Forms.Button
        Me.LabelVersion = New System.Windows.Forms.Label
        Me.PictureBoxBackground = New System.Windows.Forms.PictureBox
        Me.PanelStatus = New System.Windows.Forms.Panel
        Me.LabelStatus = New System.Windows.Forms.Label
        Me.ProgressBarMain = New System.Windows.Forms.ProgressBar
        Me.DownloadBackgroundWorker = New System.ComponentModel.BackgroundWorker
        Me.ExportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainMenu.SuspendLayout()
        Me.runToolStrip.SuspendLayout()
        Me.PanelRun.SuspendLayout()
        Me.PanelReportRun.SuspendLayout()
        Me.PanelSubmitRun.SuspendLayout()
        Me.rangeToolStrip.SuspendLayout()
        Me.PanelMain.SuspendLayout()
        Me.TabControlServices.SuspendLayout()
        Me.TabPageNews.SuspendLayout()
        Me.PanelDefault.SuspendLayout()
        CType(Me.PictureBoxTrustLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageExport.SuspendLayout()
        CType(Me.ExportDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExportBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RcData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelExport.SuspendLayout()
        CType(Me.PictureBoxBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelStatus.SuspendLayout()
        CType(Me.ExportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu
        '
        Me.MainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ViewMenu, Me.ActionsToolStripMenuItem, Me.ReportsMenu, Me.HelpToolStripMenuItem})
        Me.MainMenu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(802, 24)
        Me.MainMenu.TabIndex = 1
        Me.MainMenu.Text = "MenuStrip1"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMI, Me.CheckForAddonsToolStripMenuItem, Me.MenuEOYModule, Me.ImportDebugMenu, Me.ExitToolStripMI})
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.ShortcutKeyDisplayString = ""
        Me.FileMenu.Size = New System.Drawing.Size(35, 20)
        Me.FileMenu.Text = "File"
        '
        'SettingsToolStripMI
        '
        Me.SettingsToolStripMI.Name = "SettingsToolStripMI"
        Me.SettingsToolStripMI.Size = New System.Drawing.Size(178, 22)
        Me.SettingsToolStripMI.Text = "Settings"
        '
        'CheckForAddonsToolStripMenuItem
        '
        Me.CheckForAddonsToolStripMenuItem.Name = "CheckForAddonsToolStripMenuItem"
        Me.CheckForAddonsToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.CheckForAddonsToolStripMenuItem.Text = "Add-ons"
        '
        'MenuEOYModule
        '
        Me.MenuEOYModule.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuEOYrun, Me.MenuForceEOYUpdate})
        Me.MenuEOYModule.Name = "MenuEOYModule"
        Me.MenuEOYModule.Size = New System.Drawing.Size(178, 22)
        Me.MenuEOYModule.Text = "End of Year Module"
        Me.MenuEOYModule.Visible = False
        '
        'MenuEOYrun
        '
        Me.MenuEOYrun.Name = "MenuEOYrun"
        Me.MenuEOYrun.Size = New System.Drawing.Size(150, 22)
        Me.MenuEOYrun.Text = "Run"
        '
        'MenuForceEOYUpdate
        '
        Me.MenuForceEOYUpdate.Name = "MenuForceEOYUpdate"
        Me.MenuForceEOYUpdate.Size = New System.Drawing.Size(150, 22)
        Me.MenuForceEOYUpdate.Text = "Force Update"
        '
        'ImportDebugMenu
        '
        Me.ImportDebugMenu.Name = "ImportDebugMenu"
        Me.ImportDebugMenu.Size = New System.Drawing.Size(178, 22)
        Me.ImportDebugMenu.Text = "Import Debug"
        Me.ImportDebugMenu.Visible = False
        '
        'ExitToolStripMI
        '
        Me.ExitToolStripMI.Name = "ExitToolStripMI"
        Me.ExitToolStripMI.Size = New System.Drawing.Size(178, 22)
        Me.ExitToolStripMI.Text = "Exit"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowStatusBarToolStripMI, Me.ShowErrors, Me.PatientDebuggerToolStripMenuItem, Me.Test2ToolStripMenuItem, Me.gotoSubmitToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(41, 20)
        Me.ViewMenu.Text = "View"
        '
        'ShowStatusBarToolStripMI
        '
        Me.ShowStatusBarToolStripMI.Checked = True
        Me.ShowStatusBarToolStripMI.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowStatusBarToolStripMI.Name = "ShowStatusBarToolStripMI"
        Me.ShowStatusBarToolStripMI.Size = New System.Drawing.Size(169, 22)
        Me.ShowStatusBarToolStripMI.Text = "Show Status Bar"
        Me.ShowStatusBarToolStripMI.Visible = False
        '
        'ShowErrors
        '
        Me.ShowErrors.Name = "ShowErrors"
        Me.ShowErrors.Size = New System.Drawing.Size(169, 22)
        Me.ShowErrors.Text = "Show Errors"
        '
        'PatientDebuggerToolStripMenuItem
        '
        Me.PatientDebuggerToolStripMenuItem.Enabled = False
        Me.PatientDebuggerToolStripMenuItem.Name = "PatientDebuggerToolStripMenuItem"
        Me.PatientDebuggerToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.PatientDebuggerToolStripMenuItem.Text = "Patient Debugger"
        '
        'Test2ToolStripMenuItem
        '
        Me.Test2ToolStripMenuItem.Name = "Test2ToolStripMenuItem"
        Me.Test2ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Test2ToolStripMenuItem.Text = "test2"
        Me.Test2ToolStripMenuItem.Visible = False
        '
        'gotoSubmitToolStripMenuItem
        '
        Me.gotoSubmitToolStripMenuItem.Name = "gotoSubmitToolStripMenuItem"
        Me.gotoSubmitToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.gotoSubmitToolStripMenuItem.Text = "View Submisson"
        Me.gotoSubmitToolStripMenuItem.Visible = False
        '
        'ActionsToolStripMenuItem
        '
        Me.ActionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RunMenu, Me.MenuItemReset, Me.menuPrintBlankClaim, Me.menuCreateClaim, Me.ToolStripMenuItemPeriodSummary})
        Me.ActionsToolStripMenuItem.Name = "ActionsToolStripMenuItem"
        Me.ActionsToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.ActionsToolStripMenuItem.Text = "Actions"
        '
        'RunMenu
        '
        Me.RunMenu.Name = "RunMenu"
        Me.RunMenu.Size = New System.Drawing.Size(239, 22)
        Me.RunMenu.Text = "Run another service"
        Me.RunMenu.Visible = False
        '
        'MenuItemReset
        '
        Me.MenuItemReset.Enabled = False
        Me.MenuItemReset.Name = "MenuItemReset"
        Me.MenuItemReset.Size = New System.Drawing.Size(239, 22)
        Me.MenuItemReset.Text = "Return to main screen"
        Me.MenuItemReset.ToolTipText = "This will clear all the results of the current run" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and return you to the main" & _
            " screen allowing you" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to start a fresh search."
        '
        'menuPrintBlankClaim
        '
        Me.menuPrintBlankClaim.Name = "menuPrintBlankClaim"
        Me.menuPrintBlankClaim.Size = New System.Drawing.Size(239, 22)
        Me.menuPrintBlankClaim.Text = "Print blank force claim document"
        '
        'menuCreateClaim
        '
        Me.menuCreateClaim.Name = "menuCreateClaim"
        Me.menuCreateClaim.Size = New System.Drawing.Size(239, 22)
        Me.menuCreateClaim.Text = "Print force claim for...."
        Me.menuCreateClaim.Visible = False
        '
        'ToolStripMenuItemPeriodSummary
        '
        Me.ToolStripMenuItemPeriodSummary.Name = "ToolStripMenuItemPeriodSummary"
        Me.ToolStripMenuItemPeriodSummary.Size = New System.Drawing.Size(239, 22)
        Me.ToolStripMenuItemPeriodSummary.Text = "Send period summary"
        Me.ToolStripMenuItemPeriodSummary.Visible = False
        '
        'ReportsMenu
        '
        Me.ReportsMenu.Enabled = False
        Me.ReportsMenu.Name = "ReportsMenu"
        Me.ReportsMenu.Size = New System.Drawing.Size(57, 20)
        Me.ReportsMenu.Text = "Reports"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.CheckForUpdatesToolStripMenuItem, Me.VisitTalriVikWebsiteToolStripMenuItem, Me.DataPumpRunLogToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check for Updates"
        '
        'VisitTalriVikWebsiteToolStripMenuItem
        '
        Me.VisitTalriVikWebsiteToolStripMenuItem.Name = "VisitTalriVikWebsiteToolStripMenuItem"
        Me.VisitTalriVikWebsiteToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.VisitTalriVikWebsiteToolStripMenuItem.Text = "Visit TalriVik Website"
        '
        'DataPumpRunLogToolStripMenuItem
        '
        Me.DataPumpRunLogToolStripMenuItem.Enabled = False
        Me.DataPumpRunLogToolStripMenuItem.Name = "DataPumpRunLogToolStripMenuItem"
        Me.DataPumpRunLogToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.DataPumpRunLogToolStripMenuItem.Text = "DataPump Run Log"
        '
        'treeImageList
        '
        Me.treeImageList.ImageStream = CType(resources.GetObject("treeImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.treeImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.treeImageList.Images.SetKeyName(0, "")
        Me.treeImageList.Images.SetKeyName(1, "")
        Me.treeImageList.Images.SetKeyName(2, "")
        Me.treeImageList.Images.SetKeyName(3, "")
        Me.treeImageList.Images.SetKeyName(4, "")
        Me.treeImageList.Images.SetKeyName(5, "")
        Me.treeImageList.Images.SetKeyName(6, "")
        Me.treeImageList.Images.SetKeyName(7, "")
        Me.treeImageList.Images.SetKeyName(8, "")
        Me.treeImageList.Images.SetKeyName(9, "")
        Me.treeImageList.Images.SetKeyName(10, "16.bmp")
        Me.treeImageList.Images.SetKeyName(11, "")
        Me.treeImageList.Images.SetKeyName(12, "GreenTick.bmp")
        Me.treeImageList.Images.SetKeyName(13, "redx.bmp")
        Me.treeImageList.Images.SetKeyName(14, "PassWillFailN.bmp")
        Me.treeImageList.Images.SetKeyName(15, "InProgressN.bmp")
        Me.treeImageList.Images.SetKeyName(16, "CompletedN.bmp")
        Me.treeImageList.Images.SetKeyName(17, "CancelledN.bmp")
        Me.treeImageList.Images.SetKeyName(18, "PassedRemovedN.bmp")
        Me.treeImageList.Images.SetKeyName(19, "InCompleteStopped.bmp")
        Me.treeImageList.Images.SetKeyName(20, "CompletedStopped.bmp")
        Me.treeImageList.Images.SetKeyName(21, "InProgressN.bmp")
        Me.treeImageList.Images.SetKeyName(22, "up.bmp")
        Me.treeImageList.Images.SetKeyName(23, "down.bmp")
        Me.treeImageList.Images.SetKeyName(24, "PassNoPayment.bmp")
        Me.treeImageList.Images.SetKeyName(25, "2 dashes.bmp")
        Me.treeImageList.Images.SetKeyName(26, "left dash right X.bmp")
        Me.treeImageList.Images.SetKeyName(27, "left dash right tick.bmp")
        Me.treeImageList.Images.SetKeyName(28, "left X right dash.bmp")
        Me.treeImageList.Images.SetKeyName(29, "2 Xs.bmp")
        Me.treeImageList.Images.SetKeyName(30, "left X right tick.bmp")
        Me.treeImageList.Images.SetKeyName(31, "left tick right dash.bmp")
        Me.treeImageList.Images.SetKeyName(32, "left tick right X.bmp")
        Me.treeImageList.Images.SetKeyName(33, "2 ticks.bmp")
        Me.treeImageList.Images.SetKeyName(34, "1 dash.bmp")
        Me.treeImageList.Images.SetKeyName(35, "green dot small.bmp")
        Me.treeImageList.Images.SetKeyName(36, "yellow dot small.bmp")
        Me.treeImageList.Images.SetKeyName(37, "red dot small.bmp")
        Me.treeImageList.Images.SetKeyName(38, "add-page-green.gif")
        Me.treeImageList.Images.SetKeyName(39, "edit-page-blue.gif")
        Me.treeImageList.Images.SetKeyName(40, "edit-page-yellow.gif")
        Me.treeImageList.Images.SetKeyName(41, "check-green.gif")
        Me.treeImageList.Images.SetKeyName(42, "check-blue.gif")
        Me.treeImageList.Images.SetKeyName(43, "restrict-page-red.gif")
        Me.treeImageList.Images.SetKeyName(44, "restrict-page-orange.gif")
        Me.treeImageList.Images.SetKeyName(45, "add-user-green.gif")
        Me.treeImageList.Images.SetKeyName(46, "add-user-red.gif")
        Me.treeImageList.Images.SetKeyName(47, "user-comment-grey.gif")
        Me.treeImageList.Images.SetKeyName(48, "red-home-icon.png")
        Me.treeImageList.Images.SetKeyName(49, "green-home-icon.png")
        Me.treeImageList.Images.SetKeyName(50, "blue-home-icon.png")
        '
        'MainBackgroundWorker
        '
        Me.MainBackgroundWorker.WorkerReportsProgress = True
        '
        'DTPEnd
        '
        Me.DTPEnd.CustomFormat = "dd MMMM yyyy"
        Me.DTPEnd.Location = New System.Drawing.Point(401, 23)
        Me.DTPEnd.Name = "DTPEnd"
        Me.DTPEnd.Size = New System.Drawing.Size(123, 20)
        Me.DTPEnd.TabIndex = 5
        '
        'DTPStart
        '
        Me.DTPStart.CustomFormat = "dd MMMM yyyy"
        Me.DTPStart.Location = New System.Drawing.Point(250, 23)
        Me.DTPStart.Name = "DTPStart"
        Me.DTPStart.Size = New System.Drawing.Size(123, 20)
        Me.DTPStart.TabIndex = 4
        '
        'ToolTipInfo
        '
        Me.ToolTipInfo.IsBalloon = True
        '
        'btnExport
        '
        Me.btnExport.Location = New System.Drawing.Point(557, 9)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(97, 23)
        Me.btnExport.TabIndex = 1
        Me.btnExport.Text = "Export"
        Me.ToolTipInfo.SetToolTip(Me.btnExport, "Save a submission file")
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'toLabel
        '
        Me.toLabel.AutoSize = True
        Me.toLabel.BackColor = System.Drawing.Color.Transparent
        Me.toLabel.Location = New System.Drawing.Point(379, 27)
        Me.toLabel.Name = "toLabel"
        Me.toLabel.Size = New System.Drawing.Size(16, 13)
        Me.toLabel.TabIndex = 7
        Me.toLabel.Text = "to"
        '
        'runToolStrip
        '
        Me.runToolStrip.AllowMerge = False
        Me.runToolStrip.AutoSize = False
        Me.runToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.runToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.runToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RunSplitButton})
        Me.runToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.runToolStrip.Location = New System.Drawing.Point(32, 21)
        Me.runToolStrip.Name = "runToolStrip"
        Me.runToolStrip.Padding = New System.Windows.Forms.Padding(3, 0, 1, 0)
        Me.runToolStrip.Size = New System.Drawing.Size(197, 25)
        Me.runToolStrip.TabIndex = 3
        Me.runToolStrip.TabStop = True
        Me.runToolStrip.Text = "ToolStrip1"
        '
        'RunSplitButton
        '
        Me.RunSplitButton.AutoSize = False
        Me.RunSplitButton.BackColor = System.Drawing.Color.Transparent
        Me.RunSplitButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.RunSplitButton.ForeColor = System.Drawing.Color.Black
        Me.RunSplitButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RunSplitButton.Name = "RunSplitButton"
        Me.RunSplitButton.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.RunSplitButton.Size = New System.Drawing.Size(189, 22)
        Me.RunSplitButton.Text = "Run all services from"
        Me.RunSplitButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RunSplitButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'PanelRun
        '
        Me.PanelRun.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.PanelRun.Controls.Add(Me.PanelReportRun)
        Me.PanelRun.Controls.Add(Me.PanelSubmitRun)
        Me.PanelRun.Controls.Add(Me.LabelOr)
        Me.PanelRun.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelRun.Location = New System.Drawing.Point(0, 24)
        Me.PanelRun.Name = "PanelRun"
        Me.PanelRun.Size = New System.Drawing.Size(802, 56)
        Me.PanelRun.TabIndex = 14
        '
        'PanelReportRun
        '
        Me.PanelReportRun.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelReportRun.Controls.Add(Me.LabelSelect)
        Me.PanelReportRun.Controls.Add(Me.runToolStrip)
        Me.PanelReportRun.Controls.Add(Me.DTPStart)
        Me.PanelReportRun.Controls.Add(Me.DTPEnd)
        Me.PanelReportRun.Controls.Add(Me.toLabel)
        Me.PanelReportRun.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelReportRun.Location = New System.Drawing.Point(264, 0)
        Me.PanelReportRun.Name = "PanelReportRun"
        Me.PanelReportRun.Size = New System.Drawing.Size(538, 56)
        Me.PanelReportRun.TabIndex = 19
        '
        'LabelSelect
        '
        Me.LabelSelect.AutoSize = True
        Me.LabelSelect.Location = New System.Drawing.Point(27, 3)
        Me.LabelSelect.Name = "LabelSelect"
        Me.LabelSelect.Size = New System.Drawing.Size(209, 13)
        Me.LabelSelect.TabIndex = 15
        Me.LabelSelect.Text = "Enhanced Service Management Reporting"
        Me.LabelSelect.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PanelSubmitRun
        '
        Me.PanelSubmitRun.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelSubmitRun.Controls.Add(Me.LabelPeriod)
        Me.PanelSubmitRun.Controls.Add(Me.rangeToolStrip)
        Me.PanelSubmitRun.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelSubmitRun.Location = New System.Drawing.Point(0, 0)
        Me.PanelSubmitRun.Name = "PanelSubmitRun"
        Me.PanelSubmitRun.Size = New System.Drawing.Size(264, 56)
        Me.PanelSubmitRun.TabIndex = 18
        '
        'LabelPeriod
        '
        Me.LabelPeriod.AutoSize = True
        Me.LabelPeriod.Location = New System.Drawing.Point(28, 3)
        Me.LabelPeriod.Name = "LabelPeriod"
        Me.LabelPeriod.Size = New System.Drawing.Size(118, 13)
        Me.LabelPeriod.TabIndex = 16
        Me.LabelPeriod.Text = "Submissions to Finance"
        Me.LabelPeriod.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'rangeToolStrip
        '
        Me.rangeToolStrip.AutoSize = False
        Me.rangeToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.rangeToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.rangeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.rangeSplitButton})
        Me.rangeToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.rangeToolStrip.Location = New System.Drawing.Point(31, 21)
        Me.rangeToolStrip.Name = "rangeToolStrip"
        Me.rangeToolStrip.Padding = New System.Windows.Forms.Padding(3, 0, 1, 0)
        Me.rangeToolStrip.Size = New System.Drawing.Size(197, 25)
        Me.rangeToolStrip.TabIndex = 2
        Me.rangeToolStrip.TabStop = True
        Me.rangeToolStrip.Text = "ToolStrip1"
        '
        'rangeSplitButton
        '
        Me.rangeSplitButton.AutoSize = False
        Me.rangeSplitButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.rangeSplitButton.Image = CType(resources.GetObject("rangeSplitButton.Image"), System.Drawing.Image)
        Me.rangeSplitButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.rangeSplitButton.Name = "rangeSplitButton"
        Me.rangeSplitButton.Size = New System.Drawing.Size(189, 22)
        Me.rangeSplitButton.Text = "Range Picker"
        Me.rangeSplitButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOr
        '
        Me.LabelOr.AutoSize = True
        Me.LabelOr.Location = New System.Drawing.Point(254, 4)
        Me.LabelOr.Name = "LabelOr"
        Me.LabelOr.Size = New System.Drawing.Size(0, 13)
        Me.LabelOr.TabIndex = 17
        '
        'PanelMain
        '
        Me.PanelMain.BackColor = System.Drawing.Color.White
        Me.PanelMain.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelMain.Controls.Add(Me.TabControlServices)
        Me.PanelMain.Controls.Add(Me.LabelVersion)
        Me.PanelMain.Controls.Add(Me.PictureBoxBackground)
        Me.PanelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelMain.Location = New System.Drawing.Point(0, 80)
        Me.PanelMain.Name = "PanelMain"
        Me.PanelMain.Size = New System.Drawing.Size(802, 545)
        Me.PanelMain.TabIndex = 15
        '
        'TabControlServices
        '
        Me.TabControlServices.Controls.Add(Me.TabPageNews)
        Me.TabControlServices.Controls.Add(Me.TabPageExport)
        Me.TabControlServices.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlServices.Location = New System.Drawing.Point(0, 0)
        Me.TabControlServices.Name = "TabControlServices"
        Me.TabControlServices.Padding = New System.Drawing.Point(3, 3)
        Me.TabControlServices.SelectedIndex = 0
        Me.TabControlServices.Size = New System.Drawing.Size(798, 541)
        Me.TabControlServices.TabIndex = 0
        Me.TabControlServices.Visible = False
        '
        'TabPageNews
        '
        Me.TabPageNews.BackColor = System.Drawing.Color.White
        Me.TabPageNews.Controls.Add(Me.WebBrowserNews)
        Me.TabPageNews.Controls.Add(Me.PanelDefault)
        Me.TabPageNews.Location = New System.Drawing.Point(4, 22)
        Me.TabPageNews.Name = "TabPageNews"
        Me.TabPageNews.Size = New System.Drawing.Size(790, 515)
        Me.TabPageNews.TabIndex = 11
        Me.TabPageNews.Text = "Latest News"
        '
        'WebBrowserNews
        '
        Me.WebBrowserNews.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowserNews.Location = New System.Drawing.Point(0, 319)
        Me.WebBrowserNews.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowserNews.Name = "WebBrowserNews"
        Me.WebBrowserNews.Size = New System.Drawing.Size(790, 196)
        Me.WebBrowserNews.TabIndex = 0
        '
        'PanelDefault
        '
        Me.PanelDefault.Controls.Add(Me.PictureBoxTrustLogo)
        Me.PanelDefault.Controls.Add(Me.PictureBox2)
        Me.PanelDefault.Controls.Add(Me.Label1)
        Me.PanelDefault.Controls.Add(Me.PictureBox1)
        Me.PanelDefault.Controls.Add(Me.PictureBox4)
        Me.PanelDefault.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelDefault.Location = New System.Drawing.Point(0, 0)
        Me.PanelDefault.Name = "PanelDefault"
        Me.PanelDefault.Size = New System.Drawing.Size(790, 319)
        Me.PanelDefault.TabIndex = 6
        Me.PanelDefault.Visible = False
        '
        'PictureBoxTrustLogo
        '
        Me.PictureBoxTrustLogo.Location = New System.Drawing.Point(670, 50)
        Me.PictureBoxTrustLogo.Name = "PictureBoxTrustLogo"
        Me.PictureBoxTrustLogo.Size = New System.Drawing.Size(69, 68)
        Me.PictureBoxTrustLogo.TabIndex = 3
        Me.PictureBoxTrustLogo.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(12, 50)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(118, 62)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(170, 218)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(450, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Sorry, the Enhanced Services News is unavailable at the moment."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.top_px1
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(790, 43)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.Image = My.Resources.Resources.sv_news
        Me.PictureBox4.Location = New System.Drawing.Point(10, 50)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(770, 90)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 4
        Me.PictureBox4.TabStop = False
        '
        'TabPageExport
        '
        Me.TabPageExport.Controls.Add(Me.ExportDataGridView)
        Me.TabPageExport.Controls.Add(Me.PanelExport)
        Me.TabPageExport.Location = New System.Drawing.Point(4, 22)
        Me.TabPageExport.Name = "TabPageExport"
        Me.TabPageExport.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageExport.Size = New System.Drawing.Size(790, 515)
        Me.TabPageExport.TabIndex = 10
        Me.TabPageExport.Text = "Submission"
        Me.TabPageExport.UseVisualStyleBackColor = True
        '
        'ExportDataGridView
        '
        Me.ExportDataGridView.AllowUserToAddRows = False
        Me.ExportDataGridView.AllowUserToDeleteRows = False
        Me.ExportDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ExportDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ExportDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ExportDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Delete, Me.SurnameDataGridViewTextBoxColumn, Me.ForenameDataGridViewTextBoxColumn, Me.ServiceDataGridViewTextBoxColumn, Me.StartDateDataGridViewTextBoxColumn, Me.RegisteredClinician})
        Me.ExportDataGridView.DataSource = Me.ExportBindingSource1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ExportDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.ExportDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExportDataGridView.Location = New System.Drawing.Point(3, 47)
        Me.ExportDataGridView.Name = "ExportDataGridView"
        Me.ExportDataGridView.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ExportDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.ExportDataGridView.Size = New System.Drawing.Size(784, 465)
        Me.ExportDataGridView.TabIndex = 0
        '
        'Delete
        '
        Me.Delete.HeaderText = ""
        Me.Delete.Name = "Delete"
        Me.Delete.ReadOnly = True
        Me.Delete.Text = "Delete"
        Me.Delete.UseColumnTextForButtonValue = True
        '
        'SurnameDataGridViewTextBoxColumn
        '
        Me.SurnameDataGridViewTextBoxColumn.DataPropertyName = "Surname"
        Me.SurnameDataGridViewTextBoxColumn.HeaderText = "Surname"
        Me.SurnameDataGridViewTextBoxColumn.Name = "SurnameDataGridViewTextBoxColumn"
        Me.SurnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForenameDataGridViewTextBoxColumn
        '
        Me.ForenameDataGridViewTextBoxColumn.DataPropertyName = "Forename"
        Me.ForenameDataGridViewTextBoxColumn.HeaderText = "Forename"
        Me.ForenameDataGridViewTextBoxColumn.Name = "ForenameDataGridViewTextBoxColumn"
        Me.ForenameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ServiceDataGridViewTextBoxColumn
        '
        Me.ServiceDataGridViewTextBoxColumn.DataPropertyName = "Service"
        Me.ServiceDataGridViewTextBoxColumn.HeaderText = "Service"
        Me.ServiceDataGridViewTextBoxColumn.Name = "ServiceDataGridViewTextBoxColumn"
        Me.ServiceDataGridViewTextBoxColumn.ReadOnly = True
        Me.ServiceDataGridViewTextBoxColumn.Width = 210
        '
        'StartDateDataGridViewTextBoxColumn
        '
        Me.StartDateDataGridViewTextBoxColumn.DataPropertyName = "StartDate"
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.StartDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.StartDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.StartDateDataGridViewTextBoxColumn.Name = "StartDateDataGridViewTextBoxColumn"
        Me.StartDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.StartDateDataGridViewTextBoxColumn.Width = 70
        '
        'RegisteredClinician
        '
        Me.RegisteredClinician.DataPropertyName = "RegisteredClinician"
        Me.RegisteredClinician.HeaderText = "Registered Clinician"
        Me.RegisteredClinician.Name = "RegisteredClinician"
        Me.RegisteredClinician.ReadOnly = True
        Me.RegisteredClinician.Width = 140
        '
        'ExportBindingSource1
        '
        Me.ExportBindingSource1.DataMember = "Export"
        Me.ExportBindingSource1.DataSource = Me.RcData
        '
        'RcData
        '
        Me.RcData.DataSetName = "RCData"
        Me.RcData.Prefix = "es"
        Me.RcData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelExport
        '
        Me.PanelExport.Controls.Add(Me.btnSubmit)
        Me.PanelExport.Controls.Add(Me.btnExport)
        Me.PanelExport.Controls.Add(Me.btnEndOfYearRep)
        Me.PanelExport.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelExport.Location = New System.Drawing.Point(3, 3)
        Me.PanelExport.Name = "PanelExport"
        Me.PanelExport.Size = New System.Drawing.Size(784, 44)
        Me.PanelExport.TabIndex = 1
        '
        'btnSubmit
        '
        Me.btnSubmit.Location = New System.Drawing.Point(454, 9)
        Me.btnSubmit.Name = "btnSubmit"
        Me.btnSubmit.Size = New System.Drawing.Size(97, 23)
        Me.btnSubmit.TabIndex = 2
        Me.btnSubmit.Text = "Submit"
        Me.btnSubmit.UseVisualStyleBackColor = True
        '
        'btnEndOfYearRep
        '
        Me.btnEndOfYearRep.Location = New System.Drawing.Point(660, 9)
        Me.btnEndOfYearRep.Name = "btnEndOfYearRep"
        Me.btnEndOfYearRep.Size = New System.Drawing.Size(116, 23)
        Me.btnEndOfYearRep.TabIndex = 0
        Me.btnEndOfYearRep.Text = "End of year report"
        Me.btnEndOfYearRep.UseVisualStyleBackColor = True
        '
        'LabelVersion
        '
        Me.LabelVersion.AutoSize = True
        Me.LabelVersion.BackColor = System.Drawing.Color.White
        Me.LabelVersion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.LabelVersion.Location = New System.Drawing.Point(27, 31)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(39, 14)
        Me.LabelVersion.TabIndex = 16
        Me.LabelVersion.Text = "Label1"
        '
        'PictureBoxBackground
        '
        Me.PictureBoxBackground.BackColor = System.Drawing.Color.White
        Me.PictureBoxBackground.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBoxBackground.Location = New System.Drawing.Point(-2, 0)
        Me.PictureBoxBackground.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBoxBackground.Name = "PictureBoxBackground"
        Me.PictureBoxBackground.Size = New System.Drawing.Size(800, 546)
        Me.PictureBoxBackground.TabIndex = 15
        Me.PictureBoxBackground.TabStop = False
        '
        'PanelStatus
        '
        Me.PanelStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.PanelStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelStatus.Controls.Add(Me.LabelStatus)
        Me.PanelStatus.Controls.Add(Me.ProgressBarMain)
        Me.PanelStatus.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PanelStatus.Location = New System.Drawing.Point(0, 625)
        Me.PanelStatus.Name = "PanelStatus"
        Me.PanelStatus.Size = New System.Drawing.Size(802, 28)
        Me.PanelStatus.TabIndex = 17
        Me.PanelStatus.Visible = False
        '
        'LabelStatus
        '
        Me.LabelStatus.Location = New System.Drawing.Point(211, 6)
        Me.LabelStatus.Name = "LabelStatus"
        Me.LabelStatus.Size = New System.Drawing.Size(583, 13)
        Me.LabelStatus.TabIndex = 17
        Me.LabelStatus.Text = "status label"
        '
        'ProgressBarMain
        '
        Me.ProgressBarMain.Location = New System.Drawing.Point(6, 3)
        Me.ProgressBarMain.Name = "ProgressBarMain"
        Me.ProgressBarMain.Size = New System.Drawing.Size(200, 20)
        Me.ProgressBarMain.TabIndex = 16
        '
        'ExportBindingSource
        '
        Me.ExportBindingSource.DataMember = "Export"
        Me.ExportBindingSource.DataSource = Me.RcData
        '
        'SVToolMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(802, 653)
        Me.Controls.Add(Me.PanelMain)
        Me.Controls.Add(Me.PanelStatus)
        Me.Controls.Add(Me.PanelRun)
        Me.Controls.Add(Me.MainMenu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MainMenu
        Me.MaximizeBox = False
        Me.Name = "SVToolMain"
        Me.RightToLeftLayout = True
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Submission Verification Tool"
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.runToolStrip.ResumeLayout(False)
        Me.runToolStrip.PerformLayout()
        Me.PanelRun.ResumeLayout(False)
        Me.PanelRun.PerformLayout()
        Me.PanelReportRun.ResumeLayout(False)
        Me.PanelReportRun.PerformLayout()
        Me.PanelSubmitRun.ResumeLayout(False)
        Me.PanelSubmitRun.PerformLayout()
        Me.rangeToolStrip.ResumeLayout(False)
        Me.rangeToolStrip.PerformLayout()
        Me.PanelMain.ResumeLayout(False)
        Me.PanelMain.PerformLayout()
        Me.TabControlServices.ResumeLayout(False)
        Me.TabPageNews.ResumeLayout(False)
        Me.PanelDefault.ResumeLayout(False)
        CType(Me.PictureBoxTrustLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageExport.ResumeLayout(False)
        CType(Me.ExportDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExportBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RcData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelExport.ResumeLayout(False)
        CType(Me.PictureBoxBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelStatus.ResumeLayout(False)
        CType(Me.ExportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
