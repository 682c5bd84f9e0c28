' Pulls receipt totals and receipt lines from SQL Server for one of several report layouts and
' shows them in a Crystal Reports viewer. The caller sets the public fields first: the report key,
' the date range, and the family or patient id. Both the viewer's Load handler and the refresh
' button run the same steps. They clear the shared DataSet, fill one data table with a
' parameterised query plus the tempdate table, bind the DataSet to the matching report object and
' refresh the viewer. The two handlers filter the same way but differ in some columns and sort
' orders.
Imports gp.vellenix.Data
Imports System.Data.SqlClient
Namespace gp
Public Class Summaryprint
    ''' <summary>
    ''' Its con member is the connection given to every adapter this form creates.
    ''' </summary>
    Dim objshelper As New SqlHelper
    ''' <summary>
    ''' Either a single id or the word "all", which drops the family filter from the fsum and
    ''' fdetail queries.
    ''' </summary>
    Public familyid As String
    ''' <summary>
    ''' Either a single id or the word "all", which drops the patient filter from the psum and
    ''' pdetail queries.
    ''' </summary>
    Public patientid As String
    Public visitid As String
    ''' <summary>
    ''' date1 and date2 are sent as text and converted by SQL Server with style 105 (dd-mm-yyyy).
    ''' BETWEEN includes both ends, so a visit on date2 itself is counted.
    ''' </summary>
    Public date1 As String
    Public date2 As String
    ''' <summary>
    ''' Selects the branch in both handlers: fsum, psum, pdetail, fdetail, daywa, daywd or received.
    ''' Any other value binds nothing.
    ''' </summary>
    Public whichrpt As String
    ''' <summary>
    ''' Shared by every report and both handlers. It ends up holding the report's own table plus
    ''' tempdate, and any tables left by an earlier report kept empty.
    ''' </summary>
    Dim myds As New DataSet
    ''' <summary>
    ''' Each report object is created once with the form and re-bound through SetDataSource on every
    ''' run.
    ''' </summary>
    Dim fsummary As New Familysummary
    Dim psummary As New patientreceipt
    Dim pdetail As New Patientsummary
    Dim fdetail As New familydetailsreport
    Dim daywiser As New Daywisereceipt
    Dim daywised As New daywisedetail
    Dim totalrec As New totalreceivedcrystal

    ''' <summary>
    ''' Adds all four parameters to every query, even when its text names only some of them. Nothing
    ''' is replaced by an empty string, so each parameter carries a string value.
    ''' </summary>
    Private Sub AddReportParameters(ByVal da As SqlDataAdapter)
        da.SelectCommand.Parameters.AddWithValue("@date1", If(date1, ""))
        da.SelectCommand.Parameters.AddWithValue("@date2", If(date2, ""))
        da.SelectCommand.Parameters.AddWithValue("@familyid", If(familyid, ""))
        da.SelectCommand.Parameters.AddWithValue("@patientid", If(patientid, ""))
    End Sub

    ''' <summary>
    ''' Runs when the viewer loads. The public fields must already be set, or the queries run with
    ''' empty strings.
    ''' </summary>
    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load
        Try
            ' DataSet.Clear removes rows from every table but keeps the tables and their columns.
            ' Without it, Fill would append this run's rows after the previous run's rows.
            myds.Clear()
            ' The branches are separate Ifs, but the keys are distinct, so at most one runs.
            If whichrpt = "fsum" Then
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                ' The "all" comparison is exact. Any other value is used as an equality filter on
                ' familyid.
                If familyid = "all" Then
                    myds.Clear()
                    ' Sums per family over the date range. For example, two receipts with
                    ' TotalAmount 100 and 50, paid 100 and 0, and unpaid 0 and 50, give one row:
                    ' Totalamount 150, Paid 100, Unpaid 50. Rows are ordered by family name.
                    Dim cmdtext As String = "select SUM(TotalAmount) AS Totalamount, Familyname, Familyid, SUM(paid) AS Paid, SUM(unpaid) AS Unpaid from familyreceipt where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) GROUP BY Familyname, Familyid order by familyname"
                    da = New SqlDataAdapter(cmdtext, objshelper.con)
                    AddReportParameters(da)
                    ' The table name given to Fill is the name the bound report sees in the
                    ' DataSet.
                    da.Fill(myds, "familyreceipt")
                    ' tempdate is read whole, with no parameters, and loaded next to the data in
                    ' every report branch.
                    da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                    da.Fill(myds, "tempdate")
                Else
                    myds.Clear()
                    da = New SqlDataAdapter("select SUM(TotalAmount) AS Totalamount, Familyname, Familyid, SUM(paid) AS Paid, SUM(unpaid) AS Unpaid from familyreceipt where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and familyid=@familyid GROUP BY Familyname, Familyid", objshelper.con)
                    AddReportParameters(da)
                    da.Fill(myds, "familyreceipt")
                    da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                    da.Fill(myds, "tempdate")
                End If
                ' Binding happens after both tables are filled, so the report gets the data and
                ' tempdate together.
                fsummary.SetDataSource(myds)
                CrystalReportViewer1.ReportSource = fsummary
                CrystalReportViewer1.RefreshReport()
            End If
            ' Patient-level totals, built the same way as the family totals above.
            If whichrpt = "psum" Then
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                If patientid = "all" Then
                    myds.Clear()
                    ' The GROUP BY also includes familyid and familyname, so each patient row
                    ' carries its family columns. If a patient appears with two family values, the
                    ' patient's totals are split across two rows.
                    da = New SqlDataAdapter("select [Patientid],sum(TotalAmount)as totalamount,sum(paid) as paid,sum(unpaid) as unpaid,[Familyid],[Familyname],[PatientName] FROM patientreceipt where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) group by patientname,patientid,familyid,familyname order by patientname", objshelper.con)
                    AddReportParameters(da)
                    da.Fill(myds, "patientreceipt")
                    da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                    da.Fill(myds, "tempdate")
                Else
                    myds.Clear()
                    da = New SqlDataAdapter("select [Patientid],sum(TotalAmount)as totalamount,sum(paid) as paid,sum(unpaid) as unpaid,[Familyid],[Familyname],[PatientName] FROM patientreceipt where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and patientid=@patientid group by patientname,patientid,familyid,familyname", objshelper.con)
                    AddReportParameters(da)
                    da.Fill(myds, "patientreceipt")
                    da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                    da.Fill(myds, "tempdate")
                End If
                psummary.SetDataSource(myds)
                CrystalReportViewer1.ReportSource = psummary
                CrystalReportViewer1.RefreshReport()
            End If

            ' Unaggregated receipt lines from patientsummary, one row per stored row.
            If whichrpt = "pdetail" Then
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                If patientid = "all" Then
                    myds.Clear()
                    ' Sorting by patient name, then receipt number, keeps each patient's receipts
                    ' together and in order.
                    da = New SqlDataAdapter("select * FROM patientsummary where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order by patientname,receiptno", objshelper.con)
                    AddReportParameters(da)
                    da.Fill(myds, "patientsummary")
                    da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                    da.Fill(myds, "tempdate")
                Else
                    myds.Clear()
                    ' With a single patient, only the receipt number order is needed.
                    da = New SqlDataAdapter("select * FROM patientsummary where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and patientid=@patientid order by receiptno", objshelper.con)
                    AddReportParameters(da)
                    da.Fill(myds, "patientsummary")
                    da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                    da.Fill(myds, "tempdate")
                End If
                pdetail.SetDataSource(myds)
                CrystalReportViewer1.ReportSource = pdetail
                CrystalReportViewer1.RefreshReport()
            End If
            ' Unaggregated receipt lines from familysummary.
            If whichrpt = "fdetail" Then
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                If familyid = "all" Then
                    myds.Clear()
                    ' Sorting by family name, then receipt number, keeps each family's receipts
                    ' together.
                    da = New SqlDataAdapter("select * FROM familysummary where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105)  order by familyname,receiptno", objshelper.con)
                    AddReportParameters(da)
                    da.Fill(myds, "familysummary")
                    da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                    da.Fill(myds, "tempdate")
                Else
                    myds.Clear()
                    ' Within one family, rows are grouped by patient, then by receipt number.
                    da = New SqlDataAdapter("select * FROM familysummary where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and familyid=@familyid order by PatientName, receiptno", objshelper.con)
                    AddReportParameters(da)
                    da.Fill(myds, "familysummary")
                    da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                    da.Fill(myds, "tempdate")
                End If
                fdetail.SetDataSource(myds)
                CrystalReportViewer1.ReportSource = fdetail
                CrystalReportViewer1.RefreshReport()
            End If
            ' Day-wise totals. This branch does no Clear of its own and relies on the Clear at the
            ' top. Filling tempdate first changes nothing, because the two tables are separate.
            If whichrpt = "daywa" Then
                Dim da As New SqlDataAdapter
                da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                da.Fill(myds, "tempdate")
                ' Grouping uses the visitdate text, but ordering converts it to datetime. Sorting
                ' the dd-mm-yyyy text directly would compare the day first, putting day 02 of a
                ' later month ahead of day 15 of an earlier month.
                da = New SqlDataAdapter("select visitdate, sum(totalamount) as totalamount, sum(paid) as paid, sum(unpaid) as unpaid from daywisereceipt where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) group by visitdate order by convert(datetime, visitdate,105)", objshelper.con)
                AddReportParameters(da)
                da.Fill(myds, "daywisereceipt")
                daywiser.SetDataSource(myds)
                CrystalReportViewer1.ReportSource = daywiser
                CrystalReportViewer1.RefreshReport()
            End If
            ' Day-wise detail lists every patient's receipts in the range. familyid and patientid
            ' are not applied here.
            If whichrpt = "daywd" Then
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                ' Only the listed columns are loaded into the patientsummary table, and rows are
                ' ordered by receipt number only.
                da = New SqlDataAdapter("select Visitid,VisitDate,PatientID, PatientName, ReceiptNo,totalAmount, Paid,Unpaid from PATIENTsummary where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105)  order by receiptno", objshelper.con)
                AddReportParameters(da)
                da.Fill(myds, "patientsummary")
                da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                da.Fill(myds, "tempdate")
                daywised.SetDataSource(myds)
                CrystalReportViewer1.ReportSource = daywised
                CrystalReportViewer1.RefreshReport()
            End If

            ' Opens todaycollection as a modal dialog and blocks until it closes. Nothing is bound
            ' to the viewer in this branch.
            If whichrpt = "received" Then
                todaycollection.ShowDialog()
            End If
        Catch ex As Exception
            ' Any error is shown as its message: a connection failure, a CONVERT that cannot parse
            ' a date or id, or a binding error. If the failure happens before ReportSource is set,
            ' the viewer keeps its earlier report.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Disposes the form once closed, so this instance cannot be shown again.
    ''' </summary>
    Private Sub Summaryprint_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Escape closes the form. Any exception from closing is ignored.
    ''' </summary>
    Private Sub Summaryprint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Summaryprint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Re-runs the chosen report with the current field values. Unlike the load handler, the
    ''' branches do no extra Clear, and several sort orders differ.
    ''' </summary>
    Private Sub btnrefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrefresh.Click
        ' Like the load handler, this handler shows any error in a message box.
        Try
            ' This single Clear empties every table before any branch fills, so rows from the
            ' previous run are not appended.
            myds.Clear()
            If whichrpt = "fsum" Then
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                If familyid = "all" Then
                    ' Here Familyid is cast to INT and the rows are ordered numerically by id, not
                    ' by family name as on load. A Familyid that cannot be converted makes the
                    ' query fail, and the message box shows the error.
                    Dim cmdtext As String = "select SUM(TotalAmount) AS Totalamount, Familyname, CONVERT(INT,Familyid) as familyid, SUM(paid) AS Paid, SUM(unpaid) AS Unpaid from familyreceipt where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) GROUP BY Familyname, Familyid order by familyid"
                    da = New SqlDataAdapter(cmdtext, objshelper.con)
                    AddReportParameters(da)
                    da.Fill(myds, "familyreceipt")
                    da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                    da.Fill(myds, "tempdate")
                Else
                    da = New SqlDataAdapter("select SUM(TotalAmount) AS Totalamount, Familyname, Familyid, SUM(paid) AS Paid, SUM(unpaid) AS Unpaid from familyreceipt where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and familyid=@familyid GROUP BY Familyname, Familyid", objshelper.con)
                    AddReportParameters(da)
                    da.Fill(myds, "familyreceipt")
                    da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                    da.Fill(myds, "tempdate")
                End If
                fsummary.SetDataSource(myds)
                CrystalReportViewer1.ReportSource = fsummary
                CrystalReportViewer1.RefreshReport()
            End If
            If whichrpt = "psum" Then
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                If patientid = "all" Then
                    ' On refresh, the all-patients totals are ordered by patientid rather than
                    ' patient name.
                    da = New SqlDataAdapter("select [Patientid],sum(TotalAmount)as totalamount,sum(paid) as paid,sum(unpaid) as unpaid,[Familyid],[Familyname],[PatientName] FROM [patientreceipt] where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) group by patientname,patientid,familyid,familyname order by patientid", objshelper.con)
                    AddReportParameters(da)
                    da.Fill(myds, "patientreceipt")
                    da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                    da.Fill(myds, "tempdate")
                Else
                    da = New SqlDataAdapter("select [Patientid],sum(TotalAmount)as totalamount,sum(paid) as paid,sum(unpaid) as unpaid,[Familyid],[Familyname],[PatientName] FROM [patientreceipt] where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and patientid=@patientid group by patientname,patientid,familyid,familyname", objshelper.con)
                    AddReportParameters(da)
                    da.Fill(myds, "patientreceipt")
                    da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                    da.Fill(myds, "tempdate")
                End If
                psummary.SetDataSource(myds)
                CrystalReportViewer1.ReportSource = psummary
                CrystalReportViewer1.RefreshReport()
            End If

            If whichrpt = "pdetail" Then
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                If patientid = "all" Then
                    ' On refresh, the rows are ordered only by patientid. The single-patient query
                    ' below has no ORDER BY, so SQL Server may return its rows in any order.
                    da = New SqlDataAdapter("select * FROM [patientsummary] where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order by patientid", objshelper.con)
                    AddReportParameters(da)
                    da.Fill(myds, "patientsummary")
                    da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                    da.Fill(myds, "tempdate")
                Else
                    da = New SqlDataAdapter("select * FROM [patientsummary] where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and patientid=@patientid", objshelper.con)
                    AddReportParameters(da)
                    da.Fill(myds, "patientsummary")
                    da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                    da.Fill(myds, "tempdate")
                End If
                pdetail.SetDataSource(myds)
                CrystalReportViewer1.ReportSource = pdetail
                CrystalReportViewer1.RefreshReport()
            End If
            If whichrpt = "fdetail" Then
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                If familyid = "all" Then
                    ' On refresh, the all-families rows are ordered by family name only, with no
                    ' receipt order. The single-family query below has no ORDER BY.
                    da = New SqlDataAdapter("select * FROM [familysummary] where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105)  order by familyname", objshelper.con)
                    AddReportParameters(da)
                    da.Fill(myds, "familysummary")
                    da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                    da.Fill(myds, "tempdate")
                Else
                    da = New SqlDataAdapter("select * FROM [familysummary] where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and familyid=@familyid", objshelper.con)
                    AddReportParameters(da)
                    da.Fill(myds, "familysummary")
                    da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                    da.Fill(myds, "tempdate")
                End If
                fdetail.SetDataSource(myds)
                CrystalReportViewer1.ReportSource = fdetail
                CrystalReportViewer1.RefreshReport()
            End If
            ' Same queries and order as the load handler's day-wise totals.
            If whichrpt = "daywa" Then
                Dim da As New SqlDataAdapter
                da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                da.Fill(myds, "tempdate")
                da = New SqlDataAdapter("select visitdate, sum(totalamount) as totalamount, sum(paid) as paid, sum(unpaid) as unpaid from daywisereceipt where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) group by visitdate order by CONVERT(datetime, visitdate,105)", objshelper.con)
                AddReportParameters(da)
                da.Fill(myds, "daywisereceipt")
                daywiser.SetDataSource(myds)
                CrystalReportViewer1.ReportSource = daywiser
                CrystalReportViewer1.RefreshReport()
            End If
            If whichrpt = "daywd" Then
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                ' Same query as the load handler's day-wise detail, ordered by receipt number.
                da = New SqlDataAdapter("select Visitid,VisitDate,PatientID, PatientName, ReceiptNo,totalAmount, Paid,Unpaid from PATIENTsummary where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105)  order by receiptno", objshelper.con)
                AddReportParameters(da)
                da.Fill(myds, "patientsummary")
                da = New SqlDataAdapter("select * from tempdate", objshelper.con)
                da.Fill(myds, "tempdate")
                daywised.SetDataSource(myds)
                CrystalReportViewer1.ReportSource = daywised
                CrystalReportViewer1.RefreshReport()
            End If

            ' As on load, this branch only opens the todaycollection dialog and leaves the viewer
            ' unchanged.
            If whichrpt = "received" Then
                todaycollection.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
