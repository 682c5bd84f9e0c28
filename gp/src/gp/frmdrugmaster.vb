Namespace gp
''' <summary>
''' The drug master over DrugMast, in the way of the other master screens: the boxes in Panel1 carry
''' their column names in Tag and clscommonfun.InsertRecords writes them; Add starts a new row,
''' Edit lets the selected row be changed, Save writes either.
''' </summary>
Public Class frmdrugmaster
    ''' <summary>
    ''' Made new in each handler that needs it and set to Nothing in that handler's Finally, so it
    ''' holds nothing between events. It has no declared type, so calls on it are resolved at run
    ''' time.
    ''' </summary>
    Dim objclscommonfun
    ''' <summary>
    ''' Kept for the form's life. Its con is the connection that bindgrid reads through and that
    ''' Delete opens for its command.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Passed as the third argument to InsertRecords on Save. Only Edit sets it True. Add, a Save
    ''' that returns True, Delete and entering any grid row all put it back to False, so entering
    ''' another row drops a pending edit.
    ''' </summary>
    Dim editflag As Boolean = False

    Private Sub frmdrugmaster_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    Private Sub frmdrugmaster_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmdrugmaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dgvviewall.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' The grid is filled before the panel is locked, so the boxes end up locked whatever
            ' filling the grid puts in them. An empty filter becomes the pattern "%", which lists
            ' every drug.
            bindgrid("")
            objclscommonfun = New clscommonfun
            objclscommonfun.MakectlDesable(Panel1)
        Catch ex As Exception
        Finally
            ' Runs on success and on failure alike. Load errors are dropped and the form still
            ' opens.
            objclscommonfun = Nothing
        End Try
    End Sub

    Sub bindgrid(Optional ByVal strname As String = "")
        Try
            ' Prefix search: typing "par" sends "par%", which matches names that start with "par",
            ' in name order. A % or _ typed by the user still acts as a LIKE wildcard because the
            ' text goes into the pattern unchanged.
            Dim da As New SqlClient.SqlDataAdapter("Select * from DrugMast where Name like @name order by Name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", strname & "%")
            Dim ds As New DataSet
            da.Fill(ds, "DrugMast")
            dgvviewall.DataSource = ds.Tables("DrugMast").DefaultView
        Catch ex As Exception
            ' Failures go only to the file named by the errorfile app setting and are not shown to
            ' the user.
            objsqlhelper.SaveTextToFile("Error In bindgrid Of frmdrugmaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub

    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click
        Try
            objclscommonfun = New clscommonfun
            objclscommonfun.AddRecords(Panel1)
            ' The next id is the largest id plus one, so 41 gives 42. On an empty table a DBNull
            ' or Nothing becomes "" through Convert.ToString, Val("") is 0, and the first id is 1.
            Dim id = objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "Select max(id) from DrugMast")
            editflag = False
            txtid.Text = Val(Convert.ToString(id)) + 1
            objclscommonfun.MakectlEnable(Panel1)
            ' Set after MakectlEnable so the computed id cannot be typed over while the other
            ' boxes open.
            txtid.ReadOnly = True
            txtname.Select()
        Catch ex As Exception
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            ' Save does nothing until Add or Edit has opened the boxes.
            If txtname.Enabled = False Then Exit Sub
            If txtname.Text.Trim = "" Then
                MsgBox("Please enter records", MsgBoxStyle.Information, "Save Data")
                txtname.Select()
                Exit Sub
            End If
            objclscommonfun = New clscommonfun
            ' Only a True result clears, relocks and reloads. On False the boxes stay open and
            ' editflag is unchanged, so Save can be tried again. The reload reuses the search
            ' text, so the list keeps its filter.
            If objclscommonfun.InsertRecords(Panel1, "DrugMast", editflag) = True Then
                editflag = False
                objclscommonfun.AddRecords(Panel1)
                objclscommonfun.MakectlDesable(Panel1)
                bindgrid(txtsearch.Text)
            End If
        Catch ex As Exception
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub

    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try
            ' An id is present once a row has been entered or Add has run.
            If txtid.Text.Trim = "" Then
                MsgBox("Please select record", MsgBoxStyle.Information, "Select Recrods")
                Exit Sub
            End If
            editflag = True
            objclscommonfun = New clscommonfun
            objclscommonfun.MakectlEnable(Panel1)
            txtid.ReadOnly = True
        Catch ex As Exception
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub

    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        Try
            If txtid.Text.Trim = "" Then
                MsgBox("Please select record", MsgBoxStyle.Information, "Select Recrods")
                Exit Sub
            End If
            If MsgBox("Are your sure you want to delete record ?", MsgBoxStyle.YesNo, "Delete Record") = MsgBoxResult.Yes Then
                ' The command needs an open connection, so it is opened only when it is closed.
                If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
                Dim cmd As New SqlClient.SqlCommand("delete from DrugMast where id=@id", objsqlhelper.con)
                ' The id is sent as the box's trimmed text.
                cmd.Parameters.AddWithValue("@id", txtid.Text.Trim)
                cmd.ExecuteNonQuery()
                ' After the delete, the boxes are cleared, the flag is reset and the list is
                ' reloaded with the current filter.
                objclscommonfun = New clscommonfun
                objclscommonfun.AddRecords(Panel1)
                editflag = False
                bindgrid(txtsearch.Text)
                MsgBox("Delete Record successfully", MsgBoxStyle.Information, "Delete Recrods")
            End If
        Catch ex As Exception
            ' Unlike the other handlers, a failure here is shown to the user.
            MsgBox(ex.Message)
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The selected row is shown in the boxes, locked until Edit. Cells are read by column name.
    ''' </summary>
    Private Sub dgvviewall_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvviewall.RowEnter
        Try
            If e.RowIndex < 0 Then Exit Sub
            Dim row As DataGridViewRow = dgvviewall.Rows(e.RowIndex)
            ' A NULL cell holds DBNull, whose ToString is "", so a NULL Description shows as a
            ' blank box.
            txtid.Text = row.Cells("id").Value.ToString
            txtname.Text = row.Cells("Name").Value.ToString
            txtdescription.Text = row.Cells("Description").Value.ToString
            ' Entering any row ends a pending Edit: the flag drops and the boxes lock again.
            editflag = False
            objclscommonfun = New clscommonfun
            objclscommonfun.MakectlDesable(Panel1)
        Catch ex As Exception
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub

    Private Sub txtsearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsearch.TextChanged
        ' Each keystroke reloads the grid with the box's text as the prefix, so emptying the box
        ' lists every drug again.
        bindgrid(txtsearch.Text)
    End Sub
End Class
End Namespace
