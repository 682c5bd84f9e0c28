' Lets the user test a SQL Server connection string typed into TextBox1 and, only when it opens,
' saves that string to connection.sop beside the executable. F2 fills in a template string whose
' database path depends on whether the process is 32- or 64-bit, and F5 opens the multiuserutility
' dialog. The background gradient takes its end colour from the database through SqlHelper.
Imports System.Data.SqlClient
Imports System.Configuration
Imports gp.vellenix.Data
Imports System.IO

Namespace gp
Public Class Serverbrowser
    Dim objshelper As New SqlHelper, con As New SqlConnection

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        con.ConnectionString = TextBox1.Text
        Try
            con.Open()
            con.Close()
            ' This line runs only if Open succeeded; an exception skips the save and shows its
            ' message instead.
            IO.File.WriteAllText(Application.StartupPath + "\connection.sop", TextBox1.Text)
            MsgBox("Connection establish successfully", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Serverbrowser_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub Serverbrowser_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then
                ' IntPtr.Size is 4 in a 32-bit process, which picks the path without the (X86)
                ' folder.
                If IntPtr.Size = 4 Then
                    TextBox1.Text = "Server=SERVERPCNAME\SQLEXPRESS;Database=C:\PROGRAM FILES\GP+\GP.MDF;Trusted_Connection=True;"
                Else
                    TextBox1.Text = "Server=SERVERPCNAME\SQLEXPRESS;Database=C:\PROGRAM FILES (X86)\GP+\GP.MDF;Trusted_Connection=True;"
                End If
            End If
            If e.KeyCode = Keys.F5 Then
                multiuserutility.ShowDialog()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Serverbrowser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Serverbrowser_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Try
            Dim rec As New Rectangle(0, 0, Me.Width, Me.Height)
            ' The stored language value is read as an integer ARGB colour; if the query or
            ' conversion fails, the empty catch leaves the form unpainted.
            Dim gb As Brush = New Drawing2D.LinearGradientBrush(rec, Color.Beige, Color.FromArgb(CInt(objshelper.getdata("Select language from setting where id=2", "language", 0, 0))), Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(gb, rec)
            gb.Dispose()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
