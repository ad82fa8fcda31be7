' Defines the tree-node icon indices for the main form and a registry type that ties each service
' to its settings checkbox, run menu entries, budget box and any extra per-service input controls.
' The shared lookups search the availableServices collection by service name, so callers reach a
' service's controls and values through its name alone. Each ExtraControl wraps one WinForms
' control and switches on its runtime type name to read or write its value, report a default and
' lay itself out on a panel. ServiceControls entries sort by full name.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class SVToolMain
    Inherits Form

#Region "enums"
    ''' <summary>
    ''' Values after each explicit assignment count up by one, so most members equal their numeric
    ''' prefix: 3 through 20, then 22 onward. _43_StopOra follows _43_StopRed and so holds 44.
    ''' </summary>
    Enum TreeIcon
        _00_GreyArrow
        _03_CircleEmpty = 3
        _04_CircleBottomLeftBlue
        _05_CircleBottomRightBlue
        _06_CircleLeftBlue
        _07_CircleRightBlue
        _08_CircleBottomBlue
        _09_CircleTopRightGrey
        _10_CircleTopLeftGrey
        _11_CircleFull
        _12_GreenTick
        _13_RedCross
        _14_PassWillFail
        _15_OpenFail
        _16_OpenPass
        _17_CompletedFail
        _18_CompletedPass
        _19_StoppedFailed 'claim
        _20_StoppedPassed 'claim
        _22_ArrowUp = 22
        _23_ArrowDown
        _24_PassNoPayment
        _25_DashDash
        _26_DashCross
        _27_DashTick
        _28_CrossDash
        _29_CrossCross
        _30_CrossTick
        _31_TickDash
        _32_TickCross
        _33_TickTick
        _34_Dash
        _35_DotGreen
        _36_DotYellow
        _37_DotRed
        _38_AddPageBlue
        _39_EditPageBlue
        _40_EditPageYell
        _41_CheckGreen
        _42_CheckBlue
        _43_StopRed
        _43_StopOra
        _45_AddUserGreen
        _46_AddUserRed
        _47_UserCommentGrey
        _48_RedHouse
        _49_GreenHouse
        _50_BlueHouse
        ' The names hi_AlcoholUsers uses, joined to the images its legend and comments mean.
        Result = _00_GreyArrow
        Test = _12_GreenTick
        Alert = _13_RedCross
        CircleCrossRed = _15_OpenFail
        CircleTickGreen = _16_OpenPass
        SquareCrossRed = _17_CompletedFail
        SquareTickGreen = _18_CompletedPass

    End Enum


    'change of status to wait or available
#End Region
#Region "delegates"



