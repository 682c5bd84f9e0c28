' Defines the strongly typed Crystal report behind the death certificate print form and a
' cacheable component that creates it. deathcertificaterpt finds its layout through a fixed
' embedded resource name and exposes the layout's seven sections by position.
' Cacheddeathcertificaterpt implements ICachedReport, so a report cache can request new
' deathcertificaterpt instances while the caching settings stay fixed.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel

Namespace gp
Public Class deathcertificaterpt
    Inherits ReportClass

    ''' <summary>
    ''' The resource names are constants that ReportClass uses to load the embedded .rpt; the
    ''' setters ignore any assignment, so the layout source cannot be changed at run time.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "deathcertificaterpt.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' This qualified name must match the name under which the .rpt is embedded; renaming the
    ''' namespace or the file without updating it stops the layout from loading.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "gp.deathcertificaterpt.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    ' define a property for each report object
    ' define a property for each field object
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Each section property indexes ReportDefinition.Sections by position, 0 through 6, so
            ' adding, removing or reordering sections in the .rpt changes what each property
            ' returns, and an index past the end throws.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Positions 1 and 2 are exposed as the two report header sections.
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property ReportHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

End Class

<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class Cacheddeathcertificaterpt
    Inherits Component
    Implements ICachedReport

    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' Always cacheable; the setter ignores assignments.
            Return True
        End Get
        Set(ByVal Value As Boolean)
            'Do nothing
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' Returns False, so database logon info is not shared; assignments are ignored.
            Return False
        End Get
        Set(ByVal Value As Boolean)
            'Do nothing
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' Uses the library's default cache timeout; no custom span can be set.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)
            'Do nothing
        End Set
    End Property

    Public Overridable Function CreateReport() As ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' Each call builds a new report and gives it this component's Site, placing it in the same
        ' container.
        Dim rpt As New deathcertificaterpt
        rpt.Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Nothing means no custom key is supplied for a request.
        Dim key As String = Nothing
        'The default cache key is produced internally by.
        'If you add your own custom caching logic and need to produce
        'a different cache key than the default, do so here.
        Return key
    End Function

End Class
End Namespace
