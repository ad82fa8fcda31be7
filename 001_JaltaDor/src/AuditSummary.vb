' Wraps an embedded Crystal Reports definition in a typed class and pairs it with a component that
' supplies that report to a report cache. AuditSummary fixes the resource names the engine loads
' the .rpt from. Its read-only properties reach the report's sections and parameter fields by
' fixed position. CachedAuditSummary implements ICachedReport with fixed cache settings and builds
' a fresh AuditSummary on each request. Because every accessor uses a hard-coded index, the
' positions must stay in step with the section and parameter order inside the .rpt.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms
Imports System.ComponentModel

''' <summary>
''' Report class whose identity comes from the resource-name properties below; every setter discards
''' its value, so the loaded definition can't be redirected at run time.
''' </summary>
Public Class AuditSummary
   Inherits ReportClass
    
   Public Sub New() 
   End Sub 

   Public Overrides Property ResourceName() As String
      Get
         ' Short resource name; assignments are ignored, so this getter always yields the same
         ' name.
         Return "AuditSummary.rpt"
      End Get
      Set(ByVal value As String)
         ' Do nothing
      End Set
   End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            ' Always reports True; the empty setter ignores any assignment.
            Return True
        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property


    Public Overrides Property FullResourceName() As String
        Get
            ' Namespace-qualified name of the embedded report; it must match the name the .rpt is
            ' embedded under in the assembly, or the definition cannot be found.
            Return "JaltaDor.AuditSummary.rpt"
        End Get
        Set(ByVal Value As String)

        End Set
    End Property


''' <summary>
''' Section accessors are hidden from the property grid and from designer serialization, and each
''' returns the section at a fixed index of ReportDefinition.Sections, from Section1 at 0 through
''' Section5 at 8.
''' </summary>
<Browsable(False), _
 DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(0)
End Get
End Property

<Browsable(False), _
 DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(1)
End Get
End Property

''' <summary>
''' Group headers sit at 2 and 3. Their footers follow Section3 (index 4) in reverse order, with
''' GroupFooterSection2 at 5 before GroupFooterSection1 at 6.
''' </summary>
<Browsable(False), _
 DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(2)
End Get
End Property

<Browsable(False), _
 DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property GroupHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(3)
End Get
End Property

<Browsable(False), _
 DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(4)
End Get
End Property

<Browsable(False), _
 DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property GroupFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(5)
End Get
End Property

<Browsable(False), _
 DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(6)
End Get
End Property

<Browsable(False), _
 DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(7)
End Get
End Property

<Browsable(False), _
 DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
Get
Return Me.ReportDefinition.Sections(8)
End Get
End Property


''' <summary>
''' Parameter accessors index DataDefinition.ParameterFields by position: ReportTitle 0, AuditRange
''' 1, PracticeName 2, PracticeNumber 3, ListSize 4. Reordering parameters in the report makes these
''' return the wrong field.
''' </summary>
<Browsable(False), _
 DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_ReportTitle() As CrystalDecisions.Shared.IParameterField
Get
Return Me.DataDefinition.ParameterFields(0)
End Get
End Property

<Browsable(False), _
 DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_AuditRange() As CrystalDecisions.Shared.IParameterField
Get
Return Me.DataDefinition.ParameterFields(1)
End Get
End Property

<Browsable(False), _
 DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_PracticeName() As CrystalDecisions.Shared.IParameterField
Get
Return Me.DataDefinition.ParameterFields(2)
End Get
End Property

<Browsable(False), _
 DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_PracticeNumber() As CrystalDecisions.Shared.IParameterField
Get
Return Me.DataDefinition.ParameterFields(3)
End Get
End Property

<Browsable(False), _
 DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_ListSize() As CrystalDecisions.Shared.IParameterField
Get
Return Me.DataDefinition.ParameterFields(4)
End Get
End Property


End Class

''' <summary>
''' Toolbox icon comes from the report.bmp resource located relative to the ExportOptions type.
''' </summary>
<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> _
Public Class CachedAuditSummary 
   Inherits Component
   Implements ICachedReport

   Public Sub New() 
   End Sub

   ''' <summary>
   ''' Fixed cache policy: this report may always be cached, and assignments are ignored.
   ''' </summary>
   Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
      Get
         Return True
      End Get
      Set
         ' do nothing ... can't change this
      End Set
   End Property

   Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
      Get
         ' Always False, so database logon info is never marked as shared for this report.
         Return False
      End Get 
      Set
         ' do nothing ... can't change this
      End Set
   End Property

   Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
      Get
         ' Timeout comes from the shared CachedReportConstants default instead of a per-report
         ' value.
         Return CachedReportConstants.DEFAULT_TIMEOUT
      End Get
      Set
         ' do nothing ... can't change this 
      End Set
   End Property

   Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
      ' Each call builds a new AuditSummary instead of reusing one instance.
      Dim rpt As ReportDocument = New AuditSummary 

      ' Passing this component's Site gives the new report the same container services.
      rpt.Site = Me.Site
      Return rpt
   End Function

   Public Overridable Function GetCustomizedCacheKey(request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
      ' The request is not examined, and the key is always Nothing.
      Dim key As String = Nothing

      Return key
   End Function
End Class
