''' <summary>
''' A text box that takes numbers only: digits, the culture's decimal and group separators and
''' the negative sign, and spaces when AllowSpace is set. ExtraControl picks its behaviour by the
''' type name, so the class keeps the name NumericTextBox.
''' </summary>
Public Class NumericTextBox
    Inherits TextBox

    Private _AllowSpace As Boolean = False

    Public Property AllowSpace() As Boolean
        Get
            Return _AllowSpace
        End Get
        Set(ByVal Value As Boolean)
            _AllowSpace = Value
        End Set
    End Property

    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        MyBase.OnKeyPress(e)
        Dim numberFormat As Globalization.NumberFormatInfo = Globalization.CultureInfo.CurrentCulture.NumberFormat
        Dim key As String = e.KeyChar.ToString
        ' Control keys such as backspace, copy and paste are let through.
        If Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Then
        ElseIf key = numberFormat.NumberDecimalSeparator Or key = numberFormat.NumberGroupSeparator Or key = numberFormat.NegativeSign Then
        ElseIf _AllowSpace And e.KeyChar = " "c Then
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' 0 for empty text; otherwise the text, spaces left out, converted as CType does.
    ''' </summary>
    Public ReadOnly Property DecimalValue() As Decimal
        Get
            Dim number As String = Me.Text.Replace(" ", "")
            If number = "" Then Return 0
            Return CDec(number)
        End Get
    End Property

    ''' <summary>
    ''' 0 for empty text; otherwise the text, spaces left out, converted as CType does.
    ''' </summary>
    Public ReadOnly Property IntValue() As Integer
        Get
            Dim number As String = Me.Text.Replace(" ", "")
            If number = "" Then Return 0
            Return CInt(number)
        End Get
    End Property
End Class
