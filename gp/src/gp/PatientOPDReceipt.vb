Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' A receipt written by hand for one patient (the OPD screen's patient, or one chosen with Select
''' Patient): the single tempreceipt row is filled and frmprint shows it as the custom receipt.
''' </summary>
Public Class PatientOPDReceipt
    ''' <summary>
    ''' btnprint opens this helper's connection only when it is closed, and the connection is not
    ''' closed here after the update.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper

    Private Sub PatientOPDReceipt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub PatientOPDReceipt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub PatientOPDReceipt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If the form is not owned by OPD, the patient labels stay unset until Select Patient
            ' fills them, and printing is refused until a name is present.
            If TypeOf Me.Owner Is OPD Then
                LabelPatientID.Text = CType(Me.Owner, OPD).txtpatientid.Text
                LabelPatientName.Text = CType(Me.Owner, OPD).txtpatientname.Text
            End If
            cmbpayment.Text = "Cash"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselect.Click
        Try
            ' Mode 2 of the old patient list writes the chosen patient into this form.
            frmoldpatient.Label6.Text = "2"
            frmoldpatient.btndelete.Visible = False
            frmoldpatient.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        Try
            ' Val turns the amount into a number, so "12abc" is saved as 12 and "abc" as 0. Only
            ' an empty box is refused.
            If LabelPatientName.Text = "" Or txtamount.Text = "" Then
                MsgBox("Please select patient and enter amount")
                Exit Sub
            End If
            If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
            ' Nothing is inserted, so a tempreceipt row with id 1 must already exist. Without it
            ' the update changes no rows and still goes on to open frmprint.
            Dim cmd As New SqlCommand("update tempreceipt set patientname=@patientname, fromdate=@fromdate, todate=@todate, amount=@amount, diagnosis=@diagnosis, payment=@payment where id=1", objsqlhelper.con)
            cmd.Parameters.AddWithValue("@patientname", LabelPatientName.Text)
            ' The dates are sent as the pickers' display text, so their stored form follows each
            ' picker's format setting.
            cmd.Parameters.AddWithValue("@fromdate", dtpfrom.Text)
            cmd.Parameters.AddWithValue("@todate", dtpto.Text)
            cmd.Parameters.AddWithValue("@amount", Val(txtamount.Text))
            cmd.Parameters.AddWithValue("@diagnosis", txtdiagnosis.Text)
            cmd.Parameters.AddWithValue("@payment", cmbpayment.Text)
            cmd.ExecuteNonQuery()
            Dim frm As New frmprint
            frm.MdiParent = MDIMain
            frm.Dock = DockStyle.Fill
            frm.reporttext.Text = "customreceipt"
            ' Closing runs FormClosed, which disposes this form. The receipt form is held in frm,
            ' so it is still shown afterwards.
            Me.Close()
            frm.Show()
        Catch ex As Exception
            ' On a database error the message is shown and the form stays open with its inputs
            ' kept.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
End Namespace
