' Builds a patient receipt from charge lines, totals it with a discount and a paid/unpaid split,
' stores it in ReceiptDetails, and opens edit and print forms for it. Charge descriptions and
' default prices come from chargesmast. The description combo and amount box feed
' DataGridViewReceipt. Each add, remove, refresh or discount edit recomputes gross
' (txtreceipttotalamt), net (TextBoxTotalAmount) and paid from that grid. btnsave_Click checks the
' save permission, then inserts or replaces rows depending on whether the receipt number already
' exists. Several handlers branch on the language column of setting row 6, and many swallow
' exceptions without any message.
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Namespace gp
''' <summary>
''' The form keeps almost no state in fields. Its text boxes act as the working variables for
''' totals, so every calculation reads and writes Text and relies on VB's implicit conversion
''' between strings and numbers.
''' </summary>
Public Class opdreceipt
    ''' <summary>
    ''' Supplies the con connection used by every adapter and command here. An adapter's Fill opens
    ''' a closed connection and closes it again. A bare ExecuteNonQuery needs con already open,
    ''' which the save and update paths make sure of before running their commands.
    ''' </summary>
    Dim objsqlhelper As New gp.vellenix.Data.SqlHelper
    Public permissions As New PermissionCheck
    ''' <summary>
    ''' A single instance created with the form. Loadreceiptcomboset adds it to dgvreceipt as the
    ''' first column and fills its Items with chargesmast descriptions.
    ''' </summary>
    Public NewColumn As New DataGridViewComboBoxColumn
    ''' <summary>
    ''' Holds the command text built by the save and update methods. It is reassigned before each
    ''' use, so nothing carries over between calls.
    ''' </summary>
    Dim sql As String = String.Empty

    ''' <summary>
    ''' Resets the form to an empty receipt: identity fields to empty text, money fields to 0, and
    ''' both grids to no rows. It declares no return type and callers use it as a statement.
    ''' </summary>
    Public Function clear()
        Try
            TextBoxDate.Text = ""
            TextBoxName.Text = ""
            TextBoxReceiptNo.Text = ""
            TextBoxVisitNo.Text = ""
            txtpatientid.Text = ""
            paymenttype.Text = ""

            ' Numeric boxes get 0 rather than empty text, because CHECKREC and txtpaid_TextChanged
            ' apply CInt to them and CInt throws on an empty string.
            txtreceipttotalamt.Text = 0
            txtpaid.Text = 0
            txtunpaid.Text = 0

            TextBoxTotalAmount.Text = 0
            TextBoxDiscountPercent.Text = 0
            TextBoxDiscount.Text = 0
            TextBoxPaymentRemarks.Text = ""
            ComboBoxPaymentMode.Text = ""

            ' If clearing dgvreceipt throws, the swallowed exception also skips every reset after
            ' this line.
            dgvreceipt.Rows.Clear()

            DataGridViewReceipt.Rows.Clear()
            ComboBoxReceiptDescription.Text = ""
            TextBoxReceiptAmount.Text = ""

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Disposing the form on close releases its controls, so nothing typed for this receipt
    ''' survives into a later opening.
    ''' </summary>
    Private Sub opdreceipt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' The form's KeyDown only sees keys pressed in child controls when the form's KeyPreview is
    ''' on, so Escape may only close it from focus on the form itself.
    ''' </summary>
    Private Sub opdreceipt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Order matters here. clear puts 0 into the numeric boxes first, then the year and doctor
    ''' lookups run, then paymenttype index 0 fires its SelectedIndexChanged handler against those
    ''' zeroed totals. Last, the description combo is refilled from chargesmast in ascending order.
    ''' Any exception stops the remaining steps silently. For example, an empty paymenttype list
    ''' makes SelectedIndex = 0 throw, and the charge list then stays empty.
    ''' </summary>
    Private Sub opdreceipt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            clear()
            fillyear()
            filldoctor()
            paymenttype.SelectedIndex = 0
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlClient.SqlDataAdapter("Select description from chargesmast order by description asc", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            ComboBoxReceiptDescription.Items.Clear()

            Dim i As Integer
            ' Each description is added as stored, so a repeated description in chargesmast shows
            ' up twice in the combo.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ComboBoxReceiptDescription.Items.Add(ds.Tables(0).Rows(i)("description"))
            Next
            da.Dispose()
            ds.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies YearFrom and YearTo from FinancianYearMast row id 1 into the two labels.
    ''' </summary>
    Public Sub fillyear()
        Try
            Dim da1 As New SqlClient.SqlDataAdapter
            Dim ds1 As New DataSet
            da1 = New SqlClient.SqlDataAdapter("select * from FinancianYearMast where id=1", objsqlhelper.con)
            ds1.Clear()
            da1.Fill(ds1)
            ' When row id 1 is missing, Rows(0) throws, the exception is swallowed, and both
            ' labels keep whatever text they had.
            lblfyfrom.Text = ds1.Tables(0).Rows(0)("YearFrom").ToString
            lblfyto.Text = ds1.Tables(0).Rows(0)("YearTo").ToString
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads doctors according to the defaultdata row for the logged-in user. "All" lists every
    ''' doctor. Any other value empties the list and puts that one name in the combo. A user without
    ''' a row gets every doctor, as with "All".
    ''' </summary>
    Public Sub filldoctor()
        ' Unlike most handlers in this form, errors here are shown to the user. The user name is
        ' read from MDIMain's lbluname label at the moment of the call.
        Try
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlClient.SqlDataAdapter("select * from defaultdata where username=@username", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            ds.Clear()
            da.Fill(ds)
            Dim i As Integer

            If ds.Tables(0).Rows.Count = 0 OrElse ds.Tables(0).Rows(0).Item("defaultdr").ToString = "All" Then

                Dim da1 As New SqlClient.SqlDataAdapter
                Dim ds1 As New DataSet
                da1 = New SqlClient.SqlDataAdapter("Select name from doctmast", objsqlhelper.con)
                da1.Fill(ds1)
                cmbdoctor.Items.Clear()

                For i = 0 To ds1.Tables(0).Rows.Count - 1
                    cmbdoctor.Items.Add(ds1.Tables(0).Rows(i)("name"))
                Next

            Else
                cmbdoctor.Items.Clear()
                ' In the single-doctor case the combo has no items, but its Text holds the name.
                ' The save and update paths look up doctmast.id by this Text, so it must match a
                ' doctmast name exactly.
                cmbdoctor.Text = ds.Tables(0).Rows(0).Item("defaultdr").ToString

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Chooses the patient-search dialog by setting row 6's language value. "AFTER" opens
    ''' Frmserarchpatient with hi set to "account". "BEFORE" opens frmoldpatient with its delete
    ''' button hidden. Any other value does nothing, and a missing row throws and is swallowed.
    ''' Nothing here reads a result from either dialog. The Focus call runs only after the modal
    ''' dialog has closed.
    ''' </summary>
    Private Sub btnnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnew.Click
        Try
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlClient.SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            If ds.Tables(0).Rows(0)("language") = "AFTER" Then
                Frmserarchpatient.hi = "account"
                Frmserarchpatient.ShowDialog()
                Frmserarchpatient.txtpatientid.Focus()
            ElseIf ds.Tables(0).Rows(0)("language") = "BEFORE" Then
                frmoldpatient.Label6.Text = "3"
                frmoldpatient.btndelete.Visible = False
                frmoldpatient.ShowDialog()
            End If
            da.Dispose()
            ds.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' CellLeave, CellValidating and CellValueChanged all run CHECKREC, so one edit can recompute
    ''' the same row several times. Each run works on CurrentRow, and any exception, including one
    ''' from the charge lookup, just skips that refresh.
    ''' </summary>
    Private Sub dgvreceipt_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvreceipt.CellLeave
        Try
            CHECKREC()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dgvreceipt_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvreceipt.CellValidating
        Try
            CHECKREC()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dgvreceipt_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvreceipt.CellValueChanged
        Try
            CHECKREC()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns the chargesmast price for a description as text, or an empty string when no row
    ''' matches. If several rows match, the first one returned wins. It has no Try, so database
    ''' errors reach the caller.
    ''' </summary>
    Private Function GetChargeAmount(ByVal description As Object) As String
        Dim da As New SqlClient.SqlDataAdapter("select amount from chargesmast where description=@description", objsqlhelper.con)
        da.SelectCommand.Parameters.AddWithValue("@description", Convert.ToString(description))
        Dim ds As New DataSet
        da.Fill(ds)
        da.Dispose()
        If ds.Tables(0).Rows.Count > 0 Then
            Return Convert.ToString(ds.Tables(0).Rows(0)("amount"))
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Keeps the current dgvreceipt row in step with the price list and then refreshes the totals.
    ''' An empty amount is filled with the catalogue price. checkchange remembers the description
    ''' whose price was overridden by hand; if the description no longer matches it, the catalogue
    ''' price is reloaded. Example: X costs 200 and the user types 150, so checkchange becomes X.
    ''' Choosing Y afterwards sees X ≠ Y and loads Y's price.
    ''' </summary>
    Function CHECKREC()
        If dgvreceipt.CurrentRow.Cells("amount").Value = "" Then

            dgvreceipt.CurrentRow.Cells("amount").Value = GetChargeAmount(dgvreceipt.CurrentRow.Cells("description").Value)
        End If
        If Not dgvreceipt.CurrentRow.Cells("checkchange").Value = "" Then
            If Not dgvreceipt.CurrentRow.Cells("checkchange").Value = dgvreceipt.CurrentRow.Cells("description").Value Then

                dgvreceipt.CurrentRow.Cells("amount").Value = GetChargeAmount(dgvreceipt.CurrentRow.Cells("description").Value)
            End If
        End If
        ' Sets checkchange to the description when the amount differs from the catalogue price,
        ' and clears it when the two agree. That cleared state is what lets later description
        ' changes keep their typed amount untouched.
        If Not dgvreceipt.CurrentRow.Cells("amount").Value = GetChargeAmount(dgvreceipt.CurrentRow.Cells("description").Value) Then
            dgvreceipt.CurrentRow.Cells("checkchange").Value = dgvreceipt.CurrentRow.Cells("description").Value
        Else
            dgvreceipt.CurrentRow.Cells("checkchange").Value = ""
        End If
        ' A row that has a description but no id gets id "0"; a row that already has an id keeps
        ' it.
        If dgvreceipt.CurrentRow.Cells("id").Value = "" Then
            If Not dgvreceipt.CurrentRow.Cells("description").Value = "" Then
                dgvreceipt.CurrentRow.Cells("id").Value = "0"
            End If
        End If

        ' The loop stops at Rows.Count - 2, which leaves out the last row, the grid's empty
        ' new-row line when adding rows is allowed. Example: rows of 100 and 50 plus the new row
        ' give gross 150, and a discount of 20 gives net 130. CInt rounds to even, so 98.5 counts
        ' as 98.
        Dim grossamt As Integer = 0
        Dim i As Integer
        For i = 0 To dgvreceipt.Rows.Count - 2
            grossamt = CInt(dgvreceipt.Rows(i).Cells("amount").Value) + grossamt
        Next
        txtreceipttotalamt.Text = grossamt
        TextBoxTotalAmount.Text = CInt(txtreceipttotalamt.Text) - CInt(TextBoxDiscount.Text)
    End Function

    ''' <summary>
    ''' On the first call it builds dgvreceipt's four columns: the shared description combo, a
    ''' visible amount column, a hidden id column and a hidden checkchange column. Once four columns
    ''' exist, later calls remove rows instead. Before each removal it checks whether exactly two
    ''' rows remain; if so it zeroes their amount cells and returns. isclear raises the minimum row
    ''' count from 0 to 1 and blanks the first row's amount.
    ''' </summary>
    Public Sub Loadreceiptcomboset(Optional ByVal isclear As Boolean = False, Optional ByVal upd As Boolean = False)
        Dim ds1 As DataSet = Nothing
        Dim Selected As Integer
        If isclear = False Then
            Selected = 0
        Else
            Selected = 1
        End If
        Try
            dgvreceipt.EditMode = DataGridViewEditMode.EditOnEnter


            Dim col1 As New DataGridViewTextBoxColumn
            Dim coltotal As New DataGridViewTextBoxColumn
            Dim colcheck As New DataGridViewTextBoxColumn
            ' Four is the number of columns this method creates itself, so this count is the test
            ' for "already built".
            If dgvreceipt.Columns.Count <> 4 Then
                ' Rows.Count is never negative, so with isclear False (Selected 0) this always
                ' passes. With isclear True it requires at least one row, which the Rows(0) access
                ' below depends on.
                If dgvreceipt.Rows.Count >= Selected Then
                    Dim Sqlstatement As String
                    Sqlstatement = "SELECT id,description,amount from chargesmast order by description asc"
                    ' With DataSource cleared, the DataPropertyName values set below bind nothing.
                    ' Cells are filled by the user and by CHECKREC.
                    dgvreceipt.DataSource = Nothing
                    ds1 = objsqlhelper.funselectstatement(Sqlstatement, "table1")
                    dgvreceipt.Columns.Add(NewColumn)

                    With col1
                        .DataPropertyName = "Amount"
                        .HeaderText = "Amount"
                        .Name = "amount"
                        .Width = 100
                    End With
                    dgvreceipt.Columns.Add(col1)

                    With coltotal
                        .HeaderText = "id"
                        .DataPropertyName = "Amount"
                        .Name = "id"
                        .Visible = False
                    End With
                    dgvreceipt.Columns.Add(coltotal)
                    coltotal.ReadOnly = False

                    With colcheck
                        .HeaderText = "changed"
                        .DataPropertyName = "checkchange"
                        .Name = "checkchange"
                    End With
                    dgvreceipt.Columns.Add(colcheck)
                    colcheck.Visible = False


                    With NewColumn
                        .DataPropertyName = "Description"
                        .HeaderText = "Description"
                        .Name = "Description"
                        .DropDownWidth = 160
                        .Width = 160
                        .MaxDropDownItems = 5
                        .FlatStyle = FlatStyle.Flat
                        If ds1 IsNot Nothing Then
                            For i As Integer = 0 To ds1.Tables(0).Rows.Count - 1
                                ' Index 1 is the description, because the query selects id,
                                ' description and amount in that order.
                                .Items.Add(ds1.Tables(0).Rows(i)(1).ToString)
                            Next
                        End If
                    End With
                    If (isclear) Then
                        ' Cell index 1 is the amount column, since NewColumn was added first at
                        ' index 0.
                        dgvreceipt.Rows(0).Cells(1).Value = ""
                    End If
                End If
            Else

                For i As Integer = 0 To dgvreceipt.Rows.Count - 1
                    If (dgvreceipt.Rows.Count = 2) Then
                        dgvreceipt.Rows(0).Cells(1).Value = 0
                        dgvreceipt.Rows(1).Cells(1).Value = 0
                        dgvreceipt.Refresh()
                        Exit Sub
                    End If
                    dgvreceipt.Rows.RemoveAt(i)
                Next
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads the current row's id before RemoveAt, because after removal CurrentRow refers to a
    ''' different row. It then deletes the ReceiptDetails record with that id. The command needs con
    ''' to be open already; if it is closed, the exception is swallowed after the grid row is
    ''' already gone.
    ''' </summary>
    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim rowid As Object = dgvreceipt.CurrentRow.Cells("id").Value
            dgvreceipt.Rows.RemoveAt(dgvreceipt.CurrentRow.Index)
            Dim cmd As New SqlCommand
            Dim sq As String = "delete from ReceiptDetails where id=@id"
            cmd = New SqlCommand(sq, objsqlhelper.con)
            cmd.Parameters.AddWithValue("@id", rowid)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Only digits and Backspace get through, so a typed paid amount is a non-negative whole
    ''' number. Pasted text and values set in code are not filtered.
    ''' </summary>
    Private Sub txtpaid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpaid.KeyPress
        Try
            If Not Char.IsDigit(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
                e.Handled = True
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Recomputes unpaid as net total minus paid on every change. Example: total 500 and paid 200
    ''' give unpaid 300. Paid 600 gives -100, so unpaid and paid are both set to 0. Setting paid to
    ''' 0 raises this handler again, which leaves unpaid equal to the total, 500, before the message
    ''' appears. Empty or non-numeric text makes CInt throw, and unpaid keeps its old value.
    ''' </summary>
    Private Sub txtpaid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpaid.TextChanged
        Try
            txtunpaid.Text = CInt(TextBoxTotalAmount.Text) - CInt(txtpaid.Text)
            If txtunpaid.Text < 0 Then
                txtunpaid.Text = 0
                txtpaid.Text = 0
                MsgBox("Paid value must be less then total amount")
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' "Fullpayment" locks txtpaid and copies the net into it with nothing unpaid; any other choice
    ''' unlocks it. "Partpayment" also starts with paid equal to the full net and unpaid 0. Lowering
    ''' paid then turns into an unpaid amount through txtpaid_TextChanged. Each copy into txtpaid
    ''' triggers that recalculation before unpaid is set explicitly.
    ''' </summary>
    Private Sub paymenttype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles paymenttype.SelectedIndexChanged
        Try

            If paymenttype.Text = "Fullpayment" Then
                txtpaid.ReadOnly = True
                txtpaid.Text = TextBoxTotalAmount.Text
                txtunpaid.Text = 0
            Else
                txtpaid.ReadOnly = False
            End If

            If paymenttype.Text = "Partpayment" Then
                txtpaid.Text = TextBoxTotalAmount.Text
                txtunpaid.Text = 0
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Inserts the receipt as a new one. It only acts when TextBoxReceiptNo is not empty, and then
    ''' replaces that number with the next free one. Each DataGridViewReceipt line becomes its own
    ''' ReceiptDetails row, repeating the header values: patient, visit, doctor, totals, paid,
    ''' unpaid, discount, mode, remarks and user. The inserts run one by one, so a failure partway
    ''' through leaves the earlier rows stored and returns False.
    ''' </summary>
    Function savereceiptdetails() As Boolean
        Try
            If Not TextBoxReceiptNo.Text = "" Then
                Dim receiptid As Object = 0
                Try
                    If objsqlhelper.con.State = ConnectionState.Closed Then
                        objsqlhelper.con.Open()
                    End If
                    Dim da As New SqlClient.SqlDataAdapter
                    Dim ds As New DataSet
                    da = New SqlClient.SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
                    da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
                    ds.Clear()
                    da.Fill(ds)
                    ' The doctor id is looked up from the combo's text. With no matching doctmast
                    ' row, Rows(0) throws, the inner Catch shows the message and the method
                    ' returns False before any insert.
                    Dim doctorid As Integer = ds.Tables(0).Rows(0)("id")

                    ' Takes the highest stored receipt number plus one and writes it back into the
                    ' box, and the inserts read that box. Example: if receipt numbers up to 41
                    ' exist, this receipt is saved as 42.
                    TextBoxReceiptNo.Text = CInt(objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "Select max(receiptno) from receiptdetails")) + 1
                    If DataGridViewReceipt.Rows.Count > 0 Then
                        For i As Integer = 0 To DataGridViewReceipt.Rows.Count - 1
                            sql = "insert into ReceiptDetails(PatientID,visitid,receiptno,Description,Amount,TotalAmount,type,paid,unpaid,VisitDate,doctorid,discountpercent,discount,grossamount,paymentmode,remarks,username)values(@PatientID,@visitid,@receiptno,@Description,@Amount,@TotalAmount,@type,@paid,@unpaid,@VisitDate,@doctorid,@discountpercent,@discount,@grossamount,@paymentmode,@remarks,@username)"
                            Dim cmd As New SqlCommand
                            cmd = New SqlCommand(sql, objsqlhelper.con)
                            cmd.Parameters.AddWithValue("@PatientID", txtpatientid.Text)
                            cmd.Parameters.AddWithValue("@visitid", TextBoxVisitNo.Text)
                            cmd.Parameters.AddWithValue("@receiptno", TextBoxReceiptNo.Text)
                            cmd.Parameters.AddWithValue("@Description", Convert.ToString(DataGridViewReceipt.Rows(i).Cells("description").Value))
                            cmd.Parameters.AddWithValue("@Amount", Convert.ToString(DataGridViewReceipt.Rows(i).Cells("amount").Value))
                            cmd.Parameters.AddWithValue("@TotalAmount", TextBoxTotalAmount.Text)
                            cmd.Parameters.AddWithValue("@type", paymenttype.Text)
                            cmd.Parameters.AddWithValue("@paid", txtpaid.Text)
                            cmd.Parameters.AddWithValue("@unpaid", txtunpaid.Text)
                            ' The visit date is sent as dd-MM-yyyy text rather than a date value,
                            ' so the column's type decides how SQL Server reads it.
                            cmd.Parameters.AddWithValue("@VisitDate", txtvisitdate.Value.ToString("dd-MM-yyyy"))
                            cmd.Parameters.AddWithValue("@doctorid", doctorid)
                            cmd.Parameters.AddWithValue("@discountpercent", TextBoxDiscountPercent.Text)
                            cmd.Parameters.AddWithValue("@discount", TextBoxDiscount.Text)
                            cmd.Parameters.AddWithValue("@grossamount", txtreceipttotalamt.Text)
                            cmd.Parameters.AddWithValue("@paymentmode", ComboBoxPaymentMode.Text)
                            cmd.Parameters.AddWithValue("@remarks", TextBoxPaymentRemarks.Text)
                            cmd.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                            cmd.ExecuteNonQuery()
                        Next
                    End If
                    Return True

                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Return False

                End Try
            End If
            ' Reached only when TextBoxReceiptNo is empty, because the inner block returns in both
            ' of its outcomes. Nothing is inserted on this path and the result is True.
            savereceiptdetails = True
        Catch ex As Exception
            ' An exception outside the inner Try leaves the function at its default result, False.
            MessageBox.Show(ex.Message)
        End Try

    End Function


    ''' <summary>
    ''' Replaces a stored receipt. It deletes every ReceiptDetails row with the current receipt
    ''' number, then inserts one row per DataGridViewReceipt line with that same number and the
    ''' current header values. The delete and the inserts are separate commands with no transaction,
    ''' so a failure after the delete leaves only the rows inserted so far. It returns True after
    ''' the inserts and False on an exception or an empty receipt number.
    ''' </summary>
    Function updatereceiptdetails() As Boolean
        Try
            Dim j As Integer
            j = 0
            If Not TextBoxReceiptNo.Text = "" Then

                ' con is opened before Fill so it stays open afterwards, since an adapter only
                ' closes a connection it opened itself. The delete and insert commands below need
                ' it open.
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
                ds.Clear()
                da.Fill(ds)
                Dim doctorid As Integer = ds.Tables(0).Rows(0)("id")
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                sql = " delete from ReceiptDetails where receiptno=@receiptno"
                Dim cmds As New SqlCommand(sql, objsqlhelper.con)
                cmds.Parameters.AddWithValue("@receiptno", TextBoxReceiptNo.Text)
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                cmds.ExecuteNonQuery()

                If DataGridViewReceipt.Rows.Count > 0 Then
                    For i As Integer = 0 To DataGridViewReceipt.Rows.Count - 1
                        sql = "insert into ReceiptDetails(PatientID,visitid,receiptno,Description,Amount,TotalAmount,type,paid,unpaid,VisitDate,doctorid,discountpercent,discount,grossamount,paymentmode,remarks,username)values(@PatientID,@visitid,@receiptno,@Description,@Amount,@TotalAmount,@type,@paid,@unpaid,@VisitDate,@doctorid,@discountpercent,@discount,@grossamount,@paymentmode,@remarks,@username)"
                        Dim cmd As New SqlCommand
                        cmd = New SqlCommand(sql, objsqlhelper.con)
                        cmd.Parameters.AddWithValue("@PatientID", txtpatientid.Text)
                        cmd.Parameters.AddWithValue("@visitid", TextBoxVisitNo.Text)
                        cmd.Parameters.AddWithValue("@receiptno", TextBoxReceiptNo.Text)
                        cmd.Parameters.AddWithValue("@Description", Convert.ToString(DataGridViewReceipt.Rows(i).Cells("description").Value))
                        cmd.Parameters.AddWithValue("@Amount", Convert.ToString(DataGridViewReceipt.Rows(i).Cells("amount").Value))
                        cmd.Parameters.AddWithValue("@TotalAmount", TextBoxTotalAmount.Text)
                        cmd.Parameters.AddWithValue("@type", paymenttype.Text)
                        cmd.Parameters.AddWithValue("@paid", txtpaid.Text)
                        cmd.Parameters.AddWithValue("@unpaid", txtunpaid.Text)
                        cmd.Parameters.AddWithValue("@VisitDate", txtvisitdate.Value.ToString("dd-MM-yyyy"))
                        cmd.Parameters.AddWithValue("@doctorid", doctorid)
                        cmd.Parameters.AddWithValue("@discountpercent", TextBoxDiscountPercent.Text)
                        cmd.Parameters.AddWithValue("@discount", TextBoxDiscount.Text)
                        cmd.Parameters.AddWithValue("@grossamount", txtreceipttotalamt.Text)
                        cmd.Parameters.AddWithValue("@paymentmode", ComboBoxPaymentMode.Text)
                        cmd.Parameters.AddWithValue("@remarks", TextBoxPaymentRemarks.Text)
                        cmd.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                        cmd.ExecuteNonQuery()
                    Next
                End If
                updatereceiptdetails = True

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            updatereceiptdetails = False
        End Try
    End Function

    ''' <summary>
    ''' Requires the save permission for "OPDReceipt", then a patient id and a doctor name. The
    ''' ReceiptDetails lookup by receipt number decides the path: matching rows mean update, no rows
    ''' mean a new save. The lookup runs before the patient and doctor check, but its result is only
    ''' used after that check passes.
    ''' </summary>
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            If Me.permissions.ChkUserPermissionSave(MDIMain.lbluname.Text, "OPDReceipt", "True", "True") = True Then
                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("select * from ReceiptDetails where receiptno=@receiptno", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@receiptno", TextBoxReceiptNo.Text)
                ds.Clear()
                da.Fill(ds)
                If txtpatientid.Text = "" Or cmbdoctor.Text = "" Then
                    MsgBox("Please select patient and doctor")
                Else
                    If ds.Tables(0).Rows.Count > 0 Then
                        If updatereceiptdetails() Then
                            MsgBox("Data Updated Successfully")
                        End If
                    Else
                        If savereceiptdetails() Then
                            MsgBox("Data Saved Successfully")
                        End If
                    End If
                End If
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns one more than the scalar result of the given query, or 1 when CStr of that result is
    ''' empty, as it is for Nothing. Example: a query returning 7 gives 8.
    ''' </summary>
    Function Getid(ByVal sql As String) As Integer
        Dim count As String = String.Empty
        Try
            count = CStr(objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, sql))
            If count = "" Then
                Getid = 1
            Else
                Getid = CInt(count) + 1
            End If
        Catch ex As Exception
            Getid = count = ""
        End Try

    End Function

    ''' <summary>
    ''' Same steps as PictureBox15_Click. The row's id is read before the row leaves the grid, and
    ''' then the ReceiptDetails record with that id is deleted. An exception is swallowed after the
    ''' grid row has already been removed.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim rowid As Object = dgvreceipt.CurrentRow.Cells("id").Value
            dgvreceipt.Rows.RemoveAt(dgvreceipt.CurrentRow.Index)
            Dim cmd As New SqlCommand
            Dim sq As String = "delete from ReceiptDetails where id=@id"
            cmd = New SqlCommand(sq, objsqlhelper.con)
            cmd.Parameters.AddWithValue("@id", rowid)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' With edit permission, it opens EditOPDReceipt or FormEditReceipt according to setting row
    ''' 6's language value, with the dialog's delete button hidden. btndelete_Click opens the same
    ''' dialogs with delete shown, so each dialog serves both edit and delete.
    ''' </summary>
    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try
            If Me.permissions.ChkUserPermissionEdit(MDIMain.lbluname.Text, "OPDReceipt", "True", "True") = True Then
                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
                ds.Clear()
                da.Fill(ds)
                If ds.Tables(0).Rows(0)("language") = "AFTER" Then
                    EditOPDReceipt.btndelete.Visible = False
                    EditOPDReceipt.ShowDialog()
                ElseIf ds.Tables(0).Rows(0)("language") = "BEFORE" Then
                    FormEditReceipt.btndelete.Visible = False
                    FormEditReceipt.ShowDialog()
                End If
                da.Dispose()
                ds.Dispose()
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirrors btnedit_Click but is gated by the delete permission and makes the dialog's delete
    ''' button visible.
    ''' </summary>
    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        Try
            If Me.permissions.ChkUserPermissionDelete(MDIMain.lbluname.Text, "OPDReceipt", "True", "True") = True Then
                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
                ds.Clear()
                da.Fill(ds)
                If ds.Tables(0).Rows(0)("language") = "AFTER" Then
                    EditOPDReceipt.btndelete.Visible = True
                    EditOPDReceipt.ShowDialog()
                ElseIf ds.Tables(0).Rows(0)("language") = "BEFORE" Then
                    FormEditReceipt.btndelete.Visible = True
                    FormEditReceipt.ShowDialog()
                End If
                da.Dispose()
                ds.Dispose()
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If
        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Passes patient id, receipt number and visit number to FormPrintOPDReceipt through its
    ''' members, then shows it modally. Only the patient id is checked for being present.
    ''' </summary>
    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        Try
            If Not txtpatientid.Text = "" Then
                FormPrintOPDReceipt.pid = txtpatientid.Text
                FormPrintOPDReceipt.receiptno = TextBoxReceiptNo.Text
                FormPrintOPDReceipt.visitno = TextBoxVisitNo.Text
                FormPrintOPDReceipt.ShowDialog()
            Else
                MessageBox.Show("Please select patient")
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Shows the A4 receipt with report key "rec". Under "AFTER" the visit number goes into
    ''' frmprint.visitid; under "BEFORE" the receipt number goes into that same box. Which kind of
    ''' key frmprint receives therefore depends on the setting.
    ''' </summary>
    Private Sub A4ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4ToolStripMenuItem2.Click
        Try
            If txtpatientid.Text = "" Then
                MsgBox("Please select patient")
            Else

                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
                ds.Clear()
                da.Fill(ds)


                If ds.Tables(0).Rows(0)("language") = "AFTER" Then
                    frmprint.Label1.Text = txtpatientid.Text
                    frmprint.visitid.Text = TextBoxVisitNo.Text
                    frmprint.reporttext.Text = "rec"
                    frmprint.language = "AFTER"         'form type
                    frmprint.ShowDialog()
                ElseIf ds.Tables(0).Rows(0)("language") = "BEFORE" Then
                    frmprint.Label1.Text = txtpatientid.Text
                    frmprint.visitid.Text = TextBoxReceiptNo.Text
                    frmprint.reporttext.Text = "rec"
                    frmprint.language = "BEFORE"           'form type
                    frmprint.ShowDialog()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Prints the A4 receipt without showing frmprint. After the same setup as the A4 view, it
    ''' calls frmprint's CrystalReportViewer1_Load directly, passing this click's EventArgs as both
    ''' arguments. Then PrintToPrinter(1, False, 0, 0) sends one uncollated copy of all pages from
    ''' recreport.
    ''' </summary>
    Private Sub PrintToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem7.Click
        Try

            If txtpatientid.Text = "" Then
                MsgBox("Please select patient")
            Else
                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
                ds.Clear()
                da.Fill(ds)

                If ds.Tables(0).Rows(0)("language") = "AFTER" Then
                    frmprint.Label1.Text = txtpatientid.Text
                    frmprint.visitid.Text = TextBoxVisitNo.Text
                    frmprint.reporttext.Text = "rec"
                    frmprint.language = "AFTER"      'form type
                    frmprint.CrystalReportViewer1_Load(e, e)
                    frmprint.recreport.PrintToPrinter(1, False, 0, 0)

                ElseIf ds.Tables(0).Rows(0)("language") = "BEFORE" Then
                    frmprint.Label1.Text = txtpatientid.Text
                    frmprint.visitid.Text = TextBoxReceiptNo.Text
                    frmprint.reporttext.Text = "rec"
                    frmprint.language = "BEFORE"           'form type
                    frmprint.CrystalReportViewer1_Load(e, e)
                    frmprint.recreport.PrintToPrinter(1, False, 0, 0)

                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The A5 view, identical to the A4 view except for report key "reca5".
    ''' </summary>
    Private Sub A5ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5ToolStripMenuItem2.Click
        Try
            If txtpatientid.Text = "" Then
                MsgBox("Please select patient")
            Else
                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
                ds.Clear()
                da.Fill(ds)

                If ds.Tables(0).Rows(0)("language") = "AFTER" Then
                    frmprint.Label1.Text = txtpatientid.Text
                    frmprint.visitid.Text = TextBoxVisitNo.Text
                    frmprint.reporttext.Text = "reca5"
                    frmprint.language = "AFTER"           'form type
                    frmprint.ShowDialog()
                ElseIf ds.Tables(0).Rows(0)("language") = "BEFORE" Then
                    frmprint.Label1.Text = txtpatientid.Text
                    frmprint.visitid.Text = TextBoxReceiptNo.Text
                    frmprint.reporttext.Text = "reca5"
                    frmprint.language = "BEFORE"          'form type
                    frmprint.ShowDialog()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Direct-print counterpart of the A5 view; it prints recreporta5 after loading frmprint's
    ''' report without showing the form.
    ''' </summary>
    Private Sub PrintToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem8.Click
        Try
            If txtpatientid.Text = "" Then
                MsgBox("Please select patient")
            Else
                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
                ds.Clear()
                da.Fill(ds)

                If ds.Tables(0).Rows(0)("language") = "AFTER" Then
                    frmprint.Label1.Text = txtpatientid.Text
                    frmprint.visitid.Text = TextBoxVisitNo.Text
                    frmprint.reporttext.Text = "reca5"
                    frmprint.language = "AFTER"           'form type
                    frmprint.CrystalReportViewer1_Load(e, e)
                    frmprint.recreporta5.PrintToPrinter(1, False, 0, 0)
                ElseIf ds.Tables(0).Rows(0)("language") = "BEFORE" Then
                    frmprint.Label1.Text = txtpatientid.Text
                    frmprint.visitid.Text = TextBoxReceiptNo.Text
                    frmprint.reporttext.Text = "reca5"
                    frmprint.language = "BEFORE"          'form type
                    frmprint.CrystalReportViewer1_Load(e, e)
                    frmprint.recreporta5.PrintToPrinter(1, False, 0, 0)
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens patient registration modally when the user has the "PatientRegistration" permission,
    ''' with PatientReg.p1 set to 0 first.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If Me.permissions.ChkUserPermission(MDIMain.lbluname.Text, "PatientRegistration", "true") Then
                PatientReg.p1 = 0
                PatientReg.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Thermal view with report key "recthermal". It uses the same visit-number-or-receipt-number
    ''' choice as the A4 view.
    ''' </summary>
    Private Sub ThermalViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThermalViewToolStripMenuItem.Click
        Try
            If txtpatientid.Text = "" Then
                MsgBox("Please select patient")
            Else

                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
                ds.Clear()
                da.Fill(ds)
                If ds.Tables(0).Rows(0)("language") = "AFTER" Then
                    frmprint.Label1.Text = txtpatientid.Text
                    frmprint.visitid.Text = TextBoxVisitNo.Text
                    frmprint.reporttext.Text = "recthermal"
                    frmprint.language = "AFTER"           'form type
                    frmprint.ShowDialog()
                ElseIf ds.Tables(0).Rows(0)("language") = "BEFORE" Then
                    frmprint.Label1.Text = txtpatientid.Text
                    frmprint.visitid.Text = TextBoxReceiptNo.Text
                    frmprint.reporttext.Text = "recthermal"
                    frmprint.language = "BEFORE"          'form type
                    frmprint.ShowDialog()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Direct-print counterpart of the thermal view; it prints recthermalrpt.
    ''' </summary>
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Try
            If txtpatientid.Text = "" Then
                MsgBox("Please select patient")
            Else
                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
                ds.Clear()
                da.Fill(ds)

                If ds.Tables(0).Rows(0)("language") = "AFTER" Then
                    frmprint.Label1.Text = txtpatientid.Text
                    frmprint.visitid.Text = TextBoxVisitNo.Text
                    frmprint.reporttext.Text = "recthermal"
                    frmprint.language = "AFTER"           'form type
                    frmprint.CrystalReportViewer1_Load(e, e)
                    frmprint.recthermalrpt.PrintToPrinter(1, False, 0, 0)

                ElseIf ds.Tables(0).Rows(0)("language") = "BEFORE" Then
                    frmprint.Label1.Text = txtpatientid.Text
                    frmprint.visitid.Text = TextBoxReceiptNo.Text
                    frmprint.reporttext.Text = "recthermal"
                    frmprint.language = "BEFORE"          'form type
                    frmprint.CrystalReportViewer1_Load(e, e)
                    frmprint.recthermalrpt.PrintToPrinter(1, False, 0, 0)

                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Removes the current dgvreceipt row and recomputes gross the way CHECKREC does, leaving out
    ''' the last (new-row) entry. Net then uses Val and rounds to whole units. Example: amounts of
    ''' 120 and 80 remain with a discount of 15, giving gross 200 and net 185. Under "Fullpayment",
    ''' paid follows the new net, which in turn refreshes unpaid.
    ''' </summary>
    Private Sub ButtonDelCharge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelCharge.Click
        Try
            dgvreceipt.Rows.RemoveAt(dgvreceipt.CurrentRow.Index)
            Dim grossamt As Integer = 0
            Dim i As Integer
            For i = 0 To dgvreceipt.Rows.Count - 2
                grossamt = CInt(dgvreceipt.Rows(i).Cells("amount").Value) + grossamt
            Next
            txtreceipttotalamt.Text = grossamt
            TextBoxTotalAmount.Text = Math.Round(Val(txtreceipttotalamt.Text) - Val(TextBoxDiscount.Text), 0)

            If paymenttype.Text = "Fullpayment" Then
                txtpaid.Text = TextBoxTotalAmount.Text
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Enter applies the percentage to the gross. Discount is round(percent × gross / 100), net is
    ''' round(gross − discount), and paid is reset to net. Example: gross 1250 at 10 gives discount
    ''' 125 and net 1125. At 7.5 the discount is 93.75, rounded to 94, so net is 1156. Val reads
    ''' only leading digits, so "10%" counts as 10.
    ''' </summary>
    Private Sub TextBoxDiscountPercent_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDiscountPercent.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                Try
                    TextBoxDiscount.Text = Math.Round(0.01 * Val(TextBoxDiscountPercent.Text) * Val(txtreceipttotalamt.Text), 0)
                    TextBoxTotalAmount.Text = Math.Round(Val(txtreceipttotalamt.Text) - Val(TextBoxDiscount.Text), 0)
                    txtpaid.Text = TextBoxTotalAmount.Text
                Catch ex As Exception

                End Try
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' On Enter, looks up the typed description in chargesmast. When it is found, its price goes
    ''' into TextBoxReceiptAmount. Focus then moves there so the price can be edited before adding.
    ''' An unknown description leaves the previous amount in place.
    ''' </summary>
    Private Sub ComboBoxReceiptDescription_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxReceiptDescription.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                If Not ComboBoxReceiptDescription.Text = "" Then
                    Dim da As New SqlClient.SqlDataAdapter
                    Dim ds As New DataSet
                    da = New SqlClient.SqlDataAdapter("select amount from chargesmast where description=@description", objsqlhelper.con)
                    da.SelectCommand.Parameters.AddWithValue("@description", ComboBoxReceiptDescription.Text)
                    ds.Clear()
                    da.Fill(ds)
                    If ds.Tables(0).Rows.Count > 0 Then
                        TextBoxReceiptAmount.Text = ds.Tables(0).Rows(0)("amount")
                    End If
                    TextBoxReceiptAmount.Focus()
                    da.Dispose()
                    ds.Dispose()
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rows.Add fills the first two columns in order, so the grid's first column must be the
    ''' description and its second the amount. After the sum, net and paid are both set to the
    ''' gross, so an existing discount is not reapplied until Refresh or a discount box is used
    ''' again.
    ''' </summary>
    Private Sub ButtonAddReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddReceipt.Click
        Try
            DataGridViewReceipt.Rows.Add(ComboBoxReceiptDescription.Text, TextBoxReceiptAmount.Text)
            Dim grossamt As Integer = 0
            Dim i As Integer
            For i = 0 To DataGridViewReceipt.Rows.Count - 1
                ' CInt throws on a non-numeric amount. The line is already in the grid by then,
                ' the Catch shows a message, and the gross and totals keep their previous values.
                grossamt = CInt(DataGridViewReceipt.Rows(i).Cells("amount").Value) + grossamt
            Next
            txtreceipttotalamt.Text = grossamt
            TextBoxTotalAmount.Text = txtreceipttotalamt.Text
            txtpaid.Text = txtreceipttotalamt.Text

            ComboBoxReceiptDescription.Focus()

        Catch ex As Exception
            MessageBox.Show("Please enter proper amount")
        End Try

    End Sub

    Private Sub TextBoxReceiptAmount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxReceiptAmount.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' Enter in the amount box acts like the Add button, with the key event args passed
                ' as both sender and e.
                ButtonAddReceipt_Click(e, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A click in column index 2 removes the current row. Gross, net and paid are then recomputed
    ''' as in ButtonAddReceipt_Click, again ignoring any discount. A non-numeric amount in a
    ''' remaining row stops the recount silently.
    ''' </summary>
    Private Sub DataGridViewReceipt_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewReceipt.CellClick
        Try
            If e.ColumnIndex = 2 Then
                DataGridViewReceipt.Rows.RemoveAt(DataGridViewReceipt.CurrentRow.Index)
                Dim grossamt As Integer = 0
                Dim i As Integer
                For i = 0 To DataGridViewReceipt.Rows.Count - 1
                    grossamt = CInt(DataGridViewReceipt.Rows(i).Cells("amount").Value) + grossamt
                Next
                txtreceipttotalamt.Text = grossamt
                TextBoxTotalAmount.Text = txtreceipttotalamt.Text
                txtpaid.Text = txtreceipttotalamt.Text
                TextBoxReceiptAmount.Focus()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs the same price lookup as the Enter handler when an item is picked from the list. The
    ''' empty-text guard skips the index change that happens when clear blanks the combo.
    ''' </summary>
    Private Sub ComboBoxReceiptDescription_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxReceiptDescription.SelectedIndexChanged
        Try
            If Not ComboBoxReceiptDescription.Text = "" Then
                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("select amount from chargesmast where description=@description", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@description", ComboBoxReceiptDescription.Text)
                ds.Clear()
                da.Fill(ds)
                If ds.Tables(0).Rows.Count > 0 Then
                    TextBoxReceiptAmount.Text = ds.Tables(0).Rows(0)("amount")
                End If
                TextBoxReceiptAmount.Focus()
                da.Dispose()
                ds.Dispose()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Enter turns a fixed discount into a percentage of the gross, rounded to two places, then
    ''' sets net and paid. Example: discount 100 on gross 1250 gives 8 and net 1150. Discount 33 on
    ''' gross 400 gives 8.25 and net 367. The check for a zero or empty gross prevents the division
    ''' by zero.
    ''' </summary>
    Private Sub TextBoxDiscount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDiscount.KeyDown
        If e.KeyCode = Keys.Enter Then

            If Not txtreceipttotalamt.Text = "" AndAlso Not txtreceipttotalamt.Text = 0 Then

                TextBoxDiscountPercent.Text = Math.Round((Val(TextBoxDiscount.Text) / Val(txtreceipttotalamt.Text)) * 100, 2)
                TextBoxTotalAmount.Text = Math.Round(Val(txtreceipttotalamt.Text) - Val(TextBoxDiscount.Text), 0)
                txtpaid.Text = TextBoxTotalAmount.Text
            Else
                MessageBox.Show("Please enter proper gross amount")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the totals from every DataGridViewReceipt row. The percentage is recomputed from
    ''' the current fixed discount, skipped when gross is 0, and net is gross minus discount.
    ''' Example: lines of 300 and 200 with discount 50 give gross 500, 10 percent, and net 450. Paid
    ''' is set to the gross, and txtpaid_TextChanged then compares it with the net.
    ''' </summary>
    Private Sub ButtonRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefresh.Click
        Try

            Dim grossamt As Integer = 0
            Dim i As Integer
            For i = 0 To DataGridViewReceipt.Rows.Count - 1
                grossamt = CInt(DataGridViewReceipt.Rows(i).Cells("amount").Value) + grossamt
            Next
            txtreceipttotalamt.Text = grossamt

            If Not txtreceipttotalamt.Text = "" AndAlso Not txtreceipttotalamt.Text = 0 Then

                TextBoxDiscountPercent.Text = Math.Round((Val(TextBoxDiscount.Text) / Val(txtreceipttotalamt.Text)) * 100, 2)
            End If
            TextBoxTotalAmount.Text = Math.Round(Val(txtreceipttotalamt.Text) - Val(TextBoxDiscount.Text), 0)
            txtpaid.Text = txtreceipttotalamt.Text

        Catch ex As Exception
            MessageBox.Show("Please enter proper amount")
        End Try
    End Sub
End Class
End Namespace
