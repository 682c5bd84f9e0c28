Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' Lists the users; Edit loads the chosen user's password and rights into the open user
''' permission screen, where Save writes them back.
''' </summary>
Public Class EditUserForm
    ''' <summary>
    ''' Helper whose connection the adapters use.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper

    Private Sub EditUserForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub EditUserForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' UserPermissionMast holds a row per user and screen, so grouping lists each user
            ' once.
            Dim da As New SqlDataAdapter("select username from UserPermissionMast group by username", objsqlhelper.con)
            Dim ds As New DataSet
            da.Fill(ds)
            dgvuser.DataSource = ds.Tables(0)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try
            ' With no current row (an empty grid) this throws, and the catch shows the message.
            Dim user As String = dgvuser("username", dgvuser.CurrentRow.Index).Value.ToString
            Dim frm As userpermssion = Nothing
            ' Any open userpermssion form is used, and if several are open the last one found
            ' wins. If none is open, nothing happens and this form stays open.
            For Each f As Form In Application.OpenForms
                If TypeOf f Is userpermssion Then frm = CType(f, userpermssion)
            Next
            If frm Is Nothing Then Exit Sub
            Dim da As New SqlDataAdapter("select * from UserPermissionMast where username=@username", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@username", user)
            Dim ds As New DataSet
            da.Fill(ds)
            frm.txtusername.Text = user
            ' The name is made read-only because all of that user's rows are found by it.
            frm.txtusername.ReadOnly = True
            ' The password is read from the first of the user's rows.
            frm.txtuserpasword.Text = ds.Tables(0).Rows(0)("password").ToString
            ' Every screen of formmaster is listed, ticked as the user's rows say.
            frm.gridusermanage.Rows.Clear()
            frm.loadgrid()
            For j As Integer = 0 To frm.gridusermanage.Rows.Count - 1
                ' Quotes in the form name are doubled for the filter; for example, Doctor's Notes
                ' becomes 'Doctor''s Notes'. Screens with no matching row keep whatever loadgrid
                ' set.
                Dim rows() As DataRow = ds.Tables(0).Select("formname='" & Convert.ToString(frm.gridusermanage.Rows(j).Cells("formname").Value).Replace("'", "''") & "'")
                If rows.Length > 0 Then
                    ' Each right is ticked only when its text is "True", so DBNull or any other
                    ' value leaves it unticked.
                    frm.gridusermanage.Rows(j).Cells("status").Value = (rows(0)("status").ToString = "True")
                    frm.gridusermanage.Rows(j).Cells("save").Value = (rows(0)("Save").ToString = "True")
                    frm.gridusermanage.Rows(j).Cells("edit").Value = (rows(0)("Edit").ToString = "True")
                    frm.gridusermanage.Rows(j).Cells("delete").Value = (rows(0)("Delete").ToString = "True")
                End If
            Next
            ' Closes only when loading succeeded; after an error this form stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvuser_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvuser.CellDoubleClick
        ' A double-click on any cell acts on the current row, the same as Edit.
        btnedit_Click(sender, e)
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Me.Close()
    End Sub
End Class
End Namespace
