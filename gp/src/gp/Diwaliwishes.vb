Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' The Diwali wishes letter to one patient, chosen with selectdiwalipatient (which fills lblpid and
''' the name of the default instance), shown through the diwalireport layout.
''' </summary>
Public Class Diwaliwishes
    ''' <summary>
    ''' Helper whose connection the adapters below use; Fill opens and closes it when it is closed.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper

    Private Sub Diwaliwishes_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposed on close, so the next use of the default instance starts with no patient
        ' chosen.
        Me.Dispose()
    End Sub

    Private Sub Diwaliwishes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub btnselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselect.Click
        Try
            ' Modal; the dialog fills lblpid and the name on this form's default instance.
            selectdiwalipatient.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        Try
            ' An empty lblpid means no patient has been chosen yet.
            If lblpid.Text = "" Then
                MsgBox("Please select patient")
                Exit Sub
            End If
            Dim ds As New DataSet
            Dim da As New SqlDataAdapter("select * from PatientMast where ID=@id", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@id", lblpid.Text)
            ' Both tables go into one DataSet under the names PatientMast and reportheader, the
            ' table names the report is given.
            da.Fill(ds, "PatientMast")
            ' Only the A4 header rows of the logged-in user are used.
            da = New SqlDataAdapter("select * from reportheader where page='A4' and username=@username", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            da.Fill(ds, "reportheader")
            ' A new report object is built for each print and bound to the viewer.
            Dim rpt As New diwalireport
            rpt.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
End Namespace
