<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class settings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtBoxServerName = New System.Windows.Forms.TextBox()
        Me.txtBoxReportsDB = New System.Windows.Forms.TextBox()
        Me.TxtBoxPracticeName = New System.Windows.Forms.TextBox()
        Me.TxtBoxPracticeCode = New System.Windows.Forms.TextBox()
        Me.ComboBoxCHP = New System.Windows.Forms.ComboBox()
        Me.LabelServices = New System.Windows.Forms.Label()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageServices = New System.Windows.Forms.TabPage()
        Me.PanelBudget = New System.Windows.Forms.Panel()
        Me.txtBoxTotalBudget = New JaltaDor.NumericTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PanelServices = New System.Windows.Forms.Panel()
        Me.ButtonNone = New System.Windows.Forms.Button()
        Me.ButtonAll = New System.Windows.Forms.Button()
        Me.TabPageServer = New System.Windows.Forms.TabPage()
        Me.lblTestConn = New System.Windows.Forms.Label()
        Me.ListBoxTestConn = New System.Windows.Forms.ListBox()
        Me.btnTest = New System.Windows.Forms.Button()
        Me.TabPagePractice = New System.Windows.Forms.TabPage()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CheckBoxEMIS = New System.Windows.Forms.CheckBox()
        Me.LabelClinical = New System.Windows.Forms.Label()
        Me.CheckBoxVision = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGpass = New System.Windows.Forms.CheckBox()
        Me.NumericTextSize = New JaltaDor.NumericTextBox()
        Me.TabPageEmail = New System.Windows.Forms.TabPage()
        Me.ButtonResetEmail = New System.Windows.Forms.Button()
        Me.TxtBoxReceipt = New System.Windows.Forms.TextBox()
        Me.LabelReceipt = New System.Windows.Forms.Label()
        Me.RadioBtnDefault = New System.Windows.Forms.RadioButton()
        Me.ChkSSL = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtBoxMailPW = New System.Windows.Forms.TextBox()
        Me.TxtBoxMailUser = New System.Windows.Forms.TextBox()
        Me.RadioBtnSMTP = New System.Windows.Forms.RadioButton()
        Me.RadioBtnOutlook = New System.Windows.Forms.RadioButton()
        Me.TxtBoxTestEmail = New System.Windows.Forms.TextBox()
        Me.ButtonTestMail = New System.Windows.Forms.Button()
        Me.TxtBoxMailServer = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtBoxEmail = New System.Windows.Forms.TextBox()
        Me.btnBrowseDir = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtBoxSubDir = New System.Windows.Forms.TextBox()
        Me.NumTxtPort = New JaltaDor.NumericTextBox()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.BackgroundWorkerTestConn = New System.ComponentModel.BackgroundWorker()
        Me.ToolTipHelp = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabControl1.SuspendLayout()
        Me.TabPageServices.SuspendLayout()
        Me.PanelBudget.SuspendLayout()
        Me.TabPageServer.SuspendLayout()
        Me.TabPagePractice.SuspendLayout()
        Me.TabPageEmail.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(81, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Server Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(48, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Reporting Database"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(73, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Practice Name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(76, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Practice Code"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(121, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "CHP"
        '
        'txtBoxServerName
        '
        Me.txtBoxServerName.Location = New System.Drawing.Point(156, 40)
        Me.txtBoxServerName.Name = "txtBoxServerName"
        Me.txtBoxServerName.Size = New System.Drawing.Size(190, 20)
        Me.txtBoxServerName.TabIndex = 22
        '
        'txtBoxReportsDB
        '
        Me.txtBoxReportsDB.Location = New System.Drawing.Point(156, 66)
        Me.txtBoxReportsDB.Name = "txtBoxReportsDB"
        Me.txtBoxReportsDB.Size = New System.Drawing.Size(190, 20)
        Me.txtBoxReportsDB.TabIndex = 23
        '
        'TxtBoxPracticeName
        '
        Me.TxtBoxPracticeName.Location = New System.Drawing.Point(156, 40)
        Me.TxtBoxPracticeName.Name = "TxtBoxPracticeName"
        Me.TxtBoxPracticeName.Size = New System.Drawing.Size(190, 20)
        Me.TxtBoxPracticeName.TabIndex = 31
        '
        'TxtBoxPracticeCode
        '
        Me.TxtBoxPracticeCode.Location = New System.Drawing.Point(156, 66)
        Me.TxtBoxPracticeCode.Name = "TxtBoxPracticeCode"
        Me.TxtBoxPracticeCode.Size = New System.Drawing.Size(190, 20)
        Me.TxtBoxPracticeCode.TabIndex = 32
        '
        'ComboBoxCHP
        '
        Me.ComboBoxCHP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCHP.FormattingEnabled = True
        Me.ComboBoxCHP.Location = New System.Drawing.Point(156, 92)
        Me.ComboBoxCHP.Name = "ComboBoxCHP"
        Me.ComboBoxCHP.Size = New System.Drawing.Size(190, 21)
        Me.ComboBoxCHP.TabIndex = 33
        '
        'LabelServices
        '
        Me.LabelServices.AutoSize = True
        Me.LabelServices.Location = New System.Drawing.Point(7, 7)
        Me.LabelServices.Name = "LabelServices"
        Me.LabelServices.Size = New System.Drawing.Size(135, 13)
        Me.LabelServices.TabIndex = 13
        Me.LabelServices.Text = "Select the services to audit"
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(80, 6)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(80, 23)
        Me.SaveButton.TabIndex = 102
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageServices)
        Me.TabControl1.Controls.Add(Me.TabPageServer)
        Me.TabControl1.Controls.Add(Me.TabPagePractice)
        Me.TabControl1.Controls.Add(Me.TabPageEmail)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(358, 349)
        Me.TabControl1.TabIndex = 1
        '
        'TabPageServices
        '
        Me.TabPageServices.Controls.Add(Me.PanelBudget)
        Me.TabPageServices.Controls.Add(Me.Label11)
        Me.TabPageServices.Controls.Add(Me.Label7)
        Me.TabPageServices.Controls.Add(Me.PanelServices)
        Me.TabPageServices.Controls.Add(Me.ButtonNone)
        Me.TabPageServices.Controls.Add(Me.ButtonAll)
        Me.TabPageServices.Controls.Add(Me.LabelServices)
        Me.TabPageServices.Location = New System.Drawing.Point(4, 22)
        Me.TabPageServices.Name = "TabPageServices"
        Me.TabPageServices.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageServices.Size = New System.Drawing.Size(350, 323)
        Me.TabPageServices.TabIndex = 0
        Me.TabPageServices.Text = "Services"
        Me.TabPageServices.UseVisualStyleBackColor = True
        '
        'PanelBudget
        '
        Me.PanelBudget.BackColor = System.Drawing.SystemColors.Control
        Me.PanelBudget.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelBudget.Controls.Add(Me.txtBoxTotalBudget)
        Me.PanelBudget.Controls.Add(Me.Label15)
        Me.PanelBudget.Controls.Add(Me.Label13)
        Me.PanelBudget.Location = New System.Drawing.Point(47, 260)
        Me.PanelBudget.Name = "PanelBudget"
        Me.PanelBudget.Size = New System.Drawing.Size(300, 28)
        Me.PanelBudget.TabIndex = 27
        '
        'txtBoxTotalBudget
        '
        Me.txtBoxTotalBudget.AllowSpace = False
        Me.txtBoxTotalBudget.Location = New System.Drawing.Point(180, 2)
        Me.txtBoxTotalBudget.Name = "txtBoxTotalBudget"
        Me.txtBoxTotalBudget.Size = New System.Drawing.Size(90, 20)
        Me.txtBoxTotalBudget.TabIndex = 99
        Me.txtBoxTotalBudget.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(168, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 13)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "£"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(23, 5)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Total Annual Budget"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(236, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Annual Budget"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(72, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Service"
        '
        'PanelServices
        '
        Me.PanelServices.AutoScroll = True
        Me.PanelServices.BackColor = System.Drawing.SystemColors.Control
        Me.PanelServices.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelServices.Location = New System.Drawing.Point(47, 40)
        Me.PanelServices.Name = "PanelServices"
        Me.PanelServices.Size = New System.Drawing.Size(300, 214)
        Me.PanelServices.TabIndex = 22
        '
        'ButtonNone
        '
        Me.ButtonNone.Location = New System.Drawing.Point(236, 293)
        Me.ButtonNone.Name = "ButtonNone"
        Me.ButtonNone.Size = New System.Drawing.Size(80, 23)
        Me.ButtonNone.TabIndex = 101
        Me.ButtonNone.Text = "Clear All"
        Me.ButtonNone.UseVisualStyleBackColor = True
        '
        'ButtonAll
        '
        Me.ButtonAll.Location = New System.Drawing.Point(76, 293)
        Me.ButtonAll.Name = "ButtonAll"
        Me.ButtonAll.Size = New System.Drawing.Size(80, 23)
        Me.ButtonAll.TabIndex = 100
        Me.ButtonAll.Text = "Select All"
        Me.ButtonAll.UseVisualStyleBackColor = True
        '
        'TabPageServer
        '
        Me.TabPageServer.Controls.Add(Me.lblTestConn)
        Me.TabPageServer.Controls.Add(Me.ListBoxTestConn)
        Me.TabPageServer.Controls.Add(Me.btnTest)
        Me.TabPageServer.Controls.Add(Me.Label1)
        Me.TabPageServer.Controls.Add(Me.Label2)
        Me.TabPageServer.Controls.Add(Me.txtBoxReportsDB)
        Me.TabPageServer.Controls.Add(Me.txtBoxServerName)
        Me.TabPageServer.Location = New System.Drawing.Point(4, 22)
        Me.TabPageServer.Name = "TabPageServer"
        Me.TabPageServer.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageServer.Size = New System.Drawing.Size(354, 312)
        Me.TabPageServer.TabIndex = 1
        Me.TabPageServer.Text = "Database Server"
        Me.TabPageServer.UseVisualStyleBackColor = True
        '
        'lblTestConn
        '
        Me.lblTestConn.Location = New System.Drawing.Point(72, 169)
        Me.lblTestConn.Name = "lblTestConn"
        Me.lblTestConn.Size = New System.Drawing.Size(250, 23)
        Me.lblTestConn.TabIndex = 10
        '
        'ListBoxTestConn
        '
        Me.ListBoxTestConn.FormattingEnabled = True
        Me.ListBoxTestConn.Location = New System.Drawing.Point(51, 207)
        Me.ListBoxTestConn.Name = "ListBoxTestConn"
        Me.ListBoxTestConn.Size = New System.Drawing.Size(295, 95)
        Me.ListBoxTestConn.TabIndex = 9
        Me.ListBoxTestConn.TabStop = False
        Me.ListBoxTestConn.Visible = False
        '
        'btnTest
        '
        Me.btnTest.Location = New System.Drawing.Point(146, 143)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(102, 23)
        Me.btnTest.TabIndex = 24
        Me.btnTest.Text = "Test Connection"
        Me.btnTest.UseVisualStyleBackColor = True
        '
        'TabPagePractice
        '
        Me.TabPagePractice.Controls.Add(Me.Label12)
        Me.TabPagePractice.Controls.Add(Me.CheckBoxEMIS)
        Me.TabPagePractice.Controls.Add(Me.LabelClinical)
        Me.TabPagePractice.Controls.Add(Me.CheckBoxVision)
        Me.TabPagePractice.Controls.Add(Me.CheckBoxGpass)
        Me.TabPagePractice.Controls.Add(Me.Label4)
        Me.TabPagePractice.Controls.Add(Me.ComboBoxCHP)
        Me.TabPagePractice.Controls.Add(Me.TxtBoxPracticeName)
        Me.TabPagePractice.Controls.Add(Me.Label5)
        Me.TabPagePractice.Controls.Add(Me.TxtBoxPracticeCode)
        Me.TabPagePractice.Controls.Add(Me.Label3)
        Me.TabPagePractice.Controls.Add(Me.NumericTextSize)
        Me.TabPagePractice.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePractice.Name = "TabPagePractice"
        Me.TabPagePractice.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagePractice.Size = New System.Drawing.Size(354, 312)
        Me.TabPagePractice.TabIndex = 3
        Me.TabPagePractice.Text = "Practice Details"
        Me.TabPagePractice.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(62, 163)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 13)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "Practice List Size"
        '
        'CheckBoxEMIS
        '
        Me.CheckBoxEMIS.Location = New System.Drawing.Point(157, 129)
        Me.CheckBoxEMIS.Name = "CheckBoxEMIS"
        Me.CheckBoxEMIS.Size = New System.Drawing.Size(60, 17)
        Me.CheckBoxEMIS.TabIndex = 34
        Me.CheckBoxEMIS.Text = "EMIS"
        Me.CheckBoxEMIS.UseVisualStyleBackColor = True
        '
        'LabelClinical
        '
        Me.LabelClinical.AutoSize = True
        Me.LabelClinical.Location = New System.Drawing.Point(71, 130)
        Me.LabelClinical.Name = "LabelClinical"
        Me.LabelClinical.Size = New System.Drawing.Size(77, 13)
        Me.LabelClinical.TabIndex = 36
        Me.LabelClinical.Text = "Clinical System"
        '
        'CheckBoxVision
        '
        Me.CheckBoxVision.Location = New System.Drawing.Point(285, 129)
        Me.CheckBoxVision.Name = "CheckBoxVision"
        Me.CheckBoxVision.Size = New System.Drawing.Size(60, 17)
        Me.CheckBoxVision.TabIndex = 36
        Me.CheckBoxVision.Text = "Vision"
        Me.CheckBoxVision.UseVisualStyleBackColor = True
        '
        'CheckBoxGpass
        '
        Me.CheckBoxGpass.Location = New System.Drawing.Point(221, 129)
        Me.CheckBoxGpass.Name = "CheckBoxGpass"
        Me.CheckBoxGpass.Size = New System.Drawing.Size(60, 17)
        Me.CheckBoxGpass.TabIndex = 35
        Me.CheckBoxGpass.Text = "GPass"
        Me.CheckBoxGpass.UseVisualStyleBackColor = True
        '
        'NumericTextSize
        '
        Me.NumericTextSize.AllowSpace = False
        Me.NumericTextSize.Location = New System.Drawing.Point(156, 160)
        Me.NumericTextSize.Name = "NumericTextSize"
        Me.NumericTextSize.Size = New System.Drawing.Size(61, 20)
        Me.NumericTextSize.TabIndex = 37
        '
        'TabPageEmail
        '
        Me.TabPageEmail.Controls.Add(Me.ButtonResetEmail)
        Me.TabPageEmail.Controls.Add(Me.TxtBoxReceipt)
        Me.TabPageEmail.Controls.Add(Me.LabelReceipt)
        Me.TabPageEmail.Controls.Add(Me.RadioBtnDefault)
        Me.TabPageEmail.Controls.Add(Me.ChkSSL)
        Me.TabPageEmail.Controls.Add(Me.Label18)
        Me.TabPageEmail.Controls.Add(Me.Label17)
        Me.TabPageEmail.Controls.Add(Me.Label16)
        Me.TabPageEmail.Controls.Add(Me.Label14)
        Me.TabPageEmail.Controls.Add(Me.TxtBoxMailPW)
        Me.TabPageEmail.Controls.Add(Me.TxtBoxMailUser)
        Me.TabPageEmail.Controls.Add(Me.RadioBtnSMTP)
        Me.TabPageEmail.Controls.Add(Me.RadioBtnOutlook)
        Me.TabPageEmail.Controls.Add(Me.TxtBoxTestEmail)
        Me.TabPageEmail.Controls.Add(Me.ButtonTestMail)
        Me.TabPageEmail.Controls.Add(Me.TxtBoxMailServer)
        Me.TabPageEmail.Controls.Add(Me.Label9)
        Me.TabPageEmail.Controls.Add(Me.Label8)
        Me.TabPageEmail.Controls.Add(Me.txtBoxEmail)
        Me.TabPageEmail.Controls.Add(Me.btnBrowseDir)
        Me.TabPageEmail.Controls.Add(Me.Label10)
        Me.TabPageEmail.Controls.Add(Me.txtBoxSubDir)
        Me.TabPageEmail.Controls.Add(Me.NumTxtPort)
        Me.TabPageEmail.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEmail.Name = "TabPageEmail"
        Me.TabPageEmail.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageEmail.Size = New System.Drawing.Size(354, 312)
        Me.TabPageEmail.TabIndex = 2
        Me.TabPageEmail.Text = "Email"
        Me.TabPageEmail.UseVisualStyleBackColor = True
        '
        'ButtonResetEmail
        '
        Me.ButtonResetEmail.Location = New System.Drawing.Point(156, 193)
        Me.ButtonResetEmail.Name = "ButtonResetEmail"
        Me.ButtonResetEmail.Size = New System.Drawing.Size(190, 23)
        Me.ButtonResetEmail.TabIndex = 10
        Me.ButtonResetEmail.Text = "Reset NHS mail settings"
        Me.ButtonResetEmail.UseVisualStyleBackColor = True
        '
        'TxtBoxReceipt
        '
        Me.TxtBoxReceipt.Location = New System.Drawing.Point(156, 234)
        Me.TxtBoxReceipt.Name = "TxtBoxReceipt"
        Me.TxtBoxReceipt.Size = New System.Drawing.Size(190, 20)
        Me.TxtBoxReceipt.TabIndex = 11
        Me.ToolTipHelp.SetToolTip(Me.TxtBoxReceipt, "Please enter the email address you want confirmation of your submissions sent to." & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If you are using NHS mail and this setting is blank your email address " & _
                "as" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entered above will be used instead.")
        Me.TxtBoxReceipt.Visible = False
        '
        'LabelReceipt
        '
        Me.LabelReceipt.AutoSize = True
        Me.LabelReceipt.Location = New System.Drawing.Point(39, 237)
        Me.LabelReceipt.Name = "LabelReceipt"
        Me.LabelReceipt.Size = New System.Drawing.Size(111, 13)
        Me.LabelReceipt.TabIndex = 64
        Me.LabelReceipt.Text = "Receipt email address"
        Me.LabelReceipt.Visible = False
        '
        'RadioBtnDefault
        '
        Me.RadioBtnDefault.AutoSize = True
        Me.RadioBtnDefault.Location = New System.Drawing.Point(156, 17)
        Me.RadioBtnDefault.Name = "RadioBtnDefault"
        Me.RadioBtnDefault.Size = New System.Drawing.Size(100, 17)
        Me.RadioBtnDefault.TabIndex = 2
        Me.RadioBtnDefault.Text = "Use default mail"
        Me.ToolTipHelp.SetToolTip(Me.RadioBtnDefault, "This option will set the SV Tool to use a default email address" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "which can only send emails." & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will allow you to send submissions however you will not" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "receive" & _
                " any mail delivery receipts.")
        Me.RadioBtnDefault.UseVisualStyleBackColor = True
        '
        'ChkSSL
        '
        Me.ChkSSL.AutoSize = True
        Me.ChkSSL.Location = New System.Drawing.Point(156, 170)
        Me.ChkSSL.Name = "ChkSSL"
        Me.ChkSSL.Size = New System.Drawing.Size(68, 17)
        Me.ChkSSL.TabIndex = 9
        Me.ChkSSL.Text = "Use SSL"
        Me.ChkSSL.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(217, 95)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(118, 13)
        Me.Label18.TabIndex = 62
        Me.Label18.Text = "(leave blank for default)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(97, 147)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 13)
        Me.Label17.TabIndex = 61
        Me.Label17.Text = "Password"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(74, 121)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(76, 13)
        Me.Label16.TabIndex = 60
        Me.Label16.Text = "Account name"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(124, 95)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(26, 13)
        Me.Label14.TabIndex = 59
        Me.Label14.Text = "Port"
        '
        'TxtBoxMailPW
        '
        Me.TxtBoxMailPW.Location = New System.Drawing.Point(156, 144)
        Me.TxtBoxMailPW.Name = "TxtBoxMailPW"
        Me.TxtBoxMailPW.Size = New System.Drawing.Size(190, 20)
        Me.TxtBoxMailPW.TabIndex = 8
        Me.TxtBoxMailPW.UseSystemPasswordChar = True
        '
        'TxtBoxMailUser
        '
        Me.TxtBoxMailUser.Location = New System.Drawing.Point(156, 118)
        Me.TxtBoxMailUser.Name = "TxtBoxMailUser"
        Me.TxtBoxMailUser.Size = New System.Drawing.Size(190, 20)
        Me.TxtBoxMailUser.TabIndex = 7
        '
        'RadioBtnSMTP
        '
        Me.RadioBtnSMTP.AutoSize = True
        Me.RadioBtnSMTP.Location = New System.Drawing.Point(269, 17)
        Me.RadioBtnSMTP.Name = "RadioBtnSMTP"
        Me.RadioBtnSMTP.Size = New System.Drawing.Size(91, 17)
        Me.RadioBtnSMTP.TabIndex = 3
        Me.RadioBtnSMTP.Text = "Use NHS mail"
        Me.RadioBtnSMTP.UseVisualStyleBackColor = True
        '
        'RadioBtnOutlook
        '
        Me.RadioBtnOutlook.AutoSize = True
        Me.RadioBtnOutlook.Checked = True
        Me.RadioBtnOutlook.Location = New System.Drawing.Point(20, 17)
        Me.RadioBtnOutlook.Name = "RadioBtnOutlook"
        Me.RadioBtnOutlook.Size = New System.Drawing.Size(130, 17)
        Me.RadioBtnOutlook.TabIndex = 1
        Me.RadioBtnOutlook.TabStop = True
        Me.RadioBtnOutlook.Text = "Use Microsoft Outlook"
        Me.RadioBtnOutlook.UseVisualStyleBackColor = True
        '
        'TxtBoxTestEmail
        '
        Me.TxtBoxTestEmail.Location = New System.Drawing.Point(156, 295)
        Me.TxtBoxTestEmail.Name = "TxtBoxTestEmail"
        Me.TxtBoxTestEmail.Size = New System.Drawing.Size(190, 20)
        Me.TxtBoxTestEmail.TabIndex = 15
        Me.TxtBoxTestEmail.TabStop = False
        Me.TxtBoxTestEmail.Text = "svtool@mailhost.example"
        Me.ToolTipHelp.SetToolTip(Me.TxtBoxTestEmail, "Click the button to the left to send a test email to the address entered, this wi" & _
                "ll verify that the email functionality is working correctly")
        '
        'ButtonTestMail
        '
        Me.ButtonTestMail.Location = New System.Drawing.Point(46, 293)
        Me.ButtonTestMail.Name = "ButtonTestMail"
        Me.ButtonTestMail.Size = New System.Drawing.Size(104, 23)
        Me.ButtonTestMail.TabIndex = 14
        Me.ButtonTestMail.TabStop = False
        Me.ButtonTestMail.Text = "Send test email to"
        Me.ButtonTestMail.UseVisualStyleBackColor = True
        '
        'TxtBoxMailServer
        '
        Me.TxtBoxMailServer.Location = New System.Drawing.Point(156, 66)
        Me.TxtBoxMailServer.Name = "TxtBoxMailServer"
        Me.TxtBoxMailServer.Size = New System.Drawing.Size(190, 20)
        Me.TxtBoxMailServer.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(49, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 13)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "Outgoing mail server"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(54, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 13)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Your email address"
        '
        'txtBoxEmail
        '
        Me.txtBoxEmail.Location = New System.Drawing.Point(156, 40)
        Me.txtBoxEmail.Name = "txtBoxEmail"
        Me.txtBoxEmail.Size = New System.Drawing.Size(190, 20)
        Me.txtBoxEmail.TabIndex = 4
        '
        'btnBrowseDir
        '
        Me.btnBrowseDir.Location = New System.Drawing.Point(322, 261)
        Me.btnBrowseDir.Name = "btnBrowseDir"
        Me.btnBrowseDir.Size = New System.Drawing.Size(24, 20)
        Me.btnBrowseDir.TabIndex = 13
        Me.btnBrowseDir.Text = "..."
        Me.btnBrowseDir.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(47, 264)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(105, 13)
        Me.Label10.TabIndex = 45
        Me.Label10.Text = "Submission Directory"
        '
        'txtBoxSubDir
        '
        Me.txtBoxSubDir.Location = New System.Drawing.Point(156, 261)
        Me.txtBoxSubDir.Name = "txtBoxSubDir"
        Me.txtBoxSubDir.Size = New System.Drawing.Size(160, 20)
        Me.txtBoxSubDir.TabIndex = 12
        Me.ToolTipHelp.SetToolTip(Me.txtBoxSubDir, "This is where your submission files will be saved")
        '
        'NumTxtPort
        '
        Me.NumTxtPort.AllowSpace = False
        Me.NumTxtPort.Location = New System.Drawing.Point(156, 92)
        Me.NumTxtPort.Name = "NumTxtPort"
        Me.NumTxtPort.Size = New System.Drawing.Size(55, 20)
        Me.NumTxtPort.TabIndex = 6
        Me.ToolTipHelp.SetToolTip(Me.NumTxtPort, "Default for NHS.net is 587")
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(240, 6)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(80, 23)
        Me.ButtonCancel.TabIndex = 103
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'LabelVersion
        '
        Me.LabelVersion.AutoSize = True
        Me.LabelVersion.Location = New System.Drawing.Point(1, 319)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(0, 13)
        Me.LabelVersion.TabIndex = 21
        '
        'BackgroundWorkerTestConn
        '
        '
        'ToolTipHelp
        '
        Me.ToolTipHelp.AutoPopDelay = 20000
        Me.ToolTipHelp.InitialDelay = 500
        Me.ToolTipHelp.IsBalloon = True
        Me.ToolTipHelp.ReshowDelay = 100
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.SaveButton)
        Me.Panel1.Controls.Add(Me.ButtonCancel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 349)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(358, 38)
        Me.Panel1.TabIndex = 40
        '
        'settings
        '
        Me.AcceptButton = Me.SaveButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(358, 387)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LabelVersion)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "settings"
        Me.RightToLeftLayout = True
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageServices.ResumeLayout(False)
        Me.TabPageServices.PerformLayout()
        Me.PanelBudget.ResumeLayout(False)
        Me.PanelBudget.PerformLayout()
        Me.TabPageServer.ResumeLayout(False)
        Me.TabPageServer.PerformLayout()
        Me.TabPagePractice.ResumeLayout(False)
        Me.TabPagePractice.PerformLayout()
        Me.TabPageEmail.ResumeLayout(False)
        Me.TabPageEmail.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents txtBoxServerName As System.Windows.Forms.TextBox
    Public WithEvents txtBoxReportsDB As System.Windows.Forms.TextBox
    Public WithEvents TxtBoxPracticeName As System.Windows.Forms.TextBox
    Public WithEvents TxtBoxPracticeCode As System.Windows.Forms.TextBox
    Public WithEvents ComboBoxCHP As System.Windows.Forms.ComboBox
    Public WithEvents LabelServices As System.Windows.Forms.Label
    Public WithEvents SaveButton As System.Windows.Forms.Button
    Public WithEvents TabControl1 As System.Windows.Forms.TabControl
    Public WithEvents TabPageServices As System.Windows.Forms.TabPage
    Public WithEvents TabPageServer As System.Windows.Forms.TabPage
    Public WithEvents ButtonNone As System.Windows.Forms.Button
    Public WithEvents ButtonAll As System.Windows.Forms.Button
    Public WithEvents TabPageEmail As System.Windows.Forms.TabPage
    Public WithEvents TabPagePractice As System.Windows.Forms.TabPage
    Public WithEvents btnTest As System.Windows.Forms.Button
    Public WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents ListBoxTestConn As System.Windows.Forms.ListBox
    Friend WithEvents lblTestConn As System.Windows.Forms.Label
    Friend WithEvents PanelServices As System.Windows.Forms.Panel
    Friend WithEvents BackgroundWorkerTestConn As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PanelBudget As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtBoxTotalBudget As JaltaDor.NumericTextBox
    Friend WithEvents ToolTipHelp As System.Windows.Forms.ToolTip
    Public WithEvents TxtBoxTestEmail As System.Windows.Forms.TextBox
    Public WithEvents ButtonTestMail As System.Windows.Forms.Button
    Public WithEvents TxtBoxMailServer As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents txtBoxEmail As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowseDir As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtBoxSubDir As System.Windows.Forms.TextBox
    Friend WithEvents RadioBtnSMTP As System.Windows.Forms.RadioButton
    Friend WithEvents RadioBtnOutlook As System.Windows.Forms.RadioButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtBoxMailPW As System.Windows.Forms.TextBox
    Friend WithEvents TxtBoxMailUser As System.Windows.Forms.TextBox
    Friend WithEvents NumTxtPort As JaltaDor.NumericTextBox
    Friend WithEvents ChkSSL As System.Windows.Forms.CheckBox
    Friend WithEvents RadioBtnDefault As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelClinical As System.Windows.Forms.Label
    Friend WithEvents CheckBoxVision As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGpass As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEMIS As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents NumericTextSize As JaltaDor.NumericTextBox
    Friend WithEvents TxtBoxReceipt As System.Windows.Forms.TextBox
    Friend WithEvents LabelReceipt As System.Windows.Forms.Label
    Friend WithEvents ButtonResetEmail As System.Windows.Forms.Button
End Class
