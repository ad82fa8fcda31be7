''' <summary>
''' Form hosting a Crystal report viewer. One constructor shows a wait cursor that Load resets; the
''' other prefixes a fixed caption to the title and sets the viewer's source. Closing disposes the
''' source and viewer, ignoring exceptions.
''' </summary>
Public Class Reports
    Public Sub New()
        InitializeComponent()
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
    End Sub
    Public Sub New(ByVal Title As String, ByVal ReportDoc As Object)
        InitializeComponent()
        Me.Text = "TalriVik SV - " & Title
        CrystalReportViewer1.ReportSource = ReportDoc
    End Sub
    Private Sub Reports_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Try
            With CrystalReportViewer1.ReportSource
                .dispose()
            End With

            CrystalReportViewer1.dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Reports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        System.Windows.Forms.Cursor.Current = Cursors.Arrow
    End Sub
End Class
