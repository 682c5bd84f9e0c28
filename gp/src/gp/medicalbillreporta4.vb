' Wraps the embedded Crystal Reports layout medicalbillreporta4.rpt as a strongly typed report and
' supplies a cacheable factory for it. medicalbillreporta4 points the engine at the embedded
' resource and exposes each report section by its position in the definition.
' Cachedmedicalbillreporta4 lets a report viewer or cache create fresh instances through
' CreateReport, passing along its own Site. Setters on the overridden properties discard their
' values, so the resource names and flags stay fixed.
Imports System.ComponentModel
Imports CrystalDecisions.ReportSource

Namespace gp
Public Class medicalbillreporta4
  Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

  ''' <summary>
  ''' Short resource name of the layout; assigning to it has no effect.
  ''' </summary>
  Public Overrides Property ResourceName() As String
    Get
      Return "medicalbillreporta4.rpt"
    End Get
    Set(ByVal value As String)
      ' Do nothing
    End Set
  End Property

    ''' <summary>
    ''' Always returns True, whatever is assigned.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Ignore it
        End Set
    End Property

    ''' <summary>
    ''' Namespace-qualified name of the embedded .rpt, which the engine uses to find the layout. It
    ''' has to match the namespace and file name under which the layout is embedded.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "gp.medicalbillreporta4.rpt"
        End Get
        Set(ByVal value As String)
            ' do nothing.
        End Set
    End Property

    ''' <summary>
    ''' The section accessors index ReportDefinition.Sections by position, 0 through 9. Adding,
    ''' removing or reordering sections in the layout changes which section each property returns,
    ''' and an index past the last section fails at run time. The attributes hide these properties
    ''' from the property grid and from designer serialization.
    ''' </summary>
    <Browsable(False)> _
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Naming restarts at Section2 here, so Section2 to Section5 map to positions 6 to 9,
            ' not 2 to 5.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(9)
        End Get
    End Property
End Class

''' <summary>
''' Component wrapper that lets a host create and cache medicalbillreporta4 instances through
''' ICachedReport.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class Cachedmedicalbillreporta4
  Inherits Component
  Implements CrystalDecisions.ReportSource.ICachedReport

#Region "Constructors"

  Public Sub New()
    MyBase.New()
  End Sub

#End Region

#Region "ICachedReport Implementations"

  ''' <summary>
  ''' Marks instances as cacheable; assignment is ignored.
  ''' </summary>
  Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
    Get
      Return True
    End Get
    Set(ByVal Value As Boolean)
      'do nothing 
    End Set
  End Property

  ''' <summary>
  ''' Database logon info is not shared between cached instances, and this cannot be changed by
  ''' assignment.
  ''' </summary>
  Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
    Get
      Return False
    End Get
    Set(ByVal Value As Boolean)
      'do nothing 
    End Set
  End Property

  ''' <summary>
  ''' Uses the library's default cache timeout constant rather than a value of its own.
  ''' </summary>
  Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
    Get
      Return CachedReportConstants.DEFAULT_TIMEOUT
    End Get
    Set(ByVal Value As TimeSpan)
      'do nothing 
    End Set
  End Property

  ''' <summary>
  ''' Builds a new report on each call and gives it this component's Site, so the report sits in the
  ''' same container as the component.
  ''' </summary>
  Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
    Dim rpt As medicalbillreporta4 = New medicalbillreporta4()
    rpt.Site = Site
    Return rpt
  End Function

  ''' <summary>
  ''' Returns Nothing for every request, so no customized cache key is supplied.
  ''' </summary>
  Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
    Dim key As String = Nothing
    Return key
  End Function

#End Region

End Class
End Namespace
