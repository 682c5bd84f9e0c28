Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' Lists the saved receipts, newest first. Edit loads the chosen receipt, its lines and amounts
''' into the open opdreceipt screen, whose Save then rewrites it; Delete (shown by opdreceipt's
''' delete button) removes every line of the receipt.
''' </summary>
Public Class FormEditReceipt
    ''' <summary>
    ''' Every query in this form goes through this one connection. The adapters in getdata open and
    ''' close it themselves when it is closed. Edit and Delete open it explicitly when it is closed
    ''' and leave it open afterwards.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Dim permissions As New PermissionCheck

    Private Sub FormEditReceipt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub FormEditReceipt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormEditReceipt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        getdata()
    End Sub

    ''' <summary>
    ''' Both filters are prefix matches: typing "Ra" sends "Ra%", and empty boxes send "%", which
    ''' lists every receipt. On an error the message is shown and the grid keeps its earlier rows.
    ''' </summary>
    Function getdata()
        Try
            Dim da As New SqlDataAdapter("select receiptno as ReceiptNo, VisitDate, Patientid as PatientID, PatientName, visitid as VisitNo, TotalAmount, paid as Paid, unpaid as Unpaid from patientreceipt where PatientName like @name and receiptno like @receiptno order by receiptno desc", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", txtname.Text.Trim & "%")
            da.SelectCommand.Parameters.AddWithValue("@receiptno", txtreceiptno.Text.Trim & "%")
            Dim ds As New DataSet
            da.Fill(ds)
            dgvreceipt.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' This one handler serves both boxes, so each keystroke in either box reruns the query with
    ''' both filters applied together.
    ''' </summary>
    Private Sub txtname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtname.TextChanged, txtreceiptno.TextChanged
        getdata()
    End Sub

    ''' <summary>
    ''' The open opdreceipt screen, or Nothing.
    ''' </summary>
    Function receiptform() As opdreceipt
        ' Returns the first opdreceipt in Application.OpenForms order, so when several are open
        ' the others are ignored.
        For Each f As Form In Application.OpenForms
            If TypeOf f Is opdreceipt Then Return CType(f, opdreceipt)
        Next
        Return Nothing
    End Function

    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try
            Dim frm As opdreceipt = receiptform()
            ' With no receipt screen open, Edit does nothing and shows no message, and this form
            ' stays open.
            If frm Is Nothing Then Exit Sub
            ' An empty grid has no CurrentRow, so this throws and the Catch shows the message.
            Dim receiptno As String = dgvreceipt.CurrentRow.Cells("ReceiptNo").Value.ToString
            Dim da As New SqlDataAdapter("select * from ReceiptDetails where receiptno=@receiptno order by ID", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@receiptno", receiptno)
            Dim ds As New DataSet
            da.Fill(ds)
            ' Patient, visit, doctor, amount and payment fields are read from the first detail
            ' line alone. A receipt with no lines throws here, before clear(), so the receipt
            ' screen is left untouched.
            Dim r As DataRow = ds.Tables(0).Rows(0)
            ' Lines are appended with Rows.Add, so the screen is cleared first; otherwise the
            ' earlier receipt's lines would stay in the grid.
            frm.clear()
            frm.TextBoxReceiptNo.Text = receiptno
            frm.txtpatientid.Text = r("Patientid").ToString
            ' The patient name comes from the list row, not from ReceiptDetails.
            frm.TextBoxName.Text = dgvreceipt.CurrentRow.Cells("PatientName").Value.ToString
            frm.TextBoxVisitNo.Text = r("visitid").ToString
            frm.TextBoxDate.Text = r("VisitDate").ToString
            Try
                ' If the stored text is not in dd-MM-yyyy form, the picker keeps whatever clear()
                ' left, while TextBoxDate still shows the raw text.
                frm.txtvisitdate.Value = Date.ParseExact(r("VisitDate").ToString, "dd-MM-yyyy", Globalization.CultureInfo.InvariantCulture)
            Catch ex As Exception
            End Try
            Dim doctor As New SqlCommand("select name from doctmast where id=@id", objsqlhelper.con)
            ' Val turns an empty or non-numeric doctorid into 0, so "" becomes 0 and "12" becomes
            ' 12.
            doctor.Parameters.AddWithValue("@id", Val(r("doctorid").ToString))
            If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
            ' When no doctor matches, ExecuteScalar returns Nothing, and & "" turns that into an
            ' empty text.
            frm.cmbdoctor.Text = doctor.ExecuteScalar() & ""
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ' Amounts pass through Val, so "150.00" becomes 150 and an empty amount becomes 0.
                frm.DataGridViewReceipt.Rows.Add(ds.Tables(0).Rows(i)("Description").ToString, Val(ds.Tables(0).Rows(i)("Amount").ToString))
            Next
            ' Val drops formatting: "250.50" shows as 250.5.
            frm.txtreceipttotalamt.Text = Val(r("grossamount").ToString)
            frm.TextBoxDiscountPercent.Text = Val(r("discountpercent").ToString)
            frm.TextBoxDiscount.Text = Val(r("discount").ToString)
            frm.TextBoxTotalAmount.Text = Val(r("TotalAmount").ToString)
            ' The payment type is set before paid, because choosing it copies the total into paid.
            frm.paymenttype.Text = r("type").ToString
            frm.txtpaid.Text = Val(r("paid").ToString)
            frm.txtunpaid.Text = Val(r("unpaid").ToString)
            frm.ComboBoxPaymentMode.Text = r("paymentmode").ToString
            frm.TextBoxPaymentRemarks.Text = r("remarks").ToString
            ' This form closes only after every field is copied. Any exception above leaves it
            ' open behind the message.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvreceipt_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvreceipt.CellDoubleClick
        ' Double-click edits only while Delete is hidden. When Delete is visible, double-click
        ' does nothing.
        If btndelete.Visible = False Then btnedit_Click(sender, e)
    End Sub

    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        Try
            Dim receiptno As String = dgvreceipt.CurrentRow.Cells("ReceiptNo").Value.ToString
            If MsgBox("Do you want to delete receipt no " & receiptno & "?", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
                ' Removes every detail line carrying this receipt number. getdata then re-reads
                ' the list so it reflects the delete.
                Dim cmd As New SqlCommand("delete from ReceiptDetails where receiptno=@receiptno", objsqlhelper.con)
                cmd.Parameters.AddWithValue("@receiptno", receiptno)
                cmd.ExecuteNonQuery()
                ' The receipt screen is emptied if it shows the deleted receipt.
                Dim frm As opdreceipt = receiptform()
                If frm IsNot Nothing AndAlso frm.TextBoxReceiptNo.Text = receiptno Then frm.clear()
                MsgBox("Deleted Successfully")
                getdata()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Me.Close()
    End Sub
End Class
End Namespace
