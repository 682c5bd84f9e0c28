' Shows a patient's history summary in a Crystal Reports viewer, filled from the
' viewhistorysummary view for the patient id held in lblpatientid. Load and the Clear button run
' the same unfiltered query and reset both date pickers to now. Search adds a visit-date range
' taken from the pickers. All three share one command, adapter and dataset, so each run clears the
' old parameters and rows before it fills the data and rebinds the same report object. Closing the
' form, by Escape or the Close button, disposes the viewer and then the report.
Imports System.Data.SqlClient
Imports gp.vellenix.Data

Imports CrystalDecisions.CrystalReports.Engine
Namespace gp
Partial Public Class historysummary
    Inherits System.Windows.Forms.Form
    Dim objsqlhelper As New SqlHelper
    Public sumpatientname As String
    Public sumpatientid As String
    ''' <summary>
    ''' This one report instance is rebound to myDS after every query and is disposed only when the
    ''' form closes.
    ''' </summary>
    Private rptcase1 As New historysummaryreport
    Dim myConnection As SqlConnection
    ''' <summary>
    ''' These objects are reused by every query handler, so state carries over between runs; that is
    ''' why each handler clears parameters and rows before querying.
    ''' </summary>
    Dim MyCommand As New SqlCommand
    Dim myDA As New SqlDataAdapter
    Dim myDS As New DataSet

    Private Sub historysummary_FormClosed(ByVal sender As Object, _
                                       ByVal e As System.Windows.Forms.FormClosedEventArgs) _
                                       Handles Me.FormClosed
        Try
            ' The viewer is disposed before the report it displays, and any error during teardown
            ' is swallowed.
            Me.CrystalReportViewer1.Dispose()
            rptcase1.Close()
            rptcase1.Dispose()

            Me.Dispose()


        Catch ex As Exception

        End Try

    End Sub

    Private Sub historysummary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            If (e.KeyCode = Keys.Escape) Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
       
    End Sub

    Private Sub historysummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
           
            Me.dtpf1.Value = Date.Now
            Me.dtpf2.Value = Date.Now
            ' The connection comes from the helper and is opened only if it is closed; it is left
            ' open here so later handlers can reuse it.
            myConnection = objsqlhelper.con
            If (myConnection.State = ConnectionState.Closed) Then
                myConnection.Open()
            End If
            MyCommand.Connection = myConnection


            ' Without this, Fill would append the new rows to those already in the table from an
            ' earlier run.
            myDS.Clear()

            MyCommand.CommandText = "SELECT * FROM viewhistorysummary WHERE Patientid = @patientid order by id desc"
            ' The command is reused, so AddWithValue would otherwise add a second @patientid and
            ' the query would fail.
            MyCommand.Parameters.Clear()
            MyCommand.Parameters.AddWithValue("@patientid", Me.lblpatientid.Text)
            MyCommand.CommandType = CommandType.Text
            myDA.SelectCommand = MyCommand
            myDA.Fill(myDS, "viewhistorysummary")
            ' The report is rebound each time so that the viewer shows the freshly filled table.
            rptcase1.SetDataSource(myDS)

            CrystalReportViewer1.ReportSource = rptcase1
            CrystalReportViewer1.RefreshReport()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        Try
           

            myConnection = objsqlhelper.con
            If (myConnection.State = ConnectionState.Closed) Then
                myConnection.Open()
            End If
            MyCommand.Connection = myConnection
            myDS.Clear()
            ' Visit dates and picker texts are both read as day-month-year text (style 105) before
            ' they are compared. BETWEEN includes both ends, so visits on the from date and on the
            ' to date are included.
            MyCommand.CommandText = "SELECT * FROM viewhistorysummary WHERE Patientid = @patientid and CONVERT(datetime, visitdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) order by id desc"
            MyCommand.Parameters.Clear()
            MyCommand.Parameters.AddWithValue("@patientid", Me.lblpatientid.Text)
            MyCommand.Parameters.AddWithValue("@fromdate", Me.dtpf1.Text)
            MyCommand.Parameters.AddWithValue("@todate", Me.dtpf2.Text)
            MyCommand.CommandType = CommandType.Text
            myDA.SelectCommand = MyCommand
            myDA.Fill(myDS, "viewhistorysummary")
            rptcase1.SetDataSource(myDS)

            CrystalReportViewer1.ReportSource = rptcase1
            CrystalReportViewer1.RefreshReport()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        Try
            Me.dtpf1.Value = Date.Now
            Me.dtpf2.Value = Date.Now
            myConnection = objsqlhelper.con
            If (myConnection.State = ConnectionState.Closed) Then
                myConnection.Open()
            End If
            MyCommand.Connection = myConnection


            myDS.Clear()

            ' This is the same unfiltered query as in Load, so clearing drops the date filter as
            ' well as resetting the pickers.
            MyCommand.CommandText = "SELECT * FROM viewhistorysummary WHERE Patientid = @patientid order by id desc"
            MyCommand.Parameters.Clear()
            MyCommand.Parameters.AddWithValue("@patientid", Me.lblpatientid.Text)
            MyCommand.CommandType = CommandType.Text
            myDA.SelectCommand = MyCommand
            myDA.Fill(myDS, "viewhistorysummary")
            rptcase1.SetDataSource(myDS)

            CrystalReportViewer1.ReportSource = rptcase1
            CrystalReportViewer1.RefreshReport()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonCertificate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCertificate.Click
        Try
            ' The patient id is passed through a shared field before the certificate list opens
            ' modally.
            FormCertiicateList.pid = Me.lblpatientid.Text
            FormCertiicateList.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
