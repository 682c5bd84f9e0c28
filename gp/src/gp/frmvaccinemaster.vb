' Maintains the VaccineMast table through one form. Each row holds an id, a vaccine name, schedule
' days from birth date and remarks. On load the form proposes the next id as the current maximum
' plus one and fills the grid. Entering a grid row copies its cells into the text boxes and locks
' the panel, while Add and Edit unlock it again. Save checks the required boxes and passes the
' panel to clscommonfun.InsertRecords, with editflag choosing insert or update. A successful save
' or delete resets the form through AddDocmastRec and reloads the grid. Most failures are logged
' to the file named by the "errorfile" app setting.
Imports System.Data.SqlClient
Imports gp.vellenix.Data

Namespace gp
Public Class frmvaccinemaster

    ''' <summary>
    ''' Declared without a type, so calls on it are late bound. Most handlers create a fresh
    ''' instance and set it back to Nothing in Finally.
    ''' </summary>
    Dim objclscommonfun
    Dim objsqlhelper As New SqlHelper
    ''' <summary>
    ''' Set to True by the Edit button and menu item, and read by Validatefun to choose an update.
    ''' AddDocmastRec and a successful save set it back to False, so the next save inserts.
    ''' </summary>
    Dim editflag As Boolean = False

    Private Sub pboxdownarrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxdownarrow.Click
        Chamgeimg()
    End Sub
    Private Sub pboxrightarrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxrightarrow.Click
        Chamgeimg()
    End Sub
    ''' <summary>
    ''' First flips which arrow picture is visible, then sizes the form from the new state. With the
    ''' down arrow showing, the form is 565x573 and the panel 556x468. Otherwise they are 565x432
    ''' and 556x327, so both shrink by 141 pixels in height.
    ''' </summary>
    Public Sub Chamgeimg()
        Dim sz As Size
        Dim panelsize As Size
        Dim sz1 As Size
        Dim panel1size1 As Size
        If pboxrightarrow.Visible = False Then
            pboxrightarrow.Visible = True
            pboxdownarrow.Visible = False
        Else
            pboxrightarrow.Visible = False
            pboxdownarrow.Visible = True
        End If
        If pboxrightarrow.Visible = False Then
            sz = New Size(565, 573)
            panelsize = New Size(556, 468)
            Panel1.Size() = panelsize
            Me.Size() = sz
        Else
            sz1 = New Size(565, 432)
            panel1size1 = New Size(556, 327)
            Panel1.Size() = panel1size1
            Me.Size() = sz1
        End If

    End Sub

    Private Sub frmvaccinemaster_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The form disposes itself once closed, so a closed instance can't be shown again.
        Me.Dispose()
    End Sub

    Private Sub frmvaccinemaster_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgvviewall.ColumnHeadersDefaultCellStyle.BackColor = Color.Peru
        dgvviewall.ColumnHeadersDefaultCellStyle.ForeColor = Color.White
        dgvviewall.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        ' Proposes an id for a new record before the grid is filled. For example, a table whose
        ' largest id is 14 shows 15.
        txtvaccineid.Text = Getid("select max(id) from VaccineMast")
        bindgrid()
    End Sub
    ''' <summary>
    ''' Reads the scalar as a string: an empty result is treated as no rows and gives 1, otherwise
    ''' the value plus one. Errors are logged and then rethrown, so a failure here escapes
    ''' Form1_Load.
    ''' </summary>
    Public Function Getid(ByVal sql As String) As Integer
        Dim strid As String = String.Empty
        Try
            strid = objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, sql)
            If strid = "" Then
                Return 1
            Else
                Return CInt(strid) + 1
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In Getid Of  frmVaccineMaster:" & ex.Message, Configuration.ConfigurationManager.AppSettings("errorfile"), "")
            Throw
        End Try
    End Function
    ''' <summary>
    ''' With no argument every row is listed. Otherwise the grid shows rows whose name starts with
    ''' the given text. On error the failure is logged and the grid keeps its previous source.
    ''' </summary>
    Public Sub bindgrid(Optional ByVal strname As String = "")
        Dim dsall As New DataSet
        Try
            If strname = "" Then
                dsall = objsqlhelper.funselectstatement("Select * from VaccineMast", "VaccineMast")
                dgvviewall.DataSource = dsall.Tables("VaccineMast").DefaultView
            Else
                ' Single quotes are doubled so the text stays inside the SQL literal. For example,
                ' BCG becomes like 'BCG%' and O'B becomes like 'O''B%'.
                dsall = objsqlhelper.funselectstatement("Select * from VaccineMast where name like '" & strname.Replace("'", "''") & "%'", "VaccineMast")
                dgvviewall.DataSource = dsall.Tables("VaccineMast").DefaultView
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In bindgrid Of  frmVaccineMaster:" & ex.Message, Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        End Try

    End Sub
    Private Sub pboxadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxadd.Click
        AddDocmastRec()
    End Sub
    Private Sub lbladd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbladd.Click
        AddDocmastRec()
    End Sub
    ''' <summary>
    ''' Puts the form into new-record mode: the id box becomes read-only, the panel goes through
    ''' AddRecords, and the id is set to max plus one. Focus moves to the name box and the panel
    ''' controls are enabled. Save and delete also call this to reset the form after they succeed.
    ''' </summary>
    Public Sub AddDocmastRec()
        Try
            txtvaccineid.ReadOnly = True
            objclscommonfun = New clscommonfun
            objclscommonfun.AddRecords(Panel1)
            Dim id As Object = objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, "Select max(id) from VaccineMast")
            ' Clearing edit mode here means the next save inserts rather than updates the record
            ' loaded earlier.
            If editflag = True Then
                editflag = False
            End If
            ' Unlike Getid, this uses CInt directly on the raw scalar, with no check for an empty
            ' result. Any failure is logged in the Catch below.
            txtvaccineid.Text = CInt(id) + 1
            txtvaccinename.Select()
            objclscommonfun.MakectlEnable(Panel1)
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In AddDocmastRec Of  frmVaccineMaster:" & ex.Message, Configuration.ConfigurationManager.AppSettings("errorfile"), "")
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
    ''' A disabled name box means a grid row is only being viewed, so Save does nothing until Add or
    ''' Edit unlocks the panel. The checks run in order: id, then name, then schedule days. The
    ''' first failure focuses the missing box and stops. Remarks are optional.
    ''' </summary>
    Public Sub Validatefun()
        If txtvaccinename.Enabled = False Then Exit Sub
        If txtvaccineid.Text.Trim = "" Then
            MsgBox("Please enter records", MsgBoxStyle.Information, "Save Data")
            txtvaccinename.Select()
            Exit Sub
        End If
        If txtvaccinename.Text.Trim = "" Then
            MsgBox("Please enter vaccine name", MsgBoxStyle.Information, "Save Data")
            txtvaccinename.Select()
            Exit Sub
        End If
        If txtschedayfbd.Text.Trim = "" Then
            MsgBox("Please enter Schedule days from birth date", MsgBoxStyle.Information, "Save Data")
            txtschedayfbd.Select()
            Exit Sub
        End If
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
    ''' Any exception from saverecord is swallowed here. saverecord logs its own failures before
    ''' they reach this point.
    ''' </summary>
    Public Sub savedata(ByVal isedit As Boolean)
        Try

            saverecord(isedit)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The panel is reset and the grid reloaded only when InsertRecords returns True. Any other
    ''' result leaves the typed values in place for correction. The cursor is restored on both the
    ''' normal and the error path.
    ''' </summary>
    Public Sub saverecord(ByVal isedit As Boolean)
        Dim isresult As Object
        Try
            Me.Cursor = Cursors.WaitCursor
            txtvaccineid.Select()
            objclscommonfun = New clscommonfun
            isresult = objclscommonfun.InsertRecords(Panel1, "VaccineMast", isedit)
            If isresult = True Then
                AddDocmastRec()
                bindgrid()
                If editflag = True Then
                    editflag = False
                End If
            End If
            Me.Cursor = Cursors.Arrow
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            objsqlhelper.SaveTextToFile("Error In saverecord Of  frmVaccineMaster:" & ex.Message, Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        Finally
            objclscommonfun = Nothing
        End Try

    End Sub
    ''' <summary>
    ''' Cells are read by position 0 to 3, so this relies on the column order that Select * returns
    ''' from VaccineMast. If a cell value is Nothing, the exception is swallowed and the remaining
    ''' boxes keep their old text.
    ''' </summary>
    Public Sub FillRecToCtl(ByVal dgvselrow As DataGridViewRow)
        Try

            txtvaccineid.Text = dgvselrow.Cells(0).Value.ToString
            txtvaccinename.Text = dgvselrow.Cells(1).Value.ToString
            txtschedayfbd.Text = dgvselrow.Cells(2).Value.ToString
            txtRemarks.Text = dgvselrow.Cells(3).Value.ToString

        Catch ex As Exception
        End Try
    End Sub

    Private Sub dgvviewall_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvviewall.CurrentCellDirtyStateChanged
        ' Commits each cell edit as soon as it becomes dirty instead of waiting for the cell to
        ' lose focus.
        dgvviewall.EndEdit()
    End Sub

    ''' <summary>
    ''' Negative row indexes are ignored. A row is loaded only while some grid row is selected. The
    ''' panel is then disabled except for txtsearch, so searching still works while viewing.
    ''' </summary>
    Private Sub dgvviewall_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvviewall.RowEnter

        Dim currentrow As Integer
        currentrow = e.RowIndex
        If currentrow < 0 Then Exit Sub
        If dgvviewall.SelectedRows.Count <> 0 Then
            FillRecToCtl(dgvviewall.Rows(e.RowIndex))
            objclscommonfun = New clscommonfun
            objclscommonfun.MakectlDesable(Panel1, "txtsearch")
        End If
    End Sub

    Private Sub pboxedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxedit.Click
        editflag = True
        editrecrods()
    End Sub
    Private Sub lbledit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbledit.Click
        editflag = True
        editrecrods()
    End Sub
    ''' <summary>
    ''' editflag is already set by the caller. This only requires a non-empty id before unlocking
    ''' the panel for changes.
    ''' </summary>
    Public Sub editrecrods()
        Try
            If txtvaccineid.Text.Trim = "" Then
                MsgBox("Please select record", MsgBoxStyle.Information, "Select Recrods")
                Exit Sub
            Else
                objclscommonfun = New clscommonfun
                objclscommonfun.MakectlEnable(Panel1)

            End If

        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In editrecrods Of  frmVaccineMaster:" & ex.Message, Configuration.ConfigurationManager.AppSettings("errorfile"), "")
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
    ''' The id text is converted with CInt, so non-numeric text throws and is logged instead of
    ''' running the delete. Nothing is removed unless the user answers Yes.
    ''' </summary>
    Public Sub Deleterecords()
        Try
            If txtvaccineid.Text.Trim = "" Then
                MsgBox("Please select record", MsgBoxStyle.Information, "Select Recrods")
                Exit Sub
            Else
                If MsgBox("Are your sure you want to delete record ?", MsgBoxStyle.YesNo, "Delete Record") = MsgBoxResult.Yes Then
                    objsqlhelper.ExecuteNonQuery(SqlHelper.strCon, "delete from VaccineMast where id=" & CInt(txtvaccineid.Text.Trim) & "", Nothing, Nothing)
                    AddDocmastRec()
                    bindgrid()
                    MsgBox("Delete Record successfully", MsgBoxStyle.Information, "Delete Recrods")
                End If
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In Deleterecords Of  frmVaccineMaster:" & ex.Message, Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub
    Private Sub txtsearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsearch.TextChanged
        SearchRecord()
    End Sub
    ''' <summary>
    ''' Runs on every change to the search box, so each keystroke queries the table again. Clearing
    ''' the box lists all rows.
    ''' </summary>
    Public Sub SearchRecord()
        Try
            bindgrid(txtsearch.Text)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' This and the next two KeyPress methods reject any character that Checkisdigit reports as not
    ''' allowed. They do it by marking the key as handled.
    ''' </summary>
    Private Sub txtfax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            objclscommonfun = New clscommonfun
            If objclscommonfun.Checkisdigit(e.KeyChar) = False Then
                e.Handled = True
            End If
        Catch ex As Exception
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub

    Private Sub txtcontactno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            objclscommonfun = New clscommonfun
            If objclscommonfun.Checkisdigit(e.KeyChar) = False Then
                e.Handled = True
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In txtcontactno_KeyPress Of  frmVaccineMaster:" & ex.Message, Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub

    Private Sub txtpin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            objclscommonfun = New clscommonfun
            If objclscommonfun.Checkisdigit(e.KeyChar) = False Then
                e.Handled = True
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In txtpin_KeyPress Of  frmVaccineMaster:" & ex.Message, Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub

    Private Sub AddToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToolStripMenuItem.Click
        Try
            ' The menu items reuse the button handlers, passing the event args as the sender too.
            ' Exceptions from them are swallowed.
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

    Private Sub txtvaccinename_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtvaccinename.KeyPress
        ' Letters are turned to upper case as they are typed, so vaccine names are saved in
        ' capitals. Other characters pass through unchanged.
        If Char.IsLetter(e.KeyChar) Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
        End If
    End Sub
End Class
End Namespace
