Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A closed OPD window is disposed, so the menu opens a new one next time.
    ''' </summary>
    Private Sub OPD_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' KeyPreview is set on load, so Escape reaches here from any control and asks before closing,
    ''' the same as the close label.
    ''' </summary>
    Private Sub OPD_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Closeform()
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
