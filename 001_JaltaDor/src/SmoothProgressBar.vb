''' <summary>
''' A flat progress bar: the share of Value between Minimum and Maximum is filled with
''' ProgressBarColor over the BackColor, and LabelText is written across the middle in TextColor.
''' </summary>
Public Class SmoothProgressBar
    Inherits Control

    Private _Minimum As Integer = 0
    Private _Maximum As Integer = 100
    Private _Value As Integer = 0
    Private _ProgressBarColor As Color = Color.Blue
    Private _TextColor As Color = Color.Black
    Private _LabelText As String = ""

    Public Sub New()
        ' UserPaint with AllPaintingInWmPaint skips the background erase, so OnPaint clears the
        ' surface itself. Double buffering avoids flicker on every Invalidate, and ResizeRedraw
        ' repaints the whole control after a resize, so the fill width is recomputed.
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    ''' <summary>
    ''' outputDisplay sets only the height, so the width comes from here.
    ''' </summary>
    Protected Overrides ReadOnly Property DefaultSize() As Size
        Get
            Return New Size(100, 20)
        End Get
    End Property

    Public Property Minimum() As Integer
        Get
            Return _Minimum
        End Get
        Set(ByVal Value As Integer)
            ' The setters do not check Minimum against Maximum. OnPaint draws no fill while
            ' Maximum is not above Minimum.
            _Minimum = Value
            Invalidate()
        End Set
    End Property
    Public Property Maximum() As Integer
        Get
            Return _Maximum
        End Get
        Set(ByVal Value As Integer)
            _Maximum = Value
            Invalidate()
        End Set
    End Property
    Public Property Value() As Integer
        Get
            Return _Value
        End Get
        Set(ByVal v As Integer)
            ' The value is stored unclamped, so the getter returns what was set. Clamping happens
            ' only when painting.
            _Value = v
            Invalidate()
        End Set
    End Property
    Public Property ProgressBarColor() As Color
        Get
            Return _ProgressBarColor
        End Get
        Set(ByVal Value As Color)
            _ProgressBarColor = Value
            Invalidate()
        End Set
    End Property
    Public Property TextColor() As Color
        Get
            Return _TextColor
        End Get
        Set(ByVal Value As Color)
            _TextColor = Value
            Invalidate()
        End Set
    End Property
    Public Property LabelText() As String
        Get
            Return _LabelText
        End Get
        Set(ByVal Value As String)
            _LabelText = Value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' A value outside Minimum to Maximum draws as empty or full.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        ' Clearing to BackColor first is needed because the background is not erased before
        ' OnPaint.
        e.Graphics.Clear(Me.BackColor)
        If _Maximum > _Minimum Then
            ' Integer differences divided with / give a Double. With Minimum 0, Maximum 200 and
            ' Value 50, the share is 50 / 200 = 0.25.
            Dim share As Double = (Math.Min(Math.Max(_Value, _Minimum), _Maximum) - _Minimum) / (_Maximum - _Minimum)
            ' CInt rounds to nearest: a client width of 101 times 0.25 gives 25.25, so 25 pixels
            ' are filled.
            Dim fillWidth As Integer = CInt(Me.ClientSize.Width * share)
            If fillWidth > 0 Then
                Using brush As New SolidBrush(_ProgressBarColor)
                    e.Graphics.FillRectangle(brush, 0, 0, fillWidth, Me.ClientSize.Height)
                End Using
            End If
        End If
        If _LabelText <> "" Then
            ' The label is drawn after the fill, so it sits on top of it.
            TextRenderer.DrawText(e.Graphics, _LabelText, Me.Font, Me.ClientRectangle, _TextColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End If
    End Sub
End Class
