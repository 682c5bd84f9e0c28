' Maintains the doctor records in the doctmast table through a form that shows the rows in a grid,
' searches them by name prefix, and adds, edits and deletes them. Selecting a grid row copies its
' cells into the Panel1 controls and disables them. Add and Edit re-enable them, and Save writes
' the panel back through clscommonfun.InsertRecords. The editflag field carries the add-or-edit
' choice from the Edit buttons to the save path, and AddDocmastRec clears it. After each save or
' delete, the next id is recalculated and the grid and department list are reloaded.
Imports System.Data.SqlClient
Namespace gp
Public Class frmdoctormaster
    Dim objclscommonfun ' Object for clscommonfun class
    ''' <summary>
    ''' Shared helper for every query. Its con connection is used directly by deptload and
    ''' updatedoctors, and its connection string by the scalar and non-query calls.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' True only between an Edit click and the next save or Add. It makes callfun pass isedit=True
    ''' to InsertRecords.
    ''' </summary>
    Private editflag As Boolean = False


    Private Sub pboxdownarrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxdownarrow.Click
        Chamgeimg()
    End Sub

    Private Sub pboxrightarrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxrightarrow.Click
        Chamgeimg()
    End Sub

    ''' <summary>
    ''' Toggles which arrow is shown, then sizes the form from the arrow now visible. From the
    ''' collapsed state (right arrow showing), a click shows the down arrow and grows the form to
    ''' 565x600 and Panel1 to 556x468. The next click restores 565x432 and 556x327.
    ''' </summary>
    Sub Chamgeimg()
        If pboxrightarrow.Visible = False Then
            pboxrightarrow.Visible = True
            pboxdownarrow.Visible = False
        Else
            pboxrightarrow.Visible = False
            pboxdownarrow.Visible = True
        End If
        If pboxrightarrow.Visible = False Then
            Dim formSize As New Size(565, 600)
            Dim Panelsize As New Size(556, 468)

            Me.Panel1.Size = Panelsize
            Me.Size = formSize
        Else
            Dim formSize As New Size(565, 432)
            Dim Panelsize As New Size(556, 327)
            Me.Panel1.Size = Panelsize
            Me.Size = formSize
        End If
    End Sub

    Private Sub frmdoctormaster_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub frmdoctormaster_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            Select Case e.KeyCode
                Case Keys.Escape
                    Me.Close()
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Suggestions in the department box come from its item list, which deptload fills.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.cmbdept.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            Me.cmbdept.AutoCompleteSource = AutoCompleteSource.ListItems

            Me.dgvviewall.ColumnHeadersDefaultCellStyle.BackColor = Color.Peru
            Me.dgvviewall.ColumnHeadersDefaultCellStyle.ForeColor = Color.White

            Me.dgvviewall.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Getid rethrows on failure, so an error here skips deptload and bindgrid as well and
            ' is then swallowed below.
            txtdocterid.Text = Getid("select max(id) from doctmast")
            deptload()
            bindgrid()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the department choices from the distinct values already stored, so a newly saved
    ''' department shows up after savedata calls this again.
    ''' </summary>
    Sub deptload()
        Try
            Dim adpt As New SqlDataAdapter
            Dim ds As New DataSet
            adpt = New SqlDataAdapter("Select distinct department from doctmast", objsqlhelper.con)
            ds.Clear()
            adpt.Fill(ds)
            ' Items are cleared before refilling so repeated calls do not duplicate entries.
            cmbdept.Items.Clear()
            For tempindex As Integer = 0 To ds.Tables(0).Rows.Count - 1
                cmbdept.Items.Add(ds.Tables(0).Rows(tempindex).Item("department"))
            Next
            adpt.Dispose()
            ds.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Returns one more than the scalar result, or 1 when the result is an empty string. For
    ''' example, a max id of 7 gives 8. Non-numeric text makes CType throw, which is logged and
    ''' rethrown.
    ''' </summary>
    Public Function Getid(ByVal sql As String) As Integer
        Dim mstring As String = String.Empty
        Try
            mstring = objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, sql)
            If mstring = "" Then
                Return 1
            Else
                Return CType(mstring, Integer) + 1
            End If

        Catch ex As Exception
            ' If the lookup fails, the error is logged and passed on to the caller, so no id is
            ' returned.
            objsqlhelper.SaveTextToFile("Error In Getid Of  frmdoctormaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), (""))
            Throw
        End Try
    End Function

    ''' <summary>
    ''' An empty name loads every doctor. Otherwise it loads doctors whose name starts with strname.
    ''' On failure the error is logged and the grid keeps its previous data source.
    ''' </summary>
    Sub bindgrid(Optional ByVal strname As String = "")

        Dim ds As New DataSet
        Try

            If strname = "" Then
                ds = objsqlhelper.funselectstatement("Select * from doctmast", "doctmast")
                Me.dgvviewall.DataSource = ds.Tables("doctmast").DefaultView
            Else
                ' Single quotes are doubled so the name stays inside the SQL literal. For example,
                ' O'Brien becomes 'O''Brien%'.
                ds = objsqlhelper.funselectstatement("Select * from doctmast where name like '" & strname.Replace("'", "''") & "%'", "doctmast")
                Me.dgvviewall.DataSource = ds.Tables("doctmast").DefaultView
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In bindgrid Of  frmdoctormaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), (""))
        End Try
    End Sub

    Private Sub pboxadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxadd.Click
        AddDocmastRec()
    End Sub

    Private Sub lbladd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbladd.Click
        AddDocmastRec()
    End Sub

    ''' <summary>
    ''' Prepares the form for a new record: it runs AddRecords and MakectlEnable on Panel1, proposes
    ''' max(id)+1 as the id and focuses the name box. It is also used after save and delete to reset
    ''' the form.
    ''' </summary>
    Sub AddDocmastRec()
        Dim MID
        Try
            ' The id is shown but not typed, since it is always derived from the table's current
            ' maximum.
            txtdocterid.ReadOnly = True
            objclscommonfun = New clscommonfun
            objclscommonfun.AddRecords(Panel1)
            MID = objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "Select max(id) from doctmast")
            ' Any pending edit is abandoned, so the next save is treated as an insert.
            If editflag = True Then
                editflag = False
            End If
            ' Unlike Getid, this has no empty-result branch, and a conversion failure is only
            ' logged.
            txtdocterid.Text = CInt(MID) + 1
            txtdoctername.Select()
            objclscommonfun.MakectlEnable(Panel1)
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In AddDocmastRec Of  frmdoctormaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), (""))
        Finally
            ' objclscommonfun is a shared field that is reinstantiated per call and released here.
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
        callfun()
    End Sub

    ''' <summary>
    ''' The name box's Enabled state works as the mode check. Row selection disables the panel and
    ''' Add or Edit re-enables it, so saving only proceeds after one of those.
    ''' </summary>
    Sub callfun()
        If txtdoctername.Enabled = False Then Exit Sub

        ' The name is trimmed before the check, but the department text is not, so a department of
        ' only spaces passes.
        If txtdoctername.Text.Trim = "" Or cmbdept.Text = "" Then
            MsgBox("Please enter Doctor and Department", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Save Data")
            txtdoctername.Select()
            Exit Sub
        End If
        If editflag = False Then
            savedata(False)
        Else
            savedata(True)
        End If
    End Sub

    Private Sub lblsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblsave.Click
        callfun()
    End Sub

    ''' <summary>
    ''' saverecord catches and logs its own errors, so deptload still runs after a failed save.
    ''' </summary>
    Sub savedata(ByVal isedit As Boolean)
        Try
            saverecord(isedit)
            deptload()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills blank contact and fax boxes with 0 before InsertRecords reads the panel. When the
    ''' insert or update reports success, it syncs visit rows, resets the form and refreshes the
    ''' grid.
    ''' </summary>
    Sub saverecord(ByVal isedit As Boolean)
        Try
            If txtcontactno.Text = "" Then txtcontactno.Text = 0
            If txtfax.Text = "" Then txtfax.Text = 0
            Me.Cursor = Cursors.WaitCursor
            txtdocterid.Select()
            objclscommonfun = New clscommonfun
            If objclscommonfun.InsertRecords(Panel1, "doctmast", isedit) = True Then
                ' updatedoctors runs its SqlCommand on objsqlhelper.con, and a command needs an
                ' open connection. The connection is opened here and closed right after.
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                updatedoctors()
                objsqlhelper.con.Close()
                ' This also clears editflag, so the line after it finds the flag already False.
                AddDocmastRec()
                bindgrid()
                If editflag = True Then editflag = False
            End If
            ' The cursor goes back to Arrow on both outcomes of InsertRecords, and to Default if
            ' an exception occurs.
            Me.Cursor = Cursors.Arrow
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            objsqlhelper.SaveTextToFile("Error In saverecord Of  frmdoctormaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), (""))
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Copies grid cells by position, so it relies on the column order of Select * from doctmast.
    ''' Column 15 is not shown and the department is read from column 16. An exception stops the
    ''' copy partway and is swallowed, leaving the later controls with their previous values.
    ''' </summary>
    Sub FillRecToCtl(ByVal dgvselrow As DataGridViewRow)
        Try
            txtdocterid.Text = dgvselrow.Cells(0).Value.ToString
            txtdoctername.Text = dgvselrow.Cells(1).Value.ToString
            txtdegree.Text = dgvselrow.Cells(2).Value.ToString
            txtregno.Text = dgvselrow.Cells(3).Value.ToString

            txtdesignation.Text = dgvselrow.Cells(4).Value.ToString
            txtspeclization.Text = dgvselrow.Cells(5).Value.ToString
            txtaddress.Text = dgvselrow.Cells(6).Value.ToString
            txtcitytownvillage.Text = dgvselrow.Cells(7).Value.ToString
            txtstate.Text = dgvselrow.Cells(8).Value.ToString
            txtcontactno.Text = dgvselrow.Cells(9).Value.ToString
            txtfax.Text = dgvselrow.Cells(10).Value.ToString
            txtpin.Text = dgvselrow.Cells(11).Value.ToString
            txtcountry.Text = dgvselrow.Cells(12).Value.ToString
            txtemail.Text = dgvselrow.Cells(13).Value.ToString
            txtwebsite.Text = dgvselrow.Cells(14).Value.ToString
            cmbdept.Text = dgvselrow.Cells(16).Value.ToString
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dgvviewall_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvviewall.CurrentCellDirtyStateChanged
        ' Commits a cell edit as soon as it becomes dirty instead of waiting for the cell to lose
        ' focus.
        dgvviewall.EndEdit()
    End Sub

    Private Sub dgvviewall_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvviewall.RowEnter
        ' A negative index is the header row, which has no record to show.
        If e.RowIndex < 0 Then Exit Sub
        If dgvviewall.SelectedRows.Count <> 0 Then
            FillRecToCtl(dgvviewall.Rows(e.RowIndex))
            objclscommonfun = New clscommonfun
            ' The panel is locked after loading a row, with txtsearch passed to MakectlDesable
            ' along with it. The flag is not cleared here, so a row change after Edit still saves
            ' as an update.
            objclscommonfun.MakectlDesable(Panel1, "txtsearch")
        End If
    End Sub

    Private Sub pboxedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxedit.Click
        ' The flag is set before the id check in editrecrods, so it stays True even when that
        ' check refuses.
        editflag = True
        editrecrods()
    End Sub

    Private Sub lbledit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbledit.Click
        editflag = True
        editrecrods()
    End Sub

    Sub editrecrods()
        Try
            If txtdocterid.Text.Trim = "" Then
                MsgBox("Please select record", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Select Recrods")
                Exit Sub
            End If
            objclscommonfun = New clscommonfun
            objclscommonfun.MakectlEnable(Panel1)
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In editrecrods Of  frmdoctormaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), (""))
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
    ''' Deletes by the id in the box after a Yes/No confirmation. OkOnly adds nothing to YesNo. A
    ''' non-numeric id makes CInt throw, and the error is logged.
    ''' </summary>
    Sub Deleterecords()
        Try
            If txtdocterid.Text.Trim = "" Then
                MsgBox("Please select record", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Select Recrods")
                Exit Sub
            End If
            If MsgBox("Are your sure you want to delete record ?", MsgBoxStyle.YesNo + MsgBoxStyle.OkOnly, "Delete Record") = MsgBoxResult.Yes Then
                objsqlhelper.ExecuteNonQuery(vellenix.Data.SqlHelper.strCon, "delete from doctmast where id=" & CInt(txtdocterid.Text) & "", Nothing, Nothing)
                ' After deleting, the form resets to a new-record state with the next id, and the
                ' grid reloads.
                AddDocmastRec()
                bindgrid()
                MsgBox("Delete Record successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Delete Recrods")
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In Deleterecords Of  frmdoctormaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), (""))
        End Try
    End Sub

    Private Sub txtsearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsearch.TextChanged
        SearchRecord()
    End Sub

    ''' <summary>
    ''' Runs on every keystroke in txtsearch, re-querying with the current text as the name prefix.
    ''' Clearing the box loads all rows again.
    ''' </summary>
    Sub SearchRecord()
        Try
            bindgrid(txtsearch.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtfax_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtfax.KeyPress
        Try
            objclscommonfun = New clscommonfun
            ' Setting Handled drops any key Checkisdigit rejects, so it never reaches the text
            ' box. The same rule applies to contact and pin below.
            If objclscommonfun.Checkisdigit(e.KeyChar) = False Then e.Handled = True
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In txtfax_KeyPress Of  frmdoctormaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), (""))
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub

    Private Sub txtcontactno_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcontactno.KeyPress
        Try
            objclscommonfun = New clscommonfun
            If objclscommonfun.Checkisdigit(e.KeyChar) = False Then e.Handled = True
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In txtcontactno_KeyPress Of  frmdoctormaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), (""))
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub

    Private Sub txtpin_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpin.KeyPress
        Try
            objclscommonfun = New clscommonfun
            If objclscommonfun.Checkisdigit(e.KeyChar) = False Then e.Handled = True
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In txtpin_KeyPress Of  frmdoctormaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), (""))
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub

    Private Sub AddToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToolStripMenuItem.Click
        Try
            ' The menu items forward to the picture-box handlers, passing e as the sender. Those
            ' handlers ignore sender.
            pboxadd_Click(e, e)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Try
            pboxsave_Click(e, e)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditToolStripMenuItem.Click
        Try
            pboxedit_Click(e, e)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        Try
            pboxdelete_Click(e, e)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Copies the current name into VisitDetails rows carrying this doctor's id, so visits keep the
    ''' name in step with doctmast. The caller must have con open for ExecuteNonQuery. Errors are
    ''' shown in a message box and not rethrown, so saverecord carries on.
    ''' </summary>
    Public Sub updatedoctors()
        Try
            Dim ad As New SqlDataAdapter
            Dim ds As New DataSet
            Dim cmd As New SqlCommand
            Dim str As String
            ad = New SqlDataAdapter("select doctorid from VisitDetails where doctorid=@doctorid", objsqlhelper.con)
            ad.SelectCommand.Parameters.AddWithValue("@doctorid", txtdocterid.Text)
            ds.Clear()
            ad.Fill(ds)
            ' The update runs only when at least one visit row exists for the id.
            If ds.Tables(0).Rows.Count > 0 Then
                str = "update VisitDetails set doctor=@doctor where doctorid=@doctorid"
                cmd = New SqlCommand(str, objsqlhelper.con)
                cmd.Parameters.AddWithValue("@doctor", txtdoctername.Text)
                cmd.Parameters.AddWithValue("@doctorid", txtdocterid.Text)
                cmd.ExecuteNonQuery()
            End If
            ad.Dispose()
            ds.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
