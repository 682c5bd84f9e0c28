' Provides the Crystal Reports caching layer with a factory for MedicineReport instances. The
' engine reads the fixed caching settings below and calls CreateReport whenever it needs a fresh
' report. Every setter discards its value, so the getters' constants are the only settings in
' effect.
Namespace gp
<Global.System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedMedicineReport
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Always reports as cacheable, because the empty setter drops any assignment.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' Database logon details are not shared between cached copies.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As System.TimeSpan)
        End Set
    End Property

    ''' <summary>
    ''' Each call returns a new report that takes this component's Site, so it belongs to the same
    ''' hosting container.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim report As MedicineReport = New MedicineReport()
        report.Site = Me.Site
        Return report
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String
        ' The default key is used
        ' Note that returning Nothing is also valid and specifies that default caching 
        ' is to be used.
        key = Nothing
        Return key
    End Function
End Class
End Namespace
