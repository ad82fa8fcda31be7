' A plain stand-in for the reporting engine, which can't be had here. A report keeps a copy of the
' table it is given, its parameter values and its selection formula; it reads no layout file, so
' it has no sections and prints nothing. The viewer beside it shows the selected rows.
Imports System.Text.RegularExpressions
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private _Data As DataTable
        Private ReadOnly _ParameterFields As New ParameterFields
        Private ReadOnly _ReportDefinition As New ReportDefinition
        Private ReadOnly _DataDefinition As New DataDefinition(_ParameterFields)

        ''' <summary>
        ''' Selects the rows the report shows. The one form supported is the one the callers write,
        ''' {Table.Column} = 'value'; empty selects every row.
        ''' </summary>
        Public Property RecordSelectionFormula() As String = ""

        Public ReadOnly Property ParameterFields() As ParameterFields
            Get
                Return _ParameterFields
            End Get
        End Property

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return _ReportDefinition
            End Get
        End Property

        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                Return _DataDefinition
            End Get
        End Property

        ''' <summary>
        ''' The report reads the rows as they are now: it keeps a copy, so later changes to the
        ''' table do not reach it.
        ''' </summary>
        Public Sub SetDataSource(ByVal Table As DataTable)
            _Data = Table.Copy()
        End Sub

        ''' <summary>
        ''' The rows of the data source that the selection formula selects, or Nothing before
        ''' SetDataSource.
        ''' </summary>
        Public Function SelectedRows() As DataView
            If _Data Is Nothing Then Return Nothing
            Return New DataView(_Data, RowFilter(RecordSelectionFormula), "", DataViewRowState.CurrentRows)
        End Function

        ''' <summary>
        ''' Turns a selection formula into a DataView row filter. Throws NotSupportedException for a
        ''' formula of any other form than {Table.Column} = 'value'.
        ''' </summary>
        Public Shared Function RowFilter(ByVal Formula As String) As String
            If Formula Is Nothing OrElse Formula.Trim() = "" Then Return ""
            Dim Parts As Match = Regex.Match(Formula, "^\s*\{\w+\.(\w+)\}\s*=\s*'([^']*)'\s*$")
            If Not Parts.Success Then
                Throw New NotSupportedException("Selection formula not supported: " & Formula)
            End If
            Return "[" & Parts.Groups(1).Value & "] = '" & Parts.Groups(2).Value & "'"
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _Data IsNot Nothing Then _Data.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>
    ''' The base of the generated report classes. The names of the embedded layout are kept as the
    ''' class gives them; no layout is loaded from them.
    ''' </summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName() As String
        Public Overridable Property NewGenerator() As Boolean
        Public Overridable Property FullResourceName() As String
    End Class

    ''' <summary>
    ''' A report's layout. None is read, so Sections stays empty.
    ''' </summary>
    Public Class ReportDefinition
        Public ReadOnly Property Sections() As New System.Collections.ObjectModel.Collection(Of Section)
    End Class

    Public Class Section
    End Class

    Public Class DataDefinition
        Private ReadOnly _ParameterFields As ParameterFields

        Public Sub New(ByVal Fields As ParameterFields)
            _ParameterFields = Fields
        End Sub

        Public ReadOnly Property ParameterFields() As ParameterFields
            Get
                Return _ParameterFields
            End Get
        End Property
    End Class

End Namespace
