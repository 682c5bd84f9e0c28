' Event handlers for the OPD visit form. They widen pick-list dropdowns to fit their items, append
' picked text to the visit note boxes, check the age fields, and block apostrophes in note boxes.
' They also open the family account and patient search forms, and build visit reports through
' frmprint. Name and contact searches pass their input through fields on the default
' FormSearchPatient instance, then show it modally. Each report path first calls
' loadprintreportdata and then looks up the doctor's id by name. It then fills patient, visit and
' doctor ids and a report key into a new frmprint. Most handlers swallow exceptions silently.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing

Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The template is loaded only when the template combo has text. The clicked button is passed
    ''' on as sender to loadprescriptiontemplates.
    ''' </summary>
    Private Sub ButtonLoadPreTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadPreTemp.Click
        Try
            If cmbprescriptionTemp.Text <> "" Then
                loadprescriptiontemplates(sender)
            Else
                MessageBox.Show("Please select Prescription Template")
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The dropdown is widened to its widest item and never narrowed, because the starting value is
    ''' the current DropDownWidth. For example, with a width of 120 and items measuring 95 and 180
    ''' pixels, it becomes 180. If an item is not a String, the loop cast throws, the exception is
    ''' swallowed, and the width stays as it was.
    ''' </summary>
    Private Sub ComboBoxComplaints_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComplaints.DropDown
        Try
            Dim senderComboBox As ComboBox = CType(sender, ComboBox)
            Dim width As Integer = senderComboBox.DropDownWidth
            ' The Using block disposes the Graphics object made for measuring. MeasureString
            ' returns a Single width, which CInt rounds to whole pixels.
            Using g As Graphics = senderComboBox.CreateGraphics()
            Dim font As Font = senderComboBox.Font

            Dim newWidth As Integer
            For Each s As String In CType(sender, ComboBox).Items
                newWidth = CInt(g.MeasureString(s, font).Width)
                If width < newWidth Then
                    width = newWidth

                End If
            Next
            End Using
            senderComboBox.DropDownWidth = width
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same widening logic as the complaints dropdown, applied to the history list.
    ''' </summary>
    Private Sub ComboBoxHistory_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxHistory.DropDown
        Try
            Dim senderComboBox As ComboBox = CType(sender, ComboBox)
            Dim width As Integer = senderComboBox.DropDownWidth
            Using g As Graphics = senderComboBox.CreateGraphics()
            Dim font As Font = senderComboBox.Font

            Dim newWidth As Integer
            For Each s As String In CType(sender, ComboBox).Items
                newWidth = CInt(g.MeasureString(s, font).Width)
                If width < newWidth Then
                    width = newWidth
                End If
            Next
            End Using
            senderComboBox.DropDownWidth = width
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same widening logic as the complaints dropdown, applied to the investigation list.
    ''' </summary>
    Private Sub ComboBoxInvestigation_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxInvestigation.DropDown
        Try
            Dim senderComboBox As ComboBox = CType(sender, ComboBox)
            Dim width As Integer = senderComboBox.DropDownWidth
            Using g As Graphics = senderComboBox.CreateGraphics()
            Dim font As Font = senderComboBox.Font

            Dim newWidth As Integer
            For Each s As String In CType(sender, ComboBox).Items
                newWidth = CInt(g.MeasureString(s, font).Width)
                If width < newWidth Then
                    width = newWidth
                End If
            Next
            End Using
            senderComboBox.DropDownWidth = width
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same widening logic as the complaints dropdown, applied to the findings list.
    ''' </summary>
    Private Sub ComboBoxFindings_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFindings.DropDown
        Try
            Dim senderComboBox As ComboBox = CType(sender, ComboBox)
            Dim width As Integer = senderComboBox.DropDownWidth
            Using g As Graphics = senderComboBox.CreateGraphics()
            Dim font As Font = senderComboBox.Font

            Dim newWidth As Integer
            For Each s As String In CType(sender, ComboBox).Items
                newWidth = CInt(g.MeasureString(s, font).Width)
                If width < newWidth Then
                    width = newWidth
                End If
            Next
            End Using
            senderComboBox.DropDownWidth = width
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same widening logic as the complaints dropdown, applied to the provisional diagnosis list.
    ''' </summary>
    Private Sub ComboBoxProvisional_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxProvisional.DropDown
        Try
            Dim senderComboBox As ComboBox = CType(sender, ComboBox)
            Dim width As Integer = senderComboBox.DropDownWidth
            Using g As Graphics = senderComboBox.CreateGraphics()
            Dim font As Font = senderComboBox.Font

            Dim newWidth As Integer
            For Each s As String In CType(sender, ComboBox).Items
                newWidth = CInt(g.MeasureString(s, font).Width)
                If width < newWidth Then
                    width = newWidth
                End If
            Next
            End Using
            senderComboBox.DropDownWidth = width
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same widening logic as the complaints dropdown, applied to the remarks list.
    ''' </summary>
    Private Sub ComboBoxRemarks_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxRemarks.DropDown
        Try
            Dim senderComboBox As ComboBox = CType(sender, ComboBox)
            Dim width As Integer = senderComboBox.DropDownWidth
            Using g As Graphics = senderComboBox.CreateGraphics()
            Dim font As Font = senderComboBox.Font

            Dim newWidth As Integer
            For Each s As String In CType(sender, ComboBox).Items
                newWidth = CInt(g.MeasureString(s, font).Width)
                If width < newWidth Then
                    width = newWidth
                End If
            Next
            End Using
            senderComboBox.DropDownWidth = width
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Appends the picked complaint, and adds the duration only when TextBoxSince has text. For
    ''' example, an empty box with "Fever", since "3" and duration "Days" gives "Fever 3 Days".
    ''' Adding "Cough" with since empty then gives "Fever 3 Days, Cough". ComboBoxDuration is
    ''' ignored whenever TextBoxSince is empty.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Try
            If txtcomplaints.Text = "" Then
                If TextBoxSince.Text = "" Then
                    txtcomplaints.Text = ComboBoxComplaints.Text
                Else
                    txtcomplaints.Text = ComboBoxComplaints.Text & " " & TextBoxSince.Text & " " & ComboBoxDuration.Text
                End If
            Else
                If TextBoxSince.Text = "" Then
                    txtcomplaints.Text = txtcomplaints.Text & ", " & ComboBoxComplaints.Text
                Else
                    txtcomplaints.Text = txtcomplaints.Text & ", " & ComboBoxComplaints.Text & " " & TextBoxSince.Text & " " & ComboBoxDuration.Text
                End If
            End If
            ' Focus returns to the complaints combo so the next complaint can be picked straight
            ' away.
            ComboBoxComplaints.Focus()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same comma-joined append as the complaints button, without a duration. The first entry goes
    ''' in bare and later ones are joined with ", ".
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Try
            If txtpastmedicalhistory.Text = "" Then
                txtpastmedicalhistory.Text = ComboBoxHistory.Text
            Else
                txtpastmedicalhistory.Text = txtpastmedicalhistory.Text & ", " & ComboBoxHistory.Text
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Appends the picked investigation to the investigation box, using ", " between entries.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Try
            If txtinvistigation.Text = "" Then
                txtinvistigation.Text = ComboBoxInvestigation.Text
            Else
                txtinvistigation.Text = txtinvistigation.Text & ", " & ComboBoxInvestigation.Text
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Appends the picked finding to the findings box, using ", " between entries.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Try
            If txtfindings.Text = "" Then
                txtfindings.Text = ComboBoxFindings.Text
            Else
                txtfindings.Text = txtfindings.Text & ", " & ComboBoxFindings.Text
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Text from the provisional diagnosis combo is appended to the final diagnosis box.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Try
            If txtfinaldiagnosis.Text = "" Then
                txtfinaldiagnosis.Text = ComboBoxProvisional.Text
            Else
                txtfinaldiagnosis.Text = txtfinaldiagnosis.Text & ", " & ComboBoxProvisional.Text
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Appends the picked remark to the visit remarks box, using ", " between entries.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click

        Try
            If txtvisitremarks.Text = "" Then
                txtvisitremarks.Text = ComboBoxRemarks.Text
            Else
                txtvisitremarks.Text = txtvisitremarks.Text & ", " & ComboBoxRemarks.Text
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only the upper bound is checked: 120 passes and 121 clears the box and returns focus. On
    ''' empty or non-numeric text, CInt throws and the catch leaves the text untouched.
    ''' </summary>
    Private Sub txtage_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtage.Leave
        Try
            If CInt(txtage.Text) > 120 Then
                MsgBox("Age can not be greater than 120")
                txtage.Text = ""
                txtage.Focus()

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' 11 passes, while 12 or more clears the box and refocuses it. Empty or non-numeric text is
    ''' left as typed, because the CInt failure is swallowed.
    ''' </summary>
    Private Sub txtmonth_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmonth.Leave
        Try
            If CInt(txtmonth.Text) > 11 Then
                MsgBox("Month can not be greater than 11")
                txtmonth.Text = ""
                txtmonth.Focus()

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' 30 passes, while 31 or more clears the box and refocuses it. Non-numeric text is left as
    ''' typed.
    ''' </summary>
    Private Sub txtdays_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdays.Leave
        Try
            If CInt(txtdays.Text) > 30 Then
                MsgBox("Days can not be greater than 30")
                txtdays.Text = ""
                txtdays.Focus()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The "Paid Unpaid" permission is checked for the user name shown on MDIMain. If granted, a
    ''' familyaccount form opens as a filling MDI child, seeded with this visit's family id and
    ''' name.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Try
            If permissions.ChkUserPermission(MDIMain.lbluname.Text, "Paid Unpaid", "true") Then
                If cmbfamilyname.Text = "" Then
                    MsgBox("Please select family first")
                Else
                    Dim tp As New familyaccount
                    tp.MdiParent = MDIMain
                    tp.Dock = DockStyle.Fill
                    tp.TXTFID.Text = txtfamilyid.Text
                    tp.txtfamilyname.Text = cmbfamilyname.Text
                    tp.Show()
                End If
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Opens the visit report on screen. The doctor's id is found by the name in cmbdoctor. The
    ''' inner catch shows the error message, for example when no doctor row matches and Rows(0)
    ''' fails.
    ''' </summary>
    Private Sub ViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewToolStripMenuItem.Click
        Try
            Try
                loadprintreportdata()
                Dim dadoctor As New SqlDataAdapter, updatecommand As SqlCommandBuilder
                Dim dse As New DataSet, i As Integer
                Dim doctorid As Integer
                dadoctor = New SqlDataAdapter("select id from doctmast where name=@name", con)
                dadoctor.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
                dse.Clear()
                dadoctor.Fill(dse)
                ' If several doctors share the name, the first row returned is used.
                doctorid = dse.Tables(0).Rows(0).Item("id")
                Dim tp3 As New frmprint
                tp3.MdiParent = MDIMain
                tp3.Dock = DockStyle.Fill
                tp3.Label1.Text = txtpatientid.Text
                ' The Integer id is converted implicitly to text for the label.
                tp3.lbldoctorid.Text = doctorid
                tp3.visitid.Text = txtvisitno.Text
                ' The key "case3" is what this view and the matching print path put in reporttext.
                tp3.reporttext.Text = "case3"
                tp3.Show()
                ContextMenuStrip1.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Prints the same "case3" report without showing frmprint. The form is set up as for viewing,
    ''' then its CrystalReportViewer1_Load handler is called directly with e for both arguments.
    ''' That call builds rptcase3 before printing.
    ''' </summary>
    Private Sub PrintToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem14.Click
        Try
            loadprintreportdata()
            Dim dadoctor As New SqlDataAdapter, updatecommand As SqlCommandBuilder
            Dim dse As New DataSet, i As Integer
            Dim doctorid As Integer
            dadoctor = New SqlDataAdapter("select id from doctmast where name=@name", con)
            dadoctor.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            dse.Clear()
            dadoctor.Fill(dse)
            doctorid = dse.Tables(0).Rows(0).Item("id")
            Dim tp3 As New frmprint
            tp3.MdiParent = MDIMain
            tp3.Dock = DockStyle.Fill
            tp3.Label1.Text = txtpatientid.Text
            tp3.visitid.Text = txtvisitno.Text
            tp3.lbldoctorid.Text = doctorid
            tp3.reporttext.Text = "case3"
            tp3.CrystalReportViewer1_Load(e, e)
            ' PrintToPrinter(1, False, 0, 0) prints one uncollated copy, and start and end page 0
            ' select all pages.
            tp3.rptcase3.PrintToPrinter(1, False, 0, 0)
            ' The report is closed and the hidden form disposed, because the form was never shown
            ' and would otherwise stay alive.
            tp3.rptcase3.Close()
            tp3.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' Typed apostrophes are discarded in the complaints box. KeyPress sees only keystrokes, so
    ''' pasted text is not filtered.
    ''' </summary>
    Private Sub txtcomplaints_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcomplaints.KeyPress
        Try
            If e.KeyChar = "'" Then e.Handled = True
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Typed apostrophes are discarded in the past history box.
    ''' </summary>
    Private Sub txtpastmedicalhistory_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpastmedicalhistory.KeyPress
        Try
            If e.KeyChar = "'" Then e.Handled = True
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Typed apostrophes are discarded in the investigation box.
    ''' </summary>
    Private Sub txtinvistigation_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtinvistigation.KeyPress
        Try
            If e.KeyChar = "'" Then e.Handled = True
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Typed apostrophes are discarded in the findings box.
    ''' </summary>
    Private Sub txtfindings_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtfindings.KeyPress
        Try
            If e.KeyChar = "'" Then e.Handled = True
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Typed apostrophes are discarded in the final diagnosis box.
    ''' </summary>
    Private Sub txtfinaldiagnosis_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtfinaldiagnosis.KeyPress
        Try
            If e.KeyChar = "'" Then e.Handled = True
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Typed apostrophes are discarded in the visit remarks box.
    ''' </summary>
    Private Sub txtvisitremarks_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtvisitremarks.KeyPress
        Try
            If e.KeyChar = "'" Then e.Handled = True
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Typed apostrophes are discarded in the procedure box.
    ''' </summary>
    Private Sub txtprocedure_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtprocedure.KeyPress
        Try
            If e.KeyChar = "'" Then e.Handled = True
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Pressing Enter moves focus to Buttonadd, so the remark can be followed by the add button.
    ''' </summary>
    Private Sub TextBoxInvestRemark_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxInvestRemark.KeyDown
        Try
            If e.KeyCode = Keys.Return Then
                Buttonadd.Focus()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Typed apostrophes are discarded in the investigation remark box, as in the other note boxes.
    ''' </summary>
    Private Sub TextBoxInvestRemark_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxInvestRemark.KeyPress
        Try
            If e.KeyChar = "'" Then
                e.Handled = True
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Hands up to three name words to FormSearchPatient and opens it modally. Fields not assigned
    ''' on this run keep their earlier values. For example, a search for "A B C" followed by one for
    ''' "D" leaves str2 = "B" and str3 = "C".
    ''' </summary>
    Private Sub ButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        Try
            Dim ptname As String = txtpatientname.Text.Trim()
            Dim strarr(), words As String
            ' Splits on spaces; two spaces in a row give no empty word.
            strarr = ptname.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            ' count always ends equal to strarr.Length.
            Dim count As Integer = 0
            For Each words In strarr
                count = count + 1
            Next
            ' Only the first 3 words are passed on.
            If count = 1 Then
                FormSearchPatient.str1 = strarr(0).ToString
            End If
            If count = 2 Then
                FormSearchPatient.str1 = strarr(0).ToString
                FormSearchPatient.str2 = strarr(1).ToString
            End If
            If count >= 3 Then
                FormSearchPatient.str1 = strarr(0).ToString
                FormSearchPatient.str2 = strarr(1).ToString
                FormSearchPatient.str3 = strarr(2).ToString
            End If
            ' An empty box gives no words; this clears str1, str2 and str3.
            If txtpatientname.Text = "" Then
                FormSearchPatient.str1 = ""
                FormSearchPatient.str2 = ""
                FormSearchPatient.str3 = ""
            End If
            FormSearchPatient.Label6.Text = "OPD"
            ' which is "1" for this name search and "2" for the contact search below.
            ' FormSearchPatient reads it after ShowDialog opens the form.
            FormSearchPatient.which = "1"
            FormSearchPatient.ShowDialog()


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The contact search runs only when the box is not empty. The trimmed number goes into
    ''' FormSearchPatient.ptname, with which set to "2".
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Try
            If txtcontactno.Text <> "" Then
                FormSearchPatient.Label6.Text = "OPD"
                FormSearchPatient.which = "2"
                FormSearchPatient.ptname = txtcontactno.Text.Trim()
                FormSearchPatient.ShowDialog()

            Else
                MessageBox.Show("Please enter contact number")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same setup as the "case3" view, but with the report key "presbillthermal". Unlike that view,
    ''' any failure here, such as an unknown doctor name, is swallowed without a message.
    ''' </summary>
    Private Sub ThermalViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThermalViewToolStripMenuItem.Click
        Try
            loadprintreportdata()
            Dim dadoctor As New SqlDataAdapter, updatecommand As SqlCommandBuilder
            Dim dse As New DataSet, i As Integer
            Dim doctorid As Integer
            dadoctor = New SqlDataAdapter("select id from doctmast where name=@name", con)
            dadoctor.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            dse.Clear()
            dadoctor.Fill(dse)
            doctorid = dse.Tables(0).Rows(0).Item("id")
            Dim tp3 As New frmprint
            tp3.MdiParent = MDIMain
            tp3.Dock = DockStyle.Fill
            tp3.Label1.Text = txtpatientid.Text
            tp3.lbldoctorid.Text = doctorid
            tp3.visitid.Text = txtvisitno.Text
            ' This key matches the one used by the thermal print path below.
            tp3.reporttext.Text = "presbillthermal"
            tp3.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Prints the thermal report without showing frmprint. It uses the same direct
    ''' CrystalReportViewer1_Load call as the "case3" print, then prints prthermal instead of
    ''' rptcase3.
    ''' </summary>
    Private Sub PrintToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem15.Click
        Try
            loadprintreportdata()
            Dim dadoctor As New SqlDataAdapter, updatecommand As SqlCommandBuilder
            Dim dse As New DataSet, i As Integer
            Dim doctorid As Integer
            dadoctor = New SqlDataAdapter("select id from doctmast where name=@name", con)
            dadoctor.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            dse.Clear()
            dadoctor.Fill(dse)
            doctorid = dse.Tables(0).Rows(0).Item("id")
            Dim tp3 As New frmprint
            tp3.MdiParent = MDIMain
            tp3.Dock = DockStyle.Fill
            tp3.Label1.Text = txtpatientid.Text
            tp3.lbldoctorid.Text = doctorid
            tp3.visitid.Text = txtvisitno.Text
            tp3.reporttext.Text = "presbillthermal"
            tp3.CrystalReportViewer1_Load(e, e)
            ' One uncollated copy is printed, and pages 0 to 0 select the whole report.
            tp3.prthermal.PrintToPrinter(1, False, 0, 0)
            tp3.prthermal.Close()
            ' Disposing the hidden form after closing prthermal releases it, since the form was
            ' never shown.
            tp3.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
