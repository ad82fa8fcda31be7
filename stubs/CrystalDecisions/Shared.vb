' A plain stand-in for the reporting engine's shared types, which can't be had here: a report's
' parameter fields and their values, and the two types the generated report classes name.
Namespace CrystalDecisions.Shared

    ''' <summary>
    ''' A parameter field of a report: its name and the values given to it.
    ''' </summary>
    Public Interface IParameterField
        ReadOnly Property Name() As String
        ReadOnly Property CurrentValues() As ParameterValues
    End Interface

    Public Class ParameterField
        Implements IParameterField

        Private ReadOnly _Name As String
        Private ReadOnly _CurrentValues As New ParameterValues

        Public Sub New(ByVal Name As String)
            _Name = Name
        End Sub

        Public ReadOnly Property Name() As String Implements IParameterField.Name
            Get
                Return _Name
            End Get
        End Property

        Public ReadOnly Property CurrentValues() As ParameterValues Implements IParameterField.CurrentValues
            Get
                Return _CurrentValues
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The values given to one parameter field, in the order they were added.
    ''' </summary>
    Public Class ParameterValues
        Inherits System.Collections.ObjectModel.Collection(Of Object)

        Public Sub AddValue(ByVal Value As Object)
            Add(Value)
        End Sub
    End Class

    ''' <summary>
    ''' The parameter fields of a report, by position or by name. No report layout is read here, so
    ''' a report has the fields its callers name: looking a name up for the first time adds that
    ''' field.
    ''' </summary>
    Public Class ParameterFields
        Inherits System.Collections.ObjectModel.KeyedCollection(Of String, ParameterField)

        Public Overloads Default ReadOnly Property Item(ByVal Name As String) As ParameterField
            Get
                If Not Contains(Name) Then Add(New ParameterField(Name))
                Return MyBase.Item(Name)
            End Get
        End Property

        Protected Overrides Function GetKeyForItem(ByVal Field As ParameterField) As String
            Return Field.Name
        End Function
    End Class

    ''' <summary>
    ''' Named by the generated cached-report classes (for their toolbox bitmap); it holds nothing.
    ''' </summary>
    Public Class ExportOptions
    End Class

    ''' <summary>
    ''' The request a cached report is asked a cache key for; it holds nothing.
    ''' </summary>
    Public Class RequestContext
    End Class

End Namespace
