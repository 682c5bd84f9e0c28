' Shows a Crystal report of the city, town or village recorded for each patient. On load,
' city_graph_rpt reads the CityTownVillage column of PatientMast into a typed dataset, binds it to
' a city_cristal report and shows that report in the viewer. Cachedcity_cristal lets the Crystal
' caching service create the same report on request, with fixed caching settings.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared
Imports gp.vellenix.Data
Namespace gp
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class Cachedcity_cristal
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument _
     Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' Each call returns a new report object. Copying Site ties it to the same component
        ' container as this wrapper.
        Dim rpt As New gp.city_cristal
        rpt.Site = Me.Site
        Return rpt
    End Function
    Public Overridable Function GetCustomizedCacheKey(ByVal request _
     As CrystalDecisions.Shared.RequestContext) As String _
     Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String
        ' No key is built from the request, and every call returns Nothing whatever the request
        ' holds.
        key = Nothing
        Return key
    End Function

    ''' <summary>
    ''' Cacheable always reads True, and the setter discards any assigned value, as do the setters
    ''' of the two properties below.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean _
     Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property


    Public Overridable Property ShareDBLogonInfo() As Boolean _
     Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As System.TimeSpan _
     Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As System.TimeSpan)
        End Set
    End Property
End Class
Public Class city_graph_rpt
    Inherits System.Windows.Forms.Form
    Dim objsqlhelper As New gp.vellenix.Data.SqlHelper
    Dim pm As CrystalDecisions.Shared.PageMargins
    Public rpt As New gp.city_cristal
    Dim myConnection As SqlConnection
    Dim MyCommand As New SqlCommand()
    Dim myDA As New SqlDataAdapter()
    Dim myDS As New gpDataSet1()

    Private Sub city_graph_rpt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub city_graph_rpt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form, which in turn runs the FormClosed handler above.
        If e.KeyValue = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub city_graph_rpt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The helper's connection is opened here. On failure the message is shown and the load
            ' stops before any report is bound.
            myConnection = objsqlhelper.con
            If myConnection.State = ConnectionState.Closed Then
                myConnection.Open()
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
            Return
        End Try
        Try
            ' Clearing first keeps a repeated load from stacking duplicate rows in the dataset.
            myDS.Clear()
            MyCommand.Connection = myConnection
            MyCommand.CommandText = "SELECT CityTownVillage FROM PatientMast"
            MyCommand.CommandType = CommandType.Text
            myDA.SelectCommand = MyCommand
            ' The name PatientMast picks the table inside gpDataSet1 that receives the rows. The
            ' report then reads that table through SetDataSource.
            myDA.Fill(myDS, "PatientMast")
            rpt.SetDataSource(myDS)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class


End Namespace
