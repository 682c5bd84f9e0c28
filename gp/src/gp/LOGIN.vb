Imports System.Data.SqlClient
Imports System.Configuration
Namespace gp
Public Class LOGIN
    Private objclscommonfun
    Private objsqlhelper As New gp.vellenix.Data.SqlHelper
    ''' <summary>
    ''' Looks up the typed user name and password in UserPermissionMast. A returned row means the
    ''' login succeeded: the main MDI window opens and this form closes. With no row, the user is
    ''' warned, the password box is cleared and focus goes back to the user name box.
    ''' </summary>
    Public Sub LogniAuthetication()
        Cursor.Current = Cursors.WaitCursor
        Dim lgquery As Object
        Dim drlgauth As SqlDataReader
        ' Doubling each single quote keeps quotes typed by the user inside the string literals.
        ' The case-sensitive collation makes "Secret" and "secret" different passwords.
        lgquery = "SELECT distinct username ,password FROM UserPermissionMast WHERE username='" & txtuser.Text.Replace("'", "''") & "' AND password='" & txtpsw.Text.Replace("'", "''") & "'COLLATE SQL_Latin1_General_CP1_CS_AS"
        drlgauth = objsqlhelper.ExecuteDataReader(objsqlhelper.strCon, CStr(lgquery))
        ' This runs before the result is checked, so the main window's label shows the typed name
        ' even after a failed attempt.
        MDIMain.lbluname.Text = txtuser.Text.ToString
        Try
            If drlgauth.Read() = False Then
                MsgBox("Please Check Username or Password...", MsgBoxStyle.Critical, "Login")
                txtuser.Focus()
                txtpsw.Text = ""
            Else
                MDIMain.lbluname.Text = txtuser.Text
                Cursor.Current = Cursors.Arrow
                MDIMain.Show()
                Me.Close()
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Arrow
            ' Failures go only to the file named by the "errorfile" app setting. The user sees no
            ' message, only the cursor being reset.
            objsqlhelper.SaveTextToFile("Error In LogniAuthetication Of  LOGIN:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        Finally
            ' The reader is closed on every path, including a successful login where the form has
            ' already been closed.
            If drlgauth IsNot Nothing Then drlgauth.Close()
        End Try
    End Sub

    Private Sub LOGIN_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub LOGIN_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim strpassword As String
        Try
            If e.KeyCode = Keys.F10 Then
                strpassword = InputBox("Enter Password", "Mulituser")
                ' The expected text is a fixed prefix plus the current minute with no zero
                ' padding. At 10:05 it ends in "5", not "05".
                If strpassword = "SERVER_PASSWORD_PLACEHOLDER" & Now.Minute.ToString Then
                    Serverbrowser.ShowDialog()
                Else
                    MsgBox("Please enter valid password", MsgBoxStyle.Critical)
                End If
            End If
            ' F12 does the same as GlassButton2: it disposes the shared connection, then opens the
            ' backup and recovery dialog modally.
            If e.KeyCode = Keys.F12 Then
                objsqlhelper.con.Dispose()
                frmbackupandrecovery.ShowDialog()
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In LOGIN_KeyDown Of  LOGIN:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub LOGIN_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            NotifyIcon1.Text = "OPD+ RUNNING"
            NotifyIcon1.BalloonTipText = "OPD+ RUNNING"
            NotifyIcon1.BalloonTipTitle = "OPD+"
            ' The argument is a timeout in milliseconds. Any failure here is ignored.
            NotifyIcon1.ShowBalloonTip(3)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnlogin_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlogin.Click
        Try
            LogniAuthetication()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub btncancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton1.Click
        ' Only an explicit Yes closes the form. Any other answer returns focus to it.
        If MsgBox("Are you sure want to exit", MsgBoxStyle.YesNo, "Login") = MsgBoxResult.Yes Then
            Me.Close()
        Else
            Me.Focus()
        End If

    End Sub

    Private Sub LpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LpToolStripMenuItem.Click
        Try
            ' Empty, cancelled or non-numeric input makes CInt throw. The empty Catch ignores it,
            ' so nothing happens.
            Dim strpsw As Integer = CInt(InputBox("Enter Password", "Unsecure Login"))
            ' At 14:07 the expected number is 157. Passing this check still only runs the normal
            ' credential check.
            If strpsw = 150 + DateAndTime.Minute(Now) Then
                LogniAuthetication()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton2.Click
        Try
            objsqlhelper.con.Dispose()
            frmbackupandrecovery.ShowDialog()
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In GlassButton2_Click Of  LOGIN:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
End Namespace
