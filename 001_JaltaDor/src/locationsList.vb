''' <summary>
''' Keeps an in-memory list of name and email pairs, fills a combo box with the names sorted
''' alphabetically, and looks up an email or checks membership by exact, case-sensitive name.
''' </summary>
Public Class locationsList


    Private CHPListing As New Collections.ObjectModel.Collection(Of CHPstructure)
    Private Class CHPstructure
        Public CHPName As String
        Public email As String
    End Class
    Public Sub New()
    End Sub
    Public Sub addCHP(ByVal name As String, ByVal email As String)
        Dim st As New CHPstructure
        st.CHPName = name
        st.email = email
        CHPListing.Add(st)
    End Sub
    Public Sub fillComboBox(ByVal box As ComboBox)

        box.Items.Clear()
        Dim dt As New DataTable()
        dt.Columns.Add("Name")
        For Each chp As CHPstructure In CHPListing
            Dim dr As DataRow = dt.NewRow
            dr("Name") = chp.CHPName
            dt.Rows.Add(dr)
        Next

        ' The DataTable exists only so that Select, with an empty filter, can return the names in
        ' ascending order.
        For Each row As DataRow In dt.Select("", "Name ASC")
            box.Items.Add(row("Name"))
        Next


    End Sub
    ''' <summary>
    ''' Returns the first match when names repeat, and "" when none matches.
    ''' </summary>
    Public Function getEmail(ByVal Name As String) As String
        For Each chp As CHPstructure In CHPListing
            If chp.CHPName = Name Then Return chp.email
        Next
        Return ""
    End Function
    Public Function IsInList(ByVal name As String) As Boolean
        For Each st As CHPstructure In CHPListing
            If st.CHPName = name Then Return True
        Next
        Return False
    End Function
End Class
