Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' The account of one patient (txtpid): what is still unpaid of the receipts and earlier payments,
''' and a payment against it. A payment is a paidunpaid row with paid as received, unpaid as its
''' negative and fid as the patient's family, as the family account writes them, so the patient's and
''' the family's sums drop by the amount paid.
''' </summary>
Public Class Cashreceive
    Dim objshelper As New vellenix.Data.SqlHelper

    Private Sub Cashreceive_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Cashreceive_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Cashreceive_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The account is loaded when the form opens and again after each payment.
        loadaccount()
    End Sub

    Sub loadaccount()
        Try
            If objshelper.con.State = ConnectionState.Closed Then objshelper.con.Open()
            ' isnull makes a patient with no rows sum to 0 instead of NULL.
            Dim cmd As New SqlCommand("select isnull(sum(unpaid),0) from patientreceipt where patientid=@pid", objshelper.con)
            cmd.Parameters.AddWithValue("@pid", txtpid.Text)
            Dim unpaid As Double = Val(Convert.ToString(cmd.ExecuteScalar()))
            cmd = New SqlCommand("select isnull(sum(unpaid),0) from paidunpaid where pid=@pid", objshelper.con)
            cmd.Parameters.AddWithValue("@pid", txtpid.Text)
            ' Payments are stored with a negative unpaid, so adding both sums nets them: receipts
            ' with 500 unpaid and a payment of 200 (unpaid -200) give 300 due.
            unpaid = unpaid + Val(Convert.ToString(cmd.ExecuteScalar()))
            txtunpaidamt.Text = unpaid
            ' The paying amount starts at the whole amount due and can be lowered before saving.
            txtpayingamt.Text = unpaid
            ' The grid lists only paidunpaid rows, in id order; receipts count only in the total.
            Dim da As New SqlDataAdapter("select pdate as Date, paid as Paid, unpaid as Unpaid, remarks as Remarks from paidunpaid where pid=@pid order by id", objshelper.con)
            da.SelectCommand.Parameters.AddWithValue("@pid", txtpid.Text)
            Dim ds As New DataSet
            da.Fill(ds)
            DataGridView1.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtpayingamt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpayingamt.KeyPress
        ' Only digits and Backspace are accepted from the keyboard, so a typed amount is a whole
        ' number for CInt below.
        If Not Char.IsDigit(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            ' An empty or zero amount stops here, before CInt runs on it.
            If Val(txtpayingamt.Text) <= 0 Then
                MsgBox("Please enter amount", MsgBoxStyle.Information)
                Exit Sub
            End If
            If MsgBox("Do you want to receive payment?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If objshelper.con.State = ConnectionState.Closed Then objshelper.con.Open()
                ' fid is taken from the patient's familyid, so the family account's sums include
                ' this payment; when the lookup gives NULL, an empty string is stored.
                Dim cmd As New SqlCommand("insert into paidunpaid (paid,unpaid,pdate,pid,remarks,fid) values(@paid,@unpaid,@pdate,@pid,@remarks,isnull((select familyid from patientmast where id=@pid),''))", objshelper.con)
                cmd.Parameters.AddWithValue("@paid", CInt(txtpayingamt.Text))
                cmd.Parameters.AddWithValue("@unpaid", CInt(txtpayingamt.Text) * -1)
                ' The date is stored as dd-MM-yyyy text, the day-first form that style 105 reads.
                cmd.Parameters.AddWithValue("@pdate", pdate.Value.ToString("dd-MM-yyyy"))
                cmd.Parameters.AddWithValue("@pid", txtpid.Text)
                cmd.Parameters.AddWithValue("@remarks", txtremarks.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Payment received successfully", MsgBoxStyle.Information)
                txtremarks.Text = ""
                ' Reloads so the amount due, the paying amount and the history show the new row.
                loadaccount()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The cash receipt of the patient's latest payment.
    ''' </summary>
    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        Try
            ' Cash_Print gets whichrpt and pid before Show and opens as an MDI child that fills
            ' the main window.
            Dim cash As New Cash_Print
            cash.MdiParent = MDIMain
            cash.Dock = DockStyle.Fill
            cash.whichrpt = "cash"
            cash.pid = txtpid.Text
            cash.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
End Namespace
