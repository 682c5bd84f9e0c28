' Fills derived values into the prescription and receipt grids of the OPD form, and translates
' stored phrases into the language named in the setting table. rowdose works out a prescription
' row's total from a dosageremark lookup and the row's duration. checkrec fills a receipt row's
' amount from chargesmast and re-sums the receipt totals. Two context-menu handlers delete a
' receipt row and open the print form. conv_SPNOTE, conv_SPNOTE1 and conv_dosageremark map text
' written in any of the four stored languages to the column for the configured language, and each
' language test re-reads setting through objsqlhelper.
Imports Microsoft.Office.Interop
Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the "total" cell of the current prescription row. A pending custom total in
    ''' lbltotalcustom wins over any computed value and is used up. Otherwise the total is 1 for
    ''' remarks flagged isone, or VALUE × duration for the rest.
    ''' </summary>
    Public Function rowdose()
        Try

            ' Runs before the current row's remark is read. An exception here reaches the outer
            ' Catch and shows a message box, while any failure in the inner block below is dropped
            ' and leaves the total cell unchanged.
            getdosageremarks()
            Try
                Dim dosageremark As String
                ' The remark may be stored in any of the four languages, so each query matches it
                ' against the english, hindi, gujarati and marathi columns, together with the
                ' row's dosage and type.
                dosageremark = CType(dgvprescription.CurrentRow.Cells("DOSAGEREMARKS").Value, String)

                ' getdata's result is compared with the text "true". A flagged remark gives a
                ' fixed total that does not scale with duration.
                If objsqlhelper.getdata("Select isone from dosageremark where DOSE='" & Replace(dgvprescription.CurrentRow.Cells("dosage").Value.ToString, "'", "''") & "' and type='" & Replace(dgvprescription.CurrentRow.Cells("type").Value.ToString, "'", "''") & "' and (english='" & Replace(dosageremark, "'", "''") & "' or hindi='" & Replace(dosageremark, "'", "''") & "' or gujarati='" & Replace(dosageremark, "'", "''") & "' or marathi='" & Replace(dosageremark, "'", "''") & "')", "isone", 0, 0) = "true" Then

                    ' A value of 0 in lbltotalcustom means no custom total is pending. If the
                    ' label text is not numeric, CDbl throws, and the inner Catch drops the error,
                    ' leaving the row as it was.
                    If CDbl(lbltotalcustom.Text) = 0 Then

                        dgvprescription.CurrentRow.Cells("total").Value = "1"

                    ElseIf CDbl(lbltotalcustom.Text) <> 0 Then
                        ' The custom total is copied once and then reset to 0, so the next row
                        ' does not pick it up.
                        dgvprescription.CurrentRow.Cells("total").Value = lbltotalcustom.Text
                        lbltotalcustom.Text = (0)
                    End If

                Else
                    If CDbl(lbltotalcustom.Text) = 0 Then

                        ' The total is VALUE times the trimmed duration text. For example, VALUE 3
                        ' and duration "5" give a total of 15.
                        dgvprescription.CurrentRow.Cells("total").Value = objsqlhelper.getdata("Select VALUE from dosageremark where DOSE='" & Replace(dgvprescription.CurrentRow.Cells("dosage").Value.ToString.Trim, "'", "''") & "' and type='" & Replace(dgvprescription.CurrentRow.Cells("type").Value.ToString.Trim, "'", "''") & "' and (english='" & Replace(dosageremark, "'", "''") & "' or hindi='" & Replace(dosageremark, "'", "''") & "' or gujarati='" & Replace(dosageremark, "'", "''") & "' or marathi='" & Replace(dosageremark, "'", "''") & "')", "VALUE", 0, 0) * dgvprescription.CurrentRow.Cells("duration").Value.ToString.Trim


                    ElseIf CDbl(lbltotalcustom.Text) <> 0 Then
                        dgvprescription.CurrentRow.Cells("total").Value = lbltotalcustom.Text
                        lbltotalcustom.Text = (0)

                    End If

                End If
            Catch ee As Exception

            End Try

        Catch e As Exception

            ' Shows errors that come from outside the inner Try, such as an error raised by
            ' getdosageremarks.
            MsgBox(e.Message)
        End Try
    End Function
    ''' <summary>
    ''' Keeps a receipt row's amount in step with the chargesmast price for its description, while
    ''' keeping amounts the user has overridden. It then re-sums the whole grid into three text
    ''' boxes.
    ''' </summary>
    Public Function checkrec()
        ' A blank amount takes the master price for the row's description.
        If dgvreceipt.CurrentRow.Cells("amount").Value = "" Then
            dgvreceipt.CurrentRow.Cells("amount").Value = objsqlhelper.getdata("Select amount from chargesmast where description='" & Replace(Convert.ToString(dgvreceipt.CurrentRow.Cells("description").Value), "'", "''") & "'", "amount", 0, 0)
        End If
        ' checkchange holds the description for which the user set a custom amount. If the
        ' description has changed since then, the amount reloads from the master price of the new
        ' description.
        If Not dgvreceipt.CurrentRow.Cells("checkchange").Value = "" Then

            If Not dgvreceipt.CurrentRow.Cells("checkchange").Value = dgvreceipt.CurrentRow.Cells("description").Value Then
                dgvreceipt.CurrentRow.Cells("amount").Value = objsqlhelper.getdata("Select amount from chargesmast where description='" & Replace(Convert.ToString(dgvreceipt.CurrentRow.Cells("description").Value), "'", "''") & "'", "amount", 0, 0)
            End If
        End If
        ' Compares the amount with the master price again. A difference records the current
        ' description in checkchange, so later calls keep the manual amount. A match clears
        ' checkchange. Example: for description "X" priced 200, typing 250 stores "X"; if the
        ' description is later changed to "Y", the test above reloads Y's price.
        If Not dgvreceipt.CurrentRow.Cells("amount").Value = objsqlhelper.getdata("Select amount from chargesmast where description='" & Replace(Convert.ToString(dgvreceipt.CurrentRow.Cells("description").Value), "'", "''") & "'", "amount", 0, 0) Then
            dgvreceipt.CurrentRow.Cells("checkchange").Value = dgvreceipt.CurrentRow.Cells("description").Value

        Else
            dgvreceipt.CurrentRow.Cells("checkchange").Value = ""
        End If

        ' A row that has a description but no id gets "0", so the id cell of a filled row is never
        ' blank.
        If dgvreceipt.CurrentRow.Cells("id").Value = "" Then

            If Not dgvreceipt.CurrentRow.Cells("description").Value = "" Then
                dgvreceipt.CurrentRow.Cells("id").Value = "0"

            End If

        End If
        txtreceipttotalamt.Text = (0)
        ' Stops one row short of the end, leaving out the grid's last row. CInt rounds each amount
        ' to a whole number, so 100 and 250.4 sum to 350. A non-numeric amount throws, and no
        ' Catch handles it here.
        For i As Integer = 0 To dgvreceipt.Rows.Count - 2
            txtreceipttotalamt.Text = CInt(dgvreceipt.Rows(i).Cells("amount").Value) + CInt(txtreceipttotalamt.Text)
        Next
        ' The same sum is copied into txtreceipttotal and TextBoxTotalAmount.
        txtreceipttotal.Text = txtreceipttotalamt.Text
        TextBoxTotalAmount.Text = txtreceipttotalamt.Text
    End Function

    ''' <summary>
    ''' The database delete runs first, and the grid row is removed only when it succeeds. If the
    ''' delete fails, the error is shown and the row stays in the grid. The totals are not recomputed here.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        Try
            Dim receiptid As Object = dgvreceipt.CurrentRow.Cells("id").Value

            Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand
            Dim strsql As String
            strsql = "delete from ReceiptDetails where id=@id"

            cmd = New SqlClient.SqlCommand(strsql, objsqlhelper.con)
            ' A cell value of Nothing is sent as a database NULL. "id = NULL" matches no row, so
            ' nothing is deleted, yet no error is raised and the grid row below is still removed.
            cmd.Parameters.AddWithValue("@id", If(receiptid, DBNull.Value))
            cmd.ExecuteNonQuery()
            dgvreceipt.Rows.RemoveAt(dgvreceipt.CurrentRow.Index)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Opens frmprint for the current visit as a "case" report, after loadprintreportdata has run.
    ''' </summary>
    Private Sub A4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4ToolStripMenuItem.Click
        Try
            loadprintreportdata()
            Dim da As New SqlClient.SqlDataAdapter
            Dim dt As New DataSet

            ' Finds the doctor's id by the exact name in cmbdoctor. If no doctor has that name,
            ' Rows(0) throws, the message box shows the error, and no print form opens. If several
            ' doctors share the name, the first returned row is used.
            da = New SqlClient.SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)

            dt.Clear()
            da.Fill(dt)
            Dim id As Integer
            id = CType(dt.Tables(0).Rows(0).Item("id"), Integer)
            ' The print form gets the patient id, doctor id, visit number and referral name
            ' through its controls and fields. It opens as an MDI child of MDIMain that fills the
            ' parent.
            Dim frm As New frmprint()
            frm.MdiParent = MDIMain
            frm.Dock = DockStyle.Fill
            frm.Label1.Text = txtpatientid.Text
            frm.lbldoctorid.Text = CStr(id)
            frm.visitid.Text = txtvisitno.Text
            frm.refname = cmbreferedto.Text
            frm.reporttext.Text = "case"
            frm.Show()
            ' Closes the context menu once the print form has been shown.
            ContextMenuStrip1.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Translates a "|"-separated list of special notes into the configured language and joins the
    ''' results with " | ". Any exception is dropped, and the function then returns Nothing.
    ''' </summary>
    Public Function conv_SPNOTE(ByVal spdata As String) As String
        Try
            Dim spdata1 As String
            Dim sparray() As String
            ' Parts are not trimmed, so input in this function's own " | " format gives parts with
            ' spaces, such as "A " and " B". Those parts match only stored text that has the same
            ' spaces.
            sparray = spdata.Split("|")
            For i As Integer = 0 To sparray.Length - 1
                ' Every pass tests the first part, not part i. An input whose first part is empty,
                ' including an empty string, returns Nothing. Empty parts later in the list are
                ' still looked up.
                If sparray(0).ToString <> "" Then

                    ' The language is read from setting again for each of the four tests on every
                    ' part. A value other than the four names leaves spdata1 unset, and Nothing is
                    ' returned.
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                        ' In VB, Nothing = "" is True, so the first translation is assigned with
                        ' no separator in front. If a translation is empty, the next one is also
                        ' added without a separator.
                        If spdata1 = "" Then

                            ' Looks up in two steps. The inner query finds the id of the
                            ' specialnotes row whose text in any language equals the part. The
                            ' outer query reads that row's text in the target column. For parts
                            ' "A" and "B" translating to "a" and "b", the result is "a | b".
                            spdata1 = objsqlhelper.getdata("select spgujarati from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & Replace(sparray(i).ToString, "'", "''") & "' or spgujarati='" & Replace(sparray(i).ToString, "'", "''") & "' or spenglish='" & Replace(sparray(i).ToString, "'", "''") & "' or spmarathi='" & Replace(sparray(i).ToString, "'", "''") & "'", "id", 0, 0), "spgujarati", 0, 0)
                        Else
                            spdata1 = spdata1 & " | " & objsqlhelper.getdata("select spgujarati from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & Replace(sparray(i).ToString, "'", "''") & "' or spgujarati='" & Replace(sparray(i).ToString, "'", "''") & "' or spenglish='" & Replace(sparray(i).ToString, "'", "''") & "' or spmarathi='" & Replace(sparray(i).ToString, "'", "''") & "'", "id", 0, 0), "spgujarati", 0, 0)
                        End If


                    End If
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                        If spdata1 = "" Then

                            spdata1 = objsqlhelper.getdata("select sphindi from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & Replace(sparray(i).ToString, "'", "''") & "' or spgujarati='" & Replace(sparray(i).ToString, "'", "''") & "' or spenglish='" & Replace(sparray(i).ToString, "'", "''") & "' or spmarathi='" & Replace(sparray(i).ToString, "'", "''") & "'", "id", 0, 0), "sphindi", 0, 0)
                        Else
                            spdata1 = spdata1 & " | " & objsqlhelper.getdata("select sphindi from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & Replace(sparray(i).ToString, "'", "''") & "' or spgujarati='" & Replace(sparray(i).ToString, "'", "''") & "' or spenglish='" & Replace(sparray(i).ToString, "'", "''") & "' or spmarathi='" & Replace(sparray(i).ToString, "'", "''") & "'", "id", 0, 0), "sphindi", 0, 0)
                        End If
                    End If
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                        If spdata1 = "" Then

                            spdata1 = objsqlhelper.getdata("select spenglish from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & Replace(sparray(i).ToString, "'", "''") & "' or spgujarati='" & Replace(sparray(i).ToString, "'", "''") & "' or spenglish='" & Replace(sparray(i).ToString, "'", "''") & "' or spmarathi='" & Replace(sparray(i).ToString, "'", "''") & "'", "id", 0, 0), "spenglish", 0, 0)
                        Else
                            spdata1 = spdata1 & " | " & objsqlhelper.getdata("select spenglish from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & Replace(sparray(i).ToString, "'", "''") & "' or spgujarati='" & Replace(sparray(i).ToString, "'", "''") & "' or spenglish='" & Replace(sparray(i).ToString, "'", "''") & "' or spmarathi='" & Replace(sparray(i).ToString, "'", "''") & "'", "id", 0, 0), "spenglish", 0, 0)
                        End If
                    End If
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then
                        If spdata1 = "" Then

                            spdata1 = objsqlhelper.getdata("select spmarathi from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & Replace(sparray(i).ToString, "'", "''") & "' or spgujarati='" & Replace(sparray(i).ToString, "'", "''") & "' or spenglish='" & Replace(sparray(i).ToString, "'", "''") & "' or spmarathi='" & Replace(sparray(i).ToString, "'", "''") & "'", "id", 0, 0), "spmarathi", 0, 0)
                        Else
                            spdata1 = spdata1 & " | " & objsqlhelper.getdata("select spmarathi from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & Replace(sparray(i).ToString, "'", "''") & "' or spgujarati='" & Replace(sparray(i).ToString, "'", "''") & "' or spenglish='" & Replace(sparray(i).ToString, "'", "''") & "' or spmarathi='" & Replace(sparray(i).ToString, "'", "''") & "'", "id", 0, 0), "spmarathi", 0, 0)
                        End If
                    End If


                End If

            Next
            ' Returns the joined translations. It is Nothing when no part was processed.
            Return spdata1
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Works the same way as conv_SPNOTE but joins with "|" and no spaces. Its output can therefore
    ''' be split again with no stray spaces in the parts.
    ''' </summary>
    Public Function conv_SPNOTE1(ByVal spdata As String) As String
        Try
            Dim spdata1 As String
            Dim sparray() As String
            ' The parts are not trimmed here either, so each part must equal the stored text
            ' exactly.
            sparray = spdata.Split("|")
            For i As Integer = 0 To sparray.Length - 1
                ' Here too the first part is tested on every pass, so an input whose first part is
                ' empty returns Nothing.
                If sparray(0).ToString <> "" Then

                    ' setting is queried once per language test for each part, and only a matching
                    ' language name adds text.
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                        If spdata1 = "" Then

                            spdata1 = objsqlhelper.getdata("select spgujarati from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & Replace(sparray(i).ToString, "'", "''") & "' or spgujarati='" & Replace(sparray(i).ToString, "'", "''") & "' or spenglish='" & Replace(sparray(i).ToString, "'", "''") & "' or spmarathi='" & Replace(sparray(i).ToString, "'", "''") & "'", "id", 0, 0), "spgujarati", 0, 0)
                        Else
                            ' Translations "a" and "b" for parts "A" and "B" give "a|b".
                            spdata1 = spdata1 & "|" & objsqlhelper.getdata("select spgujarati from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & Replace(sparray(i).ToString, "'", "''") & "' or spgujarati='" & Replace(sparray(i).ToString, "'", "''") & "' or spenglish='" & Replace(sparray(i).ToString, "'", "''") & "' or spmarathi='" & Replace(sparray(i).ToString, "'", "''") & "'", "id", 0, 0), "spgujarati", 0, 0)
                        End If


                    End If
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                        If spdata1 = "" Then

                            spdata1 = objsqlhelper.getdata("select sphindi from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & Replace(sparray(i).ToString, "'", "''") & "' or spgujarati='" & Replace(sparray(i).ToString, "'", "''") & "' or spenglish='" & Replace(sparray(i).ToString, "'", "''") & "' or spmarathi='" & Replace(sparray(i).ToString, "'", "''") & "'", "id", 0, 0), "sphindi", 0, 0)
                        Else
                            spdata1 = spdata1 & "|" & objsqlhelper.getdata("select sphindi from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & Replace(sparray(i).ToString, "'", "''") & "' or spgujarati='" & Replace(sparray(i).ToString, "'", "''") & "' or spenglish='" & Replace(sparray(i).ToString, "'", "''") & "' or spmarathi='" & Replace(sparray(i).ToString, "'", "''") & "'", "id", 0, 0), "sphindi", 0, 0)
                        End If
                    End If
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                        If spdata1 = "" Then

                            spdata1 = objsqlhelper.getdata("select spenglish from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & Replace(sparray(i).ToString, "'", "''") & "' or spgujarati='" & Replace(sparray(i).ToString, "'", "''") & "' or spenglish='" & Replace(sparray(i).ToString, "'", "''") & "' or spmarathi='" & Replace(sparray(i).ToString, "'", "''") & "'", "id", 0, 0), "spenglish", 0, 0)
                        Else
                            spdata1 = spdata1 & "|" & objsqlhelper.getdata("select spenglish from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & Replace(sparray(i).ToString, "'", "''") & "' or spgujarati='" & Replace(sparray(i).ToString, "'", "''") & "' or spenglish='" & Replace(sparray(i).ToString, "'", "''") & "' or spmarathi='" & Replace(sparray(i).ToString, "'", "''") & "'", "id", 0, 0), "spenglish", 0, 0)
                        End If
                    End If
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then
                        If spdata1 = "" Then

                            spdata1 = objsqlhelper.getdata("select spmarathi from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & Replace(sparray(i).ToString, "'", "''") & "' or spgujarati='" & Replace(sparray(i).ToString, "'", "''") & "' or spenglish='" & Replace(sparray(i).ToString, "'", "''") & "' or spmarathi='" & Replace(sparray(i).ToString, "'", "''") & "'", "id", 0, 0), "spmarathi", 0, 0)
                        Else
                            spdata1 = spdata1 & "|" & objsqlhelper.getdata("select spmarathi from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & Replace(sparray(i).ToString, "'", "''") & "' or spgujarati='" & Replace(sparray(i).ToString, "'", "''") & "' or spenglish='" & Replace(sparray(i).ToString, "'", "''") & "' or spmarathi='" & Replace(sparray(i).ToString, "'", "''") & "'", "id", 0, 0), "spmarathi", 0, 0)
                        End If
                    End If


                End If

            Next
            ' Nothing comes back when no language matched or an exception was dropped.
            Return spdata1
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Maps one dosage remark, written in any stored language, to the configured language's column.
    ''' It uses ExecuteScalarValue on strCon rather than getdata. An exception or an unknown
    ''' language name returns Nothing.
    ''' </summary>
    Public Function conv_dosageremark(ByVal s As String) As String
        Try
            Dim retstr As String
            ' The ElseIf chain runs at most one translation query. setting may still be read up to
            ' four times before a language matches.
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                retstr = objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "Select gujarati from dosageremark where english='" & Replace(s, "'", "''") & "' or hindi='" & Replace(s, "'", "''") & "' or gujarati='" & Replace(s, "'", "''") & "' or marathi='" & Replace(s, "'", "''") & "'")

            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                retstr = objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "Select hindi from dosageremark where english='" & Replace(s, "'", "''") & "' or hindi='" & Replace(s, "'", "''") & "' or gujarati='" & Replace(s, "'", "''") & "' or marathi='" & Replace(s, "'", "''") & "'")
            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                retstr = objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "Select english from dosageremark where english='" & Replace(s, "'", "''") & "' or hindi='" & Replace(s, "'", "''") & "' or gujarati='" & Replace(s, "'", "''") & "' or marathi='" & Replace(s, "'", "''") & "'")
            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then
                retstr = objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "Select marathi from dosageremark where english='" & Replace(s, "'", "''") & "' or hindi='" & Replace(s, "'", "''") & "' or gujarati='" & Replace(s, "'", "''") & "' or marathi='" & Replace(s, "'", "''") & "'")
            End If
            ' Returns whatever ExecuteScalarValue gave for the chosen column. It is Nothing if no
            ' branch ran.
            Return retstr
        Catch ex As Exception

        End Try
    End Function
End Class
End Namespace
