' Supplies a cached report source for the CrystalReportVitals report. CreateReport builds a new
' report document on each call and gives it this component's Site. The ICachedReport settings are
' fixed: IsCacheable is always true, logon info is never shared, and the timeout is
' CachedReportConstants.DEFAULT_TIMEOUT. The setters ignore the values assigned to them.
Imports System
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine

Namespace gp


	<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
	Public Class CachedCrystalReportVitals
		Inherits System.ComponentModel.Component
		Implements CrystalDecisions.ReportSource.ICachedReport

		Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
			Dim rpt As New CrystalReportVitals
			' The new report gets the same Site, so it reaches the same container services as this
			' component.
			rpt.Site = Me.Site
			Return rpt
		End Function

		Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
			' No key is built from the request, so Nothing is returned for every request.
			Dim key As String = Nothing
			Return key
		End Function

		Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
			Get
				Return True
			End Get
			Set(ByVal Value As Boolean)
			End Set
		End Property

		Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
			Get
				Return False
			End Get
			Set(ByVal Value As Boolean)
			End Set
		End Property

		Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
			Get
				Return CachedReportConstants.DEFAULT_TIMEOUT
			End Get
			Set(ByVal Value As System.TimeSpan)
			End Set
		End Property
	End Class
End Namespace
