<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmailForceClaim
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
        Me.LabelService = New System.Windows.Forms.Label
        Me.LabelServiceValue = New System.Windows.Forms.Label
        Me.LabelCHI = New System.Windows.Forms.Label
        Me.LabelCHIValue = New System.Windows.Forms.Label
        Me.LabelErrors = New System.Windows.Forms.Label
        Me.TextBoxErrors = New System.Windows.Forms.TextBox
        Me.ButtonSend = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LabelService
        '
        Me.LabelService.AutoSize = True
        Me.LabelService.Location = New System.Drawing.Point(12, 12)
        Me.LabelService.Name = "LabelService"
        Me.LabelService.Size = New System.Drawing.Size(46, 13)
        Me.LabelService.TabIndex = 0
        Me.LabelService.Text = "Service:"
        '
        'LabelServiceValue
        '
        Me.LabelServiceValue.AutoSize = True
        Me.LabelServiceValue.Location = New System.Drawing.Point(96, 12)
        Me.LabelServiceValue.Name = "LabelServiceValue"
        Me.LabelServiceValue.Size = New System.Drawing.Size(0, 13)
        Me.LabelServiceValue.TabIndex = 1
        '
        'LabelCHI
        '
        Me.LabelCHI.AutoSize = True
        Me.LabelCHI.Location = New System.Drawing.Point(12, 34)
        Me.LabelCHI.Name = "LabelCHI"
        Me.LabelCHI.Size = New System.Drawing.Size(67, 13)
        Me.LabelCHI.TabIndex = 2
        Me.LabelCHI.Text = "CHI Number:"
        '
        'LabelCHIValue
        '
        Me.LabelCHIValue.AutoSize = True
        Me.LabelCHIValue.Location = New System.Drawing.Point(96, 34)
        Me.LabelCHIValue.Name = "LabelCHIValue"
        Me.LabelCHIValue.Size = New System.Drawing.Size(0, 13)
        Me.LabelCHIValue.TabIndex = 3
        '
        'LabelErrors
        '
        Me.LabelErrors.AutoSize = True
        Me.LabelErrors.Location = New System.Drawing.Point(12, 58)
        Me.LabelErrors.Name = "LabelErrors"
        Me.LabelErrors.Size = New System.Drawing.Size(80, 13)
        Me.LabelErrors.TabIndex = 4
        Me.LabelErrors.Text = "Pending errors:"
        '
        'TextBoxErrors
        '
        Me.TextBoxErrors.Location = New System.Drawing.Point(12, 76)
        Me.TextBoxErrors.Multiline = True
        Me.TextBoxErrors.Name = "TextBoxErrors"
        Me.TextBoxErrors.ReadOnly = True
        Me.TextBoxErrors.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxErrors.Size = New System.Drawing.Size(368, 125)
        Me.TextBoxErrors.TabIndex = 5
        '
        'ButtonSend
        '
        Me.ButtonSend.Location = New System.Drawing.Point(224, 209)
        Me.ButtonSend.Name = "ButtonSend"
        Me.ButtonSend.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSend.TabIndex = 6
        Me.ButtonSend.Text = "Send"
        Me.ButtonSend.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(305, 209)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.TabIndex = 7
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'EmailForceClaim
        '
        Me.AcceptButton = Me.ButtonSend
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(392, 241)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonSend)
        Me.Controls.Add(Me.TextBoxErrors)
        Me.Controls.Add(Me.LabelErrors)
        Me.Controls.Add(Me.LabelCHIValue)
        Me.Controls.Add(Me.LabelCHI)
        Me.Controls.Add(Me.LabelServiceValue)
        Me.Controls.Add(Me.LabelService)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EmailForceClaim"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Force claim"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents LabelService As System.Windows.Forms.Label
    Private WithEvents LabelServiceValue As System.Windows.Forms.Label
    Private WithEvents LabelCHI As System.Windows.Forms.Label
    Private WithEvents LabelCHIValue As System.Windows.Forms.Label
    Private WithEvents LabelErrors As System.Windows.Forms.Label
    Private WithEvents TextBoxErrors As System.Windows.Forms.TextBox
    Private WithEvents ButtonSend As System.Windows.Forms.Button
    Private WithEvents ButtonCancel As System.Windows.Forms.Button
End Class
