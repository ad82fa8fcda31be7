''' <summary>
''' Gathers debug records for one named service, one for each patient evaluation. Each record holds
''' commencement and completion dates, trigger and removal codes, and the criteria checked with
''' their pass flag, query and found events. addPatient replaces an earlier record with identical
''' details and appends the new one. Callers then fill the returned object through newCriteria and
''' addEvent. fillTable flattens every record for a patient key into RCData.DebugRow rows, one per
''' event or one "No entries" row per criterion without events. It then appends all of that
''' patient's data rows from SVToolMain.getAllPatientData.
''' </summary>
Public Class ServiceDebug
    Private d_name As String
    Private d_patients As New Collections.ObjectModel.Collection(Of DebugPatient)
    ''' <summary>
    ''' Per-instance counter, so the first record gets id 1. Ids are not reused when a record is
    ''' replaced.
    ''' </summary>
    Private LastId As Int32 = 0
    Private Function GetID() As Int32
        LastId += 1
        Return LastId
    End Function

    Public Sub New(ByVal serviceName As String)
        d_name = serviceName
    End Sub


    Public Function addPatient(ByVal Patientkey As String, ByVal commenced As Date, ByVal triggerCode As String, ByVal completed As Date, ByVal removalCode As String) As DebugPatient
        Dim newPat As New DebugPatient(Me.GetID, Patientkey, commenced, triggerCode, completed, removalCode)
        ' Removes at most one earlier record for which IsSameAs holds; ids differ and are not
        ' compared. Exit For straight after Remove is required, because continuing a For Each over
        ' a changed collection would throw. The replacement goes to the end with no criteria yet.
        For Each _pat As DebugPatient In d_patients
            If _pat.IsSameAs(newPat) Then
                d_patients.Remove(_pat)
                Exit For
            End If
        Next
        'Now add the new patient to the list
        d_patients.Add(newPat)
        Return newPat
    End Function
    Public Function addPatient(ByVal Patientkey As String, ByVal commenced As Date, ByVal triggerCode As String) As DebugPatient
        ' Nothing gives Date's default value and "" the empty removal code. fillTable reads that
        ' default date as "not completed".
        Dim newPat As New DebugPatient(Me.GetID, Patientkey, commenced, triggerCode, Nothing, "")
        For Each _pat As DebugPatient In d_patients
            If _pat.IsSameAs(newPat) Then
                d_patients.Remove(_pat)
                Exit For
            End If
        Next
        'Now add the new patient to the list
        d_patients.Add(newPat)
        Return newPat
    End Function

    Public Sub fillTable(ByVal Patientkey As String, ByVal debugTable As DataTable, Optional ByVal inclScripts As Boolean = False)
        If debugTable.Rows.Count > 0 Then
            ' Answering No keeps the old rows, and this patient's rows are appended after them.
            If MessageBox.Show("The patient Debugger already contains some debug information, do you want to clear this?", "", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                debugTable.Clear()
            End If
        End If
        For Each _patient As DebugPatient In d_patients
            ' Every record with this key is written, for example several evaluations with
            ' different commence dates. Each is labelled with d_name and its own id.
            If _patient.patientKey = Patientkey Then
                For Each _Criteria In _patient.getCriteria
                    If _Criteria.events.Count > 0 Then
                        For Each _Event In _Criteria.events
                            Dim newDebugRow As RCData.DebugRow = debugTable.NewRow
                            newDebugRow.PatientID = d_name & " " & _patient.id
                            newDebugRow.CommenceDate = _patient.commenceDate
                            ' Comparing a Date with Nothing compares it with the default date, so
                            ' an uncompleted record leaves CompleteDate unassigned.
                            If _patient.completeDate <> Nothing Then newDebugRow.CompleteDate = _patient.completeDate
                            newDebugRow.TriggerCode = _patient.triggerCode
                            newDebugRow.RemovalCode = _patient.removalCode
                            newDebugRow.Criteria = _Criteria.name
                            newDebugRow.PassCriteria = _Criteria.passed
                            If _Criteria.query <> "" Then newDebugRow.ReadCodesQuery = _Criteria.query
                            newDebugRow.ReadCode = _Event.code
                            ' An event with the default date keeps only its code; StartDate,
                            ' Value, Source and Highlight stay unassigned.
                            If _Event.eventDate <> Nothing Then
                                newDebugRow.StartDate = _Event.eventDate
                                newDebugRow.Value = _Event.value
                                newDebugRow.Source = _Event.source
                                newDebugRow.Highlight = _Event.comment
                            End If
                            debugTable.Rows.Add(newDebugRow)
                        Next
                    Else
                        Dim newDebugRow As RCData.DebugRow = debugTable.NewRow
                        newDebugRow.PatientID = d_name & " " & _patient.id
                        newDebugRow.CommenceDate = _patient.commenceDate
                        If _patient.completeDate <> Nothing Then newDebugRow.CompleteDate = _patient.completeDate
                        newDebugRow.TriggerCode = _patient.triggerCode
                        newDebugRow.RemovalCode = _patient.removalCode
                        newDebugRow.Criteria = _Criteria.name
                        newDebugRow.PassCriteria = _Criteria.passed
                        If _Criteria.query <> "" Then newDebugRow.ReadCodesQuery = _Criteria.query
                        newDebugRow.ReadCode = "No entries"
                        debugTable.Rows.Add(newDebugRow)
                    End If
                Next
                ' An empty filter selects every row, ordered by Section and then newest StartDate
                ' first. These rows use Section as Criteria and never set PassCriteria.
                Dim selectedRows() As DataRow = SVToolMain.getAllPatientData(_patient.patientKey, inclScripts).Select("", "Section ASC, StartDate DESC")
                For Each _row As DataRow In selectedRows
                    ' If a field cannot be assigned, for example a null StartDate or Source, the
                    ' exception drops only that row. The remaining rows are still added.
                    Try
                        Dim debugRow As RCData.DebugRow = debugTable.NewRow
                        debugRow.PatientID = d_name & " " & _patient.id
                        debugRow.CommenceDate = _patient.commenceDate
                        If _patient.completeDate <> Nothing Then debugRow.CompleteDate = _patient.completeDate
                        debugRow.TriggerCode = _patient.triggerCode
                        debugRow.RemovalCode = _patient.removalCode
                        debugRow.Criteria = _row("Section")
                        If Not IsDBNull(_row("ReadCode")) Then debugRow.ReadCode = _row("ReadCode")
                        debugRow.StartDate = _row("StartDate")
                        debugRow.Value = ""
                        debugRow.Source = _row("Source")
                        If Not IsDBNull(_row("Comment")) Then debugRow.Highlight = _row("Comment")
                        debugTable.Rows.Add(debugRow)
                    Catch ex As Exception

                    End Try
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' One evaluation of a patient; fillTable writes its criteria in the order newCriteria created
    ''' them.
    ''' </summary>
    Public Class DebugPatient
        Private p_patientKey As String
        Private p_commenceDate As Date
        Private p_completeDate As Date
        Private p_triggerCode As String
        Private p_RemovalCode As String
        Private p_criteria As New Collections.ObjectModel.Collection(Of debugCriteria)


        Private _id As Int32
        Public Sub New(ByVal id As Int32, ByVal Key As String, ByVal commenced As Date, ByVal triggerCode As String, ByVal completed As Date, ByVal removalCode As String)
            _id = id
            p_patientKey = Key
            p_commenceDate = commenced
            p_triggerCode = triggerCode
            p_completeDate = completed
            p_RemovalCode = removalCode
        End Sub

        ''' <summary>
        ''' A query of "" leaves ReadCodesQuery unassigned in fillTable.
        ''' </summary>
        Public Function newCriteria(ByVal name As String, Optional query As String = "") As debugCriteria
            Dim newCrit As New debugCriteria(name, query)
            Me.p_criteria.Add(newCrit)
            Return newCrit
        End Function

        Friend ReadOnly Property commenceDate As Date
            Get
                Return p_commenceDate
            End Get
        End Property
        Friend ReadOnly Property completeDate As Date
            Get
                Return p_completeDate
            End Get
        End Property
        Friend Function triggerCode() As String
            Return p_triggerCode
        End Function
        Friend ReadOnly Property removalCode As String
            Get
                Return p_RemovalCode
            End Get
        End Property
        Friend ReadOnly Property patientKey As String
            Get
                Return p_patientKey
            End Get
        End Property
        Friend ReadOnly Property id As Int32
            Get
                Return _id
            End Get
        End Property
        ''' <summary>
        ''' Returns the live collection, not a copy.
        ''' </summary>
        Public Function getCriteria() As Collections.ObjectModel.Collection(Of debugCriteria)
            Return p_criteria
        End Function
        Public Function IsSameAs(ByVal other As DebugPatient) As Boolean
            ' And does not short-circuit, so all five fields are compared; id and criteria are
            ' ignored. VB string equality treats Nothing and "" as equal.
            Return p_patientKey = other.p_patientKey And p_commenceDate = other.p_commenceDate And p_completeDate = other.p_completeDate And p_triggerCode = other.p_triggerCode And p_RemovalCode = other.p_RemovalCode
        End Function
    End Class

    ''' <summary>
    ''' Value type, so addEvent stores a copy in the collection.
    ''' </summary>
    Public Structure debugEvent
        Dim code, value, source, comment As String
        Dim eventDate As Date
    End Structure
    Public Class debugCriteria
        Private c_Name As String
        ''' <summary>
        ''' Starts False, so a criterion never set through passed appears as failed in the debug
        ''' table.
        ''' </summary>
        Private c_Pass As Boolean = False
        Private c_Query As String
        Private c_Events As New Collections.ObjectModel.Collection(Of debugEvent)

        Public Sub New(ByVal Name As String, ByVal query As String)
            c_Name = Name
            c_Query = query
        End Sub
        Public Sub addEvent(ByVal readCode As String, ByVal startDate As Date, ByVal value As String, ByVal source As String, ByVal comment As String)
            Dim newEvent As debugEvent
            newEvent.code = readCode
            newEvent.eventDate = startDate
            newEvent.value = value
            newEvent.source = source
            newEvent.comment = comment
            c_Events.Add(newEvent)
        End Sub
        Friend ReadOnly Property events As Collections.ObjectModel.Collection(Of debugEvent)
            Get
                Return c_Events
            End Get
        End Property
        Friend ReadOnly Property name As String
            Get
                Return c_Name
            End Get
        End Property
        Friend ReadOnly Property query As String
            Get
                Return c_Query
            End Get
        End Property

        Public Property passed As Boolean
            Get
                Return c_Pass
            End Get
            Set(value As Boolean)
                c_Pass = value
            End Set
        End Property
    End Class
End Class
