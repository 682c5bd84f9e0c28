' Defines the typed Crystal Reports document used by the history summary form, plus a cached
' wrapper that can produce it. The report class points the engine at the embedded
' historysummaryreport.rpt resource. It also exposes the six sections of that layout by position,
' for code that needs to change them. The cached class creates a fresh report on each CreateReport
' call and returns fixed cache settings, ignoring any value assigned to its properties.
Namespace gp
Public Class historysummaryreport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The getter returns a fixed name and the setter discards assignments, so the report always
    ''' loads the same layout.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "historysummaryreport.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always True; assignments are ignored like those of the other overridden properties.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' This namespace-qualified name of the embedded .rpt file is what locates the layout among the
    ''' assembly's resources.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "gp.historysummaryreport.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
    ''' <summary>
    ''' Sections are looked up by index in the layout's order, so names and positions do not line
    ''' up: Section1 is index 0, ReportHeaderSection1 is index 1, Section2 is index 2, and so on
    ''' through Section5 at index 5. These properties are hidden from the designer and the property
    ''' grid.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
   System.ComponentModel.Browsable(False)> _
   Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
End Class

''' <summary>
''' This component implements ICachedReport so that a caching host can ask it for new
''' historysummaryreport instances.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class Cachedhistorysummaryreport
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' Each call builds a new report and gives it this component's Site, so the report shares
        ' the same container context.
        Dim rpt As New historysummaryreport
        rpt.Site = Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Returns Nothing rather than a custom key, so no request-specific cache key is supplied.
        Dim key As String = Nothing
        Return key
    End Function

    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' Caching is always reported as allowed, and the setter ignores assignments.
            Return True
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' Database logon info is never shared between cached copies; values that are set are
            ' dropped.
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' The timeout is the library's default constant, and assigned values are discarded.
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)
        End Set
    End Property
End Class
End Namespace
