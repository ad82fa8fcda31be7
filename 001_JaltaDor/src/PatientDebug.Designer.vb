<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PatientDebug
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PatientDebug))
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnViewDebug = New System.Windows.Forms.Button
        Me.btnSendDebug = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSaveDebug = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(203, 88)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'btnViewDebug
        '
        Me.btnViewDebug.Location = New System.Drawing.Point(12, 31)
        Me.btnViewDebug.Name = "btnViewDebug"
        Me.btnViewDebug.Size = New System.Drawing.Size(140, 23)
        Me.btnViewDebug.TabIndex = 1
        Me.btnViewDebug.Text = "View Report"
        Me.btnViewDebug.UseVisualStyleBackColor = True
        '
        'btnSendDebug
        '
        Me.btnSendDebug.Enabled = False
        Me.btnSendDebug.Location = New System.Drawing.Point(12, 60)
        Me.btnSendDebug.Name = "btnSendDebug"
        Me.btnSendDebug.Size = New System.Drawing.Size(140, 23)
        Me.btnSendDebug.TabIndex = 2
        Me.btnSendDebug.Text = "Send to TalriVik Help Desk"
        Me.btnSendDebug.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(12, 118)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(140, 23)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSaveDebug
        '
        Me.btnSaveDebug.Enabled = False
        Me.btnSaveDebug.Location = New System.Drawing.Point(12, 89)
        Me.btnSaveDebug.Name = "btnSaveDebug"
        Me.btnSaveDebug.Size = New System.Drawing.Size(140, 23)
        Me.btnSaveDebug.TabIndex = 5
        Me.btnSaveDebug.Text = "Save Debug Information"
        Me.btnSaveDebug.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(18, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(351, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "To add another patient close this window and run the debugger again"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(158, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(213, 110)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Disclaimer"
        '
        'PatientDebug
        '
        Me.AcceptButton = Me.btnViewDebug
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(373, 143)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnSaveDebug)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSendDebug)
        Me.Controls.Add(Me.btnViewDebug)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "PatientDebug"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Patient Debugger"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnViewDebug As System.Windows.Forms.Button
    Friend WithEvents btnSendDebug As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSaveDebug As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
