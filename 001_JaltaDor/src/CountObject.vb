''' <summary>
''' Keeps a list of named integer counters, with names stored in lower case so every lookup ignores
''' case. Names are declared through the constructor or Add, then changed with Incriment, read with
''' GetCount, zeroed with Reset or removed with clear, and using an undeclared name throws. Counters
''' are structures held by value, so each change writes a new item back into the list rather than
''' editing the one being enumerated.
''' </summary>
Public Class CountObject

    Private Structure CountItem
        Dim name As String
        Dim value As Integer
    End Structure

    Private CountList As New System.Collections.ObjectModel.Collection(Of CountItem)
    ''' <summary>
    ''' A name repeated within one call also throws, because the first copy is already in the list
    ''' when the second is checked.
    ''' </summary>
    Public Sub Add(ByVal ParamArray names As String())

        For Each s As String In names
            Dim exists As Boolean = False
            For Each c As CountItem In CountList
                If c.name = s.ToLower Then exists = True
            Next
            If exists = True Then Throw New Exception("count name " & s & " already declared")
            Dim n As New CountItem
            n.name = s.ToLower
            n.value = 0
            CountList.Add(n)
        Next

    End Sub
    ''' <summary>
    ''' Replaces the matching item with a new one carrying the value plus one, and the replacement
    ''' goes to the end, so counter order shifts. Exit For stops the loop right after the list has
    ''' changed, since enumerating further would fail.
    ''' </summary>
    Public Sub Incriment(ByVal name As String)
        Dim exists As Boolean = False
        For Each c As CountItem In Me.CountList
            If c.name = name.ToLower Then
                Dim n As New CountItem
                n.name = c.name
                n.value = c.value + 1
                Me.CountList.Remove(c)
                Me.CountList.Add(n)
                exists = True
                Exit For
            End If
        Next
        If exists = False Then Throw New Exception("count name " & name & " does not exist")
    End Sub
    ''' <summary>
    ''' For example, after New("Hits") a call Incriment("HITS", 5) leaves GetCount("hits") at 5.
    ''' </summary>
    Public Sub Incriment(ByVal name As String, ByVal incriment As Integer)
        Dim exists As Boolean = False
        For Each c As CountItem In Me.CountList
            If c.name = name.ToLower Then
                Dim n As New CountItem
                n.name = c.name
                n.value = c.value + incriment
                Me.CountList.Remove(c)
                Me.CountList.Add(n)
                exists = True
                Exit For
            End If
        Next
        If exists = False Then Throw New Exception("count name " & name & " does not exist")
    End Sub
    Public Function GetCount(ByVal name As String) As Integer
        Dim exists As Boolean = False
        For Each c As CountItem In Me.CountList
            If c.name = name.ToLower Then
                exists = True
                Return c.value
            End If
        Next
        If exists = False Then Throw New Exception("count name " & name & " does not exist")
    End Function
    Public Sub clear()
        Me.CountList.Clear()
    End Sub
    ''' <summary>
    ''' Indexed assignment writes each zeroed copy back in place, keeping order and names.
    ''' </summary>
    Public Sub Reset()
        For i As Integer = 0 To CountList.Count - 1
            Dim c As CountItem = CountList(i)
            c.value = 0
            CountList(i) = c
        Next

    End Sub
    Public Sub New(ByVal ParamArray names As String())

        For Each s As String In names
            Dim exists As Boolean = False
            For Each c As CountItem In CountList
                If c.name = s.ToLower Then exists = True
            Next
            If exists = True Then Throw New Exception("count name " & s & " already declared")
            Dim n As New CountItem
            n.name = s.ToLower
            n.value = 0
            CountList.Add(n)
        Next

    End Sub
    ''' <summary>
    ''' Copies the names only, so every counter in the copy starts at zero.
    ''' </summary>
    Public Function clone() As CountObject
        Dim copy As New CountObject

        For Each c As CountItem In Me.CountList
            copy.Add(c.name)
        Next
        Return copy
    End Function
End Class
