' Shows a Crystal report of medicine purchases totalled per medicine name and type between two
' picked dates. Loading the form opens the shared connection, which stays open until the form
' closes. The button first writes the chosen range into the tempdate row through adddate1, then
' fills the dataset from both tables and binds it to the viewer.
Imports gp.vellenix.Data
Imports System
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.IO
Imports WinMessage
Imports CrystalDecisions


Namespace gp
Public Class purchasemedicinesummary


    Dim objshelper As New SqlHelper
    Dim med_pur_summary As New CrystalReport6
    Dim myds As New gpDataSet1
    Dim strdname As String
    Dim pm As New CrystalDecisions.Shared.PageMargins
    Dim date1 As String
    Dim date2 As String

    Private Sub btnmed_pur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmed_pur.Click
        Try
            Dim mydadap As New SqlDataAdapter
            ' Stores the range before tempdate is read below, so the report shows the dates just
            ' picked.
            adddate1(DateTimePicker1.Value.ToString("dd-MM-yyyy"), DateTimePicker2.Value.ToString("dd-MM-yyyy"))
            date1 = DateTimePicker1.Value.ToString("dd-MM-yyyy")
            date2 = DateTimePicker2.Value.ToString("dd-MM-yyyy")
            ' Empties both tables so repeated clicks replace rows rather than append them.
            myds.Clear()
            ' The dates are dd-MM-yyyy strings, and style 105 reads that day-month-year form on
            ' both sides, so BETWEEN compares real datetimes with both ends included.
            mydadap = New SqlDataAdapter("SELECT distinct medicinename, type, sum(Expr1) as Expr1 from medicinepurchasesummary where CONVERT(datetime, purchasedate ,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) GROUP BY medicinename, type", objshelper.con)
            mydadap.SelectCommand.Parameters.AddWithValue("@date1", date1)
            mydadap.SelectCommand.Parameters.AddWithValue("@date2", date2)
            mydadap.Fill(myds, "medicinepurchasesummary")
            mydadap = New SqlDataAdapter("select * from tempdate", objshelper.con)
            mydadap.Fill(myds, "tempdate")
            med_pur_summary.SetDataSource(myds)
            CrystalReportViewer1.ReportSource = med_pur_summary
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub purchasemedicinesummary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()

    End Sub

    Private Sub purchasemedicinesummary_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        objshelper.con.Close()
    End Sub

    Private Sub purchasemedicinesummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Any read failure is ignored, which leaves strdname as Nothing.
            strdname = File.ReadAllText(Application.StartupPath + "\ddnm.dg")

        Catch ex As Exception

        End Try
        ' Stays open while the form is open, because adddate1 runs its command directly and needs
        ' an open connection.
        objshelper.con.Open()
    End Sub
    Public Function adddate1(ByVal d1 As String, ByVal d2 As String)
        Dim myaddcommand As New SqlCommand
        Dim str As String
        str = "update tempdate set " & _
                "date1=@d1," & _
                "date2=@d2" & _
                " where id=1"
        myaddcommand = New SqlCommand(str, objshelper.con)
        myaddcommand.Parameters.AddWithValue("@d1", d1)
        myaddcommand.Parameters.AddWithValue("@d2", d2)
        ' Only the row with id 1 is changed. If that row is missing, nothing is updated.
        myaddcommand.ExecuteNonQuery()
    End Function

End Class
End Namespace
