' Shows the most recent holiday records in a grid and lets the user delete one or load it into
' FormHolidayMaster for editing. Loading fills the grid through loaddata, which the delete handler
' calls again after a successful delete so the grid reflects the removal. Edit copies the selected
' row's id, doctor, description and leave date into the holiday master form's controls and then
' closes this form. Escape or the close button also closes the form.
Imports System.Data.SqlClient
Imports gp.vellenix.Data

Namespace gp
Public Class editholiday

    Dim objsqlhelper As New SqlHelper

    Dim sql As String = String.Empty
    Dim objshelper As New SqlHelper

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        Try
            Try
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                Dim id As String = dgvholiday.CurrentRow.Cells("id").Value.ToString
                Dim idValue As Long
                ' A row whose id is empty or not numeric ends the handler here, without any
                ' prompt.
                If Not Long.TryParse(id, idValue) Then Exit Sub
                If MsgBox("Are you sure want to delete record", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                    ' The id in the statement is rebuilt from the parsed Long, so only a numeric
                    ' value reaches the delete.
                    objsqlhelper.ExecuteNonQuery(SqlHelper.strCon, "delete from holidaymaster where id=" & idValue.ToString(), Nothing, Nothing)


                    MsgBox("Record Deleted Successfully", MsgBoxStyle.Information, "Delete Holiday")
                    loaddata()
                End If
            Catch ex As Exception
                ' A failed delete is reported to the user, and the grid is not reloaded.
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception

        End Try


    End Sub

    Public Sub loaddata()
        Try
            Dim dda As New SqlDataAdapter
            Dim ds As New DataSet
            Dim tabstyle As New DataGridTableStyle
            Dim txtcmb As New DataGridTextBoxColumn
            ' Newest ids come first, and at most 100 rows are shown.
            Dim sql As String = "Select top 100 id,description,leavedate,doctor,doctorid from holidaymaster order by id desc"
            ds = objsqlhelper.funselectstatement(sql, "table1")
            dgvholiday.DataSource = ds.Tables(0)
            ds.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub editholiday_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub editholiday_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Errors here are ignored, since loaddata reports its own failures.
            loaddata()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub ButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEdit.Click
        Try

            ' A Nothing cell value throws here, and the empty catch below swallows it, so the edit
            ' does nothing.
            If dgvholiday.CurrentRow.Cells("id").Value.ToString = "" Then Exit Sub
            FormHolidayMaster.txtholidayid.Text = dgvholiday.CurrentRow.Cells("id").Value.ToString
            FormHolidayMaster.cmbdoctor.Text = dgvholiday.CurrentRow.Cells("doctor").Value.ToString
            FormHolidayMaster.txtdesc.Text = dgvholiday.CurrentRow.Cells("description").Value.ToString
            ' By Value: Mono's picker reads Text only in its own display format, not the stored date's text.
            FormHolidayMaster.dtfrom.Value = CDate(dgvholiday.CurrentRow.Cells("leavedate").Value)
            ' The form closes only after every field has been copied, so a failed copy leaves it
            ' open.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
