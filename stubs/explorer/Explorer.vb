' A plain stand-in for Windows Explorer handing a web address to the browser; this machine has
' neither. The script "explorer" beside this file runs it with the address the program gives.
' Like a browser it fetches the address, through http_proxy (the vendor web stand-in), and writes
' the address, the answer's status and the page, or the failure, as one text file into a folder
' ($EXPLORER_STANDIN_DIR, else "explorer-standin" in the temp folder).
Imports System.IO
Imports System.Net

Module Explorer

    Sub Main(ByVal args() As String)
        Dim Address As String = String.Join(" ", args)
        Dim Record As New System.Text.StringBuilder
        Record.AppendLine("Address: " & Address)
        Try
            Using Response As HttpWebResponse = WebRequest.Create(Address).GetResponse()
                Record.AppendLine("Status: " & CInt(Response.StatusCode) & " " & Response.StatusDescription)
                Record.AppendLine()
                Using Reader As New StreamReader(Response.GetResponseStream())
                    Record.Append(Reader.ReadToEnd())
                End Using
            End Using
        Catch ex As Exception
            Record.AppendLine("Failure: " & ex.Message)
        End Try
        Dim Folder As String = Environment.GetEnvironmentVariable("EXPLORER_STANDIN_DIR")
        If String.IsNullOrEmpty(Folder) Then Folder = Path.Combine(Path.GetTempPath(), "explorer-standin")
        Directory.CreateDirectory(Folder)
        Dim Name As String = Now.ToString("yyyyMMdd_HHmmss_fff") & "_" & Guid.NewGuid().ToString("N").Substring(0, 8)
        File.WriteAllText(Path.Combine(Folder, Name & ".txt"), Record.ToString())
    End Sub

End Module
