Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' Lists the purchase invoices (purchasebill), newest first. With hi "payment", Select puts the
''' chosen invoice into the open purchase payment screen, which then records a payment against it.
''' </summary>
Public Class FormEditPurchaseInvoice
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' The opener sets this. Only "payment" makes Select copy the invoice into another screen. Any
    ''' other value makes Select just close this list.
    ''' </summary>
    Public hi As String

    Private Sub FormEditPurchaseInvoice_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub FormEditPurchaseInvoice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub FormEditPurchaseInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        getdata()
    End Sub

    Function getdata()
        Try
            ' Both filters are prefix matches, because "%" is appended to the trimmed text. With
            ' both boxes empty, every row with a non-null supplier and invoice number is listed. A
            ' % or _ typed by the user acts as a wildcard.
            Dim da As New SqlDataAdapter("select id as PurchaseID, supplier as Supplier, invoiceno as InvoiceNo, invoicedate as InvoiceDate, totalitems as Items, totalamount as TotalAmount from purchasebill where supplier like @supplier and invoiceno like @invoiceno order by id desc", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@supplier", txtsupplier.Text.Trim & "%")
            da.SelectCommand.Parameters.AddWithValue("@invoiceno", txtinvoice.Text.Trim & "%")
            Dim ds As New DataSet
            da.Fill(ds)
            dgvinvoice.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' This one handler serves both boxes, so every keystroke in either box reruns the query.
    ''' </summary>
    Private Sub txtsupplier_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsupplier.TextChanged, txtinvoice.TextChanged
        getdata()
    End Sub

    ''' <summary>
    ''' The open purchase payment screen, or Nothing.
    ''' </summary>
    Public Shared Function paymentform() As FormPurchasePayment
        ' If more than one payment screen is open, the first one in Application.OpenForms is used.
        For Each f As Form In Application.OpenForms
            If TypeOf f Is FormPurchasePayment Then Return CType(f, FormPurchasePayment)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Fills the invoice part of the purchase payment screen from purchasebill row purchaseid.
    ''' </summary>
    Public Shared Sub fillinvoice(ByVal frm As FormPurchasePayment, ByVal purchaseid As String)
        ' This method is Shared, so it cannot use the instance helper and creates its own.
        Dim helper As New vellenix.Data.SqlHelper
        Dim da As New SqlDataAdapter("select * from purchasebill where id=@id", helper.con)
        da.SelectCommand.Parameters.AddWithValue("@id", purchaseid)
        Dim ds As New DataSet
        da.Fill(ds)
        ' If no purchasebill row has this id, Rows(0) throws. The caller's Catch then shows the
        ' message.
        Dim r As DataRow = ds.Tables(0).Rows(0)
        ' Every value is copied as text, and a null column becomes an empty string.
        frm.LabelPurchaseID.Text = r("id").ToString
        frm.LabelSupplierID.Text = r("supplierid").ToString
        frm.TextBoxSupplierName.Text = r("supplier").ToString
        frm.TextBoxPurchaseInvoiceNo.Text = r("invoiceno").ToString
        frm.TextBoxInvoiceDate.Text = r("invoicedate").ToString
        frm.TextBoxTotalItems.Text = r("totalitems").ToString
        frm.TextBoxPersonName.Text = r("supplierperson").ToString
        frm.TextBoxGrossAmount.Text = r("grossamount").ToString
        frm.TextBoxSGST.Text = r("sgst").ToString
        frm.TextBoxCGST.Text = r("cgst").ToString
        frm.TextBoxIGST.Text = r("igst").ToString
        frm.TextBoxTotalNetAmount.Text = r("totalamount").ToString
        frm.TextBoxRemarks.Text = r("remarks").ToString
    End Sub

    Private Sub btnselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselect.Click
        Try
            If hi = "payment" Then
                Dim frm As FormPurchasePayment = paymentform()
                If frm IsNot Nothing Then
                    ' If the grid has no current row, this throws. The message is shown and this
                    ' list stays open, because Close is skipped.
                    fillinvoice(frm, dgvinvoice.CurrentRow.Cells("PurchaseID").Value.ToString)
                End If
            End If
            ' This runs even when no payment screen was found, so nothing is filled in that case.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvinvoice_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvinvoice.CellDoubleClick
        ' Select uses the grid's current row, not the clicked cell's row index.
        btnselect_Click(sender, e)
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Me.Close()
    End Sub
End Class
End Namespace
