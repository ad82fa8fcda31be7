' A plain stand-in for the report viewer control, which can't be had here. It shows the report
' plainly: its parameter names and values above a grid of the rows its selection formula selects.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None
    End Enum

    Public Class CrystalReportViewer
        Inherits UserControl

        Private _ReportSource As Object
        Private ReadOnly Header As New Label
        Private ReadOnly Grid As New DataGridView

        Public Sub New()
            Grid.Dock = DockStyle.Fill
            Grid.ReadOnly = True
            Grid.AllowUserToAddRows = False
            Grid.AllowUserToDeleteRows = False
            Header.Dock = DockStyle.Top
            Header.AutoSize = True
            Header.Padding = New Padding(4)
            Controls.Add(Grid)
            Controls.Add(Header)
        End Sub

        ''' <summary>
        ''' The report to show. It is read when the viewer is first shown, so values its callers set
        ''' after handing it over are shown too.
        ''' </summary>
        Public Property ReportSource() As Object
            Get
                Return _ReportSource
            End Get
            Set(ByVal value As Object)
                _ReportSource = value
                If Created Then ShowReport()
            End Set
        End Property

        ' Kept as set: this viewer has one view, no tool panel and no buttons.
        Public Property ActiveViewIndex() As Integer
        Public Property ToolPanelView() As ToolPanelViewType
        Public Property ShowRefreshButton() As Boolean = True

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            ShowReport()
        End Sub

        Private Sub ShowReport()
            Dim Report As ReportDocument = TryCast(_ReportSource, ReportDocument)
            If Report Is Nothing Then
                Header.Text = ""
                Grid.DataSource = Nothing
                Return
            End If
            Dim Lines As New List(Of String)
            For Each Field As ParameterField In Report.ParameterFields
                Dim Values As New List(Of String)
                For Each Value As Object In Field.CurrentValues
                    Values.Add(CStr(Value))
                Next
                Lines.Add(Field.Name & ": " & String.Join(", ", Values))
            Next
            Header.Text = String.Join(vbCrLf, Lines)
            Grid.DataSource = Report.SelectedRows()
            Grid.AutoResizeColumns()
        End Sub
    End Class

End Namespace
