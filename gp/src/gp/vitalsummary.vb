Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' Every visit's vitals of the patient in lblpatientid, newest first, with the vitals report.
''' </summary>
Public Class vitalsummary
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' The load and the print share this one DataSet. Load puts viewvitals into it, print adds
    ''' reportheader, and the vitals report then receives both tables together.
    ''' </summary>
    Dim ds As New DataSet

    Private Sub vitalsummary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub vitalsummary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub vitalsummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' lblpatientid has to be set before the form loads, because Load reads it only once.
            ' Fill opens and closes the connection itself when it finds it closed.
            Dim da As New SqlDataAdapter("select * from viewvitals where pid=@pid order by visitid desc", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@pid", lblpatientid.Text)
            ' Clear empties the rows of every table already in the set. This keeps a repeated load
            ' from adding a second copy of the visits.
            ds.Clear()
            da.Fill(ds, "viewvitals")
            DataGridView1.DataSource = ds.Tables("viewvitals")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        Try
            Dim da As New SqlDataAdapter("select * from reportheader where page='A4' and username=@username", objsqlhelper.con)
            ' The header row is picked by page 'A4' and by the user name shown on the main window.
            ' With no matching row the report gets an empty header table.
            da.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            ' Fill appends to a table that already exists. Without this clear, a second print of a
            ' single header row would give the report two header rows.
            If ds.Tables.Contains("reportheader") Then ds.Tables("reportheader").Clear()
            da.Fill(ds, "reportheader")
            ' The report gets the whole set, the visits and the header together, so both tables
            ' must keep the names the report expects.
            Dim rpt As New CrystalReportVitals
            rpt.SetDataSource(ds)
            Dim frm As New Form
            Dim viewer As New CrystalDecisions.Windows.Forms.CrystalReportViewer
            viewer.Dock = DockStyle.Fill
            frm.Controls.Add(viewer)
            frm.Text = "Vitals"
            frm.Size = New Size(900, 700)
            viewer.ReportSource = rpt
            frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
End Namespace
