''' <summary>
''' Form that redraws its DataGridView once when it loads.
''' </summary>
Public Class DataViewer

    Private Sub DataView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.Refresh()
    End Sub
End Class
