Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' Total, paid and unpaid amounts of each patient's receipts between lbldate1 and lbldate2
''' (dd-MM-yyyy text). LabelFamilyID holds the patient id, or "All" for every patient.
''' </summary>
Public Class FormPatientAccountSummary
    Dim objshelper As New vellenix.Data.SqlHelper

    Private Sub FormPatientAccountSummary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub FormPatientAccountSummary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormPatientAccountSummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs once on Load, so lbldate1, lbldate2 and LabelFamilyID must be set before the form
        ' is shown.
        summary()
    End Sub

    Sub summary()
        Try
            Dim sql As String = "select Patientid, PatientName, SUM(TotalAmount) AS Totalamount, SUM(paid) AS Paid, SUM(unpaid) AS Unpaid from patientsummary where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105)"
            ' The patient clause and its parameter are added under the same test, which keeps the
            ' SQL and the parameters in step. Any text other than "All" is treated as a patient
            ' id.
            If LabelFamilyID.Text <> "All" Then
                sql = sql & " and patientid=@patientid"
            End If
            ' Rows are grouped by id and name together, so a patient whose name differs between
            ' rows appears once for each name.
            sql = sql & " GROUP BY Patientid, PatientName order by PatientName"
            Dim objda As New SqlDataAdapter(sql, objshelper.con)
            objda.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
            objda.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
            If LabelFamilyID.Text <> "All" Then
                objda.SelectCommand.Parameters.AddWithValue("@patientid", LabelFamilyID.Text)
            End If
            Dim objds As New DataSet
            objda.Fill(objds)
            Dim total, paid, unpaid As Double
            ' The grid is rebuilt on every call, so running summary again does not duplicate rows.
            dgvopdsummary.Rows.Clear()
            For i As Integer = 0 To objds.Tables(0).Rows.Count - 1
                dgvopdsummary.Rows.Add()
                ' Serial numbers count from 1, one for each patient row.
                dgvopdsummary.Rows(i).Cells("srno").Value = i + 1
                dgvopdsummary.Rows(i).Cells("patientid").Value = objds.Tables(0).Rows(i).Item("patientid")
                dgvopdsummary.Rows(i).Cells("patientname").Value = objds.Tables(0).Rows(i).Item("patientname")
                dgvopdsummary.Rows(i).Cells("totalamount").Value = objds.Tables(0).Rows(i).Item("totalamount")
                dgvopdsummary.Rows(i).Cells("paid").Value = objds.Tables(0).Rows(i).Item("paid")
                dgvopdsummary.Rows(i).Cells("unpaid").Value = objds.Tables(0).Rows(i).Item("unpaid")
                ' Val turns a NULL sum, which reads as "", into 0, so sums of 100 and NULL add up
                ' to 100. The grid cells still show the raw values.
                total = total + Val(objds.Tables(0).Rows(i).Item("totalamount").ToString)
                paid = paid + Val(objds.Tables(0).Rows(i).Item("paid").ToString)
                unpaid = unpaid + Val(objds.Tables(0).Rows(i).Item("unpaid").ToString)
            Next
            ' Rows.Add returns the new row's index, so the Total row always follows the patient
            ' rows. With no patients it is the only row, and it holds zeros.
            Dim ik As Integer = dgvopdsummary.Rows.Add()
            dgvopdsummary.Rows(ik).Cells("patientname").Value = "Total"
            dgvopdsummary.Rows(ik).Cells("totalamount").Value = total
            dgvopdsummary.Rows(ik).Cells("paid").Value = paid
            dgvopdsummary.Rows(ik).Cells("unpaid").Value = unpaid
            ' The label shows only the grand total, as a plain number such as 1250.5.
            lbltotal.Text = total
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
End Namespace
