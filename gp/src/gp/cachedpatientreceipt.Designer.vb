Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel

Namespace gp
<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class Cachedpatientreceipt
    Inherits Component
    Implements ICachedReport
    
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set
        End Set
    End Property
    
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return false
        End Get
        Set
        End Set
    End Property
    
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property
    
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
		Dim tempReport As patientreceipt = New patientreceipt
        tempReport.Site = Site
        Return tempReport
    End Function
    
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey

        Dim key As String = Nothing
        Return key
    End Function
End Class
End Namespace
