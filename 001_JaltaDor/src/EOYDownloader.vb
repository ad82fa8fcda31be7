Imports System.Web
Imports Microsoft.Win32
Imports System.Diagnostics
''' <summary>
''' Form that works out, when it is built, whether an end-of-year module can be offered and whether
''' a matching copy already sits in the program folder. RunEOY then either launches that copy or
''' shows this form as a dialog. Showing the form starts an async download with progress, and the
''' completion handler launches the module on success.
''' </summary>
Public Class EOYDownloader
    ''' <summary>
    ''' Declared WithEvents so the completion and progress handlers below receive its events; Load
    ''' starts the download, and the Cancel button cancels it.
    ''' </summary>
    Private WithEvents wc As New System.Net.WebClient

#Region " Private Properties "
    Private d_LocalName As String = ""
    Private d_downloaded As Boolean = False
    Private d_DownloadURL As String = ""
    Private d_FileName As String = ""
    ''' <summary>
    ''' Set only in the constructor, from the server headers or from the offline registry check;
    ''' RunEOY does nothing while this is False.
    ''' </summary>
    Private d_available As Boolean = False
    ''' <summary>
    ''' Dotted version with the dots removed and read as a number, e.g. "1.2.3" gives 123; local
    ''' files are compared against it the same way.
    ''' </summary>
    Private d_VersionNumber As Long = 0
    ''' <summary>
    ''' The three d_reg_ fields hold what the registry held at construction; DeleteModule acts on
    ''' the recorded file name, not on d_FileName.
    ''' </summary>
    Private d_reg_FileName As String = ""
    Private d_reg_FileVersion As Long = 0
    Private d_reg_HasRun As Boolean = False
#End Region

