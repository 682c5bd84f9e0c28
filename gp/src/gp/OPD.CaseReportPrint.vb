' Handles receipt entry, discount arithmetic, reordering of prescription rows, the patient-history
' check and the opening or printing of reports for the OPD form. Each report handler follows one
' path. It calls loadprintreportdata, looks up the doctor id for the name in cmbdoctor in
' doctmast, and fills a new frmprint with the patient id, visit number, doctor id and a report key
' in reporttext. It then either shows that form as an MDI child or loads and prints it without
' showing it. Receipt handlers keep DataGridViewReceipt and the total boxes in step by summing the
' amount column again after every add or delete. Option Strict Off lets numbers be assigned
' straight to Text properties.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Imports System
Imports System.Runtime.InteropServices


Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' On Enter, works out the discount percent and the net total from the gross in
    ''' txtreceipttotalamt. For example, gross 500 and discount 75 give 15 percent, a total of 425
    ''' and 425 paid. Val reads only a leading number, so a non-numeric discount counts as 0.
    ''' </summary>
    Private Sub TextBoxDiscount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDiscount.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' An empty or zero gross gets the message and nothing is divided. A non-numeric
                ' gross makes CDbl throw, and the empty Catch then leaves every box unchanged with
                ' no message.
                If txtreceipttotalamt.Text <> "" AndAlso CDbl(txtreceipttotalamt.Text) <> 0 Then
                    TextBoxDiscountPercent.Text = Math.Round((Val(TextBoxDiscount.Text) / Val(txtreceipttotalamt.Text)) * 100, 2)
                    ' Math.Round with 0 digits rounds half to even, so 500 minus 12.5 gives 487.5,
                    ' which becomes 488. The percent is kept to 2 decimals.
                    TextBoxTotalAmount.Text = Math.Round(Val(txtreceipttotalamt.Text) - Val(TextBoxDiscount.Text), 0)
                    txtpaid.Text = TextBoxTotalAmount.Text
                Else
                    MessageBox.Show("Please enter proper gross amount")
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the "casenew" report as an MDI child and passes the referral name. This is the only
    ''' report handler whose Catch shows the error text, so an unknown doctor name produces a
    ''' visible message here.
    ''' </summary>
    Private Sub CaseReport3ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaseReport3ToolStripMenuItem1.Click
        Try
            ' Runs before the doctor lookup, so it still runs when the lookup later fails and no
            ' report opens.
            loadprintreportdata()
            Dim adp As New SqlDataAdapter
            Dim dssearch As New DataSet
            Dim strquery As String
            strquery = "select id from doctmast where name=@name"
            ' The doctor name is bound as a parameter rather than joined into the SQL. Fill opens
            ' and closes objsqlhelper.con itself if it is closed.
            adp = New SqlDataAdapter(strquery, objsqlhelper.con)
            adp.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            dssearch.Clear()
            adp.Fill(dssearch)

            Dim doctorid As Integer
            ' With no doctor of that name, Rows(0) throws and the Catch shows the error, so no
            ' report opens. If several doctors share a name, the first row returned is used.
            doctorid = dssearch.Tables(0).Rows(0)("id")

            Dim newMDIChild As New frmprint
            newMDIChild.MdiParent = MDIMain
            newMDIChild.Dock = DockStyle.Fill
            newMDIChild.Label1.Text = txtpatientid.Text
            ' The Integer id becomes text through implicit conversion.
            newMDIChild.lbldoctorid.Text = doctorid

            newMDIChild.visitid.Text = txtvisitno.Text
            ' refname is set only by this handler and the two casenew6 and casenew7 view handlers.
            ' The bill and print handlers leave it unset.
            newMDIChild.refname = cmbreferedto.Text
            newMDIChild.reporttext.Text = "casenew"
            newMDIChild.Show()
            ' Closes the context menu once the report form is shown.
            ContextMenuStrip1.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Same flow as the case report, using the key "medicinebilla4". Both Try blocks have empty
    ''' Catches, so any failure, including an unknown doctor, opens nothing and shows nothing.
    ''' </summary>
    Private Sub A4ViewToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4ViewToolStripMenuItem4.Click
        Try
            Try
                loadprintreportdata()

                Dim adp As New SqlDataAdapter
                Dim dssearch As New DataSet
                Dim strquery As String
                strquery = "select id from doctmast where name=@name"
                adp = New SqlDataAdapter(strquery, objsqlhelper.con)
                adp.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
                dssearch.Clear()
                adp.Fill(dssearch)

                Dim doctorid As Integer
                doctorid = dssearch.Tables(0).Rows(0)("id")

                Dim newMDIChild As New frmprint
                newMDIChild.MdiParent = MDIMain
                newMDIChild.Dock = DockStyle.Fill
                newMDIChild.Label1.Text = txtpatientid.Text
                newMDIChild.lbldoctorid.Text = doctorid

                newMDIChild.visitid.Text = txtvisitno.Text
                newMDIChild.reporttext.Text = "medicinebilla4"
                newMDIChild.Show()
                ContextMenuStrip1.Close()

            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same flow with the key "medicinebilla5"; failures are silent.
    ''' </summary>
    Private Sub A5ViewToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5ViewToolStripMenuItem4.Click
        Try
            loadprintreportdata()

            Dim adp As New SqlDataAdapter
            Dim dssearch As New DataSet
            Dim strquery As String
            strquery = "select id from doctmast where name=@name"
            adp = New SqlDataAdapter(strquery, objsqlhelper.con)
            adp.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            dssearch.Clear()
            adp.Fill(dssearch)

            Dim doctorid As Integer
            doctorid = dssearch.Tables(0).Rows(0)("id")

            Dim newMDIChild As New frmprint
            newMDIChild.MdiParent = MDIMain
            newMDIChild.Dock = DockStyle.Fill
            newMDIChild.Label1.Text = txtpatientid.Text
            newMDIChild.lbldoctorid.Text = doctorid

            newMDIChild.visitid.Text = txtvisitno.Text
            newMDIChild.reporttext.Text = "medicinebilla5"
            newMDIChild.Show()
            ContextMenuStrip1.Close()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same flow with the key "medicinebillthermal"; failures are silent.
    ''' </summary>
    Private Sub ThermalViewToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThermalViewToolStripMenuItem3.Click
        Try

            loadprintreportdata()

            Dim adp As New SqlDataAdapter
            Dim dssearch As New DataSet
            Dim strquery As String
            strquery = "select id from doctmast where name=@name"
            adp = New SqlDataAdapter(strquery, objsqlhelper.con)
            adp.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            dssearch.Clear()
            adp.Fill(dssearch)

            Dim doctorid As Integer
            doctorid = dssearch.Tables(0).Rows(0)("id")

            Dim newMDIChild As New frmprint
            newMDIChild.MdiParent = MDIMain
            newMDIChild.Dock = DockStyle.Fill
            newMDIChild.Label1.Text = txtpatientid.Text
            newMDIChild.lbldoctorid.Text = doctorid

            newMDIChild.visitid.Text = txtvisitno.Text
            newMDIChild.reporttext.Text = "medicinebillthermal"
            newMDIChild.Show()
            ContextMenuStrip1.Close()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the short history only when visitdetails holds at least one visit for this patient id.
    ''' Distinct limits the result to at most one row.
    ''' </summary>
    Private Sub ButtonHistory2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonHistory2.Click
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("select distinct patientid from visitdetails where patientid=@patientid", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@patientid", txtpatientid.Text)
            ds.Clear()
            da.Fill(ds)

            If ds.Tables(0).Rows.Count > 0 Then
                Dim newFormHistoryShort As New FormHistoryShort
                newFormHistoryShort.MdiParent = MDIMain
                newFormHistoryShort.Dock = DockStyle.Fill
                newFormHistoryShort.lblpatientid.Text = txtpatientid.Text
                newFormHistoryShort.Label1.Text = "Name : " & txtpatientname.Text & "  PatientID : " & txtpatientid.Text
                newFormHistoryShort.Show()

            Else
                MessageBox.Show("No history of patient")
            End If
            ' Disposal runs only when no exception occurs, because the Catch is empty and skips
            ' these lines.
            ds.Dispose()
            da.Dispose()


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Moves the selected prescription row up by one position. It copies the row's 16 values,
    ''' removes the row and inserts the values one index earlier.
    ''' </summary>
    Private Sub ButtonUPRx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUPRx.Click

        Try
            ' rowIndex is a form-level field shared with ButtonDownRx. With no selected cell,
            ' SelectedCells(0) throws and the message shows.
            rowIndex = dgvprescription.SelectedCells(0).OwningRow.Index
            Dim row As DataRow
            ' NewRow creates a row that is never added to table and serves only to hold the 16
            ' values. table must therefore have at least 16 columns. A cell whose Value is Nothing
            ' makes ToString throw, and the grid stays as it was.
            row = table.NewRow()
            row(0) = dgvprescription.Rows(rowIndex).Cells("MedicineName").Value.ToString
            row(1) = dgvprescription.Rows(rowIndex).Cells("Type").Value.ToString
            row(2) = dgvprescription.Rows(rowIndex).Cells("Drug").Value.ToString
            row(3) = dgvprescription.Rows(rowIndex).Cells("Dosage").Value.ToString
            row(4) = dgvprescription.Rows(rowIndex).Cells("Duration").Value.ToString
            row(5) = dgvprescription.Rows(rowIndex).Cells("Total").Value.ToString
            row(6) = dgvprescription.Rows(rowIndex).Cells("DosageRemarks").Value.ToString
            row(7) = dgvprescription.Rows(rowIndex).Cells("Notes").Value.ToString

            row(8) = dgvprescription.Rows(rowIndex).Cells("price").Value.ToString
            row(9) = dgvprescription.Rows(rowIndex).Cells("purchaseamount").Value.ToString
            row(10) = dgvprescription.Rows(rowIndex).Cells("diff").Value.ToString
            row(11) = dgvprescription.Rows(rowIndex).Cells("IE").Value.ToString
            row(12) = dgvprescription.Rows(rowIndex).Cells("ID").Value.ToString
            row(13) = dgvprescription.Rows(rowIndex).Cells("mid").Value.ToString
            row(14) = dgvprescription.Rows(rowIndex).Cells("ptype").Value.ToString
            row(15) = dgvprescription.Rows(rowIndex).Cells("del").Value.ToString
            ' The top row (index 0) cannot move up, so nothing happens for it.
            If (rowIndex > 0) Then
                dgvprescription.Rows.RemoveAt(rowIndex)
                ' Insert fills cells by position, so these 16 values must match the grid's column
                ' order. For example, with rowIndex 3 the row is removed at 3, inserted at 2, and
                ' row 2 is selected.
                dgvprescription.Rows.Insert(rowIndex - 1, row(0), row(1), row(2), row(3), _
                                                     row(4), row(5), row(6), row(7), row(8), row(9), row(10), row(11), _
                                                     row(12), row(13), row(14), row(15))
                ' Clears the current cell and the selection so that only the moved row is
                ' selected. The next click then reads SelectedCells(0) from that row.
                dgvprescription.CurrentCell = Nothing
                dgvprescription.ClearSelection()
                dgvprescription.Rows(rowIndex - 1).Selected = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of ButtonUPRx: moves the selected prescription row down one position, using the same
    ''' 16-value copy.
    ''' </summary>
    Private Sub ButtonDownRx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDownRx.Click
        Try
            rowIndex = dgvprescription.SelectedCells(0).OwningRow.Index
            Dim row As DataRow
            row = table.NewRow()
            row(0) = dgvprescription.Rows(rowIndex).Cells("MedicineName").Value.ToString
            row(1) = dgvprescription.Rows(rowIndex).Cells("Type").Value.ToString
            row(2) = dgvprescription.Rows(rowIndex).Cells("Drug").Value.ToString
            row(3) = dgvprescription.Rows(rowIndex).Cells("Dosage").Value.ToString
            row(4) = dgvprescription.Rows(rowIndex).Cells("Duration").Value.ToString
            row(5) = dgvprescription.Rows(rowIndex).Cells("Total").Value.ToString
            row(6) = dgvprescription.Rows(rowIndex).Cells("DosageRemarks").Value.ToString
            row(7) = dgvprescription.Rows(rowIndex).Cells("Notes").Value.ToString


            row(8) = dgvprescription.Rows(rowIndex).Cells("price").Value.ToString
            row(9) = dgvprescription.Rows(rowIndex).Cells("purchaseamount").Value.ToString
            row(10) = dgvprescription.Rows(rowIndex).Cells("diff").Value.ToString
            row(11) = dgvprescription.Rows(rowIndex).Cells("IE").Value.ToString
            row(12) = dgvprescription.Rows(rowIndex).Cells("ID").Value.ToString
            row(13) = dgvprescription.Rows(rowIndex).Cells("mid").Value.ToString
            row(14) = dgvprescription.Rows(rowIndex).Cells("ptype").Value.ToString
            row(15) = dgvprescription.Rows(rowIndex).Cells("del").Value.ToString

            ' Rows.Count - 1 stops the last row from moving. With 5 rows, indices 0 to 3 can move
            ' down, and rowIndex 1 is reinserted at 2.
            If (rowIndex < (dgvprescription.Rows.Count - 1)) Then
                dgvprescription.Rows.RemoveAt(rowIndex)
                dgvprescription.Rows.Insert(rowIndex + 1, row(0), row(1), row(2), row(3), _
                                             row(4), row(5), row(6), row(7), row(8), row(9), row(10), row(11), _
                                             row(12), row(13), row(14), row(15))
                dgvprescription.CurrentCell = Nothing
                dgvprescription.ClearSelection()
                dgvprescription.Rows(rowIndex + 1).Selected = True

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub CaseReport5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaseReport5ToolStripMenuItem.Click

    End Sub

    Private Sub CaseReport6ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaseReport6ToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Prints the "casenew6" report straight to the printer without showing a form. Failures are
    ''' silent and refname is not set.
    ''' </summary>
    Private Sub PrintToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem20.Click
        Try
            loadprintreportdata()
            Dim adp As New SqlDataAdapter
            Dim dssearch As New DataSet
            Dim strquery As String
            strquery = "select id from doctmast where name=@name"
            adp = New SqlDataAdapter(strquery, objsqlhelper.con)
            adp.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            dssearch.Clear()
            adp.Fill(dssearch)
            Dim doctorid As Integer
            doctorid = dssearch.Tables(0).Rows(0)("id")
            Dim newMDIChild As New frmprint
            newMDIChild.MdiParent = MDIMain
            newMDIChild.Dock = DockStyle.Fill
            newMDIChild.Label1.Text = txtpatientid.Text
            newMDIChild.visitid.Text = txtvisitno.Text

            newMDIChild.lbldoctorid.Text = doctorid


            newMDIChild.reporttext.Text = "casenew6"
            ' The form is never shown, so this routine is called directly, with e passed as both
            ' arguments. rptcase6 is printed right after the call, so it must be ready by then.
            newMDIChild.CrystalReportViewer1_Load(e, e)
            ' Prints one uncollated copy; start and end pages of 0 print every page.
            newMDIChild.rptcase6.PrintToPrinter(1, False, 0, 0)
            ' The hidden form is disposed as soon as printing returns.
            newMDIChild.Dispose()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the "casenew6" report as an MDI child with the referral name; errors are silent.
    ''' </summary>
    Private Sub ViewToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewToolStripMenuItem1.Click
        Try
            loadprintreportdata()

            Dim adp As New SqlDataAdapter
            Dim dssearch As New DataSet
            Dim strquery As String
            strquery = "select id from doctmast where name=@name"
            adp = New SqlDataAdapter(strquery, objsqlhelper.con)
            adp.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            dssearch.Clear()
            adp.Fill(dssearch)

            Dim doctorid As Integer
            doctorid = dssearch.Tables(0).Rows(0)("id")

            Dim newMDIChild As New frmprint
            newMDIChild.MdiParent = MDIMain
            newMDIChild.Dock = DockStyle.Fill
            newMDIChild.Label1.Text = txtpatientid.Text
            newMDIChild.lbldoctorid.Text = doctorid

            newMDIChild.visitid.Text = txtvisitno.Text
            newMDIChild.refname = cmbreferedto.Text

            newMDIChild.reporttext.Text = "casenew6"
            newMDIChild.Show()
            ContextMenuStrip1.Close()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows the "casenew7" report as an MDI child with the referral name; errors are silent.
    ''' </summary>
    Private Sub ViewToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewToolStripMenuItem2.Click


        Try

            loadprintreportdata()

            Dim adp As New SqlDataAdapter
            Dim dssearch As New DataSet
            Dim strquery As String
            strquery = "select id from doctmast where name=@name"
            adp = New SqlDataAdapter(strquery, objsqlhelper.con)
            adp.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            dssearch.Clear()
            adp.Fill(dssearch)

            Dim doctorid As Integer
            doctorid = dssearch.Tables(0).Rows(0)("id")

            Dim newMDIChild As New frmprint
            newMDIChild.MdiParent = MDIMain
            newMDIChild.Dock = DockStyle.Fill
            newMDIChild.Label1.Text = txtpatientid.Text
            newMDIChild.lbldoctorid.Text = doctorid

            newMDIChild.visitid.Text = txtvisitno.Text
            newMDIChild.refname = cmbreferedto.Text


            newMDIChild.reporttext.Text = "casenew7"
            newMDIChild.Show()
            ContextMenuStrip1.Close()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Prints "casenew7" through rptcasenew7 in the same way the casenew6 print handler does: load
    ''' directly, print one copy of all pages, then dispose.
    ''' </summary>
    Private Sub PrintToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem21.Click

        Try
            loadprintreportdata()

            Dim adp As New SqlDataAdapter
            Dim dssearch As New DataSet
            Dim strquery As String
            strquery = "select id from doctmast where name=@name"
            adp = New SqlDataAdapter(strquery, objsqlhelper.con)
            adp.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            dssearch.Clear()
            adp.Fill(dssearch)
            Dim doctorid As Integer
            doctorid = dssearch.Tables(0).Rows(0)("id")
            Dim newMDIChild As New frmprint
            newMDIChild.MdiParent = MDIMain
            newMDIChild.Dock = DockStyle.Fill
            newMDIChild.Label1.Text = txtpatientid.Text
            newMDIChild.visitid.Text = txtvisitno.Text

            newMDIChild.lbldoctorid.Text = doctorid


            newMDIChild.reporttext.Text = "casenew7"
            newMDIChild.CrystalReportViewer1_Load(e, e)
            newMDIChild.rptcasenew7.PrintToPrinter(1, False, 0, 0)
            newMDIChild.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets the discount to the prescription amount minus the total. For example, 300 and 270 give
    ''' 30. It runs on each change to TextBoxRxTotal only, so editing TextBoxRxAmount alone does not
    ''' update it.
    ''' </summary>
    Private Sub TextBoxRxTotal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRxTotal.TextChanged
        Try
            TextBoxRxDiscount.Text = Val(TextBoxRxAmount.Text) - Val(TextBoxRxTotal.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Widens the drop-down list to fit the widest item as measured in the combo's own font. It
    ''' only grows the list and never shrinks it below the current DropDownWidth.
    ''' </summary>
    Private Sub ComboBoxReceiptDescription_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxReceiptDescription.DropDown
        Try

            Dim senderComboBox As ComboBox = CType(sender, ComboBox)
            Dim width As Integer = senderComboBox.DropDownWidth
            ' Using disposes the Graphics object even if measuring throws.
            Using g As Graphics = senderComboBox.CreateGraphics()
            Dim font As Font = senderComboBox.Font
            ' Each item is cast to String. An item of another type throws, the Catch hides it, and
            ' the width stays unchanged.
            For Each s As String In CType(sender, ComboBox).Items
                Dim newWidth As Integer = CInt(g.MeasureString(s, font).Width)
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
    ''' On Enter with a description, fills the amount from chargesmast. If no charge matches, any
    ''' amount already typed is kept. Focus moves to the amount box either way, where a second Enter
    ''' adds the receipt row.
    ''' </summary>
    Private Sub ComboBoxReceiptDescription_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxReceiptDescription.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                If ComboBoxReceiptDescription.Text <> "" Then
                    Dim da As New SqlDataAdapter
                    Dim ds As New DataSet
                    da = New SqlDataAdapter("select amount from chargesmast where description=@description", objsqlhelper.con)
                    da.SelectCommand.Parameters.AddWithValue("@description", ComboBoxReceiptDescription.Text)
                    ds.Clear()
                    da.Fill(ds)
                    If ds.Tables(0).Rows.Count > 0 Then
                        ' If several charges share a description, the first row returned supplies
                        ' the amount.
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
    ''' Adds the description and amount as a grid row, then sums every row's amount again. For
    ''' example, rows of 200 and 150 set the gross, receipt total, net total and paid boxes to 350.
    ''' </summary>
    Private Sub ButtonAddReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddReceipt.Click
        Try
            ' The row goes into the grid before any amount is converted, so an entry that later
            ' fails CInt stays in the grid.
            DataGridViewReceipt.Rows.Add(ComboBoxReceiptDescription.Text, TextBoxReceiptAmount.Text)
            Dim grossamt As Integer = 0
            For q As Integer = 0 To DataGridViewReceipt.Rows.Count - 1
                ' CInt rounds half to even, so 12.5 adds 12. A non-numeric amount throws partway
                ' through the loop. The Catch then shows a message, and the gross, total and
                ' paid boxes keep their old values.
                grossamt = CInt(DataGridViewReceipt.Rows(q).Cells("amount").Value) + grossamt
            Next
            txtreceipttotalamt.Text = grossamt
            txtreceipttotal.Text = txtreceipttotalamt.Text

            ' Resetting the net total and paid to the gross drops any earlier discount.
            ' TextBoxDiscountPercent is not touched, so it keeps its old value until Enter is
            ' pressed again in the discount box.
            TextBoxTotalAmount.Text = txtreceipttotalamt.Text

            txtpaid.Text = txtreceipttotalamt.Text
            ComboBoxReceiptDescription.Focus()
        Catch ex As Exception
            MessageBox.Show("Please enter proper amount")
        End Try
    End Sub

    ''' <summary>
    ''' Enter in the amount box runs the add handler, passing e as both arguments.
    ''' </summary>
    Private Sub TextBoxReceiptAmount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxReceiptAmount.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ButtonAddReceipt_Click(e, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

   
    ''' <summary>
    ''' A click in column index 2 deletes that receipt row. Header clicks have RowIndex -1 and are
    ''' ignored.
    ''' </summary>
    Private Sub DataGridViewReceipt_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewReceipt.CellClick
        Try
            If e.ColumnIndex = 2 AndAlso e.RowIndex >= 0 Then
                ' After a cell click, CurrentRow is the clicked row, so that is the row removed.
                DataGridViewReceipt.Rows.RemoveAt(DataGridViewReceipt.CurrentRow.Index)
                Dim grossamt As Integer = 0
                ' Sums the remaining rows the same way as the add handler does. An empty grid
                ' gives 0, and a failure here is swallowed, leaving the totals unchanged.
                For q As Integer = 0 To DataGridViewReceipt.Rows.Count - 1
                    grossamt = CInt(DataGridViewReceipt.Rows(q).Cells("amount").Value) + grossamt
                Next
                txtreceipttotalamt.Text = grossamt
                txtreceipttotal.Text = txtreceipttotalamt.Text

                TextBoxTotalAmount.Text = txtreceipttotalamt.Text

                txtpaid.Text = txtreceipttotalamt.Text
                TextBoxReceiptAmount.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
