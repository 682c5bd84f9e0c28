' A Windows form that lists the rows of the CompMast table in a grid and lets the user add, edit,
' save, delete and search them through a panel of text boxes. Selecting a grid row copies its
' cells into the panel and disables the panel's controls, and Add or Edit enables them again. Save
' hands the whole panel to a clscommonfun helper that writes it to CompMast. The editflag field
' carries the mode from Edit to Save. After a successful save or delete the form proposes the next
' id, which is the current maximum plus one, and reloads the grid. Most errors are written to the
' file named by the "errorfile" app setting and are not shown to the user.
Namespace gp
Public Class frmcompanymaster
    ''' <summary>
    ''' Late-bound helper that is created fresh for each action. AddDocmastRec, saverecord and
    ''' editrecrods set it back to Nothing in their Finally blocks, but dgvviewall_RowEnter leaves
    ''' it set.
    ''' </summary>
    Dim objclscommonfun
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' True from an Edit click until AddDocmastRec clears it. callfun uses it to choose between an
    ''' update and an insert.
    ''' </summary>
    Dim editflag As Boolean = False

    Private Sub pboxdownarrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxdownarrow.Click
        Chamgeimg()
    End Sub

    Private Sub pboxrightarrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxrightarrow.Click
        Chamgeimg()
    End Sub

    ''' <summary>
    ''' Flips which arrow picture is visible, then sizes the form from the new state. With the down
    ''' arrow showing, the form is 565x573 and the panel 556x468. Otherwise the form is 565x432 and
    ''' the panel 556x327. Both heights differ by 141 pixels, so the panel grows exactly as much as
    ''' the form.
    ''' </summary>
    Public Sub Chamgeimg()
        If pboxrightarrow.Visible = False Then
            pboxrightarrow.Visible = True
            pboxdownarrow.Visible = False
        Else
            pboxrightarrow.Visible = False
            pboxdownarrow.Visible = True
        End If

        If pboxrightarrow.Visible = False Then
            Dim frmsize As New Size(565, 573)
            Dim PanelSize As New Size(556, 468)
            Panel1.Size = PanelSize
            Me.Size = frmsize
        Else
            Dim frmsize As New Size(565, 432)
            Dim PanelSize As New Size(556, 327)
            Panel1.Size = PanelSize
            Me.Size = frmsize
        End If
    End Sub

    Private Sub frmcompanymaster_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    Private Sub frmcompanymaster_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            dgvviewall.ColumnHeadersDefaultCellStyle.BackColor = Color.Peru
            dgvviewall.ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            dgvviewall.SelectionMode = DataGridViewSelectionMode.FullRowSelect

            ' If Getid throws, it has already logged and rethrown, and the empty Catch below then
            ' skips bindgrid, so the grid starts unbound.
            txtcompnyid.Text = Getid("select max(id) from CompMast")
            bindgrid()
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Runs a scalar query and returns one more than its result. An empty result gives 1, and a
    ''' maximum of 17 gives 18. A non-numeric result makes CInt throw; the error is logged and
    ''' rethrown to the caller.
    ''' </summary>
    Function Getid(ByVal sql As String) As Integer
        Dim str As String = String.Empty
        Try
            str = objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, sql)
            If str = "" Then
                Return 1
            Else
                Return CInt(str) + 1
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In Getid Of  frmcompanymaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), String.Empty)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' With no argument, loads every CompMast row. Otherwise it keeps rows whose name starts with
    ''' strname, with single quotes doubled first, so "O'Neil" becomes the pattern 'O''Neil%'. On
    ''' failure it logs, and the grid keeps its previous data source.
    ''' </summary>
    Sub bindgrid(Optional ByVal strname As String = "")
        Dim ds As New DataSet
        Try
            If strname = "" Then
                ds = objsqlhelper.funselectstatement("Select * from CompMast", "CompMast")

                dgvviewall.DataSource = ds.Tables("CompMast").DefaultView

            Else
                ds = objsqlhelper.funselectstatement("Select * from CompMast where name like '" & strname.Replace("'", "''") & "%'", "CompMast")

                dgvviewall.DataSource = ds.Tables("CompMast").DefaultView
            End If


        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In bindgrid Of  frmcompanymaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), String.Empty)

        End Try
    End Sub

    Private Sub pboxadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxadd.Click
        AddDocmastRec()
    End Sub
    Private Sub lbladd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbladd.Click
        AddDocmastRec()
    End Sub
    ''' <summary>
    ''' Puts the panel into new-record mode. It makes the id read-only, passes Panel1 to the
    ''' helper's AddRecords, and fills in the next id from the current maximum. It clears editflag
    ''' so that the next save inserts, and it enables the panel's controls.
    ''' </summary>
    Public Sub AddDocmastRec()
        Try
            txtcompnyid.ReadOnly = True
            objclscommonfun = New clscommonfun
            objclscommonfun.AddRecords(Panel1)
            Dim id
            id = objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "Select max(id) from CompMast")
            If editflag = True Then
                editflag = False
            End If
            ' With a maximum of 42, the box shows 43. The Integer sum is converted implicitly to
            ' text.
            txtcompnyid.Text = CInt(id) + 1
            txtcompnyname.Select()
            objclscommonfun.MakectlEnable(Panel1)
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In AddDocmastRec Of  frmcompanymaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), String.Empty)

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
        callfun()
    End Sub
    Sub callfun()
        ' A disabled name box means the panel is still in the read-only state set by RowEnter, so
        ' Save does nothing until Add or Edit enables it.
        If txtcompnyname.Enabled = False Then Exit Sub
        If txtcompnyid.Text.Trim = "" Then
            MsgBox("Please enter records", MsgBoxStyle.Information, "Save Data")
            txtcompnyname.Select()
            Exit Sub
        End If
        ' editflag becomes the isedit argument, so True asks InsertRecords for an update of the
        ' shown id and False for a new row.
        If editflag = False Then
            savedata(False)
        Else
            savedata(True)
        End If
    End Sub
    Private Sub lblsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblsave.Click
        callfun()


    End Sub
    Sub savedata(ByVal isedit As Boolean)
        Try

            saverecord(isedit)

        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In savedata Of  frmcompanymaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), String.Empty)

        End Try
    End Sub
    Sub saverecord(ByVal isedit As Boolean)
        Try
            Me.Cursor = Cursors.WaitCursor
            txtcompnyid.Select()


            objclscommonfun = New clscommonfun
            Dim ifadd
            ' The late-bound result is compared with True, and only a True result triggers the
            ' refresh steps below.
            ifadd = objclscommonfun.InsertRecords(Panel1, "CompMast", isedit)
            If ifadd = True Then

                ' These calls on the frmmedicinemaster and FormMRMaster form instances run only
                ' after a successful write, before this form resets its own panel.
                frmmedicinemaster.fillcmbcompany()
                FormMRMaster.loadcompany()
                ' AddDocmastRec both proposes the next id and clears editflag, so after any
                ' successful save the panel is ready for a new entry.
                AddDocmastRec()
                bindgrid()
                If editflag = True Then
                    editflag = False
                End If
            End If
            Me.Cursor = Cursors.Arrow
        Catch ex As Exception
            ' On an exception the cursor is reset here, because the normal reset is skipped.
            Me.Cursor = Cursors.Default
            objsqlhelper.SaveTextToFile("Error In saverecord Of  frmcompanymaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), String.Empty)
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Copies grid cells 0 to 12 into the text boxes by position. This only works while the column
    ''' order returned by "Select * from CompMast" matches these boxes. If a cell Value is Nothing,
    ''' ToString throws, filling stops, and the later boxes keep their old text.
    ''' </summary>
    Public Sub FillRecToCtl(ByVal dgvselrow As DataGridViewRow)
        Try


            txtcompnyid.Text = dgvselrow.Cells(0).Value.ToString()
            txtcompnyname.Text = dgvselrow.Cells(1).Value.ToString()
            txtcontactperson.Text = dgvselrow.Cells(2).Value.ToString()
            txtdesignation.Text = dgvselrow.Cells(3).Value.ToString()
            txtaddress.Text = dgvselrow.Cells(4).Value.ToString()
            txtcity.Text = dgvselrow.Cells(5).Value.ToString()
            txtstate.Text = dgvselrow.Cells(6).Value.ToString()
            txtcontactno.Text = dgvselrow.Cells(7).Value.ToString()
            txtfax.Text = dgvselrow.Cells(8).Value.ToString()
            txtpin.Text = dgvselrow.Cells(9).Value.ToString()
            txtcountry.Text = dgvselrow.Cells(10).Value.ToString()
            txtemail.Text = dgvselrow.Cells(11).Value.ToString()
            txtwebsite.Text = dgvselrow.Cells(12).Value.ToString()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub dgvviewall_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvviewall.CurrentCellDirtyStateChanged
        ' Commits a cell edit as soon as the cell becomes dirty, without waiting for the user to
        ' leave the cell.
        dgvviewall.EndEdit()
    End Sub

    ''' <summary>
    ''' Negative row indexes are ignored. When a row is selected, its values are shown and the panel
    ''' is disabled except txtsearch, so searching still works in view mode.
    ''' </summary>
    Private Sub dgvviewall_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvviewall.RowEnter
        Dim i As Integer = e.RowIndex
        If i < 0 Then Exit Sub
        If dgvviewall.SelectedRows.Count <> 0 Then
            FillRecToCtl(dgvviewall.Rows(e.RowIndex))
            objclscommonfun = New clscommonfun
            objclscommonfun.MakectlDesable(Panel1, "txtsearch")
        End If
    End Sub
    Private Sub pboxedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxedit.Click
        ' The flag is set before editrecrods checks the id, so it stays True even when that check
        ' exits early.
        editflag = True
        editrecrods()
    End Sub
    Private Sub lbledit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbledit.Click
        editflag = True
        editrecrods()
    End Sub

    ''' <summary>
    ''' Only enables the panel's controls. The values already in the boxes, including the id, are
    ''' what a later save will write with isedit True.
    ''' </summary>
    Public Sub editrecrods()
        Try
            If txtcompnyid.Text.Trim = "" Then
                MsgBox("Please select record", MsgBoxStyle.Information, "Select Recrods")
                Exit Sub
            End If
            objclscommonfun = New clscommonfun
            objclscommonfun.MakectlEnable(Panel1)
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In editrecrods Of  frmcompanymaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), String.Empty)

        Finally
            objclscommonfun = Nothing
        End Try
    End Sub

    Private Sub pboxdelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxdelete.Click
        Delelerecords()
    End Sub

    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click
        Delelerecords()
    End Sub
    ''' <summary>
    ''' Asks for confirmation, then deletes the row whose id matches the id box. After that it
    ''' resets the panel to a new record, reloads the grid and reports success. Any failure is
    ''' logged and shown as a critical message.
    ''' </summary>
    Public Sub Delelerecords()
        Try
            If txtcompnyid.Text.Trim = "" Then
                MsgBox("Please select record", MsgBoxStyle.Information, "Select Recrods")
                Exit Sub
            End If
            If MsgBox("Are your sure you want to delete record ?", MsgBoxStyle.YesNo, "Delete Record") = MsgBoxResult.Yes Then
                ' A non-numeric id makes CInt throw, and the delete is then skipped with a message.
                objsqlhelper.ExecuteNonQuery(vellenix.Data.SqlHelper.strCon, "delete from CompMast where id=" & CInt(txtcompnyid.Text) & "", Nothing, Nothing)
                AddDocmastRec()
                bindgrid()
                MsgBox("Delete Record successfully", MsgBoxStyle.Information, "Delete Recrods")
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In Delelerecords Of  frmcompanymaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), String.Empty)
            MsgBox("Record could not be deleted", MsgBoxStyle.Critical, "Delete Record")
        End Try
    End Sub

    ''' <summary>
    ''' Every keystroke runs a new database query through bindgrid, so the grid always shows rows
    ''' whose name starts with the current search text.
    ''' </summary>
    Private Sub txtsearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsearch.TextChanged
        SearchRecord()
    End Sub
    Public Sub SearchRecord()
        Try

            bindgrid(txtsearch.Text)

        Catch ex As Exception
        End Try

    End Sub

    Private Sub txtfax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtfax.KeyPress
    End Sub

    Private Sub txtcontactno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcontactno.KeyPress
    End Sub

    Private Sub AddToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToolStripMenuItem.Click
        Try
            ' Passes the event args as both sender and args. The pbox handlers use neither
            ' argument, so the call behaves the same as clicking the picture box.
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

    Private Sub txtcompnyname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcompnyname.KeyPress
        ' Only typed letters are converted to upper case. Text pasted into the box does not raise
        ' KeyPress and keeps its case.
        If Char.IsLetter(e.KeyChar) Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
        End If
    End Sub
End Class
End Namespace
