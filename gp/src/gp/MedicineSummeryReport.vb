' Fills a typed dataset from SQL Server and shows it in a Crystal Reports viewer using the
' MedicineReport layout. Callers set whichrpt, mid, date1 and date2 before the viewer loads. The
' viewer's Load handler then picks the queries by whichrpt, fills the four tables the report
' reads, binds the dataset and refreshes. setheader is a separate helper that adjusts a report's
' top margin from the reportheader table, and closing the form releases the report.
Imports CrystalDecisions.CrystalReports.Engine

Namespace gp
Public Class MedicineSummeryReport
    ''' <summary>
    ''' Shared helper that supplies the connection for every adapter and the scalar lookups in
    ''' setheader.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' whichrpt picks the report variant (msum, mdetail, daywa or daywd). date1 and date2 bound the
    ''' visit range and are expected as dd-mm-yyyy text, matching the SQL Server style 105 used in
    ''' the queries.
    ''' </summary>
    Public familyid, patientid, visitid, date1, date2, whichrpt As String
    Dim myds As New gpDataSet1
    Dim msummary As New MedicineReport
    ''' <summary>
    ''' Holds either the literal all, which takes every PrescriptionDetails row, or an id to filter
    ''' on.
    ''' </summary>
    Public mid As String
    Dim strdname As String
    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load
        Try
            ' A missing or unreadable file is ignored, so the report still loads.
            strdname = System.IO.File.ReadAllText(Application.StartupPath & "\ddnm.dg")
        Catch ex As Exception

        End Try

        Try
            ' Clearing first removes rows from every table, so reloading the viewer does not
            ' append a second copy of each result.
            myds.Clear()
            ' The four variant checks are separate Ifs, but whichrpt holds one value, so at most
            ' one block runs. An unknown value leaves the viewer without a source.
            If whichrpt = "msum" Then
                Dim da As New SqlClient.SqlDataAdapter
                Dim ds1 As New DataSet
                If mid = "all" Then

                    da = New SqlClient.SqlDataAdapter("select total , MedicineName  from PrescriptionDetails ", objshelper.con)
                    ' Fill adds rows to the named table of the typed dataset, so these table names
                    ' must match the ones the report layout is bound to.
                    da.Fill(myds, "PrescriptionDetails")

                    ' Both the stored visitdate text and the parameters are converted with style
                    ' 105, so the range compares as datetimes rather than as strings. BETWEEN
                    ' includes both endpoints.
                    da = New SqlClient.SqlDataAdapter("select * from VisitDetails   where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order By Visitdate", objshelper.con)
                    ' Appending an empty string turns a Nothing field into a string, so
                    ' AddWithValue always receives text.
                    da.SelectCommand.Parameters.AddWithValue("@date1", date1 & "")
                    da.SelectCommand.Parameters.AddWithValue("@date2", date2 & "")
                    da.Fill(myds, "VisitDetails")

                    da = New SqlClient.SqlDataAdapter("select * from tempdate", objshelper.con)
                    da.Fill(myds, "tempdate")

                    da = New SqlClient.SqlDataAdapter("select * from reportheader", objshelper.con)
                    da.Fill(myds, "reportheader")


                Else

                    ' Unlike the all branch, only rows whose id equals mid are read.
                    da = New SqlClient.SqlDataAdapter("select Total , MedicineName  from PrescriptionDetails  WHERE  id=@mid Order By  id", objshelper.con)
                    da.SelectCommand.Parameters.AddWithValue("@mid", mid & "")
                    da.Fill(myds, "PrescriptionDetails")

                    da = New SqlClient.SqlDataAdapter("select * from VisitDetails   where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order By Visitdate", objshelper.con)
                    da.SelectCommand.Parameters.AddWithValue("@date1", date1 & "")
                    da.SelectCommand.Parameters.AddWithValue("@date2", date2 & "")
                    da.Fill(myds, "VisitDetails")

                    da = New SqlClient.SqlDataAdapter("select * from tempdate", objshelper.con)
                    da.Fill(myds, "tempdate")

                    da = New SqlClient.SqlDataAdapter("select * from reportheader", objshelper.con)
                    da.Fill(myds, "reportheader")


                End If
                Me.msummary.SetDataSource(Me.myds)
                Me.CrystalReportViewer1.ReportSource = Me.msummary
                Me.CrystalReportViewer1.RefreshReport()
            End If

            ' The detail variant reads every PrescriptionDetails column instead of only total and
            ' MedicineName; otherwise it mirrors msum.
            If whichrpt = "mdetail" Then
                Dim da1 As New SqlClient.SqlDataAdapter
                Dim ds2 As New DataSet
                If mid = "all" Then
                    da1 = New SqlClient.SqlDataAdapter("select * FROM PrescriptionDetails  order by id", objshelper.con)
                    da1.Fill(myds, "PrescriptionDetails")

                    da1 = New SqlClient.SqlDataAdapter("select * from VisitDetails   where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) Order By Visitdate", objshelper.con)
                    da1.SelectCommand.Parameters.AddWithValue("@date1", date1 & "")
                    da1.SelectCommand.Parameters.AddWithValue("@date2", date2 & "")
                    da1.Fill(myds, "VisitDetails")

                    da1 = New SqlClient.SqlDataAdapter("select * from tempdate", objshelper.con)
                    da1.Fill(myds, "tempdate")

                    da1 = New SqlClient.SqlDataAdapter("select * from reportheader", objshelper.con)
                    da1.Fill(myds, "reportheader")

                Else

                    da1 = New SqlClient.SqlDataAdapter("select * FROM PrescriptionDetails  where id=@mid order by id", objshelper.con)
                    da1.SelectCommand.Parameters.AddWithValue("@mid", mid & "")
                    da1.Fill(myds, "PrescriptionDetails")

                    da1 = New SqlClient.SqlDataAdapter("select * from VisitDetails   where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) Order By Visitdate", objshelper.con)
                    da1.SelectCommand.Parameters.AddWithValue("@date1", date1 & "")
                    da1.SelectCommand.Parameters.AddWithValue("@date2", date2 & "")
                    da1.Fill(myds, "VisitDetails")

                    da1 = New SqlClient.SqlDataAdapter("select * from tempdate", objshelper.con)
                    da1.Fill(myds, "tempdate")

                    da1 = New SqlClient.SqlDataAdapter("select * from reportheader", objshelper.con)
                    da1.Fill(myds, "reportheader")

                End If
                Me.msummary.SetDataSource(Me.myds)
                Me.CrystalReportViewer1.ReportSource = Me.msummary
                Me.CrystalReportViewer1.RefreshReport()
            End If
            ' daywa takes every prescription row regardless of mid, while daywd below filters by
            ' it.
            If whichrpt = "daywa" Then
                Dim dap As New SqlClient.SqlDataAdapter
                Dim dsp As New DataSet
                ''This period wise total sales
                ''This period wise total sales
                dap = New SqlClient.SqlDataAdapter("select * from tempdate", objshelper.con)
                dap.Fill(myds, "tempdate")

                dap = New SqlClient.SqlDataAdapter("select total,MedicineName FROM PrescriptionDetails  order by id", objshelper.con)


                dap.Fill(myds, "PrescriptionDetails")

                dap = New SqlClient.SqlDataAdapter("select * from VisitDetails   where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order By Visitdate", objshelper.con)
                dap.SelectCommand.Parameters.AddWithValue("@date1", date1 & "")
                dap.SelectCommand.Parameters.AddWithValue("@date2", date2 & "")
                dap.Fill(myds, "VisitDetails")

                dap = New SqlClient.SqlDataAdapter("select * from reportheader", objshelper.con)
                dap.Fill(myds, "reportheader")


                ' Every variant binds to the same MedicineReport instance, so the layout stays the
                ' same and only the dataset contents differ.
                Me.msummary.SetDataSource(Me.myds)
                Me.CrystalReportViewer1.ReportSource = Me.msummary
                Me.CrystalReportViewer1.RefreshReport()
            End If
            If whichrpt = "daywd" Then
                Dim dap As New SqlClient.SqlDataAdapter
                Dim dsp As New DataSet
                ''This period wise total sales
                dap = New SqlClient.SqlDataAdapter("select * from tempdate", objshelper.con)
                dap.Fill(myds, "tempdate")

                dap = New SqlClient.SqlDataAdapter("select total,MedicineName FROM PrescriptionDetails  where id=@mid order by id", objshelper.con)
                dap.SelectCommand.Parameters.AddWithValue("@mid", mid & "")

                dap.Fill(myds, "PrescriptionDetails")

                dap = New SqlClient.SqlDataAdapter("select * from VisitDetails   where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order By Visitdate", objshelper.con)
                dap.SelectCommand.Parameters.AddWithValue("@date1", date1 & "")
                dap.SelectCommand.Parameters.AddWithValue("@date2", date2 & "")
                dap.Fill(myds, "VisitDetails")

                dap = New SqlClient.SqlDataAdapter("select * from reportheader", objshelper.con)
                dap.Fill(myds, "reportheader")

                Me.msummary.SetDataSource(Me.myds)
                Me.CrystalReportViewer1.ReportSource = Me.msummary
                Me.CrystalReportViewer1.RefreshReport()
            End If
        Catch ex As Exception
            ' Any query or binding failure is shown to the user, and the handler stops at the
            ' failing step.
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Reused margin object; setheader overwrites all four fields on each call before applying it.
    ''' </summary>
    Dim pm As New CrystalDecisions.Shared.PageMargins
    ''' <summary>
    ''' Applies page margins to the given report, always keeping its current bottom, left and right
    ''' margins.
    ''' </summary>
    Public Function setheader(ByVal wrpt As ReportDocument)
        ' Lookup or conversion failures, such as a non-numeric topm, are swallowed by the empty
        ' Catch, which leaves the report's margins as they were.
        Try

            ' The top margin is replaced by topm only when reportheader row 1 has bottomm equal to
            ' 0. Any other value re-applies the report's existing margins unchanged.
            If (objshelper.getdata("Select bottomm from reportheader where id=1", "bottomm", 0, 0)) = "0" Then
                ' topm is scaled by 1440, treating it as inches converted to twips; for example,
                ' 0.75 gives 1080.
                pm.topMargin = CInt(CDbl(objshelper.getdata("Select topm from reportheader where id=1", "topm", 0, 0)) * 1440)
                pm.bottomMargin = wrpt.PrintOptions.PageMargins.bottomMargin
                pm.rightMargin = wrpt.PrintOptions.PageMargins.rightMargin
                pm.leftMargin = wrpt.PrintOptions.PageMargins.leftMargin
                wrpt.PrintOptions.ApplyPageMargins(pm)
            Else
                pm.topMargin = wrpt.PrintOptions.PageMargins.topMargin
                pm.bottomMargin = wrpt.PrintOptions.PageMargins.bottomMargin
                pm.rightMargin = wrpt.PrintOptions.PageMargins.rightMargin
                pm.leftMargin = wrpt.PrintOptions.PageMargins.leftMargin
                wrpt.PrintOptions.ApplyPageMargins(pm)
            End If
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Closing releases msummary's report resources before disposing the form itself.
    ''' </summary>
    Private Sub MedicineSummeryReport_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.msummary.Close()
        Me.msummary.Dispose()
        Me.Dispose()
    End Sub
End Class
End Namespace
