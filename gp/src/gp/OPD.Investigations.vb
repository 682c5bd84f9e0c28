' Handles the prescription grid and the investigation list of the OPD form. A click on a
' prescription cell opens the dosage dialog in a mode picked by column, deletes the row or
' recomputes totals, while rowdosem works out a row's quantity from the dosageremark table, or
' from a one-shot override in lbltotalcustom, and prices it from the medicine's highest-numbered
' purchase record. Typing follow-up days sets the follow-up date and, when CheckBoxFollow is
' ticked, copies the days into every row's duration and reruns rowdosem. Investigations are added
' without duplicate names, edited or removed by clicking, and saveinvest replaces the visit's
' stored rows in one transaction. Many handlers end in an empty Catch, so a failure partway skips
' the remaining steps without any message.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Drawing.Printing
Imports gp.vellenix.Data.SqlHelper
Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The column clicked chooses the dosage dialog mode: column 0 gives mode 1, columns 3 and 6
    ''' share mode 2, column 4 gives 3, column 5 gives 4 and column 7 gives 5. Column 15 deletes the
    ''' row and column 8 only recomputes totals. For example, a click in column 4 calls
    ''' filldose(type, ii, row, 3).
    ''' </summary>
    Private Sub dgvprescription_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvprescription.CellClick
        Try
            ' This reads as (Value = "") = False, so only rows with a medicine name react, and
            ' clicks on a blank row do nothing.
            If dgvprescription.CurrentRow.Cells("MedicineName").Value = "" = False Then

                Dim ii As Integer
                ' ii becomes 1 to 4 for English, Gujarati, Hindi or Marathi, and stays 0 for any
                ' other setting. Each branch that is reached runs the same query again.
                If objsqlhelper.getdata("select language from setting where id=1", "language", 0, 0) = "English" Then
                    ii = 1
                ElseIf objsqlhelper.getdata("select language from setting where id=1", "language", 0, 0) = "Gujarati" Then
                    ii = 2
                ElseIf objsqlhelper.getdata("select language from setting where id=1", "language", 0, 0) = "Hindi" Then
                    ii = 3
                ElseIf objsqlhelper.getdata("select language from setting where id=1", "language", 0, 0) = "Marathi" Then
                    ii = 4

                End If

                If e.ColumnIndex = 0 Then
                    dosage1.filldose(dgvprescription.CurrentRow.Cells("Type").Value, ii, dgvprescription.CurrentRow.Index, 1)
                    dosage1.ShowDialog(Me)
                ElseIf e.ColumnIndex = 3 Or e.ColumnIndex = 6 Then
                    dosage1.filldose(dgvprescription.CurrentRow.Cells("Type").Value, ii, dgvprescription.CurrentRow.Index, 2)
                    dosage1.ShowDialog(Me)

                ElseIf e.ColumnIndex = 4 Then
                    dosage1.filldose(dgvprescription.CurrentRow.Cells("Type").Value, ii, dgvprescription.CurrentRow.Index, 3)
                    dosage1.ShowDialog(Me)
                ElseIf e.ColumnIndex = 5 Then
                    dosage1.filldose(dgvprescription.CurrentRow.Cells("Type").Value, ii, dgvprescription.CurrentRow.Index, 4)
                    dosage1.ShowDialog(Me)
                ElseIf e.ColumnIndex = 15 Then
                    ' The event args object is passed as both sender and args to the delete
                    ' handler.
                    btnprescdelete_Click(e, e)

                ElseIf e.ColumnIndex = 7 Then
                    dosage1.filldose(dgvprescription.CurrentRow.Cells("Type").Value, ii, dgvprescription.CurrentRow.Index, 5)
                    dosage1.ShowDialog(Me)
                ElseIf e.ColumnIndex = 8 Then
                    totalamount()
                End If

            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Sets the row's total, price, purchaseamount and diff cells, then refreshes the grand total.
    ''' No value is returned. The follow-up handler calls it for each row with that row's index.
    ''' </summary>
    Public Function rowdosem(ByVal rowno As Integer)
        Try
            Dim remaa, sqlcmd As String
            Dim adp As SqlDataAdapter
            Dim objds As DataSet
            Dim medpurchaseid As Integer
            Dim price, rate As Double
            Try
                ' Quotes are doubled because the remark is pasted into the SQL text. It is matched
                ' against all four language columns, so a remark in any of those languages finds
                ' its row.
                remaa = Replace(CStr(dgvprescription.Rows(rowno).Cells("DOSAGEREMARKS").Value), "'", "''")
                ' The row counts as a single unit only when the returned isone value equals the
                ' text "true".
                If objsqlhelper.getdata("Select isone from dosageremark where DOSE='" + Replace(dgvprescription.Rows(rowno).Cells("dosage").Value.ToString(), "'", "''") + "' and type='" + Replace(dgvprescription.Rows(rowno).Cells("type").Value.ToString(), "'", "''") + "' and (english='" + remaa + "' or hindi='" + remaa + "' or gujarati='" + remaa + "' or marathi='" + remaa + "')", "isone", 0, 0) = "true" Then
                    ' The string-to-number comparison treats lbltotalcustom as a numeric override.
                    ' When it is not 0, it replaces the computed total and is reset to 0, so it
                    ' applies to one row only.
                    If lbltotalcustom.Text = 0 Then
                        dgvprescription.Rows(rowno).Cells("total").Value = "1"
                    ElseIf lbltotalcustom.Text = 0 = False Then
                        dgvprescription.Rows(rowno).Cells("total").Value = lbltotalcustom.Text
                        lbltotalcustom.Text = 0
                    End If

                Else
                    If lbltotalcustom.Text = 0 Then
                        ' Quantity is the per-dose VALUE times duration, both converted from text.
                        ' For example, VALUE 3 and duration 5 give a total of 15.
                        dgvprescription.Rows(rowno).Cells("total").Value = objsqlhelper.getdata("Select top 1 VALUE from dosageremark where DOSE='" + Replace(dgvprescription.Rows(rowno).Cells("dosage").Value.ToString().Trim(), "'", "''") + "' and type='" + Replace(dgvprescription.Rows(rowno).Cells("type").Value.ToString().Trim(), "'", "''") + "' and (english='" + remaa + "' or hindi='" + remaa + "' or gujarati='" + remaa + "' or Marathi='" + remaa + "')", "VALUE", 0, 0) * dgvprescription.Rows(rowno).Cells("duration").Value.ToString().Trim()


                    ElseIf lbltotalcustom.Text = 0 = False Then
                        dgvprescription.Rows(rowno).Cells("total").Value = lbltotalcustom.Text
                        lbltotalcustom.Text = 0

                    End If
                End If
                Try
                    adp = New SqlDataAdapter
                    objds = New DataSet
                    ' MAX picks the highest purchase id for this medicine. When the medicine has
                    ' no purchase, the result is NULL and assigning it to the Integer throws. The
                    ' inner Catch then skips pricing, so the price cells keep their earlier values
                    ' and totalamount is not called.
                    adp = New SqlDataAdapter("select max(medpurchaseid) as medpurchaseid from purchasemedicine where medid=@medid", objsqlhelper.con)
                    adp.SelectCommand.Parameters.AddWithValue("@medid", dgvprescription.Rows(rowno).Cells("mid").Value & "")
                    objds.Clear()
                    adp.Fill(objds)
                    medpurchaseid = objds.Tables(0).Rows(0)("medpurchaseid")
                    adp = New SqlDataAdapter("select medmrp,purchaserate from purchasemedicine where medpurchaseid=" & medpurchaseid, objsqlhelper.con)
                    ' Clearing empties the earlier MAX row while keeping the table, so the second
                    ' Fill lands in the same table and Rows(0) is the purchase row.
                    objds.Clear()
                    adp.Fill(objds)
                    price = objds.Tables(0).Rows(0)("medmrp")
                    ' For example, a medmrp of 2 and a total of 15 give a price of 30. A rate of
                    ' 1.5 gives a purchase amount of 22.5, and diff becomes 7.5.
                    dgvprescription.Rows(rowno).Cells("price").Value = price * dgvprescription.Rows(rowno).Cells("total").Value

                    rate = objds.Tables(0).Rows(0)("purchaserate")
                    dgvprescription.Rows(rowno).Cells("purchaseamount").Value = rate * dgvprescription.Rows(rowno).Cells("total").Value

                    dgvprescription.Rows(rowno).Cells("diff").Value = Val(dgvprescription.Rows(rowno).Cells("price").Value) - Val(dgvprescription.Rows(rowno).Cells("purchaseamount").Value)
                    totalamount()

                    objds.Dispose()
                    adp.Dispose()

                Catch ex As Exception

                End Try
            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try

    End Function


    Private Sub txtfolowdays_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtfolowdays.TextChanged
        Try

            ' A non-empty days box ticks the follow-up checkbox and enables the date picker. A
            ' non-numeric entry throws at AddDays after those steps have already run.
            If txtfolowdays.Text = "" = False Then
                CHKBOXFOLLOUPDATE.Checked = True
                dtpfollowupdt.Enabled = True
                ' Resetting to today first makes the days count from today rather than from the
                ' previous date. Without it, typing "1" then "10" would add 1 and then 10.
                dtpfollowupdt.Text = Now.Date
                dtpfollowupdt.Text = dtpfollowupdt.Value.AddDays(txtfolowdays.Text)
                ' Shows the abbreviated weekday of the follow-up date. For example, Monday plus 3
                ' days shows Thursday's short name.
                lblfolday.Text = WeekdayName(Weekday(dtpfollowupdt.Text, FirstDayOfWeek.Sunday), True, FirstDayOfWeek.Sunday)
            Else
                CHKBOXFOLLOUPDATE.Checked = False
                dtpfollowupdt.Enabled = False
                dtpfollowupdt.Text = Now.Date
                lblfolday.Text = ""
            End If

        Catch ex As Exception

        End Try
        ' A separate Try lets the duration copying run even if the date step failed.
        Try
            If CheckBoxFollow.Checked Then
                If txtfolowdays.Text = "" = False Then

                    ' Every row gets the same duration, and rowdosem recomputes its quantity and
                    ' price. A failure in one row is swallowed inside rowdosem, so the loop goes
                    ' on.
                    For j As Integer = 0 To dgvprescription.Rows.Count - 1
                        dgvprescription.Rows(j).Cells("duration").Value = txtfolowdays.Text
                        rowdosem(j)
                    Next

                End If
            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking this box or the temperature, plus or resp boxes below opens the same modal
    ''' vitals form.
    ''' </summary>
    Private Sub txtpressure_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpressure.DoubleClick
        Try

            frmvital.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Under Mono a click gives a masked box the keyboard only while its form is active, which it
    ''' is not after a dialog such as the patient list, and leaves the caret where the mouse was,
    ''' past the places still empty, where every digit is refused. So the click focuses the box and
    ''' puts the caret no further than after its last digit.
    ''' </summary>
    Private Sub txtpressure_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpressure.Click
        ' LastAssignedPosition is -1 for an empty mask, so free is 0 and the caret goes to the
        ' start. If positions 0 to 2 hold digits, free is 3.
        Dim free As Integer = txtpressure.MaskedTextProvider.LastAssignedPosition + 1
        txtpressure.Focus()
        If txtpressure.SelectionStart > free Then txtpressure.Select(free, 0)
    End Sub

    Private Sub txttemprature_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttemprature.DoubleClick
        Try

            frmvital.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtplus_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtplus.DoubleClick
        Try

            frmvital.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtresp_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtresp.DoubleClick
        Try

            frmvital.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub ButtonCustom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCustom.Click
        Try
            ' Both the patient name and the id must be filled before the receipt dialog opens.
            If txtpatientname.Text = "" Or txtpatientid.Text = "" Then
                MsgBox("Please select Patient")
                Exit Sub
            Else
                PatientOPDReceipt.ShowDialog(Me)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button7_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try

            Medgroup.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub CMBGENDER_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CMBGENDER.KeyPress
        ' Letters are uppercased as they are typed.
        If Char.IsLetter(e.KeyChar) Then e.KeyChar = Char.ToUpper(e.KeyChar)
    End Sub

    ''' <summary>
    ''' Measures every item with the box's font and widens the drop-down to fit the longest one. It
    ''' never narrows, and it runs on every key press.
    ''' </summary>
    Private Sub cmbmedicinename_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbmedicinename.KeyPress
        Try

            Dim senderComboBox As ComboBox = CType(sender, ComboBox)
            Dim width As Integer = senderComboBox.DropDownWidth
            Using g As Graphics = senderComboBox.CreateGraphics()
            Dim f As Font = senderComboBox.Font
            For Each s As String In CType(sender, ComboBox).Items
                Dim newWidth As Integer = CInt(g.MeasureString(s, f).Width)
                If width < newWidth Then
                    width = newWidth
                End If
            Next
            End Using
            senderComboBox.DropDownWidth = width
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cmbmedicinename_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbmedicinename.Leave
        Try
            ' The shared field pp is set to 1 before the add handler runs.
            pp = 1
            preadd_Click(e, e)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Duplicates are checked by investigation name only, so the same test under another
    ''' investigator is still refused. With an empty grid the loop does not run, raw stays 0 and the
    ''' row is added.
    ''' </summary>
    Private Sub Buttonadd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Buttonadd.Click
        Try
            Dim i As Integer
            ' This local raw hides the form-level raw that dgvinvest_CellClick sets, so a row
            ' loaded for editing is never replaced here. If its name changed, it is added as a new
            ' row.
            Dim raw As Integer
            If cmbinvestigation.Text <> "" Then
                For i = 0 To dgvinvest.Rows.Count - 1
                    If (dgvinvest.Rows(i).Cells("inv").Value = cmbinvestigation.Text) Then
                        raw = 1
                        Exit For
                    Else
                        raw = 0
                    End If
                Next
                If raw = 0 Then
                    dgvinvest.Rows.Add(cmbinvestigator.Text, cmbinvestigation.Text, TextBoxInvestRemark.Text)
                ElseIf raw = 1 Then
                    MessageBox.Show("Investigation is already exist in list")
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub dgvinvest_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvinvest.CellClick
        Try
            If dgvinvest.CurrentRow.Cells("inv").Value = "" = False Then
                ' Column 3 removes the row. Columns 0 to 2 copy the row into the input boxes and
                ' store its index in the form-level raw.
                If e.ColumnIndex = 3 Then
                    dgvinvest.Rows.RemoveAt(dgvinvest.CurrentRow.Index)
                ElseIf e.ColumnIndex = 0 Or e.ColumnIndex = 1 Or e.ColumnIndex = 2 Then
                    cmbinvestigator.Text = dgvinvest.CurrentRow.Cells("invr").Value
                    cmbinvestigation.Text = dgvinvest.CurrentRow.Cells("inv").Value
                    TextBoxInvestRemark.Text = dgvinvest.CurrentRow.Cells("rema").Value
                    raw = dgvinvest.CurrentRow.Index
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Replaces every stored investigation of the visit with the grid's rows. The existence check
    ''' runs before the transaction starts. The delete and all inserts share the transaction, so an
    ''' error rolls back to the earlier rows and shows the message.
    ''' </summary>
    Sub saveinvest()
        Dim tran As SqlTransaction = Nothing
        Try
            Dim adp As SqlDataAdapter
            Dim objds As DataSet
            Dim i As Integer
            Dim sqlcmd As String

            adp = New SqlDataAdapter
            objds = New DataSet
            Dim cmd As New SqlCommand
            adp = New SqlDataAdapter("select visitid FROM investigationdata where visitid=@visitid", objsqlhelper.con)
            adp.SelectCommand.Parameters.AddWithValue("@visitid", txtvisitno.Text)
            objds.Clear()
            adp.Fill(objds)
            tran = objsqlhelper.con.BeginTransaction()
            If objds.Tables(0).Rows.Count > 0 = True Then
                sqlcmd = "delete from investigationdata where visitid=@visitid"
                cmd = New SqlCommand(sqlcmd, objsqlhelper.con)
                ' Commands on a connection with an open transaction must be enlisted in it, or
                ' ADO.NET refuses to run them.
                cmd.Transaction = tran
                cmd.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                cmd.ExecuteNonQuery()

            End If
            objds.Dispose()
            adp.Dispose()
            For i = 0 To dgvinvest.Rows.Count - 1
                sqlcmd = "insert into investigationdata (pid,pname,visitid,investigator,investigation,remark)values(@pid,@pname,@visitid,@investigator,@investigation,@remark)"
                Dim cm1 As New SqlCommand
                cm1 = New SqlCommand(sqlcmd, objsqlhelper.con)
                cm1.Transaction = tran
                cm1.Parameters.AddWithValue("@pid", txtpatientid.Text)
                cm1.Parameters.AddWithValue("@pname", txtpatientname.Text)
                cm1.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                ' Appending "" turns empty cells into empty strings instead of Nothing.
                cm1.Parameters.AddWithValue("@investigator", dgvinvest.Rows(i).Cells("invr").Value & "")
                cm1.Parameters.AddWithValue("@investigation", dgvinvest.Rows(i).Cells("inv").Value & "")
                cm1.Parameters.AddWithValue("@remark", dgvinvest.Rows(i).Cells("rema").Value & "")
                cm1.ExecuteNonQuery()
            Next
            tran.Commit()
        Catch ex As Exception
            If tran IsNot Nothing Then
                Try
                    tran.Rollback()
                Catch
                End Try
            End If
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PictureBox15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        Try

            investigation.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmbinvettype_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbinvettype.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                cmbinvestigation.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Leaving the group box reloads the test list with that group's distinct test names in
    ''' alphabetical order. An empty group name simply matches no rows.
    ''' </summary>
    Private Sub cmbinvettype_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbinvettype.LostFocus
        Try
            Dim adp As SqlDataAdapter
            Dim objds As DataSet
            Dim i As Integer
            adp = New SqlDataAdapter
            objds = New DataSet
            adp = New SqlDataAdapter("select distinct testname FROM investigation where groupname=@groupname ORDER BY testname", objsqlhelper.con)
            adp.SelectCommand.Parameters.AddWithValue("@groupname", cmbinvettype.Text)
            objds.Clear()
            adp.Fill(objds)
            cmbinvestigation.Items.Clear()
            For i = 0 To objds.Tables(0).Rows.Count - 1
                cmbinvestigation.Items.Add(objds.Tables(0).Rows(i).Item("testname"))
            Next
            adp.Dispose()
            objds.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button9_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.Click
        Try
            If cmbtempinvest.Text = "" Then
                MessageBox.Show("Template name can not be blank")
                Exit Sub
            End If
            Dim adp As SqlDataAdapter
            Dim objds As DataSet
            adp = New SqlDataAdapter
            objds = New DataSet

            adp = New SqlDataAdapter("select * FROM templateinvestigation where tempname = @tempname", objsqlhelper.con)
            adp.SelectCommand.Parameters.AddWithValue("@tempname", cmbtempinvest.Text)
            objds.Clear()
            adp.Fill(objds)
            ' An existing template name asks before updating. A new name is saved directly.
            If objds.Tables(0).Rows.Count > 0 = True Then
                If MsgBox("Template already exist. Do you want to update template?", vbYesNo, "Update") = vbYes Then
                    updateinvestigatintemplate()
                End If

            Else
                saveinvestigationtemplate()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button8_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        Try
            ' Deletes by template name after doubling quotes, and asks for no confirmation. The
            ' message appears whenever the statement runs, whether or not any row matched.
            sql = "delete from templateinvestigation where tempname = '" & Replace(cmbtempinvest.Text, "'", "''") & "'"
            objsqlhelper.ExecuteNonQuery(strCon, sql, Nothing, Nothing)
            MessageBox.Show("Template deleted")

        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
