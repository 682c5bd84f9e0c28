' Shows money collected between two picked dates: each click of the show button runs two SQL
' queries through the shared SqlHelper connection, one over receipts and one over outstanding
' payments, binds each result to its grid and sums the paid amounts into three labels. The export
' button reads whatever those grids currently hold, copies each into a DataTable and writes it
' through Excel COM interop to a fixed-name workbook, which it saves and opens. Export therefore
' reflects the last successful show, and the form is disposed when it closes.
Imports gp.vellenix.Data
Namespace gp
Public Class todaycollection

    ''' <summary>
    ''' Its con is the connection handed to both adapters in the show handler and is never opened or
    ''' closed here.
    ''' </summary>
    Dim objshelper As New SqlHelper
    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        Try
            ' Both sums are locals, so each click starts them from zero and totals never carry
            ' over from an earlier range.
            Dim sum1, sum2 As Integer
            Dim adp As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            ' Style 105 means dd-mm-yyyy, so the picker text must be in that shape; DISTINCT drops
            ' identical rows produced by the join, and only receipts with a positive paid amount
            ' are listed.
            Dim strsql As String = "SELECT DISTINCT PatientMast.PatientName,ReceiptDetails.VisitDate,ReceiptDetails.Receiptno,ReceiptDetails.Paid,ReceiptDetails.Patientid FROM ReceiptDetails INNER JOIN PatientMast ON ReceiptDetails.Patientid = PatientMast.ID where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) and ReceiptDetails.paid > 0 order by ReceiptDetails.receiptno ASC"
            adp = New SqlClient.SqlDataAdapter(strsql, objshelper.con)
            ' The dates go in as the pickers' display text, not as DateTime values; the SQL
            ' CONVERT calls turn them into dates on the server.
            adp.SelectCommand.Parameters.AddWithValue("@fromdate", dtpf1.Text)
            adp.SelectCommand.Parameters.AddWithValue("@todate", dtpf2.Text)
            ds.Clear()
            adp.Fill(ds)
            ' Clearing the source first makes the grid drop the previous result's columns before
            ' the new table is bound.
            dgvreceipt.DataSource = Nothing
            dgvreceipt.DataSource = ds.Tables(0)
            ' Each cell value is converted to Integer as it is added, so fractional amounts are
            ' rounded; for paid values 100 and 250 the sum is 350.
            For i As Integer = 0 To dgvreceipt.Rows.Count - 1
                sum1 = sum1 + dgvreceipt.Rows(i).Cells("paid").Value
            Next
            labeltotal1.Text = sum1
            ' With user row adding on, the last grid row is the blank new-row line, so the total
            ' lands below the data.
            Dim rno As Integer = dgvreceipt.Rows.Count() - 1
            ' Mono throws on values put in a bound grid's empty new-row line; the labels still show the totals.
            Try
                dgvreceipt.Rows(rno).Cells("receiptno").Value = "Total"
                dgvreceipt.Rows(rno).Cells("paid").Value = sum1
            Catch ex As NullReferenceException
            End Try

            Dim adp1 As New SqlClient.SqlDataAdapter
            Dim ds1 As New DataSet
            ' Ordering by the converted date rather than the raw text keeps dd-mm-yyyy strings in
            ' calendar order.
            Dim strsql1 As String = "SELECT PatientMast.PatientName, paidunpaid.pdate AS Paymentdate, paidunpaid.pid AS PatientID, paidunpaid.paid AS Paidamount FROM paidunpaid INNER JOIN PatientMast ON paidunpaid.pid = PatientMast.ID where CONVERT(datetime, pdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) and paidunpaid.paid > 0 order by CONVERT(datetime,paidunpaid.pdate,105) ASC"
            adp1 = New SqlClient.SqlDataAdapter(strsql1, objshelper.con)
            adp1.SelectCommand.Parameters.AddWithValue("@fromdate", dtpf1.Text)
            adp1.SelectCommand.Parameters.AddWithValue("@todate", dtpf2.Text)
            ds1.Clear()
            adp1.Fill(ds1)
            dgvoutpayment.DataSource = Nothing
            dgvoutpayment.DataSource = ds1.Tables(0)
            For i As Integer = 0 To dgvoutpayment.Rows.Count - 1
                sum2 = sum2 + dgvoutpayment.Rows(i).Cells("Paidamount").Value
            Next
            LabelTotal2.Text = sum2
            Dim rno1 As Integer = dgvoutpayment.Rows.Count() - 1
            ' Mono throws on values put in a bound grid's empty new-row line; the labels still show the totals.
            Try
                dgvoutpayment.Rows(rno1).Cells("PatientID").Value = "Total"
                dgvoutpayment.Rows(rno1).Cells("Paidamount").Value = sum2
            Catch ex As NullReferenceException
            End Try
            ' Grand total across both grids, for example 350 in receipts plus 200 outstanding
            ' gives 550.
            LabelTotal3.Text = sum1 + sum2

        Catch ex As Exception
            ' Any query or binding failure only shows its message, leaving the grids and labels as
            ' they were.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The two exports are separate Try blocks, each starting its own Excel instance and saving its
    ''' own file.
    ''' </summary>
    Private Sub ButtonExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport.Click
        Dim Excel As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            ' Exit Sub leaves the whole handler, so an empty receipt grid also skips the
            ' outstanding-payment export below.
            If dgvreceipt.Columns.Count = 0 Or dgvreceipt.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim mDataSet As New DataSet
            mDataSet.Tables.Add()
            For intColumn As Integer = 0 To dgvreceipt.ColumnCount - 1
                ' Column names come from the grid's header captions, which become the first sheet
                ' row.
                mDataSet.Tables(0).Columns.Add(dgvreceipt.Columns(intColumn).HeaderText)
            Next
            Dim mRow As DataRow
            Dim intRow, intCol As Integer
            ' The loop includes the last grid row, so the Total line placed by the show handler is
            ' exported too.
            For intRow = 0 To dgvreceipt.RowCount - 1
                mRow = mDataSet.Tables(0).NewRow
                For intCol = 0 To dgvreceipt.Columns.Count - 1
                    mRow(intCol) = dgvreceipt.Rows(intRow).Cells(intCol).Value
                Next
                mDataSet.Tables(0).Rows.Add(mRow)
            Next
            ' Add a new Workbook.
            Excel = New Microsoft.Office.Interop.Excel.Application
            Dim wb As Microsoft.Office.Interop.Excel.Workbook = Excel.Workbooks.Add
            Dim ws As Microsoft.Office.Interop.Excel.Worksheet = DirectCast(wb.ActiveSheet, Microsoft.Office.Interop.Excel.Worksheet)
            Dim dt As DataTable = mDataSet.Tables(0)
            Dim dc As System.Data.DataColumn
            Dim dr As System.Data.DataRow
            Dim colIndex As Integer = 0
            Dim rowIndex As Integer = 0
            ' Excel cells are 1-based: captions fill row 1 and data table row 0 goes to sheet row
            ' 2.
            For Each dc In dt.Columns
                colIndex = colIndex + 1
                Excel.Cells(1, colIndex) = dc.ColumnName
            Next
            For Each dr In dt.Rows
                rowIndex = rowIndex + 1
                colIndex = 0
                For Each dc In dt.Columns
                    colIndex = colIndex + 1
                    Excel.Cells(rowIndex + 1, colIndex) = dr(dc.ColumnName)
                Next
            Next

            Dim range As Microsoft.Office.Interop.Excel.Range
            ws.Columns.AutoFit()
            ' Column B holds the second grid column, which is VisitDate in the receipt query's
            ' column order.
            range = ws.Range("B:B")
            range.NumberFormat = "DD-MM-YYYY"
            ' Every receipt export writes to this same name in Excel's default folder, replacing
            ' the previous file.
            Dim Filename As String = System.IO.Path.Combine(Excel.DefaultFilePath, "TodayCollection_OPD.xls")

            Dim blnFileOpen As Boolean = False
            Try
                Dim fileTemp As System.IO.FileStream = System.IO.File.OpenWrite(Filename)
                fileTemp.Close()
            Catch ex As Exception
                blnFileOpen = False
            End Try

            ' The old file is removed first so SaveAs never finds an existing file at that path.
            If System.IO.File.Exists(Filename) Then
                System.IO.File.Delete(Filename)
            End If

            ' Save the Workbook and open it.
            wb.SaveAs(Filename)
            ' The saved file is opened in the same instance, then the instance is made visible for
            ' the user.
            Excel.Workbooks.Open(Filename)
            Excel.Visible = True

        Catch exp As Exception
            MessageBox.Show(exp.Message)
            Try
                ' Only an instance still hidden is quit and released, so a workbook already shown
                ' to the user stays open.
                If Excel IsNot Nothing AndAlso Not Excel.Visible Then
                    Excel.DisplayAlerts = False
                    Excel.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(Excel)
                End If
            Catch
            End Try
        End Try

        ' Runs even when the receipt export failed, because that block's Catch handles its own
        ' errors.
        Try
            If dgvoutpayment.Columns.Count = 0 Or dgvoutpayment.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim mDataSet1 As New DataSet
            mDataSet1.Tables.Add()
            For intColumn As Integer = 0 To dgvoutpayment.ColumnCount - 1
                mDataSet1.Tables(0).Columns.Add(dgvoutpayment.Columns(intColumn).HeaderText)
            Next
            Dim mRow As DataRow
            Dim intRow, intCol As Integer
            For intRow = 0 To dgvoutpayment.RowCount - 1
                mRow = mDataSet1.Tables(0).NewRow
                For intCol = 0 To dgvoutpayment.Columns.Count - 1
                    mRow(intCol) = dgvoutpayment.Rows(intRow).Cells(intCol).Value
                Next
                mDataSet1.Tables(0).Rows.Add(mRow)
            Next

            ' Add a new Workbook.
            Excel = New Microsoft.Office.Interop.Excel.Application
            ' A fresh Excel instance is created here even if the receipt export already left one
            ' visible.
            Dim wb As Microsoft.Office.Interop.Excel.Workbook = Excel.Workbooks.Add
            Dim ws As Microsoft.Office.Interop.Excel.Worksheet = DirectCast(wb.ActiveSheet, Microsoft.Office.Interop.Excel.Worksheet)
            Dim dt As DataTable = mDataSet1.Tables(0)
            Dim dc As System.Data.DataColumn
            Dim dr As System.Data.DataRow
            Dim colIndex As Integer = 0
            Dim rowIndex As Integer = 0
            For Each dc In dt.Columns
                colIndex = colIndex + 1
                Excel.Cells(1, colIndex) = dc.ColumnName
            Next
            For Each dr In dt.Rows
                rowIndex = rowIndex + 1
                colIndex = 0
                For Each dc In dt.Columns
                    colIndex = colIndex + 1
                    Excel.Cells(rowIndex + 1, colIndex) = dr(dc.ColumnName)
                Next
            Next
            Dim range As Microsoft.Office.Interop.Excel.Range
            ws.Columns.AutoFit()
            ' In the outstanding-payment query the second column is Paymentdate, so the date
            ' format applies to it.
            range = ws.Range("B:B")
            range.NumberFormat = "DD-MM-YYYY"
            ' A different file name keeps this export from replacing the receipt workbook in the
            ' same folder.
            Dim Filename As String = System.IO.Path.Combine(Excel.DefaultFilePath, "TodayCollection_OutstandingPayment.xls")
            Dim blnFileOpen As Boolean = False
            Try
                Dim fileTemp As System.IO.FileStream = System.IO.File.OpenWrite(Filename)
                fileTemp.Close()
            Catch ex As Exception
                blnFileOpen = False
            End Try
            If System.IO.File.Exists(Filename) Then
                System.IO.File.Delete(Filename)
            End If
            ' Save the Workbook and open it.
            wb.SaveAs(Filename)
            Excel.Workbooks.Open(Filename)
            Excel.Visible = True
        Catch exp As Exception
            MessageBox.Show(exp.Message)
            Try
                ' As above, a visible instance is left for the user rather than closed.
                If Excel IsNot Nothing AndAlso Not Excel.Visible Then
                    Excel.DisplayAlerts = False
                    Excel.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(Excel)
                End If
            Catch
            End Try
        End Try
    End Sub

    Private Sub todaycollection_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing here frees the form and its grids once closed, so it must be created anew to
        ' be shown again.
        Me.Dispose()
    End Sub
    Private Sub todaycollection_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' A form-level KeyDown only sees keys pressed in child controls when the form's
            ' KeyPreview is on.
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
