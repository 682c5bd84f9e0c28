' Maintains the refmast reference list: a grid shows the rows and a panel of text boxes holds one
' record for adding, editing or deleting. On load the form fills in the next id and binds the
' grid. Entering a grid row copies its cells into the text boxes and locks the panel. Add or Edit
' unlocks the panel, and Save hands it to clscommonfun.InsertRecords. After a successful save or
' delete, the form resets to a blank record with the next id and rebinds the grid. The editflag
' field carries the add-or-edit state between Edit and Save, and the which field selects which
' calling form gets its reference lists refilled after a save.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports gp.vellenix.Data
Imports System.Configuration.ConfigurationManager
Namespace gp
Public Class frmrefmaster
    ''' <summary>
    ''' Declared without a type, so calls on it are late-bound at run time. Most methods create a
    ''' fresh instance for one operation and set it back to Nothing in their Finally block.
    ''' </summary>
    Dim objclscommonfun
    Dim objsqlhelper As New SqlHelper
    ''' <summary>
    ''' Set to True by Edit and cleared by Add and by a successful save. While it is True, Save
    ''' updates the current record and skips the duplicate-name check.
    ''' </summary>
    Dim editflag As Boolean = False
    ''' <summary>
    ''' Set by the opening form to "REG", "OPD" or "APPOINT". Any other value, including Nothing,
    ''' saves without refreshing another form.
    ''' </summary>
    Public which As String


    Private Sub pboxdownarrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxdownarrow.Click
        Chamgeimg()
    End Sub

    Private Sub pboxrightarrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxrightarrow.Click
        Chamgeimg()
    End Sub
    ''' <summary>
    ''' Swaps which arrow is visible, then sizes the form from the new state. The down arrow gives
    ''' the tall layout (form 573, panel 468) and the right arrow the short one (form 432, panel
    ''' 327). In both layouts the panel is 105 pixels shorter than the form.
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
            Dim sz As New Size(689, 573)
            Dim sz1 As New Size(689, 468)
            Panel1.Size = sz1
            Me.Size = sz
        Else
            Dim sz As New Size(689, 432)
            Dim sz1 As New Size(689, 327)
            Panel1.Size = sz1
            Me.Size = sz
        End If
    End Sub
    Private Sub frmrefmaster_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub frmrefmaster_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then ' Close form on escape key
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dgvviewall.ColumnHeadersDefaultCellStyle.BackColor = Color.Peru
            dgvviewall.ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            dgvviewall.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Getid returns max(id) + 1, so the text box already shows the id a new record would
            ' get.
            txtrefid.Text = Getid("select max(id) from refmast")
            bindgrid()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Turns the scalar result of sql into the next id. For example, a maximum of 7 returns 8, and
    ''' an empty result returns 1. Errors are logged and rethrown to the caller.
    ''' </summary>
    Function Getid(ByVal sql As String) As Integer
        Dim getvalue As String = String.Empty
        Try
            getvalue = objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, sql)
            If getvalue = "" Then
                Getid = 1
            Else
                Getid = CInt(getvalue) + 1
            End If


        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In Getid Of  frmrefmaster:" & ex.Message, AppSettings("errorfile"), "")
            Throw
        End Try
    End Function
    ''' <summary>
    ''' With no argument, binds every refmast row. Otherwise it binds only names starting with
    ''' strname, doubling single quotes so a name like O'Neil stays inside the SQL literal. Errors
    ''' are swallowed and the grid keeps its old source.
    ''' </summary>
    Sub bindgrid(Optional ByVal strname As String = "")
        Dim objdataset As New DataSet
        Try
            If strname = "" Then
                objdataset = objsqlhelper.funselectstatement("Select * from refmast", "refmast")
                dgvviewall.DataSource = objdataset.Tables("refmast").DefaultView
            Else
                objdataset = objsqlhelper.funselectstatement("Select * from refmast where name like '" & Replace(strname, "'", "''") & "%'", "refmast")
                dgvviewall.DataSource = objdataset.Tables("refmast").DefaultView
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub pboxadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxadd.Click
        AddDocmastRec()
    End Sub
    ''' <summary>
    ''' Starts a new record: the id box is made read-only and set to max(id) + 1, the edit flag is
    ''' cleared, the panel is enabled and the name box gets the focus.
    ''' </summary>
    Sub AddDocmastRec()
        Try
            txtrefid.ReadOnly = True
            objclscommonfun = New clscommonfun
            objclscommonfun.AddRecords(Panel1)
            Dim idval As Object = objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, "Select max(id) from refmast")
            If editflag = True Then editflag = False
            txtrefid.Text = CInt(idval) + 1
            txtrefname.Select()
            objclscommonfun.MakectlEnable(Panel1)
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In AddDocmastRec Of  frmrefmaster:" & ex.Message, AppSettings("errorfile"), "")
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub
    Private Sub pboxclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxclose.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub pboxsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxsave.Click
        Dim adp As New SqlDataAdapter
        Dim ds As New DataSet
        Try

            ' A disabled name box means the panel was not opened through Add or Edit, so there is
            ' nothing to save.
            If txtrefname.Enabled = False Then Exit Sub
            If (txtrefid.Text.Trim = "") Then
                MsgBox("Please enter records", MsgBoxStyle.Information, "Save Data")
                txtrefname.Select()
                Exit Sub
            End If

            ' Looks for an existing row with the same name. The adapter's Fill opens and closes
            ' the connection itself when the connection is closed.
            adp = New SqlDataAdapter("select Name from RefMast where Name=@Name", objsqlhelper.con)
            adp.SelectCommand.Parameters.AddWithValue("@Name", txtrefname.Text)
            ds.Clear()
            adp.Fill(ds)
            ' A hit blocks only a new record; an edit saves whatever the check found.
            If editflag = False Then
                If ds.Tables(0).Rows.Count > 0 Then
                    MsgBox("Name is already exist. Please enter other Reference Name.", MsgBoxStyle.Information, "Save Data")
                    Exit Sub
                Else
                    savedata(False)
                End If
            Else

                savedata(True)
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In pboxsave_Click Of  frmrefmaster:" & ex.Message, AppSettings("errorfile"), "")
            MsgBox("Unable to save record: " & ex.Message, MsgBoxStyle.Critical, "Save Data")
        Finally
            adp.Dispose()
            ds.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Any exception that escapes saverecord is dropped here; saverecord already logs and reports
    ''' its own errors.
    ''' </summary>
    Sub savedata(ByVal isedit As Boolean)
        Try
            saverecord(isedit)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Writes the panel through InsertRecords, with isedit choosing update or insert. On success it
    ''' refills the caller's reference lists, then calls AddDocmastRec and bindgrid so the form
    ''' shows a blank next record and the refreshed grid. A False result from InsertRecords leaves
    ''' the form as it was.
    ''' </summary>
    Sub saverecord(ByVal isedit As Boolean)
        Try
            Me.Cursor = Cursors.WaitCursor
            txtrefid.Select()
            objclscommonfun = New clscommonfun
            If objclscommonfun.InsertRecords(Panel1, "refmast", isedit) = True Then
                ' Each branch assumes its target form is open. The OPD and APPOINT branches cast
                ' MDIMain.ActiveMdiChild, so a different active child makes the cast throw, and
                ' the exception is logged and shown.
                If which = "REG" Then
                    PatientReg.fillreference()
                ElseIf which = "OPD" Then
                    objsqlhelper.fillcombobox("select id,name from RefMast order by name", "id", "name", CType(MDIMain.ActiveMdiChild, OPD).cmbreferedby)
                    objsqlhelper.fillcombobox("select id,name from RefMast order by name", "id", "name", CType(MDIMain.ActiveMdiChild, OPD).cmbreferedto)
                    ' Clears both combo texts after the refill so neither shows a leftover entry.
                    CType(MDIMain.ActiveMdiChild, OPD).cmbreferedby.Text = ""
                    CType(MDIMain.ActiveMdiChild, OPD).cmbreferedto.Text = ""
                    CType(MDIMain.ActiveMdiChild, OPD).fillinvestigator()
                ElseIf which = "APPOINT" Then
                    CType(MDIMain.ActiveMdiChild, Appointment_New).fillreference()
                End If
                AddDocmastRec()
                bindgrid()
                If editflag = True Then editflag = False
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In saverecord Of  frmrefmaster:" & ex.Message, AppSettings("errorfile"), "")
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Save Data")
        Finally
            Me.Cursor = Cursors.Arrow
            objclscommonfun = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Maps grid cells by position, so it depends on the column order of "Select * from refmast": 0
    ''' is id, 1 is name, and so on through 12, the website. A cell holding Nothing raises an
    ''' exception that is swallowed, leaving that box and the ones after it with their earlier text.
    ''' </summary>
    Sub FillRecToCtl(ByVal dgvselrow As DataGridViewRow)
        Try
            txtrefid.Text = dgvselrow.Cells(0).Value.ToString
            txtrefname.Text = dgvselrow.Cells(1).Value.ToString
            txtreftype.Text = dgvselrow.Cells(2).Value.ToString
            txtprofession.Text = dgvselrow.Cells(3).Value.ToString
            txtaddress.Text = dgvselrow.Cells(4).Value.ToString
            txtcitytownvillage.Text = dgvselrow.Cells(5).Value.ToString
            txtstate.Text = dgvselrow.Cells(6).Value.ToString
            txtcontactno.Text = dgvselrow.Cells(7).Value.ToString
            txtfax.Text = dgvselrow.Cells(8).Value.ToString
            txtpin.Text = dgvselrow.Cells(9).Value.ToString
            txtcountry.Text = dgvselrow.Cells(10).Value.ToString
            txtemail.Text = dgvselrow.Cells(11).Value.ToString
            txtwebsite.Text = dgvselrow.Cells(12).Value.ToString
        Catch ex As Exception
        End Try
    End Sub
    Private Sub dgvviewall_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvviewall.CurrentCellDirtyStateChanged
        ' Commits a cell edit as soon as it becomes dirty rather than waiting for the cell to lose
        ' focus.
        dgvviewall.EndEdit()
    End Sub
    Private Sub dgvviewall_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvviewall.RowEnter
        Dim RowIndex As Integer
        RowIndex = e.RowIndex
        ' A negative index is not a data row, so it is ignored.
        If RowIndex < 0 Then Exit Sub
        ' Loads the row for viewing and locks the panel, passing "txtsearch" to MakectlDesable.
        ' Save does nothing while txtrefname is disabled, so Edit or Add has to come first.
        If dgvviewall.SelectedRows.Count <> 0 Then
            FillRecToCtl(dgvviewall.Rows(e.RowIndex))
            objclscommonfun = New clscommonfun
            objclscommonfun.MakectlDesable(Panel1, "txtsearch")
        End If
    End Sub
    Private Sub pboxedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxedit.Click
        ' The flag is set before the empty-id check runs, so it stays True even when editrecrods
        ' exits early.
        editflag = True
        editrecrods()
    End Sub
    Sub editrecrods()
        Try
            If (txtrefid.Text.Trim = "") Then
                MsgBox("Please select record", MsgBoxStyle.Information, "Select Recrods")
                Exit Sub
            End If
            objclscommonfun = New clscommonfun
            objclscommonfun.MakectlEnable(Panel1)
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In editrecrods Of  frmrefmaster:" & ex.Message, AppSettings("errorfile"), "")
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub
    Private Sub pboxdelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxdelete.Click
        Deleterecords()
    End Sub
    ''' <summary>
    ''' Deletes by the id in the text box after the user confirms, then resets to a new record and
    ''' rebinds the grid. A non-numeric id makes Integer.Parse throw; the error is logged and no
    ''' message is shown.
    ''' </summary>
    Sub Deleterecords()
        Try

            If (txtrefid.Text.Trim = "") Then
                MsgBox("Please select record", MsgBoxStyle.Information, "Select Recrods")
                Exit Sub
            End If
            If MsgBox("Are your sure you want to delete record ?", MsgBoxStyle.YesNo, "Delete Record") = MsgBoxResult.Yes Then
                ' Integer.Parse limits the id to a number before it is joined into the SQL.
                objsqlhelper.ExecuteNonQuery(SqlHelper.strCon, "delete from refmast where id=" & Integer.Parse(txtrefid.Text.Trim) & "", Nothing, Nothing)
                AddDocmastRec()
                bindgrid()
                MsgBox("Delete Record successfully", MsgBoxStyle.Information, "Delete Recrods")
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In Deleterecords Of  frmrefmaster:" & ex.Message, AppSettings("errorfile"), "")
        End Try
    End Sub
    Private Sub txtsearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsearch.TextChanged
        ' Requeries on every keystroke, so the grid always matches the current prefix, and
        ' clearing the box lists every row again.
        SearchRecord()
    End Sub
    Sub SearchRecord()
        Try
            bindgrid(txtsearch.Text)
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In SearchRecord Of  frmrefmaster:" & ex.Message, AppSettings("errorfile"), "")
        End Try
    End Sub
    Private Sub txtfax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtfax.KeyPress

    End Sub

    Private Sub txtcontactno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcontactno.KeyPress
        Try
            ' Allows digits and control characters such as Backspace. Any other key is discarded
            ' before it reaches the box, and a message is shown.
            If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
                e.Handled = True
                MsgBox("Please enter a valid number")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtpin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpin.KeyPress

    End Sub

    Private Sub txtcontactno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcontactno.TextChanged

    End Sub

    Private Sub AddToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToolStripMenuItem.Click
        Try
            ' Passes e for both arguments; the target handler uses neither. The other menu items
            ' forward the same way.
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

End Class
End Namespace
