Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' The medicines prescribed at the visits of one day (today when it opens), patient by patient.
''' </summary>
Public Class FormTodayPrescription
    Dim objsqlhelper As New vellenix.Data.SqlHelper

    Private Sub FormTodayPrescription_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The form disposes itself once closed, so each opening needs a new instance.
        Me.Dispose()
    End Sub

    Private Sub FormTodayPrescription_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormTodayPrescription_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The picker is set before the first load so that the opening query uses today's date.
        dtpdate.Value = Date.Today
        loaddata()
    End Sub

    Sub loaddata()
        Try
            ' Visit dates are stored as dd-MM-yyyy text.
            Dim da As New SqlDataAdapter("select VisitDetails.id as VisitNo, VisitDetails.visittime as Time, PatientMast.ID as PatientID, PatientMast.PatientName, PrescriptionDetails.Type, PrescriptionDetails.MedicineName, PrescriptionDetails.Dosage, PrescriptionDetails.Duration, PrescriptionDetails.Total, PrescriptionDetails.DosageRemarks, PrescriptionDetails.IE, VisitDetails.doctor as Doctor from PrescriptionDetails inner join VisitDetails on PrescriptionDetails.Visitid = VisitDetails.id inner join PatientMast on VisitDetails.Patientid = PatientMast.ID where VisitDetails.VisitDate=@visitdate order by VisitDetails.id, PrescriptionDetails.id", objsqlhelper.con)
            ' Day and month are zero-padded, so the fifth day of the third month is sent as 05-03
            ' followed by the four-digit year. The stored text is matched exactly, not by prefix.
            da.SelectCommand.Parameters.AddWithValue("@visitdate", dtpdate.Value.ToString("dd-MM-yyyy"))
            Dim ds As New DataSet
            da.Fill(ds)
            ' Rows are ordered by visit and then by prescription line, so each visit's medicines
            ' appear together.
            DataGridView1.DataSource = ds.Tables(0)
            ' The total counts prescription lines, not patients: one visit with three medicines
            ' adds 3.
            LabelTotal.Text = "Total : " & ds.Tables(0).Rows.Count
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        ' Show reruns the query for whatever date the picker holds.
        loaddata()
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
End Namespace