#Region " Constructor "
    ''' <summary>
    ''' Reads the registry record first, then queries the server; with no response it falls back to
    ''' the previously downloaded module, otherwise it takes the URL, version and file name from the
    ''' response headers.
    ''' </summary>
    Public Sub New(ByVal LocalName As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        d_LocalName = LocalName
        Try
            Dim reg As RegistryKey
            reg = Registry.CurrentUser.OpenSubKey("SOFTWARE\Talrivik\EOY", True)
            ' If the key is missing it is created and then reopened writable through OpenSubKey,
            ' so reg is Nothing only if both steps fail.
            If reg Is Nothing Then Registry.CurrentUser.CreateSubKey("SOFTWARE\Talrivik\EOY", RegistryKeyPermissionCheck.Default) : reg = Registry.CurrentUser.OpenSubKey("SOFTWARE\Talrivik\EOY", True)
            If reg IsNot Nothing Then
                ' Absent values fall back to the SVToolMain defaults; any registry error is
                ' swallowed and the fields keep "", 0 and False.
                d_reg_FileName = CStr(reg.GetValue("FileName", SVToolMain.EOYDefaultFileName))
                d_reg_FileVersion = CLng(reg.GetValue("FileVersion", SVToolMain.EOYDefaultVersion))
                d_reg_HasRun = CBool(reg.GetValue("Run", False))
                reg.Close()
            End If
        Catch ex As Exception
        End Try

        ' The local name is URL-encoded into the query string, so spaces or ampersands in it don't
        ' break the request.
        Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("http://www.svtool-updates.example/svtool/EndOfYear.aspx?SVTool=" & System.Web.HttpUtility.UrlEncode(d_LocalName))
        Dim response As System.Net.WebResponse = Nothing
        ' Any failure here leaves response as Nothing, which the code below treats as having no
        ' internet connection.
        Try
            response = request.GetResponse()
        Catch ex As Exception

        End Try

        d_available = False

        If response Is Nothing Then 'Is no internet connection, try and used downloaded version

            ' The offline path needs both a recorded file name and a positive recorded version
            ' before it looks at the disk.
            If d_reg_FileName <> "" And d_reg_FileVersion > 0 Then
                If System.IO.File.Exists(Application.StartupPath & "\" & d_reg_FileName) Then

                    Dim fi As New System.IO.FileInfo(Application.StartupPath & "\" & d_reg_FileName)
                    Dim fvi As System.Diagnostics.FileVersionInfo
                    fvi = System.Diagnostics.FileVersionInfo.GetVersionInfo(Application.StartupPath & "\" & d_reg_FileName)
                    Dim fileVersion As String = ""
                    If fvi.ProductVersion <> Nothing Then fileVersion = fvi.ProductVersion
                    ' The file must be non-empty and its product version, with the dots removed,
                    ' must equal the recorded number, e.g. "2.1.0" gives 210, which matches 210.
                    If fi.Length > 0 And CDbl(fileVersion.Replace(".", "")) = d_reg_FileVersion Then
                        d_FileName = d_reg_FileName
                        d_VersionNumber = d_reg_FileVersion
                        d_downloaded = True
                        d_available = True
                    End If

                End If
            End If

        Else 'Is internet connection

            'Check to see if the end of year tool is available for download
            Dim state As Boolean = CBool(response.Headers.Item("EOY-Availability"))

            ' The availability header goes through CBool; the other headers are read only when it
            ' is True.
            If state Then

                'Get url
                d_DownloadURL = System.Web.HttpUtility.UrlDecode(response.Headers.Item("EOY-URL"))

                'Get version number
                Dim fVersion As String = System.Web.HttpUtility.UrlDecode(response.Headers.Item("EOY-Version"))
                ' A version that is not numeric once the dots are removed leaves d_VersionNumber
                ' at 0, though fVersion still counts as non-empty below.
                If IsNumeric(fVersion.Replace(".", "")) Then d_VersionNumber = CLng(fVersion.Replace(".", ""))

                'Get filename, its name alone, so the module is saved and run in the program's folder
                d_FileName = System.IO.Path.GetFileName(Replace(System.Web.HttpUtility.UrlDecode(response.Headers.Item("EOY-filename")), "\", "/"))

                ' All three of URL, version and file name must be non-empty for the module to
                ' count as available.
                If d_DownloadURL <> "" And fVersion <> "" And d_FileName <> "" Then
                    d_available = True

                    If System.IO.File.Exists(Application.StartupPath & "\" & d_FileName) Then
                        Dim fvi As System.Diagnostics.FileVersionInfo
                        fvi = System.Diagnostics.FileVersionInfo.GetVersionInfo(Application.StartupPath & "\" & d_FileName)


                        If fvi.ProductVersion <> Nothing Then
                            Dim fVersionFromFile As Integer = CInt(fvi.ProductVersion.Replace(".", ""))
                            ' A local file whose product version equals the server version counts
                            ' as already downloaded, so RunEOY launches it with no download.
                            If fVersionFromFile = d_VersionNumber Then d_downloaded = True
                        End If

                    End If
                Else
                    d_available = False
                End If
            End If

            ' The response is closed only on this online path; it is Nothing on the other path.
            response.Close()

        End If

    End Sub

#End Region

#Region " Public Properties "
    Public ReadOnly Property Available() As Boolean
        Get
            Available = d_available
        End Get
    End Property
    Public ReadOnly Property IsDownloaded() As Boolean
        Get
            IsDownloaded = d_downloaded
        End Get
    End Property
#End Region

#Region " Subs and functions "

#Region " Download Event handlers "

    ''' <summary>
    ''' Runs when the WebClient finishes; a cancel deletes the partial file, and a finished file is
    ''' kept only if it has a product version and is non-empty.
    ''' </summary>
    Private Sub wc_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles wc.DownloadFileCompleted
        If e.Cancelled Then 'delete file if cancell download
            wc.Dispose()

            System.IO.File.Delete(Application.StartupPath & "\" & d_FileName)
            If Me.Visible Then Me.Close()

        Else

            If System.IO.File.Exists(Application.StartupPath & "\" & d_FileName) Then
                Dim fvi As System.Diagnostics.FileVersionInfo
                fvi = System.Diagnostics.FileVersionInfo.GetVersionInfo(Application.StartupPath & "\" & d_FileName)
                Dim fi As New System.IO.FileInfo(Application.StartupPath & "\" & d_FileName)

                ' A file with no version resource or no bytes is treated as a failed download.
                If fvi.ProductVersion <> "" And fi.Length > 0 Then
                    d_downloaded = True
                    launchEOY()
                Else
                    ' Any earlier .old copy is deleted first because File.Move fails when the
                    ' target exists; Replace swaps every "exe" in the name, e.g. "EOY.exe" becomes
                    ' "EOY.old".
                    If System.IO.File.Exists(Application.StartupPath & "\" & d_FileName.Replace("exe", "old")) Then System.IO.File.Delete(Application.StartupPath & "\" & d_FileName.Replace("exe", "old"))
                    System.IO.File.Move(Application.StartupPath & "\" & d_FileName, Application.StartupPath & "\" & d_FileName.Replace("exe", "old"))

                    If MessageBox.Show("There was a problem downloading the latest end of year tool." & vbCrLf + "Do you want to try again now?" & vbCrLf + "(You can run this tool at any time from the file menu)", "Problem downloading", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                        ' The retry uses the same URL (base URL plus file name) and target path as
                        ' the first download in Load.
                        wc.DownloadFileAsync(New Uri(d_DownloadURL & d_FileName), Application.StartupPath & "\" & d_FileName)
                    Else
                        If Me.Visible Then Me.Close()
                    End If
                End If
            Else
                MessageBox.Show("The download completed but the SV Tool could not find the end of year tool, please try and download the tool again")
                If Me.Visible Then Me.Close()
            End If

        End If
    End Sub

    Private Sub wc_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles wc.DownloadProgressChanged
        SetProgress(e.ProgressPercentage)
    End Sub

#End Region

#Region " Progress methods "
    Delegate Sub SetProgressCallBack(ByVal value As Integer)
    ''' <summary>
    ''' Progress events can arrive off the UI thread, so the call re-invokes itself on the control's
    ''' thread before it touches Value and LabelText.
    ''' </summary>
    Private Sub SetProgress(ByVal value As Integer)
        If Me.DownloadProgress.InvokeRequired Then
            Dim d As New SetProgressCallBack(AddressOf SetProgress)
            Me.DownloadProgress.Invoke(d, value)
        Else
            Me.DownloadProgress.Value = value
            ' The label is cleared at 0% and reads "Downloading n%" above it.
            If value > 0 Then Me.DownloadProgress.LabelText = "Downloading " & value & "%" Else Me.DownloadProgress.LabelText = ""
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Does nothing unless d_downloaded is set; the registry is updated before Process.Start, so
    ''' the record stays even if the start fails.
    ''' </summary>
    Private Sub launchEOY()
        If d_downloaded Then
            If System.IO.File.Exists(Application.StartupPath & "\" & d_FileName) Then
                Try
                    UpdateRegistry()
                    Process.Start(Application.StartupPath & "\" & d_FileName)
                    If Me.Visible Then Me.Close()
                Catch ex As Exception
                    MessageBox.Show("The End of Year module could not be found, try running the End of Year tool again from the File menu.")
                    If Me.Visible Then Me.Close()
                End Try
            Else
                MessageBox.Show("The End of Year module could not be found, try running the End of Year tool again from the File menu.")
                If Me.Visible Then Me.Close()
            End If
        End If
    End Sub

#Region " Public functions "
    ''' <summary>
    ''' Always forces a run even when the registry Run flag is True; a module already on disk is
    ''' launched directly, otherwise the modal dialog's Load begins the download.
    ''' </summary>
    Public Sub RunEOY(ByVal Always As Boolean)
        If d_available Then
            If Always Or d_reg_HasRun = False Then
                If d_downloaded Then
                    launchEOY()
                Else
                    Me.ShowDialog()
                End If
            End If
        End If
    End Sub
#End Region

#End Region

#Region " Form Event handlers "

    ''' <summary>
    ''' Disposes the form on close, so an instance can be shown only once.
    ''' </summary>
    Private Sub EOYDownloader_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Any existing copy of the module is moved aside to .old before the new download is written to
    ''' the same path.
    ''' </summary>
    Private Sub EOYDownloader_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If System.IO.File.Exists(Application.StartupPath & "\" & d_FileName) Then
            If System.IO.File.Exists(Application.StartupPath & "\" & d_FileName.Replace("exe", "old")) Then System.IO.File.Delete(Application.StartupPath & "\" & d_FileName.Replace("exe", "old"))
            System.IO.File.Move(Application.StartupPath & "\" & d_FileName, Application.StartupPath & "\" & d_FileName.Replace("exe", "old"))

        End If
        wc.DownloadFileAsync(New Uri(d_DownloadURL & d_FileName), Application.StartupPath & "\" & d_FileName)
    End Sub

#End Region

#Region " ButtonCancel "
    Private Sub ButtonCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        ' CancelAsync makes the completion handler run with Cancelled set, and that handler
        ' deletes the file and closes the form.
        If wc.IsBusy Then wc.CancelAsync()
    End Sub
#End Region

#Region " Delete Module "
    ''' <summary>
    ''' Records the current module's file name and version and resets Run to False; failures are
    ''' ignored silently.
    ''' </summary>
    Private Sub UpdateRegistry()
        Try
            Dim reg As RegistryKey
            reg = Registry.CurrentUser.OpenSubKey("SOFTWARE\Talrivik\EOY", True)
            If reg Is Nothing Then Registry.CurrentUser.CreateSubKey("SOFTWARE\Talrivik\EOY", RegistryKeyPermissionCheck.Default) : reg = Registry.CurrentUser.OpenSubKey("SOFTWARE\Talrivik\EOY", True)
            If reg IsNot Nothing Then
                reg.SetValue("FileName", d_FileName)
                reg.SetValue("FileVersion", d_VersionNumber)
                reg.SetValue("Run", False)
                reg.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Renames the module recorded in the registry at construction to .old rather than deleting it,
    ''' replacing any earlier .old copy; errors are ignored.
    ''' </summary>
    Public Sub DeleteModule()
        Try
            If System.IO.File.Exists(Application.StartupPath & "\" & d_reg_FileName) Then
                If System.IO.File.Exists(Application.StartupPath & "\" & d_reg_FileName.Replace("exe", "old")) Then System.IO.File.Delete(Application.StartupPath & "\" & d_reg_FileName.Replace("exe", "old"))
                System.IO.File.Move(Application.StartupPath & "\" & d_reg_FileName, Application.StartupPath & "\" & d_reg_FileName.Replace("exe", "old"))
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

End Class
