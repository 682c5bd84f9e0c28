' Partial code of the OPD form that works out a prescription row's quantity and cost, moves focus
' on Enter, edits discount and template data, and opens or prints reports through frmprint.
' rowdosagem reads a dgvprescription row, uses getdosagedata against dosageremark to choose the
' quantity, then prices it from purchasemedicine. Most report handlers look up the doctor id for
' cmbdoctor.Text in doctmast, fill frmprint's labels and a reporttext key, and then either Show it
' as an MDI child or run its load handler and send it straight to the printer. lbltotalcustom acts
' as a one-shot override for the quantity: a nonzero value is used once and then reset to 0. Most
' handlers swallow exceptions silently, so a failed lookup simply leaves the screen unchanged.
Imports System.Data.SqlClient
Imports veltevia
Imports System.Drawing.Text
Imports DirectShowLib
Imports System.Management
Imports HardwareMotherboardID

Namespace gp
Partial Public Class OPD
    Inherits Form

    ''' <summary>
    ''' Fills the total, price, purchaseamount and diff cells of row rowno in dgvprescription. The
    ''' quantity is chosen first and the pricing step depends on it. Any exception stops the work at
    ''' that point without a message. For example, a failure while computing total also skips
    ''' pricing, because pricing comes after it in the same Try.
    ''' </summary>
    Function rowdosagem(ByVal rowno As Integer)
        Try
            Try
                Dim dosagerm As String = dgvprescription.Rows.Item(rowno).Cells("DOSAGEREMARKS").Value
                ' getdosagedata returns "" when no remark row matches, so only a stored isone
                ' value of "true" takes this branch. A null remark cell is passed as "".
                If (getdosagedata("Select isone from dosageremark where DOSE=@dose and type=@type and (english=@remark or hindi=@remark or gujarati=@remark or marathi=@remark)", "isone", dgvprescription.Rows.Item(rowno).Cells("dosage").Value.ToString, dgvprescription.Rows.Item(rowno).Cells("type").Value.ToString, If(dosagerm, "")) = "true") Then
                    ' lbltotalcustom.Text is a string compared with 0, so VB converts it to a
                    ' number. A non-numeric label throws, and the catch ends the method.
                    If (lbltotalcustom.Text = 0) Then
                        dgvprescription.Rows.Item(rowno).Cells("total").Value = "1"
                    ElseIf (lbltotalcustom.Text <> 0) Then
                        dgvprescription.Rows.Item(rowno).Cells("total").Value = lbltotalcustom.Text
                        ' The custom total is reset so that it overrides only this one row.
                        lbltotalcustom.Text = 0
                    End If
                Else
                    If (lbltotalcustom.Text = 0) Then
                        ' Quantity is the first VALUE found for the dose and type, times duration.
                        ' For example, VALUE 3 and duration "5" give 15. If no VALUE row exists,
                        ' the "" result cannot be converted and the catch leaves total unchanged.
                        dgvprescription.Rows.Item(rowno).Cells("total").Value = (getdosagedata("Select top 1 VALUE from dosageremark where DOSE=@dose and type=@type", "VALUE", dgvprescription.Rows.Item(rowno).Cells("dosage").Value.ToString.Trim, dgvprescription.Rows.Item(rowno).Cells("type").Value.ToString.Trim, "")) * (dgvprescription.Rows.Item(rowno).Cells("duration").Value.ToString.Trim)
                    ElseIf (lbltotalcustom.Text <> 0) Then
                        dgvprescription.Rows.Item(rowno).Cells("total").Value = lbltotalcustom.Text
                        lbltotalcustom.Text = 0
                    End If
                End If
                Try

                    Dim da As New SqlClient.SqlDataAdapter

                    Dim ds As New DataSet
                    Dim mid As Integer
                    ' Takes the highest medpurchaseid recorded for this medicine. When there are
                    ' no purchases, MAX yields DBNull, the Integer assignment throws, and the
                    ' price cells stay as they were.
                    da = New SqlClient.SqlDataAdapter("select max(medpurchaseid) as medpurchaseid from purchasemedicine where medid=@medid", objsqlhelper.con)
                    da.SelectCommand.Parameters.AddWithValue("@medid", Convert.ToString(dgvprescription.Rows.Item(rowno).Cells("mid").Value))
                    ' Clears rows left in the shared DataSet so that Rows(0) below is this query's
                    ' row.
                    ds.Clear()
                    da.Fill(ds)
                    mid = (ds.Tables(0).Rows(0)("medpurchaseid"))


                    da = New SqlClient.SqlDataAdapter("select medmrp,purchaserate from purchasemedicine where medpurchaseid=" & mid, objsqlhelper.con)
                    ' Reuses the same DataSet. Clearing first removes the medpurchaseid row, so
                    ' Rows(0) is now the purchase record selected by mid.
                    ds.Clear()
                    da.Fill(ds)
                    Dim medmrp As Double
                    medmrp = (ds.Tables(0).Rows(0)("medmrp"))
                    ' Price is MRP times quantity. For example, MRP 2.5 and total 15 give 37.5.
                    dgvprescription.Rows.Item(rowno).Cells("price").Value = medmrp * CDbl(dgvprescription.Rows.Item(rowno).Cells("total").Value)

                    Dim purchaserate As Double
                    purchaserate = (ds.Tables(0).Rows(0)("purchaserate"))
                    ' Purchase amount uses the purchase rate on the same record. For example, rate
                    ' 2 and total 15 give 30.
                    dgvprescription.Rows.Item(rowno).Cells("purchaseamount").Value = purchaserate * CDbl(dgvprescription.Rows.Item(rowno).Cells("total").Value)

                    ' diff is the margin, price minus purchase amount. With the numbers above,
                    ' 37.5 - 30 = 7.5.
                    dgvprescription.Rows.Item(rowno).Cells("diff").Value = Val(dgvprescription.Rows.Item(rowno).Cells("price").Value) - Val(dgvprescription.Rows.Item(rowno).Cells("purchaseamount").Value)
                    ds.Dispose()
                    da.Dispose()

                Catch ex As Exception

                End Try
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Function
    Private Function getdosagedata(ByVal query As String, ByVal column As String, ByVal dose As String, ByVal type As String, ByVal remark As String) As String
        Using da As New SqlClient.SqlDataAdapter(query, objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@dose", dose)
            da.SelectCommand.Parameters.AddWithValue("@type", type)
            da.SelectCommand.Parameters.AddWithValue("@remark", remark)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then Return ""
            Return Convert.ToString(dt.Rows(0)(column))
        End Using
    End Function
    ''' <summary>
    ''' Enter moves focus from TextBoxSince to ComboBoxDuration, continuing the keyboard entry
    ''' chain.
    ''' </summary>
    Private Sub TextBoxSince_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxSince.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ComboBoxDuration.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Enter moves on to Button17.
    ''' </summary>
    Private Sub ComboBoxDuration_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxDuration.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                Button17.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Prints the thermal prescription straight to the printer without showing frmprint. It reports
    ''' errors in a message box.
    ''' </summary>
    Private Sub ButtonThermal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonThermal.Click
        Try
            Try

                ' Prepares the report data before frmprint is set up.
                loadprintreportdata()

                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)

                ds.Clear()
                da.Fill(ds)
                Dim doctorid As Integer
                ' If no doctor row matches the selected name, Rows(0) throws. The message box then
                ' shows the error and nothing is printed.
                doctorid = (ds.Tables(0).Rows(0)("id"))

                Dim printForm As New frmprint
                printForm.MdiParent = MDIMain
                printForm.Dock = DockStyle.Fill
                printForm.Label1.Text = txtpatientid.Text
                printForm.visitid.Text = txtvisitno.Text
                printForm.lbldoctorid.Text = doctorid
                printForm.reporttext.Text = "presthermal"
                ' Calls frmprint's viewer load handler directly, passing e for both arguments. It
                ' therefore runs against the labels set above while the form is never shown.
                printForm.CrystalReportViewer1_Load(e, e)

                ' Prints one copy, uncollated. In Crystal Reports, start and end pages of 0 mean
                ' the whole report.
                printForm.prescthermal.PrintToPrinter(1, False, 0, 0)
                ' The form was never shown, so it is disposed here once printing is done.
                printForm.Dispose()

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Toggles TextBoxRxType between OPD and DISCHARGE. Any other value is left unchanged.
    ''' ButtonSameRx copies this text into new rows.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button25.Click
        Try
            If TextBoxRxType.Text = "OPD" Then
                TextBoxRxType.Text = "DISCHARGE"
            ElseIf TextBoxRxType.Text = "DISCHARGE" Then
                TextBoxRxType.Text = "OPD"
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Opens the "fcasea4" report as an on-screen preview in the MDI parent, then closes the
    ''' context menu.
    ''' </summary>
    Private Sub A4ViewToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles A4ViewToolStripMenuItem2.Click
        Try

                loadprintreportdata()

                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)

                ds.Clear()
                da.Fill(ds)
                Dim doctorid As Integer
                ' A missing doctor name makes this line throw, and the handler silently does
                ' nothing.
                doctorid = (ds.Tables(0).Rows(0)("id"))

                Dim printForm As New frmprint

                printForm.MdiParent = MDIMain
                printForm.Dock = DockStyle.Fill
                printForm.Label1.Text = txtpatientid.Text
                printForm.visitid.Text = txtvisitno.Text
                printForm.lbldoctorid.Text = doctorid

                printForm.reporttext.Text = "fcasea4"

                printForm.Show()
                ContextMenuStrip1.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same setup as the A4 preview, but it prints frptcasea4 directly after running the load
    ''' handler, then disposes the unshown form.
    ''' </summary>
    Private Sub PrintToolStripMenuItem19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem19.Click
        Try

                loadprintreportdata()
                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)

                ds.Clear()
                da.Fill(ds)
                Dim doctorid As Integer
                doctorid = (ds.Tables(0).Rows(0)("id"))

                Dim printForm As New frmprint
                printForm.MdiParent = MDIMain
                printForm.Dock = DockStyle.Fill
                printForm.Label1.Text = txtpatientid.Text
                printForm.visitid.Text = txtvisitno.Text
                printForm.lbldoctorid.Text = doctorid
                printForm.reporttext.Text = "fcasea4"
                printForm.CrystalReportViewer1_Load(e, e)

                printForm.frptcasea4.PrintToPrinter(1, False, 0, 0)
                printForm.Dispose()

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Shows the "ipcasea4" case report. Unlike the other case reports it does not call
    ''' loadprintreportdata first.
    ''' </summary>
    Private Sub InPatientCaseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InPatientCaseToolStripMenuItem.Click
        Try

                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)

                ds.Clear()
                da.Fill(ds)
                Dim doctorid As Integer
                doctorid = (ds.Tables(0).Rows(0)("id"))

                Dim printForm As New frmprint
                printForm.MdiParent = MDIMain
                printForm.Dock = DockStyle.Fill
                printForm.Label1.Text = txtpatientid.Text
                printForm.lbldoctorid.Text = doctorid
                printForm.visitid.Text = txtvisitno.Text
                printForm.reporttext.Text = "ipcasea4"

                printForm.Show()
                ContextMenuStrip1.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads discharge report data first, then shows the "discharge" report for the patient, visit
    ''' and doctor.
    ''' </summary>
    Private Sub DischargeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DischargeToolStripMenuItem.Click
        Try
                loadprintdischargereportdata()
                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)

                ds.Clear()
                da.Fill(ds)
                Dim doctorid As Integer
                doctorid = (ds.Tables(0).Rows(0)("id"))

                Dim printForm As New frmprint
                printForm.MdiParent = MDIMain
                printForm.Dock = DockStyle.Fill
                printForm.Label1.Text = txtpatientid.Text
                printForm.lbldoctorid.Text = doctorid
                printForm.visitid.Text = txtvisitno.Text
                printForm.reporttext.Text = "discharge"

                printForm.Show()
                ContextMenuStrip1.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same discharge data load as the discharge report, but with the "inpatient" report
    ''' key.
    ''' </summary>
    Private Sub InPatientToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InPatientToolStripMenuItem.Click
        Try
                loadprintdischargereportdata()
                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)

                ds.Clear()
                da.Fill(ds)
                Dim doctorid As Integer
                doctorid = (ds.Tables(0).Rows(0)("id"))

                Dim printForm As New frmprint
                printForm.MdiParent = MDIMain
                printForm.Dock = DockStyle.Fill
                printForm.Label1.Text = txtpatientid.Text
                printForm.lbldoctorid.Text = doctorid
                printForm.visitid.Text = txtvisitno.Text
                printForm.reporttext.Text = "inpatient"
                printForm.Show()
                ContextMenuStrip1.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the "billa4" bill with language set to "AFTER". No doctor lookup is done, so this
    ''' report works without a doctor selected.
    ''' </summary>
    Private Sub IndoorBillToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IndoorBillToolStripMenuItem.Click
        Try

            Dim printForm As New frmprint
            printForm.MdiParent = MDIMain
            printForm.Dock = DockStyle.Fill
            printForm.Label1.Text = txtpatientid.Text
            printForm.visitid.Text = txtvisitno.Text
            printForm.reporttext.Text = "billa4"
            printForm.language = "AFTER"

            printForm.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the unpaid list through viewunpaid.
    ''' </summary>
    Private Sub ButtonRefreshPaid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefreshPaid.Click
        Try
            viewunpaid()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Previews the "receipta8" receipt. It needs no doctor id and sets language to "AFTER".
    ''' </summary>
    Private Sub A8viewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles A8viewToolStripMenuItem.Click
        Try

            Dim printForm As New frmprint

            printForm.MdiParent = MDIMain
            printForm.Dock = DockStyle.Fill
            printForm.Label1.Text = txtpatientid.Text
            printForm.visitid.Text = txtvisitno.Text

            printForm.reporttext.Text = "receipta8"
            printForm.language = "AFTER"

            printForm.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Prints the A8 receipt directly. It mirrors the preview's settings so that the printed copy
    ''' matches.
    ''' </summary>
    Private Sub PrintToolStripMenuItem18_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem18.Click
        Try

            Dim printForm As New frmprint
            printForm.MdiParent = MDIMain
            printForm.Dock = DockStyle.Fill
            printForm.Label1.Text = txtpatientid.Text
            printForm.visitid.Text = txtvisitno.Text

            printForm.reporttext.Text = "receipta8"
            printForm.language = "AFTER"
            printForm.CrystalReportViewer1_Load(e, e)

            printForm.ReceiptA8Page.PrintToPrinter(1, False, 0, 0)
            printForm.Dispose()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the "blankcase" A4 report for the patient, visit and doctor. No report data is loaded
    ''' beforehand.
    ''' </summary>
    Private Sub A4ViewToolStripMenuItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles A4ViewToolStripMenuItem3.Click
        Try

            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlClient.SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)

            ds.Clear()
            da.Fill(ds)
            Dim doctorid As Integer
            doctorid = (ds.Tables(0).Rows(0)("id"))

            Dim printForm As New frmprint
            printForm.MdiParent = MDIMain
            printForm.Dock = DockStyle.Fill
            printForm.Label1.Text = txtpatientid.Text
            printForm.lbldoctorid.Text = doctorid
            printForm.visitid.Text = txtvisitno.Text
            printForm.reporttext.Text = "blankcase"
            printForm.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A5 counterpart of the blank case report, keyed "blankcasea5".
    ''' </summary>
    Private Sub A5ViewToolStripMenuItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles A5ViewToolStripMenuItem3.Click
        Try

            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlClient.SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)

            ds.Clear()
            da.Fill(ds)
            Dim doctorid As Integer
            doctorid = (ds.Tables(0).Rows(0)("id"))

            Dim printForm As New frmprint
            printForm.MdiParent = MDIMain
            printForm.Dock = DockStyle.Fill
            printForm.Label1.Text = txtpatientid.Text
            printForm.lbldoctorid.Text = doctorid
            printForm.visitid.Text = txtvisitno.Text
            printForm.reporttext.Text = "blankcasea5"
            printForm.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Appends a copy of the row at index Count - 1, so with an empty grid the index is -1 and an
    ''' error message is shown. The Add arguments are positional and must follow the grid's column
    ''' order. The first cell gets ".", the thirteenth gets 0, and the last gets the current Rx
    ''' type.
    ''' </summary>
    Private Sub ButtonSameRx_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSameRx.Click
        Try

            Dim rownumb As Integer
            rownumb = dgvprescription.Rows.Count - 1
            dgvprescription.Rows.Add(".", dgvprescription.Rows.Item(rownumb).Cells("Type").Value, dgvprescription.Rows.Item(rownumb).Cells("Drug").Value, dgvprescription.Rows.Item(rownumb).Cells("Dosage").Value, dgvprescription.Rows.Item(rownumb).Cells("Duration").Value, dgvprescription.Rows.Item(rownumb).Cells("Total").Value, (dgvprescription.Rows.Item(rownumb).Cells("DosageRemarks").Value), dgvprescription.Rows.Item(rownumb).Cells("Notes").Value, dgvprescription.Rows.Item(rownumb).Cells("price").Value, dgvprescription.Rows.Item(rownumb).Cells("purchaseamount").Value, dgvprescription.Rows.Item(rownumb).Cells("diff").Value, (dgvprescription.Rows.Item(rownumb).Cells("IE").Value), 0, (dgvprescription.Rows.Item(rownumb).Cells("mid").Value), TextBoxRxType.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' On Enter, turns the discount percent into an amount and a rounded net total, then prefills
    ''' the paid field with it. For example, 10 percent of 1234 gives 123.4, which rounds to 123, so
    ''' the net is 1111. Val treats non-numeric text as 0.
    ''' </summary>
    Private Sub TextBoxDiscountPercent_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDiscountPercent.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' Math.Round with no mode uses banker's rounding, so a discount of 45.5 becomes 46
                ' and 44.5 becomes 44.
                TextBoxDiscount.Text = Math.Round((0.01 * Val(TextBoxDiscountPercent.Text)) * Val(txtreceipttotalamt.Text), 0)
                TextBoxTotalAmount.Text = Math.Round(Val(txtreceipttotalamt.Text) - Val(TextBoxDiscount.Text), 0)

                txtpaid.Text = TextBoxTotalAmount.Text

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Deletes the procedure template named in cmbprocedure, but only if it exists and the user
    ''' confirms. When no such template exists, nothing happens and no message is shown.
    ''' </summary>
    Private Sub ButtonProceDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonProceDelete.Click

        Try
            Dim cmdSearch As New SqlClient.SqlCommand
            Dim strSearch As String
            If cmbprocedure.Text <> "" Then
                Dim dasearch As New SqlClient.SqlDataAdapter
                Dim dssearch As New DataSet
                dssearch.Clear()
                dasearch = New SqlClient.SqlDataAdapter("Select template from proceduretemp where template=@template", objsqlhelper.con)
                dasearch.SelectCommand.Parameters.AddWithValue("@template", cmbprocedure.Text)
                dasearch.Fill(dssearch)
                If dssearch.Tables(0).Rows.Count > 0 Then
                    If MsgBox("Template already exist. Do you want to delete this data?", MsgBoxStyle.YesNo, "Procedure Template") = MsgBoxResult.Yes Then
                        strSearch = "delete from proceduretemp WHERE template=@template"

                        ' ExecuteNonQuery needs objsqlhelper.con to be open already. Fill opens
                        ' and closes a closed connection by itself, but a command does not.
                        cmdSearch = New SqlCommand(strSearch, objsqlhelper.con)
                        cmdSearch.Parameters.AddWithValue("@template", cmbprocedure.Text)
                        cmdSearch.ExecuteNonQuery()

                        MsgBox("Template deleted successfully", MsgBoxStyle.Information, "Procedure")
                        ' Reloads the template list so the deleted name disappears from the combo.
                        fillproceduretemplate()

                    End If
                End If
                dasearch.Dispose()
                dssearch.Dispose()
            Else
                MessageBox.Show("Please select Procedure Template")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Widens the sender's drop-down so that its widest item fits. The width only grows and never
    ''' shrinks below the current DropDownWidth. For example, a width of 120 with a widest item
    ''' measuring 180 becomes 180. The sender is cast to ComboBox, and an invalid cast is swallowed.
    ''' </summary>
    Private Sub TextBox221_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox221.KeyPress
        Try
            Dim senderObject As ComboBox
            senderObject = CType(sender, ComboBox)
            Dim i As Integer = senderObject.DropDownWidth
            Dim sizeF As System.Drawing.SizeF
            Using myGraphic As System.Drawing.Graphics = senderObject.CreateGraphics()
            Dim objFont As System.Drawing.Font = senderObject.Font
            ' For Gujarati, measures with a bold 10-point font and applies it to the combo. If the
            ' combo already has an equal font, the new object is disposed and the existing font is
            ' used.
            If whichlauguage = "Gujarati" Then
                objFont = New Font("Gujrati Saral-4", 10, FontStyle.Bold, GraphicsUnit.Point, 0)
                If senderObject.Font.Equals(objFont) Then
                    objFont.Dispose()
                    objFont = senderObject.Font
                Else
                    senderObject.Font = objFont
                End If
            End If

            Dim s As String
            ' Each item is taken as a String, so a non-string item throws and the width is left
            ' unchanged.
            For Each s In CType(sender, ComboBox).Items
                sizeF = myGraphic.MeasureString(s, objFont)
                Dim j As Integer = sizeF.Width
                If i < j Then
                    i = j
                End If
            Next
            End Using
            senderObject.DropDownWidth = i
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Enter moves focus from cmbinvestigator to cmbinvettype.
    ''' </summary>
    Private Sub cmbinvestigator_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbinvestigator.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                cmbinvettype.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Enter moves from cmbinvestigation to the investigation remark box.
    ''' </summary>
    Private Sub cmbinvestigation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbinvestigation.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                TextBoxInvestRemark.Focus()
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
