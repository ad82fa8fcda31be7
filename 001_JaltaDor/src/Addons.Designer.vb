<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Addons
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
        Me.LabelInfo = New System.Windows.Forms.Label
        Me.ListViewAddons = New System.Windows.Forms.ListView
        Me.ColumnName = New System.Windows.Forms.ColumnHeader
        Me.ColumnVersion = New System.Windows.Forms.ColumnHeader
        Me.ButtonDownload = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LabelInfo
        '
        Me.LabelInfo.AutoSize = True
        Me.LabelInfo.Location = New System.Drawing.Point(10, 9)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(262, 13)
        Me.LabelInfo.TabIndex = 0
        Me.LabelInfo.Text = "The following add-ons are available for this tool:"
        '
        'ListViewAddons
        '
        Me.ListViewAddons.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnName, Me.ColumnVersion})
        Me.ListViewAddons.FullRowSelect = True
        Me.ListViewAddons.HideSelection = False
        Me.ListViewAddons.Location = New System.Drawing.Point(13, 30)
        Me.ListViewAddons.MultiSelect = False
        Me.ListViewAddons.Name = "ListViewAddons"
        Me.ListViewAddons.Size = New System.Drawing.Size(340, 150)
        Me.ListViewAddons.TabIndex = 1
        Me.ListViewAddons.UseCompatibleStateImageBehavior = False
        Me.ListViewAddons.View = System.Windows.Forms.View.Details
        '
        'ColumnName
        '
        Me.ColumnName.Text = "Add-on"
        Me.ColumnName.Width = 250
        '
        'ColumnVersion
        '
        Me.ColumnVersion.Text = "Version"
        Me.ColumnVersion.Width = 80
        '
        'ButtonDownload
        '
        Me.ButtonDownload.Location = New System.Drawing.Point(147, 190)
        Me.ButtonDownload.Name = "ButtonDownload"
        Me.ButtonDownload.Size = New System.Drawing.Size(125, 23)
        Me.ButtonDownload.TabIndex = 2
        Me.ButtonDownload.Text = "Visit download page"
        Me.ButtonDownload.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(278, 190)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClose.TabIndex = 3
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'Addons
        '
        Me.AcceptButton = Me.ButtonDownload
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonClose
        Me.ClientSize = New System.Drawing.Size(365, 225)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonDownload)
        Me.Controls.Add(Me.ListViewAddons)
        Me.Controls.Add(Me.LabelInfo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Addons"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add-ons"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelInfo As System.Windows.Forms.Label
    Friend WithEvents ListViewAddons As System.Windows.Forms.ListView
    Friend WithEvents ColumnName As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnVersion As System.Windows.Forms.ColumnHeader
    Friend WithEvents ButtonDownload As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
