' Typed wrapper over the embedded Crystal report resource gp.customecert.rpt. customecert extends
' ReportClass, supplies the resource names, and exposes the report's eleven sections by position.
' Cachedcustomecert implements ICachedReport, so the report can be supplied through the cache
' interface. Each CreateReport call builds a fresh customecert that shares the component's Site.
' All overridden read-write properties ignore assignments and always return fixed values.
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

Namespace gp
Public Class customecert
Inherits ReportClass 

Public Sub New() 
MyBase.New 
End Sub 

Public Overrides Property ResourceName() As String 
Get 
	' The setter discards any value, so this name cannot be changed at run time.
	Return "customecert.rpt"
	End Get 
Set 
	'Do nothing
	End Set 
End Property 

Public Overrides Property NewGenerator() As Boolean 
Get 
	Return True
	End Get 
Set 
	'Do nothing
	End Set 
End Property 

Public Overrides Property FullResourceName() As String 
Get 
	' ReportClass loads the report from the assembly using this qualified name. It must match the
	' manifest name of the embedded .rpt, or loading fails.
	Return "gp.customecert.rpt"
		End Get 
Set 
	'Do nothing
	End Set 
End Property 

<Browsable(False),  _
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
Get
	' Each section property returns the section at a fixed index. The names do not follow index
	' order: ReportHeaderSection1 is index 4, after ReportHeaderSection2 to 4 at indexes 1 to 3.
	' If sections in the .rpt are added, removed or reordered, these properties return the wrong
	' section or go out of range.
	Return Me.ReportDefinition.Sections(0)
End Get
End Property

<Browsable(False),  _
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
Public ReadOnly Property ReportHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
Get
	Return Me.ReportDefinition.Sections(1)
End Get
End Property

<Browsable(False),  _
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
Public ReadOnly Property ReportHeaderSection3() As CrystalDecisions.CrystalReports.Engine.Section
Get
	Return Me.ReportDefinition.Sections(2)
End Get
End Property

<Browsable(False),  _
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
Public ReadOnly Property ReportHeaderSection4() As CrystalDecisions.CrystalReports.Engine.Section
Get
	Return Me.ReportDefinition.Sections(3)
End Get
End Property

<Browsable(False),  _
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
Get
	' Index 4 belongs to ReportHeaderSection1 even though that name sorts first among the report
	' headers.
	Return Me.ReportDefinition.Sections(4)
End Get
End Property

<Browsable(False),  _
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
Get
	Return Me.ReportDefinition.Sections(5)
End Get
End Property

<Browsable(False),  _
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
Get
	Return Me.ReportDefinition.Sections(6)
End Get
End Property

<Browsable(False),  _
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
Get
	Return Me.ReportDefinition.Sections(7)
End Get
End Property

<Browsable(False),  _
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
Get
	Return Me.ReportDefinition.Sections(8)
End Get
End Property

<Browsable(False),  _
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
Public ReadOnly Property PageFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
Get
	Return Me.ReportDefinition.Sections(9)
End Get
End Property

<Browsable(False),  _
 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
Get
	' Index 10 is the last mapped section, so the report is expected to hold at least eleven
	' sections.
	Return Me.ReportDefinition.Sections(10)
End Get
End Property

End Class

<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")>  _
Public Class Cachedcustomecert
Inherits Component 
Implements ICachedReport 

Public Sub New() 
MyBase.New 
End Sub 

Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
Get 
	Return True
End Get 
Set 
	'Do nothing
	End Set 
End Property 

Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
Get 
	' False is returned whatever is assigned, so this report does not share database logon details
	' with other cached reports.
	Return False
	End Get 
Set 
	'Do nothing
	End Set 
End Property 

Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
Get 
	' The timeout is always the library's default constant. Assigning a different TimeSpan has no
	' effect.
	Return CachedReportConstants.DEFAULT_TIMEOUT
	End Get 
Set 
	'Do nothing
	End Set 
End Property 

Public Overridable Function CreateReport() As ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
Dim rpt As customecert = New customecert()
' Passing on the component's Site gives the new report the same design or hosting container as
' this wrapper.
rpt.Site = Me.Site
Return rpt
End Function

Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
' Nothing is returned for every request, so no per-request customized key is supplied.
Dim key As String = Nothing
Return key
End Function

End Class

End Namespace
