' Handles printing case bills and prescriptions, switching the saved language to Marathi, deleting
' visit templates, loading investigation templates, filtering key input and totalling the
' prescription grid for the OPD form. Each print path first calls loadprintreportdata, then finds
' the doctor's id by the exact name shown in cmbdoctor. It then passes the patient id, visit
' number, doctor id and a report key string into frmprint, and either shows that form or loads the
' report and sends it to the printer. The two Marathi buttons save the language setting, refresh
' the note and dosage lists, save or update the patient, and then print a prescription.
' totalamount recomputes the sale, purchase and difference totals from the prescription grid
' whenever column 8 changes.
Imports System.Drawing.Imaging.ImageFormat
Imports System.Drawing.Imaging
Imports System.Math
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop

Imports System.Security.Cryptography
Imports HardwareMotherboardID.MotherBoardId
Imports System.Net.Mail
Imports gp.WinMessage
Imports gp.clsGlobal
Imports System.ServiceProcess
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Runtime.InteropServices
Imports gp.vellenix.Data.SqlHelper
Imports System.Configuration

Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

    'PRINT WITHOUT PREVIEW
    Private Sub PrintToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem11.Click
        ' Prints the full-size case bill with no preview. Apostrophes in the doctor name are
        ' doubled so they stay inside the SQL string literal, and the name must match a doctmast
        ' row exactly.
        Try
            Call loadprintreportdata()
            Dim rptadopter As New SqlDataAdapter
            Dim drid As Integer
            Dim rptset As New DataSet
            rptadopter = New SqlDataAdapter("select id from doctmast where name='" & cmbdoctor.Text.Replace("'", "''") & "'", objsqlhelper.con)
            rptset.Clear()
            rptadopter.Fill(rptset)
            ' If no doctor has exactly this name, Rows(0) throws and the Catch shows the error,
            ' so nothing is printed.
            drid = rptset.Tables(0).Rows(0).Item("id")

            ' A new frmprint is built for each print. Calling CrystalReportViewer1_Load directly,
            ' with e passed for both arguments, prepares the report chosen by reporttext without
            ' showing the form. PrintToPrinter(1, False, 0, 0) sends one uncollated copy, and
            ' start and end page 0 mean all pages. The form is disposed afterwards.
            Dim f As New frmprint 'Show reports
            f.MdiParent = MDIMain
            f.Dock = DockStyle.Fill

            f.Label1.Text = txtpatientid.Text
            f.visitid.Text = txtvisitno.Text
            f.lbldoctorid.Text = drid
            f.reporttext.Text = "casebill"
            f.CrystalReportViewer1_Load(e, e)

            f.rptcase1.PrintToPrinter(1, False, 0, 0)
            f.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as the full-size case bill, but it uses the "casebilla5" key and prints
    ''' rptcasea51. Any error, including a doctor name with no match, ends the handler with no
    ''' message.
    ''' </summary>
    Private Sub PrintToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem12.Click
        Try
            Call loadprintreportdata()
            Dim rptadopter As New SqlDataAdapter
            Dim drid As Integer
            Dim rptset As New DataSet
            rptadopter = New SqlDataAdapter("select id from doctmast where name='" & cmbdoctor.Text.Replace("'", "''") & "'", objsqlhelper.con)
            rptset.Clear()
            rptadopter.Fill(rptset)
            drid = rptset.Tables(0).Rows(0).Item("id")
            Dim f As New frmprint 'Show reports
            f.MdiParent = MDIMain
            f.Dock = DockStyle.Fill

            f.Label1.Text = txtpatientid.Text
            f.visitid.Text = txtvisitno.Text
            f.lbldoctorid.Text = drid
            f.reporttext.Text = "casebilla5"
            f.CrystalReportViewer1_Load(e, e)

            f.rptcasea51.PrintToPrinter(1, False, 0, 0)
            f.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Opens VitalForm modally, so the OPD form waits until it is closed.
    ''' </summary>
    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Try
            VitalForm.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Opens a new vital summary as an MDI child for the patient id in txtpatientid. An empty id
    ''' shows a prompt instead.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Try
            If txtpatientid.Text <> "" Then
                Dim vital As New vitalsummary
                vital.MdiParent = MDIMain
                vital.Dock = DockStyle.Fill
                vital.lblpatientid.Text = txtpatientid.Text
                vital.Show()
            Else
                MsgBox("Please select patient")
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Resets the three total labels to 0, then adds price, purchaseamount and diff across every
    ''' grid row. Val turns empty or non-numeric cells into 0. The labels double as running totals,
    ''' because each step reads the label back with Val.
    ''' </summary>
    Sub totalamount()
        Try
            Dim i As Integer
            lbltotalamount.Text = 0
            LabelDifference.Text = 0
            LabelPurchase.Text = 0
            If dgvprescription.Rows.Count > 0 Then
                For i = 0 To dgvprescription.Rows.Count - 1
                    lbltotalamount.Text = Val(lbltotalamount.Text) + Val(dgvprescription.Rows(i).Cells("price").Value)
                    LabelPurchase.Text = Val(LabelPurchase.Text) + Val(dgvprescription.Rows(i).Cells("purchaseamount").Value)
                    ' The running difference is rounded to 2 decimals at each row, not only at the
                    ' end.
                    LabelDifference.Text = Round(Val(LabelDifference.Text) + Val(dgvprescription.Rows(i).Cells("diff").Value), 2)

                    ' Math.Round rounds halves to even, so a price total of 30.5 gives a Rx amount
                    ' of 30, and 31.5 gives 32. With a discount of 5, the first case gives a Rx
                    ' total of 25. These two boxes are rewritten on every row, so the last row
                    ' leaves the full sum. When the grid is empty they keep their previous values.
                    TextBoxRxAmount.Text = Round(Val(lbltotalamount.Text), 0)
                    TextBoxRxTotal.Text = (Val(TextBoxRxAmount.Text) - Val(TextBoxRxDiscount.Text))
                Next i
            Else
                lbltotalamount.Text = 0
                LabelDifference.Text = 0
                LabelPurchase.Text = 0
            End If
            ' Runs for both the empty and non-empty grid, so the sale, purchase and difference
            ' boxes always mirror the labels.
            TextBoxSale.Text = lbltotalamount.Text
            TextBoxPurchase.Text = LabelPurchase.Text
            TextBoxDifference.Text = LabelDifference.Text
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only edits in column index 8 trigger a recount. Changes to other cells leave the totals as
    ''' they were until column 8 changes again.
    ''' </summary>
    Private Sub dgvprescription_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvprescription.CellValueChanged
        Try
            'When Price Of Unit Change in Prescription Datagridview then price will automatically calculated
            If e.ColumnIndex = 8 Then
                totalamount()
            End If
        Catch ex As Exception
        End Try
    End Sub
    'Medicine Group Button 
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Opens the medicine group dialog modally.
        Try
            Medgroup1.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
    'A5 SIZE PRINT AFTER PREVIEW REPORT
    Private Sub A5ViewToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5ViewToolStripMenuItem2.Click
        ' Uses the same doctor lookup as the direct-print paths with the "fcasea5" key, but calls
        ' Show instead of printing. The frmprint child stays open for the user, and the context
        ' menu is closed afterwards.
        Try
            Call loadprintreportdata()
            Dim rptadopter As New SqlDataAdapter
            Dim drid As Integer
            Dim rptset As New DataSet
            rptadopter = New SqlDataAdapter("select id from doctmast where name='" & cmbdoctor.Text.Replace("'", "''") & "'", objsqlhelper.con)
            rptset.Clear()
            rptadopter.Fill(rptset)
            drid = rptset.Tables(0).Rows(0).Item("id")
            Dim f As New frmprint 'Show reports
            f.MdiParent = MDIMain
            f.Dock = DockStyle.Fill

            f.Label1.Text = txtpatientid.Text
            f.visitid.Text = txtvisitno.Text
            f.lbldoctorid.Text = drid
            f.reporttext.Text = "fcasea5"
            f.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception
        End Try
    End Sub
    'A5 SIZE PRINT WITHOUT PREVIEW REPORT
    Private Sub PrintToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem13.Click
        ' Uses the same "fcasea5" key as the preview, but loads the report without showing it,
        ' prints frptcasea5 once to the printer and disposes the form.
        Try
            Call loadprintreportdata()
            Dim rptadopter As New SqlDataAdapter
            Dim drid As Integer
            Dim rptset As New DataSet
            rptadopter = New SqlDataAdapter("select id from doctmast where name='" & cmbdoctor.Text.Replace("'", "''") & "'", objsqlhelper.con)
            rptset.Clear()
            rptadopter.Fill(rptset)
            drid = rptset.Tables(0).Rows(0).Item("id")
            Dim f As New frmprint 'Show reports
            f.MdiParent = MDIMain
            f.Dock = DockStyle.Fill

            f.Label1.Text = txtpatientid.Text
            f.visitid.Text = txtvisitno.Text
            f.lbldoctorid.Text = drid
            f.reporttext.Text = "fcasea5"
            f.CrystalReportViewer1_Load(e, e)
            f.frptcasea5.PrintToPrinter(1, False, 0, 0)
            f.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Deletes a visit template after a Yes/No confirmation. An empty template box stops early.
    ''' Both Try blocks discard errors, so a failed delete or reload shows nothing.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Try
            Dim rptadopter As New SqlDataAdapter
            Dim rptset As New DataSet
            Dim i As Integer
            Try
                If cmbvisittemplate.Text = "" Then
                    MsgBox("Please select the template")
                    Exit Sub
                End If
                If MsgBox("Are you sure want to delete template?", MsgBoxStyle.YesNo, "Visit Template") = MsgBoxResult.Yes Then
                    ' Removes every VisitTemplates row whose Templates value equals the selected
                    ' name, so all lines stored under that template are deleted together.
                    sql = "delete from VisitTemplates where Templates = '" & cmbvisittemplate.Text.Replace("'", "''") & "'"
                    objsqlhelper.ExecuteNonQuery(vellenix.Data.SqlHelper.strCon, sql, Nothing, Nothing)
                    ' The combo box is cleared before the reload. If the DISTINCT query fails, the
                    ' list is left empty.
                    cmbvisittemplate.Items.Clear()
                    MsgBox("Visit template deleted successfully", MsgBoxStyle.Information, "Visit Template")
                    rptadopter = New SqlDataAdapter("select DISTINCT Templates from VisitTemplates", objsqlhelper.con)
                    rptset.Clear()
                    rptadopter.Fill(rptset)

                    For i = 0 To rptset.Tables(0).Rows.Count - 1
                        cmbvisittemplate.Items.Add(rptset.Tables(0).Rows(i).Item("templates"))
                    Next
                    rptset.Dispose()
                    rptadopter.Dispose()
                End If

            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Saves Marathi as the language in setting row 1, moves the tick mark to the Marathi menu item
    ''' and reloads the special-notes, dosage-remark and note lists. It then saves or updates the
    ''' patient and prints the full-size prescription. The command runs on the shared objsqlhelper
    ''' connection, so ADO.NET requires that connection to be open already.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Try
            Dim cmd As New SqlCommand
            Dim s1 As String = "update setting set language='" & "Marathi" & "' where id=1"
            cmd = New SqlCommand(s1, objsqlhelper.con)
            cmd.ExecuteNonQuery()
            MDIMain.GujaratiToolStripMenuItem.Image = Nothing
            MDIMain.HindiToolStripMenuItem.Image = Nothing
            MDIMain.EnglishToolStripMenuItem.Image = Nothing
            MDIMain.MarathiToolStripMenuItem.Image = My.Resources.tickmark
            dgvprescription.RefreshEdit()

            Call autocompletespecialnotes()
            Call getdosageremarks2()
            Call getnotes()
            ' SPNOTE on the search form rewrites the current special-note text, and its result
            ' replaces the box contents.
            TextBox22.Text = Frmserarchpatient.SPNOTE(TextBox22.Text)
            frmmedicinemaster.getdosageremarks()
            frmmedicinemaster.getnotes()
            frmmedicinemaster.cmbdosage.Text = ""
            frmmedicinemaster.cmbdosageremarks.Text = ""
            frmmedicinemaster.cmbnotes.Text = ""
            Try
                ' Turns off the three form timers before the patient save. Nothing in this handler
                ' turns them back on.
                Timer1.Enabled = False
                timeroldpatient.Enabled = False
                Timereditpatient.Enabled = False
                Dim rptadopter As SqlDataAdapter
                Dim rptset As New DataSet
                rptadopter = New SqlDataAdapter
                ' CLng throws on an empty or non-numeric patient ID. The outer Catch then shows
                ' the error and the handler stops before the print block.
                rptadopter = New SqlDataAdapter("select ID from Patientmast where ID=" & CLng(txtpatientid.Text), objsqlhelper.con)
                rptset.Clear()
                rptadopter.Fill(rptset)
                Try
                    ' If a Patientmast row comes back and its ID equals the text, the patient is
                    ' updated through both update routines. If no row comes back, Rows(0) throws
                    ' and the filtered Catch saves a new patient. An error with rows present goes
                    ' to the outer Catch, which shows it and exits before printing.
                    If rptset.Tables(0).Rows(0).Item("id") = txtpatientid.Text Then
                        updatepatient1()
                        updatepatient()
                    Else
                        SavePatient()
                    End If
                Catch ex As Exception When rptset.Tables(0).Rows.Count = 0
                    SavePatient()
                End Try
                ' Runs after either the update or the save branch, before any printing is
                ' attempted.
                chknewadded()
                viewunpaid()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
            Try
                Call loadprintreportdata()
                Dim rptadopter As New SqlDataAdapter
                Dim drid As Integer
                Dim rptset As New DataSet
                rptadopter = New SqlDataAdapter("select id from doctmast where name='" & cmbdoctor.Text.Replace("'", "''") & "'", objsqlhelper.con)
                rptset.Clear()
                rptadopter.Fill(rptset)
                drid = rptset.Tables(0).Rows(0).Item("id")

                ' Uses the default frmprint instance rather than a new one. That instance is not
                ' disposed, so its labels keep these values after printing.
                frmprint.Label1.Text = txtpatientid.Text
                frmprint.lbldoctorid.Text = drid
                frmprint.visitid.Text = txtvisitno.Text
                frmprint.reporttext.Text = "pres"
                frmprint.CrystalReportViewer1_Load(e, e)
                frmprint.rpt.PrintToPrinter(1, False, 0, 0)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Catch ex As Exception
            ' This only shows errors raised outside the inner Try blocks. Those blocks show
            ' their own.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Identical to the full-size Marathi prescription button, except that it uses the "presa5" key
    ''' and prints rpta5.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Try
            Dim cmd As New SqlCommand
            Dim s1 As String = "update setting set language='" & "Marathi" & "' where id=1"
            cmd = New SqlCommand(s1, objsqlhelper.con)
            cmd.ExecuteNonQuery()
            MDIMain.GujaratiToolStripMenuItem.Image = Nothing
            MDIMain.HindiToolStripMenuItem.Image = Nothing
            MDIMain.EnglishToolStripMenuItem.Image = Nothing
            MDIMain.MarathiToolStripMenuItem.Image = My.Resources.tickmark
            dgvprescription.RefreshEdit()

            Call autocompletespecialnotes()
            Call getdosageremarks2()
            Call getnotes()
            TextBox22.Text = Frmserarchpatient.SPNOTE(TextBox22.Text)
            frmmedicinemaster.getdosageremarks()
            frmmedicinemaster.getnotes()
            frmmedicinemaster.cmbdosage.Text = ""
            frmmedicinemaster.cmbdosageremarks.Text = ""
            frmmedicinemaster.cmbnotes.Text = ""
            Try
                Timer1.Enabled = False
                timeroldpatient.Enabled = False
                Timereditpatient.Enabled = False
                Dim rptadopter As SqlDataAdapter
                Dim rptset As New DataSet
                rptadopter = New SqlDataAdapter
                rptadopter = New SqlDataAdapter("select ID from Patientmast where ID=" & CLng(txtpatientid.Text), objsqlhelper.con)
                rptset.Clear()
                rptadopter.Fill(rptset)
                Try
                    If rptset.Tables(0).Rows(0).Item("id") = txtpatientid.Text Then
                        updatepatient1()
                        updatepatient()
                    Else
                        SavePatient()
                    End If
                Catch ex As Exception When rptset.Tables(0).Rows.Count = 0
                    SavePatient()
                End Try
                chknewadded()
                viewunpaid()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
            Try
                Call loadprintreportdata()
                Dim rptadopter As New SqlDataAdapter
                Dim drid As Integer
                Dim rptset As New DataSet
                rptadopter = New SqlDataAdapter("select id from doctmast where name='" & cmbdoctor.Text.Replace("'", "''") & "'", objsqlhelper.con)
                rptset.Clear()
                rptadopter.Fill(rptset)
                drid = rptset.Tables(0).Rows(0).Item("id")

                frmprint.Label1.Text = txtpatientid.Text
                frmprint.lbldoctorid.Text = drid
                frmprint.visitid.Text = txtvisitno.Text
                frmprint.reporttext.Text = "presa5"
                frmprint.CrystalReportViewer1_Load(e, e)
                frmprint.rpta5.PrintToPrinter(1, False, 0, 0)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Allows only digits and control keys such as Backspace. A letter or a decimal point is
    ''' rejected with a message, so "25" can be typed but "2.5" cannot.
    ''' </summary>
    Private Sub txtage_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtage.KeyPress
        Try
            If Not [Char].IsDigit(e.KeyChar) And Not [Char].IsControl(e.KeyChar) Then
                e.Handled = True
                MsgBox("Please enter a valid number")
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same digit-only rule as the age box.
    ''' </summary>
    Private Sub txtdays_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdays.KeyPress
        Try
            If Not [Char].IsDigit(e.KeyChar) And Not [Char].IsControl(e.KeyChar) Then
                e.Handled = True
                MsgBox("Please enter a valid number")
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same digit-only rule as the age box.
    ''' </summary>
    Private Sub txtmonth_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmonth.KeyPress
        Try
            If Not [Char].IsDigit(e.KeyChar) And Not [Char].IsControl(e.KeyChar) Then
                e.Handled = True
                MsgBox("Please enter a valid number")
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same digit-only rule for the PIN box.
    ''' </summary>
    Private Sub txtpin_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpin.KeyPress
        Try
            If Not [Char].IsDigit(e.KeyChar) And Not [Char].IsControl(e.KeyChar) Then
                e.Handled = True
                MsgBox("Please enter a valid number")
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Uppercases letters as they are typed, so "p" arrives as "P". Digits, spaces and punctuation
    ''' pass through unchanged.
    ''' </summary>
    Private Sub cmbcitytownvillage_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbcitytownvillage.KeyPress
        Try
            If Char.IsLetter(e.KeyChar) Then
                e.KeyChar = Char.ToUpper(e.KeyChar)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Appends the rows of the chosen investigation template to dgvinvest. J starts at the current
    ''' row count, so each added row is written at the next index. Nothing happens when no template
    ''' is selected.
    ''' </summary>
    Private Sub ButtonLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad.Click
        Try
            Dim count As Integer
            Dim k As Integer
            Dim i As Integer
            Dim J As Integer
            If cmbtempinvest.Text <> "" Then
                Dim rptadopter As New SqlDataAdapter
                Dim rptset As New DataSet
                Dim a As Integer = 0
                rptadopter = New SqlDataAdapter("Select tempname,investigator,investigation,remark from templateinvestigation where tempname='" & cmbtempinvest.Text.Replace("'", "''") & "'", objsqlhelper.con)
                rptadopter.Fill(rptset)
                J = dgvinvest.Rows.Count
                If dgvinvest.Rows.Count > 0 Then
                    ' Each template row is checked against every grid row's "inv" value. The first
                    ' duplicate shows a message and exits the whole handler. Example: a grid
                    ' holding A and B with template rows C, B, D gets C added, then stops at B, so
                    ' D is never added.
                    For a = 0 To rptset.Tables(0).Rows.Count - 1
                        For i = 0 To dgvinvest.Rows.Count - 1
                            If dgvinvest.Rows(i).Cells("inv").Value = rptset.Tables(0).Rows(a).Item("investigation") Then
                                count = 1
                                MessageBox.Show("Investigation is already exist in list")
                                Exit Sub
                            Else
                                count = 0
                            End If
                        Next
                        If count = 0 Then
                            dgvinvest.Rows.Add()
                            dgvinvest.Rows(J).Cells("invr").Value = rptset.Tables(0).Rows(a).Item("investigator")
                            dgvinvest.Rows(J).Cells("inv").Value = rptset.Tables(0).Rows(a).Item("investigation")
                            dgvinvest.Rows(J).Cells("rema").Value = rptset.Tables(0).Rows(a).Item("remark")
                            J = J + 1
                        End If
                    Next
                Else
                    ' An empty grid takes every template row with no duplicate checks, including
                    ' repeats within the template itself.
                    For k = 0 To rptset.Tables(0).Rows.Count - 1
                        dgvinvest.Rows.Add()
                        dgvinvest.Rows(J).Cells("invr").Value = rptset.Tables(0).Rows(k).Item("investigator")
                        dgvinvest.Rows(J).Cells("inv").Value = rptset.Tables(0).Rows(k).Item("investigation")
                        dgvinvest.Rows(J).Cells("rema").Value = rptset.Tables(0).Rows(k).Item("remark")
                        J = J + 1
                    Next
                End If

                rptadopter.Dispose()
                rptset.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Passes the trimmed height and weight text to BMI. Any error is discarded without a message.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Try
            BMI(txtheight.Text.Trim, txtweight.Text.Trim)
        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
