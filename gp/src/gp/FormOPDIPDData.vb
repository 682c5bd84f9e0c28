Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' OPD and IPD data: per day between two dates, the OPD visits and how many of them were admitted
''' (an inpatient row for the visit with an admission date; every OPD save writes an inpatient row,
''' with no date for a plain visit, as the in-patient summaries read it).
''' Dates are kept as dd-MM-yyyy text, as the pickers give them.
''' </summary>
Public Class FormOPDIPDData
    Dim objsqlhelper As New vellenix.Data.SqlHelper

    Private Sub FormOPDIPDData_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub FormOPDIPDData_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub FormOPDIPDData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        date1.Value = New Date(Date.Today.Year, Date.Today.Month, 1)
        date2.Value = Date.Today
        summary()
    End Sub

    Sub summary()
        Try
            Dim da As New SqlDataAdapter("select VisitDate as Date, count(*) as OPD, sum(case when id in (select visitid from inpatient where DOA <> '') then 1 else 0 end) as IPD from VisitDetails where CONVERT(datetime, VisitDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) group by VisitDate order by CONVERT(datetime, VisitDate,105)", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
            da.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
            Dim ds As New DataSet
            da.Fill(ds)
            dgvsummary.DataSource = ds.Tables(0)
            Dim t As Double = 0
            For Each r As DataRow In ds.Tables(0).Rows
                t = t + Val(r("OPD").ToString)
            Next
            LabelTotal.Text = "Total OPD : " & t
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        summary()
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
End Namespace
