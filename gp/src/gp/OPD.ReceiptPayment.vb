' Handles events on the OPD form for patient details, allergy selection, theming and receipt
' payment. Rows of the setting table drive behaviour: ids 2 and 3 are read as integer ARGB colours
' for backgrounds and tooltips, and id 6 chooses between an inline receipt panel ("AFTER") and a
' separate opdreceipt form ("BEFORE"). Allergies travel as comma-terminated text in txtallergy:
' Button2 writes it from the ticked druglist items and fillallery reads it back to re-tick them.
' Payment fields are chained: paymenttype sets txtpaid, whose TextChanged recomputes txtunpaid
' from TextBoxTotalAmount. Most handlers swallow exceptions, so a failure leaves the screen as it
' was.
Imports System.Data
Imports System.Data.SqlClient
Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click

    End Sub

    ''' <summary>
    ''' Any exception from checkrec is ignored, so editing the grid is never interrupted.
    ''' </summary>
    Private Sub dgvreceipt_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvreceipt.CellValueChanged
        Try
            checkrec()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lbloldpatient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbloldpatient.Click

    End Sub

    Private Sub dtpbirthdt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpbirthdt.ValueChanged
        Try

            ageautocalculate()
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Fills the years, months and days boxes from the birth date picker and today. Both dates go
    ''' through ToShortDateString and back to DateTime, which drops the time of day so only calendar
    ''' dates reach Age; that round trip uses the current culture's date format. If anything throws,
    ''' the three boxes keep their previous values.
    ''' </summary>
    Sub ageautocalculate()
        Dim lng1, lng2, lng3 As Long, lng4, lng5, lng6 As Long
        Try
            Dim birthdt As DateTime
            Dim pesentdate As DateTime

            birthdt = dtpbirthdt.Value.ToShortDateString

            pesentdate = Now.ToShortDateString

            ' fage is a form-level field, so the last computed Age stays available to other
            ' members after this returns.
            fage = New Age(birthdt, pesentdate)
            txtage.Text = fage.Years
            txtmonth.Text = fage.Months
            txtdays.Text = fage.Days

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' On a three-state checkbox, Indeterminate matches neither test and leaves the picker's
    ''' Enabled as it was, whereas the follow-up date handlers use Else and disable their picker in
    ''' that case.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIRTHDATECHK.CheckedChanged
        If BIRTHDATECHK.CheckState = CheckState.Checked Then
            dtpbirthdt.Enabled = True
        End If
        If BIRTHDATECHK.CheckState = CheckState.Unchecked Then
            dtpbirthdt.Enabled = False
        End If
    End Sub

    Private Sub CHKBOXFOLLOUPDATE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CHKBOXFOLLOUPDATE.CheckState = CheckState.Checked Then
            dtpfollowupdt.Enabled = True

        Else
            dtpfollowupdt.Enabled = False

        End If

    End Sub

    Private Sub MedicineMastBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedicineMastBindingSource.CurrentChanged
        Dim adp As New SqlDataAdapter
        adp = New SqlDataAdapter("select id,name from view_medicine", objsqlhelper.con)
        ' Fill needs DataSource to be a DataSet or DataTable. Rows are loaded only while the
        ' list is still empty; the table is not cleared first.
        If MedicineMastBindingSource.Count = 0 Then
            adp.Fill(MedicineMastBindingSource.DataSource)
        End If
    End Sub

    Private Sub CHKBOXFOLLOUPDATE_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHKBOXFOLLOUPDATE.CheckedChanged
        If CHKBOXFOLLOUPDATE.CheckState = CheckState.Checked Then
            dtpfollowupdt.Enabled = True

        Else
            dtpfollowupdt.Enabled = False

        End If
    End Sub
    ''' <summary>
    ''' Writes "0" into each of the height, weight, BMI and receipt total boxes that is empty, so
    ''' code reading them afterwards sees a number. A box holding any text, even spaces, is left
    ''' alone. Returns nothing.
    ''' </summary>
    Public Function CHECKREQUIRE()
        Try
            If txtheight.Text = "" Then
                txtheight.Text = 0
            End If
            If txtweight.Text = "" Then
                txtweight.Text = 0
            End If
            If txtbmi.Text = "" Then
                txtbmi.Text = 0
            End If
            If txtreceipttotal.Text = "" Then
                txtreceipttotal.Text = 0
            End If

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Shows the allergy picker and re-ticks drugs from the current txtallergy text. fill is False,
    ''' so druglist must already hold the drug names.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnaddallergy.Click
        Try
            Panel2.Visible = True
            fillallery(True, False)


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' With fill True, every name from drugmast is appended to druglist without clearing it, so two
    ''' such calls list each drug twice. With check True, all ticks are cleared, then each item
    ''' whose text exactly equals one comma-separated piece of txtallergy is ticked. Returns
    ''' nothing.
    ''' </summary>
    Public Function fillallery(ByVal check As Boolean, ByVal fill As Boolean)
        Try

            If fill = True Then
                Dim sdptype As New SqlDataAdapter
                Dim dtptype As New DataSet

                sdptype = New SqlDataAdapter("select name from drugmast", objsqlhelper.con)
                dtptype.Clear()
                sdptype.Fill(dtptype)
                For i = 0 To dtptype.Tables(0).Rows.Count - 1
                    druglist.Items.Add(dtptype.Tables(0).Rows(i)("name"))
                Next
            End If

            If check = True Then
                For i = 0 To druglist.Items.Count - 1
                    If druglist.Items(i).Checked = True Then
                        druglist.Items(i).Checked = False
                    End If
                Next

                Dim strarr() As String
                Dim strallergy As String = txtallergy.Text

                Dim i1 As Char
                Dim k As Integer = 0
                Dim strcomacount As Integer = 0

                ' Counts commas: assigning Substring(j) to a Char keeps only its first character,
                ' the one at index j.
                For j = 0 To txtallergy.Text.Length - 1
                    i1 = txtallergy.Text.Substring(j)
                    If i1 = "," Then
                        strcomacount = strcomacount + 1
                    End If
                Next
                ' For "Aspirin,Penicillin," Split gives "Aspirin", "Penicillin" and a trailing
                ' empty string. Matching is case-sensitive and untrimmed, so " Penicillin" with a
                ' leading space ticks nothing.
                strarr = strallergy.Split(",")
                For i2 = 0 To strarr.Length - 1
                    For j1 = 0 To druglist.Items.Count - 1
                        If druglist.Items(j1).Text = strarr(i2).ToString() Then
                            druglist.Items(j1).Checked = True
                        End If


                    Next

                Next
            End If
        Catch ex As Exception

        End Try

    End Function
    ''' <summary>
    ''' Rebuilds the allergy text from the ticked drugs in list order, each followed by a comma:
    ''' ticking A and B gives "A,B,". With nothing ticked, allergy stays Nothing, which VB treats as
    ''' equal to "", and the text box is emptied. The panel is then hidden.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim allergy As String
        Try
            For x As Integer = 0 To druglist.CheckedItems.Count - 1
                If allergy = "" Then
                    allergy = druglist.CheckedItems(x).Text & ","
                Else
                    allergy = allergy & druglist.CheckedItems(x).Text & ","
                End If

            Next
            txtallergy.Text = allergy
            Panel2.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Closes the picker without touching txtallergy. Ticks made since opening are undone the next
    ''' time it opens, because fillallery resets them from the text.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Panel2.Visible = False
    End Sub

    Private Sub dgvreceipt_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvreceipt.CellValidating
        Try
            checkrec()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtfindings_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Findings.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtfinaldiagnosis_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            finaldiagnosis.ShowDialog()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub txtvisitremarks_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Remarks.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' which and the family name are set on the shared SearchFamily instance before ShowDialog, so
    ''' the dialog has them when it opens.
    ''' </summary>
    Private Sub PictureBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Try


            SearchFamily.which = 1
            SearchFamily.txtfamilyname.Text = cmbfamilyname.Text
            SearchFamily.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Paints a diagonal gradient from beige to the colour stored as an integer ARGB value in
    ''' setting row 2. The query runs on every repaint, so a changed setting shows at the next
    ''' paint. A missing or non-numeric value throws, and the gradient is skipped. The brush is
    ''' created per paint and disposed here.
    ''' </summary>
    Private Sub OPD_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            Dim brush As Brush
            Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
            brush = New Drawing2D.LinearGradientBrush(rect, Color.Beige, Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=2", "language", 0, 0))), Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(brush, rect)
            brush.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same gradient as the form. The rectangle takes the form's size rather than the page's, so
    ''' the whole page is covered and the overflow is clipped.
    ''' </summary>
    Private Sub TabPage1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage1.Paint
        Try
            Dim brush As Brush
            Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
            brush = New Drawing2D.LinearGradientBrush(rect, Color.Beige, Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=2", "language", 0, 0))), Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(brush, rect)
            brush.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same painting as TabPage1, with a fresh settings query on each repaint.
    ''' </summary>
    Private Sub TabPage2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage2.Paint
        Try
            Dim brush As Brush
            Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
            brush = New Drawing2D.LinearGradientBrush(rect, Color.Beige, Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=2", "language", 0, 0))), Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(brush, rect)
            brush.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same painting as TabPage1, again sized to the whole form.
    ''' </summary>
    Private Sub TabPager_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPager.Paint
        Try
            Dim brush As Brush
            Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
            brush = New Drawing2D.LinearGradientBrush(rect, Color.Beige, Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=2", "language", 0, 0))), Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(brush, rect)
            brush.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Tooltip colours come from setting rows 2 (background) and 3 (text), read again each time a
    ''' tooltip pops up.
    ''' </summary>
    Private Sub ToolTip1_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup
        Try
            ToolTip1.BackColor = Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=2", "language", 0, 0)))
            ToolTip1.ForeColor = Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=3", "language", 0, 0)))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' which is set to "OPD" on the shared medicine master instance before it opens modally.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Try
            frmmedicinemaster.which = "OPD"
            frmmedicinemaster.ShowDialog()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub OPD_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged

    End Sub

    Private Sub txtpastmedicalhistory_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)


    End Sub

    Private Sub txtfinaldiagnosis_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtfindings_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtvisitremarks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtinvistigation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Vaccine.Show()

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Each click creates a new Vaccine form as an MDI child that fills the main window, so
    ''' repeated clicks open separate copies.
    ''' </summary>
    Private Sub PictureBox3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxvaccine.Click
        Try
            Dim frm As New Vaccine
            frm.MdiParent = MDIMain
            frm.Dock = DockStyle.Fill
            frm.Show()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Runs alongside CheckBox1_CheckedChanged for the same checkbox. Both set the same Enabled
    ''' value, so their order does not matter.
    ''' </summary>
    Private Sub BIRTHDATECHK_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BIRTHDATECHK.CheckStateChanged
        Try
            If BIRTHDATECHK.CheckState = CheckState.Checked Then
                dtpbirthdt.Enabled = True
            End If
            If BIRTHDATECHK.CheckState = CheckState.Unchecked Then
                dtpbirthdt.Enabled = False
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Pairs with CHKBOXFOLLOUPDATE_CheckedChanged_1 on the same checkbox. Both compute the same
    ''' Enabled value, so firing twice is harmless.
    ''' </summary>
    Private Sub CHKBOXFOLLOUPDATE_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHKBOXFOLLOUPDATE.CheckStateChanged

        Try
            If CHKBOXFOLLOUPDATE.CheckState = CheckState.Checked Then
                dtpfollowupdt.Enabled = True

            Else
                dtpfollowupdt.Enabled = False

            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Appends TextBox221 to TextBox22 with "|" between entries and no leading separator: "a" then
    ''' "b" gives "a|b". An empty TextBox221 still appends, giving "a|".
    ''' </summary>
    Private Sub PictureBox3_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Try
            If TextBox22.Text = "" Then
                TextBox22.Text = TextBox221.Text
            Else
                TextBox22.Text = TextBox22.Text & "|" & TextBox221.Text
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' True shows every control on the third tab (index 2). If receiptno is empty, it is set to one
    ''' more than the highest stored receipt number; that check sits inside the loop, so only the
    ''' first pass finds it empty, and a tab with no controls assigns nothing. False hides every
    ''' control on that tab, then makes GENERATEREC visible again. Returns nothing.
    ''' </summary>
    Public Function checkrec(ByVal yesno As Boolean)
        Try
            If yesno = True Then
                For i As Integer = 0 To TabControl1.TabPages(2).Controls.Count - 1
                    TabControl1.TabPages(2).Controls.Item(i).Visible = True
                    If receiptno.Text = "" Then
                        ' If the highest receiptno is 41, the box gets 42. The number is only
                        ' shown here; nothing is written to receiptdetails.
                        receiptno.Text = CInt(objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "Select max(receiptno) from receiptdetails")) + 1
                    End If
                Next

            End If

            If yesno = False Then
                For i As Integer = 0 To TabControl1.TabPages(2).Controls.Count - 1

                    TabControl1.TabPages(2).Controls.Item(i).Visible = False

                Next

                GENERATEREC.Visible = True
            End If

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Setting row 6 chooses the receipt flow. "AFTER" opens the inline receipt panel once
    ''' Validation passes. "BEFORE" opens a separate opdreceipt child form if the current user holds
    ''' the OPDReceipt permission. Any other value does nothing, and a missing row throws and is
    ''' swallowed.
    ''' </summary>
    Private Sub GENERATEREC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GENERATEREC.Click
        Try

            Dim sdp As New SqlDataAdapter
            Dim dt As New DataSet

            sdp = New SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
            dt.Clear()
            sdp.Fill(dt)
            If dt.Tables(0).Rows(0).Item("language") = "AFTER" Then

                If Validation() = True Then
                    PanelReceipt.Visible = True
                    Label4.Visible = True
                    receiptno.Visible = True
                    If receiptno.Text = "" Then
                        ' An existing number is kept, so reopening the panel does not advance it.
                        receiptno.Text = CInt(objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "Select max(receiptno) from receiptdetails")) + 1
                    End If
                    ' Defaults to cash and full payment. If "Fullpayment" is one of paymenttype's
                    ' items, setting its text can raise SelectedIndexChanged, which copies the
                    ' total into txtpaid.
                    ComboBoxPaymentMode.Text = "Cash"
                    paymenttype.Text = "Fullpayment"
                    Timereditpatient.Enabled = True
                    Timereditpatient.Start()

                    ComboBoxReceiptDescription.Focus()
                End If


            ElseIf dt.Tables(0).Rows(0).Item("language") = "BEFORE" Then

                If permissions.ChkUserPermission(MDIMain.lbluname.Text, "OPDReceipt", "true") Then
                    Dim frm As New opdreceipt
                    frm.MdiParent = MDIMain
                    frm.Dock = DockStyle.Fill
                    frm.Show()
                Else
                    MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only digits and Backspace get through from the keyboard, so typed input stays a non-negative
    ''' whole number.
    ''' </summary>
    Private Sub txtpaid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpaid.KeyPress
        Try
            If (Not Char.IsDigit(e.KeyChar)) And (Not e.KeyChar = ChrW(Keys.Back)) Then

                e.Handled = True

            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Unpaid is total minus paid, in whole numbers. When paid exceeds total, both are reset, and
    ''' setting txtpaid to 0 re-enters this handler, which puts unpaid back to the full total.
    ''' Example: total 500 and paid 600 give -100, so after the nested run paid is 0 and unpaid is
    ''' 500. An empty or non-numeric box makes CInt throw and leaves unpaid unchanged.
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
    ''' Fullpayment copies the total into txtpaid, whose TextChanged then also sets unpaid to 0. Any
    ''' other type makes txtpaid editable. Partpayment starts with paid at 0 and unpaid equal to the
    ''' total.
    ''' </summary>
    Private Sub paymenttype_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles paymenttype.SelectedIndexChanged
        Try
            If paymenttype.Text = "Fullpayment" Then
                txtpaid.Text = TextBoxTotalAmount.Text
                txtunpaid.Text = 0
            Else
                txtpaid.ReadOnly = False
            End If
            If paymenttype.Text = "Partpayment" Then
                txtpaid.Text = 0
                txtunpaid.Text = TextBoxTotalAmount.Text
            End If
        Catch ex As Exception

        End Try


    End Sub

End Class
End Namespace
