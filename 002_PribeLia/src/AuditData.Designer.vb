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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAntiCoagPatients = CType(MyBase.Tables("AntiCoagPatients"),AntiCoagPatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAntiCoagPatients) Is Nothing) Then
                Me.tableAntiCoagPatients.InitVars
            End If
        End If
        Me.tableDepressionPatients = CType(MyBase.Tables("DepressionPatients"),DepressionPatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDepressionPatients) Is Nothing) Then
                Me.tableDepressionPatients.InitVars
            End If
        End If
        Me.tableDiabetesPatients = CType(MyBase.Tables("DiabetesPatients"),DiabetesPatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiabetesPatients) Is Nothing) Then
                Me.tableDiabetesPatients.InitVars
            End If
        End If
        Me.tableDrugMisusePatients = CType(MyBase.Tables("DrugMisusePatients"),DrugMisusePatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDrugMisusePatients) Is Nothing) Then
                Me.tableDrugMisusePatients.InitVars
            End If
        End If
        Me.tableImplanonPatients = CType(MyBase.Tables("ImplanonPatients"),ImplanonPatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImplanonPatients) Is Nothing) Then
                Me.tableImplanonPatients.InitVars
            End If
        End If
        Me.tableIUCDPatients = CType(MyBase.Tables("IUCDPatients"),IUCDPatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIUCDPatients) Is Nothing) Then
                Me.tableIUCDPatients.InitVars
            End If
        End If
        Me.tableSexualHealthPatients = CType(MyBase.Tables("SexualHealthPatients"),SexualHealthPatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSexualHealthPatients) Is Nothing) Then
                Me.tableSexualHealthPatients.InitVars
            End If
        End If
        Me.tableNPTestingPatients = CType(MyBase.Tables("NPTestingPatients"),NPTestingPatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNPTestingPatients) Is Nothing) Then
                Me.tableNPTestingPatients.InitVars
            End If
        End If
        Me.tableMSPatients = CType(MyBase.Tables("MSPatients"),MSPatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMSPatients) Is Nothing) Then
                Me.tableMSPatients.InitVars
            End If
        End If
        Me.tableMinorSurgeryPatients = CType(MyBase.Tables("MinorSurgeryPatients"),MinorSurgeryPatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMinorSurgeryPatients) Is Nothing) Then
                Me.tableMinorSurgeryPatients.InitVars
            End If
        End If
        Me.tableMinorInjuryPatients = CType(MyBase.Tables("MinorInjuryPatients"),MinorInjuryPatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMinorInjuryPatients) Is Nothing) Then
                Me.tableMinorInjuryPatients.InitVars
            End If
        End If
        Me.tableCOPDpatients = CType(MyBase.Tables("COPDpatients"),COPDpatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOPDpatients) Is Nothing) Then
                Me.tableCOPDpatients.InitVars
            End If
        End If
        Me.tableAlcoholBIPatients = CType(MyBase.Tables("AlcoholBIPatients"),AlcoholBIPatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlcoholBIPatients) Is Nothing) Then
                Me.tableAlcoholBIPatients.InitVars
            End If
        End If
        Me.tableMinorSurgeryResults = CType(MyBase.Tables("MinorSurgeryResults"),MinorSurgeryResultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMinorSurgeryResults) Is Nothing) Then
                Me.tableMinorSurgeryResults.InitVars
            End If
        End If
        Me.tableAlcoholUsersPatients = CType(MyBase.Tables("AlcoholUsersPatients"),AlcoholUsersPatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlcoholUsersPatients) Is Nothing) Then
                Me.tableAlcoholUsersPatients.InitVars
            End If
        End If
        Me.tableDiabetesPatientsOld = CType(MyBase.Tables("DiabetesPatientsOld"),DiabetesPatientsOldDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiabetesPatientsOld) Is Nothing) Then
                Me.tableDiabetesPatientsOld.InitVars
            End If
        End If
        Me.tableDepressionManagement = CType(MyBase.Tables("DepressionManagement"),DepressionManagementDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDepressionManagement) Is Nothing) Then
                Me.tableDepressionManagement.InitVars
            End If
        End If
        Me.tableDVT_Patients = CType(MyBase.Tables("DVT Patients"),DVT_PatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDVT_Patients) Is Nothing) Then
                Me.tableDVT_Patients.InitVars
            End If
        End If
        Me.tableChronic_Pain_Patients = CType(MyBase.Tables("Chronic_Pain_Patients"),Chronic_Pain_PatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChronic_Pain_Patients) Is Nothing) Then
                Me.tableChronic_Pain_Patients.InitVars
            End If
        End If
        Me.tableAnticCare_Patients = CType(MyBase.Tables("AnticCare_Patients"),AnticCare_PatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnticCare_Patients) Is Nothing) Then
                Me.tableAnticCare_Patients.InitVars
            End If
        End If
        Me.tablePolyPharm_Patients = CType(MyBase.Tables("PolyPharm_Patients"),PolyPharm_PatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePolyPharm_Patients) Is Nothing) Then
                Me.tablePolyPharm_Patients.InitVars
            End If
        End If
        Me.tableLDpatients = CType(MyBase.Tables("LDpatients"),LDpatientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLDpatients) Is Nothing) Then
                Me.tableLDpatients.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "AuditData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AuditData.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAntiCoagPatients = New AntiCoagPatientsDataTable()
        MyBase.Tables.Add(Me.tableAntiCoagPatients)
        Me.tableDepressionPatients = New DepressionPatientsDataTable()
        MyBase.Tables.Add(Me.tableDepressionPatients)
        Me.tableDiabetesPatients = New DiabetesPatientsDataTable()
        MyBase.Tables.Add(Me.tableDiabetesPatients)
        Me.tableDrugMisusePatients = New DrugMisusePatientsDataTable()
        MyBase.Tables.Add(Me.tableDrugMisusePatients)
        Me.tableImplanonPatients = New ImplanonPatientsDataTable()
        MyBase.Tables.Add(Me.tableImplanonPatients)
        Me.tableIUCDPatients = New IUCDPatientsDataTable()
        MyBase.Tables.Add(Me.tableIUCDPatients)
        Me.tableSexualHealthPatients = New SexualHealthPatientsDataTable()
        MyBase.Tables.Add(Me.tableSexualHealthPatients)
        Me.tableNPTestingPatients = New NPTestingPatientsDataTable()
        MyBase.Tables.Add(Me.tableNPTestingPatients)
        Me.tableMSPatients = New MSPatientsDataTable()
        MyBase.Tables.Add(Me.tableMSPatients)
        Me.tableMinorSurgeryPatients = New MinorSurgeryPatientsDataTable()
        MyBase.Tables.Add(Me.tableMinorSurgeryPatients)
        Me.tableMinorInjuryPatients = New MinorInjuryPatientsDataTable()
        MyBase.Tables.Add(Me.tableMinorInjuryPatients)
        Me.tableCOPDpatients = New COPDpatientsDataTable()
        MyBase.Tables.Add(Me.tableCOPDpatients)
        Me.tableAlcoholBIPatients = New AlcoholBIPatientsDataTable()
        MyBase.Tables.Add(Me.tableAlcoholBIPatients)
        Me.tableMinorSurgeryResults = New MinorSurgeryResultsDataTable()
        MyBase.Tables.Add(Me.tableMinorSurgeryResults)
        Me.tableAlcoholUsersPatients = New AlcoholUsersPatientsDataTable()
        MyBase.Tables.Add(Me.tableAlcoholUsersPatients)
        Me.tableDiabetesPatientsOld = New DiabetesPatientsOldDataTable()
        MyBase.Tables.Add(Me.tableDiabetesPatientsOld)
        Me.tableDepressionManagement = New DepressionManagementDataTable()
        MyBase.Tables.Add(Me.tableDepressionManagement)
        Me.tableDVT_Patients = New DVT_PatientsDataTable()
        MyBase.Tables.Add(Me.tableDVT_Patients)
        Me.tableChronic_Pain_Patients = New Chronic_Pain_PatientsDataTable()
        MyBase.Tables.Add(Me.tableChronic_Pain_Patients)
        Me.tableAnticCare_Patients = New AnticCare_PatientsDataTable()
        MyBase.Tables.Add(Me.tableAnticCare_Patients)
        Me.tablePolyPharm_Patients = New PolyPharm_PatientsDataTable()
        MyBase.Tables.Add(Me.tablePolyPharm_Patients)
        Me.tableLDpatients = New LDpatientsDataTable()
        MyBase.Tables.Add(Me.tableLDpatients)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DepressionPatientsRowChangeEventHandler(ByVal sender As Object, ByVal e As DepressionPatientsRowChangeEvent)
    
End Class
