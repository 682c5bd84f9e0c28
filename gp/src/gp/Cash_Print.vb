' Shows patient payment reports in a Crystal Reports viewer, picking one of two modes from the
' public whichrpt field, which the caller sets along with pid before the viewer loads. In "cash"
' mode it fills the typed dataset with one patient's record, that patient's latest paidunpaid row
' and the current user's A5 header, header image and footer, then binds the receipt report. In
' "detail" mode it empties temppaidunpaid, copies receipt lines and per-patient paid/unpaid totals
' into it, and then reads View_PaidUnpaid with the A4 header into the paid/unpaid report. The two
' combo boxes and Button1 rerun that detail rebuild for one patient, one family or everyone. All
' of these paths share the single connection in objshelper and the dataset myds.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Namespace gp
Public Class Cash_Print
    ''' <summary>
    ''' Supplies the one connection (con) used by every query on this form, and getdata, which the
    ''' combo handlers use for single-value lookups.
    ''' </summary>
    Dim objshelper As New gp.vellenix.Data.SqlHelper
    ''' <summary>
    ''' Reused by both report modes. Each path calls Clear before filling, so tables from an earlier
    ''' run do not leak into the next report.
    ''' </summary>
    Dim myds As New gpDataSet1
    Dim myda As New SqlDataAdapter
    ''' <summary>
    ''' Report bound in "cash" mode.
    ''' </summary>
    Dim cashrece As New Cashreceipt
    ''' <summary>
    ''' Report bound in "detail" mode and by every combo or button refresh.
    ''' </summary>
    Dim paidun As New CrystalReport3
    ''' <summary>
    ''' whichrpt must be "cash" or "detail" when the viewer loads; any other value leaves the viewer
    ''' with no report source. pid is read only in "cash" mode.
    ''' </summary>
    Public whichrpt, pid As String
    Dim id As String
    ''' <summary>
    ''' Builds whichever report whichrpt selects. The combo handlers also call this method directly
    ''' when their text is empty, so it must be safe to run again on an open form.
    ''' </summary>
    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load
        Try
            ' Open throws if the connection is already open, as it is on a repeat call from a
            ' combo handler. The empty Catch lets the method go on using the open connection.
            objshelper.con.Open()
        Catch ex As Exception

        End Try

        Try
            ' Cash mode hides the patient filter and moves the viewer to the top-left corner to
            ' fill the space it leaves.
            If (whichrpt = "cash") Then
                Label1.Visible = False
                ComboBox1.Visible = False
                CrystalReportViewer1.Location = New Point(0, 0)
                myds.Clear()
                myda = New SqlDataAdapter("Select * from patientmast where id=@pid", objshelper.con)
                ' A Nothing pid is replaced with an empty string so the parameter always carries a
                ' value.
                myda.SelectCommand.Parameters.AddWithValue("@pid", If(pid, ""))
                ' Each name passed to Fill becomes the name of a table in myds, which
                ' SetDataSource later hands to the report as a whole.
                myda.Fill(myds, "Patientmast")

                ' Only the one paidunpaid row with the largest id for this pid is loaded.
                myda = New SqlDataAdapter("SELECT * from paidunpaid where id=(select MAX(id) from paidunpaid where pid=@pid)", objshelper.con)
                myda.SelectCommand.Parameters.AddWithValue("@pid", If(pid, ""))
                myda.Fill(myds, "Paidunpaid")

                myda = New SqlDataAdapter("select * from reportheader where page='A5' and username=@username", objshelper.con)
                ' Header, image and footer rows are chosen by the user name shown on the main
                ' window, so each user gets their own report layout.
                myda.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                myda.Fill(myds, "Reportheader")

                myda = New SqlDataAdapter("SELECT * FROM headerimg where username=@username", objshelper.con)
                myda.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                myda.Fill(myds, "headerimg")

                myda = New SqlDataAdapter("SELECT * FROM footer where username=@username", objshelper.con)
                myda.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                myda.Fill(myds, "footer")

                ' The data source is set only after all five tables are filled, so the report sees
                ' a complete dataset.
                cashrece.SetDataSource(myds)
                CrystalReportViewer1.ReportSource = cashrece
                CrystalReportViewer1.RefreshReport()
            End If
            If (whichrpt = "detail") Then
                ' Loads both filter lists before the report is built, so the user can narrow it
                ' down afterwards.
                fillcmb()
                fillcmb1()
                Dim cmd As New SqlCommand
                Dim str As String
                ' Removes every row with a positive id, so the rows inserted below replace the
                ' previous run rather than add to it.
                str = "delete from temppaidunpaid where id > 0"
                cmd = New SqlCommand(str, objshelper.con)
                cmd.ExecuteNonQuery()
                myds.Clear()
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlDataAdapter("select paid,unpaid,patientid from patientreceipt", objshelper.con)
                ds.Clear()
                da.Fill(ds)
                For j As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    ' Values are passed as parameters, so a null paid, unpaid or patient id is
                    ' stored as NULL. Each insert has its own Try, so one failing row does not
                    ' stop the rest.
                    Try
                        str = "INSERT INTO temppaidunpaid([paid],[unpaid],[pid])VALUES(@paid,@unpaid,@pid)"
                        cmd = New SqlCommand(str, objshelper.con)
                        cmd.Parameters.AddWithValue("@paid", ds.Tables(0).Rows(j)("paid"))
                        cmd.Parameters.AddWithValue("@unpaid", ds.Tables(0).Rows(j)("unpaid"))
                        cmd.Parameters.AddWithValue("@pid", ds.Tables(0).Rows(j)("patientid"))
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception

                    End Try
                Next
                ' Totals are grouped by pid, so each patient adds one summary row. For example,
                ' paidunpaid rows for pid 7 of 100/40 and 50/10 become a single insert of paid
                ' 150, unpaid 50, pid 7.
                da = New SqlDataAdapter("select sum(paid) as paid, sum(unpaid) as unpaid, pid from paidunpaid group by pid", objshelper.con)
                ds.Clear()
                da.Fill(ds)
                ' Unlike the loop above, this Try wraps the whole loop, so the first failed insert
                ' skips all remaining totals without any message.
                Try
                    For j As Integer = 0 To ds.Tables(0).Rows.Count - 1
                        str = "INSERT INTO temppaidunpaid([paid],[unpaid],[pid])VALUES(@paid,@unpaid,@pid)"
                        cmd = New SqlCommand(str, objshelper.con)
                        cmd.Parameters.AddWithValue("@paid", ds.Tables(0).Rows(j)("paid"))
                        cmd.Parameters.AddWithValue("@unpaid", ds.Tables(0).Rows(j)("unpaid"))
                        cmd.Parameters.AddWithValue("@pid", ds.Tables(0).Rows(j)("pid"))
                        cmd.ExecuteNonQuery()
                    Next
                Catch ex As Exception

                End Try
                myds.Clear()
                ' The view is read only after temppaidunpaid has been fully rebuilt above.
                myda = New SqlDataAdapter("Select * from View_PaidUnpaid", objshelper.con)
                myda.Fill(myds, "View_PaidUnpaid")

                myda = New SqlDataAdapter("select * from reportheader where page='A4' and username=@username", objshelper.con)
                myda.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                myda.Fill(myds, "Reportheader")

                paidun.SetDataSource(myds)
                CrystalReportViewer1.ReportSource = paidun
                CrystalReportViewer1.RefreshReport()
            End If

        Catch ex As Exception
            ' Only this method reports errors to the user; the combo handlers swallow theirs.
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub cmbpatientname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Binds the patient-name list used as the per-patient filter. Names come in ascending order,
    ''' and any failure leaves the combo as it was.
    ''' </summary>
    Function fillcmb()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("select patientname from patientmast order by patientname asc", objshelper.con)
            ds.Clear()
            da.Fill(ds)
            ComboBox1.DataSource = ds.Tables(0)
            ComboBox1.DisplayMember = "patientname"

        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Binds the family-name list used by the per-family filter, sorted by name, with failures
    ''' ignored.
    ''' </summary>
    Function fillcmb1()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("select name from Familymast order by name asc", objshelper.con)
            ds.Clear()
            da.Fill(ds)
            ComboBox2.DataSource = ds.Tables(0)
            ComboBox2.DisplayMember = "name"

        Catch ex As Exception

        End Try
    End Function


    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Checks the state before opening, so an already open connection is reused without
            ' relying on an exception.
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()

            End If
        Catch ex As Exception


        End Try

        Try
            If ComboBox1.Text = "" Then
                ' An empty selection rebuilds the report through the load handler, passing e as
                ' the sender, which that handler never reads.
                Call CrystalReportViewer1_Load(e, e)
            Else

                ' Finds the patient id by exact name match. Single quotes are doubled so a name
                ' such as O'Neil stays inside the string literal.
                Dim id As String = objshelper.getdata("select id from patientmast where patientname='" & ComboBox1.Text.Replace("'", "''") & "'", "id", 0, 0)
                Dim cmd As New SqlCommand
                Dim str As String
                str = "delete from temppaidunpaid where id > 0"
                cmd = New SqlCommand(str, objshelper.con)
                cmd.ExecuteNonQuery()
                myds.Clear()
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                ' DISTINCT over paid, unpaid, patientid and receiptno collapses identical lines of
                ' the same receipt into one inserted row.
                da = New SqlDataAdapter("select distinct paid,unpaid,patientid,receiptno from patientreceipt where patientid=@id", objshelper.con)
                da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
                ds.Clear()
                da.Fill(ds)
                Try
                    For j As Integer = 0 To ds.Tables(0).Rows.Count - 1
                        str = "INSERT INTO temppaidunpaid([paid],[unpaid],[pid])VALUES(@paid,@unpaid,@pid)"
                        cmd = New SqlCommand(str, objshelper.con)
                        cmd.Parameters.AddWithValue("@paid", ds.Tables(0).Rows(j)("paid"))
                        cmd.Parameters.AddWithValue("@unpaid", ds.Tables(0).Rows(j)("unpaid"))
                        cmd.Parameters.AddWithValue("@pid", ds.Tables(0).Rows(j)("patientid"))
                        cmd.ExecuteNonQuery()
                    Next
                Catch ex As Exception

                End Try
                ' Totals are limited to this patient, so at most one summary row is added.
                da = New SqlDataAdapter("select sum(paid) as paid, sum(unpaid) as unpaid, pid from paidunpaid where pid=@id group by pid", objshelper.con)
                da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
                ds.Clear()
                da.Fill(ds)
                Try
                    For j As Integer = 0 To ds.Tables(0).Rows.Count - 1
                        str = "INSERT INTO temppaidunpaid([paid],[unpaid],[pid])VALUES(@paid,@unpaid,@pid)"
                        cmd = New SqlCommand(str, objshelper.con)
                        cmd.Parameters.AddWithValue("@paid", ds.Tables(0).Rows(j)("paid"))
                        cmd.Parameters.AddWithValue("@unpaid", ds.Tables(0).Rows(j)("unpaid"))
                        cmd.Parameters.AddWithValue("@pid", ds.Tables(0).Rows(j)("pid"))
                        cmd.ExecuteNonQuery()
                    Next
                Catch ex As Exception

                End Try
                ' The rest matches the unfiltered detail path: the temp table is rebuilt first,
                ' then the view and the A4 header are read and bound.
                myds.Clear()
                myda = New SqlDataAdapter("Select * from View_PaidUnpaid", objshelper.con)
                myda.Fill(myds, "View_PaidUnpaid")

                myda = New SqlDataAdapter("select * from reportheader where page='A4' and username=@username", objshelper.con)
                myda.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                myda.Fill(myds, "Reportheader")

                paidun.SetDataSource(myds)
                CrystalReportViewer1.ReportSource = paidun
                CrystalReportViewer1.RefreshReport()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Cash_Print_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the form and its report objects as soon as it closes.
        Me.Dispose()
    End Sub

    Private Sub Cash_Print_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape closes the form.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Cash_Print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' Filters the detail report to one family. The steps mirror the patient filter, but keyed on
    ''' the family id.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Try
            ' Opens without checking the state; if the connection is already open, the exception
            ' is swallowed.
            objshelper.con.Open()
        Catch ex As Exception

        End Try

        Try
            If ComboBox2.Text = "" Then
                Call CrystalReportViewer1_Load(e, e)
            Else
                Dim ds As New DataSet
                ' Looks up the family id in patientmast by family name, with single quotes
                ' doubled.
                Dim fid As String = objshelper.getdata("select Familyid from patientmast where familyname='" & ComboBox2.Text.Replace("'", "''") & "'", "Familyid", 0, 0)
                Dim cmd As New SqlCommand
                Dim str As String
                str = "delete from temppaidunpaid where id > 0"
                cmd = New SqlCommand(str, objshelper.con)
                cmd.ExecuteNonQuery()
                myds.Clear()
                Dim da As New SqlDataAdapter
                Dim ds1 As New DataSet
                ' Receipt lines are selected by Familyid, so every patient in the family
                ' contributes rows.
                da = New SqlDataAdapter("select distinct paid,unpaid,patientid,receiptno from patientreceipt where Familyid=@fid", objshelper.con)
                da.SelectCommand.Parameters.AddWithValue("@fid", If(fid, ""))
                ds1.Clear()
                da.Fill(ds1)
                Try
                    For j As Integer = 0 To ds1.Tables(0).Rows.Count - 1
                        str = "INSERT INTO temppaidunpaid([paid],[unpaid],[pid])VALUES(@paid,@unpaid,@pid)"
                        cmd = New SqlCommand(str, objshelper.con)
                        cmd.Parameters.AddWithValue("@paid", ds1.Tables(0).Rows(j)("paid"))
                        cmd.Parameters.AddWithValue("@unpaid", ds1.Tables(0).Rows(j)("unpaid"))
                        cmd.Parameters.AddWithValue("@pid", ds1.Tables(0).Rows(j)("patientid"))
                        cmd.ExecuteNonQuery()
                    Next
                Catch ex As Exception

                End Try
                ' Grouping by pid within one fid gives one total row per family member.
                da = New SqlDataAdapter("select sum(paid) as paid, sum(unpaid) as unpaid, pid from paidunpaid where fid=@fid group by pid", objshelper.con)
                da.SelectCommand.Parameters.AddWithValue("@fid", If(fid, ""))
                ds1.Clear()
                da.Fill(ds1)
                Try
                    For j As Integer = 0 To ds1.Tables(0).Rows.Count - 1
                        str = "INSERT INTO temppaidunpaid([paid],[unpaid],[pid])VALUES(@paid,@unpaid,@pid)"
                        cmd = New SqlCommand(str, objshelper.con)
                        cmd.Parameters.AddWithValue("@paid", ds1.Tables(0).Rows(j)("paid"))
                        cmd.Parameters.AddWithValue("@unpaid", ds1.Tables(0).Rows(j)("unpaid"))
                        cmd.Parameters.AddWithValue("@pid", ds1.Tables(0).Rows(j)("pid"))
                        cmd.ExecuteNonQuery()
                    Next
                Catch ex As Exception

                End Try
                myds.Clear()
                myda = New SqlDataAdapter("Select * from View_PaidUnpaid", objshelper.con)
                myda.Fill(myds, "View_PaidUnpaid")

                myda = New SqlDataAdapter("select * from reportheader where page='A4' and username=@username", objshelper.con)
                myda.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                myda.Fill(myds, "Reportheader")

                paidun.SetDataSource(myds)
                CrystalReportViewer1.ReportSource = paidun
                CrystalReportViewer1.RefreshReport()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Only the detail report is refreshed; in cash mode the button does nothing.
            If whichrpt = "detail" Then
                Dim cmd As New SqlCommand
                Dim str As String
                ' Rebuilds the full, unfiltered report, which undoes any patient or family filter
                ' applied through the combos.
                str = "delete from temppaidunpaid where id > 0"
                cmd = New SqlCommand(str, objshelper.con)
                cmd.ExecuteNonQuery()
                myds.Clear()
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlDataAdapter("select paid,unpaid,patientid from patientreceipt", objshelper.con)
                ds.Clear()
                da.Fill(ds)
                ' One Try covers the whole loop, so a failed insert stops the remaining receipt
                ' lines. The message is shown and the totals step still runs.
                Try
                    For j As Integer = 0 To ds.Tables(0).Rows.Count - 1
                        str = "INSERT INTO temppaidunpaid([paid],[unpaid],[pid])VALUES(@paid,@unpaid,@pid)"
                        cmd = New SqlCommand(str, objshelper.con)
                        cmd.Parameters.AddWithValue("@paid", ds.Tables(0).Rows(j)("paid"))
                        cmd.Parameters.AddWithValue("@unpaid", ds.Tables(0).Rows(j)("unpaid"))
                        cmd.Parameters.AddWithValue("@pid", ds.Tables(0).Rows(j)("patientid"))
                        cmd.ExecuteNonQuery()
                    Next
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' Same per-patient totals as the load path, for example paid 150 and unpaid 50 for
                ' a patient with rows 100/40 and 50/10.
                da = New SqlDataAdapter("select sum(paid) as paid, sum(unpaid) as unpaid, pid from paidunpaid group by pid", objshelper.con)
                ds.Clear()
                da.Fill(ds)
                Try
                    For j As Integer = 0 To ds.Tables(0).Rows.Count - 1
                        str = "INSERT INTO temppaidunpaid([paid],[unpaid],[pid])VALUES(@paid,@unpaid,@pid)"
                        cmd = New SqlCommand(str, objshelper.con)
                        cmd.Parameters.AddWithValue("@paid", ds.Tables(0).Rows(j)("paid"))
                        cmd.Parameters.AddWithValue("@unpaid", ds.Tables(0).Rows(j)("unpaid"))
                        cmd.Parameters.AddWithValue("@pid", ds.Tables(0).Rows(j)("pid"))
                        cmd.ExecuteNonQuery()
                    Next
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' The view is read only after both insert loops have run.
                myds.Clear()
                myda = New SqlDataAdapter("Select * from View_PaidUnpaid", objshelper.con)
                myda.Fill(myds, "View_PaidUnpaid")

                myda = New SqlDataAdapter("select * from reportheader where page='A4' and username=@username", objshelper.con)
                myda.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                myda.Fill(myds, "Reportheader")

                paidun.SetDataSource(myds)
                CrystalReportViewer1.ReportSource = paidun
                CrystalReportViewer1.RefreshReport()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
End Namespace
