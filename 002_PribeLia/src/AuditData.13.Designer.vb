Option Strict Off
Option Explicit On

Partial Public Class AuditData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiabetesPatientsOldRow
        Inherits Global.System.Data.DataRow
        
        Private tableDiabetesPatientsOld As DiabetesPatientsOldDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDiabetesPatientsOld = CType(Me.Table,DiabetesPatientsOldDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHINumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.CHINumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHINumber' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.CHINumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Surname() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.SurnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Surname' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.SurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Forename() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.ForenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forename' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.ForenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateOfBirth() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.DateOfBirthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOfBirth' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.DateOfBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeenByClinicianCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.SeenByClinicianCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeenByClinicianCode' in table 'DiabetesPatientsOld' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.SeenByClinicianCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegisteredClinicianCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.RegisteredClinicianCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegisteredClinicianCode' in table 'DiabetesPatientsOld' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.RegisteredClinicianCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Readcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.ReadcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Readcode' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.ReadcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EncounterKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.EncounterKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EncounterKey' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.EncounterKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateRecorded() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.DateRecordedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateRecorded' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.DateRecordedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Extension() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.ExtensionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extension' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PointsScr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.PointsScrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PointsScr' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.PointsScrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PointsMan() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.PointsManColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PointsMan' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.PointsManColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaymentScr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.PaymentScrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentScr' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.PaymentScrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaymentMan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.PaymentManColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentMan' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.PaymentManColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_Ethnicity() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.S_EthnicityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S_Ethnicity' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.S_EthnicityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_Height() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.S_HeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S_Height' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.S_HeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_Weight() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.S_WeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S_Weight' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.S_WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_BMI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.S_BMIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S_BMI' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.S_BMIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_BP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.S_BPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S_BP' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.S_BPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_HbA1c() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.S_HbA1cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S_HbA1c' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.S_HbA1cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_Smoke() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.S_SmokeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S_Smoke' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.S_SmokeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_eGFR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.S_eGFRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S_eGFR' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.S_eGFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_Chol() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.S_CholColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S_Chol' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.S_CholColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_UM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.S_UMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S_UM' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.S_UMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_Feet() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.S_FeetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S_Feet' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.S_FeetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M_HbA1c() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.M_HbA1cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_HbA1c' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.M_HbA1cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M_Chol() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.M_CholColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_Chol' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.M_CholColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M_BP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.M_BPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_BP' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.M_BPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _M_ACE_A2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld._M_ACE_A2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_ACE/A2' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld._M_ACE_A2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M_ManagementPlan() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.M_ManagementPlanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_ManagementPlan' in table 'DiabetesPatientsOld' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.M_ManagementPlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M_Alcohol() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.M_AlcoholColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_Alcohol' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.M_AlcoholColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M_Treatment() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.M_TreatmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_Treatment' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.M_TreatmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M_CareLocus() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.M_CareLocusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_CareLocus' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.M_CareLocusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M_Albumin() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.M_AlbuminColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_Albumin' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.M_AlbuminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M_Smoke() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiabetesPatientsOld.M_SmokeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_Smoke' in table 'DiabetesPatientsOld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiabetesPatientsOld.M_SmokeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
