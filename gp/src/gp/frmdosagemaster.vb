' Maintains rows of the DosageMast table through a Windows Forms screen. A grid lists the rows,
' and the search box filters them by a medicine-type prefix as the user types. The controls in
' Panel1 add, edit, save and delete entries. Entering a grid row copies its cells into the text
' boxes and passes the panel to MakectlDesable, while Add and Edit pass it to MakectlEnable. The
' editflag field carries state from an Edit click to the next save, where it becomes the isedit
' argument of InsertRecords. Database calls go through one shared SqlHelper instance, and failures
' are written with SaveTextToFile to the path in the "errorfile" app setting.
Imports gp.vellenix.Data
Namespace gp
Public Class frmdosagemaster
    ''' <summary>
    ''' Declared without a type, so calls on it are late bound; methods create a fresh clscommonfun
    ''' here before use, and most set it back to Nothing in their Finally blocks.
    ''' </summary>
    Dim objclscommonfun
    Dim objsqlhelper As New SqlHelper
    ''' <summary>
    ''' True from an Edit click until a successful save or the next AddDocmastRec call, which clears
    ''' it so the following save inserts instead of updating.
    ''' </summary>
    Dim editflag As Boolean = False
    Private Sub pboxdownarrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxdownarrow.Click

        Chamgeimg()

    End Sub

    Private Sub pboxrightarrow_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pboxrightarrow.Click

        Chamgeimg()

    End Sub
    ''' <summary>
    ''' Both arrows call this, so the arrow shown always flips; form and panel heights then change
    ''' by the same 141 pixels (form 573 to 432, panel 468 to 327), with widths fixed at 565 and
    ''' 556.
    ''' </summary>
    Sub Chamgeimg()
        Dim tmpsize As System.Drawing.Size
        Dim tmpsize2 As System.Drawing.Size

        Dim tmpsize3 As System.Drawing.Size
        Dim tmpsize4 As System.Drawing.Size


        If pboxrightarrow.Visible = False Then
            pboxrightarrow.Visible = True
            pboxdownarrow.Visible = False

        Else
            pboxrightarrow.Visible = False
            pboxdownarrow.Visible = True

        End If


        ' Tests the visibility just set above, so the down arrow showing means the larger sizes.
        If pboxrightarrow.Visible = False Then
            tmpsize = New Size(565, 573)
            tmpsize2 = New Size(556, 468)
            Panel1.Size = tmpsize2

            Me.Size = tmpsize


        Else
            tmpsize3 = New Size(565, 432)
            tmpsize4 = New Size(556, 327)
            Panel1.Size = tmpsize4

            Me.Size = tmpsize3

        End If

    End Sub

    Private Sub frmdosagemaster_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Escape closes the form; the Try wraps only the Close call.
    ''' </summary>
    Private Sub frmdosagemaster_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dgvviewall.ColumnHeadersDefaultCellStyle.BackColor = Color.Peru

            dgvviewall.ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            dgvviewall.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Passing an empty string selects the unfiltered branch of bindgrid, so the grid
            ' starts with every row.
            bindgrid("")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Empty strname loads the whole table; otherwise rows whose MedicineType starts with strname.
    ''' Either way the grid binds to the DefaultView of the table named "DosageMast" in the returned
    ''' DataSet.
    ''' </summary>
    Sub bindgrid(Optional ByVal strname As String = "")
        Dim ds As New DataSet
        Try
            If strname = "" Then
                ds = objsqlhelper.funselectstatement("Select * from DosageMast", "DosageMast")
                dgvviewall.DataSource = ds.Tables("DosageMast").DefaultView
            Else
                ' Single quotes are doubled before being placed in the literal, so typing O'Ne
                ' produces like 'O''Ne%'.
                ds = objsqlhelper.funselectstatement("Select * from DosageMast where MedicineType like '" & strname.Replace("'", "''") & "%'", "DosageMast")
                dgvviewall.DataSource = ds.Tables("DosageMast").DefaultView

            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In " & _
                       "bindgrid" & " Of " _
                       & " frmdosagemaster" & _
                       ":" & ex.Message(), System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")

        End Try
    End Sub
    Private Sub pboxadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxadd.Click
        AddDocmastRec()
    End Sub

    Private Sub lbladd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbladd.Click
        AddDocmastRec()
    End Sub
    ''' <summary>
    ''' Puts the form in new-entry state: AddRecords runs on the panel, and the id box becomes
    ''' read-only and gets max(id) plus one (max 12 gives 13). Save and delete call this too, so a
    ''' successful save or delete always ends back in add mode.
    ''' </summary>
    Sub AddDocmastRec()

        Try
            txtdosageid.ReadOnly = True
            objclscommonfun = New clscommonfun
            objclscommonfun.AddRecords(Panel1)
            Dim id = objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, "Select max(id) from DosageMast")
            If editflag = True Then editflag = False

            txtdosageid.Text = CInt(id) + 1
            txtmedicinetype.Select()
            objclscommonfun.MakectlEnable(Panel1)

        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In " & _
                       "AddDocmastRec" & " Of " _
                       & " frmdosagemaster" & _
                       ":" & ex.Message(), System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")

        Finally
            objclscommonfun = Nothing
        End Try

    End Sub

    Private Sub pboxclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxclose.Click
        Me.Close()
    End Sub

    Private Sub lblclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblclose.Click
        Me.Close()
    End Sub

    Private Sub pboxsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxsave.Click
        Validatefun()
    End Sub

    ''' <summary>
    ''' The first guard makes Save a silent no-op unless txtmedicinetype is enabled. The second
    ''' stops a save with a blank id before anything reaches the database.
    ''' </summary>
    Sub Validatefun()

        If txtmedicinetype.Enabled = False Then
            Exit Sub
        End If
        If txtdosageid.Text.Trim = "" Then
            MsgBox("Please enter records", MsgBoxStyle.Information, "Save Data")
            txtmedicinetype.Select()
            Exit Sub
        End If
        ' Passes editflag through unchanged: True updates through InsertRecords, False inserts.
        If editflag = False Then
            savedata(False)
        Else
            savedata(True)

        End If


    End Sub
    Private Sub lblsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblsave.Click
        Validatefun()
    End Sub

    ''' <summary>
    ''' Swallows anything saverecord lets escape; saverecord logs its own exceptions first.
    ''' </summary>
    Sub savedata(ByVal isedit As Boolean)
        Try


            saverecord(isedit)
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' When InsertRecords returns True, the form resets for a new entry and the grid reloads. On
    ''' False, the entered values and editflag stay as they were, so the user can correct them and
    ''' save again.
    ''' </summary>
    Sub saverecord(ByVal isedit As Boolean)


        Try
            Me.Cursor = Cursors.WaitCursor
            txtdosageid.Select()
            objclscommonfun = New clscommonfun
            Dim bol = objclscommonfun.InsertRecords(Panel1, "DosageMast", isedit)
            If bol = True Then
                AddDocmastRec()

                ' Called without an argument, so the grid shows all rows even if the search box
                ' holds text.
                bindgrid()
                If editflag = True Then editflag = False
            End If

            ' Reached only when no exception occurs; the Catch sets Cursors.Default instead.
            Me.Cursor = Cursors.Arrow
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            objsqlhelper.SaveTextToFile("Error In " & _
                       "saverecord" & " Of " _
                       & " frmdosagemaster" & _
                       ":" & ex.Message(), System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")

        Finally
            objclscommonfun = Nothing
        End Try

    End Sub
    ''' <summary>
    ''' Relies on the column order of Select * from DosageMast: id, medicine type, dosage, remarks.
    ''' If one cell fails, the remaining boxes keep their previous text and no error is reported.
    ''' </summary>
    Sub FillRecToCtl(ByVal dgvselrow As DataGridViewRow)
        Try
            txtdosageid.Text = dgvselrow.Cells(0).Value.ToString
            txtmedicinetype.Text = dgvselrow.Cells(1).Value.ToString
            txtdosage.Text = dgvselrow.Cells(2).Value.ToString
            txtDosageRemarks.Text = dgvselrow.Cells(3).Value.ToString
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dgvviewall_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvviewall.CurrentCellDirtyStateChanged
        ' Ends the grid edit as soon as a cell becomes dirty, so changes are committed without
        ' leaving the cell.
        dgvviewall.EndEdit()
    End Sub

    ''' <summary>
    ''' Ignores negative row indexes and the case with no selected row. Otherwise it copies the row
    ''' into the controls and calls MakectlDesable with "txtsearch" as its second argument.
    ''' </summary>
    Private Sub dgvviewall_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvviewall.RowEnter
        Dim i As Integer = e.RowIndex
        If i < 0 Then Exit Sub
        If dgvviewall.SelectedRows.Count = 0 Then Exit Sub
        FillRecToCtl(dgvviewall.Rows(e.RowIndex))
        objclscommonfun = New clscommonfun
        objclscommonfun.MakectlDesable(Panel1, "txtsearch")
    End Sub

    Private Sub pboxedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxedit.Click

        ' The flag is set before editrecrods checks the id, so it stays True even when that check
        ' shows the prompt.
        editflag = True
        editrecrods()
    End Sub

    Private Sub lbledit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbledit.Click

        editflag = True
        editrecrods()
    End Sub
    ''' <summary>
    ''' Requires an id already filled, normally from a grid row, then enables the panel so
    ''' Validatefun will allow a save.
    ''' </summary>
    Sub editrecrods()
        Try
            If txtdosageid.Text.Trim = "" Then
                MsgBox("Please select record", MsgBoxStyle.Information, "Select Recrods")
                Exit Sub
            End If
            objclscommonfun = New clscommonfun
            objclscommonfun.MakectlEnable(Panel1)

        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In " & _
                       "editrecrods" & " Of " _
                       & " frmdosagemaster" & _
                       ":" & ex.Message(), System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")

        Finally
            objclscommonfun = Nothing
        End Try

    End Sub

    Private Sub pboxdelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxdelete.Click
        Deleterecords()

    End Sub

    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click
        Deleterecords()

    End Sub
    ''' <summary>
    ''' Asks for confirmation, then deletes by id. CLng throws on non-numeric text, and that case is
    ''' logged like other failures. After a delete, the form returns to add mode and the grid
    ''' reloads in full.
    ''' </summary>
    Sub Deleterecords()


        Try
            If txtdosageid.Text.Trim = "" Then
                MsgBox("Please select record", MsgBoxStyle.Information, "Select Recrods")
                Exit Sub
            End If
            If MsgBox("Are your sure you want to delete record ?", MsgBoxStyle.YesNo, "Delete Record") = MsgBoxResult.Yes Then
                ' The id is converted with CLng before it is joined into the statement, so only a
                ' number reaches the SQL text.
                objsqlhelper.ExecuteNonQuery(SqlHelper.strCon, "delete from DosageMast where id=" & CLng(txtdosageid.Text.Trim) & "", Nothing, Nothing)
                AddDocmastRec()
                bindgrid()
                MsgBox("Delete Record successfully", MsgBoxStyle.Information, "Delete Recrods")
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In " & _
                       "Deleterecords" & " Of " _
                       & " frmdosagemaster" & _
                       ":" & ex.Message(), System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")

        End Try

    End Sub
    Private Sub txtsearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsearch.TextChanged
        ' Each keystroke runs a new database query through bindgrid; clearing the box reloads all
        ' rows.
        SearchRecord()
    End Sub
    Sub SearchRecord()
        Try

            bindgrid(txtsearch.Text)
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Setting e.Handled to True drops the key before it reaches the text box, so only characters
    ''' accepted by Checkisdigit get through; this handler has no Handles clause.
    ''' </summary>
    Private Sub txtfax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        Try
            objclscommonfun = New clscommonfun
            If objclscommonfun.Checkisdigit(e.KeyChar) = False Then e.Handled = True
        Catch ex As Exception
        Finally
            objclscommonfun = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Same digit filter as the handler above, but failures are logged here instead of ignored.
    ''' </summary>
    Private Sub txtcontactno_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            objclscommonfun = New clscommonfun
            If objclscommonfun.Checkisdigit(e.KeyChar) = False Then e.Handled = True
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In " & _
                     "txtcontactno_KeyPress" & " Of " _
                     & " frmdosagemaster" & _
                     ":" & ex.Message(), System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")

        Finally
            objclscommonfun = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Same digit filter again, with its own name in the logged error text.
    ''' </summary>
    Private Sub txtpin_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            objclscommonfun = New clscommonfun
            If objclscommonfun.Checkisdigit(e.KeyChar) = False Then e.Handled = True
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In " & _
                       "txtpin_KeyPress" & " Of " _
                       & " frmdosagemaster" & _
                       ":" & ex.Message(), System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")

        Finally
            objclscommonfun = Nothing
        End Try


    End Sub

End Class
End Namespace
