' Part of the OPD form that styles the prescription grid's DosageRemarks and Notes columns and
' fills the special-notes combo boxes according to the language stored in the setting table. It
' also holds small handlers that copy text between paired controls, open dialogs, recolour the
' form and open MDI children. Each language-dependent method reads the language through
' objsqlhelper.getdata and compares it with "Gujarati", "Hindi", "English" and "Marathi". Any
' other value leaves fonts, cells and lists unchanged. getdosageremarks2 and getnotes also pass
' each non-Nothing cell through conv_dosageremark or conv_notes and write the result back. Calling
' either of them twice therefore converts already converted text a second time.
Imports Microsoft.Office.Interop
Imports System.Math
Imports System.Data.OleDb
Imports System.Data.SqlClient
Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens frmchild as an MDI child of this form through clscommonfun. If an open child already
    ''' has the same Name, it returns at once without showing or activating that child.
    ''' </summary>
    Public Sub openform(ByVal frmchild As Form)
        Try
            Dim frm As Form

            ' The match is by the Name property only, so a form whose Name equals any open child's
            ' Name is never opened a second time.
            For Each frm In MdiChildren
                If frm.Name = frmchild.Name Then
                    Exit Sub
                End If
            Next

            ' objclscommonfun is a field shared with the rest of the class. The Finally block sets
            ' it back to Nothing, so after this call it is Nothing whether openmdichild succeeded
            ' or threw.
            objclscommonfun = New clscommonfun
            objclscommonfun.openmdichild(frmchild, Me)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Shows Specialnotes_Master modally only when permissions.ChkUserPermission approves the user
    ''' name shown in MDIMain.lbluname for "Master". Otherwise the user gets a critical message box.
    ''' Any exception is shown in a message box.
    ''' </summary>
    Private Sub button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        Try
            If permissions.ChkUserPermission(MDIMain.lbluname.Text, "Master", "true") = True Then


                Specialnotes_Master.ShowDialog()
                ' ShowDialog blocks, so these two lines run only after the dialog closes. They set
                ' properties on Form1, not on the dialog that was just shown.
                Form1.StartPosition = FormStartPosition.CenterParent
                Form1.Owner = MDIMain.ActiveMdiChild
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub
    Private Sub button1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.MouseEnter
    End Sub
    Private Sub button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.MouseLeave
    End Sub
    Private Sub txtcomplaints_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Copies every edit in comp into txtcomplaints so the two controls show the same complaint
    ''' text. Any exception is discarded without notice.
    ''' </summary>
    Private Sub comp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comp.TextChanged
        Try
            txtcomplaints.Text = comp.Text
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows the History dialog modally. Control returns here only when it closes, and any
    ''' exception is discarded.
    ''' </summary>
    Private Sub txtpastmedicalhistory_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            History.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Keeps txtpastmedicalhistory equal to hist after each change. Exceptions are discarded.
    ''' </summary>
    Private Sub hist_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hist.TextChanged
        Try
            txtpastmedicalhistory.Text = hist.Text
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Keeps txtinvistigation equal to invest after each change. Exceptions are discarded.
    ''' </summary>
    Private Sub invest_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles invest.TextChanged
        Try
            txtinvistigation.Text = invest.Text
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows the investigation dialog modally. Exceptions are discarded.
    ''' </summary>
    Private Sub txtinvistigation_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            investigation.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lets the user pick a colour and applies it to the form and to each of its direct child
    ''' controls. Cancelling the dialog leaves every colour unchanged, and the function returns no
    ''' value.
    ''' </summary>
    Public Function changecolor()

        Try
            Dim mycolor As New ColorDialog
            Dim i As Integer

            If mycolor.ShowDialog() = DialogResult.OK Then

                Me.BackColor = mycolor.Color

                ' Only Me.Controls is walked, so controls nested inside containers get the new
                ' colour only if they inherit BackColor from their parent.
                For i = 0 To Me.Controls.Count - 1

                    Me.Controls(i).BackColor = mycolor.Color

                Next
            End If


        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Sets the DosageRemarks column font to a size-10 bold face for the configured language and
    ''' leaves cell values untouched. For example, with language "Hindi" the first check fails, the
    ''' second sets Hindi Saral-4 10 bold, and the last two fail.
    ''' </summary>
    Public Function getdosageremarks()

        ' Each language has its own Try block with its own query. An exception in one check, such
        ' as a missing column, is swallowed and does not stop the later checks. The cost is up to
        ' four queries per call.
        Try

            If objsqlhelper.getdata("select language from setting where id=1", "language", 0, 0) = "Gujarati" Then
                dgvprescription.Columns("DosageRemarks").DefaultCellStyle.Font = New Font("Gujrati Saral-4", 10, FontStyle.Bold)
            End If
        Catch ex As Exception

        End Try

        Try

            If objsqlhelper.getdata("select language from setting  where id=1", "language", 0, 0) = "Hindi" Then
                dgvprescription.Columns("DosageRemarks").DefaultCellStyle.Font = New Font("Hindi Saral-4", 10, FontStyle.Bold)
            End If
        Catch ex As Exception

        End Try

        Try

            If objsqlhelper.getdata("select language from setting  where id=1", "language", 0, 0) = "English" Then
                dgvprescription.Columns("DosageRemarks").DefaultCellStyle.Font = New Font("Times New Roman", 10, FontStyle.Bold)
            End If
        Catch ex As Exception

        End Try

        Try
            If objsqlhelper.getdata("select language from setting  where id=1", "language", 0, 0) = "Marathi" Then
                dgvprescription.Columns("DosageRemarks").DefaultCellStyle.Font = New Font("Marathi-Saras", 10, FontStyle.Bold)
            End If
        Catch ex As Exception

        End Try


    End Function
    ''' <summary>
    ''' Works like getdosageremarks but also rewrites every DosageRemarks cell through
    ''' conv_dosageremark. The sizes also differ per language: Gujarati and Hindi 10, English 11,
    ''' Marathi 8, all bold.
    ''' </summary>
    Public Function getdosageremarks2()
        Try

            If objsqlhelper.getdata("select language from setting where id=1", "language", 0, 0) = "Gujarati" Then
                dgvprescription.Columns("DosageRemarks").DefaultCellStyle.Font = New Font("Gujrati Saral-4", 10, FontStyle.Bold)

                ' If conv_dosageremark or a cell access throws partway through, the Try ends
                ' there. Earlier rows stay converted and later rows keep their old text.
                For i = 0 To dgvprescription.Rows.Count - 1


                    ' Value.ToString throws when a cell holds Nothing, so such cells are skipped
                    ' and the loop carries on with the later rows.
                    If dgvprescription.Rows(i).Cells("dosageremarks").Value IsNot Nothing Then dgvprescription.Rows(i).Cells("Dosageremarks").Value = conv_dosageremark(dgvprescription.Rows(i).Cells("dosageremarks").Value.ToString)


                Next
            End If
        Catch ex As Exception

        End Try

        Try

            ' Same per-row conversion as the Gujarati block, with the Hindi Saral-4 font.
            If objsqlhelper.getdata("select language from setting  where id=1", "language", 0, 0) = "Hindi" Then
                dgvprescription.Columns("DosageRemarks").DefaultCellStyle.Font = New Font("Hindi Saral-4", 10, FontStyle.Bold)
                For i = 0 To dgvprescription.Rows.Count - 1


                    If dgvprescription.Rows(i).Cells("dosageremarks").Value IsNot Nothing Then dgvprescription.Rows(i).Cells("Dosageremarks").Value = conv_dosageremark(dgvprescription.Rows(i).Cells("dosageremarks").Value.ToString)


                Next
            End If
        Catch ex As Exception

        End Try

        Try

            If objsqlhelper.getdata("select language from setting  where id=1", "language", 0, 0) = "English" Then
                ' English uses size 11 here, against size 10 in getdosageremarks. The column's
                ' text size therefore depends on which of the two methods ran last.
                dgvprescription.Columns("DosageRemarks").DefaultCellStyle.Font = New Font("Times New Roman", 11, FontStyle.Bold)
                For i = 0 To dgvprescription.Rows.Count - 1


                    If dgvprescription.Rows(i).Cells("dosageremarks").Value IsNot Nothing Then dgvprescription.Rows(i).Cells("Dosageremarks").Value = conv_dosageremark(dgvprescription.Rows(i).Cells("dosageremarks").Value.ToString)


                Next
            End If
        Catch ex As Exception

        End Try

        Try

            If objsqlhelper.getdata("select language from setting  where id=1", "language", 0, 0) = "Marathi" Then
                ' Marathi drops to size 8 here, while getdosageremarks uses 10 for the same
                ' language.
                dgvprescription.Columns("DosageRemarks").DefaultCellStyle.Font = New Font("Marathi-Saras", 8, FontStyle.Bold)
                For i = 0 To dgvprescription.Rows.Count - 1


                    If dgvprescription.Rows(i).Cells("dosageremarks").Value IsNot Nothing Then dgvprescription.Rows(i).Cells("Dosageremarks").Value = conv_dosageremark(dgvprescription.Rows(i).Cells("dosageremarks").Value.ToString)


                Next
            End If
        Catch ex As Exception

        End Try

    End Function


    ''' <summary>
    ''' Sets the Notes column to a bold font for the configured language and rewrites each
    ''' non-Nothing Notes cell with the value conv_notes returns. Sizes are 10 for Gujarati, Hindi
    ''' and Marathi and 11 for English.
    ''' </summary>
    Public Function getnotes()
        Try
            If objsqlhelper.getdata("select language from setting where id=1", "language", 0, 0) = "Gujarati" Then
                dgvprescription.Columns("Notes").DefaultCellStyle.Font = New Font("Gujrati Saral-4", 10, FontStyle.Bold)

                ' The loop covers every grid row. A failure in one row ends this language's block,
                ' leaving earlier rows converted and later ones not.
                For i = 0 To dgvprescription.Rows.Count - 1

                    If dgvprescription.Rows(i).Cells("Notes").Value IsNot Nothing Then dgvprescription.Rows(i).Cells("Notes").Value = conv_notes(dgvprescription.Rows(i).Cells("Notes").Value.ToString)

                Next
            End If
        Catch ex As Exception

        End Try

        Try

            If objsqlhelper.getdata("select language from setting  where id=1", "language", 0, 0) = "Hindi" Then
                dgvprescription.Columns("Notes").DefaultCellStyle.Font = New Font("Hindi Saral-4", 10, FontStyle.Bold)
                For i = 0 To dgvprescription.Rows.Count - 1

                    If dgvprescription.Rows(i).Cells("Notes").Value IsNot Nothing Then dgvprescription.Rows(i).Cells("Notes").Value = conv_notes(dgvprescription.Rows(i).Cells("Notes").Value.ToString)

                Next
            End If
        Catch ex As Exception

        End Try

        Try

            If objsqlhelper.getdata("select language from setting  where id=1", "language", 0, 0) = "English" Then
                ' English uses size 11, matching getdosageremarks2 rather than getdosageremarks.
                dgvprescription.Columns("Notes").DefaultCellStyle.Font = New Font("Times New Roman", 11, FontStyle.Bold)
                For i = 0 To dgvprescription.Rows.Count - 1

                    If dgvprescription.Rows(i).Cells("Notes").Value IsNot Nothing Then dgvprescription.Rows(i).Cells("Notes").Value = conv_notes(dgvprescription.Rows(i).Cells("Notes").Value.ToString)

                Next
            End If
        Catch ex As Exception

        End Try

        Try

            If objsqlhelper.getdata("select language from setting  where id=1", "language", 0, 0) = "Marathi" Then
                ' Marathi uses size 10 here, while getdosageremarks2 and getnotes2 use 8.
                dgvprescription.Columns("Notes").DefaultCellStyle.Font = New Font("Marathi-Saras", 10, FontStyle.Bold)
                For i = 0 To dgvprescription.Rows.Count - 1
                    If dgvprescription.Rows(i).Cells("Notes").Value IsNot Nothing Then dgvprescription.Rows(i).Cells("Notes").Value = conv_notes(dgvprescription.Rows(i).Cells("Notes").Value.ToString)

                Next
            End If
        Catch ex As Exception

        End Try

    End Function
    ''' <summary>
    ''' Switches the Notes column to a regular-weight font for the configured language and changes
    ''' no cell values. The sizes are Gujarati 10, Hindi 10, English 11 and Marathi 8.
    ''' </summary>
    Public Function getnotes2()
        Try
            If objsqlhelper.getdata("select language from setting where id=1", "language", 0, 0) = "Gujarati" Then
                dgvprescription.Columns("Notes").DefaultCellStyle.Font = New Font("Gujrati Saral-4", 10, FontStyle.Regular)

            End If
        Catch ex As Exception

        End Try

        Try

            If objsqlhelper.getdata("select language from setting  where id=1", "language", 0, 0) = "Hindi" Then
                dgvprescription.Columns("Notes").DefaultCellStyle.Font = New Font("Hindi Saral-4", 10, FontStyle.Regular)
            End If
        Catch ex As Exception

        End Try

        Try

            If objsqlhelper.getdata("select language from setting  where id=1", "language", 0, 0) = "English" Then
                dgvprescription.Columns("Notes").DefaultCellStyle.Font = New Font("Times New Roman", 11, FontStyle.Regular)
            End If
        Catch ex As Exception

        End Try

        Try

            If objsqlhelper.getdata("select language from setting  where id=1", "language", 0, 0) = "Marathi" Then
                ' Marathi at size 8 regular matches the size getdosageremarks2 uses for
                ' DosageRemarks.
                dgvprescription.Columns("Notes").DefaultCellStyle.Font = New Font("Marathi-Saras", 8, FontStyle.Regular)

            End If
        Catch ex As Exception

        End Try

    End Function
    ''' <summary>
    ''' Loads the special notes for the configured language into both TextBox221 and cmbpresnotes
    ''' and sets fonts on them and on TextBox22. Unlike the grid methods it uses one If/ElseIf
    ''' chain, so at most one branch runs. getdata may still be called up to four times before a
    ''' match is found.
    ''' </summary>
    Public Function autocompletespecialnotes()
        Try

            Dim da As New SqlDataAdapter
            Dim ds As New DataSet


            ' The language is read from select * from setting, with no id filter. The value taken
            ' is whatever getdata returns for the language column at position 0, 0.
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then

                da = Nothing
                ' Fills ds with a single table holding the spgujarati column sorted ascending.
                ' Both combo boxes are built from that one table.
                da = New SqlDataAdapter("select spgujarati from specialnotes order by spgujarati", objsqlhelper.con)
                ds.Clear()
                da.Fill(ds)
                ' Gujarati uses size 13 on all three controls, while the other languages use 10 or
                ' 8.
                TextBox22.Font = New Font("Gujrati Saral-4", 13, FontStyle.Regular)
                Dim i As Integer
                Dim autotext As String = ""

                TextBox221.Font = New Font("Gujrati Saral-4", 13, FontStyle.Regular)
                ' Clearing Items and Text first means a repeat call replaces the list rather than
                ' appending duplicates.
                TextBox221.Items.Clear()
                TextBox221.Text = ""
                ' Each row adds one item in query order. For example, three specialnotes rows give
                ' three items in TextBox221 and the same three in cmbpresnotes.
                For i = 0 To ds.Tables(0).Rows.Count - 1

                    TextBox221.Items.Add(ds.Tables(0).Rows(i).Item("spgujarati"))
                Next
                cmbpresnotes.Font = New Font("Gujrati Saral-4", 13, FontStyle.Regular)
                autotext = ""

                cmbpresnotes.Font = New Font("Gujrati Saral-4", 13, FontStyle.Regular)
                cmbpresnotes.Items.Clear()
                cmbpresnotes.Text = ""
                For i = 0 To ds.Tables(0).Rows.Count - 1

                    cmbpresnotes.Items.Add(ds.Tables(0).Rows(i).Item("spgujarati"))
                Next
            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then

                da = Nothing
                ' The Hindi branch reads the sphindi column. Beyond the column and the size-10
                ' font, it fills the lists the same way as the Gujarati branch.
                da = New SqlDataAdapter("select sphindi from specialnotes order by sphindi", objsqlhelper.con)
                ds.Clear()
                da.Fill(ds)
                TextBox22.Font = New Font("Hindi Saral-4", 10, FontStyle.Regular)
                TextBox221.Font = New Font("Hindi Saral-4", 10, FontStyle.Regular)
                Dim i As Integer
                Dim autotext As String = ""

                TextBox221.Items.Clear()
                TextBox221.Text = ""
                For i = 0 To ds.Tables(0).Rows.Count - 1

                    TextBox221.Items.Add(ds.Tables(0).Rows(i).Item("sphindi"))
                Next
                cmbpresnotes.Font = New Font("Hindi Saral-4", 10, FontStyle.Regular)
                cmbpresnotes.Font = New Font("Hindi Saral-4", 10, FontStyle.Regular)
                autotext = ""
                cmbpresnotes.Items.Clear()
                cmbpresnotes.Text = ""
                For i = 0 To ds.Tables(0).Rows.Count - 1

                    cmbpresnotes.Items.Add(ds.Tables(0).Rows(i).Item("sphindi"))
                Next
            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then

                da = Nothing
                ' The English branch reads spenglish and uses Times New Roman 10 on all three
                ' controls.
                da = New SqlDataAdapter("select spenglish from specialnotes order by spenglish", objsqlhelper.con)
                ds.Clear()
                da.Fill(ds)
                TextBox22.Font = New Font("Times New Roman", 10, FontStyle.Regular)
                TextBox221.Font = New Font("Times New Roman", 10, FontStyle.Regular)
                Dim i As Integer
                Dim autotext As String = ""

                TextBox221.Items.Clear()
                TextBox221.Text = ""
                For i = 0 To ds.Tables(0).Rows.Count - 1

                    TextBox221.Items.Add(ds.Tables(0).Rows(i).Item("spenglish"))
                Next
                cmbpresnotes.Font = New Font("Times New Roman", 10, FontStyle.Regular)
                cmbpresnotes.Font = New Font("Times New Roman", 10, FontStyle.Regular)
                autotext = ""
                cmbpresnotes.Items.Clear()
                cmbpresnotes.Text = ""
                For i = 0 To ds.Tables(0).Rows.Count - 1

                    cmbpresnotes.Items.Add(ds.Tables(0).Rows(i).Item("spenglish"))
                Next

            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then

                da = Nothing
                ' The Marathi branch reads spmarathi and uses Marathi-Saras at size 8, the
                ' smallest of the four.
                da = New SqlDataAdapter("select spmarathi from specialnotes order by spmarathi", objsqlhelper.con)
                ds.Clear()
                da.Fill(ds)
                TextBox22.Font = New Font("Marathi-Saras", 8, FontStyle.Regular)
                TextBox221.Font = New Font("Marathi-Saras", 8, FontStyle.Regular)
                Dim i As Integer
                Dim autotext As String = ""

                TextBox221.Items.Clear()
                TextBox221.Text = ""
                For i = 0 To ds.Tables(0).Rows.Count - 1

                    TextBox221.Items.Add(ds.Tables(0).Rows(i).Item("spmarathi"))
                Next
                cmbpresnotes.Font = New Font("Marathi-Saras", 8, FontStyle.Regular)
                cmbpresnotes.Font = New Font("Marathi-Saras", 8, FontStyle.Regular)
                autotext = ""
                cmbpresnotes.Items.Clear()
                cmbpresnotes.Text = ""
                For i = 0 To ds.Tables(0).Rows.Count - 1

                    cmbpresnotes.Items.Add(ds.Tables(0).Rows(i).Item("spmarathi"))
                Next
            End If
        Catch ex As Exception
            ' A failure, for example while filling the adapter, is shown in a message box. If it
            ' happens after Items.Clear, the combo boxes may be left empty or partly filled.
            MessageBox.Show(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Calls checkrec each time focus leaves any cell of dgvreceipt, and discards any exception it
    ''' raises.
    ''' </summary>
    Private Sub dgvreceipt_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvreceipt.CellLeave
        Try

            checkrec()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
