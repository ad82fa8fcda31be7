''' <summary>
''' Lets the user pick one of several report filters shown as radio buttons under a comment label.
''' Callers add options through AddOption before the form loads; each option pairs its visible text
''' with a hidden filter value, and the first one added starts checked. On Load the buttons are
''' stacked at left 24, 8 pixels apart below the label. The form widens to the widest button plus 12
''' and gets a height of the last bottom plus 80. OK and Cancel set DialogResult and close, after
''' which SelectedOption returns the checked button's filter value, or "" when none is checked.
''' </summary>
Public Class ReportOptionsDialog

    Private ReportOptions As New Collections.ObjectModel.Collection(Of ReportOption)
    Private Class ReportOption
        Public OptionRadioButton As New RadioButton
        Private _FilterValue As String
        Public Sub New(ByVal OptionText As String, ByVal FilterValue As String)
            _FilterValue = FilterValue
            OptionRadioButton.AutoSize = True
            OptionRadioButton.Text = OptionText
        End Sub
        Public ReadOnly Property Selected() As Boolean
            Get
                Return OptionRadioButton.Checked
            End Get
        End Property
        Public ReadOnly Property FilterValue() As String
            Get
                Return _FilterValue
            End Get
        End Property
    End Class
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Public ReadOnly Property SelectedOption() As String
        Get
            For Each Option1 As ReportOption In ReportOptions
                If Option1.Selected Then
                    Return Option1.FilterValue
                End If
            Next
            Return ""
        End Get
    End Property
    Public Sub AddOption(ByVal OptionText As String, ByVal FilterValue As String)
        Dim NewOption As New ReportOption(OptionText, FilterValue)
        If ReportOptions.Count = 0 Then
            NewOption.OptionRadioButton.Checked = True
        End If
        ReportOptions.Add(NewOption)
    End Sub
    Private Sub ReportOptionsDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim RadioButtonY As Integer = LabelComment.Bottom + 8
        Dim Width As Integer = Me.Width
        For Each ReportOption As ReportOption In ReportOptions
            Me.Controls.Add(ReportOption.OptionRadioButton)
            ReportOption.OptionRadioButton.Left = 24
            ReportOption.OptionRadioButton.Top = RadioButtonY
            If ReportOption.OptionRadioButton.Right + 12 > Width Then Width = ReportOption.OptionRadioButton.Right + 12
            RadioButtonY = ReportOption.OptionRadioButton.Bottom + 8
        Next
        Me.Height = RadioButtonY + 80
        Me.Width = Width
    End Sub
    Public Sub New(Optional ByVal Comment As String = "")

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If Comment <> "" Then
            LabelComment.Text = Comment
        End If

    End Sub
End Class
