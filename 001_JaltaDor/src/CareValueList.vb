''' <summary>
''' Collects pairs of care value and read code and turns the care values into a SQL comparison
''' fragment for a WHERE clause. Pairs are added one at a time or copied from another collection,
''' keep their insertion order and may repeat. ValuesQuery and GetMapReadcode both scan that same
''' list, so a lookup returns the first pair added for a value.
''' </summary>
Public Class CareValueList

    Private c_CareValues As New System.Collections.ObjectModel.Collection(Of CareValueObject)

    Structure CareValueObject
        Dim CareValue As String
        Dim Readcode As String
    End Structure

    Public Sub Add(ByVal CareValue As String, ByVal Readcode As String)
        Dim s As New CareValueObject
        With s
            .CareValue = CareValue
            .Readcode = Readcode
        End With
        c_CareValues.Add(s)
    End Sub
    Public Sub Add(ByVal CareValues As System.Collections.ObjectModel.Collection(Of CareValueObject))
        For Each s As CareValueObject In CareValues
            Dim sn As New CareValueObject
            With sn
                .CareValue = s.CareValue
                .Readcode = s.Readcode
            End With
            Me.c_CareValues.Add(sn)
        Next
    End Sub
    Public ReadOnly Property HasValues() As Boolean
        Get
            If c_CareValues.Count > 0 Then Return True
            Return False
        End Get

    End Property

    ''' <summary>
    ''' Single quotes are doubled before each value is quoted. For example, "O'Hara" alone gives " =
    ''' 'O''Hara'", while "A" and "B" give " IN ('A', 'B')", and an empty list gives an empty string
    ''' with no condition at all.
    ''' </summary>
    Public ReadOnly Property ValuesQuery() As String
        Get
            If Me.HasValues = True Then
                If c_CareValues.Count = 1 Then Return " = '" & Replace(Me.c_CareValues(0).CareValue, "'", "''") & "'"
                Dim sQ As String = ""
                For Each s As CareValueObject In c_CareValues
                    If sQ = "" Then
                        sQ = "'" & Replace(s.CareValue, "'", "''") & "'"
                    Else
                        sQ = sQ & ", '" & Replace(s.CareValue, "'", "''") & "'"
                    End If
                Next
                Return " IN (" & sQ & ")"
            Else
                Return ""
            End If
        End Get
    End Property
    ''' <summary>
    ''' Hands back the internal collection itself, so items added or removed through it change this
    ''' list.
    ''' </summary>
    Public ReadOnly Property CareValues() As System.Collections.ObjectModel.Collection(Of CareValueObject)
        Get
            Return Me.c_CareValues
        End Get
    End Property
    ''' <summary>
    ''' Returns the read code of the first pair whose care value equals the argument, or an empty
    ''' string when none does.
    ''' </summary>
    Public Function GetMapReadcode(ByVal CareValue As String) As String
        For Each s As CareValueObject In c_CareValues
            If s.CareValue = CareValue Then Return s.Readcode
        Next
        Return ""
    End Function
End Class
