' A plain stand-in for Outlook's automation object, which can't be had here. CreateObject
' ("Outlook.Application") makes the Application class below by its ProgId; each mail item it
' sends is written to a folder ($OUTLOOK_STANDIN_DIR, else "outlook-standin" in the temp folder)
' as one text file (To, CC, Subject, attachment names, a blank line, the body), with copies of the
' attachments in a folder of the same name.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Outlook

    ''' <summary>
    ''' The application object: it makes mail items.
    ''' </summary>
    <ProgId("Outlook.Application")>
    Public Class Application
        ''' <summary>
        ''' Makes a new item; only mail items (type 0) are stood in for.
        ''' </summary>
        Public Function CreateItem(ByVal ItemType As Integer) As MailItem
            If ItemType <> 0 Then Throw New NotSupportedException("Only mail items (0) are stood in for")
            Return New MailItem
        End Function
    End Class

    ''' <summary>
    ''' A mail message: recipients, subject, body and attachments, written out by Send.
    ''' </summary>
    Public Class MailItem
        Public [To] As String = ""
        Public CC As String = ""
        Public Subject As String = ""
        Public Body As String = ""
        Public ReadOnly Attachments As New Attachments

        ''' <summary>
        ''' Writes the message to the stand-in's folder.
        ''' </summary>
        Public Sub Send()
            Dim Folder As String = Environment.GetEnvironmentVariable("OUTLOOK_STANDIN_DIR")
            If String.IsNullOrEmpty(Folder) Then Folder = Path.Combine(Path.GetTempPath(), "outlook-standin")
            Dim Name As String = Now.ToString("yyyyMMdd_HHmmss_fff") & "_" & Guid.NewGuid().ToString("N").Substring(0, 8)
            Directory.CreateDirectory(Folder)
            Dim Text As New System.Text.StringBuilder
            Text.AppendLine("To: " & [To])
            Text.AppendLine("CC: " & CC)
            Text.AppendLine("Subject: " & Subject)
            For Each FilePath As String In Attachments.Files
                Dim CopyFolder As String = Path.Combine(Folder, Name)
                Directory.CreateDirectory(CopyFolder)
                File.Copy(FilePath, Path.Combine(CopyFolder, Path.GetFileName(FilePath)), True)
                Text.AppendLine("Attachment: " & Path.GetFileName(FilePath))
            Next
            Text.AppendLine()
            Text.Append(Body)
            File.WriteAllText(Path.Combine(Folder, Name & ".txt"), Text.ToString())
        End Sub
    End Class

    ''' <summary>
    ''' The files attached to a mail item.
    ''' </summary>
    Public Class Attachments
        Friend ReadOnly Files As New List(Of String)

        ''' <summary>
        ''' Attaches the file at Source (a path).
        ''' </summary>
        Public Sub Add(ByVal Source As Object)
            If Not File.Exists(CStr(Source)) Then Throw New FileNotFoundException("Cannot find the attachment", CStr(Source))
            Files.Add(CStr(Source))
        End Sub
    End Class

End Namespace
