Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Typed wrapper over the embedded hi_AntiCoag_Register.rpt. The resource-name setters ignore assigned values,
''' so these names are fixed.
''' </summary>
Public Class hi_AntiCoag_Register
   Inherits ReportClass

   Public Sub New()
   End Sub

   Public Overrides Property ResourceName() As String
      Get
         Return "hi_AntiCoag_Register.rpt"
      End Get
      Set(ByVal value As String)
         ' Do nothing
      End Set
   End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property


    Public Overrides Property FullResourceName() As String
        Get
            ' The manifest name of the embedded report: the root namespace plus the file name.
            Return "PribeLia.hi_AntiCoag_Register.rpt"
        End Get
        Set(ByVal Value As String)

        End Set
    End Property

End Class
