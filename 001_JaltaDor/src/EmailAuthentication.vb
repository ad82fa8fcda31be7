''' <summary>
''' A dialog that collects an email address, account name and password, which callers read through
''' the read-only properties after the OK or Cancel buttons set DialogResult and close it. While the
''' email box has focus, the account name copies each edit to the email, but only if the account
''' name was empty when focus arrived.
''' </summary>
Public Class EmailAuthentication

    Public ReadOnly Property EmailAddress() As String
        Get
            Return TextBoxEmailAddress.Text
        End Get

    End Property
    Public ReadOnly Property AccountName() As String
        Get
            Return TextBoxAccountName.Text
        End Get

    End Property

    Public ReadOnly Property AccountPassword() As String
        Get
            Return TextBoxPassword.Text
        End Get
    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Set on gaining focus and cleared on losing it, so mirroring lasts for one focus visit.
    ''' </summary>
    Private modifyUserName As Boolean = False

    Public Sub New(ByVal _EmailAddress As String, ByVal _AccountName As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        TextBoxAccountName.Text = _AccountName
        TextBoxEmailAddress.Text = _EmailAddress
        TextBoxPassword.Text = ""

    End Sub

    Private Sub TextBoxEmailAddress_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxEmailAddress.GotFocus
        ' Checked only on entry, so typing "a@b" into an empty account name gives "a@b" there too,
        ' while leaving an existing name untouched.
        If (TextBoxAccountName.Text = "") Then
            modifyUserName = True
        End If
    End Sub

    Private Sub TextBoxEmailAddress_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxEmailAddress.LostFocus
        ' Without this reset, later visits would overwrite a name the user has since typed.
        modifyUserName = False
    End Sub

    Private Sub TextBoxEmailAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxEmailAddress.TextChanged
        If (modifyUserName) Then
            TextBoxAccountName.Text = TextBoxEmailAddress.Text
        End If
    End Sub
End Class
