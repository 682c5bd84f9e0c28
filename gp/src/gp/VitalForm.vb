Namespace gp
''' <summary>
''' The further vitals of the OPD visit (the vital2 columns). The screens that load or start a visit
''' fill or clear this form's default instance, and it keeps what was entered until the visit is
''' saved: closing only hides it.
''' </summary>
Public Class VitalForm

    Public Sub clearall()
        For Each ctl As Control In Me.Controls
            If TypeOf ctl Is TextBox Or TypeOf ctl Is ComboBox Then
                ctl.Text = ""
            End If
        Next
    End Sub

    Private Sub VitalForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclear.Click
        clearall()
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Me.Close()
    End Sub
End Class
End Namespace
