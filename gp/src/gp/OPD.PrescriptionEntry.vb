' Prescription entry for the OPD form. It fills the dosage-remark list from the dosageremark
' table, in the language named by the setting table. It works out the total quantity from dose,
' remark and number of days. It reloads the patient's latest prescription into dgvprescription,
' pricing each line from the newest purchase record. The language is read again on every fill, so
' the remark column and the combo font follow the setting without a restart. precount tracks the
' next grid row: the reload resets it and delete lowers it, and both then call totalamount so the
' totals match the grid.
Imports gp.vellenix.Data.SqlHelper

Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds cmbcurrentdosageremark for the current dose and prescription type and selects the
    ''' first entry. Four separate language checks each run the setting query again. Only the branch
    ''' whose text matches the setting queries, so a language outside these four leaves the list
    ''' cleared and the text empty. Any exception is caught and dropped.
    ''' </summary>
    Function fillautodosageremark()
        Try
            Dim sqldadotransaction As New SqlClient.SqlDataAdapter
            Dim dstapproval As New DataSet
            Dim dtr50 As Integer
            Dim outpu As String
            cmbcurrentdosageremark.Items.Clear()
            cmbcurrentdosageremark.Text = ""
            ' Each language reads its own column of dosageremark and sets a font for that script,
            ' so the combo shows the stored text in the matching script.
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                sqldadotransaction = Nothing
                ' Dose and type are passed as parameters, so their text is not placed in the SQL.
                ' DISTINCT stops rows that differ only in other columns from adding the same
                ' remark twice.
                sqldadotransaction = New SqlClient.SqlDataAdapter("select distinct gujarati from dosageremark where dose=@dose and  type=@type", objsqlhelper.con)
                sqldadotransaction.SelectCommand.Parameters.AddWithValue("@dose", cmbcurrentdose.Text)
                sqldadotransaction.SelectCommand.Parameters.AddWithValue("@type", Cmbpresctype.Text)
                dstapproval.Clear()
                sqldadotransaction.Fill(dstapproval)
                cmbcurrentdosageremark.Font = New System.Drawing.Font("Gujrati Saral-4", 10, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                outpu = ""
                For dtr50 = 0 To dstapproval.Tables(0).Rows.Count - 1
                    cmbcurrentdosageremark.Items.Add(dstapproval.Tables(0).Rows(dtr50).Item("gujarati"))
                Next
                ' When no remark matches, the list is empty and setting SelectedIndex to 0 throws.
                ' The empty catch then leaves the combo blank.
                cmbcurrentdosageremark.SelectedIndex = 0
            End If
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                sqldadotransaction = Nothing
                sqldadotransaction = New SqlClient.SqlDataAdapter("select distinct hindi from dosageremark where dose=@dose and  type=@type", objsqlhelper.con)
                sqldadotransaction.SelectCommand.Parameters.AddWithValue("@dose", cmbcurrentdose.Text)
                sqldadotransaction.SelectCommand.Parameters.AddWithValue("@type", Cmbpresctype.Text)
                dstapproval.Clear()
                sqldadotransaction.Fill(dstapproval)
                cmbcurrentdosageremark.Font = New System.Drawing.Font("Hindi Saral-4", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                outpu = ""
                For dtr50 = 0 To dstapproval.Tables(0).Rows.Count - 1
                    cmbcurrentdosageremark.Items.Add(dstapproval.Tables(0).Rows(dtr50).Item("hindi"))
                Next
                cmbcurrentdosageremark.SelectedIndex = 0
            End If
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                sqldadotransaction = Nothing
                sqldadotransaction = New SqlClient.SqlDataAdapter("select distinct english from dosageremark where dose=@dose and  type=@type", objsqlhelper.con)
                sqldadotransaction.SelectCommand.Parameters.AddWithValue("@dose", cmbcurrentdose.Text)
                sqldadotransaction.SelectCommand.Parameters.AddWithValue("@type", Cmbpresctype.Text)
                dstapproval.Clear()
                sqldadotransaction.Fill(dstapproval)
                cmbcurrentdosageremark.Font = New System.Drawing.Font("Times New Roman", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                outpu = ""
                For dtr50 = 0 To dstapproval.Tables(0).Rows.Count - 1
                    cmbcurrentdosageremark.Items.Add(dstapproval.Tables(0).Rows(dtr50).Item("english"))
                Next
                cmbcurrentdosageremark.SelectedIndex = 0
            End If
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then
                sqldadotransaction = Nothing
                sqldadotransaction = New SqlClient.SqlDataAdapter("select distinct marathi from dosageremark where dose=@dose and  type=@type", objsqlhelper.con)
                sqldadotransaction.SelectCommand.Parameters.AddWithValue("@dose", cmbcurrentdose.Text)
                sqldadotransaction.SelectCommand.Parameters.AddWithValue("@type", Cmbpresctype.Text)
                dstapproval.Clear()
                sqldadotransaction.Fill(dstapproval)
                cmbcurrentdosageremark.Font = New System.Drawing.Font("Marathi-Saras", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                outpu = ""
                For dtr50 = 0 To dstapproval.Tables(0).Rows.Count - 1
                    cmbcurrentdosageremark.Items.Add(dstapproval.Tables(0).Rows(dtr50).Item("marathi"))
                Next
                cmbcurrentdosageremark.SelectedIndex = 0
            End If
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' ShowDialog opens the complaints form modally and blocks this form until it closes. Any error
    ''' raised while opening it is ignored.
    ''' </summary>
    Private Sub txtcomplaints_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcomplaints.DoubleClick
        Try
            Complaints.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the history form modally; exceptions are swallowed as in the other double-click
    ''' handlers.
    ''' </summary>
    Private Sub txtpastmedicalhistory_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpastmedicalhistory.DoubleClick
        Try
            History.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the investigation form modally when the investigation box is double-clicked.
    ''' </summary>
    Private Sub txtinvistigation_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtinvistigation.DoubleClick
        Try
            investigation.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Opens the findings form modally when the findings box is double-clicked.
    ''' </summary>
    Private Sub txtfindings_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtfindings.DoubleClick
        Try
            Findings.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the final-diagnosis form modally when its text box is double-clicked.
    ''' </summary>
    Private Sub txtfinaldiagnosis_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtfinaldiagnosis.DoubleClick
        Try
            finaldiagnosis.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the remarks form modally when the visit-remarks box is double-clicked.
    ''' </summary>
    Private Sub txtvisitremarks_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtvisitremarks.DoubleClick
        Try
            Remarks.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Widens the notes drop-down to fit its longest item, measured in the combo's own font. The
    ''' width starts from the current DropDownWidth and only grows, so it never shrinks. For
    ''' example, items measuring 140 and 260 pixels against a width of 200 give 260.
    ''' </summary>
    Private Sub cmbpresnotes_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpresnotes.DropDown
        Dim cbx As ComboBox = CType(sender, ComboBox)
        Dim width As Integer = cbx.DropDownWidth

        ' The Graphics object is needed only for MeasureString and is disposed after the loop.
        Dim g As Graphics = cbx.CreateGraphics()
        Dim f As Font = cbx.Font


        For Each obj As Object In CType(sender, ComboBox).Items
            Dim Str As String = CType(obj, String)
            Dim w As Integer = CType(g.MeasureString(Str, f).Width, Integer)
            If width < w Then
                width = w
            End If
        Next
        g.Dispose()
        cbx.DropDownWidth = width

    End Sub


    ''' <summary>
    ''' The enter button turns orange on focus or hover and goes back to transparent when focus or
    ''' the mouse leaves.
    ''' </summary>
    Private Sub btnenter_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnenter.GotFocus
        btnenter.BackColor = Color.Orange
    End Sub

    Private Sub btnenter_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnenter.Leave
        btnenter.BackColor = Color.Transparent
    End Sub

    Private Sub btnenter_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnenter.MouseHover
        btnenter.BackColor = Color.Orange
    End Sub

    Private Sub btnenter_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnenter.MouseLeave
        btnenter.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Reloads the prescription from the patient's highest Visitid and replaces every row in the
    ''' grid. A patient with no earlier visit gets a message and the grid is left alone.
    ''' </summary>
    Private Sub btnlastrx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlastrx.Click
        Try
            ' The patient id is put in quotes with single quotes doubled, so an id such as O'Neil
            ' still forms a valid literal.
            Dim visitid As Integer = CType(CType(objsqlhelper, vellenix.Data.SqlHelper).ExecuteScalarValue(strCon, "select max(Visitid) from PrescriptionDetails where patientid='" & txtpatientid.Text.Replace("'", "''") & "'"), Integer)
            If visitid > 0 Then

                Dim sqldadotransaction As New SqlClient.SqlDataAdapter
                Dim dstapproval As New DataSet
                Dim dtr As Integer
                sqldadotransaction = Nothing
                sqldadotransaction = New SqlClient.SqlDataAdapter("select * from PrescriptionDetails where Visitid=" & visitid & "", objsqlhelper.con)
                dstapproval.Clear()
                sqldadotransaction.Fill(dstapproval)
                ' The grid is reached through MDIMain.ActiveMdiChild, while precount and the price
                ' cells use this instance. The two are the same form only when this form is the
                ' active child.
                If DirectCast(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows.Count > 0 Then
                    DirectCast(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows.Clear()
                End If

                ' precount is set to 0 after clearing, so each loaded row is written at the index
                ' Rows.Add has just created.
                DirectCast(MDIMain.ActiveMdiChild, OPD).precount = 0
                For dtr = 0 To dstapproval.Tables(0).Rows.Count - 1
                    DirectCast(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows.Add()
                    DirectCast(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(precount).Cells("medicinename").Value = dstapproval.Tables(0).Rows(dtr).Item("medicinename")
                    DirectCast(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(precount).Cells("type").Value = dstapproval.Tables(0).Rows(dtr).Item("type")
                    DirectCast(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(precount).Cells("drug").Value = dstapproval.Tables(0).Rows(dtr).Item("drug")
                    DirectCast(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(precount).Cells("dosage").Value = dstapproval.Tables(0).Rows(dtr).Item("dosage")
                    DirectCast(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(precount).Cells("Notes").Value = dstapproval.Tables(0).Rows(dtr).Item("Notes")
                    DirectCast(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(precount).Cells("duration").Value = dstapproval.Tables(0).Rows(dtr).Item("duration")
                    DirectCast(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(precount).Cells("total").Value = dstapproval.Tables(0).Rows(dtr).Item("total")
                    DirectCast(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(precount).Cells("ptype").Value = dstapproval.Tables(0).Rows(dtr).Item("prescriptiontype")
                    ' When the stored row has a dosage, the dosageremarks value goes through
                    ' conv_dosageremark before display, and getdosageremarks runs for each such
                    ' row.
                    If Not dstapproval.Tables(0).Rows(dtr).Item("dosage") = "" Then
                        DirectCast(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(precount).Cells("Dosageremarks").Value = DirectCast(MDIMain.ActiveMdiChild, OPD).conv_dosageremark(dstapproval.Tables(0).Rows(dtr).Item("dosageremarks"))
                        DirectCast(MDIMain.ActiveMdiChild, OPD).getdosageremarks()
                    End If
                    ' A non-empty stored note replaces the raw Notes value written just above with
                    ' the result of conv_notes.
                    If Not dstapproval.Tables(0).Rows(dtr).Item("Notes") = "" Then
                        DirectCast(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(precount).Cells("Notes").Value = DirectCast(MDIMain.ActiveMdiChild, OPD).conv_notes(dstapproval.Tables(0).Rows(dtr).Item("Notes"))
                        DirectCast(MDIMain.ActiveMdiChild, OPD).getnotes()
                    End If
                    DirectCast(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(precount).Cells("IE").Value = dstapproval.Tables(0).Rows(dtr).Item("Ie")
                    ' Id is set to 0 rather than copied from the old record, while mid keeps the
                    ' medicine id used for the price lookup below.
                    DirectCast(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(precount).Cells("Id").Value = 0
                    DirectCast(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(precount).Cells("mid").Value = dstapproval.Tables(0).Rows(dtr).Item("mid")
                    DirectCast(MDIMain.ActiveMdiChild, OPD).autocompletespecialnotes()
                    ' This inner try guards only the pricing. If the medicine has no purchase
                    ' record, MAX returns NULL, the Integer cast fails and the price cells stay
                    ' empty. The row is still kept and precount still advances.
                    Try
                        Dim sqldadotransaction1 As New SqlClient.SqlDataAdapter
                        Dim dstapproval1 As New DataSet
                        ' The highest medpurchaseid for the medicine is taken as its most recent
                        ' purchase, and its MRP and purchase rate price the line.
                        sqldadotransaction1 = New SqlClient.SqlDataAdapter("select max(medpurchaseid) as medpurchaseid from purchasemedicine where medid=@medid", objsqlhelper.con)
                        sqldadotransaction1.SelectCommand.Parameters.AddWithValue("@medid", dstapproval.Tables(0).Rows(dtr).Item("mid").ToString())
                        dstapproval1.Clear()
                        sqldadotransaction1.Fill(dstapproval1)
                        Dim medpurchaseid As Integer = CType(dstapproval1.Tables(0).Rows(0).Item("medpurchaseid"), Integer)

                        Dim sqldadotransaction2 As New SqlClient.SqlDataAdapter
                        Dim dstapproval2 As New DataSet
                        sqldadotransaction2 = New SqlClient.SqlDataAdapter("select medmrp,purchaserate from purchasemedicine where medpurchaseid=" & medpurchaseid & "", objsqlhelper.con)
                        dstapproval2.Clear()
                        sqldadotransaction2.Fill(dstapproval2)
                        Dim mrp As Double = CType(dstapproval2.Tables(0).Rows(0).Item("medmrp"), Double)
                        ' Price is MRP times the prescribed total quantity, and purchaseamount is
                        ' purchase rate times the same total. For example, MRP 2.5, rate 2 and
                        ' total 10 give price 25, purchaseamount 20 and diff 5.
                        dgvprescription.Rows(precount).Cells("price").Value = mrp * CType(dstapproval.Tables(0).Rows(dtr).Item("total"), Double)
                        Dim purchaserate As Double = CType(dstapproval2.Tables(0).Rows(0).Item("purchaserate"), Double)
                        dgvprescription.Rows(precount).Cells("purchaseamount").Value = purchaserate * CType(dstapproval.Tables(0).Rows(dtr).Item("total"), Double)
                        ' Val reads the two cells back as numbers, so an empty cell counts as 0 in
                        ' the difference.
                        dgvprescription.Rows(precount).Cells("diff").Value = Val(dgvprescription.Rows(precount).Cells("price").Value) - Val(dgvprescription.Rows(precount).Cells("purchaseamount").Value)
                        dstapproval1.Dispose()
                        sqldadotransaction1.Dispose()
                        dstapproval2.Dispose()
                        sqldadotransaction2.Dispose()

                    Catch ex As Exception

                    End Try

                    precount = precount + 1
                Next
                ' totalamount runs once after all rows are in, so the totals cover the whole
                ' reloaded prescription.
                totalamount()
            Else
                MessageBox.Show("Cant not find prescrption in last visit record")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected prescription row and lowers precount so it stays equal to the row
    ''' count. With no current row, CurrentRow is Nothing and the exception is caught before
    ''' precount changes.
    ''' </summary>
    Private Sub btnprescdelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprescdelete.Click
        Try
            dgvprescription.Rows.RemoveAt(dgvprescription.CurrentRow.Index)
            precount = precount - 1
            totalamount()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' On focus, refills the remark list with every remark for the current prescription type in the
    ''' configured language. Unlike fillautodosageremark, it ignores the dose, keeps the typed text
    ''' and selects nothing.
    ''' </summary>
    Private Sub cmbcurrentdosageremark_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbcurrentdosageremark.GotFocus
        Try
            Dim sqldadotransaction As New SqlClient.SqlDataAdapter
            Dim dstapproval As New DataSet
            Dim dtr As Integer
            Dim outpu As String
            ' Items are cleared before the query, so a failed query leaves an empty list rather
            ' than stale entries.
            cmbcurrentdosageremark.Items.Clear()
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                sqldadotransaction = Nothing
                sqldadotransaction = New SqlClient.SqlDataAdapter("select distinct gujarati from dosageremark where type=@type", objsqlhelper.con)
                sqldadotransaction.SelectCommand.Parameters.AddWithValue("@type", Cmbpresctype.Text)
                dstapproval.Clear()
                sqldadotransaction.Fill(dstapproval)
                cmbcurrentdosageremark.Font = New System.Drawing.Font("Gujrati Saral-4", 10, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                outpu = ""
                For dtr = 0 To dstapproval.Tables(0).Rows.Count - 1
                    cmbcurrentdosageremark.Items.Add(dstapproval.Tables(0).Rows(dtr).Item("gujarati"))
                Next
            End If
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                sqldadotransaction = Nothing
                sqldadotransaction = New SqlClient.SqlDataAdapter("select distinct hindi from dosageremark where type=@type", objsqlhelper.con)
                sqldadotransaction.SelectCommand.Parameters.AddWithValue("@type", Cmbpresctype.Text)
                dstapproval.Clear()
                sqldadotransaction.Fill(dstapproval)
                cmbcurrentdosageremark.Font = New System.Drawing.Font("Hindi Saral-4", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                outpu = ""
                For dtr = 0 To dstapproval.Tables(0).Rows.Count - 1
                    cmbcurrentdosageremark.Items.Add(dstapproval.Tables(0).Rows(dtr).Item("hindi"))
                Next
            End If
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                sqldadotransaction = Nothing
                sqldadotransaction = New SqlClient.SqlDataAdapter("select distinct english from dosageremark where type=@type", objsqlhelper.con)
                sqldadotransaction.SelectCommand.Parameters.AddWithValue("@type", Cmbpresctype.Text)
                dstapproval.Clear()
                sqldadotransaction.Fill(dstapproval)
                cmbcurrentdosageremark.Font = New System.Drawing.Font("Times New Roman", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                outpu = ""
                For dtr = 0 To dstapproval.Tables(0).Rows.Count - 1
                    cmbcurrentdosageremark.Items.Add(dstapproval.Tables(0).Rows(dtr).Item("english"))
                Next
            End If
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then
                sqldadotransaction = Nothing
                sqldadotransaction = New SqlClient.SqlDataAdapter("select distinct marathi from dosageremark where type=@type", objsqlhelper.con)
                sqldadotransaction.SelectCommand.Parameters.AddWithValue("@type", Cmbpresctype.Text)
                dstapproval.Clear()
                sqldadotransaction.Fill(dstapproval)
                cmbcurrentdosageremark.Font = New System.Drawing.Font("Marathi-Saras", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                outpu = ""
                For dtr = 0 To dstapproval.Tables(0).Rows.Count - 1
                    cmbcurrentdosageremark.Items.Add(dstapproval.Tables(0).Rows(dtr).Item("marathi"))
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each key release in the days box recalculates the total quantity, so the total follows the
    ''' number as it is typed.
    ''' </summary>
    Private Sub txtcurrentday_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcurrentday.KeyUp
        Try
            autototalcalculation()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets txttotalmenual from the dosageremark row matching the current dose, type and remark
    ''' text. The remark is compared against all four language columns, so a remark shown in any
    ''' language finds the same row.
    ''' </summary>
    Function autototalcalculation()
        Try
            If cmbmedicinename.Text <> "" Or Cmbpresctype.Text = "" Or cmbcurrentdose.Text = "" Or cmbcurrentdosageremark.Text = "" Then
                Dim tempstr As String
                ' Single quotes in the remark are doubled because the text is placed inside quoted
                ' SQL literals below.
                tempstr = cmbcurrentdosageremark.Text.Replace("'", "''")
                ' A row whose isone column reads "true" fixes the total at 1, whatever the number
                ' of days.
                If objsqlhelper.getdata("Select isone from dosageremark where DOSE='" & cmbcurrentdose.Text.Replace("'", "''") & "' and type='" & Cmbpresctype.Text.Replace("'", "''") & "' and (english='" & tempstr & "' or hindi='" & tempstr & "' or gujarati='" & tempstr & "' or marathi='" & tempstr & "')", "isone", 0, 0) = "true" Then
                    txttotalmenual.Text = 1
                Else
                    ' Otherwise the row's value is multiplied by the days. For example, a value of
                    ' 3 and 5 days gives 15. Text in the days box that is not a number makes the
                    ' Integer cast throw, and the catch leaves the previous total in place.
                    txttotalmenual.Text = objsqlhelper.getdata("Select value from dosageremark where DOSE='" & cmbcurrentdose.Text.Replace("'", "''") & "' and type='" & Cmbpresctype.Text.Replace("'", "''") & "' and (english='" & tempstr & "' or hindi='" & tempstr & "' or gujarati='" & tempstr & "' or marathi='" & tempstr & "')", "VALUE", 0, 0) * CType(txtcurrentday.Text, Integer)
                End If
            End If
        Catch ex As Exception

        End Try
    End Function
End Class
End Namespace
