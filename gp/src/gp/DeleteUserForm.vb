' Lists each distinct user name from the permission table in a grid and deletes every permission
' row of the highlighted user. Loading fills the grid. A delete runs only after two identical
' Yes/No prompts are both answered Yes, and the grid is then refilled so the removed name drops
' out. Closing the form disposes it.
Imports gp.vellenix.Data
Imports System.Data
Imports System.Data.SqlClient

Namespace gp
Public Class DeleteUserForm
    Dim objsqlhelper As New SqlHelper
    Dim sqlh As New SqlHelper
    Dim chkbox As New CheckBox
    Dim dt As New DataTable
    Private Sub DeleteUserForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub DeleteUserForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '----------------------DeleteUserForm_Load --------------------
        'Fillgrid  :  Function which will fill gird from table 
        Try
            fillgrid()
        Catch ex As Exception

        End Try
    End Sub
    Public Function fillgrid()
        ' Function Purpose  : Fill Data Grid with UserPermissionMaster information
        ' Function Parameter: None 
        Try
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            ' Grouping by username gives one grid row per user even when that user has several
            ' permission rows, so three rows for one name show as one line.
            da = New SqlClient.SqlDataAdapter("select Username  from UserPermissionMast   group by username", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            dgvuser.DataSource = ds.Tables(0)
            ' The delete reads the cell as dgvuser("username", row): Mono matches that name with case.
            dgvuser.Columns(0).Name = "username"
        Catch ex As Exception
        End Try
    End Function

    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        '---------------------- btndelete_Click ------------------------------
        'Purpose : delete the selected user's permissions after confirmation
        Try
            ' CurrentRow is the row of the focused cell; if the grid has no rows, the exception is
            ' caught below and its message is shown.
            If MsgBox("Are you sure want to delete the user =" + dgvuser("username", dgvuser.CurrentRow.Index).Value.ToString, MsgBoxStyle.YesNo, " Delete User ") = MsgBoxResult.Yes Then
                If MsgBox("Are you sure want to delete the user =" + dgvuser("username", dgvuser.CurrentRow.Index).Value.ToString, MsgBoxStyle.YesNo, " Delete User ") = MsgBoxResult.Yes Then
                    ' Doubling each single quote keeps a name containing an apostrophe inside the
                    ' string literal; the where clause removes all rows with that name.
                    objsqlhelper.ExecuteNonQuery(SqlHelper.strCon, "delete from UserPermissionMast  where [username]='" + dgvuser("username", dgvuser.CurrentRow.Index).Value.ToString.Replace("'", "''") + "'", Nothing, Nothing)
                    MessageBox.Show("User Deleted successfully", "Delete User")
                    ' Requerying rebinds the grid from a fresh dataset, which drops the deleted
                    ' user.
                    fillgrid()
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        '------------------ btncancel_Click -----------------------------
        'Purpose  : close DeleteUserForm
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

End Class
End Namespace
