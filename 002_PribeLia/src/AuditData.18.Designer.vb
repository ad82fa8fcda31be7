Option Strict Off
Option Explicit On

Partial Public Class AuditData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DiabetesPatientsDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnPatientKey As Global.System.Data.DataColumn
        
        Private columnCHINumber As Global.System.Data.DataColumn
        
        Private columnSurname As Global.System.Data.DataColumn
        
        Private columnForename As Global.System.Data.DataColumn
        
        Private columnDateOfBirth As Global.System.Data.DataColumn
        
        Private columnSeenByClinicianCode As Global.System.Data.DataColumn
        
        Private columnRegisteredClinicianCode As Global.System.Data.DataColumn
        
        Private columnReadcode As Global.System.Data.DataColumn
        
        Private columnEncounterKey As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnDateRecorded As Global.System.Data.DataColumn
        
        Private columnExtension As Global.System.Data.DataColumn
        
        Private columnSex As Global.System.Data.DataColumn
        
        Private columnScr_Ethnicity As Global.System.Data.DataColumn
        
        Private columnScr_BMI As Global.System.Data.DataColumn
        
        Private columnScr_BP As Global.System.Data.DataColumn
        
        Private columnScr_HbA1c As Global.System.Data.DataColumn
        
        Private columnScr_SmokingStatus As Global.System.Data.DataColumn
        
        Private columnScr_eGFR As Global.System.Data.DataColumn
        
        Private columnScr_Cholesterol As Global.System.Data.DataColumn
        
        Private columnScr_UM As Global.System.Data.DataColumn
        
        Private columnScr_Feet As Global.System.Data.DataColumn
        
        Private column_Scr_ACE_A2 As Global.System.Data.DataColumn
        
        Private columnScr_ManagementPlan As Global.System.Data.DataColumn
        
        Private columnScr_Alcohol As Global.System.Data.DataColumn
        
        Private columnScr_CurrentTreatment As Global.System.Data.DataColumn
        
        Private columnScr_LocusOfCare As Global.System.Data.DataColumn
        
        Private columnScr_Albumin As Global.System.Data.DataColumn
        
        Private columnScr_SmokingCessation As Global.System.Data.DataColumn
        
        Private columnOutcome_BP As Global.System.Data.DataColumn
        
        Private columnOutcome_Cholesterol As Global.System.Data.DataColumn
        
        Private columnOutcome_HbA1c As Global.System.Data.DataColumn
        
        Private columnLocusOfCare As Global.System.Data.DataColumn
        
        Private columnCurrentTreatment As Global.System.Data.DataColumn
        
        Private columnFirstCheckupDate As Global.System.Data.DataColumn
        
        Private columnDateTitle As Global.System.Data.DataColumn
        
        Private columnIncluded As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnNodeID As Global.System.Data.DataColumn
        
        Private columnInsulinDependant As Global.System.Data.DataColumn
        
        Private columnSeenByName As Global.System.Data.DataColumn
        
        Private columnResolved As Global.System.Data.DataColumn
        
        Private columnFirstDiagnosis As Global.System.Data.DataColumn
        
        Private columnLocusOfCareFlag As Global.System.Data.DataColumn
        
        Private columnEnabled As Global.System.Data.DataColumn
        
        Private columnOnInsulin As Global.System.Data.DataColumn
        
        Private columnPaymentGroup As Global.System.Data.DataColumn
        
        Private columnScreeningItemsPassed As Global.System.Data.DataColumn
        
        Private columnOutcomesPassed As Global.System.Data.DataColumn
        
        Private columnLast_BMI As Global.System.Data.DataColumn
        
        Private columnLast_BP As Global.System.Data.DataColumn
        
        Private columnLast_HbA1c As Global.System.Data.DataColumn
        
        Private columnLast_SmokingStatus As Global.System.Data.DataColumn
        
        Private columnLast_SmokingCessation As Global.System.Data.DataColumn
        
        Private columnLast_eGFR As Global.System.Data.DataColumn
        
        Private columnLast_Cholesterol As Global.System.Data.DataColumn
        
        Private columnLast_FootScreen As Global.System.Data.DataColumn
        
        Private columnLast_Alcohol As Global.System.Data.DataColumn
        
        Private columnLast_ManagementPlan As Global.System.Data.DataColumn
        
        Private columnLast_Seen_On As Global.System.Data.DataColumn
        
        Private columnNext_Appointment As Global.System.Data.DataColumn
        
        Private columnExclude_FootScreen As Global.System.Data.DataColumn
        
        Private columnExclude_Smoking As Global.System.Data.DataColumn
        
        Private column_Exclude_ACE_A2 As Global.System.Data.DataColumn
        
        Private columnIsDeducted As Global.System.Data.DataColumn
        
        Private columnDeductionDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DiabetesPatients"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PatientKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CHINumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHINumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOfBirth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeenByClinicianCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeenByClinicianCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegisteredClinicianCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegisteredClinicianCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReadcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReadcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EncounterKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEncounterKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateRecordedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateRecorded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtension
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Scr_EthnicityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScr_Ethnicity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Scr_BMIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScr_BMI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Scr_BPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScr_BP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Scr_HbA1cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScr_HbA1c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Scr_SmokingStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScr_SmokingStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Scr_eGFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScr_eGFR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Scr_CholesterolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScr_Cholesterol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Scr_UMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScr_UM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Scr_FeetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScr_Feet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Scr_ACE_A2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Scr_ACE_A2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Scr_ManagementPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScr_ManagementPlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Scr_AlcoholColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScr_Alcohol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Scr_CurrentTreatmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScr_CurrentTreatment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Scr_LocusOfCareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScr_LocusOfCare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Scr_AlbuminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScr_Albumin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Scr_SmokingCessationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScr_SmokingCessation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Outcome_BPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutcome_BP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Outcome_CholesterolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutcome_Cholesterol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Outcome_HbA1cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutcome_HbA1c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocusOfCareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocusOfCare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrentTreatmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrentTreatment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FirstCheckupDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstCheckupDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncludedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncluded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NodeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNodeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InsulinDependantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsulinDependant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeenByNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeenByName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResolvedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResolved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FirstDiagnosisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstDiagnosis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocusOfCareFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocusOfCareFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OnInsulinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnInsulin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaymentGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScreeningItemsPassedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScreeningItemsPassed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OutcomesPassedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutcomesPassed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_BMIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_BMI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_BPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_BP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_HbA1cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_HbA1c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_SmokingStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_SmokingStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_SmokingCessationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_SmokingCessation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_eGFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_eGFR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_CholesterolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Cholesterol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_FootScreenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_FootScreen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_AlcoholColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Alcohol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_ManagementPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_ManagementPlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_Seen_OnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Seen_On
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Next_AppointmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNext_Appointment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Exclude_FootScreenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExclude_FootScreen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Exclude_SmokingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExclude_Smoking
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Exclude_ACE_A2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Exclude_ACE_A2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsDeductedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDeducted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeductionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeductionDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DiabetesPatientsDataTable = CType(MyBase.Clone,DiabetesPatientsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DiabetesPatientsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPatientKey = MyBase.Columns("PatientKey")
            Me.columnCHINumber = MyBase.Columns("CHINumber")
            Me.columnSurname = MyBase.Columns("Surname")
            Me.columnForename = MyBase.Columns("Forename")
            Me.columnDateOfBirth = MyBase.Columns("DateOfBirth")
            Me.columnSeenByClinicianCode = MyBase.Columns("SeenByClinicianCode")
            Me.columnRegisteredClinicianCode = MyBase.Columns("RegisteredClinicianCode")
            Me.columnReadcode = MyBase.Columns("Readcode")
            Me.columnEncounterKey = MyBase.Columns("EncounterKey")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnDateRecorded = MyBase.Columns("DateRecorded")
            Me.columnExtension = MyBase.Columns("Extension")
            Me.columnSex = MyBase.Columns("Sex")
            Me.columnScr_Ethnicity = MyBase.Columns("Scr_Ethnicity")
            Me.columnScr_BMI = MyBase.Columns("Scr_BMI")
            Me.columnScr_BP = MyBase.Columns("Scr_BP")
            Me.columnScr_HbA1c = MyBase.Columns("Scr_HbA1c")
            Me.columnScr_SmokingStatus = MyBase.Columns("Scr_SmokingStatus")
            Me.columnScr_eGFR = MyBase.Columns("Scr_eGFR")
            Me.columnScr_Cholesterol = MyBase.Columns("Scr_Cholesterol")
            Me.columnScr_UM = MyBase.Columns("Scr_UM")
            Me.columnScr_Feet = MyBase.Columns("Scr_Feet")
            Me.column_Scr_ACE_A2 = MyBase.Columns("_Scr_ACE_A2")
            Me.columnScr_ManagementPlan = MyBase.Columns("Scr_ManagementPlan")
            Me.columnScr_Alcohol = MyBase.Columns("Scr_Alcohol")
            Me.columnScr_CurrentTreatment = MyBase.Columns("Scr_CurrentTreatment")
            Me.columnScr_LocusOfCare = MyBase.Columns("Scr_LocusOfCare")
            Me.columnScr_Albumin = MyBase.Columns("Scr_Albumin")
            Me.columnScr_SmokingCessation = MyBase.Columns("Scr_SmokingCessation")
            Me.columnOutcome_BP = MyBase.Columns("Outcome_BP")
            Me.columnOutcome_Cholesterol = MyBase.Columns("Outcome_Cholesterol")
            Me.columnOutcome_HbA1c = MyBase.Columns("Outcome_HbA1c")
            Me.columnLocusOfCare = MyBase.Columns("LocusOfCare")
            Me.columnCurrentTreatment = MyBase.Columns("CurrentTreatment")
            Me.columnFirstCheckupDate = MyBase.Columns("FirstCheckupDate")
            Me.columnDateTitle = MyBase.Columns("DateTitle")
            Me.columnIncluded = MyBase.Columns("Included")
            Me.columnType = MyBase.Columns("Type")
            Me.columnNodeID = MyBase.Columns("NodeID")
            Me.columnInsulinDependant = MyBase.Columns("InsulinDependant")
            Me.columnSeenByName = MyBase.Columns("SeenByName")
            Me.columnResolved = MyBase.Columns("Resolved")
            Me.columnFirstDiagnosis = MyBase.Columns("FirstDiagnosis")
            Me.columnLocusOfCareFlag = MyBase.Columns("LocusOfCareFlag")
            Me.columnEnabled = MyBase.Columns("Enabled")
            Me.columnOnInsulin = MyBase.Columns("OnInsulin")
            Me.columnPaymentGroup = MyBase.Columns("PaymentGroup")
            Me.columnScreeningItemsPassed = MyBase.Columns("ScreeningItemsPassed")
            Me.columnOutcomesPassed = MyBase.Columns("OutcomesPassed")
            Me.columnLast_BMI = MyBase.Columns("Last_BMI")
            Me.columnLast_BP = MyBase.Columns("Last_BP")
            Me.columnLast_HbA1c = MyBase.Columns("Last_HbA1c")
            Me.columnLast_SmokingStatus = MyBase.Columns("Last_SmokingStatus")
            Me.columnLast_SmokingCessation = MyBase.Columns("Last_SmokingCessation")
            Me.columnLast_eGFR = MyBase.Columns("Last_eGFR")
            Me.columnLast_Cholesterol = MyBase.Columns("Last_Cholesterol")
            Me.columnLast_FootScreen = MyBase.Columns("Last_FootScreen")
            Me.columnLast_Alcohol = MyBase.Columns("Last_Alcohol")
            Me.columnLast_ManagementPlan = MyBase.Columns("Last_ManagementPlan")
            Me.columnLast_Seen_On = MyBase.Columns("Last_Seen_On")
            Me.columnNext_Appointment = MyBase.Columns("Next_Appointment")
            Me.columnExclude_FootScreen = MyBase.Columns("Exclude_FootScreen")
            Me.columnExclude_Smoking = MyBase.Columns("Exclude_Smoking")
            Me.column_Exclude_ACE_A2 = MyBase.Columns("_Exclude_ACE_A2")
            Me.columnIsDeducted = MyBase.Columns("IsDeducted")
            Me.columnDeductionDate = MyBase.Columns("DeductionDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPatientKey = New Global.System.Data.DataColumn("PatientKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientKey)
            Me.columnCHINumber = New Global.System.Data.DataColumn("CHINumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHINumber)
            Me.columnSurname = New Global.System.Data.DataColumn("Surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurname)
            Me.columnForename = New Global.System.Data.DataColumn("Forename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForename)
            Me.columnDateOfBirth = New Global.System.Data.DataColumn("DateOfBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOfBirth)
            Me.columnSeenByClinicianCode = New Global.System.Data.DataColumn("SeenByClinicianCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeenByClinicianCode)
            Me.columnRegisteredClinicianCode = New Global.System.Data.DataColumn("RegisteredClinicianCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisteredClinicianCode)
            Me.columnReadcode = New Global.System.Data.DataColumn("Readcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReadcode)
            Me.columnEncounterKey = New Global.System.Data.DataColumn("EncounterKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncounterKey)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnDateRecorded = New Global.System.Data.DataColumn("DateRecorded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateRecorded)
            Me.columnExtension = New Global.System.Data.DataColumn("Extension", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtension)
            Me.columnSex = New Global.System.Data.DataColumn("Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSex)
            Me.columnScr_Ethnicity = New Global.System.Data.DataColumn("Scr_Ethnicity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScr_Ethnicity)
            Me.columnScr_BMI = New Global.System.Data.DataColumn("Scr_BMI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScr_BMI)
            Me.columnScr_BP = New Global.System.Data.DataColumn("Scr_BP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScr_BP)
            Me.columnScr_HbA1c = New Global.System.Data.DataColumn("Scr_HbA1c", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScr_HbA1c)
            Me.columnScr_SmokingStatus = New Global.System.Data.DataColumn("Scr_SmokingStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScr_SmokingStatus)
            Me.columnScr_eGFR = New Global.System.Data.DataColumn("Scr_eGFR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScr_eGFR)
            Me.columnScr_Cholesterol = New Global.System.Data.DataColumn("Scr_Cholesterol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScr_Cholesterol)
            Me.columnScr_UM = New Global.System.Data.DataColumn("Scr_UM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScr_UM)
            Me.columnScr_Feet = New Global.System.Data.DataColumn("Scr_Feet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScr_Feet)
            Me.column_Scr_ACE_A2 = New Global.System.Data.DataColumn("Scr_ACE/A2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Scr_ACE_A2)
            Me.columnScr_ManagementPlan = New Global.System.Data.DataColumn("Scr_ManagementPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScr_ManagementPlan)
            Me.columnScr_Alcohol = New Global.System.Data.DataColumn("Scr_Alcohol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScr_Alcohol)
            Me.columnScr_CurrentTreatment = New Global.System.Data.DataColumn("Scr_CurrentTreatment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScr_CurrentTreatment)
            Me.columnScr_LocusOfCare = New Global.System.Data.DataColumn("Scr_LocusOfCare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScr_LocusOfCare)
            Me.columnScr_Albumin = New Global.System.Data.DataColumn("Scr_Albumin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScr_Albumin)
            Me.columnScr_SmokingCessation = New Global.System.Data.DataColumn("Scr_SmokingCessation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScr_SmokingCessation)
            Me.columnOutcome_BP = New Global.System.Data.DataColumn("Outcome_BP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutcome_BP)
            Me.columnOutcome_Cholesterol = New Global.System.Data.DataColumn("Outcome_Cholesterol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutcome_Cholesterol)
            Me.columnOutcome_HbA1c = New Global.System.Data.DataColumn("Outcome_HbA1c", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutcome_HbA1c)
            Me.columnLocusOfCare = New Global.System.Data.DataColumn("LocusOfCare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocusOfCare)
            Me.columnCurrentTreatment = New Global.System.Data.DataColumn("CurrentTreatment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentTreatment)
            Me.columnFirstCheckupDate = New Global.System.Data.DataColumn("FirstCheckupDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstCheckupDate)
            Me.columnDateTitle = New Global.System.Data.DataColumn("DateTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTitle)
            Me.columnIncluded = New Global.System.Data.DataColumn("Included", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncluded)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnNodeID = New Global.System.Data.DataColumn("NodeID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNodeID)
            Me.columnInsulinDependant = New Global.System.Data.DataColumn("InsulinDependant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsulinDependant)
            Me.columnSeenByName = New Global.System.Data.DataColumn("SeenByName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeenByName)
            Me.columnResolved = New Global.System.Data.DataColumn("Resolved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResolved)
            Me.columnFirstDiagnosis = New Global.System.Data.DataColumn("FirstDiagnosis", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstDiagnosis)
            Me.columnLocusOfCareFlag = New Global.System.Data.DataColumn("LocusOfCareFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocusOfCareFlag)
            Me.columnEnabled = New Global.System.Data.DataColumn("Enabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnabled)
            Me.columnOnInsulin = New Global.System.Data.DataColumn("OnInsulin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnInsulin)
            Me.columnPaymentGroup = New Global.System.Data.DataColumn("PaymentGroup", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentGroup)
            Me.columnScreeningItemsPassed = New Global.System.Data.DataColumn("ScreeningItemsPassed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScreeningItemsPassed)
            Me.columnOutcomesPassed = New Global.System.Data.DataColumn("OutcomesPassed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutcomesPassed)
            Me.columnLast_BMI = New Global.System.Data.DataColumn("Last_BMI", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_BMI)
            Me.columnLast_BP = New Global.System.Data.DataColumn("Last_BP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_BP)
            Me.columnLast_HbA1c = New Global.System.Data.DataColumn("Last_HbA1c", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_HbA1c)
            Me.columnLast_SmokingStatus = New Global.System.Data.DataColumn("Last_SmokingStatus", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_SmokingStatus)
            Me.columnLast_SmokingCessation = New Global.System.Data.DataColumn("Last_SmokingCessation", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_SmokingCessation)
            Me.columnLast_eGFR = New Global.System.Data.DataColumn("Last_eGFR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_eGFR)
            Me.columnLast_Cholesterol = New Global.System.Data.DataColumn("Last_Cholesterol", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_Cholesterol)
            Me.columnLast_FootScreen = New Global.System.Data.DataColumn("Last_FootScreen", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_FootScreen)
            Me.columnLast_Alcohol = New Global.System.Data.DataColumn("Last_Alcohol", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_Alcohol)
            Me.columnLast_ManagementPlan = New Global.System.Data.DataColumn("Last_ManagementPlan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_ManagementPlan)
            Me.columnLast_Seen_On = New Global.System.Data.DataColumn("Last_Seen_On", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_Seen_On)
            Me.columnNext_Appointment = New Global.System.Data.DataColumn("Next_Appointment", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNext_Appointment)
            Me.columnExclude_FootScreen = New Global.System.Data.DataColumn("Exclude_FootScreen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExclude_FootScreen)
            Me.columnExclude_Smoking = New Global.System.Data.DataColumn("Exclude_Smoking", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExclude_Smoking)
            Me.column_Exclude_ACE_A2 = New Global.System.Data.DataColumn("Exclude_ACE/A2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Exclude_ACE_A2)
            Me.columnIsDeducted = New Global.System.Data.DataColumn("IsDeducted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDeducted)
            Me.columnDeductionDate = New Global.System.Data.DataColumn("DeductionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeductionDate)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DiabetesPatientsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DiabetesPatientsRow)
        End Function
        
    End Class
    
End Class
