Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' The BMI measured at the visits between two dates, with its band (under 18.5 underweight, under
''' 25 normal, under 30 overweight, else obese).
''' Dates are kept as dd-MM-yyyy text, as the pickers give them.
''' </summary>
Public Class FormBMISummary
    Dim objsqlhelper As New vellenix.Data.SqlHelper

    Private Sub FormBMISummary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub FormBMISummary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    ''' <summary>
    ''' The grid is filled for the current month as soon as the form opens.
    ''' </summary>
    Private Sub FormBMISummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        date1.Value = New Date(Date.Today.Year, Date.Today.Month, 1)
        date2.Value = Date.Today
        summary()
    End Sub

    Sub summary()
        Try
            ' BMI > 0 skips visits where the BMI is zero or null. CASE takes the first band that
            ' matches, so 18.5 gives Normal, 24.9 gives Normal and 25 gives Overweight. Rows come
            ' in visit number order.
            Dim da As New SqlDataAdapter("select VisitDetails.VisitDate, VisitDetails.id as VisitNo, VisitDetails.Patientid, PatientMast.PatientName, PatientMast.Gender, VisitDetails.Height, VisitDetails.Weight, VisitDetails.BMI, case when VisitDetails.BMI < 18.5 then 'Underweight' when VisitDetails.BMI < 25 then 'Normal' when VisitDetails.BMI < 30 then 'Overweight' else 'Obese' end as Band from VisitDetails inner join PatientMast on VisitDetails.Patientid = PatientMast.ID where VisitDetails.BMI > 0 and CONVERT(datetime, VisitDetails.VisitDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order by VisitDetails.id", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
            da.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
            Dim ds As New DataSet
            da.Fill(ds)
            dgvsummary.DataSource = ds.Tables(0)
            ' This counts visits, not patients. A patient measured twice in the range adds 2.
            LabelTotal.Text = "Total : " & ds.Tables(0).Rows.Count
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
