' Shows receipts from the viewuserwisereceipt view for a date range, optionally narrowed to one
' payment mode, and lets the user print or export them. On load, summary() queries the database
' with the two date label texts and uname, copies each result row into dgvopdsummary and appends a
' totals row. total() then sums the paid column above that row into lbltotal. Printing draws the
' grid as a bitmap, and export copies the grid, totals row included, into a new Excel workbook
' through COM interop. The caller must set uname and the date label texts before the form loads.
Imports System.Data.SqlClient
Namespace gp
Public Class FormPaymentmodedetail
    ''' <summary>
    ''' Supplies the connection, con, that both queries in summary() run on.
    ''' </summary>
    Dim sqlh As New vellenix.Data.SqlHelper
    Dim objclscommonfun As Object
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Chooses the filter in summary(): the text All keeps every payment mode, and any other value
    ''' is matched against the paymentmode column.
    ''' </summary>
    Public uname As String
    Public descriptiondata As String
   
    ''' <summary>
    ''' Disposes the form once it has closed; any error from disposing is ignored.
    ''' </summary>
    Private Sub FormPaymentmodedetail_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Dispose()

        Catch ex As Exception
        End Try

    End Sub

    Private Sub FormPaymentmodedetail_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape closes the form the same way ButtonClose does.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception
        End Try

    End Sub
    'code for close the form 
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()

        Catch ex As Exception

        End Try


    End Sub
    Private Sub FormPaymentmodedetail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            summary()
            ' total() must run after summary(), because it skips the totals row that summary() adds
            ' above the grid's new-row line.
            total()
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try


    End Sub
 
    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        ' Prints through PrintDocument1, whose PrintPage handler draws a single page.
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Captures the grid as it is drawn on screen, at the control's own size, so rows scrolled
        ' out of view are not printed and anything wider or taller than the page is cut off.
        Dim bm As New Bitmap(dgvopdsummary.Width, dgvopdsummary.Height)
        dgvopdsummary.DrawToBitmap(bm, New Rectangle(0, 0, dgvopdsummary.Width, dgvopdsummary.Height))
        e.Graphics.DrawImage(bm, 0, 0)
        bm.Dispose()
    End Sub


    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim objexcel As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Dim wb As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim ws As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
 
            If dgvopdsummary.Columns.Count = 0 Or dgvopdsummary.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As New DataSet()
            ds.Tables.Add()
            ' Header texts become the DataTable column names, so two columns with the same header
            ' text would make Add throw, and the export would stop at the outer Catch.
            For i As Integer = 0 To dgvopdsummary.ColumnCount - 1
                ds.Tables(0).Columns.Add(dgvopdsummary.Columns(i).HeaderText)
            Next
            Dim dr As DataRow
            ' Every grid row is copied, including the totals row and, when present, the new-row
            ' line.
            For o As Integer = 0 To dgvopdsummary.RowCount - 1

                dr = ds.Tables(0).NewRow()

                For j As Integer = 0 To dgvopdsummary.Columns.Count - 1
                    dr(j) = dgvopdsummary.Rows(o).Cells(j).Value

                Next

                ds.Tables(0).Rows.Add(dr)

            Next

            ' Starts a new Excel instance; it keeps running for the user after the COM references
            ' are released in Finally.
            objexcel = New Microsoft.Office.Interop.Excel.ApplicationClass
            wb = objexcel.Workbooks.Add
            ws = wb.ActiveSheet
            Dim table As DataTable = ds.Tables(0)
            Dim column As DataColumn
            Dim row As DataRow
            Dim columnIndex As Integer = 0
            Dim rowIndex As Integer = 0


            For Each column In table.Columns
                columnIndex = columnIndex + 1
                ' Excel cells are 1-based: row 1 takes the headers and data row n goes to sheet
                ' row n + 1, so the third DataTable row lands on sheet row 4.
                objexcel.Cells(1, columnIndex) = column.ColumnName
            Next column
            For Each row In table.Rows
                rowIndex = rowIndex + 1
                columnIndex = 0
                For Each column In table.Columns
                    columnIndex = columnIndex + 1
                    objexcel.Cells(rowIndex + 1, columnIndex) = row(column.ColumnName)
                Next column
            Next row
            ws.Columns.AutoFit()
            ' Formats the third sheet column as day-month-year dates, the same style 105 order the
            ' query uses.
            ws.Range("C:C").NumberFormat = "DD-MM-YYYY"

            ' The file name is fixed, so each export replaces the previous one in Excel's default
            ' folder.
            Dim sSaveFile As String = IO.Path.Combine(objexcel.DefaultFilePath, "payememtmode_receiptdetail.xls")
            Dim bFileOpen As Boolean = False

            ' Probes whether the file can be opened for writing. A failure is swallowed here, so a
            ' file still held open surfaces as an error from Delete or SaveAs, which the outer
            ' Catch shows.
            Try
                Dim ostream As IO.FileStream
                ostream = IO.File.OpenWrite(sSaveFile)
                ostream.Close()
            Catch
                bFileOpen = False
            End Try

            If IO.File.Exists(sSaveFile) Then
                IO.File.Delete(sSaveFile)
            End If
            wb.SaveAs(sSaveFile)
            ' Reopens the saved file and makes Excel visible so the user sees the result.
            objexcel.Workbooks.Open(sSaveFile)
            objexcel.Visible = True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Releases the sheet, workbook and application in the reverse order they were taken.
            ' This runs after success, error or the early Exit Sub, and the IsNot Nothing checks
            ' cover objects that were never created.
            If ws IsNot Nothing Then releaseObject(ws)
            If wb IsNot Nothing Then releaseObject(wb)
            If objexcel IsNot Nothing Then releaseObject(objexcel)
        End Try
    End Sub

    Private Sub releaseObject(ByVal obj As Object)
        Try
            ' Only a COM object has a reference to release; another object is left to the collector.
            If System.Runtime.InteropServices.Marshal.IsComObject(obj) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
            MessageBox.Show("Exception occured while releasing object " + ex.ToString())
        Finally
            GC.Collect()
        End Try
    End Sub

    'code for create paymentmode detail 
    Public Sub summary()
        Try
            Dim dt As New DataTable
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            Dim cnt As Integer

            ' The two queries differ only by the extra paymentmode condition. Both convert the
            ' date texts with style 105, dd-mm-yyyy, so the label texts must be in that form.
            If uname = "All" Then

                da = New SqlDataAdapter("SELECT Username, receiptno, VisitDate, grossamount, discount, totalamount, paid, unpaid, paymentmode, remarks, patientname, patientid, [Name] from viewuserwisereceipt where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order by receiptno ASC", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                ds.Clear()
                da.Fill(ds)

            Else
                da = New SqlDataAdapter("SELECT Username, receiptno, VisitDate, grossamount, discount, totalamount, paid, unpaid, paymentmode, remarks, patientname, patientid, [Name] from viewuserwisereceipt where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and paymentmode=@paymentmode order by receiptno ASC", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                ' Nothing becomes an empty string so the parameter is always sent with a value.
                da.SelectCommand.Parameters.AddWithValue("@paymentmode", If(uname, ""))
                ds.Clear()
                da.Fill(ds)

            End If

            ' Rows(i) is the row just added only while the grid starts with no data rows, as it
            ' does on first load.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                dgvopdsummary.Rows.Add()
                dgvopdsummary.Rows(i).Cells("username").Value() = ds.Tables(0).Rows(i)("Username")
                dgvopdsummary.Rows(i).Cells("receiptno").Value() = ds.Tables(0).Rows(i)("receiptno")
                dgvopdsummary.Rows(i).Cells("receiptdate").Value() = ds.Tables(0).Rows(i)("VisitDate")
                dgvopdsummary.Rows(i).Cells("grossamount").Value() = ds.Tables(0).Rows(i)("grossamount")
                dgvopdsummary.Rows(i).Cells("discount").Value() = ds.Tables(0).Rows(i)("discount")
                dgvopdsummary.Rows(i).Cells("totalamount").Value() = ds.Tables(0).Rows(i)("totalamount")
                dgvopdsummary.Rows(i).Cells("paid").Value() = ds.Tables(0).Rows(i)("paid")
                dgvopdsummary.Rows(i).Cells("unpaid").Value() = ds.Tables(0).Rows(i)("unpaid")
                dgvopdsummary.Rows(i).Cells("paymentmode").Value() = ds.Tables(0).Rows(i)("paymentmode")
                dgvopdsummary.Rows(i).Cells("remarks").Value() = ds.Tables(0).Rows(i)("remarks")
                dgvopdsummary.Rows(i).Cells("patientname").Value() = ds.Tables(0).Rows(i)("patientname")
                dgvopdsummary.Rows(i).Cells("patientid").Value() = ds.Tables(0).Rows(i)("patientid")
                dgvopdsummary.Rows(i).Cells("doctor").Value() = ds.Tables(0).Rows(i)("Name")

            Next
            Dim ttltotalamount As Double = 0
            Dim ttlgrosamount As Double = 0
            Dim ttldiscount As Double = 0
            Dim ttlpaid As Double = 0
            Dim ttlunpaid As Double = 0
            ' Val turns each cell into a Double and gives 0 for text that isn't a number. For
            ' example, paid values 100 and 250 give ttlpaid 350.
            For k As Integer = 0 To dgvopdsummary.Rows.Count - 1
                ttltotalamount = ttltotalamount + Val(dgvopdsummary.Rows(k).Cells("totalamount").Value)
                ttldiscount = ttldiscount + Val(dgvopdsummary.Rows(k).Cells("discount").Value)
                ttlgrosamount = ttlgrosamount + Val(dgvopdsummary.Rows(k).Cells("grossamount").Value)
                ttlpaid = ttlpaid + Val(dgvopdsummary.Rows(k).Cells("paid").Value)
                ttlunpaid = ttlunpaid + Val(dgvopdsummary.Rows(k).Cells("unpaid").Value)
            Next
            cnt = 0
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            cnt = dgvopdsummary.Rows.Add()
            ' The label Total goes in the receipt date column, which has no sum of its own.
            dgvopdsummary.Rows(cnt).Cells("receiptdate").Value = "Total"
            dgvopdsummary.Rows(cnt).Cells("totalamount").Value = ttltotalamount
            dgvopdsummary.Rows(cnt).Cells("grossamount").Value = ttlgrosamount
            dgvopdsummary.Rows(cnt).Cells("discount").Value = ttldiscount
            dgvopdsummary.Rows(cnt).Cells("paid").Value = ttlpaid
            dgvopdsummary.Rows(cnt).Cells("unpaid").Value = ttlunpaid
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sums the paid column again, apart from summary(), and shows the result in lbltotal. With the
    ''' example above, lbltotal reads 350. Any error leaves lbltotal as it was.
    ''' </summary>
    Public Sub total()
        'code for Create total of amount column
        Try
            Dim T As Integer
            Dim paidTotal As Double = 0
            ' Stops at RowCount - 3 so the totals row stays out of the paid sum. For example, with
            ' 3 receipts plus the totals row and the empty new-row line, rows 0 to 2 are added.
            For T = 0 To dgvopdsummary.RowCount - 3
                paidTotal = paidTotal + dgvopdsummary.Rows(T).Cells("paid").Value
            Next
            lbltotal.Text = paidTotal
        Catch ex As Exception

        End Try

    End Sub

End Class
End Namespace
