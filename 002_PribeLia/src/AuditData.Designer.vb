'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AuditData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AuditData
    Inherits Global.System.Data.DataSet
    
    Private tableAntiCoagPatients As AntiCoagPatientsDataTable
    
    Private tableDepressionPatients As DepressionPatientsDataTable
    
    Private tableDiabetesPatients As DiabetesPatientsDataTable
    
    Private tableDrugMisusePatients As DrugMisusePatientsDataTable
    
    Private tableImplanonPatients As ImplanonPatientsDataTable
    
    Private tableIUCDPatients As IUCDPatientsDataTable
    
    Private tableSexualHealthPatients As SexualHealthPatientsDataTable
    
    Private tableNPTestingPatients As NPTestingPatientsDataTable
    
    Private tableMSPatients As MSPatientsDataTable
    
    Private tableMinorSurgeryPatients As MinorSurgeryPatientsDataTable
    
    Private tableMinorInjuryPatients As MinorInjuryPatientsDataTable
    
    Private tableCOPDpatients As COPDpatientsDataTable
    
    Private tableAlcoholBIPatients As AlcoholBIPatientsDataTable
    
    Private tableMinorSurgeryResults As MinorSurgeryResultsDataTable
    
    Private tableAlcoholUsersPatients As AlcoholUsersPatientsDataTable
    
    Private tableDiabetesPatientsOld As DiabetesPatientsOldDataTable
    
    Private tableDepressionManagement As DepressionManagementDataTable
    
    Private tableDVT_Patients As DVT_PatientsDataTable
    
    Private tableChronic_Pain_Patients As Chronic_Pain_PatientsDataTable
    
    Private tableAnticCare_Patients As AnticCare_PatientsDataTable
    
    Private tablePolyPharm_Patients As PolyPharm_PatientsDataTable
    
    Private tableLDpatients As LDpatientsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AntiCoagPatients")) Is Nothing) Then
                MyBase.Tables.Add(New AntiCoagPatientsDataTable(ds.Tables("AntiCoagPatients")))
            End If
            If (Not (ds.Tables("DepressionPatients")) Is Nothing) Then
                MyBase.Tables.Add(New DepressionPatientsDataTable(ds.Tables("DepressionPatients")))
            End If
            If (Not (ds.Tables("DiabetesPatients")) Is Nothing) Then
                MyBase.Tables.Add(New DiabetesPatientsDataTable(ds.Tables("DiabetesPatients")))
            End If
            If (Not (ds.Tables("DrugMisusePatients")) Is Nothing) Then
                MyBase.Tables.Add(New DrugMisusePatientsDataTable(ds.Tables("DrugMisusePatients")))
            End If
            If (Not (ds.Tables("ImplanonPatients")) Is Nothing) Then
                MyBase.Tables.Add(New ImplanonPatientsDataTable(ds.Tables("ImplanonPatients")))
            End If
            If (Not (ds.Tables("IUCDPatients")) Is Nothing) Then
                MyBase.Tables.Add(New IUCDPatientsDataTable(ds.Tables("IUCDPatients")))
            End If
            If (Not (ds.Tables("SexualHealthPatients")) Is Nothing) Then
                MyBase.Tables.Add(New SexualHealthPatientsDataTable(ds.Tables("SexualHealthPatients")))
            End If
            If (Not (ds.Tables("NPTestingPatients")) Is Nothing) Then
                MyBase.Tables.Add(New NPTestingPatientsDataTable(ds.Tables("NPTestingPatients")))
            End If
            If (Not (ds.Tables("MSPatients")) Is Nothing) Then
                MyBase.Tables.Add(New MSPatientsDataTable(ds.Tables("MSPatients")))
            End If
            If (Not (ds.Tables("MinorSurgeryPatients")) Is Nothing) Then
                MyBase.Tables.Add(New MinorSurgeryPatientsDataTable(ds.Tables("MinorSurgeryPatients")))
            End If
            If (Not (ds.Tables("MinorInjuryPatients")) Is Nothing) Then
                MyBase.Tables.Add(New MinorInjuryPatientsDataTable(ds.Tables("MinorInjuryPatients")))
            End If
            If (Not (ds.Tables("COPDpatients")) Is Nothing) Then
                MyBase.Tables.Add(New COPDpatientsDataTable(ds.Tables("COPDpatients")))
            End If
            If (Not (ds.Tables("AlcoholBIPatients")) Is Nothing) Then
                MyBase.Tables.Add(New AlcoholBIPatientsDataTable(ds.Tables("AlcoholBIPatients")))
            End If
            If (Not (ds.Tables("MinorSurgeryResults")) Is Nothing) Then
                MyBase.Tables.Add(New MinorSurgeryResultsDataTable(ds.Tables("MinorSurgeryResults")))
            End If
            If (Not (ds.Tables("AlcoholUsersPatients")) Is Nothing) Then
                MyBase.Tables.Add(New AlcoholUsersPatientsDataTable(ds.Tables("AlcoholUsersPatients")))
            End If
            If (Not (ds.Tables("DiabetesPatientsOld")) Is Nothing) Then
                MyBase.Tables.Add(New DiabetesPatientsOldDataTable(ds.Tables("DiabetesPatientsOld")))
            End If
            If (Not (ds.Tables("DepressionManagement")) Is Nothing) Then
                MyBase.Tables.Add(New DepressionManagementDataTable(ds.Tables("DepressionManagement")))
            End If
            If (Not (ds.Tables("DVT Patients")) Is Nothing) Then
                MyBase.Tables.Add(New DVT_PatientsDataTable(ds.Tables("DVT Patients")))
            End If
            If (Not (ds.Tables("Chronic_Pain_Patients")) Is Nothing) Then
                MyBase.Tables.Add(New Chronic_Pain_PatientsDataTable(ds.Tables("Chronic_Pain_Patients")))
            End If
            If (Not (ds.Tables("AnticCare_Patients")) Is Nothing) Then
                MyBase.Tables.Add(New AnticCare_PatientsDataTable(ds.Tables("AnticCare_Patients")))
            End If
            If (Not (ds.Tables("PolyPharm_Patients")) Is Nothing) Then
                MyBase.Tables.Add(New PolyPharm_PatientsDataTable(ds.Tables("PolyPharm_Patients")))
            End If
            If (Not (ds.Tables("LDpatients")) Is Nothing) Then
                MyBase.Tables.Add(New LDpatientsDataTable(ds.Tables("LDpatients")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AntiCoagPatients() As AntiCoagPatientsDataTable
        Get
            Return Me.tableAntiCoagPatients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DepressionPatients() As DepressionPatientsDataTable
        Get
            Return Me.tableDepressionPatients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DiabetesPatients() As DiabetesPatientsDataTable
        Get
            Return Me.tableDiabetesPatients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DrugMisusePatients() As DrugMisusePatientsDataTable
        Get
            Return Me.tableDrugMisusePatients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImplanonPatients() As ImplanonPatientsDataTable
        Get
            Return Me.tableImplanonPatients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IUCDPatients() As IUCDPatientsDataTable
        Get
            Return Me.tableIUCDPatients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SexualHealthPatients() As SexualHealthPatientsDataTable
        Get
            Return Me.tableSexualHealthPatients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NPTestingPatients() As NPTestingPatientsDataTable
        Get
            Return Me.tableNPTestingPatients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MSPatients() As MSPatientsDataTable
        Get
            Return Me.tableMSPatients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MinorSurgeryPatients() As MinorSurgeryPatientsDataTable
        Get
            Return Me.tableMinorSurgeryPatients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MinorInjuryPatients() As MinorInjuryPatientsDataTable
        Get
            Return Me.tableMinorInjuryPatients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property COPDpatients() As COPDpatientsDataTable
        Get
            Return Me.tableCOPDpatients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlcoholBIPatients() As AlcoholBIPatientsDataTable
        Get
            Return Me.tableAlcoholBIPatients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MinorSurgeryResults() As MinorSurgeryResultsDataTable
        Get
            Return Me.tableMinorSurgeryResults
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlcoholUsersPatients() As AlcoholUsersPatientsDataTable
        Get
            Return Me.tableAlcoholUsersPatients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DiabetesPatientsOld() As DiabetesPatientsOldDataTable
        Get
            Return Me.tableDiabetesPatientsOld
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DepressionManagement() As DepressionManagementDataTable
        Get
            Return Me.tableDepressionManagement
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DVT_Patients() As DVT_PatientsDataTable
        Get
            Return Me.tableDVT_Patients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Chronic_Pain_Patients() As Chronic_Pain_PatientsDataTable
        Get
            Return Me.tableChronic_Pain_Patients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AnticCare_Patients() As AnticCare_PatientsDataTable
        Get
            Return Me.tableAnticCare_Patients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PolyPharm_Patients() As PolyPharm_PatientsDataTable
        Get
            Return Me.tablePolyPharm_Patients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LDpatients() As LDpatientsDataTable
        Get
            Return Me.tableLDpatients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AuditData = CType(MyBase.Clone,AuditData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AntiCoagPatients")) Is Nothing) Then
                MyBase.Tables.Add(New AntiCoagPatientsDataTable(ds.Tables("AntiCoagPatients")))
            End If
            If (Not (ds.Tables("DepressionPatients")) Is Nothing) Then
                MyBase.Tables.Add(New DepressionPatientsDataTable(ds.Tables("DepressionPatients")))
            End If
            If (Not (ds.Tables("DiabetesPatients")) Is Nothing) Then
                MyBase.Tables.Add(New DiabetesPatientsDataTable(ds.Tables("DiabetesPatients")))
            End If
            If (Not (ds.Tables("DrugMisusePatients")) Is Nothing) Then
                MyBase.Tables.Add(New DrugMisusePatientsDataTable(ds.Tables("DrugMisusePatients")))
            End If
            If (Not (ds.Tables("ImplanonPatients")) Is Nothing) Then
                MyBase.Tables.Add(New ImplanonPatientsDataTable(ds.Tables("ImplanonPatients")))
            End If
            If (Not (ds.Tables("IUCDPatients")) Is Nothing) Then
                MyBase.Tables.Add(New IUCDPatientsDataTable(ds.Tables("IUCDPatients")))
            End If
            If (Not (ds.Tables("SexualHealthPatients")) Is Nothing) Then
                MyBase.Tables.Add(New SexualHealthPatientsDataTable(ds.Tables("SexualHealthPatients")))
            End If
            If (Not (ds.Tables("NPTestingPatients")) Is Nothing) Then
                MyBase.Tables.Add(New NPTestingPatientsDataTable(ds.Tables("NPTestingPatients")))
            End If
            If (Not (ds.Tables("MSPatients")) Is Nothing) Then
                MyBase.Tables.Add(New MSPatientsDataTable(ds.Tables("MSPatients")))
            End If
            If (Not (ds.Tables("MinorSurgeryPatients")) Is Nothing) Then
                MyBase.Tables.Add(New MinorSurgeryPatientsDataTable(ds.Tables("MinorSurgeryPatients")))
            End If
            If (Not (ds.Tables("MinorInjuryPatients")) Is Nothing) Then
                MyBase.Tables.Add(New MinorInjuryPatientsDataTable(ds.Tables("MinorInjuryPatients")))
            End If
            If (Not (ds.Tables("COPDpatients")) Is Nothing) Then
                MyBase.Tables.Add(New COPDpatientsDataTable(ds.Tables("COPDpatients")))
            End If
            If (Not (ds.Tables("AlcoholBIPatients")) Is Nothing) Then
                MyBase.Tables.Add(New AlcoholBIPatientsDataTable(ds.Tables("AlcoholBIPatients")))
            End If
            If (Not (ds.Tables("MinorSurgeryResults")) Is Nothing) Then
                MyBase.Tables.Add(New MinorSurgeryResultsDataTable(ds.Tables("MinorSurgeryResults")))
            End If
            If (Not (ds.Tables("AlcoholUsersPatients")) Is Nothing) Then
                MyBase.Tables.Add(New AlcoholUsersPatientsDataTable(ds.Tables("AlcoholUsersPatients")))
            End If
            If (Not (ds.Tables("DiabetesPatientsOld")) Is Nothing) Then
                MyBase.Tables.Add(New DiabetesPatientsOldDataTable(ds.Tables("DiabetesPatientsOld")))
            End If
            If (Not (ds.Tables("DepressionManagement")) Is Nothing) Then
                MyBase.Tables.Add(New DepressionManagementDataTable(ds.Tables("DepressionManagement")))
            End If
            If (Not (ds.Tables("DVT Patients")) Is Nothing) Then
                MyBase.Tables.Add(New DVT_PatientsDataTable(ds.Tables("DVT Patients")))
            End If
            If (Not (ds.Tables("Chronic_Pain_Patients")) Is Nothing) Then
                MyBase.Tables.Add(New Chronic_Pain_PatientsDataTable(ds.Tables("Chronic_Pain_Patients")))
            End If
            If (Not (ds.Tables("AnticCare_Patients")) Is Nothing) Then
                MyBase.Tables.Add(New AnticCare_PatientsDataTable(ds.Tables("AnticCare_Patients")))
            End If
            If (Not (ds.Tables("PolyPharm_Patients")) Is Nothing) Then
                MyBase.Tables.Add(New PolyPharm_PatientsDataTable(ds.Tables("PolyPharm_Patients")))
            End If
            If (Not (ds.Tables("LDpatients")) Is Nothing) Then
                MyBase.Tables.Add(New LDpatientsDataTable(ds.Tables("LDpatients")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
