''' <summary>
''' Keeps tree nodes under integer ids so a node can be found again from its id alone. addNode
''' issues the current count as the id, so ids run 0, 1, 2 in order. After Reset, numbering restarts
''' at 0.
''' </summary>
Public Class ServiceNodes
    Private PatientNodes As New Collections.ObjectModel.Collection(Of PatientNode)
    Private Structure PatientNode
        Dim ID As Int32
        Dim Node As TreeNode
    End Structure
    Public Function addNode(ByVal newTreeNode As TreeNode) As Int32
        Dim newPatNode As New PatientNode
        newPatNode.ID = Me.PatientNodes.Count
        newPatNode.Node = newTreeNode
        PatientNodes.Add(newPatNode)
        Return newPatNode.ID
    End Function
    Public Function getNode(ByVal ID As Int32) As TreeNode
        For Each _patnode In PatientNodes
            If _patnode.ID = ID Then
                Return _patnode.Node
            End If
        Next
        Return Nothing
    End Function
    Public Sub Reset()
        PatientNodes.Clear()
    End Sub
End Class
