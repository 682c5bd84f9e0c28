' Wraps a Crystal Reports document for caching: the cache reads the fixed settings below and calls
' CreateReport whenever it needs a new diwalireport instance.
Imports System.ComponentModel
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Namespace gp
<System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class Cacheddiwalireport
    Inherits Component
    Implements ICachedReport

    Public Sub New()
        MyBase.New()
    End Sub


    ''' <summary>
    ''' Always returns True; this setter and the two below discard any assigned value, so these
    ''' settings cannot be changed at runtime.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Fixed at False, so database logon information is not shared.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' Every instance uses the default timeout from CachedReportConstants.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(value As TimeSpan)
        End Set
    End Property

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As New diwalireport
        ' Passing on this component's Site gives the new report the same container and services.
        rpt.Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        'Default key will be used
        Return key
    End Function

End Class
End Namespace
