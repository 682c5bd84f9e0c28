Namespace gp
''' <summary>
''' Form for assigning per-form permissions to a user. The grid lists every form name from
''' formmaster, and saving writes one UserPermissionMast row per grid row under the entered username
''' and password.
''' </summary>
Public Class userpermssion
    ''' <summary>
    ''' Holds the connection used by every query in this form. Load opens it, and FormClosed closes
    ''' it.
    ''' </summary>
    Dim sqlh As New vellenix.Data.SqlHelper
    Dim chkbox As New CheckBox
    Dim dt As New DataTable
    Dim permissions As New PermissionCheck
    ''' <summary>
    ''' Resets only the two text boxes. Grid rows and their checkbox values are left as they are, so
    ''' a following save would still see the previous ticks.
    ''' </summary>
    Public Sub clear()
        txtusername.Text = ""
        txtuserpasword.Text = ""
    End Sub

    ''' <summary>
    ''' Closes the shared connection opened in Load, then disposes the form, so this instance cannot
    ''' be shown again afterwards.
    ''' </summary>
    Private Sub userpermssion_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyClass.FormClosed
        sqlh.con.Close()
        Dispose()
    End Sub

    ''' <summary>
    ''' FormClosing runs before FormClosed, so the text boxes are cleared while the connection is
    ''' still open.
    ''' </summary>
    Private Sub userpermission_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyClass.FormClosing
        Call clear()
    End Sub

    ''' <summary>
    ''' Escape closes the form, which in turn runs the closing and closed handlers above.
    ''' </summary>
    Private Sub userpermission_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyClass.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Appends one grid row per formmaster row and writes its formname cell. The name from result
    ''' row i goes into grid row i, so the grid must be empty on entry. For example, if the grid
    ''' already had 3 rows and formmaster returned 3, rows 3 to 5 would be added blank while the
    ''' names overwrite rows 0 to 2.
    ''' </summary>
    Sub loadgrid()
        Try
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            ' Relies on the connection already being open from Load.
            da = New SqlClient.SqlDataAdapter("select formname from formmaster", sqlh.con)
            ds.Clear()
            da.Fill(ds)
            For i = 0 To ds.Tables(0).Rows.Count - 1
                gridusermanage.Rows.Add()
                Me.gridusermanage.Rows(i).Cells("formname").Value = ds.Tables(0).Rows(i).Item("formname")
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub chkBoxChange(ByVal sender As Object, ByVal e As EventArgs)
        Try
            For j As Integer = 0 To Me.gridusermanage.RowCount - 1

                Me.gridusermanage(0, j).Value = chkbox.Checked
            Next
            Me.gridusermanage.EndEdit()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the connection only when it is closed, because calling Open on an open SqlConnection
    ''' throws. Every later query depends on it staying open until the form closes.
    ''' </summary>
    Private Sub userpermission_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyClass.Load
        Try
            txtusername.Select()
            If sqlh.con.State = ConnectionState.Closed Then
                sqlh.con.Open()
            End If
            loadgrid()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Ticking the checkbox shows the password as plain text, and unticking masks it again.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Try
            If CheckBox1.Checked Then
                txtuserpasword.UseSystemPasswordChar = False
            Else
                txtuserpasword.UseSystemPasswordChar = True
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Replaces a user's whole permission set. After validation it requires at least one row with
    ''' status ticked, then looks the username up. If rows exist, they are deleted and every grid
    ''' row is re-inserted inside one transaction; otherwise every grid row is inserted directly.
    ''' Errors are shown in a message box, and any open transaction is rolled back.
    ''' </summary>
    Function saveuser()
        Dim tran As SqlClient.SqlTransaction = Nothing
        Try
            Dim status As String
            Dim save As String
            Dim edit As String
            Dim delete As String
            If validation() = True Then
                Dim cmd As New SqlClient.SqlCommand
                Dim arr As New List(Of Integer)
                ' Ticked status rows are collected only to block a save with nothing selected.
                ' Every row below is written regardless of its tick.
                For i As Integer = 0 To Me.gridusermanage.RowCount - 1
                    ' Comparing an unset cell, which holds Nothing, with True gives False under
                    ' late binding, so untouched checkboxes count as unticked.
                    If Me.gridusermanage.Rows(i).Cells("status").Value = True Then
                        arr.Add(i)
                    End If
                Next
                ' With no status ticked, nothing is deleted or inserted, and the user's existing
                ' rows stay untouched.
                If arr.Count = 0 Then
                    MsgBox("Select atleast one checkbox")
                    Exit Function
                End If
                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("select username from UserPermissionMast where username=@username", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@username", txtusername.Text.Trim())
                ds.Clear()
                ds = New DataSet
                da.Fill(ds)
                ' Existing user: deleting before inserting means forms no longer ticked lose their
                ' rows, and re-saving does not duplicate rows.
                If ds.Tables(0).Rows.Count > 0 Then
                    Dim query As String = "delete from UserPermissionMast where username=@username"
                    ' The transaction starts before the delete, so a failure in any later insert
                    ' also undoes the delete instead of leaving the user with no permissions.
                    tran = sqlh.con.BeginTransaction()
                    Dim cmd2 = New SqlClient.SqlCommand(query, sqlh.con)
                    ' While a local transaction is pending on the connection, each command run on
                    ' it must carry that transaction, otherwise SqlClient throws.
                    cmd2.Transaction = tran
                    cmd2.Parameters.AddWithValue("@username", txtusername.Text.Trim())
                    cmd2.ExecuteNonQuery()
                    ' For each row, every checkbox column is turned into the text "True" or
                    ' "False". An unset cell compares equal to False and is stored as "False".
                    For j As Integer = 0 To Me.gridusermanage.Rows.Count - 1
                        If Me.gridusermanage.Rows(j).Cells("status").Value = True Then
                            status = "True"
                        ElseIf Me.gridusermanage.Rows(j).Cells("status").Value = False Then
                            status = "False"
                        End If
                        If Me.gridusermanage.Rows(j).Cells("Save").Value = True Then
                            save = "True"
                        ElseIf Me.gridusermanage.Rows(j).Cells("Save").Value = False Then
                            save = "False"
                        End If
                        If Me.gridusermanage.Rows(j).Cells("Edit").Value = True Then
                            edit = "True"
                        ElseIf Me.gridusermanage.Rows(j).Cells("Edit").Value = False Then
                            edit = "False"
                        End If
                        If Me.gridusermanage.Rows(j).Cells("Delete").Value = True Then
                            delete = "True"
                        ElseIf Me.gridusermanage.Rows(j).Cells("Delete").Value = False Then
                            delete = "False"
                        End If
                        ' All four permission columns are written as strings, and each row repeats
                        ' the username and password.
                        query = "INSERT INTO [UserPermissionMast]([username],[password],[formname],[status],[Save],[Edit],[Delete])VALUES(@username,@password,@formname,@status,@save,@edit,@delete)"
                        Dim cmd1 = New SqlClient.SqlCommand(query, sqlh.con)
                        cmd1.Parameters.AddWithValue("@username", txtusername.Text.Trim())
                        ' The password is copied onto every permission row, so all rows for a
                        ' username carry the same value.
                        cmd1.Parameters.AddWithValue("@password", txtuserpasword.Text.Trim)
                        cmd1.Parameters.AddWithValue("@formname", Convert.ToString(gridusermanage.Rows(j).Cells("formname").Value))
                        cmd1.Transaction = tran
                        cmd1.Parameters.AddWithValue("@status", status)
                        cmd1.Parameters.AddWithValue("@save", save)
                        cmd1.Parameters.AddWithValue("@edit", edit)
                        cmd1.Parameters.AddWithValue("@delete", delete)
                        cmd1.ExecuteNonQuery()
                    Next
                    ' Setting tran to Nothing after the commit keeps the catch block from calling
                    ' Rollback on a transaction that has already completed.
                    tran.Commit()
                    tran = Nothing
                Else
                    ' New user: the same per-row conversion and insert as above, one row per grid
                    ' row.
                    For k As Integer = 0 To Me.gridusermanage.Rows.Count - 1
                        If Me.gridusermanage.Rows(k).Cells("status").Value = True Then
                            status = "True"
                        ElseIf Me.gridusermanage.Rows(k).Cells("status").Value = False Then
                            status = "False"
                        End If
                        If Me.gridusermanage.Rows(k).Cells("Save").Value = True Then
                            save = "True"
                        ElseIf Me.gridusermanage.Rows(k).Cells("Save").Value = False Then
                            save = "False"
                        End If
                        If Me.gridusermanage.Rows(k).Cells("Edit").Value = True Then
                            edit = "True"
                        ElseIf Me.gridusermanage.Rows(k).Cells("Edit").Value = False Then
                            edit = "False"
                        End If
                        If Me.gridusermanage.Rows(k).Cells("Delete").Value = True Then
                            delete = "True"
                        ElseIf Me.gridusermanage.Rows(k).Cells("Delete").Value = False Then
                            delete = "False"
                        End If
                        Dim query As String = "INSERT INTO [UserPermissionMast]([username],[password],[formname],[status],[Save],[Edit],[Delete])VALUES(@username,@password,@formname,@status,@save,@edit,@delete)"
                        Dim cmd1 = New SqlClient.SqlCommand(query, sqlh.con)
                        cmd1.Parameters.AddWithValue("@username", txtusername.Text.Trim())
                        cmd1.Parameters.AddWithValue("@password", txtuserpasword.Text.Trim)
                        cmd1.Parameters.AddWithValue("@formname", Convert.ToString(gridusermanage.Rows(k).Cells("formname").Value))
                        cmd1.Parameters.AddWithValue("@status", status)
                        cmd1.Parameters.AddWithValue("@save", save)
                        cmd1.Parameters.AddWithValue("@edit", edit)
                        cmd1.Parameters.AddWithValue("@delete", delete)
                        cmd1.ExecuteNonQuery()
                    Next
                End If
                ' On success only the text boxes are cleared. The grid keeps its ticks for the
                ' next entry.
                da.Dispose()
                ds.Dispose()
                MessageBox.Show("User Saved Successfully", "User Management")
                Call clear()
                Return True
            End If
        Catch ex As Exception
            ' A rollback happens only when a transaction was started and not yet committed, which
            ' means only in the existing-user path.
            If tran IsNot Nothing Then
                tran.Rollback()
            End If
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Checks only that neither box is empty. On failure, focus moves to the username box, and the
    ''' caller shows the message.
    ''' </summary>
    Function validation() As Boolean
        Try
            If txtusername.Text = "" Or txtuserpasword.Text = "" Then
                txtusername.Focus()
                Return False
            End If
            Return True
        Catch ex As Exception
        End Try
    End Function

    Function Getid(ByVal sql As String) As Integer

        Dim result As String = String.Empty
        Try
            result = sqlh.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, sql)
            If result = "" Then
                Return 1
            End If
            Return CInt(result) + 1
        Catch ex As Exception
            Throw
        End Try
    End Function

    Private Sub btncloseuser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncloseuser.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The message for missing input is shown here; saveuser repeats the same check before writing.
    ''' </summary>
    Private Sub btnsaveuser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsaveuser.Click
        Try
            If validation() = True Then
                Call saveuser()

            Else
                MsgBox("Please Enter UserName and Password")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the separate edit form, whose code is defined elsewhere.
    ''' </summary>
    Private Sub btnedituser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedituser.Click
        Try
            EditUserForm.Show()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Prepares a fresh entry. The grid is emptied before loadgrid because loadgrid appends rows
    ''' and writes by index.
    ''' </summary>
    Private Sub btnadduser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadduser.Click
        Try
            Call clear()
            ' Makes the username editable again.
            txtusername.ReadOnly = False
            gridusermanage.Rows.Clear()
            loadgrid()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the separate delete form, whose code is defined elsewhere.
    ''' </summary>
    Private Sub btndeleteuser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndeleteuser.Click
        Try
            DeleteUserForm.Show()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Ticks all four permission columns on every grid row.
    ''' </summary>
    Private Sub ButtonSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelectAll.Click
        Try
            For j As Integer = 0 To Me.gridusermanage.RowCount - 1
                Me.gridusermanage.Rows(j).Cells("Status").Value = True
                Me.gridusermanage.Rows(j).Cells("Save").Value = True
                Me.gridusermanage.Rows(j).Cells("Edit").Value = True
                Me.gridusermanage.Rows(j).Cells("Delete").Value = True
            Next

            ' EndEdit commits a checkbox cell that is still in edit mode, so its new value is what
            ' saveuser reads.
            Me.gridusermanage.EndEdit()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Changes the password on every UserPermissionMast row for the username, because each
    ''' permission row holds its own copy.
    ''' </summary>
    Private Sub ButtonUpdatePassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpdatePassword.Click
        Try
            ' Checks run in order: a username with a blank password asks for a password, a filled
            ' username goes on to the lookup, and an empty username asks to select a user.
            If txtusername.Text <> "" And txtuserpasword.Text.Trim() = "" Then
                MessageBox.Show("Please enter password")
            ElseIf txtusername.Text <> "" Then
                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlClient.SqlDataAdapter("select username from UserPermissionMast where username=@username", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@username", txtusername.Text.Trim())
                ds.Clear()
                ds = New DataSet
                da.Fill(ds)
                If ds.Tables(0).Rows.Count > 0 Then
                    ' The update runs only after the user confirms with Yes. Answering No leaves
                    ' the stored password unchanged.
                    If MsgBox("User is available. Do you want to update the password for user " + txtusername.Text + " ?", MsgBoxStyle.YesNo, " Update Password ") = MsgBoxResult.Yes Then
                        Dim query As String = "update UserPermissionMast set password=@password where username=@username"
                        Dim cmd As New SqlClient.SqlCommand(query, sqlh.con)
                        cmd.Parameters.AddWithValue("@password", txtuserpasword.Text.Trim())
                        cmd.Parameters.AddWithValue("@username", txtusername.Text.Trim())
                        cmd.ExecuteNonQuery()
                        MessageBox.Show("Password Updated")
                    End If
                Else
                    MessageBox.Show("User is not available")
                End If
                ' The adapter and data set are disposed whether or not the user existed.
                da.Dispose()
                ds.Dispose()
            Else
                MessageBox.Show("Please select user")
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
