''' <summary>
''' Dialog form that collects a free-text comment and reports through result whether the user
''' confirmed it, with OK setting it to True and Cancel to False before closing.
''' </summary>
Public Class CommentsBox

    Public result As Boolean

    Public Property Additonal() As String
        Get
            Return Me.LabelAdditional.Text
        End Get
        Set(ByVal value As String)
            Me.LabelAdditional.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Read only in the Load handler, so it must be set before the form is shown.
    ''' </summary>
    Public OkBtnText As String = "OK"

    Public ReadOnly Property comment() As String
        Get
            Return Me.TextBoxComment.Text
        End Get
    End Property
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        result = True
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        result = False
        Me.Close()
    End Sub

    Private Sub CommentsBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ButtonOK.Text = (OkBtnText)
    End Sub
End Class
