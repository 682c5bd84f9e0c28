' Records supplier payments against purchase invoices in the purchasepayment table, using one
' shared SQL connection. On load and on each timer tick, the payment-number box is filled with one
' more than the table's current maximum, and saving stops that timer. Save looks up the shown
' payment number. If a row with that number exists, the user may overwrite it; otherwise a new row
' is inserted. The stati field carries the save outcome into the Finally block, which chooses the
' message shown, and the function keys mirror the buttons.
Imports gp.vellenix.Data
Imports System.Data.SqlClient
Namespace gp
Public Class FormPurchasePayment


    Dim objclscommonfun
    ''' <summary>
    ''' The connection on this helper stays open across calls, and Load and Save each reopen it only
    ''' when it is closed.
    ''' </summary>
    Dim objsqlhelper As New gp.vellenix.Data.SqlHelper
    Dim editflag As Boolean = False
    Public whichfrm As String
    Private permissions As New PermissionCheck
    ''' <summary>
    ''' Set to 1 at the start of each save and to 0 when validation or the permission check fails;
    ''' the success message needs it to still be 1 with no exception.
    ''' </summary>
    Public stati As Integer
    Private Sub FormPurchasePayment_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Releases the form's controls and resources as soon as the form closes.
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Escape closes the form, F2 saves, F3 opens the edit form and F1 opens the invoice picker,
    ''' each by calling the button handler with the key event args passed as both arguments.
    ''' </summary>
    Private Sub FormPurchasePayment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            ElseIf e.KeyCode = Keys.F2 Then
                Call ButtonSave_Click(e, e)
            ElseIf e.KeyCode = Keys.F3 Then
                Call ButtonEdit_Click(e, e)
            ElseIf e.KeyCode = Keys.F1 Then
                Call ButtonSelect_Click(e, e)
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FormPurchasePayment_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            Timer1.Enabled = True
            Call clearall()

            ' This must run after clearall, which blanks this box; for example, with a current
            ' maximum of 41 the box shows 42.
            TextBoxPaymentNo.Text = Getid("select max(paymentno) from purchasepayment")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Blanks every entry field and the supplier ID label, leaving the payment number empty for the
    ''' caller to refill.
    ''' </summary>
    Sub clearall()
        Try
            TextBoxSupplierName.Text = ""
            TextBoxPurchaseInvoiceNo.Text = ""
            TextBoxInvoiceDate.Text = ""
            TextBoxTotalItems.Text = ""
            TextBoxSupplierName.Text = ""
            TextBoxGrossAmount.Text = ""
            TextBoxSGST.Text = ""
            TextBoxCGST.Text = ""
            TextBoxIGST.Text = ""
            TextBoxTotalNetAmount.Text = ""
            TextBoxRemarks.Text = ""
            TextBoxPaymentNo.Text = ""
            ' Resets the payment date to today.
            ' Value, not Text: Mono's picker reads only a date in its own format, and a date's text here carries the time.
            PaymentDate.Value = Date.Now
            TextBoxPaymentAmount.Text = ""
            TextBoxReceivedBy.Text = ""
            ComboBoxPaymentMode.Text = ""
            TextBoxPaymentNotes.Text = ""
            LabelSupplierID.Text = ""
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ButtonSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelect.Click
        Try
            ' Set before ShowDialog so that the picker already has the value when it loads.
            FormEditPurchaseInvoice.hi = "payment"
            FormEditPurchaseInvoice.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Dim final_ex As Exception = Nothing
        Try
            stati = 1
            ' Checks the logged-in user, read from the main window's label, against the save
            ' permission for purchases; a refusal skips all database work.
            Dim chkusercheck As Boolean = permissions.ChkUserPermissionSave(MDIMain.lbluname.Text, "Purchase Medicine", "True", "True")
            If chkusercheck Then
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                If TextBoxSupplierName.Text <> "" And TextBoxPaymentAmount.Text <> "" Then

                    ' Stops Getid from refreshing the payment number, so the number checked below
                    ' is not replaced while the save runs.
                    Timer1.Enabled = False

                    Dim da24 As New SqlDataAdapter
                    Dim ds24 As New DataSet

                    ' Whether the shown payment number already exists decides between update and
                    ' insert.
                    da24 = New SqlDataAdapter("Select paymentno from purchasepayment where paymentno = @paymentno", objsqlhelper.con)
                    da24.SelectCommand.Parameters.AddWithValue("@paymentno", TextBoxPaymentNo.Text)
                    ds24.Clear()
                    da24.Fill(ds24)
                    If ds24.Tables(0).Rows.Count > 0 Then
                        ' chkusercheck is reused here to hold the user's Yes or No answer.
                        chkusercheck = MsgBox("Purchase payment details are already added and saved earlier. Do you want to update it?", MsgBoxStyle.YesNo, "Purchase Payment") = MsgBoxResult.Yes
                        If chkusercheck Then
                            Dim sqlstr As String
                            Dim cmd2 As New SqlCommand
                            ' All parameters are bound as text taken from the controls, so any
                            ' conversion to column types happens on the server; a conversion error
                            ' lands in the Catch and its message is shown.
                            sqlstr = "update purchasepayment set [purchaseid]=@purchaseid,[paidamount] = @paidamount,[paiddate] = @paiddate,[paidnotes]=@paidnotes,[paymenttype]=@paymenttype,[receivedby]=@receivedby where paymentno=@paymentno"
                            cmd2 = New SqlCommand(sqlstr, objsqlhelper.con)
                            cmd2.Parameters.AddWithValue("@purchaseid", LabelPurchaseID.Text)
                            cmd2.Parameters.AddWithValue("@paidamount", TextBoxPaymentAmount.Text)
                            cmd2.Parameters.AddWithValue("@paiddate", PaymentDate.Text)
                            cmd2.Parameters.AddWithValue("@paidnotes", TextBoxPaymentNotes.Text)
                            cmd2.Parameters.AddWithValue("@paymenttype", ComboBoxPaymentMode.Text)
                            cmd2.Parameters.AddWithValue("@receivedby", TextBoxReceivedBy.Text)
                            cmd2.Parameters.AddWithValue("@paymentno", TextBoxPaymentNo.Text)
                            cmd2.ExecuteNonQuery()
                        End If
                    Else

                        Dim cmd1 As New SqlCommand
                        Dim strsqll As String
                        ' The insert names no paymentno column, so this statement does not set the
                        ' number shown in the box.
                        strsqll = "insert into purchasepayment ([purchaseid],[paidamount],[paiddate],[paidnotes],[paymenttype],[receivedby]) values(@purchaseid,@paidamount,@paiddate,@paidnotes,@paymenttype,@receivedby)"
                        cmd1 = New SqlCommand(strsqll, objsqlhelper.con)
                        cmd1.Parameters.AddWithValue("@purchaseid", LabelPurchaseID.Text)
                        cmd1.Parameters.AddWithValue("@paidamount", TextBoxPaymentAmount.Text)
                        cmd1.Parameters.AddWithValue("@paiddate", PaymentDate.Text)
                        cmd1.Parameters.AddWithValue("@paidnotes", TextBoxPaymentNotes.Text)
                        cmd1.Parameters.AddWithValue("@paymenttype", ComboBoxPaymentMode.Text)
                        cmd1.Parameters.AddWithValue("@receivedby", TextBoxReceivedBy.Text)
                        cmd1.ExecuteNonQuery()
                    End If
                    da24.Dispose()
                    ds24.Dispose()

                Else
                    stati = 0
                    MessageBox.Show("Please provide details of invoice or payment amount")

                End If

            Else
                stati = 0
                MessageBox.Show("Please Contact Your Administrator")
            End If

        Catch ex As Exception
            final_ex = ex
        Finally
            ' Runs on every path: an exception's text is shown here, otherwise the success box
            ' appears only while stati is still 1.
            If Not final_ex Is Nothing Then
                MessageBox.Show(final_ex.Message)
            Else
                If stati = 1 Then
                    MsgBox("Saved successfully", MsgBoxStyle.Information, "Purchase Payment")
                End If
            End If
        End Try
    End Sub

    Private Sub ButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEdit.Click
        Try
            FormEditPurchasePayment.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps the shown number current while the form is open; a failure in Getid is swallowed,
    ''' leaving the old number in place.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            TextBoxPaymentNo.Text = Getid("select max(paymentno) from purchasepayment")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs the given MAX query through the helper and returns one more than the result; an empty
    ''' result, as from an empty table, gives 1.
    ''' </summary>
    Public Function Getid(ByVal sql As String) As Integer
        Dim i As String = String.Empty
        Try
            i = objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, sql)
            If i = "" Then
                Return 1
            Else
                Return CInt(i) + 1
            End If
        Catch ex As Exception
            ' Logs to the file named by the errorfile app setting, then rethrows so that the
            ' caller's Catch receives the failure.
            objsqlhelper.SaveTextToFile("Error In Getid Of FormPurchasePayment:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
            Throw
        End Try
    End Function

End Class
End Namespace
