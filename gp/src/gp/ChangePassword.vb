Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' Changes the logged-in user's password. Every UserPermissionMast row of the user carries the
''' password, so all of them are updated; the current password must be given first.
''' </summary>
Public Class ChangePassword
    Dim objsqlhelper As New vellenix.Data.SqlHelper

    Private Sub ChangePassword_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub ChangePassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ChangePassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The user whose rows are changed is the one named in the main window's label, read once
        ' when the form loads.
        lbluser.Text = MDIMain.lbluname.Text
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            ' The checks run in order: a new password is present, the confirmation matches, then
            ' the current password is right. The database is queried only once the input is
            ' complete.
            If txtnew.Text = "" Then
                MsgBox("Please enter the new password")
                Exit Sub
            End If
            If txtnew.Text <> txtconfirm.Text Then
                MsgBox("New password and confirm password do not match")
                Exit Sub
            End If
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            ' The same case-sensitive comparison as the login.
            Dim chk As New SqlCommand("select count(*) from UserPermissionMast where username=@username and password=@password COLLATE SQL_Latin1_General_CP1_CS_AS", objsqlhelper.con)
            chk.Parameters.AddWithValue("@username", lbluser.Text)
            chk.Parameters.AddWithValue("@password", txtold.Text)
            ' A count of 0 means no row of this user has that password.
            If CInt(chk.ExecuteScalar()) = 0 Then
                MsgBox("Current password is not correct", MsgBoxStyle.Critical)
                txtold.Focus()
                Exit Sub
            End If
            ' Runs only after the check above has found a matching row for the user.
            Dim cmd As New SqlCommand("update UserPermissionMast set password=@password where username=@username", objsqlhelper.con)
            cmd.Parameters.AddWithValue("@password", txtnew.Text)
            cmd.Parameters.AddWithValue("@username", lbluser.Text)
            cmd.ExecuteNonQuery()
            MsgBox("Password changed successfully", MsgBoxStyle.Information)
            ' Closes only on success; after any failure the message shows and the form stays open
            ' for another try.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
End Namespace
