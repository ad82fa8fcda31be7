<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EOYDownloader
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
        Me.DownloaderWorker = New System.ComponentModel.BackgroundWorker
        Me.LabelInfo = New System.Windows.Forms.Label
        Me.DownloadProgress = New JaltaDor.SmoothProgressBar
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'DownloaderWorker
        '
        Me.DownloaderWorker.WorkerReportsProgress = True
        Me.DownloaderWorker.WorkerSupportsCancellation = True
        '
        'LabelInfo
        '
        Me.LabelInfo.AutoSize = True
        Me.LabelInfo.Location = New System.Drawing.Point(10, 9)
        Me.LabelInfo.MaximumSize = New System.Drawing.Size(290, 0)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(234, 13)
        Me.LabelInfo.TabIndex = 1
        Me.LabelInfo.Text = "Please wait while the end of year tool is updated"
        '
        'DownloadProgress
        '
        Me.DownloadProgress.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.DownloadProgress.LabelText = ""
        Me.DownloadProgress.Location = New System.Drawing.Point(14, 33)
        Me.DownloadProgress.Maximum = 100
        Me.DownloadProgress.Minimum = 0
        Me.DownloadProgress.Name = "DownloadProgress"
        Me.DownloadProgress.ProgressBarColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.DownloadProgress.Size = New System.Drawing.Size(226, 24)
        Me.DownloadProgress.TabIndex = 0
        Me.DownloadProgress.TextColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.DownloadProgress.Value = 0
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(90, 68)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.TabIndex = 2
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'EOYDownloader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(253, 103)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.LabelInfo)
        Me.Controls.Add(Me.DownloadProgress)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "EOYDownloader"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "End of year tool updater"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DownloaderWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents DownloadProgress As JaltaDor.SmoothProgressBar
    Friend WithEvents LabelInfo As System.Windows.Forms.Label
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
End Class
