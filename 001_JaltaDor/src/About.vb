''' <summary>
''' Fills an about dialog from the main form's shared name and version plus a library's file version
''' from the startup folder; the link opens a web page through explorer and OK closes the dialog.
''' </summary>
Public Class About

    Private Sub LinkLabelDalmenix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabelDalmenix.Click
        Dim url As New ProcessStartInfo("explorer", "http://www.vendor.example")
        Process.Start(url)
    End Sub

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About - " + SVToolMain.localName
        Me.LabelName.Text = SVToolMain.localName
        Me.LabelVersion.Text = "Version: " + SVToolMain.localVersion

        ' GetVersionInfo throws FileNotFoundException if the library is missing from the startup
        ' folder.
        Dim fileVersion As FileVersionInfo = FileVersionInfo.GetVersionInfo(Application.StartupPath + "\JaltaDor.dll")
        Me.LabelLib.Text = "(Library: " & fileVersion.FileVersion & ")"
    End Sub

    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        Me.Close()
    End Sub
End Class
