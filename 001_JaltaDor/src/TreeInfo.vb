''' <summary>
''' The tag of a tree node. A patient's main node carries the patient, the service and what the
''' tree's right-click menu may offer for them; other nodes carry only a tooltip. ServiceTab reads
''' the tooltip and the menu options from here.
''' </summary>
Public Class TreeInfo
    Inherits Patient

    Private _ServiceName As String = ""
    Private _IsMainNode As Boolean = False
    Private _AllowDebug As Boolean = False
    Private _AllowForceClaim As Boolean = False
    Private _AllowInserts As Boolean = True
    Private _ToolTipTitle As String = ""
    Private _ToolTipText As String = ""
    Private _ReadCodeInsertMenus As New Collections.ObjectModel.Collection(Of MenuItem)

    ''' <summary>
    ''' The patient's fields are read from the row as Patient reads them.
    ''' </summary>
    Public Sub New(ByVal PatientRow As DataRow, ByVal ServiceName As String)
        MyBase.New(PatientRow)
        _ServiceName = ServiceName
    End Sub

    Public Sub New(ByVal Surname As String, ByVal Forename As String, ByVal DateOfBirth As Date, ByVal CHINumber As String, ByVal PatientKey As String, ByVal ServiceName As String)
        MyBase.New(PatientKey, Surname, Forename, DateOfBirth, CHINumber, False)
        _ServiceName = ServiceName
    End Sub

    ''' <summary>
    ''' A tag for a node that is no patient: it shows the tooltip and offers nothing on the menu.
    ''' </summary>
    Public Shared Function ToolTipOnly(ByVal ToolTipText As String, Optional ByVal ToolTipTitle As String = "") As TreeInfo
        Dim info As New TreeInfo("", "", Nothing, "", "", "")
        info.ToolTipText = ToolTipText
        info.ToolTipTitle = ToolTipTitle
        Return info
    End Function

    Public ReadOnly Property ServiceName() As String
        Get
            Return _ServiceName
        End Get
    End Property
    ''' <summary>
    ''' Marks the patient's own node, where the walk up the tree for the menu options stops.
    ''' </summary>
    Public Property IsMainNode() As Boolean
        Get
            Return _IsMainNode
        End Get
        Set(ByVal Value As Boolean)
            _IsMainNode = Value
        End Set
    End Property
    Public Property AllowDebug() As Boolean
        Get
            Return _AllowDebug
        End Get
        Set(ByVal Value As Boolean)
            _AllowDebug = Value
        End Set
    End Property
    Public Property AllowForceClaim() As Boolean
        Get
            Return _AllowForceClaim
        End Get
        Set(ByVal Value As Boolean)
            _AllowForceClaim = Value
        End Set
    End Property
    ''' <summary>
    ''' True until data has been entered for the patient; then the Data Entry item is shown
    ''' disabled.
    ''' </summary>
    Public Property AllowInserts() As Boolean
        Get
            Return _AllowInserts
        End Get
        Set(ByVal Value As Boolean)
            _AllowInserts = Value
        End Set
    End Property
    Public Property ToolTipTitle() As String
        Get
            Return _ToolTipTitle
        End Get
        Set(ByVal Value As String)
            _ToolTipTitle = Value
        End Set
    End Property
    ''' <summary>
    ''' An empty text shows no tooltip.
    ''' </summary>
    Public Property ToolTipText() As String
        Get
            Return _ToolTipText
        End Get
        Set(ByVal Value As String)
            _ToolTipText = Value
        End Set
    End Property

#Region "Data entry"
    ''' <summary>
    ''' What a Data Entry item is to write: its Tag holds one of these.
    ''' </summary>
    Public Class ReadCodeInsert
        Public ReadOnly ReadCode As String
        Public ReadOnly TermID As String
        Public ReadOnly Message As String
        Public Sub New(ByVal ReadCode As String, ByVal TermID As String, ByVal Message As String)
            Me.ReadCode = ReadCode
            Me.TermID = TermID
            Me.Message = Message
        End Sub
    End Class

    ''' <summary>
    ''' The items that ServiceTab puts under "Data Entry" for this patient.
    ''' </summary>
    Public ReadOnly Property ReadCodeInsertMenus() As Collections.ObjectModel.Collection(Of MenuItem)
        Get
            Return _ReadCodeInsertMenus
        End Get
    End Property

    ''' <summary>
    ''' Adds a Data Entry item titled Title for the read code and its term id; Message is what the
    ''' user is told before the code is written. A click on the item writes it (InsertReadCode).
    ''' </summary>
    Public Sub AddReadCodeInsert(ByVal ReadCode As String, ByVal TermID As String, ByVal Title As String, ByVal Message As String)
        Dim item As New MenuItem(Title)
        item.Tag = New ReadCodeInsert(ReadCode, TermID, Message)
        AddHandler item.Click, AddressOf InsertReadCode
        _ReadCodeInsertMenus.Add(item)
    End Sub

    ''' <summary>
    ''' Asks for the event's date, showing the item's message, then writes the item's read code to
    ''' this patient's record in the clinical system and says how that went. Once it is written the
    ''' patient offers no more data entry.
    ''' </summary>
    Private Sub InsertReadCode(ByVal sender As Object, ByVal e As EventArgs)
        Dim item As MenuItem = CType(sender, MenuItem)
        Dim insert As ReadCodeInsert = CType(item.Tag, ReadCodeInsert)
        If Not SVToolMain.UseGPass Then Exit Sub

        Dim datePicker As New DatePopup
        datePicker.Text = item.Text
        datePicker.InfoText = insert.Message
        datePicker.SelectedDate = Today
        datePicker.ShowDialog()
        If Not datePicker.Result Then Exit Sub

        Select Case New sGpass().SubmitReadCode(Surname, Forename, DateOfBirth, CHINumber, insert.ReadCode, insert.TermID, item.Text, datePicker.SelectedDate.Date)
            Case 0
                AllowInserts = False
                MessageBox.Show("The read code " & insert.ReadCode & " has been added to the record of " & NodeText() & " on " & datePicker.SelectedDate.ToString("dd/MM/yyyy") & ".", item.Text)
            Case 1
                MessageBox.Show("The patient " & NodeText() & " could not be found in the clinical system. Nothing has been added.", item.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Case 2
                MessageBox.Show("The record of " & NodeText() & " is in use in the clinical system. Nothing has been added; please try again once the record has been closed.", item.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Case Else
                MessageBox.Show("The read code could not be added to the record of " & NodeText() & ": the clinical system reported an error.", item.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Select
    End Sub
#End Region

#Region "Node text"
    ''' <summary>
    ''' The patient's label, "Surname, Forename; DOB: dd/MM/yyyy" and "; CHI: n" when there is a
    ''' CHI number.
    ''' </summary>
    Public Function NodeText() As String
        Return MyBase.ToString()
    End Function

    ''' <summary>
    ''' The label of a patient's main node: the date, " - ", the patient's label and the suffix,
    ''' for example "01/04/2023 - Smith, John; DOB: 05/03/1980".
    ''' </summary>
    Public Function NodeText(ByVal NodeDate As Date, ByVal Suffix As String) As String
        Return NodeDate.ToString("dd/MM/yyyy") & " - " & NodeText() & Suffix
    End Function
#End Region
End Class
