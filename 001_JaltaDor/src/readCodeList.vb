''' <summary>
''' Holds a service's read codes in named categories, each with a description, a flag and an
''' optional term id, and its trigger codes by trigger group: 1 reads xv_Patients, 2 is incident
''' based and 3 includes deducted patients. Group 0, or no group, means every group. The Where
''' text built here goes both into the reporting database's SQL and into DataTable.Select on the
''' Triggers and Readcodes tables, so it is a whole condition on the ReadCode column in
''' parentheses, for example "(ReadCode IN ('E2500', 'E23..') OR ReadCode LIKE '136%')".
''' </summary>
Public Class readCodeList
    Private r_ReadCodes As New Collections.ObjectModel.Collection(Of ReadCodeObject)
    Private r_Triggers As New Collections.ObjectModel.Collection(Of TriggerObject)

    Private Class ReadCodeObject
        Public Category As String
        Public Description As String
        Public Flag As Integer
        Public ReadCode As String
        Public TermID As String = ""
    End Class
    Private Class TriggerObject
        Public Name As String
        Public Group As Integer
        Public ReadCode As String
    End Class

#Region "Triggers"
    ''' <summary>
    ''' A trigger given without a name or group joins group 1.
    ''' </summary>
    Public Sub AddTrigger(ByVal ReadCode As String)
        AddTrigger("", 1, ReadCode)
    End Sub

    Public Sub AddTrigger(ByVal Name As String, ByVal Group As Integer, ByVal ParamArray ReadCodes As String())
        For Each _code As String In ReadCodes
            Dim t As New TriggerObject
            t.Name = Name
            t.Group = Group
            t.ReadCode = _code
            r_Triggers.Add(t)
        Next
    End Sub

    ''' <summary>
    ''' The trigger codes of one group, or of every group for 0, each code once in the order
    ''' added.
    ''' </summary>
    Public Function GetTriggers(ByVal Group As Integer) As String()
        Dim codes As New List(Of String)
        For Each t As TriggerObject In r_Triggers
            If (Group = 0 Or t.Group = Group) And Not codes.Contains(t.ReadCode) Then codes.Add(t.ReadCode)
        Next
        Return codes.ToArray
    End Function

    Public Function TriggerCount(Optional ByVal Group As Integer = 0) As Integer
        Return GetTriggers(Group).Length
    End Function

    Public Function GetTriggerWhere(Optional ByVal Group As Integer = 0) As String
        Return BuildWhere(GetTriggers(Group))
    End Function
#End Region

#Region "Read codes"
    ''' <summary>
    ''' Each code gets its own entry with the category, description and flag given.
    ''' </summary>
    Public Sub Add(ByVal Category As String, ByVal Description As String, ByVal Flag As Integer, ByVal ParamArray ReadCodes As String())
        For Each _code As String In ReadCodes
            Dim r As New ReadCodeObject
            r.Category = Category
            r.Description = Description
            r.Flag = Flag
            r.ReadCode = _code
            r_ReadCodes.Add(r)
        Next
    End Sub

    Public Sub SetTermID(ByVal ReadCode As String, ByVal TermID As String)
        For Each r As ReadCodeObject In r_ReadCodes
            If CodeMatches(r.ReadCode, ReadCode) Then r.TermID = TermID
        Next
    End Sub

    ''' <summary>
    ''' "" when the code is unknown or has no term id.
    ''' </summary>
    Public Function GetTermID(ByVal ReadCode As String) As String
        Dim r As ReadCodeObject = Find(ReadCode)
        If r Is Nothing Then Return ""
        Return r.TermID
    End Function

    ''' <summary>
    ''' 0 when the code is unknown.
    ''' </summary>
    Public Function GetFlag(ByVal ReadCode As String) As Integer
        Dim r As ReadCodeObject = Find(ReadCode)
        If r Is Nothing Then Return 0
        Return r.Flag
    End Function

    ''' <summary>
    ''' "" when the code is unknown, so callers can fall back to the code itself.
    ''' </summary>
    Public Function GetDescription(ByVal ReadCode As String) As String
        Dim r As ReadCodeObject = Find(ReadCode)
        If r Is Nothing Then Return ""
        Return r.Description
    End Function

    ''' <summary>
    ''' The first code of the category that carries the flag, or "" when there is none.
    ''' </summary>
    Public Function GetSingleReadCode(ByVal Category As String, ByVal Flag As Integer) As String
        For Each r As ReadCodeObject In r_ReadCodes
            If InCategory(r, Category) And r.Flag = Flag Then Return r.ReadCode
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Every read code of every category, each once in the order added.
    ''' </summary>
    Public Function GetReadCodes() As String()
        Return CategoryCodes("").ToArray
    End Function

    Public Function ReadCodeCount() As Integer
        Return GetReadCodes().Length
    End Function

    ''' <summary>
    ''' The condition for one category, named without regard to case, or for every category when
    ''' none is given. A category with no codes gives a condition that matches nothing.
    ''' </summary>
    Public Function GetWhere(Optional ByVal Category As String = "") As String
        Return BuildWhere(CategoryCodes(Category).ToArray)
    End Function
#End Region

    Private Function CategoryCodes(ByVal Category As String) As List(Of String)
        Dim codes As New List(Of String)
        For Each r As ReadCodeObject In r_ReadCodes
            If (Category = "" OrElse InCategory(r, Category)) And Not codes.Contains(r.ReadCode) Then codes.Add(r.ReadCode)
        Next
        Return codes
    End Function

    Private Shared Function InCategory(ByVal r As ReadCodeObject, ByVal Category As String) As Boolean
        Return String.Compare(r.Category, Category, True) = 0
    End Function

    ''' <summary>
    ''' The first entry whose code matches, in the order added.
    ''' </summary>
    Private Function Find(ByVal ReadCode As String) As ReadCodeObject
        For Each r As ReadCodeObject In r_ReadCodes
            If CodeMatches(r.ReadCode, ReadCode) Then Return r
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' A code is matched the way the Where text matches it in DataTable.Select and in the
    ''' reporting database: without regard to case, and with % standing for any run of
    ''' characters, so "1362." is found under "136%".
    ''' </summary>
    Private Shared Function CodeMatches(ByVal Pattern As String, ByVal ReadCode As String) As Boolean
        If Pattern.Contains("%") Then
            Dim expr As String = "^" & Global.System.Text.RegularExpressions.Regex.Escape(Pattern).Replace("%", ".*") & "$"
            Return Global.System.Text.RegularExpressions.Regex.IsMatch(ReadCode, expr, Global.System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        End If
        Return String.Compare(Pattern, ReadCode, True) = 0
    End Function

    ''' <summary>
    ''' Codes without % go into one IN list and each code with % becomes a LIKE, joined with OR,
    ''' with single quotes doubled. For example "E2500", "E23.." and "136%" give
    ''' "(ReadCode IN ('E2500', 'E23..') OR ReadCode LIKE '136%')". No codes give "(1 = 0)", which
    ''' matches no row, where an empty filter would match every row.
    ''' </summary>
    Private Shared Function BuildWhere(ByVal Codes As String()) As String
        Dim inList As String = ""
        Dim output As String = ""
        For Each _code As String In Codes
            Dim quoted As String = "'" & Replace(_code, "'", "''") & "'"
            If _code.Contains("%") Then
                If output <> "" Then output &= " OR "
                output &= "ReadCode LIKE " & quoted
            Else
                If inList <> "" Then inList &= ", "
                inList &= quoted
            End If
        Next
        If inList <> "" Then
            If output <> "" Then output = " OR " & output
            output = "ReadCode IN (" & inList & ")" & output
        End If
        If output = "" Then Return "(1 = 0)"
        Return "(" & output & ")"
    End Function
End Class
