Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' Lists the payments made against purchase invoices, newest first; Edit loads the chosen payment
''' and its invoice into the open purchase payment screen, whose Save then updates it.
''' </summary>
Public Class FormEditPurchasePayment
    Dim objsqlhelper As New vellenix.Data.SqlHelper

    Private Sub FormEditPurchasePayment_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub FormEditPurchasePayment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub FormEditPurchasePayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        getdata()
    End Sub

    Function getdata()
        Try
            ' The left outer join keeps payments whose invoice no longer exists. ISNULL turns
            ' their missing supplier into an empty string, so they still match an empty filter and
            ' show blank Supplier and InvoiceNo.
            Dim da As New SqlDataAdapter("select purchasepayment.paymentno as PaymentNo, purchasepayment.paiddate as PaidDate, purchasebill.supplier as Supplier, purchasebill.invoiceno as InvoiceNo, purchasepayment.paidamount as PaidAmount, purchasepayment.paymenttype as PaymentMode, purchasepayment.receivedby as ReceivedBy from purchasepayment left outer join purchasebill on purchasepayment.purchaseid = purchasebill.id where isnull(purchasebill.supplier,'') like @supplier order by purchasepayment.paymentno desc", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@supplier", txtsupplier.Text.Trim & "%")
            Dim ds As New DataSet
            da.Fill(ds)
            dgvpayment.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    Private Sub txtsupplier_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsupplier.TextChanged
        getdata()
    End Sub

    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try
            ' This reuses the invoice list's lookup. If no payment screen is open, the method
            ' returns at once and this list stays open.
            Dim frm As FormPurchasePayment = FormEditPurchaseInvoice.paymentform()
            If frm Is Nothing Then Exit Sub
            Dim da As New SqlDataAdapter("select * from purchasepayment where paymentno=@paymentno", objsqlhelper.con)
            ' An empty grid has no current row, so this throws. The Catch shows the message.
            da.SelectCommand.Parameters.AddWithValue("@paymentno", dgvpayment.CurrentRow.Cells("PaymentNo").Value)
            Dim ds As New DataSet
            da.Fill(ds)
            ' Rows(0) throws if the payment was removed after the list was loaded.
            Dim r As DataRow = ds.Tables(0).Rows(0)
            ' The screen's timer keeps proposing the next payment number; it is stopped so the
            ' loaded number stays and Save updates that payment.
            frm.Timer1.Enabled = False
            ' This runs its own query. If the invoice row is gone, it throws after the timer has
            ' already stopped but before any payment field is filled, and this list stays open.
            FormEditPurchaseInvoice.fillinvoice(frm, r("purchaseid").ToString)
            ' The payment fields are filled only after the invoice fields, so a failed invoice
            ' lookup leaves them unchanged.
            frm.TextBoxPaymentNo.Text = r("paymentno").ToString
            frm.TextBoxPaymentAmount.Text = r("paidamount").ToString
            frm.PaymentDate.Text = r("paiddate").ToString
            frm.TextBoxPaymentNotes.Text = r("paidnotes").ToString
            frm.ComboBoxPaymentMode.Text = r("paymenttype").ToString
            frm.TextBoxReceivedBy.Text = r("receivedby").ToString
            ' Closing happens only after every field has been copied successfully.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvpayment_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvpayment.CellDoubleClick
        ' Double-clicking a row does the same as Edit, using the grid's current row.
        btnedit_Click(sender, e)
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Me.Close()
    End Sub
End Class
End Namespace
