' Shows a shortcut image and paints the form background as a diagonal gradient whose end colour is
' read from the settings table on each repaint.
Imports System.Drawing.Drawing2D
Namespace gp
Public Class Frmshortcut
    Dim OBJSHELPER As New vellenix.data.sqlhelper
    Private Sub Frmshortcut_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Frmshortcut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Any failure loading the resource is swallowed, leaving the picture box empty.
            Me.PictureBox1.Image = My.Resources.res2.gp_shortcut
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Frmshortcut_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            Dim backbrush As Brush
            Dim rec As New Rectangle(0, 0, Me.Width, Me.Height)
            ' The stored value is converted with CInt and treated as a packed ARGB integer. If the
            ' query or conversion fails, the catch skips painting.
            backbrush = New LinearGradientBrush(rec, Color.Beige, Color.FromArgb(CInt(OBJSHELPER.getdata("Select language from setting where id=2", "language", 0, 0))), LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(backbrush, rec)
            ' A new brush is created on every paint, so it is released here.
            backbrush.Dispose()
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
