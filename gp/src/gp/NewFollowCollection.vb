Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.IO
Imports System.IO.File

Namespace gp
''' <summary>
''' Shows receipts from Viewreceipt for the chosen date range in two grids: visits on the
''' registration day on the left, follow-up visits on the right. Each grid can be exported to its
''' own workbook.
''' </summary>
Public Class NewFollowCollection

    Dim objshelper As New gp.vellenix.Data.SqlHelper
    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        Try


            Dim adp As New SqlDataAdapter
            Dim ds As New DataSet


            ' A receipt whose visit day equals its registration day counts as a new registration.
            ' The follow-up query below uses the same filter with <>, so no row appears in both
            ' lists. BETWEEN includes both end dates.
            Dim strSQLReceipt = "SELECT [VisitDate],[receiptno],[TotalAmount],[paid],[unpaid],[grossamount],[discount],[paymentmode],[remarks],[Patientid],[PatientName],[RegDate] FROM [Viewreceipt] where CONVERT(datetime, VisitDate,105) between CONVERT(datetime, @FromDate,105) and CONVERT(datetime, @ToDate,105) and CONVERT(datetime, VisitDate,105) = CONVERT(datetime, RegDate,105) order by receiptno ASC"

            adp = New SqlDataAdapter(strSQLReceipt, objshelper.con)
            ' The picker text is sent as a string and parsed with style 105 (dd-mm-yyyy), so it
            ' must be in day-first order to be read as intended.
            adp.SelectCommand.Parameters.AddWithValue("@FromDate", dtpf1.Text)
            adp.SelectCommand.Parameters.AddWithValue("@ToDate", dtpf2.Text)
            ds.Clear()
            adp.Fill(ds)
            dgvreceipt.DataSource = Nothing
            dgvreceipt.DataSource = ds.Tables(0)
            Dim receiptpaid As Integer 'For creating Grand total
            Dim receiptdisc As Integer
            Dim receiptunpaid As Integer
            Dim receiptamt As Integer
            Dim receiptgross As Integer
            ' The last grid row is the empty new-record row; its blank cells add as zero here.
            For k = 0 To dgvreceipt.Rows.Count - 1
                receiptpaid = receiptpaid + dgvreceipt.Rows(k).Cells("paid").Value
                receiptunpaid = receiptunpaid + dgvreceipt.Rows(k).Cells("unpaid").Value
                receiptamt = receiptamt + dgvreceipt.Rows(k).Cells("TotalAmount").Value
                receiptgross = receiptgross + dgvreceipt.Rows(k).Cells("grossamount").Value
                receiptdisc = receiptdisc + dgvreceipt.Rows(k).Cells("discount").Value
            Next
            labeltotal1.Text = receiptpaid
            ' One is subtracted so the new-record row is not counted; with no results this shows
            ' 0.
            LabelRecords.Text = "Total Records : " & dgvreceipt.Rows.Count - 1
            ' The totals are written into that trailing new-record row. It exists even when the
            ' query returns nothing, so the Total row always appears.
            Dim rowPos = dgvreceipt.Rows.Count - 1
            ' Mono throws on values put in a bound grid's empty new-row line; the labels still show the totals.
            Try
                dgvreceipt.Rows(rowPos).Cells("receiptno").Value = "Total"
                dgvreceipt.Rows(rowPos).Cells("paid").Value = receiptpaid
                dgvreceipt.Rows(rowPos).Cells("unpaid").Value = receiptunpaid
                dgvreceipt.Rows(rowPos).Cells("TotalAmount").Value = receiptamt
                dgvreceipt.Rows(rowPos).Cells("grossamount").Value = receiptgross
                dgvreceipt.Rows(rowPos).Cells("discount").Value = receiptdisc
            Catch ex As NullReferenceException
            End Try
            adp.Dispose()
            ds.Dispose()


            Dim adp1 As New SqlDataAdapter
            Dim ds1 As New DataSet


            Dim strSQLFollowup = "SELECT [VisitDate],[receiptno],[TotalAmount],[paid],[unpaid],[grossamount],[discount],[paymentmode],[remarks],[Patientid],[PatientName],[RegDate] FROM [Viewreceipt] where CONVERT(datetime, VisitDate,105) between CONVERT(datetime, @FromDate,105) and CONVERT(datetime, @ToDate,105) and CONVERT(datetime, VisitDate,105) <> CONVERT(datetime, RegDate,105) order by receiptno ASC"

            adp1 = New SqlDataAdapter(strSQLFollowup, objshelper.con)
            adp1.SelectCommand.Parameters.AddWithValue("@FromDate", dtpf1.Text)
            adp1.SelectCommand.Parameters.AddWithValue("@ToDate", dtpf2.Text)
            ds1.Clear()
            adp1.Fill(ds1)
            dgvoutpayment.DataSource = Nothing
            dgvoutpayment.DataSource = ds1.Tables(0)
            Dim paid As Integer 'For creating Grand total
            Dim disc As Integer
            Dim unpaid As Integer
            Dim totalamt As Integer
            Dim Gross As Integer
            For k = 0 To dgvoutpayment.Rows.Count - 1
                paid = paid + dgvoutpayment.Rows(k).Cells("paid").Value
                unpaid = unpaid + dgvoutpayment.Rows(k).Cells("unpaid").Value
                totalamt = totalamt + dgvoutpayment.Rows(k).Cells("TotalAmount").Value
                Gross = Gross + dgvoutpayment.Rows(k).Cells("grossamount").Value
                disc = disc + dgvoutpayment.Rows(k).Cells("discount").Value
            Next
            LabelTotal2.Text = paid
            LabelRecords2.Text = "Total Records : " & dgvoutpayment.Rows.Count - 1
            ' Reuses rowPos for the trailing row of the follow-up grid.
            rowPos = dgvoutpayment.Rows.Count - 1
            ' Mono throws on values put in a bound grid's empty new-row line; the labels still show the totals.
            Try
                dgvoutpayment.Rows(rowPos).Cells("receiptno").Value = "Total"
                dgvoutpayment.Rows(rowPos).Cells("paid").Value = paid
                dgvoutpayment.Rows(rowPos).Cells("unpaid").Value = unpaid
                dgvoutpayment.Rows(rowPos).Cells("TotalAmount").Value = totalamt
                dgvoutpayment.Rows(rowPos).Cells("grossamount").Value = Gross
                dgvoutpayment.Rows(rowPos).Cells("discount").Value = disc
            Catch ex As NullReferenceException
            End Try
            adp1.Dispose()
            ds1.Dispose()

            ' The overall collection adds only the paid totals of both lists; unpaid, gross and
            ' discount are left out.
            LabelTotal3.Text = receiptpaid + paid
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport.Click
        Dim excelreceipt As Excel.ApplicationClass = Nothing
        Dim excelFollowup As Excel.ApplicationClass = Nothing
        Try
            ' Exit Sub leaves the whole handler, so an empty receipt grid also skips the follow-up
            ' export. An exception in this Try is reported and the follow-up export still runs.
            If dgvreceipt.Columns.Count = 0 Or dgvreceipt.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim dsreceipt As New DataSet 'declaring dataset
            dsreceipt.Tables.Add() 'adding table for dataset

            For i As Integer = 0 To dgvreceipt.ColumnCount - 1 'forloop for each dgv column
                ' Table columns take the grid header text, which becomes the header row of the
                ' workbook.
                dsreceipt.Tables(0).Columns.Add(dgvreceipt.Columns(i).HeaderText) 'adding columns in table of dataset
            Next
            ' Every grid row is copied, including the trailing Total row.
            For k As Integer = 0 To dgvreceipt.RowCount - 1 'forloop for each dgv row
                Dim drow As DataRow = dsreceipt.Tables(0).NewRow 'Declare new datarow
                For j As Integer = 0 To dgvreceipt.Columns.Count - 1 'forloop for dgv each cell of a row
                    drow.Item(j) = dgvreceipt.Rows(k).Cells(j).Value 'copy cell value into datarow
                Next
                dsreceipt.Tables(0).Rows.Add(drow) 'add rows in table of dataset
            Next

            excelreceipt = New Excel.ApplicationClass
            Dim wbReceipt As Excel.Workbook
            wbReceipt = excelreceipt.Workbooks.Add
            Dim wsReceipt As Excel.Worksheet = wbReceipt.ActiveSheet
            With dsreceipt.Tables(0)
                Dim icolumn As Integer = 0
                For Each dc As System.Data.DataColumn In .Columns
                    icolumn += 1
                    ' Excel cells are 1-based. Row 1 holds the headers, so data rows start at row
                    ' 2 (irow + 1).
                    excelreceipt.Cells(1, icolumn) = dc.ColumnName
                Next

                Dim irow As Integer = 0
                For Each dr As System.Data.DataRow In .Rows
                    irow += 1
                    icolumn = 0
                    For Each dc As System.Data.DataColumn In .Columns

                        icolumn += 1
                        excelreceipt.Cells(irow + 1, icolumn) = dr(dc.ColumnName)
                    Next
                Next
            End With

            wsReceipt.Columns.AutoFit()
            wsReceipt.Range("A:A").NumberFormat = "DD-MM-YYYY"
            wsReceipt.Range("L:L").NumberFormat = "DD-MM-YYYY"
            ' Built on Excel's default folder, so the File calls and SaveAs resolve it to the same place.
            Dim NewFile As String = System.IO.Path.Combine(excelreceipt.DefaultFilePath, "NewReg_OPDCollection.xls")
            Dim isFileExist As Boolean = False
            ' OpenWrite creates the file when it is missing, so the Exists check below always
            ' finds it and the file is deleted before saving. If the file is locked, the error is
            ' ignored here and Delete throws instead, which ends this export with a message.
            Try
                ' Attempt to open the file.
                Dim fs As FileStream = OpenWrite(NewFile)

                fs.Close()

            Catch excp As Exception
                isFileExist = False
            End Try
            If File.Exists(NewFile) = True Then
                File.Delete(NewFile)
            End If
            wbReceipt.SaveAs(NewFile)

            ' The workbook is reopened from disk and this Excel instance is left visible and
            ' running for the user.
            excelreceipt.Workbooks.Open(NewFile) 'open in a new file
            excelreceipt.Visible = True 'show the excel
        Catch ex As Exception
            If excelreceipt IsNot Nothing Then
                Try
                    excelreceipt.DisplayAlerts = False
                    excelreceipt.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(excelreceipt)
                Catch
                End Try
            End If
            MessageBox.Show(ex.Message)
        End Try
        'For Followups
        Try
            ' Reached only when the receipt export did not exit early.
            If dgvoutpayment.Columns.Count = 0 Or dgvoutpayment.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim dsFollup As New DataSet 'declaring dataset
            dsFollup.Tables.Add() 'adding table for dataset

            For i As Integer = 0 To dgvoutpayment.ColumnCount - 1 'forloop for each dgv column
                dsFollup.Tables(0).Columns.Add(dgvoutpayment.Columns(i).HeaderText) 'adding columns in table of dataset
            Next
            For k As Integer = 0 To dgvoutpayment.RowCount - 1 'forloop for each dgv row
                Dim drowFollowup As DataRow = dsFollup.Tables(0).NewRow 'Declare new datarow
                For j As Integer = 0 To dgvoutpayment.Columns.Count - 1 'forloop for dgv each cell of a row
                    drowFollowup.Item(j) = dgvoutpayment.Rows(k).Cells(j).Value 'copy cell value into datarow
                Next
                dsFollup.Tables(0).Rows.Add(drowFollowup) 'add rows in table of dataset
            Next

            ' Each export starts its own Excel instance.
            excelFollowup = New Excel.ApplicationClass
            Dim wbFollowup As Excel.Workbook
            wbFollowup = excelFollowup.Workbooks.Add
            Dim wsFollowup As Excel.Worksheet = wbFollowup.ActiveSheet
            With dsFollup.Tables(0)
                Dim icolumn As Integer = 0
                For Each dc As System.Data.DataColumn In .Columns
                    icolumn += 1
                    excelFollowup.Cells(1, icolumn) = dc.ColumnName
                Next

                Dim irow As Integer = 0
                For Each dr As System.Data.DataRow In .Rows
                    irow += 1
                    icolumn = 0
                    For Each dc As System.Data.DataColumn In .Columns

                        icolumn += 1
                        excelFollowup.Cells(irow + 1, icolumn) = dr(dc.ColumnName)
                    Next
                Next
            End With

            wsFollowup.Columns.AutoFit()
            wsFollowup.Range("A:A").NumberFormat = "DD-MM-YYYY"
            wsFollowup.Range("L:L").NumberFormat = "DD-MM-YYYY"
            Dim Follow As String = System.IO.Path.Combine(excelFollowup.DefaultFilePath, "Followup_OPDCollection.xls")
            Dim isFileExist As Boolean = False
            Try
                ' Attempt to open the file.
                Dim fs As FileStream = OpenWrite(Follow)

                fs.Close()

            Catch excp As Exception
                isFileExist = False
            End Try
            If File.Exists(Follow) = True Then
                File.Delete(Follow)
            End If
            wbFollowup.SaveAs(Follow)

            excelFollowup.Workbooks.Open(Follow) 'open in a new file
            excelFollowup.Visible = True 'show the excel
        Catch ex As Exception
            If excelFollowup IsNot Nothing Then
                Try
                    excelFollowup.DisplayAlerts = False
                    excelFollowup.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(excelFollowup)
                Catch
                End Try
            End If
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub NewFollowCollection_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub NewFollowCollection_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' KeyPreview is set on the form, so Escape closes it even when a child control has
            ' focus.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
