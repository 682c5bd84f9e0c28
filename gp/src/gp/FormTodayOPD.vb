' Shows one day's outpatient visits in a grid, with receipt sums, counts per status and a totals
' row, and can export the grid to an Excel workbook. On load, a setting row decides whether the
' amount columns show, the date picker is set to today and loaddata fills the grid. Refresh reruns
' loaddata for whatever date the picker then holds. Every query runs on the one connection held by
' objsqlhelper. Export copies the grid, totals row included, into a DataSet and from there cell by
' cell into a new sheet.
Imports System.Data.SqlClient
Namespace gp
Public Class FormTodayOPD
    ''' <summary>
    ''' Its con is the connection that both queries on the form run on.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Private Sub FormTodayOPD_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormTodayOPD_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try

            ' Escape closes the form, which then runs the FormClosed handler and disposes it.
            If e.KeyCode = Windows.Forms.Keys.Escape Then
                Me.Close()
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormTodayOPD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The connection is opened only when closed, because calling Open on an already open
            ' connection throws.
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If

            Dim ad As New SqlDataAdapter
            Dim ds As New DataSet
            ad = New SqlDataAdapter("select language from setting where id=6", objsqlhelper.con)
            ds.Clear()
            ad.Fill(ds)

            ' The first result row is read without a check, so a missing setting row throws into
            ' the catch, and the date and grid are then left unloaded. BEFORE hides both amount
            ' columns and AFTER shows them. Any other value leaves them as designed.
            If ds.Tables(0).Rows(0).Item("language") = "BEFORE" Then
                dgvopdsummary.Columns("amount").Visible = False
                dgvopdsummary.Columns("paidamount").Visible = False
            ElseIf ds.Tables(0).Rows(0).Item("language") = "AFTER" Then
                dgvopdsummary.Columns("amount").Visible = True
                dgvopdsummary.Columns("paidamount").Visible = True
            End If
            ' The picker must be set before loaddata, because loaddata filters visits on the
            ' picker's text.
            dtpvisitdt.Text = System.DateTime.Today
            loaddata()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub loaddata()
        Try
            Dim ad As New SqlDataAdapter()
            Dim ds As New DataSet()
            Dim i As Integer
            Dim j As Integer
            Dim pending As Integer
            Dim last As Integer
            Dim queue As Integer
            Dim ta As Double
            Dim tp As Double
            ' By the branches below, pending counts Completed rows, j counts Pending rows and
            ' queue counts Queue rows. ta and tp sum the amount and paid cells.
            pending = 0
            j = 0
            queue = 0
            ta = 0
            tp = 0
            ' The outer join keeps visits without a receipt, and ISNULL shows them as 0. The
            ' receipts of a visit are summed into one row; patientreceipt holds each receipt once,
            ' as every line of a receipt repeats its TotalAmount and paid.
            ad = New SqlDataAdapter("SELECT dbo.PatientMast.PatientName as PatientName, dbo.VisitDetails.status as status, dbo.VisitDetails.VisitDate as VisitDate, dbo.VisitDetails.Patientid as Patientid, " & _
                                    "dbo.VisitDetails.id as id, ISNULL(SUM(dbo.patientreceipt.TotalAmount),0) AS TotalAmount, ISNULL(SUM(dbo.patientreceipt.paid),0) AS paid " & _
                                    "FROM dbo.VisitDetails INNER JOIN dbo.PatientMast ON dbo.VisitDetails.Patientid = dbo.PatientMast.ID LEFT OUTER JOIN dbo.patientreceipt ON dbo.VisitDetails.id = dbo.patientreceipt.visitid where dbo.VisitDetails.VisitDate=@visitdate" & _
                                    " GROUP BY dbo.PatientMast.PatientName, dbo.VisitDetails.status, dbo.VisitDetails.VisitDate, dbo.VisitDetails.Patientid, " & _
                                    "dbo.VisitDetails.id order by dbo.VisitDetails.id desc", objsqlhelper.con)
            ' The picker's text is bound as the value for the equality test on VisitDate.
            ad.SelectCommand.Parameters.AddWithValue("@visitdate", dtpvisitdt.Text)
            ds.Clear()
            ad.Fill(ds)
            ' Clearing first lets Refresh rebuild the grid from scratch. Result row i then lands
            ' in grid row i, because rows are added in order after the clear.
            dgvopdsummary.Rows.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                dgvopdsummary.Rows.Add()
                dgvopdsummary.Rows(i).Cells("srno").Value = i + 1
                dgvopdsummary.Rows(i).Cells("ptname").Value = ds.Tables(0).Rows(i).Item("PatientName")
                dgvopdsummary.Rows(i).Cells("visitno").Value = ds.Tables(0).Rows(i).Item("id")
                dgvopdsummary.Rows(i).Cells("patientid").Value = ds.Tables(0).Rows(i).Item("patientid")
                dgvopdsummary.Rows(i).Cells("status").Value = ds.Tables(0).Rows(i).Item("status")
                dgvopdsummary.Rows(i).Cells("amount").Value = ds.Tables(0).Rows(i).Item("TotalAmount")
                dgvopdsummary.Rows(i).Cells("paidamount").Value = ds.Tables(0).Rows(i).Item("paid")
                ' A status other than these three is counted in none of the three counters, but it
                ' still adds to both sums and to the visit count held in last.
                If dgvopdsummary.Rows(i).Cells("status").Value = "Completed" Then
                    pending = pending + 1
                ElseIf dgvopdsummary.Rows(i).Cells("status").Value = "Pending" Then
                    j = j + 1
                ElseIf (dgvopdsummary.Rows(i).Cells("status").Value = "Queue") Then
                    queue = queue + 1
                End If

                ''for total field
                ta = ta + Val(dgvopdsummary.Rows(i).Cells("amount").Value)
                ' Val turns an empty or non-numeric cell into 0. Both sums are Double, so
                ' fractional amounts are kept.
                tp = tp + Val(dgvopdsummary.Rows(i).Cells("paidamount").Value)

            Next

            ' last is the index of the grid's final row. If the grid keeps a trailing new row,
            ' three visits give a Rows.Count of 4 and a last of 3, so the totals go into that
            ' trailing row and its Status cell shows 3, the number of visits.
            last = dgvopdsummary.Rows.Count - 1
            dgvopdsummary.Rows(last).Cells("ptname").Value = "Total"
            dgvopdsummary.Rows(last).Cells("Status").Value = last

            ' For amounts 100, 250.5 and 0, ta is 350.5, and that is what the total row shows.
            dgvopdsummary.Rows(last).Cells("amount").Value = ta
            dgvopdsummary.Rows(last).Cells("paidamount").Value = tp
            '''''''''
            LabelTotal.Text = "Total OPD : " & last & "  Queue : " & queue & "  Pending : " & j & "  Completed : " & pending

            ad.Dispose()
            ds.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefresh.Click
        Try
            ' Refresh reruns loaddata with the picker's current date, so changing the date and
            ' then pressing Refresh shows that day.
            loaddata()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport.Click
        Dim xlapp As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' The export stops when the grid has no columns or no rows to copy.
            If dgvopdsummary.Columns.Count = 0 Or dgvopdsummary.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As New DataSet
            ds.Tables.Add()
            'For Header-Generation
            For i As Integer = 0 To dgvopdsummary.ColumnCount - 1
                ' Each grid header text becomes a DataTable column name. Two equal header texts
                ' make Add throw, and the outer catch then reports the error.
                ds.Tables(0).Columns.Add(dgvopdsummary.Columns(i).HeaderText)
            Next
            'For Row Generation
            For rowIndex As Integer = 0 To dgvopdsummary.RowCount - 1
                Dim row As DataRow = ds.Tables(0).NewRow
                For colIndex As Integer = 0 To dgvopdsummary.Columns.Count - 1
                    ' Cells are copied by index, so the DataTable columns keep the grid's column
                    ' order.
                    row(colIndex) = dgvopdsummary.Rows(rowIndex).Cells(colIndex).Value
                Next
                ds.Tables(0).Rows.Add(row)
            Next
            'create excel application object
            xlapp = New Microsoft.Office.Interop.Excel.ApplicationClass
            'create new work book
            Dim xlbk As Microsoft.Office.Interop.Excel.Workbook = xlapp.Workbooks.Add()
            'Declare new sheet 
            Dim xlsht As Microsoft.Office.Interop.Excel.Worksheet
            'Active Sheet
            xlsht = xlbk.ActiveSheet
            '------------------------------------------
            Dim dt As DataTable = ds.Tables(0)
            Dim c As Integer = 0
            Dim dr As DataRow
            Dim r As Integer = 0
            Dim col As DataColumn
            For Each col In dt.Columns
                c += 1
                ' Headers go into sheet row 1, so each data row r is written to sheet row r + 1.
                xlapp.Cells(1, c) = col.ColumnName
            Next
            For Each dr In dt.Rows
                r += 1
                c = 0
                For Each col In dt.Columns
                    c += 1
                    xlapp.Cells(r + 1, c) = dr(col.ColumnName)
                Next
            Next
            xlsht.Columns.AutoFit()
            '-----------------------------------------
            Dim a As String = System.IO.Path.Combine(xlapp.DefaultFilePath, "OPDStatus.xls")
            Dim filCreated As Boolean = False
            Try
                Dim fstr As System.IO.FileStream = System.IO.File.OpenWrite(a)
                fstr.Close()
            Catch expobj As Exception
                filCreated = False
            End Try
            If (System.IO.File.Exists(a)) Then
                ' An existing file of that name is deleted first, so that SaveAs writes a new file
                ' in its place.
                System.IO.File.Delete(a)
            End If
            xlbk.SaveAs(a)
            ' The saved file is opened and Excel is made visible. The Excel instance is then left
            ' running for the user to work in.
            xlapp.Workbooks.Open(a)
            xlapp.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' On failure, Excel is quit with its alerts turned off, so no save prompt appears, and
            ' the COM reference held by xlapp is released. Errors raised during this cleanup are
            ' ignored.
            If xlapp IsNot Nothing Then
                Try
                    xlapp.DisplayAlerts = False
                    xlapp.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(xlapp)
                Catch
                End Try
            End If
        End Try
    End Sub
End Class
End Namespace
