' Shows referral reports in a Crystal Reports viewer. The combo box text picks between visits with
' a referred-to value and patients with a referred-by value, and two radio buttons pick a detail
' or a summary layout. Each path fills the shared typed dataset ds from the shared connection and
' binds it to one of four report objects; summaries also fill ds1 with per-name counts for the
' report's first subreport. Changing the combo or a radio button reloads with no date filter,
' while Button1 reloads the same choice limited to the dtpfrom to dtpto range.
Imports System
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

Namespace gp
Public Class Report_of_Reffering
    ''' <summary>
    ''' Supplies the connection con that every adapter here uses, and getdata for the paint color
    ''' lookup.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' The four report objects are created once with the form and reused; each load only swaps
    ''' their data source.
    ''' </summary>
    Dim referreport As New Refferinganalysis
    Dim referreport1 As New Referringanalysis2
    Dim DETAILRTO As New Referredtodetail
    Dim DETAILRBY As New Referredbydetail
    ''' <summary>
    ''' Declaring both names with As New gives two separate dataset instances: ds feeds the main
    ''' reports and ds1 holds the grouped counts for summary subreports.
    ''' </summary>
    Private ds, ds1 As New gp.gpDataSet1
    ''' <summary>
    ''' Opens the shared connection if it is closed. SqlDataAdapter.Fill would otherwise open and
    ''' close it on each call; an already open connection stays open across fills.
    ''' </summary>
    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load
        Try
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reruns whichever layout is checked, so a new combo choice shows at once, unfiltered by date;
    ''' combo text other than the two known values loads nothing.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        Try
            If rdbdetail.Checked Then
                rdbdetail_CheckedChanged(e, e)
            Else
                rdbsummary_CheckedChanged(e, e)
            End If

        Catch ex As Exception

        End Try


    End Sub

    Private Sub Report_of_Reffering_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the form and its report objects as soon as it closes.
        Dispose()
    End Sub
    Private Sub Report_of_Reffering_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Report_of_Reffering_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DetailReportToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SummaryReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Report_of_Reffering_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            Dim MyRectangle As New Rectangle(0, 0, Me.Width, Me.Height)
            ' The gradient's end color is read from the setting row with id 2, converted with CInt
            ' and passed to Color.FromArgb; a failed lookup or conversion skips painting silently.
            Dim gradientBrush As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(MyRectangle, Color.Beige, Color.FromArgb(CInt(objshelper.getdata("Select language from setting where id=2", "language", 0, 0))), Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(gradientBrush, MyRectangle)
            gradientBrush.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Repeats the form's gradient, querying the setting table again on every repaint of the
    ''' viewer.
    ''' </summary>
    Private Sub CrystalReportViewer1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles CrystalReportViewer1.Paint
        Try
            Dim MyRectangle As New Rectangle(0, 0, Me.Width, Me.Height)
            Dim gradientBrush As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(MyRectangle, Color.Beige, Color.FromArgb(CInt(objshelper.getdata("Select language from setting where id=2", "language", 0, 0))), Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(gradientBrush, MyRectangle)
            gradientBrush.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Unfiltered detail load; the branch follows ComboBox1.Text, and with neither known value the
    ''' viewer keeps its last report.
    ''' </summary>
    Private Sub rdbdetail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbdetail.CheckedChanged
        Try
            If ComboBox1.Text = "Referred To" Then
                Dim da As New SqlDataAdapter
                ' The <>'' test drops empty strings and also NULLs, since a comparison with NULL
                ' is never true.
                da = New SqlDataAdapter("select * from visitdetails where refferedto<>''", objshelper.con)
                ' Clear empties every table in ds, so the report shows only rows from this load
                ' instead of rows added to the previous one.
                ds.Clear()
                da.Fill(ds.Tables("VISITDETAILS"))
                ' Patientmast is loaded whole, unfiltered, beside the visits in the same dataset;
                ' the earlier Clear already emptied it, so no second Clear is needed.
                da = New SqlDataAdapter("select * from Patientmast", objshelper.con)
                ' Table lookup by name ignores case here, so PATIENTMAST and Patientmast reach the
                ' same typed table.
                da.Fill(ds.Tables("PATIENTMAST"))
                DETAILRTO.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = DETAILRTO
                CrystalReportViewer1.RefreshReport()
            End If
            If ComboBox1.Text = "Referred By" Then
                ds.Clear()
                Dim da As New SqlDataAdapter
                da = New SqlDataAdapter("select * from Patientmast where refby <>''", objshelper.con)
                da.Fill(ds.Tables("PATIENTMAST"))
                DETAILRBY.SetDataSource(ds)
                CrystalReportViewer1.ReportSource = DETAILRBY
                CrystalReportViewer1.RefreshReport()
            End If

        Catch ex As Exception
            ' Any query or report binding error is shown to the user and the viewer is left as it
            ' was.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub rdbsummary_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbsummary.CheckedChanged
        Try
            If ComboBox1.Text = "Referred To" Then


                Dim da As New SqlDataAdapter
                da = New SqlDataAdapter("select * from visitdetails where refferedto<>''", objshelper.con)
                ds.Clear()
                da.Fill(ds.Tables("VISITDETAILS"))
                ' The main report is bound before ds1 is filled; its first subreport gets its own
                ' source below.
                referreport.SetDataSource(ds)
                ' Groups visits by referral name with one count per name, aliased visit; for
                ' example three visits naming one referral give a single row with visit = 3.
                da = New SqlDataAdapter("select refferedto , count(refferedto) as visit from visitdetails where refferedto<>'' group by (refferedto)", objshelper.con)
                ds1.Clear()
                da.Fill(ds1.Tables("VISITDETAILS"))
                ' Item(0) expects the report to have at least one subreport; if it has none, the
                ' exception goes to the message box below.
                referreport.Subreports.Item(0).SetDataSource(ds1)
                CrystalReportViewer1.ReportSource = referreport
                CrystalReportViewer1.RefreshReport()
            End If
            If ComboBox1.Text = "Referred By" Then


                Dim da As New SqlDataAdapter
                da = New SqlDataAdapter("select * from Patientmast where refby<>''", objshelper.con)
                ds.Clear()
                da.Fill(ds.Tables("Patientmast"))
                referreport1.SetDataSource(ds)
                ' Same grouping for patients by referred-by name, with the count aliased pin.
                da = New SqlDataAdapter("select refby , count(refby) as pin from patientmast where refby<>'' group by (refby)", objshelper.con)
                ds1.Clear()
                da.Fill(ds1.Tables("patientmast"))
                referreport1.Subreports.Item(0).SetDataSource(ds1)
                CrystalReportViewer1.ReportSource = referreport1
                CrystalReportViewer1.RefreshReport()
            End If
        Catch ex As Exception
            ' The detail and View paths report errors the same way.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If rdbdetail.Checked Then
                If ComboBox1.Text = "Referred To" Then
                    Dim da As New SqlDataAdapter
                    ' Both sides go through CONVERT style 105, which reads dd-mm-yyyy text, so
                    ' visitdate must hold values SQL Server can convert that way. BETWEEN includes
                    ' both end days.
                    da = New SqlDataAdapter("select * from visitdetails where refferedto <> '' and CONVERT(datetime, visitdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105)", objshelper.con)
                    ' The picker value is sent as dd-MM-yyyy text, so its time part is dropped;
                    ' the fifth day of the third month becomes 05-03 plus the year, which style
                    ' 105 reads as day 5, month 3.
                    da.SelectCommand.Parameters.AddWithValue("@fromdate", dtpfrom.Value.ToString("dd-MM-yyyy"))
                    da.SelectCommand.Parameters.AddWithValue("@todate", dtpto.Value.ToString("dd-MM-yyyy"))
                    ds.Clear()
                    da.Fill(ds.Tables("VISITDETAILS"))
                    da = New SqlDataAdapter("select * from Patientmast", objshelper.con)
                    da.Fill(ds.Tables("PATIENTMAST"))
                    DETAILRTO.SetDataSource(ds)
                    CrystalReportViewer1.ReportSource = DETAILRTO
                    CrystalReportViewer1.RefreshReport()
                End If
                If ComboBox1.Text = "Referred By" Then
                    ds.Clear()
                    Dim da As New SqlDataAdapter
                    ' Patients are filtered on Regdate, not a visit date, so this report counts
                    ' patients by registration day in the range.
                    da = New SqlDataAdapter("select * from Patientmast where refby <>''  and CONVERT(datetime, Regdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105)", objshelper.con)
                    da.SelectCommand.Parameters.AddWithValue("@fromdate", dtpfrom.Value.ToString("dd-MM-yyyy"))
                    da.SelectCommand.Parameters.AddWithValue("@todate", dtpto.Value.ToString("dd-MM-yyyy"))
                    da.Fill(ds.Tables("PATIENTMAST"))
                    DETAILRBY.SetDataSource(ds)
                    CrystalReportViewer1.ReportSource = DETAILRBY
                    CrystalReportViewer1.RefreshReport()
                End If
            Else
                If ComboBox1.Text = "Referred To" Then
                    Dim da As New SqlDataAdapter
                    da = New SqlDataAdapter("select * from visitdetails where refferedto <> '' and CONVERT(datetime, visitdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105)", objshelper.con)
                    da.SelectCommand.Parameters.AddWithValue("@fromdate", dtpfrom.Value.ToString("dd-MM-yyyy"))
                    da.SelectCommand.Parameters.AddWithValue("@todate", dtpto.Value.ToString("dd-MM-yyyy"))
                    ds.Clear()
                    da.Fill(ds.Tables("VISITDETAILS"))
                    referreport.SetDataSource(ds)
                    ' The grouped count gets its own new adapter and command, so the date
                    ' parameters are added again; the ones on the previous command do not carry
                    ' over.
                    da = New SqlDataAdapter("select refferedto , count(refferedto) as visit from visitdetails where refferedto<>''  and CONVERT(datetime, visitdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) group by (refferedto)", objshelper.con)
                    da.SelectCommand.Parameters.AddWithValue("@fromdate", dtpfrom.Value.ToString("dd-MM-yyyy"))
                    da.SelectCommand.Parameters.AddWithValue("@todate", dtpto.Value.ToString("dd-MM-yyyy"))
                    ds1.Clear()
                    da.Fill(ds1.Tables("VISITDETAILS"))
                    referreport.Subreports.Item(0).SetDataSource(ds1)
                    CrystalReportViewer1.ReportSource = referreport
                    CrystalReportViewer1.RefreshReport()
                End If
                If ComboBox1.Text = "Referred By" Then
                    Dim da As New SqlDataAdapter
                    da = New SqlDataAdapter("select * from Patientmast where refby <>''  and CONVERT(datetime, Regdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105)", objshelper.con)
                    da.SelectCommand.Parameters.AddWithValue("@fromdate", dtpfrom.Value.ToString("dd-MM-yyyy"))
                    da.SelectCommand.Parameters.AddWithValue("@todate", dtpto.Value.ToString("dd-MM-yyyy"))
                    ds.Clear()
                    da.Fill(ds.Tables("Patientmast"))
                    referreport1.SetDataSource(ds)
                    da = New SqlDataAdapter("select refby , count(refby) as pin from patientmast where refby<>'' and CONVERT(datetime, Regdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) group by (refby)", objshelper.con)
                    da.SelectCommand.Parameters.AddWithValue("@fromdate", dtpfrom.Value.ToString("dd-MM-yyyy"))
                    da.SelectCommand.Parameters.AddWithValue("@todate", dtpto.Value.ToString("dd-MM-yyyy"))
                    ds1.Clear()
                    da.Fill(ds1.Tables("patientmast"))
                    referreport1.Subreports.Item(0).SetDataSource(ds1)
                    CrystalReportViewer1.ReportSource = referreport1
                    CrystalReportViewer1.RefreshReport()
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Opens ReferredData as a modal dialog; this form waits until it closes, and any error
            ' is discarded.
            ReferredData.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' Opens ReferredToData modally in the same way.
            ReferredToData.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
