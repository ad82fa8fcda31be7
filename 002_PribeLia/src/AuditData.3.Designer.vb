Option Strict Off
Option Explicit On

Partial Public Class AuditData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiabetesPatientsRow
        Inherits Global.System.Data.DataRow
        
        Private tableDiabetesPatients As DiabetesPatientsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDiabetesPatients = CType(Me.Table,DiabetesPatientsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateRecorded() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.DateRecordedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateRecorded' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.DateRecordedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Extension() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.ExtensionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extension' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scr_Ethnicity() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.Scr_EthnicityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scr_Ethnicity' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.Scr_EthnicityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scr_BMI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.Scr_BMIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scr_BMI' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.Scr_BMIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scr_BP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.Scr_BPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scr_BP' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.Scr_BPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scr_HbA1c() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.Scr_HbA1cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scr_HbA1c' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.Scr_HbA1cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scr_SmokingStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.Scr_SmokingStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scr_SmokingStatus' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.Scr_SmokingStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scr_eGFR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.Scr_eGFRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scr_eGFR' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.Scr_eGFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scr_Cholesterol() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.Scr_CholesterolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scr_Cholesterol' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.Scr_CholesterolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scr_UM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.Scr_UMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scr_UM' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.Scr_UMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scr_Feet() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.Scr_FeetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scr_Feet' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.Scr_FeetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Scr_ACE_A2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients._Scr_ACE_A2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scr_ACE/A2' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients._Scr_ACE_A2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scr_ManagementPlan() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.Scr_ManagementPlanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scr_ManagementPlan' in table 'DiabetesPatients' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.Scr_ManagementPlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scr_Alcohol() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.Scr_AlcoholColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scr_Alcohol' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.Scr_AlcoholColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scr_CurrentTreatment() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.Scr_CurrentTreatmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scr_CurrentTreatment' in table 'DiabetesPatients' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.Scr_CurrentTreatmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scr_LocusOfCare() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.Scr_LocusOfCareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scr_LocusOfCare' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.Scr_LocusOfCareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scr_Albumin() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.Scr_AlbuminColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scr_Albumin' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.Scr_AlbuminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scr_SmokingCessation() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.Scr_SmokingCessationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scr_SmokingCessation' in table 'DiabetesPatients' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.Scr_SmokingCessationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Outcome_BP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.Outcome_BPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Outcome_BP' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.Outcome_BPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Outcome_Cholesterol() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.Outcome_CholesterolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Outcome_Cholesterol' in table 'DiabetesPatients' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.Outcome_CholesterolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Outcome_HbA1c() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.Outcome_HbA1cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Outcome_HbA1c' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.Outcome_HbA1cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocusOfCare() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.LocusOfCareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocusOfCare' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.LocusOfCareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrentTreatment() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.CurrentTreatmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentTreatment' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.CurrentTreatmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstCheckupDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.FirstCheckupDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstCheckupDate' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.FirstCheckupDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.DateTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateTitle' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.DateTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Included() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.IncludedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Included' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.IncludedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Type]() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NodeID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.NodeIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NodeID' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.NodeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsulinDependant() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.InsulinDependantColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsulinDependant' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.InsulinDependantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeenByName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.SeenByNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeenByName' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.SeenByNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Resolved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.ResolvedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resolved' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.ResolvedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstDiagnosis() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.FirstDiagnosisColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstDiagnosis' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.FirstDiagnosisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocusOfCareFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.LocusOfCareFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocusOfCareFlag' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.LocusOfCareFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Enabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.EnabledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enabled' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.EnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OnInsulin() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatients.OnInsulinColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnInsulin' in table 'DiabetesPatients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatients.OnInsulinColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
