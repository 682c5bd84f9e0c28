' Loads every row of the currentstock table, sorted by medicinename, into the typed dataset and
' binds it to the stock report shown in CrystalReportViewer1. The helper's connection is opened on
' load and closed while the form is closing; errors on close are ignored. Errors on load are only
' shown in a message box.
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO.StringReader
Imports gp.vellenix.Data
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Namespace gp
Public Class currentstock
    Inherits System.Windows.Forms.Form
    Dim objshelper As New SqlHelper
    Dim myds As New gpDataSet1
    Dim stocksummary As New CrystalReport5
    Dim strdname As String

    Dim pm As PageMargins

    Private Sub currentstock_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub currentstock_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Closing runs before FormClosed disposes the form, so the connection is released
            ' first. An exception, for example from an already-closed connection, is swallowed so
            ' closing can continue.
            objshelper.con.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub currentstock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.objshelper.con.Open()
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            ' Clearing first means a repeated load replaces the rows instead of adding the same
            ' rows again.
            Me.myds.Clear()
            da = New SqlDataAdapter("SELECT * from currentstock order by medicinename ASC ", Me.objshelper.con)
            da.Fill(Me.myds, "currentstock")
            ' This must follow Fill: the report reads the dataset as it is when assigned, and an
            ' empty dataset gives an empty report.
            Me.stocksummary.SetDataSource(Me.myds)
            Me.CrystalReportViewer1.ReportSource = stocksummary
            Me.CrystalReportViewer1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
End Namespace
