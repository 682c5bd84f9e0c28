Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' Every visit of the patient in LabelPID with all that was written at it, newest first.
''' </summary>
Public Class FormHistoryAll
    Dim objsqlhelper As New vellenix.Data.SqlHelper

    Private Sub FormHistoryAll_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub FormHistoryAll_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The query runs only on Load, so LabelPID must be set before the form is shown. Changing the
    ''' label later does not refresh the grid.
    ''' </summary>
    Private Sub FormHistoryAll_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim da As New SqlDataAdapter("SELECT * FROM viewhistorysummary WHERE Patientid = @patientid order by id desc", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@patientid", LabelPID.Text)
            Dim ds As New DataSet
            da.Fill(ds)
            DataGridView1.DataSource = ds.Tables(0)
        Catch ex As Exception
            ' On an error the grid stays empty.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
End Namespace
