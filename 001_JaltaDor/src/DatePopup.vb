''' <summary>
''' Asks the user for a date. The caller sets SelectedDate and InfoText before showing the form and
''' reads Result and SelectedDate once it closes, because both properties read and write the picker
''' and label directly.
''' </summary>
Public Class DatePopup

    ''' <summary>
    ''' Stays False unless OK is clicked, so closing the window any other way reads as a cancel.
    ''' </summary>
    Private d_result As Boolean = False

    Public Property SelectedDate() As Date
        Get
            Return DateTimePickerReturn.Value
        End Get
        Set(ByVal Value As Date)
            DateTimePickerReturn.Value = Value
        End Set
    End Property

    Public Property InfoText() As String
        Get
            Return LabelInfo.Text
        End Get
        Set(ByVal Value As String)
            LabelInfo.Text = Value
        End Set
    End Property

    Public ReadOnly Property Result() As Boolean
        Get
            Return d_result
        End Get
    End Property

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        d_result = True
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        d_result = False
        Me.Close()
    End Sub

    Private Sub DatePopup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Grows the form with the label, so a 40-pixel label gives a form height of 153.
        Me.Height = LabelInfo.Height + 113
    End Sub
End Class
