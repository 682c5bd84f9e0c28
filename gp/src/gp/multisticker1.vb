Namespace gp
''' <summary>
''' The 8x3 label sheet: the ticked positions of the 24 are handed to stickerprint, which prints the
''' registration screen's patient on them.
''' </summary>
Public Class multisticker1

    Private Sub multisticker1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub multisticker1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub btnsticker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsticker.Click
        Try
            ' One row, s1 to s24, 1 for a ticked position and 0 for the others.
            Dim sheet As New DataTable("multisticker1")
            Dim row As New List(Of Object)
            For i As Integer = 1 To 24
                sheet.Columns.Add("s" & i, GetType(Integer))
                row.Add(If(CType(Me.Controls("CheckBox" & i), CheckBox).Checked, 1, 0))
            Next
            sheet.Rows.Add(row.ToArray())
            stickerprint.j1 = 1
            stickerprint.sheet = sheet
            stickerprint.CrystalReportViewer1_Load(e, e)
            stickerprint.stickerrpt.PrintToPrinter(1, False, 0, 0)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
