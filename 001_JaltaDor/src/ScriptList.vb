''' <summary>
''' Holds an ordered list of BNF-code entries and turns them into filter expressions. Each entry has
''' a lower-cased description and optional drug-name fragments. Entries are added one at a time or
''' copied from another list's collection. ScriptQuery builds one "BNFCode LIKE '...'" clause per
''' entry and joins them with OR, optionally keeping only entries whose description matches, and
''' doubles single quotes so a code cannot close the literal early. GetBNF maps free-text drug names
''' to the first entry whose fragments occur in them, and an empty list yields an empty query
''' string.
''' </summary>
Public Class ScriptList
    ''' <summary>
    ''' Insertion order is kept, and GetBNF relies on it: the earliest matching entry wins.
    ''' </summary>
    Private s_ScriptList As New Collections.ObjectModel.Collection(Of ScriptObject)


    Public Class ScriptObject
        Private s_BNFcode As String
        Private s_Description As String
        ''' <summary>
        ''' Fragments to look for inside a drug name; an entry built without any never matches in
        ''' MatchesDrug.
        ''' </summary>
        Private s_DrugNames As New Collections.ObjectModel.Collection(Of String)
        Public Sub New(ByVal BNFcode As String, ByVal Description As String)
            s_BNFcode = BNFcode
            ' Stored lower-cased so ScriptQuery(Description) only has to lower-case its argument
            ' to compare. A Nothing description throws here.
            s_Description = Description.ToLower
        End Sub
        Public Sub New(ByVal BNFcode As String, ByVal Description As String, ByVal ParamArray Drugnames As String())
            s_BNFcode = BNFcode
            s_Description = Description.ToLower
            For Each _DrugName In Drugnames
                s_DrugNames.Add(_DrugName)
            Next
        End Sub

        Public ReadOnly Property BNFCode As String
            Get
                Return s_BNFcode
            End Get
        End Property
        Public ReadOnly Property Description As String
            Get
                Return s_Description
            End Get
        End Property
        Public ReadOnly Property DrugNames As String()
            Get
                ' Builds a fresh array on each call, so callers cannot alter s_DrugNames through
                ' it; with no names the bounds 0 To -1 give an empty array. Add(Collection) passes
                ' this array straight back in as the ParamArray.
                Dim output(0 To s_DrugNames.Count - 1) As String
                For _d = 0 To s_DrugNames.Count - 1
                    output(_d) = s_DrugNames(_d)
                Next
                Return output
            End Get
        End Property

        Public Function MatchesDrug(ByVal DrugName As String) As Boolean
            For Each _name In s_DrugNames
                ' Case-insensitive substring test in one direction: the stored fragment must occur
                ' inside the given name. For example, stored "amox" matches "Amoxicillin 500mg
                ' capsules", but stored "amoxicillin" does not match "amox". An empty stored
                ' fragment matches any input.
                If DrugName.ToLower.Contains(_name.ToLower) Then
                    Return True
                End If
            Next
            Return False
        End Function
    End Class



    Public Sub Add(ByVal BNFCode As String, ByVal Description As String)
        s_ScriptList.Add(New ScriptObject(BNFCode, Description))
    End Sub

    Public Sub Add(ByVal BNFCode As String, ByVal Description As String, ByVal ParamArray DrugNames As String())
        s_ScriptList.Add(New ScriptObject(BNFCode, Description, DrugNames))
    End Sub

    Public Sub Add(ByVal BNFCodes As Collections.ObjectModel.Collection(Of ScriptObject))
        For Each _bnf In BNFCodes
            ' Each entry is copied into a new ScriptObject rather than shared. Lower-casing the
            ' already lower-case description again changes nothing.
            Dim newScriptObject As New ScriptObject(_bnf.BNFCode, _bnf.Description, _bnf.DrugNames)
            s_ScriptList.Add(newScriptObject)
        Next
    End Sub

    Public ReadOnly Property ScriptQuery As String
        Get
            'does this Script have any BNFCodes?
            If Me.HasScripts Then
                'return the default script
                If s_ScriptList.Count = 1 Then
                    ' No wildcard is added, so each clause only matches codes LIKE the stored
                    ' pattern. For example, codes "0501" and "05'02" give "BNFCode LIKE '0501' OR
                    ' BNFCode LIKE '05''02'".
                    Return "BNFCode LIKE '" & Replace(s_ScriptList.Item(0).BNFCode, "'", "''") & "'"
                Else
                    'more than one, join them with OR
                    Dim output As String = ""
                    For Each _bnf In s_ScriptList
                        If output = "" Then
                            output = "BNFCode LIKE '" & Replace(_bnf.BNFCode, "'", "''") & "'"
                        Else
                            output &= " OR BNFCode LIKE '" & Replace(_bnf.BNFCode, "'", "''") & "'"
                        End If
                    Next
                    Return output
                End If
            Else
                'no scripts, return empty string
                Return ""
            End If
        End Get
    End Property
    ''' <summary>
    ''' Hands out the live internal collection, so callers that add or remove items change this list
    ''' directly.
    ''' </summary>
    Public ReadOnly Property BNFCodes As Collections.ObjectModel.Collection(Of ScriptObject)
        Get
            Return s_ScriptList
        End Get
    End Property

    Public ReadOnly Property ScriptQuery(ByVal Description As String) As String
        Get
            'does this scriptlist have anything?
            If Me.HasScripts Then
                'is there only one entry?
                If s_ScriptList.Count = 1 Then
                    ' Only entries whose stored description equals the argument lower-cased
                    ' contribute. If nothing matches, the result is "", the same as for an empty
                    ' list.
                    If s_ScriptList.Item(0).Description = Description.ToLower Then
                        Return "BNFCode LIKE '" & Replace(s_ScriptList.Item(0).BNFCode, "'", "''") & "'"
                    Else
                        Return ""
                    End If
                Else
                    'more than one, need to specify the correct description
                    Dim output As String = ""
                    For Each _bnf In s_ScriptList
                        If _bnf.Description = Description.ToLower Then
                            If output = "" Then
                                output = "BNFCode LIKE '" & Replace(_bnf.BNFCode, "'", "''") & "'"
                            Else
                                output &= " OR BNFCode LIKE '" & Replace(_bnf.BNFCode, "'", "''") & "'"
                            End If
                        End If
                    Next
                    Return output
                End If
            Else
                'no scripts, return an empty string
                Return ""
            End If
        End Get
    End Property
    ''' <summary>
    ''' No As clause, so the result is typed Object: the first matching BNF code in insertion order,
    ''' or "" when no entry's fragments occur in DrugName.
    ''' </summary>
    Public Function GetBNF(ByVal DrugName As String)
        For Each _ScriptObject In s_ScriptList
            If _ScriptObject.MatchesDrug(DrugName) Then
                Return _ScriptObject.BNFCode
            End If
        Next
        Return ""
    End Function

    Public ReadOnly Property HasScripts As Boolean
        Get
            If s_ScriptList.Count > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property

End Class
