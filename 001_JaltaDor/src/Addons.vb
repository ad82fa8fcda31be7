Imports System.IO
Imports System.Xml

''' <summary>
''' The add-ons the vendor offers for this tool: the entries of the updates list (updateURL) whose
''' tool element names localName, each with its name, version and download page (updateUrl).
''' </summary>
Public Class Addons

    Private d_AddonsFound As Boolean = False

    ''' <summary>
    ''' Reads the list. When ReportIfNone is set, the user is told if no add-ons are offered, as
    ''' CheckForUpdates tells of the latest version when reportIfLatest is set.
    ''' </summary>
    Public Sub New(ByVal ReportIfNone As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim req As System.Net.WebRequest = System.Net.WebRequest.Create(SVToolMain.updateURL)
        req.CachePolicy = New System.Net.Cache.HttpRequestCachePolicy(System.Net.Cache.HttpRequestCacheLevel.BypassCache)
        Dim resp As System.Net.WebResponse = Nothing
        Try
            resp = req.GetResponse()
        Catch ex As Exception

        End Try

        If Not resp Is Nothing Then
            Try
                Dim reader As New StreamReader(resp.GetResponseStream, System.Text.Encoding.ASCII)
                Dim AddonXML As New XmlDocument
                AddonXML.XmlResolver = Nothing
                AddonXML.LoadXml(reader.ReadToEnd)
                For Each AddonNode As XmlNode In AddonXML.DocumentElement.ChildNodes
                    If AddonNode.Item("tool") IsNot Nothing AndAlso AddonNode.Item("tool").InnerText = SVToolMain.localName Then
                        Dim AddonItem As New ListViewItem(AddonNode.Item("name").InnerText)
                        AddonItem.SubItems.Add(AddonNode.Item("version").InnerText)
                        AddonItem.Tag = AddonNode.Item("updateUrl").InnerText
                        ListViewAddons.Items.Add(AddonItem)
                    End If
                Next
            Catch ex As Exception

            Finally
                resp.Close()
            End Try
        End If

        d_AddonsFound = ListViewAddons.Items.Count > 0
        If Not d_AddonsFound And ReportIfNone Then
            MessageBox.Show("There are no add-ons available for " & SVToolMain.localName)
        End If
    End Sub

    Public ReadOnly Property AddonsFound() As Boolean
        Get
            AddonsFound = d_AddonsFound
        End Get
    End Property

    Private Sub ButtonDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDownload.Click, ListViewAddons.ItemActivate
        If ListViewAddons.SelectedItems.Count > 0 Then
            Try
                Dim startInfo As New System.Diagnostics.ProcessStartInfo("explorer", ListViewAddons.SelectedItems(0).Tag)
                System.Diagnostics.Process.Start(startInfo)
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
