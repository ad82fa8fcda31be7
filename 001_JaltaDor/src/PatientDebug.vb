' Lets the user view, save or send the patient debug rows held in DebugTable. The caller must set
' that table before any button is used. Viewing opens a report over the table, with the practice
' name, code and audit dates as parameters, and only then are the send and save buttons enabled.
' Saving and sending both go through WriteXML; sending writes to the temp folder and mails that
' file together with the user's comment.
Imports System.Xml
Imports System.Data

Public Class PatientDebug
    ''' <summary>
    ''' Each click handler reads this table's row count or contents directly.
    ''' </summary>
    Public DebugTable As DataTable
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSendDebug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendDebug.Click
        Dim DebugFile As String = ""
        Dim Details As String
        Dim result As Boolean = False

        ' An empty table does nothing at all: no file is written, no prompt appears and no message
        ' is shown.
        If DebugTable.Rows.Count > 0 Then
            DebugFile = System.IO.Path.GetTempPath & SVToolMain.PracticeCode & "_debug.xml"
            If WriteXML(DebugFile) Then
                Dim cmts As New CommentsBox
                cmts.Text = ""
                cmts.Additonal = "Please explain below what you believe the problem is with the patient(s) shown in the report"
                cmts.OkBtnText = "Send"

                cmts.ShowDialog()
                ' A send happens only when the comment box is confirmed; the body is the comment,
                ' a blank line, then the text from GetTestMailBody, and the XML file path goes
                ' with it.
                If cmts.result Then
                    Details = cmts.comment & vbCrLf & vbCrLf
                    Details = Details & SVToolMain.GetTestMailBody(Nothing)

                    result = SVToolMain.sendEmail("helpdesk@support.example", "TalriVik SV Tool Test Email + Debug Information", Details, DebugFile, Nothing)

                    If result Then
                        MessageBox.Show("Your debug information was sucessfully sent to the TalriVik Help Desk")
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub btnViewDebug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewDebug.Click
        Dim RptViewer As Reports = New Reports
        RptViewer.Text = "Patient Debugger Report"
        Dim report As DebugReport = New DebugReport
        RptViewer.CrystalReportViewer1.ReportSource = report
        report.SetDataSource(Me.DebugTable)
        report.ParameterFields("PracticeName").CurrentValues.AddValue(SVToolMain.PracticeName)
        report.ParameterFields("PracticeCode").CurrentValues.AddValue(SVToolMain.PracticeCode)
        report.ParameterFields("AuditStart").CurrentValues.AddValue(SVToolMain.AuditStart)
        report.ParameterFields("AuditEnd").CurrentValues.AddValue(SVToolMain.AuditEnd)
        RptViewer.Show()
        ' Setting debugViewed lets PatientDebug_Load enable these buttons again when the form is
        ' next opened.
        Me.btnSendDebug.Enabled = True
        Me.btnSaveDebug.Enabled = True
        SVToolMain.debugViewed = True
    End Sub

    Private Sub PatientDebug_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = SVToolMain.Colours.grey
        If SVToolMain.debugViewed Then
            Me.btnSendDebug.Enabled = True
            Me.btnSaveDebug.Enabled = True
        End If
    End Sub

    Private Sub btnSaveDebug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveDebug.Click
        If DebugTable.Rows.Count > 0 Then

            Dim DebugFile As String = SVToolMain.PracticeCode & "_debug.xml"
            Dim sfd As SaveFileDialog = New SaveFileDialog
            sfd.InitialDirectory = SVToolMain.SubmissionDir
            sfd.FileName = DebugFile
            sfd.Filter = "XML files (*.xml)|*.xml"
            sfd.Title = "Save...."
            sfd.ShowDialog()
            Dim filename As String = sfd.FileName
            ' A cancelled dialog leaves FileName as the bare default name, so nothing is written;
            ' accepting a name returns a full path, which differs and is written.
            If filename <> DebugFile Then
                WriteXML(filename)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes any existing file, then writes a UTF-16 document: a PatientDebugger root holding
    ''' PracticeDetails, which carries the name, code and audit dates as ToString text, followed by
    ''' the table's own XML. Returns False after showing the exception message on any failure, and
    ''' True otherwise.
    ''' </summary>
    Private Function WriteXML(ByVal filename As String) As Boolean

        Dim result As Boolean = True
        Dim fs As System.IO.FileStream = Nothing
        Try
            If System.IO.File.Exists(filename) Then
                System.IO.File.Delete(filename)
            End If
            fs = New System.IO.FileStream(filename, System.IO.FileMode.Create)
            ' Create an XmlTextWriter with the fs filestream
            Dim w As New System.Xml.XmlTextWriter(fs, System.Text.Encoding.Unicode)
            w.Formatting = Formatting.Indented
            w.Indentation = 4

            ' Write XML data.
            w.WriteProcessingInstruction("xml", "version='1.0'")
            w.WriteStartElement("PatientDebugger")
            w.WriteStartElement("PracticeDetails")
            w.WriteStartElement("PracticeName")
            w.WriteString(SVToolMain.PracticeName)
            w.WriteEndElement()
            w.WriteStartElement("PracticeCode")
            w.WriteString(SVToolMain.PracticeCode)
            w.WriteEndElement()
            w.WriteStartElement("AuditStart")
            w.WriteString(SVToolMain.AuditStart.ToString)
            w.WriteEndElement()
            w.WriteStartElement("AuditEnd")
            w.WriteString(SVToolMain.AuditEnd.ToString)
            w.WriteEndElement()
            w.WriteEndElement()
            DebugTable.WriteXml(w)
            w.WriteEndElement()
            ' Closing the writer flushes its buffered output, while the Finally block closes the
            ' stream even when writing fails partway through.
            w.Close()

        Catch ex As Exception
            result = False
            MessageBox.Show(ex.Message)
        Finally
            If fs IsNot Nothing Then
                fs.Close()
            End If
        End Try
        Return result
    End Function
End Class
