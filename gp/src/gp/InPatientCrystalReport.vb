' Wraps a Crystal Reports layout embedded as a resource in a typed report class, and adds a
' companion component that lets a report-source host cache it. InPatientCrystalReport inherits
' ReportClass, names the embedded .rpt file, and exposes eighteen sections by fixed position in
' the loaded ReportDefinition. CachedInPatientCrystalReport implements ICachedReport with fixed
' answers for the caching settings. Its CreateReport builds a fresh InPatientCrystalReport and
' passes on the component's Site. The section properties work only while the .rpt keeps the same
' number and order of sections, because each one reads a hard-coded index.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.Drawing.Design


Namespace gp

'''<summary>
'''Summary description for InPatientCrystalReport.
'''</summary>
Public Class InPatientCrystalReport
    Inherits ReportClass
    
    ''' <summary>
    ''' Nothing is set up here beyond the base constructor; the layout is found through the
    ''' resource-name properties below, not through constructor arguments.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The setter discards any value, so the resource name stays fixed and assignments fail
    ''' silently rather than throwing.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            ' This must match the file name of the embedded .rpt resource.
            Return "InPatientCrystalReport.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Always reports true; the setter ignores assignments like the other overridden properties.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overrides Property FullResourceName() As String
        Get
            ' The "gp." prefix plus the file name must match the manifest name the project gives
            ' the embedded file; renaming either one without the other stops the layout from being
            ' found.
            Return "gp.InPatientCrystalReport.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' These attributes keep the section out of the property grid and out of designer-generated
    ''' code. The getter reads the live ReportDefinition on every call instead of caching a
    ''' reference.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Each section property maps a fixed zero-based position to a name. If sections are
            ' added, removed or reordered in the .rpt, these names point at the wrong section, or
            ' the index falls out of range.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection12() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Names do not follow index order: ReportHeaderSection12 returns Sections(3), while
            ' ReportHeaderSection3 returns Sections(4). Check the index, not the suffix, when
            ' editing.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection11() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' ReportHeaderSection11 sits at position 5, between ReportHeaderSection3 at 4 and
            ' ReportHeaderSection4 at 6.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection7() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(9)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection8() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(10)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection9() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(11)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection10() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(12)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section2 through Section5 take positions 13 to 16, right after the last report
            ' header section at 12.
            Return Me.ReportDefinition.Sections(13)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(14)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(15)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(16)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' This is the highest index used, so the definition must hold at least eighteen
            ' sections (0 to 17) for every property to work.
            Return Me.ReportDefinition.Sections(17)
        End Get
    End Property
End Class

'''<summary>
'''Summary description for CachedInPatientCrystalReport.
'''</summary>
<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedInPatientCrystalReport
    Inherits Component
    Implements ICachedReport
    
    ''' <summary>
    ''' The component carries no state of its own; every caching answer below is fixed in code.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Always reports true, and assignments are dropped, so callers cannot switch caching off
    ''' through this property.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set
            'Do nothing'
        End Set
    End Property
    
    ''' <summary>
    ''' Always returns false, and the setter ignores assignments.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return false
        End Get
        Set
            'Do nothing'
        End Set
    End Property
    
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' The timeout is always the library's default constant. Setting a different value per
            ' instance has no effect because the setter is empty.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            'Do nothing'
        End Set
    End Property
    
    Public Overridable Function CreateReport() As ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' A new report object is built on every call; this method keeps no reference to it.
        Dim rpt As InPatientCrystalReport = New InPatientCrystalReport
        ' Passing the component's Site puts the new report in the same container context as this
        ' component.
        rpt.Site = Me.Site
        Return rpt
    End Function
    
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' The request argument is never read, so each call returns Nothing whatever the request
        ' contains.
        Dim key As String = Nothing
        '
        ' The key is used to uniquely identify a particular instance of a
        ' cached report.
        '
        Return key
    End Function
End Class

End Namespace
