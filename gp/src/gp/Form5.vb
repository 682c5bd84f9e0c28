' Builds a medicine-quantity report in a Crystal Reports viewer from SQL Server tables, using one
' shared connection that is opened on load and closed when the form closes. There are three ways
' to run it: a date range (Button1), a date range plus one chosen medicine (Button2), or all
' records (RadioButton1). Each clears the shared dataset, fills the MedicineDetail, tempdate and
' reportheader tables, and passes the dataset to the same report object. The two date-based runs
' first write the chosen range into tempdate through adddate. The radio buttons switch which input
' group is visible, and fillcmb loads medicine names into the combo box.
Namespace gp
Public Class Form5
    ''' <summary>
    ''' The connection on objshelper is shared by every query here; it is opened in Form5_Load and
    ''' stays open until the form is closing.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Reused for every run and cleared first each time, so a report never mixes rows from an
    ''' earlier selection.
    ''' </summary>
    Dim myds As New gpDataSet1
    Dim msummary As New MedicineReport
    Dim strdname As String
    Dim pm As New CrystalDecisions.Shared.PageMargins
    Private Sub Form5_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub Form5_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Any error while closing is swallowed, so closing the form cannot be blocked by a
            ' connection problem.
            objshelper.con.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' With all three radio buttons cleared, no report is built until the user picks one.
            rbtndate.Checked = False
            rbtnmname.Checked = False
            RadioButton1.Checked = False
            ' Every later query depends on this open succeeding; if it fails, the message is shown
            ' and later fills will fail as well.
            objshelper.con.Open()
            fillcmb()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Overwrites only the tempdate row with id 1, so that row must already exist or nothing is
    ''' stored; dd-MM-yyyy pads day and month to two digits, e.g. day 5 of month 3 becomes "05-03-"
    ''' followed by the year.
    ''' </summary>
    Function adddate(ByVal d1 As String, ByVal d2 As String)
        Dim comm As New Data.SqlClient.SqlCommand
        Dim str As String
        str = "update tempdate set date1=@d1,date2=@d2 where id=1"
        comm = New Data.SqlClient.SqlCommand(str, objshelper.con)
        comm.Parameters.AddWithValue("@d1", d1)
        comm.Parameters.AddWithValue("@d2", d2)
        comm.ExecuteNonQuery()
    End Function
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim da As New Data.SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            myds.Clear()
            adddate(dtpd1.Value.ToString("dd-MM-yyyy"), dtpd2.Value.ToString("dd-MM-yyyy"))
            adddate(dtpd1.Value.ToString("dd-MM-yyyy"), dtpd2.Value.ToString("dd-MM-yyyy"))
            ' CONVERT style 105 reads dd-mm-yyyy text as a date, so BETWEEN compares real dates
            ' and includes both ends; rows are summed per medicine, visit date and type, and
            ' ordered by date rather than by the text.
            da = New Data.SqlClient.SqlDataAdapter("SELECT     SUM(qty)As Qty,VisitDate,Type,MedicineName  FROM MedicineDetail  where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @d1,105) and CONVERT(datetime, @d2,105) GROUP BY MedicineName,visitdate,type  order by CONVERT(datetime, VisitDate, 105)  ", objshelper.con)
            ' The filter uses the pickers' displayed Text, not the formatted Value sent to
            ' tempdate, so it relies on that text being in a form style 105 can parse.
            da.SelectCommand.Parameters.AddWithValue("@d1", dtpd1.Text)
            da.SelectCommand.Parameters.AddWithValue("@d2", dtpd2.Text)
            da.Fill(myds, "MedicineDetail")
            da = New Data.SqlClient.SqlDataAdapter("select * from tempdate", objshelper.con)
            da.Fill(myds, "tempdate")
            da = New Data.SqlClient.SqlDataAdapter("select * from reportheader where id=1", objshelper.con)
            da.Fill(myds, "reportheader")
            ' Named tables in myds are bound to the report, then RefreshReport redraws the viewer
            ' with the new data.
            msummary.SetDataSource(myds)
            CrystalReportViewer1.ReportSource = msummary
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try
       
    End Sub
    Function fillcmb()
        Try
            Dim da As New Data.SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            Dim i As Integer
            ' Only the name column is used; the ids are read but not kept.
            da = New Data.SqlClient.SqlDataAdapter("Select id,name from MedicineMast order by name", objshelper.con)
            ds.Clear()
            da.Fill(ds)
            ' Clearing first keeps repeated calls from adding duplicate names.
            cmbpatient.Items.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbpatient.Items.Add((ds.Tables(0).Rows(i).Item("name")))
            Next
        Catch ex As Exception

        End Try
        
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Dim da As New Data.SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            myds.Clear()
            adddate(dtpp1.Value.ToString("dd-MM-yyyy"), dtpp2.Value.ToString("dd-MM-yyyy"))
            da = New Data.SqlClient.SqlDataAdapter("SELECT SUM(qty)As Qty,VisitDate,Type,MedicineName  FROM MedicineDetail  where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @d1,105) and CONVERT(datetime, @d2,105)And MedicineName=@name  GROUP BY MedicineName,visitdate,type order by CONVERT(datetime, VisitDate, 105)   ", objshelper.con)
            da.SelectCommand.Parameters.AddWithValue("@d1", dtpp1.Text)
            da.SelectCommand.Parameters.AddWithValue("@d2", dtpp2.Text)
            ' Matches the medicine name exactly, so text typed into the combo that is not a stored
            ' name gives an empty report.
            da.SelectCommand.Parameters.AddWithValue("@name", cmbpatient.Text)
            da.Fill(myds, "MedicineDetail")
            da = New Data.SqlClient.SqlDataAdapter("select * from tempdate", objshelper.con)
            da.Fill(myds, "tempdate")
            da = New Data.SqlClient.SqlDataAdapter("select * from reportheader where id=1", objshelper.con)
            da.Fill(myds, "reportheader")
            msummary.SetDataSource(myds)
            CrystalReportViewer1.ReportSource = msummary
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try
    End Sub

    Private Sub rbtnmname_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnmname.CheckedChanged
        Try
            If rbtnmname.Checked = True Then
                grpmedicine.Visible = True
                grdday.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub rbtndate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtndate.CheckedChanged
        If rbtndate.Checked = True Then
            grpmedicine.Visible = False
            grdday.Visible = True
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Try
            ' CheckedChanged also fires when this button becomes unchecked because another one was
            ' chosen, so that case returns without querying.
            If RadioButton1.Checked = False Then Exit Sub
            grpmedicine.Visible = False
            grdday.Visible = False
            Dim da As New Data.SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            myds.Clear()
            ' No date filter is applied and tempdate is not updated, so the report shows whatever
            ' range was last written by a date run.
            da = New Data.SqlClient.SqlDataAdapter("SELECT     SUM(qty)As Qty,VisitDate,Type,MedicineName  FROM MedicineDetail   GROUP BY MedicineName,visitdate,type  order by CONVERT(datetime, VisitDate, 105) ", objshelper.con)
            da.Fill(myds, "MedicineDetail")
            da = New Data.SqlClient.SqlDataAdapter("select * from tempdate", objshelper.con)
            da.Fill(myds, "tempdate")
            da = New Data.SqlClient.SqlDataAdapter("select * from reportheader where id=1", objshelper.con)
            da.Fill(myds, "reportheader")
            msummary.SetDataSource(myds)
            CrystalReportViewer1.ReportSource = msummary
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