#End Region

    ''' <summary>
    ''' Groups the controls that belong to one service so that the form can find them by serviceName
    ''' and sort the services for display.
    ''' </summary>
    Public Class ServiceControls
        Implements IComparable(Of ServiceControls)
        'basice class to handle None Standdard controls and to sort the order they are applied



        Public serviceName As String
        ''' <summary>
        ''' Human-readable title returned by getFullName and used as the sort key in CompareTo.
        ''' </summary>
        Public fullName As String
        Public annual As Boolean
        Public settingsChkBox As CheckBox
        Public runMenuItem As ToolStripMenuItem
        Public runSplitBtnItem As ToolStripMenuItem
        Public budgetTxt As New NumericTextBox
        Public ExtraControls As New ObjectModel.Collection(Of ServiceControls.ExtraControl)
        ''' <summary>
        ''' Starts as True for every new instance and is not read anywhere in this class.
        ''' </summary>
        Public DefaultValue As Boolean = True

        ''' <summary>
        ''' Each shared lookup walks availableServices in order and returns from the first entry
        ''' whose serviceName matches exactly, so a duplicated name only ever reaches its first
        ''' entry. A name that matches nothing falls through to this empty string.
        ''' </summary>
        Public Shared Function getFullName(ByVal serviceName As String) As String
            For Each serv As ServiceControls In availableServices
                If serv.serviceName = serviceName Then
                    Return serv.fullName
                End If
            Next

            Return ""
        End Function
        ''' <summary>
        ''' An unknown name returns Nothing, so callers must check the result before using the
        ''' checkbox.
        ''' </summary>
        Public Shared Function getServiceChkbox(ByVal serviceName As String) As CheckBox
            For Each serv As ServiceControls In availableServices
                If serv.serviceName = serviceName Then
                    Return serv.settingsChkBox
                End If
            Next

            Return Nothing
        End Function
        Public Shared Function getRunMenuItem(ByVal serviceName As String) As ToolStripMenuItem
            For Each serv As ServiceControls In availableServices
                If serv.serviceName = serviceName Then
                    Return serv.runMenuItem
                End If
            Next

            Return Nothing
        End Function
        Public Shared Function getRunSplitBtnItem(ByVal serviceName As String) As ToolStripMenuItem
            For Each serv As ServiceControls In availableServices
                If serv.serviceName = serviceName Then
                    Return serv.runSplitBtnItem
                End If
            Next

            Return Nothing
        End Function
        ''' <summary>
        ''' Gives the checked state of the matched service's settings checkbox, which must be
        ''' assigned for that entry. An unknown service reads as not selected (False).
        ''' </summary>
        Public Shared Function getServiceState(ByVal serviceName As String) As Boolean
            For Each serv As ServiceControls In availableServices
                If serv.serviceName = serviceName Then
                    Return serv.settingsChkBox.Checked
                End If
            Next

            Return False
        End Function
        ''' <summary>
        ''' An unknown service reads as not annual (False).
        ''' </summary>
        Public Shared Function isAnnual(ByVal serviceName As String) As Boolean
            For Each serv As ServiceControls In availableServices
                If serv.serviceName = serviceName Then
                    Return serv.annual
                End If
            Next

            Return False
        End Function
        ''' <summary>
        ''' Reads DecimalValue from the service's own budget box. An unknown name gives 0, which
        ''' cannot be told apart from a real zero budget.
        ''' </summary>
        Public Shared Function getBudget(ByVal serviceName As String) As Decimal
            For Each serv As ServiceControls In availableServices
                If serv.serviceName = serviceName Then
                    Return serv.budgetTxt.DecimalValue
                End If
            Next

            Return 0.0
        End Function
        Public Shared Function getBudgetTxt(ByVal serviceName As String) As NumericTextBox
            For Each serv As ServiceControls In availableServices
                If serv.serviceName = serviceName Then
                    Return serv.budgetTxt
                End If
            Next

            Return Nothing
        End Function
        ''' <summary>
        ''' Returns the live collection and not a copy, so items added through the result appear on
        ''' the service itself. An unknown name gives Nothing.
        ''' </summary>
        Public Shared Function getExtraControls(ByVal serviceName As String) As ObjectModel.Collection(Of ServiceControls.ExtraControl)
            For Each serv As ServiceControls In availableServices
                If serv.serviceName = serviceName Then
                    Return serv.ExtraControls
                End If
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' Sizes and right-aligns the budget box created by the field initialiser, so every service
        ''' starts with a 90 by 20 box.
        ''' </summary>
        Public Sub New()
            Me.budgetTxt.Width = 90
            Me.budgetTxt.Height = 20
            Me.budgetTxt.TextAlign = HorizontalAlignment.Right
        End Sub

        ''' <summary>
        ''' Wraps the control in an ExtraControl whose type is taken from the control's runtime
        ''' class, so only the class names handled in ExtraControl get value and layout support.
        ''' </summary>
        Public Sub AddControl(ByVal ControlToAdd As Control, ByVal name As String)
            'Creates a new Service Control and adds it to the collection
            Dim extraControl As New ExtraControl(ControlToAdd, name)
            Me.ExtraControls.Add(extraControl)
        End Sub
        Public Sub AddControl(ByVal ControlToAdd As Control, ByVal name As String, ByVal labelText As String)
            'Creates a new Service Control and adds it to the collection
            Dim extraControl As New ExtraControl(ControlToAdd, name, labelText)
            Me.ExtraControls.Add(extraControl)
        End Sub

        ''' <summary>
        ''' Adds an already built ExtraControl, so the same wrapper, and thus the same control, can
        ''' be shared by more than one service.
        ''' </summary>
        Public Sub AddExistingControl(ByVal existing As ExtraControl)
            Me.ExtraControls.Add(existing)
        End Sub

        ''' <summary>
        ''' Every member dispatches on e_type, the exact runtime class name, so a subclass under any
        ''' other name matches no case. Such a control then reads as Nothing, ignores writes,
        ''' defaults to "" and is not placed by addToPanel.
        ''' </summary>
        Public Class ExtraControl
            'Stores defination of a singel Extra Control
            Private e_Control As Control
            Private e_name As String
            Private e_type As String
            ''' <summary>
            ''' When left empty, addToPanel shows e_name as the caption instead.
            ''' </summary>
            Private e_labelText As String = ""

            Public Property value() As Object
                Get
                    ' Narrows e_Control by implicit conversion, so the branch chosen must match
                    ' the control's real type.
                    Select Case e_type
                        Case "TextBox"
                            Dim tb As TextBox
                            tb = e_Control
                            Return tb.Text

                        Case "NumericTextBox"

                            Dim numTb As NumericTextBox
                            numTb = e_Control
                            Return numTb.DecimalValue

                        Case "CheckBox"
                            Dim chkbx As CheckBox
                            chkbx = e_Control
                            Return chkbx.Checked

                        ' A Label carries no input, so it reads as an empty string. HasValue
                        ' reports False for it.
                        Case "Label"
                            Return ""

                    End Select
                    Return Nothing
                End Get
                Set(ByVal value As Object)
                    ' A NumericTextBox is set through its Text, so the value is turned into a
                    ' string. A CheckBox value is converted to Boolean. Label and unknown types
                    ' ignore the assignment.
                    Select Case e_type
                        Case "TextBox"
                            Dim tb As TextBox
                            tb = e_Control
                            tb.Text = value

                        Case "NumericTextBox"
                            Dim numTb As NumericTextBox
                            numTb = e_Control
                            numTb.Text = value

                        Case "CheckBox"
                            Dim chkbx As CheckBox
                            chkbx = e_Control
                            chkbx.Checked = value
                    End Select
                End Set
            End Property

            Public ReadOnly Property defaultValue() As Object
                Get
                    ' Defaults match the value each type reads back: "" for text, Integer 0 for
                    ' numbers and True for checkboxes. Labels and unknown types fall through to
                    ' "".
                    Select Case e_type
                        Case "TextBox"
                            Return ""

                        Case "NumericTextBox"
                            Return 0

                        Case "CheckBox"
                            Return True

                    End Select
                    Return ""
                End Get
            End Property

            Public ReadOnly Property name() As Object
                Get
                    Return e_name
                End Get
            End Property

            ''' <summary>
            ''' Caption labels sit at x 8 with width 172 and are right-aligned, so they end at x
            ''' 180, where the 90-wide input begins. The returned height lets a caller stack the
            ''' next control, for example top 10 plus height 20 gives 30. Any type not listed
            ''' returns the Integer default 0.
            ''' </summary>
            Public Function addToPanel(ByVal servicePanel As Panel, ByVal top As Integer) As Integer
                'adds the form element to the provided panel and returns the height of the control

                Select Case e_type
                    Case "TextBox"
                        Dim tbLabel As New Label()
                        tbLabel.Parent = servicePanel
                        tbLabel.Left = 8
                        tbLabel.Top = top
                        tbLabel.Width = 172
                        Select Case e_labelText
                            Case ""
                                tbLabel.Text = e_name
                            Case Else
                                tbLabel.Text = e_labelText
                        End Select
                        tbLabel.TextAlign = Drawing.ContentAlignment.MiddleRight
                        ' Caption and input are enabled only while runStarted is False, so
                        ' settings cannot be edited once a run has begun.
                        tbLabel.Enabled = (Not (runStarted))

                        Dim tb As TextBox
                        tb = e_Control
                        tb.Parent = servicePanel
                        tb.Left = 180
                        tb.Top = top
                        tb.Width = 90
                        tb.Enabled = (Not (runStarted))
                        Return tb.Height


                    Case "NumericTextBox"
                        Dim numtbLabel As New Label()
                        numtbLabel.Parent = servicePanel
                        numtbLabel.Left = 8
                        numtbLabel.Top = top
                        numtbLabel.Width = 172
                        Select Case e_labelText
                            Case ""
                                numtbLabel.Text = e_name
                            Case Else
                                numtbLabel.Text = e_labelText
                        End Select
                        numtbLabel.TextAlign = Drawing.ContentAlignment.MiddleRight
                        numtbLabel.Enabled = (Not (runStarted))

                        Dim numTb As NumericTextBox
                        numTb = e_Control
                        numTb.TextAlign = HorizontalAlignment.Right
                        numTb.Parent = servicePanel
                        numTb.Left = 180
                        numTb.Top = top
                        numTb.Width = 90
                        numTb.Enabled = (Not (runStarted))
                        Return numTb.Height

                    ' A CheckBox carries its own caption, so it needs no separate label and spans
                    ' 200 from x 8.
                    Case "CheckBox"
                        Dim chkbx As CheckBox
                        chkbx = e_Control
                        Select Case e_labelText
                            Case ""
                                chkbx.Text = e_name
                            Case Else
                                chkbx.Text = e_labelText
                        End Select
                        chkbx.Parent = servicePanel
                        chkbx.Left = 8
                        chkbx.Top = top
                        chkbx.Width = 200
                        chkbx.Enabled = (Not (runStarted))
                        Return chkbx.Height

                    ' AutoSize with a maximum width of 250 and height 0 makes long text wrap and
                    ' grow downward, so the returned height counts every wrapped line. The label's
                    ' Enabled state is left as is.
                    Case "Label"
                        Dim lab As Label
                        lab = e_Control
                        lab.Parent = servicePanel
                        lab.Left = 20
                        lab.Top = top
                        lab.AutoSize = True
                        lab.MaximumSize = New Size(250, 0)
                        Return lab.Height
                End Select
            End Function

            Public Sub New(ByVal NewControl As Control, ByVal Name As String)
                Me.e_Control = NewControl
                Me.e_name = Name
                ' The type name is captured once here. Later members never re-inspect the control,
                ' so e_Control must not be swapped for another type.
                Me.e_type = NewControl.GetType.Name
            End Sub
            Public Sub New(ByVal NewControl As Control, ByVal Name As String, ByVal LabelText As String)
                Me.e_Control = NewControl
                Me.e_name = Name
                Me.e_type = NewControl.GetType.Name
                Me.e_labelText = LabelText
            End Sub

            ''' <summary>
            ''' Tells callers whether the control holds a setting worth reading or saving. Only
            ''' plain labels answer False.
            ''' </summary>
            Public ReadOnly Property HasValue() As Boolean
                Get
                    If Me.e_type = "Label" Then
                        Return False
                    Else
                        Return True
                    End If

                End Get
            End Property


        End Class

        ''' <summary>
        ''' Uses culture-sensitive String.CompareTo on fullName, so sorting a list of services
        ''' orders them alphabetically by title, not by serviceName.
        ''' </summary>
        Public Function CompareTo(ByVal other As ServiceControls) As Integer Implements System.IComparable(Of SVToolMain.ServiceControls).CompareTo
            'sort based upon full name
            Return Me.fullName.CompareTo(other.fullName)
        End Function
    End Class


End Class
